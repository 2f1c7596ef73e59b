''' <summary>
''' Prints StrLeft and StrRight of the first argument, using the second argument as the length, each
''' wrapped in brackets.
''' </summary>
Module Program

    Sub Main(ByVal Args As String())
        Dim Text As String = Args(0)
        Dim Length As Integer = CInt(Args(1))
        Console.WriteLine("[" & StrLeft(Text, Length) & "]")
        Console.WriteLine("[" & StrRight(Text, Length) & "]")
    End Sub

End Module
