Imports System.Text
Imports System.Security.Cryptography

Public Class Form1

    Private Sub Button_GenerateKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GenerateKeys.Click
        Try
            ' This variable is built-in with the default value
            Dim sPrivateKeyXML As String = ""

            ' This variable is built-in with the default value
            Dim sPublicKeyXML As String = ""

            ' The easy way to generate the keys
            ClassRSA.GenerateKeys(sPrivateKeyXML, sPublicKeyXML, CInt(NumericUpDown_KeySize.Value))

            ' Print the private key on the screen
            TextBox_PrivateKey.Text = sPrivateKeyXML

            ' Print the public key on the screen
            TextBox_PublicKey.Text = sPublicKeyXML

            ' This variable is built-in with the default value
            Dim sTestText As String = "Test"

            ' The easy way to encrypt stuff (before calling the "Decrypt" function)
            Dim sEncryptedText As String = ClassRSA.Encrypt(sTestText, sPrivateKeyXML)

            ' The easy way to decrypt stuff
            Dim sDecryptedText As String = ClassRSA.Decrypt(sEncryptedText, sPublicKeyXML)

            ' Just a quick test
            If sTestText <> sDecryptedText Then
                MsgBox("Test fail")
            End If
        Catch oError As Exception
            ' Output the exception to the screen
            MsgBox(oError.ToString(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button_Encrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Encrypt.Click
        Try
            ' Check if we are using the private key or the public key
            If CheckBox_UsePrivateKey.Checked Then
                ' The easy way to encrypt stuff (before calling the "Decrypt" function)
                TextBox_Encrypted.Text = ClassRSA.Encrypt(TextBox_Text.Text, TextBox_PrivateKey.Text)
            Else
                ' The easy way to encrypt stuff (before calling the "Decrypt" function)
                TextBox_Encrypted.Text = ClassRSA.Encrypt(TextBox_Text.Text, TextBox_PublicKey.Text)
            End If
        Catch oError As Exception
            ' Output the exception to the screen
            MsgBox(oError.ToString(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button_Decrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Decrypt.Click
        Try
            ' Check if we are using the private key or the public key
            If CheckBox_UsePrivateKey.Checked Then
                ' The easy way to decrypt stuff
                TextBox_Decrypted.Text = ClassRSA.Decrypt(TextBox_Encrypted.Text, TextBox_PrivateKey.Text)
            Else
                ' The easy way to decrypt stuff
                TextBox_Decrypted.Text = ClassRSA.Decrypt(TextBox_Encrypted.Text, TextBox_PublicKey.Text)
            End If
        Catch oError As Exception
            ' Output the exception to the screen
            MsgBox(oError.ToString(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Class ClassRSA
        ''' <summary>
        ''' Generates a new set of RSA keys (Key size maximum value: 16384; Recommended minimum key size: 2048)
        ''' </summary>
        ''' <param name="r_sPrivateKeyXML">Output: Private key in XML format</param>
        ''' <param name="r_sPublicKeyXML">Output: Public key in XML format</param>
        ''' <param name="iKeySize">Number of bits</param>
        Public Shared Sub GenerateKeys(ByRef r_sPrivateKeyXML As String, ByRef r_sPublicKeyXML As String, Optional ByVal iKeySize As Integer = 2048)
            ' Initiate the RSA generator
            Using oRSA As New RSACryptoServiceProvider(iKeySize)
                Try
                    ' Generate the keys
                    r_sPrivateKeyXML = oRSA.ToXmlString(True)
                    r_sPublicKeyXML = oRSA.ToXmlString(False)
                Finally
                    oRSA.PersistKeyInCsp = False
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Encrypts a text string using a given RSA key
        ''' </summary>
        ''' <param name="sText">Text to encrypt</param>
        ''' <param name="sKeyXML">Valid RSA key in XML format</param>
        ''' <returns>Encrypted text</returns>
        Public Shared Function Encrypt(sText As String, sKeyXML As String) As String
            ' Convert the text into an array of bytes
            Dim oUTF8 As New UTF8Encoding(False)
            Dim bEncryptText() As Byte = oUTF8.GetBytes(sText)

            ' Initiate the RSA generator
            Using oRSA As New RSACryptoServiceProvider
                Try
                    ' Load the key into the RSA crypto provider
                    oRSA.FromXmlString(sKeyXML)

                    Dim bEncryptedText() As Byte

                    ' RSA gives back only a value smaller than the modulus
                    If New BigInteger(bEncryptText).compareTo(New BigInteger(oRSA.ExportParameters(False).Modulus)) >= 0 Then
                        Throw New CryptographicException("The text is too long for this key size")
                    End If

                    If oRSA.PublicOnly Then
                        ' Encrypt the array of bytes with RSA
                        With oRSA.ExportParameters(False)
                            bEncryptedText = New BigInteger(bEncryptText).modPow(New BigInteger(.Exponent), New BigInteger(.Modulus)).getBytes()
                        End With
                    Else
                        ' Encrypt the array of bytes with RSA
                        With oRSA.ExportParameters(True)
                            bEncryptedText = New BigInteger(bEncryptText).modPow(New BigInteger(.D), New BigInteger(.Modulus)).getBytes()
                        End With
                    End If

                    ' Return the encrypted text as a base64 text string
                    Return Convert.ToBase64String(bEncryptedText)
                Finally
                    oRSA.PersistKeyInCsp = False
                End Try
            End Using
        End Function

        ''' <summary>
        ''' Decrypts a base64 encoded text using a given RSA key
        ''' </summary>
        ''' <param name="sTextBase64">The text to decrypt, encoded as base64</param>
        ''' <param name="sKeyXML">Valid RSA key in XML format</param>
        ''' <returns>Decrypted text</returns>
        Public Shared Function Decrypt(sTextBase64 As String, sKeyXML As String) As String
            ' Convert the base64 text into an array of bytes
            Dim oUTF8 As New UTF8Encoding(False)
            Dim bEncryptedText() As Byte = Convert.FromBase64String(sTextBase64)

            ' Initiate the RSA generator
            Using oRSA As New RSACryptoServiceProvider
                Try
                    ' Load the key into the RSA crypto provider
                    oRSA.FromXmlString(sKeyXML)

                    ' Decrypt the array of bytes with RSA
                    Dim bDecryptedText() As Byte

                    If oRSA.PublicOnly Then
                        With oRSA.ExportParameters(False)
                            bDecryptedText = New BigInteger(bEncryptedText).modPow(New BigInteger(.Exponent), New BigInteger(.Modulus)).getBytes()
                        End With
                    Else
                        With oRSA.ExportParameters(True)
                            bDecryptedText = New BigInteger(bEncryptedText).modPow(New BigInteger(.D), New BigInteger(.Modulus)).getBytes()
                        End With
                    End If

                    ' Return the decrypted text as a text string
                    Return oUTF8.GetString(bDecryptedText)
                Finally
                    oRSA.PersistKeyInCsp = False
                End Try
            End Using
        End Function
    End Class

End Class
