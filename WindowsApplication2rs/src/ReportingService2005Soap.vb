' Declares the client-side WCF service contract for a SOAP reporting service, with one operation
' for each remote method. Each operation appears twice: a blocking member that takes a request
' object and returns its response object, and a member ending in Async that returns a Task of the
' same response and repeats the same Action, so WCF binds the two into one operation and the
' caller picks either form. Only the blocking member of each pair carries XmlSerializerFormat and
' the four ServiceKnownType registrations. Every Action is the contract namespace, a slash and the
' operation name, split over two string literals that are joined at compile time, and every
' ReplyAction is "*". Option Strict and Option Explicit are on, so the file builds only without
' implicit narrowing conversions, late binding or undeclared variables.
Option Strict On
Option Explicit On



''' <summary>
''' The Namespace here is the XML namespace of the contract, and every Action below starts with it,
''' so changing it alone would leave the Actions pointing at the old namespace. ConfigurationName is
''' the name a client endpoint's contract setting must use to select this interface; renaming the VB
''' interface does not change that binding, but editing this string does. The interface has no other
''' members, so everything a caller can send goes through the operations below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", ConfigurationName:="rs.ReportingService2005Soap")>  _
Public Interface ReportingService2005Soap
    
    ''' <summary>
    ''' The pattern of this member holds for every blocking member in the interface. The literals
    ''' "…/List" and "SecureMethods" are joined at compile time into one constant Action ending in
    ''' /ListSecureMethods, and the service dispatches on that string, not on the VB method name.
    ''' XmlSerializerFormat makes XmlSerializer handle the message body, and SupportFaults:=true
    ''' extends this to SOAP fault details. The four ServiceKnownType entries let that serializer
    ''' read and write those types where they occur. The call blocks until a reply or fault arrives,
    ''' and a fault surfaces as an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "SecureMethods", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSecureMethods(ByVal request As rs.ListSecureMethodsRequest) As rs.ListSecureMethodsResponse
    
    ''' <summary>
    ''' This is the Task form of ListSecureMethods. WCF strips the Async suffix to get the operation
    ''' name, so this member pairs with the blocking one. Paired members must declare the same
    ''' Action or loading the contract fails, which is why the literal is repeated exactly. The
    ''' member has no serializer or known-type attributes of its own. The returned Task completes
    ''' with the response, or ends faulted with the exception the blocking call would have thrown.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "SecureMethods", ReplyAction:="*")>  _
    Function ListSecureMethodsAsync(ByVal request As rs.ListSecureMethodsRequest) As System.Threading.Tasks.Task(Of rs.ListSecureMethodsResponse)
    
    ''' <summary>
    ''' The split falls inside the name: "Crea" &amp; "teBatch" gives an Action ending in
    ''' /CreateBatch. Only the joined value matters on the wire, so the literals can be split or
    ''' merged freely as long as the result is unchanged. ReplyAction "*" means the reply is
    ''' accepted whatever Action header it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateBatch(ByVal request As rs.CreateBatchRequest) As rs.CreateBatchResponse
    
    ''' <summary>
    ''' This member pairs with CreateBatch through the identical Action ending in /CreateBatch.
    ''' Awaiting it leaves the calling thread free while the request is in flight, whereas the
    ''' blocking form holds the thread for the whole round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teBatch", ReplyAction:="*")>  _
    Function CreateBatchAsync(ByVal request As rs.CreateBatchRequest) As System.Threading.Tasks.Task(Of rs.CreateBatchResponse)
    
    ''' <summary>
    ''' "Canc" &amp; "elBatch" gives an Action ending in /CancelBatch. It shares the four-letter
    ''' "Canc" prefix with CancelJob's split only by chance, since CancelJob splits as "Cance" &amp;
    ''' "lJob"; each string has to be read joined to know which operation it targets.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Canc"& _ 
        "elBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CancelBatch(ByVal request As rs.CancelBatchRequest) As rs.CancelBatchResponse
    
    ''' <summary>
    ''' This is the awaitable twin of CancelBatch. The Action text must match the blocking member
    ''' character for character, otherwise WCF rejects the pair when the contract description is
    ''' built.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Canc"& _ 
        "elBatch", ReplyAction:="*")>  _
    Function CancelBatchAsync(ByVal request As rs.CancelBatchRequest) As System.Threading.Tasks.Task(Of rs.CancelBatchResponse)
    
    ''' <summary>
    ''' The Action ends in /ExecuteBatch ("Exec" &amp; "uteBatch"). Like every blocking member, this
    ''' one takes a single request object and returns a single response object, so any new field
    ''' travels inside those types rather than as an extra parameter here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Exec"& _ 
        "uteBatch", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ExecuteBatch(ByVal request As rs.ExecuteBatchRequest) As rs.ExecuteBatchResponse
    
    ''' <summary>
    ''' This member pairs with ExecuteBatch by name and Action. A failure reported by the service
    ''' does not throw at the call site; it is observed when the returned Task is awaited or its
    ''' result is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Exec"& _ 
        "uteBatch", ReplyAction:="*")>  _
    Function ExecuteBatchAsync(ByVal request As rs.ExecuteBatchRequest) As System.Threading.Tasks.Task(Of rs.ExecuteBatchResponse)
    
    ''' <summary>
    ''' "GetS" &amp; "ystemProperties" gives an Action ending in /GetSystemProperties. This Action
    ''' differs from SetSystemProperties only in its first letter, so a one-character slip in either
    ''' literal would send the message to the other operation without any compile error.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemProperties(ByVal request As rs.GetSystemPropertiesRequest) As rs.GetSystemPropertiesResponse
    
    ''' <summary>
    ''' This is the Task form of GetSystemProperties and uses the same Action. Since it has no
    ''' XmlSerializerFormat of its own, the serializer settings of the pair are the ones on the
    ''' blocking member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemProperties", ReplyAction:="*")>  _
    Function GetSystemPropertiesAsync(ByVal request As rs.GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetSystemPropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /SetSystemProperties ("SetS" &amp; "ystemProperties"). Its request and
    ''' response types are distinct from the Get pair's, so each direction can be serialized
    ''' independently by XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSystemProperties(ByVal request As rs.SetSystemPropertiesRequest) As rs.SetSystemPropertiesResponse
    
    ''' <summary>
    ''' This member pairs with SetSystemProperties. Keeping the Async suffix exact matters: WCF
    ''' pairs members by the name left after removing "Async", so a different name would make this a
    ''' separate operation that clashes on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ystemProperties", ReplyAction:="*")>  _
    Function SetSystemPropertiesAsync(ByVal request As rs.SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetSystemPropertiesResponse)
    
    ''' <summary>
    ''' "Dele" &amp; "teItem" gives an Action ending in /DeleteItem. Later Delete operations split
    ''' as "Delet" &amp; "e…", so the split point varies across the file and carries no meaning.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Dele"& _ 
        "teItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteItem(ByVal request As rs.DeleteItemRequest) As rs.DeleteItemResponse
    
    ''' <summary>
    ''' This is the awaitable form of DeleteItem, with the same Action. Cancelling the await does
    ''' not recall a message that has already been sent; the Task only reflects the outcome of the
    ''' exchange.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Dele"& _ 
        "teItem", ReplyAction:="*")>  _
    Function DeleteItemAsync(ByVal request As rs.DeleteItemRequest) As System.Threading.Tasks.Task(Of rs.DeleteItemResponse)
    
    ''' <summary>
    ''' "Move" &amp; "Item" gives an Action ending in /MoveItem. The known-type list is the same
    ''' four types as on every other blocking member, so a message for this operation can carry any
    ''' of them without further registration.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Move"& _ 
        "Item", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function MoveItem(ByVal request As rs.MoveItemRequest) As rs.MoveItemResponse
    
    ''' <summary>
    ''' This member pairs with MoveItem through the Action ending in /MoveItem. Its response type is
    ''' the same as the blocking form's, wrapped in a Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Move"& _ 
        "Item", ReplyAction:="*")>  _
    Function MoveItemAsync(ByVal request As rs.MoveItemRequest) As System.Threading.Tasks.Task(Of rs.MoveItemResponse)
    
    ''' <summary>
    ''' The Action ends in /ListChildren ("List" &amp; "Children"). Several List operations share
    ''' the "List" literal, and only the second literal tells them apart, so copying a neighbour and
    ''' editing just one half is the usual way to get a wrong Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Children", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListChildren(ByVal request As rs.ListChildrenRequest) As rs.ListChildrenResponse
    
    ''' <summary>
    ''' This is the Task form of ListChildren. Large list replies are deserialized before the Task
    ''' completes, so the awaiting code receives a fully built response object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Children", ReplyAction:="*")>  _
    Function ListChildrenAsync(ByVal request As rs.ListChildrenRequest) As System.Threading.Tasks.Task(Of rs.ListChildrenResponse)
    
    ''' <summary>
    ''' "List" &amp; "DependentItems" gives an Action ending in /ListDependentItems. It shares no
    ''' dispatch key with ListChildren even though both begin with the same literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "DependentItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListDependentItems(ByVal request As rs.ListDependentItemsRequest) As rs.ListDependentItemsResponse
    
    ''' <summary>
    ''' This member pairs with ListDependentItems on the same Action and returns a Task of
    ''' ListDependentItemsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "DependentItems", ReplyAction:="*")>  _
    Function ListDependentItemsAsync(ByVal request As rs.ListDependentItemsRequest) As System.Threading.Tasks.Task(Of rs.ListDependentItemsResponse)
    
    ''' <summary>
    ''' The Action ends in /GetProperties ("GetP" &amp; "roperties"). It is distinct from
    ''' GetSystemProperties because the full joined string differs, not just the second literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "roperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetProperties(ByVal request As rs.GetPropertiesRequest) As rs.GetPropertiesResponse
    
    ''' <summary>
    ''' This is the awaitable twin of GetProperties; its Action must stay identical to the blocking
    ''' member's for WCF to accept the pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "roperties", ReplyAction:="*")>  _
    Function GetPropertiesAsync(ByVal request As rs.GetPropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetPropertiesResponse)
    
    ''' <summary>
    ''' "SetP" &amp; "roperties" gives an Action ending in /SetProperties. As with the other Get and
    ''' Set pairs, the first letter alone separates this Action from GetProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetP"& _ 
        "roperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetProperties(ByVal request As rs.SetPropertiesRequest) As rs.SetPropertiesResponse
    
    ''' <summary>
    ''' This member pairs with SetProperties and shares its Action ending in /SetProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetP"& _ 
        "roperties", ReplyAction:="*")>  _
    Function SetPropertiesAsync(ByVal request As rs.SetPropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetPropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /GetItemType ("GetI" &amp; "temType"). The same "GetI" prefix appears on
    ''' GetItemDataSources and GetItemDataSourcePrompts, so the second literal is what distinguishes
    ''' these three.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temType", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemType(ByVal request As rs.GetItemTypeRequest) As rs.GetItemTypeResponse
    
    ''' <summary>
    ''' This is the Task form of GetItemType and uses the same Action and response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temType", ReplyAction:="*")>  _
    Function GetItemTypeAsync(ByVal request As rs.GetItemTypeRequest) As System.Threading.Tasks.Task(Of rs.GetItemTypeResponse)
    
    ''' <summary>
    ''' "Crea" &amp; "teFolder" gives an Action ending in /CreateFolder. Faults for this call are
    ''' read by XmlSerializer because SupportFaults is true on this member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teFolder", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateFolder(ByVal request As rs.CreateFolderRequest) As rs.CreateFolderResponse
    
    ''' <summary>
    ''' This member pairs with CreateFolder; awaiting it is the non-blocking way to issue the same
    ''' request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teFolder", ReplyAction:="*")>  _
    Function CreateFolderAsync(ByVal request As rs.CreateFolderRequest) As System.Threading.Tasks.Task(Of rs.CreateFolderResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateReport ("Crea" &amp; "teReport"). CreateReportHistorySnapshot
    ''' starts with the same literal and a longer second literal, so both strings must be read in
    ''' full to tell the operations apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateReport(ByVal request As rs.CreateReportRequest) As rs.CreateReportResponse
    
    ''' <summary>
    ''' This is the awaitable form of CreateReport, bound to it by the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teReport", ReplyAction:="*")>  _
    Function CreateReportAsync(ByVal request As rs.CreateReportRequest) As System.Threading.Tasks.Task(Of rs.CreateReportResponse)
    
    ''' <summary>
    ''' "GetR" &amp; "eportDefinition" gives an Action ending in /GetReportDefinition. The "GetR"
    ''' literal is shared with many Get operations below, including GetReportParameters,
    ''' GetReportLink and GetRoleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportDefinition(ByVal request As rs.GetReportDefinitionRequest) As rs.GetReportDefinitionResponse
    
    ''' <summary>
    ''' This member pairs with GetReportDefinition on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportDefinition", ReplyAction:="*")>  _
    Function GetReportDefinitionAsync(ByVal request As rs.GetReportDefinitionRequest) As System.Threading.Tasks.Task(Of rs.GetReportDefinitionResponse)
    
    ''' <summary>
    ''' The Action ends in /SetReportDefinition ("SetR" &amp; "eportDefinition"), one letter away
    ''' from GetReportDefinition's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportDefinition(ByVal request As rs.SetReportDefinitionRequest) As rs.SetReportDefinitionResponse
    
    ''' <summary>
    ''' This is the Task form of SetReportDefinition, returning a Task of
    ''' SetReportDefinitionResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportDefinition", ReplyAction:="*")>  _
    Function SetReportDefinitionAsync(ByVal request As rs.SetReportDefinitionRequest) As System.Threading.Tasks.Task(Of rs.SetReportDefinitionResponse)
    
    ''' <summary>
    ''' "Crea" &amp; "teResource" gives an Action ending in /CreateResource. The request type is
    ''' specific to this operation, so nothing here is shared with CreateReport beyond the Action
    ''' prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateResource(ByVal request As rs.CreateResourceRequest) As rs.CreateResourceResponse
    
    ''' <summary>
    ''' This member pairs with CreateResource; the two must keep matching Actions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teResource", ReplyAction:="*")>  _
    Function CreateResourceAsync(ByVal request As rs.CreateResourceRequest) As System.Threading.Tasks.Task(Of rs.CreateResourceResponse)
    
    ''' <summary>
    ''' The Action ends in /SetResourceContents ("SetR" &amp; "esourceContents"). The second literal
    ''' starts with "esource", not "eport", which separates it from the SetReport… operations that
    ''' share the "SetR" half.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "esourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetResourceContents(ByVal request As rs.SetResourceContentsRequest) As rs.SetResourceContentsResponse
    
    ''' <summary>
    ''' This is the awaitable twin of SetResourceContents.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "esourceContents", ReplyAction:="*")>  _
    Function SetResourceContentsAsync(ByVal request As rs.SetResourceContentsRequest) As System.Threading.Tasks.Task(Of rs.SetResourceContentsResponse)
    
    ''' <summary>
    ''' "GetR" &amp; "esourceContents" gives an Action ending in /GetResourceContents, the Get
    ''' counterpart of SetResourceContents by Action text.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "esourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetResourceContents(ByVal request As rs.GetResourceContentsRequest) As rs.GetResourceContentsResponse
    
    ''' <summary>
    ''' This member pairs with GetResourceContents through the same Action and returns a Task of its
    ''' response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "esourceContents", ReplyAction:="*")>  _
    Function GetResourceContentsAsync(ByVal request As rs.GetResourceContentsRequest) As System.Threading.Tasks.Task(Of rs.GetResourceContentsResponse)
    
    ''' <summary>
    ''' The Action ends in /GetReportParameters ("GetR" &amp; "eportParameters"). Like the others,
    ''' it blocks until the response or a fault arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportParameters(ByVal request As rs.GetReportParametersRequest) As rs.GetReportParametersResponse
    
    ''' <summary>
    ''' This is the Task form of GetReportParameters; its Action is copied exactly from the blocking
    ''' member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportParameters", ReplyAction:="*")>  _
    Function GetReportParametersAsync(ByVal request As rs.GetReportParametersRequest) As System.Threading.Tasks.Task(Of rs.GetReportParametersResponse)
    
    ''' <summary>
    ''' "SetR" &amp; "eportParameters" gives an Action ending in /SetReportParameters, differing
    ''' from GetReportParameters only in the first letter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportParameters(ByVal request As rs.SetReportParametersRequest) As rs.SetReportParametersResponse
    
    ''' <summary>
    ''' This member pairs with SetReportParameters on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportParameters", ReplyAction:="*")>  _
    Function SetReportParametersAsync(ByVal request As rs.SetReportParametersRequest) As System.Threading.Tasks.Task(Of rs.SetReportParametersResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateLinkedReport ("Crea" &amp; "teLinkedReport"). The four known types
    ''' are registered here too, so any of them can appear in this operation's messages.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teLinkedReport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateLinkedReport(ByVal request As rs.CreateLinkedReportRequest) As rs.CreateLinkedReportResponse
    
    ''' <summary>
    ''' This is the awaitable form of CreateLinkedReport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teLinkedReport", ReplyAction:="*")>  _
    Function CreateLinkedReportAsync(ByVal request As rs.CreateLinkedReportRequest) As System.Threading.Tasks.Task(Of rs.CreateLinkedReportResponse)
    
    ''' <summary>
    ''' "GetR" &amp; "eportLink" gives an Action ending in /GetReportLink.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportLink(ByVal request As rs.GetReportLinkRequest) As rs.GetReportLinkResponse
    
    ''' <summary>
    ''' This member pairs with GetReportLink and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportLink", ReplyAction:="*")>  _
    Function GetReportLinkAsync(ByVal request As rs.GetReportLinkRequest) As System.Threading.Tasks.Task(Of rs.GetReportLinkResponse)
    
    ''' <summary>
    ''' The Action ends in /SetReportLink ("SetR" &amp; "eportLink"), the one-letter neighbour of
    ''' GetReportLink.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportLink(ByVal request As rs.SetReportLinkRequest) As rs.SetReportLinkResponse
    
    ''' <summary>
    ''' This is the Task form of SetReportLink.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportLink", ReplyAction:="*")>  _
    Function SetReportLinkAsync(ByVal request As rs.SetReportLinkRequest) As System.Threading.Tasks.Task(Of rs.SetReportLinkResponse)
    
    ''' <summary>
    ''' "GetR" &amp; "enderResource" gives an Action ending in /GetRenderResource. Here the "R" in
    ''' "GetR" begins "Render" rather than "Report", which shows that the literal boundary follows
    ''' no word break.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "enderResource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetRenderResource(ByVal request As rs.GetRenderResourceRequest) As rs.GetRenderResourceResponse
    
    ''' <summary>
    ''' This member pairs with GetRenderResource on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "enderResource", ReplyAction:="*")>  _
    Function GetRenderResourceAsync(ByVal request As rs.GetRenderResourceRequest) As System.Threading.Tasks.Task(Of rs.GetRenderResourceResponse)
    
    ''' <summary>
    ''' The Action ends in /SetExecutionOptions ("SetE" &amp; "xecutionOptions"). The reply is
    ''' accepted under any Action header because ReplyAction is "*".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetE"& _ 
        "xecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetExecutionOptions(ByVal request As rs.SetExecutionOptionsRequest) As rs.SetExecutionOptionsResponse
    
    ''' <summary>
    ''' This is the awaitable twin of SetExecutionOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetE"& _ 
        "xecutionOptions", ReplyAction:="*")>  _
    Function SetExecutionOptionsAsync(ByVal request As rs.SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of rs.SetExecutionOptionsResponse)
    
    ''' <summary>
    ''' "GetE" &amp; "xecutionOptions" gives an Action ending in /GetExecutionOptions. The same
    ''' "GetE" half also starts GetExtensionSettings, so the second literal decides which operation
    ''' is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetE"& _ 
        "xecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetExecutionOptions(ByVal request As rs.GetExecutionOptionsRequest) As rs.GetExecutionOptionsResponse
    
    ''' <summary>
    ''' This member pairs with GetExecutionOptions on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetE"& _ 
        "xecutionOptions", ReplyAction:="*")>  _
    Function GetExecutionOptionsAsync(ByVal request As rs.GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of rs.GetExecutionOptionsResponse)
    
    ''' <summary>
    ''' The Action ends in /SetCacheOptions ("SetC" &amp; "acheOptions").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetC"& _ 
        "acheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetCacheOptions(ByVal request As rs.SetCacheOptionsRequest) As rs.SetCacheOptionsResponse
    
    ''' <summary>
    ''' This is the Task form of SetCacheOptions, returning a Task of SetCacheOptionsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetC"& _ 
        "acheOptions", ReplyAction:="*")>  _
    Function SetCacheOptionsAsync(ByVal request As rs.SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of rs.SetCacheOptionsResponse)
    
    ''' <summary>
    ''' "GetC" &amp; "acheOptions" gives an Action ending in /GetCacheOptions, the Get side of the
    ''' SetCacheOptions Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetC"& _ 
        "acheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetCacheOptions(ByVal request As rs.GetCacheOptionsRequest) As rs.GetCacheOptionsResponse
    
    ''' <summary>
    ''' This member pairs with GetCacheOptions through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetC"& _ 
        "acheOptions", ReplyAction:="*")>  _
    Function GetCacheOptionsAsync(ByVal request As rs.GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of rs.GetCacheOptionsResponse)
    
    ''' <summary>
    ''' The Action ends in /UpdateReportExecutionSnapshot ("Updat" &amp;
    ''' "eReportExecutionSnapshot"). This is the only Action in the interface that begins with
    ''' "Updat".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function UpdateReportExecutionSnapshot(ByVal request As rs.UpdateReportExecutionSnapshotRequest) As rs.UpdateReportExecutionSnapshotResponse
    
    ''' <summary>
    ''' This is the awaitable form of UpdateReportExecutionSnapshot; its long Action string must
    ''' stay identical to the blocking member's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Updat"& _ 
        "eReportExecutionSnapshot", ReplyAction:="*")>  _
    Function UpdateReportExecutionSnapshotAsync(ByVal request As rs.UpdateReportExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of rs.UpdateReportExecutionSnapshotResponse)
    
    ''' <summary>
    ''' "Flush" &amp; "Cache" gives an Action ending in /FlushCache.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FlushCache(ByVal request As rs.FlushCacheRequest) As rs.FlushCacheResponse
    
    ''' <summary>
    ''' This member pairs with FlushCache on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Flush"& _ 
        "Cache", ReplyAction:="*")>  _
    Function FlushCacheAsync(ByVal request As rs.FlushCacheRequest) As System.Threading.Tasks.Task(Of rs.FlushCacheResponse)
    
    ''' <summary>
    ''' The Action ends in /ListJobs ("List" &amp; "Jobs").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Jobs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListJobs(ByVal request As rs.ListJobsRequest) As rs.ListJobsResponse
    
    ''' <summary>
    ''' This is the Task form of ListJobs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Jobs", ReplyAction:="*")>  _
    Function ListJobsAsync(ByVal request As rs.ListJobsRequest) As System.Threading.Tasks.Task(Of rs.ListJobsResponse)
    
    ''' <summary>
    ''' "Cance" &amp; "lJob" gives an Action ending in /CancelJob. It is separate from CancelBatch
    ''' even though both names begin with "Cancel".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CancelJob(ByVal request As rs.CancelJobRequest) As rs.CancelJobResponse
    
    ''' <summary>
    ''' This member pairs with CancelJob through the Action ending in /CancelJob.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Cance"& _ 
        "lJob", ReplyAction:="*")>  _
    Function CancelJobAsync(ByVal request As rs.CancelJobRequest) As System.Threading.Tasks.Task(Of rs.CancelJobResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateDataSource ("Crea" &amp; "teDataSource"). The
    ''' DataSourceDefinitionOrReference known type registered on this member is one of the four
    ''' shared by every blocking operation, not one specific to this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateDataSource(ByVal request As rs.CreateDataSourceRequest) As rs.CreateDataSourceResponse
    
    ''' <summary>
    ''' This is the awaitable twin of CreateDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teDataSource", ReplyAction:="*")>  _
    Function CreateDataSourceAsync(ByVal request As rs.CreateDataSourceRequest) As System.Threading.Tasks.Task(Of rs.CreateDataSourceResponse)
    
    ''' <summary>
    ''' "GetD" &amp; "ataSourceContents" gives an Action ending in /GetDataSourceContents. The
    ''' "GetD" half also starts GetDataDrivenSubscriptionProperties, so only the second literal
    ''' separates the two.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetD"& _ 
        "ataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetDataSourceContents(ByVal request As rs.GetDataSourceContentsRequest) As rs.GetDataSourceContentsResponse
    
    ''' <summary>
    ''' This member pairs with GetDataSourceContents on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetD"& _ 
        "ataSourceContents", ReplyAction:="*")>  _
    Function GetDataSourceContentsAsync(ByVal request As rs.GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of rs.GetDataSourceContentsResponse)
    
    ''' <summary>
    ''' The Action ends in /SetDataSourceContents ("SetD" &amp; "ataSourceContents"), one letter
    ''' from GetDataSourceContents.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetD"& _ 
        "ataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetDataSourceContents(ByVal request As rs.SetDataSourceContentsRequest) As rs.SetDataSourceContentsResponse
    
    ''' <summary>
    ''' This is the Task form of SetDataSourceContents.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetD"& _ 
        "ataSourceContents", ReplyAction:="*")>  _
    Function SetDataSourceContentsAsync(ByVal request As rs.SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of rs.SetDataSourceContentsResponse)
    
    ''' <summary>
    ''' "Enabl" &amp; "eDataSource" gives an Action ending in /EnableDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enabl"& _ 
        "eDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function EnableDataSource(ByVal request As rs.EnableDataSourceRequest) As rs.EnableDataSourceResponse
    
    ''' <summary>
    ''' This member pairs with EnableDataSource and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Enabl"& _ 
        "eDataSource", ReplyAction:="*")>  _
    Function EnableDataSourceAsync(ByVal request As rs.EnableDataSourceRequest) As System.Threading.Tasks.Task(Of rs.EnableDataSourceResponse)
    
    ''' <summary>
    ''' The Action ends in /DisableDataSource ("Disab" &amp; "leDataSource"). It is a separate
    ''' operation from EnableDataSource with its own request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disab"& _ 
        "leDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DisableDataSource(ByVal request As rs.DisableDataSourceRequest) As rs.DisableDataSourceResponse
    
    ''' <summary>
    ''' This is the awaitable form of DisableDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Disab"& _ 
        "leDataSource", ReplyAction:="*")>  _
    Function DisableDataSourceAsync(ByVal request As rs.DisableDataSourceRequest) As System.Threading.Tasks.Task(Of rs.DisableDataSourceResponse)
    
    ''' <summary>
    ''' "SetIt" &amp; "emDataSources" gives an Action ending in /SetItemDataSources. Its split after
    ''' five letters differs from the Get counterpart's split after four ("GetI" &amp;
    ''' "temDataSources"), yet the joined names still line up.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetIt"& _ 
        "emDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetItemDataSources(ByVal request As rs.SetItemDataSourcesRequest) As rs.SetItemDataSourcesResponse
    
    ''' <summary>
    ''' This member pairs with SetItemDataSources on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetIt"& _ 
        "emDataSources", ReplyAction:="*")>  _
    Function SetItemDataSourcesAsync(ByVal request As rs.SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of rs.SetItemDataSourcesResponse)
    
    ''' <summary>
    ''' The Action ends in /GetItemDataSources ("GetI" &amp; "temDataSources").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemDataSources(ByVal request As rs.GetItemDataSourcesRequest) As rs.GetItemDataSourcesResponse
    
    ''' <summary>
    ''' This is the Task form of GetItemDataSources.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temDataSources", ReplyAction:="*")>  _
    Function GetItemDataSourcesAsync(ByVal request As rs.GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of rs.GetItemDataSourcesResponse)
    
    ''' <summary>
    ''' "GetI" &amp; "temDataSourcePrompts" gives an Action ending in /GetItemDataSourcePrompts.
    ''' That string begins with GetItemDataSources' full Action, but Actions are compared whole, so
    ''' the two never collide.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temDataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetItemDataSourcePrompts(ByVal request As rs.GetItemDataSourcePromptsRequest) As rs.GetItemDataSourcePromptsResponse
    
    ''' <summary>
    ''' This member pairs with GetItemDataSourcePrompts on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetI"& _ 
        "temDataSourcePrompts", ReplyAction:="*")>  _
    Function GetItemDataSourcePromptsAsync(ByVal request As rs.GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of rs.GetItemDataSourcePromptsResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateReportHistorySnapshot ("Crea" &amp; "teReportHistorySnapshot").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateReportHistorySnapshot(ByVal request As rs.CreateReportHistorySnapshotRequest) As rs.CreateReportHistorySnapshotResponse
    
    ''' <summary>
    ''' This is the awaitable twin of CreateReportHistorySnapshot.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teReportHistorySnapshot", ReplyAction:="*")>  _
    Function CreateReportHistorySnapshotAsync(ByVal request As rs.CreateReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of rs.CreateReportHistorySnapshotResponse)
    
    ''' <summary>
    ''' "SetR" &amp; "eportHistoryOptions" gives an Action ending in /SetReportHistoryOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportHistoryOptions(ByVal request As rs.SetReportHistoryOptionsRequest) As rs.SetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' This member pairs with SetReportHistoryOptions through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportHistoryOptions", ReplyAction:="*")>  _
    Function SetReportHistoryOptionsAsync(ByVal request As rs.SetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of rs.SetReportHistoryOptionsResponse)
    
    ''' <summary>
    ''' The Action ends in /GetReportHistoryOptions ("GetR" &amp; "eportHistoryOptions"), one letter
    ''' from SetReportHistoryOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportHistoryOptions(ByVal request As rs.GetReportHistoryOptionsRequest) As rs.GetReportHistoryOptionsResponse
    
    ''' <summary>
    ''' This is the Task form of GetReportHistoryOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportHistoryOptions", ReplyAction:="*")>  _
    Function GetReportHistoryOptionsAsync(ByVal request As rs.GetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of rs.GetReportHistoryOptionsResponse)
    
    ''' <summary>
    ''' "SetR" &amp; "eportHistoryLimit" gives an Action ending in /SetReportHistoryLimit.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetReportHistoryLimit(ByVal request As rs.SetReportHistoryLimitRequest) As rs.SetReportHistoryLimitResponse
    
    ''' <summary>
    ''' This member pairs with SetReportHistoryLimit on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "eportHistoryLimit", ReplyAction:="*")>  _
    Function SetReportHistoryLimitAsync(ByVal request As rs.SetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of rs.SetReportHistoryLimitResponse)
    
    ''' <summary>
    ''' The Action ends in /GetReportHistoryLimit ("GetR" &amp; "eportHistoryLimit").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetReportHistoryLimit(ByVal request As rs.GetReportHistoryLimitRequest) As rs.GetReportHistoryLimitResponse
    
    ''' <summary>
    ''' This is the awaitable form of GetReportHistoryLimit.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "eportHistoryLimit", ReplyAction:="*")>  _
    Function GetReportHistoryLimitAsync(ByVal request As rs.GetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of rs.GetReportHistoryLimitResponse)
    
    ''' <summary>
    ''' "List" &amp; "ReportHistory" gives an Action ending in /ListReportHistory.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "ReportHistory", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListReportHistory(ByVal request As rs.ListReportHistoryRequest) As rs.ListReportHistoryResponse
    
    ''' <summary>
    ''' This member pairs with ListReportHistory and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "ReportHistory", ReplyAction:="*")>  _
    Function ListReportHistoryAsync(ByVal request As rs.ListReportHistoryRequest) As System.Threading.Tasks.Task(Of rs.ListReportHistoryResponse)
    
    ''' <summary>
    ''' The Action ends in /DeleteReportHistorySnapshot ("Delet" &amp; "eReportHistorySnapshot").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteReportHistorySnapshot(ByVal request As rs.DeleteReportHistorySnapshotRequest) As rs.DeleteReportHistorySnapshotResponse
    
    ''' <summary>
    ''' This is the Task form of DeleteReportHistorySnapshot.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eReportHistorySnapshot", ReplyAction:="*")>  _
    Function DeleteReportHistorySnapshotAsync(ByVal request As rs.DeleteReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of rs.DeleteReportHistorySnapshotResponse)
    
    ''' <summary>
    ''' "FindI" &amp; "tems" gives an Action ending in /FindItems.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindI"& _ 
        "tems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FindItems(ByVal request As rs.FindItemsRequest) As rs.FindItemsResponse
    
    ''' <summary>
    ''' This member pairs with FindItems on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FindI"& _ 
        "tems", ReplyAction:="*")>  _
    Function FindItemsAsync(ByVal request As rs.FindItemsRequest) As System.Threading.Tasks.Task(Of rs.FindItemsResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateSchedule ("Crea" &amp; "teSchedule").
    ''' ScheduleDefinitionOrReference and RecurrencePattern are registered here as on every blocking
    ''' member, so no extra known-type registration is needed for this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateSchedule(ByVal request As rs.CreateScheduleRequest) As rs.CreateScheduleResponse
    
    ''' <summary>
    ''' This is the awaitable twin of CreateSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teSchedule", ReplyAction:="*")>  _
    Function CreateScheduleAsync(ByVal request As rs.CreateScheduleRequest) As System.Threading.Tasks.Task(Of rs.CreateScheduleResponse)
    
    ''' <summary>
    ''' "Delet" &amp; "eSchedule" gives an Action ending in /DeleteSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteSchedule(ByVal request As rs.DeleteScheduleRequest) As rs.DeleteScheduleResponse
    
    ''' <summary>
    ''' This member pairs with DeleteSchedule on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSchedule", ReplyAction:="*")>  _
    Function DeleteScheduleAsync(ByVal request As rs.DeleteScheduleRequest) As System.Threading.Tasks.Task(Of rs.DeleteScheduleResponse)
    
    ''' <summary>
    ''' The Action ends in /SetScheduleProperties ("SetS" &amp; "cheduleProperties"). The "SetS"
    ''' half is shared with SetSystemProperties and SetSubscriptionProperties, so only the second
    ''' literal tells them apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "cheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetScheduleProperties(ByVal request As rs.SetSchedulePropertiesRequest) As rs.SetSchedulePropertiesResponse
    
    ''' <summary>
    ''' This is the Task form of SetScheduleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "cheduleProperties", ReplyAction:="*")>  _
    Function SetSchedulePropertiesAsync(ByVal request As rs.SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetSchedulePropertiesResponse)
    
    ''' <summary>
    ''' "GetS" &amp; "cheduleProperties" gives an Action ending in /GetScheduleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "cheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetScheduleProperties(ByVal request As rs.GetSchedulePropertiesRequest) As rs.GetSchedulePropertiesResponse
    
    ''' <summary>
    ''' This member pairs with GetScheduleProperties through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "cheduleProperties", ReplyAction:="*")>  _
    Function GetSchedulePropertiesAsync(ByVal request As rs.GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetSchedulePropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /ListScheduledReports ("List" &amp; "ScheduledReports").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "ScheduledReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListScheduledReports(ByVal request As rs.ListScheduledReportsRequest) As rs.ListScheduledReportsResponse
    
    ''' <summary>
    ''' This is the awaitable form of ListScheduledReports.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "ScheduledReports", ReplyAction:="*")>  _
    Function ListScheduledReportsAsync(ByVal request As rs.ListScheduledReportsRequest) As System.Threading.Tasks.Task(Of rs.ListScheduledReportsResponse)
    
    ''' <summary>
    ''' "List" &amp; "Schedules" gives an Action ending in /ListSchedules. It is distinct from
    ''' ListScheduledReports because Actions are matched whole, not by prefix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Schedules", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSchedules(ByVal request As rs.ListSchedulesRequest) As rs.ListSchedulesResponse
    
    ''' <summary>
    ''' This member pairs with ListSchedules on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Schedules", ReplyAction:="*")>  _
    Function ListSchedulesAsync(ByVal request As rs.ListSchedulesRequest) As System.Threading.Tasks.Task(Of rs.ListSchedulesResponse)
    
    ''' <summary>
    ''' The Action ends in /PauseSchedule ("Pause" &amp; "Schedule").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function PauseSchedule(ByVal request As rs.PauseScheduleRequest) As rs.PauseScheduleResponse
    
    ''' <summary>
    ''' This is the Task form of PauseSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Pause"& _ 
        "Schedule", ReplyAction:="*")>  _
    Function PauseScheduleAsync(ByVal request As rs.PauseScheduleRequest) As System.Threading.Tasks.Task(Of rs.PauseScheduleResponse)
    
    ''' <summary>
    ''' "Resum" &amp; "eSchedule" gives an Action ending in /ResumeSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ResumeSchedule(ByVal request As rs.ResumeScheduleRequest) As rs.ResumeScheduleResponse
    
    ''' <summary>
    ''' This member pairs with ResumeSchedule and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Resum"& _ 
        "eSchedule", ReplyAction:="*")>  _
    Function ResumeScheduleAsync(ByVal request As rs.ResumeScheduleRequest) As System.Threading.Tasks.Task(Of rs.ResumeScheduleResponse)
    
    ''' <summary>
    ''' The Action ends in /CreateSubscription ("Crea" &amp; "teSubscription").
    ''' CreateDataDrivenSubscription is a separate operation with its own Action and request type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateSubscription(ByVal request As rs.CreateSubscriptionRequest) As rs.CreateSubscriptionResponse
    
    ''' <summary>
    ''' This is the awaitable twin of CreateSubscription.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teSubscription", ReplyAction:="*")>  _
    Function CreateSubscriptionAsync(ByVal request As rs.CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of rs.CreateSubscriptionResponse)
    
    ''' <summary>
    ''' "Crea" &amp; "teDataDrivenSubscription" gives an Action ending in
    ''' /CreateDataDrivenSubscription.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateDataDrivenSubscription(ByVal request As rs.CreateDataDrivenSubscriptionRequest) As rs.CreateDataDrivenSubscriptionResponse
    
    ''' <summary>
    ''' This member pairs with CreateDataDrivenSubscription on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Crea"& _ 
        "teDataDrivenSubscription", ReplyAction:="*")>  _
    Function CreateDataDrivenSubscriptionAsync(ByVal request As rs.CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of rs.CreateDataDrivenSubscriptionResponse)
    
    ''' <summary>
    ''' The Action ends in /SetSubscriptionProperties ("SetS" &amp; "ubscriptionProperties").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSubscriptionProperties(ByVal request As rs.SetSubscriptionPropertiesRequest) As rs.SetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' This is the Task form of SetSubscriptionProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ubscriptionProperties", ReplyAction:="*")>  _
    Function SetSubscriptionPropertiesAsync(ByVal request As rs.SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' "SetD" &amp; "ataDrivenSubscriptionProperties" gives an Action ending in
    ''' /SetDataDrivenSubscriptionProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetD"& _ 
        "ataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetDataDrivenSubscriptionProperties(ByVal request As rs.SetDataDrivenSubscriptionPropertiesRequest) As rs.SetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' This member pairs with SetDataDrivenSubscriptionProperties through the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetD"& _ 
        "ataDrivenSubscriptionProperties", ReplyAction:="*")>  _
    Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As rs.SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetDataDrivenSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /GetSubscriptionProperties ("GetS" &amp; "ubscriptionProperties"), one
    ''' letter from its Set counterpart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSubscriptionProperties(ByVal request As rs.GetSubscriptionPropertiesRequest) As rs.GetSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' This is the awaitable form of GetSubscriptionProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ubscriptionProperties", ReplyAction:="*")>  _
    Function GetSubscriptionPropertiesAsync(ByVal request As rs.GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' "GetD" &amp; "ataDrivenSubscriptionProperties" gives an Action ending in
    ''' /GetDataDrivenSubscriptionProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetD"& _ 
        "ataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetDataDrivenSubscriptionProperties(ByVal request As rs.GetDataDrivenSubscriptionPropertiesRequest) As rs.GetDataDrivenSubscriptionPropertiesResponse
    
    ''' <summary>
    ''' This member pairs with GetDataDrivenSubscriptionProperties on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetD"& _ 
        "ataDrivenSubscriptionProperties", ReplyAction:="*")>  _
    Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As rs.GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetDataDrivenSubscriptionPropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /DeleteSubscription ("Delet" &amp; "eSubscription").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteSubscription(ByVal request As rs.DeleteSubscriptionRequest) As rs.DeleteSubscriptionResponse
    
    ''' <summary>
    ''' This is the Task form of DeleteSubscription.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eSubscription", ReplyAction:="*")>  _
    Function DeleteSubscriptionAsync(ByVal request As rs.DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of rs.DeleteSubscriptionResponse)
    
    ''' <summary>
    ''' "Prepa" &amp; "reQuery" gives an Action ending in /PrepareQuery.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepa"& _ 
        "reQuery", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function PrepareQuery(ByVal request As rs.PrepareQueryRequest) As rs.PrepareQueryResponse
    
    ''' <summary>
    ''' This member pairs with PrepareQuery and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Prepa"& _ 
        "reQuery", ReplyAction:="*")>  _
    Function PrepareQueryAsync(ByVal request As rs.PrepareQueryRequest) As System.Threading.Tasks.Task(Of rs.PrepareQueryResponse)
    
    ''' <summary>
    ''' The Action ends in /GetExtensionSettings ("GetE" &amp; "xtensionSettings").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetE"& _ 
        "xtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetExtensionSettings(ByVal request As rs.GetExtensionSettingsRequest) As rs.GetExtensionSettingsResponse
    
    ''' <summary>
    ''' This is the awaitable twin of GetExtensionSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetE"& _ 
        "xtensionSettings", ReplyAction:="*")>  _
    Function GetExtensionSettingsAsync(ByVal request As rs.GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of rs.GetExtensionSettingsResponse)
    
    ''' <summary>
    ''' "Valid" &amp; "ateExtensionSettings" gives an Action ending in /ValidateExtensionSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valid"& _ 
        "ateExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ValidateExtensionSettings(ByVal request As rs.ValidateExtensionSettingsRequest) As rs.ValidateExtensionSettingsResponse
    
    ''' <summary>
    ''' This member pairs with ValidateExtensionSettings on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Valid"& _ 
        "ateExtensionSettings", ReplyAction:="*")>  _
    Function ValidateExtensionSettingsAsync(ByVal request As rs.ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of rs.ValidateExtensionSettingsResponse)
    
    ''' <summary>
    ''' The Action ends in /ListSubscriptions ("List" &amp; "Subscriptions").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Subscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSubscriptions(ByVal request As rs.ListSubscriptionsRequest) As rs.ListSubscriptionsResponse
    
    ''' <summary>
    ''' This is the Task form of ListSubscriptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Subscriptions", ReplyAction:="*")>  _
    Function ListSubscriptionsAsync(ByVal request As rs.ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of rs.ListSubscriptionsResponse)
    
    ''' <summary>
    ''' "List" &amp; "SubscriptionsUsingDataSource" gives an Action ending in
    ''' /ListSubscriptionsUsingDataSource. It is separate from ListSubscriptions because the
    ''' comparison covers the whole string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "SubscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListSubscriptionsUsingDataSource(ByVal request As rs.ListSubscriptionsUsingDataSourceRequest) As rs.ListSubscriptionsUsingDataSourceResponse
    
    ''' <summary>
    ''' This member pairs with ListSubscriptionsUsingDataSource through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "SubscriptionsUsingDataSource", ReplyAction:="*")>  _
    Function ListSubscriptionsUsingDataSourceAsync(ByVal request As rs.ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of rs.ListSubscriptionsUsingDataSourceResponse)
    
    ''' <summary>
    ''' The Action ends in /ListExtensions ("List" &amp; "Extensions").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Extensions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListExtensions(ByVal request As rs.ListExtensionsRequest) As rs.ListExtensionsResponse
    
    ''' <summary>
    ''' This is the awaitable form of ListExtensions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/List"& _ 
        "Extensions", ReplyAction:="*")>  _
    Function ListExtensionsAsync(ByVal request As rs.ListExtensionsRequest) As System.Threading.Tasks.Task(Of rs.ListExtensionsResponse)
    
    ''' <summary>
    ''' "ListE" &amp; "vents" gives an Action ending in /ListEvents. Here the split falls after five
    ''' letters, unlike the four-letter "List" used by ListExtensions just above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListE"& _ 
        "vents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListEvents(ByVal request As rs.ListEventsRequest) As rs.ListEventsResponse
    
    ''' <summary>
    ''' This member pairs with ListEvents on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListE"& _ 
        "vents", ReplyAction:="*")>  _
    Function ListEventsAsync(ByVal request As rs.ListEventsRequest) As System.Threading.Tasks.Task(Of rs.ListEventsResponse)
    
    ''' <summary>
    ''' The Action ends in /FireEvent ("FireE" &amp; "vent").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireE"& _ 
        "vent", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function FireEvent(ByVal request As rs.FireEventRequest) As rs.FireEventResponse
    
    ''' <summary>
    ''' This is the Task form of FireEvent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/FireE"& _ 
        "vent", ReplyAction:="*")>  _
    Function FireEventAsync(ByVal request As rs.FireEventRequest) As System.Threading.Tasks.Task(Of rs.FireEventResponse)
    
    ''' <summary>
    ''' "ListT" &amp; "asks" gives an Action ending in /ListTasks.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListT"& _ 
        "asks", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListTasks(ByVal request As rs.ListTasksRequest) As rs.ListTasksResponse
    
    ''' <summary>
    ''' This member pairs with ListTasks and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListT"& _ 
        "asks", ReplyAction:="*")>  _
    Function ListTasksAsync(ByVal request As rs.ListTasksRequest) As System.Threading.Tasks.Task(Of rs.ListTasksResponse)
    
    ''' <summary>
    ''' The Action ends in /ListRoles ("ListR" &amp; "oles").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListR"& _ 
        "oles", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListRoles(ByVal request As rs.ListRolesRequest) As rs.ListRolesResponse
    
    ''' <summary>
    ''' This is the awaitable twin of ListRoles.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListR"& _ 
        "oles", ReplyAction:="*")>  _
    Function ListRolesAsync(ByVal request As rs.ListRolesRequest) As System.Threading.Tasks.Task(Of rs.ListRolesResponse)
    
    ''' <summary>
    ''' "Creat" &amp; "eRole" gives an Action ending in /CreateRole.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateRole(ByVal request As rs.CreateRoleRequest) As rs.CreateRoleResponse
    
    ''' <summary>
    ''' This member pairs with CreateRole on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eRole", ReplyAction:="*")>  _
    Function CreateRoleAsync(ByVal request As rs.CreateRoleRequest) As System.Threading.Tasks.Task(Of rs.CreateRoleResponse)
    
    ''' <summary>
    ''' The Action ends in /DeleteRole ("Delet" &amp; "eRole").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function DeleteRole(ByVal request As rs.DeleteRoleRequest) As rs.DeleteRoleResponse
    
    ''' <summary>
    ''' This is the Task form of DeleteRole.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Delet"& _ 
        "eRole", ReplyAction:="*")>  _
    Function DeleteRoleAsync(ByVal request As rs.DeleteRoleRequest) As System.Threading.Tasks.Task(Of rs.DeleteRoleResponse)
    
    ''' <summary>
    ''' "GetR" &amp; "oleProperties" gives an Action ending in /GetRoleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "oleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetRoleProperties(ByVal request As rs.GetRolePropertiesRequest) As rs.GetRolePropertiesResponse
    
    ''' <summary>
    ''' This member pairs with GetRoleProperties through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetR"& _ 
        "oleProperties", ReplyAction:="*")>  _
    Function GetRolePropertiesAsync(ByVal request As rs.GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of rs.GetRolePropertiesResponse)
    
    ''' <summary>
    ''' The Action ends in /SetRoleProperties ("SetR" &amp; "oleProperties").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "oleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetRoleProperties(ByVal request As rs.SetRolePropertiesRequest) As rs.SetRolePropertiesResponse
    
    ''' <summary>
    ''' This is the awaitable form of SetRoleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetR"& _ 
        "oleProperties", ReplyAction:="*")>  _
    Function SetRolePropertiesAsync(ByVal request As rs.SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of rs.SetRolePropertiesResponse)
    
    ''' <summary>
    ''' "GetS" &amp; "ystemPolicies" gives an Action ending in /GetSystemPolicies. It shares both
    ''' the "GetS" half and the "ystem" start with GetSystemProperties and GetSystemPermissions, so
    ''' the full second literal must be checked.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemPolicies(ByVal request As rs.GetSystemPoliciesRequest) As rs.GetSystemPoliciesResponse
    
    ''' <summary>
    ''' This member pairs with GetSystemPolicies on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemPolicies", ReplyAction:="*")>  _
    Function GetSystemPoliciesAsync(ByVal request As rs.GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of rs.GetSystemPoliciesResponse)
    
    ''' <summary>
    ''' The Action ends in /SetSystemPolicies ("SetS" &amp; "ystemPolicies").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetSystemPolicies(ByVal request As rs.SetSystemPoliciesRequest) As rs.SetSystemPoliciesResponse
    
    ''' <summary>
    ''' This is the Task form of SetSystemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetS"& _ 
        "ystemPolicies", ReplyAction:="*")>  _
    Function SetSystemPoliciesAsync(ByVal request As rs.SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of rs.SetSystemPoliciesResponse)
    
    ''' <summary>
    ''' "GetP" &amp; "olicies" gives an Action ending in /GetPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "olicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetPolicies(ByVal request As rs.GetPoliciesRequest) As rs.GetPoliciesResponse
    
    ''' <summary>
    ''' This member pairs with GetPolicies and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "olicies", ReplyAction:="*")>  _
    Function GetPoliciesAsync(ByVal request As rs.GetPoliciesRequest) As System.Threading.Tasks.Task(Of rs.GetPoliciesResponse)
    
    ''' <summary>
    ''' The Action ends in /SetPolicies ("SetP" &amp; "olicies"), one letter from GetPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetP"& _ 
        "olicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetPolicies(ByVal request As rs.SetPoliciesRequest) As rs.SetPoliciesResponse
    
    ''' <summary>
    ''' This is the awaitable twin of SetPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetP"& _ 
        "olicies", ReplyAction:="*")>  _
    Function SetPoliciesAsync(ByVal request As rs.SetPoliciesRequest) As System.Threading.Tasks.Task(Of rs.SetPoliciesResponse)
    
    ''' <summary>
    ''' "Inher" &amp; "itParentSecurity" gives an Action ending in /InheritParentSecurity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function InheritParentSecurity(ByVal request As rs.InheritParentSecurityRequest) As rs.InheritParentSecurityResponse
    
    ''' <summary>
    ''' This member pairs with InheritParentSecurity on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itParentSecurity", ReplyAction:="*")>  _
    Function InheritParentSecurityAsync(ByVal request As rs.InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of rs.InheritParentSecurityResponse)
    
    ''' <summary>
    ''' The Action ends in /GetSystemPermissions ("GetS" &amp; "ystemPermissions").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetSystemPermissions(ByVal request As rs.GetSystemPermissionsRequest) As rs.GetSystemPermissionsResponse
    
    ''' <summary>
    ''' This is the Task form of GetSystemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetS"& _ 
        "ystemPermissions", ReplyAction:="*")>  _
    Function GetSystemPermissionsAsync(ByVal request As rs.GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of rs.GetSystemPermissionsResponse)
    
    ''' <summary>
    ''' "GetP" &amp; "ermissions" gives an Action ending in /GetPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "ermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetPermissions(ByVal request As rs.GetPermissionsRequest) As rs.GetPermissionsResponse
    
    ''' <summary>
    ''' This member pairs with GetPermissions through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetP"& _ 
        "ermissions", ReplyAction:="*")>  _
    Function GetPermissionsAsync(ByVal request As rs.GetPermissionsRequest) As System.Threading.Tasks.Task(Of rs.GetPermissionsResponse)
    
    ''' <summary>
    ''' The Action ends in /LogonUser ("Logon" &amp; "User"). Like the others, it blocks the caller
    ''' until the reply or fault comes back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function LogonUser(ByVal request As rs.LogonUserRequest) As rs.LogonUserResponse
    
    ''' <summary>
    ''' This is the awaitable form of LogonUser.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logon"& _ 
        "User", ReplyAction:="*")>  _
    Function LogonUserAsync(ByVal request As rs.LogonUserRequest) As System.Threading.Tasks.Task(Of rs.LogonUserResponse)
    
    ''' <summary>
    ''' The Action ends in /Logoff. Its whole name sits in the first literal, and the second literal
    ''' adds no characters.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff"& _ 
        "", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function Logoff(ByVal request As rs.LogoffRequest) As rs.LogoffResponse
    
    ''' <summary>
    ''' This member pairs with Logoff on the same Action, so its literals must join to exactly the
    ''' same text as the blocking member's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Logoff"& _ 
        "", ReplyAction:="*")>  _
    Function LogoffAsync(ByVal request As rs.LogoffRequest) As System.Threading.Tasks.Task(Of rs.LogoffResponse)
    
    ''' <summary>
    ''' "Creat" &amp; "eModel" gives an Action ending in /CreateModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function CreateModel(ByVal request As rs.CreateModelRequest) As rs.CreateModelResponse
    
    ''' <summary>
    ''' This is the Task form of CreateModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Creat"& _ 
        "eModel", ReplyAction:="*")>  _
    Function CreateModelAsync(ByVal request As rs.CreateModelRequest) As System.Threading.Tasks.Task(Of rs.CreateModelResponse)
    
    ''' <summary>
    ''' The Action ends in /GetModelDefinition ("GetM" &amp; "odelDefinition").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelDefinition(ByVal request As rs.GetModelDefinitionRequest) As rs.GetModelDefinitionResponse
    
    ''' <summary>
    ''' This member pairs with GetModelDefinition and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelDefinition", ReplyAction:="*")>  _
    Function GetModelDefinitionAsync(ByVal request As rs.GetModelDefinitionRequest) As System.Threading.Tasks.Task(Of rs.GetModelDefinitionResponse)
    
    ''' <summary>
    ''' "SetM" &amp; "odelDefinition" gives an Action ending in /SetModelDefinition, one letter from
    ''' GetModelDefinition.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelDefinition(ByVal request As rs.SetModelDefinitionRequest) As rs.SetModelDefinitionResponse
    
    ''' <summary>
    ''' This is the awaitable twin of SetModelDefinition.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelDefinition", ReplyAction:="*")>  _
    Function SetModelDefinitionAsync(ByVal request As rs.SetModelDefinitionRequest) As System.Threading.Tasks.Task(Of rs.SetModelDefinitionResponse)
    
    ''' <summary>
    ''' The Action ends in /ListModelPerspectives ("ListM" &amp; "odelPerspectives").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelPerspectives(ByVal request As rs.ListModelPerspectivesRequest) As rs.ListModelPerspectivesResponse
    
    ''' <summary>
    ''' This member pairs with ListModelPerspectives on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelPerspectives", ReplyAction:="*")>  _
    Function ListModelPerspectivesAsync(ByVal request As rs.ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of rs.ListModelPerspectivesResponse)
    
    ''' <summary>
    ''' "GetU" &amp; "serModel" gives an Action ending in /GetUserModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetU"& _ 
        "serModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetUserModel(ByVal request As rs.GetUserModelRequest) As rs.GetUserModelResponse
    
    ''' <summary>
    ''' This is the Task form of GetUserModel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetU"& _ 
        "serModel", ReplyAction:="*")>  _
    Function GetUserModelAsync(ByVal request As rs.GetUserModelRequest) As System.Threading.Tasks.Task(Of rs.GetUserModelResponse)
    
    ''' <summary>
    ''' The Action ends in /ListModelItemChildren ("ListM" &amp; "odelItemChildren").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelItemChildren(ByVal request As rs.ListModelItemChildrenRequest) As rs.ListModelItemChildrenResponse
    
    ''' <summary>
    ''' This member pairs with ListModelItemChildren through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelItemChildren", ReplyAction:="*")>  _
    Function ListModelItemChildrenAsync(ByVal request As rs.ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of rs.ListModelItemChildrenResponse)
    
    ''' <summary>
    ''' "GetM" &amp; "odelItemPermissions" gives an Action ending in /GetModelItemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelItemPermissions(ByVal request As rs.GetModelItemPermissionsRequest) As rs.GetModelItemPermissionsResponse
    
    ''' <summary>
    ''' This is the awaitable form of GetModelItemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelItemPermissions", ReplyAction:="*")>  _
    Function GetModelItemPermissionsAsync(ByVal request As rs.GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of rs.GetModelItemPermissionsResponse)
    
    ''' <summary>
    ''' The Action ends in /GetModelItemPolicies ("GetM" &amp; "odelItemPolicies").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GetModelItemPolicies(ByVal request As rs.GetModelItemPoliciesRequest) As rs.GetModelItemPoliciesResponse
    
    ''' <summary>
    ''' This member pairs with GetModelItemPolicies on the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/GetM"& _ 
        "odelItemPolicies", ReplyAction:="*")>  _
    Function GetModelItemPoliciesAsync(ByVal request As rs.GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of rs.GetModelItemPoliciesResponse)
    
    ''' <summary>
    ''' "SetM" &amp; "odelItemPolicies" gives an Action ending in /SetModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelItemPolicies(ByVal request As rs.SetModelItemPoliciesRequest) As rs.SetModelItemPoliciesResponse
    
    ''' <summary>
    ''' This is the Task form of SetModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelItemPolicies", ReplyAction:="*")>  _
    Function SetModelItemPoliciesAsync(ByVal request As rs.SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of rs.SetModelItemPoliciesResponse)
    
    ''' <summary>
    ''' The Action ends in /InheritModelItemParentSecurity ("Inher" &amp;
    ''' "itModelItemParentSecurity"). It is a separate operation from InheritParentSecurity even
    ''' though both strings begin with the same literal.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function InheritModelItemParentSecurity(ByVal request As rs.InheritModelItemParentSecurityRequest) As rs.InheritModelItemParentSecurityResponse
    
    ''' <summary>
    ''' This member pairs with InheritModelItemParentSecurity and shares its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Inher"& _ 
        "itModelItemParentSecurity", ReplyAction:="*")>  _
    Function InheritModelItemParentSecurityAsync(ByVal request As rs.InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of rs.InheritModelItemParentSecurityResponse)
    
    ''' <summary>
    ''' "Remov" &amp; "eAllModelItemPolicies" gives an Action ending in /RemoveAllModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remov"& _ 
        "eAllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function RemoveAllModelItemPolicies(ByVal request As rs.RemoveAllModelItemPoliciesRequest) As rs.RemoveAllModelItemPoliciesResponse
    
    ''' <summary>
    ''' This is the awaitable twin of RemoveAllModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Remov"& _ 
        "eAllModelItemPolicies", ReplyAction:="*")>  _
    Function RemoveAllModelItemPoliciesAsync(ByVal request As rs.RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of rs.RemoveAllModelItemPoliciesResponse)
    
    ''' <summary>
    ''' The Action ends in /SetModelDrillthroughReports ("SetM" &amp; "odelDrillthroughReports").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function SetModelDrillthroughReports(ByVal request As rs.SetModelDrillthroughReportsRequest) As rs.SetModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' This member pairs with SetModelDrillthroughReports on the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/SetM"& _ 
        "odelDrillthroughReports", ReplyAction:="*")>  _
    Function SetModelDrillthroughReportsAsync(ByVal request As rs.SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of rs.SetModelDrillthroughReportsResponse)
    
    ''' <summary>
    ''' "ListM" &amp; "odelDrillthroughReports" gives an Action ending in
    ''' /ListModelDrillthroughReports.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function ListModelDrillthroughReports(ByVal request As rs.ListModelDrillthroughReportsRequest) As rs.ListModelDrillthroughReportsResponse
    
    ''' <summary>
    ''' This is the Task form of ListModelDrillthroughReports.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/ListM"& _ 
        "odelDrillthroughReports", ReplyAction:="*")>  _
    Function ListModelDrillthroughReportsAsync(ByVal request As rs.ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of rs.ListModelDrillthroughReportsResponse)
    
    ''' <summary>
    ''' The Action ends in /GenerateModel ("Gener" &amp; "ateModel").
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Gener"& _ 
        "ateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function GenerateModel(ByVal request As rs.GenerateModelRequest) As rs.GenerateModelResponse
    
    ''' <summary>
    ''' This member pairs with GenerateModel through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Gener"& _ 
        "ateModel", ReplyAction:="*")>  _
    Function GenerateModelAsync(ByVal request As rs.GenerateModelRequest) As System.Threading.Tasks.Task(Of rs.GenerateModelResponse)
    
    ''' <summary>
    ''' "Regen" &amp; "erateModel" gives an Action ending in /RegenerateModel. This is the last
    ''' blocking operation, and it carries the same serializer, fault and known-type attributes as
    ''' all the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regen"& _ 
        "erateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(DataSourceDefinitionOrReference)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RecurrencePattern)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ExpirationDefinition)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(ScheduleDefinitionOrReference))>  _
    Function RegenerateModel(ByVal request As rs.RegenerateModelRequest) As rs.RegenerateModelResponse
    
    ''' <summary>
    ''' This is the awaitable form of RegenerateModel and the last member of the contract. Its
    ''' Action must stay identical to RegenerateModel's for WCF to pair the two.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices/Regen"& _ 
        "erateModel", ReplyAction:="*")>  _
    Function RegenerateModelAsync(ByVal request As rs.RegenerateModelRequest) As System.Threading.Tasks.Task(Of rs.RegenerateModelResponse)
    
End Interface
