' Keeps a list of three web-service entries (address, scheduled down time, priority) built from
' the first company settings row fetched through objws, and moves objws.Url between them. The list
' is filled at construction and refreshed either by a background worker started from
' tmrServer_checkup or by outside calls to update_server_switch_info.
' switch_to_best_ws_by_priority finds the entry matching the current URL, applies a one-hour
' throttle and the downtime window from is_server_change_allowed, then asks get_prioritized_server
' for a target and writes its address to objws.Url. get_prioritized_server sorts the shared list
' in place, so after any call index 0 holds the lowest priority value.
Imports System.ComponentModel

Public Class clsServer_switch


    Private server_to_switch_to As backup_servers
    Private startup_server As backup_servers
    Private previously_used_server As backup_servers

    ''' <summary>
    ''' Shared by the background worker, which replaces it through update_server_switch_info, and by
    ''' the switching methods, which read it and sort it in place.
    ''' </summary>
    Private arrBackup_servers As New List(Of backup_servers)
    Private WithEvents tmrServer_checkup As New Timer
    Private WithEvents bgwServer_checkup As New BackgroundWorker
    Public bolEnable_server_switch As Boolean = False
    Private bolEnable_server_switch_initialized As Boolean = False
    ''' <summary>
    ''' Starting at Now means a non-forced switch is refused until an hour boundary has passed since
    ''' the object was created.
    ''' </summary>
    Private dtLast_change_occurred As Date = Now
    Private dtLast_timeout_occurred As Date = DateAdd(DateInterval.Minute, -30, Now)
    ''' <summary>
    ''' True means the list is refreshed by outside calls, so each tick of tmrServer_checkup leaves
    ''' the timer disabled again; False keeps it polling.
    ''' </summary>
    Private bolExternal_update As Boolean = True
    ''' <summary>
    ''' A default instance has an empty address, priority 0 and a down time whose time of day is
    ''' midnight, which is_server_change_allowed treats as having no downtime.
    ''' </summary>
    Structure backup_servers
        Dim server_adress As String
        Dim scheduled_down_time As Date
        Dim priority As Integer
        Dim bolDefault As Boolean
    End Structure

    Private WithEvents tmrHourly_switch As New Timer
    Private bolSwitch_in_progress As Boolean = False

    Public Sub New(Optional ByVal bolUpdate_externally As Boolean = True)

        Dim iBackupServCount As Integer = 0

        Try
            ' Runs before bolExternal_update is assigned, so initialization fetches the settings
            ' whatever the argument is.
            initialize_server_switch()

            Me.bolExternal_update = bolUpdate_externally

            If Me.bolExternal_update = False Then
                tmrServer_checkup.Interval = 10 * 1000
                tmrServer_checkup.Enabled = True
            Else
                tmrServer_checkup.Enabled = False
            End If

            Me.tmrHourly_switch.Interval = 60 * 60 * 1000

            ' initialize array-size
            If arrBackup_servers.Count = 0 Then
                For iBackupServCount = 0 To 2
                    arrBackup_servers.Add(New backup_servers)
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FirstChanceHandler(sender As Object, e As System.Runtime.ExceptionServices.FirstChanceExceptionEventArgs)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and replaces the list from the first row of the first table; a row
    ''' that cannot be converted is logged and passed to export_row, and the old list stays.
    ''' </summary>
    Private Sub bgwServer_checkup_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwServer_checkup.DoWork

        Dim ds_company_settings As New DataSet

        Try
            ds_company_settings = objws.fensavo_get_all_company_settings(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds_company_settings) Then
                'update backup server info

                If Not (update_server_switch_info(ds_company_settings.Tables(0).Rows(0))) Then
                    logg("bgwServer_checkup_DoWork : Failed updating serverinfo with this row : ")
                    export_row(ds_company_settings.Tables(0).Rows(0), True)
                End If

            Else
                logg("bgwServer_checkup_DoWork : Failed updating serverinfo.")
            End If

        Catch ex As Exception
            logg("Errors occurred in bgwServer_checkup_DoWork, message : " & ex.Message)
        End Try

        Return
    End Sub

    ''' <summary>
    ''' Only the time of day is compared, so the same window applies every day. It returns False
    ''' when the down time lies strictly between five minutes ago and ten minutes ahead, that is,
    ''' from ten minutes before to five minutes after it. Example: down time 02:00, now 01:55,
    ''' bounds 01:50 and 02:05, so 02:00 falls inside and the change is refused. A down time of
    ''' midnight, which a null column yields, always allows the change. Errors are logged and allow
    ''' the change.
    ''' </summary>
    Private Function is_server_change_allowed(ByVal bsServer As backup_servers) As Boolean

        Try
            'get current time only, no date
            If (TimeValue(bsServer.scheduled_down_time.ToString) > TimeValue(DateAdd(DateInterval.Minute, -5, Now).ToString)) Then
                ' Time now > 5 minutes before servers set scheduled downtime
                If (TimeValue(bsServer.scheduled_down_time.ToString) < TimeValue(DateAdd(DateInterval.Minute, 10, Now).ToString)) Then
                    ' Time now < 10 minutes after servers set scheduled downtime
                    If (TimeValue(bsServer.scheduled_down_time.ToString) <> CDate("00:00:00")) Then
                        ' Scheduled downtime is NOT empty
                        Return False
                    Else
                        Return True
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            logg("Errors occurred in clsServer_switch, is_server_change_allowed, message : " & ex.Message)
        End Try

        Return True
    End Function

    Public Function update_server_switch_info(ByVal drRow As DataRow) As Boolean
        ' The As New clause applies to all three names, so each starts as a default entry.
        Dim bsServer_default, bsServer1, bsServer2 As New backup_servers

        Try
            If IsNothing(drRow) Then
                Return False
            End If

            ' The list is replaced only after every field is read. A row that fails conversion
            ' leaves the previous entries in place and the call returns False.

            With drRow

                bsServer_default.server_adress = IIf(IsDBNull(.Item("ws_default")), "", .Item("ws_default"))
                bsServer_default.scheduled_down_time = CDate(IIf(IsDBNull(.Item("ws_downtime")), "00:00:00", .Item("ws_downtime")))
                ' IIf evaluates both branches and returns Object; a null priority gives "", which
                ' cannot be converted to Integer, so the exception handler returns False.
                bsServer_default.priority = IIf(IsDBNull(.Item("ws_default_prio")), "", .Item("ws_default_prio"))

                bsServer1.server_adress = IIf(IsDBNull(.Item("ws_adress1")), "", .Item("ws_adress1"))
                bsServer1.scheduled_down_time = CDate(IIf(IsDBNull(.Item("ws_downtime1")), "00:00:00", .Item("ws_downtime1")))
                bsServer1.priority = IIf(IsDBNull(.Item("ws_1_prio")), "", .Item("ws_1_prio"))

                bsServer2.server_adress = IIf(IsDBNull(.Item("ws_adress2")), "", .Item("ws_adress2"))
                bsServer2.scheduled_down_time = CDate(IIf(IsDBNull(.Item("ws_downtime2")), "00:00:00", .Item("ws_downtime2")))
                bsServer2.priority = IIf(IsDBNull(.Item("ws_2_prio")), "", .Item("ws_2_prio"))

                ' The three entries are placed in a new list in default, 1, 2 order; the order
                ' changes on the next call to get_prioritized_server.
                arrBackup_servers = New List(Of backup_servers) From {bsServer_default, bsServer1, bsServer2}

            End With

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub initialize_server_switch()
        Dim ds_company_settings As New DataSet

        Try
            ds_company_settings = objws.fensavo_get_all_company_settings(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds_company_settings) Then
                update_server_switch_info(ds_company_settings.Tables(0).Rows(0))
                ' Set only when the service returned valid data, even if the row itself failed to
                ' convert; get_current_server retries initialization while it is False.
                bolEnable_server_switch_initialized = True
            End If

        Catch ex As Exception
            logg("Errors occurred in initialize_server_switch, message : " & ex.Message)
            bolEnable_server_switch_initialized = False
        End Try

    End Sub

    Private Sub tmrServer_checkup_Tick(sender As Object, e As EventArgs) Handles tmrServer_checkup.Tick

        ' The timer is stopped during the tick, and Finally turns it back on even when starting
        ' the worker throws.
        tmrServer_checkup.Enabled = False

        Try

            If bgwServer_checkup.IsBusy = False Then
                bgwServer_checkup.RunWorkerAsync()
            ElseIf StrCompany_id = "1001" Then
                logg("bgwServer_checkup was busy ... trying again in " & CStr(tmrServer_checkup.Interval / 1000) & " seconds.")
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrServer_checkup_Tick, message : " & ex.Message)
        Finally
            tmrServer_checkup.Enabled = True
        End Try

        ' Overrides the Finally block, so with external updates each enabled period yields a
        ' single tick.
        If bolExternal_update = True Then
            tmrServer_checkup.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Enabled is set before Interval, so the new interval applies to a timer that is already
    ''' running; the default of 120 gives 120000 ms.
    ''' </summary>
    Public Sub enable_server_switch(Optional ByVal enable As Boolean = True, Optional ByVal interval_sec As Integer = 120)

        Try
            bolEnable_server_switch = enable
            tmrServer_checkup.Enabled = enable
            tmrServer_checkup.Interval = interval_sec * 1000

        Catch ex As Exception
            logg("Errors occurred in modShared, enable_server_switch, message : " & ex.Message)
        End Try
        Return
    End Sub

    Public Sub manually_initiate_server_switch_check()

        Try

            If (bgwServer_checkup.IsBusy = False) Then
                bgwServer_checkup.RunWorkerAsync()
                logg("Manually initiated server-switch-checkup ...")
            Else
                logg("Failed stating manually initiated server-switch-checkup, bgw was busy ...")
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Matches entries by exact string equality with objws.Url; when none matches, or on an error,
    ''' a default entry with priority 0 and an empty address is returned.
    ''' </summary>
    Private Function get_current_server() As backup_servers

        Try
            If bolEnable_server_switch_initialized = False Then
                initialize_server_switch()
            End If
            For Each bsServer As backup_servers In arrBackup_servers

                If bsServer.server_adress = objws.Url Then
                    Return bsServer
                End If

            Next
        Catch ex As Exception
            Return New backup_servers
        End Try

        Return New backup_servers
    End Function

    ''' <summary>
    ''' Forcing skips the one-hour throttle and the rule that keeps a priority 1 server on timer
    ''' checks. Priority 1 looks for the next higher value; any other priority, including the 0 of
    ''' an unmatched URL, goes to the lowest-priority entry.
    ''' </summary>
    Public Sub switch_to_best_ws_by_priority(Optional ByVal bolForce_switch As Boolean = False, Optional ByVal bolTimer_initiated_check As Boolean = False)
        Dim currentServer, serverToSwitchTo As backup_servers

        Try
            bolSwitch_in_progress = True

            currentServer = get_current_server()

            ' if current server is NONE, it means that you can not use the system without server switching!
            ' in that case force switch to next matched server, disregarding of scheduled downtimeconsiderations.
            If currentServer.priority = 999 Then
                bolForce_switch = True
            End If

            If bolForce_switch = False Then
                ' DateDiff with Hour counts hour boundaries crossed, not elapsed minutes: a change
                ' at 10:59 gives 1 at 11:01, while one at 11:01 gives 0 until 12:00.
                If (DateDiff(DateInterval.Hour, dtLast_change_occurred, Now) < 1) Then
                    logg("clsServer_switch : Ignored non-forced switch of servers because of to small timeinterval since last switch, [" & DateDiff(DateInterval.Hour, dtLast_change_occurred, Now).ToString & "] hours, more than 60 minutes required. ")
                    Return
                End If
            End If

            ' A timer-started, non-forced check keeps a priority 1 server only while its downtime
            ' window is not active; inside the window it falls through to look for the next higher
            ' priority.
            If is_server_change_allowed(currentServer) Then
                If bolTimer_initiated_check AndAlso bolForce_switch = False AndAlso currentServer.priority = 1 Then
                    If StrCompany_id = "1001" Then
                        logg("clsServer_switch : Non-forced, timerinitiated switch from server [" & currentServer.server_adress & "] with prio 1 was ignored.")
                    End If

                    Return
                End If
            End If


            ' when current server has priority 998, the system is equals to -priority 0- (main system in use)
            If currentServer.priority = 998 Then
                currentServer.priority = 0
            End If

            If currentServer.priority = 1 Then
                serverToSwitchTo = get_prioritized_server(True, currentServer.priority)
            Else
                serverToSwitchTo = get_prioritized_server(False, currentServer.priority)
            End If

            If Not (IsNothing(serverToSwitchTo)) Then
                ' Only logs the planned change; the URL is written in the second Try block below.
                If objws.Url <> serverToSwitchTo.server_adress.ToString Then
                    logg("clsServer_switch : Switched to server [" & serverToSwitchTo.server_adress.ToString & "], prio [" & serverToSwitchTo.priority.ToString & "] from [" & currentServer.server_adress.ToString & "], prio [" & currentServer.priority.ToString & "]. Scheduled downtime old server [" & currentServer.scheduled_down_time.ToString & "], scheduled downtime new server [" & serverToSwitchTo.scheduled_down_time.ToString & "]Forced serverchange [" & bolForce_switch.ToString & "], timerinitiated check [" & bolTimer_initiated_check.ToString & "]")
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in clsServer_switch, switch_to_best_ws_by_priority, message : " & ex.Message)
        End Try

        Try

            ' Kept in a separate Try so that an error in the selection above is logged apart from
            ' applying the change; an empty address leaves the URL as it is.
            If serverToSwitchTo.server_adress <> "" Then
                If objws.Url <> serverToSwitchTo.server_adress.ToString Then
                    objws.Url = serverToSwitchTo.server_adress
                    ' Resets the throttle only when the URL actually changed.
                    dtLast_change_occurred = Now
                End If
            End If

            bolSwitch_in_progress = False

        Catch ex As Exception
            logg("Errors occurred in swith_to_best_ws_by_priority, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' With bolNext_higher_prio it returns the first entry, in ascending order, whose priority
    ''' exceeds iCurrent_priority. Example: priorities 0, 1, 2 and current 1 give the priority 2
    ''' entry. Otherwise it returns the lowest-priority entry.
    ''' </summary>
    Public Function get_prioritized_server(ByVal bolNext_higher_prio As Boolean, ByVal iCurrent_priority As Integer) As backup_servers

        Try

            If StrCompany_id = "1001" Then
                logg("clsServer_switch : get_prioritized_server was called with bolNext_higher_prio [" & bolNext_higher_prio.ToString & "], iCurrent_priority [" & iCurrent_priority.ToString & "] ")
            End If

            ' Sorts the shared list in place, so index 0 becomes the lowest priority value for the
            ' rest of the method and for later callers.
            arrBackup_servers.Sort(Function(x, y) x.priority.CompareTo(y.priority))

            If bolNext_higher_prio Then
                For Each bServer As backup_servers In arrBackup_servers

                    If bServer.priority > iCurrent_priority Then
                        Return bServer
                    End If

                Next


                ' could not find higher prio
                If get_prioritized_server.priority = 0 Then
                    If StrCompany_id = "1001" Then
                        logg("clsServer_switch : get_prioritized_server, could not locate alternative server to switch to, returned default server.")
                    End If
                    Return arrBackup_servers(0)
                End If

            Else
                'get production server
                Return arrBackup_servers(0)
            End If

        Catch ex As Exception
            ' With an empty list this indexing throws again inside the handler, so the exception
            ' reaches the caller instead of returning.
            logg("Errors occurred in clsSwerver_switch, get_prioritized_server, message : " & ex.Message & vbNewLine & "Returned default server, [" & arrBackup_servers(0).server_adress.ToString & "], priority [" & arrBackup_servers(0).priority.ToString & "].")
            Return arrBackup_servers(0)
        End Try

        Return New backup_servers

    End Function

    Private Sub tmrHourly_switch_Tick(sender As Object, e As EventArgs) Handles tmrHourly_switch.Tick
        ' Stopped during the switch so that a slow call cannot overlap the next tick, and
        ' restarted in Finally for the next hourly check.
        tmrHourly_switch.Enabled = False

        Try
            ' Runs as a non-forced, timer-started check, so the one-hour throttle and the priority
            ' 1 rule apply.
            Me.switch_to_best_ws_by_priority(False, True)
        Catch ex As Exception
            logg("Errors occurred in clsServer_switch, tmrHourly_switch, message : " & ex.Message)
        Finally

            tmrHourly_switch.Enabled = True
        End Try

    End Sub

End Class
