
''' <summary>
''' Client proxy for the ReportingService2005Soap contract, built on WCF's ClientBase so that every
''' call ends up on the base class's Channel. Each operation appears in up to four forms: a
''' request-based member that implements the interface and hands its request object to Channel
''' unchanged, and a parameter-based form. The parameter-based form fills a new request, calls the
''' interface member through a cast of Me, copies the response's output fields into ByRef arguments
''' and returns the response's ServerInfoHeader. Task-returning variants of both forms hand back the
''' whole response instead. The class holds no fields, so the only shared state is the ClientBase
''' endpoint and channel chosen at construction. Nothing here checks arguments or catches
''' exceptions, so faults and communication errors reach the caller directly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class ReportingService2005SoapClient
    Inherits System.ServiceModel.ClientBase(Of ReportingService2005Soap)
    Implements ReportingService2005Soap
    
#If NETFRAMEWORK Then
    ''' <summary>
    ''' Uses the base class's default construction, which looks up the client endpoint for this
    ''' contract in the application configuration. It is compiled only when NETFRAMEWORK is defined,
    ''' so builds for other targets must use the binding-and-address constructor further down.
    ''' ClientBase throws at construction if configuration does not yield a single usable endpoint
    ''' for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, so one contract can be pointed at several
    ''' configured endpoints by name. A name that matches no configured endpoint makes the base
    ''' constructor throw, before any call is attempted.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but replaces its address
    ''' with the given string, which the base class turns into an EndpointAddress. A string that
    ''' does not parse as a URI therefore fails here rather than at the first operation.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, except that the caller supplies a ready EndpointAddress. That
    ''' object can carry identity or address headers along with the URI, which a plain string
    ''' cannot.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
