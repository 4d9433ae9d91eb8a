''' <summary>
''' Closing this form also closes the Register form's default instance.
''' </summary>
Public Class Form1

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Register.Close()
    End Sub

End Class
