' Runs the scheduler's periodic work: it loads, per feature, which companies to serve, runs
' scheduled reports and internal activities, and terminates internal activities. Each get_* loader
' clears a shared dictionary keyed by company id, refills it from a web-service DataSet, and then
' adds the scheduler's own company if it is missing. internal_activity_cycle and
' internal_activity_termination_cycle walk dictInternal_activity_company_id_key, so
' get_internal_activity_company_key_id must run first, and get_time_difference_from_server should
' run before internal_activity_cycle or every offset falls back to 0. internal_activity_cycle
' points the shared StrCompany_id and StrCompany_key fields at one company at a time and fills
' per-company datasets. It then builds lstInternal_activities through fill_internal_activity_list
' and hands them to run_activities. report_cycle loads dtSchedule_table and passes it to
' run_schedules.
Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form


    Private Sub get_time_difference_from_server()
        Try
            ' The map is emptied before the web call, so if the call throws, the map stays empty,
            ' and internal_activity_cycle then uses an offset of 0 for every company.
            dictCompany_time_difference_from_server.Clear()
            Dim ds_companies As DataSet = objws.fensavo_get_company_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds_companies) Then
                For Each row As DataRow In ds_companies.Tables(0).Rows
                    ' A row needs both an id and a key to be used. The first row seen for an id
                    ' wins and later duplicates are ignored.
                    If Not IsDBNull(row.Item("company_id")) And Not IsDBNull(row.Item("company_key")) Then
                        If Not dictCompany_time_difference_from_server.ContainsKey(row.Item("company_id")) Then

                            ' A null time_difference_from_server becomes 0. Otherwise the value is
                            ' converted with CInt, so a non-numeric value throws and ends the loop
                            ' through the Catch below.
                            dictCompany_time_difference_from_server.Add(row.Item("company_id"), CInt(IIf(IsDBNull(row.Item("time_difference_from_server")), 0, row.Item("time_difference_from_server"))))
                        End If
                    End If
                Next
            End If
            ' The scheduler's own company always gets an entry, with offset 0, unless the server
            ' list already supplied one.
            If Not dictCompany_time_difference_from_server.ContainsKey(StrCompany_id) Then
                dictCompany_time_difference_from_server.Add(StrCompany_id, 0)
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - get_internal_activity_company_key_id, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - get_internal_activity_company_key_id", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#Region "SF253 Cycle"
    ''' <summary>
    ''' Makes one web-service call using the company_id and company_key fields, not StrCompany_id
    ''' and StrCompany_key. Errors are only logged and reported.
    ''' </summary>
    Private Sub sf253_cycle()
        Try
            objws.fensavo_update_warehouselocation_from_monitor(company_id, company_key)
        Catch ex As Exception
            logg("sf253_cycle : Exception occurred while running sf253_cycle, message : " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - sf253_cycle", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region
#Region "Internal activity termination"
    ''' <summary>
    ''' Asks the web service to terminate internal activities for each company in
    ''' dictInternal_activity_company_id_key. That dictionary must already have been filled by
    ''' get_internal_activity_company_key_id.
    ''' </summary>
    Private Sub internal_activity_termination_cycle()
        Try
            If dictInternal_activity_company_id_key IsNot Nothing Then

                For Each kvp In dictInternal_activity_company_id_key
                    ' Companies whose key ends in "x" are skipped here, with the same test as in
                    ' internal_activity_cycle.
                    If Not kvp.Value.company_key.EndsWith("x") Then
                        ' This per-company Try lets one failed termination be logged without
                        ' stopping the remaining companies.
                        Try
                            DebugLog("frmScheduler - internal_activity_termination_cycle terminating for company: " & kvp.Key)
                            objws.fensavo_terminate_internal_activities(kvp.Key, kvp.Value.company_key)
                        Catch ex As Exception
                            logg("frmScheduler - internal_activity_termination_cycle, Unable to terminate internal activities for company: " & kvp.Key)
                            LeaveBreadCrumbs("Errors occurred frmScheduler - internal_activity_termination_cycle", Bugsnag.BreadcrumbType.Log)
                            bugsnagClient.Notify(ex)
                        End Try
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - internal_activity_termination_cycle, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - internal_activity_termination_cycle", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "Reports"
    Private Sub get_report_company_key_id()
        Try
            ' The dictionary is cleared first, so an exception during the load leaves it empty or
            ' partly filled until the next successful call.
            dictReport_company_id_key.Clear()
            ' Handled by regular company srver for now. Included central-flag for future proofing.
            Dim ds_companies As DataSet = objws.fensavo_get_company_with_report_runner_15_2_156(StrCompany_id, StrCompany_key, IIf(bolRunning_in_central, "central", ""))
            If ds_is_valid(ds_companies) Then
                For Each row As DataRow In ds_companies.Tables(0).Rows
                    If Not IsDBNull(row.Item("company_id")) And Not IsDBNull(row.Item("company_key")) Then
                        If Not dictReport_company_id_key.ContainsKey(row.Item("company_id")) Then
                            dictReport_company_id_key.Add(row.Item("company_id"), row.Item("company_key"))
                        End If
                    End If
                Next
            End If
            ' This guarantees the scheduler's own company appears with its own key when the load
            ' finishes without error.
            If Not dictReport_company_id_key.ContainsKey(StrCompany_id) Then
                dictReport_company_id_key.Add(StrCompany_id, StrCompany_key)
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - get_report_company_key_id, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - get_report_company_key_id", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Get companies that shall Internal activities from central server.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub get_internal_activity_company_key_id()
        ' The dictionary is rebuilt from scratch on every call, replacing any clsCompanySettings
        ' objects held from earlier cycles.
        Try
            dictInternal_activity_company_id_key.Clear()
            Dim ds_companies As DataSet = objws.fensavo_get_company_with_internal_activities_15_2_156(StrCompany_id, StrCompany_key, IIf(bolRunning_in_central, "central", ""))
            If ds_is_valid(ds_companies) Then
                For Each row As DataRow In ds_companies.Tables(0).Rows
                    If Not IsDBNull(row.Item("company_id")) And Not IsDBNull(row.Item("company_key")) Then
                        If Not dictInternal_activity_company_id_key.ContainsKey(row.Item("company_id")) Then
                            ' Entries built from server rows set only company_id and company_key.
                            ' internal_activity_cycle reads the per-company offset from
                            ' dictCompany_time_difference_from_server instead.
                            Dim cs As New clsCompanySettings
                            cs.company_id = row.Item("company_id")
                            cs.company_key = row.Item("company_key")

                            dictInternal_activity_company_id_key.Add(row.Item("company_id"), cs)
                        End If
                    End If
                Next
            End If
            ' The fallback entry for the own company sets time_difference_from_server to 0
            ' explicitly.
            If Not dictInternal_activity_company_id_key.ContainsKey(StrCompany_id) Then
                Dim cs As New clsCompanySettings
                cs.company_id = StrCompany_id
                cs.company_key = StrCompany_key
                cs.time_difference_from_server = 0
                dictInternal_activity_company_id_key.Add(StrCompany_id, cs)
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - get_internal_activity_company_key_id, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - get_internal_activity_company_key_id", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub get_print_company_id_key()
        Try
            dictPrint_company_id_key.Clear()
            Dim ds_companies As DataSet = objws.fensavo_get_company_with_print_job(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds_companies) Then
                For Each row As DataRow In ds_companies.Tables(0).Rows
                    If Not IsDBNull(row.Item("company_id")) And Not IsDBNull(row.Item("company_key")) Then
                        ' The empty Then branch leaves out this one company_id when the scheduler
                        ' runs as this one StrCompany_id. All other rows fall through to the Else
                        ' branch.
                        If StrCompany_id = "T1001" AndAlso row.Item("company_id") = "1010" Then
                        Else
                            If Not dictPrint_company_id_key.ContainsKey(row.Item("company_id")) Then
                                dictPrint_company_id_key.Add(row.Item("company_id"), row.Item("company_key"))
                            End If
                        End If
                    End If
                Next
            End If
            ' The own company is added last, so a server row for it would already have supplied
            ' its key.
            If Not dictPrint_company_id_key.ContainsKey(StrCompany_id) Then
                dictPrint_company_id_key.Add(StrCompany_id, StrCompany_key)
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - get_internal_activity_company_key_id, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - get_internal_activity_company_key_id", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' get_schedule_table is expected to set dtSchedule_table, and a Nothing table makes this cycle
    ''' do nothing. clear_report_folder runs whenever a table exists, even if no reports are
    ''' scheduled.
    ''' </summary>
    Private Sub report_cycle()
        Try
            get_schedule_table()
            If dtSchedule_table IsNot Nothing Then
                clear_report_folder()
                If dtSchedule_table.Rows.Count = 0 Then
                    lblProgress_message.Text = "No reports are scheduled."
                    DebugLog("No reports are scheduled")
                Else
                    DebugLog("Processing reports " & dtSchedule_table.Rows.Count.ToString)
                    ' The label is preset to 1/N, and run_schedules then updates it for each
                    ' report that runs.
                    lblProgress_message.Text = "Processing report 1/" & dtSchedule_table.Rows.Count.ToString
                    run_schedules()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - report_cycle, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - report_cycle", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "Internal activity"
    Private Sub internal_activity_cycle()
        ' The shared company fields are saved before the loop because each iteration overwrites
        ' them. Called methods such as run_activities read StrCompany_id and StrCompany_key
        ' directly.
        Dim save_company_id As String = StrCompany_id
        Dim save_company_key As String = StrCompany_key
        Try
            save_company_id = StrCompany_id
            save_company_key = StrCompany_key
            ' Iterating the dictionary needs it to be non-Nothing; unlike the termination cycle,
            ' there is no Nothing check here. Any exception leaves the loop, so the remaining
            ' companies are skipped for this cycle.
            For Each kvp In dictInternal_activity_company_id_key
                If Not kvp.Value.company_key.EndsWith("x") Then
                    StrCompany_id = kvp.Key
                    StrCompany_key = kvp.Value.company_key

                    ' These three datasets are shared fields. fill_internal_activity_list attaches
                    ' them to every activity built for the current company, so they must be loaded
                    ' before that call.
                    dsMachine_running_orders = objws.fensavo_get_machines_running_orders(StrCompany_id, StrCompany_key)
                    dsAll_machines = objws.fensavo_get_all_machine_buffered(StrCompany_id, StrCompany_key, False)
                    dsInternal_activity_values = objws.fensavo_get_internal_activity_values(StrCompany_id, StrCompany_key, "", "", -1)

                    DebugLog("frmScheduler - internal_activity_cycle, Getting internal activities for company: " & StrCompany_id, "internal_activity")

                    get_internal_activity_table()
                    ' Companies missing from the time-difference map get an offset of 0.
                    fill_internal_activity_list(IIf(dictCompany_time_difference_from_server.ContainsKey(StrCompany_id), dictCompany_time_difference_from_server.Item(StrCompany_id), 0))
                    DebugLog("frmScheduler - Internal Activities found: " & lstInternal_activities.Count.ToString, "internal_activity")

                    If lstInternal_activities IsNot Nothing Then

                        If lstInternal_activities.Count = 0 Then
                            lblProgress_message.Text = "No activities found."
                            DebugLog("No activities found.", "internal_activity")
                        Else
                            lblProgress_message.Text = "Processing activities."
                            run_activities()
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmScheduler - internal_activity_cycle, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - internal_activity_cycle", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        Finally
            ' Finally restores the scheduler's own company even if a company failed partway
            ' through.
            StrCompany_id = save_company_id
            StrCompany_key = save_company_key
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lstInternal_activities from dtInternal_activity_table, one activity per row, or
    ''' several when the row's Machine_Id is "all" in any letter case.
    ''' </summary>
    Private Sub fill_internal_activity_list(ByVal time_difference_from_server As Integer)
        Dim internal_act As Internal_activity
        Dim internal_act_splits() As Internal_activity
        Try
            ' The list is cleared first, so activities from the previous company never carry over.
            lstInternal_activities.Clear()
            If dtInternal_activity_table IsNot Nothing Then
                If dtInternal_activity_table.Rows IsNot Nothing Then
                    For Each row As DataRow In dtInternal_activity_table.Rows
                        internal_act = New Internal_activity(row)
                        internal_act.Machine_running_orders = dsMachine_running_orders
                        internal_act.All_machines = dsAll_machines
                        internal_act.Internal_activity_values = dsInternal_activity_values
                        internal_act.Time_Difference_From_Server = time_difference_from_server
                        If internal_act.Machine_Id.ToLower = "all" Then
                            ' split expands an "all" row into several activities. A Nothing result
                            ' adds nothing for that row.
                            internal_act_splits = internal_act.split()
                            If internal_act_splits IsNot Nothing Then
                                lstInternal_activities.AddRange(internal_act_splits)
                            End If
                        Else
                            lstInternal_activities.Add(internal_act)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - fill_internal_activity_list, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - fill_internal_activity_list", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' For each activity with a Schedule, it first sets the next run on the first pass or after a
    ''' reset. It then runs the activity when both shall_perform_schema and shall_perform hold and
    ''' the optional UN check allows it. Whenever shall_perform_schema holds, it recalculates and
    ''' commits the next run, whether or not the activity ran.
    ''' </summary>
    Private Sub run_activities()
        Dim act_cnt As Integer
        Dim record_no As Integer
        Try

            If dtInternal_activity_table IsNot Nothing Then
                act_cnt = 0
                ' Each activity has its own Try, so one failing activity is logged and the loop
                ' moves on to the next.
                For Each ia As Internal_activity In lstInternal_activities
                    Try
                        If ia.Schedule IsNot Nothing Then
                            DebugLog("Examining activity: " & ia.Name & " on machine: " & ia.Machine_Id, "internal_activity")
                            ' Or evaluates both operands, so has_reset() is called even when
                            ' isFirst_time is true.
                            If ia.isFirst_time Or ia.has_reset() Then
                                DebugLog("Is first time or reset.", "internal_activity")
                                ia.calculate_next_perform(cbxDebug_log.Checked)
                                ia.commit()
                            End If
                            If ia.shall_perform_schema Then
                                DebugLog("Shall_perform_schema: True", "internal_activity")
                                If ia.shall_perform Then
                                    DebugLog("Shall_perform: True", "internal_activity")
                                    ' Defaults to True. An activity that is not an UN check, or
                                    ' whose check call throws, still runs.
                                    Dim unCheck_perform As Boolean = True
                                    If ia.IsUnCheck Then
                                        Try
                                            DebugLog("Activity is UN-Byte", "internal_activity")
                                            unCheck_perform = objws.fensavo_un_check_internal_activity(StrCompany_id, StrCompany_key, ia.Machine_Id)
                                            DebugLog("UN-Check perform: " & unCheck_perform, "internal_activity")
                                        Catch ex As Exception
                                            logg("Exception in frmScheduler when determining UNCheck, message: " & ex.Message)
                                            LeaveBreadCrumbs("Errors occurred frmScheduler - run_activities", Bugsnag.BreadcrumbType.Log)
                                            bugsnagClient.Notify(ex)
                                        End Try
                                    End If
                                    If unCheck_perform Then
                                        DebugLog("Activity " & ia.Name & " shall perform.", "internal_activity")
                                        ' act_cnt starts at 0 and counts only activities with a
                                        ' Schedule. The denominator is the row count of
                                        ' dtInternal_activity_table, which can differ from the
                                        ' list length after "all" rows are split.
                                        lblProgress_message.Text = "Processing activity " & act_cnt.ToString & "/" & dtInternal_activity_table.Rows.Count.ToString
                                        strReport_message = lblProgress_message.Text
                                        ' The record number returned is only written to the debug
                                        ' log.
                                        record_no = ia.start_activity("Scheduler", False, Nothing, 1)
                                        DebugLog("Activity " & ia.Name & " started. Record_no: " & record_no.ToString, "internal_activity")
                                    End If
                                Else
                                    DebugLog("Activity " & ia.Name & " shall not perform, rule-break, rescheduling activity.", "internal_activity")
                                End If
                                ' This runs for both branches of shall_perform, so an activity
                                ' that is due but blocked by a rule is still moved to its next
                                ' slot and committed.
                                ia.calculate_next_perform(cbxDebug_log.Checked)
                                ia.commit()
                            Else
                                DebugLog("Activity " & ia.Name & " shall not perform.", "internal_activity")
                            End If
                            act_cnt += 1
                        End If
                    Catch ex As Exception
                        logg("Exception in frmScheduler - run_activities while creating Internal_activity, message: " & ex.Message)
                        LeaveBreadCrumbs("Errors occurred frmScheduler - run_activities 2", Bugsnag.BreadcrumbType.Log)
                        bugsnagClient.Notify(ex)
                    End Try
                Next

            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - run_activities, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - run_activities 3", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' There is no Try here: an exception from shall_run or run_report propagates to report_cycle's
    ''' handler and ends processing of the remaining rows.
    ''' </summary>
    Private Sub run_schedules()
        Dim rpt_cnt As Integer
        If dtSchedule_table IsNot Nothing Then
            ' rpt_cnt is 1-based and advances for every row, including skipped ones. With 3 rows
            ' where only the third runs, the label shows 3/3.
            rpt_cnt = 1
            For Each row As DataRow In dtSchedule_table.Rows
                Dim setting_name As String
                Dim next_report_run As String

                ' Reading a missing column, or casting DBNull to String, throws. The value then
                ' falls back to "-" and is used only in log messages.
                Try
                    setting_name = row.Item("setting_name")
                Catch ex As Exception
                    setting_name = "-"
                End Try
                Try
                    next_report_run = row.Item("next_report_run")
                Catch ex As Exception
                    next_report_run = "-"
                End Try
                ' shall_run decides, from the row alone, whether this schedule entry is due. Only
                ' due rows update the progress label and are passed to run_report.
                If shall_run(row) Then
                    DebugLog("Report shall run. " & setting_name & " next report run: " & next_report_run)
                    lblProgress_message.Text = "Processing report " & rpt_cnt.ToString & "/" & dtSchedule_table.Rows.Count.ToString
                    strReport_message = lblProgress_message.Text
                    run_report(row)
                Else
                    DebugLog("Report shall not run. " & setting_name & " next report run: " & next_report_run)
                End If
                rpt_cnt += 1
            Next

        End If
    End Sub


End Class
