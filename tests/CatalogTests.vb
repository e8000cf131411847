#If Not NETFRAMEWORK Then
' Batches, items, properties, contents, report settings, sign-in and system properties, through both parts' clients.
Public Class CatalogTests
    Inherits StandIn

    ''' <summary>
    ''' This is the smallest report definition the tests use. It must stay well-formed XML, because
    ''' creating a report from malformed content faults (see MistakesAnswerWithFaults).
    ''' </summary>
    Private Const Rdl As String = "<Report><Body/></Report>"

    ''' <summary>
    ''' MemberData runs each test once for every value that Parts yields, and Client(part) gives the
    ''' client for that run.
    ''' </summary>
    <Theory, MemberData(NameOf(Parts))>
    Public Sub CallsInABatchTakeEffectOnlyOnExecuteBatch(ByVal part As Integer)
        Dim c = Client(part)
        Dim id As String = Nothing
        c.CreateBatch(id)
        Dim batch As New BatchHeader With {.BatchID = id}
        c.CreateFolder(batch, "Kept", "/", Nothing)
        Dim type As ItemTypeEnum
        c.GetItemType("/Kept", type)
        ' A queued CreateFolder leaves nothing visible, so GetItemType still reports Unknown for
        ' the path until ExecuteBatch runs.
        Assert.Equal(ItemTypeEnum.Unknown, type)
        c.ExecuteBatch(batch)
        c.GetItemType("/Kept", type)
        Assert.Equal(ItemTypeEnum.Folder, type)

        c.CreateBatch(id)
        batch = New BatchHeader With {.BatchID = id}
        c.CreateFolder(batch, "Dropped", "/", Nothing)
        c.CancelBatch(batch)
        c.GetItemType("/Dropped", type)
        Assert.Equal(ItemTypeEnum.Unknown, type)
        ' A cancelled batch ID is discarded, so executing it afterwards faults as an unknown batch
        ' instead of running the queued folder.
        Dim fault = Assert.Throws(Of FaultException)(Sub() c.ExecuteBatch(batch))
        Assert.Contains("does not exist", fault.Message)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ItemsAreCreatedListedMovedFoundAndDeleted(ByVal part As Integer)
        Dim c = Client(part)
        Dim warnings As Warning() = Nothing
        c.CreateFolder(Nothing, "Sales", "/", {New [Property] With {.Name = "Description", .Value = "Monthly figures"}})
        c.CreateFolder(Nothing, "Old", "/Sales", Nothing)
        c.CreateReport(Nothing, "Totals", "/Sales", False, Bytes(Rdl), Nothing, warnings)
        c.CreateDataSource(Nothing, "Shared", "/", False, New DataSourceDefinition With {.Extension = "SQL"}, Nothing)
        c.SetItemDataSources(Nothing, "/Sales/Totals", {New DataSource With {.Name = "Main", .Item = New DataSourceReference With {.Reference = "/Shared"}}})
        c.CreateLinkedReport(Nothing, "TotalsLink", "/", "/Sales/Totals", Nothing)

        Dim children As CatalogItem() = Nothing
        c.ListChildren("/", False, children)
        ' A non-recursive listing of the root holds only its direct children, so /Sales/Old and
        ' /Sales/Totals are absent here.
        Assert.Equal({"/Sales", "/Shared", "/TotalsLink"}, Paths(children))
        c.ListChildren("/Sales", True, children)
        Assert.Equal({"/Sales/Old", "/Sales/Totals"}, Paths(children))
        Assert.Equal(ItemTypeEnum.Report, children(1).Type)
        ' The expected Size is the character count of Rdl. That equals a byte count only because
        ' the text is plain ASCII.
        Assert.Equal(Rdl.Length, children(1).Size)

        ' A shared data source lists the report whose data source refers to it. A report lists the
        ' linked reports pointing at it.
        c.ListDependentItems("/Shared", children)
        Assert.Equal({"/Sales/Totals"}, Paths(children))
        c.ListDependentItems("/Sales/Totals", children)
        Assert.Equal({"/TotalsLink"}, Paths(children))

        ' Moving a folder carries its whole subtree to the new path, and the old paths no longer
        ' resolve, as the Unknown type below shows.
        c.MoveItem(Nothing, "/Sales", "/Archive")
        c.ListChildren("/Archive", True, children)
        Assert.Equal({"/Archive/Old", "/Archive/Totals"}, Paths(children))
        Dim type As ItemTypeEnum
        c.GetItemType("/Sales/Totals", type)
        Assert.Equal(ItemTypeEnum.Unknown, type)

        ' With no condition given, "total" matches "Totals" and "TotalsLink" regardless of case
        ' and as part of the name. /Archive and /Archive/Old have no such text, so they are left
        ' out.
        c.FindItems("/", BooleanOperatorEnum.And, {New SearchCondition With {.Name = "Name", .Value = "total"}}, children)
        Assert.Equal({"/Archive/Totals", "/TotalsLink"}, Paths(children))
        ' Under Or, the first condition's Equals matches the name "Old" exactly but for case. The
        ' second matches "MONTHLY" inside /Archive's description "Monthly figures", which moved
        ' with the folder.
        c.FindItems("/", BooleanOperatorEnum.Or, {New SearchCondition With {.Name = "Name", .Value = "old", .Condition = ConditionEnum.Equals, .ConditionSpecified = True},
            New SearchCondition With {.Name = "Description", .Value = "MONTHLY"}}, children)
        Assert.Equal({"/Archive", "/Archive/Old"}, Paths(children))

        ' Deleting a folder removes everything below it, so the recursive listing keeps only the
        ' two items created at the root.
        c.DeleteItem(Nothing, "/Archive")
        c.ListChildren("/", True, children)
        Assert.Equal({"/Shared", "/TotalsLink"}, Paths(children))
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub PropertiesAreSetAndReadByPathAndByID(ByVal part As Integer)
        Dim c = Client(part)
        c.CreateFolder(Nothing, "Team", "/", Nothing)
        c.SetProperties(Nothing, "/Team", {New [Property] With {.Name = "Owner", .Value = "Ann"}, New [Property] With {.Name = "Hidden", .Value = "true"}})
        Dim values As [Property]() = Nothing
        c.GetProperties(Nothing, "/Team", {New [Property] With {.Name = "Owner"}, New [Property] With {.Name = "Hidden"}}, values)
        ' Hidden was sent as "true" and is read back as "True". Owner, a name of the caller's own,
        ' is stored and returned as given.
        Assert.Equal({"Owner=Ann", "Hidden=True"}, values.Select(Function(v) v.Name & "=" & v.Value).ToArray())

        Dim children As CatalogItem() = Nothing
        c.ListChildren("/", False, children)
        ' The GUIDBased header makes the second argument an item ID, not a path. Passing Nothing
        ' for the names asks for every property.
        c.GetProperties(New ItemNamespaceHeader With {.ItemNamespace = ItemNamespaceEnum.GUIDBased}, children(0).ID, Nothing, values)
        Assert.Equal("/Team", values.Single(Function(v) v.Name = "Path").Value)
        ' This relies on the full list ending with Owner, after the other entries, Hidden among
        ' them.
        Assert.Equal("Ann", values.Last().Value)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ContentsAreStoredAndAnswered(ByVal part As Integer)
        Dim c = Client(part)
        Dim warnings As Warning() = Nothing
        c.CreateReport(Nothing, "R", "/", False, Bytes(Rdl), Nothing, warnings)
        c.SetReportDefinition(Nothing, "/R", Bytes("<Report><Body>2</Body></Report>"), warnings)
        Dim definition As Byte() = Nothing
        c.GetReportDefinition("/R", definition)
        ' The new definition replaces the old one byte for byte.
        Assert.Equal("<Report><Body>2</Body></Report>", Text.Encoding.UTF8.GetString(definition))

        c.CreateResource(Nothing, "Logo", "/", False, New Byte() {1, 2, 3}, "image/png", Nothing)
        ' The contents and the MIME type are replaced together, so both reflect the second call.
        c.SetResourceContents(Nothing, "/Logo", New Byte() {4, 5}, "image/gif")
        Dim mime As String = Nothing
        c.GetResourceContents("/Logo", definition, mime)
        Assert.Equal(New Byte() {4, 5}, definition)
        Assert.Equal("image/gif", mime)

        c.CreateDataSource(Nothing, "DS", "/", False, New DataSourceDefinition With {.Extension = "SQL", .ConnectString = "Server=here"}, Nothing)
        c.DisableDataSource(Nothing, "/DS")
        Dim source As DataSourceDefinition = Nothing
        c.GetDataSourceContents("/DS", source)
        Assert.Equal("Server=here", source.ConnectString)
        ' Disabling changes only Enabled, and the stored connect string survives.
        Assert.False(source.Enabled)
        ' Setting new contents replaces the definition. Enabling afterwards is expected to set
        ' both Enabled and EnabledSpecified, as the last assertion checks.
        c.SetDataSourceContents(Nothing, "/DS", New DataSourceDefinition With {.Extension = "OLEDB"})
        c.EnableDataSource(Nothing, "/DS")
        c.GetDataSourceContents("/DS", source)
        Assert.Equal("OLEDB", source.Extension)
        Assert.True(source.Enabled AndAlso source.EnabledSpecified)

        c.CreateReport(Nothing, "R2", "/", False, Bytes(Rdl), Nothing, warnings)
        c.CreateLinkedReport(Nothing, "L", "/", "/R", Nothing)
        ' SetReportLink points the existing linked report at another report. The link read back is
        ' the new target's path.
        c.SetReportLink(Nothing, "/L", "/R2")
        Dim link As String = Nothing
        c.GetReportLink("/L", link)
        Assert.Equal("/R2", link)

        c.GetRenderResource("CSV", "<DeviceInfo/>", definition, mime)
        ' The expected text is built from the format name and the device info passed in.
        Assert.Equal("CSV resource for <DeviceInfo/>", Text.Encoding.UTF8.GetString(definition))
        Assert.Equal("text/plain", mime)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ReportSettingsAnswerFromWhatWasSent(ByVal part As Integer)
        Dim c = Client(part)
        Dim warnings As Warning() = Nothing
        c.CreateReport(Nothing, "R", "/", False, Bytes(Rdl), Nothing, warnings)
        c.SetReportParameters(Nothing, "/R", {New ReportParameter With {.Name = "Year", .DefaultValues = {"2024"}}, New ReportParameter With {.Name = "Region"}})
        Dim parameters As ReportParameter() = Nothing
        ' A value passed for Year is answered as its default and marks it HasValidValue. Region
        ' has neither a default nor a value, so it is MissingValidValue.
        c.GetReportParameters("/R", Nothing, False, {New ParameterValue With {.Name = "Year", .Value = "2025"}}, Nothing, parameters)
        Assert.Equal({"2025"}, parameters(0).DefaultValues)
        Assert.Equal(ParameterStateEnum.HasValidValue, parameters(0).State)
        Assert.Equal(ParameterStateEnum.MissingValidValue, parameters(1).State)
        c.GetReportParameters("/R", Nothing, False, Nothing, Nothing, parameters)
        ' Asking again without values gives the stored default 2024, so the 2025 passed above was
        ' not saved.
        Assert.Equal({"2024"}, parameters(0).DefaultValues)

        c.CreateDataSource(Nothing, "Asks", "/", False, New DataSourceDefinition With {.CredentialRetrieval = CredentialRetrievalEnum.Prompt, .Prompt = "Password?"}, Nothing)
        ' A names a shared source that prompts for credentials. B is an embedded definition with
        ' stored credentials, so only A can yield a prompt.
        c.SetItemDataSources(Nothing, "/R", {New DataSource With {.Name = "A", .Item = New DataSourceReference With {.Reference = "/Asks"}},
            New DataSource With {.Name = "B", .Item = New DataSourceDefinition With {.CredentialRetrieval = CredentialRetrievalEnum.Store}}})
        Dim sources As DataSource() = Nothing
        c.GetItemDataSources("/R", sources)
        Assert.Equal("/Asks", Assert.IsType(Of DataSourceReference)(sources(0).Item).Reference)
        Assert.IsType(Of DataSourceDefinition)(sources(1).Item)
        Dim prompts As DataSourcePrompt() = Nothing
        c.GetItemDataSourcePrompts("/R", prompts)
        ' The prompt carries the report's own data source name A, not the shared item's name,
        ' together with the prompt text stored on /Asks.
        Assert.Equal("A:Password?", prompts.Single().Name & ":" & prompts.Single().Prompt)

        Dim settings As DataSetDefinition = Nothing
        Dim changed As Boolean
        Dim names As String() = Nothing
        ' The SELECT list mixes a bare column, a qualified column with an alias and a bracketed
        ' name. The WHERE clause uses two parameters.
        Dim query As New DataSetDefinition With {.Name = "Q", .Fields = {New Field With {.Name = "Id"}},
            .Query = New QueryDefinition With {.CommandText = "SELECT Id, o.Total AS Amount, [Name] FROM Orders o WHERE Year = @Year AND Region = @Region"}}
        c.PrepareQuery(Nothing, New DataSource With {.Name = "A"}, query, settings, changed, names)
        ' The fields come from the SELECT list in order. "o.Total AS Amount" gives the alias
        ' Amount, and "[Name]" loses its brackets.
        Assert.Equal({"Id", "Amount", "Name"}, settings.Fields.Select(Function(f) f.Name).ToArray())
        ' Changed is expected to be true here, where the derived fields differ from the single
        ' field Id that was sent.
        Assert.True(changed)
        ' Parameter names are taken without the @ and in the order they appear in the query.
        Assert.Equal({"Year", "Region"}, names)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub TheSignedInUserCreatesItems(ByVal part As Integer)
        Dim c = Client(part)
        c.LogonUser("ann", "secret", Nothing)
        c.CreateFolder(Nothing, "Mine", "/", Nothing)
        c.Logoff()
        c.CreateFolder(Nothing, "Other", "/", Nothing)
        Dim children As CatalogItem() = Nothing
        c.ListChildren("/", False, children)
        ' This depends on the listing order putting Mine, created while signed in, first. After
        ' Logoff, Other is created by a different user.
        Assert.Equal("ann", children(0).CreatedBy)
        Assert.NotEqual("ann", children(1).CreatedBy)
        ' An empty password is refused with a fault.
        Assert.Throws(Of FaultException)(Sub() c.LogonUser("ann", "", Nothing))
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SystemPropertiesAreSetAndRead(ByVal part As Integer)
        Dim c = Client(part)
        Dim header As ServerInfoHeader = c.SetSystemProperties({New [Property] With {.Name = "SiteName", .Value = "Reports"}})
        ' SetSystemProperties returns a server header whose edition is checked here.
        Assert.Equal("Stand-in", header.ReportServerEdition)
        Dim values As [Property]() = Nothing
        c.GetSystemProperties({New [Property] With {.Name = "SiteName"}}, values)
        Assert.Equal("Reports", values.Single().Value)
        c.GetSystemProperties(Nothing, values)
        ' Passing Nothing gives every system property, including SystemSnapshotLimit, which this
        ' test never set.
        Assert.Contains(values, Function(v) v.Name = "SystemSnapshotLimit")
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub TheTaskFormsAnswer(ByVal part As Integer)
        Dim c = Client(part)
        c.CreateFolder(Nothing, "F", "/", Nothing)
        ' The call goes through Object, so it is bound at run time. It needs only that each part's
        ' client exposes ListChildrenAsync taking a ListChildrenRequest. Result blocks until the
        ' task finishes.
        Dim response As ListChildrenResponse = CType(c, Object).ListChildrenAsync(New ListChildrenRequest("/", False)).Result
        Assert.Equal({"/F"}, Paths(response.CatalogItems))
        Assert.Equal(ItemTypeEnum.Folder, c.GetItemTypeAsync("/F").Result.Type)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub MistakesAnswerWithFaults(ByVal part As Integer)
        Dim c = Client(part)
        Dim warnings As Warning() = Nothing
        Dim children As CatalogItem() = Nothing
        Assert.Contains("does not exist", Assert.Throws(Of FaultException)(Sub() c.ListChildren("/Nowhere", False, children)).Message)
        Assert.Contains("name is required", Assert.Throws(Of FaultException)(Sub() c.CreateFolder(Nothing, "", "/", Nothing)).Message)
        c = Client(part)
        c.CreateFolder(Nothing, "Twice", "/", Nothing)
        Assert.Contains("already taken", Assert.Throws(Of FaultException)(Sub() c.CreateFolder(Nothing, "Twice", "/", Nothing)).Message)
        ' An unclosed Report element is refused when the report is created, not later when it is
        ' read.
        Assert.Contains("not well-formed", Assert.Throws(Of FaultException)(Sub() c.CreateReport(Nothing, "Bad", "/", False, Bytes("<Report>"), Nothing, warnings)).Message)
        ' Cancelling a batch ID that was never created faults, just as executing a cancelled one
        ' does.
        Assert.Contains("does not exist", Assert.Throws(Of FaultException)(Sub() c.CancelBatch(New BatchHeader With {.BatchID = "none"})).Message)
    End Sub
End Class
#End If
