''' <summary>
''' Tests Crypto against the Register form's default instance, where Encrypt leaves its result in
''' the Key box and Decrypt leaves its result in the Check box, while MessageBoxes.Shown collects
''' any message box raised.
''' </summary>
Public Class CryptoTests

    <Fact>
    Public Sub DecryptGivesBackWhatEncryptHid_AlsoBehindTheTrialMark()
        Dim form = WindowsApplication1.My.Forms.Register
        Crypto.Encrypt("test text", "test passphrase")
        Dim hidden As String = form.Key.Text
        Assert.NotEqual("", hidden)
        Assert.NotEqual("test text", hidden)

        Assert.Empty(MessageBoxes.Shown(Sub() Crypto.Decrypt(hidden, "test passphrase")))
        Assert.Equal("test text", form.Check.Text)

        form.Check.Text = ""
        ' Prefixing 96 to the hidden text must still decrypt to the same plain text without a
        ' message.
        Assert.Empty(MessageBoxes.Shown(Sub() Crypto.Decrypt("96" & hidden, "test passphrase")))
        Assert.Equal("test text", form.Check.Text)
    End Sub

    <Fact>
    Public Sub DecryptOfTextThatIsNoBase64ShowsAMessageAndLeavesCheck()
        Dim form = WindowsApplication1.My.Forms.Register
        form.Check.Text = "as it was"
        Assert.Equal({"Wrong License Number!"}, MessageBoxes.Shown(Sub() Crypto.Decrypt("not-a-licence", "test passphrase")))
        Assert.Equal("as it was", form.Check.Text)
    End Sub

End Class
