''' <summary>
''' Decrypts each command-line argument with a new instance and prints each result on its own line.
''' </summary>
Module Program

    Sub Main(args As String())
        For Each arg As String In args
            Console.WriteLine(New DeCrypt.Decrypt.Decrypt().DE_Crypt(arg))
        Next
    End Sub

End Module
