''' <summary>
''' Runs the report for one inspection on a data file and writes its printed text to standard
''' output.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 5 Then
            Console.Error.WriteLine("usage: ReportExample <data file> <inspection GUID> <order GUID> <order number> <facility name>")
            Return 1
        End If

        Dim methods As New Methods(args(0))
        Dim anonClassI As New AnonymousClassI With {.GUID = Guid.Parse(args(1)), .AnonClassA_GUID = Guid.Parse(args(2))}
        Dim report As New repEmpfehlungenZurBeseitigungQualitaetsdef(anonClassI, methods, args(3), args(4))
        report.Run()
        Console.WriteLine(report.PrintedText)
        Return 0
    End Function

End Module
