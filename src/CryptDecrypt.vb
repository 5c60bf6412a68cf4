Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Decrypts a firmware file: Base64 text of the Intel-HEX text encrypted with AES-256 (CBC,
''' PKCS7), key = SHA-256 of the key text, IV = MD5 of the key text.
''' </summary>
Public Class CryptDecrypt

    ''' <summary>
    ''' Returns the plain text, or "" when the text does not decrypt with this key.
    ''' </summary>
    Public Function Decrypt(ByVal text As String, ByVal key As String) As String
        Try
            Dim dati() As Byte = Convert.FromBase64String(text)
            Using aes As Aes = Aes.Create()
                aes.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
                aes.IV = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
                Using dec As ICryptoTransform = aes.CreateDecryptor()
                    Return Encoding.UTF8.GetString(dec.TransformFinalBlock(dati, 0, dati.Length))
                End Using
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
