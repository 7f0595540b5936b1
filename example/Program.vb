''' <summary>
''' Joins the command-line arguments with spaces and prints what Rot13Helper.Transform returns for
''' them.
''' </summary>
Module Program
    Sub Main(args As String())
        Console.WriteLine(Rot13Helper.Transform(String.Join(" ", args), ""))
    End Sub
End Module
