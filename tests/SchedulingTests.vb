#If Not NETFRAMEWORK Then
' Execution, cache and history options, snapshots and jobs, schedules, subscriptions, extensions and events.
Public Class SchedulingTests
    Inherits StandIn

    ''' <summary>
    ''' Creates a report with the given name at the root, using a minimal definition and discarding
    ''' any warnings. It returns the same client so calls can be chained, as in
    ''' Report(Report(Client(part), "A"), "B"). The client is a late-bound Object, so one helper
    ''' serves both parts' generated types.
    ''' </summary>
    Private Shared Function Report(ByVal c As Object, ByVal name As String) As Object
        Dim warnings As Warning() = Nothing
        c.CreateReport(Nothing, name, "/", False, Bytes("<Report/>"), Nothing, warnings)
        Return c
    End Function

    ''' <summary>
    ''' Builds a schedule that recurs every week on Mondays only. WeeksIntervalSpecified must
    ''' accompany WeeksInterval, because the XML serializer omits an optional value type whose
    ''' Specified flag is False.
    ''' </summary>
    Private Shared Function Weekly() As ScheduleDefinition
        Return New ScheduleDefinition With {.StartDateTime = New Date(2026, 1, 5, 8, 0, 0),
            .Item = New WeeklyRecurrence With {.DaysOfWeek = New DaysOfWeekSelector With {.Monday = True}, .WeeksInterval = 1, .WeeksIntervalSpecified = True}}
    End Function

    ''' <summary>
    ''' Builds delivery settings for the Email extension with a single To parameter. The tests read
    ''' that recipient back through ParameterValues.
    ''' </summary>
    Private Shared Function Email(ByVal recipient As String) As ExtensionSettings
        Return New ExtensionSettings With {.Extension = "Email", .ParameterValues = {New ParameterValue With {.Name = "To", .Value = recipient}}}
    End Function

    ''' <summary>
    ''' Runs once for each value in StandIn.Parts, so every scenario is checked against both
    ''' generated clients.
    ''' </summary>
    <Theory, MemberData(NameOf(Parts))>
    Public Sub ExecutionAndCacheOptionsAreKept(ByVal part As Integer)
        Dim c = Report(Client(part), "R")
        Dim id As String = Nothing
        ' The schedule has to exist before SetExecutionOptions references it. A reference to an
        ' unknown ID faults, as SchedulingMistakesAnswerWithFaults shows.
        c.CreateSchedule(Nothing, "Nightly", Weekly(), id)
        c.SetExecutionOptions(Nothing, "/R", ExecutionSettingEnum.Snapshot, New ScheduleReference With {.ScheduleID = id})
        Dim setting As ExecutionSettingEnum
        Dim item As ScheduleDefinitionOrReference = Nothing
        c.GetExecutionOptions("/R", setting, item)
        Assert.Equal(ExecutionSettingEnum.Snapshot, setting)
        ' GetExecutionOptions returns the reference form rather than an inline definition, so the
        ' type check confirms the server kept what was sent.
        Assert.Equal(id, Assert.IsType(Of ScheduleReference)(item).ScheduleID)

        c.SetCacheOptions(Nothing, "/R", True, New TimeExpiration With {.Minutes = 30})
        Dim cached As Boolean
        Dim expiration As ExpirationDefinition = Nothing
        c.GetCacheOptions("/R", cached, expiration)
        Assert.True(cached)
        Assert.Equal(30, Assert.IsType(Of TimeExpiration)(expiration).Minutes)

        ' Refreshing the execution snapshot succeeds here only because execution was set to
        ' Snapshot; on a fresh report the same call faults. The refresh stamps an execution date.
        ' children(0) is /R, the only item at the root.
        c.UpdateReportExecutionSnapshot(Nothing, "/R")
        Dim children As CatalogItem() = Nothing
        c.ListChildren("/", False, children)
        Assert.True(children(0).ExecutionDateSpecified)
        c.FlushCache(Nothing, "/R")
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SnapshotOperationsShowJobsUntilCancelled(ByVal part As Integer)
        Dim c = Report(Client(part), "R")
        Dim historyID As String = Nothing
        Dim warnings As Warning() = Nothing
        ' Creating a history snapshot leaves a pending job on the report. ListJobs keeps showing
        ' that job until it is cancelled.
        c.CreateReportHistorySnapshot(Nothing, "/R", historyID, warnings)
        Dim jobs As Job() = Nothing
        c.ListJobs(jobs)
        Assert.Equal(JobActionEnum.ReportHistoryCreation, jobs.Single().Action)
        Assert.Equal("/R", jobs.Single().Path)
        Dim cancelled As Boolean
        ' CancelJob reports through its output flag instead of faulting. The flag is True for a
        ' listed job, which then leaves the list, and False for an unknown ID.
        c.CancelJob(jobs.Single().JobID, cancelled)
        Assert.True(cancelled)
        c.ListJobs(jobs)
        Assert.Empty(jobs)
        c.CancelJob("unknown", cancelled)
        Assert.False(cancelled)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ReportHistoryKeepsTheNewestSnapshotsWithinTheLimit(ByVal part As Integer)
        Dim c = Report(Client(part), "R")
        ' The two flags come back as manual and keep. NoSchedule means history is not taken on a
        ' schedule.
        c.SetReportHistoryOptions(Nothing, "/R", True, True, New NoSchedule())
        Dim manual, keep As Boolean
        Dim item As ScheduleDefinitionOrReference = Nothing
        c.GetReportHistoryOptions("/R", manual, keep, item)
        Assert.True(manual AndAlso keep)
        Assert.IsType(Of NoSchedule)(item)

        Dim limit, systemLimit As Integer
        Dim isSystem As Boolean
        ' With no limit of its own, the report follows the system limit: setting the system value
        ' to 5 gives limit 5, systemLimit 5 and isSystem True. After an explicit report limit of
        ' 2, the report gives 2 while the system value stays 5 and isSystem turns False.
        c.SetSystemProperties({New [Property] With {.Name = "SystemSnapshotLimit", .Value = "5"}})
        c.GetReportHistoryLimit("/R", limit, isSystem, systemLimit)
        Assert.Equal({5, 5}, {limit, systemLimit})
        Assert.True(isSystem)
        c.SetReportHistoryLimit(Nothing, "/R", False, 2)
        c.GetReportHistoryLimit("/R", limit, isSystem, systemLimit)
        Assert.Equal({2, 5}, {limit, systemLimit})
        Assert.False(isSystem)

        Dim ids As New Collections.Generic.List(Of String)
        Dim warnings As Warning() = Nothing
        ' Three snapshots against a limit of 2 drop the oldest, so the history holds ids(1) and
        ' ids(2) in creation order. Deleting ids(1) then leaves only ids(2).
        For i = 1 To 3
            Dim id As String = Nothing
            c.CreateReportHistorySnapshot(Nothing, "/R", id, warnings)
            ids.Add(id)
        Next
        Dim history As ReportHistorySnapshot() = Nothing
        c.ListReportHistory("/R", history)
        Assert.Equal(ids.Skip(1), history.Select(Function(h) h.HistoryID))
        c.DeleteReportHistorySnapshot(Nothing, "/R", ids(1))
        c.ListReportHistory("/R", history)
        Assert.Equal({ids(2)}, history.Select(Function(h) h.HistoryID))
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SchedulesAreCreatedChangedPausedAndDeleted(ByVal part As Integer)
        Dim c = Report(Client(part), "R")
        Dim id As String = Nothing
        ' A new schedule starts Ready with no references. ReferencesPresent turns True only after
        ' a report links to it, which happens below through the history options.
        c.CreateSchedule(Nothing, "Weekly", Weekly(), id)
        Dim schedule As Schedule = Nothing
        c.GetScheduleProperties(id, schedule)
        Assert.True(Assert.IsType(Of WeeklyRecurrence)(schedule.Definition.Item).DaysOfWeek.Monday)
        Assert.Equal(ScheduleStateEnum.Ready, schedule.State)
        Assert.False(schedule.ReferencesPresent)

        ' SetScheduleProperties replaces both the name and the definition, switching the
        ' recurrence from weekly to daily. PauseSchedule sets State to Paused until ResumeSchedule
        ' returns it to Ready.
        c.SetScheduleProperties(Nothing, "Daily", id, New ScheduleDefinition With {.Item = New DailyRecurrence With {.DaysInterval = 1}})
        c.PauseSchedule(Nothing, id)
        c.SetReportHistoryOptions(Nothing, "/R", True, False, New ScheduleReference With {.ScheduleID = id})
        Dim schedules As Schedule() = Nothing
        c.ListSchedules(schedules)
        Assert.Equal("Daily", schedules.Single().Name)
        Assert.IsType(Of DailyRecurrence)(schedules.Single().Definition.Item)
        Assert.Equal(ScheduleStateEnum.Paused, schedules.Single().State)
        Assert.True(schedules.Single().ReferencesPresent)
        Dim reports As CatalogItem() = Nothing
        ' ListScheduledReports finds /R through its history-option reference to the schedule.
        c.ListScheduledReports(id, reports)
        Assert.Equal({"/R"}, Paths(reports))

        c.ResumeSchedule(Nothing, id)
        c.GetScheduleProperties(id, schedule)
        Assert.Equal(ScheduleStateEnum.Ready, schedule.State)
        ' After deletion ListSchedules is empty, even though /R had referenced the schedule.
        c.DeleteSchedule(Nothing, id)
        c.ListSchedules(schedules)
        Assert.Empty(schedules)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SubscriptionsAreKeptListedAndRunByEvents(ByVal part As Integer)
        ' Two reports, /A and /B, plus a data source /DS that the data-driven subscription's
        ' retrieval plan points at.
        Dim c = Report(Report(Client(part), "A"), "B")
        c.CreateDataSource(Nothing, "DS", "/", False, New DataSourceDefinition With {.Extension = "SQL"}, Nothing)
        Dim plain As String = Nothing, driven As String = Nothing, other As String = Nothing
        c.CreateSubscription(Nothing, "/A", Email("ann@here"), "Plain", "TimedSubscription", "m1", {New ParameterValue With {.Name = "Year", .Value = "2025"}}, plain)
        ' Logging on changes the owner of subscriptions created next, and Logoff returns to the
        ' default user. That is why the plain subscription's owner differs from the data-driven
        ' one's.
        c.LogonUser("bob", "pw", Nothing)
        c.CreateDataDrivenSubscription(Nothing, "/A", Email("bob@here"), New DataRetrievalPlan With {.Item = New DataSourceReference With {.Reference = "/DS"},
            .DataSet = New DataSetDefinition With {.Name = "Recipients"}}, "Driven", "TimedSubscription", "m2", {New ParameterFieldReference With {.ParameterName = "Year", .FieldAlias = "Y"}}, driven)
        c.Logoff()
        ' The third subscription waits on the SnapshotUpdated event with no match data or
        ' parameters, so firing timed events never runs it.
        c.CreateSubscription(Nothing, "/B", Email("cy@here"), "Other", "SnapshotUpdated", Nothing, Nothing, other)

        Dim owner As String = Nothing, description As String = Nothing, status As String = Nothing, eventType As String = Nothing, matchData As String = Nothing
        Dim settings As ExtensionSettings = Nothing
        Dim active As ActiveState = Nothing
        Dim values As ParameterValue() = Nothing
        ' SetSubscriptionProperties replaces the description, delivery settings and parameter
        ' values together, and the owner is kept.
        c.SetSubscriptionProperties(Nothing, plain, Email("dee@here"), "Changed", "TimedSubscription", "m1", {New ParameterValue With {.Name = "Year", .Value = "2026"}})
        c.GetSubscriptionProperties(plain, owner, settings, description, active, status, eventType, matchData, values)
        Assert.Equal("Changed", description)
        Assert.Equal("dee@here", CType(settings.ParameterValues.Single(), ParameterValue).Value)
        Assert.Equal("2026", values.Single().Value)
        Assert.NotEqual("bob", owner)

        Dim plan As DataRetrievalPlan = Nothing
        Dim fields As ParameterValueOrFieldReference() = Nothing
        ' The data-driven form returns the retrieval plan and field references instead of fixed
        ' parameter values.
        c.GetDataDrivenSubscriptionProperties(driven, owner, settings, plan, description, active, status, eventType, matchData, fields)
        Assert.Equal("bob", owner)
        Assert.Equal("/DS", Assert.IsType(Of DataSourceReference)(plan.Item).Reference)
        Assert.Equal("Y", Assert.IsType(Of ParameterFieldReference)(fields.Single()).FieldAlias)
        c.SetDataDrivenSubscriptionProperties(Nothing, driven, Email("bob@here"), plan, "Driven again", "TimedSubscription", "m2", fields)

        Dim listed As Subscription() = Nothing
        ' ListSubscriptions filters by report path, by owner, or by neither. /A yields both of its
        ' subscriptions, sorted here so listing order does not matter. The owner filter yields
        ' only the subscription created while logged on. ListSubscriptionsUsingDataSource finds
        ' the subscription whose plan points at /DS.
        c.ListSubscriptions("/A", Nothing, listed)
        Assert.Equal({"Changed", "Driven again"}, listed.Select(Function(s) s.Description).OrderBy(Function(d) d).ToArray())
        c.ListSubscriptions(Nothing, "bob", listed)
        Assert.Equal(driven, listed.Single().SubscriptionID)
        c.ListSubscriptionsUsingDataSource("/DS", listed)
        Assert.True(listed.Single().IsDataDriven)

        ' FireEvent with match data m2 runs only the subscription whose match data is m2, which
        ' shows as LastExecutedSpecified. Firing again with Nothing runs every TimedSubscription
        ' and sets a Status beginning "Ran at", leaving only the SnapshotUpdated subscription
        ' unexecuted.
        c.FireEvent(Nothing, "TimedSubscription", "m2")
        c.ListSubscriptions(Nothing, Nothing, listed)
        Assert.Equal({driven}, listed.Where(Function(s) s.LastExecutedSpecified).Select(Function(s) s.SubscriptionID).ToArray())
        c.FireEvent(Nothing, "TimedSubscription", Nothing)
        c.ListSubscriptions(Nothing, Nothing, listed)
        Assert.Equal({other}, listed.Where(Function(s) Not s.LastExecutedSpecified).Select(Function(s) s.SubscriptionID).ToArray())
        Assert.StartsWith("Ran at", listed.First(Function(s) s.SubscriptionID = plain).Status)

        ' After the deletion, only the data-driven subscription remains on /A.
        c.DeleteSubscription(Nothing, plain)
        c.ListSubscriptions("/A", Nothing, listed)
        Assert.Equal(driven, listed.Single().SubscriptionID)
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub ExtensionsSettingsAndEventsAreListed(ByVal part As Integer)
        Dim c = Client(part)
        Dim extensions As Extension() = Nothing
        ' Delivery extensions are listed as Email and then FileShare, in that order.
        ' ExtensionTypeEnum.All spans three distinct extension types.
        c.ListExtensions(ExtensionTypeEnum.Delivery, extensions)
        Assert.Equal({"Email", "FileShare"}, extensions.Select(Function(e) e.Name).ToArray())
        c.ListExtensions(ExtensionTypeEnum.All, extensions)
        Assert.Equal(3, extensions.Select(Function(e) e.ExtensionType).Distinct().Count())

        Dim parameters As ExtensionParameter() = Nothing
        ' FileShare marks Path and FileName as required, in that order, and flags Password as a
        ' password field.
        c.GetExtensionSettings("FileShare", parameters)
        Assert.Equal({"Path", "FileName"}, parameters.Where(Function(p) p.Required).Select(Function(p) p.Name).ToArray())
        Assert.True(parameters.Single(Function(p) p.Name = "Password").IsPassword)
        ' Validation returns the parameter list with supplied values filled in and an Error for
        ' each entry. Path gets its value and no error, while the omitted FileName gets an error
        ' naming it. Indexes 0 and 1 rely on Path and FileName coming first.
        c.ValidateExtensionSettings("FileShare", {New ParameterValue With {.Name = "Path", .Value = "\\share"}}, parameters)
        Assert.Equal("\\share", parameters(0).Value)
        Assert.Null(parameters(0).Error)
        Assert.Contains("FileName", parameters(1).Error)

        Dim events As [Event]() = Nothing
        ' TimedSubscription, the event type used by the subscriptions above, appears among the
        ' listed events.
        c.ListEvents(events)
        Assert.Contains(events, Function(e) e.Type = "TimedSubscription")
    End Sub

    <Theory, MemberData(NameOf(Parts))>
    Public Sub SchedulingMistakesAnswerWithFaults(ByVal part As Integer)
        Dim c = Report(Client(part), "R")
        Dim id As String = Nothing
        Dim warnings As Warning() = Nothing
        ' The refresh faults on a report that has no Snapshot execution setting.
        Assert.Contains("snapshot", Assert.Throws(Of FaultException)(Sub() c.UpdateReportExecutionSnapshot(Nothing, "/R")).Message)
        c.SetReportHistoryOptions(Nothing, "/R", False, False, Nothing)
        ' With manual snapshots turned off, CreateReportHistorySnapshot faults.
        Assert.Contains("turned off", Assert.Throws(Of FaultException)(Sub() c.CreateReportHistorySnapshot(Nothing, "/R", id, warnings)).Message)
        ' CSV is refused as not a delivery extension, and an unknown event type is refused. A
        ' schedule reference to a missing ID faults even when execution is Live.
        Assert.Contains("not a delivery extension", Assert.Throws(Of FaultException)(Sub() c.CreateSubscription(Nothing, "/R",
            New ExtensionSettings With {.Extension = "CSV"}, "", "TimedSubscription", Nothing, Nothing, id)).Message)
        Assert.Contains("event type", Assert.Throws(Of FaultException)(Sub() c.CreateSubscription(Nothing, "/R", Email("a@b"), "", "Never", Nothing, Nothing, id)).Message)
        Assert.Contains("schedule", Assert.Throws(Of FaultException)(Sub() c.SetExecutionOptions(Nothing, "/R", ExecutionSettingEnum.Live, New ScheduleReference With {.ScheduleID = "none"})).Message)
    End Sub
End Class
#End If
