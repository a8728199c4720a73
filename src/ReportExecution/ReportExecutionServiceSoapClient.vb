Option Strict On
Option Explicit On


Namespace ReportExecution
    
    ''' <summary>
    ''' WCF client proxy for the report-execution contract. Every operation comes as a pair. One
    ''' overload is the interface member and passes whole request and response message objects to
    ''' the channel. The other builds the request from loose arguments and hands the response fields
    ''' back through ByRef parameters. Both end on the same channel call, so changing the
    ''' message-form method changes both.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReportExecutionServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of CreatePdfForm.ReportExecution.ReportExecutionServiceSoap)
        Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap
        
        ''' <summary>
        ''' Takes binding and address from the application configuration. ClientBase throws if the
        ''' configuration declares no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            ' No network traffic happens in this constructor. ClientBase opens the channel on the
            ' first operation call, so a wrong address or an unreachable server only shows up when
            ' an operation such as LoadReport or Render first runs.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint from the configuration, which is needed when several are
        ''' declared for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the name of an endpoint declared for this contract in the client
            ' configuration. If no declared endpoint has that name, ClientBase throws from this
            ' constructor rather than at the first call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding but replaces its address, e.g. to point the same
        ''' settings at another report server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address string is turned into an EndpointAddress, so a string that is not a
            ' valid absolute URI fails here in the constructor, before any call is attempted.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but the caller supplies a ready EndpointAddress. That
        ''' object can also carry an endpoint identity and address headers, which a bare URI string
        ''' cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry at all; binding and address are built entirely in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Security mode, timeouts and message size quotas all come from the Binding object
            ' passed in. A large Render result that exceeds the binding's maximum received message
            ' size therefore fails on that call, not at construction.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-form overload, hidden from IntelliSense as an advanced member. It is the real
        ''' interface implementation that the convenience overloads route through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListSecureMethods(ByVal request As CreatePdfForm.ReportExecution.ListSecureMethodsRequest) As CreatePdfForm.ReportExecution.ListSecureMethodsResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.ListSecureMethods
            ' Sends the request as one request-response exchange on the channel that every
            ' operation of this client shares, and blocks until the reply arrives. A SOAP fault or
            ' transport error is thrown from here; nothing in this class catches it, so it reaches
            ' the caller of either overload.
            Return MyBase.Channel.ListSecureMethods(request)
        End Function
        
        ''' <summary>
        ''' The method names come back through ListSecureMethodsResult; the return value is only the
        ''' server info header.
        ''' </summary>
        Public Function ListSecureMethods(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("ListSecureMethodsResult")> ByRef ListSecureMethodsResult() As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            ' A new request object is built on every call, so no field from an earlier call
            ' carries over. The trusted-user header is the only input this operation takes.
            Dim inValue As CreatePdfForm.ReportExecution.ListSecureMethodsRequest = New CreatePdfForm.ReportExecution.ListSecureMethodsRequest()
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Casting Me to the contract interface binds this call to the message-form
            ' implementation above rather than to the channel directly. The same pattern repeats
            ' in every convenience overload below.
            Dim retVal As CreatePdfForm.ReportExecution.ListSecureMethodsResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).ListSecureMethods(inValue)
            ' This ByRef parameter is assigned only after the call has returned. If the call
            ' throws, the caller's array variable keeps whatever it held before, so it must not be
            ' read as a result after an exception.
            ListSecureMethodsResult = retVal.ListSecureMethodsResult
            ' Every response type used in this class has a ServerInfoHeader field. That is why the
            ' convenience overloads usually return it and move the operation's real result into a
            ' ByRef parameter.
            Return retVal.ServerInfoHeader
        End Function
        
        ''' <summary>
        ''' Taking whole message objects lets a caller set request fields directly and read every
        ''' response field, including both headers, from one object. The overload below adds nothing
        ''' beyond copying those fields one by one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadReport(ByVal request As CreatePdfForm.ReportExecution.LoadReportRequest) As CreatePdfForm.ReportExecution.LoadReportResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadReport
            Return MyBase.Channel.LoadReport(request)
        End Function
        
        ''' <summary>
        ''' Opens an execution for the report at the given path. The returned ExecutionHeader is
        ''' what credentials, parameters, rendering and navigation calls take as their first
        ''' argument, so it must be kept from this call. ServerInfoHeader moves to a ByRef parameter
        ''' here because the return value is taken by the execution header. HistoryID selects a
        ''' stored history snapshot of the report rather than the live report.
        ''' </summary>
        Public Function LoadReport(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Report As String, ByVal HistoryID As String, <System.Xml.Serialization.XmlElementAttribute("ServerInfoHeader")> ByRef ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ExecutionHeader
            ' Only the trusted-user header, Report and HistoryID are set on this request. No
            ' ExecutionHeader is sent because this call is the one that creates it.
            Dim inValue As CreatePdfForm.ReportExecution.LoadReportRequest = New CreatePdfForm.ReportExecution.LoadReportRequest()
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Report = Report
            inValue.HistoryID = HistoryID
            Dim retVal As CreatePdfForm.ReportExecution.LoadReportResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadReport(inValue)
            ' Both ByRef outputs are overwritten from the response. Any value the caller passed in
            ' through ServerInfoHeader or executionInfo is ignored and never sent to the server.
            ServerInfoHeader = retVal.ServerInfoHeader
            executionInfo = retVal.executionInfo
            Return retVal.ExecutionHeader
        End Function
        
        ''' <summary>
        ''' LoadReport2 is a separate contract operation with its own request and response types,
        ''' not a wrapper around LoadReport. Changing one message method leaves the other untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadReport2(ByVal request As CreatePdfForm.ReportExecution.LoadReport2Request) As CreatePdfForm.ReportExecution.LoadReport2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadReport2
            Return MyBase.Channel.LoadReport2(request)
        End Function
        
        ''' <summary>
        ''' Same flow as LoadReport, but the execution details come back as ExecutionInfo2, the type
        ''' the other "2" methods use.
        ''' </summary>
        Public Function LoadReport2(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Report As String, ByVal HistoryID As String, <System.Xml.Serialization.XmlElementAttribute("ServerInfoHeader")> ByRef ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim inValue As CreatePdfForm.ReportExecution.LoadReport2Request = New CreatePdfForm.ReportExecution.LoadReport2Request()
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Report = Report
            inValue.HistoryID = HistoryID
            ' Goes through the LoadReport2 message method. The inputs are the same three values as
            ' LoadReport; only the type of the executionInfo output differs.
            Dim retVal As CreatePdfForm.ReportExecution.LoadReport2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadReport2(inValue)
            ServerInfoHeader = retVal.ServerInfoHeader
            executionInfo = retVal.executionInfo
            Return retVal.ExecutionHeader
        End Function
        
        ''' <summary>
        ''' Message form of the definition load. The response object exposes ExecutionHeader,
        ''' ServerInfoHeader, executionInfo and warnings together, without the ByRef juggling of the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadReportDefinition(ByVal request As CreatePdfForm.ReportExecution.LoadReportDefinitionRequest) As CreatePdfForm.ReportExecution.LoadReportDefinitionResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadReportDefinition
            Return MyBase.Channel.LoadReportDefinition(request)
        End Function
        
        ''' <summary>
        ''' Loads a report from a definition passed as bytes instead of a server path, so no
        ''' HistoryID applies. Problems in the definition that did not stop the load come back in
        ''' warnings, and the returned ExecutionHeader is used the same way as LoadReport's.
        ''' </summary>
        Public Function LoadReportDefinition(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Definition() As Byte, <System.Xml.Serialization.XmlElementAttribute("ServerInfoHeader")> ByRef ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo, <System.Xml.Serialization.XmlElementAttribute("warnings")> ByRef warnings() As CreatePdfForm.ReportExecution.Warning) As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim inValue As CreatePdfForm.ReportExecution.LoadReportDefinitionRequest = New CreatePdfForm.ReportExecution.LoadReportDefinitionRequest()
            inValue.TrustedUserHeader = TrustedUserHeader
            ' The definition travels inside the SOAP message, so a large definition counts against
            ' the binding's message size limits in the same way a large Render result does.
            inValue.Definition = Definition
            Dim retVal As CreatePdfForm.ReportExecution.LoadReportDefinitionResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadReportDefinition(inValue)
            ServerInfoHeader = retVal.ServerInfoHeader
            executionInfo = retVal.executionInfo
            ' warnings is whatever the response carried, which can be Nothing. Guard for both
            ' Nothing and an empty array before looping over it.
            warnings = retVal.warnings
            ' As with LoadReport, the execution header is the return value, so ServerInfoHeader,
            ' executionInfo and warnings all have to arrive through ByRef parameters.
            Return retVal.ExecutionHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadReportDefinition2(ByVal request As CreatePdfForm.ReportExecution.LoadReportDefinition2Request) As CreatePdfForm.ReportExecution.LoadReportDefinition2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadReportDefinition2
            Return MyBase.Channel.LoadReportDefinition2(request)
        End Function
        
        ''' <summary>
        ''' ExecutionInfo2 counterpart of LoadReportDefinition, with the same warnings output.
        ''' </summary>
        Public Function LoadReportDefinition2(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Definition() As Byte, <System.Xml.Serialization.XmlElementAttribute("ServerInfoHeader")> ByRef ServerInfoHeader As CreatePdfForm.ReportExecution.ServerInfoHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2, <System.Xml.Serialization.XmlElementAttribute("warnings")> ByRef warnings() As CreatePdfForm.ReportExecution.Warning) As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim inValue As CreatePdfForm.ReportExecution.LoadReportDefinition2Request = New CreatePdfForm.ReportExecution.LoadReportDefinition2Request()
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Definition = Definition
            ' Uses LoadReportDefinition2's own message method. Apart from the request and response
            ' types and the ExecutionInfo2 output, the steps match LoadReportDefinition, including
            ' the warnings handling.
            Dim retVal As CreatePdfForm.ReportExecution.LoadReportDefinition2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadReportDefinition2(inValue)
            ServerInfoHeader = retVal.ServerInfoHeader
            executionInfo = retVal.executionInfo
            warnings = retVal.warnings
            Return retVal.ExecutionHeader
        End Function
        
        ''' <summary>
        ''' Operations from here on act on an existing execution, so their message forms expect the
        ''' request's ExecutionHeader to be filled. The overloads below take it as their first
        ''' argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetExecutionCredentials(ByVal request As CreatePdfForm.ReportExecution.SetExecutionCredentialsRequest) As CreatePdfForm.ReportExecution.SetExecutionCredentialsResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.SetExecutionCredentials
            Return MyBase.Channel.SetExecutionCredentials(request)
        End Function
        
        ''' <summary>
        ''' Supplies data-source credentials for an execution already opened with a Load call; the
        ''' header argument must come from that load. The resulting execution state is returned
        ''' through executionInfo, and the server info header is the return value.
        ''' </summary>
        Public Function SetExecutionCredentials(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Credentials() As CreatePdfForm.ReportExecution.DataSourceCredentials, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.SetExecutionCredentialsRequest = New CreatePdfForm.ReportExecution.SetExecutionCredentialsRequest()
            ' This header ties the call to an execution opened earlier. It comes from the
            ' LoadReport family or from a drillthrough call, whose ByRef update replaces the
            ' caller's copy.
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Credentials is an array, so credentials for more than one data source can be
            ' supplied in a single call instead of one call each.
            inValue.Credentials = Credentials
            Dim retVal As CreatePdfForm.ReportExecution.SetExecutionCredentialsResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).SetExecutionCredentials(inValue)
            ' executionInfo is read from this response, not from the earlier load. Any
            ' ExecutionInfo the caller kept from LoadReport describes the state before these
            ' credentials were applied.
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetExecutionCredentials2(ByVal request As CreatePdfForm.ReportExecution.SetExecutionCredentials2Request) As CreatePdfForm.ReportExecution.SetExecutionCredentials2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.SetExecutionCredentials2
            Return MyBase.Channel.SetExecutionCredentials2(request)
        End Function
        
        ''' <summary>
        ''' ExecutionInfo2 counterpart of SetExecutionCredentials.
        ''' </summary>
        Public Function SetExecutionCredentials2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Credentials() As CreatePdfForm.ReportExecution.DataSourceCredentials, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.SetExecutionCredentials2Request = New CreatePdfForm.ReportExecution.SetExecutionCredentials2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Credentials = Credentials
            ' Routed through SetExecutionCredentials2's own message method. Its inputs match
            ' SetExecutionCredentials field for field; only the executionInfo type differs.
            Dim retVal As CreatePdfForm.ReportExecution.SetExecutionCredentials2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).SetExecutionCredentials2(inValue)
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetExecutionParameters(ByVal request As CreatePdfForm.ReportExecution.SetExecutionParametersRequest) As CreatePdfForm.ReportExecution.SetExecutionParametersResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.SetExecutionParameters
            Return MyBase.Channel.SetExecutionParameters(request)
        End Function
        
        ''' <summary>
        ''' Sets report parameter values on an execution opened by a Load call; the header must come
        ''' from that load. ParameterLanguage is the culture used to read the values. For example, a
        ''' decimal written as "1,5" only parses as one and a half under a culture that uses the
        ''' comma as the decimal separator. The execution state after the change comes back in
        ''' executionInfo.
        ''' </summary>
        Public Function SetExecutionParameters(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Parameters() As CreatePdfForm.ReportExecution.ParameterValue, ByVal ParameterLanguage As String, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.SetExecutionParametersRequest = New CreatePdfForm.ReportExecution.SetExecutionParametersRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' The whole Parameters array goes out in one request, so several parameter values
            ' change together in one round trip rather than one call per parameter.
            inValue.Parameters = Parameters
            ' Pass a culture name such as "en-US". Under that culture "1.5" reads as one and a
            ' half, so values must be written in the format of the culture sent here, or they are
            ' read differently.
            inValue.ParameterLanguage = ParameterLanguage
            Dim retVal As CreatePdfForm.ReportExecution.SetExecutionParametersResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).SetExecutionParameters(inValue)
            ' Read the returned executionInfo instead of reusing an older one. It is the only
            ' output here that reflects the parameter values just set.
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetExecutionParameters2(ByVal request As CreatePdfForm.ReportExecution.SetExecutionParameters2Request) As CreatePdfForm.ReportExecution.SetExecutionParameters2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.SetExecutionParameters2
            Return MyBase.Channel.SetExecutionParameters2(request)
        End Function
        
        ''' <summary>
        ''' ExecutionInfo2 counterpart of SetExecutionParameters, with the same ParameterLanguage
        ''' rule.
        ''' </summary>
        Public Function SetExecutionParameters2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Parameters() As CreatePdfForm.ReportExecution.ParameterValue, ByVal ParameterLanguage As String, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.SetExecutionParameters2Request = New CreatePdfForm.ReportExecution.SetExecutionParameters2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Parameters = Parameters
            inValue.ParameterLanguage = ParameterLanguage
            ' Same fields as SetExecutionParameters, sent through the SetExecutionParameters2
            ' message method. The only difference a caller sees is the ExecutionInfo2 output.
            Dim retVal As CreatePdfForm.ReportExecution.SetExecutionParameters2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).SetExecutionParameters2(inValue)
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ResetExecution(ByVal request As CreatePdfForm.ReportExecution.ResetExecutionRequest) As CreatePdfForm.ReportExecution.ResetExecutionResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.ResetExecution
            Return MyBase.Channel.ResetExecution(request)
        End Function
        
        ''' <summary>
        ''' Resets the execution named by the header. The header is passed ByVal and not replaced,
        ''' so the caller keeps using the same one afterwards.
        ''' </summary>
        Public Function ResetExecution(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.ResetExecutionRequest = New CreatePdfForm.ReportExecution.ResetExecutionRequest()
            ' The header is copied into the request and never written back, unlike
            ' LoadDrillthroughTarget, so the caller's variable still names the same execution
            ' after the reset.
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            Dim retVal As CreatePdfForm.ReportExecution.ResetExecutionResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).ResetExecution(inValue)
            ' This executionInfo describes the execution after the reset. Any older ExecutionInfo
            ' the caller holds is out of date once this returns.
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ResetExecution2(ByVal request As CreatePdfForm.ReportExecution.ResetExecution2Request) As CreatePdfForm.ReportExecution.ResetExecution2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.ResetExecution2
            Return MyBase.Channel.ResetExecution2(request)
        End Function
        
        ''' <summary>
        ''' ExecutionInfo2 counterpart of ResetExecution; the header is likewise not replaced.
        ''' </summary>
        Public Function ResetExecution2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.ResetExecution2Request = New CreatePdfForm.ReportExecution.ResetExecution2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' ResetExecution2's own message method carries the call. The inputs are identical to
            ' ResetExecution: header plus trusted-user header.
            Dim retVal As CreatePdfForm.ReportExecution.ResetExecution2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).ResetExecution2(inValue)
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Render(ByVal request As CreatePdfForm.ReportExecution.RenderRequest) As CreatePdfForm.ReportExecution.RenderResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.Render
            Return MyBase.Channel.Render(request)
        End Function
        
        ''' <summary>
        ''' Renders the execution opened by a Load call. Format names the rendering extension, e.g.
        ''' "PDF", and DeviceInfo carries that extension's options as XML. Result holds the complete
        ''' output. Extension and MimeType describe it, e.g. "pdf" and "application/pdf". Images and
        ''' other secondary streams are not inside Result: only their IDs come back in StreamIds,
        ''' for RenderStream. Warnings lists problems that did not fail the call.
        ''' </summary>
        Public Function Render(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Format As String, ByVal DeviceInfo As String, <System.Xml.Serialization.XmlElementAttribute("Result")> ByRef Result() As Byte, <System.Xml.Serialization.XmlElementAttribute("Extension")> ByRef Extension As String, <System.Xml.Serialization.XmlElementAttribute("MimeType")> ByRef MimeType As String, <System.Xml.Serialization.XmlElementAttribute("Encoding")> ByRef Encoding As String, <System.Xml.Serialization.XmlElementAttribute("Warnings")> ByRef Warnings() As CreatePdfForm.ReportExecution.Warning, <System.Xml.Serialization.XmlElementAttribute("StreamIds")> ByRef StreamIds() As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.RenderRequest = New CreatePdfForm.ReportExecution.RenderRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Format is sent as given and not checked on the client. Use one of the names returned
            ' by ListRenderingExtensions, e.g. "PDF".
            inValue.Format = Format
            ' DeviceInfo is passed through as an opaque string. Nothing in this class builds or
            ' validates the XML it may contain, so it must already be in the form the chosen
            ' extension reads.
            inValue.DeviceInfo = DeviceInfo
            Dim retVal As CreatePdfForm.ReportExecution.RenderResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).Render(inValue)
            ' Result holds the whole rendered output as one in-memory byte array. For example,
            ' with Format "PDF", writing Result to "report." & Extension gives a file named
            ' "report.pdf".
            Result = retVal.Result
            Extension = retVal.Extension
            MimeType = retVal.MimeType
            ' Encoding is copied from the response as received; this class does not use it for
            ' anything itself.
            Encoding = retVal.Encoding
            Warnings = retVal.Warnings
            ' Each StreamIds entry calls for one RenderStream call; three IDs mean three calls,
            ' all with this ExecutionHeader and Format. Nothing or an empty array means there are
            ' no secondary streams to fetch.
            StreamIds = retVal.StreamIds
            ' Six outputs come back through ByRef parameters and the server info header is the
            ' return value. All of them stay at the caller's earlier values if the call throws.
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Render2(ByVal request As CreatePdfForm.ReportExecution.Render2Request) As CreatePdfForm.ReportExecution.Render2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.Render2
            Return MyBase.Channel.Render2(request)
        End Function
        
        ''' <summary>
        ''' Same as Render, plus PaginationMode, which chooses whether the server computes the
        ''' actual page count or only estimates it.
        ''' </summary>
        Public Function Render2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Format As String, ByVal DeviceInfo As String, ByVal PaginationMode As CreatePdfForm.ReportExecution.PageCountMode, <System.Xml.Serialization.XmlElementAttribute("Result")> ByRef Result() As Byte, <System.Xml.Serialization.XmlElementAttribute("Extension")> ByRef Extension As String, <System.Xml.Serialization.XmlElementAttribute("MimeType")> ByRef MimeType As String, <System.Xml.Serialization.XmlElementAttribute("Encoding")> ByRef Encoding As String, <System.Xml.Serialization.XmlElementAttribute("Warnings")> ByRef Warnings() As CreatePdfForm.ReportExecution.Warning, <System.Xml.Serialization.XmlElementAttribute("StreamIds")> ByRef StreamIds() As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.Render2Request = New CreatePdfForm.ReportExecution.Render2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Format = Format
            inValue.DeviceInfo = DeviceInfo
            ' PaginationMode is the only request field that Render lacks. Every other input and
            ' every output is handled exactly as in Render.
            inValue.PaginationMode = PaginationMode
            ' Render2's own message method carries this call, so changing Render's message method
            ' does not alter this path.
            Dim retVal As CreatePdfForm.ReportExecution.Render2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).Render2(inValue)
            Result = retVal.Result
            Extension = retVal.Extension
            MimeType = retVal.MimeType
            Encoding = retVal.Encoding
            Warnings = retVal.Warnings
            StreamIds = retVal.StreamIds
            Return retVal.ServerInfoHeader
        End Function
        
        ''' <summary>
        ''' Message form of the secondary-stream fetch. Its response exposes Result, Encoding,
        ''' MimeType and the server info header, with no Extension, Warnings or StreamIds.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenderStream(ByVal request As CreatePdfForm.ReportExecution.RenderStreamRequest) As CreatePdfForm.ReportExecution.RenderStreamResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.RenderStream
            Return MyBase.Channel.RenderStream(request)
        End Function
        
        ''' <summary>
        ''' Fetches one secondary stream whose ID came from StreamIds of an earlier Render. Use the
        ''' same ExecutionHeader and Format as that render. Unlike Render, it returns no Extension
        ''' and no Warnings.
        ''' </summary>
        Public Function RenderStream(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Format As String, ByVal StreamID As String, ByVal DeviceInfo As String, <System.Xml.Serialization.XmlElementAttribute("Result")> ByRef Result() As Byte, <System.Xml.Serialization.XmlElementAttribute("Encoding")> ByRef Encoding As String, <System.Xml.Serialization.XmlElementAttribute("MimeType")> ByRef MimeType As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.RenderStreamRequest = New CreatePdfForm.ReportExecution.RenderStreamRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.Format = Format
            ' StreamID is one entry of StreamIds from the earlier render, fetched one stream per
            ' call.
            inValue.StreamID = StreamID
            ' Format comes before StreamID and DeviceInfo after it. All three are strings, so
            ' positional arguments in the wrong order still compile but send the wrong values.
            inValue.DeviceInfo = DeviceInfo
            Dim retVal As CreatePdfForm.ReportExecution.RenderStreamResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).RenderStream(inValue)
            Result = retVal.Result
            ' The ByRef outputs here run Result, Encoding, MimeType, while Render orders them
            ' Result, Extension, MimeType, Encoding. Because both are strings, positional callers
            ' can silently swap MimeType and Encoding.
            Encoding = retVal.Encoding
            MimeType = retVal.MimeType
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExecutionInfo(ByVal request As CreatePdfForm.ReportExecution.GetExecutionInfoRequest) As CreatePdfForm.ReportExecution.GetExecutionInfoResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.GetExecutionInfo
            Return MyBase.Channel.GetExecutionInfo(request)
        End Function
        
        ''' <summary>
        ''' Reads the execution state for the header without changing it.
        ''' </summary>
        Public Function GetExecutionInfo(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.GetExecutionInfoRequest = New CreatePdfForm.ReportExecution.GetExecutionInfoRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Only the two headers are sent. The call changes nothing, so it can be repeated to
            ' refresh a stale ExecutionInfo without side effects on the execution.
            Dim retVal As CreatePdfForm.ReportExecution.GetExecutionInfoResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).GetExecutionInfo(inValue)
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExecutionInfo2(ByVal request As CreatePdfForm.ReportExecution.GetExecutionInfo2Request) As CreatePdfForm.ReportExecution.GetExecutionInfo2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.GetExecutionInfo2
            Return MyBase.Channel.GetExecutionInfo2(request)
        End Function
        
        ''' <summary>
        ''' ExecutionInfo2 counterpart of GetExecutionInfo. It also only reads the state of the
        ''' execution named by the header, and returns it through executionInfo with the server info
        ''' header as the return value.
        ''' </summary>
        Public Function GetExecutionInfo2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("executionInfo")> ByRef executionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.GetExecutionInfo2Request = New CreatePdfForm.ReportExecution.GetExecutionInfo2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Goes through GetExecutionInfo2's message method; the request fields match
            ' GetExecutionInfo exactly.
            Dim retVal As CreatePdfForm.ReportExecution.GetExecutionInfo2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).GetExecutionInfo2(inValue)
            executionInfo = retVal.executionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDocumentMap(ByVal request As CreatePdfForm.ReportExecution.GetDocumentMapRequest) As CreatePdfForm.ReportExecution.GetDocumentMapResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.GetDocumentMap
            ' Message form of the document-map read; the response carries the root node in its
            ' result field.
            Return MyBase.Channel.GetDocumentMap(request)
        End Function
        
        ''' <summary>
        ''' The whole document map arrives as a single root node.
        ''' </summary>
        Public Function GetDocumentMap(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("result")> ByRef result As CreatePdfForm.ReportExecution.DocumentMapNode) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.GetDocumentMapRequest = New CreatePdfForm.ReportExecution.GetDocumentMapRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            Dim retVal As CreatePdfForm.ReportExecution.GetDocumentMapResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).GetDocumentMap(inValue)
            ' The node is the only output besides the server info header. NavigateDocumentMap
            ' later takes the ID of a map entry to find the page it is on.
            result = retVal.result
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadDrillthroughTarget(ByVal request As CreatePdfForm.ReportExecution.LoadDrillthroughTargetRequest) As CreatePdfForm.ReportExecution.LoadDrillthroughTargetResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadDrillthroughTarget
            Return MyBase.Channel.LoadDrillthroughTarget(request)
        End Function
        
        ''' <summary>
        ''' ExecutionHeader is ByRef here and nowhere else: after the call the caller's variable
        ''' holds the header from the response, not the one passed in. Every later call made with
        ''' that variable uses the new header. Keep a separate copy first if the earlier execution
        ''' is still needed.
        ''' </summary>
        Public Function LoadDrillthroughTarget(ByRef ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal DrillthroughID As String, <System.Xml.Serialization.XmlElementAttribute("ExecutionInfo")> ByRef ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.LoadDrillthroughTargetRequest = New CreatePdfForm.ReportExecution.LoadDrillthroughTargetRequest()
            ' The incoming header is copied into the request before the call. The ByRef parameter
            ' is overwritten only after the response arrives, so the request names the current
            ' execution and the caller ends up holding the drillthrough one.
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' DrillthroughID names the drillthrough action within the execution the current header
            ' points to. It is sent as given, with no check on the client.
            inValue.DrillthroughID = DrillthroughID
            Dim retVal As CreatePdfForm.ReportExecution.LoadDrillthroughTargetResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadDrillthroughTarget(inValue)
            ' If the call throws, this line is never reached and the caller's variable still holds
            ' the original header, so the caller stays on the earlier execution.
            ExecutionHeader = retVal.ExecutionHeader
            ' The output is named ExecutionInfo here, with a capital E, unlike the lowercase
            ' executionInfo of the other calls. The XmlElement attribute on the parameter carries
            ' that same name.
            ExecutionInfo = retVal.ExecutionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadDrillthroughTarget2(ByVal request As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Request) As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LoadDrillthroughTarget2
            Return MyBase.Channel.LoadDrillthroughTarget2(request)
        End Function
        
        ''' <summary>
        ''' Same header swap as LoadDrillthroughTarget: the caller's ExecutionHeader variable is
        ''' overwritten by the response's, and the details come back as ExecutionInfo2.
        ''' </summary>
        Public Function LoadDrillthroughTarget2(ByRef ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal DrillthroughID As String, <System.Xml.Serialization.XmlElementAttribute("ExecutionInfo")> ByRef ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Request = New CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Request()
            ' Read before the overwrite further down, exactly as in LoadDrillthroughTarget.
            ' Reversing that order would send the response's header, which does not exist yet.
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.DrillthroughID = DrillthroughID
            Dim retVal As CreatePdfForm.ReportExecution.LoadDrillthroughTarget2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LoadDrillthroughTarget2(inValue)
            ' For example, after calling this with a variable h, a following Render(h, ...)
            ' renders the drillthrough report, not the one h named before the call.
            ExecutionHeader = retVal.ExecutionHeader
            ExecutionInfo = retVal.ExecutionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ToggleItem(ByVal request As CreatePdfForm.ReportExecution.ToggleItemRequest) As CreatePdfForm.ReportExecution.ToggleItemResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.ToggleItem
            Return MyBase.Channel.ToggleItem(request)
        End Function
        
        ''' <summary>
        ''' Shows or hides the toggle item ToggleID in the execution; Found carries the server's
        ''' answer on whether the ID matched.
        ''' </summary>
        Public Function ToggleItem(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal ToggleID As String, <System.Xml.Serialization.XmlElementAttribute("Found")> ByRef Found As Boolean) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.ToggleItemRequest = New CreatePdfForm.ReportExecution.ToggleItemRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' ToggleID is sent as given. Whether it matched anything is reported only through
            ' Found, so a failed match does not throw on the client.
            inValue.ToggleID = ToggleID
            Dim retVal As CreatePdfForm.ReportExecution.ToggleItemResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).ToggleItem(inValue)
            ' Found is written only when the call succeeds. A caller that starts it at False and
            ' then hits an exception still sees False, which is not an answer from the server.
            Found = retVal.Found
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NavigateDocumentMap(ByVal request As CreatePdfForm.ReportExecution.NavigateDocumentMapRequest) As CreatePdfForm.ReportExecution.NavigateDocumentMapResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.NavigateDocumentMap
            Return MyBase.Channel.NavigateDocumentMap(request)
        End Function
        
        ''' <summary>
        ''' Returns the page on which the given document-map entry lies.
        ''' </summary>
        Public Function NavigateDocumentMap(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal DocMapID As String, <System.Xml.Serialization.XmlElementAttribute("PageNumber")> ByRef PageNumber As Integer) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.NavigateDocumentMapRequest = New CreatePdfForm.ReportExecution.NavigateDocumentMapRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' DocMapID is an ID of a document-map entry, such as one reached from the root node
            ' that GetDocumentMap returns.
            inValue.DocMapID = DocMapID
            Dim retVal As CreatePdfForm.ReportExecution.NavigateDocumentMapResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).NavigateDocumentMap(inValue)
            ' PageNumber is a single Integer, so each call yields exactly one page for one
            ' document-map entry.
            PageNumber = retVal.PageNumber
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NavigateBookmark(ByVal request As CreatePdfForm.ReportExecution.NavigateBookmarkRequest) As CreatePdfForm.ReportExecution.NavigateBookmarkResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.NavigateBookmark
            Return MyBase.Channel.NavigateBookmark(request)
        End Function
        
        ''' <summary>
        ''' Besides the target page, returns UniqueName of the report item the bookmark points to.
        ''' </summary>
        Public Function NavigateBookmark(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal BookmarkID As String, <System.Xml.Serialization.XmlElementAttribute("PageNumber")> ByRef PageNumber As Integer, <System.Xml.Serialization.XmlElementAttribute("UniqueName")> ByRef UniqueName As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.NavigateBookmarkRequest = New CreatePdfForm.ReportExecution.NavigateBookmarkRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' BookmarkID is sent as given. The two outputs below are filled only from a successful
            ' response.
            inValue.BookmarkID = BookmarkID
            Dim retVal As CreatePdfForm.ReportExecution.NavigateBookmarkResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).NavigateBookmark(inValue)
            PageNumber = retVal.PageNumber
            ' UniqueName is assigned after PageNumber. Both come from the same response, so they
            ' always describe the same bookmark target.
            UniqueName = retVal.UniqueName
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FindString(ByVal request As CreatePdfForm.ReportExecution.FindStringRequest) As CreatePdfForm.ReportExecution.FindStringResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.FindString
            Return MyBase.Channel.FindString(request)
        End Function
        
        ''' <summary>
        ''' Searches pages StartPage through EndPage of the rendered execution for FindValue, and
        ''' reports the matching page in PageNumber.
        ''' </summary>
        Public Function FindString(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal StartPage As Integer, ByVal EndPage As Integer, ByVal FindValue As String, <System.Xml.Serialization.XmlElementAttribute("PageNumber")> ByRef PageNumber As Integer) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.FindStringRequest = New CreatePdfForm.ReportExecution.FindStringRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            ' StartPage and EndPage are copied without any check on the client. Nothing here
            ' ensures that StartPage is not larger than EndPage or that either lies inside the
            ' report's page count.
            inValue.StartPage = StartPage
            inValue.EndPage = EndPage
            inValue.FindValue = FindValue
            Dim retVal As CreatePdfForm.ReportExecution.FindStringResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).FindString(inValue)
            ' Only one page number fits in this output. A value that appears on pages 2 and 5 of a
            ' search over pages 1 to 5 is reported as a single page, not both.
            PageNumber = retVal.PageNumber
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Sort(ByVal request As CreatePdfForm.ReportExecution.SortRequest) As CreatePdfForm.ReportExecution.SortResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.Sort
            Return MyBase.Channel.Sort(request)
        End Function
        
        ''' <summary>
        ''' Clear decides whether earlier sort settings are dropped before this one applies.
        ''' Afterwards, PageNumber and ReportItem locate the sorted item, and NumPages gives the
        ''' page count.
        ''' </summary>
        Public Function Sort(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal SortItem As String, ByVal Direction As CreatePdfForm.ReportExecution.SortDirectionEnum, ByVal Clear As Boolean, <System.Xml.Serialization.XmlElementAttribute("PageNumber")> ByRef PageNumber As Integer, <System.Xml.Serialization.XmlElementAttribute("ReportItem")> ByRef ReportItem As String, <System.Xml.Serialization.XmlElementAttribute("NumPages")> ByRef NumPages As Integer) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.SortRequest = New CreatePdfForm.ReportExecution.SortRequest()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.SortItem = SortItem
            inValue.Direction = Direction
            ' Clear is sent as given alongside SortItem and Direction. Together these three fields
            ' describe the whole sort request.
            inValue.Clear = Clear
            Dim retVal As CreatePdfForm.ReportExecution.SortResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).Sort(inValue)
            PageNumber = retVal.PageNumber
            ReportItem = retVal.ReportItem
            ' NumPages comes from this sort's response, so prefer it over a page count read from
            ' an ExecutionInfo obtained before sorting.
            NumPages = retVal.NumPages
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Sort2(ByVal request As CreatePdfForm.ReportExecution.Sort2Request) As CreatePdfForm.ReportExecution.Sort2Response Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.Sort2
            Return MyBase.Channel.Sort2(request)
        End Function
        
        ''' <summary>
        ''' Unlike Sort, this takes PaginationMode and returns ExecutionInfo2 in place of NumPages.
        ''' </summary>
        Public Function Sort2(ByVal ExecutionHeader As CreatePdfForm.ReportExecution.ExecutionHeader, ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal SortItem As String, ByVal Direction As CreatePdfForm.ReportExecution.SortDirectionEnum, ByVal Clear As Boolean, ByVal PaginationMode As CreatePdfForm.ReportExecution.PageCountMode, <System.Xml.Serialization.XmlElementAttribute("PageNumber")> ByRef PageNumber As Integer, <System.Xml.Serialization.XmlElementAttribute("ReportItem")> ByRef ReportItem As String, <System.Xml.Serialization.XmlElementAttribute("ExecutionInfo")> ByRef ExecutionInfo As CreatePdfForm.ReportExecution.ExecutionInfo2) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.Sort2Request = New CreatePdfForm.ReportExecution.Sort2Request()
            inValue.ExecutionHeader = ExecutionHeader
            inValue.TrustedUserHeader = TrustedUserHeader
            inValue.SortItem = SortItem
            inValue.Direction = Direction
            inValue.Clear = Clear
            ' PaginationMode uses the same PageCountMode type as Render2, so one value chosen for
            ' rendering can be reused for sorting.
            inValue.PaginationMode = PaginationMode
            Dim retVal As CreatePdfForm.ReportExecution.Sort2Response = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).Sort2(inValue)
            PageNumber = retVal.PageNumber
            ReportItem = retVal.ReportItem
            ' Where Sort returned a bare NumPages, this overload hands back the whole
            ' ExecutionInfo2 from the response.
            ExecutionInfo = retVal.ExecutionInfo
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRenderResource(ByVal request As CreatePdfForm.ReportExecution.GetRenderResourceRequest) As CreatePdfForm.ReportExecution.GetRenderResourceResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.GetRenderResource
            Return MyBase.Channel.GetRenderResource(request)
        End Function
        
        ''' <summary>
        ''' Takes no ExecutionHeader, so no report needs to be loaded. It fetches a resource
        ''' belonging to the rendering extension named by Format.
        ''' </summary>
        Public Function GetRenderResource(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, ByVal Format As String, ByVal DeviceInfo As String, <System.Xml.Serialization.XmlElementAttribute("Result")> ByRef Result() As Byte, <System.Xml.Serialization.XmlElementAttribute("MimeType")> ByRef MimeType As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.GetRenderResourceRequest = New CreatePdfForm.ReportExecution.GetRenderResourceRequest()
            inValue.TrustedUserHeader = TrustedUserHeader
            ' Format and DeviceInfo are the only inputs besides the trusted-user header. No report
            ' or execution is involved in this call.
            inValue.Format = Format
            inValue.DeviceInfo = DeviceInfo
            Dim retVal As CreatePdfForm.ReportExecution.GetRenderResourceResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).GetRenderResource(inValue)
            Result = retVal.Result
            ' MimeType describes the bytes in Result. It is the only metadata returned; there is
            ' no Extension or Encoding here.
            MimeType = retVal.MimeType
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListRenderingExtensions(ByVal request As CreatePdfForm.ReportExecution.ListRenderingExtensionsRequest) As CreatePdfForm.ReportExecution.ListRenderingExtensionsResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.ListRenderingExtensions
            Return MyBase.Channel.ListRenderingExtensions(request)
        End Function
        
        ''' <summary>
        ''' Lists the rendering extensions the server offers; the names found here are the values
        ''' Render accepts as Format.
        ''' </summary>
        Public Function ListRenderingExtensions(ByVal TrustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader, <System.Xml.Serialization.XmlElementAttribute("Extensions")> ByRef Extensions() As CreatePdfForm.ReportExecution.Extension) As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.ListRenderingExtensionsRequest = New CreatePdfForm.ReportExecution.ListRenderingExtensionsRequest()
            inValue.TrustedUserHeader = TrustedUserHeader
            Dim retVal As CreatePdfForm.ReportExecution.ListRenderingExtensionsResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).ListRenderingExtensions(inValue)
            ' Extensions is copied as received and can be Nothing. Guard for that before searching
            ' it for a Format name to pass to Render.
            Extensions = retVal.Extensions
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LogonUser(ByVal request As CreatePdfForm.ReportExecution.LogonUserRequest) As CreatePdfForm.ReportExecution.LogonUserResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.LogonUser
            Return MyBase.Channel.LogonUser(request)
        End Function
        
        ''' <summary>
        ''' Takes no TrustedUserHeader and returns only the server info header. The user name,
        ''' password and authority travel as fields of the request message.
        ''' </summary>
        Public Function LogonUser(ByVal userName As String, ByVal password As String, ByVal authority As String) As CreatePdfForm.ReportExecution.ServerInfoHeader
            ' This is the only request in this class built without a TrustedUserHeader and without
            ' an ExecutionHeader.
            Dim inValue As CreatePdfForm.ReportExecution.LogonUserRequest = New CreatePdfForm.ReportExecution.LogonUserRequest()
            inValue.userName = userName
            ' The password is set as a plain string field of the request. How it is protected on
            ' the wire depends entirely on the binding this client was constructed with.
            inValue.password = password
            inValue.authority = authority
            Dim retVal As CreatePdfForm.ReportExecution.LogonUserResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).LogonUser(inValue)
            ' Whatever else the response may hold is not exposed by this overload; only the server
            ' info header is passed back.
            Return retVal.ServerInfoHeader
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Logoff(ByVal request As CreatePdfForm.ReportExecution.LogoffRequest) As CreatePdfForm.ReportExecution.LogoffResponse Implements CreatePdfForm.ReportExecution.ReportExecutionServiceSoap.Logoff
            Return MyBase.Channel.Logoff(request)
        End Function
        
        ''' <summary>
        ''' The request is built empty because this call takes no inputs.
        ''' </summary>
        Public Function Logoff() As CreatePdfForm.ReportExecution.ServerInfoHeader
            Dim inValue As CreatePdfForm.ReportExecution.LogoffRequest = New CreatePdfForm.ReportExecution.LogoffRequest()
            ' The empty request still goes out as a full round trip on the shared channel, so
            ' Logoff can throw like any other operation.
            Dim retVal As CreatePdfForm.ReportExecution.LogoffResponse = CType(Me,CreatePdfForm.ReportExecution.ReportExecutionServiceSoap).Logoff(inValue)
            ' Logoff only makes this remote call. It does not close or dispose this client object;
            ' that remains ClientBase's job, through Close, Abort or Dispose.
            Return retVal.ServerInfoHeader
        End Function
    End Class
End Namespace
