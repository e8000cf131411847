#If Not NETFRAMEWORK Then
' Roles and tasks, policies and permissions, secure methods, report models, model item security and drillthrough.
Public Class SecurityTests
    Inherits StandIn

    ''' <summary>
    ''' Semantic model with two entities and one perspective, P1. Entity E1 holds attribute A1 and
    ''' role R1, and R1 itself holds attribute A2. The model tests depend on these IDs and nesting,
    ''' for example Total being found under Customer's second child.
    ''' </summary>
    Private Const Semantic As String = "<SemanticModel><Entity ID=""E1""><Name>Customer</Name><Attribute ID=""A1""><Name>City</Name></Attribute>" &
        "<Role ID=""R1""><Name>Orders</Name><Attribute ID=""A2""><Name>Total</Name></Attribute></Role></Entity>" &
        "<Entity ID=""E2""><Name>Product</Name></Entity><Perspective ID=""P1""><Name>Sales</Name></Perspective></SemanticModel>"

    ''' <summary>
    ''' Creates model M at the root from Semantic and returns the same client for chaining,
    ''' discarding any warnings.
    ''' </summary>
    Private Shared Function Model(ByVal part As Object) As Object
        Dim warnings As Warning() = Nothing
        part.CreateModel(Nothing, "M", "/", Bytes(Semantic), Nothing, warnings)
        Return part
    End Function

    ''' <summary>
    ''' Builds a single-entry policy array that grants the group the named roles. ParamArray lets
    ''' callers pass one role name or several.
    ''' </summary>
    Private Shared Function Grant(ByVal group As String, ByVal ParamArray roleNames As String()) As Policy()
        Return {New Policy With {.GroupUserName = group, .Roles = roleNames.Select(Function(n) New Role With {.Name = n}).ToArray()}}
    End Function

    <Theory, MemberData(NameOf(Parts))>
    Public Sub RolesAreMadeFromTasks(ByVal part As Integer)
        Dim c = Client(part)
        Dim catalog As Task() = Nothing, system As Task() = Nothing, model As Task() = Nothing
        c.ListTasks(SecurityScopeEnum.Catalog, catalog)
        c.ListTasks(SecurityScopeEnum.System, system)
        c.ListTasks(SecurityScopeEnum.Model, model)
        ' Catalog and system task IDs never overlap, while each model-scope task also appears
        ' among the catalog tasks. The Viewer role is not offered in system scope.
        Assert.Empty(catalog.Select(Function(t) t.TaskID).Intersect(system.Select(Function(t) t.TaskID)))
        Assert.All(model, Sub(t) Assert.Contains(catalog, Function(k) k.TaskID = t.TaskID))
        Dim roles As Role() = Nothing
        c.ListRoles(SecurityScopeEnum.System, roles)
        Assert.DoesNotContain(roles, Function(r) r.Name = "Viewer")

        ' A custom role built from the first catalog task. Switching its tasks to the model set
        ' makes it appear in Model scope, and DeleteRole removes it from every scope.
        c.CreateRole(Nothing, "Auditor", "Reads reports", {catalog(0)})
        Dim held As Task() = Nothing
        Dim description As String = Nothing
        c.GetRoleProperties("Auditor", held, description)
        Assert.Equal({catalog(0).Name}, held.Select(Function(t) t.Name).ToArray())
        c.SetRoleProperties(Nothing, "Auditor", "Reads models", model)
        c.GetRoleProperties("Auditor", held, description)
        Assert.Equal("Reads models", description)
        c.ListRoles(SecurityScopeEnum.Model, roles)
        Assert.Contains(roles, Function(r) r.Name = "Auditor")
        c.DeleteRole(Nothing, "Auditor")
        c.ListRoles(SecurityScopeEnum.All, roles)
        Assert.DoesNotContain(roles, Function(r) r.Name = "Auditor")
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub PoliciesAreInheritedUntilAnItemHasItsOwn(ByVal part As Integer)
        Dim c = Client(part)
        c.CreateFolder(Nothing, "F", "/", Nothing)
        c.CreateFolder(Nothing, "Child", "/F", Nothing)
        c.SetPolicies(Nothing, "/F", Grant("Readers", "Viewer"))
        Dim policies As Policy() = Nothing
        Dim inherited As Boolean
        ' Child has no policy of its own, so it inherits Readers from /F. Its permissions come
        ' from the Viewer role: View reports and then View models, in that order.
        c.GetPolicies("/F/Child", policies, inherited)
        Assert.True(inherited)
        Assert.Equal("Readers", policies.Single().GroupUserName)
        Dim permissions As String() = Nothing
        c.GetPermissions("/F/Child", permissions)
        Assert.Equal({"View reports", "View models"}, permissions)

        ' Giving Child its own policy ends inheritance and narrows its permissions to those of
        ' Model Reader. InheritParentSecurity then drops the item's own policy and restores the
        ' parent's.
        c.SetPolicies(Nothing, "/F/Child", Grant("Models", "Model Reader"))
        c.GetPolicies("/F/Child", policies, inherited)
        Assert.False(inherited)
        c.GetPermissions("/F/Child", permissions)
        Assert.Equal({"View models"}, permissions)
        c.InheritParentSecurity(Nothing, "/F/Child")
        c.GetPolicies("/F/Child", policies, inherited)
        Assert.True(inherited)
        Assert.Equal("Readers", policies.Single().GroupUserName)

        ' System policies are kept apart from item policies. System User grants only View system
        ' properties.
        c.SetSystemPolicies(Nothing, Grant("Users", "System User"))
        c.GetSystemPolicies(policies)
        Assert.Equal("Users", policies.Single().GroupUserName)
        c.GetSystemPermissions(permissions)
        Assert.Equal({"View system properties"}, permissions)

        Dim methods As String() = Nothing
        ' No method is listed as secure at first. Setting SecureConnectionLevel to 2 puts
        ' LogonUser on the list.
        c.ListSecureMethods(methods)
        Assert.Empty(methods)
        c.SetSystemProperties({New [Property] With {.Name = "SecureConnectionLevel", .Value = "2"}})
        c.ListSecureMethods(methods)
        Assert.Contains("LogonUser", methods)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ModelsAreReadFromTheirDefinition(ByVal part As Integer)
        Dim c = Model(Client(part))
        Dim warnings As Warning() = Nothing
        Dim definition As Byte() = Nothing
        ' Both the stored definition and the user model for a perspective come back as exactly the
        ' uploaded bytes.
        c.GetModelDefinition("/M", definition)
        Assert.Equal(Semantic, Text.Encoding.UTF8.GetString(definition))
        c.GetUserModel("/M", "Sales", definition)
        Assert.Equal(Semantic, Text.Encoding.UTF8.GetString(definition))

        Dim catalog As ModelCatalogItem() = Nothing
        c.ListModelPerspectives("/M", catalog)
        ' The catalog entry lists the perspective by ID and name, joined here as P1:Sales.
        Assert.Equal("P1:Sales", catalog.Single().Perspectives.Single().ID & ":" & catalog.Single().Perspectives.Single().Name)

        Dim found As ModelItem() = Nothing
        ' A Nothing parent with the recursive flag False lists only top-level entities and leaves
        ' ModelItems empty. A parent ID such as E1 lists that item's children. Passing True fills
        ' ModelItems, so Total sits under Customer, then Orders.
        c.ListModelItemChildren("/M", Nothing, False, found)
        Assert.Equal({"Customer", "Product"}, found.Select(Function(i) i.Name).ToArray())
        Assert.Equal(ModelItemTypeEnum.Entity, found(0).Type)
        Assert.Null(found(0).ModelItems)
        c.ListModelItemChildren("/M", "E1", False, found)
        Assert.Equal({"City", "Orders"}, found.Select(Function(i) i.Name).ToArray())
        c.ListModelItemChildren("/M", Nothing, True, found)
        Assert.Equal("Total", found(0).ModelItems(1).ModelItems.Single().Name)

        ' Replacing the definition replaces the whole item tree.
        c.SetModelDefinition(Nothing, "/M", Bytes("<SemanticModel><Entity ID=""X""><Name>Only</Name></Entity></SemanticModel>"), warnings)
        c.ListModelItemChildren("/M", Nothing, True, found)
        Assert.Equal("Only", found.Single().Name)

        c.CreateDataSource(Nothing, "Shop", "/", False, New DataSourceDefinition With {.Extension = "SQL"}, Nothing)
        ' The generated model exposes an item named Shop whose Extension child describes the data
        ' source's extension. After the source changes to OLEDB, RegenerateModel picks up the new
        ' value.
        c.GenerateModel(Nothing, "/Shop", "Generated", "/", Nothing, warnings)
        c.ListModelItemChildren("/Generated", "Shop", False, found)
        Assert.Equal("SQL", found.Single(Function(i) i.Name = "Extension").Description)
        c.SetDataSourceContents(Nothing, "/Shop", New DataSourceDefinition With {.Extension = "OLEDB"})
        c.RegenerateModel(Nothing, "/Generated", warnings)
        c.ListModelItemChildren("/Generated", "Shop", False, found)
        Assert.Equal("OLEDB", found.Single(Function(i) i.Name = "Extension").Description)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ModelItemsHaveTheirOwnPoliciesAndDrillthroughReports(ByVal part As Integer)
        Dim c = Model(Client(part))
        Dim policies As Policy() = Nothing
        Dim inherited As Boolean
        ' Item policies on E1 and E2 override the model's Readers policy.
        ' InheritModelItemParentSecurity returns E1 to the model's policy, and
        ' RemoveAllModelItemPolicies returns every item, so E2 is inherited again.
        c.SetPolicies(Nothing, "/M", Grant("Readers", "Viewer"))
        c.SetModelItemPolicies(Nothing, "/M", "E1", Grant("Models", "Model Reader"))
        c.SetModelItemPolicies(Nothing, "/M", "E2", Grant("Models", "Model Reader"))
        c.GetModelItemPolicies("/M", "E1", policies, inherited)
        Assert.Equal("Models", policies.Single().GroupUserName)
        Assert.False(inherited)
        Dim permissions As String() = Nothing
        c.GetModelItemPermissions("/M", "E1", permissions)
        Assert.Equal({"View models"}, permissions)

        c.InheritModelItemParentSecurity(Nothing, "/M", "E1")
        c.GetModelItemPolicies("/M", "E1", policies, inherited)
        Assert.Equal("Readers", policies.Single().GroupUserName)
        Assert.True(inherited)
        c.RemoveAllModelItemPolicies(Nothing, "/M")
        c.GetModelItemPolicies("/M", "E2", policies, inherited)
        Assert.True(inherited)

        Dim warnings As Warning() = Nothing
        c.CreateReport(Nothing, "Detail", "/", False, Bytes("<Report/>"), Nothing, warnings)
        ' Drillthrough reports are kept per model item: E1 gets /Detail and E2 stays empty. The
        ' target report has to exist, so /Detail is created first.
        c.SetModelDrillthroughReports(Nothing, "/M", "E1", {New ModelDrillthroughReport With {.Path = "/Detail", .Type = DrillthroughType.Detail}})
        Dim reports As ModelDrillthroughReport() = Nothing
        c.ListModelDrillthroughReports("/M", "E1", reports)
        Assert.Equal("/Detail", reports.Single().Path)
        c.ListModelDrillthroughReports("/M", "E2", reports)
        Assert.Empty(reports)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SecurityMistakesAnswerWithFaults(ByVal part As Integer)
        Dim c = Model(Client(part))
        Dim definition As Byte() = Nothing
        Assert.Contains("task", Assert.Throws(Of FaultException)(Sub() c.CreateRole(Nothing, "Bad", "", {New Task With {.TaskID = "none"}})).Message)
        Assert.Contains("role", Assert.Throws(Of FaultException)(Sub() c.SetPolicies(Nothing, "/M", Grant("Any", "Nobody"))).Message)
        Assert.Contains("perspective", Assert.Throws(Of FaultException)(Sub() c.GetUserModel("/M", "Missing", definition)).Message)
        Assert.Contains("does not exist", Assert.Throws(Of FaultException)(Sub() c.SetModelDrillthroughReports(Nothing, "/M", "E1",
            {New ModelDrillthroughReport With {.Path = "/Nowhere", .Type = DrillthroughType.List}})).Message)
    End Sub
End Class
#End If