#End If
    
    ''' <summary>
    ''' The only constructor compiled on every target: binding and address come entirely from code
    ''' and no configuration file is read. Both objects go straight to the base class, which owns
    ''' the channel it builds from them. Once that channel faults, later calls through Channel keep
    ''' failing until a new client object is created, so a faulted instance is not reusable.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the interface's ListSecureMethods. Its class-level name carries a
    ''' prefix, so code holding the concrete class reaches it only by that long name, while code
    ''' holding a ReportingService2005Soap reference calls it as ListSecureMethods. Like the other
    ''' request-based members it adds nothing: the request goes to Channel and the response comes
    ''' back as is. ClientBase creates the channel on first access of Channel and opens it
    ''' implicitly if Open was never called.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListSecureMethods(ByVal request As ListSecureMethodsRequest) As ListSecureMethodsResponse Implements ReportingService2005Soap.ListSecureMethods
        Return MyBase.Channel.ListSecureMethods(request)
    End Function
    
    ''' <summary>
    ''' Convenience form with no inputs. The result array comes back through the ByRef argument, and
    ''' the return value is the response's ServerInfoHeader; the other parameter-based members
    ''' repeat this split between ByRef outputs and the returned header.
    ''' </summary>
    Public Function ListSecureMethods(<System.Runtime.InteropServices.OutAttribute()> ByRef ListSecureMethodsResult() As String) As ServerInfoHeader
        ' A fresh request object is made on every call and never kept, so two callers on different
        ' threads never share one request instance.
        Dim inValue As ListSecureMethodsRequest = New ListSecureMethodsRequest()
        ' The cast converts nothing; it only makes the call bind to the member marked Implements
        ' ReportingService2005Soap.ListSecureMethods, whose class-level name differs. Without it
        ' the call would bind by class-level names, where no ListSecureMethods overload accepts a
        ' request object.
        Dim retVal As ListSecureMethodsResponse = CType(Me,ReportingService2005Soap).ListSecureMethods(inValue)
        ' The output is assigned only after the call has returned. If the call throws, the
        ' caller's variable keeps whatever it held before, so it must not be read after an
        ' exception. The array handed back is the response's own reference, not a copy.
        ListSecureMethodsResult = retVal.ListSecureMethodsResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Task-based interface member; it returns the channel's task without awaiting it. The task
    ''' completes with the whole response, so the result array and ServerInfoHeader are read from
    ''' its properties instead of from ByRef arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSecureMethodsAsync(ByVal request As ListSecureMethodsRequest) As System.Threading.Tasks.Task(Of ListSecureMethodsResponse) Implements ReportingService2005Soap.ListSecureMethodsAsync
        Return MyBase.Channel.ListSecureMethodsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and goes through the interface member above. Awaiting, fault
    ''' handling and cancellation are all left to the caller, since the task is returned as soon as
    ''' the channel hands it over.
    ''' </summary>
    Public Function ListSecureMethodsAsync() As System.Threading.Tasks.Task(Of ListSecureMethodsResponse)
        Dim inValue As ListSecureMethodsRequest = New ListSecureMethodsRequest()
        Return CType(Me,ReportingService2005Soap).ListSecureMethodsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateBatch, again public only under a prefixed class name; the request
    ''' reaches Channel without any change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_CreateBatch(ByVal request As CreateBatchRequest) As CreateBatchResponse Implements ReportingService2005Soap.CreateBatch
        Return MyBase.Channel.CreateBatch(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and hands the returned identifier back through BatchID as the plain
    ''' string received. This class neither stores the identifier nor attaches it to later requests,
    ''' so a caller that needs it later must keep it itself.
    ''' </summary>
    Public Function CreateBatch(<System.Runtime.InteropServices.OutAttribute()> ByRef BatchID As String) As ServerInfoHeader
        Dim inValue As CreateBatchRequest = New CreateBatchRequest()
        Dim retVal As CreateBatchResponse = CType(Me,ReportingService2005Soap).CreateBatch(inValue)
        ' Assigned only on success; after an exception BatchID still holds the caller's previous
        ' value, for example Nothing if the variable was freshly declared.
        BatchID = retVal.BatchID
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateBatchAsync(ByVal request As CreateBatchRequest) As System.Threading.Tasks.Task(Of CreateBatchResponse) Implements ReportingService2005Soap.CreateBatchAsync
        Return MyBase.Channel.CreateBatchAsync(request)
    End Function
    
    ''' <summary>
    ''' The identifier is available only as the BatchID property of the completed response, since a
    ''' Task-returning method cannot fill a ByRef argument.
    ''' </summary>
    Public Function CreateBatchAsync() As System.Threading.Tasks.Task(Of CreateBatchResponse)
        Dim inValue As CreateBatchRequest = New CreateBatchRequest()
        Return CType(Me,ReportingService2005Soap).CreateBatchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CancelBatch under a prefixed class name; the class-level name CancelBatch
    ''' belongs to the header-taking overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_CancelBatch(ByVal request As CancelBatchRequest) As CancelBatchResponse Implements ReportingService2005Soap.CancelBatch
        Return MyBase.Channel.CancelBatch(request)
    End Function
    
    ''' <summary>
    ''' Places the caller's BatchHeader on the request and ignores every response field except
    ''' ServerInfoHeader. A Nothing header is placed on the request as given; nothing on the client
    ''' side checks it.
    ''' </summary>
    Public Function CancelBatch(ByVal BatchHeader As BatchHeader) As ServerInfoHeader
        Dim inValue As CancelBatchRequest = New CancelBatchRequest()
        inValue.BatchHeader = BatchHeader
        Dim retVal As CancelBatchResponse = CType(Me,ReportingService2005Soap).CancelBatch(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_CancelBatchAsync(ByVal request As CancelBatchRequest) As System.Threading.Tasks.Task(Of CancelBatchResponse) Implements ReportingService2005Soap.CancelBatchAsync
        Return MyBase.Channel.CancelBatchAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills only BatchHeader; since the response is returned whole, callers that need the
    ''' ServerInfoHeader read it from the completed task's result.
    ''' </summary>
    Public Function CancelBatchAsync(ByVal BatchHeader As BatchHeader) As System.Threading.Tasks.Task(Of CancelBatchResponse)
        Dim inValue As CancelBatchRequest = New CancelBatchRequest()
        inValue.BatchHeader = BatchHeader
        Return CType(Me,ReportingService2005Soap).CancelBatchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ExecuteBatch under a prefixed class name, forwarding the request to Channel
    ''' with no added logic.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ExecuteBatch(ByVal request As ExecuteBatchRequest) As ExecuteBatchResponse Implements ReportingService2005Soap.ExecuteBatch
        Return MyBase.Channel.ExecuteBatch(request)
    End Function
    
    ''' <summary>
    ''' Same shape as CancelBatch: one BatchHeader input copied by reference onto a new request, and
    ''' the ServerInfoHeader as the only output. With identical signatures the two can be swapped at
    ''' a call site without any compile error, so the method name is the only thing telling them
    ''' apart.
    ''' </summary>
    Public Function ExecuteBatch(ByVal BatchHeader As BatchHeader) As ServerInfoHeader
        Dim inValue As ExecuteBatchRequest = New ExecuteBatchRequest()
        inValue.BatchHeader = BatchHeader
        Dim retVal As ExecuteBatchResponse = CType(Me,ReportingService2005Soap).ExecuteBatch(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ExecuteBatchAsync(ByVal request As ExecuteBatchRequest) As System.Threading.Tasks.Task(Of ExecuteBatchResponse) Implements ReportingService2005Soap.ExecuteBatchAsync
        Return MyBase.Channel.ExecuteBatchAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task unawaited; the completed response carries the ServerInfoHeader
    ''' for callers that want it.
    ''' </summary>
    Public Function ExecuteBatchAsync(ByVal BatchHeader As BatchHeader) As System.Threading.Tasks.Task(Of ExecuteBatchResponse)
        Dim inValue As ExecuteBatchRequest = New ExecuteBatchRequest()
        inValue.BatchHeader = BatchHeader
        Return CType(Me,ReportingService2005Soap).ExecuteBatchAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Here the request-based member keeps the plain name GetSystemProperties, so it and the
    ''' parameter-based overload share one public name and overload resolution picks by argument
    ''' type: a GetSystemPropertiesRequest argument selects this one, a Property array the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemProperties(ByVal request As GetSystemPropertiesRequest) As GetSystemPropertiesResponse Implements ReportingService2005Soap.GetSystemProperties
        Return MyBase.Channel.GetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Sends the Property array as given and receives Values. The request holds a reference to the
    ''' caller's array rather than a copy. Values receives whatever array the response holds, with
    ''' no Nothing check.
    ''' </summary>
    Public Function GetSystemProperties(ByVal Properties() As [Property], <System.Runtime.InteropServices.OutAttribute()> ByRef Values() As [Property]) As ServerInfoHeader
        Dim inValue As GetSystemPropertiesRequest = New GetSystemPropertiesRequest()
        inValue.Properties = Properties
        Dim retVal As GetSystemPropertiesResponse = CType(Me,ReportingService2005Soap).GetSystemProperties(inValue)
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetSystemPropertiesAsync(ByVal request As GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of GetSystemPropertiesResponse) Implements ReportingService2005Soap.GetSystemPropertiesAsync
        Return MyBase.Channel.GetSystemPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form that takes only the Property array; Values has to be read from the completed
    ''' response. The request keeps the caller's array itself, so the array should stay untouched
    ''' until the task completes.
    ''' </summary>
    Public Function GetSystemPropertiesAsync(ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of GetSystemPropertiesResponse)
        Dim inValue As GetSystemPropertiesRequest = New GetSystemPropertiesRequest()
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).GetSystemPropertiesAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_SetSystemProperties(ByVal request As SetSystemPropertiesRequest) As SetSystemPropertiesResponse Implements ReportingService2005Soap.SetSystemProperties
        Return MyBase.Channel.SetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Sends the Property array and returns only the ServerInfoHeader. No other response field is
    ''' read, so success shows only as the call returning without an exception.
    ''' </summary>
    Public Function SetSystemProperties(ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As SetSystemPropertiesRequest = New SetSystemPropertiesRequest()
        inValue.Properties = Properties
        Dim retVal As SetSystemPropertiesResponse = CType(Me,ReportingService2005Soap).SetSystemProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_SetSystemPropertiesAsync(ByVal request As SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of SetSystemPropertiesResponse) Implements ReportingService2005Soap.SetSystemPropertiesAsync
        Return MyBase.Channel.SetSystemPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart; as with the other Task forms, no ByRef output exists and the whole
    ''' response is the result.
    ''' </summary>
    Public Function SetSystemPropertiesAsync(ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of SetSystemPropertiesResponse)
        Dim inValue As SetSystemPropertiesRequest = New SetSystemPropertiesRequest()
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).SetSystemPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based DeleteItem keeps the plain name, so DeleteItem(request) and DeleteItem(header,
    ''' item) are overloads resolved by argument types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItem(ByVal request As DeleteItemRequest) As DeleteItemResponse Implements ReportingService2005Soap.DeleteItem
        Return MyBase.Channel.DeleteItem(request)
    End Function
    
    ''' <summary>
    ''' Copies the BatchHeader and Item string onto the request verbatim. No trimming or normalising
    ''' happens here, so for example a trailing space in Item reaches the request unchanged.
    ''' </summary>
    Public Function DeleteItem(ByVal BatchHeader As BatchHeader, ByVal Item As String) As ServerInfoHeader
        Dim inValue As DeleteItemRequest = New DeleteItemRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Dim retVal As DeleteItemResponse = CType(Me,ReportingService2005Soap).DeleteItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItemAsync(ByVal request As DeleteItemRequest) As System.Threading.Tasks.Task(Of DeleteItemResponse) Implements ReportingService2005Soap.DeleteItemAsync
        Return MyBase.Channel.DeleteItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same two fields as the synchronous form and returns the unawaited task from the
    ''' interface member.
    ''' </summary>
    Public Function DeleteItemAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String) As System.Threading.Tasks.Task(Of DeleteItemResponse)
        Dim inValue As DeleteItemRequest = New DeleteItemRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).DeleteItemAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based MoveItem, a one-line hand-off to Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItem(ByVal request As MoveItemRequest) As MoveItemResponse Implements ReportingService2005Soap.MoveItem
        Return MyBase.Channel.MoveItem(request)
    End Function
    
    ''' <summary>
    ''' Item and Target are both strings, so passing them in the wrong order still compiles; here
    ''' Item fills the request's Item field and Target its Target field, in that order. Only the
    ''' ServerInfoHeader comes back.
    ''' </summary>
    Public Function MoveItem(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Target As String) As ServerInfoHeader
        Dim inValue As MoveItemRequest = New MoveItemRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Target = Target
        Dim retVal As MoveItemResponse = CType(Me,ReportingService2005Soap).MoveItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItemAsync(ByVal request As MoveItemRequest) As System.Threading.Tasks.Task(Of MoveItemResponse) Implements ReportingService2005Soap.MoveItemAsync
        Return MyBase.Channel.MoveItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Same three fields as the synchronous overload; the request holds the strings as given until
    ''' the channel sends it.
    ''' </summary>
    Public Function MoveItemAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Target As String) As System.Threading.Tasks.Task(Of MoveItemResponse)
        Dim inValue As MoveItemRequest = New MoveItemRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Target = Target
        Return CType(Me,ReportingService2005Soap).MoveItemAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListChildren keeps the plain name; it is the overload chosen when a
    ''' ListChildrenRequest is passed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildren(ByVal request As ListChildrenRequest) As ListChildrenResponse Implements ReportingService2005Soap.ListChildren
        Return MyBase.Channel.ListChildren(request)
    End Function
    
    ''' <summary>
    ''' Copies Item and the Recursive flag onto the request, then sets CatalogItems from the
    ''' response. For example ListChildren("/", True, items) sends Item "/" and Recursive True, and
    ''' afterwards items refers to the response's CatalogItems array, which may be Nothing since no
    ''' check is made.
    ''' </summary>
    Public Function ListChildren(ByVal Item As String, ByVal Recursive As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef CatalogItems() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListChildrenRequest = New ListChildrenRequest()
        inValue.Item = Item
        inValue.Recursive = Recursive
        Dim retVal As ListChildrenResponse = CType(Me,ReportingService2005Soap).ListChildren(inValue)
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildrenAsync(ByVal request As ListChildrenRequest) As System.Threading.Tasks.Task(Of ListChildrenResponse) Implements ReportingService2005Soap.ListChildrenAsync
        Return MyBase.Channel.ListChildrenAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs; CatalogItems is read from the completed response
    ''' object.
    ''' </summary>
    Public Function ListChildrenAsync(ByVal Item As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of ListChildrenResponse)
        Dim inValue As ListChildrenRequest = New ListChildrenRequest()
        inValue.Item = Item
        inValue.Recursive = Recursive
        Return CType(Me,ReportingService2005Soap).ListChildrenAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListDependentItems, forwarding unchanged; its async partner below carries a
    ''' prefixed class name while this one does not.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListDependentItems(ByVal request As ListDependentItemsRequest) As ListDependentItemsResponse Implements ReportingService2005Soap.ListDependentItems
        Return MyBase.Channel.ListDependentItems(request)
    End Function
    
    ''' <summary>
    ''' One string in, one CatalogItem array out. The array is copied only after a successful call,
    ''' so a caller's earlier array survives an exception untouched.
    ''' </summary>
    Public Function ListDependentItems(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CatalogItems() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListDependentItemsRequest = New ListDependentItemsRequest()
        inValue.Item = Item
        Dim retVal As ListDependentItemsResponse = CType(Me,ReportingService2005Soap).ListDependentItems(inValue)
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member, reached by its short name only through a
    ''' ReportingService2005Soap reference.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListDependentItemsAsync(ByVal request As ListDependentItemsRequest) As System.Threading.Tasks.Task(Of ListDependentItemsResponse) Implements ReportingService2005Soap.ListDependentItemsAsync
        Return MyBase.Channel.ListDependentItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills Item and returns the task from the prefixed interface member above by way of the cast.
    ''' </summary>
    Public Function ListDependentItemsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of ListDependentItemsResponse)
        Dim inValue As ListDependentItemsRequest = New ListDependentItemsRequest()
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).ListDependentItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetProperties; the request object already holds the ItemNamespaceHeader, Item
    ''' and Properties that the overload below sets individually.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetProperties(ByVal request As GetPropertiesRequest) As GetPropertiesResponse Implements ReportingService2005Soap.GetProperties
        Return MyBase.Channel.GetProperties(request)
    End Function
    
    ''' <summary>
    ''' The only operation here that takes an ItemNamespaceHeader. It goes onto the request with
    ''' Item and the Properties array, each copied by reference, and Values is copied back from the
    ''' response once the call returns.
    ''' </summary>
    Public Function GetProperties(ByVal ItemNamespaceHeader As ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As [Property], <System.Runtime.InteropServices.OutAttribute()> ByRef Values() As [Property]) As ServerInfoHeader
        Dim inValue As GetPropertiesRequest = New GetPropertiesRequest()
        inValue.ItemNamespaceHeader = ItemNamespaceHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Dim retVal As GetPropertiesResponse = CType(Me,ReportingService2005Soap).GetProperties(inValue)
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPropertiesAsync(ByVal request As GetPropertiesRequest) As System.Threading.Tasks.Task(Of GetPropertiesResponse) Implements ReportingService2005Soap.GetPropertiesAsync
        Return MyBase.Channel.GetPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form taking the same three inputs; Values is available only through the completed
    ''' response.
    ''' </summary>
    Public Function GetPropertiesAsync(ByVal ItemNamespaceHeader As ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of GetPropertiesResponse)
        Dim inValue As GetPropertiesRequest = New GetPropertiesRequest()
        inValue.ItemNamespaceHeader = ItemNamespaceHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).GetPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetProperties, handed to Channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetProperties(ByVal request As SetPropertiesRequest) As SetPropertiesResponse Implements ReportingService2005Soap.SetProperties
        Return MyBase.Channel.SetProperties(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Item and the Property array; only the ServerInfoHeader is returned. An
    ''' empty Properties array is sent as an empty array and Nothing as Nothing, since nothing here
    ''' tells the two apart.
    ''' </summary>
    Public Function SetProperties(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As SetPropertiesRequest = New SetPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Dim retVal As SetPropertiesResponse = CType(Me,ReportingService2005Soap).SetProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPropertiesAsync(ByVal request As SetPropertiesRequest) As System.Threading.Tasks.Task(Of SetPropertiesResponse) Implements ReportingService2005Soap.SetPropertiesAsync
        Return MyBase.Channel.SetPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Same inputs as the synchronous form. The Property array is referenced by the request, so it
    ''' should not be changed until the task finishes.
    ''' </summary>
    Public Function SetPropertiesAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of SetPropertiesResponse)
        Dim inValue As SetPropertiesRequest = New SetPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).SetPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetItemType keeps the plain name; its async partner uses a prefix.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemType(ByVal request As GetItemTypeRequest) As GetItemTypeResponse Implements ReportingService2005Soap.GetItemType
        Return MyBase.Channel.GetItemType(request)
    End Function
    
    ''' <summary>
    ''' [Type] is bracketed because Type is a reserved word in Visual Basic. The output is an
    ''' ItemTypeEnum, which is a value type, so after an exception the caller's variable keeps its
    ''' earlier value, for example the enum's zero member if it was never assigned.
    ''' </summary>
    Public Function GetItemType(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef [Type] As ItemTypeEnum) As ServerInfoHeader
        Dim inValue As GetItemTypeRequest = New GetItemTypeRequest()
        inValue.Item = Item
        Dim retVal As GetItemTypeResponse = CType(Me,ReportingService2005Soap).GetItemType(inValue)
        [Type] = retVal.Type
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetItemType; the short name GetItemTypeAsync on the
    ''' class means the string overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetItemTypeAsync(ByVal request As GetItemTypeRequest) As System.Threading.Tasks.Task(Of GetItemTypeResponse) Implements ReportingService2005Soap.GetItemTypeAsync
        Return MyBase.Channel.GetItemTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Item only; the ItemTypeEnum is read from the Type property of the completed response.
    ''' </summary>
    Public Function GetItemTypeAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of GetItemTypeResponse)
        Dim inValue As GetItemTypeRequest = New GetItemTypeRequest()
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).GetItemTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateFolder, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolder(ByVal request As CreateFolderRequest) As CreateFolderResponse Implements ReportingService2005Soap.CreateFolder
        Return MyBase.Channel.CreateFolder(request)
    End Function
    
    ''' <summary>
    ''' Copies four inputs onto the request: BatchHeader, the Folder and Parent strings, and the
    ''' optional Property array. Folder and Parent are both strings, so a swapped pair still
    ''' compiles.
    ''' </summary>
    Public Function CreateFolder(ByVal BatchHeader As BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateFolderRequest = New CreateFolderRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Folder = Folder
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As CreateFolderResponse = CType(Me,ReportingService2005Soap).CreateFolder(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolderAsync(ByVal request As CreateFolderRequest) As System.Threading.Tasks.Task(Of CreateFolderResponse) Implements ReportingService2005Soap.CreateFolderAsync
        Return MyBase.Channel.CreateFolderAsync(request)
    End Function
    
    ''' <summary>
    ''' Same four fields as the synchronous overload; the ServerInfoHeader is read from the
    ''' completed response if needed.
    ''' </summary>
    Public Function CreateFolderAsync(ByVal BatchHeader As BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateFolderResponse)
        Dim inValue As CreateFolderRequest = New CreateFolderRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Folder = Folder
        inValue.Parent = Parent
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateFolderAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateReport, forwarded to Channel with no processing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReport(ByVal request As CreateReportRequest) As CreateReportResponse Implements ReportingService2005Soap.CreateReport
        Return MyBase.Channel.CreateReport(request)
    End Function
    
    ''' <summary>
    ''' Definition is a raw byte array sent as is: it is not read, encoded or size-checked here, so
    ''' a zero-length array and Nothing both reach the request unchanged. Overwrite is copied as
    ''' given, and Warnings is filled from the response only after the call succeeds.
    ''' </summary>
    Public Function CreateReport(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As [Property], <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateReportRequest = New CreateReportRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        ' All six inputs are in place before this call, since the request is sent only through
        ' this line; reordering the assignments above changes nothing, but moving one below this
        ' line would leave that field unset.
        Dim retVal As CreateReportResponse = CType(Me,ReportingService2005Soap).CreateReport(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportAsync(ByVal request As CreateReportRequest) As System.Threading.Tasks.Task(Of CreateReportResponse) Implements ReportingService2005Soap.CreateReportAsync
        Return MyBase.Channel.CreateReportAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same six inputs; Warnings, if any, is read from the completed response
    ''' instead of a ByRef argument.
    ''' </summary>
    Public Function CreateReportAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateReportResponse)
        Dim inValue As CreateReportRequest = New CreateReportRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateReportAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetReportDefinition keeps the plain name; the prefixed name belongs to its
    ''' async member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportDefinition(ByVal request As GetReportDefinitionRequest) As GetReportDefinitionResponse Implements ReportingService2005Soap.GetReportDefinition
        Return MyBase.Channel.GetReportDefinition(request)
    End Function
    
    ''' <summary>
    ''' Sends the Report string and returns the definition bytes through Definition, assigned from
    ''' the response's array reference without a copy or Nothing check.
    ''' </summary>
    Public Function GetReportDefinition(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetReportDefinitionRequest = New GetReportDefinitionRequest()
        inValue.Report = Report
        Dim retVal As GetReportDefinitionResponse = CType(Me,ReportingService2005Soap).GetReportDefinition(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member, callable by the short name only through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetReportDefinitionAsync(ByVal request As GetReportDefinitionRequest) As System.Threading.Tasks.Task(Of GetReportDefinitionResponse) Implements ReportingService2005Soap.GetReportDefinitionAsync
        Return MyBase.Channel.GetReportDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Report only; the bytes are read from the Definition property of the completed response.
    ''' </summary>
    Public Function GetReportDefinitionAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of GetReportDefinitionResponse)
        Dim inValue As GetReportDefinitionRequest = New GetReportDefinitionRequest()
        inValue.Report = Report
        Return CType(Me,ReportingService2005Soap).GetReportDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetReportDefinition, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportDefinition(ByVal request As SetReportDefinitionRequest) As SetReportDefinitionResponse Implements ReportingService2005Soap.SetReportDefinition
        Return MyBase.Channel.SetReportDefinition(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Report and the byte array, then copies Warnings back. The byte array is
    ''' referenced by the request, not cloned.
    ''' </summary>
    Public Function SetReportDefinition(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As SetReportDefinitionRequest = New SetReportDefinitionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Definition = Definition
        Dim retVal As SetReportDefinitionResponse = CType(Me,ReportingService2005Soap).SetReportDefinition(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportDefinitionAsync(ByVal request As SetReportDefinitionRequest) As System.Threading.Tasks.Task(Of SetReportDefinitionResponse) Implements ReportingService2005Soap.SetReportDefinitionAsync
        Return MyBase.Channel.SetReportDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs; Warnings comes with the completed response.
    ''' </summary>
    Public Function SetReportDefinitionAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Definition() As Byte) As System.Threading.Tasks.Task(Of SetReportDefinitionResponse)
        Dim inValue As SetReportDefinitionRequest = New SetReportDefinitionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Definition = Definition
        Return CType(Me,ReportingService2005Soap).SetReportDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateResource, a direct hand-off to Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateResource(ByVal request As CreateResourceRequest) As CreateResourceResponse Implements ReportingService2005Soap.CreateResource
        Return MyBase.Channel.CreateResource(request)
    End Function
    
    ''' <summary>
    ''' Seven inputs go onto the request field by field. MimeType is a separate string from Contents
    ''' and nothing ties the two together here, so a mismatched pair is sent exactly as given.
    ''' Overwrite is a plain Boolean copied unchanged.
    ''' </summary>
    Public Function CreateResource(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateResourceRequest = New CreateResourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        inValue.Properties = Properties
        Dim retVal As CreateResourceResponse = CType(Me,ReportingService2005Soap).CreateResource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateResourceAsync(ByVal request As CreateResourceRequest) As System.Threading.Tasks.Task(Of CreateResourceResponse) Implements ReportingService2005Soap.CreateResourceAsync
        Return MyBase.Channel.CreateResourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Same seven inputs as the synchronous form. Contents stays referenced by the request, so the
    ''' caller should leave that array alone until the task completes.
    ''' </summary>
    Public Function CreateResourceAsync(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateResourceResponse)
        Dim inValue As CreateResourceRequest = New CreateResourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateResourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetResourceContents, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetResourceContents(ByVal request As SetResourceContentsRequest) As SetResourceContentsResponse Implements ReportingService2005Soap.SetResourceContents
        Return MyBase.Channel.SetResourceContents(request)
    End Function
    
    ''' <summary>
    ''' Replaces content by sending BatchHeader, Resource, the bytes and MimeType; only the
    ''' ServerInfoHeader is returned.
    ''' </summary>
    Public Function SetResourceContents(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String) As ServerInfoHeader
        Dim inValue As SetResourceContentsRequest = New SetResourceContentsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        Dim retVal As SetResourceContentsResponse = CType(Me,ReportingService2005Soap).SetResourceContents(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetResourceContentsAsync(ByVal request As SetResourceContentsRequest) As System.Threading.Tasks.Task(Of SetResourceContentsResponse) Implements ReportingService2005Soap.SetResourceContentsAsync
        Return MyBase.Channel.SetResourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs; there is no output beyond the response object itself.
    ''' </summary>
    Public Function SetResourceContentsAsync(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String) As System.Threading.Tasks.Task(Of SetResourceContentsResponse)
        Dim inValue As SetResourceContentsRequest = New SetResourceContentsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Resource = Resource
        inValue.Contents = Contents
        inValue.MimeType = MimeType
        Return CType(Me,ReportingService2005Soap).SetResourceContentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetResourceContents, forwarded without processing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetResourceContents(ByVal request As GetResourceContentsRequest) As GetResourceContentsResponse Implements ReportingService2005Soap.GetResourceContents
        Return MyBase.Channel.GetResourceContents(request)
    End Function
    
    ''' <summary>
    ''' Two outputs, Contents and MimeType, are assigned one after the other from the same response.
    ''' Both happen after the call returns, so an exception leaves both caller variables as they
    ''' were.
    ''' </summary>
    Public Function GetResourceContents(ByVal Resource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Contents() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As ServerInfoHeader
        Dim inValue As GetResourceContentsRequest = New GetResourceContentsRequest()
        inValue.Resource = Resource
        Dim retVal As GetResourceContentsResponse = CType(Me,ReportingService2005Soap).GetResourceContents(inValue)
        Contents = retVal.Contents
        MimeType = retVal.MimeType
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' No parameter-based async overload exists for this operation, and this member lacks the
    ''' EditorBrowsable(Advanced) mark the others carry, so it stays visible in completion lists.
    ''' Callers build a GetResourceContentsRequest, set Resource themselves and read Contents and
    ''' MimeType from the completed response.
    ''' </summary>
    Public Function GetResourceContentsAsync(ByVal request As GetResourceContentsRequest) As System.Threading.Tasks.Task(Of GetResourceContentsResponse) Implements ReportingService2005Soap.GetResourceContentsAsync
        Return MyBase.Channel.GetResourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based GetReportParameters, forwarded to Channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportParameters(ByVal request As GetReportParametersRequest) As GetReportParametersResponse Implements ReportingService2005Soap.GetReportParameters
        Return MyBase.Channel.GetReportParameters(request)
    End Function
    
    ''' <summary>
    ''' Five inputs go onto the request: the Report and HistoryID strings, the ForRendering flag,
    ''' and the Values and Credentials arrays, the arrays by reference. Parameters is copied back
    ''' from the response after the call returns. Nothing here checks whether the HistoryID or the
    ''' arrays are Nothing.
    ''' </summary>
    Public Function GetReportParameters(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As ParameterValue, ByVal Credentials() As DataSourceCredentials, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As ReportParameter) As ServerInfoHeader
        Dim inValue As GetReportParametersRequest = New GetReportParametersRequest()
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        inValue.ForRendering = ForRendering
        inValue.Values = Values
        inValue.Credentials = Credentials
        Dim retVal As GetReportParametersResponse = CType(Me,ReportingService2005Soap).GetReportParameters(inValue)
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportParametersAsync(ByVal request As GetReportParametersRequest) As System.Threading.Tasks.Task(Of GetReportParametersResponse) Implements ReportingService2005Soap.GetReportParametersAsync
        Return MyBase.Channel.GetReportParametersAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same five inputs; Parameters is read from the completed response.
    ''' </summary>
    Public Function GetReportParametersAsync(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As ParameterValue, ByVal Credentials() As DataSourceCredentials) As System.Threading.Tasks.Task(Of GetReportParametersResponse)
        Dim inValue As GetReportParametersRequest = New GetReportParametersRequest()
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        inValue.ForRendering = ForRendering
        inValue.Values = Values
        inValue.Credentials = Credentials
        Return CType(Me,ReportingService2005Soap).GetReportParametersAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetReportParameters, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportParameters(ByVal request As SetReportParametersRequest) As SetReportParametersResponse Implements ReportingService2005Soap.SetReportParameters
        Return MyBase.Channel.SetReportParameters(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Report and a ReportParameter array, the same element type that
    ''' GetReportParameters hands back, so an array read there can be passed here directly. Only the
    ''' ServerInfoHeader returns.
    ''' </summary>
    Public Function SetReportParameters(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parameters() As ReportParameter) As ServerInfoHeader
        Dim inValue As SetReportParametersRequest = New SetReportParametersRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parameters = Parameters
        Dim retVal As SetReportParametersResponse = CType(Me,ReportingService2005Soap).SetReportParameters(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportParametersAsync(ByVal request As SetReportParametersRequest) As System.Threading.Tasks.Task(Of SetReportParametersResponse) Implements ReportingService2005Soap.SetReportParametersAsync
        Return MyBase.Channel.SetReportParametersAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs, returning the unawaited task.
    ''' </summary>
    Public Function SetReportParametersAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parameters() As ReportParameter) As System.Threading.Tasks.Task(Of SetReportParametersResponse)
        Dim inValue As SetReportParametersRequest = New SetReportParametersRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parameters = Parameters
        Return CType(Me,ReportingService2005Soap).SetReportParametersAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateLinkedReport, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedReport(ByVal request As CreateLinkedReportRequest) As CreateLinkedReportResponse Implements ReportingService2005Soap.CreateLinkedReport
        Return MyBase.Channel.CreateLinkedReport(request)
    End Function
    
    ''' <summary>
    ''' Report, Parent and Link are three adjacent strings, so argument order matters and the
    ''' compiler cannot catch a swap; they fill the request fields of the same names in that order,
    ''' followed by the Property array.
    ''' </summary>
    Public Function CreateLinkedReport(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateLinkedReportRequest = New CreateLinkedReportRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Link = Link
        inValue.Properties = Properties
        Dim retVal As CreateLinkedReportResponse = CType(Me,ReportingService2005Soap).CreateLinkedReport(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedReportAsync(ByVal request As CreateLinkedReportRequest) As System.Threading.Tasks.Task(Of CreateLinkedReportResponse) Implements ReportingService2005Soap.CreateLinkedReportAsync
        Return MyBase.Channel.CreateLinkedReportAsync(request)
    End Function
    
    ''' <summary>
    ''' Same five inputs as the synchronous overload, with the whole response as the task's result.
    ''' </summary>
    Public Function CreateLinkedReportAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateLinkedReportResponse)
        Dim inValue As CreateLinkedReportRequest = New CreateLinkedReportRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Parent = Parent
        inValue.Link = Link
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateLinkedReportAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetReportLink keeps the plain name; the async member uses a prefix.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportLink(ByVal request As GetReportLinkRequest) As GetReportLinkResponse Implements ReportingService2005Soap.GetReportLink
        Return MyBase.Channel.GetReportLink(request)
    End Function
    
    ''' <summary>
    ''' Sends Report and returns the Link string through the ByRef argument, assigned only after
    ''' success.
    ''' </summary>
    Public Function GetReportLink(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Link As String) As ServerInfoHeader
        Dim inValue As GetReportLinkRequest = New GetReportLinkRequest()
        inValue.Report = Report
        Dim retVal As GetReportLinkResponse = CType(Me,ReportingService2005Soap).GetReportLink(inValue)
        Link = retVal.Link
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member; its short name on the class belongs to the string overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetReportLinkAsync(ByVal request As GetReportLinkRequest) As System.Threading.Tasks.Task(Of GetReportLinkResponse) Implements ReportingService2005Soap.GetReportLinkAsync
        Return MyBase.Channel.GetReportLinkAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Report only; Link is read from the completed response.
    ''' </summary>
    Public Function GetReportLinkAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of GetReportLinkResponse)
        Dim inValue As GetReportLinkRequest = New GetReportLinkRequest()
        inValue.Report = Report
        Return CType(Me,ReportingService2005Soap).GetReportLinkAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetReportLink, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportLink(ByVal request As SetReportLinkRequest) As SetReportLinkResponse Implements ReportingService2005Soap.SetReportLink
        Return MyBase.Channel.SetReportLink(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Report and Link; both strings are placed on the request as given, with no
    ''' comparison between them.
    ''' </summary>
    Public Function SetReportLink(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Link As String) As ServerInfoHeader
        Dim inValue As SetReportLinkRequest = New SetReportLinkRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Link = Link
        Dim retVal As SetReportLinkResponse = CType(Me,ReportingService2005Soap).SetReportLink(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportLinkAsync(ByVal request As SetReportLinkRequest) As System.Threading.Tasks.Task(Of SetReportLinkResponse) Implements ReportingService2005Soap.SetReportLinkAsync
        Return MyBase.Channel.SetReportLinkAsync(request)
    End Function
    
    ''' <summary>
    ''' Same three fields as the synchronous form; the ServerInfoHeader is available on the
    ''' completed response.
    ''' </summary>
    Public Function SetReportLinkAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Link As String) As System.Threading.Tasks.Task(Of SetReportLinkResponse)
        Dim inValue As SetReportLinkRequest = New SetReportLinkRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.Link = Link
        Return CType(Me,ReportingService2005Soap).SetReportLinkAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetRenderResource, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRenderResource(ByVal request As GetRenderResourceRequest) As GetRenderResourceResponse Implements ReportingService2005Soap.GetRenderResource
        Return MyBase.Channel.GetRenderResource(request)
    End Function
    
    ''' <summary>
    ''' Takes no item string, only the Format and DeviceInfo strings. The resource bytes and their
    ''' MimeType come back as two separate outputs, both assigned after the call returns.
    ''' </summary>
    Public Function GetRenderResource(ByVal Format As String, ByVal DeviceInfo As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Result() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As ServerInfoHeader
        Dim inValue As GetRenderResourceRequest = New GetRenderResourceRequest()
        inValue.Format = Format
        inValue.DeviceInfo = DeviceInfo
        Dim retVal As GetRenderResourceResponse = CType(Me,ReportingService2005Soap).GetRenderResource(inValue)
        Result = retVal.Result
        MimeType = retVal.MimeType
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' No parameter-based async overload exists, and this member has no EditorBrowsable(Advanced)
    ''' mark, so callers use it directly with a request whose Format and DeviceInfo they set
    ''' themselves.
    ''' </summary>
    Public Function GetRenderResourceAsync(ByVal request As GetRenderResourceRequest) As System.Threading.Tasks.Task(Of GetRenderResourceResponse) Implements ReportingService2005Soap.GetRenderResourceAsync
        Return MyBase.Channel.GetRenderResourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetExecutionOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptions(ByVal request As SetExecutionOptionsRequest) As SetExecutionOptionsResponse Implements ReportingService2005Soap.SetExecutionOptions
        Return MyBase.Channel.SetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' ExecutionSetting is an enum value copied as is, and Item is a ScheduleDefinitionOrReference
    ''' object placed on the request as given, including Nothing. Only the ServerInfoHeader is
    ''' returned.
    ''' </summary>
    Public Function SetExecutionOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As SetExecutionOptionsRequest = New SetExecutionOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExecutionSetting = ExecutionSetting
        inValue.Item = Item
        Dim retVal As SetExecutionOptionsResponse = CType(Me,ReportingService2005Soap).SetExecutionOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptionsAsync(ByVal request As SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of SetExecutionOptionsResponse) Implements ReportingService2005Soap.SetExecutionOptionsAsync
        Return MyBase.Channel.SetExecutionOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs; the request keeps a reference to the Item object until
    ''' the channel sends it.
    ''' </summary>
    Public Function SetExecutionOptionsAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of SetExecutionOptionsResponse)
        Dim inValue As SetExecutionOptionsRequest = New SetExecutionOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExecutionSetting = ExecutionSetting
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).SetExecutionOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetExecutionOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExecutionOptions(ByVal request As GetExecutionOptionsRequest) As GetExecutionOptionsResponse Implements ReportingService2005Soap.GetExecutionOptions
        Return MyBase.Channel.GetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' Two outputs, the ExecutionSettingEnum and the ScheduleDefinitionOrReference, are assigned in
    ''' that order from one response. On an exception neither is touched, so the enum keeps its
    ''' prior value rather than being reset.
    ''' </summary>
    Public Function GetExecutionOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExecutionSetting As ExecutionSettingEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As GetExecutionOptionsRequest = New GetExecutionOptionsRequest()
        inValue.Report = Report
        Dim retVal As GetExecutionOptionsResponse = CType(Me,ReportingService2005Soap).GetExecutionOptions(inValue)
        ExecutionSetting = retVal.ExecutionSetting
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation and, unlike its neighbours, not marked
    ''' EditorBrowsable(Advanced). Callers create a GetExecutionOptionsRequest, set Report, and read
    ''' both outputs from the completed response.
    ''' </summary>
    Public Function GetExecutionOptionsAsync(ByVal request As GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of GetExecutionOptionsResponse) Implements ReportingService2005Soap.GetExecutionOptionsAsync
        Return MyBase.Channel.GetExecutionOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetCacheOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptions(ByVal request As SetCacheOptionsRequest) As SetCacheOptionsResponse Implements ReportingService2005Soap.SetCacheOptions
        Return MyBase.Channel.SetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' CacheReport is a Boolean and Item an ExpirationDefinition object, both copied onto the
    ''' request alongside BatchHeader and Report. A call such as SetCacheOptions(header, r, False,
    ''' Nothing) sends CacheReport False and Item Nothing without any client-side check that the two
    ''' agree.
    ''' </summary>
    Public Function SetCacheOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As ExpirationDefinition) As ServerInfoHeader
        Dim inValue As SetCacheOptionsRequest = New SetCacheOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.CacheReport = CacheReport
        inValue.Item = Item
        Dim retVal As SetCacheOptionsResponse = CType(Me,ReportingService2005Soap).SetCacheOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptionsAsync(ByVal request As SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of SetCacheOptionsResponse) Implements ReportingService2005Soap.SetCacheOptionsAsync
        Return MyBase.Channel.SetCacheOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs, returning the unawaited task.
    ''' </summary>
    Public Function SetCacheOptionsAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As ExpirationDefinition) As System.Threading.Tasks.Task(Of SetCacheOptionsResponse)
        Dim inValue As SetCacheOptionsRequest = New SetCacheOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.CacheReport = CacheReport
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).SetCacheOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetCacheOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCacheOptions(ByVal request As GetCacheOptionsRequest) As GetCacheOptionsResponse Implements ReportingService2005Soap.GetCacheOptions
        Return MyBase.Channel.GetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' Returns the CacheReport flag and the ExpirationDefinition through ByRef arguments. A caller
    ''' that started with CacheReport True keeps True after an exception, so that value says nothing
    ''' about the server.
    ''' </summary>
    Public Function GetCacheOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CacheReport As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As ExpirationDefinition) As ServerInfoHeader
        Dim inValue As GetCacheOptionsRequest = New GetCacheOptionsRequest()
        inValue.Report = Report
        Dim retVal As GetCacheOptionsResponse = CType(Me,ReportingService2005Soap).GetCacheOptions(inValue)
        CacheReport = retVal.CacheReport
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for GetCacheOptions, left visible to the editor; callers build the
    ''' request and read CacheReport and Item from the completed response.
    ''' </summary>
    Public Function GetCacheOptionsAsync(ByVal request As GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of GetCacheOptionsResponse) Implements ReportingService2005Soap.GetCacheOptionsAsync
        Return MyBase.Channel.GetCacheOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based UpdateReportExecutionSnapshot, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateReportExecutionSnapshot(ByVal request As UpdateReportExecutionSnapshotRequest) As UpdateReportExecutionSnapshotResponse Implements ReportingService2005Soap.UpdateReportExecutionSnapshot
        Return MyBase.Channel.UpdateReportExecutionSnapshot(request)
    End Function
    
    ''' <summary>
    ''' Sends only BatchHeader and Report; the ServerInfoHeader is the sole result, so completion
    ''' without an exception is the only sign of success.
    ''' </summary>
    Public Function UpdateReportExecutionSnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String) As ServerInfoHeader
        Dim inValue As UpdateReportExecutionSnapshotRequest = New UpdateReportExecutionSnapshotRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As UpdateReportExecutionSnapshotResponse = CType(Me,ReportingService2005Soap).UpdateReportExecutionSnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateReportExecutionSnapshotAsync(ByVal request As UpdateReportExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of UpdateReportExecutionSnapshotResponse) Implements ReportingService2005Soap.UpdateReportExecutionSnapshotAsync
        Return MyBase.Channel.UpdateReportExecutionSnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function UpdateReportExecutionSnapshotAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String) As System.Threading.Tasks.Task(Of UpdateReportExecutionSnapshotResponse)
        Dim inValue As UpdateReportExecutionSnapshotRequest = New UpdateReportExecutionSnapshotRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Return CType(Me,ReportingService2005Soap).UpdateReportExecutionSnapshotAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based FlushCache, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCache(ByVal request As FlushCacheRequest) As FlushCacheResponse Implements ReportingService2005Soap.FlushCache
        Return MyBase.Channel.FlushCache(request)
    End Function
    
    ''' <summary>
    ''' Same two inputs as UpdateReportExecutionSnapshot, BatchHeader and Report, and the same
    ''' ServerInfoHeader-only result, so the two signatures are interchangeable at compile time.
    ''' </summary>
    Public Function FlushCache(ByVal BatchHeader As BatchHeader, ByVal Report As String) As ServerInfoHeader
        Dim inValue As FlushCacheRequest = New FlushCacheRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As FlushCacheResponse = CType(Me,ReportingService2005Soap).FlushCache(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCacheAsync(ByVal request As FlushCacheRequest) As System.Threading.Tasks.Task(Of FlushCacheResponse) Implements ReportingService2005Soap.FlushCacheAsync
        Return MyBase.Channel.FlushCacheAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form; fills BatchHeader and Report and returns the task from the interface member.
    ''' </summary>
    Public Function FlushCacheAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String) As System.Threading.Tasks.Task(Of FlushCacheResponse)
        Dim inValue As FlushCacheRequest = New FlushCacheRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Return CType(Me,ReportingService2005Soap).FlushCacheAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListJobs under a prefixed class name, forwarding the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListJobs(ByVal request As ListJobsRequest) As ListJobsResponse Implements ReportingService2005Soap.ListJobs
        Return MyBase.Channel.ListJobs(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and returns the Job array through Jobs. Each call asks afresh;
    ''' nothing is cached between calls.
    ''' </summary>
    Public Function ListJobs(<System.Runtime.InteropServices.OutAttribute()> ByRef Jobs() As Job) As ServerInfoHeader
        Dim inValue As ListJobsRequest = New ListJobsRequest()
        Dim retVal As ListJobsResponse = CType(Me,ReportingService2005Soap).ListJobs(inValue)
        Jobs = retVal.Jobs
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListJobsAsync(ByVal request As ListJobsRequest) As System.Threading.Tasks.Task(Of ListJobsResponse) Implements ReportingService2005Soap.ListJobsAsync
        Return MyBase.Channel.ListJobsAsync(request)
    End Function
    
    ''' <summary>
    ''' Creates the empty request and returns the unawaited task; Jobs is read from the completed
    ''' response.
    ''' </summary>
    Public Function ListJobsAsync() As System.Threading.Tasks.Task(Of ListJobsResponse)
        Dim inValue As ListJobsRequest = New ListJobsRequest()
        Return CType(Me,ReportingService2005Soap).ListJobsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CancelJob keeps the plain name; its async member is the prefixed one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CancelJob(ByVal request As CancelJobRequest) As CancelJobResponse Implements ReportingService2005Soap.CancelJob
        Return MyBase.Channel.CancelJob(request)
    End Function
    
    ''' <summary>
    ''' CancelJobResult is a Boolean assigned only after a successful call. A caller that
    ''' initialises it to False and then catches an exception still sees False, which is not an
    ''' answer from the server.
    ''' </summary>
    Public Function CancelJob(ByVal JobID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CancelJobResult As Boolean) As ServerInfoHeader
        Dim inValue As CancelJobRequest = New CancelJobRequest()
        inValue.JobID = JobID
        Dim retVal As CancelJobResponse = CType(Me,ReportingService2005Soap).CancelJob(inValue)
        CancelJobResult = retVal.CancelJobResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for CancelJob.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_CancelJobAsync(ByVal request As CancelJobRequest) As System.Threading.Tasks.Task(Of CancelJobResponse) Implements ReportingService2005Soap.CancelJobAsync
        Return MyBase.Channel.CancelJobAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets JobID only; the Boolean result is read from the CancelJobResult property of the
    ''' completed response.
    ''' </summary>
    Public Function CancelJobAsync(ByVal JobID As String) As System.Threading.Tasks.Task(Of CancelJobResponse)
        Dim inValue As CancelJobRequest = New CancelJobRequest()
        inValue.JobID = JobID
        Return CType(Me,ReportingService2005Soap).CancelJobAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateDataSource, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSource(ByVal request As CreateDataSourceRequest) As CreateDataSourceResponse Implements ReportingService2005Soap.CreateDataSource
        Return MyBase.Channel.CreateDataSource(request)
    End Function
    
    ''' <summary>
    ''' Unlike CreateReport, Definition here is a DataSourceDefinition object rather than bytes. It
    ''' goes onto the request by reference together with the DataSource and Parent strings, the
    ''' Overwrite flag and the Property array.
    ''' </summary>
    Public Function CreateDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As DataSourceDefinition, ByVal Properties() As [Property]) As ServerInfoHeader
        Dim inValue As CreateDataSourceRequest = New CreateDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As CreateDataSourceResponse = CType(Me,ReportingService2005Soap).CreateDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSourceAsync(ByVal request As CreateDataSourceRequest) As System.Threading.Tasks.Task(Of CreateDataSourceResponse) Implements ReportingService2005Soap.CreateDataSourceAsync
        Return MyBase.Channel.CreateDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Same six inputs as the synchronous form. The Definition object is shared with the request,
    ''' so changing it before the task completes may change what is sent.
    ''' </summary>
    Public Function CreateDataSourceAsync(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As DataSourceDefinition, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateDataSourceResponse)
        Dim inValue As CreateDataSourceRequest = New CreateDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetDataSourceContents keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataSourceContents(ByVal request As GetDataSourceContentsRequest) As GetDataSourceContentsResponse Implements ReportingService2005Soap.GetDataSourceContents
        Return MyBase.Channel.GetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' Sends the DataSource string and returns the DataSourceDefinition through Definition; the
    ''' object is the one the response holds, not a copy.
    ''' </summary>
    Public Function GetDataSourceContents(ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition As DataSourceDefinition) As ServerInfoHeader
        Dim inValue As GetDataSourceContentsRequest = New GetDataSourceContentsRequest()
        inValue.DataSource = DataSource
        Dim retVal As GetDataSourceContentsResponse = CType(Me,ReportingService2005Soap).GetDataSourceContents(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetDataSourceContents.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetDataSourceContentsAsync(ByVal request As GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of GetDataSourceContentsResponse) Implements ReportingService2005Soap.GetDataSourceContentsAsync
        Return MyBase.Channel.GetDataSourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets DataSource only; Definition is read from the completed response.
    ''' </summary>
    Public Function GetDataSourceContentsAsync(ByVal DataSource As String) As System.Threading.Tasks.Task(Of GetDataSourceContentsResponse)
        Dim inValue As GetDataSourceContentsRequest = New GetDataSourceContentsRequest()
        inValue.DataSource = DataSource
        Return CType(Me,ReportingService2005Soap).GetDataSourceContentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetDataSourceContents, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataSourceContents(ByVal request As SetDataSourceContentsRequest) As SetDataSourceContentsResponse Implements ReportingService2005Soap.SetDataSourceContents
        Return MyBase.Channel.SetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, the DataSource string and a DataSourceDefinition. The definition type
    ''' matches the one GetDataSourceContents returns, so a read, change and write round trip passes
    ''' the same kind of object back.
    ''' </summary>
    Public Function SetDataSourceContents(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Definition As DataSourceDefinition) As ServerInfoHeader
        Dim inValue As SetDataSourceContentsRequest = New SetDataSourceContentsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Definition = Definition
        Dim retVal As SetDataSourceContentsResponse = CType(Me,ReportingService2005Soap).SetDataSourceContents(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataSourceContentsAsync(ByVal request As SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of SetDataSourceContentsResponse) Implements ReportingService2005Soap.SetDataSourceContentsAsync
        Return MyBase.Channel.SetDataSourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function SetDataSourceContentsAsync(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Definition As DataSourceDefinition) As System.Threading.Tasks.Task(Of SetDataSourceContentsResponse)
        Dim inValue As SetDataSourceContentsRequest = New SetDataSourceContentsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Definition = Definition
        Return CType(Me,ReportingService2005Soap).SetDataSourceContentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based EnableDataSource, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EnableDataSource(ByVal request As EnableDataSourceRequest) As EnableDataSourceResponse Implements ReportingService2005Soap.EnableDataSource
        Return MyBase.Channel.EnableDataSource(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and DataSource only. The signature matches DisableDataSource exactly, so
    ''' picking the wrong one of the pair still compiles.
    ''' </summary>
    Public Function EnableDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As ServerInfoHeader
        Dim inValue As EnableDataSourceRequest = New EnableDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Dim retVal As EnableDataSourceResponse = CType(Me,ReportingService2005Soap).EnableDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EnableDataSourceAsync(ByVal request As EnableDataSourceRequest) As System.Threading.Tasks.Task(Of EnableDataSourceResponse) Implements ReportingService2005Soap.EnableDataSourceAsync
        Return MyBase.Channel.EnableDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function EnableDataSourceAsync(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of EnableDataSourceResponse)
        Dim inValue As EnableDataSourceRequest = New EnableDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Return CType(Me,ReportingService2005Soap).EnableDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based DisableDataSource, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DisableDataSource(ByVal request As DisableDataSourceRequest) As DisableDataSourceResponse Implements ReportingService2005Soap.DisableDataSource
        Return MyBase.Channel.DisableDataSource(request)
    End Function
    
    ''' <summary>
    ''' Mirror of EnableDataSource: the same two inputs placed on a DisableDataSourceRequest, and
    ''' only the ServerInfoHeader returned.
    ''' </summary>
    Public Function DisableDataSource(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As ServerInfoHeader
        Dim inValue As DisableDataSourceRequest = New DisableDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Dim retVal As DisableDataSourceResponse = CType(Me,ReportingService2005Soap).DisableDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DisableDataSourceAsync(ByVal request As DisableDataSourceRequest) As System.Threading.Tasks.Task(Of DisableDataSourceResponse) Implements ReportingService2005Soap.DisableDataSourceAsync
        Return MyBase.Channel.DisableDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form; returns the unawaited task from the interface member.
    ''' </summary>
    Public Function DisableDataSourceAsync(ByVal BatchHeader As BatchHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of DisableDataSourceResponse)
        Dim inValue As DisableDataSourceRequest = New DisableDataSourceRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        Return CType(Me,ReportingService2005Soap).DisableDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetItemDataSources, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDataSources(ByVal request As SetItemDataSourcesRequest) As SetItemDataSourcesResponse Implements ReportingService2005Soap.SetItemDataSources
        Return MyBase.Channel.SetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Item and a DataSource array. The array type matches the output of
    ''' GetItemDataSources, so an array read there can be adjusted and passed back here.
    ''' </summary>
    Public Function SetItemDataSources(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal DataSources() As DataSource) As ServerInfoHeader
        Dim inValue As SetItemDataSourcesRequest = New SetItemDataSourcesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.DataSources = DataSources
        Dim retVal As SetItemDataSourcesResponse = CType(Me,ReportingService2005Soap).SetItemDataSources(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDataSourcesAsync(ByVal request As SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of SetItemDataSourcesResponse) Implements ReportingService2005Soap.SetItemDataSourcesAsync
        Return MyBase.Channel.SetItemDataSourcesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs; the request references the caller's array until it is
    ''' sent.
    ''' </summary>
    Public Function SetItemDataSourcesAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal DataSources() As DataSource) As System.Threading.Tasks.Task(Of SetItemDataSourcesResponse)
        Dim inValue As SetItemDataSourcesRequest = New SetItemDataSourcesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.DataSources = DataSources
        Return CType(Me,ReportingService2005Soap).SetItemDataSourcesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetItemDataSources keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSources(ByVal request As GetItemDataSourcesRequest) As GetItemDataSourcesResponse Implements ReportingService2005Soap.GetItemDataSources
        Return MyBase.Channel.GetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' Sends Item and assigns DataSources from the response after the call returns, with no Nothing
    ''' check.
    ''' </summary>
    Public Function GetItemDataSources(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSources() As DataSource) As ServerInfoHeader
        Dim inValue As GetItemDataSourcesRequest = New GetItemDataSourcesRequest()
        inValue.Item = Item
        Dim retVal As GetItemDataSourcesResponse = CType(Me,ReportingService2005Soap).GetItemDataSources(inValue)
        DataSources = retVal.DataSources
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetItemDataSources.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetItemDataSourcesAsync(ByVal request As GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of GetItemDataSourcesResponse) Implements ReportingService2005Soap.GetItemDataSourcesAsync
        Return MyBase.Channel.GetItemDataSourcesAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Item only; the DataSource array is read from the completed response.
    ''' </summary>
    Public Function GetItemDataSourcesAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of GetItemDataSourcesResponse)
        Dim inValue As GetItemDataSourcesRequest = New GetItemDataSourcesRequest()
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).GetItemDataSourcesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetItemDataSourcePrompts keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSourcePrompts(ByVal request As GetItemDataSourcePromptsRequest) As GetItemDataSourcePromptsResponse Implements ReportingService2005Soap.GetItemDataSourcePrompts
        Return MyBase.Channel.GetItemDataSourcePrompts(request)
    End Function
    
    ''' <summary>
    ''' Sends Item and returns the DataSourcePrompt array through the ByRef argument.
    ''' </summary>
    Public Function GetItemDataSourcePrompts(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSourcePrompts() As DataSourcePrompt) As ServerInfoHeader
        Dim inValue As GetItemDataSourcePromptsRequest = New GetItemDataSourcePromptsRequest()
        inValue.Item = Item
        Dim retVal As GetItemDataSourcePromptsResponse = CType(Me,ReportingService2005Soap).GetItemDataSourcePrompts(inValue)
        DataSourcePrompts = retVal.DataSourcePrompts
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetItemDataSourcePrompts.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetItemDataSourcePromptsAsync(ByVal request As GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of GetItemDataSourcePromptsResponse) Implements ReportingService2005Soap.GetItemDataSourcePromptsAsync
        Return MyBase.Channel.GetItemDataSourcePromptsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Item only; the prompts are read from the completed response.
    ''' </summary>
    Public Function GetItemDataSourcePromptsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of GetItemDataSourcePromptsResponse)
        Dim inValue As GetItemDataSourcePromptsRequest = New GetItemDataSourcePromptsRequest()
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).GetItemDataSourcePromptsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateReportHistorySnapshot, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportHistorySnapshot(ByVal request As CreateReportHistorySnapshotRequest) As CreateReportHistorySnapshotResponse Implements ReportingService2005Soap.CreateReportHistorySnapshot
        Return MyBase.Channel.CreateReportHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' Two outputs, HistoryID and Warnings, come back from one call. HistoryID is the same kind of
    ''' string that GetReportParameters and DeleteReportHistorySnapshot accept, so a caller can feed
    ''' it straight into them.
    ''' </summary>
    Public Function CreateReportHistorySnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef HistoryID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateReportHistorySnapshotRequest = New CreateReportHistorySnapshotRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        Dim retVal As CreateReportHistorySnapshotResponse = CType(Me,ReportingService2005Soap).CreateReportHistorySnapshot(inValue)
        HistoryID = retVal.HistoryID
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation, visible to the editor. Callers set BatchHeader and
    ''' Report on the request and read HistoryID and Warnings from the completed response.
    ''' </summary>
    Public Function CreateReportHistorySnapshotAsync(ByVal request As CreateReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of CreateReportHistorySnapshotResponse) Implements ReportingService2005Soap.CreateReportHistorySnapshotAsync
        Return MyBase.Channel.CreateReportHistorySnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetReportHistoryOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryOptions(ByVal request As SetReportHistoryOptionsRequest) As SetReportHistoryOptionsResponse Implements ReportingService2005Soap.SetReportHistoryOptions
        Return MyBase.Channel.SetReportHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' EnableManualSnapshotCreation and KeepExecutionSnapshots are adjacent Booleans, so swapping
    ''' them compiles silently. For example a call with True, False sends
    ''' EnableManualSnapshotCreation True and KeepExecutionSnapshots False, in that order, with the
    ''' schedule Item after them.
    ''' </summary>
    Public Function SetReportHistoryOptions(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As SetReportHistoryOptionsRequest = New SetReportHistoryOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        inValue.KeepExecutionSnapshots = KeepExecutionSnapshots
        inValue.Item = Item
        Dim retVal As SetReportHistoryOptionsResponse = CType(Me,ReportingService2005Soap).SetReportHistoryOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryOptionsAsync(ByVal request As SetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of SetReportHistoryOptionsResponse) Implements ReportingService2005Soap.SetReportHistoryOptionsAsync
        Return MyBase.Channel.SetReportHistoryOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same five inputs.
    ''' </summary>
    Public Function SetReportHistoryOptionsAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of SetReportHistoryOptionsResponse)
        Dim inValue As SetReportHistoryOptionsRequest = New SetReportHistoryOptionsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        inValue.KeepExecutionSnapshots = KeepExecutionSnapshots
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).SetReportHistoryOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetReportHistoryOptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryOptions(ByVal request As GetReportHistoryOptionsRequest) As GetReportHistoryOptionsResponse Implements ReportingService2005Soap.GetReportHistoryOptions
        Return MyBase.Channel.GetReportHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' Three outputs are assigned in turn from one response: the two Booleans, then the
    ''' ScheduleDefinitionOrReference. Either all three change or, if the call throws, none does.
    ''' </summary>
    Public Function GetReportHistoryOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EnableManualSnapshotCreation As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef KeepExecutionSnapshots As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As ScheduleDefinitionOrReference) As ServerInfoHeader
        Dim inValue As GetReportHistoryOptionsRequest = New GetReportHistoryOptionsRequest()
        inValue.Report = Report
        Dim retVal As GetReportHistoryOptionsResponse = CType(Me,ReportingService2005Soap).GetReportHistoryOptions(inValue)
        EnableManualSnapshotCreation = retVal.EnableManualSnapshotCreation
        KeepExecutionSnapshots = retVal.KeepExecutionSnapshots
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation, not marked Advanced; callers set Report on the
    ''' request and read all three values from the completed response.
    ''' </summary>
    Public Function GetReportHistoryOptionsAsync(ByVal request As GetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of GetReportHistoryOptionsResponse) Implements ReportingService2005Soap.GetReportHistoryOptionsAsync
        Return MyBase.Channel.GetReportHistoryOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetReportHistoryLimit, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryLimit(ByVal request As SetReportHistoryLimitRequest) As SetReportHistoryLimitResponse Implements ReportingService2005Soap.SetReportHistoryLimit
        Return MyBase.Channel.SetReportHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' UseSystem and HistoryLimit go onto the request as given; the Integer is not range-checked
    ''' here. For example SetReportHistoryLimit(h, r, False, 10) sends UseSystem False and
    ''' HistoryLimit 10, and a negative number would be sent just the same.
    ''' </summary>
    Public Function SetReportHistoryLimit(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As ServerInfoHeader
        Dim inValue As SetReportHistoryLimitRequest = New SetReportHistoryLimitRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.UseSystem = UseSystem
        inValue.HistoryLimit = HistoryLimit
        Dim retVal As SetReportHistoryLimitResponse = CType(Me,ReportingService2005Soap).SetReportHistoryLimit(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryLimitAsync(ByVal request As SetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of SetReportHistoryLimitResponse) Implements ReportingService2005Soap.SetReportHistoryLimitAsync
        Return MyBase.Channel.SetReportHistoryLimitAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function SetReportHistoryLimitAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As System.Threading.Tasks.Task(Of SetReportHistoryLimitResponse)
        Dim inValue As SetReportHistoryLimitRequest = New SetReportHistoryLimitRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.UseSystem = UseSystem
        inValue.HistoryLimit = HistoryLimit
        Return CType(Me,ReportingService2005Soap).SetReportHistoryLimitAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetReportHistoryLimit, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryLimit(ByVal request As GetReportHistoryLimitRequest) As GetReportHistoryLimitResponse Implements ReportingService2005Soap.GetReportHistoryLimit
        Return MyBase.Channel.GetReportHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' Three outputs come back: HistoryLimit, IsSystem and SystemLimit. Because HistoryLimit and
    ''' SystemLimit are both Integers, mixing up the argument positions compiles; they are filled in
    ''' the order shown.
    ''' </summary>
    Public Function GetReportHistoryLimit(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef HistoryLimit As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef IsSystem As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef SystemLimit As Integer) As ServerInfoHeader
        Dim inValue As GetReportHistoryLimitRequest = New GetReportHistoryLimitRequest()
        inValue.Report = Report
        Dim retVal As GetReportHistoryLimitResponse = CType(Me,ReportingService2005Soap).GetReportHistoryLimit(inValue)
        HistoryLimit = retVal.HistoryLimit
        IsSystem = retVal.IsSystem
        SystemLimit = retVal.SystemLimit
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation, left visible to the editor; callers build the
    ''' request with Report and read the three values from the completed response.
    ''' </summary>
    Public Function GetReportHistoryLimitAsync(ByVal request As GetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of GetReportHistoryLimitResponse) Implements ReportingService2005Soap.GetReportHistoryLimitAsync
        Return MyBase.Channel.GetReportHistoryLimitAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based ListReportHistory keeps the plain name; its async member carries the prefix.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListReportHistory(ByVal request As ListReportHistoryRequest) As ListReportHistoryResponse Implements ReportingService2005Soap.ListReportHistory
        Return MyBase.Channel.ListReportHistory(request)
    End Function
    
    ''' <summary>
    ''' Sends Report and returns the ReportHistorySnapshot array through ReportHistory, assigned
    ''' after success only.
    ''' </summary>
    Public Function ListReportHistory(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ReportHistory() As ReportHistorySnapshot) As ServerInfoHeader
        Dim inValue As ListReportHistoryRequest = New ListReportHistoryRequest()
        inValue.Report = Report
        Dim retVal As ListReportHistoryResponse = CType(Me,ReportingService2005Soap).ListReportHistory(inValue)
        ReportHistory = retVal.ReportHistory
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListReportHistory.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListReportHistoryAsync(ByVal request As ListReportHistoryRequest) As System.Threading.Tasks.Task(Of ListReportHistoryResponse) Implements ReportingService2005Soap.ListReportHistoryAsync
        Return MyBase.Channel.ListReportHistoryAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Report only; the snapshot array is read from the completed response.
    ''' </summary>
    Public Function ListReportHistoryAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of ListReportHistoryResponse)
        Dim inValue As ListReportHistoryRequest = New ListReportHistoryRequest()
        inValue.Report = Report
        Return CType(Me,ReportingService2005Soap).ListReportHistoryAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based DeleteReportHistorySnapshot, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteReportHistorySnapshot(ByVal request As DeleteReportHistorySnapshotRequest) As DeleteReportHistorySnapshotResponse Implements ReportingService2005Soap.DeleteReportHistorySnapshot
        Return MyBase.Channel.DeleteReportHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' Report and HistoryID are two adjacent strings filled in that order; a swap compiles. Only
    ''' the ServerInfoHeader is returned.
    ''' </summary>
    Public Function DeleteReportHistorySnapshot(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal HistoryID As String) As ServerInfoHeader
        Dim inValue As DeleteReportHistorySnapshotRequest = New DeleteReportHistorySnapshotRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        Dim retVal As DeleteReportHistorySnapshotResponse = CType(Me,ReportingService2005Soap).DeleteReportHistorySnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteReportHistorySnapshotAsync(ByVal request As DeleteReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of DeleteReportHistorySnapshotResponse) Implements ReportingService2005Soap.DeleteReportHistorySnapshotAsync
        Return MyBase.Channel.DeleteReportHistorySnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function DeleteReportHistorySnapshotAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal HistoryID As String) As System.Threading.Tasks.Task(Of DeleteReportHistorySnapshotResponse)
        Dim inValue As DeleteReportHistorySnapshotRequest = New DeleteReportHistorySnapshotRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.HistoryID = HistoryID
        Return CType(Me,ReportingService2005Soap).DeleteReportHistorySnapshotAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based FindItems, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItems(ByVal request As FindItemsRequest) As FindItemsResponse Implements ReportingService2005Soap.FindItems
        Return MyBase.Channel.FindItems(request)
    End Function
    
    ''' <summary>
    ''' Sends the Folder string, a BooleanOperatorEnum value and the SearchCondition array; the
    ''' operator is copied as one value and nothing here combines or inspects the conditions. Items
    ''' is assigned from the response afterwards.
    ''' </summary>
    Public Function FindItems(ByVal Folder As String, ByVal BooleanOperator As BooleanOperatorEnum, ByVal Conditions() As SearchCondition, <System.Runtime.InteropServices.OutAttribute()> ByRef Items() As CatalogItem) As ServerInfoHeader
        Dim inValue As FindItemsRequest = New FindItemsRequest()
        inValue.Folder = Folder
        inValue.BooleanOperator = BooleanOperator
        inValue.Conditions = Conditions
        Dim retVal As FindItemsResponse = CType(Me,ReportingService2005Soap).FindItems(inValue)
        Items = retVal.Items
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItemsAsync(ByVal request As FindItemsRequest) As System.Threading.Tasks.Task(Of FindItemsResponse) Implements ReportingService2005Soap.FindItemsAsync
        Return MyBase.Channel.FindItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs; Items is read from the completed response.
    ''' </summary>
    Public Function FindItemsAsync(ByVal Folder As String, ByVal BooleanOperator As BooleanOperatorEnum, ByVal Conditions() As SearchCondition) As System.Threading.Tasks.Task(Of FindItemsResponse)
        Dim inValue As FindItemsRequest = New FindItemsRequest()
        inValue.Folder = Folder
        inValue.BooleanOperator = BooleanOperator
        inValue.Conditions = Conditions
        Return CType(Me,ReportingService2005Soap).FindItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateSchedule, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSchedule(ByVal request As CreateScheduleRequest) As CreateScheduleResponse Implements ReportingService2005Soap.CreateSchedule
        Return MyBase.Channel.CreateSchedule(request)
    End Function
    
    ''' <summary>
    ''' Sends Name and the ScheduleDefinition and returns the new identifier through ScheduleID.
    ''' That string is the key DeleteSchedule, SetScheduleProperties, PauseSchedule and the other
    ''' schedule calls here take.
    ''' </summary>
    Public Function CreateSchedule(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As ScheduleDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef ScheduleID As String) As ServerInfoHeader
        Dim inValue As CreateScheduleRequest = New CreateScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleDefinition = ScheduleDefinition
        Dim retVal As CreateScheduleResponse = CType(Me,ReportingService2005Soap).CreateSchedule(inValue)
        ScheduleID = retVal.ScheduleID
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateScheduleAsync(ByVal request As CreateScheduleRequest) As System.Threading.Tasks.Task(Of CreateScheduleResponse) Implements ReportingService2005Soap.CreateScheduleAsync
        Return MyBase.Channel.CreateScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form; ScheduleID is read from the completed response.
    ''' </summary>
    Public Function CreateScheduleAsync(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As ScheduleDefinition) As System.Threading.Tasks.Task(Of CreateScheduleResponse)
        Dim inValue As CreateScheduleRequest = New CreateScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleDefinition = ScheduleDefinition
        Return CType(Me,ReportingService2005Soap).CreateScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based DeleteSchedule, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSchedule(ByVal request As DeleteScheduleRequest) As DeleteScheduleResponse Implements ReportingService2005Soap.DeleteSchedule
        Return MyBase.Channel.DeleteSchedule(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and ScheduleID; the result is the ServerInfoHeader alone.
    ''' </summary>
    Public Function DeleteSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As DeleteScheduleRequest = New DeleteScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As DeleteScheduleResponse = CType(Me,ReportingService2005Soap).DeleteSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteScheduleAsync(ByVal request As DeleteScheduleRequest) As System.Threading.Tasks.Task(Of DeleteScheduleResponse) Implements ReportingService2005Soap.DeleteScheduleAsync
        Return MyBase.Channel.DeleteScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function DeleteScheduleAsync(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of DeleteScheduleResponse)
        Dim inValue As DeleteScheduleRequest = New DeleteScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,ReportingService2005Soap).DeleteScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetScheduleProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetScheduleProperties(ByVal request As SetSchedulePropertiesRequest) As SetSchedulePropertiesResponse Implements ReportingService2005Soap.SetScheduleProperties
        Return MyBase.Channel.SetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Name comes before ScheduleID, and both are strings, so swapping them compiles; the
    ''' ScheduleDefinition is the last input. All four go onto the request as given.
    ''' </summary>
    Public Function SetScheduleProperties(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As ScheduleDefinition) As ServerInfoHeader
        Dim inValue As SetSchedulePropertiesRequest = New SetSchedulePropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleID = ScheduleID
        inValue.ScheduleDefinition = ScheduleDefinition
        Dim retVal As SetSchedulePropertiesResponse = CType(Me,ReportingService2005Soap).SetScheduleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSchedulePropertiesAsync(ByVal request As SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of SetSchedulePropertiesResponse) Implements ReportingService2005Soap.SetSchedulePropertiesAsync
        Return MyBase.Channel.SetSchedulePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function SetSchedulePropertiesAsync(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As ScheduleDefinition) As System.Threading.Tasks.Task(Of SetSchedulePropertiesResponse)
        Dim inValue As SetSchedulePropertiesRequest = New SetSchedulePropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.ScheduleID = ScheduleID
        inValue.ScheduleDefinition = ScheduleDefinition
        Return CType(Me,ReportingService2005Soap).SetSchedulePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetScheduleProperties keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetScheduleProperties(ByVal request As GetSchedulePropertiesRequest) As GetSchedulePropertiesResponse Implements ReportingService2005Soap.GetScheduleProperties
        Return MyBase.Channel.GetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Sends ScheduleID and returns one Schedule object through Schedule.
    ''' </summary>
    Public Function GetScheduleProperties(ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Schedule As Schedule) As ServerInfoHeader
        Dim inValue As GetSchedulePropertiesRequest = New GetSchedulePropertiesRequest()
        inValue.ScheduleID = ScheduleID
        Dim retVal As GetSchedulePropertiesResponse = CType(Me,ReportingService2005Soap).GetScheduleProperties(inValue)
        Schedule = retVal.Schedule
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetScheduleProperties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetSchedulePropertiesAsync(ByVal request As GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of GetSchedulePropertiesResponse) Implements ReportingService2005Soap.GetSchedulePropertiesAsync
        Return MyBase.Channel.GetSchedulePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets ScheduleID only; the Schedule is read from the completed response.
    ''' </summary>
    Public Function GetSchedulePropertiesAsync(ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of GetSchedulePropertiesResponse)
        Dim inValue As GetSchedulePropertiesRequest = New GetSchedulePropertiesRequest()
        inValue.ScheduleID = ScheduleID
        Return CType(Me,ReportingService2005Soap).GetSchedulePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListScheduledReports keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListScheduledReports(ByVal request As ListScheduledReportsRequest) As ListScheduledReportsResponse Implements ReportingService2005Soap.ListScheduledReports
        Return MyBase.Channel.ListScheduledReports(request)
    End Function
    
    ''' <summary>
    ''' Sends ScheduleID and returns a CatalogItem array through Reports, the same element type
    ''' ListChildren and FindItems hand back.
    ''' </summary>
    Public Function ListScheduledReports(ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Reports() As CatalogItem) As ServerInfoHeader
        Dim inValue As ListScheduledReportsRequest = New ListScheduledReportsRequest()
        inValue.ScheduleID = ScheduleID
        Dim retVal As ListScheduledReportsResponse = CType(Me,ReportingService2005Soap).ListScheduledReports(inValue)
        Reports = retVal.Reports
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListScheduledReports.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListScheduledReportsAsync(ByVal request As ListScheduledReportsRequest) As System.Threading.Tasks.Task(Of ListScheduledReportsResponse) Implements ReportingService2005Soap.ListScheduledReportsAsync
        Return MyBase.Channel.ListScheduledReportsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets ScheduleID only; Reports is read from the completed response.
    ''' </summary>
    Public Function ListScheduledReportsAsync(ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of ListScheduledReportsResponse)
        Dim inValue As ListScheduledReportsRequest = New ListScheduledReportsRequest()
        inValue.ScheduleID = ScheduleID
        Return CType(Me,ReportingService2005Soap).ListScheduledReportsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListSchedules under a prefixed class name, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListSchedules(ByVal request As ListSchedulesRequest) As ListSchedulesResponse Implements ReportingService2005Soap.ListSchedules
        Return MyBase.Channel.ListSchedules(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and returns the Schedule array through Schedules.
    ''' </summary>
    Public Function ListSchedules(<System.Runtime.InteropServices.OutAttribute()> ByRef Schedules() As Schedule) As ServerInfoHeader
        Dim inValue As ListSchedulesRequest = New ListSchedulesRequest()
        Dim retVal As ListSchedulesResponse = CType(Me,ReportingService2005Soap).ListSchedules(inValue)
        Schedules = retVal.Schedules
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSchedulesAsync(ByVal request As ListSchedulesRequest) As System.Threading.Tasks.Task(Of ListSchedulesResponse) Implements ReportingService2005Soap.ListSchedulesAsync
        Return MyBase.Channel.ListSchedulesAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and returns the unawaited task.
    ''' </summary>
    Public Function ListSchedulesAsync() As System.Threading.Tasks.Task(Of ListSchedulesResponse)
        Dim inValue As ListSchedulesRequest = New ListSchedulesRequest()
        Return CType(Me,ReportingService2005Soap).ListSchedulesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based PauseSchedule, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseSchedule(ByVal request As PauseScheduleRequest) As PauseScheduleResponse Implements ReportingService2005Soap.PauseSchedule
        Return MyBase.Channel.PauseSchedule(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and ScheduleID. The signature matches ResumeSchedule exactly, so the
    ''' method name alone decides which of the two requests is built.
    ''' </summary>
    Public Function PauseSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As PauseScheduleRequest = New PauseScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As PauseScheduleResponse = CType(Me,ReportingService2005Soap).PauseSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseScheduleAsync(ByVal request As PauseScheduleRequest) As System.Threading.Tasks.Task(Of PauseScheduleResponse) Implements ReportingService2005Soap.PauseScheduleAsync
        Return MyBase.Channel.PauseScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function PauseScheduleAsync(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of PauseScheduleResponse)
        Dim inValue As PauseScheduleRequest = New PauseScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,ReportingService2005Soap).PauseScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ResumeSchedule, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeSchedule(ByVal request As ResumeScheduleRequest) As ResumeScheduleResponse Implements ReportingService2005Soap.ResumeSchedule
        Return MyBase.Channel.ResumeSchedule(request)
    End Function
    
    ''' <summary>
    ''' Counterpart of PauseSchedule, filling a ResumeScheduleRequest with the same two fields and
    ''' returning only the ServerInfoHeader.
    ''' </summary>
    Public Function ResumeSchedule(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As ServerInfoHeader
        Dim inValue As ResumeScheduleRequest = New ResumeScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As ResumeScheduleResponse = CType(Me,ReportingService2005Soap).ResumeSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeScheduleAsync(ByVal request As ResumeScheduleRequest) As System.Threading.Tasks.Task(Of ResumeScheduleResponse) Implements ReportingService2005Soap.ResumeScheduleAsync
        Return MyBase.Channel.ResumeScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form; returns the task from the interface member unawaited.
    ''' </summary>
    Public Function ResumeScheduleAsync(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of ResumeScheduleResponse)
        Dim inValue As ResumeScheduleRequest = New ResumeScheduleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,ReportingService2005Soap).ResumeScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateSubscription, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscription(ByVal request As CreateSubscriptionRequest) As CreateSubscriptionResponse Implements ReportingService2005Soap.CreateSubscription
        Return MyBase.Channel.CreateSubscription(request)
    End Function
    
    ''' <summary>
    ''' Seven inputs go onto the request; Description, EventType and MatchData are three adjacent
    ''' strings filled in that order, so a swap is not caught by the compiler. Parameters is a
    ''' ParameterValue array, unlike the data-driven variant, and SubscriptionID is copied back
    ''' after success.
    ''' </summary>
    Public Function CreateSubscription(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As ServerInfoHeader
        Dim inValue As CreateSubscriptionRequest = New CreateSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As CreateSubscriptionResponse = CType(Me,ReportingService2005Soap).CreateSubscription(inValue)
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscriptionAsync(ByVal request As CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of CreateSubscriptionResponse) Implements ReportingService2005Soap.CreateSubscriptionAsync
        Return MyBase.Channel.CreateSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same seven inputs; SubscriptionID is read from the completed response.
    ''' </summary>
    Public Function CreateSubscriptionAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue) As System.Threading.Tasks.Task(Of CreateSubscriptionResponse)
        Dim inValue As CreateSubscriptionRequest = New CreateSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,ReportingService2005Soap).CreateSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateDataDrivenSubscription, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscription(ByVal request As CreateDataDrivenSubscriptionRequest) As CreateDataDrivenSubscriptionResponse Implements ReportingService2005Soap.CreateDataDrivenSubscription
        Return MyBase.Channel.CreateDataDrivenSubscription(request)
    End Function
    
    ''' <summary>
    ''' Differs from CreateSubscription by the extra DataRetrievalPlan input and by taking
    ''' ParameterValueOrFieldReference elements, so a ParameterValue array from the plain variant
    ''' does not fit here without conversion. SubscriptionID comes back the same way.
    ''' </summary>
    Public Function CreateDataDrivenSubscription(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As ServerInfoHeader
        Dim inValue As CreateDataDrivenSubscriptionRequest = New CreateDataDrivenSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As CreateDataDrivenSubscriptionResponse = CType(Me,ReportingService2005Soap).CreateDataDrivenSubscription(inValue)
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscriptionAsync(ByVal request As CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of CreateDataDrivenSubscriptionResponse) Implements ReportingService2005Soap.CreateDataDrivenSubscriptionAsync
        Return MyBase.Channel.CreateDataDrivenSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same eight inputs.
    ''' </summary>
    Public Function CreateDataDrivenSubscriptionAsync(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of CreateDataDrivenSubscriptionResponse)
        Dim inValue As CreateDataDrivenSubscriptionRequest = New CreateDataDrivenSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Report = Report
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,ReportingService2005Soap).CreateDataDrivenSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetSubscriptionProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionProperties(ByVal request As SetSubscriptionPropertiesRequest) As SetSubscriptionPropertiesResponse Implements ReportingService2005Soap.SetSubscriptionProperties
        Return MyBase.Channel.SetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Takes the same inputs as CreateSubscription, except that SubscriptionID replaces Report;
    ''' each is copied onto the request unchanged and only the ServerInfoHeader returns.
    ''' </summary>
    Public Function SetSubscriptionProperties(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue) As ServerInfoHeader
        Dim inValue As SetSubscriptionPropertiesRequest = New SetSubscriptionPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As SetSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).SetSubscriptionProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionPropertiesAsync(ByVal request As SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of SetSubscriptionPropertiesResponse) Implements ReportingService2005Soap.SetSubscriptionPropertiesAsync
        Return MyBase.Channel.SetSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same seven inputs.
    ''' </summary>
    Public Function SetSubscriptionPropertiesAsync(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue) As System.Threading.Tasks.Task(Of SetSubscriptionPropertiesResponse)
        Dim inValue As SetSubscriptionPropertiesRequest = New SetSubscriptionPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,ReportingService2005Soap).SetSubscriptionPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetDataDrivenSubscriptionProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionProperties(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As SetDataDrivenSubscriptionPropertiesResponse Implements ReportingService2005Soap.SetDataDrivenSubscriptionProperties
        Return MyBase.Channel.SetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Data-driven counterpart keyed by DataDrivenSubscriptionID, with DataRetrievalPlan and
    ''' ParameterValueOrFieldReference elements as in the create call. Eight fields are filled
    ''' before the single send.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionProperties(ByVal BatchHeader As BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference) As ServerInfoHeader
        Dim inValue As SetDataDrivenSubscriptionPropertiesRequest = New SetDataDrivenSubscriptionPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As SetDataDrivenSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).SetDataDrivenSubscriptionProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of SetDataDrivenSubscriptionPropertiesResponse) Implements ReportingService2005Soap.SetDataDrivenSubscriptionPropertiesAsync
        Return MyBase.Channel.SetDataDrivenSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same eight inputs.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal BatchHeader As BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of SetDataDrivenSubscriptionPropertiesResponse)
        Dim inValue As SetDataDrivenSubscriptionPropertiesRequest = New SetDataDrivenSubscriptionPropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,ReportingService2005Soap).SetDataDrivenSubscriptionPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetSubscriptionProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubscriptionProperties(ByVal request As GetSubscriptionPropertiesRequest) As GetSubscriptionPropertiesResponse Implements ReportingService2005Soap.GetSubscriptionProperties
        Return MyBase.Channel.GetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Eight outputs are copied one after another from a single response, so either all of them
    ''' change or, if the call throws, none does. Owner, Description, Status, EventType and
    ''' MatchData are all strings, so argument positions must be kept straight at the call site.
    ''' </summary>
    Public Function GetSubscriptionProperties(ByVal SubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As ParameterValue) As ServerInfoHeader
        Dim inValue As GetSubscriptionPropertiesRequest = New GetSubscriptionPropertiesRequest()
        inValue.SubscriptionID = SubscriptionID
        Dim retVal As GetSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).GetSubscriptionProperties(inValue)
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation and not marked Advanced; callers set SubscriptionID
    ''' on the request and read the eight values from the completed response.
    ''' </summary>
    Public Function GetSubscriptionPropertiesAsync(ByVal request As GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of GetSubscriptionPropertiesResponse) Implements ReportingService2005Soap.GetSubscriptionPropertiesAsync
        Return MyBase.Channel.GetSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based GetDataDrivenSubscriptionProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataDrivenSubscriptionProperties(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As GetDataDrivenSubscriptionPropertiesResponse Implements ReportingService2005Soap.GetDataDrivenSubscriptionProperties
        Return MyBase.Channel.GetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Nine outputs, the eight of GetSubscriptionProperties plus DataRetrievalPlan, copied from one
    ''' response in the order listed. Parameters here holds ParameterValueOrFieldReference elements.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionProperties(ByVal DataDrivenSubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef DataRetrievalPlan As DataRetrievalPlan, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As ParameterValueOrFieldReference) As ServerInfoHeader
        Dim inValue As GetDataDrivenSubscriptionPropertiesRequest = New GetDataDrivenSubscriptionPropertiesRequest()
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        Dim retVal As GetDataDrivenSubscriptionPropertiesResponse = CType(Me,ReportingService2005Soap).GetDataDrivenSubscriptionProperties(inValue)
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        DataRetrievalPlan = retVal.DataRetrievalPlan
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for the data-driven lookup, left visible to the editor; all nine values
    ''' are read from the completed response.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of GetDataDrivenSubscriptionPropertiesResponse) Implements ReportingService2005Soap.GetDataDrivenSubscriptionPropertiesAsync
        Return MyBase.Channel.GetDataDrivenSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based DeleteSubscription, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscription(ByVal request As DeleteSubscriptionRequest) As DeleteSubscriptionResponse Implements ReportingService2005Soap.DeleteSubscription
        Return MyBase.Channel.DeleteSubscription(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and SubscriptionID; no separate data-driven delete exists in this class,
    ''' so this one method covers any subscription identifier a caller passes.
    ''' </summary>
    Public Function DeleteSubscription(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String) As ServerInfoHeader
        Dim inValue As DeleteSubscriptionRequest = New DeleteSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        Dim retVal As DeleteSubscriptionResponse = CType(Me,ReportingService2005Soap).DeleteSubscription(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscriptionAsync(ByVal request As DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of DeleteSubscriptionResponse) Implements ReportingService2005Soap.DeleteSubscriptionAsync
        Return MyBase.Channel.DeleteSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function DeleteSubscriptionAsync(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String) As System.Threading.Tasks.Task(Of DeleteSubscriptionResponse)
        Dim inValue As DeleteSubscriptionRequest = New DeleteSubscriptionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.SubscriptionID = SubscriptionID
        Return CType(Me,ReportingService2005Soap).DeleteSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based PrepareQuery, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepareQuery(ByVal request As PrepareQueryRequest) As PrepareQueryResponse Implements ReportingService2005Soap.PrepareQuery
        Return MyBase.Channel.PrepareQuery(request)
    End Function
    
    ''' <summary>
    ''' Takes a DataSource object and a DataSetDefinition and returns three outputs: another
    ''' DataSetDefinition in DataSettings, the Changed flag and the ParameterNames array. The input
    ''' DataSet and the output DataSettings share a type, so callers can tell them apart only by
    ''' which argument they are.
    ''' </summary>
    Public Function PrepareQuery(ByVal BatchHeader As BatchHeader, ByVal DataSource As DataSource, ByVal DataSet As DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSettings As DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef Changed As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterNames() As String) As ServerInfoHeader
        Dim inValue As PrepareQueryRequest = New PrepareQueryRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.DataSet = DataSet
        Dim retVal As PrepareQueryResponse = CType(Me,ReportingService2005Soap).PrepareQuery(inValue)
        DataSettings = retVal.DataSettings
        Changed = retVal.Changed
        ParameterNames = retVal.ParameterNames
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for PrepareQuery and visible to the editor; callers fill BatchHeader,
    ''' DataSource and DataSet on the request and read all three outputs from the completed
    ''' response.
    ''' </summary>
    Public Function PrepareQueryAsync(ByVal request As PrepareQueryRequest) As System.Threading.Tasks.Task(Of PrepareQueryResponse) Implements ReportingService2005Soap.PrepareQueryAsync
        Return MyBase.Channel.PrepareQueryAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based GetExtensionSettings keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExtensionSettings(ByVal request As GetExtensionSettingsRequest) As GetExtensionSettingsResponse Implements ReportingService2005Soap.GetExtensionSettings
        Return MyBase.Channel.GetExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' Sends the Extension string and returns an ExtensionParameter array.
    ''' </summary>
    Public Function GetExtensionSettings(ByVal Extension As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionParameters() As ExtensionParameter) As ServerInfoHeader
        Dim inValue As GetExtensionSettingsRequest = New GetExtensionSettingsRequest()
        inValue.Extension = Extension
        Dim retVal As GetExtensionSettingsResponse = CType(Me,ReportingService2005Soap).GetExtensionSettings(inValue)
        ExtensionParameters = retVal.ExtensionParameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetExtensionSettings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetExtensionSettingsAsync(ByVal request As GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of GetExtensionSettingsResponse) Implements ReportingService2005Soap.GetExtensionSettingsAsync
        Return MyBase.Channel.GetExtensionSettingsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Extension only; the parameter array is read from the completed response.
    ''' </summary>
    Public Function GetExtensionSettingsAsync(ByVal Extension As String) As System.Threading.Tasks.Task(Of GetExtensionSettingsResponse)
        Dim inValue As GetExtensionSettingsRequest = New GetExtensionSettingsRequest()
        inValue.Extension = Extension
        Return CType(Me,ReportingService2005Soap).GetExtensionSettingsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ValidateExtensionSettings, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettings(ByVal request As ValidateExtensionSettingsRequest) As ValidateExtensionSettingsResponse Implements ReportingService2005Soap.ValidateExtensionSettings
        Return MyBase.Channel.ValidateExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' Sends Extension and the ParameterValueOrFieldReference array and returns ParameterErrors, an
    ''' ExtensionParameter array of the same element type GetExtensionSettings returns. It is
    ''' assigned with no Nothing check.
    ''' </summary>
    Public Function ValidateExtensionSettings(ByVal Extension As String, ByVal ParameterValues() As ParameterValueOrFieldReference, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterErrors() As ExtensionParameter) As ServerInfoHeader
        Dim inValue As ValidateExtensionSettingsRequest = New ValidateExtensionSettingsRequest()
        inValue.Extension = Extension
        inValue.ParameterValues = ParameterValues
        Dim retVal As ValidateExtensionSettingsResponse = CType(Me,ReportingService2005Soap).ValidateExtensionSettings(inValue)
        ParameterErrors = retVal.ParameterErrors
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettingsAsync(ByVal request As ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of ValidateExtensionSettingsResponse) Implements ReportingService2005Soap.ValidateExtensionSettingsAsync
        Return MyBase.Channel.ValidateExtensionSettingsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs; ParameterErrors is read from the completed response.
    ''' </summary>
    Public Function ValidateExtensionSettingsAsync(ByVal Extension As String, ByVal ParameterValues() As ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of ValidateExtensionSettingsResponse)
        Dim inValue As ValidateExtensionSettingsRequest = New ValidateExtensionSettingsRequest()
        inValue.Extension = Extension
        inValue.ParameterValues = ParameterValues
        Return CType(Me,ReportingService2005Soap).ValidateExtensionSettingsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListSubscriptions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptions(ByVal request As ListSubscriptionsRequest) As ListSubscriptionsResponse Implements ReportingService2005Soap.ListSubscriptions
        Return MyBase.Channel.ListSubscriptions(request)
    End Function
    
    ''' <summary>
    ''' Report and Owner are both strings, filled in that order and placed on the request as given,
    ''' including Nothing. SubscriptionItems is copied back afterwards.
    ''' </summary>
    Public Function ListSubscriptions(ByVal Report As String, ByVal Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As Subscription) As ServerInfoHeader
        Dim inValue As ListSubscriptionsRequest = New ListSubscriptionsRequest()
        inValue.Report = Report
        inValue.Owner = Owner
        Dim retVal As ListSubscriptionsResponse = CType(Me,ReportingService2005Soap).ListSubscriptions(inValue)
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsAsync(ByVal request As ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of ListSubscriptionsResponse) Implements ReportingService2005Soap.ListSubscriptionsAsync
        Return MyBase.Channel.ListSubscriptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function ListSubscriptionsAsync(ByVal Report As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of ListSubscriptionsResponse)
        Dim inValue As ListSubscriptionsRequest = New ListSubscriptionsRequest()
        inValue.Report = Report
        inValue.Owner = Owner
        Return CType(Me,ReportingService2005Soap).ListSubscriptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListSubscriptionsUsingDataSource keeps the plain name; the async member is
    ''' prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsUsingDataSource(ByVal request As ListSubscriptionsUsingDataSourceRequest) As ListSubscriptionsUsingDataSourceResponse Implements ReportingService2005Soap.ListSubscriptionsUsingDataSource
        Return MyBase.Channel.ListSubscriptionsUsingDataSource(request)
    End Function
    
    ''' <summary>
    ''' Sends the DataSource string and returns Subscription items through SubscriptionItems, the
    ''' same element type ListSubscriptions gives.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSource(ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As Subscription) As ServerInfoHeader
        Dim inValue As ListSubscriptionsUsingDataSourceRequest = New ListSubscriptionsUsingDataSourceRequest()
        inValue.DataSource = DataSource
        Dim retVal As ListSubscriptionsUsingDataSourceResponse = CType(Me,ReportingService2005Soap).ListSubscriptionsUsingDataSource(inValue)
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListSubscriptionsUsingDataSourceAsync(ByVal request As ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of ListSubscriptionsUsingDataSourceResponse) Implements ReportingService2005Soap.ListSubscriptionsUsingDataSourceAsync
        Return MyBase.Channel.ListSubscriptionsUsingDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets DataSource only; the items are read from the completed response.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSourceAsync(ByVal DataSource As String) As System.Threading.Tasks.Task(Of ListSubscriptionsUsingDataSourceResponse)
        Dim inValue As ListSubscriptionsUsingDataSourceRequest = New ListSubscriptionsUsingDataSourceRequest()
        inValue.DataSource = DataSource
        Return CType(Me,ReportingService2005Soap).ListSubscriptionsUsingDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListExtensions keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListExtensions(ByVal request As ListExtensionsRequest) As ListExtensionsResponse Implements ReportingService2005Soap.ListExtensions
        Return MyBase.Channel.ListExtensions(request)
    End Function
    
    ''' <summary>
    ''' Sends one ExtensionTypeEnum value and returns the Extension array; the enum is copied as is,
    ''' with no range check.
    ''' </summary>
    Public Function ListExtensions(ByVal ExtensionType As ExtensionTypeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Extensions() As Extension) As ServerInfoHeader
        Dim inValue As ListExtensionsRequest = New ListExtensionsRequest()
        inValue.ExtensionType = ExtensionType
        Dim retVal As ListExtensionsResponse = CType(Me,ReportingService2005Soap).ListExtensions(inValue)
        Extensions = retVal.Extensions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListExtensions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListExtensionsAsync(ByVal request As ListExtensionsRequest) As System.Threading.Tasks.Task(Of ListExtensionsResponse) Implements ReportingService2005Soap.ListExtensionsAsync
        Return MyBase.Channel.ListExtensionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets ExtensionType only; the array is read from the completed response.
    ''' </summary>
    Public Function ListExtensionsAsync(ByVal ExtensionType As ExtensionTypeEnum) As System.Threading.Tasks.Task(Of ListExtensionsResponse)
        Dim inValue As ListExtensionsRequest = New ListExtensionsRequest()
        inValue.ExtensionType = ExtensionType
        Return CType(Me,ReportingService2005Soap).ListExtensionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListEvents under a prefixed class name, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListEvents(ByVal request As ListEventsRequest) As ListEventsResponse Implements ReportingService2005Soap.ListEvents
        Return MyBase.Channel.ListEvents(request)
    End Function
    
    ''' <summary>
    ''' [Event] is bracketed because Event is a Visual Basic keyword. Sends an empty request and
    ''' returns the event array through Events.
    ''' </summary>
    Public Function ListEvents(<System.Runtime.InteropServices.OutAttribute()> ByRef Events() As [Event]) As ServerInfoHeader
        Dim inValue As ListEventsRequest = New ListEventsRequest()
        Dim retVal As ListEventsResponse = CType(Me,ReportingService2005Soap).ListEvents(inValue)
        Events = retVal.Events
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListEventsAsync(ByVal request As ListEventsRequest) As System.Threading.Tasks.Task(Of ListEventsResponse) Implements ReportingService2005Soap.ListEventsAsync
        Return MyBase.Channel.ListEventsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and returns the unawaited task.
    ''' </summary>
    Public Function ListEventsAsync() As System.Threading.Tasks.Task(Of ListEventsResponse)
        Dim inValue As ListEventsRequest = New ListEventsRequest()
        Return CType(Me,ReportingService2005Soap).ListEventsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based FireEvent, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FireEvent(ByVal request As FireEventRequest) As FireEventResponse Implements ReportingService2005Soap.FireEvent
        Return MyBase.Channel.FireEvent(request)
    End Function
    
    ''' <summary>
    ''' EventType and EventData are two adjacent strings filled in that order; neither is checked or
    ''' formatted here.
    ''' </summary>
    Public Function FireEvent(ByVal BatchHeader As BatchHeader, ByVal EventType As String, ByVal EventData As String) As ServerInfoHeader
        Dim inValue As FireEventRequest = New FireEventRequest()
        inValue.BatchHeader = BatchHeader
        inValue.EventType = EventType
        inValue.EventData = EventData
        Dim retVal As FireEventResponse = CType(Me,ReportingService2005Soap).FireEvent(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FireEventAsync(ByVal request As FireEventRequest) As System.Threading.Tasks.Task(Of FireEventResponse) Implements ReportingService2005Soap.FireEventAsync
        Return MyBase.Channel.FireEventAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function FireEventAsync(ByVal BatchHeader As BatchHeader, ByVal EventType As String, ByVal EventData As String) As System.Threading.Tasks.Task(Of FireEventResponse)
        Dim inValue As FireEventRequest = New FireEventRequest()
        inValue.BatchHeader = BatchHeader
        inValue.EventType = EventType
        inValue.EventData = EventData
        Return CType(Me,ReportingService2005Soap).FireEventAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListTasks keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListTasks(ByVal request As ListTasksRequest) As ListTasksResponse Implements ReportingService2005Soap.ListTasks
        Return MyBase.Channel.ListTasks(request)
    End Function
    
    ''' <summary>
    ''' Task in this signature is the contract's own type, distinct from
    ''' System.Threading.Tasks.Task, which the async signatures spell out in full. The
    ''' SecurityScopeEnum value goes onto the request and the Task array comes back.
    ''' </summary>
    Public Function ListTasks(ByVal SecurityScope As SecurityScopeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Tasks() As Task) As ServerInfoHeader
        Dim inValue As ListTasksRequest = New ListTasksRequest()
        inValue.SecurityScope = SecurityScope
        Dim retVal As ListTasksResponse = CType(Me,ReportingService2005Soap).ListTasks(inValue)
        Tasks = retVal.Tasks
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListTasks.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListTasksAsync(ByVal request As ListTasksRequest) As System.Threading.Tasks.Task(Of ListTasksResponse) Implements ReportingService2005Soap.ListTasksAsync
        Return MyBase.Channel.ListTasksAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets SecurityScope only; the contract Task array is read from the completed response.
    ''' </summary>
    Public Function ListTasksAsync(ByVal SecurityScope As SecurityScopeEnum) As System.Threading.Tasks.Task(Of ListTasksResponse)
        Dim inValue As ListTasksRequest = New ListTasksRequest()
        inValue.SecurityScope = SecurityScope
        Return CType(Me,ReportingService2005Soap).ListTasksAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListRoles keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListRoles(ByVal request As ListRolesRequest) As ListRolesResponse Implements ReportingService2005Soap.ListRoles
        Return MyBase.Channel.ListRoles(request)
    End Function
    
    ''' <summary>
    ''' Sends a SecurityScopeEnum value and returns the Role array.
    ''' </summary>
    Public Function ListRoles(ByVal SecurityScope As SecurityScopeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Roles() As Role) As ServerInfoHeader
        Dim inValue As ListRolesRequest = New ListRolesRequest()
        inValue.SecurityScope = SecurityScope
        Dim retVal As ListRolesResponse = CType(Me,ReportingService2005Soap).ListRoles(inValue)
        Roles = retVal.Roles
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListRoles.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListRolesAsync(ByVal request As ListRolesRequest) As System.Threading.Tasks.Task(Of ListRolesResponse) Implements ReportingService2005Soap.ListRolesAsync
        Return MyBase.Channel.ListRolesAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets SecurityScope only; Roles is read from the completed response.
    ''' </summary>
    Public Function ListRolesAsync(ByVal SecurityScope As SecurityScopeEnum) As System.Threading.Tasks.Task(Of ListRolesResponse)
        Dim inValue As ListRolesRequest = New ListRolesRequest()
        inValue.SecurityScope = SecurityScope
        Return CType(Me,ReportingService2005Soap).ListRolesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateRole, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateRole(ByVal request As CreateRoleRequest) As CreateRoleResponse Implements ReportingService2005Soap.CreateRole
        Return MyBase.Channel.CreateRole(request)
    End Function
    
    ''' <summary>
    ''' Name and Description are adjacent strings filled in that order, followed by the contract
    ''' Task array; all go onto the request by reference.
    ''' </summary>
    Public Function CreateRole(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As ServerInfoHeader
        Dim inValue As CreateRoleRequest = New CreateRoleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Dim retVal As CreateRoleResponse = CType(Me,ReportingService2005Soap).CreateRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateRoleAsync(ByVal request As CreateRoleRequest) As System.Threading.Tasks.Task(Of CreateRoleResponse) Implements ReportingService2005Soap.CreateRoleAsync
        Return MyBase.Channel.CreateRoleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function CreateRoleAsync(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As System.Threading.Tasks.Task(Of CreateRoleResponse)
        Dim inValue As CreateRoleRequest = New CreateRoleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Return CType(Me,ReportingService2005Soap).CreateRoleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based DeleteRole, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteRole(ByVal request As DeleteRoleRequest) As DeleteRoleResponse Implements ReportingService2005Soap.DeleteRole
        Return MyBase.Channel.DeleteRole(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and the role Name; only the ServerInfoHeader is returned.
    ''' </summary>
    Public Function DeleteRole(ByVal BatchHeader As BatchHeader, ByVal Name As String) As ServerInfoHeader
        Dim inValue As DeleteRoleRequest = New DeleteRoleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        Dim retVal As DeleteRoleResponse = CType(Me,ReportingService2005Soap).DeleteRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteRoleAsync(ByVal request As DeleteRoleRequest) As System.Threading.Tasks.Task(Of DeleteRoleResponse) Implements ReportingService2005Soap.DeleteRoleAsync
        Return MyBase.Channel.DeleteRoleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function DeleteRoleAsync(ByVal BatchHeader As BatchHeader, ByVal Name As String) As System.Threading.Tasks.Task(Of DeleteRoleResponse)
        Dim inValue As DeleteRoleRequest = New DeleteRoleRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        Return CType(Me,ReportingService2005Soap).DeleteRoleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetRoleProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRoleProperties(ByVal request As GetRolePropertiesRequest) As GetRolePropertiesResponse Implements ReportingService2005Soap.GetRoleProperties
        Return MyBase.Channel.GetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Returns Tasks and Description through ByRef arguments, in that order, which is the reverse
    ''' of the Description-then-Tasks order SetRoleProperties takes, so values read here must be
    ''' passed back in swapped positions.
    ''' </summary>
    Public Function GetRoleProperties(ByVal Name As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Tasks() As Task, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String) As ServerInfoHeader
        Dim inValue As GetRolePropertiesRequest = New GetRolePropertiesRequest()
        inValue.Name = Name
        Dim retVal As GetRolePropertiesResponse = CType(Me,ReportingService2005Soap).GetRoleProperties(inValue)
        Tasks = retVal.Tasks
        Description = retVal.Description
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation, visible to the editor; callers set Name on the
    ''' request and read Tasks and Description from the completed response.
    ''' </summary>
    Public Function GetRolePropertiesAsync(ByVal request As GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of GetRolePropertiesResponse) Implements ReportingService2005Soap.GetRolePropertiesAsync
        Return MyBase.Channel.GetRolePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetRoleProperties, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetRoleProperties(ByVal request As SetRolePropertiesRequest) As SetRolePropertiesResponse Implements ReportingService2005Soap.SetRoleProperties
        Return MyBase.Channel.SetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Same parameter order as CreateRole: Name, Description, then the Task array, all copied onto
    ''' the request as given.
    ''' </summary>
    Public Function SetRoleProperties(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As ServerInfoHeader
        Dim inValue As SetRolePropertiesRequest = New SetRolePropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Dim retVal As SetRolePropertiesResponse = CType(Me,ReportingService2005Soap).SetRoleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetRolePropertiesAsync(ByVal request As SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of SetRolePropertiesResponse) Implements ReportingService2005Soap.SetRolePropertiesAsync
        Return MyBase.Channel.SetRolePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function SetRolePropertiesAsync(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task) As System.Threading.Tasks.Task(Of SetRolePropertiesResponse)
        Dim inValue As SetRolePropertiesRequest = New SetRolePropertiesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.Tasks = Tasks
        Return CType(Me,ReportingService2005Soap).SetRolePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetSystemPolicies under a prefixed class name, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetSystemPolicies(ByVal request As GetSystemPoliciesRequest) As GetSystemPoliciesResponse Implements ReportingService2005Soap.GetSystemPolicies
        Return MyBase.Channel.GetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and returns the Policy array through Policies.
    ''' </summary>
    Public Function GetSystemPolicies(<System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As Policy) As ServerInfoHeader
        Dim inValue As GetSystemPoliciesRequest = New GetSystemPoliciesRequest()
        Dim retVal As GetSystemPoliciesResponse = CType(Me,ReportingService2005Soap).GetSystemPolicies(inValue)
        Policies = retVal.Policies
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemPoliciesAsync(ByVal request As GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of GetSystemPoliciesResponse) Implements ReportingService2005Soap.GetSystemPoliciesAsync
        Return MyBase.Channel.GetSystemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and returns the unawaited task.
    ''' </summary>
    Public Function GetSystemPoliciesAsync() As System.Threading.Tasks.Task(Of GetSystemPoliciesResponse)
        Dim inValue As GetSystemPoliciesRequest = New GetSystemPoliciesRequest()
        Return CType(Me,ReportingService2005Soap).GetSystemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetSystemPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSystemPolicies(ByVal request As SetSystemPoliciesRequest) As SetSystemPoliciesResponse Implements ReportingService2005Soap.SetSystemPolicies
        Return MyBase.Channel.SetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and the Policy array, the same element type GetSystemPolicies returns, so
    ''' a read, edit and write round trip needs no conversion.
    ''' </summary>
    Public Function SetSystemPolicies(ByVal BatchHeader As BatchHeader, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetSystemPoliciesRequest = New SetSystemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Policies = Policies
        Dim retVal As SetSystemPoliciesResponse = CType(Me,ReportingService2005Soap).SetSystemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSystemPoliciesAsync(ByVal request As SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of SetSystemPoliciesResponse) Implements ReportingService2005Soap.SetSystemPoliciesAsync
        Return MyBase.Channel.SetSystemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function SetSystemPoliciesAsync(ByVal BatchHeader As BatchHeader, ByVal Policies() As Policy) As System.Threading.Tasks.Task(Of SetSystemPoliciesResponse)
        Dim inValue As SetSystemPoliciesRequest = New SetSystemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Policies = Policies
        Return CType(Me,ReportingService2005Soap).SetSystemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPolicies(ByVal request As GetPoliciesRequest) As GetPoliciesResponse Implements ReportingService2005Soap.GetPolicies
        Return MyBase.Channel.GetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Returns the Policy array and the InheritParent flag for Item. Both are assigned only after
    ''' success; a caller's InheritParent stays at its earlier value if the call throws.
    ''' </summary>
    Public Function GetPolicies(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As ServerInfoHeader
        Dim inValue As GetPoliciesRequest = New GetPoliciesRequest()
        inValue.Item = Item
        Dim retVal As GetPoliciesResponse = CType(Me,ReportingService2005Soap).GetPolicies(inValue)
        Policies = retVal.Policies
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for GetPolicies and not marked Advanced; callers set Item on the request
    ''' and read both outputs from the completed response.
    ''' </summary>
    Public Function GetPoliciesAsync(ByVal request As GetPoliciesRequest) As System.Threading.Tasks.Task(Of GetPoliciesResponse) Implements ReportingService2005Soap.GetPoliciesAsync
        Return MyBase.Channel.GetPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPolicies(ByVal request As SetPoliciesRequest) As SetPoliciesResponse Implements ReportingService2005Soap.SetPolicies
        Return MyBase.Channel.SetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Item and the Policy array; there is no InheritParent input, unlike the
    ''' pair of outputs GetPolicies returns.
    ''' </summary>
    Public Function SetPolicies(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetPoliciesRequest = New SetPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Policies = Policies
        Dim retVal As SetPoliciesResponse = CType(Me,ReportingService2005Soap).SetPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPoliciesAsync(ByVal request As SetPoliciesRequest) As System.Threading.Tasks.Task(Of SetPoliciesResponse) Implements ReportingService2005Soap.SetPoliciesAsync
        Return MyBase.Channel.SetPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function SetPoliciesAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Policies() As Policy) As System.Threading.Tasks.Task(Of SetPoliciesResponse)
        Dim inValue As SetPoliciesRequest = New SetPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        inValue.Policies = Policies
        Return CType(Me,ReportingService2005Soap).SetPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based InheritParentSecurity, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurity(ByVal request As InheritParentSecurityRequest) As InheritParentSecurityResponse Implements ReportingService2005Soap.InheritParentSecurity
        Return MyBase.Channel.InheritParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' Sends only BatchHeader and Item; the ServerInfoHeader is the sole result.
    ''' </summary>
    Public Function InheritParentSecurity(ByVal BatchHeader As BatchHeader, ByVal Item As String) As ServerInfoHeader
        Dim inValue As InheritParentSecurityRequest = New InheritParentSecurityRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Dim retVal As InheritParentSecurityResponse = CType(Me,ReportingService2005Soap).InheritParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurityAsync(ByVal request As InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of InheritParentSecurityResponse) Implements ReportingService2005Soap.InheritParentSecurityAsync
        Return MyBase.Channel.InheritParentSecurityAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function InheritParentSecurityAsync(ByVal BatchHeader As BatchHeader, ByVal Item As String) As System.Threading.Tasks.Task(Of InheritParentSecurityResponse)
        Dim inValue As InheritParentSecurityRequest = New InheritParentSecurityRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).InheritParentSecurityAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetSystemPermissions under a prefixed class name, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetSystemPermissions(ByVal request As GetSystemPermissionsRequest) As GetSystemPermissionsResponse Implements ReportingService2005Soap.GetSystemPermissions
        Return MyBase.Channel.GetSystemPermissions(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and returns the permissions as a String array.
    ''' </summary>
    Public Function GetSystemPermissions(<System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetSystemPermissionsRequest = New GetSystemPermissionsRequest()
        Dim retVal As GetSystemPermissionsResponse = CType(Me,ReportingService2005Soap).GetSystemPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemPermissionsAsync(ByVal request As GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of GetSystemPermissionsResponse) Implements ReportingService2005Soap.GetSystemPermissionsAsync
        Return MyBase.Channel.GetSystemPermissionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and returns the unawaited task.
    ''' </summary>
    Public Function GetSystemPermissionsAsync() As System.Threading.Tasks.Task(Of GetSystemPermissionsResponse)
        Dim inValue As GetSystemPermissionsRequest = New GetSystemPermissionsRequest()
        Return CType(Me,ReportingService2005Soap).GetSystemPermissionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetPermissions keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPermissions(ByVal request As GetPermissionsRequest) As GetPermissionsResponse Implements ReportingService2005Soap.GetPermissions
        Return MyBase.Channel.GetPermissions(request)
    End Function
    
    ''' <summary>
    ''' Sends Item and returns a String array of permissions, assigned with no Nothing check.
    ''' </summary>
    Public Function GetPermissions(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetPermissionsRequest = New GetPermissionsRequest()
        inValue.Item = Item
        Dim retVal As GetPermissionsResponse = CType(Me,ReportingService2005Soap).GetPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetPermissions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetPermissionsAsync(ByVal request As GetPermissionsRequest) As System.Threading.Tasks.Task(Of GetPermissionsResponse) Implements ReportingService2005Soap.GetPermissionsAsync
        Return MyBase.Channel.GetPermissionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Item only; Permissions is read from the completed response.
    ''' </summary>
    Public Function GetPermissionsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of GetPermissionsResponse)
        Dim inValue As GetPermissionsRequest = New GetPermissionsRequest()
        inValue.Item = Item
        Return CType(Me,ReportingService2005Soap).GetPermissionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based LogonUser, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUser(ByVal request As LogonUserRequest) As LogonUserResponse Implements ReportingService2005Soap.LogonUser
        Return MyBase.Channel.LogonUser(request)
    End Function
    
    ''' <summary>
    ''' userName, password and authority are copied as plain strings onto the request fields of the
    ''' same lower-case names. Only the ServerInfoHeader is returned and none of the three values is
    ''' kept by this object after the call.
    ''' </summary>
    Public Function LogonUser(ByVal userName As String, ByVal password As String, ByVal authority As String) As ServerInfoHeader
        Dim inValue As LogonUserRequest = New LogonUserRequest()
        inValue.userName = userName
        inValue.password = password
        inValue.authority = authority
        Dim retVal As LogonUserResponse = CType(Me,ReportingService2005Soap).LogonUser(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUserAsync(ByVal request As LogonUserRequest) As System.Threading.Tasks.Task(Of LogonUserResponse) Implements ReportingService2005Soap.LogonUserAsync
        Return MyBase.Channel.LogonUserAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs; the request holds the strings until the channel sends
    ''' it.
    ''' </summary>
    Public Function LogonUserAsync(ByVal userName As String, ByVal password As String, ByVal authority As String) As System.Threading.Tasks.Task(Of LogonUserResponse)
        Dim inValue As LogonUserRequest = New LogonUserRequest()
        inValue.userName = userName
        inValue.password = password
        inValue.authority = authority
        Return CType(Me,ReportingService2005Soap).LogonUserAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based Logoff, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function Logoff(ByVal request As LogoffRequest) As LogoffResponse Implements ReportingService2005Soap.Logoff
        Return MyBase.Channel.Logoff(request)
    End Function
    
    ''' <summary>
    ''' Sends an empty request and returns the ServerInfoHeader; it does not close or dispose the
    ''' ClientBase channel, which stays usable for further calls.
    ''' </summary>
    Public Function Logoff() As ServerInfoHeader
        Dim inValue As LogoffRequest = New LogoffRequest()
        Dim retVal As LogoffResponse = CType(Me,ReportingService2005Soap).Logoff(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogoffAsync(ByVal request As LogoffRequest) As System.Threading.Tasks.Task(Of LogoffResponse) Implements ReportingService2005Soap.LogoffAsync
        Return MyBase.Channel.LogoffAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the empty request and returns the unawaited task.
    ''' </summary>
    Public Function LogoffAsync() As System.Threading.Tasks.Task(Of LogoffResponse)
        Dim inValue As LogoffRequest = New LogoffRequest()
        Return CType(Me,ReportingService2005Soap).LogoffAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based CreateModel, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateModel(ByVal request As CreateModelRequest) As CreateModelResponse Implements ReportingService2005Soap.CreateModel
        Return MyBase.Channel.CreateModel(request)
    End Function
    
    ''' <summary>
    ''' Like CreateReport but without an Overwrite flag: Model, Parent, the Definition bytes and the
    ''' Property array go onto the request, and Warnings is copied back after success.
    ''' </summary>
    Public Function CreateModel(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As [Property], <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As CreateModelRequest = New CreateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As CreateModelResponse = CType(Me,ReportingService2005Soap).CreateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateModelAsync(ByVal request As CreateModelRequest) As System.Threading.Tasks.Task(Of CreateModelResponse) Implements ReportingService2005Soap.CreateModelAsync
        Return MyBase.Channel.CreateModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same five inputs; Warnings is read from the completed response.
    ''' </summary>
    Public Function CreateModelAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of CreateModelResponse)
        Dim inValue As CreateModelRequest = New CreateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Definition = Definition
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).CreateModelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetModelDefinition keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelDefinition(ByVal request As GetModelDefinitionRequest) As GetModelDefinitionResponse Implements ReportingService2005Soap.GetModelDefinition
        Return MyBase.Channel.GetModelDefinition(request)
    End Function
    
    ''' <summary>
    ''' Sends Model and returns the definition bytes through Definition, assigned from the
    ''' response's array reference.
    ''' </summary>
    Public Function GetModelDefinition(ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetModelDefinitionRequest = New GetModelDefinitionRequest()
        inValue.Model = Model
        Dim retVal As GetModelDefinitionResponse = CType(Me,ReportingService2005Soap).GetModelDefinition(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for GetModelDefinition.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_GetModelDefinitionAsync(ByVal request As GetModelDefinitionRequest) As System.Threading.Tasks.Task(Of GetModelDefinitionResponse) Implements ReportingService2005Soap.GetModelDefinitionAsync
        Return MyBase.Channel.GetModelDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Model only; the bytes are read from the completed response.
    ''' </summary>
    Public Function GetModelDefinitionAsync(ByVal Model As String) As System.Threading.Tasks.Task(Of GetModelDefinitionResponse)
        Dim inValue As GetModelDefinitionRequest = New GetModelDefinitionRequest()
        inValue.Model = Model
        Return CType(Me,ReportingService2005Soap).GetModelDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetModelDefinition, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDefinition(ByVal request As SetModelDefinitionRequest) As SetModelDefinitionResponse Implements ReportingService2005Soap.SetModelDefinition
        Return MyBase.Channel.SetModelDefinition(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Model and the byte array, then copies Warnings back. The bytes are
    ''' neither copied nor checked here.
    ''' </summary>
    Public Function SetModelDefinition(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As SetModelDefinitionRequest = New SetModelDefinitionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Definition = Definition
        Dim retVal As SetModelDefinitionResponse = CType(Me,ReportingService2005Soap).SetModelDefinition(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDefinitionAsync(ByVal request As SetModelDefinitionRequest) As System.Threading.Tasks.Task(Of SetModelDefinitionResponse) Implements ReportingService2005Soap.SetModelDefinitionAsync
        Return MyBase.Channel.SetModelDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function SetModelDefinitionAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Definition() As Byte) As System.Threading.Tasks.Task(Of SetModelDefinitionResponse)
        Dim inValue As SetModelDefinitionRequest = New SetModelDefinitionRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.Definition = Definition
        Return CType(Me,ReportingService2005Soap).SetModelDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListModelPerspectives keeps the plain name; the async member is prefixed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelPerspectives(ByVal request As ListModelPerspectivesRequest) As ListModelPerspectivesResponse Implements ReportingService2005Soap.ListModelPerspectives
        Return MyBase.Channel.ListModelPerspectives(request)
    End Function
    
    ''' <summary>
    ''' Sends Model and returns a ModelCatalogItem array.
    ''' </summary>
    Public Function ListModelPerspectives(ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelCatalogItems() As ModelCatalogItem) As ServerInfoHeader
        Dim inValue As ListModelPerspectivesRequest = New ListModelPerspectivesRequest()
        inValue.Model = Model
        Dim retVal As ListModelPerspectivesResponse = CType(Me,ReportingService2005Soap).ListModelPerspectives(inValue)
        ModelCatalogItems = retVal.ModelCatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed async interface member for ListModelPerspectives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ServiceReference1_ReportingService2005Soap_ListModelPerspectivesAsync(ByVal request As ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of ListModelPerspectivesResponse) Implements ReportingService2005Soap.ListModelPerspectivesAsync
        Return MyBase.Channel.ListModelPerspectivesAsync(request)
    End Function
    
    ''' <summary>
    ''' Sets Model only; the array is read from the completed response.
    ''' </summary>
    Public Function ListModelPerspectivesAsync(ByVal Model As String) As System.Threading.Tasks.Task(Of ListModelPerspectivesResponse)
        Dim inValue As ListModelPerspectivesRequest = New ListModelPerspectivesRequest()
        inValue.Model = Model
        Return CType(Me,ReportingService2005Soap).ListModelPerspectivesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetUserModel, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUserModel(ByVal request As GetUserModelRequest) As GetUserModelResponse Implements ReportingService2005Soap.GetUserModel
        Return MyBase.Channel.GetUserModel(request)
    End Function
    
    ''' <summary>
    ''' Model and Perspective are adjacent strings filled in that order; the result bytes come back
    ''' through Definition.
    ''' </summary>
    Public Function GetUserModel(ByVal Model As String, ByVal Perspective As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As ServerInfoHeader
        Dim inValue As GetUserModelRequest = New GetUserModelRequest()
        inValue.Model = Model
        inValue.Perspective = Perspective
        Dim retVal As GetUserModelResponse = CType(Me,ReportingService2005Soap).GetUserModel(inValue)
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUserModelAsync(ByVal request As GetUserModelRequest) As System.Threading.Tasks.Task(Of GetUserModelResponse) Implements ReportingService2005Soap.GetUserModelAsync
        Return MyBase.Channel.GetUserModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function GetUserModelAsync(ByVal Model As String, ByVal Perspective As String) As System.Threading.Tasks.Task(Of GetUserModelResponse)
        Dim inValue As GetUserModelRequest = New GetUserModelRequest()
        inValue.Model = Model
        inValue.Perspective = Perspective
        Return CType(Me,ReportingService2005Soap).GetUserModelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListModelItemChildren, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelItemChildren(ByVal request As ListModelItemChildrenRequest) As ListModelItemChildrenResponse Implements ReportingService2005Soap.ListModelItemChildren
        Return MyBase.Channel.ListModelItemChildren(request)
    End Function
    
    ''' <summary>
    ''' Model and ModelItemID are copied with the Recursive flag; for example Recursive False and a
    ''' given ModelItemID send exactly those values, and ModelItems is set from the response
    ''' afterwards.
    ''' </summary>
    Public Function ListModelItemChildren(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelItems() As ModelItem) As ServerInfoHeader
        Dim inValue As ListModelItemChildrenRequest = New ListModelItemChildrenRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Recursive = Recursive
        Dim retVal As ListModelItemChildrenResponse = CType(Me,ReportingService2005Soap).ListModelItemChildren(inValue)
        ModelItems = retVal.ModelItems
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelItemChildrenAsync(ByVal request As ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of ListModelItemChildrenResponse) Implements ReportingService2005Soap.ListModelItemChildrenAsync
        Return MyBase.Channel.ListModelItemChildrenAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function ListModelItemChildrenAsync(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of ListModelItemChildrenResponse)
        Dim inValue As ListModelItemChildrenRequest = New ListModelItemChildrenRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Recursive = Recursive
        Return CType(Me,ReportingService2005Soap).ListModelItemChildrenAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetModelItemPermissions, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPermissions(ByVal request As GetModelItemPermissionsRequest) As GetModelItemPermissionsResponse Implements ReportingService2005Soap.GetModelItemPermissions
        Return MyBase.Channel.GetModelItemPermissions(request)
    End Function
    
    ''' <summary>
    ''' Sends Model and ModelItemID and returns a String array of permissions, like GetPermissions
    ''' does for catalog items.
    ''' </summary>
    Public Function GetModelItemPermissions(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As ServerInfoHeader
        Dim inValue As GetModelItemPermissionsRequest = New GetModelItemPermissionsRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As GetModelItemPermissionsResponse = CType(Me,ReportingService2005Soap).GetModelItemPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPermissionsAsync(ByVal request As GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of GetModelItemPermissionsResponse) Implements ReportingService2005Soap.GetModelItemPermissionsAsync
        Return MyBase.Channel.GetModelItemPermissionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function GetModelItemPermissionsAsync(ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of GetModelItemPermissionsResponse)
        Dim inValue As GetModelItemPermissionsRequest = New GetModelItemPermissionsRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Return CType(Me,ReportingService2005Soap).GetModelItemPermissionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GetModelItemPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPolicies(ByVal request As GetModelItemPoliciesRequest) As GetModelItemPoliciesResponse Implements ReportingService2005Soap.GetModelItemPolicies
        Return MyBase.Channel.GetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Returns the Policy array and the InheritParent flag for a model item, both copied only after
    ''' a successful call, mirroring GetPolicies.
    ''' </summary>
    Public Function GetModelItemPolicies(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As ServerInfoHeader
        Dim inValue As GetModelItemPoliciesRequest = New GetModelItemPoliciesRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As GetModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).GetModelItemPolicies(inValue)
        Policies = retVal.Policies
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The only async path for this operation, visible to the editor; callers set Model and
    ''' ModelItemID on the request and read both outputs from the completed response.
    ''' </summary>
    Public Function GetModelItemPoliciesAsync(ByVal request As GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of GetModelItemPoliciesResponse) Implements ReportingService2005Soap.GetModelItemPoliciesAsync
        Return MyBase.Channel.GetModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-based SetModelItemPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelItemPolicies(ByVal request As SetModelItemPoliciesRequest) As SetModelItemPoliciesResponse Implements ReportingService2005Soap.SetModelItemPolicies
        Return MyBase.Channel.SetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Model, ModelItemID and the Policy array; the two strings are filled in
    ''' that order and a swap would compile.
    ''' </summary>
    Public Function SetModelItemPolicies(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As Policy) As ServerInfoHeader
        Dim inValue As SetModelItemPoliciesRequest = New SetModelItemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Policies = Policies
        Dim retVal As SetModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).SetModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelItemPoliciesAsync(ByVal request As SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of SetModelItemPoliciesResponse) Implements ReportingService2005Soap.SetModelItemPoliciesAsync
        Return MyBase.Channel.SetModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function SetModelItemPoliciesAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As Policy) As System.Threading.Tasks.Task(Of SetModelItemPoliciesResponse)
        Dim inValue As SetModelItemPoliciesRequest = New SetModelItemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Policies = Policies
        Return CType(Me,ReportingService2005Soap).SetModelItemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based InheritModelItemParentSecurity, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritModelItemParentSecurity(ByVal request As InheritModelItemParentSecurityRequest) As InheritModelItemParentSecurityResponse Implements ReportingService2005Soap.InheritModelItemParentSecurity
        Return MyBase.Channel.InheritModelItemParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader, Model and ModelItemID only; the ServerInfoHeader is the sole result.
    ''' </summary>
    Public Function InheritModelItemParentSecurity(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String) As ServerInfoHeader
        Dim inValue As InheritModelItemParentSecurityRequest = New InheritModelItemParentSecurityRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As InheritModelItemParentSecurityResponse = CType(Me,ReportingService2005Soap).InheritModelItemParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritModelItemParentSecurityAsync(ByVal request As InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of InheritModelItemParentSecurityResponse) Implements ReportingService2005Soap.InheritModelItemParentSecurityAsync
        Return MyBase.Channel.InheritModelItemParentSecurityAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same three inputs.
    ''' </summary>
    Public Function InheritModelItemParentSecurityAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of InheritModelItemParentSecurityResponse)
        Dim inValue As InheritModelItemParentSecurityRequest = New InheritModelItemParentSecurityRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Return CType(Me,ReportingService2005Soap).InheritModelItemParentSecurityAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based RemoveAllModelItemPolicies, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RemoveAllModelItemPolicies(ByVal request As RemoveAllModelItemPoliciesRequest) As RemoveAllModelItemPoliciesResponse Implements ReportingService2005Soap.RemoveAllModelItemPolicies
        Return MyBase.Channel.RemoveAllModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Takes no ModelItemID, only BatchHeader and Model, unlike the other model-item policy calls
    ''' here.
    ''' </summary>
    Public Function RemoveAllModelItemPolicies(ByVal BatchHeader As BatchHeader, ByVal Model As String) As ServerInfoHeader
        Dim inValue As RemoveAllModelItemPoliciesRequest = New RemoveAllModelItemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Dim retVal As RemoveAllModelItemPoliciesResponse = CType(Me,ReportingService2005Soap).RemoveAllModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RemoveAllModelItemPoliciesAsync(ByVal request As RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RemoveAllModelItemPoliciesResponse) Implements ReportingService2005Soap.RemoveAllModelItemPoliciesAsync
        Return MyBase.Channel.RemoveAllModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request.
    ''' </summary>
    Public Function RemoveAllModelItemPoliciesAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of RemoveAllModelItemPoliciesResponse)
        Dim inValue As RemoveAllModelItemPoliciesRequest = New RemoveAllModelItemPoliciesRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Return CType(Me,ReportingService2005Soap).RemoveAllModelItemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based SetModelDrillthroughReports, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDrillthroughReports(ByVal request As SetModelDrillthroughReportsRequest) As SetModelDrillthroughReportsResponse Implements ReportingService2005Soap.SetModelDrillthroughReports
        Return MyBase.Channel.SetModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Sends a ModelDrillthroughReport array for one model item; the array type matches
    ''' ListModelDrillthroughReports' output, so results read there can be passed back here.
    ''' </summary>
    Public Function SetModelDrillthroughReports(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As ModelDrillthroughReport) As ServerInfoHeader
        Dim inValue As SetModelDrillthroughReportsRequest = New SetModelDrillthroughReportsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Reports = Reports
        Dim retVal As SetModelDrillthroughReportsResponse = CType(Me,ReportingService2005Soap).SetModelDrillthroughReports(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDrillthroughReportsAsync(ByVal request As SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of SetModelDrillthroughReportsResponse) Implements ReportingService2005Soap.SetModelDrillthroughReportsAsync
        Return MyBase.Channel.SetModelDrillthroughReportsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same four inputs.
    ''' </summary>
    Public Function SetModelDrillthroughReportsAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As ModelDrillthroughReport) As System.Threading.Tasks.Task(Of SetModelDrillthroughReportsResponse)
        Dim inValue As SetModelDrillthroughReportsRequest = New SetModelDrillthroughReportsRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Reports = Reports
        Return CType(Me,ReportingService2005Soap).SetModelDrillthroughReportsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based ListModelDrillthroughReports, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelDrillthroughReports(ByVal request As ListModelDrillthroughReportsRequest) As ListModelDrillthroughReportsResponse Implements ReportingService2005Soap.ListModelDrillthroughReports
        Return MyBase.Channel.ListModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Sends Model and ModelItemID and returns the ModelDrillthroughReport array through Reports.
    ''' </summary>
    Public Function ListModelDrillthroughReports(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Reports() As ModelDrillthroughReport) As ServerInfoHeader
        Dim inValue As ListModelDrillthroughReportsRequest = New ListModelDrillthroughReportsRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As ListModelDrillthroughReportsResponse = CType(Me,ReportingService2005Soap).ListModelDrillthroughReports(inValue)
        Reports = retVal.Reports
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelDrillthroughReportsAsync(ByVal request As ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of ListModelDrillthroughReportsResponse) Implements ReportingService2005Soap.ListModelDrillthroughReportsAsync
        Return MyBase.Channel.ListModelDrillthroughReportsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same two inputs.
    ''' </summary>
    Public Function ListModelDrillthroughReportsAsync(ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of ListModelDrillthroughReportsResponse)
        Dim inValue As ListModelDrillthroughReportsRequest = New ListModelDrillthroughReportsRequest()
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Return CType(Me,ReportingService2005Soap).ListModelDrillthroughReportsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based GenerateModel, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GenerateModel(ByVal request As GenerateModelRequest) As GenerateModelResponse Implements ReportingService2005Soap.GenerateModel
        Return MyBase.Channel.GenerateModel(request)
    End Function
    
    ''' <summary>
    ''' DataSource, Model and Parent are three adjacent strings filled in that order, followed by
    ''' the Property array; Warnings is copied back after success.
    ''' </summary>
    Public Function GenerateModel(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As [Property], <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As GenerateModelRequest = New GenerateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As GenerateModelResponse = CType(Me,ReportingService2005Soap).GenerateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GenerateModelAsync(ByVal request As GenerateModelRequest) As System.Threading.Tasks.Task(Of GenerateModelResponse) Implements ReportingService2005Soap.GenerateModelAsync
        Return MyBase.Channel.GenerateModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form with the same five inputs.
    ''' </summary>
    Public Function GenerateModelAsync(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As [Property]) As System.Threading.Tasks.Task(Of GenerateModelResponse)
        Dim inValue As GenerateModelRequest = New GenerateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.DataSource = DataSource
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Properties = Properties
        Return CType(Me,ReportingService2005Soap).GenerateModelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-based RegenerateModel, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegenerateModel(ByVal request As RegenerateModelRequest) As RegenerateModelResponse Implements ReportingService2005Soap.RegenerateModel
        Return MyBase.Channel.RegenerateModel(request)
    End Function
    
    ''' <summary>
    ''' Sends BatchHeader and Model and returns Warnings; unlike GenerateModel it takes no data
    ''' source or parent string.
    ''' </summary>
    Public Function RegenerateModel(ByVal BatchHeader As BatchHeader, ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As Warning) As ServerInfoHeader
        Dim inValue As RegenerateModelRequest = New RegenerateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Dim retVal As RegenerateModelResponse = CType(Me,ReportingService2005Soap).RegenerateModel(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegenerateModelAsync(ByVal request As RegenerateModelRequest) As System.Threading.Tasks.Task(Of RegenerateModelResponse) Implements ReportingService2005Soap.RegenerateModelAsync
        Return MyBase.Channel.RegenerateModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the same two-field request; Warnings is read from the completed response.
    ''' </summary>
    Public Function RegenerateModelAsync(ByVal BatchHeader As BatchHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of RegenerateModelResponse)
        Dim inValue As RegenerateModelRequest = New RegenerateModelRequest()
        inValue.BatchHeader = BatchHeader
        inValue.Model = Model
        Return CType(Me,ReportingService2005Soap).RegenerateModelAsync(inValue)
    End Function
End Class
