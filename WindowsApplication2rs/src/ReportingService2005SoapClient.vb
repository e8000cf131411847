
''' <summary>
''' Proxy over ClientBase for the ReportingService2005Soap contract. Each operation comes in two
''' shapes. One is a contract member that takes and returns whole request and response messages.
''' The other is a set of convenience overloads. The synchronous convenience form fills a
''' request from its arguments, copies response fields into ByRef arguments and returns the
''' response's ServerInfoHeader. The asynchronous one returns a Task of the whole response,
''' since the values only exist once that Task completes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class ReportingService2005SoapClient
    Inherits System.ServiceModel.ClientBase(Of WindowsApplication2.rs.ReportingService2005Soap)
    Implements WindowsApplication2.rs.ReportingService2005Soap

#If NETFRAMEWORK Then
    ''' <summary>
    ''' Takes the client endpoint for this contract from the application configuration;
    ''' ClientBase throws if the configuration holds none for it, or more than one.
    ''' </summary>
    Public Sub New()
        ' Compiled only when NETFRAMEWORK is defined, like the three constructors below it. A
        ' build for another target keeps just the constructor that takes a Binding and an
        ' EndpointAddress, so code that builds this client from configuration will not compile
        ' there.
        MyBase.New
    End Sub

    ''' <summary>
    ''' The name has to match a client endpoint entry in the application configuration, or
    ''' construction throws.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Use this overload when the configuration lists several endpoints for this contract. The
        ' parameterless constructor cannot choose among them, but the name picks exactly one
        ' entry.
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' The string is turned into an EndpointAddress, so a malformed URI throws here. Binding
    ''' and behaviours still come from the named configuration entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The address given here replaces the one in the configuration entry, while binding and
        ' behaviours stay as configured. One entry can therefore serve several servers by changing
        ' only this argument.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress object can also carry identity and
    ''' headers for the endpoint.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' No string is parsed in this overload, so a malformed-URI exception cannot start here. It
        ' can only come from wherever the caller built the EndpointAddress.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
