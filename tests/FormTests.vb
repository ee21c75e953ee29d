''' <summary>
''' The window's jobs through Form1 as the program opens it, and ClassRSA's error paths.
''' </summary>
Public Class FormTests
    Private Shared Function ShowForm() As Form1
        Dim oForm As New Form1()
        oForm.Show()
        oForm.Button_GenerateKeys.PerformClick()
        Return oForm
    End Function

    <Fact>
    Public Sub GenerateKeysFillsBothKeyBoxes()
        Using oForm As Form1 = ShowForm()
            Assert.StartsWith("<RSAKeyValue>", oForm.TextBox_PublicKey.Text)
            Assert.DoesNotContain("<D>", oForm.TextBox_PublicKey.Text)
            Assert.StartsWith("<RSAKeyValue>", oForm.TextBox_PrivateKey.Text)
            Assert.Contains("<D>", oForm.TextBox_PrivateKey.Text)
            ' The window's own key size gives the recommended 2048-bit modulus
            Assert.Equal(256, Convert.FromBase64String(Regex.Match(oForm.TextBox_PublicKey.Text, "<Modulus>(.*)</Modulus>").Groups(1).Value).Length)
        End Using
    End Sub

    <Fact>
    Public Sub EncryptThenDecryptWithTheOtherKeyGivesTheTextBack()
        Using oForm As Form1 = ShowForm()
            oForm.TextBox_Text.Text = "Hello, Security"
            For Each bEncryptWithPrivate As Boolean In {False, True}
                oForm.TextBox_Decrypted.Text = ""
                oForm.CheckBox_UsePrivateKey.Checked = bEncryptWithPrivate
                oForm.Button_Encrypt.PerformClick()
                oForm.CheckBox_UsePrivateKey.Checked = Not bEncryptWithPrivate
                oForm.Button_Decrypt.PerformClick()
                Assert.NotEqual("", oForm.TextBox_Encrypted.Text)
                Assert.Equal("Hello, Security", oForm.TextBox_Decrypted.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrMalformedKeyRefusedKeySizeAndTooLongTextThrow()
        Assert.ThrowsAny(Of Exception)(Function() Form1.ClassRSA.Encrypt("Test", ""))
        Assert.ThrowsAny(Of Exception)(Function() Form1.ClassRSA.Decrypt("AQID", "<RSAKeyValue><Modulus>"))
        Assert.ThrowsAny(Of Exception)(Sub() Form1.ClassRSA.GenerateKeys("", "", 513))
        ' A 512-bit key takes a 64-byte text smaller than its modulus, but not a 65-byte one
        Dim sPrivateKeyXML As String = "", sPublicKeyXML As String = ""
        Form1.ClassRSA.GenerateKeys(sPrivateKeyXML, sPublicKeyXML, 512)
        Assert.Equal(New String("x"c, 64), Form1.ClassRSA.Decrypt(Form1.ClassRSA.Encrypt(New String("x"c, 64), sPublicKeyXML), sPrivateKeyXML))
        Assert.ThrowsAny(Of Exception)(Function() Form1.ClassRSA.Encrypt(New String("x"c, 65), sPublicKeyXML))
    End Sub
End Class
