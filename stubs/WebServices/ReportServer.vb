' Stand-in for the report server's execution endpoint,
' http://clinical-sql.example/ReportServer/ReportExecution2005.asmx (SOAP 1.1, document/literal,
' namespace http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices).
' It holds the report paths listed in reports.txt and serves the three calls the library makes:
'   LoadReport(Report, HistoryID): opens an execution for a known path; the new ExecutionID comes
'     back in executionInfo and in the ExecutionHeader SOAP header.
'   SetExecutionParameters(Parameters, ParameterLanguage): keeps the parameters of the execution
'     named by the ExecutionHeader header (nil array elements are skipped).
'   Render(Format, DeviceInfo): a PDF whose text lists the report path and each parameter name and
'     value received, in order.
' An empty or unknown path, an unknown execution, another format or operation is answered with a
' SOAP fault and HTTP 500, as the report server does.

Public Class ReportServer

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private Shared ReadOnly Rs As XNamespace = "http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"

    Private Class Execution
        Public ReportPath As String
        Public Parameters As New List(Of String)
    End Class

    Private ReadOnly reportPaths As New List(Of String)
    Private ReadOnly executions As New Dictionary(Of String, Execution)

    ''' <summary>Reads one report path a line; # starts a comment line.</summary>
    Public Sub New(reportsFile As String)
        reportPaths.AddRange(File.ReadAllLines(reportsFile).Select(Function(l) l.Trim()).Where(Function(l) l <> "" AndAlso Not l.StartsWith("#")))
    End Sub

    Public Function Handle(soapAction As String, body As Byte()) As HttpAnswer
        Dim envelope As XElement = XElement.Load(New MemoryStream(body))
        Dim request As XElement = envelope.Element(Soap + "Body").Elements().First()
        Dim operation As String = soapAction.Trim(""""c)
        operation = operation.Substring(operation.LastIndexOf("/"c) + 1)
        If operation = "LoadReport" Then
            Dim reportPath As String = CStr(request.Element(Rs + "Report"))
            ' The catalog matches paths without regard to case.
            Dim known As String = reportPaths.FirstOrDefault(Function(p) String.Equals(p, reportPath, StringComparison.OrdinalIgnoreCase))
            If String.IsNullOrEmpty(reportPath) Then Return Fault("rsInvalidItemPath", "The path of the item '" & reportPath & "' is not valid.")
            If known Is Nothing Then Return Fault("rsItemNotFound", "The item '" & reportPath & "' cannot be found.")
            Dim id As String = Guid.NewGuid().ToString("N").Substring(0, 24)
            SyncLock executions
                executions(id) = New Execution With {.ReportPath = known}
            End SyncLock
            Return Answer(New XElement(Rs + "ExecutionHeader", New XElement(Rs + "ExecutionID", id)),
                          New XElement(Rs + "LoadReportResponse", Info(id, known)))
        End If

        Dim executionId As String = CStr(envelope.Element(Soap + "Header")?.Element(Rs + "ExecutionHeader")?.Element(Rs + "ExecutionID"))
        Dim run As Execution = Nothing
        SyncLock executions
            If executionId Is Nothing OrElse Not executions.TryGetValue(executionId, run) Then
                Return Fault("rsExecutionNotFound", "Execution '" & executionId & "' cannot be found")
            End If
        End SyncLock

        If operation = "SetExecutionParameters" Then
            Dim values As New List(Of String)
            For Each p As XElement In request.Element(Rs + "Parameters").Elements(Rs + "ParameterValue")
                If CStr(p.Attribute(Xsi + "nil")) = "true" Then Continue For
                Dim value As XElement = p.Element(Rs + "Value")
                values.Add(CStr(p.Element(Rs + "Name")) & " = " & If(value Is Nothing OrElse CStr(value.Attribute(Xsi + "nil")) = "true", "(null)", value.Value))
            Next
            run.Parameters = values
            Return Answer(Nothing, New XElement(Rs + "SetExecutionParametersResponse", Info(executionId, run.ReportPath)))
        ElseIf operation = "Render" Then
            Dim format As String = CStr(request.Element(Rs + "Format"))
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Return Fault("rsRenderingExtensionNotFound", "Cannot render the report in the format '" & format & "'.")
            End If
            Return Answer(Nothing, New XElement(Rs + "RenderResponse",
                New XElement(Rs + "Result", Convert.ToBase64String(Pdf(run))),
                New XElement(Rs + "Extension", "pdf"),
                New XElement(Rs + "MimeType", "application/pdf"),
                New XElement(Rs + "Encoding"),
                New XElement(Rs + "Warnings"),
                New XElement(Rs + "StreamIds")))
        End If
        Return Fault("rsOperationNotSupported", "The operation '" & operation & "' is not supported by this server.")
    End Function

    ''' <summary>The execution's state, as executionInfo in LoadReport and SetExecutionParameters.</summary>
    Private Shared Function Info(id As String, reportPath As String) As XElement
        Dim now As String = DateTime.Now.ToString("s", CultureInfo.InvariantCulture)
        Return New XElement(Rs + "executionInfo",
            New XElement(Rs + "HasSnapshot", "false"),
            New XElement(Rs + "NeedsProcessing", "true"),
            New XElement(Rs + "AllowQueryExecution", "true"),
            New XElement(Rs + "CredentialsRequired", "false"),
            New XElement(Rs + "ParametersRequired", "false"),
            New XElement(Rs + "ExpirationDateTime", DateTime.Now.AddMinutes(10).ToString("s", CultureInfo.InvariantCulture)),
            New XElement(Rs + "ExecutionDateTime", now),
            New XElement(Rs + "NumPages", "0"),
            New XElement(Rs + "HasDocumentMap", "false"),
            New XElement(Rs + "ExecutionID", id),
            New XElement(Rs + "ReportPath", reportPath),
            New XElement(Rs + "AutoRefreshInterval", "0"))
    End Function

    ''' <summary>The report path, then "name = value" per parameter, one a line, 50 lines a page.</summary>
    Private Shared Function Pdf(run As Execution) As Byte()
        Dim builder As New PdfDocumentBuilder()
        Dim font = builder.AddStandard14Font(Standard14Font.Helvetica)
        Dim page As PdfPageBuilder = Nothing
        Dim y As Double = 0
        For Each line As String In New String() {"Report: " & run.ReportPath}.Concat(run.Parameters)
            If y < 60 Then
                page = builder.AddPage(PageSize.Letter)
                y = 740
            End If
            ' The standard Helvetica font writes printable ASCII only.
            page.AddText(New String(line.Select(Function(c) If(c >= " "c AndAlso c <= "~"c, c, "?"c)).ToArray()), 11, New PdfPoint(50, y), font)
            y -= 14
        Next
        Return builder.Build()
    End Function

    Private Shared Function Answer(header As XElement, result As XElement) As HttpAnswer
        Return Envelope(200, New XElement(Soap + "Header",
            New XElement(Rs + "ServerInfoHeader", New XElement(Rs + "ReportServerVersionNumber", "9.00")), header),
            result)
    End Function

    ''' <summary>
    ''' A SOAP 1.1 fault with the error code in faultstring and no detail element: Mono's WCF client
    ''' reads a detail as its own ExceptionDetail type and would fail on any other.
    ''' </summary>
    Private Shared Function Fault(errorCode As String, message As String) As HttpAnswer
        Return Envelope(500, Nothing, New XElement(Soap + "Fault",
            New XElement("faultcode", "soap:Client"),
            New XElement("faultstring", message & " (" & errorCode & ")")))
    End Function

    Private Shared Function Envelope(status As Integer, header As XElement, content As XElement) As HttpAnswer
        Dim doc As New XElement(Soap + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soap", Soap),
            New XAttribute(XNamespace.Xmlns + "xsi", Xsi),
            header, New XElement(Soap + "Body", content))
        Return New HttpAnswer(status, "text/xml; charset=utf-8", "<?xml version=""1.0"" encoding=""utf-8""?>" & doc.ToString(SaveOptions.DisableFormatting))
    End Function

End Class