#End If

    ''' <summary>
    ''' Nothing is read from configuration. The caller supplies every binding setting, including
    ''' timeouts and message size quotas, which matter for the byte-array operations below.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Sits outside the NETFRAMEWORK block, so it is compiled for every target. Because nothing
        ' is read from configuration, it also works where no configuration file exists at all.
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Marked Advanced, so editors that hide advanced members leave it out of completion lists.
    ''' It implements the contract operation under a prefixed name, so outside code reaches
    ''' ListSecureMethods(request) only through a ReportingService2005Soap reference or this
    ''' name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListSecureMethods(ByVal request As WindowsApplication2.rs.ListSecureMethodsRequest) As WindowsApplication2.rs.ListSecureMethodsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListSecureMethods
        ' Channel comes from ClientBase, and the first call through it opens the client if it
        ' is not yet open. After a communication failure the client is faulted and later calls
        ' through it throw, so it has to be aborted and a new one built.
        Return MyBase.Channel.ListSecureMethods(request)
    End Function

    ''' <summary>
    ''' OutAttribute only marks the parameter as an output in metadata. Visual Basic still treats it
    ''' as a plain ByRef, so the caller's variable needs no value beforehand and is overwritten by
    ''' the response array.
    ''' </summary>
    Public Function ListSecureMethods(<System.Runtime.InteropServices.OutAttribute()> ByRef ListSecureMethodsResult As String()) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request is built on each call, so overlapping calls on one client never share
        ' request state. No field is set, because the operation has no inputs.
        Dim request As WindowsApplication2.rs.ListSecureMethodsRequest = New WindowsApplication2.rs.ListSecureMethodsRequest()
        ' The cast to the contract interface is what reaches the request-taking member, which
        ' this class exposes only as rs_ReportingService2005Soap_ListSecureMethods. Every
        ' convenience method below calls through the same cast.
        Dim retVal As WindowsApplication2.rs.ListSecureMethodsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSecureMethods(request)
        ' Out values are assigned only after the call returns. If the call throws, none of the
        ' lines below run and the caller's variables keep whatever they held before.
        ListSecureMethodsResult = retVal.ListSecureMethodsResult
        ' Assigning to the function name sets the return value without leaving the method; End
        ' Function follows straight after.
        ListSecureMethods = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not renamed, because the convenience ListSecureMethodsAsync below takes no arguments and
    ''' cannot be confused with this one-argument form. Callers that already hold a request can call
    ''' it by this name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSecureMethodsAsync(ByVal request As WindowsApplication2.rs.ListSecureMethodsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSecureMethodsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListSecureMethodsAsync
        ' Server faults come back through the returned Task rather than through ByRef values.
        Return MyBase.Channel.ListSecureMethodsAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the synchronous form, this returns no ServerInfoHeader by itself. Both that header
    ''' and the string array sit on the response once the Task completes, for example (Await
    ''' client.ListSecureMethodsAsync()).ListSecureMethodsResult.
    ''' </summary>
    Public Function ListSecureMethodsAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSecureMethodsResponse)
        ' A local request for each call; it is not reused after the Task is handed back.
        Dim request As WindowsApplication2.rs.ListSecureMethodsRequest = New WindowsApplication2.rs.ListSecureMethodsRequest()
        ' Sends an empty request; the string array is ListSecureMethodsResult on the Task's
        ' response.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSecureMethodsAsync(request)
    End Function

    ''' <summary>
    ''' Renamed for the same reason as rs_ReportingService2005Soap_ListSecureMethods: the
    ''' convenience CreateBatch below also takes a single argument, a ByRef String. Outside code
    ''' reaches this member by a ReportingService2005Soap reference or the prefixed name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_CreateBatch(ByVal request As WindowsApplication2.rs.CreateBatchRequest) As WindowsApplication2.rs.CreateBatchResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateBatch
        ' Passes the caller's request object straight to the channel and returns the whole
        ' response. Unpacking BatchID is left to the convenience overload below.
        Return MyBase.Channel.CreateBatch(request)
    End Function

    ''' <summary>
    ''' BatchID is the only value the response adds to the ServerInfoHeader.
    ''' </summary>
    Public Function CreateBatch(<System.Runtime.InteropServices.OutAttribute()> ByRef BatchID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Nothing goes into the request. The batch identifier is produced by the server and only
        ' arrives in the response.
        Dim request As WindowsApplication2.rs.CreateBatchRequest = New WindowsApplication2.rs.CreateBatchRequest()
        ' This class never builds a BatchHeader from the returned BatchID. A caller that wants
        ' later calls to join the batch must put the ID into a BatchHeader itself and pass it to
        ' those calls.
        Dim retVal As WindowsApplication2.rs.CreateBatchResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateBatch(request)
        ' A String ByRef, so after an exception the caller's variable still holds its earlier
        ' value, Nothing included.
        BatchID = retVal.BatchID
        ' If the response carries no ServerInfoHeader, Nothing is what the caller gets back; no
        ' default header is made here.
        CreateBatch = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps the contract name because CreateBatchAsync() below has no parameters and so does not
    ''' clash with this one.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateBatchAsync(ByVal request As WindowsApplication2.rs.CreateBatchRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateBatchResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateBatchAsync
        Return MyBase.Channel.CreateBatchAsync(request)
    End Function

    ''' <summary>
    ''' The new batch ID is read from the completed response, for example id = (Await
    ''' client.CreateBatchAsync()).BatchID.
    ''' </summary>
    Public Function CreateBatchAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateBatchResponse)
        Dim request As WindowsApplication2.rs.CreateBatchRequest = New WindowsApplication2.rs.CreateBatchRequest()
        ' The Task goes back unawaited, so this method returns before the server has answered, and
        ' any fault appears only when the Task is awaited.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateBatchAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because CancelBatch(BatchHeader) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_CancelBatch(ByVal request As WindowsApplication2.rs.CancelBatchRequest) As WindowsApplication2.rs.CancelBatchResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CancelBatch
        ' Hands the request to the channel unchanged; the BatchHeader inside it is whatever the
        ' caller put there.
        Return MyBase.Channel.CancelBatch(request)
    End Function

    ''' <summary>
    ''' Only the header goes into the request, passed on as given.
    ''' </summary>
    Public Function CancelBatch(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader) As WindowsApplication2.rs.ServerInfoHeader
        ' Only BatchHeader is set; a request with no header has no batch to name, and no check
        ' here stops that.
        Dim request As WindowsApplication2.rs.CancelBatchRequest = New WindowsApplication2.rs.CancelBatchRequest()
        ' A Nothing header goes into the request unchanged; whether the server then accepts the
        ' call is decided on the server side.
        request.BatchHeader = BatchHeader
        Dim retVal As WindowsApplication2.rs.CancelBatchResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CancelBatch(request)
        ' CancelBatchResponse carries nothing else that this method returns, so the header is the
        ' whole result.
        CancelBatch = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed name again, so CancelBatchAsync(BatchHeader) below reaches this member only
    ''' through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_CancelBatchAsync(ByVal request As WindowsApplication2.rs.CancelBatchRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CancelBatchResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CancelBatchAsync
        ' Returns the channel's Task as it is; nothing is awaited, wrapped or unpacked on this
        ' side.
        Return MyBase.Channel.CancelBatchAsync(request)
    End Function

    ''' <summary>
    ''' Builds its own request around the header, for example CancelBatchAsync(bh) sends a
    ''' CancelBatchRequest whose only field set is BatchHeader = bh.
    ''' </summary>
    Public Function CancelBatchAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CancelBatchResponse)
        Dim request As WindowsApplication2.rs.CancelBatchRequest = New WindowsApplication2.rs.CancelBatchRequest()
        ' The header object itself goes into the request, so the caller should leave it unchanged
        ' until the Task completes.
        request.BatchHeader = BatchHeader
        ' Goes through the interface because the request-taking member behind it carries the
        ' prefixed name.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CancelBatchAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because ExecuteBatch(BatchHeader) below also has exactly one parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ExecuteBatch(ByVal request As WindowsApplication2.rs.ExecuteBatchRequest) As WindowsApplication2.rs.ExecuteBatchResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ExecuteBatch
        ' The caller's ExecuteBatchRequest goes out as built, with no field checked.
        Return MyBase.Channel.ExecuteBatch(request)
    End Function

    ''' <summary>
    ''' Same shape as CancelBatch: only the header goes out and only the ServerInfoHeader comes
    ''' back.
    ''' </summary>
    Public Function ExecuteBatch(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request wraps only the header; the operations collected under that batch are not
        ' listed here.
        Dim request As WindowsApplication2.rs.ExecuteBatchRequest = New WindowsApplication2.rs.ExecuteBatchRequest()
        ' The header passed in is what names the batch. For example, a header holding the ID that
        ' CreateBatch returned asks the server to run that batch.
        request.BatchHeader = BatchHeader
        ' A failure on the server surfaces here as an exception, and the header line below never
        ' runs.
        Dim retVal As WindowsApplication2.rs.ExecuteBatchResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ExecuteBatch(request)
        ' ServerInfoHeader is the only field read from ExecuteBatchResponse.
        ExecuteBatch = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because the convenience ExecuteBatchAsync below takes one argument, a BatchHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ExecuteBatchAsync(ByVal request As WindowsApplication2.rs.ExecuteBatchRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ExecuteBatchResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ExecuteBatchAsync
        ' The Task from the channel is returned directly, so completion and faults belong to that
        ' Task.
        Return MyBase.Channel.ExecuteBatchAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ExecuteBatch(BatchHeader); only the header goes into the request.
    ''' </summary>
    Public Function ExecuteBatchAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ExecuteBatchResponse)
        Dim request As WindowsApplication2.rs.ExecuteBatchRequest = New WindowsApplication2.rs.ExecuteBatchRequest()
        ' The BatchHeader is placed in the request as given, Nothing included.
        request.BatchHeader = BatchHeader
        ' Reaches the prefixed member through the interface cast.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ExecuteBatchAsync(request)
    End Function

    ''' <summary>
    ''' Shares its name with the convenience GetSystemProperties below, but that overload has two
    ''' parameters, so calls resolve by argument count with no renaming needed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemProperties(ByVal request As WindowsApplication2.rs.GetSystemPropertiesRequest) As WindowsApplication2.rs.GetSystemPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemProperties
        ' Returns the whole GetSystemPropertiesResponse, so a caller of this form reads Values and
        ' ServerInfoHeader from it directly.
        Return MyBase.Channel.GetSystemProperties(request)
    End Function

    ''' <summary>
    ''' Properties is sent as given. Values is copied from the response as it stands, Nothing
    ''' included.
    ''' </summary>
    Public Function GetSystemProperties(ByVal Properties() As WindowsApplication2.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef Values() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' The request starts empty and then receives only the property list.
        Dim request As WindowsApplication2.rs.GetSystemPropertiesRequest = New WindowsApplication2.rs.GetSystemPropertiesRequest()
        ' The Property array names which system properties to fetch. An empty array and Nothing
        ' both pass through to the request unchanged.
        request.Properties = Properties
        ' Blocks for the reply; an exception here leaves Values as the caller had it.
        Dim retVal As WindowsApplication2.rs.GetSystemPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemProperties(request)
        ' Values is assigned only on a normal return, to the array the response holds.
        Values = retVal.Values
        ' The function name is used as the return variable here, and End Function follows.
        GetSystemProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetSystemPropertiesAsync(Properties) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetSystemPropertiesAsync(ByVal request As WindowsApplication2.rs.GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemPropertiesAsync
        ' Nothing is copied into or out of the request on this path.
        Return MyBase.Channel.GetSystemPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' The property values arrive as Values on the Task's response.
    ''' </summary>
    Public Function GetSystemPropertiesAsync(ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPropertiesResponse)
        ' A new request per call keeps concurrent calls apart.
        Dim request As WindowsApplication2.rs.GetSystemPropertiesRequest = New WindowsApplication2.rs.GetSystemPropertiesRequest()
        ' The array reference goes into the request; this method keeps nothing else.
        request.Properties = Properties
        ' Returns the Task of the whole response; Values and the header are both read from it
        ' after completion.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because SetSystemProperties(Properties) below also has one parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_SetSystemProperties(ByVal request As WindowsApplication2.rs.SetSystemPropertiesRequest) As WindowsApplication2.rs.SetSystemPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetSystemProperties
        ' Passes the caller's request through untouched.
        Return MyBase.Channel.SetSystemProperties(request)
    End Function

    ''' <summary>
    ''' Only a ServerInfoHeader comes back, so for this and the other calls without ByRef
    ''' results, success means the call returned without an exception.
    ''' </summary>
    Public Function SetSystemProperties(ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Properties goes into the request; no BatchHeader is involved in this operation.
        Dim request As WindowsApplication2.rs.SetSystemPropertiesRequest = New WindowsApplication2.rs.SetSystemPropertiesRequest()
        ' Each Property in the array is sent as given; nothing here checks names or values.
        request.Properties = Properties
        ' Any server refusal comes back as an exception from this line.
        Dim retVal As WindowsApplication2.rs.SetSystemPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSystemProperties(request)
        ' Returns only the header, so on a normal return the caller learns nothing more than that
        ' the call did not throw.
        SetSystemProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because SetSystemPropertiesAsync(Properties) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_SetSystemPropertiesAsync(ByVal request As WindowsApplication2.rs.SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSystemPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetSystemPropertiesAsync
        ' The channel's Task goes back unchanged.
        Return MyBase.Channel.SetSystemPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async form of SetSystemProperties; the result Task carries only the response, whose useful
    ''' content is the header.
    ''' </summary>
    Public Function SetSystemPropertiesAsync(ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSystemPropertiesResponse)
        Dim request As WindowsApplication2.rs.SetSystemPropertiesRequest = New WindowsApplication2.rs.SetSystemPropertiesRequest()
        ' The caller's array is what gets sent.
        request.Properties = Properties
        ' Reaches the prefixed member by the interface.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSystemPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name because DeleteItem(BatchHeader, Item) below takes two arguments, so
    ''' the two overloads differ in count.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItem(ByVal request As WindowsApplication2.rs.DeleteItemRequest) As WindowsApplication2.rs.DeleteItemResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteItem
        ' The request passes straight to the channel with whatever Item and BatchHeader the caller
        ' set.
        Return MyBase.Channel.DeleteItem(request)
    End Function

    ''' <summary>
    ''' BatchHeader and Item go out unchanged; a refused delete shows up as an exception, not as
    ''' a return value.
    ''' </summary>
    Public Function DeleteItem(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Each call gets its own request object.
        Dim request As WindowsApplication2.rs.DeleteItemRequest = New WindowsApplication2.rs.DeleteItemRequest()
        ' A BatchHeader lets the delete join a batch built with CreateBatch; Nothing sends it on
        ' its own.
        request.BatchHeader = BatchHeader
        ' Item is the path string as given, for example "/Sales/Old Report"; nothing here trims or
        ' checks it.
        request.Item = Item
        Dim retVal As WindowsApplication2.rs.DeleteItemResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteItem(request)
        ' The header is the only value DeleteItemResponse offers.
        DeleteItem = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed because DeleteItemAsync(BatchHeader, Item) below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItemAsync(ByVal request As WindowsApplication2.rs.DeleteItemRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteItemResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteItemAsync
        ' The Task is returned as the channel made it.
        Return MyBase.Channel.DeleteItemAsync(request)
    End Function

    ''' <summary>
    ''' Same two inputs as the synchronous form, but the result is the Task of the response rather
    ''' than its header.
    ''' </summary>
    Public Function DeleteItemAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteItemResponse)
        Dim request As WindowsApplication2.rs.DeleteItemRequest = New WindowsApplication2.rs.DeleteItemRequest()
        request.BatchHeader = BatchHeader
        ' Item goes in unchanged, as in the synchronous form.
        request.Item = Item
        ' Goes through the interface, which here reaches DeleteItemAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteItemAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because the convenience MoveItem below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItem(ByVal request As WindowsApplication2.rs.MoveItemRequest) As WindowsApplication2.rs.MoveItemResponse Implements WindowsApplication2.rs.ReportingService2005Soap.MoveItem
        ' Forwards the request as built by the caller.
        Return MyBase.Channel.MoveItem(request)
    End Function

    ''' <summary>
    ''' Item and Target are sent as given; no path is checked or normalised on this side.
    ''' </summary>
    Public Function MoveItem(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Target As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for this move only.
        Dim request As WindowsApplication2.rs.MoveItemRequest = New WindowsApplication2.rs.MoveItemRequest()
        ' The BatchHeader is optional on this side; Nothing is simply sent as Nothing.
        request.BatchHeader = BatchHeader
        ' Item is the source path; for example Item "/A/Report" with Target "/B/Report" sends both
        ' strings exactly like that.
        request.Item = Item
        ' Target is sent as written; nothing here checks that Target differs from Item.
        request.Target = Target
        ' Both paths reach the server in one request, and any refusal arrives as an exception
        ' here.
        Dim retVal As WindowsApplication2.rs.MoveItemResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).MoveItem(request)
        ' Returns only the header; the new location is the Target the caller already has.
        MoveItem = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, because MoveItemAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItemAsync(ByVal request As WindowsApplication2.rs.MoveItemRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.MoveItemResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.MoveItemAsync
        ' The channel's Task is passed back as is.
        Return MyBase.Channel.MoveItemAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of MoveItem; the three inputs go into one request.
    ''' </summary>
    Public Function MoveItemAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Target As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.MoveItemResponse)
        Dim request As WindowsApplication2.rs.MoveItemRequest = New WindowsApplication2.rs.MoveItemRequest()
        request.BatchHeader = BatchHeader
        request.Item = Item
        ' Target is copied into the request as given.
        request.Target = Target
        ' The interface cast reaches MoveItemAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).MoveItemAsync(request)
    End Function

    ''' <summary>
    ''' Shares its name with the three-argument convenience ListChildren below, so the argument
    ''' count picks the overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildren(ByVal request As WindowsApplication2.rs.ListChildrenRequest) As WindowsApplication2.rs.ListChildrenResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListChildren
        ' Returns the full response, CatalogItems and header both, untouched.
        Return MyBase.Channel.ListChildren(request)
    End Function

    ''' <summary>
    ''' Recursive is sent as given. CatalogItems is the response array as it stands, so a
    ''' Nothing there reaches the caller unchanged.
    ''' </summary>
    Public Function ListChildren(ByVal Item As String, ByVal Recursive As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef CatalogItems() As WindowsApplication2.rs.CatalogItem) As WindowsApplication2.rs.ServerInfoHeader
        ' New request per call; only Item and Recursive are set.
        Dim request As WindowsApplication2.rs.ListChildrenRequest = New WindowsApplication2.rs.ListChildrenRequest()
        ' Item names the folder whose children are listed, for example "/" for the root; no path
        ' checks here.
        request.Item = Item
        ' Recursive is a plain Boolean copied across; True asks for descendants at every depth and
        ' False for direct children only, and this side does nothing more with it.
        request.Recursive = Recursive
        ' Blocks until the listing arrives; with Recursive True and a large tree the reply can be
        ' big, and its size limits come from the binding.
        Dim retVal As WindowsApplication2.rs.ListChildrenResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListChildren(request)
        ' The caller's array variable is replaced, not filled, so any array it held before is
        ' dropped on a normal return.
        CatalogItems = retVal.CatalogItems
        ' The header goes back as the function result.
        ListChildren = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because ListChildrenAsync below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildrenAsync(ByVal request As WindowsApplication2.rs.ListChildrenRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListChildrenResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListChildrenAsync
        ' Returns the channel's Task unchanged.
        Return MyBase.Channel.ListChildrenAsync(request)
    End Function

    ''' <summary>
    ''' Async form of ListChildren; CatalogItems is read from the completed response, for example
    ''' (Await client.ListChildrenAsync("/", False)).CatalogItems.
    ''' </summary>
    Public Function ListChildrenAsync(ByVal Item As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListChildrenResponse)
        Dim request As WindowsApplication2.rs.ListChildrenRequest = New WindowsApplication2.rs.ListChildrenRequest()
        request.Item = Item
        ' Recursive goes in exactly as passed.
        request.Recursive = Recursive
        ' The interface cast resolves to ListChildrenAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListChildrenAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name since ListDependentItems below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListDependentItems(ByVal request As WindowsApplication2.rs.ListDependentItemsRequest) As WindowsApplication2.rs.ListDependentItemsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListDependentItems
        ' The response is returned whole.
        Return MyBase.Channel.ListDependentItems(request)
    End Function

    ''' <summary>
    ''' CatalogItems is copied straight from the response; an exception leaves the caller's
    ''' array as it was.
    ''' </summary>
    Public Function ListDependentItems(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CatalogItems() As WindowsApplication2.rs.CatalogItem) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes into the request.
        Dim request As WindowsApplication2.rs.ListDependentItemsRequest = New WindowsApplication2.rs.ListDependentItemsRequest()
        ' Item is the path of the item whose dependents are asked for, sent as given.
        request.Item = Item
        ' The call that fills CatalogItems; it blocks until the reply arrives.
        Dim retVal As WindowsApplication2.rs.ListDependentItemsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListDependentItems(request)
        ' The response array is handed over by reference assignment, replacing whatever the
        ' caller's variable held.
        CatalogItems = retVal.CatalogItems
        ' As with the other calls, the header is the function's value.
        ListDependentItems = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListDependentItemsAsync(Item) below also has a single parameter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListDependentItemsAsync(ByVal request As WindowsApplication2.rs.ListDependentItemsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListDependentItemsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListDependentItemsAsync
        ' The Task comes straight from the channel.
        Return MyBase.Channel.ListDependentItemsAsync(request)
    End Function

    ''' <summary>
    ''' One string in, Task of the whole response out.
    ''' </summary>
    Public Function ListDependentItemsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListDependentItemsResponse)
        Dim request As WindowsApplication2.rs.ListDependentItemsRequest = New WindowsApplication2.rs.ListDependentItemsRequest()
        ' Item is copied as given.
        request.Item = Item
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListDependentItemsAsync(request)
    End Function

    ''' <summary>
    ''' The request form keeps its name because GetProperties below takes four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetProperties(ByVal request As WindowsApplication2.rs.GetPropertiesRequest) As WindowsApplication2.rs.GetPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetProperties
        ' Passes ItemNamespaceHeader through inside the request along with the rest.
        Return MyBase.Channel.GetProperties(request)
    End Function

    ''' <summary>
    ''' This is the only call here that carries an ItemNamespaceHeader. It goes into the request
    ''' alongside Item and the requested Properties, and Values comes back.
    ''' </summary>
    Public Function GetProperties(ByVal ItemNamespaceHeader As WindowsApplication2.rs.ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As WindowsApplication2.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef Values() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request holds all three inputs.
        Dim request As WindowsApplication2.rs.GetPropertiesRequest = New WindowsApplication2.rs.GetPropertiesRequest()
        ' The namespace header travels in the request beside the item; Nothing is sent unchanged.
        request.ItemNamespaceHeader = ItemNamespaceHeader
        ' Item is the path or identifier, sent as given; how it is read depends on the namespace
        ' header, which is a server-side rule.
        request.Item = Item
        ' Properties lists what to fetch; an empty array and Nothing both go out unchanged.
        request.Properties = Properties
        ' One round trip fetches all requested properties at once.
        Dim retVal As WindowsApplication2.rs.GetPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetProperties(request)
        ' Values is replaced by the response's array on a normal return.
        Values = retVal.Values
        ' The header returned is the response's, possibly Nothing.
        GetProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: GetPropertiesAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPropertiesAsync(ByVal request As WindowsApplication2.rs.GetPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetPropertiesAsync
        ' The caller's request and the channel's Task pass through untouched.
        Return MyBase.Channel.GetPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Same three inputs as the synchronous form; Values is read from the Task's response.
    ''' </summary>
    Public Function GetPropertiesAsync(ByVal ItemNamespaceHeader As WindowsApplication2.rs.ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetPropertiesResponse)
        Dim request As WindowsApplication2.rs.GetPropertiesRequest = New WindowsApplication2.rs.GetPropertiesRequest()
        request.ItemNamespaceHeader = ItemNamespaceHeader
        request.Item = Item
        ' The requested Property array goes into the request unchanged.
        request.Properties = Properties
        ' The interface call resolves to GetPropertiesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetProperties below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetProperties(ByVal request As WindowsApplication2.rs.SetPropertiesRequest) As WindowsApplication2.rs.SetPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetProperties
        ' Forwards the caller's request unchanged.
        Return MyBase.Channel.SetProperties(request)
    End Function

    ''' <summary>
    ''' BatchHeader, Item and Properties go out in one request; nothing besides the header comes
    ''' back.
    ''' </summary>
    Public Function SetProperties(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request holds header, item and properties.
        Dim request As WindowsApplication2.rs.SetPropertiesRequest = New WindowsApplication2.rs.SetPropertiesRequest()
        ' The BatchHeader lets this update be part of a batch; Nothing sends it alone.
        request.BatchHeader = BatchHeader
        ' Item is the target path, sent as given.
        request.Item = Item
        ' The Property array carries the names and values to set, sent unchanged.
        request.Properties = Properties
        Dim retVal As WindowsApplication2.rs.SetPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetProperties(request)
        ' Only the header comes back; the caller re-reads with GetProperties to see stored values.
        SetProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetPropertiesAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPropertiesAsync(ByVal request As WindowsApplication2.rs.SetPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetPropertiesAsync
        ' The Task from the channel goes back unchanged.
        Return MyBase.Channel.SetPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetProperties with the same three inputs.
    ''' </summary>
    Public Function SetPropertiesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetPropertiesResponse)
        Dim request As WindowsApplication2.rs.SetPropertiesRequest = New WindowsApplication2.rs.SetPropertiesRequest()
        request.BatchHeader = BatchHeader
        request.Item = Item
        ' Properties is placed into the request as given.
        request.Properties = Properties
        ' Reaches SetPropertiesAsync(request) above by the interface.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetItemType below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemType(ByVal request As WindowsApplication2.rs.GetItemTypeRequest) As WindowsApplication2.rs.GetItemTypeResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemType
        ' Returns the whole response, Type included.
        Return MyBase.Channel.GetItemType(request)
    End Function

    ''' <summary>
    ''' Type is a reserved word in Visual Basic, so the parameter name has to stay in brackets.
    ''' </summary>
    Public Function GetItemType(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef [Type] As WindowsApplication2.rs.ItemTypeEnum) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes into the request.
        Dim request As WindowsApplication2.rs.GetItemTypeRequest = New WindowsApplication2.rs.GetItemTypeRequest()
        ' Item is sent as given; the server reports its type.
        request.Item = Item
        ' Blocks for the reply, as every synchronous member here does.
        Dim retVal As WindowsApplication2.rs.GetItemTypeResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemType(request)
        ' Assigned only on a normal return; after an exception the caller's enum keeps its
        ' earlier value.
        [Type] = retVal.Type
        ' The header is returned after the enum has been copied.
        GetItemType = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed contract member; GetItemTypeAsync(Item) reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetItemTypeAsync(ByVal request As WindowsApplication2.rs.GetItemTypeRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemTypeResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemTypeAsync
        ' Returns the channel's Task without awaiting it.
        Return MyBase.Channel.GetItemTypeAsync(request)
    End Function

    ''' <summary>
    ''' The type arrives as the Type field of the completed response, for example (Await
    ''' client.GetItemTypeAsync("/Sales")).Type.
    ''' </summary>
    Public Function GetItemTypeAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemTypeResponse)
        Dim request As WindowsApplication2.rs.GetItemTypeRequest = New WindowsApplication2.rs.GetItemTypeRequest()
        ' Item is copied unchanged.
        request.Item = Item
        ' Goes through the interface to the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemTypeAsync(request)
    End Function

    ''' <summary>
    ''' Not prefixed, because CreateFolder below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolder(ByVal request As WindowsApplication2.rs.CreateFolderRequest) As WindowsApplication2.rs.CreateFolderResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateFolder
        ' The request passes through with whatever the caller set.
        Return MyBase.Channel.CreateFolder(request)
    End Function

    ''' <summary>
    ''' Folder and Parent are sent as separate strings; nothing here joins them into a path.
    ''' </summary>
    Public Function CreateFolder(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request holds all four inputs.
        Dim request As WindowsApplication2.rs.CreateFolderRequest = New WindowsApplication2.rs.CreateFolderRequest()
        ' The optional BatchHeader; Nothing sends the create on its own.
        request.BatchHeader = BatchHeader
        ' Folder is just the new folder's name; for example Folder "Reports" with Parent "/Sales"
        ' are sent as two separate strings.
        request.Folder = Folder
        ' Parent is the existing folder to create in, sent unchanged.
        request.Parent = Parent
        ' Initial properties for the new folder go in as given, Nothing included.
        request.Properties = Properties
        ' Any conflict, such as an existing item of that name, arrives as an exception from this
        ' call.
        Dim retVal As WindowsApplication2.rs.CreateFolderResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateFolder(request)
        ' Returns only the header; the new folder's path is the caller's Parent and Folder.
        CreateFolder = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name: CreateFolderAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolderAsync(ByVal request As WindowsApplication2.rs.CreateFolderRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateFolderResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateFolderAsync
        ' The Task is the channel's own.
        Return MyBase.Channel.CreateFolderAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateFolder with the same four inputs.
    ''' </summary>
    Public Function CreateFolderAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateFolderResponse)
        Dim request As WindowsApplication2.rs.CreateFolderRequest = New WindowsApplication2.rs.CreateFolderRequest()
        request.BatchHeader = BatchHeader
        request.Folder = Folder
        request.Parent = Parent
        ' Properties is copied into the request unchanged.
        request.Properties = Properties
        ' Reaches CreateFolderAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateFolderAsync(request)
    End Function

    ''' <summary>
    ''' Not prefixed, because CreateReport below takes seven parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReport(ByVal request As WindowsApplication2.rs.CreateReportRequest) As WindowsApplication2.rs.CreateReportResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateReport
        ' Returns the full response, Warnings included.
        Return MyBase.Channel.CreateReport(request)
    End Function

    ''' <summary>
    ''' Definition is sent as the raw byte array. Warnings comes back apart from the header, so
    ''' a call that returns normally can still carry warnings.
    ''' </summary>
    Public Function CreateReport(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As WindowsApplication2.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all six inputs.
        Dim request As WindowsApplication2.rs.CreateReportRequest = New WindowsApplication2.rs.CreateReportRequest()
        ' The optional BatchHeader, sent as given.
        request.BatchHeader = BatchHeader
        ' Report is the new report's name, kept apart from Parent.
        request.Report = Report
        ' Parent is the folder path, for example "/Sales"; nothing joins it to Report here.
        request.Parent = Parent
        ' Overwrite is sent as given; with False the server is asked not to replace an existing
        ' report, and any refusal comes back as an exception.
        request.Overwrite = Overwrite
        ' Definition is the report definition as raw bytes; nothing here reads or checks its
        ' contents.
        request.Definition = Definition
        ' Properties for the new report, sent unchanged.
        request.Properties = Properties
        ' The whole definition travels in this one message, so its size is limited by the
        ' binding's quotas.
        Dim retVal As WindowsApplication2.rs.CreateReportResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateReport(request)
        ' Warnings is replaced by the response's array on a normal return, which may be Nothing
        ' when there is nothing to report.
        Warnings = retVal.Warnings
        ' Header returned last, after Warnings has been set.
        CreateReport = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its contract name, since CreateReportAsync below has six parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportAsync(ByVal request As WindowsApplication2.rs.CreateReportRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateReportResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateReportAsync
        ' Passes the channel's Task back unchanged.
        Return MyBase.Channel.CreateReportAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateReport; Warnings is read from the completed response instead of a ByRef.
    ''' </summary>
    Public Function CreateReportAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateReportResponse)
        Dim request As WindowsApplication2.rs.CreateReportRequest = New WindowsApplication2.rs.CreateReportRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.Parent = Parent
        request.Overwrite = Overwrite
        ' The byte array goes into the request unchanged.
        request.Definition = Definition
        request.Properties = Properties
        ' Reaches CreateReportAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateReportAsync(request)
    End Function

    ''' <summary>
    ''' Not prefixed, because GetReportDefinition below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportDefinition(ByVal request As WindowsApplication2.rs.GetReportDefinitionRequest) As WindowsApplication2.rs.GetReportDefinitionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportDefinition
        ' Returns the full response, Definition bytes included.
        Return MyBase.Channel.GetReportDefinition(request)
    End Function

    ''' <summary>
    ''' Definition is the response's byte array as it stands; no decoding happens here.
    ''' </summary>
    Public Function GetReportDefinition(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the report path goes out.
        Dim request As WindowsApplication2.rs.GetReportDefinitionRequest = New WindowsApplication2.rs.GetReportDefinitionRequest()
        ' Report is sent as given, for example "/Sales/Q1".
        request.Report = Report
        ' Blocks while the whole definition downloads in this one reply.
        Dim retVal As WindowsApplication2.rs.GetReportDefinitionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportDefinition(request)
        ' The caller's byte array variable is replaced by the response's array.
        Definition = retVal.Definition
        ' Header returned after Definition is set.
        GetReportDefinition = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetReportDefinitionAsync(Report) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetReportDefinitionAsync(ByVal request As WindowsApplication2.rs.GetReportDefinitionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportDefinitionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportDefinitionAsync
        ' The channel's Task is handed back unchanged.
        Return MyBase.Channel.GetReportDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Returns a Task whose response holds the bytes in Definition.
    ''' </summary>
    Public Function GetReportDefinitionAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportDefinitionResponse)
        Dim request As WindowsApplication2.rs.GetReportDefinitionRequest = New WindowsApplication2.rs.GetReportDefinitionRequest()
        ' Report goes into the request as given.
        request.Report = Report
        ' The interface cast reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name because SetReportDefinition below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportDefinition(ByVal request As WindowsApplication2.rs.SetReportDefinitionRequest) As WindowsApplication2.rs.SetReportDefinitionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportDefinition
        ' Forwards the caller's request unchanged.
        Return MyBase.Channel.SetReportDefinition(request)
    End Function

    ''' <summary>
    ''' Like CreateReport, a definition update hands back Warnings through ByRef besides the
    ''' header.
    ''' </summary>
    Public Function SetReportDefinition(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request holds header, report path and bytes.
        Dim request As WindowsApplication2.rs.SetReportDefinitionRequest = New WindowsApplication2.rs.SetReportDefinitionRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' Report names the existing report whose definition is replaced.
        request.Report = Report
        ' The new definition bytes go in unchanged.
        request.Definition = Definition
        ' One call sends the full definition; a rejected definition comes back as an exception.
        Dim retVal As WindowsApplication2.rs.SetReportDefinitionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportDefinition(request)
        ' Warnings is set only after the call returns normally.
        Warnings = retVal.Warnings
        ' Header is the function result.
        SetReportDefinition = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetReportDefinitionAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportDefinitionAsync(ByVal request As WindowsApplication2.rs.SetReportDefinitionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportDefinitionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportDefinitionAsync
        ' The Task goes back as the channel made it.
        Return MyBase.Channel.SetReportDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetReportDefinition; Warnings lives on the Task's response.
    ''' </summary>
    Public Function SetReportDefinitionAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Definition() As Byte) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportDefinitionResponse)
        Dim request As WindowsApplication2.rs.SetReportDefinitionRequest = New WindowsApplication2.rs.SetReportDefinitionRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        ' Definition is copied into the request unchanged.
        request.Definition = Definition
        ' Reaches SetReportDefinitionAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateResource below has seven parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateResource(ByVal request As WindowsApplication2.rs.CreateResourceRequest) As WindowsApplication2.rs.CreateResourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateResource
        ' Passes the request through untouched.
        Return MyBase.Channel.CreateResource(request)
    End Function

    ''' <summary>
    ''' MimeType travels beside Contents; nothing here checks that the two agree.
    ''' </summary>
    Public Function CreateResource(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all seven inputs.
        Dim request As WindowsApplication2.rs.CreateResourceRequest = New WindowsApplication2.rs.CreateResourceRequest()
        ' The optional BatchHeader.
        request.BatchHeader = BatchHeader
        ' Resource is the new item's name, kept apart from Parent.
        request.Resource = Resource
        ' Parent is the folder path it goes into, sent as given.
        request.Parent = Parent
        ' Overwrite is copied across unchanged, True or False.
        request.Overwrite = Overwrite
        ' Contents is the resource's raw bytes, sent unchanged.
        request.Contents = Contents
        ' MimeType is a plain string such as "image/png", with no check on this side.
        request.MimeType = MimeType
        ' Properties for the new item, Nothing included.
        request.Properties = Properties
        ' The whole payload goes in one message; the binding's size quotas apply.
        Dim retVal As WindowsApplication2.rs.CreateResourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateResource(request)
        ' Only the header comes back.
        CreateResource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: CreateResourceAsync below has seven parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateResourceAsync(ByVal request As WindowsApplication2.rs.CreateResourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateResourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateResourceAsync
        ' Returns the channel's Task as it is.
        Return MyBase.Channel.CreateResourceAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateResource with the same seven inputs.
    ''' </summary>
    Public Function CreateResourceAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateResourceResponse)
        Dim request As WindowsApplication2.rs.CreateResourceRequest = New WindowsApplication2.rs.CreateResourceRequest()
        request.BatchHeader = BatchHeader
        request.Resource = Resource
        request.Parent = Parent
        request.Overwrite = Overwrite
        request.Contents = Contents
        request.MimeType = MimeType
        ' Properties goes into the request unchanged.
        request.Properties = Properties
        ' Reaches CreateResourceAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateResourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name since SetResourceContents below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetResourceContents(ByVal request As WindowsApplication2.rs.SetResourceContentsRequest) As WindowsApplication2.rs.SetResourceContentsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetResourceContents
        ' Forwards the request as built.
        Return MyBase.Channel.SetResourceContents(request)
    End Function

    ''' <summary>
    ''' Contents and MimeType replace the resource in one request; they are sent as given.
    ''' </summary>
    Public Function SetResourceContents(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the replacement.
        Dim request As WindowsApplication2.rs.SetResourceContentsRequest = New WindowsApplication2.rs.SetResourceContentsRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Resource is the path of the existing item.
        request.Resource = Resource
        ' The replacement bytes, sent unchanged.
        request.Contents = Contents
        ' The new MIME type travels with them.
        request.MimeType = MimeType
        ' Throws if the server refuses, so the next line runs only on success.
        Dim retVal As WindowsApplication2.rs.SetResourceContentsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetResourceContents(request)
        ' The header is all that comes back.
        SetResourceContents = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetResourceContentsAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetResourceContentsAsync(ByVal request As WindowsApplication2.rs.SetResourceContentsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetResourceContentsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetResourceContentsAsync
        ' Returns the channel's Task directly.
        Return MyBase.Channel.SetResourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetResourceContents with the same inputs.
    ''' </summary>
    Public Function SetResourceContentsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetResourceContentsResponse)
        Dim request As WindowsApplication2.rs.SetResourceContentsRequest = New WindowsApplication2.rs.SetResourceContentsRequest()
        request.BatchHeader = BatchHeader
        request.Resource = Resource
        request.Contents = Contents
        ' MimeType goes into the request as given.
        request.MimeType = MimeType
        ' Reaches SetResourceContentsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetResourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetResourceContents below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetResourceContents(ByVal request As WindowsApplication2.rs.GetResourceContentsRequest) As WindowsApplication2.rs.GetResourceContentsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetResourceContents
        ' Returns the whole response, bytes and MIME type included.
        Return MyBase.Channel.GetResourceContents(request)
    End Function

    ''' <summary>
    ''' Contents and MimeType are copied from the same response, so they always describe one
    ''' reply. If the call throws, neither is set.
    ''' </summary>
    Public Function GetResourceContents(ByVal Resource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Contents() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the resource path goes out.
        Dim request As WindowsApplication2.rs.GetResourceContentsRequest = New WindowsApplication2.rs.GetResourceContentsRequest()
        ' Resource is sent as given.
        request.Resource = Resource
        ' Blocks while the bytes download in this single reply.
        Dim retVal As WindowsApplication2.rs.GetResourceContentsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetResourceContents(request)
        ' Contents is assigned first, then MimeType. If the caller passes variables that alias
        ' each other, the later assignment wins.
        Contents = retVal.Contents
        ' The MIME type string is whatever the response held, Nothing included.
        MimeType = retVal.MimeType
        ' Header returned after both ByRef values are set.
        GetResourceContents = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' This request-taking form is the only asynchronous way to call GetResourceContents here,
    ''' and unlike the hidden contract members it is not marked Advanced. Every operation in
    ''' this class whose synchronous form hands back more than one ByRef value is shaped this
    ''' way, so callers fill the request themselves.
    ''' </summary>
    Public Function GetResourceContentsAsync(ByVal request As WindowsApplication2.rs.GetResourceContentsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetResourceContentsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetResourceContentsAsync
        ' Not renamed and not marked Advanced, since no convenience async overload exists beside
        ' it.
        Return MyBase.Channel.GetResourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetReportParameters below takes six parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportParameters(ByVal request As WindowsApplication2.rs.GetReportParametersRequest) As WindowsApplication2.rs.GetReportParametersResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportParameters
        ' Returns the full response, Parameters included.
        Return MyBase.Channel.GetReportParameters(request)
    End Function

    ''' <summary>
    ''' All five inputs, Credentials included, go into the request as given; Parameters is
    ''' copied from the response.
    ''' </summary>
    Public Function GetReportParameters(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As WindowsApplication2.rs.ParameterValue, ByVal Credentials() As WindowsApplication2.rs.DataSourceCredentials, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As WindowsApplication2.rs.ReportParameter) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries the five inputs.
        Dim request As WindowsApplication2.rs.GetReportParametersRequest = New WindowsApplication2.rs.GetReportParametersRequest()
        ' Report is the path, sent as given.
        request.Report = Report
        ' HistoryID is sent unchanged; Nothing and an empty string are different values and both
        ' go out as they are.
        request.HistoryID = HistoryID
        ' ForRendering is a plain Boolean copied across.
        request.ForRendering = ForRendering
        ' Values are the ParameterValue inputs the caller supplies; they go out as given.
        request.Values = Values
        ' The credentials array goes into the request unchanged, Nothing included.
        request.Credentials = Credentials
        ' All five inputs reach the server in one call.
        Dim retVal As WindowsApplication2.rs.GetReportParametersResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportParameters(request)
        ' Parameters is replaced by the response's ReportParameter array on a normal return.
        Parameters = retVal.Parameters
        ' Header returned last.
        GetReportParameters = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: GetReportParametersAsync below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportParametersAsync(ByVal request As WindowsApplication2.rs.GetReportParametersRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportParametersResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportParametersAsync
        ' The channel's Task is returned as is.
        Return MyBase.Channel.GetReportParametersAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of GetReportParameters; the ReportParameter array is read from the Task's
    ''' response.
    ''' </summary>
    Public Function GetReportParametersAsync(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As WindowsApplication2.rs.ParameterValue, ByVal Credentials() As WindowsApplication2.rs.DataSourceCredentials) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportParametersResponse)
        Dim request As WindowsApplication2.rs.GetReportParametersRequest = New WindowsApplication2.rs.GetReportParametersRequest()
        request.Report = Report
        request.HistoryID = HistoryID
        request.ForRendering = ForRendering
        request.Values = Values
        ' Credentials is copied into the request unchanged.
        request.Credentials = Credentials
        ' Reaches GetReportParametersAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportParametersAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name since SetReportParameters below takes three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportParameters(ByVal request As WindowsApplication2.rs.SetReportParametersRequest) As WindowsApplication2.rs.SetReportParametersResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportParameters
        ' Forwards the request untouched.
        Return MyBase.Channel.SetReportParameters(request)
    End Function

    ''' <summary>
    ''' The parameters here are ReportParameter objects, not the ParameterValue objects
    ''' GetReportParameters takes as input values.
    ''' </summary>
    Public Function SetReportParameters(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parameters() As WindowsApplication2.rs.ReportParameter) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetReportParametersRequest = New WindowsApplication2.rs.SetReportParametersRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' Report names the report whose parameter definitions change.
        request.Report = Report
        ' The ReportParameter array is sent as given, so a list fetched with GetReportParameters
        ' can be edited and passed straight back here.
        request.Parameters = Parameters
        ' Refusals arrive here as exceptions.
        Dim retVal As WindowsApplication2.rs.SetReportParametersResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportParameters(request)
        ' Only the header comes back.
        SetReportParameters = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, because SetReportParametersAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportParametersAsync(ByVal request As WindowsApplication2.rs.SetReportParametersRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportParametersResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportParametersAsync
        ' Returns the channel's Task unchanged.
        Return MyBase.Channel.SetReportParametersAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetReportParameters with the same inputs.
    ''' </summary>
    Public Function SetReportParametersAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parameters() As WindowsApplication2.rs.ReportParameter) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportParametersResponse)
        Dim request As WindowsApplication2.rs.SetReportParametersRequest = New WindowsApplication2.rs.SetReportParametersRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        ' Parameters is placed in the request as given.
        request.Parameters = Parameters
        ' Reaches SetReportParametersAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportParametersAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateLinkedReport below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedReport(ByVal request As WindowsApplication2.rs.CreateLinkedReportRequest) As WindowsApplication2.rs.CreateLinkedReportResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateLinkedReport
        ' The request passes straight to the channel.
        Return MyBase.Channel.CreateLinkedReport(request)
    End Function

    ''' <summary>
    ''' Report, Parent and Link are sent as separate strings, with no checks on this side.
    ''' </summary>
    Public Function CreateLinkedReport(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request holds all five inputs.
        Dim request As WindowsApplication2.rs.CreateLinkedReportRequest = New WindowsApplication2.rs.CreateLinkedReportRequest()
        ' The optional BatchHeader.
        request.BatchHeader = BatchHeader
        ' Report is the new linked report's name.
        request.Report = Report
        ' Parent is the folder it goes into.
        request.Parent = Parent
        ' Link is the path of the report it points at, for example "/Sales/Q1"; it is sent as
        ' given.
        request.Link = Link
        ' Properties for the new item, as given.
        request.Properties = Properties
        ' A missing target or a name clash comes back as an exception from this call.
        Dim retVal As WindowsApplication2.rs.CreateLinkedReportResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateLinkedReport(request)
        ' Header only; the new item's path is Parent plus Report.
        CreateLinkedReport = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateLinkedReportAsync below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedReportAsync(ByVal request As WindowsApplication2.rs.CreateLinkedReportRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateLinkedReportResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateLinkedReportAsync
        ' The Task is the channel's own.
        Return MyBase.Channel.CreateLinkedReportAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateLinkedReport.
    ''' </summary>
    Public Function CreateLinkedReportAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateLinkedReportResponse)
        Dim request As WindowsApplication2.rs.CreateLinkedReportRequest = New WindowsApplication2.rs.CreateLinkedReportRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.Parent = Parent
        request.Link = Link
        ' Properties goes into the request unchanged.
        request.Properties = Properties
        ' Reaches CreateLinkedReportAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateLinkedReportAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name: GetReportLink below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportLink(ByVal request As WindowsApplication2.rs.GetReportLinkRequest) As WindowsApplication2.rs.GetReportLinkResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportLink
        ' Returns the full response, Link included.
        Return MyBase.Channel.GetReportLink(request)
    End Function

    ''' <summary>
    ''' Link comes back through ByRef and is only set on a normal return.
    ''' </summary>
    Public Function GetReportLink(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Link As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the report path goes out.
        Dim request As WindowsApplication2.rs.GetReportLinkRequest = New WindowsApplication2.rs.GetReportLinkRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetReportLinkResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportLink(request)
        ' The caller's string becomes the response's Link, Nothing included.
        Link = retVal.Link
        ' Header returned after Link is set.
        GetReportLink = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetReportLinkAsync(Report) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetReportLinkAsync(ByVal request As WindowsApplication2.rs.GetReportLinkRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportLinkResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportLinkAsync
        ' Returns the channel's Task unchanged.
        Return MyBase.Channel.GetReportLinkAsync(request)
    End Function

    ''' <summary>
    ''' The linked path is read from the completed response's Link field.
    ''' </summary>
    Public Function GetReportLinkAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportLinkResponse)
        Dim request As WindowsApplication2.rs.GetReportLinkRequest = New WindowsApplication2.rs.GetReportLinkRequest()
        ' Report goes into the request as given.
        request.Report = Report
        ' Goes through the interface to the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportLinkAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name since SetReportLink below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportLink(ByVal request As WindowsApplication2.rs.SetReportLinkRequest) As WindowsApplication2.rs.SetReportLinkResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportLink
        ' Forwards the request as built.
        Return MyBase.Channel.SetReportLink(request)
    End Function

    ''' <summary>
    ''' Only BatchHeader, Report and Link go out; the header is the only thing back.
    ''' </summary>
    Public Function SetReportLink(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Link As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the relink.
        Dim request As WindowsApplication2.rs.SetReportLinkRequest = New WindowsApplication2.rs.SetReportLinkRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is the linked report being changed.
        request.Report = Report
        ' Link is the new target path, sent unchanged.
        request.Link = Link
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.SetReportLinkResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportLink(request)
        ' The header is the only result.
        SetReportLink = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: SetReportLinkAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportLinkAsync(ByVal request As WindowsApplication2.rs.SetReportLinkRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportLinkResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportLinkAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetReportLinkAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetReportLink.
    ''' </summary>
    Public Function SetReportLinkAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal Link As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportLinkResponse)
        Dim request As WindowsApplication2.rs.SetReportLinkRequest = New WindowsApplication2.rs.SetReportLinkRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        ' Link is copied into the request.
        request.Link = Link
        ' Reaches SetReportLinkAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportLinkAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetRenderResource below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRenderResource(ByVal request As WindowsApplication2.rs.GetRenderResourceRequest) As WindowsApplication2.rs.GetRenderResourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetRenderResource
        ' Returns the whole response with bytes and MIME type.
        Return MyBase.Channel.GetRenderResource(request)
    End Function

    ''' <summary>
    ''' Result and MimeType are copied from one response; an exception leaves both as the caller
    ''' had them.
    ''' </summary>
    Public Function GetRenderResource(ByVal Format As String, ByVal DeviceInfo As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Result() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef MimeType As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Format and DeviceInfo go out.
        Dim request As WindowsApplication2.rs.GetRenderResourceRequest = New WindowsApplication2.rs.GetRenderResourceRequest()
        ' Format is a plain string sent as given; nothing here checks it against known formats.
        request.Format = Format
        ' DeviceInfo is passed as an opaque string; nothing on this side builds or parses it.
        request.DeviceInfo = DeviceInfo
        ' Blocks while the resource downloads in this single reply.
        Dim retVal As WindowsApplication2.rs.GetRenderResourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetRenderResource(request)
        ' Result is assigned first, then MimeType.
        Result = retVal.Result
        ' MimeType describes Result from the same response.
        MimeType = retVal.MimeType
        ' Header returned last.
        GetRenderResource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of GetRenderResource: callers set Format and DeviceInfo on the
    ''' request themselves.
    ''' </summary>
    Public Function GetRenderResourceAsync(ByVal request As WindowsApplication2.rs.GetRenderResourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetRenderResourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetRenderResourceAsync
        ' Passes the caller's request and the channel's Task through unchanged.
        Return MyBase.Channel.GetRenderResourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since SetExecutionOptions below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptions(ByVal request As WindowsApplication2.rs.SetExecutionOptionsRequest) As WindowsApplication2.rs.SetExecutionOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetExecutionOptions
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetExecutionOptions(request)
    End Function

    ''' <summary>
    ''' ExecutionSetting and the schedule Item are sent together in one request, as given.
    ''' </summary>
    Public Function SetExecutionOptions(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExecutionSetting As WindowsApplication2.rs.ExecutionSettingEnum, ByVal Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As WindowsApplication2.rs.ServerInfoHeader
        ' One request for all four inputs.
        Dim request As WindowsApplication2.rs.SetExecutionOptionsRequest = New WindowsApplication2.rs.SetExecutionOptionsRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' Report is the path, sent as given.
        request.Report = Report
        ' The enum value is copied across unchanged; this side does not check it against Item.
        request.ExecutionSetting = ExecutionSetting
        ' Item is a ScheduleDefinitionOrReference and may be Nothing; it is sent as given.
        request.Item = Item
        ' Throws if the server rejects the combination.
        Dim retVal As WindowsApplication2.rs.SetExecutionOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetExecutionOptions(request)
        ' Header only.
        SetExecutionOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, because SetExecutionOptionsAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptionsAsync(ByVal request As WindowsApplication2.rs.SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetExecutionOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetExecutionOptionsAsync
        ' Returns the channel's Task as it is.
        Return MyBase.Channel.SetExecutionOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetExecutionOptions with the same four inputs.
    ''' </summary>
    Public Function SetExecutionOptionsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExecutionSetting As WindowsApplication2.rs.ExecutionSettingEnum, ByVal Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetExecutionOptionsResponse)
        Dim request As WindowsApplication2.rs.SetExecutionOptionsRequest = New WindowsApplication2.rs.SetExecutionOptionsRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.ExecutionSetting = ExecutionSetting
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches SetExecutionOptionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetExecutionOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetExecutionOptions below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExecutionOptions(ByVal request As WindowsApplication2.rs.GetExecutionOptionsRequest) As WindowsApplication2.rs.GetExecutionOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetExecutionOptions
        ' Returns the full response with both settings.
        Return MyBase.Channel.GetExecutionOptions(request)
    End Function

    ''' <summary>
    ''' ExecutionSetting and Item both come from the same response and are set only on a normal
    ''' return.
    ''' </summary>
    Public Function GetExecutionOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExecutionSetting As WindowsApplication2.rs.ExecutionSettingEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Report goes out.
        Dim request As WindowsApplication2.rs.GetExecutionOptionsRequest = New WindowsApplication2.rs.GetExecutionOptionsRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetExecutionOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetExecutionOptions(request)
        ' ExecutionSetting is an enum, so after an exception the caller's variable keeps its
        ' earlier value rather than a default.
        ExecutionSetting = retVal.ExecutionSetting
        ' Item may come back as Nothing, and is assigned as it stands.
        Item = retVal.Item
        ' Header returned last.
        GetExecutionOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form; the caller sets Report on the request.
    ''' </summary>
    Public Function GetExecutionOptionsAsync(ByVal request As WindowsApplication2.rs.GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetExecutionOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetExecutionOptionsAsync
        ' Request-only: the caller builds the GetExecutionOptionsRequest, and this forwards it
        ' unchanged.
        Return MyBase.Channel.GetExecutionOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name: SetCacheOptions below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptions(ByVal request As WindowsApplication2.rs.SetCacheOptionsRequest) As WindowsApplication2.rs.SetCacheOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetCacheOptions
        ' Forwards the request as built.
        Return MyBase.Channel.SetCacheOptions(request)
    End Function

    ''' <summary>
    ''' CacheReport and the ExpirationDefinition go out together in one request.
    ''' </summary>
    Public Function SetCacheOptions(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As WindowsApplication2.rs.ExpirationDefinition) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the cache settings.
        Dim request As WindowsApplication2.rs.SetCacheOptionsRequest = New WindowsApplication2.rs.SetCacheOptionsRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is sent unchanged.
        request.Report = Report
        ' CacheReport is a plain Boolean copied across.
        request.CacheReport = CacheReport
        ' Item is the ExpirationDefinition. With CacheReport False it is still sent if set,
        ' because this side drops nothing.
        request.Item = Item
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetCacheOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetCacheOptions(request)
        ' Header only.
        SetCacheOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetCacheOptionsAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptionsAsync(ByVal request As WindowsApplication2.rs.SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetCacheOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetCacheOptionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetCacheOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetCacheOptions.
    ''' </summary>
    Public Function SetCacheOptionsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As WindowsApplication2.rs.ExpirationDefinition) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetCacheOptionsResponse)
        Dim request As WindowsApplication2.rs.SetCacheOptionsRequest = New WindowsApplication2.rs.SetCacheOptionsRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.CacheReport = CacheReport
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches SetCacheOptionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetCacheOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its contract name because GetCacheOptions below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCacheOptions(ByVal request As WindowsApplication2.rs.GetCacheOptionsRequest) As WindowsApplication2.rs.GetCacheOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetCacheOptions
        ' Returns the whole response.
        Return MyBase.Channel.GetCacheOptions(request)
    End Function

    ''' <summary>
    ''' CacheReport is a Boolean ByRef value, so after an exception it keeps the caller's
    ''' earlier value rather than becoming False.
    ''' </summary>
    Public Function GetCacheOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CacheReport As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As WindowsApplication2.rs.ExpirationDefinition) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Report goes out.
        Dim request As WindowsApplication2.rs.GetCacheOptionsRequest = New WindowsApplication2.rs.GetCacheOptionsRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetCacheOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetCacheOptions(request)
        ' CacheReport is assigned before Item.
        CacheReport = retVal.CacheReport
        ' Item may come back as Nothing, and is assigned as it stands.
        Item = retVal.Item
        ' Header returned last.
        GetCacheOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of GetCacheOptions; both results are read from the response.
    ''' </summary>
    Public Function GetCacheOptionsAsync(ByVal request As WindowsApplication2.rs.GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetCacheOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetCacheOptionsAsync
        ' Request-only form: the caller fills Report, and this forwards it unchanged.
        Return MyBase.Channel.GetCacheOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since UpdateReportExecutionSnapshot below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateReportExecutionSnapshot(ByVal request As WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest) As WindowsApplication2.rs.UpdateReportExecutionSnapshotResponse Implements WindowsApplication2.rs.ReportingService2005Soap.UpdateReportExecutionSnapshot
        ' Forwards the request unchanged.
        Return MyBase.Channel.UpdateReportExecutionSnapshot(request)
    End Function

    ''' <summary>
    ''' Only the header and Report go out; success is a normal return.
    ''' </summary>
    Public Function UpdateReportExecutionSnapshot(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String) As WindowsApplication2.rs.ServerInfoHeader
        ' New request for one report.
        Dim request As WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest = New WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is sent unchanged.
        request.Report = Report
        ' Throws on failure.
        Dim retVal As WindowsApplication2.rs.UpdateReportExecutionSnapshotResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).UpdateReportExecutionSnapshot(request)
        ' The header is all that comes back.
        UpdateReportExecutionSnapshot = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: the async convenience form below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateReportExecutionSnapshotAsync(ByVal request As WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.UpdateReportExecutionSnapshotResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.UpdateReportExecutionSnapshotAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.UpdateReportExecutionSnapshotAsync(request)
    End Function

    ''' <summary>
    ''' Async twin with the same two inputs.
    ''' </summary>
    Public Function UpdateReportExecutionSnapshotAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.UpdateReportExecutionSnapshotResponse)
        Dim request As WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest = New WindowsApplication2.rs.UpdateReportExecutionSnapshotRequest()
        request.BatchHeader = BatchHeader
        ' Report goes into the request unchanged.
        request.Report = Report
        ' Reaches UpdateReportExecutionSnapshotAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).UpdateReportExecutionSnapshotAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because FlushCache below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCache(ByVal request As WindowsApplication2.rs.FlushCacheRequest) As WindowsApplication2.rs.FlushCacheResponse Implements WindowsApplication2.rs.ReportingService2005Soap.FlushCache
        ' Forwards the request as built.
        Return MyBase.Channel.FlushCache(request)
    End Function

    ''' <summary>
    ''' Only the header and Report go out; success is a normal return.
    ''' </summary>
    Public Function FlushCache(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the flush.
        Dim request As WindowsApplication2.rs.FlushCacheRequest = New WindowsApplication2.rs.FlushCacheRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' Report is sent as given.
        request.Report = Report
        ' Throws if refused.
        Dim retVal As WindowsApplication2.rs.FlushCacheResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FlushCache(request)
        ' Header only.
        FlushCache = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since FlushCacheAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCacheAsync(ByVal request As WindowsApplication2.rs.FlushCacheRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FlushCacheResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.FlushCacheAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.FlushCacheAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of FlushCache.
    ''' </summary>
    Public Function FlushCacheAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FlushCacheResponse)
        Dim request As WindowsApplication2.rs.FlushCacheRequest = New WindowsApplication2.rs.FlushCacheRequest()
        request.BatchHeader = BatchHeader
        ' Report is copied into the request.
        request.Report = Report
        ' Reaches FlushCacheAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FlushCacheAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because ListJobs(ByRef Jobs) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListJobs(ByVal request As WindowsApplication2.rs.ListJobsRequest) As WindowsApplication2.rs.ListJobsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListJobs
        ' Returns the whole response, Jobs included.
        Return MyBase.Channel.ListJobs(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and Jobs is copied from the response.
    ''' </summary>
    Public Function ListJobs(<System.Runtime.InteropServices.OutAttribute()> ByRef Jobs() As WindowsApplication2.rs.Job) As WindowsApplication2.rs.ServerInfoHeader
        ' Nothing is set; the request is empty.
        Dim request As WindowsApplication2.rs.ListJobsRequest = New WindowsApplication2.rs.ListJobsRequest()
        ' Blocks for the job list.
        Dim retVal As WindowsApplication2.rs.ListJobsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListJobs(request)
        ' Jobs is replaced by the response's array, possibly Nothing.
        Jobs = retVal.Jobs
        ' Header returned last.
        ListJobs = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because ListJobsAsync() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListJobsAsync(ByVal request As WindowsApplication2.rs.ListJobsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListJobsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListJobsAsync
        ' Returns the channel's Task unchanged.
        Return MyBase.Channel.ListJobsAsync(request)
    End Function

    ''' <summary>
    ''' The job list is read from the completed response's Jobs field.
    ''' </summary>
    Public Function ListJobsAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListJobsResponse)
        ' An empty request, fresh for each call.
        Dim request As WindowsApplication2.rs.ListJobsRequest = New WindowsApplication2.rs.ListJobsRequest()
        ' Goes through the interface like the others, though here the name is not prefixed.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListJobsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since CancelJob below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CancelJob(ByVal request As WindowsApplication2.rs.CancelJobRequest) As WindowsApplication2.rs.CancelJobResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CancelJob
        ' Returns the whole response, Boolean result included.
        Return MyBase.Channel.CancelJob(request)
    End Function

    ''' <summary>
    ''' CancelJobResult is the server's own Boolean answer, separate from the exception path, so
    ''' a False result still returns normally.
    ''' </summary>
    Public Function CancelJob(ByVal JobID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CancelJobResult As Boolean) As WindowsApplication2.rs.ServerInfoHeader
        ' Only JobID goes out.
        Dim request As WindowsApplication2.rs.CancelJobRequest = New WindowsApplication2.rs.CancelJobRequest()
        ' JobID is sent as given, for example an ID read from a Job in the ListJobs result.
        request.JobID = JobID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.CancelJobResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CancelJob(request)
        ' A Boolean ByRef, so after an exception the caller's variable keeps its earlier value.
        CancelJobResult = retVal.CancelJobResult
        ' Header returned last.
        CancelJob = retVal.ServerInfoHeader
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_CancelJobAsync(ByVal request As WindowsApplication2.rs.CancelJobRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CancelJobResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CancelJobAsync
        ' Prefixed contract member; CancelJobAsync(JobID) reaches it through the interface
        ' cast.
        Return MyBase.Channel.CancelJobAsync(request)
    End Function

    ''' <summary>
    ''' The Boolean result lives on the completed response as CancelJobResult.
    ''' </summary>
    Public Function CancelJobAsync(ByVal JobID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CancelJobResponse)
        Dim request As WindowsApplication2.rs.CancelJobRequest = New WindowsApplication2.rs.CancelJobRequest()
        ' JobID goes into the request unchanged.
        request.JobID = JobID
        ' Reaches the prefixed member above through the interface.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CancelJobAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateDataSource below has six parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSource(ByVal request As WindowsApplication2.rs.CreateDataSourceRequest) As WindowsApplication2.rs.CreateDataSourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateDataSource
        ' Forwards the request unchanged.
        Return MyBase.Channel.CreateDataSource(request)
    End Function

    ''' <summary>
    ''' Definition here is a DataSourceDefinition object, not bytes as for reports and models.
    ''' It is sent together with Overwrite and Properties.
    ''' </summary>
    Public Function CreateDataSource(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As WindowsApplication2.rs.DataSourceDefinition, ByVal Properties() As WindowsApplication2.rs.Property) As WindowsApplication2.rs.ServerInfoHeader
        ' One request for all six inputs.
        Dim request As WindowsApplication2.rs.CreateDataSourceRequest = New WindowsApplication2.rs.CreateDataSourceRequest()
        ' The optional BatchHeader.
        request.BatchHeader = BatchHeader
        ' DataSource is the new item's name.
        request.DataSource = DataSource
        ' Parent is the folder path, kept apart from the name.
        request.Parent = Parent
        ' Overwrite is copied across as given.
        request.Overwrite = Overwrite
        ' The DataSourceDefinition object is sent as it stands; nothing here checks its fields.
        request.Definition = Definition
        ' Properties for the new item, Nothing included.
        request.Properties = Properties
        ' Throws on a refused create.
        Dim retVal As WindowsApplication2.rs.CreateDataSourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateDataSource(request)
        ' Header only.
        CreateDataSource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateDataSourceAsync below has six parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSourceAsync(ByVal request As WindowsApplication2.rs.CreateDataSourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateDataSourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateDataSourceAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateDataSource.
    ''' </summary>
    Public Function CreateDataSourceAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As WindowsApplication2.rs.DataSourceDefinition, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateDataSourceResponse)
        Dim request As WindowsApplication2.rs.CreateDataSourceRequest = New WindowsApplication2.rs.CreateDataSourceRequest()
        request.BatchHeader = BatchHeader
        request.DataSource = DataSource
        request.Parent = Parent
        request.Overwrite = Overwrite
        request.Definition = Definition
        ' Properties goes into the request unchanged.
        request.Properties = Properties
        ' Reaches CreateDataSourceAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetDataSourceContents below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataSourceContents(ByVal request As WindowsApplication2.rs.GetDataSourceContentsRequest) As WindowsApplication2.rs.GetDataSourceContentsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetDataSourceContents
        ' Returns the full response.
        Return MyBase.Channel.GetDataSourceContents(request)
    End Function

    ''' <summary>
    ''' Definition is copied from the response and is set only on a normal return.
    ''' </summary>
    Public Function GetDataSourceContents(ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition As WindowsApplication2.rs.DataSourceDefinition) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the data source path goes out.
        Dim request As WindowsApplication2.rs.GetDataSourceContentsRequest = New WindowsApplication2.rs.GetDataSourceContentsRequest()
        ' DataSource is sent as given.
        request.DataSource = DataSource
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetDataSourceContentsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetDataSourceContents(request)
        ' The caller's variable receives the response's DataSourceDefinition object, or Nothing if
        ' the response holds none.
        Definition = retVal.Definition
        ' Header returned last.
        GetDataSourceContents = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetDataSourceContentsAsync(DataSource) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetDataSourceContentsAsync(ByVal request As WindowsApplication2.rs.GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetDataSourceContentsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetDataSourceContentsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetDataSourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' The definition is read from the completed response's Definition field.
    ''' </summary>
    Public Function GetDataSourceContentsAsync(ByVal DataSource As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetDataSourceContentsResponse)
        Dim request As WindowsApplication2.rs.GetDataSourceContentsRequest = New WindowsApplication2.rs.GetDataSourceContentsRequest()
        ' DataSource goes into the request unchanged.
        request.DataSource = DataSource
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetDataSourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since SetDataSourceContents below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataSourceContents(ByVal request As WindowsApplication2.rs.SetDataSourceContentsRequest) As WindowsApplication2.rs.SetDataSourceContentsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetDataSourceContents
        ' Forwards the request as built.
        Return MyBase.Channel.SetDataSourceContents(request)
    End Function

    ''' <summary>
    ''' BatchHeader, DataSource and the new Definition go out in one request.
    ''' </summary>
    Public Function SetDataSourceContents(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Definition As WindowsApplication2.rs.DataSourceDefinition) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetDataSourceContentsRequest = New WindowsApplication2.rs.SetDataSourceContentsRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' DataSource names the existing item.
        request.DataSource = DataSource
        ' The replacement definition is sent as given, so an object fetched with
        ' GetDataSourceContents can be edited and passed back here.
        request.Definition = Definition
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetDataSourceContentsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetDataSourceContents(request)
        ' Header only.
        SetDataSourceContents = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, because SetDataSourceContentsAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataSourceContentsAsync(ByVal request As WindowsApplication2.rs.SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetDataSourceContentsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetDataSourceContentsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetDataSourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetDataSourceContents.
    ''' </summary>
    Public Function SetDataSourceContentsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Definition As WindowsApplication2.rs.DataSourceDefinition) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetDataSourceContentsResponse)
        Dim request As WindowsApplication2.rs.SetDataSourceContentsRequest = New WindowsApplication2.rs.SetDataSourceContentsRequest()
        request.BatchHeader = BatchHeader
        request.DataSource = DataSource
        ' Definition goes into the request unchanged.
        request.Definition = Definition
        ' Reaches SetDataSourceContentsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetDataSourceContentsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since EnableDataSource below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EnableDataSource(ByVal request As WindowsApplication2.rs.EnableDataSourceRequest) As WindowsApplication2.rs.EnableDataSourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.EnableDataSource
        ' Forwards the request unchanged.
        Return MyBase.Channel.EnableDataSource(request)
    End Function

    ''' <summary>
    ''' Only the header and the data source path go out; success is a normal return.
    ''' </summary>
    Public Function EnableDataSource(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one data source.
        Dim request As WindowsApplication2.rs.EnableDataSourceRequest = New WindowsApplication2.rs.EnableDataSourceRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' DataSource is sent as given.
        request.DataSource = DataSource
        ' Throws on failure.
        Dim retVal As WindowsApplication2.rs.EnableDataSourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).EnableDataSource(request)
        ' Header only.
        EnableDataSource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed: EnableDataSourceAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EnableDataSourceAsync(ByVal request As WindowsApplication2.rs.EnableDataSourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.EnableDataSourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.EnableDataSourceAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.EnableDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of EnableDataSource.
    ''' </summary>
    Public Function EnableDataSourceAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.EnableDataSourceResponse)
        Dim request As WindowsApplication2.rs.EnableDataSourceRequest = New WindowsApplication2.rs.EnableDataSourceRequest()
        request.BatchHeader = BatchHeader
        ' DataSource goes into the request unchanged.
        request.DataSource = DataSource
        ' Reaches EnableDataSourceAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).EnableDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because DisableDataSource below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DisableDataSource(ByVal request As WindowsApplication2.rs.DisableDataSourceRequest) As WindowsApplication2.rs.DisableDataSourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DisableDataSource
        ' Forwards the request as built.
        Return MyBase.Channel.DisableDataSource(request)
    End Function

    ''' <summary>
    ''' Mirror of EnableDataSource with the same inputs and result.
    ''' </summary>
    Public Function DisableDataSource(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one data source.
        Dim request As WindowsApplication2.rs.DisableDataSourceRequest = New WindowsApplication2.rs.DisableDataSourceRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' DataSource is sent unchanged.
        request.DataSource = DataSource
        ' Throws on failure.
        Dim retVal As WindowsApplication2.rs.DisableDataSourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DisableDataSource(request)
        ' Header only.
        DisableDataSource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since DisableDataSourceAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DisableDataSourceAsync(ByVal request As WindowsApplication2.rs.DisableDataSourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DisableDataSourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DisableDataSourceAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.DisableDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of DisableDataSource.
    ''' </summary>
    Public Function DisableDataSourceAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DisableDataSourceResponse)
        Dim request As WindowsApplication2.rs.DisableDataSourceRequest = New WindowsApplication2.rs.DisableDataSourceRequest()
        request.BatchHeader = BatchHeader
        ' DataSource goes into the request unchanged.
        request.DataSource = DataSource
        ' Reaches DisableDataSourceAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DisableDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetItemDataSources below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDataSources(ByVal request As WindowsApplication2.rs.SetItemDataSourcesRequest) As WindowsApplication2.rs.SetItemDataSourcesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetItemDataSources
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetItemDataSources(request)
    End Function

    ''' <summary>
    ''' DataSources is sent as given, so an empty array and Nothing both reach the server
    ''' unchanged.
    ''' </summary>
    Public Function SetItemDataSources(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal DataSources() As WindowsApplication2.rs.DataSource) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the data source list.
        Dim request As WindowsApplication2.rs.SetItemDataSourcesRequest = New WindowsApplication2.rs.SetItemDataSourcesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Item is the report or model path, sent unchanged.
        request.Item = Item
        ' The array goes into the request as the caller built it.
        request.DataSources = DataSources
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetItemDataSourcesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetItemDataSources(request)
        ' Header only.
        SetItemDataSources = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetItemDataSourcesAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDataSourcesAsync(ByVal request As WindowsApplication2.rs.SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetItemDataSourcesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetItemDataSourcesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetItemDataSourcesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetItemDataSources.
    ''' </summary>
    Public Function SetItemDataSourcesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal DataSources() As WindowsApplication2.rs.DataSource) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetItemDataSourcesResponse)
        Dim request As WindowsApplication2.rs.SetItemDataSourcesRequest = New WindowsApplication2.rs.SetItemDataSourcesRequest()
        request.BatchHeader = BatchHeader
        request.Item = Item
        ' DataSources goes into the request unchanged.
        request.DataSources = DataSources
        ' Reaches SetItemDataSourcesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetItemDataSourcesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetItemDataSources below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSources(ByVal request As WindowsApplication2.rs.GetItemDataSourcesRequest) As WindowsApplication2.rs.GetItemDataSourcesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemDataSources
        ' Returns the full response.
        Return MyBase.Channel.GetItemDataSources(request)
    End Function

    ''' <summary>
    ''' DataSources is copied from the response as it stands.
    ''' </summary>
    Public Function GetItemDataSources(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSources() As WindowsApplication2.rs.DataSource) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes out.
        Dim request As WindowsApplication2.rs.GetItemDataSourcesRequest = New WindowsApplication2.rs.GetItemDataSourcesRequest()
        ' Item is sent as given.
        request.Item = Item
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetItemDataSourcesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemDataSources(request)
        ' The caller's array variable is replaced on a normal return.
        DataSources = retVal.DataSources
        ' Header returned last.
        GetItemDataSources = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetItemDataSourcesAsync(Item) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetItemDataSourcesAsync(ByVal request As WindowsApplication2.rs.GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemDataSourcesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemDataSourcesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetItemDataSourcesAsync(request)
    End Function

    ''' <summary>
    ''' The list is read from the completed response's DataSources field.
    ''' </summary>
    Public Function GetItemDataSourcesAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemDataSourcesResponse)
        Dim request As WindowsApplication2.rs.GetItemDataSourcesRequest = New WindowsApplication2.rs.GetItemDataSourcesRequest()
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemDataSourcesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since GetItemDataSourcePrompts below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDataSourcePrompts(ByVal request As WindowsApplication2.rs.GetItemDataSourcePromptsRequest) As WindowsApplication2.rs.GetItemDataSourcePromptsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemDataSourcePrompts
        ' Returns the full response.
        Return MyBase.Channel.GetItemDataSourcePrompts(request)
    End Function

    ''' <summary>
    ''' DataSourcePrompts is copied from the response as it stands; an exception leaves the
    ''' caller's array untouched.
    ''' </summary>
    Public Function GetItemDataSourcePrompts(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSourcePrompts() As WindowsApplication2.rs.DataSourcePrompt) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes out.
        Dim request As WindowsApplication2.rs.GetItemDataSourcePromptsRequest = New WindowsApplication2.rs.GetItemDataSourcePromptsRequest()
        ' Item is sent as given.
        request.Item = Item
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetItemDataSourcePromptsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemDataSourcePrompts(request)
        ' Assigned only after a normal return, as the response holds it.
        DataSourcePrompts = retVal.DataSourcePrompts
        ' Header returned last.
        GetItemDataSourcePrompts = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetItemDataSourcePromptsAsync(Item) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetItemDataSourcePromptsAsync(ByVal request As WindowsApplication2.rs.GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemDataSourcePromptsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetItemDataSourcePromptsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetItemDataSourcePromptsAsync(request)
    End Function

    ''' <summary>
    ''' The prompts are read from the completed response's DataSourcePrompts field.
    ''' </summary>
    Public Function GetItemDataSourcePromptsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetItemDataSourcePromptsResponse)
        Dim request As WindowsApplication2.rs.GetItemDataSourcePromptsRequest = New WindowsApplication2.rs.GetItemDataSourcePromptsRequest()
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetItemDataSourcePromptsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateReportHistorySnapshot below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportHistorySnapshot(ByVal request As WindowsApplication2.rs.CreateReportHistorySnapshotRequest) As WindowsApplication2.rs.CreateReportHistorySnapshotResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateReportHistorySnapshot
        ' Returns the whole response.
        Return MyBase.Channel.CreateReportHistorySnapshot(request)
    End Function

    ''' <summary>
    ''' HistoryID and Warnings come from one response and are both set only on a normal return.
    ''' </summary>
    Public Function CreateReportHistorySnapshot(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef HistoryID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' Header and report path are the only inputs.
        Dim request As WindowsApplication2.rs.CreateReportHistorySnapshotRequest = New WindowsApplication2.rs.CreateReportHistorySnapshotRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is sent unchanged.
        request.Report = Report
        ' Blocks while the server takes the snapshot and replies.
        Dim retVal As WindowsApplication2.rs.CreateReportHistorySnapshotResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateReportHistorySnapshot(request)
        ' HistoryID is assigned first; it is the value DeleteReportHistorySnapshot later takes to
        ' name this snapshot.
        HistoryID = retVal.HistoryID
        ' Warnings follows, from the same response.
        Warnings = retVal.Warnings
        ' Header returned last.
        CreateReportHistorySnapshot = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of CreateReportHistorySnapshot; HistoryID and Warnings are read
    ''' from the response.
    ''' </summary>
    Public Function CreateReportHistorySnapshotAsync(ByVal request As WindowsApplication2.rs.CreateReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateReportHistorySnapshotResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateReportHistorySnapshotAsync
        ' Request-only: the caller sets Report and the optional BatchHeader, and this forwards the
        ' request unchanged.
        Return MyBase.Channel.CreateReportHistorySnapshotAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since SetReportHistoryOptions below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryOptions(ByVal request As WindowsApplication2.rs.SetReportHistoryOptionsRequest) As WindowsApplication2.rs.SetReportHistoryOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportHistoryOptions
        ' Forwards the request as built.
        Return MyBase.Channel.SetReportHistoryOptions(request)
    End Function

    ''' <summary>
    ''' The two Booleans and the schedule Item go out in one request, as given.
    ''' </summary>
    Public Function SetReportHistoryOptions(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As WindowsApplication2.rs.ServerInfoHeader
        ' One request for all five inputs.
        Dim request As WindowsApplication2.rs.SetReportHistoryOptionsRequest = New WindowsApplication2.rs.SetReportHistoryOptionsRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' Report is sent as given.
        request.Report = Report
        ' The first Boolean, copied unchanged.
        request.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        ' The second Boolean, also copied unchanged; the two are independent on this side.
        request.KeepExecutionSnapshots = KeepExecutionSnapshots
        ' The schedule definition or reference, sent as given; Nothing is allowed here.
        request.Item = Item
        ' Throws if the server rejects the options.
        Dim retVal As WindowsApplication2.rs.SetReportHistoryOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportHistoryOptions(request)
        ' Header only.
        SetReportHistoryOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetReportHistoryOptionsAsync below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryOptionsAsync(ByVal request As WindowsApplication2.rs.SetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportHistoryOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportHistoryOptionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetReportHistoryOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetReportHistoryOptions.
    ''' </summary>
    Public Function SetReportHistoryOptionsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportHistoryOptionsResponse)
        Dim request As WindowsApplication2.rs.SetReportHistoryOptionsRequest = New WindowsApplication2.rs.SetReportHistoryOptionsRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        request.KeepExecutionSnapshots = KeepExecutionSnapshots
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches SetReportHistoryOptionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportHistoryOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetReportHistoryOptions below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryOptions(ByVal request As WindowsApplication2.rs.GetReportHistoryOptionsRequest) As WindowsApplication2.rs.GetReportHistoryOptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportHistoryOptions
        ' Returns the whole response.
        Return MyBase.Channel.GetReportHistoryOptions(request)
    End Function

    ''' <summary>
    ''' Three ByRef values are assigned in order, only after the call returns; an exception sets
    ''' none of them.
    ''' </summary>
    Public Function GetReportHistoryOptions(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EnableManualSnapshotCreation As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef KeepExecutionSnapshots As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As WindowsApplication2.rs.ScheduleDefinitionOrReference) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Report goes out.
        Dim request As WindowsApplication2.rs.GetReportHistoryOptionsRequest = New WindowsApplication2.rs.GetReportHistoryOptionsRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetReportHistoryOptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportHistoryOptions(request)
        ' If one Boolean variable is passed for both flags, it ends up holding
        ' KeepExecutionSnapshots, which is assigned second.
        EnableManualSnapshotCreation = retVal.EnableManualSnapshotCreation
        ' Second Boolean from the same response.
        KeepExecutionSnapshots = retVal.KeepExecutionSnapshots
        ' The schedule Item, possibly Nothing.
        Item = retVal.Item
        ' Header returned last.
        GetReportHistoryOptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form; the three option values are read from the response.
    ''' </summary>
    Public Function GetReportHistoryOptionsAsync(ByVal request As WindowsApplication2.rs.GetReportHistoryOptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportHistoryOptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportHistoryOptionsAsync
        ' Request-only form: the caller sets Report, and the three values are read from the Task's
        ' response.
        Return MyBase.Channel.GetReportHistoryOptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since SetReportHistoryLimit below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryLimit(ByVal request As WindowsApplication2.rs.SetReportHistoryLimitRequest) As WindowsApplication2.rs.SetReportHistoryLimitResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportHistoryLimit
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetReportHistoryLimit(request)
    End Function

    ''' <summary>
    ''' HistoryLimit is an Integer sent as given, with no range check on this side. UseSystem
    ''' travels with it.
    ''' </summary>
    Public Function SetReportHistoryLimit(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the limit.
        Dim request As WindowsApplication2.rs.SetReportHistoryLimitRequest = New WindowsApplication2.rs.SetReportHistoryLimitRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is sent unchanged.
        request.Report = Report
        ' UseSystem is copied across. This side still sends HistoryLimit when UseSystem is True;
        ' for example (True, 10) puts both values in the request.
        request.UseSystem = UseSystem
        ' Any Integer goes through unchanged, including 0 and negative numbers such as -1.
        request.HistoryLimit = HistoryLimit
        ' Throws if the server rejects the values.
        Dim retVal As WindowsApplication2.rs.SetReportHistoryLimitResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportHistoryLimit(request)
        ' Header only.
        SetReportHistoryLimit = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetReportHistoryLimitAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetReportHistoryLimitAsync(ByVal request As WindowsApplication2.rs.SetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportHistoryLimitResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetReportHistoryLimitAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetReportHistoryLimitAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetReportHistoryLimit.
    ''' </summary>
    Public Function SetReportHistoryLimitAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetReportHistoryLimitResponse)
        Dim request As WindowsApplication2.rs.SetReportHistoryLimitRequest = New WindowsApplication2.rs.SetReportHistoryLimitRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.UseSystem = UseSystem
        ' HistoryLimit goes into the request unchanged.
        request.HistoryLimit = HistoryLimit
        ' Reaches SetReportHistoryLimitAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetReportHistoryLimitAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetReportHistoryLimit below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReportHistoryLimit(ByVal request As WindowsApplication2.rs.GetReportHistoryLimitRequest) As WindowsApplication2.rs.GetReportHistoryLimitResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportHistoryLimit
        ' Returns the whole response.
        Return MyBase.Channel.GetReportHistoryLimit(request)
    End Function

    ''' <summary>
    ''' HistoryLimit, IsSystem and SystemLimit are value types, so after an exception they keep
    ''' the caller's previous values.
    ''' </summary>
    Public Function GetReportHistoryLimit(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef HistoryLimit As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef IsSystem As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef SystemLimit As Integer) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Report goes out.
        Dim request As WindowsApplication2.rs.GetReportHistoryLimitRequest = New WindowsApplication2.rs.GetReportHistoryLimitRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetReportHistoryLimitResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetReportHistoryLimit(request)
        ' If the caller passes one Integer variable for both HistoryLimit and SystemLimit, it ends
        ' with SystemLimit's value, since that assignment runs later.
        HistoryLimit = retVal.HistoryLimit
        ' IsSystem, from the same response.
        IsSystem = retVal.IsSystem
        ' SystemLimit is assigned last of the three.
        SystemLimit = retVal.SystemLimit
        ' Header returned after all three values.
        GetReportHistoryLimit = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form; all three limit values are read from the response.
    ''' </summary>
    Public Function GetReportHistoryLimitAsync(ByVal request As WindowsApplication2.rs.GetReportHistoryLimitRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetReportHistoryLimitResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetReportHistoryLimitAsync
        ' Request-only form: the caller sets Report on the request, which is forwarded unchanged.
        Return MyBase.Channel.GetReportHistoryLimitAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since ListReportHistory below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListReportHistory(ByVal request As WindowsApplication2.rs.ListReportHistoryRequest) As WindowsApplication2.rs.ListReportHistoryResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListReportHistory
        ' Returns the full response.
        Return MyBase.Channel.ListReportHistory(request)
    End Function

    ''' <summary>
    ''' ReportHistory is copied from the response as it stands.
    ''' </summary>
    Public Function ListReportHistory(ByVal Report As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ReportHistory() As WindowsApplication2.rs.ReportHistorySnapshot) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Report goes out.
        Dim request As WindowsApplication2.rs.ListReportHistoryRequest = New WindowsApplication2.rs.ListReportHistoryRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListReportHistoryResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListReportHistory(request)
        ' Each snapshot entry in the returned array carries the HistoryID that
        ' DeleteReportHistorySnapshot takes.
        ReportHistory = retVal.ReportHistory
        ' Header returned last.
        ListReportHistory = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListReportHistoryAsync(Report) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListReportHistoryAsync(ByVal request As WindowsApplication2.rs.ListReportHistoryRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListReportHistoryResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListReportHistoryAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListReportHistoryAsync(request)
    End Function

    ''' <summary>
    ''' The snapshots are read from the completed response's ReportHistory field.
    ''' </summary>
    Public Function ListReportHistoryAsync(ByVal Report As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListReportHistoryResponse)
        Dim request As WindowsApplication2.rs.ListReportHistoryRequest = New WindowsApplication2.rs.ListReportHistoryRequest()
        ' Report goes into the request unchanged.
        request.Report = Report
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListReportHistoryAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since DeleteReportHistorySnapshot below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteReportHistorySnapshot(ByVal request As WindowsApplication2.rs.DeleteReportHistorySnapshotRequest) As WindowsApplication2.rs.DeleteReportHistorySnapshotResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteReportHistorySnapshot
        ' Forwards the request unchanged.
        Return MyBase.Channel.DeleteReportHistorySnapshot(request)
    End Function

    ''' <summary>
    ''' Report and HistoryID go out as given; a normal return means the server accepted the
    ''' delete.
    ''' </summary>
    Public Function DeleteReportHistorySnapshot(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal HistoryID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one snapshot.
        Dim request As WindowsApplication2.rs.DeleteReportHistorySnapshotRequest = New WindowsApplication2.rs.DeleteReportHistorySnapshotRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is the report the snapshot belongs to.
        request.Report = Report
        ' HistoryID is sent unchanged, for example one returned by CreateReportHistorySnapshot or
        ' read from ListReportHistory.
        request.HistoryID = HistoryID
        ' Throws if the delete is refused.
        Dim retVal As WindowsApplication2.rs.DeleteReportHistorySnapshotResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteReportHistorySnapshot(request)
        ' Header only.
        DeleteReportHistorySnapshot = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, because the async convenience form below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteReportHistorySnapshotAsync(ByVal request As WindowsApplication2.rs.DeleteReportHistorySnapshotRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteReportHistorySnapshotResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteReportHistorySnapshotAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.DeleteReportHistorySnapshotAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of DeleteReportHistorySnapshot.
    ''' </summary>
    Public Function DeleteReportHistorySnapshotAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal HistoryID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteReportHistorySnapshotResponse)
        Dim request As WindowsApplication2.rs.DeleteReportHistorySnapshotRequest = New WindowsApplication2.rs.DeleteReportHistorySnapshotRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        ' HistoryID goes into the request unchanged.
        request.HistoryID = HistoryID
        ' Reaches DeleteReportHistorySnapshotAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteReportHistorySnapshotAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because FindItems below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItems(ByVal request As WindowsApplication2.rs.FindItemsRequest) As WindowsApplication2.rs.FindItemsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.FindItems
        ' Returns the full response.
        Return MyBase.Channel.FindItems(request)
    End Function

    ''' <summary>
    ''' BooleanOperator is sent alongside Conditions; nothing here evaluates the conditions.
    ''' Items is copied from the response.
    ''' </summary>
    Public Function FindItems(ByVal Folder As String, ByVal BooleanOperator As WindowsApplication2.rs.BooleanOperatorEnum, ByVal Conditions() As WindowsApplication2.rs.SearchCondition, <System.Runtime.InteropServices.OutAttribute()> ByRef Items() As WindowsApplication2.rs.CatalogItem) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the search.
        Dim request As WindowsApplication2.rs.FindItemsRequest = New WindowsApplication2.rs.FindItemsRequest()
        ' Folder is where the search starts, sent as given.
        request.Folder = Folder
        ' The enum picks how conditions combine; it is copied unchanged.
        request.BooleanOperator = BooleanOperator
        ' Conditions go out as given; an empty array and Nothing are both sent unchanged.
        request.Conditions = Conditions
        ' The search runs on the server; this call blocks until the matches come back.
        Dim retVal As WindowsApplication2.rs.FindItemsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FindItems(request)
        ' Items is replaced by the response's array.
        Items = retVal.Items
        ' Header returned last.
        FindItems = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since FindItemsAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItemsAsync(ByVal request As WindowsApplication2.rs.FindItemsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FindItemsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.FindItemsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.FindItemsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of FindItems; the matches are read from the Task's response.
    ''' </summary>
    Public Function FindItemsAsync(ByVal Folder As String, ByVal BooleanOperator As WindowsApplication2.rs.BooleanOperatorEnum, ByVal Conditions() As WindowsApplication2.rs.SearchCondition) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FindItemsResponse)
        Dim request As WindowsApplication2.rs.FindItemsRequest = New WindowsApplication2.rs.FindItemsRequest()
        request.Folder = Folder
        request.BooleanOperator = BooleanOperator
        ' Conditions goes into the request unchanged.
        request.Conditions = Conditions
        ' Reaches FindItemsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FindItemsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateSchedule below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSchedule(ByVal request As WindowsApplication2.rs.CreateScheduleRequest) As WindowsApplication2.rs.CreateScheduleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateSchedule
        ' Returns the whole response, ScheduleID included.
        Return MyBase.Channel.CreateSchedule(request)
    End Function

    ''' <summary>
    ''' Name and ScheduleDefinition go out. ScheduleID is the only value back besides the
    ''' header.
    ''' </summary>
    Public Function CreateSchedule(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As WindowsApplication2.rs.ScheduleDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef ScheduleID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the schedule.
        Dim request As WindowsApplication2.rs.CreateScheduleRequest = New WindowsApplication2.rs.CreateScheduleRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Name is the schedule's display name, sent unchanged.
        request.Name = Name
        ' The ScheduleDefinition object is sent as it stands.
        request.ScheduleDefinition = ScheduleDefinition
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.CreateScheduleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateSchedule(request)
        ' The server-made ID is what DeleteSchedule, PauseSchedule, ResumeSchedule and the other
        ' schedule calls here take.
        ScheduleID = retVal.ScheduleID
        ' Header returned last.
        CreateSchedule = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateScheduleAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateScheduleAsync(ByVal request As WindowsApplication2.rs.CreateScheduleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateScheduleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateScheduleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateSchedule; ScheduleID is read from the completed response.
    ''' </summary>
    Public Function CreateScheduleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As WindowsApplication2.rs.ScheduleDefinition) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateScheduleResponse)
        Dim request As WindowsApplication2.rs.CreateScheduleRequest = New WindowsApplication2.rs.CreateScheduleRequest()
        request.BatchHeader = BatchHeader
        request.Name = Name
        ' ScheduleDefinition goes into the request unchanged.
        request.ScheduleDefinition = ScheduleDefinition
        ' Reaches CreateScheduleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because DeleteSchedule below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSchedule(ByVal request As WindowsApplication2.rs.DeleteScheduleRequest) As WindowsApplication2.rs.DeleteScheduleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteSchedule
        ' Forwards the request unchanged.
        Return MyBase.Channel.DeleteSchedule(request)
    End Function

    ''' <summary>
    ''' Identified by ScheduleID alone, together with the header.
    ''' </summary>
    Public Function DeleteSchedule(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one schedule.
        Dim request As WindowsApplication2.rs.DeleteScheduleRequest = New WindowsApplication2.rs.DeleteScheduleRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' ScheduleID is sent as given, for example the value CreateSchedule returned.
        request.ScheduleID = ScheduleID
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.DeleteScheduleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteSchedule(request)
        ' Header only.
        DeleteSchedule = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since DeleteScheduleAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteScheduleAsync(ByVal request As WindowsApplication2.rs.DeleteScheduleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteScheduleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteScheduleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.DeleteScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of DeleteSchedule.
    ''' </summary>
    Public Function DeleteScheduleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteScheduleResponse)
        Dim request As WindowsApplication2.rs.DeleteScheduleRequest = New WindowsApplication2.rs.DeleteScheduleRequest()
        request.BatchHeader = BatchHeader
        ' ScheduleID goes into the request unchanged.
        request.ScheduleID = ScheduleID
        ' Reaches DeleteScheduleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since SetScheduleProperties below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetScheduleProperties(ByVal request As WindowsApplication2.rs.SetSchedulePropertiesRequest) As WindowsApplication2.rs.SetSchedulePropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetScheduleProperties
        ' Forwards the request as built.
        Return MyBase.Channel.SetScheduleProperties(request)
    End Function

    ''' <summary>
    ''' The schedule is identified by ScheduleID; Name and ScheduleDefinition are sent along
    ''' with it, as given.
    ''' </summary>
    Public Function SetScheduleProperties(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As WindowsApplication2.rs.ScheduleDefinition) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetSchedulePropertiesRequest = New WindowsApplication2.rs.SetSchedulePropertiesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Name is sent unchanged.
        request.Name = Name
        ' ScheduleID names the schedule being changed.
        request.ScheduleID = ScheduleID
        ' ScheduleDefinition is sent as it stands.
        request.ScheduleDefinition = ScheduleDefinition
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetSchedulePropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetScheduleProperties(request)
        ' Header only.
        SetScheduleProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetSchedulePropertiesAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSchedulePropertiesAsync(ByVal request As WindowsApplication2.rs.SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSchedulePropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetSchedulePropertiesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetSchedulePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetScheduleProperties.
    ''' </summary>
    Public Function SetSchedulePropertiesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As WindowsApplication2.rs.ScheduleDefinition) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSchedulePropertiesResponse)
        Dim request As WindowsApplication2.rs.SetSchedulePropertiesRequest = New WindowsApplication2.rs.SetSchedulePropertiesRequest()
        request.BatchHeader = BatchHeader
        request.Name = Name
        request.ScheduleID = ScheduleID
        ' ScheduleDefinition goes into the request unchanged.
        request.ScheduleDefinition = ScheduleDefinition
        ' Reaches SetSchedulePropertiesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSchedulePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetScheduleProperties below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetScheduleProperties(ByVal request As WindowsApplication2.rs.GetSchedulePropertiesRequest) As WindowsApplication2.rs.GetSchedulePropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetScheduleProperties
        ' Returns the whole response.
        Return MyBase.Channel.GetScheduleProperties(request)
    End Function

    ''' <summary>
    ''' Schedule is copied from the response and set only on a normal return.
    ''' </summary>
    Public Function GetScheduleProperties(ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Schedule As WindowsApplication2.rs.Schedule) As WindowsApplication2.rs.ServerInfoHeader
        ' Only ScheduleID goes out.
        Dim request As WindowsApplication2.rs.GetSchedulePropertiesRequest = New WindowsApplication2.rs.GetSchedulePropertiesRequest()
        ' ScheduleID is sent as given.
        request.ScheduleID = ScheduleID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetSchedulePropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetScheduleProperties(request)
        ' The caller's variable receives the response's Schedule object.
        Schedule = retVal.Schedule
        ' Header returned last.
        GetScheduleProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetSchedulePropertiesAsync(ScheduleID) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetSchedulePropertiesAsync(ByVal request As WindowsApplication2.rs.GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSchedulePropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetSchedulePropertiesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetSchedulePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' The schedule is read from the completed response's Schedule field.
    ''' </summary>
    Public Function GetSchedulePropertiesAsync(ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSchedulePropertiesResponse)
        Dim request As WindowsApplication2.rs.GetSchedulePropertiesRequest = New WindowsApplication2.rs.GetSchedulePropertiesRequest()
        ' ScheduleID goes into the request unchanged.
        request.ScheduleID = ScheduleID
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSchedulePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since ListScheduledReports below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListScheduledReports(ByVal request As WindowsApplication2.rs.ListScheduledReportsRequest) As WindowsApplication2.rs.ListScheduledReportsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListScheduledReports
        ' Returns the full response.
        Return MyBase.Channel.ListScheduledReports(request)
    End Function

    ''' <summary>
    ''' Reports is copied from the response as it stands.
    ''' </summary>
    Public Function ListScheduledReports(ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Reports() As WindowsApplication2.rs.CatalogItem) As WindowsApplication2.rs.ServerInfoHeader
        ' Only ScheduleID goes out.
        Dim request As WindowsApplication2.rs.ListScheduledReportsRequest = New WindowsApplication2.rs.ListScheduledReportsRequest()
        ' ScheduleID is sent as given.
        request.ScheduleID = ScheduleID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListScheduledReportsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListScheduledReports(request)
        ' Reports is replaced by the response's CatalogItem array.
        Reports = retVal.Reports
        ' Header returned last.
        ListScheduledReports = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListScheduledReportsAsync(ScheduleID) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListScheduledReportsAsync(ByVal request As WindowsApplication2.rs.ListScheduledReportsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListScheduledReportsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListScheduledReportsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListScheduledReportsAsync(request)
    End Function

    ''' <summary>
    ''' The reports are read from the completed response's Reports field.
    ''' </summary>
    Public Function ListScheduledReportsAsync(ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListScheduledReportsResponse)
        Dim request As WindowsApplication2.rs.ListScheduledReportsRequest = New WindowsApplication2.rs.ListScheduledReportsRequest()
        ' ScheduleID goes into the request unchanged.
        request.ScheduleID = ScheduleID
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListScheduledReportsAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because ListSchedules(ByRef Schedules) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListSchedules(ByVal request As WindowsApplication2.rs.ListSchedulesRequest) As WindowsApplication2.rs.ListSchedulesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListSchedules
        ' Returns the whole response.
        Return MyBase.Channel.ListSchedules(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and Schedules is copied from the response.
    ''' </summary>
    Public Function ListSchedules(<System.Runtime.InteropServices.OutAttribute()> ByRef Schedules() As WindowsApplication2.rs.Schedule) As WindowsApplication2.rs.ServerInfoHeader
        ' The request stays empty.
        Dim request As WindowsApplication2.rs.ListSchedulesRequest = New WindowsApplication2.rs.ListSchedulesRequest()
        ' Blocks for the list.
        Dim retVal As WindowsApplication2.rs.ListSchedulesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSchedules(request)
        ' Schedules is replaced by the response's array.
        Schedules = retVal.Schedules
        ' Header returned last.
        ListSchedules = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because ListSchedulesAsync() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSchedulesAsync(ByVal request As WindowsApplication2.rs.ListSchedulesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSchedulesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListSchedulesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListSchedulesAsync(request)
    End Function

    ''' <summary>
    ''' The list is read from the completed response's Schedules field.
    ''' </summary>
    Public Function ListSchedulesAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSchedulesResponse)
        ' A fresh empty request per call.
        Dim request As WindowsApplication2.rs.ListSchedulesRequest = New WindowsApplication2.rs.ListSchedulesRequest()
        ' Goes through the interface to ListSchedulesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSchedulesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name since PauseSchedule below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseSchedule(ByVal request As WindowsApplication2.rs.PauseScheduleRequest) As WindowsApplication2.rs.PauseScheduleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.PauseSchedule
        ' Forwards the request unchanged.
        Return MyBase.Channel.PauseSchedule(request)
    End Function

    ''' <summary>
    ''' Only the header and ScheduleID go out; success is a normal return.
    ''' </summary>
    Public Function PauseSchedule(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one schedule.
        Dim request As WindowsApplication2.rs.PauseScheduleRequest = New WindowsApplication2.rs.PauseScheduleRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' ScheduleID is sent unchanged.
        request.ScheduleID = ScheduleID
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.PauseScheduleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).PauseSchedule(request)
        ' Header only.
        PauseSchedule = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since PauseScheduleAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseScheduleAsync(ByVal request As WindowsApplication2.rs.PauseScheduleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.PauseScheduleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.PauseScheduleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.PauseScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of PauseSchedule.
    ''' </summary>
    Public Function PauseScheduleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.PauseScheduleResponse)
        Dim request As WindowsApplication2.rs.PauseScheduleRequest = New WindowsApplication2.rs.PauseScheduleRequest()
        request.BatchHeader = BatchHeader
        ' ScheduleID goes into the request unchanged.
        request.ScheduleID = ScheduleID
        ' Reaches PauseScheduleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).PauseScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ResumeSchedule below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeSchedule(ByVal request As WindowsApplication2.rs.ResumeScheduleRequest) As WindowsApplication2.rs.ResumeScheduleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ResumeSchedule
        ' Forwards the request unchanged.
        Return MyBase.Channel.ResumeSchedule(request)
    End Function

    ''' <summary>
    ''' Mirror of PauseSchedule with the same inputs and result.
    ''' </summary>
    Public Function ResumeSchedule(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one schedule.
        Dim request As WindowsApplication2.rs.ResumeScheduleRequest = New WindowsApplication2.rs.ResumeScheduleRequest()
        ' The BatchHeader, Nothing allowed.
        request.BatchHeader = BatchHeader
        ' ScheduleID is sent as given.
        request.ScheduleID = ScheduleID
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.ResumeScheduleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ResumeSchedule(request)
        ' Header only.
        ResumeSchedule = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since ResumeScheduleAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeScheduleAsync(ByVal request As WindowsApplication2.rs.ResumeScheduleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ResumeScheduleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ResumeScheduleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ResumeScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ResumeSchedule.
    ''' </summary>
    Public Function ResumeScheduleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ResumeScheduleResponse)
        Dim request As WindowsApplication2.rs.ResumeScheduleRequest = New WindowsApplication2.rs.ResumeScheduleRequest()
        request.BatchHeader = BatchHeader
        ' ScheduleID goes into the request unchanged.
        request.ScheduleID = ScheduleID
        ' Reaches ResumeScheduleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ResumeScheduleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateSubscription below takes eight arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscription(ByVal request As WindowsApplication2.rs.CreateSubscriptionRequest) As WindowsApplication2.rs.CreateSubscriptionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateSubscription
        ' Returns the whole response, SubscriptionID included.
        Return MyBase.Channel.CreateSubscription(request)
    End Function

    ''' <summary>
    ''' Seven inputs map one to one onto the request; SubscriptionID is the only value back.
    ''' </summary>
    Public Function CreateSubscription(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValue, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all seven inputs.
        Dim request As WindowsApplication2.rs.CreateSubscriptionRequest = New WindowsApplication2.rs.CreateSubscriptionRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is the path the subscription is for.
        request.Report = Report
        ' ExtensionSettings is sent as it stands; nothing here checks it against the extension's
        ' own settings.
        request.ExtensionSettings = ExtensionSettings
        ' Description is free text, sent unchanged.
        request.Description = Description
        ' EventType is a plain string, sent as given.
        request.EventType = EventType
        ' MatchData is passed as an opaque string; nothing here parses it.
        request.MatchData = MatchData
        ' The ParameterValue array goes out unchanged, Nothing included.
        request.Parameters = Parameters
        ' Throws if the server rejects any part of it.
        Dim retVal As WindowsApplication2.rs.CreateSubscriptionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateSubscription(request)
        ' The new ID is what SetSubscriptionProperties, GetSubscriptionProperties and
        ' DeleteSubscription take.
        SubscriptionID = retVal.SubscriptionID
        ' Header returned last.
        CreateSubscription = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateSubscriptionAsync below has seven parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscriptionAsync(ByVal request As WindowsApplication2.rs.CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateSubscriptionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateSubscriptionAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateSubscription; SubscriptionID is read from the completed response.
    ''' </summary>
    Public Function CreateSubscriptionAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValue) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateSubscriptionResponse)
        Dim request As WindowsApplication2.rs.CreateSubscriptionRequest = New WindowsApplication2.rs.CreateSubscriptionRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.ExtensionSettings = ExtensionSettings
        request.Description = Description
        request.EventType = EventType
        request.MatchData = MatchData
        ' Parameters goes into the request unchanged.
        request.Parameters = Parameters
        ' Reaches CreateSubscriptionAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateDataDrivenSubscription below takes nine arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscription(ByVal request As WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest) As WindowsApplication2.rs.CreateDataDrivenSubscriptionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateDataDrivenSubscription
        ' Returns the whole response.
        Return MyBase.Channel.CreateDataDrivenSubscription(request)
    End Function

    ''' <summary>
    ''' Parameters here are ParameterValueOrFieldReference, unlike CreateSubscription's
    ''' ParameterValue, and a DataRetrievalPlan is sent with them.
    ''' </summary>
    Public Function CreateDataDrivenSubscription(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal DataRetrievalPlan As WindowsApplication2.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValueOrFieldReference, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all eight inputs.
        Dim request As WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest = New WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Report is sent unchanged.
        request.Report = Report
        ' ExtensionSettings is sent as it stands.
        request.ExtensionSettings = ExtensionSettings
        ' The DataRetrievalPlan object goes out as given.
        request.DataRetrievalPlan = DataRetrievalPlan
        ' Description is sent unchanged.
        request.Description = Description
        ' EventType is sent as given.
        request.EventType = EventType
        ' MatchData is passed as an opaque string.
        request.MatchData = MatchData
        ' Each entry may be a fixed value or a field reference, and all go out unchanged.
        request.Parameters = Parameters
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.CreateDataDrivenSubscriptionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateDataDrivenSubscription(request)
        ' The new ID for later calls such as GetDataDrivenSubscriptionProperties.
        SubscriptionID = retVal.SubscriptionID
        ' Header returned last.
        CreateDataDrivenSubscription = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has eight parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscriptionAsync(ByVal request As WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateDataDrivenSubscriptionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateDataDrivenSubscriptionAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateDataDrivenSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateDataDrivenSubscription.
    ''' </summary>
    Public Function CreateDataDrivenSubscriptionAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Report As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal DataRetrievalPlan As WindowsApplication2.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateDataDrivenSubscriptionResponse)
        Dim request As WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest = New WindowsApplication2.rs.CreateDataDrivenSubscriptionRequest()
        request.BatchHeader = BatchHeader
        request.Report = Report
        request.ExtensionSettings = ExtensionSettings
        request.DataRetrievalPlan = DataRetrievalPlan
        request.Description = Description
        request.EventType = EventType
        request.MatchData = MatchData
        ' Parameters goes into the request unchanged.
        request.Parameters = Parameters
        ' Reaches CreateDataDrivenSubscriptionAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateDataDrivenSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetSubscriptionProperties below takes seven arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionProperties(ByVal request As WindowsApplication2.rs.SetSubscriptionPropertiesRequest) As WindowsApplication2.rs.SetSubscriptionPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetSubscriptionProperties
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetSubscriptionProperties(request)
    End Function

    ''' <summary>
    ''' Same field set as CreateSubscription, with SubscriptionID in place of Report and nothing
    ''' back but the header.
    ''' </summary>
    Public Function SetSubscriptionProperties(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValue) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetSubscriptionPropertiesRequest = New WindowsApplication2.rs.SetSubscriptionPropertiesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' SubscriptionID names the subscription being changed.
        request.SubscriptionID = SubscriptionID
        ' ExtensionSettings is sent as it stands.
        request.ExtensionSettings = ExtensionSettings
        ' Description is sent unchanged.
        request.Description = Description
        ' EventType is sent as given.
        request.EventType = EventType
        ' MatchData is sent as an opaque string.
        request.MatchData = MatchData
        ' Parameters is sent unchanged.
        request.Parameters = Parameters
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetSubscriptionPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSubscriptionProperties(request)
        ' Header only.
        SetSubscriptionProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetSubscriptionPropertiesAsync below has seven parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionPropertiesAsync(ByVal request As WindowsApplication2.rs.SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSubscriptionPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetSubscriptionPropertiesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetSubscriptionProperties.
    ''' </summary>
    Public Function SetSubscriptionPropertiesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValue) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSubscriptionPropertiesResponse)
        Dim request As WindowsApplication2.rs.SetSubscriptionPropertiesRequest = New WindowsApplication2.rs.SetSubscriptionPropertiesRequest()
        request.BatchHeader = BatchHeader
        request.SubscriptionID = SubscriptionID
        request.ExtensionSettings = ExtensionSettings
        request.Description = Description
        request.EventType = EventType
        request.MatchData = MatchData
        ' Parameters goes into the request unchanged.
        request.Parameters = Parameters
        ' Reaches SetSubscriptionPropertiesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because the convenience form below takes eight arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionProperties(ByVal request As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest) As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetDataDrivenSubscriptionProperties
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetDataDrivenSubscriptionProperties(request)
    End Function

    ''' <summary>
    ''' Same field set as CreateDataDrivenSubscription, with DataDrivenSubscriptionID in place
    ''' of Report.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionProperties(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal DataRetrievalPlan As WindowsApplication2.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValueOrFieldReference) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest = New WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' DataDrivenSubscriptionID names the subscription.
        request.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        ' ExtensionSettings is sent as it stands.
        request.ExtensionSettings = ExtensionSettings
        ' The DataRetrievalPlan is sent as given.
        request.DataRetrievalPlan = DataRetrievalPlan
        ' Description is sent unchanged.
        request.Description = Description
        ' EventType is sent as given.
        request.EventType = EventType
        ' MatchData is sent as an opaque string.
        request.MatchData = MatchData
        ' Parameters are sent unchanged.
        request.Parameters = Parameters
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetDataDrivenSubscriptionProperties(request)
        ' Header only.
        SetDataDrivenSubscriptionProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has eight parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetDataDrivenSubscriptionPropertiesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetDataDrivenSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetDataDrivenSubscriptionProperties.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, ByVal DataRetrievalPlan As WindowsApplication2.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As WindowsApplication2.rs.ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesResponse)
        Dim request As WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest = New WindowsApplication2.rs.SetDataDrivenSubscriptionPropertiesRequest()
        request.BatchHeader = BatchHeader
        request.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        request.ExtensionSettings = ExtensionSettings
        request.DataRetrievalPlan = DataRetrievalPlan
        request.Description = Description
        request.EventType = EventType
        request.MatchData = MatchData
        ' Parameters goes into the request unchanged.
        request.Parameters = Parameters
        ' Reaches SetDataDrivenSubscriptionPropertiesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetDataDrivenSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetSubscriptionProperties below takes nine arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubscriptionProperties(ByVal request As WindowsApplication2.rs.GetSubscriptionPropertiesRequest) As WindowsApplication2.rs.GetSubscriptionPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetSubscriptionProperties
        ' Returns the whole response.
        Return MyBase.Channel.GetSubscriptionProperties(request)
    End Function

    ''' <summary>
    ''' Eight ByRef values come from one response and are assigned only after the call returns.
    ''' On an exception none of them change, the value types included.
    ''' </summary>
    Public Function GetSubscriptionProperties(ByVal SubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As WindowsApplication2.rs.ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As WindowsApplication2.rs.ParameterValue) As WindowsApplication2.rs.ServerInfoHeader
        ' Only SubscriptionID goes out.
        Dim request As WindowsApplication2.rs.GetSubscriptionPropertiesRequest = New WindowsApplication2.rs.GetSubscriptionPropertiesRequest()
        ' SubscriptionID is sent as given.
        request.SubscriptionID = SubscriptionID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetSubscriptionPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSubscriptionProperties(request)
        ' Assignments run in parameter order. If one String variable is passed for several of
        ' Owner, Description, Status, EventType and MatchData, it ends up holding MatchData, the
        ' last of them assigned.
        Owner = retVal.Owner
        ' ExtensionSettings is the response's object, possibly Nothing.
        ExtensionSettings = retVal.ExtensionSettings
        ' Description from the same response.
        Description = retVal.Description
        ' Active is copied as the response holds it.
        Active = retVal.Active
        ' Status is a plain string from the response.
        Status = retVal.Status
        ' EventType from the response.
        EventType = retVal.EventType
        ' MatchData is the last String assigned here.
        MatchData = retVal.MatchData
        ' Parameters is replaced by the response's array.
        Parameters = retVal.Parameters
        ' Header returned after all eight ByRef values.
        GetSubscriptionProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form; all eight subscription fields are read from the response.
    ''' </summary>
    Public Function GetSubscriptionPropertiesAsync(ByVal request As WindowsApplication2.rs.GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSubscriptionPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetSubscriptionPropertiesAsync
        ' Request-only form: the caller sets SubscriptionID, and this forwards the request
        ' unchanged.
        Return MyBase.Channel.GetSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because the convenience form below takes ten arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataDrivenSubscriptionProperties(ByVal request As WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesRequest) As WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetDataDrivenSubscriptionProperties
        ' Returns the whole response.
        Return MyBase.Channel.GetDataDrivenSubscriptionProperties(request)
    End Function

    ''' <summary>
    ''' Nine ByRef values, DataRetrievalPlan included, are assigned only on a normal return.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionProperties(ByVal DataDrivenSubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As WindowsApplication2.rs.ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef DataRetrievalPlan As WindowsApplication2.rs.DataRetrievalPlan, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As WindowsApplication2.rs.ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As WindowsApplication2.rs.ParameterValueOrFieldReference) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the data-driven subscription ID goes out.
        Dim request As WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesRequest = New WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesRequest()
        ' Sent as given.
        request.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetDataDrivenSubscriptionProperties(request)
        ' As in GetSubscriptionProperties, the values are assigned in parameter order, so aliased
        ' String variables keep the last one written.
        Owner = retVal.Owner
        ' ExtensionSettings from the response.
        ExtensionSettings = retVal.ExtensionSettings
        ' DataRetrievalPlan from the response, possibly Nothing.
        DataRetrievalPlan = retVal.DataRetrievalPlan
        ' Description from the response.
        Description = retVal.Description
        ' Active from the response.
        Active = retVal.Active
        ' Status from the response.
        Status = retVal.Status
        ' EventType from the response.
        EventType = retVal.EventType
        ' MatchData from the response.
        MatchData = retVal.MatchData
        ' Parameters is replaced by the response's array.
        Parameters = retVal.Parameters
        ' Header returned after all nine values.
        GetDataDrivenSubscriptionProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form; the caller sets DataDrivenSubscriptionID on the request.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetDataDrivenSubscriptionPropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetDataDrivenSubscriptionPropertiesAsync
        ' Request-only: the request and the channel's Task pass through unchanged.
        Return MyBase.Channel.GetDataDrivenSubscriptionPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because DeleteSubscription below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscription(ByVal request As WindowsApplication2.rs.DeleteSubscriptionRequest) As WindowsApplication2.rs.DeleteSubscriptionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteSubscription
        ' Forwards the request unchanged.
        Return MyBase.Channel.DeleteSubscription(request)
    End Function

    ''' <summary>
    ''' Only the header and SubscriptionID go out; success is a normal return.
    ''' </summary>
    Public Function DeleteSubscription(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal SubscriptionID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one subscription.
        Dim request As WindowsApplication2.rs.DeleteSubscriptionRequest = New WindowsApplication2.rs.DeleteSubscriptionRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' SubscriptionID is sent unchanged, for example the value CreateSubscription returned.
        request.SubscriptionID = SubscriptionID
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.DeleteSubscriptionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteSubscription(request)
        ' Header only.
        DeleteSubscription = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since DeleteSubscriptionAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscriptionAsync(ByVal request As WindowsApplication2.rs.DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteSubscriptionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteSubscriptionAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.DeleteSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of DeleteSubscription.
    ''' </summary>
    Public Function DeleteSubscriptionAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal SubscriptionID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteSubscriptionResponse)
        Dim request As WindowsApplication2.rs.DeleteSubscriptionRequest = New WindowsApplication2.rs.DeleteSubscriptionRequest()
        request.BatchHeader = BatchHeader
        ' SubscriptionID goes into the request unchanged.
        request.SubscriptionID = SubscriptionID
        ' Reaches DeleteSubscriptionAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteSubscriptionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because PrepareQuery below takes six arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepareQuery(ByVal request As WindowsApplication2.rs.PrepareQueryRequest) As WindowsApplication2.rs.PrepareQueryResponse Implements WindowsApplication2.rs.ReportingService2005Soap.PrepareQuery
        ' Returns the whole response.
        Return MyBase.Channel.PrepareQuery(request)
    End Function

    ''' <summary>
    ''' DataSettings, Changed and ParameterNames all come from one response. The DataSet
    ''' argument is only sent, and the result arrives in DataSettings.
    ''' </summary>
    Public Function PrepareQuery(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As WindowsApplication2.rs.DataSource, ByVal DataSet As WindowsApplication2.rs.DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSettings As WindowsApplication2.rs.DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef Changed As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterNames() As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the query.
        Dim request As WindowsApplication2.rs.PrepareQueryRequest = New WindowsApplication2.rs.PrepareQueryRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' DataSource is a DataSource object here, not a path string, and it is sent as it stands.
        request.DataSource = DataSource
        ' DataSet is sent as given. The same variable may also be passed as DataSettings: its
        ' value goes out first and is overwritten on return.
        request.DataSet = DataSet
        ' Blocks while the server prepares the query.
        Dim retVal As WindowsApplication2.rs.PrepareQueryResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).PrepareQuery(request)
        ' DataSettings is assigned first.
        DataSettings = retVal.DataSettings
        ' Changed is a Boolean, so after an exception it keeps the caller's earlier value.
        Changed = retVal.Changed
        ' ParameterNames is replaced by the response's string array.
        ParameterNames = retVal.ParameterNames
        ' Header returned last.
        PrepareQuery = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of PrepareQuery; the caller fills BatchHeader, DataSource and
    ''' DataSet.
    ''' </summary>
    Public Function PrepareQueryAsync(ByVal request As WindowsApplication2.rs.PrepareQueryRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.PrepareQueryResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.PrepareQueryAsync
        ' Forwards the caller's request unchanged.
        Return MyBase.Channel.PrepareQueryAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetExtensionSettings below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExtensionSettings(ByVal request As WindowsApplication2.rs.GetExtensionSettingsRequest) As WindowsApplication2.rs.GetExtensionSettingsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetExtensionSettings
        ' Returns the full response.
        Return MyBase.Channel.GetExtensionSettings(request)
    End Function

    ''' <summary>
    ''' ExtensionParameters is copied from the response as it stands.
    ''' </summary>
    Public Function GetExtensionSettings(ByVal Extension As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionParameters() As WindowsApplication2.rs.ExtensionParameter) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the extension name goes out.
        Dim request As WindowsApplication2.rs.GetExtensionSettingsRequest = New WindowsApplication2.rs.GetExtensionSettingsRequest()
        ' Extension is sent as given, for example a name read from ListExtensions.
        request.Extension = Extension
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetExtensionSettingsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetExtensionSettings(request)
        ' ExtensionParameters is replaced by the response's array.
        ExtensionParameters = retVal.ExtensionParameters
        ' Header returned last.
        GetExtensionSettings = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetExtensionSettingsAsync(Extension) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetExtensionSettingsAsync(ByVal request As WindowsApplication2.rs.GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetExtensionSettingsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetExtensionSettingsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetExtensionSettingsAsync(request)
    End Function

    ''' <summary>
    ''' The settings are read from the completed response's ExtensionParameters field.
    ''' </summary>
    Public Function GetExtensionSettingsAsync(ByVal Extension As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetExtensionSettingsResponse)
        Dim request As WindowsApplication2.rs.GetExtensionSettingsRequest = New WindowsApplication2.rs.GetExtensionSettingsRequest()
        ' Extension goes into the request unchanged.
        request.Extension = Extension
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetExtensionSettingsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ValidateExtensionSettings below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettings(ByVal request As WindowsApplication2.rs.ValidateExtensionSettingsRequest) As WindowsApplication2.rs.ValidateExtensionSettingsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ValidateExtensionSettings
        ' Returns the full response.
        Return MyBase.Channel.ValidateExtensionSettings(request)
    End Function

    ''' <summary>
    ''' ParameterErrors is copied from the response, and the call returns normally whatever that
    ''' array holds.
    ''' </summary>
    Public Function ValidateExtensionSettings(ByVal Extension As String, ByVal ParameterValues() As WindowsApplication2.rs.ParameterValueOrFieldReference, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterErrors() As WindowsApplication2.rs.ExtensionParameter) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the check.
        Dim request As WindowsApplication2.rs.ValidateExtensionSettingsRequest = New WindowsApplication2.rs.ValidateExtensionSettingsRequest()
        ' Extension is sent as given.
        request.Extension = Extension
        ' The values to check are sent unchanged.
        request.ParameterValues = ParameterValues
        ' A validation problem arrives in ParameterErrors rather than as an exception, so this
        ' line returns normally for invalid settings as well.
        Dim retVal As WindowsApplication2.rs.ValidateExtensionSettingsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ValidateExtensionSettings(request)
        ' ParameterErrors is replaced by the response's array.
        ParameterErrors = retVal.ParameterErrors
        ' Header returned last.
        ValidateExtensionSettings = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since ValidateExtensionSettingsAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettingsAsync(ByVal request As WindowsApplication2.rs.ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ValidateExtensionSettingsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ValidateExtensionSettingsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ValidateExtensionSettingsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ValidateExtensionSettings; ParameterErrors is read from the completed
    ''' response.
    ''' </summary>
    Public Function ValidateExtensionSettingsAsync(ByVal Extension As String, ByVal ParameterValues() As WindowsApplication2.rs.ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ValidateExtensionSettingsResponse)
        Dim request As WindowsApplication2.rs.ValidateExtensionSettingsRequest = New WindowsApplication2.rs.ValidateExtensionSettingsRequest()
        request.Extension = Extension
        ' ParameterValues goes into the request unchanged.
        request.ParameterValues = ParameterValues
        ' Reaches ValidateExtensionSettingsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ValidateExtensionSettingsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListSubscriptions below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptions(ByVal request As WindowsApplication2.rs.ListSubscriptionsRequest) As WindowsApplication2.rs.ListSubscriptionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListSubscriptions
        ' Returns the full response.
        Return MyBase.Channel.ListSubscriptions(request)
    End Function

    ''' <summary>
    ''' Report and Owner are sent as given; SubscriptionItems is copied from the response.
    ''' </summary>
    Public Function ListSubscriptions(ByVal Report As String, ByVal Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As WindowsApplication2.rs.Subscription) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the listing.
        Dim request As WindowsApplication2.rs.ListSubscriptionsRequest = New WindowsApplication2.rs.ListSubscriptionsRequest()
        ' Report is sent as given.
        request.Report = Report
        ' Owner is sent unchanged; Nothing and an empty string are different values and both go
        ' out as they are.
        request.Owner = Owner
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListSubscriptionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSubscriptions(request)
        ' SubscriptionItems is replaced by the response's array.
        SubscriptionItems = retVal.SubscriptionItems
        ' Header returned last.
        ListSubscriptions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since ListSubscriptionsAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsAsync(ByVal request As WindowsApplication2.rs.ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSubscriptionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListSubscriptionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListSubscriptionsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ListSubscriptions.
    ''' </summary>
    Public Function ListSubscriptionsAsync(ByVal Report As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSubscriptionsResponse)
        Dim request As WindowsApplication2.rs.ListSubscriptionsRequest = New WindowsApplication2.rs.ListSubscriptionsRequest()
        request.Report = Report
        ' Owner goes into the request unchanged.
        request.Owner = Owner
        ' Reaches ListSubscriptionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSubscriptionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because the convenience form below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsUsingDataSource(ByVal request As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest) As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListSubscriptionsUsingDataSource
        ' Returns the full response.
        Return MyBase.Channel.ListSubscriptionsUsingDataSource(request)
    End Function

    ''' <summary>
    ''' SubscriptionItems is copied from the response as it stands.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSource(ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As WindowsApplication2.rs.Subscription) As WindowsApplication2.rs.ServerInfoHeader
        ' Only DataSource goes out.
        Dim request As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest = New WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest()
        ' DataSource is a path string here, sent as given.
        request.DataSource = DataSource
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSubscriptionsUsingDataSource(request)
        ' Replaced by the response's array on a normal return.
        SubscriptionItems = retVal.SubscriptionItems
        ' Header returned last.
        ListSubscriptionsUsingDataSource = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because the one-argument async convenience form below would otherwise share its
    ''' name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListSubscriptionsUsingDataSourceAsync(ByVal request As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSubscriptionsUsingDataSourceResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListSubscriptionsUsingDataSourceAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListSubscriptionsUsingDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' The subscriptions are read from the completed response's SubscriptionItems field.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSourceAsync(ByVal DataSource As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListSubscriptionsUsingDataSourceResponse)
        Dim request As WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest = New WindowsApplication2.rs.ListSubscriptionsUsingDataSourceRequest()
        ' DataSource goes into the request unchanged.
        request.DataSource = DataSource
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListSubscriptionsUsingDataSourceAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListExtensions below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListExtensions(ByVal request As WindowsApplication2.rs.ListExtensionsRequest) As WindowsApplication2.rs.ListExtensionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListExtensions
        ' Returns the full response.
        Return MyBase.Channel.ListExtensions(request)
    End Function

    ''' <summary>
    ''' ExtensionType goes out as the only input; Extensions is copied from the response.
    ''' </summary>
    Public Function ListExtensions(ByVal ExtensionType As WindowsApplication2.rs.ExtensionTypeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Extensions() As WindowsApplication2.rs.Extension) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the type goes out.
        Dim request As WindowsApplication2.rs.ListExtensionsRequest = New WindowsApplication2.rs.ListExtensionsRequest()
        ' The enum value is copied unchanged.
        request.ExtensionType = ExtensionType
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListExtensionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListExtensions(request)
        ' Extensions is replaced by the response's array.
        Extensions = retVal.Extensions
        ' Header returned last.
        ListExtensions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListExtensionsAsync(ExtensionType) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListExtensionsAsync(ByVal request As WindowsApplication2.rs.ListExtensionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListExtensionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListExtensionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListExtensionsAsync(request)
    End Function

    ''' <summary>
    ''' The list is read from the completed response's Extensions field.
    ''' </summary>
    Public Function ListExtensionsAsync(ByVal ExtensionType As WindowsApplication2.rs.ExtensionTypeEnum) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListExtensionsResponse)
        Dim request As WindowsApplication2.rs.ListExtensionsRequest = New WindowsApplication2.rs.ListExtensionsRequest()
        ' ExtensionType goes into the request unchanged.
        request.ExtensionType = ExtensionType
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListExtensionsAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because ListEvents(ByRef Events) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListEvents(ByVal request As WindowsApplication2.rs.ListEventsRequest) As WindowsApplication2.rs.ListEventsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListEvents
        ' Returns the full response.
        Return MyBase.Channel.ListEvents(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and Events is copied from the response.
    ''' </summary>
    Public Function ListEvents(<System.Runtime.InteropServices.OutAttribute()> ByRef Events() As WindowsApplication2.rs.Event) As WindowsApplication2.rs.ServerInfoHeader
        ' The request stays empty.
        Dim request As WindowsApplication2.rs.ListEventsRequest = New WindowsApplication2.rs.ListEventsRequest()
        ' Blocks for the list.
        Dim retVal As WindowsApplication2.rs.ListEventsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListEvents(request)
        ' Events is replaced by the response's array; its entries' types are names FireEvent can
        ' take as EventType.
        Events = retVal.Events
        ' Header returned last.
        ListEvents = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because ListEventsAsync() below has no parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListEventsAsync(ByVal request As WindowsApplication2.rs.ListEventsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListEventsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListEventsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListEventsAsync(request)
    End Function

    ''' <summary>
    ''' The list is read from the completed response's Events field.
    ''' </summary>
    Public Function ListEventsAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListEventsResponse)
        ' A fresh empty request per call.
        Dim request As WindowsApplication2.rs.ListEventsRequest = New WindowsApplication2.rs.ListEventsRequest()
        ' Reaches ListEventsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListEventsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because FireEvent below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FireEvent(ByVal request As WindowsApplication2.rs.FireEventRequest) As WindowsApplication2.rs.FireEventResponse Implements WindowsApplication2.rs.ReportingService2005Soap.FireEvent
        ' Forwards the request unchanged.
        Return MyBase.Channel.FireEvent(request)
    End Function

    ''' <summary>
    ''' EventType and EventData are plain strings sent as given.
    ''' </summary>
    Public Function FireEvent(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal EventType As String, ByVal EventData As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one event.
        Dim request As WindowsApplication2.rs.FireEventRequest = New WindowsApplication2.rs.FireEventRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' EventType is sent unchanged.
        request.EventType = EventType
        ' EventData is sent unchanged.
        request.EventData = EventData
        ' Throws if the server refuses the event.
        Dim retVal As WindowsApplication2.rs.FireEventResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FireEvent(request)
        ' Header only.
        FireEvent = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since FireEventAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FireEventAsync(ByVal request As WindowsApplication2.rs.FireEventRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FireEventResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.FireEventAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.FireEventAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of FireEvent.
    ''' </summary>
    Public Function FireEventAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal EventType As String, ByVal EventData As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.FireEventResponse)
        Dim request As WindowsApplication2.rs.FireEventRequest = New WindowsApplication2.rs.FireEventRequest()
        request.BatchHeader = BatchHeader
        request.EventType = EventType
        ' EventData goes into the request unchanged.
        request.EventData = EventData
        ' Reaches FireEventAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).FireEventAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListTasks below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListTasks(ByVal request As WindowsApplication2.rs.ListTasksRequest) As WindowsApplication2.rs.ListTasksResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListTasks
        ' Returns the full response.
        Return MyBase.Channel.ListTasks(request)
    End Function

    ''' <summary>
    ''' SecurityScope is the only input; Tasks is copied from the response.
    ''' </summary>
    Public Function ListTasks(ByVal SecurityScope As WindowsApplication2.rs.SecurityScopeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Tasks() As WindowsApplication2.rs.Task) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the scope goes out.
        Dim request As WindowsApplication2.rs.ListTasksRequest = New WindowsApplication2.rs.ListTasksRequest()
        ' The enum value is copied unchanged.
        request.SecurityScope = SecurityScope
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListTasksResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListTasks(request)
        ' Tasks is replaced by the response's array; its entries are the Task values CreateRole
        ' and SetRoleProperties take.
        Tasks = retVal.Tasks
        ' Header returned last.
        ListTasks = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListTasksAsync(SecurityScope) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListTasksAsync(ByVal request As WindowsApplication2.rs.ListTasksRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListTasksResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListTasksAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListTasksAsync(request)
    End Function

    ''' <summary>
    ''' The list is read from the completed response's Tasks field. Here Task is the rs type, not a
    ''' System.Threading task.
    ''' </summary>
    Public Function ListTasksAsync(ByVal SecurityScope As WindowsApplication2.rs.SecurityScopeEnum) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListTasksResponse)
        Dim request As WindowsApplication2.rs.ListTasksRequest = New WindowsApplication2.rs.ListTasksRequest()
        ' SecurityScope goes into the request unchanged.
        request.SecurityScope = SecurityScope
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListTasksAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListRoles below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListRoles(ByVal request As WindowsApplication2.rs.ListRolesRequest) As WindowsApplication2.rs.ListRolesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListRoles
        ' Returns the full response.
        Return MyBase.Channel.ListRoles(request)
    End Function

    ''' <summary>
    ''' SecurityScope is the only input; Roles is copied from the response.
    ''' </summary>
    Public Function ListRoles(ByVal SecurityScope As WindowsApplication2.rs.SecurityScopeEnum, <System.Runtime.InteropServices.OutAttribute()> ByRef Roles() As WindowsApplication2.rs.Role) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the scope goes out.
        Dim request As WindowsApplication2.rs.ListRolesRequest = New WindowsApplication2.rs.ListRolesRequest()
        ' The enum value is copied unchanged.
        request.SecurityScope = SecurityScope
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListRolesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListRoles(request)
        ' Roles is replaced by the response's array.
        Roles = retVal.Roles
        ' Header returned last.
        ListRoles = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListRolesAsync(SecurityScope) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListRolesAsync(ByVal request As WindowsApplication2.rs.ListRolesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListRolesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListRolesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListRolesAsync(request)
    End Function

    ''' <summary>
    ''' The roles are read from the completed response's Roles field.
    ''' </summary>
    Public Function ListRolesAsync(ByVal SecurityScope As WindowsApplication2.rs.SecurityScopeEnum) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListRolesResponse)
        Dim request As WindowsApplication2.rs.ListRolesRequest = New WindowsApplication2.rs.ListRolesRequest()
        ' SecurityScope goes into the request unchanged.
        request.SecurityScope = SecurityScope
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListRolesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateRole below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateRole(ByVal request As WindowsApplication2.rs.CreateRoleRequest) As WindowsApplication2.rs.CreateRoleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateRole
        ' Forwards the request unchanged.
        Return MyBase.Channel.CreateRole(request)
    End Function

    ''' <summary>
    ''' Name, Description and Tasks go out in one request; only the header comes back.
    ''' </summary>
    Public Function CreateRole(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As WindowsApplication2.rs.Task) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the role.
        Dim request As WindowsApplication2.rs.CreateRoleRequest = New WindowsApplication2.rs.CreateRoleRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Name is the new role's name, sent unchanged.
        request.Name = Name
        ' Description is free text.
        request.Description = Description
        ' Tasks lists the rs Task entries for the role, sent as given.
        request.Tasks = Tasks
        ' Throws on a name clash or other refusal.
        Dim retVal As WindowsApplication2.rs.CreateRoleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateRole(request)
        ' Header only.
        CreateRole = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateRoleAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateRoleAsync(ByVal request As WindowsApplication2.rs.CreateRoleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateRoleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateRoleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateRoleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateRole.
    ''' </summary>
    Public Function CreateRoleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As WindowsApplication2.rs.Task) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateRoleResponse)
        Dim request As WindowsApplication2.rs.CreateRoleRequest = New WindowsApplication2.rs.CreateRoleRequest()
        request.BatchHeader = BatchHeader
        request.Name = Name
        request.Description = Description
        ' Tasks goes into the request unchanged.
        request.Tasks = Tasks
        ' Reaches CreateRoleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateRoleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because DeleteRole below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteRole(ByVal request As WindowsApplication2.rs.DeleteRoleRequest) As WindowsApplication2.rs.DeleteRoleResponse Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteRole
        ' Forwards the request unchanged.
        Return MyBase.Channel.DeleteRole(request)
    End Function

    ''' <summary>
    ''' The role is identified by Name alone, together with the header.
    ''' </summary>
    Public Function DeleteRole(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one role.
        Dim request As WindowsApplication2.rs.DeleteRoleRequest = New WindowsApplication2.rs.DeleteRoleRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Name is sent unchanged.
        request.Name = Name
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.DeleteRoleResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteRole(request)
        ' Header only.
        DeleteRole = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since DeleteRoleAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteRoleAsync(ByVal request As WindowsApplication2.rs.DeleteRoleRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteRoleResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.DeleteRoleAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.DeleteRoleAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of DeleteRole.
    ''' </summary>
    Public Function DeleteRoleAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.DeleteRoleResponse)
        Dim request As WindowsApplication2.rs.DeleteRoleRequest = New WindowsApplication2.rs.DeleteRoleRequest()
        request.BatchHeader = BatchHeader
        ' Name goes into the request unchanged.
        request.Name = Name
        ' Reaches DeleteRoleAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).DeleteRoleAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetRoleProperties below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRoleProperties(ByVal request As WindowsApplication2.rs.GetRolePropertiesRequest) As WindowsApplication2.rs.GetRolePropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetRoleProperties
        ' Returns the whole response.
        Return MyBase.Channel.GetRoleProperties(request)
    End Function

    ''' <summary>
    ''' Tasks and Description come from one response and are set only on a normal return.
    ''' </summary>
    Public Function GetRoleProperties(ByVal Name As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Tasks() As WindowsApplication2.rs.Task, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Name goes out.
        Dim request As WindowsApplication2.rs.GetRolePropertiesRequest = New WindowsApplication2.rs.GetRolePropertiesRequest()
        ' Name is sent as given.
        request.Name = Name
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetRolePropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetRoleProperties(request)
        ' Tasks is assigned before Description.
        Tasks = retVal.Tasks
        ' Description from the same response.
        Description = retVal.Description
        ' Header returned last.
        GetRoleProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of GetRoleProperties; the caller sets Name on the request.
    ''' </summary>
    Public Function GetRolePropertiesAsync(ByVal request As WindowsApplication2.rs.GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetRolePropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetRolePropertiesAsync
        ' Request-only form: the request and Task pass through unchanged.
        Return MyBase.Channel.GetRolePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetRoleProperties below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetRoleProperties(ByVal request As WindowsApplication2.rs.SetRolePropertiesRequest) As WindowsApplication2.rs.SetRolePropertiesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetRoleProperties
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetRoleProperties(request)
    End Function

    ''' <summary>
    ''' Same inputs as CreateRole, sent to change an existing role.
    ''' </summary>
    Public Function SetRoleProperties(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As WindowsApplication2.rs.Task) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetRolePropertiesRequest = New WindowsApplication2.rs.SetRolePropertiesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Name names the role being changed.
        request.Name = Name
        ' Description is sent unchanged.
        request.Description = Description
        ' The Tasks array is sent as given, so a list fetched with GetRoleProperties can be edited
        ' and passed back.
        request.Tasks = Tasks
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetRolePropertiesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetRoleProperties(request)
        ' Header only.
        SetRoleProperties = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetRolePropertiesAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetRolePropertiesAsync(ByVal request As WindowsApplication2.rs.SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetRolePropertiesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetRolePropertiesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetRolePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetRoleProperties.
    ''' </summary>
    Public Function SetRolePropertiesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As WindowsApplication2.rs.Task) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetRolePropertiesResponse)
        Dim request As WindowsApplication2.rs.SetRolePropertiesRequest = New WindowsApplication2.rs.SetRolePropertiesRequest()
        request.BatchHeader = BatchHeader
        request.Name = Name
        request.Description = Description
        ' Tasks goes into the request unchanged.
        request.Tasks = Tasks
        ' Reaches SetRolePropertiesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetRolePropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because GetSystemPolicies(ByRef Policies) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetSystemPolicies(ByVal request As WindowsApplication2.rs.GetSystemPoliciesRequest) As WindowsApplication2.rs.GetSystemPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemPolicies
        ' Returns the full response.
        Return MyBase.Channel.GetSystemPolicies(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and Policies is copied from the response.
    ''' </summary>
    Public Function GetSystemPolicies(<System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As WindowsApplication2.rs.Policy) As WindowsApplication2.rs.ServerInfoHeader
        ' The request stays empty.
        Dim request As WindowsApplication2.rs.GetSystemPoliciesRequest = New WindowsApplication2.rs.GetSystemPoliciesRequest()
        ' Blocks for the policies.
        Dim retVal As WindowsApplication2.rs.GetSystemPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemPolicies(request)
        ' Policies is replaced by the response's array.
        Policies = retVal.Policies
        ' Header returned last.
        GetSystemPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because GetSystemPoliciesAsync() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemPoliciesAsync(ByVal request As WindowsApplication2.rs.GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemPoliciesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetSystemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' The policies are read from the completed response's Policies field.
    ''' </summary>
    Public Function GetSystemPoliciesAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPoliciesResponse)
        ' A fresh empty request per call.
        Dim request As WindowsApplication2.rs.GetSystemPoliciesRequest = New WindowsApplication2.rs.GetSystemPoliciesRequest()
        ' Reaches GetSystemPoliciesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetSystemPolicies below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSystemPolicies(ByVal request As WindowsApplication2.rs.SetSystemPoliciesRequest) As WindowsApplication2.rs.SetSystemPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetSystemPolicies
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetSystemPolicies(request)
    End Function

    ''' <summary>
    ''' Policies is sent as given, so an empty array and Nothing both reach the server
    ''' unchanged.
    ''' </summary>
    Public Function SetSystemPolicies(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Policies() As WindowsApplication2.rs.Policy) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the policies.
        Dim request As WindowsApplication2.rs.SetSystemPoliciesRequest = New WindowsApplication2.rs.SetSystemPoliciesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' The array goes into the request as built by the caller.
        request.Policies = Policies
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetSystemPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSystemPolicies(request)
        ' Header only.
        SetSystemPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetSystemPoliciesAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSystemPoliciesAsync(ByVal request As WindowsApplication2.rs.SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSystemPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetSystemPoliciesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetSystemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetSystemPolicies.
    ''' </summary>
    Public Function SetSystemPoliciesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Policies() As WindowsApplication2.rs.Policy) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetSystemPoliciesResponse)
        Dim request As WindowsApplication2.rs.SetSystemPoliciesRequest = New WindowsApplication2.rs.SetSystemPoliciesRequest()
        request.BatchHeader = BatchHeader
        ' Policies goes into the request unchanged.
        request.Policies = Policies
        ' Reaches SetSystemPoliciesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetSystemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetPolicies below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPolicies(ByVal request As WindowsApplication2.rs.GetPoliciesRequest) As WindowsApplication2.rs.GetPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetPolicies
        ' Returns the whole response.
        Return MyBase.Channel.GetPolicies(request)
    End Function

    ''' <summary>
    ''' Policies and InheritParent come from one response. InheritParent is a Boolean, so after
    ''' an exception it keeps the caller's earlier value.
    ''' </summary>
    Public Function GetPolicies(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As WindowsApplication2.rs.Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes out.
        Dim request As WindowsApplication2.rs.GetPoliciesRequest = New WindowsApplication2.rs.GetPoliciesRequest()
        ' Item is sent as given.
        request.Item = Item
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetPolicies(request)
        ' Policies is assigned before InheritParent.
        Policies = retVal.Policies
        ' InheritParent from the same response.
        InheritParent = retVal.InheritParent
        ' Header returned last.
        GetPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of GetPolicies; both results are read from the response.
    ''' </summary>
    Public Function GetPoliciesAsync(ByVal request As WindowsApplication2.rs.GetPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetPoliciesAsync
        ' Request-only form: the caller sets Item on the request.
        Return MyBase.Channel.GetPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetPolicies below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPolicies(ByVal request As WindowsApplication2.rs.SetPoliciesRequest) As WindowsApplication2.rs.SetPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetPolicies
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetPolicies(request)
    End Function

    ''' <summary>
    ''' Item and Policies are sent as given, and only the header comes back.
    ''' </summary>
    Public Function SetPolicies(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Policies() As WindowsApplication2.rs.Policy) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the policies.
        Dim request As WindowsApplication2.rs.SetPoliciesRequest = New WindowsApplication2.rs.SetPoliciesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Item names the catalog item.
        request.Item = Item
        ' The Policy array is sent unchanged, Nothing and empty alike.
        request.Policies = Policies
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetPolicies(request)
        ' Header only.
        SetPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetPoliciesAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPoliciesAsync(ByVal request As WindowsApplication2.rs.SetPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetPoliciesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetPolicies.
    ''' </summary>
    Public Function SetPoliciesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String, ByVal Policies() As WindowsApplication2.rs.Policy) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetPoliciesResponse)
        Dim request As WindowsApplication2.rs.SetPoliciesRequest = New WindowsApplication2.rs.SetPoliciesRequest()
        request.BatchHeader = BatchHeader
        request.Item = Item
        ' Policies goes into the request unchanged.
        request.Policies = Policies
        ' Reaches SetPoliciesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because InheritParentSecurity below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurity(ByVal request As WindowsApplication2.rs.InheritParentSecurityRequest) As WindowsApplication2.rs.InheritParentSecurityResponse Implements WindowsApplication2.rs.ReportingService2005Soap.InheritParentSecurity
        ' Forwards the request unchanged.
        Return MyBase.Channel.InheritParentSecurity(request)
    End Function

    ''' <summary>
    ''' Only the header and Item go out; success is a normal return.
    ''' </summary>
    Public Function InheritParentSecurity(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one item.
        Dim request As WindowsApplication2.rs.InheritParentSecurityRequest = New WindowsApplication2.rs.InheritParentSecurityRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Item is sent unchanged.
        request.Item = Item
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.InheritParentSecurityResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).InheritParentSecurity(request)
        ' Header only.
        InheritParentSecurity = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since InheritParentSecurityAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurityAsync(ByVal request As WindowsApplication2.rs.InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.InheritParentSecurityResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.InheritParentSecurityAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.InheritParentSecurityAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of InheritParentSecurity.
    ''' </summary>
    Public Function InheritParentSecurityAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.InheritParentSecurityResponse)
        Dim request As WindowsApplication2.rs.InheritParentSecurityRequest = New WindowsApplication2.rs.InheritParentSecurityRequest()
        request.BatchHeader = BatchHeader
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches InheritParentSecurityAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).InheritParentSecurityAsync(request)
    End Function

    ''' <summary>
    ''' Prefixed because GetSystemPermissions(ByRef Permissions) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetSystemPermissions(ByVal request As WindowsApplication2.rs.GetSystemPermissionsRequest) As WindowsApplication2.rs.GetSystemPermissionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemPermissions
        ' Returns the full response.
        Return MyBase.Channel.GetSystemPermissions(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and Permissions is copied from the response.
    ''' </summary>
    Public Function GetSystemPermissions(<System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As WindowsApplication2.rs.ServerInfoHeader
        ' The request stays empty.
        Dim request As WindowsApplication2.rs.GetSystemPermissionsRequest = New WindowsApplication2.rs.GetSystemPermissionsRequest()
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetSystemPermissionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemPermissions(request)
        ' Permissions is replaced by the response's string array.
        Permissions = retVal.Permissions
        ' Header returned last.
        GetSystemPermissions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because GetSystemPermissionsAsync() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemPermissionsAsync(ByVal request As WindowsApplication2.rs.GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPermissionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetSystemPermissionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetSystemPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' The permissions are read from the completed response's Permissions field.
    ''' </summary>
    Public Function GetSystemPermissionsAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetSystemPermissionsResponse)
        ' A fresh empty request per call.
        Dim request As WindowsApplication2.rs.GetSystemPermissionsRequest = New WindowsApplication2.rs.GetSystemPermissionsRequest()
        ' Reaches GetSystemPermissionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetSystemPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetPermissions below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPermissions(ByVal request As WindowsApplication2.rs.GetPermissionsRequest) As WindowsApplication2.rs.GetPermissionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetPermissions
        ' Returns the full response.
        Return MyBase.Channel.GetPermissions(request)
    End Function

    ''' <summary>
    ''' Permissions is copied from the response as it stands.
    ''' </summary>
    Public Function GetPermissions(ByVal Item As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Item goes out.
        Dim request As WindowsApplication2.rs.GetPermissionsRequest = New WindowsApplication2.rs.GetPermissionsRequest()
        ' Item is sent as given.
        request.Item = Item
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetPermissionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetPermissions(request)
        ' Replaced on a normal return.
        Permissions = retVal.Permissions
        ' Header returned last.
        GetPermissions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetPermissionsAsync(Item) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetPermissionsAsync(ByVal request As WindowsApplication2.rs.GetPermissionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetPermissionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetPermissionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' The permissions are read from the completed response's Permissions field.
    ''' </summary>
    Public Function GetPermissionsAsync(ByVal Item As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetPermissionsResponse)
        Dim request As WindowsApplication2.rs.GetPermissionsRequest = New WindowsApplication2.rs.GetPermissionsRequest()
        ' Item goes into the request unchanged.
        request.Item = Item
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because LogonUser below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUser(ByVal request As WindowsApplication2.rs.LogonUserRequest) As WindowsApplication2.rs.LogonUserResponse Implements WindowsApplication2.rs.ReportingService2005Soap.LogonUser
        ' Forwards the request unchanged.
        Return MyBase.Channel.LogonUser(request)
    End Function

    ''' <summary>
    ''' userName, password and authority go into the request message unaltered; how they are
    ''' protected on the wire depends on the binding the client was built with.
    ''' </summary>
    Public Function LogonUser(ByVal userName As String, ByVal password As String, ByVal authority As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the logon.
        Dim request As WindowsApplication2.rs.LogonUserRequest = New WindowsApplication2.rs.LogonUserRequest()
        ' Copied into the request field of the same name; note the lower-case field names on this
        ' request.
        request.userName = userName
        ' The password string goes into the request unchanged.
        request.password = password
        ' authority is sent as given, Nothing included.
        request.authority = authority
        ' A failed logon comes back as an exception here.
        Dim retVal As WindowsApplication2.rs.LogonUserResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).LogonUser(request)
        ' Only the header comes back; this method stores nothing about the session.
        LogonUser = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since LogonUserAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUserAsync(ByVal request As WindowsApplication2.rs.LogonUserRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.LogonUserResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.LogonUserAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.LogonUserAsync(request)
    End Function

    ''' <summary>
    ''' Same three credential strings as the synchronous form, placed unaltered into the
    ''' request.
    ''' </summary>
    Public Function LogonUserAsync(ByVal userName As String, ByVal password As String, ByVal authority As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.LogonUserResponse)
        Dim request As WindowsApplication2.rs.LogonUserRequest = New WindowsApplication2.rs.LogonUserRequest()
        request.userName = userName
        request.password = password
        ' authority goes into the request unchanged.
        request.authority = authority
        ' Reaches LogonUserAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).LogonUserAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because Logoff() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function Logoff(ByVal request As WindowsApplication2.rs.LogoffRequest) As WindowsApplication2.rs.LogoffResponse Implements WindowsApplication2.rs.ReportingService2005Soap.Logoff
        ' Forwards the request unchanged.
        Return MyBase.Channel.Logoff(request)
    End Function

    ''' <summary>
    ''' No inputs: the request goes out empty and only the header comes back.
    ''' </summary>
    Public Function Logoff() As WindowsApplication2.rs.ServerInfoHeader
        ' The request stays empty.
        Dim request As WindowsApplication2.rs.LogoffRequest = New WindowsApplication2.rs.LogoffRequest()
        ' Blocks for the reply. The client itself stays open afterwards, since Logoff does not
        ' close the ClientBase.
        Dim retVal As WindowsApplication2.rs.LogoffResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).Logoff(request)
        ' Header only.
        Logoff = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Keeps its name because LogoffAsync() below takes no arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogoffAsync(ByVal request As WindowsApplication2.rs.LogoffRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.LogoffResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.LogoffAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.LogoffAsync(request)
    End Function

    ''' <summary>
    ''' Returns a Task of the response, whose only content here is the header.
    ''' </summary>
    Public Function LogoffAsync() As System.Threading.Tasks.Task(Of WindowsApplication2.rs.LogoffResponse)
        ' A fresh empty request per call.
        Dim request As WindowsApplication2.rs.LogoffRequest = New WindowsApplication2.rs.LogoffRequest()
        ' Reaches LogoffAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).LogoffAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because CreateModel below takes six arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateModel(ByVal request As WindowsApplication2.rs.CreateModelRequest) As WindowsApplication2.rs.CreateModelResponse Implements WindowsApplication2.rs.ReportingService2005Soap.CreateModel
        ' Returns the full response, Warnings included.
        Return MyBase.Channel.CreateModel(request)
    End Function

    ''' <summary>
    ''' Unlike CreateReport, this request has no Overwrite flag. Warnings comes back apart from
    ''' the header.
    ''' </summary>
    Public Function CreateModel(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As WindowsApplication2.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all five inputs.
        Dim request As WindowsApplication2.rs.CreateModelRequest = New WindowsApplication2.rs.CreateModelRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is the new item's name.
        request.Model = Model
        ' Parent is the folder path, kept apart from the name.
        request.Parent = Parent
        ' The model definition bytes, sent unchanged.
        request.Definition = Definition
        ' Properties for the new item.
        request.Properties = Properties
        ' The whole definition goes in one message; the binding's quotas apply.
        Dim retVal As WindowsApplication2.rs.CreateModelResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateModel(request)
        ' Warnings is replaced by the response's array, possibly Nothing.
        Warnings = retVal.Warnings
        ' Header returned last.
        CreateModel = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since CreateModelAsync below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateModelAsync(ByVal request As WindowsApplication2.rs.CreateModelRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateModelResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.CreateModelAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.CreateModelAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of CreateModel; Warnings is read from the completed response.
    ''' </summary>
    Public Function CreateModelAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.CreateModelResponse)
        Dim request As WindowsApplication2.rs.CreateModelRequest = New WindowsApplication2.rs.CreateModelRequest()
        request.BatchHeader = BatchHeader
        request.Model = Model
        request.Parent = Parent
        request.Definition = Definition
        ' Properties goes into the request unchanged.
        request.Properties = Properties
        ' Reaches CreateModelAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).CreateModelAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetModelDefinition below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelDefinition(ByVal request As WindowsApplication2.rs.GetModelDefinitionRequest) As WindowsApplication2.rs.GetModelDefinitionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelDefinition
        ' Returns the full response.
        Return MyBase.Channel.GetModelDefinition(request)
    End Function

    ''' <summary>
    ''' Definition is the response's byte array as it stands.
    ''' </summary>
    Public Function GetModelDefinition(ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As WindowsApplication2.rs.ServerInfoHeader
        ' Only the model path goes out.
        Dim request As WindowsApplication2.rs.GetModelDefinitionRequest = New WindowsApplication2.rs.GetModelDefinitionRequest()
        ' Model is sent as given.
        request.Model = Model
        ' Blocks while the definition downloads in this single reply.
        Dim retVal As WindowsApplication2.rs.GetModelDefinitionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetModelDefinition(request)
        ' The caller's byte array variable is replaced.
        Definition = retVal.Definition
        ' Header returned last.
        GetModelDefinition = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because GetModelDefinitionAsync(Model) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_GetModelDefinitionAsync(ByVal request As WindowsApplication2.rs.GetModelDefinitionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetModelDefinitionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelDefinitionAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetModelDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' The bytes are read from the completed response's Definition field.
    ''' </summary>
    Public Function GetModelDefinitionAsync(ByVal Model As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetModelDefinitionResponse)
        Dim request As WindowsApplication2.rs.GetModelDefinitionRequest = New WindowsApplication2.rs.GetModelDefinitionRequest()
        ' Model goes into the request unchanged.
        request.Model = Model
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetModelDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetModelDefinition below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDefinition(ByVal request As WindowsApplication2.rs.SetModelDefinitionRequest) As WindowsApplication2.rs.SetModelDefinitionResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelDefinition
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetModelDefinition(request)
    End Function

    ''' <summary>
    ''' Like SetReportDefinition, a model definition update hands back Warnings through ByRef.
    ''' </summary>
    Public Function SetModelDefinition(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the update.
        Dim request As WindowsApplication2.rs.SetModelDefinitionRequest = New WindowsApplication2.rs.SetModelDefinitionRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model names the existing model.
        request.Model = Model
        ' The new definition bytes, sent unchanged.
        request.Definition = Definition
        ' Throws if the definition is refused.
        Dim retVal As WindowsApplication2.rs.SetModelDefinitionResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelDefinition(request)
        ' Warnings is set only after a normal return.
        Warnings = retVal.Warnings
        ' Header returned last.
        SetModelDefinition = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetModelDefinitionAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDefinitionAsync(ByVal request As WindowsApplication2.rs.SetModelDefinitionRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelDefinitionResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelDefinitionAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetModelDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetModelDefinition.
    ''' </summary>
    Public Function SetModelDefinitionAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal Definition() As Byte) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelDefinitionResponse)
        Dim request As WindowsApplication2.rs.SetModelDefinitionRequest = New WindowsApplication2.rs.SetModelDefinitionRequest()
        request.BatchHeader = BatchHeader
        request.Model = Model
        ' Definition goes into the request unchanged.
        request.Definition = Definition
        ' Reaches SetModelDefinitionAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelDefinitionAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListModelPerspectives below takes two arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelPerspectives(ByVal request As WindowsApplication2.rs.ListModelPerspectivesRequest) As WindowsApplication2.rs.ListModelPerspectivesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelPerspectives
        ' Returns the full response.
        Return MyBase.Channel.ListModelPerspectives(request)
    End Function

    ''' <summary>
    ''' ModelCatalogItems is copied from the response as it stands.
    ''' </summary>
    Public Function ListModelPerspectives(ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelCatalogItems() As WindowsApplication2.rs.ModelCatalogItem) As WindowsApplication2.rs.ServerInfoHeader
        ' Only Model goes out.
        Dim request As WindowsApplication2.rs.ListModelPerspectivesRequest = New WindowsApplication2.rs.ListModelPerspectivesRequest()
        ' Model is sent as given.
        request.Model = Model
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListModelPerspectivesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelPerspectives(request)
        ' Replaced by the response's array.
        ModelCatalogItems = retVal.ModelCatalogItems
        ' Header returned last.
        ListModelPerspectives = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed because ListModelPerspectivesAsync(Model) below also takes one argument.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2005Soap_ListModelPerspectivesAsync(ByVal request As WindowsApplication2.rs.ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelPerspectivesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelPerspectivesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListModelPerspectivesAsync(request)
    End Function

    ''' <summary>
    ''' The perspectives are read from the completed response's ModelCatalogItems field.
    ''' </summary>
    Public Function ListModelPerspectivesAsync(ByVal Model As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelPerspectivesResponse)
        Dim request As WindowsApplication2.rs.ListModelPerspectivesRequest = New WindowsApplication2.rs.ListModelPerspectivesRequest()
        ' Model goes into the request unchanged.
        request.Model = Model
        ' Reaches the prefixed member above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelPerspectivesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetUserModel below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUserModel(ByVal request As WindowsApplication2.rs.GetUserModelRequest) As WindowsApplication2.rs.GetUserModelResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetUserModel
        ' Returns the full response.
        Return MyBase.Channel.GetUserModel(request)
    End Function

    ''' <summary>
    ''' Model and Perspective go out as given; Definition is the response's byte array.
    ''' </summary>
    Public Function GetUserModel(ByVal Model As String, ByVal Perspective As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the model view.
        Dim request As WindowsApplication2.rs.GetUserModelRequest = New WindowsApplication2.rs.GetUserModelRequest()
        ' Model is sent as given.
        request.Model = Model
        ' Perspective is sent unchanged, Nothing included.
        request.Perspective = Perspective
        ' Blocks while the bytes download.
        Dim retVal As WindowsApplication2.rs.GetUserModelResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetUserModel(request)
        ' Definition is replaced by the response's byte array.
        Definition = retVal.Definition
        ' Header returned last.
        GetUserModel = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since GetUserModelAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetUserModelAsync(ByVal request As WindowsApplication2.rs.GetUserModelRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetUserModelResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetUserModelAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetUserModelAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of GetUserModel; the bytes are read from the completed response.
    ''' </summary>
    Public Function GetUserModelAsync(ByVal Model As String, ByVal Perspective As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetUserModelResponse)
        Dim request As WindowsApplication2.rs.GetUserModelRequest = New WindowsApplication2.rs.GetUserModelRequest()
        request.Model = Model
        ' Perspective goes into the request unchanged.
        request.Perspective = Perspective
        ' Reaches GetUserModelAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetUserModelAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListModelItemChildren below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelItemChildren(ByVal request As WindowsApplication2.rs.ListModelItemChildrenRequest) As WindowsApplication2.rs.ListModelItemChildrenResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelItemChildren
        ' Returns the full response.
        Return MyBase.Channel.ListModelItemChildren(request)
    End Function

    ''' <summary>
    ''' Model, ModelItemID and Recursive are sent as given; ModelItems is copied from the
    ''' response.
    ''' </summary>
    Public Function ListModelItemChildren(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelItems() As WindowsApplication2.rs.ModelItem) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the listing.
        Dim request As WindowsApplication2.rs.ListModelItemChildrenRequest = New WindowsApplication2.rs.ListModelItemChildrenRequest()
        ' Model is sent as given.
        request.Model = Model
        ' ModelItemID names the parent item inside the model, sent unchanged.
        request.ModelItemID = ModelItemID
        ' Recursive is copied across as given.
        request.Recursive = Recursive
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListModelItemChildrenResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelItemChildren(request)
        ' ModelItems is replaced by the response's array.
        ModelItems = retVal.ModelItems
        ' Header returned last.
        ListModelItemChildren = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since ListModelItemChildrenAsync below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelItemChildrenAsync(ByVal request As WindowsApplication2.rs.ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelItemChildrenResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelItemChildrenAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListModelItemChildrenAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ListModelItemChildren.
    ''' </summary>
    Public Function ListModelItemChildrenAsync(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelItemChildrenResponse)
        Dim request As WindowsApplication2.rs.ListModelItemChildrenRequest = New WindowsApplication2.rs.ListModelItemChildrenRequest()
        request.Model = Model
        request.ModelItemID = ModelItemID
        ' Recursive goes into the request unchanged.
        request.Recursive = Recursive
        ' Reaches ListModelItemChildrenAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelItemChildrenAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetModelItemPermissions below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPermissions(ByVal request As WindowsApplication2.rs.GetModelItemPermissionsRequest) As WindowsApplication2.rs.GetModelItemPermissionsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelItemPermissions
        ' Returns the full response.
        Return MyBase.Channel.GetModelItemPermissions(request)
    End Function

    ''' <summary>
    ''' Permissions is copied from the response and set only on a normal return.
    ''' </summary>
    Public Function GetModelItemPermissions(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one model item.
        Dim request As WindowsApplication2.rs.GetModelItemPermissionsRequest = New WindowsApplication2.rs.GetModelItemPermissionsRequest()
        ' Model is sent as given.
        request.Model = Model
        ' ModelItemID is sent unchanged.
        request.ModelItemID = ModelItemID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetModelItemPermissionsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetModelItemPermissions(request)
        ' Permissions is replaced by the response's string array.
        Permissions = retVal.Permissions
        ' Header returned last.
        GetModelItemPermissions = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since GetModelItemPermissionsAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPermissionsAsync(ByVal request As WindowsApplication2.rs.GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetModelItemPermissionsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelItemPermissionsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GetModelItemPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of GetModelItemPermissions.
    ''' </summary>
    Public Function GetModelItemPermissionsAsync(ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetModelItemPermissionsResponse)
        Dim request As WindowsApplication2.rs.GetModelItemPermissionsRequest = New WindowsApplication2.rs.GetModelItemPermissionsRequest()
        request.Model = Model
        ' ModelItemID goes into the request unchanged.
        request.ModelItemID = ModelItemID
        ' Reaches GetModelItemPermissionsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetModelItemPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GetModelItemPolicies below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetModelItemPolicies(ByVal request As WindowsApplication2.rs.GetModelItemPoliciesRequest) As WindowsApplication2.rs.GetModelItemPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelItemPolicies
        ' Returns the whole response.
        Return MyBase.Channel.GetModelItemPolicies(request)
    End Function

    ''' <summary>
    ''' Policies and InheritParent come from one response and are set only on a normal return.
    ''' </summary>
    Public Function GetModelItemPolicies(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As WindowsApplication2.rs.Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one model item.
        Dim request As WindowsApplication2.rs.GetModelItemPoliciesRequest = New WindowsApplication2.rs.GetModelItemPoliciesRequest()
        ' Model is sent as given.
        request.Model = Model
        ' ModelItemID is sent unchanged.
        request.ModelItemID = ModelItemID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.GetModelItemPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GetModelItemPolicies(request)
        ' Policies is assigned before InheritParent.
        Policies = retVal.Policies
        ' InheritParent is a Boolean, so after an exception the caller's variable keeps its
        ' earlier value.
        InheritParent = retVal.InheritParent
        ' Header returned last.
        GetModelItemPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Request-only async form of GetModelItemPolicies; the caller sets Model and ModelItemID.
    ''' </summary>
    Public Function GetModelItemPoliciesAsync(ByVal request As WindowsApplication2.rs.GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GetModelItemPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GetModelItemPoliciesAsync
        ' Request-only form: the request and Task pass through unchanged.
        Return MyBase.Channel.GetModelItemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetModelItemPolicies below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelItemPolicies(ByVal request As WindowsApplication2.rs.SetModelItemPoliciesRequest) As WindowsApplication2.rs.SetModelItemPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelItemPolicies
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetModelItemPolicies(request)
    End Function

    ''' <summary>
    ''' Policies for one model item are sent as given, together with Model and ModelItemID.
    ''' </summary>
    Public Function SetModelItemPolicies(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As WindowsApplication2.rs.Policy) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for the policies.
        Dim request As WindowsApplication2.rs.SetModelItemPoliciesRequest = New WindowsApplication2.rs.SetModelItemPoliciesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is sent unchanged.
        request.Model = Model
        ' ModelItemID names the item.
        request.ModelItemID = ModelItemID
        ' The Policy array is sent as given.
        request.Policies = Policies
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetModelItemPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelItemPolicies(request)
        ' Header only.
        SetModelItemPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since SetModelItemPoliciesAsync below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelItemPoliciesAsync(ByVal request As WindowsApplication2.rs.SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelItemPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelItemPoliciesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetModelItemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetModelItemPolicies.
    ''' </summary>
    Public Function SetModelItemPoliciesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As WindowsApplication2.rs.Policy) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelItemPoliciesResponse)
        Dim request As WindowsApplication2.rs.SetModelItemPoliciesRequest = New WindowsApplication2.rs.SetModelItemPoliciesRequest()
        request.BatchHeader = BatchHeader
        request.Model = Model
        request.ModelItemID = ModelItemID
        ' Policies goes into the request unchanged.
        request.Policies = Policies
        ' Reaches SetModelItemPoliciesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelItemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because the convenience form below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritModelItemParentSecurity(ByVal request As WindowsApplication2.rs.InheritModelItemParentSecurityRequest) As WindowsApplication2.rs.InheritModelItemParentSecurityResponse Implements WindowsApplication2.rs.ReportingService2005Soap.InheritModelItemParentSecurity
        ' Forwards the request unchanged.
        Return MyBase.Channel.InheritModelItemParentSecurity(request)
    End Function

    ''' <summary>
    ''' Model and ModelItemID identify the item; success is a normal return.
    ''' </summary>
    Public Function InheritModelItemParentSecurity(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one model item.
        Dim request As WindowsApplication2.rs.InheritModelItemParentSecurityRequest = New WindowsApplication2.rs.InheritModelItemParentSecurityRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is sent unchanged.
        request.Model = Model
        ' ModelItemID is sent unchanged.
        request.ModelItemID = ModelItemID
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.InheritModelItemParentSecurityResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).InheritModelItemParentSecurity(request)
        ' Header only.
        InheritModelItemParentSecurity = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has three parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritModelItemParentSecurityAsync(ByVal request As WindowsApplication2.rs.InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.InheritModelItemParentSecurityResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.InheritModelItemParentSecurityAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.InheritModelItemParentSecurityAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of InheritModelItemParentSecurity.
    ''' </summary>
    Public Function InheritModelItemParentSecurityAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.InheritModelItemParentSecurityResponse)
        Dim request As WindowsApplication2.rs.InheritModelItemParentSecurityRequest = New WindowsApplication2.rs.InheritModelItemParentSecurityRequest()
        request.BatchHeader = BatchHeader
        request.Model = Model
        ' ModelItemID goes into the request unchanged.
        request.ModelItemID = ModelItemID
        ' Reaches InheritModelItemParentSecurityAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).InheritModelItemParentSecurityAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because RemoveAllModelItemPolicies below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RemoveAllModelItemPolicies(ByVal request As WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest) As WindowsApplication2.rs.RemoveAllModelItemPoliciesResponse Implements WindowsApplication2.rs.ReportingService2005Soap.RemoveAllModelItemPolicies
        ' Forwards the request unchanged.
        Return MyBase.Channel.RemoveAllModelItemPolicies(request)
    End Function

    ''' <summary>
    ''' Only Model identifies the target; unlike the other model item calls, no ModelItemID is
    ''' sent.
    ''' </summary>
    Public Function RemoveAllModelItemPolicies(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for the whole model.
        Dim request As WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest = New WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is sent unchanged.
        request.Model = Model
        ' Throws on refusal.
        Dim retVal As WindowsApplication2.rs.RemoveAllModelItemPoliciesResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).RemoveAllModelItemPolicies(request)
        ' Header only.
        RemoveAllModelItemPolicies = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RemoveAllModelItemPoliciesAsync(ByVal request As WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.RemoveAllModelItemPoliciesResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.RemoveAllModelItemPoliciesAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.RemoveAllModelItemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of RemoveAllModelItemPolicies.
    ''' </summary>
    Public Function RemoveAllModelItemPoliciesAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.RemoveAllModelItemPoliciesResponse)
        Dim request As WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest = New WindowsApplication2.rs.RemoveAllModelItemPoliciesRequest()
        request.BatchHeader = BatchHeader
        ' Model goes into the request unchanged.
        request.Model = Model
        ' Reaches RemoveAllModelItemPoliciesAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).RemoveAllModelItemPoliciesAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because SetModelDrillthroughReports below takes four arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDrillthroughReports(ByVal request As WindowsApplication2.rs.SetModelDrillthroughReportsRequest) As WindowsApplication2.rs.SetModelDrillthroughReportsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelDrillthroughReports
        ' Forwards the request unchanged.
        Return MyBase.Channel.SetModelDrillthroughReports(request)
    End Function

    ''' <summary>
    ''' Reports is sent as given for the one model item named by ModelItemID.
    ''' </summary>
    Public Function SetModelDrillthroughReports(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As WindowsApplication2.rs.ModelDrillthroughReport) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one item's drillthrough list.
        Dim request As WindowsApplication2.rs.SetModelDrillthroughReportsRequest = New WindowsApplication2.rs.SetModelDrillthroughReportsRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is sent unchanged.
        request.Model = Model
        ' ModelItemID names the item.
        request.ModelItemID = ModelItemID
        ' The report array is sent as given.
        request.Reports = Reports
        ' Throws if rejected.
        Dim retVal As WindowsApplication2.rs.SetModelDrillthroughReportsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelDrillthroughReports(request)
        ' Header only.
        SetModelDrillthroughReports = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has four parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetModelDrillthroughReportsAsync(ByVal request As WindowsApplication2.rs.SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelDrillthroughReportsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.SetModelDrillthroughReportsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.SetModelDrillthroughReportsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of SetModelDrillthroughReports.
    ''' </summary>
    Public Function SetModelDrillthroughReportsAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As WindowsApplication2.rs.ModelDrillthroughReport) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.SetModelDrillthroughReportsResponse)
        Dim request As WindowsApplication2.rs.SetModelDrillthroughReportsRequest = New WindowsApplication2.rs.SetModelDrillthroughReportsRequest()
        request.BatchHeader = BatchHeader
        request.Model = Model
        request.ModelItemID = ModelItemID
        ' Reports goes into the request unchanged.
        request.Reports = Reports
        ' Reaches SetModelDrillthroughReportsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).SetModelDrillthroughReportsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because ListModelDrillthroughReports below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelDrillthroughReports(ByVal request As WindowsApplication2.rs.ListModelDrillthroughReportsRequest) As WindowsApplication2.rs.ListModelDrillthroughReportsResponse Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelDrillthroughReports
        ' Returns the full response.
        Return MyBase.Channel.ListModelDrillthroughReports(request)
    End Function

    ''' <summary>
    ''' Reports is copied from the response as it stands.
    ''' </summary>
    Public Function ListModelDrillthroughReports(ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Reports() As WindowsApplication2.rs.ModelDrillthroughReport) As WindowsApplication2.rs.ServerInfoHeader
        ' A new request for one model item.
        Dim request As WindowsApplication2.rs.ListModelDrillthroughReportsRequest = New WindowsApplication2.rs.ListModelDrillthroughReportsRequest()
        ' Model is sent as given.
        request.Model = Model
        ' ModelItemID is sent unchanged.
        request.ModelItemID = ModelItemID
        ' Blocks for the reply.
        Dim retVal As WindowsApplication2.rs.ListModelDrillthroughReportsResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelDrillthroughReports(request)
        ' Reports is replaced by the response's array, the same element type
        ' SetModelDrillthroughReports takes.
        Reports = retVal.Reports
        ' Header returned last.
        ListModelDrillthroughReports = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since the async convenience form below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListModelDrillthroughReportsAsync(ByVal request As WindowsApplication2.rs.ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelDrillthroughReportsResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.ListModelDrillthroughReportsAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.ListModelDrillthroughReportsAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of ListModelDrillthroughReports.
    ''' </summary>
    Public Function ListModelDrillthroughReportsAsync(ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.ListModelDrillthroughReportsResponse)
        Dim request As WindowsApplication2.rs.ListModelDrillthroughReportsRequest = New WindowsApplication2.rs.ListModelDrillthroughReportsRequest()
        request.Model = Model
        ' ModelItemID goes into the request unchanged.
        request.ModelItemID = ModelItemID
        ' Reaches ListModelDrillthroughReportsAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).ListModelDrillthroughReportsAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because GenerateModel below takes six arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GenerateModel(ByVal request As WindowsApplication2.rs.GenerateModelRequest) As WindowsApplication2.rs.GenerateModelResponse Implements WindowsApplication2.rs.ReportingService2005Soap.GenerateModel
        ' Returns the full response.
        Return MyBase.Channel.GenerateModel(request)
    End Function

    ''' <summary>
    ''' DataSource, Model and Parent go out as separate strings; Warnings comes back apart from
    ''' the header.
    ''' </summary>
    Public Function GenerateModel(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As WindowsApplication2.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' One request carries all five inputs.
        Dim request As WindowsApplication2.rs.GenerateModelRequest = New WindowsApplication2.rs.GenerateModelRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' DataSource is a path string here, sent unchanged.
        request.DataSource = DataSource
        ' Model is the new model's name.
        request.Model = Model
        ' Parent is the folder path.
        request.Parent = Parent
        ' Properties for the new model.
        request.Properties = Properties
        ' Blocks while the server generates the model.
        Dim retVal As WindowsApplication2.rs.GenerateModelResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GenerateModel(request)
        ' Warnings is replaced by the response's array.
        Warnings = retVal.Warnings
        ' Header returned last.
        GenerateModel = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since GenerateModelAsync below has five parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GenerateModelAsync(ByVal request As WindowsApplication2.rs.GenerateModelRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GenerateModelResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.GenerateModelAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.GenerateModelAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of GenerateModel; Warnings is read from the completed response.
    ''' </summary>
    Public Function GenerateModelAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As WindowsApplication2.rs.Property) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.GenerateModelResponse)
        Dim request As WindowsApplication2.rs.GenerateModelRequest = New WindowsApplication2.rs.GenerateModelRequest()
        request.BatchHeader = BatchHeader
        request.DataSource = DataSource
        request.Model = Model
        request.Parent = Parent
        ' Properties goes into the request unchanged.
        request.Properties = Properties
        ' Reaches GenerateModelAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).GenerateModelAsync(request)
    End Function

    ''' <summary>
    ''' Keeps its name because RegenerateModel below takes three arguments.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegenerateModel(ByVal request As WindowsApplication2.rs.RegenerateModelRequest) As WindowsApplication2.rs.RegenerateModelResponse Implements WindowsApplication2.rs.ReportingService2005Soap.RegenerateModel
        ' Returns the full response.
        Return MyBase.Channel.RegenerateModel(request)
    End Function

    ''' <summary>
    ''' Only the header and Model go out; Warnings comes back through ByRef.
    ''' </summary>
    Public Function RegenerateModel(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As WindowsApplication2.rs.Warning) As WindowsApplication2.rs.ServerInfoHeader
        ' A fresh request for one model.
        Dim request As WindowsApplication2.rs.RegenerateModelRequest = New WindowsApplication2.rs.RegenerateModelRequest()
        ' The BatchHeader, as given.
        request.BatchHeader = BatchHeader
        ' Model is sent unchanged.
        request.Model = Model
        ' Blocks while the server regenerates.
        Dim retVal As WindowsApplication2.rs.RegenerateModelResponse = CType(Me,WindowsApplication2.rs.ReportingService2005Soap).RegenerateModel(request)
        ' Warnings is set only after a normal return.
        Warnings = retVal.Warnings
        ' Header returned last.
        RegenerateModel = retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Not prefixed, since RegenerateModelAsync below has two parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RegenerateModelAsync(ByVal request As WindowsApplication2.rs.RegenerateModelRequest) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.RegenerateModelResponse) Implements WindowsApplication2.rs.ReportingService2005Soap.RegenerateModelAsync
        ' Returns the channel's Task.
        Return MyBase.Channel.RegenerateModelAsync(request)
    End Function

    ''' <summary>
    ''' Async twin of RegenerateModel; Warnings is read from the completed response.
    ''' </summary>
    Public Function RegenerateModelAsync(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of WindowsApplication2.rs.RegenerateModelResponse)
        Dim request As WindowsApplication2.rs.RegenerateModelRequest = New WindowsApplication2.rs.RegenerateModelRequest()
        request.BatchHeader = BatchHeader
        ' Model goes into the request unchanged.
        request.Model = Model
        ' Reaches RegenerateModelAsync(request) above.
        Return CType(Me,WindowsApplication2.rs.ReportingService2005Soap).RegenerateModelAsync(request)
    End Function
End Class
