''' <summary>
''' Checks DE_Crypt against fixed pairs of ciphertext and expected plaintext, including that an
''' empty input decrypts to an empty string.
''' </summary>
Public Class DecryptTests

    <Theory>
    <InlineData("¨Ê", "Hi")>
    <InlineData("£ÂÈM", "Café")>
    <InlineData("", "")>
    Public Sub DE_Crypt_ReturnsPlainText(cipher As String, plain As String)
        Assert.Equal(plain, New DeCrypt.Decrypt.Decrypt().DE_Crypt(cipher))
    End Sub

End Class
