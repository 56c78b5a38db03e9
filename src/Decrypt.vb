''' <summary>
''' Reverses a position-dependent character shift, where each character code is raised by 255 when
''' 95 or below and then lowered by 95 plus its 1-based position.
''' </summary>
Public Class Decrypt

    Public Function DE_Crypt(ByVal Str2Decr As String) As String
        Dim Decrypted As String = ""
        Dim ByteCode As Integer = 0
        Dim TmpChar As String = ""
        Dim Crlen As Integer = Len(Str2Decr)
        Dim i As Integer = 1

        For i = 1 To Crlen
            TmpChar = Mid(Str2Decr, i, 1)
            ByteCode = Asc(TmpChar)
            ' Wrapping low codes upward keeps the result positive, e.g. code 50 at position 2
            ' gives 50 + 255 − 97 = 208.
            If Not ByteCode > 95 Then ByteCode = ByteCode + 255
            ByteCode = ByteCode - (95 + i)
            TmpChar = Chr(ByteCode)
            Decrypted = Decrypted & TmpChar
        Next
        DE_Crypt = Decrypted
    End Function

End Class
