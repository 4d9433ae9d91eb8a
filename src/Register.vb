Imports System.Text
Imports System.Security.Cryptography
Imports System.Management

Public Class Register

    Private Sub Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Registered.Checked = My.Settings.Registered
        StartDate.Text = My.Settings.StartDate
        ThisDate.Text = Today

        If Trial.Checked = True Then
            ' Ends the program once 14 or more whole days separate the stored start date from
            ' today, e.g. a start on the 1st and today the 20th gives 19.
            If DateDiff("d", StartDate.Text, ThisDate.Text) >= 14 Then
                MessageBox.Show("Sorry, Trial Period Is Over")
                End
            End If
        End If

        If Trial.Checked = True Then
            ' With a start on the 1st and today the 10th, DateDiff gives 9, so 5 days are shown as
            ' remaining.
            MessageBox.Show("You Have " & 14 - DateDiff("d", StartDate.Text, ThisDate.Text) & " Day(s) Left To Your Trial Period")
        End If

        ' A registered install makes this form invisible through zero opacity rather than closing
        ' it, and opens the main form.
        If Registered.Checked = True Then
            Me.Opacity = 0
            Form1.Show()
        Else
            If License.Text = "" Then
                Try
                    ' Reads the BIOS serial number through WMI as the machine's access code; with
                    ' several BIOS rows the last one wins.
                    Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_BIOS")
                    For Each queryObj As ManagementObject In searcher.Get()
                        AccessCode.Text = queryObj("SerialNumber")
                    Next
                Catch err As ManagementException
                    MessageBox.Show("An error occurred while querying for WMI data: " & err.Message)
                End Try
                ' Encrypt puts its Base64 result into the Key box, giving the user a code tied to
                ' this machine.
                Crypto.Encrypt(AccessCode.Text, "YOUR-LICENSE-KEY")
            End If
            If Not License.Text = "" Then
                Try
                    Dim searcher1 As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_BIOS")
                    For Each queryObj As ManagementObject In searcher1.Get()
                        AccessCode.Text = queryObj("SerialNumber")
                    Next
                Catch err As ManagementException
                    MessageBox.Show("An error occurred while querying for WMI data: " & err.Message)
                End Try
                Crypto.Encrypt(AccessCode.Text, "YOUR-LICENSE-KEY")
                ' Decrypt writes the decoded license into the Check box, which the next comparison
                ' reads.
                Crypto.Decrypt(License.Text, "YOUR-LICENSE-KEY")
                ' The license unlocks only when its decrypted text equals this machine's BIOS
                ' serial.
                If AccessCode.Text = Check.Text Then
                    Form1.Show()
                    Me.Hide()
                End If
            End If
        End If
    End Sub
   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Rejects an empty license before decryption, which would otherwise decode an empty
        ' buffer.
        If (License.Text = "") Then
            MessageBox.Show("Invalid License Number!")
        Else
            Crypto.Decrypt(License.Text, "YOUR-LICENSE-KEY")

            If AccessCode.Text = Check.Text Then
                MessageBox.Show("Successful!")
                Registered.Checked = True

                StartDate.Text = Today

                ' A license starting with "96" marks a trial; Decrypt strips those two characters
                ' before decoding.
                If Mid(License.Text, 1, 2) = "96" Then
                    Trial.Checked = True
                    MessageBox.Show("14 Day Trial")
                End If

                ' Persists the settings, including Registered, which is written by the
                ' CheckedChanged handler when the box is ticked.
                My.Settings.Save()

                Form1.Show()
                Me.Opacity = 0
            End If

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Registered_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Registered.CheckedChanged
        ' Stores the check state as the setting's value, so checked saves as True and unchecked as
        ' False.
        My.Settings.Registered = Registered.CheckState
    End Sub

End Class

Public Class Crypto

    ''' <summary>
    ''' Both providers are shared by every call, so each method resets the key and mode before use.
    ''' </summary>
    Private Shared DES As New TripleDESCryptoServiceProvider
    Private Shared MD5 As New MD5CryptoServiceProvider

    Public Shared Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    Public Shared Function Encrypt(ByVal stringToEncrypt As String, ByVal key As String) As String
        ' The 16-byte MD5 digest of the passphrase serves as the TripleDES key, so the same
        ' passphrase always gives the same key.
        DES.Key = MD5Hash(key)
        DES.Mode = CipherMode.ECB

        Dim buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(stringToEncrypt)

        ' ECB mode with the same key makes equal serials encrypt to equal codes.
        Register.Key.Text = Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(buffer, 0, buffer.Length))
    End Function

    Public Shared Function Decrypt(ByVal encryptedString As String, ByVal key As String) As String
        If Mid(encryptedString, 1, 2) = "96" Then
            encryptedString = Mid(encryptedString, 3)
        End If

        Try
            DES.Key = MD5Hash(key)
            DES.Mode = CipherMode.ECB

            Dim buffer As Byte() = Convert.FromBase64String(encryptedString)

            ' Bad Base64 or padding lands in the Catch, leaving Check unchanged so the comparison
            ' fails.
            Register.Check.Text = ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(buffer, 0, buffer.Length))
        Catch
            MessageBox.Show("Wrong License Number!")
        End Try

    End Function

End Class
