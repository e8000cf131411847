' A stand-in for the report server's ReportService2005.asmx endpoint, which cannot be had here.
' It keeps its state in memory and answers every operation from what it was sent before; it
' renders nothing, runs no query and sends no mail. See shared/report-server.md.
Partial Public Class ReportServer
    Private Const AddressingNone As String = "http://schemas.microsoft.com/ws/2005/05/addressing/none"
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly converters As New Dictionary(Of Type, TypedMessageConverter)
    Public ReadOnly Url As String

    ' One catalog item with all that the server keeps for it.
    Private Class Entry
        Public Info As CatalogItem
        Public Content As Byte()
        Public Own As New List(Of [Property])
        Public Definition As DataSourceDefinition
        Public Link As String ' the report a linked report shows, or the data source a model was generated from
        Public Parameters As ReportParameter()
        Public DataSources As New List(Of DataSource)
        Public Execution As ExecutionSettingEnum
        Public ExecutionSchedule As ScheduleDefinitionOrReference = New NoSchedule()
        Public CacheReport As Boolean
        Public Expiration As ExpirationDefinition
        Public ManualSnapshots As Boolean = True
        Public KeepSnapshots As Boolean
        Public HistorySchedule As ScheduleDefinitionOrReference = New NoSchedule()
        Public UseSystemLimit As Boolean = True
        Public HistoryLimit As Integer = -1
        Public History As New List(Of ReportHistorySnapshot)
        Public Policies As Policy()
        Public ModelPolicies As New Dictionary(Of String, Policy())
        Public Drillthrough As New Dictionary(Of String, ModelDrillthroughReport())
    End Class

    Private Class Kept
        Public Info As Subscription
        Public MatchData As String
        Public Parameters As ParameterValueOrFieldReference()
        Public Plan As DataRetrievalPlan
    End Class

    Private Class SecurityTask
        Public Task As Task
        Public Scope As SecurityScopeEnum
    End Class

    Private Class RoleEntry
        Public Role As Role
        Public Tasks As Task()
    End Class

    Private ReadOnly batches As New Dictionary(Of String, List(Of Object))
    Private ReadOnly items As New Dictionary(Of String, Entry)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly jobs As New List(Of Job)
    Private ReadOnly schedules As New Dictionary(Of String, Schedule)
    Private ReadOnly subscriptions As New Dictionary(Of String, Kept)
    Private ReadOnly roles As New Dictionary(Of String, RoleEntry)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly tasks As New List(Of SecurityTask)
    Private ReadOnly systemProperties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"SiteName", "Report Server"}, {"SystemSnapshotLimit", "-1"}, {"SecureConnectionLevel", "0"},
        {"SystemReportTimeout", "1800"}, {"SessionTimeout", "600"}}
    Private systemPolicies As Policy()
    Private user As String = Environment.UserName

    Private ReadOnly extensions As Extension() = {
        Ext("Email", ExtensionTypeEnum.Delivery), Ext("FileShare", ExtensionTypeEnum.Delivery),
        Ext("XML", ExtensionTypeEnum.Render), Ext("CSV", ExtensionTypeEnum.Render), Ext("HTML", ExtensionTypeEnum.Render),
        Ext("SQL", ExtensionTypeEnum.Data), Ext("OLEDB", ExtensionTypeEnum.Data)}
    Private ReadOnly deliveryParameters As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
        {"Email", {"To*", "Subject", "Password!"}}, {"FileShare", {"Path*", "FileName*", "Password!"}}}
    Private ReadOnly events As String() = {"TimedSubscription", "SharedSchedule", "SnapshotUpdated"}
    Private ReadOnly secureMethods As String() = {"LogonUser", "CreateDataSource", "GetDataSourceContents",
        "SetDataSourceContents", "GetItemDataSources", "SetItemDataSources", "GetReportParameters", "PrepareQuery"}

    Public Sub New(ByVal port As Integer)
        Url = "http://localhost:" & port & "/ReportServer/ReportService2005.asmx"
        listener.Prefixes.Add("http://localhost:" & port & "/ReportServer/")
        items("/") = New Entry With {.Info = New CatalogItem With {.ID = Guid.NewGuid().ToString(), .Name = "", .Path = "/", .Type = ItemTypeEnum.Folder}}
        For Each t In {"View reports", "Manage reports", "Manage folders", "Manage data sources", "Manage subscriptions", "View models", "Manage models", "Set security policies"}
            tasks.Add(New SecurityTask With {.Task = New Task With {.TaskID = Guid.NewGuid().ToString(), .Name = t, .Description = t & " in the catalog"}, .Scope = SecurityScopeEnum.Catalog})
        Next
        For Each t In {"Manage roles", "Manage shared schedules", "Manage jobs", "View system properties", "Manage system properties", "Set system security"}
            tasks.Add(New SecurityTask With {.Task = New Task With {.TaskID = Guid.NewGuid().ToString(), .Name = t, .Description = t & " of the server"}, .Scope = SecurityScopeEnum.System})
        Next
        AddRole("Manager", tasks.Where(Function(t) t.Scope = SecurityScopeEnum.Catalog))
        AddRole("Viewer", tasks.Where(Function(t) t.Task.Name.StartsWith("View") AndAlso t.Scope = SecurityScopeEnum.Catalog))
        AddRole("Model Reader", tasks.Where(Function(t) t.Task.Name = "View models"))
        AddRole("System Administrator", tasks.Where(Function(t) t.Scope = SecurityScopeEnum.System))
        AddRole("System User", tasks.Where(Function(t) t.Task.Name = "View system properties"))
        items("/").Policies = {New Policy With {.GroupUserName = "Administrators", .Roles = {roles("Manager").Role}}}
        systemPolicies = {New Policy With {.GroupUserName = "Administrators", .Roles = {roles("System Administrator").Role}}}
    End Sub

    Private Shared Function Ext(ByVal name As String, ByVal type As ExtensionTypeEnum) As Extension
        Return New Extension With {.Name = name, .LocalizedName = name, .ExtensionType = type, .Visible = True}
    End Function

    Private Sub AddRole(ByVal name As String, ByVal held As IEnumerable(Of SecurityTask))
        roles(name) = New RoleEntry With {.Role = New Role With {.Name = name, .Description = name}, .Tasks = held.Select(Function(t) t.Task).ToArray()}
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Threading.ThreadPool.QueueUserWorkItem(Sub(state) Answer(context))
        Loop
    End Sub

    Private Function Converter(ByVal type As Type, ByVal action As String) As TypedMessageConverter
        SyncLock converters
            If Not converters.ContainsKey(type) Then converters(type) = TypedMessageConverter.Create(type, action, New XmlSerializerFormatAttribute())
            Return converters(type)
        End SyncLock
    End Function

    Private Shared Function MessageType(ByVal op As String, ByVal kind As String) As Type
        Return GetType(ServerInfoHeader).Assembly.GetType("WindowsApplication2.rs." & op & kind, True)
    End Function

    ' Reads the request named by the SOAPAction, runs its operation and writes the response or a fault.
    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim reply As Message
        Try
            Dim action = context.Request.Headers("SOAPAction").Trim(""""c)
            Dim op = action.Substring(action.LastIndexOf("/"c) + 1)
            Dim incoming = Message.CreateMessage(XmlReader.Create(context.Request.InputStream), Integer.MaxValue, MessageVersion.Soap11)
            Dim request = Converter(MessageType(op, "Request"), action).FromMessage(incoming)
            Dim response As Object
            SyncLock items
                response = Run(op, request)
            End SyncLock
            ' The version fields are fixed text here, while a real report server reports its
            ' actual version and edition in this header.
            response.ServerInfoHeader = New ServerInfoHeader With {.ReportServerVersion = "Stand-in", .ReportServerVersionNumber = "9.00",
                .ReportServerEdition = "Stand-in", .ReportServerDateTime = Date.Now.ToString("o")}
            reply = Converter(MessageType(op, "Response"), action & "Response").ToMessage(response, MessageVersion.Soap11)
        Catch ex As Exception
            While TypeOf ex Is Reflection.TargetInvocationException AndAlso ex.InnerException IsNot Nothing
                ex = ex.InnerException
            End While
            ' The fault carries only a Server code and the message, with no detail element, unlike
            ' a real report server, whose SOAP faults carry an error code in their detail.
            reply = Message.CreateMessage(MessageVersion.Soap11, New FaultCode("Server"), ex.Message, "")
            context.Response.StatusCode = 500
        End Try
        reply.Headers.RemoveAll("Action", AddressingNone)
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer = XmlWriter.Create(context.Response.OutputStream)
            reply.WriteMessage(writer)
        End Using
        context.Response.Close()
    End Sub

    ' A request whose BatchHeader names an open batch is kept for ExecuteBatch; any other is run now.
    Private Function Run(ByVal op As String, ByVal request As Object) As Object
        Dim header = request.GetType().GetField("BatchHeader")
        If header IsNot Nothing AndAlso Not op.EndsWith("Batch") AndAlso header.GetValue(request) IsNot Nothing Then
            Batch(header.GetValue(request)).Add(request)
            Return Activator.CreateInstance(MessageType(op, "Response"))
        End If
        Return CallByName(Me, op, CallType.Method, request)
    End Function

    Private Shared Function Fault(ByVal reason As String) As Exception
        Return New InvalidOperationException(reason)
    End Function

    Private Function Batch(ByVal header As BatchHeader) As List(Of Object)
        Dim id = If(header Is Nothing, Nothing, header.BatchID)
        If id Is Nothing OrElse Not batches.ContainsKey(id) Then Throw Fault("The batch '" & id & "' does not exist.")
        Return batches(id)
    End Function

    Public Function CreateBatch(ByVal r As CreateBatchRequest) As CreateBatchResponse
        Dim id = Guid.NewGuid().ToString()
        batches(id) = New List(Of Object)
        Return New CreateBatchResponse With {.BatchID = id}
    End Function

    Public Function CancelBatch(ByVal r As CancelBatchRequest) As CancelBatchResponse
        Batch(r.BatchHeader)
        batches.Remove(r.BatchHeader.BatchID)
        Return New CancelBatchResponse()
    End Function

    Public Function ExecuteBatch(ByVal r As ExecuteBatchRequest) As ExecuteBatchResponse
        Dim kept = Batch(r.BatchHeader)
        batches.Remove(r.BatchHeader.BatchID)
        ' The kept requests run one by one with no rollback, and the batch is removed before they
        ' run. If one fails, the ones before it stay applied. A real report server commits a batch
        ' as a single transaction.
        For Each request In kept
            Dim name = request.GetType().Name
            CallByName(Me, name.Substring(0, name.Length - "Request".Length), CallType.Method, request)
        Next
        Return New ExecuteBatchResponse()
    End Function

    ' ---- Items ----

    Private Shared Function Combine(ByVal parent As String, ByVal name As String) As String
        Return If(parent = "/", "/", parent & "/") & name
    End Function

    Private Shared Function ParentOf(ByVal path As String) As String
        Dim i = path.LastIndexOf("/"c)
        Return If(i <= 0, "/", path.Substring(0, i))
    End Function

    Private Function Find(ByVal path As String, ByVal ParamArray types As ItemTypeEnum()) As Entry
        If path Is Nothing OrElse Not items.ContainsKey(path) Then Throw Fault("The item '" & path & "' does not exist.")
        Dim found = items(path)
        If types.Length > 0 AndAlso Not types.Contains(found.Info.Type) Then Throw Fault("The item '" & path & "' is a " & found.Info.Type.ToString() & ", not a " & types(0).ToString() & ".")
        Return found
    End Function

    Private Function Below(ByVal folder As String, ByVal recursive As Boolean) As IEnumerable(Of Entry)
        Dim prefix = If(folder = "/", "/", folder & "/")
        Return items.Values.Where(Function(e) e.Info.Path.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) AndAlso e.Info.Path <> "/" AndAlso
            (recursive OrElse e.Info.Path.IndexOf("/"c, prefix.Length) < 0)).OrderBy(Function(e) e.Info.Path).ToList()
    End Function

    Private Function Add(ByVal name As String, ByVal parent As String, ByVal type As ItemTypeEnum, ByVal properties As [Property](), Optional ByVal overwrite As Boolean = False) As Entry
        If String.IsNullOrEmpty(name) Then Throw Fault("A name is required.")
        Find(parent, ItemTypeEnum.Folder)
        Dim path = Combine(parent, name)
        Dim entry As Entry = Nothing
        If items.TryGetValue(path, entry) Then
            If Not overwrite OrElse entry.Info.Type <> type Then Throw Fault("The name '" & path & "' is already taken.")
        Else
            entry = New Entry With {.Info = New CatalogItem With {.ID = Guid.NewGuid().ToString(), .Name = name, .Path = path, .Type = type,
                .CreationDate = Date.Now, .CreationDateSpecified = True, .CreatedBy = user}}
            items(path) = entry
        End If
        Touch(entry, Nothing)
        SetProps(entry, properties)
        Return entry
    End Function

    Private Sub Touch(ByVal entry As Entry, ByVal content As Byte())
        If content IsNot Nothing Then
            entry.Content = content
            entry.Info.Size = content.Length
            entry.Info.SizeSpecified = True
        End If
        entry.Info.ModifiedDate = Date.Now
        entry.Info.ModifiedDateSpecified = True
        entry.Info.ModifiedBy = user
    End Sub

    Private Sub SetProps(ByVal entry As Entry, ByVal properties As [Property]())
        For Each p In If(properties, {})
            If String.Equals(p.Name, "Description", StringComparison.OrdinalIgnoreCase) Then
                entry.Info.Description = p.Value
            ElseIf String.Equals(p.Name, "Hidden", StringComparison.OrdinalIgnoreCase) Then
                entry.Info.Hidden = Boolean.Parse(p.Value)
                entry.Info.HiddenSpecified = True
            Else
                entry.Own.RemoveAll(Function(o) String.Equals(o.Name, p.Name, StringComparison.OrdinalIgnoreCase))
                entry.Own.Add(New [Property] With {.Name = p.Name, .Value = p.Value})
            End If
        Next
    End Sub

    Private Shared Function Xml(ByVal definition As Byte()) As XDocument
        Try
            Using stream As New IO.MemoryStream(If(definition, {}))
                Return XDocument.Load(stream)
            End Using
        Catch ex As XmlException
            Throw Fault("The definition is not well-formed XML: " & ex.Message)
        End Try
    End Function

    Public Function CreateFolder(ByVal r As CreateFolderRequest) As CreateFolderResponse
        Add(r.Folder, r.Parent, ItemTypeEnum.Folder, r.Properties)
        Return New CreateFolderResponse()
    End Function

    Public Function ListChildren(ByVal r As ListChildrenRequest) As ListChildrenResponse
        Find(r.Item, ItemTypeEnum.Folder)
        Return New ListChildrenResponse With {.CatalogItems = Below(r.Item, r.Recursive).Select(Function(e) e.Info).ToArray()}
    End Function

    Public Function GetItemType(ByVal r As GetItemTypeRequest) As GetItemTypeResponse
        Return New GetItemTypeResponse With {.Type = If(r.Item IsNot Nothing AndAlso items.ContainsKey(r.Item), items(r.Item).Info.Type, ItemTypeEnum.Unknown)}
    End Function

    Public Function MoveItem(ByVal r As MoveItemRequest) As MoveItemResponse
        Dim moved = Find(r.Item)
        If moved.Info.Path = "/" Then Throw Fault("The root folder cannot be moved.")
        If String.IsNullOrEmpty(r.Target) OrElse items.ContainsKey(r.Target) Then Throw Fault("The name '" & r.Target & "' is already taken.")
        Find(ParentOf(r.Target), ItemTypeEnum.Folder)
        Dim old = moved.Info.Path
        For Each e In Below(old, True).Concat({moved}).ToList()
            items.Remove(e.Info.Path)
            e.Info.Path = r.Target & e.Info.Path.Substring(old.Length)
            items(e.Info.Path) = e
        Next
        moved.Info.Name = r.Target.Substring(r.Target.LastIndexOf("/"c) + 1)
        Return New MoveItemResponse()
    End Function

    Public Function DeleteItem(ByVal r As DeleteItemRequest) As DeleteItemResponse
        Dim deleted = Find(r.Item)
        If deleted.Info.Path = "/" Then Throw Fault("The root folder cannot be deleted.")
        For Each e In Below(deleted.Info.Path, True).Concat({deleted}).ToList()
            items.Remove(e.Info.Path)
        Next
        Return New DeleteItemResponse()
    End Function

    Public Function FindItems(ByVal r As FindItemsRequest) As FindItemsResponse
        Find(r.Folder, ItemTypeEnum.Folder)
        Dim matches = Function(e As Entry, c As SearchCondition) As Boolean
                          Dim value = If(String.Equals(c.Name, "Description", StringComparison.OrdinalIgnoreCase), e.Info.Description, e.Info.Name)
                          If value Is Nothing OrElse c.Value Is Nothing Then Return False
                          If c.ConditionSpecified AndAlso c.Condition = ConditionEnum.Equals Then Return String.Equals(value, c.Value, StringComparison.OrdinalIgnoreCase)
                          Return value.IndexOf(c.Value, StringComparison.OrdinalIgnoreCase) >= 0
                      End Function
        Dim conditions = If(r.Conditions, {})
        Dim found = Below(r.Folder, True).Where(Function(e) If(r.BooleanOperator = BooleanOperatorEnum.Or,
            conditions.Any(Function(c) matches(e, c)), conditions.All(Function(c) matches(e, c))))
        Return New FindItemsResponse With {.Items = found.Select(Function(e) e.Info).ToArray()}
    End Function

    Public Function ListDependentItems(ByVal r As ListDependentItemsRequest) As ListDependentItemsResponse
        Dim path = Find(r.Item).Info.Path
        Dim dependent = items.Values.Where(Function(e) String.Equals(e.Link, path, StringComparison.OrdinalIgnoreCase) OrElse
            e.DataSources.Any(Function(d) TypeOf d.Item Is DataSourceReference AndAlso String.Equals(CType(d.Item, DataSourceReference).Reference, path, StringComparison.OrdinalIgnoreCase)))
        Return New ListDependentItemsResponse With {.CatalogItems = dependent.Select(Function(e) e.Info).ToArray()}
    End Function

    ' ---- Properties ----

    Public Function GetProperties(ByVal r As GetPropertiesRequest) As GetPropertiesResponse
        Dim entry As Entry
        If r.ItemNamespaceHeader IsNot Nothing AndAlso r.ItemNamespaceHeader.ItemNamespace = ItemNamespaceEnum.GUIDBased Then
            entry = items.Values.FirstOrDefault(Function(e) e.Info.ID = r.Item)
            If entry Is Nothing Then Throw Fault("The item with ID '" & r.Item & "' does not exist.")
        Else
            entry = Find(r.Item)
        End If
        Dim i = entry.Info
        Dim all As New List(Of [Property])
        Dim standard = {"Name", "Description", "Path", "Type", "CreationDate", "ModifiedDate", "CreatedBy", "ModifiedBy", "Size", "Hidden"}
        Dim values As Object() = {i.Name, i.Description, i.Path, i.Type, i.CreationDate, i.ModifiedDate, i.CreatedBy, i.ModifiedBy, i.Size, i.Hidden}
        For n = 0 To standard.Length - 1
            all.Add(New [Property] With {.Name = standard(n), .Value = If(values(n) Is Nothing, Nothing, values(n).ToString())})
        Next
        all.AddRange(entry.Own)
        If r.Properties IsNot Nothing AndAlso r.Properties.Length > 0 Then
            all = r.Properties.Select(Function(p) all.FirstOrDefault(Function(a) String.Equals(a.Name, p.Name, StringComparison.OrdinalIgnoreCase))).Where(Function(a) a IsNot Nothing).ToList()
        End If
        Return New GetPropertiesResponse With {.Values = all.ToArray()}
    End Function

    Public Function SetProperties(ByVal r As SetPropertiesRequest) As SetPropertiesResponse
        Dim entry = Find(r.Item)
        SetProps(entry, r.Properties)
        Touch(entry, Nothing)
        Return New SetPropertiesResponse()
    End Function
End Class
