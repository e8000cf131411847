' Part of the stand-in report server: execution, cache and history options, snapshots and jobs,
' schedules, subscriptions, extensions and events.
Partial Public Class ReportServer

    Private Function Checked(ByVal item As ScheduleDefinitionOrReference) As ScheduleDefinitionOrReference
        If TypeOf item Is ScheduleReference Then Schedule(CType(item, ScheduleReference).ScheduleID)
        Return If(item, New NoSchedule())
    End Function

    Public Function SetExecutionOptions(ByVal r As SetExecutionOptionsRequest) As SetExecutionOptionsResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        ' No data source credentials are checked here, unlike a real report server, which refuses
        ' snapshot execution for a report whose data sources do not store their credentials.
        entry.ExecutionSchedule = Checked(r.Item)
        entry.Execution = r.ExecutionSetting
        Return New SetExecutionOptionsResponse()
    End Function

    Public Function GetExecutionOptions(ByVal r As GetExecutionOptionsRequest) As GetExecutionOptionsResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New GetExecutionOptionsResponse With {.ExecutionSetting = entry.Execution, .Item = entry.ExecutionSchedule}
    End Function

    Public Function SetCacheOptions(ByVal r As SetCacheOptionsRequest) As SetCacheOptionsResponse
        ' As with execution options, caching is accepted without the check a real report server
        ' makes that the report's data source credentials are stored.
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        If TypeOf r.Item Is ScheduleExpiration Then Checked(TryCast(CType(r.Item, ScheduleExpiration).Item, ScheduleReference))
        entry.CacheReport = r.CacheReport
        entry.Expiration = r.Item
        Return New SetCacheOptionsResponse()
    End Function

    Public Function GetCacheOptions(ByVal r As GetCacheOptionsRequest) As GetCacheOptionsResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New GetCacheOptionsResponse With {.CacheReport = entry.CacheReport, .Item = entry.Expiration}
    End Function

    Public Function FlushCache(ByVal r As FlushCacheRequest) As FlushCacheResponse
        ' Only the report's existence is checked, since nothing is cached here. On a real report
        ' server this call discards the report's cached copies.
        Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New FlushCacheResponse()
    End Function

    Public Function SetReportHistoryOptions(ByVal r As SetReportHistoryOptionsRequest) As SetReportHistoryOptionsResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        entry.HistorySchedule = Checked(r.Item)
        entry.ManualSnapshots = r.EnableManualSnapshotCreation
        entry.KeepSnapshots = r.KeepExecutionSnapshots
        Return New SetReportHistoryOptionsResponse()
    End Function

    Public Function GetReportHistoryOptions(ByVal r As GetReportHistoryOptionsRequest) As GetReportHistoryOptionsResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New GetReportHistoryOptionsResponse With {.EnableManualSnapshotCreation = entry.ManualSnapshots, .KeepExecutionSnapshots = entry.KeepSnapshots, .Item = entry.HistorySchedule}
    End Function

    Public Function SetReportHistoryLimit(ByVal r As SetReportHistoryLimitRequest) As SetReportHistoryLimitResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        entry.UseSystemLimit = r.UseSystem
        entry.HistoryLimit = r.HistoryLimit
        Return New SetReportHistoryLimitResponse()
    End Function

    Private Function SystemLimit() As Integer
        Return CInt(systemProperties("SystemSnapshotLimit"))
    End Function

    Public Function GetReportHistoryLimit(ByVal r As GetReportHistoryLimitRequest) As GetReportHistoryLimitResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New GetReportHistoryLimitResponse With {.HistoryLimit = If(entry.UseSystemLimit, SystemLimit(), entry.HistoryLimit), .IsSystem = entry.UseSystemLimit, .SystemLimit = SystemLimit()}
    End Function

    ' ---- Snapshots and jobs ----

    Private Sub AddJob(ByVal entry As Entry, ByVal action As JobActionEnum)
        ' Jobs are added with status New and are never advanced or finished, so they stay listed
        ' until cancelled. On a real report server, jobs run and leave the list when they
        ' complete.
        jobs.Add(New Job With {.JobID = Guid.NewGuid().ToString(), .Name = entry.Info.Name, .Path = entry.Info.Path, .Action = action,
            .Description = action.ToString() & " of " & entry.Info.Path, .Machine = Environment.MachineName, .User = user,
            .StartDateTime = Date.Now, .Status = JobStatusEnum.[New], .Type = JobTypeEnum.User})
    End Sub

    Public Function UpdateReportExecutionSnapshot(ByVal r As UpdateReportExecutionSnapshotRequest) As UpdateReportExecutionSnapshotResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        If entry.Execution <> ExecutionSettingEnum.Snapshot Then Throw Fault("The report '" & r.Report & "' does not run from a snapshot.")
        entry.Info.ExecutionDate = Date.Now
        entry.Info.ExecutionDateSpecified = True
        AddJob(entry, JobActionEnum.SnapshotCreation)
        Return New UpdateReportExecutionSnapshotResponse()
    End Function

    Public Function CreateReportHistorySnapshot(ByVal r As CreateReportHistorySnapshotRequest) As CreateReportHistorySnapshotResponse
        Dim entry = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        If Not entry.ManualSnapshots Then Throw Fault("Manual snapshots of the report '" & r.Report & "' are turned off.")
        Dim snapshot As New ReportHistorySnapshot With {.HistoryID = Guid.NewGuid().ToString(), .CreationDate = Date.Now, .Size = If(entry.Content, {}).Length}
        entry.History.Add(snapshot)
        Dim limit = If(entry.UseSystemLimit, SystemLimit(), entry.HistoryLimit)
        If limit >= 0 AndAlso entry.History.Count > limit Then entry.History.RemoveRange(0, entry.History.Count - limit)
        AddJob(entry, JobActionEnum.ReportHistoryCreation)
        Return New CreateReportHistorySnapshotResponse With {.HistoryID = snapshot.HistoryID}
    End Function

    Public Function ListReportHistory(ByVal r As ListReportHistoryRequest) As ListReportHistoryResponse
        Return New ListReportHistoryResponse With {.ReportHistory = Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport).History.ToArray()}
    End Function

    Public Function DeleteReportHistorySnapshot(ByVal r As DeleteReportHistorySnapshotRequest) As DeleteReportHistorySnapshotResponse
        If Find(r.Report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport).History.RemoveAll(Function(s) s.HistoryID = r.HistoryID) = 0 Then
            Throw Fault("The snapshot '" & r.HistoryID & "' does not exist.")
        End If
        Return New DeleteReportHistorySnapshotResponse()
    End Function

    Public Function ListJobs(ByVal r As ListJobsRequest) As ListJobsResponse
        ' This returns every job ever added and not cancelled, because nothing here completes a
        ' job.
        Return New ListJobsResponse With {.Jobs = jobs.ToArray()}
    End Function

    Public Function CancelJob(ByVal r As CancelJobRequest) As CancelJobResponse
        ' Cancelling only removes the job from the list, because nothing is running behind it.
        Return New CancelJobResponse With {.CancelJobResult = jobs.RemoveAll(Function(j) j.JobID = r.JobID) > 0}
    End Function

    ' ---- Schedules ----

    Private Function Schedule(ByVal id As String) As Schedule
        If id Is Nothing OrElse Not schedules.ContainsKey(id) Then Throw Fault("The schedule '" & id & "' does not exist.")
        Return schedules(id)
    End Function

    Private Shared Function Refers(ByVal item As Object, ByVal id As String) As Boolean
        Return TypeOf item Is ScheduleReference AndAlso CType(item, ScheduleReference).ScheduleID = id
    End Function

    ' The reports whose execution, cache or history options or subscriptions refer to the schedule.
    Private Function ScheduledReports(ByVal id As String) As CatalogItem()
        Return items.Values.Where(Function(e) Refers(e.ExecutionSchedule, id) OrElse Refers(e.HistorySchedule, id) OrElse
            (TypeOf e.Expiration Is ScheduleExpiration AndAlso Refers(CType(e.Expiration, ScheduleExpiration).Item, id)) OrElse
            subscriptions.Values.Any(Function(s) s.Info.Path = e.Info.Path AndAlso s.MatchData = id)).Select(Function(e) e.Info).ToArray()
    End Function

    Private Function Answered(ByVal s As Schedule) As Schedule
        s.ReferencesPresent = ScheduledReports(s.ScheduleID).Length > 0
        Return s
    End Function

    Public Function CreateSchedule(ByVal r As CreateScheduleRequest) As CreateScheduleResponse
        If String.IsNullOrEmpty(r.Name) Then Throw Fault("A name is required.")
        If schedules.Values.Any(Function(s) String.Equals(s.Name, r.Name, StringComparison.OrdinalIgnoreCase)) Then Throw Fault("The name '" & r.Name & "' is already taken.")
        Dim created As New Schedule With {.ScheduleID = Guid.NewGuid().ToString(), .Name = r.Name, .Definition = r.ScheduleDefinition, .Creator = user, .State = ScheduleStateEnum.Ready}
        schedules(created.ScheduleID) = created
        Return New CreateScheduleResponse With {.ScheduleID = created.ScheduleID}
    End Function

    Public Function DeleteSchedule(ByVal r As DeleteScheduleRequest) As DeleteScheduleResponse
        schedules.Remove(Schedule(r.ScheduleID).ScheduleID)
        Return New DeleteScheduleResponse()
    End Function

    Public Function SetScheduleProperties(ByVal r As SetSchedulePropertiesRequest) As SetSchedulePropertiesResponse
        Dim s = Schedule(r.ScheduleID)
        If String.IsNullOrEmpty(r.Name) Then Throw Fault("A name is required.")
        s.Name = r.Name
        s.Definition = r.ScheduleDefinition
        Return New SetSchedulePropertiesResponse()
    End Function

    Public Function GetScheduleProperties(ByVal r As GetSchedulePropertiesRequest) As GetSchedulePropertiesResponse
        Return New GetSchedulePropertiesResponse With {.Schedule = Answered(Schedule(r.ScheduleID))}
    End Function

    Public Function ListSchedules(ByVal r As ListSchedulesRequest) As ListSchedulesResponse
        Return New ListSchedulesResponse With {.Schedules = schedules.Values.Select(AddressOf Answered).ToArray()}
    End Function

    Public Function ListScheduledReports(ByVal r As ListScheduledReportsRequest) As ListScheduledReportsResponse
        Return New ListScheduledReportsResponse With {.Reports = ScheduledReports(Schedule(r.ScheduleID).ScheduleID)}
    End Function

    Public Function PauseSchedule(ByVal r As PauseScheduleRequest) As PauseScheduleResponse
        Schedule(r.ScheduleID).State = ScheduleStateEnum.Paused
        Return New PauseScheduleResponse()
    End Function

    Public Function ResumeSchedule(ByVal r As ResumeScheduleRequest) As ResumeScheduleResponse
        Schedule(r.ScheduleID).State = ScheduleStateEnum.Ready
        Return New ResumeScheduleResponse()
    End Function

    ' ---- Subscriptions ----

    Private Function Subscription(ByVal id As String) As Kept
        If id Is Nothing OrElse Not subscriptions.ContainsKey(id) Then Throw Fault("The subscription '" & id & "' does not exist.")
        Return subscriptions(id)
    End Function

    ' Checks the delivery extension and event type, then stores what a subscription was sent.
    Private Function Store(ByVal kept As Kept, ByVal settings As ExtensionSettings, ByVal plan As DataRetrievalPlan, ByVal description As String, ByVal eventType As String, ByVal matchData As String, ByVal parameters As ParameterValueOrFieldReference()) As String
        Delivery(If(settings Is Nothing, Nothing, settings.Extension))
        If Not events.Contains(eventType, StringComparer.OrdinalIgnoreCase) Then Throw Fault("The event type '" & eventType & "' does not exist.")
        kept.Info.DeliverySettings = settings
        kept.Info.Description = description
        kept.Info.EventType = eventType
        kept.Info.IsDataDriven = plan IsNot Nothing
        kept.Info.ModifiedBy = user
        kept.Info.ModifiedDate = Date.Now
        kept.Plan = plan
        kept.MatchData = matchData
        kept.Parameters = parameters
        subscriptions(kept.Info.SubscriptionID) = kept
        Return kept.Info.SubscriptionID
    End Function

    Private Function Subscribe(ByVal report As String) As Kept
        Dim entry = Find(report, ItemTypeEnum.Report, ItemTypeEnum.LinkedReport)
        Return New Kept With {.Info = New Subscription With {.SubscriptionID = Guid.NewGuid().ToString(), .Owner = user, .Report = entry.Info.Name,
            .Path = entry.Info.Path, .Status = "New subscription", .Active = New ActiveState()}}
    End Function

    Public Function CreateSubscription(ByVal r As CreateSubscriptionRequest) As CreateSubscriptionResponse
        Return New CreateSubscriptionResponse With {.SubscriptionID = Store(Subscribe(r.Report), r.ExtensionSettings, Nothing, r.Description, r.EventType, r.MatchData, r.Parameters)}
    End Function

    Public Function CreateDataDrivenSubscription(ByVal r As CreateDataDrivenSubscriptionRequest) As CreateDataDrivenSubscriptionResponse
        If r.DataRetrievalPlan Is Nothing Then Throw Fault("A data retrieval plan is required.")
        Return New CreateDataDrivenSubscriptionResponse With {.SubscriptionID = Store(Subscribe(r.Report), r.ExtensionSettings, r.DataRetrievalPlan, r.Description, r.EventType, r.MatchData, r.Parameters)}
    End Function

    Public Function SetSubscriptionProperties(ByVal r As SetSubscriptionPropertiesRequest) As SetSubscriptionPropertiesResponse
        Store(Subscription(r.SubscriptionID), r.ExtensionSettings, Nothing, r.Description, r.EventType, r.MatchData, r.Parameters)
        Return New SetSubscriptionPropertiesResponse()
    End Function

    Public Function SetDataDrivenSubscriptionProperties(ByVal r As SetDataDrivenSubscriptionPropertiesRequest) As SetDataDrivenSubscriptionPropertiesResponse
        If r.DataRetrievalPlan Is Nothing Then Throw Fault("A data retrieval plan is required.")
        Store(Subscription(r.DataDrivenSubscriptionID), r.ExtensionSettings, r.DataRetrievalPlan, r.Description, r.EventType, r.MatchData, r.Parameters)
        Return New SetDataDrivenSubscriptionPropertiesResponse()
    End Function

    Public Function GetSubscriptionProperties(ByVal r As GetSubscriptionPropertiesRequest) As GetSubscriptionPropertiesResponse
        Dim s = Subscription(r.SubscriptionID)
        Return New GetSubscriptionPropertiesResponse With {.Owner = s.Info.Owner, .ExtensionSettings = s.Info.DeliverySettings, .Description = s.Info.Description,
            .Active = s.Info.Active, .Status = s.Info.Status, .EventType = s.Info.EventType, .MatchData = s.MatchData, .Parameters = s.Parameters}
    End Function

    Public Function GetDataDrivenSubscriptionProperties(ByVal r As GetDataDrivenSubscriptionPropertiesRequest) As GetDataDrivenSubscriptionPropertiesResponse
        Dim s = Subscription(r.DataDrivenSubscriptionID)
        Return New GetDataDrivenSubscriptionPropertiesResponse With {.Owner = s.Info.Owner, .ExtensionSettings = s.Info.DeliverySettings, .DataRetrievalPlan = s.Plan,
            .Description = s.Info.Description, .Active = s.Info.Active, .Status = s.Info.Status, .EventType = s.Info.EventType, .MatchData = s.MatchData, .Parameters = s.Parameters}
    End Function

    Public Function DeleteSubscription(ByVal r As DeleteSubscriptionRequest) As DeleteSubscriptionResponse
        subscriptions.Remove(Subscription(r.SubscriptionID).Info.SubscriptionID)
        Return New DeleteSubscriptionResponse()
    End Function

    Public Function ListSubscriptions(ByVal r As ListSubscriptionsRequest) As ListSubscriptionsResponse
        Return New ListSubscriptionsResponse With {.SubscriptionItems = subscriptions.Values.Where(Function(s) (String.IsNullOrEmpty(r.Report) OrElse String.Equals(s.Info.Path, r.Report, StringComparison.OrdinalIgnoreCase)) AndAlso
            (String.IsNullOrEmpty(r.Owner) OrElse String.Equals(s.Info.Owner, r.Owner, StringComparison.OrdinalIgnoreCase))).Select(Function(s) s.Info).ToArray()}
    End Function

    Public Function ListSubscriptionsUsingDataSource(ByVal r As ListSubscriptionsUsingDataSourceRequest) As ListSubscriptionsUsingDataSourceResponse
        Dim path = Find(r.DataSource, ItemTypeEnum.DataSource).Info.Path
        Return New ListSubscriptionsUsingDataSourceResponse With {.SubscriptionItems = subscriptions.Values.Where(Function(s) s.Plan IsNot Nothing AndAlso TypeOf s.Plan.Item Is DataSourceReference AndAlso
            String.Equals(CType(s.Plan.Item, DataSourceReference).Reference, path, StringComparison.OrdinalIgnoreCase)).Select(Function(s) s.Info).ToArray()}
    End Function

    ' Marks the subscriptions of the event type whose MatchData or ID equals the event data (all of them when it is empty) as run.
    Public Function FireEvent(ByVal r As FireEventRequest) As FireEventResponse
        If Not events.Contains(r.EventType, StringComparer.OrdinalIgnoreCase) Then Throw Fault("The event type '" & r.EventType & "' does not exist.")
        For Each s In subscriptions.Values.Where(Function(k) String.Equals(k.Info.EventType, r.EventType, StringComparison.OrdinalIgnoreCase) AndAlso
                (String.IsNullOrEmpty(r.EventData) OrElse k.MatchData = r.EventData OrElse k.Info.SubscriptionID = r.EventData))
            s.Info.LastExecuted = Date.Now
            s.Info.LastExecutedSpecified = True
            s.Info.Status = "Ran at " & s.Info.LastExecuted.ToString("s")
        Next
        Return New FireEventResponse()
    End Function

    ' ---- Extensions and events ----

    Private Function Delivery(ByVal name As String) As String()
        If name Is Nothing OrElse Not deliveryParameters.ContainsKey(name) Then Throw Fault("'" & name & "' is not a delivery extension.")
        Return deliveryParameters(name)
    End Function

    ' The parameters of a delivery extension: a name ending in * is required, one ending in ! is a password.
    Private Function Parameters(ByVal extension As String) As ExtensionParameter()
        Return Delivery(extension).Select(Function(p) New ExtensionParameter With {.Name = p.TrimEnd("*"c, "!"c), .DisplayName = p.TrimEnd("*"c, "!"c),
            .Required = p.EndsWith("*"), .RequiredSpecified = True, .IsPassword = p.EndsWith("!"), .Encrypted = p.EndsWith("!")}).ToArray()
    End Function

    Public Function ListExtensions(ByVal r As ListExtensionsRequest) As ListExtensionsResponse
        ' The answer comes from a fixed set of seven extensions, while a real report server lists
        ' the extensions it has installed.
        Return New ListExtensionsResponse With {.Extensions = extensions.Where(Function(e) r.ExtensionType = ExtensionTypeEnum.All OrElse e.ExtensionType = r.ExtensionType).ToArray()}
    End Function

    Public Function GetExtensionSettings(ByVal r As GetExtensionSettingsRequest) As GetExtensionSettingsResponse
        Return New GetExtensionSettingsResponse With {.ExtensionParameters = Parameters(r.Extension)}
    End Function

    Public Function ValidateExtensionSettings(ByVal r As ValidateExtensionSettingsRequest) As ValidateExtensionSettingsResponse
        Dim checkedParameters = Parameters(r.Extension)
        For Each p In checkedParameters
            Dim given = If(r.ParameterValues, {}).OfType(Of ParameterValue)().FirstOrDefault(Function(v) String.Equals(v.Name, p.Name, StringComparison.OrdinalIgnoreCase))
            p.Value = If(given Is Nothing, Nothing, given.Value)
            ' Only the presence of required values is checked. A real delivery extension also
            ' validates the values themselves, such as an address or a share path.
            If p.Required AndAlso String.IsNullOrEmpty(p.Value) Then p.[Error] = "A value for " & p.Name & " is required."
        Next
        Return New ValidateExtensionSettingsResponse With {.ParameterErrors = checkedParameters}
    End Function

    Public Function ListEvents(ByVal r As ListEventsRequest) As ListEventsResponse
        Return New ListEventsResponse With {.Events = events.Select(Function(e) New [Event] With {.Type = e}).ToArray()}
    End Function
End Class
