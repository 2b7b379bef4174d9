' Refreshes the machine status on a background worker and applies it to the form. DoWork runs off
' the UI thread: it fetches the status DataSet through get_machine_status_WS(False), copies
' selected object_status values into form fields, and fetches SF114 alarms at most every three
' minutes. RunWorkerCompleted runs on the UI thread: it hands the same DataSet to
' update_machine_status and then redraws the status, totals, order button, header, efficiency
' chart and tabs. It starts an immediate tmrControl tick when the status changes to S or R. The
' fields declared here pass data between the two handlers, and the DoWork values are read only
' after the worker finishes. Smaller helpers print the stop reason chart, save a manual
' consumption tool and list machine positions.
Imports dotnetCHARTING.WinForms
Imports DevExpress.XtraCharts
Imports System.Threading


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Filled from the first object_status row only while special function 323 is active; a DBNull
    ''' column is stored as 0.
    ''' </summary>
    Dim intSF323_current_pallet As Integer
    Dim dblSF323_total_pallet As Double
    Dim intSF323_remaining_pallet_warning As Integer

    ''' <summary>
    ''' Shift quantity and time figures copied in DoWork from the object_status table for later
    ''' display.
    ''' </summary>
    Dim dblGood_qty_shift2 As Double
    Dim dbltarget_qty_shift As Double
    Dim dblDiff_qty_shift As Double
    Dim dblDiff_time_shift As Double

    ''' <summary>
    ''' Together with bolFirst_piece_control, this makes the completion handler open the first piece
    ''' tab once the SF292 value is false; the flag is cleared only when that jump happens.
    ''' </summary>
    Dim bolQuick_jump_to_firstpiece As Boolean

    Public bolsf283_currently_active As Boolean


    ''' <summary>
    ''' Time of the last SF114 alarm fetch; while it still holds the default Date, the first DoWork
    ''' with SF114 active always fetches.
    ''' </summary>
    Dim dtLast_SF114_update As Date


    ''' <summary>
    ''' Set to True after every completion pass that reaches update_machine_status without an
    ''' exception.
    ''' </summary>
    Public bolRe_run_update_machine_status As Boolean

    ''' <summary>
    ''' Chooses which chart btnStat_stop_reason_print prints: the pareto chart when True, otherwise
    ''' chStop_reason.
    ''' </summary>
    Public bolStat_stop_reason_pareto As Boolean

    Dim dblM_today_calendar As Double



    ''' <summary>
    ''' True only while the completion handler shows btnOrder_function in one of its alert states;
    ''' it gates the SF78 forced stop dialog.
    ''' </summary>
    Dim bolShowbtnOrder_function As Boolean

    ''' <summary>
    ''' "yes" makes the completion handler show the forced stop state; set_force_stop_enabled falls
    ''' back to "no" on any failure.
    ''' </summary>
    Dim strForce_stop_enabled As String

    ''' <summary>
    ''' One of these three is shown in gbpDepartment, chosen by strDefaultGroupBy.
    ''' </summary>
    Public strDepartment_desc As String
    Dim strZone_desc As String
    Dim strCategory_desc As String

    Dim strConsumption_tool_id As String
    Dim strConsumption_tool_description As String
    Dim strConsumption_position As String

    '   Special funtions
    Dim special_function78_status As String
    Dim special_function278_status As String
    '   Special funtions, end
    Dim old_m_status As String

    ''' <summary>
    ''' The value "drec" gives the order button its red alert text, ahead of the prepare and forced
    ''' stop states.
    ''' </summary>
    Dim strLast_id_key As String

    ''' <summary>
    ''' Only element 1 is read here; an empty value there turns the batch menu red.
    ''' </summary>
    Dim r_batch_no() As String

    ''' <summary>
    ''' Runs on the worker thread and touches only fields and web service calls; the result goes
    ''' into e.Result so that RunWorkerCompleted can read it.
    ''' </summary>
    Private Sub bgwVerify_machine_status_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwVerify_machine_status.DoWork
        Try

            If bolbgwLogging Then logg("***Verify machine_status, doWork, start", , , "")
            ' e.Result is typed Object, so the table and row reads below are late-bound; they
            ' expect object_status to hold at least one row, and any failure falls through to the
            ' outer Catch.
            e.Result = get_machine_status_WS(False)
            If special_function323_status = "active" Then
                intSF323_current_pallet = IIf(IsDBNull(e.Result.tables("object_status").rows(0).item("pallet_current")), 0, e.Result.tables("object_status").rows(0).item("pallet_current"))
                intSF323_remaining_pallet_warning = IIf(IsDBNull(e.Result.tables("object_status").rows(0).item("remaining_pallet_warning")), 0, e.Result.tables("object_status").rows(0).item("remaining_pallet_warning"))
                dblSF323_total_pallet = IIf(IsDBNull(e.Result.tables("object_status").rows(0).item("pallet_total")), 0, e.Result.tables("object_status").rows(0).item("pallet_total"))
            End If

            If special_function114_status = "active" Then
                ' Alarm data is refetched at most once every 3 minutes: with a last update at
                ' 10:00, a pass at 10:02 skips and a pass at 10:04 fetches and resets the
                ' timestamp.
                If IIf(DateAdd(DateInterval.Minute, 3, dtLast_SF114_update) < Now, True, False) = True Then
                    dsSF114_active_alarm = objws.fensavo_get_active_alarm(StrCompany_id, StrCompany_key, strMachine_id)
                    Me.dsSF114_recent_alarms = objws.fensavo_get_recent_alarms(StrCompany_id, StrCompany_key, strMachine_id, 5)
                    dtLast_SF114_update = Now
                End If
            End If

            If special_function256_status = "active" Then
                perform_sf256_refresh()
            End If

            If special_function283_status = "active" Then
                ' Forced to False when SF283 is not active, so a value read during an earlier
                ' activation does not persist.
                bolsf283_currently_active = e.Result.tables("object_status").rows(0).item("sf_283_currently_active")
            Else
                bolsf283_currently_active = False
            End If

            Dim dstbl As DataTable
            Try
                ' TryCast yields Nothing when the item is not a DataTable; the check below then
                ' skips the shift figures and keeps their previous values.
                dstbl = TryCast(e.Result.tables("object_status"), DataTable)
            Catch ex As Exception

            End Try
            If Not IsNothing(dstbl) Then
                dblGood_qty_shift2 = IIf(dstbl.Columns.Contains("good_qty_shift2"), IIf(IsDBNull(dstbl.Rows(0).Item("good_qty_shift2")), 0, dstbl.Rows(0).Item("good_qty_shift2")), 0)
                dbltarget_qty_shift = IIf(dstbl.Columns.Contains("target_qty_shift"), IIf(IsDBNull(dstbl.Rows(0).Item("target_qty_shift")), 0, dstbl.Rows(0).Item("target_qty_shift")), 0)
                dblDiff_qty_shift = IIf(dstbl.Columns.Contains("Diff_qty_shift"), IIf(IsDBNull(dstbl.Rows(0).Item("Diff_qty_shift")), 0, dstbl.Rows(0).Item("Diff_qty_shift")), 0)
                dblDiff_time_shift = IIf(dstbl.Columns.Contains("diff_time_shift"), IIf(IsDBNull(dstbl.Rows(0).Item("Diff_time_shift")), 0, dstbl.Rows(0).Item("Diff_time_shift")), 0)
            End If

        Catch ex As Exception
            ' Errors are only logged; if the web service call threw, e.Result stays Nothing and
            ' the completion handler still runs.
            logg("Exception In frmEtouch - bgwVerify_machine_status_DoWork, Message:  " + ex.Message, , , "")
        End Try

        If bolbgwLogging Then logg("***Verify machine_status, doWork, stop", , , "")
    End Sub
    ''' <summary>
    ''' Reads the server's forced stop flag. When BolProxy is set, the proxy is recreated first, and
    ''' Trim strips padding so the value compares equal to "yes" in the completion handler.
    ''' </summary>
    Private Sub set_force_stop_enabled()
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            strForce_stop_enabled = objws.fensavo_get_forced_stop(StrCompany_id, StrCompany_key, strMachine_id)
            strForce_stop_enabled = Trim(strForce_stop_enabled)
        Catch ex As Exception
            logg("error , " + ex.Message, , , "")
            strForce_stop_enabled = "no"
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork. update_machine_status must process the fresh DataSet
    ''' before the Empty_/Fill_ routines redraw the screen from it, and each group of steps has its
    ''' own Try so one failure does not block the later steps.
    ''' </summary>
    Private Sub bgwVerify_machine_status_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwVerify_machine_status.RunWorkerCompleted
        ' When the handler is not on the control's thread, the whole refresh is skipped for this
        ' cycle rather than marshalled.
        If btnOrder_function.InvokeRequired = True Then
            logg("bgwVerify_machine_status : Invoke_Required, skipping sub ...")
            Exit Sub
        End If
        Try
            ' Kept in its own Try so a failed order read still lets the status refresh run.
            fill_running_order_screen()
        Catch ex As Exception
            logg("Failed reading running orders in bgwVerify_machine_status_RunWorkerCompleted, rem_qty might not be in synch ...()")
        End Try
        Try
            If bolbgwLogging Then logg("***** bgwVerify_machine_status_RunWorkerCompleted started at " & Now.ToString)
            Try

                If special_function114_status = "active" Then
                    If tabeTouch.SelectedTab.Name = "tabpSF114" Then
                        update_sf114_GUI()
                    End If
                End If

                ' Nothing when DoWork failed before setting e.Result.
                Dim dstbl = TryCast(e.Result, DataSet)
                update_machine_status(dstbl)
                bolRe_run_update_machine_status = True


                Verify_order_produced_qty()
                Empty_machine_status()
                Fill_Machine_status()
                Fill_Overview_data()
                Empty_card_total_screen()
                fill_card_total()


                ' The first piece tab is left automatically once preparation is switched off.
                If tabeTouch.SelectedTab.Name = "tabpFirst_piece" And strPrepare_status = "off" Then
                    show_tab(False)
                End If


                ' The batch menu colour is managed here only when SF278 is unset. Without SF244 it
                ' turns red when the running card has an empty batch number; with SF244 the SF244
                ' warning flag decides.
                If special_function278_status = "" Then
                    If special_function244_status = "" Then
                        If Not IsNothing(r_cardno) Then
                            If bolBatch = True Then
                                If r_batch_no(1) = "" Then
                                    batch_menu.ForeColor = Color.Red
                                Else
                                    batch_menu.ForeColor = Color.Black
                                End If
                            End If
                        End If
                    Else
                        If bolSF244_show_warning = True Then
                            batch_menu.ForeColor = Color.Red
                        Else
                            batch_menu.ForeColor = Color.Black
                        End If
                    End If

                End If

                '-------------- SHOW/Updte btnOrder_function

                If strLast_id_key = "drec" Then
                    ' Precedence is drec first, then prepare on, then forced stop; only these
                    ' three branches set bolShowbtnOrder_function to True.
                    btnOrder_function.BringToFront()
                    btnOrder_function.Text = tlFensavo.Tl(74)
                    btnOrder_function.BackColor = Color.Red
                    bolShowbtnOrder_function = True
                Else
                    If strPrepare_status = "on" Then
                        btnOrder_function.BringToFront()
                        btnOrder_function.Text = tlFensavo.Tl(616)
                        btnOrder_function.BackColor = Color.Transparent
                        bolShowbtnOrder_function = True
                    Else
                        If strForce_stop_enabled = "yes" Then
                            btnOrder_function.BringToFront()
                            ' The forced stop state also recolours the status sign, not just the
                            ' button.
                            m_status_sign.BackColor = Color.Firebrick
                            btnOrder_function.Text = tlFensavo.Tl(125)
                            btnOrder_function.BackColor = Color.Red
                            bolShowbtnOrder_function = True
                        Else
                            ' Only the background and the flag are reset; the button text and
                            ' z-order keep their last values.
                            btnOrder_function.BackColor = Color.Transparent
                            bolShowbtnOrder_function = False
                        End If
                    End If

                End If
                Dim VideoMemoryFont = FontFamily.GenericSansSerif


                If special_function36_status = "active" Then
                    set_machine_info_upper_left(strMachine_description)
                Else
                    set_machine_info_upper_left(strMachine_id)
                End If

                ' UCase makes the group-by match case-insensitive; any other value shows the
                ' department description.
                Select Case UCase(strDefaultGroupBy)
                    Case "ZON" : gbpDepartment.Text = strZone_desc
                    Case "KATEGORI" : gbpDepartment.Text = strCategory_desc
                    Case Else : gbpDepartment.Text = strDepartment_desc
                End Select


                Try
                    Dim temp_ME As Double = 0
                    ' Example: 300 run minutes and 100 calendar stop minutes give 300 / 400 * 100
                    ' = 75. With both at 0, the floating division 0/0 gives NaN, which is stored
                    ' as 0.
                    temp_ME = (intRun_time_today / (intRun_time_today + intCalendar_stop_time_today)) * 100
                    If temp_ME.ToString <> "NaN" Then
                        today_ME = Math.Round(temp_ME, 0)
                    Else
                        today_ME = 0
                    End If

                    Dim dblTotal_minutes As Double
                    ' SF188 charts against shift minutes instead of the calendar minutes for the
                    ' day.
                    If special_function188_status = "active" Then
                        dblTotal_minutes = dblT_shift
                    Else
                        dblTotal_minutes = dblM_today_calendar
                    End If


                    statistics_machine_update_chart(chMachine_today_rapport, dblTotal_minutes, IIf(special_function36_status = "active", strMachine_description, strMachine_id), 90, 134)
                    chMachine_today_rapport.RefreshChart()
                    ' Pending window messages are processed so the refreshed chart paints before
                    ' listeners of the event run.
                    Application.DoEvents()

                    ' Raised only when every earlier step in this Try succeeded.
                    RaiseEvent evtVerify_machine_status_triggered()

                Catch ex As Exception
                    logg("Errors occurred in bgwVerify_machine_status, trying to update dashboard, message : " & ex.Message)
                End Try
            Catch ex As Exception
                logg("Errors occurred in bgwVerify_machine_status, RunWorkerCompleted, trying to update machine efficiencychart, message : " & ex.Message)
            End Try


            ' The receipt flag is cleared as soon as the machine is running again.
            If bolMachine_running = True And bolMachine_receipt = True Then bolMachine_receipt = False

            Try
                If special_function50_status = "active" Then
                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    dtLast_cycle = objws.fensavo_get_last_cycle_interval(StrCompany_id, StrCompany_key, strMachine_id)
                    Dim dtcycle_interval As Integer
                    Dim dtDate_now As Date

                    ' The interval is clamped to 0..999 seconds: a last cycle 20 minutes ago gives
                    ' 1200, stored as 999; a future time gives 0. A non-date value or one on or
                    ' before 1900-01-01 also gives 0.
                    If IsDate(dtLast_cycle) = True Then
                        If dtLast_cycle > CDate("1900-01-01") Then
                            dtDate_now = Now
                            dtcycle_interval = DateDiff(DateInterval.Second, dtLast_cycle, dtDate_now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                            If dtcycle_interval < 0 Then dtcycle_interval = 0
                            If dtcycle_interval > 999 Then dtcycle_interval = 999

                        Else
                            dtcycle_interval = 0
                        End If
                    Else
                        dtcycle_interval = 0

                    End If
                    ' Shown whenever SF50 is active, whatever the interval came out to.
                    lblSF50.Visible = True
                End If

                ' The flag is set before ShowDialog so later completion passes cannot open a
                ' second dialog. ShowDialog blocks this handler until the dialog closes, and this
                ' code does not reset the flag.
                If special_function78_status = "active" And bolShowbtnOrder_function = True And bolSF78_form_is_showing = False And strPrepare_status <> "on" Then
                    bolSF78_form_is_showing = True
                    Dim frm_forced_stop_in_progress As New frmSF78_forced_stop_in_progress
                    frm_forced_stop_in_progress.ShowDialog()
                    frm_forced_stop_in_progress.Dispose()
                End If

                Try
                    If special_function114_status = "active" Then
                        ' SF114 rebuilds both running order lists after its screen update, even
                        ' though fill_running_order_screen already ran at the top.
                        SF114_update_screen()
                        empty_running_orders_list_screen()
                        fill_running_order_screen()
                        empty_show_all_running_orders()
                        fill_all_running_orders()
                    End If
                Catch ex As Exception
                    logg("Errors occurred in bgwVerify_machine_status_RunWorkerCompleted when trying to update SF114 with running orders, message : " & ex.Message)
                End Try

                ' On a change to status S with no automatic stop reason, tmrControl is restarted
                ' and ticked at once instead of waiting for its interval.
                If m_status <> old_m_status And m_status = "S" And strAutomatic_stop_reason = "" Then
                    tmrControl.Enabled = False
                    ' Turning Enabled off and on restarts the timer's countdown, so the next
                    ' regular tick comes a full interval after this manual one.
                    tmrControl.Enabled = True
                    tmrControl_Tick(Nothing, Nothing)
                End If

                If m_status <> old_m_status And m_status = "R" Then
                    tmrControl.Enabled = False
                    tmrControl.Enabled = True
                    tmrControl_Tick(Nothing, Nothing)
                End If


                ' The stopped tab is left once a stop reason has been recorded for the current
                ' stop.
                If bolMachine_running = False And tabeTouch.SelectedTab.Name = "machine_stopped" And strCurrent_stop_reason <> "" Then
                    show_tab(False)
                End If


            Catch ex As Exception
                logg("Errors occurred in bgwVerify_machine_status, trying to update dashboard, message : " & ex.Message)
            End Try

            ' A loaded card means an order is running, so the "no order" tab is left.
            If Not IsNothing(r_cardno) Then
                If tabeTouch.SelectedTab.Name = "tabpMachine_running_no_order" Then show_tab(False)
            End If

            If bolbgwLogging Then logg("***** bgwVerify_machine_status_RunWorkerCompleted completed at " & Now.ToString)
        Catch ex As Exception
            logg("Errors occurred in bgwVerify_machine_status_RunWorkerCompleted, full function, message : " & ex.Message)
        End Try


        ' A separate Try so the SF292 and first piece steps still run when the dashboard refresh
        ' failed; errors here are ignored.
        Try

            If special_function292_status = "active" Then
                If objSF292_state.SF292_status_updated = False Then
                    ' Runs only while the SF292 state object reports that its status is not yet
                    ' updated.
                    sf292_prevents_first_piece(False)
                End If
            End If


            ' The jump and the clearing of the flag both wait for SF292 to be False, so the jump
            ' is retried on each later completion until then.
            If bolQuick_jump_to_firstpiece = True And bolFirst_piece_control = True Then
                If objSF292_state.SF292_value = False Then
                    tabeTouch.SelectTab("tabpFirst_piece")
                    bolQuick_jump_to_firstpiece = False
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The plain chart is hidden, enlarged to 1000x600 and printed in landscape, then shown again
    ''' at 824x437; the pareto chart prints through its own Print method.
    ''' </summary>
    Private Sub btnStat_stop_reason_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStat_stop_reason_print.Click

        Try
            If bolStat_stop_reason_pareto = False Then
                chStop_reason.Hide()
                chStop_reason.Height = 600
                chStop_reason.Width = 1000
                pdChart_stop_reason.DefaultPageSettings.Landscape = True
                pdChart_stop_reason.Print()
                chStop_reason.Show()
                chStop_reason.Height = 437
                chStop_reason.Width = 824
            Else
                chStop_reason_pareto_chart.Print()
            End If

        Catch ex As Exception
            logg("Errors occurred in btnStat_stop_reason_print_Click, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Saves a manual consumption tool through the web service, passing the current shift and the
    ''' running production order r_porder(1). It returns True only when the service answers "OK";
    ''' any other answer is thrown so that it shares the log-and-return-False path. The parameters
    ''' shadow the form fields of the same names.
    ''' </summary>
    Private Function save_consumption_tool_new_Manual_tool(ByVal strConsumption_tool_id As String, ByVal strConsumption_tool_description As String, ByVal strGroup As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String) As Boolean
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim save_result As String
            save_result = objws.fensavo_save_new_manual_consumption_tool_3_0_S(StrCompany_id, StrCompany_key, strConsumption_tool_id, strGroup, strConsumption_tool_description, strConsumption_position, dblInterval, dblCost, strSupplier, intShift, 0, r_porder(1))
            If save_result <> "OK" Then
                Throw New Exception("Error occurred when callin fensavo_save_new_manual_consumption_tool_3_0_S, check webserverlog for further details.")
            End If


        Catch ex As Exception
            logg("Error occurred in routine save_consumption_tool_new_Manual_tool, message : " & ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Fills the given ListBox with column index 3 of each row in the first table of the machine
    ''' position DataSet, and does nothing when no machine id is set. int_row moves in step with the
    ''' For Each, so item i comes from row i. A failure is logged and leaves the items added so far.
    ''' </summary>
    Private Sub load_machine_position(machine_position_listbox As ListBox)
        Dim dsSF81_tool_position As DataSet
        Dim int_row As Integer = 0
        Try
            '   Load position
            If strMachine_id <> "" Then
                machine_position_listbox.Items.Clear()
                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If
                Dim strPorder As String
                Dim strCardno As String
                Dim strOp_number As String

                strPorder = r_porder(1)
                strCardno = r_cardno(1)
                strOp_number = r_op_number(1)


                dsSF81_tool_position = objws.fensavo_get_machine_position(StrCompany_id, StrCompany_key, strMachine_id)
                For Each dRow As DataRow In dsSF81_tool_position.Tables(0).Rows
                    machine_position_listbox.Items.Add(dsSF81_tool_position.Tables(0).Rows(int_row).Item(3))
                    int_row += 1
                Next
            End If
        Catch ex As Exception
            logg("Error load_machine_position, " & ex.Message)
            Exit Sub

        End Try
    End Sub
End Class
