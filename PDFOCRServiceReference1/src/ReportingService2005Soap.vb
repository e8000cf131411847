' Declares the client-side WCF service contract for a SOAP reporting service. Each remote
' operation appears twice: once as a blocking method and once as a Task-returning method with the
' identical Action URI, so WCF treats the pair as a single operation that can be called either
' way. Every call sends one request object and waits for one response object. No operation is
' one-way, no session behaviour is declared and no FaultContract is listed, so server faults reach
' callers as plain FaultException. The synchronous members carry the serializer settings:
' XmlSerializer formatting with fault support and the same four known types. Option Strict and
' Option Explicit forbid implicit narrowing, late binding and undeclared variables in the file.
Option Strict On
Option Explicit On



''' <summary>
''' The Namespace value is the contract's XML namespace, and every Action URI below starts with it.
''' ConfigurationName is the name that a client endpoint's contract attribute in application
''' configuration must use. If it is renamed without updating configuration, WCF cannot find a
''' matching endpoint for this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ConfigurationName:="ServiceReference1.ReportingService2005Soap")>  _
Public Interface ReportingService2005Soap
    
    ''' <summary>
    ''' Each Action is built by joining two string literals with &amp;. Here
    ''' "...reportingservices/ListS" and "ecureMethods" join to
    ''' "...reportingservices/ListSecureMethods". The split point has no meaning, but the joined
    ''' text must equal the server's action exactly or the request is not dispatched. ReplyAction
    ''' "*" means the reply's action header is not matched against a fixed URI.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListS"& _ 
        "ecureMethods", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSecureMethods(ByVal request As ListSecureMethodsRequest) As ListSecureMethodsResponse
    
    ''' <summary>
    ''' Only OperationContract with the same Action as the synchronous method is given here. WCF
    ''' merges the two into one operation because their names differ only by the Async suffix and
    ''' their Actions are equal. Editing one Action without the other breaks that pairing when the
    ''' contract is loaded. The Task completes when the reply has been deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListS"& _ 
        "ecureMethods", ReplyAction:="*")>  _
    Function ListSecureMethodsAsync(ByVal request As ListSecureMethodsRequest) As System.Threading.Tasks.Task(Of ListSecureMethodsResponse)
    
    ''' <summary>
    ''' The four ServiceKnownType entries register extra types that WCF may meet on the wire for
    ''' this operation beyond those its signature names. XmlSerializerFormat replaces the default
    ''' DataContractSerializer with XmlSerializer, and SupportFaults:=true makes fault details go
    ''' through XmlSerializer as well. Nothing in these attributes orders CreateBatch, ExecuteBatch
    ''' and CancelBatch relative to one another.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Create"& _ 
        "Batch", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateBatch(ByVal request As CreateBatchRequest) As CreateBatchResponse
    
    ''' <summary>
    ''' The signature takes no CancellationToken, so a pending call cannot be cancelled through this
    ''' method. It ends when the reply arrives, when the binding's send timeout expires, or when the
    ''' channel is closed or aborted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Create"& _ 
        "Batch", ReplyAction:="*")>  _
    Function CreateBatchAsync(ByVal request As CreateBatchRequest) As System.Threading.Tasks.Task(Of CreateBatchResponse)
    
    ''' <summary>
    ''' IsOneWay is not set here or on any other operation, so even a cancel request is
    ''' request/reply and the caller waits for CancelBatchResponse. If no reply arrives within the
    ''' binding's send timeout, WCF raises TimeoutException. The contract does not stop this from
    ''' being called before any batch was created.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lBatch", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CancelBatch(ByVal request As CancelBatchRequest) As CancelBatchResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lBatch", ReplyAction:="*")>  _
    Function CancelBatchAsync(ByVal request As CancelBatchRequest) As System.Threading.Tasks.Task(Of CancelBatchResponse)
    
    ''' <summary>
    ''' The ServiceContractAttribute sets no SessionMode, and no operation sets IsInitiating or
    ''' IsTerminating. WCF therefore does not tie this execute call to an earlier CreateBatch call
    ''' on the same channel; each call is a standalone exchange as far as these attributes go.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Execu"& _ 
        "teBatch", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ExecuteBatch(ByVal request As ExecuteBatchRequest) As ExecuteBatchResponse
    
    ''' <summary>
    ''' Awaiting this Task releases the calling thread for the round trip. A SOAP fault or a
    ''' communication error is rethrown at the await rather than when the method is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Execu"& _ 
        "teBatch", ReplyAction:="*")>  _
    Function ExecuteBatchAsync(ByVal request As ExecuteBatchRequest) As System.Threading.Tasks.Task(Of ExecuteBatchResponse)
    
    ''' <summary>
    ''' No FaultContractAttribute is declared on this or any other operation. A SOAP fault returned
    ''' by the server therefore arrives as a non-generic FaultException whose reason text is
    ''' readable but whose detail is not mapped to a typed class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemProperties(ByVal request As GetSystemPropertiesRequest) As GetSystemPropertiesResponse
    
    ''' <summary>
    ''' This returns the same response type as the synchronous form. Code can switch between the two
    ''' without changing how the response is read, only how it is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemProperties", ReplyAction:="*")>  _
    Function GetSystemPropertiesAsync(ByVal request As GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of GetSystemPropertiesResponse)
    
    ''' <summary>
    ''' GetSystemProperties and SetSystemProperties are separate round trips. No TransactionFlow
    ''' attribute is declared, so WCF gives no atomicity across a read followed by a write. Another
    ''' client's change between the two calls is not detected by this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemProperties(ByVal request As SetSystemPropertiesRequest) As SetSystemPropertiesResponse
    
    ''' <summary>
    ''' The asynchronous write completes only after the server's reply is received. A caller that
    ''' fires it without awaiting will not see a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemProperties", ReplyAction:="*")>  _
    Function SetSystemPropertiesAsync(ByVal request As SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of SetSystemPropertiesResponse)
    
    ''' <summary>
    ''' Request and response are dedicated classes per operation. Sending an extra field means
    ''' changing DeleteItemRequest, not this signature. Because XmlSerializer is selected, those
    ''' classes need a public parameterless constructor and public read/write members to round-trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delete"& _ 
        "Item", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteItem(ByVal request As DeleteItemRequest) As DeleteItemResponse
    
    ''' <summary>
    ''' As with the other asynchronous members, the known-type and format attributes appear only on
    ''' the synchronous partner. A new asynchronous member added on its own should be checked
    ''' against that partner.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delete"& _ 
        "Item", ReplyAction:="*")>  _
    Function DeleteItemAsync(ByVal request As DeleteItemRequest) As System.Threading.Tasks.Task(Of DeleteItemResponse)
    
    ''' <summary>
    ''' Action URIs must be unique across the contract except within a sync/async pair. WCF rejects
    ''' the contract at load time if two distinct operations, such as MoveItem and another method,
    ''' end up with the same joined Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/MoveIt"& _ 
        "em", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MoveItem(ByVal request As MoveItemRequest) As MoveItemResponse
    
    ''' <summary>
    ''' Because the Task-based and blocking forms share one operation description, a server sees no
    ''' difference between a call made here and one made through MoveItem.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/MoveIt"& _ 
        "em", ReplyAction:="*")>  _
    Function MoveItemAsync(ByVal request As MoveItemRequest) As System.Threading.Tasks.Task(Of MoveItemResponse)
    
    ''' <summary>
    ''' The synchronous form blocks the calling thread for the whole network round trip, including
    ''' server processing and deserializing the reply. On a thread that must stay responsive, the
    ''' Async form is the one to call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListCh"& _ 
        "ildren", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListChildren(ByVal request As ListChildrenRequest) As ListChildrenResponse
    
    ''' <summary>
    ''' Awaiting ListChildrenAsync frees the caller while the reply is pending. The response object
    ''' is only produced once the entire reply has been read and deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListCh"& _ 
        "ildren", ReplyAction:="*")>  _
    Function ListChildrenAsync(ByVal request As ListChildrenRequest) As System.Threading.Tasks.Task(Of ListChildrenResponse)
    
    ''' <summary>
    ''' OperationContract sets no Name, so the operation name defaults to the method name
    ''' ListDependentItems. The asynchronous partner maps to the same name once its Async suffix is
    ''' removed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListDe"& _ 
        "pendentItems", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListDependentItems(ByVal request As ListDependentItemsRequest) As ListDependentItemsResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListDe"& _ 
        "pendentItems", ReplyAction:="*")>  _
    Function ListDependentItemsAsync(ByVal request As ListDependentItemsRequest) As System.Threading.Tasks.Task(Of ListDependentItemsResponse)
    
    ''' <summary>
    ''' GetProperties and GetSystemProperties differ only in Action and message types. Calling the
    ''' wrong one sends a differently shaped request to a different action, and nothing here
    ''' converts between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPr"& _ 
        "operties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProperties(ByVal request As GetPropertiesRequest) As GetPropertiesResponse
    
    ''' <summary>
    ''' The reply is a GetPropertiesResponse, just as for the blocking call. Only the delivery
    ''' through a Task differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPr"& _ 
        "operties", ReplyAction:="*")>  _
    Function GetPropertiesAsync(ByVal request As GetPropertiesRequest) As System.Threading.Tasks.Task(Of GetPropertiesResponse)
    
    ''' <summary>
    ''' The contract adds no validation of the request. Whatever XmlSerializer writes for null or
    ''' empty members of SetPropertiesRequest is what reaches the server, and any rejection comes
    ''' back as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPr"& _ 
        "operties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetProperties(ByVal request As SetPropertiesRequest) As SetPropertiesResponse
    
    ''' <summary>
    ''' The asynchronous write reports failure only through its Task. An unobserved faulted Task
    ''' hides the server's rejection from the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPr"& _ 
        "operties", ReplyAction:="*")>  _
    Function SetPropertiesAsync(ByVal request As SetPropertiesRequest) As System.Threading.Tasks.Task(Of SetPropertiesResponse)
    
    ''' <summary>
    ''' Two failure kinds reach the caller. A SOAP fault from the server becomes FaultException,
    ''' while a broken or unreachable connection surfaces as CommunicationException or one of its
    ''' subclasses. Handlers that catch only FaultException miss transport errors.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emType", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemType(ByVal request As GetItemTypeRequest) As GetItemTypeResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetIt"& _ 
        "emType", ReplyAction:="*")>  _
    Function GetItemTypeAsync(ByVal request As GetItemTypeRequest) As System.Threading.Tasks.Task(Of GetItemTypeResponse)
    
    ''' <summary>
    ''' Here the Action literal is split as "Creat" and "eFolder", which join to
    ''' ".../reportingservices/CreateFolder". The split is cosmetic, so reformatting the literals is
    ''' fine as long as the joined text stays identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eFolder", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateFolder(ByVal request As CreateFolderRequest) As CreateFolderResponse
    
    ''' <summary>
    ''' CreateFolderAsync shares CreateFolder's Action, so both produce identical messages on the
    ''' wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eFolder", ReplyAction:="*")>  _
    Function CreateFolderAsync(ByVal request As CreateFolderRequest) As System.Threading.Tasks.Task(Of CreateFolderResponse)
    
    ''' <summary>
    ''' Every operation here is request/reply with a typed response. Even a create call returns a
    ''' CreateReportResponse that the caller can inspect, and the call does not return until that
    ''' reply has arrived.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReport", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateReport(ByVal request As CreateReportRequest) As CreateReportResponse
    
    ''' <summary>
    ''' Awaiting the Task rethrows any exception raised during the exchange, including
    ''' deserialization errors in CreateReportResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReport", ReplyAction:="*")>  _
    Function CreateReportAsync(ByVal request As CreateReportRequest) As System.Threading.Tasks.Task(Of CreateReportResponse)
    
    ''' <summary>
    ''' The order of methods in the interface has no effect on dispatch. WCF routes each message by
    ''' its Action header, so members can be reordered freely while Actions stay unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportDefinition(ByVal request As GetReportDefinitionRequest) As GetReportDefinitionResponse
    
    ''' <summary>
    ''' The same Action ties this asynchronous form to GetReportDefinition. Renaming either method
    ''' without keeping the Async suffix relationship turns them into two operations with one
    ''' Action, which WCF refuses.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portDefinition", ReplyAction:="*")>  _
    Function GetReportDefinitionAsync(ByVal request As GetReportDefinitionRequest) As System.Threading.Tasks.Task(Of GetReportDefinitionResponse)
    
    ''' <summary>
    ''' Paired with GetReportDefinition, this allows a read-modify-write. The contract carries no
    ''' version or concurrency token in its attributes, so any conflict check must come from fields
    ''' of the message classes or from the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portDefinition", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetReportDefinition(ByVal request As SetReportDefinitionRequest) As SetReportDefinitionResponse
    
    ''' <summary>
    ''' Like the other asynchronous members, this has no fault or format attributes of its own. Its
    ''' behaviour on the wire follows from the merged operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portDefinition", ReplyAction:="*")>  _
    Function SetReportDefinitionAsync(ByVal request As SetReportDefinitionRequest) As System.Threading.Tasks.Task(Of SetReportDefinitionResponse)
    
    ''' <summary>
    ''' Every synchronous operation in the interface lists the same four ServiceKnownType entries. A
    ''' newly added operation whose messages may carry those types needs the same list, or the
    ''' serializer may not recognise them in that operation's messages.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eResource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateResource(ByVal request As CreateResourceRequest) As CreateResourceResponse
    
    ''' <summary>
    ''' The request object is passed by reference value under ByVal. The method receives the same
    ''' CreateResourceRequest instance the caller built, not a new one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eResource", ReplyAction:="*")>  _
    Function CreateResourceAsync(ByVal request As CreateResourceRequest) As System.Threading.Tasks.Task(Of CreateResourceResponse)
    
    ''' <summary>
    ''' Without SupportFaults:=true, XmlSerializerFormat would leave fault details to
    ''' DataContractSerializer. Keeping it true makes faults follow the same serializer as normal
    ''' messages for this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetResourceContents(ByVal request As SetResourceContentsRequest) As SetResourceContentsResponse
    
    ''' <summary>
    ''' The blocking and asynchronous forms of this write can be mixed freely across calls because
    ''' they are one operation in WCF's view.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "sourceContents", ReplyAction:="*")>  _
    Function SetResourceContentsAsync(ByVal request As SetResourceContentsRequest) As System.Threading.Tasks.Task(Of SetResourceContentsResponse)
    
    ''' <summary>
    ''' Reply size is bounded by the binding's MaxReceivedMessageSize and reader quotas. A
    ''' GetResourceContentsResponse larger than those limits fails with an exception on the client
    ''' before it is returned, whatever the server sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "sourceContents", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetResourceContents(ByVal request As GetResourceContentsRequest) As GetResourceContentsResponse
    
    ''' <summary>
    ''' Awaiting releases the thread while a possibly large reply is read, but the full message is
    ''' still buffered and deserialized before the Task completes under the default transfer mode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "sourceContents", ReplyAction:="*")>  _
    Function GetResourceContentsAsync(ByVal request As GetResourceContentsRequest) As System.Threading.Tasks.Task(Of GetResourceContentsResponse)
    
    ''' <summary>
    ''' Message shapes for parameters are carried entirely by GetReportParametersRequest and
    ''' GetReportParametersResponse. The contract fixes only the Action, the serializer and the
    ''' known types for this exchange.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportParameters(ByVal request As GetReportParametersRequest) As GetReportParametersResponse
    
    ''' <summary>
    ''' The reply type matches the blocking form, so the result of the await can be handled by the
    ''' same code that handles GetReportParameters.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portParameters", ReplyAction:="*")>  _
    Function GetReportParametersAsync(ByVal request As GetReportParametersRequest) As System.Threading.Tasks.Task(Of GetReportParametersResponse)
    
    ''' <summary>
    ''' SetReportParameters and GetReportParameters are independent round trips. Nothing in the
    ''' contract guarantees that a read made after a write reflects it, beyond whatever the server
    ''' does.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portParameters", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetReportParameters(ByVal request As SetReportParametersRequest) As SetReportParametersResponse
    
    ''' <summary>
    ''' The write's outcome, success or fault, is visible only through the returned Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portParameters", ReplyAction:="*")>  _
    Function SetReportParametersAsync(ByVal request As SetReportParametersRequest) As System.Threading.Tasks.Task(Of SetReportParametersResponse)
    
    ''' <summary>
    ''' The Action literal here is split as "Creat" and "eLinkedReport", giving
    ''' ".../reportingservices/CreateLinkedReport". It sits in the same namespace as every other
    ''' operation, which keeps message and action prefixes consistent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eLinkedReport", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateLinkedReport(ByVal request As CreateLinkedReportRequest) As CreateLinkedReportResponse
    
    ''' <summary>
    ''' Sharing CreateLinkedReport's Action means the server cannot tell which form was used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eLinkedReport", ReplyAction:="*")>  _
    Function CreateLinkedReportAsync(ByVal request As CreateLinkedReportRequest) As System.Threading.Tasks.Task(Of CreateLinkedReportResponse)
    
    ''' <summary>
    ''' GetReportLink and SetReportLink follow the same get/set naming as other pairs in the
    ''' contract. Each is a separate request/reply with its own message classes and no shared state
    ''' in this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportLink(ByVal request As GetReportLinkRequest) As GetReportLinkResponse
    
    ''' <summary>
    ''' No CancellationToken is accepted. A slow reply can only be bounded by the binding's timeout
    ''' or by closing the channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portLink", ReplyAction:="*")>  _
    Function GetReportLinkAsync(ByVal request As GetReportLinkRequest) As System.Threading.Tasks.Task(Of GetReportLinkResponse)
    
    ''' <summary>
    ''' The contract does not validate the target carried in SetReportLinkRequest. A bad value is
    ''' reported only through a fault returned by the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portLink", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetReportLink(ByVal request As SetReportLinkRequest) As SetReportLinkResponse
    
    ''' <summary>
    ''' Each asynchronous member of the contract follows this Task(Of Response) shape. Callers can
    ''' combine several calls with Task.WhenAll, each still a separate exchange.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portLink", ReplyAction:="*")>  _
    Function SetReportLinkAsync(ByVal request As SetReportLinkRequest) As System.Threading.Tasks.Task(Of SetReportLinkResponse)
    
    ''' <summary>
    ''' XmlSerializer is used for GetRenderResourceResponse, so any binary members in it must be
    ''' types XmlSerializer can map, such as byte arrays. Those are written as base64 text under the
    ''' XML encoding.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "nderResource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetRenderResource(ByVal request As GetRenderResourceRequest) As GetRenderResourceResponse
    
    ''' <summary>
    ''' A fault from the server surfaces when this Task is awaited, not when GetRenderResourceAsync
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "nderResource", ReplyAction:="*")>  _
    Function GetRenderResourceAsync(ByVal request As GetRenderResourceRequest) As System.Threading.Tasks.Task(Of GetRenderResourceResponse)
    
    ''' <summary>
    ''' SetExecutionOptions and GetExecutionOptions form a write/read pair by name. Reading back
    ''' after a write is a second round trip that this contract does not combine with the first.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetExecutionOptions(ByVal request As SetExecutionOptionsRequest) As SetExecutionOptionsResponse
    
    ''' <summary>
    ''' Because ReplyAction is "*" here as everywhere, the reply is accepted whatever action header
    ''' it carries. Only its body has to match SetExecutionOptionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetEx"& _ 
        "ecutionOptions", ReplyAction:="*")>  _
    Function SetExecutionOptionsAsync(ByVal request As SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of SetExecutionOptionsResponse)
    
    ''' <summary>
    ''' The reply body must deserialize into GetExecutionOptionsResponse. A body that does not match
    ''' the expected XML elements raises an exception on the client even when the server reported
    ''' success.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "ecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExecutionOptions(ByVal request As GetExecutionOptionsRequest) As GetExecutionOptionsResponse
    
    ''' <summary>
    ''' The awaited result is the same response class as the blocking call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "ecutionOptions", ReplyAction:="*")>  _
    Function GetExecutionOptionsAsync(ByVal request As GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of GetExecutionOptionsResponse)
    
    ''' <summary>
    ''' Cache options follow the same split into Set and Get operations as execution options. Each
    ''' uses its own request and response classes with no shared members in this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetCacheOptions(ByVal request As SetCacheOptionsRequest) As SetCacheOptionsResponse
    
    ''' <summary>
    ''' The Task completes only after the server acknowledges the write with a
    ''' SetCacheOptionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetCa"& _ 
        "cheOptions", ReplyAction:="*")>  _
    Function SetCacheOptionsAsync(ByVal request As SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of SetCacheOptionsResponse)
    
    ''' <summary>
    ''' Like every operation here, the call is routed purely by its Action string ending in
    ''' GetCacheOptions. The interface method name matters only to the calling code and to the
    ''' default operation name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetCa"& _ 
        "cheOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCacheOptions(ByVal request As GetCacheOptionsRequest) As GetCacheOptionsResponse
    
    ''' <summary>
    ''' Blocking on .Result of this Task on a thread with a synchronization context that the
    ''' continuation needs can deadlock. Awaiting is the pattern the Task-returning signature
    ''' supports.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetCa"& _ 
        "cheOptions", ReplyAction:="*")>  _
    Function GetCacheOptionsAsync(ByVal request As GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of GetCacheOptionsResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Updat" and "eReportExecutionSnapshot", joining to
    ''' ".../reportingservices/UpdateReportExecutionSnapshot". A typo on either side of the join
    ''' would only be found when the server fails to dispatch the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateReportExecutionSnapshot(ByVal request As UpdateReportExecutionSnapshotRequest) As UpdateReportExecutionSnapshotResponse
    
    ''' <summary>
    ''' Shares its Action with UpdateReportExecutionSnapshot, so the two remain one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*")>  _
    Function UpdateReportExecutionSnapshotAsync(ByVal request As UpdateReportExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of UpdateReportExecutionSnapshotResponse)
    
    ''' <summary>
    ''' Whatever the server does in response, this is still request/reply. FlushCache returns only
    ''' after a FlushCacheResponse is received or an exception ends the wait.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FlushCache(ByVal request As FlushCacheRequest) As FlushCacheResponse
    
    ''' <summary>
    ''' Callers that do not need the response object still have to await or observe the Task to
    ''' learn whether the call failed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*")>  _
    Function FlushCacheAsync(ByVal request As FlushCacheRequest) As System.Threading.Tasks.Task(Of FlushCacheResponse)
    
    ''' <summary>
    ''' ListJobs and CancelJob are independent calls. Any job identifier the caller passes to
    ''' CancelJob has to come from data the caller holds; the contract keeps no state between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListJo"& _ 
        "bs", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobs(ByVal request As ListJobsRequest) As ListJobsResponse
    
    ''' <summary>
    ''' The reply is a ListJobsResponse, deserialized with the same XmlSerializer settings as the
    ''' blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListJo"& _ 
        "bs", ReplyAction:="*")>  _
    Function ListJobsAsync(ByVal request As ListJobsRequest) As System.Threading.Tasks.Task(Of ListJobsResponse)
    
    ''' <summary>
    ''' A cancel request is itself a full round trip here. If it times out on the client, WCF raises
    ''' TimeoutException without indicating whether the server acted on it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CancelJob(ByVal request As CancelJobRequest) As CancelJobResponse
    
    ''' <summary>
    ''' A TimeoutException from this Task has the same ambiguity as the blocking form: the server
    ''' may or may not have processed the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*")>  _
    Function CancelJobAsync(ByVal request As CancelJobRequest) As System.Threading.Tasks.Task(Of CancelJobResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Creat" and "eDataSource", giving
    ''' ".../reportingservices/CreateDataSource". The same known types are declared here as on every
    ''' other synchronous operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataSource(ByVal request As CreateDataSourceRequest) As CreateDataSourceResponse
    
    ''' <summary>
    ''' The asynchronous form shares the known types in force for the merged operation with
    ''' CreateDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataSource", ReplyAction:="*")>  _
    Function CreateDataSourceAsync(ByVal request As CreateDataSourceRequest) As System.Threading.Tasks.Task(Of CreateDataSourceResponse)
    
    ''' <summary>
    ''' GetDataSourceContents and SetDataSourceContents are a read/write pair by name. As with other
    ''' pairs, a read-modify-write across them is two unrelated exchanges as far as WCF is
    ''' concerned.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataSourceContents(ByVal request As GetDataSourceContentsRequest) As GetDataSourceContentsResponse
    
    ''' <summary>
    ''' The reply type is GetDataSourceContentsResponse, identical to the blocking call's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taSourceContents", ReplyAction:="*")>  _
    Function GetDataSourceContentsAsync(ByVal request As GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of GetDataSourceContentsResponse)
    
    ''' <summary>
    ''' The contract applies no checks to SetDataSourceContentsRequest before sending. Missing or
    ''' malformed values are reported only if the server returns a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataSourceContents(ByVal request As SetDataSourceContentsRequest) As SetDataSourceContentsResponse
    
    ''' <summary>
    ''' Failure of this write is visible only by observing the returned Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taSourceContents", ReplyAction:="*")>  _
    Function SetDataSourceContentsAsync(ByVal request As SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of SetDataSourceContentsResponse)
    
    ''' <summary>
    ''' EnableDataSource and DisableDataSource have separate Actions and message classes. Toggling
    ''' state takes two distinct operations rather than one call with a flag parameter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enable"& _ 
        "DataSource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EnableDataSource(ByVal request As EnableDataSourceRequest) As EnableDataSourceResponse
    
    ''' <summary>
    ''' The Task form of EnableDataSource shares its Action, so both reach the same server
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enable"& _ 
        "DataSource", ReplyAction:="*")>  _
    Function EnableDataSourceAsync(ByVal request As EnableDataSourceRequest) As System.Threading.Tasks.Task(Of EnableDataSourceResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Disabl" and "eDataSource", joining to
    ''' ".../reportingservices/DisableDataSource". Like EnableDataSource, it expects a typed reply
    ''' even when the reply carries no useful data.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disabl"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DisableDataSource(ByVal request As DisableDataSourceRequest) As DisableDataSourceResponse
    
    ''' <summary>
    ''' Without a CancellationToken parameter, an in-flight disable call runs to reply, timeout or
    ''' channel closure.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disabl"& _ 
        "eDataSource", ReplyAction:="*")>  _
    Function DisableDataSourceAsync(ByVal request As DisableDataSourceRequest) As System.Threading.Tasks.Task(Of DisableDataSourceResponse)
    
    ''' <summary>
    ''' The Action literal is split as "SetI" and "temDataSources", giving
    ''' ".../reportingservices/SetItemDataSources". The split falls at a different point from the
    ''' matching getter's, which does not matter because only the joined text is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetI"& _ 
        "temDataSources", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemDataSources(ByVal request As SetItemDataSourcesRequest) As SetItemDataSourcesResponse
    
    ''' <summary>
    ''' Shares SetItemDataSources's Action and therefore its operation description.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetI"& _ 
        "temDataSources", ReplyAction:="*")>  _
    Function SetItemDataSourcesAsync(ByVal request As SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of SetItemDataSourcesResponse)
    
    ''' <summary>
    ''' GetItemDataSources is the reading partner of SetItemDataSources. Both declare the same four
    ''' known types, so a value read here can be sent back through the setter with the same
    ''' serializer settings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem"& _ 
        "DataSources", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSources(ByVal request As GetItemDataSourcesRequest) As GetItemDataSourcesResponse
    
    ''' <summary>
    ''' The awaited result is a GetItemDataSourcesResponse, as in the blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem"& _ 
        "DataSources", ReplyAction:="*")>  _
    Function GetItemDataSourcesAsync(ByVal request As GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of GetItemDataSourcesResponse)
    
    ''' <summary>
    ''' GetItemDataSourcePrompts is a distinct operation from GetItemDataSources, with its own
    ''' Action and message classes. The two cannot be substituted for one another even though their
    ''' names share a prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem"& _ 
        "DataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSourcePrompts(ByVal request As GetItemDataSourcePromptsRequest) As GetItemDataSourcePromptsResponse
    
    ''' <summary>
    ''' Awaiting this Task rethrows any SOAP fault as FaultException, since no typed fault contract
    ''' is declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetItem"& _ 
        "DataSourcePrompts", ReplyAction:="*")>  _
    Function GetItemDataSourcePromptsAsync(ByVal request As GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of GetItemDataSourcePromptsResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Creat" and "eReportHistorySnapshot", giving
    ''' ".../reportingservices/CreateReportHistorySnapshot". It is the first of a group of
    ''' history-related operations, each an independent request/reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateReportHistorySnapshot(ByVal request As CreateReportHistorySnapshotRequest) As CreateReportHistorySnapshotResponse
    
    ''' <summary>
    ''' Matches CreateReportHistorySnapshot's Action exactly, so WCF pairs them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eReportHistorySnapshot", ReplyAction:="*")>  _
    Function CreateReportHistorySnapshotAsync(ByVal request As CreateReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of CreateReportHistorySnapshotResponse)
    
    ''' <summary>
    ''' SetReportHistoryOptions and GetReportHistoryOptions follow the get/set naming used
    ''' throughout the contract. They share no state on the client.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetReportHistoryOptions(ByVal request As SetReportHistoryOptionsRequest) As SetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' A write whose Task is never awaited can fail without the caller knowing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryOptions", ReplyAction:="*")>  _
    Function SetReportHistoryOptionsAsync(ByVal request As SetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of SetReportHistoryOptionsResponse)
    
    ''' <summary>
    ''' Reads back history options in a separate exchange from the setter. Calling it immediately
    ''' after SetReportHistoryOptions is simply a second round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportHistoryOptions(ByVal request As GetReportHistoryOptionsRequest) As GetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' Same Action as GetReportHistoryOptions, so the server cannot tell which form was used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryOptions", ReplyAction:="*")>  _
    Function GetReportHistoryOptionsAsync(ByVal request As GetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of GetReportHistoryOptionsResponse)
    
    ''' <summary>
    ''' SetReportHistoryLimit has its own Action, distinct from SetReportHistoryOptions. Settings
    ''' sent to one are not sent by the other, even though both concern history.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetReportHistoryLimit(ByVal request As SetReportHistoryLimitRequest) As SetReportHistoryLimitResponse
    
    ''' <summary>
    ''' Completion of this Task means the server replied with a SetReportHistoryLimitResponse, not
    ''' only that the request was sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRe"& _ 
        "portHistoryLimit", ReplyAction:="*")>  _
    Function SetReportHistoryLimitAsync(ByVal request As SetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of SetReportHistoryLimitResponse)
    
    ''' <summary>
    ''' GetReportHistoryLimit pairs with SetReportHistoryLimit by name only. Any value it returns
    ''' arrives through GetReportHistoryLimitResponse, whose shape this contract does not fix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportHistoryLimit(ByVal request As GetReportHistoryLimitRequest) As GetReportHistoryLimitResponse
    
    ''' <summary>
    ''' No CancellationToken is accepted, so the binding timeout bounds how long this await can
    ''' take.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRe"& _ 
        "portHistoryLimit", ReplyAction:="*")>  _
    Function GetReportHistoryLimitAsync(ByVal request As GetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of GetReportHistoryLimitResponse)
    
    ''' <summary>
    ''' ListReportHistory returns its results in ListReportHistoryResponse in a single reply. Any
    ''' list it carries is buffered whole and subject to the binding's MaxReceivedMessageSize.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRe"& _ 
        "portHistory", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListReportHistory(ByVal request As ListReportHistoryRequest) As ListReportHistoryResponse
    
    ''' <summary>
    ''' The reply type and serializer are the same as for ListReportHistory.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRe"& _ 
        "portHistory", ReplyAction:="*")>  _
    Function ListReportHistoryAsync(ByVal request As ListReportHistoryRequest) As System.Threading.Tasks.Task(Of ListReportHistoryResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Delet" and "eReportHistorySnapshot", joining to
    ''' ".../reportingservices/DeleteReportHistorySnapshot". The operation is request/reply, so the
    ''' caller learns of success or failure before continuing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteReportHistorySnapshot(ByVal request As DeleteReportHistorySnapshotRequest) As DeleteReportHistorySnapshotResponse
    
    ''' <summary>
    ''' A fault for this deletion surfaces when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*")>  _
    Function DeleteReportHistorySnapshotAsync(ByVal request As DeleteReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of DeleteReportHistorySnapshotResponse)
    
    ''' <summary>
    ''' The Action literal is split as "FindItem" and "s", giving ".../reportingservices/FindItems".
    ''' A single trailing character on the second piece is as significant as the rest of the URI.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindItem"& _ 
        "s", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FindItems(ByVal request As FindItemsRequest) As FindItemsResponse
    
    ''' <summary>
    ''' Search results come back whole in FindItemsResponse when this Task completes; the interface
    ''' exposes no paging or streaming form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindItem"& _ 
        "s", ReplyAction:="*")>  _
    Function FindItemsAsync(ByVal request As FindItemsRequest) As System.Threading.Tasks.Task(Of FindItemsResponse)
    
    ''' <summary>
    ''' Schedule operations start here. CreateSchedule, DeleteSchedule, PauseSchedule,
    ''' ResumeSchedule and the property calls each have their own Action, with no ordering enforced
    ''' by the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateSchedule(ByVal request As CreateScheduleRequest) As CreateScheduleResponse
    
    ''' <summary>
    ''' Shares CreateSchedule's Action and is merged with it into one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSchedule", ReplyAction:="*")>  _
    Function CreateScheduleAsync(ByVal request As CreateScheduleRequest) As System.Threading.Tasks.Task(Of CreateScheduleResponse)
    
    ''' <summary>
    ''' Deleting and creating schedules are unrelated exchanges in this interface. A schedule
    ''' reference used by other calls is whatever the caller passes in their request classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteSchedule(ByVal request As DeleteScheduleRequest) As DeleteScheduleResponse
    
    ''' <summary>
    ''' The Task form of DeleteSchedule; an exception at the await means the outcome came back as a
    ''' fault or the exchange failed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*")>  _
    Function DeleteScheduleAsync(ByVal request As DeleteScheduleRequest) As System.Threading.Tasks.Task(Of DeleteScheduleResponse)
    
    ''' <summary>
    ''' SetScheduleProperties and GetScheduleProperties are another get/set pair. They declare the
    ''' same known types, which include schedule-related types, so those values serialize
    ''' identically in both directions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetScheduleProperties(ByVal request As SetSchedulePropertiesRequest) As SetSchedulePropertiesResponse
    
    ''' <summary>
    ''' The asynchronous write must be observed for errors to be seen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSc"& _ 
        "heduleProperties", ReplyAction:="*")>  _
    Function SetSchedulePropertiesAsync(ByVal request As SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of SetSchedulePropertiesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "GetSc" and "heduleProperties", joining to
    ''' ".../reportingservices/GetScheduleProperties". The reply must deserialize into
    ''' GetSchedulePropertiesResponse or the call throws on the client.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSc"& _ 
        "heduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetScheduleProperties(ByVal request As GetSchedulePropertiesRequest) As GetSchedulePropertiesResponse
    
    ''' <summary>
    ''' Same Action as GetScheduleProperties, making the pair one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSc"& _ 
        "heduleProperties", ReplyAction:="*")>  _
    Function GetSchedulePropertiesAsync(ByVal request As GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of GetSchedulePropertiesResponse)
    
    ''' <summary>
    ''' ListScheduledReports differs from ListSchedules in Action and message classes. The two names
    ''' differ only in their middle, so picking the wrong one sends a different request entirely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "heduledReports", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListScheduledReports(ByVal request As ListScheduledReportsRequest) As ListScheduledReportsResponse
    
    ''' <summary>
    ''' The awaited value is a ListScheduledReportsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "heduledReports", ReplyAction:="*")>  _
    Function ListScheduledReportsAsync(ByVal request As ListScheduledReportsRequest) As System.Threading.Tasks.Task(Of ListScheduledReportsResponse)
    
    ''' <summary>
    ''' ListSchedules returns its results in one ListSchedulesResponse, buffered whole before the
    ''' call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "hedules", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSchedules(ByVal request As ListSchedulesRequest) As ListSchedulesResponse
    
    ''' <summary>
    ''' Like every asynchronous member here, this returns Task(Of Response) and carries no
    ''' serializer attributes of its own.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSc"& _ 
        "hedules", ReplyAction:="*")>  _
    Function ListSchedulesAsync(ByVal request As ListSchedulesRequest) As System.Threading.Tasks.Task(Of ListSchedulesResponse)
    
    ''' <summary>
    ''' PauseSchedule and ResumeSchedule are separate operations. Calling ResumeSchedule without a
    ''' prior pause is not prevented by the contract; any objection would come back from the server
    ''' as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PauseSchedule(ByVal request As PauseScheduleRequest) As PauseScheduleResponse
    
    ''' <summary>
    ''' The Task completes after the server's PauseScheduleResponse is received.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*")>  _
    Function PauseScheduleAsync(ByVal request As PauseScheduleRequest) As System.Threading.Tasks.Task(Of PauseScheduleResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Resum" and "eSchedule", giving
    ''' ".../reportingservices/ResumeSchedule". The call is an ordinary request/reply like its pause
    ''' counterpart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ResumeSchedule(ByVal request As ResumeScheduleRequest) As ResumeScheduleResponse
    
    ''' <summary>
    ''' Shares ResumeSchedule's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*")>  _
    Function ResumeScheduleAsync(ByVal request As ResumeScheduleRequest) As System.Threading.Tasks.Task(Of ResumeScheduleResponse)
    
    ''' <summary>
    ''' CreateSubscription and CreateDataDrivenSubscription are distinct operations with different
    ''' request classes. Data meant for one cannot be sent through the other's signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateSubscription(ByVal request As CreateSubscriptionRequest) As CreateSubscriptionResponse
    
    ''' <summary>
    ''' The asynchronous form sends the same CreateSubscriptionRequest message on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eSubscription", ReplyAction:="*")>  _
    Function CreateSubscriptionAsync(ByVal request As CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of CreateSubscriptionResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Creat" and "eDataDrivenSubscription", joining to
    ''' ".../reportingservices/CreateDataDrivenSubscription". It is longer than CreateSubscription's
    ''' Action but otherwise treated identically by WCF.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataDrivenSubscription(ByVal request As CreateDataDrivenSubscriptionRequest) As CreateDataDrivenSubscriptionResponse
    
    ''' <summary>
    ''' Same Action as CreateDataDrivenSubscription, so WCF merges them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eDataDrivenSubscription", ReplyAction:="*")>  _
    Function CreateDataDrivenSubscriptionAsync(ByVal request As CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of CreateDataDrivenSubscriptionResponse)
    
    ''' <summary>
    ''' Setting properties of an ordinary subscription and of a data-driven one uses two different
    ''' operations. The right setter must match how the subscription was created, since the contract
    ''' does not route between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSubscriptionProperties(ByVal request As SetSubscriptionPropertiesRequest) As SetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Errors in this write appear only through its Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSu"& _ 
        "bscriptionProperties", ReplyAction:="*")>  _
    Function SetSubscriptionPropertiesAsync(ByVal request As SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of SetSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "SetDa" and "taDrivenSubscriptionProperties", giving
    ''' ".../reportingservices/SetDataDrivenSubscriptionProperties". Its request type is separate
    ''' from SetSubscriptionPropertiesRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataDrivenSubscriptionProperties(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As SetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Paired by Action with SetDataDrivenSubscriptionProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*")>  _
    Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of SetDataDrivenSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' GetSubscriptionProperties reads what SetSubscriptionProperties writes, as a separate
    ''' exchange. No caching is declared in this interface, so each call goes to the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSu"& _ 
        "bscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSubscriptionProperties(ByVal request As GetSubscriptionPropertiesRequest) As GetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' The result is a GetSubscriptionPropertiesResponse, as in the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSu"& _ 
        "bscriptionProperties", ReplyAction:="*")>  _
    Function GetSubscriptionPropertiesAsync(ByVal request As GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of GetSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' This is the data-driven counterpart of GetSubscriptionProperties, with its own Action and
    ''' response class. A caller reading a subscription must use the getter that matches its kind.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataDrivenSubscriptionProperties(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As GetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' Shares GetDataDrivenSubscriptionProperties's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetDa"& _ 
        "taDrivenSubscriptionProperties", ReplyAction:="*")>  _
    Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of GetDataDrivenSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' A single DeleteSubscription operation serves both kinds of subscription in this contract.
    ''' Only the contents of DeleteSubscriptionRequest identify the target.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteSubscription(ByVal request As DeleteSubscriptionRequest) As DeleteSubscriptionResponse
    
    ''' <summary>
    ''' The deletion's success or fault is reported when this Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*")>  _
    Function DeleteSubscriptionAsync(ByVal request As DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of DeleteSubscriptionResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Prepar" and "eQuery", giving
    ''' ".../reportingservices/PrepareQuery". Like the rest of the contract, this is a blocking
    ''' request/reply whose input and output live entirely in the message classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepar"& _ 
        "eQuery", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PrepareQuery(ByVal request As PrepareQueryRequest) As PrepareQueryResponse
    
    ''' <summary>
    ''' Same Action as PrepareQuery, so the two methods are one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepar"& _ 
        "eQuery", ReplyAction:="*")>  _
    Function PrepareQueryAsync(ByVal request As PrepareQueryRequest) As System.Threading.Tasks.Task(Of PrepareQueryResponse)
    
    ''' <summary>
    ''' GetExtensionSettings and ValidateExtensionSettings are separate exchanges. Validating
    ''' settings that were read does not reuse the earlier reply; the caller builds a new request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "tensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExtensionSettings(ByVal request As GetExtensionSettingsRequest) As GetExtensionSettingsResponse
    
    ''' <summary>
    ''' The reply arrives as a GetExtensionSettingsResponse once the Task completes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetEx"& _ 
        "tensionSettings", ReplyAction:="*")>  _
    Function GetExtensionSettingsAsync(ByVal request As GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of GetExtensionSettingsResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Valida" and "teExtensionSettings", joining to
    ''' ".../reportingservices/ValidateExtensionSettings". A validation failure may come back as
    ''' data in the response or as a fault, and the contract cannot say which.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valida"& _ 
        "teExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ValidateExtensionSettings(ByVal request As ValidateExtensionSettingsRequest) As ValidateExtensionSettingsResponse
    
    ''' <summary>
    ''' Exceptions from this validation call surface at the await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valida"& _ 
        "teExtensionSettings", ReplyAction:="*")>  _
    Function ValidateExtensionSettingsAsync(ByVal request As ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of ValidateExtensionSettingsResponse)
    
    ''' <summary>
    ''' ListSubscriptions and ListSubscriptionsUsingDataSource have separate Actions and message
    ''' classes. The second is not an overload of the first, since WCF operations cannot be
    ''' overloaded by parameters.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptions(ByVal request As ListSubscriptionsRequest) As ListSubscriptionsResponse
    
    ''' <summary>
    ''' Shares ListSubscriptions's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptions", ReplyAction:="*")>  _
    Function ListSubscriptionsAsync(ByVal request As ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of ListSubscriptionsResponse)
    
    ''' <summary>
    ''' The Action literal is split as "ListSu" and "bscriptionsUsingDataSource", giving
    ''' ".../reportingservices/ListSubscriptionsUsingDataSource". Its method name must stay distinct
    ''' from ListSubscriptions because WCF operation names must be unique within a contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptionsUsingDataSource(ByVal request As ListSubscriptionsUsingDataSourceRequest) As ListSubscriptionsUsingDataSourceResponse
    
    ''' <summary>
    ''' The Task form of ListSubscriptionsUsingDataSource, with the same reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListSu"& _ 
        "bscriptionsUsingDataSource", ReplyAction:="*")>  _
    Function ListSubscriptionsUsingDataSourceAsync(ByVal request As ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of ListSubscriptionsUsingDataSourceResponse)
    
    ''' <summary>
    ''' ListExtensions returns its results in one ListExtensionsResponse. The same XmlSerializer
    ''' settings apply to it as to every other reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEx"& _ 
        "tensions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExtensions(ByVal request As ListExtensionsRequest) As ListExtensionsResponse
    
    ''' <summary>
    ''' Awaiting this releases the calling thread until the extension list is deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEx"& _ 
        "tensions", ReplyAction:="*")>  _
    Function ListExtensionsAsync(ByVal request As ListExtensionsRequest) As System.Threading.Tasks.Task(Of ListExtensionsResponse)
    
    ''' <summary>
    ''' ListEvents and FireEvent are independent calls. Nothing in the contract requires listing
    ''' events before firing one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEv"& _ 
        "ents", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListEvents(ByVal request As ListEventsRequest) As ListEventsResponse
    
    ''' <summary>
    ''' The reply type is ListEventsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListEv"& _ 
        "ents", ReplyAction:="*")>  _
    Function ListEventsAsync(ByVal request As ListEventsRequest) As System.Threading.Tasks.Task(Of ListEventsResponse)
    
    ''' <summary>
    ''' Although its name suggests a notification, FireEvent is not one-way. IsOneWay is unset, so
    ''' the caller waits for FireEventResponse and sees any fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireEv"& _ 
        "ent", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FireEvent(ByVal request As FireEventRequest) As FireEventResponse
    
    ''' <summary>
    ''' Because FireEvent is request/reply, this Task reports failures rather than completing as
    ''' soon as the message is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireEv"& _ 
        "ent", ReplyAction:="*")>  _
    Function FireEventAsync(ByVal request As FireEventRequest) As System.Threading.Tasks.Task(Of FireEventResponse)
    
    ''' <summary>
    ''' The Action literal is split as "ListTa" and "sks", joining to
    ''' ".../reportingservices/ListTasks". It opens the role and security group of operations, each
    ''' a separate exchange.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListTa"& _ 
        "sks", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListTasks(ByVal request As ListTasksRequest) As ListTasksResponse
    
    ''' <summary>
    ''' Shares ListTasks's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListTa"& _ 
        "sks", ReplyAction:="*")>  _
    Function ListTasksAsync(ByVal request As ListTasksRequest) As System.Threading.Tasks.Task(Of ListTasksResponse)
    
    ''' <summary>
    ''' ListRoles, CreateRole, DeleteRole and the role property calls each have their own Action. No
    ''' call order among them is enforced by this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRo"& _ 
        "les", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListRoles(ByVal request As ListRolesRequest) As ListRolesResponse
    
    ''' <summary>
    ''' The result is a ListRolesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListRo"& _ 
        "les", ReplyAction:="*")>  _
    Function ListRolesAsync(ByVal request As ListRolesRequest) As System.Threading.Tasks.Task(Of ListRolesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Creat" and "eRole", giving
    ''' ".../reportingservices/CreateRole". Its request class alone defines what is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateRole(ByVal request As CreateRoleRequest) As CreateRoleResponse
    
    ''' <summary>
    ''' Paired by Action with CreateRole.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*")>  _
    Function CreateRoleAsync(ByVal request As CreateRoleRequest) As System.Threading.Tasks.Task(Of CreateRoleResponse)
    
    ''' <summary>
    ''' DeleteRole is a plain request/reply. A timeout here leaves it unknown on the client whether
    ''' the server completed the deletion.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteRole(ByVal request As DeleteRoleRequest) As DeleteRoleResponse
    
    ''' <summary>
    ''' Exceptions for this deletion appear at the await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*")>  _
    Function DeleteRoleAsync(ByVal request As DeleteRoleRequest) As System.Threading.Tasks.Task(Of DeleteRoleResponse)
    
    ''' <summary>
    ''' GetRoleProperties and SetRoleProperties form another get/set pair. The two calls share no
    ''' client-side state.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetRoleProperties(ByVal request As GetRolePropertiesRequest) As GetRolePropertiesResponse
    
    ''' <summary>
    ''' The Task form of GetRoleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetRo"& _ 
        "leProperties", ReplyAction:="*")>  _
    Function GetRolePropertiesAsync(ByVal request As GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of GetRolePropertiesResponse)
    
    ''' <summary>
    ''' The contract sends SetRolePropertiesRequest as given; any rejection is returned as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRo"& _ 
        "leProperties", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetRoleProperties(ByVal request As SetRolePropertiesRequest) As SetRolePropertiesResponse
    
    ''' <summary>
    ''' The outcome of this write is visible only through its Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetRo"& _ 
        "leProperties", ReplyAction:="*")>  _
    Function SetRolePropertiesAsync(ByVal request As SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of SetRolePropertiesResponse)
    
    ''' <summary>
    ''' System-level policies and item-level policies use different operations: GetSystemPolicies
    ''' and SetSystemPolicies versus GetPolicies and SetPolicies. Their Actions and message classes
    ''' are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPolicies(ByVal request As GetSystemPoliciesRequest) As GetSystemPoliciesResponse
    
    ''' <summary>
    ''' Shares GetSystemPolicies's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPolicies", ReplyAction:="*")>  _
    Function GetSystemPoliciesAsync(ByVal request As GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of GetSystemPoliciesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "SetSy" and "stemPolicies", joining to
    ''' ".../reportingservices/SetSystemPolicies". A read of system policies followed by this write
    ''' is not atomic at the WCF level.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemPolicies(ByVal request As SetSystemPoliciesRequest) As SetSystemPoliciesResponse
    
    ''' <summary>
    ''' The write's failures surface only when this Task is observed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetSy"& _ 
        "stemPolicies", ReplyAction:="*")>  _
    Function SetSystemPoliciesAsync(ByVal request As SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of SetSystemPoliciesResponse)
    
    ''' <summary>
    ''' GetPolicies has an Action distinct from GetSystemPolicies despite the similar name. The
    ''' target is identified only through GetPoliciesRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPolicies(ByVal request As GetPoliciesRequest) As GetPoliciesResponse
    
    ''' <summary>
    ''' The reply type is GetPoliciesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPo"& _ 
        "licies", ReplyAction:="*")>  _
    Function GetPoliciesAsync(ByVal request As GetPoliciesRequest) As System.Threading.Tasks.Task(Of GetPoliciesResponse)
    
    ''' <summary>
    ''' SetPolicies and InheritParentSecurity are separate operations. The contract does not combine
    ''' them or order them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPo"& _ 
        "licies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetPolicies(ByVal request As SetPoliciesRequest) As SetPoliciesResponse
    
    ''' <summary>
    ''' Shares SetPolicies's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetPo"& _ 
        "licies", ReplyAction:="*")>  _
    Function SetPoliciesAsync(ByVal request As SetPoliciesRequest) As System.Threading.Tasks.Task(Of SetPoliciesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Inheri" and "tParentSecurity", giving
    ''' ".../reportingservices/InheritParentSecurity". It is request/reply like every other
    ''' operation, so the caller receives an InheritParentSecurityResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritParentSecurity(ByVal request As InheritParentSecurityRequest) As InheritParentSecurityResponse
    
    ''' <summary>
    ''' Exceptions for this call surface at the await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tParentSecurity", ReplyAction:="*")>  _
    Function InheritParentSecurityAsync(ByVal request As InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of InheritParentSecurityResponse)
    
    ''' <summary>
    ''' GetSystemPermissions and GetPermissions are separate reads with their own Actions. Neither
    ''' result is cached by this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPermissions(ByVal request As GetSystemPermissionsRequest) As GetSystemPermissionsResponse
    
    ''' <summary>
    ''' The Task form of GetSystemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetSy"& _ 
        "stemPermissions", ReplyAction:="*")>  _
    Function GetSystemPermissionsAsync(ByVal request As GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of GetSystemPermissionsResponse)
    
    ''' <summary>
    ''' Each call to GetPermissions is a new round trip. The contract keeps no record of earlier
    ''' permission results.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPe"& _ 
        "rmissions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPermissions(ByVal request As GetPermissionsRequest) As GetPermissionsResponse
    
    ''' <summary>
    ''' The reply type is GetPermissionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetPe"& _ 
        "rmissions", ReplyAction:="*")>  _
    Function GetPermissionsAsync(ByVal request As GetPermissionsRequest) As System.Threading.Tasks.Task(Of GetPermissionsResponse)
    
    ''' <summary>
    ''' LogonUser is not marked IsInitiating and the contract declares no SessionMode. WCF therefore
    ''' does not bind what follows to this call through a channel session, and any logon state it
    ''' produces is not managed by these attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogonUser(ByVal request As LogonUserRequest) As LogonUserResponse
    
    ''' <summary>
    ''' Shares LogonUser's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*")>  _
    Function LogonUserAsync(ByVal request As LogonUserRequest) As System.Threading.Tasks.Task(Of LogonUserResponse)
    
    ''' <summary>
    ''' The Action literal here joins "...reportingservices/Logoff" with an empty second piece,
    ''' giving ".../reportingservices/Logoff". Logoff is not marked IsTerminating, so calling it
    ''' does not close the WCF channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff"& _ 
        "", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Logoff(ByVal request As LogoffRequest) As LogoffResponse
    
    ''' <summary>
    ''' Because Logoff does not terminate the channel, the channel stays open after this Task
    ''' completes until the caller closes it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff"& _ 
        "", ReplyAction:="*")>  _
    Function LogoffAsync(ByVal request As LogoffRequest) As System.Threading.Tasks.Task(Of LogoffResponse)
    
    ''' <summary>
    ''' Model operations start here. CreateModel, GenerateModel and RegenerateModel each have their
    ''' own Action and message classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateModel(ByVal request As CreateModelRequest) As CreateModelResponse
    
    ''' <summary>
    ''' Paired by Action with CreateModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*")>  _
    Function CreateModelAsync(ByVal request As CreateModelRequest) As System.Threading.Tasks.Task(Of CreateModelResponse)
    
    ''' <summary>
    ''' GetModelDefinition and SetModelDefinition are a read/write pair. A definition read and
    ''' written back crosses two exchanges with no transaction flow declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelDefinition(ByVal request As GetModelDefinitionRequest) As GetModelDefinitionResponse
    
    ''' <summary>
    ''' The reply is buffered whole and subject to the binding's message size limits before this
    ''' Task completes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delDefinition", ReplyAction:="*")>  _
    Function GetModelDefinitionAsync(ByVal request As GetModelDefinitionRequest) As System.Threading.Tasks.Task(Of GetModelDefinitionResponse)
    
    ''' <summary>
    ''' The Action literal is split as "SetMo" and "delDefinition", giving
    ''' ".../reportingservices/SetModelDefinition". Any rejection of the submitted definition comes
    ''' back as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDefinition", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelDefinition(ByVal request As SetModelDefinitionRequest) As SetModelDefinitionResponse
    
    ''' <summary>
    ''' Write failures appear only through this Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDefinition", ReplyAction:="*")>  _
    Function SetModelDefinitionAsync(ByVal request As SetModelDefinitionRequest) As System.Threading.Tasks.Task(Of SetModelDefinitionResponse)
    
    ''' <summary>
    ''' ListModelPerspectives, GetUserModel and ListModelItemChildren are independent reads. None
    ''' depends on a prior call at the contract level.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelPerspectives(ByVal request As ListModelPerspectivesRequest) As ListModelPerspectivesResponse
    
    ''' <summary>
    ''' The result is a ListModelPerspectivesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delPerspectives", ReplyAction:="*")>  _
    Function ListModelPerspectivesAsync(ByVal request As ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of ListModelPerspectivesResponse)
    
    ''' <summary>
    ''' GetUserModel's reply is deserialized into GetUserModelResponse with XmlSerializer, the same
    ''' as every other reply here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetUs"& _ 
        "erModel", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetUserModel(ByVal request As GetUserModelRequest) As GetUserModelResponse
    
    ''' <summary>
    ''' Shares GetUserModel's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetUs"& _ 
        "erModel", ReplyAction:="*")>  _
    Function GetUserModelAsync(ByVal request As GetUserModelRequest) As System.Threading.Tasks.Task(Of GetUserModelResponse)
    
    ''' <summary>
    ''' The Action literal is split as "ListMo" and "delItemChildren", joining to
    ''' ".../reportingservices/ListModelItemChildren". Its request type differs from ListChildren's,
    ''' so the two cannot be swapped.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelItemChildren(ByVal request As ListModelItemChildrenRequest) As ListModelItemChildrenResponse
    
    ''' <summary>
    ''' The Task form of ListModelItemChildren.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delItemChildren", ReplyAction:="*")>  _
    Function ListModelItemChildrenAsync(ByVal request As ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of ListModelItemChildrenResponse)
    
    ''' <summary>
    ''' Model item permissions, policies and inheritance mirror the catalog-level security
    ''' operations but use separate Actions. A call to GetPermissions does not reach a model item.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPermissions(ByVal request As GetModelItemPermissionsRequest) As GetModelItemPermissionsResponse
    
    ''' <summary>
    ''' The reply type is GetModelItemPermissionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPermissions", ReplyAction:="*")>  _
    Function GetModelItemPermissionsAsync(ByVal request As GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of GetModelItemPermissionsResponse)
    
    ''' <summary>
    ''' GetModelItemPolicies and SetModelItemPolicies form a get/set pair with no shared state on
    ''' the client.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPolicies(ByVal request As GetModelItemPoliciesRequest) As GetModelItemPoliciesResponse
    
    ''' <summary>
    ''' Shares GetModelItemPolicies's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetMo"& _ 
        "delItemPolicies", ReplyAction:="*")>  _
    Function GetModelItemPoliciesAsync(ByVal request As GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of GetModelItemPoliciesResponse)
    
    ''' <summary>
    ''' The Action literal is split as "SetMo" and "delItemPolicies", giving
    ''' ".../reportingservices/SetModelItemPolicies". It is a request/reply write like SetPolicies,
    ''' with its own message classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelItemPolicies(ByVal request As SetModelItemPoliciesRequest) As SetModelItemPoliciesResponse
    
    ''' <summary>
    ''' Failures of this write surface at the await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delItemPolicies", ReplyAction:="*")>  _
    Function SetModelItemPoliciesAsync(ByVal request As SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of SetModelItemPoliciesResponse)
    
    ''' <summary>
    ''' InheritModelItemParentSecurity and RemoveAllModelItemPolicies are distinct operations.
    ''' Neither is ordered relative to SetModelItemPolicies by this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritModelItemParentSecurity(ByVal request As InheritModelItemParentSecurityRequest) As InheritModelItemParentSecurityResponse
    
    ''' <summary>
    ''' Paired by Action with InheritModelItemParentSecurity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inheri"& _ 
        "tModelItemParentSecurity", ReplyAction:="*")>  _
    Function InheritModelItemParentSecurityAsync(ByVal request As InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of InheritModelItemParentSecurityResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Remove" and "AllModelItemPolicies", joining to
    ''' ".../reportingservices/RemoveAllModelItemPolicies". The call waits for a reply like every
    ''' other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remove"& _ 
        "AllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RemoveAllModelItemPolicies(ByVal request As RemoveAllModelItemPoliciesRequest) As RemoveAllModelItemPoliciesResponse
    
    ''' <summary>
    ''' The Task form of RemoveAllModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remove"& _ 
        "AllModelItemPolicies", ReplyAction:="*")>  _
    Function RemoveAllModelItemPoliciesAsync(ByVal request As RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RemoveAllModelItemPoliciesResponse)
    
    ''' <summary>
    ''' SetModelDrillthroughReports and ListModelDrillthroughReports pair by name. Their Actions are
    ''' distinct, so a set followed by a list is two exchanges.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelDrillthroughReports(ByVal request As SetModelDrillthroughReportsRequest) As SetModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' Write failures appear only through this Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetMo"& _ 
        "delDrillthroughReports", ReplyAction:="*")>  _
    Function SetModelDrillthroughReportsAsync(ByVal request As SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of SetModelDrillthroughReportsResponse)
    
    ''' <summary>
    ''' The reply is a ListModelDrillthroughReportsResponse, buffered whole before return.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelDrillthroughReports(ByVal request As ListModelDrillthroughReportsRequest) As ListModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' Shares ListModelDrillthroughReports's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListMo"& _ 
        "delDrillthroughReports", ReplyAction:="*")>  _
    Function ListModelDrillthroughReportsAsync(ByVal request As ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of ListModelDrillthroughReportsResponse)
    
    ''' <summary>
    ''' The Action literal is split as "Gener" and "ateModel", giving
    ''' ".../reportingservices/GenerateModel". GenerateModel and RegenerateModel have different
    ''' request classes and Actions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Gener"& _ 
        "ateModel", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateModel(ByVal request As GenerateModelRequest) As GenerateModelResponse
    
    ''' <summary>
    ''' Paired by Action with GenerateModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Gener"& _ 
        "ateModel", ReplyAction:="*")>  _
    Function GenerateModelAsync(ByVal request As GenerateModelRequest) As System.Threading.Tasks.Task(Of GenerateModelResponse)
    
    ''' <summary>
    ''' RegenerateModel is the last operation in the contract. A new operation added after it needs
    ''' its own unique Action, the four ServiceKnownType entries and the XmlSerializerFormat
    ''' attribute on its synchronous form to match the rest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regen"& _ 
        "erateModel", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RegenerateModel(ByVal request As RegenerateModelRequest) As RegenerateModelResponse
    
    ''' <summary>
    ''' Closes the last sync/async pair. An asynchronous form for any new operation should repeat
    ''' the same Action string as its synchronous partner so WCF keeps them merged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regen"& _ 
        "erateModel", ReplyAction:="*")>  _
    Function RegenerateModelAsync(ByVal request As RegenerateModelRequest) As System.Threading.Tasks.Task(Of RegenerateModelResponse)
    
End Interface
