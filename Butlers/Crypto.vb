''' <summary>
''' The firmware file's encoding: Base64 text encrypted with TripleDES, whose key and IV are the
''' SHA1 hash of the key text (UTF-16) cut or zero-padded to 24 and 8 bytes. The plain text is
''' UTF-16.
''' </summary>
Public Class Crypto

    Public Shared Function Decrypt(ByVal encryptedText As String, ByVal key As String) As String
        Using des As New System.Security.Cryptography.TripleDESCryptoServiceProvider
            des.Key = TruncateHash(key, des.KeySize \ 8)
            des.IV = TruncateHash(key, des.BlockSize \ 8)
            Dim encrypted As Byte() = Convert.FromBase64String(encryptedText)
            Using plain As New System.IO.MemoryStream
                Using decoder As New System.Security.Cryptography.CryptoStream(plain, des.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)
                    decoder.Write(encrypted, 0, encrypted.Length)
                    decoder.FlushFinalBlock()
                    Return System.Text.Encoding.Unicode.GetString(plain.ToArray())
                End Using
            End Using
        End Using
    End Function

    Private Shared Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Using sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider
            Dim hash As Byte() = sha1.ComputeHash(System.Text.Encoding.Unicode.GetBytes(key))
            ReDim Preserve hash(length - 1)
            Return hash
        End Using
    End Function

End Class
