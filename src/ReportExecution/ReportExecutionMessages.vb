Option Strict On
Option Explicit On


Namespace ReportExecution
    
    ''' <summary>
    ''' Request and response messages of the execution contract, one pair per operation. The
    ''' SOAP body is one wrapper element named after the operation (requests) or the operation
    ''' plus "Response" (responses), in the server's namespace, holding the body members in Order.
    ''' Fields marked MessageHeader travel as SOAP headers instead: ExecutionHeader and
    ''' TrustedUserHeader go out with requests, ServerInfoHeader (and ExecutionHeader for the
    ''' Load calls) come back with responses. Field names are the XML element names, which is why
    ''' some start in lower case: keep them as the WSDL spells them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecureMethods", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ListSecureMethodsRequest
        
        ''' <summary>
        ''' ListSecureMethods takes no body parameters, so this header is the only field a caller
        ''' sets, and the request wrapper element goes out with no child elements.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecureMethodsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ListSecureMethodsResponse
        
        ''' <summary>
        ''' Every response class in this contract declares a ServerInfoHeader field, so code that
        ''' inspects server details can read it from any response type without special cases.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' The sole body member, hence Order 0. The result is a string array rather than a single
        ''' string, so callers iterate it instead of reading one value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public ListSecureMethodsResult() As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReport", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportRequest
        
        ''' <summary>
        ''' No ExecutionHeader is declared on this request. This is the first call in a sequence,
        ''' and its response is where an ExecutionHeader first comes back.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0 writes Report before HistoryID inside the wrapper. Swapping the two Order values
        ''' would swap the elements on the wire, and the server reads them by that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Report As String
        
        ''' <summary>
        ''' Order 1, the second body element. Report and HistoryID are both plain strings, so
        ''' nothing in the types catches them being passed the wrong way round; assign them by name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public HistoryID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReportResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportResponse
        
        ''' <summary>
        ''' Returned as a SOAP header alongside ExecutionHeader below. Neither header counts toward
        ''' the body Order numbering, so adding or removing a header never shifts the body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' This ExecutionHeader has the same type as the ExecutionHeader field on every later
        ''' request, such as SetExecutionParameters, Render and Sort, so the caller can assign this
        ''' value to those requests directly.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Order 0, the only body member. The lower-case element name executionInfo belongs to this
        ''' operation, while LoadDrillthroughTargetResponse spells its counterpart ExecutionInfo, so
        ''' code that picks the field by name must handle both spellings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReport2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReport2Request
        
        ''' <summary>
        ''' LoadReport2Request declares the same header and the same body members, in the same
        ''' Order, as LoadReportRequest. Only the wrapper name differs, and that name selects the
        ''' operation on the server.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, matching LoadReportRequest, so Report is the first element of the LoadReport2
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Report As String
        
        ''' <summary>
        ''' Order 1. Because the request bodies match, moving a caller from LoadReport to
        ''' LoadReport2 changes only which request and response classes it builds, not the values it
        ''' fills in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public HistoryID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReport2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReport2Response
        
        ''' <summary>
        ''' Response header, declared in the same position as in LoadReportResponse.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' This header has the same ExecutionHeader type that LoadReportResponse returns, so
        ''' requests of both the plain and the "2" families accept it without conversion.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' This is the one difference in shape from LoadReportResponse: the body member is typed
        ''' ExecutionInfo2 rather than ExecutionInfo. Code that reads execution details must use the
        ''' type that matches the operation it called.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReportDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportDefinitionRequest
        
        ''' <summary>
        ''' Request header only. Like LoadReport, LoadReportDefinition sends no ExecutionHeader,
        ''' because it starts an execution rather than continuing one.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the single body member. With DataType base64Binary the serializer writes the
        ''' byte array as base64 text, so the caller passes raw bytes; encoding them first would
        ''' double-encode the definition.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Definition() As Byte
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReportDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportDefinitionResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Six operations in this file return an ExecutionHeader in their response: LoadReport,
        ''' LoadReport2, LoadReportDefinition, LoadReportDefinition2 and both LoadDrillthroughTarget
        ''' calls. This is one of them.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Order 0, so executionInfo comes before warnings inside the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
        
        ''' <summary>
        ''' Order 1, an array of Warning objects. Here the element is spelled lower-case warnings,
        ''' while RenderResponse and Render2Response use Warnings, so these are distinct element
        ''' names and must not be unified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public warnings() As CreatePdfForm.ReportExecution.Warning
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReportDefinition2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportDefinition2Request
        
        ''' <summary>
        ''' Same header shape as LoadReportDefinitionRequest. Only the wrapper name, and therefore
        ''' the operation, differs.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0. The serializer base64-encodes these bytes exactly as it does for
        ''' LoadReportDefinitionRequest.Definition, so pass the raw definition bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Definition() As Byte
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadReportDefinition2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadReportDefinition2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' The returned execution header, of the same type that every execution-bound request
        ''' declares.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Order 0, typed ExecutionInfo2. Every "2" response that carries execution info uses
        ''' ExecutionInfo2, and every plain one uses ExecutionInfo; this class follows that pairing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
        
        ''' <summary>
        ''' Order 1, spelled lower-case warnings, as in LoadReportDefinitionResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public warnings() As CreatePdfForm.ReportExecution.Warning
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionCredentials", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionCredentialsRequest
        
        ''' <summary>
        ''' SetExecutionCredentials is the first request in this file that takes an ExecutionHeader.
        ''' The field is typed like the header the Load responses return, so that value can be
        ''' assigned here unchanged.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' On every request that has an ExecutionHeader, a TrustedUserHeader is declared as well,
        ''' always after the ExecutionHeader.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0 and the only body member: an array of DataSourceCredentials, which can hold
        ''' entries for more than one data source in a single call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Credentials() As CreatePdfForm.ReportExecution.DataSourceCredentials
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionCredentialsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionCredentialsResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. This plain operation returns ExecutionInfo, not ExecutionInfo2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionCredentials2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionCredentials2Request
        
        ''' <summary>
        ''' Same two headers, in the same order, as SetExecutionCredentialsRequest.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header, declared after the execution header as in every execution-bound
        ''' request here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' The body shape is identical to SetExecutionCredentialsRequest. Only the wrapper name and
        ''' the response type differ, so the credential array is built the same way for both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Credentials() As CreatePdfForm.ReportExecution.DataSourceCredentials
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionCredentials2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionCredentials2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Typed ExecutionInfo2. This is the only difference in shape from
        ''' SetExecutionCredentialsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionParameters", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionParametersRequest
        
        ''' <summary>
        ''' The body carries only Parameters and ParameterLanguage and names no report, so this
        ''' header is the request's only execution-related field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0: an array of ParameterValue objects, written before ParameterLanguage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Parameters() As CreatePdfForm.ReportExecution.ParameterValue
        
        ''' <summary>
        ''' Order 1, a plain string placed after the parameter array. Nothing in this type
        ''' constrains its content, so whatever the caller assigns is sent as-is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public ParameterLanguage As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionParametersResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The plain variant returns ExecutionInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionParameters2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionParameters2Request
        
        ''' <summary>
        ''' Mirrors SetExecutionParametersRequest header for header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header, in the same position as the plain variant.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0. This is the same ParameterValue array type as the plain request, so a parameter
        ''' list built once can be assigned to either class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Parameters() As CreatePdfForm.ReportExecution.ParameterValue
        
        ''' <summary>
        ''' Order 1. The language string follows the parameters here, just as in the plain request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public ParameterLanguage As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionParameters2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SetExecutionParameters2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Typed ExecutionInfo2. This is the only difference from SetExecutionParametersResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResetExecution", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ResetExecutionRequest
        
        ''' <summary>
        ''' ResetExecution declares no body members. The request is the two headers alone, and the
        ''' wrapper element is sent empty.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header, the second and last field of this request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResetExecutionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ResetExecutionResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The plain reset returns ExecutionInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResetExecution2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ResetExecution2Request
        
        ''' <summary>
        ''' Headers only, like ResetExecutionRequest. Only the wrapper name differs.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResetExecution2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ResetExecution2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Typed ExecutionInfo2 for the "2" reset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Render", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class RenderRequest
        
        ''' <summary>
        ''' Render takes the execution header, so the server knows which loaded execution to render.
        ''' The report itself is not named anywhere in this request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0. The output format is a plain string, so the type system does not check its
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Format As String
        
        ''' <summary>
        ''' Order 1. DeviceInfo is the second element here, but the third in RenderStreamRequest,
        ''' where StreamID sits between Format and DeviceInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public DeviceInfo As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RenderResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class RenderResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The serializer decodes the base64 element back into bytes, so Result holds the
        ''' rendered output ready to write to a file without further decoding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Result() As Byte
        
        ''' <summary>
        ''' Order 1: a string naming the file extension the server reports for the rendered output.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public Extension As String
        
        ''' <summary>
        ''' Order 2. MimeType comes before Encoding in this response, but after it in
        ''' RenderStreamResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public MimeType As String
        
        ''' <summary>
        ''' Order 3, the Encoding string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
        Public Encoding As String
        
        ''' <summary>
        ''' Order 4. Here the element is spelled with a capital W, unlike the lower-case warnings in
        ''' the LoadReportDefinition responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
        Public Warnings() As CreatePdfForm.ReportExecution.Warning
        
        ''' <summary>
        ''' Order 5, the last body member: a string array of stream identifiers, the same element
        ''' type as RenderStreamRequest.StreamID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
        Public StreamIds() As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Render2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class Render2Request
        
        ''' <summary>
        ''' Same header pair as RenderRequest.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, as in RenderRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Format As String
        
        ''' <summary>
        ''' Order 1, as in RenderRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public DeviceInfo As String
        
        ''' <summary>
        ''' Order 2, the one body member Render lacks. PaginationMode is an enum and therefore a
        ''' value type, so it is never Nothing; if the caller does not assign it, the enum's zero
        ''' value is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public PaginationMode As CreatePdfForm.ReportExecution.PageCountMode
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Render2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class Render2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. Render2Response declares the same six body members in the same Order as
        ''' RenderResponse, so code that reads Result, MimeType and the rest works the same way for
        ''' both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Result() As Byte
        
        ''' <summary>
        ''' Order 1, the extension string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public Extension As String
        
        ''' <summary>
        ''' Order 2, the MIME type string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public MimeType As String
        
        ''' <summary>
        ''' Order 3, the encoding string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
        Public Encoding As String
        
        ''' <summary>
        ''' Order 4, capitalised Warnings, as in RenderResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
        Public Warnings() As CreatePdfForm.ReportExecution.Warning
        
        ''' <summary>
        ''' Order 5, the stream identifier array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
        Public StreamIds() As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RenderStream", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class RenderStreamRequest
        
        ''' <summary>
        ''' RenderStream is execution-bound, like Render.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the format string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Format As String
        
        ''' <summary>
        ''' Order 1. StreamID is a single string, so one call fetches one stream, and a caller with
        ''' several identifiers sends one request per identifier.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public StreamID As String
        
        ''' <summary>
        ''' Order 2. DeviceInfo comes last here, unlike Render, where it is Order 1. Keep the Order
        ''' values as they are, because the element sequence differs between the two operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public DeviceInfo As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RenderStreamResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class RenderStreamResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The stream bytes arrive already decoded from base64 by the serializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Result() As Byte
        
        ''' <summary>
        ''' Order 1. In this response Encoding precedes MimeType, the reverse of RenderResponse,
        ''' where MimeType is Order 2 and Encoding is Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public Encoding As String
        
        ''' <summary>
        ''' Order 2, the last member, the MIME type of the stream.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public MimeType As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionInfo", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetExecutionInfoRequest
        
        ''' <summary>
        ''' GetExecutionInfo sends only headers. The execution header alone selects which
        ''' execution's information comes back.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header, the last field of this request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionInfoResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetExecutionInfoResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The plain variant returns ExecutionInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionInfo2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetExecutionInfo2Request
        
        ''' <summary>
        ''' Headers-only request, like GetExecutionInfoRequest.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionInfo2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetExecutionInfo2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Typed ExecutionInfo2. This is the only difference from GetExecutionInfoResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDocumentMap", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetDocumentMapRequest
        
        ''' <summary>
        ''' Another headers-only request. The wrapper element carries no children.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDocumentMapResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetDocumentMapResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, lower-case result, holding a single DocumentMapNode object rather than an
        ''' array. Other responses name their payload Result with a capital R, so keep this
        ''' spelling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public result As CreatePdfForm.ReportExecution.DocumentMapNode
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadDrillthroughTarget", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadDrillthroughTargetRequest
        
        ''' <summary>
        ''' LoadDrillthroughTarget both takes an ExecutionHeader and returns one in its response. It
        ''' is the only Load call in this file that does both.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the only body member: a single string identifying the drillthrough target.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public DrillthroughID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadDrillthroughTargetResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadDrillthroughTargetResponse
        
        ''' <summary>
        ''' This response declares its ExecutionHeader before ServerInfoHeader, the reverse of the
        ''' Load responses above. Headers are not matched by position, so only the body Order values
        ''' fix element sequence.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Response header, present here as on every response.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, spelled ExecutionInfo with a capital E, unlike the lower-case executionInfo
        ''' used by LoadReportResponse and most other responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadDrillthroughTarget2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadDrillthroughTarget2Request
        
        ''' <summary>
        ''' Same headers as LoadDrillthroughTargetRequest.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the drillthrough identifier string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public DrillthroughID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadDrillthroughTarget2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LoadDrillthroughTarget2Response
        
        ''' <summary>
        ''' The returned execution header, declared first in this response as in the plain variant.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Capitalised ExecutionInfo, typed ExecutionInfo2, pairing with the "2" operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ToggleItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ToggleItemRequest
        
        ''' <summary>
        ''' ToggleItem is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0: a single string naming the item to toggle.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public ToggleID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ToggleItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ToggleItemResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. Found is a Boolean value type, so it always holds True or False and defaults to
        ''' False on a freshly constructed response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Found As Boolean
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NavigateDocumentMap", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class NavigateDocumentMapRequest
        
        ''' <summary>
        ''' NavigateDocumentMap is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, a string identifier. The request carries no page number; the page comes back in
        ''' the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public DocMapID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NavigateDocumentMapResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class NavigateDocumentMapResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. PageNumber is an Integer value type, so it is 0 on a freshly constructed
        ''' response rather than Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public PageNumber As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NavigateBookmark", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class NavigateBookmarkRequest
        
        ''' <summary>
        ''' NavigateBookmark is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the bookmark identifier string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public BookmarkID As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NavigateBookmarkResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class NavigateBookmarkResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, an Integer page number, placed before UniqueName.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public PageNumber As Integer
        
        ''' <summary>
        ''' Order 1, a string returned alongside the page number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public UniqueName As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FindString", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class FindStringRequest
        
        ''' <summary>
        ''' FindString is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0. StartPage is an Integer, so an unassigned value is sent as 0 rather than being
        ''' left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public StartPage As Integer
        
        ''' <summary>
        ''' Order 1. EndPage follows StartPage, and nothing in this type checks that EndPage is not
        ''' smaller than StartPage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public EndPage As Integer
        
        ''' <summary>
        ''' Order 2. The search text comes after both page bounds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public FindValue As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FindStringResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class FindStringResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The response gives back only a page number, as an Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public PageNumber As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Sort", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SortRequest
        
        ''' <summary>
        ''' Sort is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the item to sort by, as a string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public SortItem As String
        
        ''' <summary>
        ''' Order 1, a SortDirectionEnum. As a value type it is always sent; an unassigned field
        ''' holds the enum's zero value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public Direction As CreatePdfForm.ReportExecution.SortDirectionEnum
        
        ''' <summary>
        ''' Order 2. Clear is a Boolean that defaults to False when the caller does not set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public Clear As Boolean
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SortResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class SortResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, an Integer page number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public PageNumber As Integer
        
        ''' <summary>
        ''' Order 1, a string naming a report item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public ReportItem As String
        
        ''' <summary>
        ''' Order 2. NumPages exists only in the plain Sort response; Sort2Response carries
        ''' ExecutionInfo2 at this Order instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public NumPages As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Sort2", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class Sort2Request
        
        ''' <summary>
        ''' Sort2 is execution-bound.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader
        
        ''' <summary>
        ''' Trusted-user header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, as in SortRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public SortItem As String
        
        ''' <summary>
        ''' Order 1, the same SortDirectionEnum type as SortRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public Direction As CreatePdfForm.ReportExecution.SortDirectionEnum
        
        ''' <summary>
        ''' Order 2, as in SortRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public Clear As Boolean
        
        ''' <summary>
        ''' Order 3, the one member Sort lacks. It is a PageCountMode value type, so it is always
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
        Public PaginationMode As CreatePdfForm.ReportExecution.PageCountMode
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Sort2Response", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class Sort2Response
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, as in SortResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public PageNumber As Integer
        
        ''' <summary>
        ''' Order 1, as in SortResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public ReportItem As String
        
        ''' <summary>
        ''' Order 2, where SortResponse has NumPages. It is spelled ExecutionInfo with a capital E
        ''' and typed ExecutionInfo2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRenderResource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetRenderResourceRequest
        
        ''' <summary>
        ''' GetRenderResource declares a TrustedUserHeader but no ExecutionHeader, so it can be
        ''' called without first loading a report.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
        
        ''' <summary>
        ''' Order 0, the format string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Format As String
        
        ''' <summary>
        ''' Order 1, the device info string, in the same positions as RenderRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public DeviceInfo As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRenderResourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class GetRenderResourceResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0. The resource bytes arrive decoded from base64.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Result() As Byte
        
        ''' <summary>
        ''' Order 1. The MIME type directly follows the bytes; this response has no Extension or
        ''' Encoding members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public MimeType As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListRenderingExtensions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ListRenderingExtensionsRequest
        
        ''' <summary>
        ''' The only member of this request is a header, so the ListRenderingExtensions wrapper goes
        ''' out empty.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListRenderingExtensionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class ListRenderingExtensionsResponse
        
        ''' <summary>
        ''' Response header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
        
        ''' <summary>
        ''' Order 0, an array of Extension objects, one per rendering extension the response lists.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public Extensions() As CreatePdfForm.ReportExecution.Extension
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUser", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LogonUserRequest
        
        ''' <summary>
        ''' LogonUser declares no headers at all, neither trusted-user nor execution, so its three
        ''' body members are the whole request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
        Public userName As String
        
        ''' <summary>
        ''' Order 1. The password travels as a body element between userName and authority.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' Order 2, the authority string. All three LogonUser elements are lower-case, so keep
        ''' these names as they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
        Public authority As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUserResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LogonUserResponse
        
        ''' <summary>
        ''' The only field of this response. LogonUser returns no body members, so success is seen
        ''' only through the call completing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Logoff", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LogoffRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LogoffResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=True)>  _
    Partial Public Class LogoffResponse
        
        ''' <summary>
        ''' The only field of this response. The matching LogoffRequest declares nothing, so both
        ''' wrapper elements of this operation are sent empty.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
        Public ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader
    End Class
End Namespace
