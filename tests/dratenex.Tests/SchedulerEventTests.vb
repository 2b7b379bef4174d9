' The scheduler's events (frmScheduler's bwEvents: a row made into an event by EventFactory, then
' handled), against the back-end stand-in.
Imports System.IO

<Collection("Working folder")>
Public Class SchedulerEventTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "schedulerevent_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process

    <Fact>
    Public Sub A_history_event_for_one_day_in_the_compact_date_form_queues_that_day()
        Directory.CreateDirectory(dataFolder)
        WriteTable(dataFolder, "fensavo_get_status_view_client_buffered", "status_view", {"machine_id", "machine_active"}, New Object() {"M1", True})
        Directory.SetCurrentDirectory(root)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        ' The message as CalculateHistoryPerDayEvent documents it: from and to the same moment.
        Dim message As String = "{""machine_from"":""M1"",""machine_to"":""M1"",""from_date"":""20230504112233"",""to_date"":""20230504112233""}"
        Dim historyEvent As New Global.dratenex.CalculateHistoryPerDayEvent(7, "1", "standin-key-1", Now, Global.dratenex.BaseEvent.EventType.CalculateHistoryPerDay, message, "N", "", -1, "M1")

        historyEvent.handleEvent()
        Assert.Contains("machine_id = 'M1' and date = '2023-05-04 00:00:00'", Journal(dataFolder))
        Assert.Contains("event_status=""C""", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub A_start_event_whose_activity_lookup_failed_is_left_open_for_the_next_pass()
        Directory.CreateDirectory(dataFolder)
        ' An answer the proxy cannot read: the stand-in fails the call.
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_internal_activity_events_active_16_1_57.xml"), "<NewDataSet><unfinished")
        Directory.SetCurrentDirectory(root)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        Dim startEvent As New Global.dratenex.StandardEvent(42, "1", "standin-key-1", Now, Global.dratenex.BaseEvent.EventType.StartWorkOrder, "M1;P-100", "P-100", "M1", "", "N", "", "", "", "", "", 0, "")

        Assert.False(startEvent.handleEvent())
        Assert.Contains("fensavo_get_internal_activity_events_active_16_1_57", Journal(dataFolder))
        Assert.DoesNotContain("fensavo_update_occurred_event_status", Journal(dataFolder))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, root)
    End Sub

End Class
