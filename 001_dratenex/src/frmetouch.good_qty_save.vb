' Takes a good-quantity entry from the operator, checks it, and reports it to the web service,
' with optional pre-steps driven by the active special functions. It also contains the overview
' scroll buttons, the start-up scrap confirmation, and the background refresh of running and
' planned orders. The save button collects the entry, runs the special-function steps that can
' stop the report, converts the quantity with any recalculation factor, and calls
' send_good_qty_WS. send_good_qty_WS raises objws.Timeout for the call and restores the saved
' value in Finally. bgwVerify_orders reads order data in DoWork and redraws the order panels in
' RunWorkerCompleted, which runs on the form's thread.
Imports System.Linq
Imports System.Threading
Imports System.Net.Sockets
Imports dratenex.frmScrap_selected
Imports System.ComponentModel
Imports NCalc
Imports Newtonsoft.Json
Imports DevExpress.XtraTab
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TabControl
Imports System.Data.SqlClient
Imports dratenex.LinkedStrings.clnkLD
Imports dratenex.frmetouch_functions


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Each check below ends the handler with Exit Sub when it fails, so the tmrControl restart at
    ''' the bottom only runs when the flow reaches the end or an exception is caught.
    ''' </summary>
    Private Sub btnGood_qty_save_Click(sender As Object, e As EventArgs) Handles btnGood_qty_save.Click

        Try


            Dim intDetail_qty As Integer
            Dim sGood_Qty As String
            Dim detail_success As Boolean
            Dim report_date As String
            Dim strWarehouse_location As String

            ' scrap_card is only overwritten when a card is selected; otherwise it keeps its value
            ' from an earlier report.
            If strLast_card_no_selected <> "" Then
                scrap_card = strLast_card_no_selected
            End If


            'start/stop order if needed (SF245)
            If special_function245_status = "active" And selected_planned <> 0 Then
                ' SF245 only runs when a planned order is selected, and a failed start or stop
                ' aborts the report.
                If Not SF245_create_wo_record_if_needed(strLast_card_no_selected, strMachine_id) Then
                    logg("btnGood_qty_save : Failed starting / stopping order using SF245, when trying to report good quantity.")
                    Exit Sub
                End If

            End If


            'start/stop order if needed (SF99)
            If special_function99_status = "active" And ((selected_running = 0) Or (selected_planned = 0)) Then
                ' Runs when either the running or the planned selection is empty, and proceeds
                ' only on an exact "OK" reply.
                If create_wo_record_if_needed(sf99_selected_row, strMachine_id) <> "OK" Then
                    logg("Failed starting/stopping order when reporting good_qty ...")
                    Exit Sub
                End If
            End If


            If special_function214_status = "active" Then
                If create_wo_record_if_needed(sf214_selected_row, strMachine_id) <> "OK" Then
                    logg("Failed starting/stopping order when reporting good_qty, SF214 trigger this ...")
                    Exit Sub
                End If
            End If


            ' The label is reset before validation, so an entry rejected below leaves "---"
            ' showing.
            lbl_prod_qty_order.Text = "---"

            ' Zero means no limit. The absolute value is compared, so negative corrections are
            ' capped too: with a limit of 500, an entry of "-600" gives 600 and is refused.
            If intMax_manual_qty <> 0 Then
                If intMax_manual_qty < Math.Abs(StringToDouble(txtGood_qty_number.Text.ToString)) Then
                    MsgBox(tlFensavo.Tl(5972).Replace("[x]", intMax_manual_qty.ToString), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If
            End If


            ' The local clock is shifted back by intTime_diff seconds, so with intTime_diff = 30
            ' the report is stamped 30 seconds before now.
            report_date = date_to_string(DateAdd(DateInterval.Second, -intTime_diff, Now))

            sGood_Qty = txtGood_qty_number.Text

            If sGood_Qty = "" Then
                MsgBox(tlFensavo.Tl(1077) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(581))
                Exit Sub
            ElseIf Not IsNumeric(sGood_Qty) Then
                MsgBox(tlFensavo.Tl(1077) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(581))
                Exit Sub
            ElseIf Strings.Right(sGood_Qty, 1) = "-" Then
                MsgBox(tlFensavo.Tl(1250) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(581))
                Exit Sub
            Else
                ' Val returns a Double that is rounded into the Integer used for the local
                ' counters, while the web service gets the StringToDouble value: "7.5" sends 7.5
                ' but adds 8 locally.
                intDetail_qty = Val(sGood_Qty)
            End If

            'SF99-Cancellation prior to reporting good qty if the order has been canceled...
            If special_function99_status = "active" And strSF99_selected_card <> "" Then

                ' Asks the server whether this quantity completes the SF99 card against its
                ' planned operation quantity. The cancellation is only offered then, and its
                ' outcome is logged without stopping the report.
                If objws.fensavo_is_fully_reported_card_no(StrCompany_id, StrCompany_key, strSF99_selected_card, StringToDouble(txtGood_qty_number.Text), sf99_selected_row("planned_op_qty")) Then

                    If MsgBox(tlFensavo.Tl(2917), MsgBoxStyle.YesNo, tlFensavo.Tl(2918)) = MsgBoxResult.Yes Then
                        If objws.fensavo_create_order_cancellation_16_1_29(StrCompany_id, StrCompany_key, strSF99_selected_card, sf99_selected_row("planned_op_qty"), 0, strMachine_id, strErp_reporting_resource, cancellation_reasons.visma_236_Avbrott_serviceavbrott) Then
                            logg("Cancellation created successfully, strSF99_selected_card : " & strSF99_selected_card & ", strMachine_id : " & strMachine_id & ", strErp_reporting_resource : " & strErp_reporting_resource)
                        Else
                            logg("FAILED creating cancellation, strSF99_selected_card : " & strSF99_selected_card & ", strMachine_id : " & strMachine_id & ", strErp_reporting_resource : " & strErp_reporting_resource)
                        End If

                    End If

                End If

                ' The SF99 card is copied into scrap_card before clear_sf99_variables runs, so the
                ' report below still goes to that card.
                scrap_card = strSF99_selected_card
                clear_sf99_variables()

            End If

            'SF113 Print pallet tag prior to reporting good qty ....
            If special_function113_status = "active" Then

                ' Falls back to the last selected card. If both are empty, the SF113 check below
                ' is skipped and reporting continues.
                If scrap_card = "" Then
                    logg("btnGood_qty_save : scrap_card = [EMPTY], trying to assign alternative card_no ...")
                    scrap_card = IIf(strLast_card_no_selected <> "", strLast_card_no_selected, "")
                End If

                If scrap_card <> "" Then
                    If Not check_SF113_previous_reportings(True, scrap_card) Then
                        Exit Sub
                    End If
                End If

            End If

            ' SF192 and SF349 both get the same parsed quantity, and either can veto the report.
            If special_function192_status = "active" Then
                ' StringToDouble reads "12.5" and "12,5" as 12.5 on any culture.
                If Not verify_SF192_reporting(scrap_card, StringToDouble(sGood_Qty)) Then
                    Exit Sub
                End If
            End If

            If special_function349_status = "active" Then
                If Not verify_SF349_reporting(scrap_card, StringToDouble(sGood_Qty)) Then
                    Exit Sub
                End If
            End If

            ' strWarehouse_location stays Nothing unless SF240 is active and the selection is not
            ' the last operation.
            If special_function240_status = "active" _
            And Not bolLast_last_op_selected Then
                strWarehouse_location = get_SF240_warehouselocation(StrCompany_id, strMachine_id)
            End If

            ' The SF116 path divides by the monitor factor (100 with factor 4 sends 25) and passes
            ' no order, operation or warehouse values. The flag is cleared so only this one report
            ' uses it.
            If bolSF116_use_alternate_recalc_factor = True Then
                detail_success = send_good_qty_WS(scrap_card, StringToDouble(sGood_Qty) / dblAlternate_unit_recalc_factor_MONITOR, report_date, "")
                bolSF116_use_alternate_recalc_factor = False
            Else
                Dim dblSF123_factored_good_qty As Double

                dblSF123_factored_good_qty = StringToDouble(sGood_Qty)

                If special_function123_status = "active" Then
                    ' SF123 divides the entry by the last selected factor, so 60 with factor 12 is
                    ' sent as 5.
                    dblSF123_factored_good_qty = dblSF123_factored_good_qty / dblSF123_last_selected_recalc_factor
                End If

                detail_success = send_good_qty_WS(scrap_card, dblSF123_factored_good_qty, report_date, "", , , strLast_wo_selected, strLast_op_selected, strLast_ManufactOrderLineNo, strWarehouse_location)
            End If

            ' Previous totals are captured before dblGood_qty grows. With dblGood_qty 40 and an
            ' entry of 10, dblManual_qty and strCard_total become 40 and dblGood_qty becomes 50.
            If detail_success Then
                If special_function2_status = "active" Then
                    dblCurrent_detail = dblCurrent_detail + intDetail_qty
                    ' The SF2 detail counter is clamped at zero, so 3 plus an entry of -5 gives 0.
                    If dblCurrent_detail < 0 Then
                        dblCurrent_detail = 0
                    End If
                End If
                dblManual_qty = dblGood_qty
                dblMachine_manual_qty = intTotal_prod_order - dblTotal_scrap_qty + dblGood_qty
                strCard_total = dblGood_qty
                dblGood_qty = dblGood_qty + intDetail_qty
                lbl_prod_qty_order.Text = alternative_unit_recalc_factor_adjusted_qty(dblGood_qty, False)
                ' The tab is only switched here when no history reload is pending; the reload
                ' block below takes over navigation otherwise.
                If bolReload_history = False Then
                    show_tab(False)
                End If
            Else
                MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(581))
            End If


            If bolReload_history Then
                ' Listeners are told which card changed, the order view is reopened, the flag is
                ' cleared so it fires once, and DoEvents lets the UI repaint.
                RaiseEvent Historical_orders_reload_needed(scrap_card)
                other_menu_show_order_Click(Nothing, Nothing)
                bolReload_history = False

                Application.DoEvents()

            End If

            ' The SF214 OPC value is reset whether or not the report succeeded, and tmrSF214
            ' starts only on an "ok" reply.
            If special_function214_status = "active" Then
                If objws.fensavo_set_reset_SF214_OPC_value(StrCompany_id, StrCompany_key, strMachine_id, True) = "ok" Then
                    tmrSF214.Enabled = True
                End If
            End If


        Catch ex As Exception
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            logg("Errors occurred in btnGood_qty_save, message : " & ex.Message)
        End Try

        ' Switching the timer off and on restarts its interval from this moment.
        tmrControl.Enabled = False
        tmrControl.Enabled = True

    End Sub


    ''' <summary>
    ''' Builds a semicolon-separated "GOOD QTY" message with machine, quantity and time, and sends
    ''' it over TCP with 5000 ms limits. card_no is not part of the message, and the date uses the
    ''' default ToString format rather than date_to_string.
    ''' </summary>
    Private Sub send_good_qty_TCP(card_no As String, good_qty As Integer)

        Dim sqty As String
        Dim report_date As String


        report_date = DateAdd(DateInterval.Second, -intTime_diff, Now).ToString

        sqty = "GOOD QTY;" & strMachine_id & ";" & good_qty & ";" & report_date & ";"
        TCPServer.TCPSend(strIP_fensavo_collector, sqty, 5000, 5000)


    End Sub


    ''' <summary>
    ''' Picks the employee and reporting machine, runs the optional SF269 record creation, then
    ''' reports through the SF56 call or the JSON receive_good_qty call. It returns True only when
    ''' the outcome maps to "OK". An exception shows a message box, logs it and returns False.
    ''' </summary>
    Public Function send_good_qty_WS(card_no As String, good_qty As Double, trans_time As String, good_note As String, Optional strReporting_machine_id As String = "", Optional bolAssign_porder As Boolean = False,
                                     Optional ManufactOrderNo As String = "", Optional ManufactRowNo As String = "", Optional ManufactOrderLineNo As String = "",
                                     Optional strWarehouse_location As String = "") As Boolean

        Dim strReturm_msg As String
        Dim sendgood_Qty_success As Boolean
        Dim sTransaction_type As String
        Dim strTemp_employee As String
        ' The timeout is saved before any proxy swap, so Finally writes it onto whatever objws is
        ' at that point.
        Dim intStored_timeout As Integer = objws.Timeout


        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()

            End If

            ' Twenty seconds covers the SF269 step; the limit is raised to 40 seconds before the
            ' actual report.
            objws.Timeout = 20000

            ' A pallet machine responsible, when set, is reported instead of the logged-in
            ' employee.
            If strPallet_flag_good_machine_resp = "" Then
                strTemp_employee = StrEmployee
            Else
                strTemp_employee = strPallet_flag_good_machine_resp
            End If

            If strReporting_machine_id = "" Then strReporting_machine_id = strMachine_id

            'Create wo-record based if SF269 is active...
            If special_function269_status = "active" Then
                Dim intReturnCode As Integer

                ' Card and machine come from find_next_card_no and find_next_machine_id on the
                ' last selected card, not from card_no. Any return code other than -1 forces
                ' assign_p_order to True.
                intReturnCode = create_wo_record_if_needed(find_next_card_no(strLast_card_no_selected), find_next_machine_id(strLast_card_no_selected))

                If intReturnCode = -1 Then
                    logg("btnScrap_save_click, Could not create wo-record for card_no [" & strLast_card_no_selected & "]")
                End If

                If intReturnCode <> -1 Then
                    bolAssign_porder = True
                End If
            End If


            objws.Timeout = 40000


            If special_function56_status = "active" Then
                ' The SF56 call reports against p_order_no and does not send the order, row, line,
                ' warehouse or assign values.
                strReturm_msg = objws.fensavo_receive_good_qty_by_p_order(StrCompany_id, StrCompany_key, strReporting_machine_id, trans_time, card_no, good_qty, strTemp_employee, good_note, p_order_no)
            Else
                'Return value
                strReturm_msg = ""
                ' The JSON call bundles every value by name. A call_code of 0 is mapped to "OK" so
                ' both paths share the check below.
                Dim jr As New FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_good_qty)
                Dim return_val As New FensavoReturnData

                jr.AddValue("machine_id", strReporting_machine_id)
                jr.AddValue("card_no", card_no)
                jr.AddValue("trans_time", trans_time)
                jr.AddValue("assign_p_order", bolAssign_porder)
                jr.AddValue("manufactorderno", ManufactOrderNo)
                jr.AddValue("manufactrow", ManufactRowNo)
                jr.AddValue("manufactorder_line_no", ManufactOrderLineNo)
                jr.AddValue("warehouse_location", strWarehouse_location)
                jr.AddValue("employee", strTemp_employee)
                jr.AddValue("good_qty", good_qty)
                return_val = jr.Execute

                If return_val.call_code = 0 Then
                    strReturm_msg = "OK"
                Else
                    logg("Failed to report good quantity, returnmessage : " & return_val.call_message)
                End If

            End If


            ' The comparison ignores case, so an "ok" reply also counts as success.
            If UCase(strReturm_msg) = "OK" Then
                sendgood_Qty_success = True

            Else
                sendgood_Qty_success = False
            End If


        Catch ex As Exception
            MsgBox("Ett fel uppstod när data skulle sparas.." & ex.Message)
            logg("Error sending good qty " & ex.Message)
        Finally
            objws.Timeout = intStored_timeout
        End Try

        Return sendgood_Qty_success

    End Function


    ''' <summary>
    ''' Reports an integer quantity with next_pg in the machine position of
    ''' fensavo_receive_good_qty_2_6, using the same employee choice and timeout handling as
    ''' send_good_qty_WS. Unlike that method, the "OK" match here is case-sensitive.
    ''' </summary>
    Private Function send_good_qty_next_pg_WS(card_no As String, good_qty As Integer, trans_time As String, good_note As String, next_pg As String) As Boolean

        Dim strReturm_msg As String
        Dim sendgood_Qty_success As Boolean
        Dim sTransaction_type As String
        Dim strTemp_employee As String
        Dim intStored_timeout As Integer = objws.Timeout

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()

            End If

            objws.Timeout = 20000

            If strPallet_flag_good_machine_resp = "" Then
                strTemp_employee = StrEmployee
            Else
                strTemp_employee = strPallet_flag_good_machine_resp
            End If

            strReturm_msg = objws.fensavo_receive_good_qty_2_6(StrCompany_id, StrCompany_key, next_pg, trans_time, card_no, good_qty, strTemp_employee, good_note)


            If strReturm_msg = "OK" Then
                sendgood_Qty_success = True

            Else
                sendgood_Qty_success = False
            End If


        Catch ex As Exception
            MsgBox("Ett fel uppstod när data skulle sparas.." & ex.Message)
            logg("Error in send_good_qty_next_pg_WS sending good qty " & ex.Message)
        Finally
            objws.Timeout = intStored_timeout
        End Try

        Return sendgood_Qty_success

    End Function

    ''' <summary>
    ''' The four scroll buttons each call fill_overview_department with intShow_total and a
    ''' different flag combination, then choose_machine_overview. Scrolling to the start only
    ''' happens when the first shown index is above zero.
    ''' </summary>
    Private Sub btnOverview_scroll_first_Click(sender As Object, e As EventArgs) Handles btnOverview_scroll_first.Click

        Try
            If intShow_first > 0 Then
                Dim intCount As Integer = AlOverview.Count

                fill_overview_department(intShow_total, True, False, True, False)
                choose_machine_overview()

            End If
        Catch ex As Exception
            logg("Error btnOverview_scroll_first_Click, " & ex.Message)
        End Try

    End Sub

    Private Sub btnOverview_scroll_up_Click(sender As Object, e As EventArgs) Handles btnOverview_scroll_up.Click

        Try
            If intShow_first > 0 Then
                ' Guarded like the first-page button, so nothing happens when the view already
                ' starts at zero.
                fill_overview_department(intShow_total, True, False, False, False)
                choose_machine_overview()
            End If
        Catch ex As Exception
            logg("Error btnOverview_scroll_up_Click, " & ex.Message)
        End Try

    End Sub

    Private Sub btnOverview_scroll_down_Click(sender As Object, e As EventArgs) Handles btnOverview_scroll_down.Click

        Try
            ' Scrolling down is allowed while the last shown index has not passed intShow_total.
            If intShow_last <= intShow_total Then

                fill_overview_department(intShow_total, False, True, False, False)
                choose_machine_overview()

            End If
        Catch ex As Exception
            logg("Error btnOverview_scroll_down_Click, " & ex.Message)
        End Try

    End Sub

    Private Sub btnOverview_scroll_last_Click(sender As Object, e As EventArgs) Handles btnOverview_scroll_last.Click

        Try
            Dim intCount As Integer = AlOverview.Count

            ' Jumping to the end only applies when AlOverview holds more than 12 entries.
            If intCount > 12 Then

                If intShow_last <= intShow_total Then
                    If intCount > 12 Then
                        intCount = 0
                    End If
                    fill_overview_department(intShow_total, False, True, False, True)
                    choose_machine_overview()

                End If
            End If
        Catch ex As Exception
            logg("Error btnOverview_scroll_last_Click, " & ex.Message)
        End Try

    End Sub


    Private Sub btnStart_up_scrap_confirm_Click(sender As Object, e As EventArgs) Handles btnStart_up_scrap_confirm.Click
        ' Toggling back_to_main_tab restarts its countdown on each press.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

        ' A filled confirmation label sends the first piece; otherwise the operator is only warned
        ' if no scrap quantity is entered.
        If lblStart_up_scrap_confirm.Text <> "" Then
            send_first_piece()
        Else
            If txtScrap_qty.Text = "" Then
                MsgBox(tlFensavo.Tl(1077), MsgBoxStyle.Exclamation, tlFensavo.Tl(1064))
            End If
        End If

    End Sub


    ''' <summary>
    ''' Runs on a worker thread. Each load has its own Try, so a failure in running orders does not
    ''' stop planned orders or locations, and locations load only when intLocations is nonzero.
    ''' </summary>
    Private Sub bgwVerify_orders_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwVerify_orders.DoWork


        If bolbgwLogging Then
            logg("****bgwVerify_orders_DoWork start")
        End If


        Try


            Dim temp As Integer = 0
            read_running_orders(temp, False)

        Catch ex As Exception
            logg("Errors occurred in bgwVerify_orders_DoWork when trying to read running orders, message : " & ex.Message)
        End Try


        Try
            read_planned_orders(True, False)
        Catch ex As Exception
            logg("Errors occurred in bgwVerify_orders_DoWork trying to read planned_orders, message : " & ex.Message)
        End Try


        If intLocations <> 0 Then
            Try

                load_locations()

            Catch ex As Exception
                logg("Errors occurred in bgwVerify_orders_DoWork when trying to load locations, message : " & ex.Message)
            End Try
        End If

        If bolbgwLogging Then
            logg("****bgwVerify_orders_DoWork exit")
        End If

    End Sub

    Private Sub bgwVerify_orders_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwVerify_orders.RunWorkerCompleted
        ' A call off the UI thread is logged and skipped before any control is touched.
        If lblSuo.InvokeRequired Then
            logg("bgwVerify_orders_RunWorkerCompleted : Invoke_Required, skipping sub ...")
            Exit Sub
        End If

        If bolbgwLogging Then
            logg("****bgwVerify_orders_RunWorkerCompleted start")
        End If

        Dim intStatus As Integer = 0

        Try

            Try
                'Planned orders...
                empty_planned_order_screen()
                fill_planned_order_screen()
                clear_selection()

                ' Without a valid planned-order dataset, the planned selection is cleared and all
                ' five panels are greyed.
                If Not ds_is_valid(dsP_order) Then
                    selected_planned = 0
                    po_panel1.BackColor = Color.WhiteSmoke
                    po_Panel2.BackColor = Color.WhiteSmoke
                    po_Panel3.BackColor = Color.WhiteSmoke
                    po_Panel4.BackColor = Color.WhiteSmoke
                    po_panel5.BackColor = Color.WhiteSmoke
                End If
            Catch ex As Exception
                logg("Errors occurred in bgwVerify_orders_RunWorkerCompleted when trying to update from planned orders, message : " & ex.Message)
            End Try


            Try
                'Running orders...
                If special_function114_status <> "active" Or bolFirst_verify_order_after_stop = True Then


                    empty_running_orders_list_screen()
                    empty_show_all_running_orders()
                    fill_running_order_screen()
                    fill_all_running_orders()

                End If

            Catch ex As Exception
                logg("Errors occurred in bgwVerify_orders_RunWorkerCompleted when trying to update from running orders, message : " & ex.Message)
            End Try


            ' Each control is only changed when it belongs to the current thread; the empty
            ' branches leave it untouched otherwise.
            If pb_SortOrderDefault.InvokeRequired Then

            Else
                pb_SortOrderDefault.BackColor = Color.Green
            End If

            If lblOrder_coming_part.InvokeRequired Then

            Else
                lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
            End If


            If lblOrder_coming_torder.InvokeRequired Then

            Else
                lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)
            End If

            If lblOrder_coming_plan_start.InvokeRequired Then

            Else
                lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)

            End If


            If lblSuo.InvokeRequired Then

            Else
                lblSuo.Text = ""
                ' The uncoded-stop count for the last 24 hours is written after clearing the
                ' label.
                lblSuo.Text = intNumber_of_uncoded_stops24h_by_settings.ToString
            End If


            bolFirst_verify_order_after_stop = False

        Catch ex As Exception
            logg("Errors occurred in bgwVerify_orders_RunWorkerCompleted at step & " & intStatus & ", message : " & ex.Message)
        End Try

        If bolbgwLogging Then
            logg("****bgwVerify_orders_RunWorkerCompleted stop")
        End If


    End Sub

    ''' <summary>
    ''' Blanks every label in both running-order rows, including the SF322 setup-time labels. On an
    ''' exception, InvokeRequired is logged to show whether the call came from another thread.
    ''' </summary>
    Public Sub empty_running_orders_list_screen()

        If bolExtended_logging_enabled Then logg("*** Empty_running_orders_list_screen, entered.")

        Try
            r_porder_1.Text = ""
            r_partno_1.Text = ""
            r_planqty_1.Text = ""
            r_runqty_1.Text = ""
            r_scrapqty_1.Text = ""
            r_remainingqty_1.Text = ""
            lblRun_location1.Text = ""
            lblRun_rapp1.Text = ""
            lblRun_goods1.Text = ""
            lblRun_op1.Text = ""

            lblSF322_ro_consumed_setup_time_row_1.Text = ""

            r_porder_2.Text = ""
            r_partno_2.Text = ""
            r_planqty_2.Text = ""
            r_runqty_2.Text = ""
            r_scrapqty_2.Text = ""
            r_remainingqty_2.Text = ""
            lblRun_location2.Text = ""
            lblRun_rapp2.Text = ""
            lblRun_goods2.Text = ""
            lblRun_op2.Text = ""

            lblSF322_ro_consumed_setup_time_row_2.Text = ""

        Catch ex As Exception
            logg("Exception occurred in empty_running_orders_list_screen, message : " & ex.Message & vbCrLf & "Me.InvokeRequired [" & Me.InvokeRequired.ToString & "]")
        End Try

        If bolExtended_logging_enabled Then logg("*** Empty_running_orders_list_screen, EXITED.")

    End Sub


End Class
