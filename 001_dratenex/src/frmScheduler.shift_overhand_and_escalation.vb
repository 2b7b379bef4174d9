' Scheduler timers drive recurring back-office jobs, mostly through web service calls on objws:
' syncing warehouse locations, starting work orders, checking tools, escalation levels, production
' figures, default part settings, card history records, and log and archive cleanup. Most ticks
' return at once when their BackgroundWorker is still busy, and hand it a company id/key snapshot
' from company_args, so the slow call runs off the UI thread. Shift overhand processing visits
' each company in dictInternal_activity_company_id_key, temporarily swaps the shared
' StrCompany_id/StrCompany_key fields, rebuilds dtShift_overhand_table and lstShift_overhand, runs
' due reports and stores each next run time. A memory watchdog exits the application above 600 MB,
' and most handlers report failures through logg, breadcrumbs and Bugsnag rather than rethrowing.
Imports dratenex.ArticulumApi
Imports DevExpress.XtraEditors
Imports OpcLabs.EasyOpc.UA
Imports System.ComponentModel
Imports System.Threading
Partial Public Class frmScheduler
    Inherits Form



    ''' <summary>
    ''' Fires on the UI thread and only starts the worker, so the web service call never blocks the
    ''' form.
    ''' </summary>
    Private Sub tmrUpdate_warehouselocation_from_monitor_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_warehouselocation_from_monitor.Tick
        Try
            ' RunWorkerAsync throws InvalidOperationException on a worker that is still running,
            ' so a tick that arrives during a long update is skipped instead of failing.
            If bgwUpdate_warehouse_location_from_monitor.IsBusy = False Then
                bgwUpdate_warehouse_location_from_monitor.RunWorkerAsync()
            End If


        Catch ex As Exception
            logg("Errors occurred in frmScheduler - tmrUpdate_warehouselocation_from_monitor_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrUpdate_warehouselocation_from_monitor_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and uses the shared company_id and company_key fields directly, not
    ''' an argument passed in by the tick.
    ''' </summary>
    Private Sub bgwUpdate_warehouse_location_from_monitor_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdate_warehouse_location_from_monitor.DoWork
        Try
            ' The company record decides whether the warehouse update applies; when ds_is_valid
            ' rejects the dataset, nothing is updated.
            Dim ds = objws.fensavo_get_company_buffered(company_id, company_key, False)
            If ds_is_valid(ds) Then
                ' A DBNull erp_system becomes an empty string, and ToLower makes the match
                ' case-insensitive, so "Monitor" or "MONITOR" also triggers the update while any
                ' other value skips it.
                If CStr(IIf(IsDBNull(ds.Tables(0).Rows(0)("erp_system")), "", ds.Tables(0).Rows(0)("erp_system"))).ToLower = "monitor" Then
                    objws.fensavo_update_warehouselocation_from_monitor(company_id, company_key)
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmScheduler - bgwUpdate_warehouse_location_from_monitor_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwUpdate_warehouse_location_from_monitor_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Calls the web service straight from the tick on the UI thread, with no worker, so the form
    ''' waits until the call returns.
    ''' </summary>
    Private Sub tmrSF265StartWorkOrderFromQPS_Tick(sender As Object, e As EventArgs) Handles tmrSF265StartWorkOrderFromQPS.Tick
        Try
            ' Only company ids 5100 and 1001 run this job; for any other id the timer switches
            ' itself off and stays off until something re-enables it.
            If StrCompany_id = "5100" Or StrCompany_id = "1001" Then
                Dim iTemp As Integer = objws.fensavo_sf265_find_and_start_work_order_from_qps(StrCompany_id, StrCompany_key)
                ' A return of zero or less writes nothing to the log, so the log records only
                ' ticks that started at least one order.
                If iTemp > 0 Then logg("SF265 started " & CStr(iTemp) & " orders.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                tmrSF265StartWorkOrderFromQPS.Enabled = False
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSF265StartWorkOrderFromQPS_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSF265StartWorkOrderFromQPS_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The first tick uses the interval set at design time; after that the interval becomes
    ''' 86,400,000 ms (24 × 60 × 60 × 1000), so old logs are purged once a day.
    ''' </summary>
    Private Sub tmrDelete_log_files_Tick(sender As Object, e As EventArgs) Handles tmrDelete_log_files.Tick
        delete_old_log("", Nothing, "yyyy-MM-dd HH:mm:ss")
        tmrDelete_log_files.Interval = 86400000
    End Sub


    ''' <summary>
    ''' Reuses the shared StrCompany_id/StrCompany_key fields as the current company for the helper
    ''' methods, so it overwrites them in turn for each company and puts the originals back in
    ''' Finally.
    ''' </summary>
    Private Sub shift_overhand_cycle()
        ' The saved values are written back in Finally, so the fields return to the scheduler's
        ' own company even when a company in the loop throws.
        Dim strTemp_company_id As String = StrCompany_id
        Dim strTemp_company_key As String = StrCompany_key
        Try

            strTemp_company_id = StrCompany_id
            strTemp_company_key = StrCompany_key

            For Each kvp In dictInternal_activity_company_id_key
                ' Companies whose key ends in "x" are skipped, the same rule the escalation and
                ' card history workers apply to their company lists.
                If kvp.Value.company_key.EndsWith("x") = False Then
                    StrCompany_id = kvp.Key
                    StrCompany_key = kvp.Value.company_key
                    ' Order matters: get_shift_overhand_table loads the table for the company just
                    ' set, and fill_shift_overhand_list then builds lstShift_overhand from that
                    ' table.
                    get_shift_overhand_table()
                    fill_shift_overhand_list()
                    DebugLog("frmScheduler - Shift Overhand found: " & lstShift_overhand.Count.ToString, "")
                    If lstShift_overhand Is Nothing = False Then
                        If lstShift_overhand.Count = 0 Then
                            lblProgress_message.Text = "No Shift overhand found."
                            DebugLog("No Shift overhand found.", "")
                        Else
                            lblProgress_message.Text = "Processing Shift overhand."
                            ' Runs only when at least one schedule was built for this company; the
                            ' label text changes, but the loop continues to the next company
                            ' either way.
                            run_shift_overhand_report()
                        End If
                    End If
                End If
            Next kvp

        Catch ex As Exception
            logg("Exception in frmScheduler - shift_overhand_cycle, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - shift_overhand_cycle", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            StrCompany_id = strTemp_company_id
            StrCompany_key = strTemp_company_key
        End Try
    End Sub

    ''' <summary>
    ''' When ds_is_valid rejects the dataset the table is set to Nothing, so the list built next
    ''' ends up empty for this company.
    ''' </summary>
    Private Sub get_shift_overhand_table()
        Try
            Dim ds = objws.fensavo_get_shift_overhand_schedules(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                dtShift_overhand_table = ds.Tables(0)
            Else
                dtShift_overhand_table = Nothing
            End If
        Catch ex As Exception
            logg("Exception in get_shift_overhand_table, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - get_shift_overhand_table", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing first means the list never carries schedules over from the previous company in
    ''' shift_overhand_cycle.
    ''' </summary>
    Private Sub fill_shift_overhand_list()
        Try
            lstShift_overhand.Clear()
            If dtShift_overhand_table Is Nothing = False Then
                If dtShift_overhand_table.Rows Is Nothing = False Then

                    For Each srow As DataRow In dtShift_overhand_table.Rows

                        ' Each row becomes its own ShiftOverhand; if one constructor throws, the
                        ' outer Catch ends the loop and only the rows before it stay in the list.
                        Dim soh As New ShiftOverhand(srow)
                        lstShift_overhand.Add(soh)

                    Next srow
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - fill_shift_overhand_list, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - fill_shift_overhand_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Processes lstShift_overhand in order and stores each schedule's next run time through
    ''' commit, so a schedule that has run is not picked up again on the next cycle.
    ''' </summary>
    Private Sub run_shift_overhand_report()
        'iterates and runs shift overhands
        Try
            ' The guard checks the table rather than the list, because the progress text below
            ' reads the table's row count.
            If dtShift_overhand_table Is Nothing = False Then
                Dim i As Integer = 0

                For Each soh In lstShift_overhand
                    ' i counts every list entry, including ones skipped for a missing Schedule, so
                    ' with five rows the third entry shows "Processing report 3/5" even if earlier
                    ' entries did not run.
                    i += 1
                    ' The inner Try isolates each schedule: one that throws is logged and the loop
                    ' moves on to the rest.
                    Try
                        If soh.Schedule Is Nothing = False Then
                            ' A new or reset schedule first gets a next run time and commits it,
                            ' so shall_perform_schema below decides against a stored time.
                            If soh.isFirst_time() Then
                                DebugLog("Is first time or reset.", "")
                                soh.calculate_next_perform(cbxDebug_log.Checked)
                                soh.commit()
                            End If
                            If soh.shall_perform_schema() Then
                                DebugLog("shift overhand record_no " & soh.recordNo.ToString & " shall perform.", "")
                                lblProgress_message.Text = "Processing report " & i.ToString() & "/" & dtShift_overhand_table.Rows.Count.ToString
                                Me.strReport_message = lblProgress_message.Text

                                ' If the report run throws, the next run time is not recalculated
                                ' or committed, so the same schedule is seen as due again on the
                                ' next cycle.
                                Dim creport_log_filenumber As Integer = soh.RunShiftOverhandReport()
                                DebugLog("shift overhand record_no  " & soh.recordNo.ToString & " started. Report Number: " & creport_log_filenumber.ToString, "")
                                ' Recalculating after the run moves the schedule to its next slot;
                                ' without it a due schedule would run again on every cycle.
                                soh.calculate_next_perform(cbxDebug_log.Checked)
                                soh.commit()
                            Else
                                DebugLog("shift overhand record_no " & soh.recordNo.ToString & " shall not perform.", "")
                            End If
                        End If
                    Catch ex As Exception
                        logg("Exception in frmScheduler - run_shift_overhand_report while creating shift overhand, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        LeaveBreadCrumbs("Errors occurred frmScheduler - run_shift_overhand_report", Bugsnag.BreadcrumbType.Log, Nothing)
                        bugsnagClient.Notify(ex)
                    End Try
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - run_shift_overhand_report 2, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - run_shift_overhand_report 2", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrSF274_tool_check_Tick(sender As Object, e As EventArgs) Handles tmrSF274_tool_check.Tick
        Try
            ' company_args takes a snapshot of the id and key at tick time, so the worker keeps
            ' them even if shift_overhand_cycle swaps the shared fields later.
            If bgwSF274_tool_check.IsBusy = False Then bgwSF274_tool_check.RunWorkerAsync(company_args())

        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSF274_tool_check_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSF274_tool_check_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Set in Finally so the hourly interval of 3,600,000 ms (60 × 60 × 1000) applies after
            ' every tick, including one that threw.
            tmrSF274_tool_check.Interval = 60 * 60 * 1000
        End Try

    End Sub

    Private Sub bgwSF274_tool_check_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSF274_tool_check.DoWork
        Try
            ' args(0) is the company id and args(1) the company key, in the order company_args
            ' builds them.
            Dim args As String() = DirectCast(e.Argument, String())
            objws.fensavo_SF274_check_tools_in_planning(args(0), args(1))
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwSF274_tool_check_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF274_tool_check_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub



    ''' <summary>
    ''' Starts the production recalculation at most once per day, after 07:00 on the day following
    ''' the last run.
    ''' </summary>
    Private Sub tmrCalculate_planned_and_possible_production_today_Tick(sender As Object, e As EventArgs) Handles tmrCalculate_planned_and_possible_production_today.Tick
        Try

            Dim dt_next_recalculation As DateTime
            ' A Date literal with only a time equals the default DateTime, so this branch means no
            ' run is recorded yet and the base day is today.
            If dtLatest_calculate_possible_and_planned_production = #12:00:00 AM# Then
                dt_next_recalculation = New DateTime(Now.Year, Now.Month, Now.Day, 7, 0, 0)
            Else
                dt_next_recalculation = New DateTime(dtLatest_calculate_possible_and_planned_production.Year, dtLatest_calculate_possible_and_planned_production.Month, dtLatest_calculate_possible_and_planned_production.Day, 7, 0, 0)
            End If
            ' Example: a last run at 09:30 on some day gives 07:00 the next day; a tick at 06:59
            ' that day does nothing, and the first tick after 07:00 starts the worker. With no
            ' recorded run, the earliest start is 07:00 tomorrow.
            dt_next_recalculation = dt_next_recalculation.AddDays(1)
            If Now > dt_next_recalculation Then
                If bgwCalculate_planned_and_possible_production_today.IsBusy = False Then
                    ' The run time is recorded before the worker starts, so later ticks skip until
                    ' the next 07:00 threshold even if the worker fails.
                    dtLatest_calculate_possible_and_planned_production = Now
                    ' The file receives the threshold just passed, not the actual start time, and
                    ' is overwritten each time.
                    My.Computer.FileSystem.WriteAllText(strLatest_and_planned_production_file, dt_next_recalculation.ToString("yyyy-MM-dd HH:mm:ss"), False)
                    bgwCalculate_planned_and_possible_production_today.RunWorkerAsync(company_args())
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrCalculate_planned_and_possible_production_today_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrCalculate_planned_and_possible_production_today_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwCalculate_planned_and_possible_production_today_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwCalculate_planned_and_possible_production_today.DoWork
        Try
            Dim args As String() = DirectCast(e.Argument, String())
            ' Only company id 5101 makes the call; for any other id the worker does nothing,
            ' although the tick has already recorded a run and written the file.
            If args(0) = "5101" Then objws.fensavo_calculate_planned_and_possible_production_today(args(0), args(1))
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwCalculate_planned_and_possible_production_today_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCalculate_planned_and_possible_production_today_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrEscalation_Tick(sender As Object, e As EventArgs) Handles tmrEscalation.Tick
        Try
            If bgwEscalation.IsBusy = False Then bgwEscalation.RunWorkerAsync(company_args())
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrEscalation_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrEscalation_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the passed credentials to fetch a list of companies, then checks escalation for each
    ''' one in turn.
    ''' </summary>
    Private Sub bgwEscalation_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwEscalation.DoWork
        Try
            Dim args As String() = DirectCast(e.Argument, String())
            Dim ds = objws.fensavo_get_company_list_16_1_38(args(0), args(1))
            If ds_is_valid(ds) Then
                ' The Try wraps the whole loop, so an exception from one company's check stops the
                ' rest of the list for this run.
                For Each srow As DataRow In ds.Tables(0).Rows
                    ' Rows without both an id and a key are skipped, which keeps CStr from failing
                    ' on DBNull.
                    If IsDBNull(srow("company_id")) = False And IsDBNull(srow("company_key")) = False Then
                        If srow("company_key").ToString.EndsWith("x") = False Then
                            objws.fensavo_check_escalation_level(CStr(srow("company_id")), CStr(srow("company_key")))
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwEscalation_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrEscalation_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrApply_default_production_settings_on_parts_Tick(sender As Object, e As EventArgs) Handles tmrApply_default_production_settings_on_parts.Tick
        Try
            If bgwApply_default_production_settings_on_parts.IsBusy = False Then bgwApply_default_production_settings_on_parts.RunWorkerAsync(company_args())
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrApply_default_production_settings_on_parts_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrApply_default_production_settings_on_parts_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' After the first tick the interval becomes 86,400,000 ms (60 × 60 × 1000 × 24), so
            ' default part settings are applied once a day.
            tmrApply_default_production_settings_on_parts.Interval = 60 * 60 * 1000 * 24
        End Try
    End Sub

    Private Sub bgwApply_default_production_settings_on_parts_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwApply_default_production_settings_on_parts.DoWork
        ' The same objws instance serves the other workers in this class, so while this call runs,
        ' their calls also use the 10-minute timeout.
        Dim iOld_timeout As Integer = objws.Timeout
        Try
            ' 10 * 60 * 1000 = 600,000 ms, which is 10 minutes. The old timeout is put back in
            ' Finally once this call is done.
            Dim args As String() = DirectCast(e.Argument, String())
            objws.Timeout = 10 * 60 * 1000
            objws.fensavo_apply_default_part_settings_to_all_parts(args(0), args(1))
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwApply_default_production_settings_on_parts_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwApply_default_production_settings_on_parts_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = iOld_timeout
        End Try
    End Sub


    Private Sub tmrFensavo_complementary_create_card_history_record_Tick(sender As Object, e As EventArgs) Handles tmrFensavo_complementary_create_card_history_record.Tick
        Try
            If bgwFensavo_complementary_create_card_history_record.IsBusy = False Then
                bgwFensavo_complementary_create_card_history_record.RunWorkerAsync(company_args())
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrFensavo_complementary_create_card_history_record_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrFensavo_complementary_create_card_history_record_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as bgwEscalation_DoWork: fetch the company list with the passed credentials and
    ''' call the card history function for each company that has an id and key, skipping keys that
    ''' end in "x". An exception ends the whole loop.
    ''' </summary>
    Private Sub bgwFensavo_complementary_create_card_history_record_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwFensavo_complementary_create_card_history_record.DoWork
        Try
            Dim args As String() = DirectCast(e.Argument, String())
            Dim ds = objws.fensavo_get_company_list_16_1_38(args(0), args(1))
            If ds_is_valid(ds) Then
                For Each srow As DataRow In ds.Tables(0).Rows
                    If IsDBNull(srow("company_id")) = False And IsDBNull(srow("company_key")) = False Then
                        If srow("company_key").ToString.EndsWith("x") = False Then
                            objws.fensavo_complementary_create_card_history_record(CStr(srow("company_id")), CStr(srow("company_key")))
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwFensavo_complementary_create_card_history_record_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwFensavo_complementary_create_card_history_record_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrMemmory_usage_Tick(sender As Object, e As EventArgs) Handles tmrMemory_usage.Tick
        Try

            Dim currentProc As Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim MemSize As Double
            ' WorkingSet64 is in bytes; dividing by 1,048,576 gives MiB, for example 734,003,200
            ' bytes gives 700.0.
            MemSize = currentProc.WorkingSet64 / (1024 * 1024)
            logg("Current memory usage: " & MemSize.ToString("N1"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Debug.Print("Current memory usage: " & MemSize.ToString("N1"))
            ' The check is strictly greater than 600, so exactly 600.0 MiB does not trigger the
            ' exit.
            If MemSize > 600 Then
                Dim sBody As String = "Fensavo scheduler memory usage was deemed to high, restartung application " & vbCrLf
                sBody = sBody & "current memory usage: " & MemSize.ToString("N1") & " " & vbCrLf
                sBody = sBody & "Company_id = " & StrCompany_id
                sBody = sBody & "now: " & Now.ToString("yyyy-MM-dd HH:mm:ss")
                logg(sBody, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Try
                    ' The recipient depends on whether the company id is 1001. A failure here is
                    ' caught on its own, so the dump and the exit still happen.
                    objws.fensavo_create_system_message_16_1_1(StrCompany_id, StrCompany_key, "email", "", CStr(IIf(StrCompany_id = "1001", "developer@vendor.example", "support@vendor.example")), "Max memory usage reached.", sBody)
                Catch ex As Exception
                    logg("Exception in frmScheduler - tmrMemmory_usage_Tick, failed to create system message, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred frmScheduler - tmrMemmory_usage_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try
                Try
                    ' The dump goes to a scheduler subfolder of the current working directory; if
                    ' that folder is missing, creating the file throws and the inner Catch logs
                    ' it.
                    DumpFile(System.IO.Directory.GetCurrentDirectory() & "\scheduler\memdump.txt")
                Catch ex As Exception
                    logg("Exception in frmScheduler - tmrMemmory_usage_Tick, failed to create memory dump, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred frmScheduler - tmrMemmory_usage_Tick 2", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                ' Exit runs after both attempts whatever their outcome, so crossing the threshold
                ' always ends the application.
                Application.Exit()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrMemmory_usage_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrMemmory_usage_Tick 3", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Appends to an existing dump file instead of replacing it, so repeated dumps pile up in the
    ''' same file.
    ''' </summary>
    Private Sub DumpFile(strDumpFile As String)
        Dim myFile As System.IO.FileStream = Nothing
        If System.IO.File.Exists(strDumpFile) = True Then
            myFile = System.IO.File.Open(strDumpFile, System.IO.FileMode.Append)
        Else
            myFile = System.IO.File.Create(strDumpFile)
        End If
        Dim currentProc As Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
        ' The native call writes into the file through its raw OS handle, so the FileStream must
        ' stay open until the call returns; Close then releases it.
        MiniDumpWriteDump(currentProc.Handle, currentProc.Id, myFile.SafeFileHandle.DangerousGetHandle(), MINIDUMP_TYPE.MiniDumpNormal, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero)
        myFile.Close()
    End Sub

    ''' <summary>
    ''' Returns a new array each call, {id, key}, which the DoWork handlers read as args(0) and
    ''' args(1).
    ''' </summary>
    Private Function company_args() As String()
        Return New String() {StrCompany_id, StrCompany_key}
    End Function

    Private Sub DeleteFilesFromFileArchive()
        Try
            ' Builds a JSON request for the file archive function; the three values select the
            ' delete_files feature on the file_archive source.
            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_file_archive)
            js.AddValue("username", "delete")
            js.AddValue("source", "file_archive")
            js.AddValue("feature", "delete_files")
            Dim dr As FensavoReturnData = js.Execute()
            ' An invalid return is only logged; nothing is retried and no exception is raised.
            If dr.ValidReturnData() = False Then
                logg("Failed to delete old files", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - DeleteFilesFromFileArchive, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - DeleteFilesFromFileArchive", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Starts the system message cleanup worker through delete_old_sys_message_records, which does
    ''' nothing while that worker is still busy.
    ''' </summary>
    Private Sub tmrDeleteOldArchiveFiles_Tick(sender As Object, e As EventArgs) Handles tmrDeleteOldArchiveFiles.Tick
        delete_old_sys_message_records()
    End Sub

    Private Sub delete_old_sys_message_records()
        If bgwDelete_old_sys_message_records.IsBusy = False Then bgwDelete_old_sys_message_records.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs the archive deletion off the UI thread; DeleteFilesFromFileArchive catches its own
    ''' exceptions.
    ''' </summary>
    Private Sub bgwDeleteOldArchiveFiles_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwDeleteOldArchiveFiles.DoWork
        DeleteFilesFromFileArchive()
    End Sub

    ''' <summary>
    ''' Clicking the version label sends a test SMS through send_email with channel "sms", then
    ''' shows the result and logs it.
    ''' </summary>
    Private Sub lblVersion_Click(sender As Object, e As EventArgs) Handles lblVersion.Click
        Dim strResult As String = ""
        Dim strReceiver As String = ""
        Try
            ' InputBox returns an empty string on Cancel, so a cancelled prompt still calls
            ' send_email with an empty receiver.
            strReceiver = Trim(InputBox("Enter phonenumber to send test-message to:", "Test SMS", "46700000000"))
            Dim strAttachment As String = ""
            strResult = CStr(send_email("", "Fensavo", strReceiver, "test-title", "test-body", strAttachment, "sms"))
            MsgBox("Result of test was : " & vbCrLf & strResult, , "Testresult")
            logg("Test SMS was sent to [" & strReceiver & "], result was " & strResult, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Exception occurred in lblVersion_Click, trying to test SMS send function, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmScheduler - lblVersion_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
