''' <summary>
''' Checks that decrypting under a different keyword never gives back the original bytes.
''' </summary>
Public Class EncDecTests

    <Fact>
    Public Sub AnotherKeywordDoesNotGiveTheOriginalBack()
        Dim Original() As Byte = Text.Encoding.UTF8.GetBytes("A secret text")
        Dim Encoded() As Byte = EncDec.EncryptBytes(Original, "Right")
        Dim Decoded() As Byte = Nothing
        Try
            Decoded = EncDec.DecryptBytes(Encoded, "Wrong")
        Catch ex As Security.Cryptography.CryptographicException
            ' Most often the wrong key leaves the padding broken.
        End Try
        ' If decryption threw, Decoded is still Nothing, which also differs from Original, so
        ' either outcome passes.
        Assert.NotEqual(Original, Decoded)
    End Sub
End Class
