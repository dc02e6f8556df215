Module EncDec

    ' AES with its key and IV derived from the keyword, so the same keyword always gives the
    ' same result and only that keyword turns it back.
    Private ReadOnly KeySalt() As Byte = System.Text.Encoding.UTF8.GetBytes("StringCrypt.EncDec")

    Private Function Transform(ByVal Data() As Byte, ByVal Keyword As String, ByVal Encrypt As Boolean) As Byte()
        Using Derive As New System.Security.Cryptography.Rfc2898DeriveBytes(Keyword, KeySalt), Cipher As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            Cipher.Key = Derive.GetBytes(32)
            Cipher.IV = Derive.GetBytes(16)
            Using Crypto As System.Security.Cryptography.ICryptoTransform = If(Encrypt, Cipher.CreateEncryptor(), Cipher.CreateDecryptor())
                Return Crypto.TransformFinalBlock(Data, 0, Data.Length)
            End Using
        End Using
    End Function

    Public Function EncryptBytes(ByVal Data() As Byte, ByVal Keyword As String) As Byte()
        Return Transform(Data, Keyword, True)
    End Function

    Public Function DecryptBytes(ByVal Data() As Byte, ByVal Keyword As String) As Byte()
        Return Transform(Data, Keyword, False)
    End Function

    ' Base64, so the result can be shown in a TextBox and pasted back.
    Public Function EncryptString(ByVal Text As String, ByVal Keyword As String) As String
        Return Convert.ToBase64String(Transform(System.Text.Encoding.UTF8.GetBytes(Text), Keyword, True))
    End Function

    Public Function DecryptString(ByVal Text As String, ByVal Keyword As String) As String
        Return System.Text.Encoding.UTF8.GetString(Transform(Convert.FromBase64String(Text), Keyword, False))
    End Function
End Module
