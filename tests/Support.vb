<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The steps the tests share: records in the iForm MariaDB and in the SQL Server stand-in (both
''' started by scripts/services.sh), the report IDs table a caller hands in, one form rendered
''' the way a caller renders it, and the text of the PDF that came back.
''' </summary>
Module Support
    Const IformConnection As String = "Server=127.0.0.1;Port=3306;Database=iformdb;uid=iform_user;password=<iform-db-password>"

    ''' <summary>Runs one statement on iformdb; values bind to @p0, @p1, ... in order.</summary>
    Sub Iform(ByVal SQL As String, ByVal ParamArray Values() As Object)
        Using con As New MySqlConnection(IformConnection)
            con.Open()
            Dim cmd As New MySqlCommand(SQL, con)
            For i = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs one statement on a database of the SQL Server stand-in and returns the first value.</summary>
    Function Sql(ByVal Database As String, ByVal Statement As String, ByVal ParamArray Values() As Object) As Object
        Using con As New SqlConnection("Data Source=127.0.0.1;Initial Catalog=" & Database & ";user id=Clinical;pwd=x")
            con.Open()
            Dim cmd As New SqlCommand(Statement, con)
            For i = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Function ReportIDs(ByVal ParamArray IDs() As String) As DataTable
        Dim table As New DataTable
        table.Columns.Add("ID")
        For Each ID In IDs
            table.Rows.Add(ID)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Renders through ProcessPremierForms into a new file and returns the PDF's words joined by
    ''' spaces, or Nothing when it returned False. A True with no file gives "".
    ''' </summary>
    Function Render(ByVal Form As String, ByVal ID As String, Optional ByVal IDs As DataTable = Nothing, Optional ByVal Meds As String = "", Optional ByVal Coded As Boolean = False) As String
        Dim file = NewPdfPath()
        If Not New CreateFormClass().ProcessPremierForms(Form, ID, If(IDs, ReportIDs()), Meds, False, file, Coded) Then
            Assert.False(IO.File.Exists(file))
            Return Nothing
        End If
        Return PdfText(file)
    End Function

    Function NewPdfPath() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
    End Function

    Function PdfText(ByVal File As String) As String
        If Not IO.File.Exists(File) Then Return ""
        Using doc = PdfDocument.Open(File)
            Return String.Join(" ", doc.GetPages().SelectMany(Function(p) p.GetWords()).Select(Function(w) w.Text))
        End Using
    End Function

    ''' <summary>How the report-server stand-in lists one parameter it received.</summary>
    Function Sent(ByVal Name As String, ByVal Value As String) As String
        Return Name & " = " & Value
    End Function
End Module
