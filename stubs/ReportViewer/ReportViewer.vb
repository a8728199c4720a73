' Stand-in for Microsoft.Reporting.WebForms (ReportViewer local reports), which no package registry
' serves. It has only the members the library calls. LocalReport.Render reads the .rdlc template,
' binds each dataset to the data source of the same name and writes a plain PDF of the report's
' text boxes (literal text and =Fields!name.Value values) in Helvetica through PdfPig.

Namespace Microsoft.Reporting.WebForms

    ''' <summary>The viewer control; only its local report is used.</summary>
    Public Class ReportViewer
        Public ReadOnly Property LocalReport As New LocalReport()
    End Class

    ''' <summary>Named data for one dataset of the report: an IEnumerable of rows.</summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    ''' <summary>A rendering warning; this renderer reports none.</summary>
    Public Class Warning
    End Class

    Public Class LocalReport
        ''' <summary>
        ''' Pages are always US Letter with half-inch margins here, whereas ReportViewer takes the
        ''' page size and margins from the report definition.
        ''' </summary>
        Private Const PageWidth As Double = 612, PageHeight As Double = 792, Margin As Double = 36

        ''' <summary>
        ''' Stored but never read, because this stub draws no images at all.
        ''' </summary>
        Public Property EnableExternalImages As Boolean
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)()

        ''' <summary>
        ''' Does nothing here, since each Render call reads the data sources afresh.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        ''' <summary>Renders the report as PDF. The template path may be a Windows path: backslashes
        ''' are separators and a drive-letter path X:\a resolves to /mnt/x/a.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only PDF is rendered here, while ReportViewer's local report also renders formats
            ' such as Excel, Word and Image.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The rendering extension '" & format & "' is not supported.")
            End If
            Dim report = XDocument.Load(MapPath(ReportPath)).Root

            ' Every dataset needs a data source of its name; its fields map to row properties.
            _fields = New Dictionary(Of String, Dictionary(Of String, String))()
            _rows = New Dictionary(Of String, List(Of Object))()
            For Each ds In report.Descendants().Where(Function(e) e.Name.LocalName = "DataSet")
                Dim dsName = CStr(ds.Attribute("Name"))
                Dim source = DataSources.FirstOrDefault(Function(s) s.Name = dsName)
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dsName & "'.")
                End If
                Dim map As New Dictionary(Of String, String)()
                For Each f In ds.Descendants().Where(Function(e) e.Name.LocalName = "Field")
                    Dim dataField = f.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "DataField")
                    map(CStr(f.Attribute("Name"))) = If(dataField Is Nothing, CStr(f.Attribute("Name")), dataField.Value)
                Next
                _fields(dsName) = map
                ' A value that is not IEnumerable, such as a plain DataTable, yields no rows here,
                ' although ReportViewer accepts a DataTable as a data source; each row's fields
                ' are read from its public properties, not from columns.
                _rows(dsName) = If(TryCast(source.Value, IEnumerable), New Object() {}).Cast(Of Object)().ToList()
            Next

            _doc = New PdfDocumentBuilder()
            _font = _doc.AddStandard14Font(Standard14Font.Helvetica)
            NewPage()
            Dim firstDataSet = _fields.Keys.FirstOrDefault()
            Dim body = report.Descendants().First(Function(e) e.Name.LocalName = "Body")
            Emit(body, firstDataSet, If(firstDataSet Is Nothing, Nothing, _rows(firstDataSet).FirstOrDefault()), False)
            Dim bytes = _doc.Build()

            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            Return bytes
        End Function

        Private _fields As Dictionary(Of String, Dictionary(Of String, String))
        Private _rows As Dictionary(Of String, List(Of Object))
        Private _doc As PdfDocumentBuilder
        Private _font As PdfDocumentBuilder.AddedFont
        Private _page As PdfPageBuilder
        Private _y As Double

        Private Shared Function MapPath(path As String) As String
            Dim p = Regex.Replace(path, "[\\/]+", "/")
            Dim drive = Regex.Match(p, "^([A-Za-z]):/")
            If drive.Success Then p = "/mnt/" & drive.Groups(1).Value.ToLowerInvariant() & "/" & p.Substring(3)
            Return p
        End Function

        ''' <summary>Writes the text boxes under an element in document order. A Tablix repeats its
        ''' contents once per row of its dataset; text boxes outside one use the first row.</summary>
        Private Sub Emit(parent As XElement, dataSet As String, row As Object, inRegion As Boolean)
            For Each el In parent.Elements()
                Select Case el.Name.LocalName
                    Case "Textbox"
                        EmitTextbox(el, dataSet, row)
                    Case "Tablix"
                        If inRegion Then
                            Emit(el, dataSet, row, True)
                        Else
                            Dim setName = el.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "DataSetName")
                            Dim ds = If(setName Is Nothing, dataSet, setName.Value)
                            If ds IsNot Nothing AndAlso _rows.ContainsKey(ds) Then
                                For Each r In _rows(ds)
                                    Emit(el, ds, r, True)
                                    _y -= 8
                                Next
                            End If
                        End If
                    Case "Style", "DataSetName", "Visibility"
                    Case Else
                        Emit(el, dataSet, row, inRegion)
                End Select
            Next
        End Sub

        Private Sub EmitTextbox(textbox As XElement, dataSet As String, row As Object)
            For Each para In textbox.Descendants().Where(Function(e) e.Name.LocalName = "Paragraph")
                Dim runs = para.Descendants().Where(Function(e) e.Name.LocalName = "TextRun").ToList()
                Dim text = String.Concat(runs.Select(Function(r) Evaluate(Child(r, "Value"), dataSet, row)))
                Dim sizeText = runs.SelectMany(Function(r) r.Descendants()).FirstOrDefault(Function(e) e.Name.LocalName = "FontSize")
                Dim size = If(sizeText Is Nothing, 10.0, Val(sizeText.Value))
                For Each line In text.Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)
                    For Each part In Wrap(line, size)
                        If _y - size * 1.25 < Margin Then NewPage()
                        _y -= size * 1.25
                        _page.AddText(part, size, New PdfPoint(Margin, _y), _font)
                    Next
                Next
            Next
        End Sub

        Private Shared Function Child(el As XElement, name As String) As String
            Dim c = el.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
            Return If(c Is Nothing, "", c.Value)
        End Function

        ''' <summary>Literal text, a string literal, or a =Fields!name.Value reference.</summary>
        Private Function Evaluate(expr As String, dataSet As String, row As Object) As String
            Dim field = Regex.Match(expr, "^\s*=\s*Fields!(\w+)\.Value\s*$")
            If field.Success Then
                If row Is Nothing OrElse dataSet Is Nothing Then Return ""
                Dim dataField As String = Nothing
                If Not _fields(dataSet).TryGetValue(field.Groups(1).Value, dataField) Then Return ""
                Dim prop = row.GetType().GetProperty(dataField, BindingFlags.Public Or BindingFlags.Instance)
                If prop Is Nothing Then Return ""
                Try
                    Dim v = prop.GetValue(row, Nothing)
                    Return If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
                Catch ex As TargetInvocationException When TypeOf ex.InnerException Is StrongTypingException
                    Return ""
                End Try
            End If
            Dim literal = Regex.Match(expr, "^\s*=\s*""(.*)""\s*$")
            If literal.Success Then Return literal.Groups(1).Value.Replace("""""", """")
            ' Any other expression, such as a function call or arithmetic, is printed as its raw
            ' text instead of being evaluated as ReportViewer would.
            Return expr
        End Function

        ''' <summary>Splits a line into pieces that fit the page width, at spaces where possible.</summary>
        Private Function Wrap(line As String, size As Double) As List(Of String)
            ' Characters outside printable ASCII and Latin-1 are printed as question marks, and
            ' tabs as spaces, because only the standard Helvetica font is used.
            line = New String(line.Select(Function(c) If((c >= " "c AndAlso c <= "~"c) OrElse (AscW(c) >= 160 AndAlso AscW(c) <= 255), c, If(c = vbTab, " "c, "?"c))).ToArray())
            Dim result As New List(Of String)()
            Do While Width(line, size) > PageWidth - 2 * Margin
                Dim cut = line.Length - 1
                Do While cut > 1 AndAlso Width(line.Substring(0, cut), size) > PageWidth - 2 * Margin
                    cut -= 1
                Loop
                Dim space = line.LastIndexOf(" "c, cut)
                If space > 0 Then cut = space
                result.Add(line.Substring(0, cut))
                line = line.Substring(cut).TrimStart()
            Loop
            result.Add(line)
            Return result
        End Function

        Private Function Width(text As String, size As Double) As Double
            If text.Length = 0 Then Return 0
            Return _page.MeasureText(text, size, New PdfPoint(0, 0), _font).Last().EndBaseLine.X
        End Function

        Private Sub NewPage()
            _page = _doc.AddPage(PageWidth, PageHeight)
            _y = PageHeight - Margin
        End Sub
    End Class

End Namespace
