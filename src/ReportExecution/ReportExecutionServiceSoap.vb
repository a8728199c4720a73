Option Strict On
Option Explicit On


Namespace ReportExecution
    
    ''' <summary>
    ''' Service contract of the report server's execution endpoint (ReportExecution2005.asmx).
    ''' Namespace must stay the server's XML namespace: every action string below is built on it,
    ''' and the message classes put their wrapper elements and headers in it too. Each operation
    ''' takes one request message and returns one response message (see
    ''' ReportExecutionMessages.vb), serialized with XmlSerializer as the server's document/literal
    ''' WSDL describes; SupportFaults lets SOAP faults come back as FaultException.
    ''' ConfigurationName is the contract name an endpoint in configuration must use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ConfigurationName:="ReportExecution.ReportExecutionServiceSoap")>  _
    Public Interface ReportExecutionServiceSoap
        
        ''' <summary>
        ''' Each Action literal is the contract namespace, a slash and the operation name. WCF sends
        ''' it as the SOAP action. Renaming the VB method alone leaves the call on the wire
        ''' unchanged, but a typo in the literal sends the request under a different action. Because
        ''' these are plain literals, changing the contract namespace means editing every one of
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSecureMethods", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ListSecureMethods(ByVal request As CreatePdfForm.ReportExecution.ListSecureMethodsRequest) As CreatePdfForm.ReportExecution.ListSecureMethodsResponse
        
        ''' <summary>
        ''' ReplyAction "*" on every operation means WCF does not expect one fixed action on the
        ''' reply, so only the request literals have to track the server. LoadReport's response is
        ''' where the ExecutionHeader's ExecutionID first arrives, so this call comes before any
        ''' per-execution call for that execution.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReport", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadReport(ByVal request As CreatePdfForm.ReportExecution.LoadReportRequest) As CreatePdfForm.ReportExecution.LoadReportResponse
        
        ''' <summary>
        ''' LoadReport2 has its own action and message classes. The ExecutionInfo2 that the "2"
        ''' operations return inherits ExecutionInfo, and ExecutionInfo's XmlInclude lets the
        ''' serializer accept the derived type. Code that reads ExecutionID therefore needs no
        ''' branch on which variant ran.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReport2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadReport2(ByVal request As CreatePdfForm.ReportExecution.LoadReport2Request) As CreatePdfForm.ReportExecution.LoadReport2Response
        
        ''' <summary>
        ''' Request and response are whole message classes rather than loose parameters. Adding a
        ''' header or body part means editing the message class, while this signature stays as it
        ''' is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReportDefinition", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadReportDefinition(ByVal request As CreatePdfForm.ReportExecution.LoadReportDefinitionRequest) As CreatePdfForm.ReportExecution.LoadReportDefinitionResponse
        
        ''' <summary>
        ''' Each "2" operation keeps its own action string. Pointing one at its first-version action
        ''' would send the first-version operation name with the "2" message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadReportDefinition2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadReportDefinition2(ByVal request As CreatePdfForm.ReportExecution.LoadReportDefinition2Request) As CreatePdfForm.ReportExecution.LoadReportDefinition2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionCredentials", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function SetExecutionCredentials(ByVal request As CreatePdfForm.ReportExecution.SetExecutionCredentialsRequest) As CreatePdfForm.ReportExecution.SetExecutionCredentialsResponse
        
        ''' <summary>
        ''' Like the other "2" calls, any ExecutionInfo2 in the response is read through the base
        ''' class, so ExecutionID is reached the same way as for SetExecutionCredentials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionCredentials2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function SetExecutionCredentials2(ByVal request As CreatePdfForm.ReportExecution.SetExecutionCredentials2Request) As CreatePdfForm.ReportExecution.SetExecutionCredentials2Response
        
        ''' <summary>
        ''' Each ParameterValue goes out as Name, Value, Label in that order. For example, Name "Id"
        ''' with Value "42" and Label left Nothing becomes a ParameterValue element with just two
        ''' children. The ExecutionID that picks the execution comes from an earlier load, so this
        ''' call can't be the first in a sequence.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionParameters", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function SetExecutionParameters(ByVal request As CreatePdfForm.ReportExecution.SetExecutionParametersRequest) As CreatePdfForm.ReportExecution.SetExecutionParametersResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecutionParameters2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function SetExecutionParameters2(ByVal request As CreatePdfForm.ReportExecution.SetExecutionParameters2Request) As CreatePdfForm.ReportExecution.SetExecutionParameters2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ResetExecution", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ResetExecution(ByVal request As CreatePdfForm.ReportExecution.ResetExecutionRequest) As CreatePdfForm.ReportExecution.ResetExecutionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ResetExecution2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ResetExecution2(ByVal request As CreatePdfForm.ReportExecution.ResetExecution2Request) As CreatePdfForm.ReportExecution.ResetExecution2Response
        
        ''' <summary>
        ''' Warning has no members, so each warning in the response deserializes as an empty object.
        ''' A caller can count the warnings but read none of their content.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Render", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Render(ByVal request As CreatePdfForm.ReportExecution.RenderRequest) As CreatePdfForm.ReportExecution.RenderResponse
        
        ''' <summary>
        ''' PageCountMode is written as its member name. Renaming Actual or Estimate would change
        ''' the text sent, even though their numeric values stay 0 and 1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Render2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Render2(ByVal request As CreatePdfForm.ReportExecution.Render2Request) As CreatePdfForm.ReportExecution.Render2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/RenderStream", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function RenderStream(ByVal request As CreatePdfForm.ReportExecution.RenderStreamRequest) As CreatePdfForm.ReportExecution.RenderStreamResponse
        
        ''' <summary>
        ''' This returns the same ExecutionInfo shape as the loads, so only ExecutionID is filled
        ''' after deserialization. Page counts and the other elements are dropped even when the
        ''' server sends them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExecutionInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetExecutionInfo(ByVal request As CreatePdfForm.ReportExecution.GetExecutionInfoRequest) As CreatePdfForm.ReportExecution.GetExecutionInfoResponse
        
        ''' <summary>
        ''' The result can be read through ExecutionInfo, exactly as with GetExecutionInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExecutionInfo2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetExecutionInfo2(ByVal request As CreatePdfForm.ReportExecution.GetExecutionInfo2Request) As CreatePdfForm.ReportExecution.GetExecutionInfo2Response
        
        ''' <summary>
        ''' DocumentMapNode has no members, so the map that comes back deserializes into nodes with
        ''' no readable labels or children.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDocumentMap", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetDocumentMap(ByVal request As CreatePdfForm.ReportExecution.GetDocumentMapRequest) As CreatePdfForm.ReportExecution.GetDocumentMapResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is set on each operation, not on the contract. An operation added
        ''' here without it would fall back to WCF's default DataContractSerializer and no longer
        ''' match the XmlSerializer-shaped message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadDrillthroughTarget", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadDrillthroughTarget(ByVal request As CreatePdfForm.ReportExecution.LoadDrillthroughTargetRequest) As CreatePdfForm.ReportExecution.LoadDrillthroughTargetResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LoadDrillthroughTarget2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LoadDrillthroughTarget2(ByVal request As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Request) As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ToggleItem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ToggleItem(ByVal request As CreatePdfForm.ReportExecution.ToggleItemRequest) As CreatePdfForm.ReportExecution.ToggleItemResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/NavigateDocumentMap", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function NavigateDocumentMap(ByVal request As CreatePdfForm.ReportExecution.NavigateDocumentMapRequest) As CreatePdfForm.ReportExecution.NavigateDocumentMapResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/NavigateBookmark", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function NavigateBookmark(ByVal request As CreatePdfForm.ReportExecution.NavigateBookmarkRequest) As CreatePdfForm.ReportExecution.NavigateBookmarkResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindString", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function FindString(ByVal request As CreatePdfForm.ReportExecution.FindStringRequest) As CreatePdfForm.ReportExecution.FindStringResponse
        
        ''' <summary>
        ''' SortDirectionEnum goes out by member name. Ascending is sent as the word "Ascending",
        ''' not as its implicit value 1, so renaming a member changes what the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Sort", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Sort(ByVal request As CreatePdfForm.ReportExecution.SortRequest) As CreatePdfForm.ReportExecution.SortResponse
        
        ''' <summary>
        ''' Both enums in this request, SortDirectionEnum and PageCountMode, are written by name.
        ''' Reordering their members changes no wire text, but renaming them does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Sort2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Sort2(ByVal request As CreatePdfForm.ReportExecution.Sort2Request) As CreatePdfForm.ReportExecution.Sort2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRenderResource", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRenderResource(ByVal request As CreatePdfForm.ReportExecution.GetRenderResourceRequest) As CreatePdfForm.ReportExecution.GetRenderResourceResponse
        
        ''' <summary>
        ''' Extension has no members, so the returned list shows only how many extensions came back,
        ''' not which ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRenderingExtensions", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ListRenderingExtensions(ByVal request As CreatePdfForm.ReportExecution.ListRenderingExtensionsRequest) As CreatePdfForm.ReportExecution.ListRenderingExtensionsResponse
        
        ''' <summary>
        ''' Every operation here is declared only in synchronous form, with no Begin/End or Task
        ''' variant. The calling thread blocks until the reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LogonUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function LogonUser(ByVal request As CreatePdfForm.ReportExecution.LogonUserRequest) As CreatePdfForm.ReportExecution.LogonUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Logoff(ByVal request As CreatePdfForm.ReportExecution.LogoffRequest) As CreatePdfForm.ReportExecution.LogoffResponse
    End Interface
End Namespace
