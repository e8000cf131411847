' Part of the stand-in report server: roles and tasks, policies and permissions, secure methods,
' report models, model item security and drillthrough reports.
Partial Public Class ReportServer

    Private Function InScope(ByVal t As SecurityTask, ByVal scope As SecurityScopeEnum) As Boolean
        If scope = SecurityScopeEnum.All Then Return True
        If scope = SecurityScopeEnum.Model Then Return t.Task.Name.EndsWith("models")
        Return t.Scope = scope
    End Function

    Public Function ListTasks(ByVal r As ListTasksRequest) As ListTasksResponse
        Return New ListTasksResponse With {.Tasks = tasks.Where(Function(t) InScope(t, r.SecurityScope)).Select(Function(t) t.Task).ToArray()}
    End Function

    Public Function ListRoles(ByVal r As ListRolesRequest) As ListRolesResponse
        Return New ListRolesResponse With {.Roles = roles.Values.Where(Function(e) e.Tasks.Any(Function(held) tasks.Any(Function(t) t.Task.TaskID = held.TaskID AndAlso InScope(t, r.SecurityScope)))).Select(Function(e) e.Role).ToArray()}
    End Function

    Private Function Known(ByVal given As Task()) As Task()
        Dim found As New List(Of Task)
        For Each g In If(given, {})
            Dim held = tasks.FirstOrDefault(Function(t) t.Task.TaskID = g.TaskID)
            If held Is Nothing Then Throw Fault("The task '" & g.TaskID & "' does not exist.")
            found.Add(held.Task)
        Next
        Return found.ToArray()
    End Function

    Private Function Role(ByVal name As String) As RoleEntry
        If name Is Nothing OrElse Not roles.ContainsKey(name) Then Throw Fault("The role '" & name & "' does not exist.")
        Return roles(name)
    End Function

    Public Function CreateRole(ByVal r As CreateRoleRequest) As CreateRoleResponse
        If String.IsNullOrEmpty(r.Name) Then Throw Fault("A name is required.")
        If roles.ContainsKey(r.Name) Then Throw Fault("The name '" & r.Name & "' is already taken.")
        roles(r.Name) = New RoleEntry With {.Role = New Role With {.Name = r.Name, .Description = r.Description}, .Tasks = Known(r.Tasks)}
        Return New CreateRoleResponse()
    End Function

    Public Function DeleteRole(ByVal r As DeleteRoleRequest) As DeleteRoleResponse
        roles.Remove(Role(r.Name).Role.Name)
        Return New DeleteRoleResponse()
    End Function

    Public Function GetRoleProperties(ByVal r As GetRolePropertiesRequest) As GetRolePropertiesResponse
        Dim e = Role(r.Name)
        Return New GetRolePropertiesResponse With {.Tasks = e.Tasks, .Description = e.Role.Description}
    End Function

    Public Function SetRoleProperties(ByVal r As SetRolePropertiesRequest) As SetRolePropertiesResponse
        Dim e = Role(r.Name)
        e.Tasks = Known(r.Tasks)
        e.Role.Description = r.Description
        Return New SetRolePropertiesResponse()
    End Function

    ' ---- Policies and permissions ----

    Private Function Valid(ByVal policies As Policy()) As Policy()
        For Each p In If(policies, {})
            For Each held In If(p.Roles, {})
                Role(held.Name)
            Next
        Next
        Return If(policies, {})
    End Function

    ' The policies of the item, or of the nearest folder above it that has its own.
    Private Function Effective(ByVal path As String) As Policy()
        Dim e = Find(path)
        While e.Policies Is Nothing
            e = items(ParentOf(e.Info.Path))
        End While
        Return e.Policies
    End Function

    ''' <summary>
    ''' Joins the task names of every role named in any of the given policies, whoever is calling.
    ''' The reporting service's own GetPermissions and GetModelItemPermissions answer only for the
    ''' user making the call, so results from this stub can be wider.
    ''' </summary>
    Private Function Permissions(ByVal policies As Policy()) As String()
        Return policies.SelectMany(Function(p) If(p.Roles, {})).Where(Function(held) roles.ContainsKey(held.Name)).
            SelectMany(Function(held) roles(held.Name).Tasks).Select(Function(t) t.Name).Distinct().ToArray()
    End Function

    Public Function GetSystemPolicies(ByVal r As GetSystemPoliciesRequest) As GetSystemPoliciesResponse
        Return New GetSystemPoliciesResponse With {.Policies = systemPolicies}
    End Function

    Public Function SetSystemPolicies(ByVal r As SetSystemPoliciesRequest) As SetSystemPoliciesResponse
        systemPolicies = Valid(r.Policies)
        Return New SetSystemPoliciesResponse()
    End Function

    Public Function GetPolicies(ByVal r As GetPoliciesRequest) As GetPoliciesResponse
        Return New GetPoliciesResponse With {.Policies = Effective(r.Item), .InheritParent = Find(r.Item).Policies Is Nothing}
    End Function

    Public Function SetPolicies(ByVal r As SetPoliciesRequest) As SetPoliciesResponse
        Find(r.Item).Policies = Valid(r.Policies)
        Return New SetPoliciesResponse()
    End Function

    Public Function InheritParentSecurity(ByVal r As InheritParentSecurityRequest) As InheritParentSecurityResponse
        Dim entry = Find(r.Item)
        If entry.Info.Path = "/" Then Throw Fault("The root folder has no parent.")
        entry.Policies = Nothing
        Return New InheritParentSecurityResponse()
    End Function

    Public Function GetSystemPermissions(ByVal r As GetSystemPermissionsRequest) As GetSystemPermissionsResponse
        Return New GetSystemPermissionsResponse With {.Permissions = Permissions(systemPolicies)}
    End Function

    Public Function GetPermissions(ByVal r As GetPermissionsRequest) As GetPermissionsResponse
        Return New GetPermissionsResponse With {.Permissions = Permissions(Effective(r.Item))}
    End Function

    Public Function ListSecureMethods(ByVal r As ListSecureMethodsRequest) As ListSecureMethodsResponse
        Return New ListSecureMethodsResponse With {.ListSecureMethodsResult = If(CInt(systemProperties("SecureConnectionLevel")) > 0, secureMethods, {})}
    End Function

    ' ---- Models ----

    ' A model item is an element below the root with an ID attribute and a Name child; a Perspective is not one.
    Private Shared Function IsItem(ByVal e As XElement) As Boolean
        Return e.Parent IsNot Nothing AndAlso e.Attribute("ID") IsNot Nothing AndAlso e.Name.LocalName <> "Perspective" AndAlso Child(e, "Name") IsNot Nothing
    End Function

    Private Shared Function Child(ByVal e As XElement, ByVal name As String) As String
        Dim found = e.Elements().FirstOrDefault(Function(c) c.Name.LocalName = name)
        Return If(found Is Nothing, Nothing, found.Value)
    End Function

    Private Function ModelItem(ByVal model As String, ByVal id As String) As XElement
        Dim found = Xml(Find(model, ItemTypeEnum.Model).Content).Descendants().FirstOrDefault(Function(e) IsItem(e) AndAlso e.Attribute("ID").Value = id)
        If found Is Nothing Then Throw Fault("The model item '" & id & "' does not exist in '" & model & "'.")
        Return found
    End Function

    ' The items whose nearest enclosing item is parent (Nothing: the top level), with their own children when recursive.
    Private Shared Function Children(ByVal scope As XElement, ByVal parent As XElement, ByVal recursive As Boolean) As ModelItem()
        Return scope.Descendants().Where(Function(e) IsItem(e) AndAlso e.Ancestors().FirstOrDefault(AddressOf IsItem) Is parent).Select(Function(e)
            Dim type As ModelItemTypeEnum
            If Not [Enum].TryParse(e.Name.LocalName, type) Then type = ModelItemTypeEnum.Model
            Return New ModelItem With {.ID = e.Attribute("ID").Value, .Name = Child(e, "Name"), .Description = Child(e, "Description"), .Type = type,
                .ModelItems = If(recursive, Children(e, e, True), Nothing)}
        End Function).ToArray()
    End Function

    Public Function CreateModel(ByVal r As CreateModelRequest) As CreateModelResponse
        Xml(r.Definition)
        Touch(Add(r.Model, r.Parent, ItemTypeEnum.Model, r.Properties), r.Definition)
        Return New CreateModelResponse()
    End Function

    Public Function GetModelDefinition(ByVal r As GetModelDefinitionRequest) As GetModelDefinitionResponse
        Return New GetModelDefinitionResponse With {.Definition = Find(r.Model, ItemTypeEnum.Model).Content}
    End Function

    Public Function SetModelDefinition(ByVal r As SetModelDefinitionRequest) As SetModelDefinitionResponse
        Define(r.Model, ItemTypeEnum.Model, r.Definition)
        Return New SetModelDefinitionResponse()
    End Function

    Public Function ListModelPerspectives(ByVal r As ListModelPerspectivesRequest) As ListModelPerspectivesResponse
        Dim entry = Find(r.Model, ItemTypeEnum.Model)
        Dim perspectives = Xml(entry.Content).Descendants().Where(Function(e) e.Name.LocalName = "Perspective").
            Select(Function(e) New ModelPerspective With {.ID = CStr(e.Attribute("ID")), .Name = Child(e, "Name"), .Description = Child(e, "Description")})
        Return New ListModelPerspectivesResponse With {.ModelCatalogItems = {New ModelCatalogItem With {.Model = entry.Info.Path, .Description = entry.Info.Description, .Perspectives = perspectives.ToArray()}}}
    End Function

    ''' <summary>
    ''' Once the perspective is found, this gives back the whole stored definition. The real
    ''' GetUserModel trims the model to the perspective and to the caller's model item security, and
    ''' this stub does neither.
    ''' </summary>
    Public Function GetUserModel(ByVal r As GetUserModelRequest) As GetUserModelResponse
        Dim entry = Find(r.Model, ItemTypeEnum.Model)
        If Not String.IsNullOrEmpty(r.Perspective) AndAlso Not Xml(entry.Content).Descendants().Any(Function(e) e.Name.LocalName = "Perspective" AndAlso
                (CStr(e.Attribute("ID")) = r.Perspective OrElse Child(e, "Name") = r.Perspective)) Then
            Throw Fault("The perspective '" & r.Perspective & "' does not exist in '" & r.Model & "'.")
        End If
        Return New GetUserModelResponse With {.Definition = entry.Content}
    End Function

    Public Function ListModelItemChildren(ByVal r As ListModelItemChildrenRequest) As ListModelItemChildrenResponse
        Dim parent = If(r.ModelItemID Is Nothing, Nothing, ModelItem(r.Model, r.ModelItemID))
        Dim scope = If(parent, Xml(Find(r.Model, ItemTypeEnum.Model).Content).Root)
        Return New ListModelItemChildrenResponse With {.ModelItems = Children(scope, parent, r.Recursive)}
    End Function

    ' A small model of the data source: one entity with its extension and connection as attributes.
    Private Shared Function Generated(ByVal source As Entry) As Byte()
        Dim definition = If(source.Definition, New DataSourceDefinition())
        Dim name = source.Info.Name
        Dim model = <SemanticModel>
                        <Description>Generated from <%= source.Info.Path %></Description>
                        <Entity ID=<%= name %>>
                            <Name><%= name %></Name>
                            <Attribute ID=<%= name & ".Extension" %>><Name>Extension</Name><Description><%= definition.Extension %></Description></Attribute>
                            <Attribute ID=<%= name & ".ConnectString" %>><Name>ConnectString</Name><Description><%= definition.ConnectString %></Description></Attribute>
                        </Entity>
                        <Perspective ID=<%= name & ".All" %>><Name>All</Name></Perspective>
                    </SemanticModel>
        Return Text.Encoding.UTF8.GetBytes(model.ToString())
    End Function

    Public Function GenerateModel(ByVal r As GenerateModelRequest) As GenerateModelResponse
        Dim source = Find(r.DataSource, ItemTypeEnum.DataSource)
        Dim entry = Add(r.Model, r.Parent, ItemTypeEnum.Model, r.Properties)
        entry.Link = source.Info.Path
        Touch(entry, Generated(source))
        Return New GenerateModelResponse()
    End Function

    Public Function RegenerateModel(ByVal r As RegenerateModelRequest) As RegenerateModelResponse
        Dim entry = Find(r.Model, ItemTypeEnum.Model)
        If entry.Link Is Nothing Then Throw Fault("The model '" & r.Model & "' was not generated from a data source.")
        Touch(entry, Generated(Find(entry.Link, ItemTypeEnum.DataSource)))
        Return New RegenerateModelResponse()
    End Function

    ' ---- Model item security and drillthrough ----

    Public Function GetModelItemPolicies(ByVal r As GetModelItemPoliciesRequest) As GetModelItemPoliciesResponse
        ModelItem(r.Model, r.ModelItemID)
        Dim own As Policy() = Nothing
        Dim inherited = Not Find(r.Model).ModelPolicies.TryGetValue(r.ModelItemID, own)
        Return New GetModelItemPoliciesResponse With {.Policies = If(own, Effective(r.Model)), .InheritParent = inherited}
    End Function

    Public Function SetModelItemPolicies(ByVal r As SetModelItemPoliciesRequest) As SetModelItemPoliciesResponse
        ModelItem(r.Model, r.ModelItemID)
        Find(r.Model).ModelPolicies(r.ModelItemID) = Valid(r.Policies)
        Return New SetModelItemPoliciesResponse()
    End Function

    Public Function InheritModelItemParentSecurity(ByVal r As InheritModelItemParentSecurityRequest) As InheritModelItemParentSecurityResponse
        ModelItem(r.Model, r.ModelItemID)
        Find(r.Model).ModelPolicies.Remove(r.ModelItemID)
        Return New InheritModelItemParentSecurityResponse()
    End Function

    Public Function RemoveAllModelItemPolicies(ByVal r As RemoveAllModelItemPoliciesRequest) As RemoveAllModelItemPoliciesResponse
        Find(r.Model, ItemTypeEnum.Model).ModelPolicies.Clear()
        Return New RemoveAllModelItemPoliciesResponse()
    End Function

    Public Function GetModelItemPermissions(ByVal r As GetModelItemPermissionsRequest) As GetModelItemPermissionsResponse
        Return New GetModelItemPermissionsResponse With {.Permissions = Permissions(GetModelItemPolicies(New GetModelItemPoliciesRequest(r.Model, r.ModelItemID)).Policies)}
    End Function

    Public Function SetModelDrillthroughReports(ByVal r As SetModelDrillthroughReportsRequest) As SetModelDrillthroughReportsResponse
        ModelItem(r.Model, r.ModelItemID)
        For Each report In If(r.Reports, {})
            Find(report.Path, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Next
        Find(r.Model).Drillthrough(r.ModelItemID) = If(r.Reports, {})
        Return New SetModelDrillthroughReportsResponse()
    End Function

    Public Function ListModelDrillthroughReports(ByVal r As ListModelDrillthroughReportsRequest) As ListModelDrillthroughReportsResponse
        ModelItem(r.Model, r.ModelItemID)
        Dim reports As ModelDrillthroughReport() = Nothing
        Find(r.Model).Drillthrough.TryGetValue(r.ModelItemID, reports)
        Return New ListModelDrillthroughReportsResponse With {.Reports = If(reports, {})}
    End Function
End Class
