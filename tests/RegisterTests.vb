''' <summary>
''' Tests the Register form's default instance shown without a licence, where the access code equals
''' the Win32_BIOS serial number read from /etc/machine-id, and how its Register button rejects bad
''' licences.
''' </summary>
Public Class RegisterTests

    <Fact>
    Public Sub ShownWithNoLicenceItOffersThisMachinesIdAsAccessCode()
        Dim form = WindowsApplication1.My.Forms.Register
        Assert.Empty(MessageBoxes.Shown(AddressOf form.Show))
        Assert.Equal(IO.File.ReadAllText("/etc/machine-id").Trim(), form.AccessCode.Text)
        Assert.False(form.Registered.Checked)
        ' Showing Register without a licence must not open Form1.
        Assert.Empty(Application.OpenForms.OfType(Of WindowsApplication1.Form1)())
        form.Close()
    End Sub

    <Fact>
    Public Sub RegisterButtonTurnsAwayAnEmptyOrFalseLicence()
        Dim form = WindowsApplication1.My.Forms.Register
        MessageBoxes.Shown(AddressOf form.Show)

        ' An empty licence and an undecodable one each give their own message.
        form.License.Text = ""
        Assert.Equal({"Invalid License Number!"}, MessageBoxes.Shown(AddressOf form.Button1.PerformClick))
        form.License.Text = "not-a-licence"
        Assert.Equal({"Wrong License Number!"}, MessageBoxes.Shown(AddressOf form.Button1.PerformClick))

        Assert.False(form.Registered.Checked)
        Assert.False(WindowsApplication1.My.Settings.Registered)
        form.Close()
    End Sub

End Class
