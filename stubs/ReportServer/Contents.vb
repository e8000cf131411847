' Part of the stand-in report server: contents, report settings, sign-in and system properties.
Partial Public Class ReportServer

    Public Function CreateReport(ByVal r As CreateReportRequest) As CreateReportResponse
        Xml(r.Definition)
        Touch(Add(r.Report, r.Parent, ItemTypeEnum.Report, r.Properties, r.Overwrite), r.Definition)
        Return New CreateReportResponse()
    End Function

    Public Function GetReportDefinition(ByVal r As GetReportDefinitionRequest) As GetReportDefinitionResponse
        Return New GetReportDefinitionResponse With {.Definition = Find(r.Report, ItemTypeEnum.Report).Content}
    End Function

    ' Replaces the definition of a report or model with well-formed XML.
    Private Sub Define(ByVal path As String, ByVal type As ItemTypeEnum, ByVal definition As Byte())
        Dim entry = Find(path, type)
        Xml(definition)
        Touch(entry, definition)
    End Sub

    Public Function SetReportDefinition(ByVal r As SetReportDefinitionRequest) As SetReportDefinitionResponse
        Define(r.Report, ItemTypeEnum.Report, r.Definition)
        Return New SetReportDefinitionResponse()
    End Function

    Public Function CreateResource(ByVal r As CreateResourceRequest) As CreateResourceResponse
        Dim entry = Add(r.Resource, r.Parent, ItemTypeEnum.Resource, r.Properties, r.Overwrite)
        Touch(entry, r.Contents)
        entry.Info.MimeType = r.MimeType
        Return New CreateResourceResponse()
    End Function

    Public Function GetResourceContents(ByVal r As GetResourceContentsRequest) As GetResourceContentsResponse
        Dim entry = Find(r.Resource, ItemTypeEnum.Resource)
        Return New GetResourceContentsResponse With {.Contents = entry.Content, .MimeType = entry.Info.MimeType}
    End Function

    Public Function SetResourceContents(ByVal r As SetResourceContentsRequest) As SetResourceContentsResponse
        Dim entry = Find(r.Resource, ItemTypeEnum.Resource)
        Touch(entry, r.Contents)
        entry.Info.MimeType = r.MimeType
        Return New SetResourceContentsResponse()
    End Function

    Public Function CreateDataSource(ByVal r As CreateDataSourceRequest) As CreateDataSourceResponse
        Add(r.DataSource, r.Parent, ItemTypeEnum.DataSource, r.Properties, r.Overwrite).Definition = r.Definition
        Return New CreateDataSourceResponse()
    End Function

    Public Function GetDataSourceContents(ByVal r As GetDataSourceContentsRequest) As GetDataSourceContentsResponse
        Return New GetDataSourceContentsResponse With {.Definition = Find(r.DataSource, ItemTypeEnum.DataSource).Definition}
    End Function

    Public Function SetDataSourceContents(ByVal r As SetDataSourceContentsRequest) As SetDataSourceContentsResponse
        Dim entry = Find(r.DataSource, ItemTypeEnum.DataSource)
        entry.Definition = r.Definition
        Touch(entry, Nothing)
        Return New SetDataSourceContentsResponse()
    End Function

    Private Sub Enable(ByVal dataSource As String, ByVal enabled As Boolean)
        Dim entry = Find(dataSource, ItemTypeEnum.DataSource)
        If entry.Definition Is Nothing Then entry.Definition = New DataSourceDefinition()
        entry.Definition.Enabled = enabled
        entry.Definition.EnabledSpecified = True
        Touch(entry, Nothing)
    End Sub

    Public Function EnableDataSource(ByVal r As EnableDataSourceRequest) As EnableDataSourceResponse
        Enable(r.DataSource, True)
        Return New EnableDataSourceResponse()
    End Function

    Public Function DisableDataSource(ByVal r As DisableDataSourceRequest) As DisableDataSourceResponse
        Enable(r.DataSource, False)
        Return New DisableDataSourceResponse()
    End Function

    Public Function CreateLinkedReport(ByVal r As CreateLinkedReportRequest) As CreateLinkedReportResponse
        Find(r.Link, ItemTypeEnum.Report)
        Add(r.Report, r.Parent, ItemTypeEnum.LinkedReport, r.Properties).Link = r.Link
        Return New CreateLinkedReportResponse()
    End Function

    Public Function GetReportLink(ByVal r As GetReportLinkRequest) As GetReportLinkResponse
        Return New GetReportLinkResponse With {.Link = Find(r.Report, ItemTypeEnum.LinkedReport).Link}
    End Function

    Public Function SetReportLink(ByVal r As SetReportLinkRequest) As SetReportLinkResponse
        Dim entry = Find(r.Report, ItemTypeEnum.LinkedReport)
        Find(r.Link, ItemTypeEnum.Report)
        entry.Link = r.Link
        Touch(entry, Nothing)
        Return New SetReportLinkResponse()
    End Function

    Public Function GetRenderResource(ByVal r As GetRenderResourceRequest) As GetRenderResourceResponse
        If Not extensions.Any(Function(e) e.ExtensionType = ExtensionTypeEnum.Render AndAlso String.Equals(e.Name, r.Format, StringComparison.OrdinalIgnoreCase)) Then
            Throw Fault("'" & r.Format & "' is not a render extension.")
        End If
        ' Returns only a plain-text string built from the format and device info, unlike the real
        ' service, which returns the render extension's actual resource bytes and MIME type.
        Return New GetRenderResourceResponse With {.Result = Text.Encoding.UTF8.GetBytes(r.Format & " resource" & If(String.IsNullOrEmpty(r.DeviceInfo), "", " for " & r.DeviceInfo)), .MimeType = "text/plain"}
    End Function

    ' ---- Report settings ----

    ' A deep copy through the XML serializer, so that changes to what is answered leave the stored value alone.
    Private Shared Function Copy(Of T)(ByVal value As T) As T
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(T))
        Using stream As New IO.MemoryStream()
            serializer.Serialize(stream, value)
            stream.Position = 0
            Return CType(serializer.Deserialize(stream), T)
        End Using
    End Function

    Public Function SetReportParameters(ByVal r As SetReportParametersRequest) As SetReportParametersResponse
        Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport).Parameters = r.Parameters
        Return New SetReportParametersResponse()
    End Function

    Public Function GetReportParameters(ByVal r As GetReportParametersRequest) As GetReportParametersResponse
        Dim parameters = Copy(If(Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport).Parameters, {}))
        For Each p In parameters
            Dim given = If(r.Values, {}).Where(Function(v) v.Name = p.Name).Select(Function(v) v.Value).ToArray()
            If given.Length > 0 Then p.DefaultValues = given
            ' The state comes only from whether default or given values exist; ForRendering and
            ' credentials are ignored, unlike the real service, which can also evaluate parameters
            ' by running their queries.
            p.State = If(p.DefaultValues Is Nothing OrElse p.DefaultValues.Length = 0, ParameterStateEnum.MissingValidValue, ParameterStateEnum.HasValidValue)
            p.StateSpecified = True
        Next
        Return New GetReportParametersResponse With {.Parameters = parameters}
    End Function

    Public Function SetItemDataSources(ByVal r As SetItemDataSourcesRequest) As SetItemDataSourcesResponse
        Dim entry = Find(r.Item, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport, ItemTypeEnum.Model)
        For Each d In If(r.DataSources, {})
            If String.IsNullOrEmpty(d.Name) Then Throw Fault("A data source name is required.")
            entry.DataSources.RemoveAll(Function(o) String.Equals(o.Name, d.Name, StringComparison.OrdinalIgnoreCase))
            entry.DataSources.Add(d)
        Next
        Return New SetItemDataSourcesResponse()
    End Function

    Public Function GetItemDataSources(ByVal r As GetItemDataSourcesRequest) As GetItemDataSourcesResponse
        Return New GetItemDataSourcesResponse With {.DataSources = Find(r.Item).DataSources.ToArray()}
    End Function

    ' The definition of a data source: its own, or that of the shared data source it refers to.
    Private Function Resolve(ByVal dataSource As DataSource) As DataSourceDefinition
        If TypeOf dataSource.Item Is DataSourceReference Then Return Find(CType(dataSource.Item, DataSourceReference).Reference, ItemTypeEnum.DataSource).Definition
        Return TryCast(dataSource.Item, DataSourceDefinition)
    End Function

    Public Function GetItemDataSourcePrompts(ByVal r As GetItemDataSourcePromptsRequest) As GetItemDataSourcePromptsResponse
        Dim entry = Find(r.Item)
        Dim prompts = entry.DataSources.Where(Function(d) Resolve(d) IsNot Nothing AndAlso Resolve(d).CredentialRetrieval = CredentialRetrievalEnum.Prompt).
            Select(Function(d) New DataSourcePrompt With {.Name = d.Name, .DataSourceID = entry.Info.ID & "/" & d.Name, .Prompt = Resolve(d).Prompt})
        Return New GetItemDataSourcePromptsResponse With {.DataSourcePrompts = prompts.ToArray()}
    End Function

    ' Fields from the SELECT list of the command text (an AS alias names the field), parameters from its @names.
    Public Function PrepareQuery(ByVal r As PrepareQueryRequest) As PrepareQueryResponse
        Dim command = If(r.DataSet Is Nothing OrElse r.DataSet.Query Is Nothing, Nothing, r.DataSet.Query.CommandText)
        If String.IsNullOrWhiteSpace(command) Then Throw Fault("The query has no command text.")
        ' Fields are found only by matching patterns in the SELECT text, and the data source is
        ' never contacted, unlike the real service, which prepares the query through the data
        ' source's extension.
        Dim list = Regex.Match(command, "^\s*SELECT\s+(?:DISTINCT\s+|TOP\s+\d+\s+)?(.*?)(?:\s+FROM\s|$)", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value
        Dim fields As New List(Of Field)
        For Each column In Regex.Split(list, ",(?![^(]*\))")
            Dim name = Regex.Match(column.Trim(), "(?:\s+AS\s+)?\[?(\w+)\]?$", RegexOptions.IgnoreCase).Groups(1).Value
            If name <> "" Then fields.Add(New Field With {.Name = name, .[Alias] = name})
        Next
        Dim settings = Copy(r.DataSet)
        Dim before = If(settings.Fields, {}).Select(Function(f) f.Name).ToArray()
        settings.Fields = fields.ToArray()
        Return New PrepareQueryResponse With {.DataSettings = settings, .Changed = Not before.SequenceEqual(fields.Select(Function(f) f.Name)),
            .ParameterNames = Regex.Matches(command, "@(\w+)").Cast(Of Match).Select(Function(m) m.Groups(1).Value).Distinct().ToArray()}
    End Function

    ' ---- Sign-in and system properties ----

    Public Function LogonUser(ByVal r As LogonUserRequest) As LogonUserResponse
        ' Any non-empty user name and password is accepted, and the password is never checked,
        ' unlike the real service, which authenticates the credentials and fails on a wrong pair.
        If String.IsNullOrEmpty(r.userName) OrElse String.IsNullOrEmpty(r.password) Then Throw Fault("A user name and password are required.")
        user = r.userName
        Return New LogonUserResponse()
    End Function

    Public Function Logoff(ByVal r As LogoffRequest) As LogoffResponse
        user = Environment.UserName
        Return New LogoffResponse()
    End Function

    Public Function GetSystemProperties(ByVal r As GetSystemPropertiesRequest) As GetSystemPropertiesResponse
        Dim names = If(r.Properties Is Nothing OrElse r.Properties.Length = 0, systemProperties.Keys.ToArray(), r.Properties.Select(Function(p) p.Name).Where(AddressOf systemProperties.ContainsKey).ToArray())
        Return New GetSystemPropertiesResponse With {.Values = names.Select(Function(n) New [Property] With {.Name = n, .Value = systemProperties(n)}).ToArray()}
    End Function

    Public Function SetSystemProperties(ByVal r As SetSystemPropertiesRequest) As SetSystemPropertiesResponse
        For Each p In If(r.Properties, {})
            If String.IsNullOrEmpty(p.Name) Then Throw Fault("A property name is required.")
            systemProperties(p.Name) = p.Value
        Next
        Return New SetSystemPropertiesResponse()
    End Function
End Class
