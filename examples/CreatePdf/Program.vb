''' <summary>
''' The caller's part: turns the command line into the arguments of ProcessPremierForms, renders
''' one form and prints whether the PDF was built.
''' Arguments: form name, record ID, output file, then optionally the report IDs (comma-separated,
''' one ReportIDs row each, in order), meds and coded (True or False).
''' </summary>
Module Program
    Function Main(ByVal args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: CreatePdf.exe <form name> <record ID> <output file> [report IDs] [meds] [coded]")
            Return 2
        End If
        Dim ReportIDs As New DataTable
        ReportIDs.Columns.Add("ID")
        If args.Length > 3 AndAlso args(3) <> "" Then
            For Each ID As String In args(3).Split(","c)
                ReportIDs.Rows.Add(ID)
            Next
        End If
        Dim Meds As String = If(args.Length > 4, args(4), "")
        Dim Coded As Boolean = args.Length > 5 AndAlso Boolean.Parse(args(5))
        Dim Built As Boolean = New CreatePdfForm.CreateFormClass().ProcessPremierForms(args(0), args(1), ReportIDs, Meds, False, args(2), Coded)
        Console.WriteLine(Built)
        Return If(Built, 0, 1)
    End Function
End Module
