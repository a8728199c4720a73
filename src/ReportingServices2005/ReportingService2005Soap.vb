' Declares a WCF service contract for a SOAP reporting web service as one interface whose methods
' each send one request-message class and return one response-message class. Each method is bound
' to a fixed SOAP Action made of the contract's XML namespace plus an operation suffix. A channel
' or proxy built on this interface serializes the request object with XmlSerializer, sends it,
' waits for the reply and deserializes it into the response class. No state is kept between calls,
' and the interface itself imposes no call order. The attribute set is the same on every operation
' except for the Action, so operations differ only in their request and response classes. Option
' Strict Off permits implicit narrowing and late binding in this file, although the declarations
' here use only explicit types.
Option Strict Off
Option Explicit On


Namespace ReportingServices2005

    ''' <summary>
    ''' GeneratedCodeAttribute marks the interface as tool-generated so analyzers can treat it that
    ''' way. The ServiceContract Namespace sets the XML namespace that qualifies the contract's
    ''' messages, and it must match what the server publishes. ConfigurationName is the key that
    ''' client endpoint configuration uses in its contract setting, so the config must name this
    ''' contract exactly as written. The parameter types are spelled out from CreatePdfForm downward
    ''' so they resolve no matter which namespace the calling code imports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", _
                                                  ConfigurationName:="ReportingServices2005.ReportingService2005Soap")> _
    Public Interface ReportingService2005Soap

        ''' <summary>
        ''' This operation shows the pattern that every operation below repeats. Action pins the
        ''' SOAP Action header the server dispatches on. ReplyAction "*" stops the client from
        ''' checking the Action of the reply. XmlSerializerFormat with SupportFaults True uses
        ''' XmlSerializer for normal bodies and for fault details alike. The four ServiceKnownType
        ''' entries are added to this operation's serializer so that values of those types can
        ''' appear in its messages. The request class is the entire message, so the call's inputs
        ''' are set as members of that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSecureMethods", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListSecureMethods(ByVal request As CreatePdfForm.ReportingServices2005.ListSecureMethodsRequest) As CreatePdfForm.ReportingServices2005.ListSecureMethodsResponse

        ''' <summary>
        ''' The Action is given explicitly rather than taken from the method name. Renaming the VB
        ''' method therefore changes the operation's name in the contract description but leaves the
        ''' Action on the wire, ".../CreateBatch", unchanged. The Action literal fits in one string
        ''' here, so nothing is concatenated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateBatch", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateBatch(ByVal request As CreatePdfForm.ReportingServices2005.CreateBatchRequest) As CreatePdfForm.ReportingServices2005.CreateBatchResponse

        ''' <summary>
        ''' CancelBatchRequest and CancelBatchResponse belong to this operation alone. Changing
        ''' their members alters only this message pair and leaves the other batch operations
        ''' untouched. The Action is the namespace plus "/CancelBatch", written as a single literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CancelBatch", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CancelBatch(ByVal request As CreatePdfForm.ReportingServices2005.CancelBatchRequest) As CreatePdfForm.ReportingServices2005.CancelBatchResponse

        ''' <summary>
        ''' No IsOneWay is set, so the default request-reply pattern applies. The caller is blocked
        ''' until ExecuteBatchResponse arrives or the binding's send timeout expires, and a timeout
        ''' surfaces as an exception rather than as an empty response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ExecuteBatch", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ExecuteBatch(ByVal request As CreatePdfForm.ReportingServices2005.ExecuteBatchRequest) As CreatePdfForm.ReportingServices2005.ExecuteBatchResponse

        ''' <summary>
        ''' Attribute arguments must be constants, and the &amp; of two string literals is a
        ''' constant expression evaluated at compile time. For example,
        ''' ".../reportingservices/GetSyste" &amp; "mProperties" yields
        ''' ".../reportingservices/GetSystemProperties". The split point carries no meaning, but a
        ''' stray space in either half would change the Action, and the server would not recognize
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSyste" & _
                        "mProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetSystemProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetSystemPropertiesRequest) As CreatePdfForm.ReportingServices2005.GetSystemPropertiesResponse

        ''' <summary>
        ''' The Action joins ".../SetSyste" and "mProperties" into ".../SetSystemProperties". This
        ''' operation is independent of GetSystemProperties: the contract has no transaction or
        ''' session linking the two, so a read followed by a write is two separate round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSyste" & _
                        "mProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetSystemProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetSystemPropertiesRequest) As CreatePdfForm.ReportingServices2005.SetSystemPropertiesResponse

        ''' <summary>
        ''' The concatenated Action is ".../DeleteItem". No FaultContractAttribute is declared here
        ''' or on any other operation, so a SOAP fault returned by the server reaches the caller as
        ''' a non-generic FaultException whose detail has to be read from the fault message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/DeleteIt" & _
                        "em", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DeleteItem(ByVal request As CreatePdfForm.ReportingServices2005.DeleteItemRequest) As CreatePdfForm.ReportingServices2005.DeleteItemResponse

        ''' <summary>
        ''' The Action ".../MoveItem" fits in one literal. Like each operation here, MoveItem takes
        ''' exactly one parameter of a message-contract type. Adding a second ordinary parameter
        ''' would mix message contracts with plain parameters, which WCF does not allow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/MoveItem", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function MoveItem(ByVal request As CreatePdfForm.ReportingServices2005.MoveItemRequest) As CreatePdfForm.ReportingServices2005.MoveItemResponse

        ''' <summary>
        ''' The Action is ".../ListChil" &amp; "dren", which is ".../ListChildren". When the reply
        ''' body lacks an element that ListChildrenResponse maps, XmlSerializer leaves that member
        ''' at its default, which for reference types is Nothing. Callers should check for Nothing
        ''' before enumerating a returned collection.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListChil" & _
                        "dren", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListChildren(ByVal request As CreatePdfForm.ReportingServices2005.ListChildrenRequest) As CreatePdfForm.ReportingServices2005.ListChildrenResponse

        ''' <summary>
        ''' The Action halves ".../ListDepe" and "ndentItems" join to ".../ListDependentItems". The
        ''' request and response wrappers are distinct from those of ListChildren, even though the
        ''' names are similar, so each can evolve on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListDepe" & _
                        "ndentItems", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListDependentItems(ByVal request As CreatePdfForm.ReportingServices2005.ListDependentItemsRequest) As CreatePdfForm.ReportingServices2005.ListDependentItemsResponse

        ''' <summary>
        ''' The Action joins ".../GetProp" and "erties" into ".../GetProperties".
        ''' XmlSerializerFormat uses its default Document style with Literal use, so the XML layout
        ''' of GetPropertiesRequest's members must match the schema the server expects element for
        ''' element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetProp" & _
                        "erties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetPropertiesRequest) As CreatePdfForm.ReportingServices2005.GetPropertiesResponse

        ''' <summary>
        ''' The assembled Action is ".../SetProperties". WCF requires operation names to be unique
        ''' within a contract, so this method cannot be overloaded with another SetProperties
        ''' signature unless the new operation is given a different Name in its
        ''' OperationContractAttribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetProp" & _
                        "erties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetPropertiesRequest) As CreatePdfForm.ReportingServices2005.SetPropertiesResponse

        ''' <summary>
        ''' The Action is ".../GetItem" &amp; "Type", which is ".../GetItemType". The response
        ''' wrapper is deserialized through the same known-type set as every other operation. A
        ''' reply containing a type outside that set and outside the wrappers' own declarations
        ''' would fail to deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem" & _
                        "Type", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetItemType(ByVal request As CreatePdfForm.ReportingServices2005.GetItemTypeRequest) As CreatePdfForm.ReportingServices2005.GetItemTypeResponse

        ''' <summary>
        ''' The Action joins ".../CreateFo" and "lder" into ".../CreateFolder". As with each call
        ''' here, the proxy builds the SOAP envelope from CreateFolderRequest alone, so anything the
        ''' server needs for this call must be present on that object before the method is invoked.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateFo" & _
                        "lder", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateFolder(ByVal request As CreatePdfForm.ReportingServices2005.CreateFolderRequest) As CreatePdfForm.ReportingServices2005.CreateFolderResponse

        ''' <summary>
        ''' The Action is ".../CreateRe" &amp; "port", which is ".../CreateReport". The same prefix
        ''' ".../CreateRe" also begins the CreateResource and CreateReportHistorySnapshot Actions,
        ''' so when editing, check the second half of the literal to tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateRe" & _
                        "port", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateReport(ByVal request As CreatePdfForm.ReportingServices2005.CreateReportRequest) As CreatePdfForm.ReportingServices2005.CreateReportResponse

        ''' <summary>
        ''' The Action halves ".../GetRepo" and "rtDefinition" form ".../GetReportDefinition".
        ''' GetReportDefinitionResponse is a separate class from SetReportDefinitionRequest, so
        ''' passing data from one call into the other means copying members explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRepo" & _
                        "rtDefinition", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetReportDefinition(ByVal request As CreatePdfForm.ReportingServices2005.GetReportDefinitionRequest) As CreatePdfForm.ReportingServices2005.GetReportDefinitionResponse

        ''' <summary>
        ''' The Action is ".../SetRepo" &amp; "rtDefinition", which is ".../SetReportDefinition".
        ''' The call blocks until SetReportDefinitionResponse is received, so when the method
        ''' returns without an exception, the server has answered rather than merely accepted the
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRepo" & _
                        "rtDefinition", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetReportDefinition(ByVal request As CreatePdfForm.ReportingServices2005.SetReportDefinitionRequest) As CreatePdfForm.ReportingServices2005.SetReportDefinitionResponse

        ''' <summary>
        ''' The Action joins ".../CreateRe" and "source" into ".../CreateResource". It shares only
        ''' its prefix with CreateReport, and a one-character slip in either half would send the
        ''' message under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateRe" & _
                        "source", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateResource(ByVal request As CreatePdfForm.ReportingServices2005.CreateResourceRequest) As CreatePdfForm.ReportingServices2005.CreateResourceResponse

        ''' <summary>
        ''' The Action is ".../SetReso" &amp; "urceContents", which is ".../SetResourceContents".
        ''' Its wrappers, SetResourceContentsRequest and SetResourceContentsResponse, are used by no
        ''' other operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetReso" & _
                        "urceContents", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetResourceContents(ByVal request As CreatePdfForm.ReportingServices2005.SetResourceContentsRequest) As CreatePdfForm.ReportingServices2005.SetResourceContentsResponse

        ''' <summary>
        ''' The Action halves ".../GetReso" and "urceContents" give ".../GetResourceContents". Any
        ''' element missing from the reply leaves the matching member of GetResourceContentsResponse
        ''' at its default value instead of raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetReso" & _
                        "urceContents", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetResourceContents(ByVal request As CreatePdfForm.ReportingServices2005.GetResourceContentsRequest) As CreatePdfForm.ReportingServices2005.GetResourceContentsResponse

        ''' <summary>
        ''' The Action is ".../GetRepo" &amp; "rtParameters", which is ".../GetReportParameters".
        ''' The ServiceKnownType list is declared per operation, so a new derived type that must
        ''' travel in this operation's messages has to be added here as well, not only elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRepo" & _
                        "rtParameters", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetReportParameters(ByVal request As CreatePdfForm.ReportingServices2005.GetReportParametersRequest) As CreatePdfForm.ReportingServices2005.GetReportParametersResponse

        ''' <summary>
        ''' The Action joins ".../SetRepo" and "rtParameters" into ".../SetReportParameters". Even
        ''' though the names pair up, this operation and GetReportParameters have unrelated wrapper
        ''' types and Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRepo" & _
                        "rtParameters", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetReportParameters(ByVal request As CreatePdfForm.ReportingServices2005.SetReportParametersRequest) As CreatePdfForm.ReportingServices2005.SetReportParametersResponse

        ''' <summary>
        ''' The Action is ".../CreateLi" &amp; "nkedReport", which is ".../CreateLinkedReport". As
        ''' everywhere in this contract, the reply Action is not validated because ReplyAction is
        ''' "*", so only the reply body shape decides whether deserialization succeeds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateLi" & _
                        "nkedReport", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateLinkedReport(ByVal request As CreatePdfForm.ReportingServices2005.CreateLinkedReportRequest) As CreatePdfForm.ReportingServices2005.CreateLinkedReportResponse

        ''' <summary>
        ''' The Action halves ".../GetRepo" and "rtLink" form ".../GetReportLink". Four operations
        ''' share the ".../GetRepo" prefix, namely GetReportDefinition, GetReportParameters,
        ''' GetReportLink and GetReportHistoryOptions/Limit, and they are told apart only by the
        ''' second literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRepo" & _
                        "rtLink", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetReportLink(ByVal request As CreatePdfForm.ReportingServices2005.GetReportLinkRequest) As CreatePdfForm.ReportingServices2005.GetReportLinkResponse

        ''' <summary>
        ''' The Action is ".../SetRepo" &amp; "rtLink", which is ".../SetReportLink". Editing the
        ''' suffix without also changing the server-side name would produce an Action the server
        ''' cannot dispatch, and the server would answer with a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRepo" & _
                        "rtLink", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetReportLink(ByVal request As CreatePdfForm.ReportingServices2005.SetReportLinkRequest) As CreatePdfForm.ReportingServices2005.SetReportLinkResponse

        ''' <summary>
        ''' The Action joins ".../GetRende" and "rResource" into ".../GetRenderResource". The split
        ''' falls in the middle of a word, which is typical throughout this file, so search for the
        ''' full Action by its parts, not by the whole name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRende" & _
                        "rResource", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetRenderResource(ByVal request As CreatePdfForm.ReportingServices2005.GetRenderResourceRequest) As CreatePdfForm.ReportingServices2005.GetRenderResourceResponse

        ''' <summary>
        ''' The Action is ".../SetExecu" &amp; "tionOptions", which is ".../SetExecutionOptions".
        ''' Values that the ServiceKnownType list makes serializable, such as
        ''' ScheduleDefinitionOrReference, can be placed in this request's members and still
        ''' serialize with their runtime type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetExecu" & _
                        "tionOptions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetExecutionOptions(ByVal request As CreatePdfForm.ReportingServices2005.SetExecutionOptionsRequest) As CreatePdfForm.ReportingServices2005.SetExecutionOptionsResponse

        ''' <summary>
        ''' The Action halves ".../GetExecu" and "tionOptions" give ".../GetExecutionOptions". The
        ''' known-type list lets the response carry those four types or any of their runtime
        ''' subtypes that the serializer was told about.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExecu" & _
                        "tionOptions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetExecutionOptions(ByVal request As CreatePdfForm.ReportingServices2005.GetExecutionOptionsRequest) As CreatePdfForm.ReportingServices2005.GetExecutionOptionsResponse

        ''' <summary>
        ''' The Action is ".../SetCache" &amp; "Options", which is ".../SetCacheOptions".
        ''' ExpirationDefinition is among the known types registered on this operation, so a value
        ''' of that type placed in the request will serialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetCache" & _
                        "Options", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetCacheOptions(ByVal request As CreatePdfForm.ReportingServices2005.SetCacheOptionsRequest) As CreatePdfForm.ReportingServices2005.SetCacheOptionsResponse

        ''' <summary>
        ''' The Action joins ".../GetCache" and "Options" into ".../GetCacheOptions". When the reply
        ''' omits an optional element, the matching member of GetCacheOptionsResponse remains at its
        ''' default, so read it defensively.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetCache" & _
                        "Options", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetCacheOptions(ByVal request As CreatePdfForm.ReportingServices2005.GetCacheOptionsRequest) As CreatePdfForm.ReportingServices2005.GetCacheOptionsResponse

        ''' <summary>
        ''' The Action is ".../UpdateRe" &amp; "portExecutionSnapshot", which is
        ''' ".../UpdateReportExecutionSnapshot". Its request and response classes are dedicated to
        ''' this single operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/UpdateRe" & _
                        "portExecutionSnapshot", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function UpdateReportExecutionSnapshot(ByVal request As CreatePdfForm.ReportingServices2005.UpdateReportExecutionSnapshotRequest) As CreatePdfForm.ReportingServices2005.UpdateReportExecutionSnapshotResponse

        ''' <summary>
        ''' The Action halves ".../FlushCac" and "he" form ".../FlushCache". Like every operation
        ''' here, it is request-reply, so the caller waits for FlushCacheResponse even if that class
        ''' carries no members of interest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FlushCac" & _
                        "he", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function FlushCache(ByVal request As CreatePdfForm.ReportingServices2005.FlushCacheRequest) As CreatePdfForm.ReportingServices2005.FlushCacheResponse

        ''' <summary>
        ''' The Action ".../ListJobs" fits in one literal. A failure on the server comes back as a
        ''' FaultException, which the caller must catch; it is never signaled through
        ''' ListJobsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListJobs", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListJobs(ByVal request As CreatePdfForm.ReportingServices2005.ListJobsRequest) As CreatePdfForm.ReportingServices2005.ListJobsResponse

        ''' <summary>
        ''' The Action ".../CancelJob" is written as one literal. It is a separate operation from
        ''' CancelBatch, with its own wrappers and its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CancelJob", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CancelJob(ByVal request As CreatePdfForm.ReportingServices2005.CancelJobRequest) As CreatePdfForm.ReportingServices2005.CancelJobResponse

        ''' <summary>
        ''' The Action is ".../CreateDa" &amp; "taSource", which is ".../CreateDataSource".
        ''' DataSourceDefinitionOrReference is one of the known types on this operation, so a value
        ''' of that type can be carried in the request members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateDa" & _
                        "taSource", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateDataSource(ByVal request As CreatePdfForm.ReportingServices2005.CreateDataSourceRequest) As CreatePdfForm.ReportingServices2005.CreateDataSourceResponse

        ''' <summary>
        ''' The Action joins ".../GetData" and "SourceContents" into ".../GetDataSourceContents".
        ''' The response is deserialized with the same four known types available as on every other
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetData" & _
                        "SourceContents", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetDataSourceContents(ByVal request As CreatePdfForm.ReportingServices2005.GetDataSourceContentsRequest) As CreatePdfForm.ReportingServices2005.GetDataSourceContentsResponse

        ''' <summary>
        ''' The Action is ".../SetData" &amp; "SourceContents", which is
        ''' ".../SetDataSourceContents". The prefix ".../SetData" is shared with
        ''' SetDataDrivenSubscriptionProperties, so check the second half when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetData" & _
                        "SourceContents", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetDataSourceContents(ByVal request As CreatePdfForm.ReportingServices2005.SetDataSourceContentsRequest) As CreatePdfForm.ReportingServices2005.SetDataSourceContentsResponse

        ''' <summary>
        ''' The Action halves ".../EnableDa" and "taSource" give ".../EnableDataSource". This
        ''' operation and DisableDataSource are two independent calls with distinct Actions and
        ''' wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/EnableDa" & _
                        "taSource", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function EnableDataSource(ByVal request As CreatePdfForm.ReportingServices2005.EnableDataSourceRequest) As CreatePdfForm.ReportingServices2005.EnableDataSourceResponse

        ''' <summary>
        ''' The Action is ".../Disable" &amp; "DataSource", which is ".../DisableDataSource". It is
        ''' split at a different point from EnableDataSource, but the resulting strings follow the
        ''' same namespace-plus-name form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disable" & _
                        "DataSource", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DisableDataSource(ByVal request As CreatePdfForm.ReportingServices2005.DisableDataSourceRequest) As CreatePdfForm.ReportingServices2005.DisableDataSourceResponse

        ''' <summary>
        ''' The Action joins ".../SetItem" and "DataSources" into ".../SetItemDataSources". The
        ''' request's members may hold DataSourceDefinitionOrReference values, which serialize
        ''' because that type is registered as known here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetItem" & _
                        "DataSources", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetItemDataSources(ByVal request As CreatePdfForm.ReportingServices2005.SetItemDataSourcesRequest) As CreatePdfForm.ReportingServices2005.SetItemDataSourcesResponse

        ''' <summary>
        ''' The Action is ".../GetItem" &amp; "DataSources", which is ".../GetItemDataSources". The
        ''' ".../GetItem" prefix is shared with GetItemType and GetItemDataSourcePrompts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem" & _
                        "DataSources", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetItemDataSources(ByVal request As CreatePdfForm.ReportingServices2005.GetItemDataSourcesRequest) As CreatePdfForm.ReportingServices2005.GetItemDataSourcesResponse

        ''' <summary>
        ''' The Action halves ".../GetItem" and "DataSourcePrompts" form
        ''' ".../GetItemDataSourcePrompts". It is distinct from GetItemDataSources only through its
        ''' suffix and its own wrapper classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem" & _
                        "DataSourcePrompts", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetItemDataSourcePrompts(ByVal request As CreatePdfForm.ReportingServices2005.GetItemDataSourcePromptsRequest) As CreatePdfForm.ReportingServices2005.GetItemDataSourcePromptsResponse

        ''' <summary>
        ''' The Action is ".../CreateRe" &amp; "portHistorySnapshot", which is
        ''' ".../CreateReportHistorySnapshot". Its wrappers are not shared with
        ''' DeleteReportHistorySnapshot or ListReportHistory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateRe" & _
                        "portHistorySnapshot", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateReportHistorySnapshot(ByVal request As CreatePdfForm.ReportingServices2005.CreateReportHistorySnapshotRequest) As CreatePdfForm.ReportingServices2005.CreateReportHistorySnapshotResponse

        ''' <summary>
        ''' The Action joins ".../SetRepo" and "rtHistoryOptions" into
        ''' ".../SetReportHistoryOptions". ScheduleDefinitionOrReference, RecurrencePattern and
        ''' ExpirationDefinition are all registered as known here, so values of those types in the
        ''' request serialize with their runtime type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRepo" & _
                        "rtHistoryOptions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetReportHistoryOptions(ByVal request As CreatePdfForm.ReportingServices2005.SetReportHistoryOptionsRequest) As CreatePdfForm.ReportingServices2005.SetReportHistoryOptionsResponse

        ''' <summary>
        ''' The Action is ".../GetRepo" &amp; "rtHistoryOptions", which is
        ''' ".../GetReportHistoryOptions". The returned values are deserialized into
        ''' GetReportHistoryOptionsResponse, and any element absent from the reply is left at its
        ''' default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRepo" & _
                        "rtHistoryOptions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetReportHistoryOptions(ByVal request As CreatePdfForm.ReportingServices2005.GetReportHistoryOptionsRequest) As CreatePdfForm.ReportingServices2005.GetReportHistoryOptionsResponse

        ''' <summary>
        ''' The Action halves ".../SetRepo" and "rtHistoryLimit" give ".../SetReportHistoryLimit".
        ''' This is a separate round trip from SetReportHistoryOptions; the contract does not
        ''' combine them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRepo" & _
                        "rtHistoryLimit", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetReportHistoryLimit(ByVal request As CreatePdfForm.ReportingServices2005.SetReportHistoryLimitRequest) As CreatePdfForm.ReportingServices2005.SetReportHistoryLimitResponse

        ''' <summary>
        ''' The Action is ".../GetRepo" &amp; "rtHistoryLimit", which is
        ''' ".../GetReportHistoryLimit". Value-type members missing from the reply come back as
        ''' their type's default, for example zero for a numeric field, and not as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRepo" & _
                        "rtHistoryLimit", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetReportHistoryLimit(ByVal request As CreatePdfForm.ReportingServices2005.GetReportHistoryLimitRequest) As CreatePdfForm.ReportingServices2005.GetReportHistoryLimitResponse

        ''' <summary>
        ''' The Action joins ".../ListRepo" and "rtHistory" into ".../ListReportHistory". As with
        ''' the other list operations, check any returned array for Nothing when the reply has no
        ''' matching element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRepo" & _
                        "rtHistory", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListReportHistory(ByVal request As CreatePdfForm.ReportingServices2005.ListReportHistoryRequest) As CreatePdfForm.ReportingServices2005.ListReportHistoryResponse

        ''' <summary>
        ''' The Action is ".../Delete" &amp; "ReportHistorySnapshot", which is
        ''' ".../DeleteReportHistorySnapshot". The call returns only after
        ''' DeleteReportHistorySnapshotResponse is received or a fault is thrown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delete" & _
                        "ReportHistorySnapshot", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DeleteReportHistorySnapshot(ByVal request As CreatePdfForm.ReportingServices2005.DeleteReportHistorySnapshotRequest) As CreatePdfForm.ReportingServices2005.DeleteReportHistorySnapshotResponse

        ''' <summary>
        ''' The Action halves ".../FindIte" and "ms" form ".../FindItems". Its request wrapper is
        ''' unrelated to ListChildrenRequest, so search inputs are set on FindItemsRequest alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindIte" & _
                        "ms", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function FindItems(ByVal request As CreatePdfForm.ReportingServices2005.FindItemsRequest) As CreatePdfForm.ReportingServices2005.FindItemsResponse

        ''' <summary>
        ''' The Action is ".../CreateSc" &amp; "hedule", which is ".../CreateSchedule".
        ''' ScheduleDefinitionOrReference and RecurrencePattern are registered as known types on
        ''' this operation, so request members typed as those types can hold registered subtypes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateSc" & _
                        "hedule", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateSchedule(ByVal request As CreatePdfForm.ReportingServices2005.CreateScheduleRequest) As CreatePdfForm.ReportingServices2005.CreateScheduleResponse

        ''' <summary>
        ''' The Action joins ".../DeleteSc" and "hedule" into ".../DeleteSchedule". It is split at
        ''' the same place as CreateSchedule but uses its own request and response classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/DeleteSc" & _
                        "hedule", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DeleteSchedule(ByVal request As CreatePdfForm.ReportingServices2005.DeleteScheduleRequest) As CreatePdfForm.ReportingServices2005.DeleteScheduleResponse

        ''' <summary>
        ''' The Action is ".../SetSche" &amp; "duleProperties", which is
        ''' ".../SetScheduleProperties". The known RecurrencePattern and
        ''' ScheduleDefinitionOrReference types let this request carry schedule values with their
        ''' runtime type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSche" & _
                        "duleProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetScheduleProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetSchedulePropertiesRequest) As CreatePdfForm.ReportingServices2005.SetSchedulePropertiesResponse

        ''' <summary>
        ''' The Action halves ".../GetSche" and "duleProperties" give ".../GetScheduleProperties".
        ''' When the response holds a value of a registered known type, XmlSerializer materializes
        ''' that runtime type rather than the declared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSche" & _
                        "duleProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetScheduleProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetSchedulePropertiesRequest) As CreatePdfForm.ReportingServices2005.GetSchedulePropertiesResponse

        ''' <summary>
        ''' The Action is ".../ListSche" &amp; "duledReports", which is ".../ListScheduledReports".
        ''' It shares the ".../ListSche" prefix with ListSchedules but differs in its suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSche" & _
                        "duledReports", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListScheduledReports(ByVal request As CreatePdfForm.ReportingServices2005.ListScheduledReportsRequest) As CreatePdfForm.ReportingServices2005.ListScheduledReportsResponse

        ''' <summary>
        ''' The Action joins ".../ListSche" and "dules" into ".../ListSchedules". The reply is read
        ''' into ListSchedulesResponse, and an absent collection element leaves that member as
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSche" & _
                        "dules", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListSchedules(ByVal request As CreatePdfForm.ReportingServices2005.ListSchedulesRequest) As CreatePdfForm.ReportingServices2005.ListSchedulesResponse

        ''' <summary>
        ''' The Action is ".../PauseSc" &amp; "hedule", which is ".../PauseSchedule". PauseSchedule
        ''' and ResumeSchedule are independent request-reply calls, and nothing in this contract
        ''' enforces calling them in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/PauseSc" & _
                        "hedule", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function PauseSchedule(ByVal request As CreatePdfForm.ReportingServices2005.PauseScheduleRequest) As CreatePdfForm.ReportingServices2005.PauseScheduleResponse

        ''' <summary>
        ''' The Action halves ".../ResumeS" and "chedule" form ".../ResumeSchedule". It is split one
        ''' character earlier than PauseSchedule, which has no effect on the resulting string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ResumeS" & _
                        "chedule", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ResumeSchedule(ByVal request As CreatePdfForm.ReportingServices2005.ResumeScheduleRequest) As CreatePdfForm.ReportingServices2005.ResumeScheduleResponse

        ''' <summary>
        ''' The Action is ".../CreateSu" &amp; "bscription", which is ".../CreateSubscription".
        ''' ExtensionSettings-style inputs, if any, live on CreateSubscriptionRequest, because the
        ''' request class is the whole message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateSu" & _
                        "bscription", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateSubscription(ByVal request As CreatePdfForm.ReportingServices2005.CreateSubscriptionRequest) As CreatePdfForm.ReportingServices2005.CreateSubscriptionResponse

        ''' <summary>
        ''' The Action joins ".../CreateDa" and "taDrivenSubscription" into
        ''' ".../CreateDataDrivenSubscription". It shares the ".../CreateDa" prefix with
        ''' CreateDataSource, so confirm the suffix when editing either one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateDa" & _
                        "taDrivenSubscription", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateDataDrivenSubscription(ByVal request As CreatePdfForm.ReportingServices2005.CreateDataDrivenSubscriptionRequest) As CreatePdfForm.ReportingServices2005.CreateDataDrivenSubscriptionResponse

        ''' <summary>
        ''' The Action is ".../SetSubs" &amp; "criptionProperties", which is
        ''' ".../SetSubscriptionProperties". Its wrappers differ from those of
        ''' SetDataDrivenSubscriptionProperties, even though the names overlap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSubs" & _
                        "criptionProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetSubscriptionProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetSubscriptionPropertiesRequest) As CreatePdfForm.ReportingServices2005.SetSubscriptionPropertiesResponse

        ''' <summary>
        ''' The Action halves ".../SetData" and "DrivenSubscriptionProperties" give
        ''' ".../SetDataDrivenSubscriptionProperties". The call blocks for the reply like every
        ''' operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetData" & _
                        "DrivenSubscriptionProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetDataDrivenSubscriptionProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetDataDrivenSubscriptionPropertiesRequest) As CreatePdfForm.ReportingServices2005.SetDataDrivenSubscriptionPropertiesResponse

        ''' <summary>
        ''' The Action is ".../GetSubs" &amp; "criptionProperties", which is
        ''' ".../GetSubscriptionProperties". Members missing from the reply are left at their
        ''' defaults in GetSubscriptionPropertiesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSubs" & _
                        "criptionProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetSubscriptionProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetSubscriptionPropertiesRequest) As CreatePdfForm.ReportingServices2005.GetSubscriptionPropertiesResponse

        ''' <summary>
        ''' The Action joins ".../GetData" and "DrivenSubscriptionProperties" into
        ''' ".../GetDataDrivenSubscriptionProperties". The ".../GetData" prefix is shared with
        ''' GetDataSourceContents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetData" & _
                        "DrivenSubscriptionProperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetDataDrivenSubscriptionProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetDataDrivenSubscriptionPropertiesRequest) As CreatePdfForm.ReportingServices2005.GetDataDrivenSubscriptionPropertiesResponse

        ''' <summary>
        ''' The Action is ".../Delete" &amp; "Subscription", which is ".../DeleteSubscription". A
        ''' server-side failure surfaces as a FaultException raised from this method, never through
        ''' the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delete" & _
                        "Subscription", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DeleteSubscription(ByVal request As CreatePdfForm.ReportingServices2005.DeleteSubscriptionRequest) As CreatePdfForm.ReportingServices2005.DeleteSubscriptionResponse

        ''' <summary>
        ''' The Action halves ".../Prepare" and "Query" form ".../PrepareQuery".
        ''' DataSourceDefinitionOrReference is a registered known type here, so request members of
        ''' that type serialize with their runtime subtype.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepare" & _
                        "Query", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function PrepareQuery(ByVal request As CreatePdfForm.ReportingServices2005.PrepareQueryRequest) As CreatePdfForm.ReportingServices2005.PrepareQueryResponse

        ''' <summary>
        ''' The Action is ".../GetExten" &amp; "sionSettings", which is ".../GetExtensionSettings".
        ''' It is a separate operation from ValidateExtensionSettings, with no shared wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetExten" & _
                        "sionSettings", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetExtensionSettings(ByVal request As CreatePdfForm.ReportingServices2005.GetExtensionSettingsRequest) As CreatePdfForm.ReportingServices2005.GetExtensionSettingsResponse

        ''' <summary>
        ''' The Action joins ".../Validate" and "ExtensionSettings" into
        ''' ".../ValidateExtensionSettings". A validation result, whatever its form, comes back in
        ''' ValidateExtensionSettingsResponse, while transport or server errors arrive as
        ''' exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Validate" & _
                        "ExtensionSettings", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ValidateExtensionSettings(ByVal request As CreatePdfForm.ReportingServices2005.ValidateExtensionSettingsRequest) As CreatePdfForm.ReportingServices2005.ValidateExtensionSettingsResponse

        ''' <summary>
        ''' The Action is ".../ListSubs" &amp; "criptions", which is ".../ListSubscriptions". It
        ''' shares the ".../ListSubs" prefix with ListSubscriptionsUsingDataSource.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSubs" & _
                        "criptions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListSubscriptions(ByVal request As CreatePdfForm.ReportingServices2005.ListSubscriptionsRequest) As CreatePdfForm.ReportingServices2005.ListSubscriptionsResponse

        ''' <summary>
        ''' The Action halves ".../ListSubs" and "criptionsUsingDataSource" give
        ''' ".../ListSubscriptionsUsingDataSource". It has its own request class, separate from
        ''' ListSubscriptionsRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSubs" & _
                        "criptionsUsingDataSource", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListSubscriptionsUsingDataSource(ByVal request As CreatePdfForm.ReportingServices2005.ListSubscriptionsUsingDataSourceRequest) As CreatePdfForm.ReportingServices2005.ListSubscriptionsUsingDataSourceResponse

        ''' <summary>
        ''' The Action is ".../ListExte" &amp; "nsions", which is ".../ListExtensions". Like the
        ''' other list operations, an empty or absent collection in the reply needs a Nothing check
        ''' on the response member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListExte" & _
                        "nsions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListExtensions(ByVal request As CreatePdfForm.ReportingServices2005.ListExtensionsRequest) As CreatePdfForm.ReportingServices2005.ListExtensionsResponse

        ''' <summary>
        ''' The Action joins ".../ListEven" and "ts" into ".../ListEvents". Its wrappers are
        ''' unrelated to those of FireEvent, although the names match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEven" & _
                        "ts", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListEvents(ByVal request As CreatePdfForm.ReportingServices2005.ListEventsRequest) As CreatePdfForm.ReportingServices2005.ListEventsResponse

        ''' <summary>
        ''' The Action is ".../FireEven" &amp; "t", which is ".../FireEvent". It is request-reply,
        ''' not one-way, so the caller waits for FireEventResponse before continuing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireEven" & _
                        "t", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function FireEvent(ByVal request As CreatePdfForm.ReportingServices2005.FireEventRequest) As CreatePdfForm.ReportingServices2005.FireEventResponse

        ''' <summary>
        ''' The Action halves ".../ListTask" and "s" form ".../ListTasks". The split leaves only a
        ''' single character in the second literal; joining them gives the full name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListTask" & _
                        "s", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListTasks(ByVal request As CreatePdfForm.ReportingServices2005.ListTasksRequest) As CreatePdfForm.ReportingServices2005.ListTasksResponse

        ''' <summary>
        ''' The Action is ".../ListRole" &amp; "s", which is ".../ListRoles". The method uses the
        ''' same known-type and fault settings as every other operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRole" & _
                        "s", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListRoles(ByVal request As CreatePdfForm.ReportingServices2005.ListRolesRequest) As CreatePdfForm.ReportingServices2005.ListRolesResponse

        ''' <summary>
        ''' The Action joins ".../CreateRo" and "le" into ".../CreateRole". CreateRole, DeleteRole,
        ''' GetRoleProperties and SetRoleProperties each have a separate Action and wrapper pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateRo" & _
                        "le", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateRole(ByVal request As CreatePdfForm.ReportingServices2005.CreateRoleRequest) As CreatePdfForm.ReportingServices2005.CreateRoleResponse

        ''' <summary>
        ''' The Action is ".../DeleteRo" &amp; "le", which is ".../DeleteRole". It is split at the
        ''' same point as CreateRole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/DeleteRo" & _
                        "le", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function DeleteRole(ByVal request As CreatePdfForm.ReportingServices2005.DeleteRoleRequest) As CreatePdfForm.ReportingServices2005.DeleteRoleResponse

        ''' <summary>
        ''' The Action halves ".../GetRoleP" and "roperties" give ".../GetRoleProperties". Absent
        ''' reply elements leave members of GetRolePropertiesResponse at their defaults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRoleP" & _
                        "roperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetRoleProperties(ByVal request As CreatePdfForm.ReportingServices2005.GetRolePropertiesRequest) As CreatePdfForm.ReportingServices2005.GetRolePropertiesResponse

        ''' <summary>
        ''' The Action is ".../SetRoleP" &amp; "roperties", which is ".../SetRoleProperties". The
        ''' prefix ".../SetRoleP" is shared with no other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRoleP" & _
                        "roperties", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetRoleProperties(ByVal request As CreatePdfForm.ReportingServices2005.SetRolePropertiesRequest) As CreatePdfForm.ReportingServices2005.SetRolePropertiesResponse

        ''' <summary>
        ''' The Action joins ".../GetSyste" and "mPolicies" into ".../GetSystemPolicies". The
        ''' ".../GetSyste" prefix is also used by GetSystemProperties and GetSystemPermissions, so
        ''' check the suffix when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSyste" & _
                        "mPolicies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetSystemPolicies(ByVal request As CreatePdfForm.ReportingServices2005.GetSystemPoliciesRequest) As CreatePdfForm.ReportingServices2005.GetSystemPoliciesResponse

        ''' <summary>
        ''' The Action is ".../SetSyste" &amp; "mPolicies", which is ".../SetSystemPolicies". It is
        ''' an independent call from GetSystemPolicies, so no lock or version check ties a read to a
        ''' later write in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSyste" & _
                        "mPolicies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetSystemPolicies(ByVal request As CreatePdfForm.ReportingServices2005.SetSystemPoliciesRequest) As CreatePdfForm.ReportingServices2005.SetSystemPoliciesResponse

        ''' <summary>
        ''' The Action halves ".../GetPolic" and "ies" form ".../GetPolicies". It differs from
        ''' GetSystemPolicies and GetModelItemPolicies only through its suffix and its wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPolic" & _
                        "ies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetPolicies(ByVal request As CreatePdfForm.ReportingServices2005.GetPoliciesRequest) As CreatePdfForm.ReportingServices2005.GetPoliciesResponse

        ''' <summary>
        ''' The Action is ".../SetPolic" &amp; "ies", which is ".../SetPolicies". Its request
        ''' wrapper is not shared with SetSystemPolicies or SetModelItemPolicies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPolic" & _
                        "ies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetPolicies(ByVal request As CreatePdfForm.ReportingServices2005.SetPoliciesRequest) As CreatePdfForm.ReportingServices2005.SetPoliciesResponse

        ''' <summary>
        ''' The Action joins ".../InheritP" and "arentSecurity" into ".../InheritParentSecurity". It
        ''' is distinct from InheritModelItemParentSecurity despite the similar name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/InheritP" & _
                        "arentSecurity", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function InheritParentSecurity(ByVal request As CreatePdfForm.ReportingServices2005.InheritParentSecurityRequest) As CreatePdfForm.ReportingServices2005.InheritParentSecurityResponse

        ''' <summary>
        ''' The Action is ".../GetSyste" &amp; "mPermissions", which is ".../GetSystemPermissions".
        ''' The third operation split at ".../GetSyste", it is told apart by its suffix alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSyste" & _
                        "mPermissions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetSystemPermissions(ByVal request As CreatePdfForm.ReportingServices2005.GetSystemPermissionsRequest) As CreatePdfForm.ReportingServices2005.GetSystemPermissionsResponse

        ''' <summary>
        ''' The Action halves ".../GetPermi" and "ssions" give ".../GetPermissions". It is separate
        ''' from GetModelItemPermissions, with its own wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPermi" & _
                        "ssions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetPermissions(ByVal request As CreatePdfForm.ReportingServices2005.GetPermissionsRequest) As CreatePdfForm.ReportingServices2005.GetPermissionsResponse

        ''' <summary>
        ''' The Action is ".../LogonU" &amp; "ser", which is ".../LogonUser". The contract declares
        ''' no session, so nothing here makes later calls depend on this one; any such dependency
        ''' would come from the binding or the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/LogonU" & _
                        "ser", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function LogonUser(ByVal request As CreatePdfForm.ReportingServices2005.LogonUserRequest) As CreatePdfForm.ReportingServices2005.LogonUserResponse

        ''' <summary>
        ''' The Action ".../Logoff" is written as one literal. Calling it does not close or fault
        ''' the WCF channel; the channel's lifetime is managed outside this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function Logoff(ByVal request As CreatePdfForm.ReportingServices2005.LogoffRequest) As CreatePdfForm.ReportingServices2005.LogoffResponse

        ''' <summary>
        ''' The Action joins ".../CreateMo" and "del" into ".../CreateModel". It shares the
        ''' ".../CreateMo" start only with itself, so the split is arbitrary.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/CreateMo" & _
                        "del", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function CreateModel(ByVal request As CreatePdfForm.ReportingServices2005.CreateModelRequest) As CreatePdfForm.ReportingServices2005.CreateModelResponse

        ''' <summary>
        ''' The Action is ".../GetMode" &amp; "lDefinition", which is ".../GetModelDefinition". The
        ''' ".../GetMode" prefix is shared with GetModelItemPermissions and GetModelItemPolicies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMode" & _
                        "lDefinition", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetModelDefinition(ByVal request As CreatePdfForm.ReportingServices2005.GetModelDefinitionRequest) As CreatePdfForm.ReportingServices2005.GetModelDefinitionResponse

        ''' <summary>
        ''' The Action halves ".../SetMode" and "lDefinition" form ".../SetModelDefinition". Its
        ''' request class is separate from GetModelDefinitionResponse, so copying data between the
        ''' two must be done explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMode" & _
                        "lDefinition", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetModelDefinition(ByVal request As CreatePdfForm.ReportingServices2005.SetModelDefinitionRequest) As CreatePdfForm.ReportingServices2005.SetModelDefinitionResponse

        ''' <summary>
        ''' The Action is ".../ListMode" &amp; "lPerspectives", which is
        ''' ".../ListModelPerspectives". The ".../ListMode" prefix also starts ListModelItemChildren
        ''' and ListModelDrillthroughReports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMode" & _
                        "lPerspectives", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListModelPerspectives(ByVal request As CreatePdfForm.ReportingServices2005.ListModelPerspectivesRequest) As CreatePdfForm.ReportingServices2005.ListModelPerspectivesResponse

        ''' <summary>
        ''' The Action joins ".../GetUser" and "Model" into ".../GetUserModel". Like each call, it
        ''' blocks until GetUserModelResponse arrives or the binding times out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetUser" & _
                        "Model", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetUserModel(ByVal request As CreatePdfForm.ReportingServices2005.GetUserModelRequest) As CreatePdfForm.ReportingServices2005.GetUserModelResponse

        ''' <summary>
        ''' The Action is ".../ListMode" &amp; "lItemChildren", which is
        ''' ".../ListModelItemChildren". Its wrappers are unrelated to those of ListChildren.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMode" & _
                        "lItemChildren", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListModelItemChildren(ByVal request As CreatePdfForm.ReportingServices2005.ListModelItemChildrenRequest) As CreatePdfForm.ReportingServices2005.ListModelItemChildrenResponse

        ''' <summary>
        ''' The Action halves ".../GetMode" and "lItemPermissions" give
        ''' ".../GetModelItemPermissions". Missing reply elements leave the matching response
        ''' members at their defaults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMode" & _
                        "lItemPermissions", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetModelItemPermissions(ByVal request As CreatePdfForm.ReportingServices2005.GetModelItemPermissionsRequest) As CreatePdfForm.ReportingServices2005.GetModelItemPermissionsResponse

        ''' <summary>
        ''' The Action is ".../GetMode" &amp; "lItemPolicies", which is ".../GetModelItemPolicies".
        ''' It has no shared types with GetPolicies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMode" & _
                        "lItemPolicies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GetModelItemPolicies(ByVal request As CreatePdfForm.ReportingServices2005.GetModelItemPoliciesRequest) As CreatePdfForm.ReportingServices2005.GetModelItemPoliciesResponse

        ''' <summary>
        ''' The Action joins ".../SetMode" and "lItemPolicies" into ".../SetModelItemPolicies". It
        ''' is a separate operation from RemoveAllModelItemPolicies and
        ''' InheritModelItemParentSecurity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMode" & _
                        "lItemPolicies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetModelItemPolicies(ByVal request As CreatePdfForm.ReportingServices2005.SetModelItemPoliciesRequest) As CreatePdfForm.ReportingServices2005.SetModelItemPoliciesResponse

        ''' <summary>
        ''' The Action is ".../InheritM" &amp; "odelItemParentSecurity", which is
        ''' ".../InheritModelItemParentSecurity". It is split at a different place from
        ''' InheritParentSecurity, and the resulting strings differ in their middle part.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/InheritM" & _
                        "odelItemParentSecurity", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function InheritModelItemParentSecurity(ByVal request As CreatePdfForm.ReportingServices2005.InheritModelItemParentSecurityRequest) As CreatePdfForm.ReportingServices2005.InheritModelItemParentSecurityResponse

        ''' <summary>
        ''' The Action halves ".../RemoveAl" and "lModelItemPolicies" form
        ''' ".../RemoveAllModelItemPolicies". A server failure comes back as a FaultException raised
        ''' from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/RemoveAl" & _
                        "lModelItemPolicies", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function RemoveAllModelItemPolicies(ByVal request As CreatePdfForm.ReportingServices2005.RemoveAllModelItemPoliciesRequest) As CreatePdfForm.ReportingServices2005.RemoveAllModelItemPoliciesResponse

        ''' <summary>
        ''' The Action is ".../SetMode" &amp; "lDrillthroughReports", which is
        ''' ".../SetModelDrillthroughReports". Its request class is separate from
        ''' ListModelDrillthroughReportsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMode" & _
                        "lDrillthroughReports", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function SetModelDrillthroughReports(ByVal request As CreatePdfForm.ReportingServices2005.SetModelDrillthroughReportsRequest) As CreatePdfForm.ReportingServices2005.SetModelDrillthroughReportsResponse

        ''' <summary>
        ''' The Action joins ".../ListMode" and "lDrillthroughReports" into
        ''' ".../ListModelDrillthroughReports". Check the returned collection for Nothing when the
        ''' reply has no such element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMode" & _
                        "lDrillthroughReports", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function ListModelDrillthroughReports(ByVal request As CreatePdfForm.ReportingServices2005.ListModelDrillthroughReportsRequest) As CreatePdfForm.ReportingServices2005.ListModelDrillthroughReportsResponse

        ''' <summary>
        ''' The Action is ".../Generat" &amp; "eModel", which is ".../GenerateModel".
        ''' DataSourceDefinitionOrReference is registered as known here like everywhere else, so
        ''' request members of that type serialize with their runtime subtype.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Generat" & _
                        "eModel", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function GenerateModel(ByVal request As CreatePdfForm.ReportingServices2005.GenerateModelRequest) As CreatePdfForm.ReportingServices2005.GenerateModelResponse

        ''' <summary>
        ''' The Action halves ".../Regene" and "rateModel" give ".../RegenerateModel". This is the
        ''' final operation of the contract; a new operation added after it needs its own
        ''' OperationContractAttribute with a unique Action and method name to be exposed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regene" & _
                        "rateModel", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))> _
        Function RegenerateModel(ByVal request As CreatePdfForm.ReportingServices2005.RegenerateModelRequest) As CreatePdfForm.ReportingServices2005.RegenerateModelResponse
    End Interface

End Namespace
