' Handles the stop of a running work order on the touch form and the clean-up after it. The click
' handler runs optional checks and confirmations, each gated by a special_functionNNN_status
' field, then calls stop_work_order and, only when that returns True, after_stop_work_order, and
' finally reloads the running orders. after_stop_work_order makes the follow-up web service calls
' for planned order deletion, cancellation records, the stopping employee and the SF143 difference
' report, then resets per-order fields and refreshes the screen. The remaining methods clear
' running-order totals and labels, and rebuild the stop reason list, showing setup codes only
' while the prepare status is ON.
Option Explicit On

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Cleared to 0 at the end of after_stop_work_order, so each order starts from zero.
    ''' </summary>
    Public dblSF195_quantity As Double
    ''' <summary>
    ''' Set to Nothing after a stop; the existing comment there says this forces the material tables
    ''' to be rebuilt.
    ''' </summary>
    Public dsMaterials As DataSet
    ''' <summary>
    ''' Reset to 0 in after_stop_work_order just before the stop reason for a stopped order is sent.
    ''' </summary>
    Private intManually_set_stopreason_countdown_time As Integer
    ''' <summary>
    ''' Set to True by after_stop_work_order after every stop attempt that reaches the reset steps.
    ''' </summary>
    Private bolFirst_verify_order_after_stop As Boolean 'Used to check if first verification after an order has stoppped
    Private dtLast_forced_Monitor_transfer As Date
    Private p_order_no As String 'The current p_order_no, read from global variable frmsf238
    Private strEmployee_stopping_order As String 'Will contain the employee that should be registered as the one stopping order
    ''' <summary>
    ''' check_stop_code_visibility compares this value, trimmed and upper-cased, with "ON", so " on
    ''' " also counts as set-up mode.
    ''' </summary>
    Private strPrepare_status As String 'Used to store misc. status
    Private bolManual_machine_status As Boolean
    Private intConsumed_time_percentage As Double
    ''' <summary>
    ''' Each special function status is compared with "active" to switch a step on; the SF47 status
    ''' is also compared with "" to choose the other cancellation path.
    ''' </summary>
    Private special_function31_status As String
    Private special_function37_status As String
    Private special_function47_status As String
    Private special_function64_status As String
    Private special_function129_status As String
    Private special_function131_status As String
    Private special_function143_status As String
    Private special_function160_status As String
    Private special_function203_status As String
    Private special_function323_status As String
    ''' <summary>
    ''' A value of 0 means nothing is selected: stop_torder_Click then shows a message and returns,
    ''' and after_stop_work_order sets it back to 0.
    ''' </summary>
    Public selected_running As Integer 'Specifies which (i.e one) card_no that is currently running ...
    Private strCard_total As String
    Private intTotal_run_time As Integer
    Private intTotal_stop_time As Integer
    Private intTotal_cycles As Integer
    Private intTotal_prod_order As Integer
    Private dblGood_qty As Double 'Good produced quantity for all card_nos, belonging to a specific p_order. 
    Private dblReal_cycle As Double
    Private dblReal_order_cycle As Double
    Private strStop_today As String
    Private dblMachine_qty As Double
    Private dblMachine_manual_qty As Double
    Private dblManual_qty As Double
    Private intRunningorders As Integer 'Number of running card_nos for current operation
    ''' <summary>
    ''' r_cardno, r_porder and r_prev_op_card_no are read from index 1 for the running entry. UBound
    ''' &gt; 0 is checked before index 1 is used, and Nothing is checked where no order runs.
    ''' </summary>
    Private r_cardno() As String
    Private r_porder() As String
    Private r_prev_op_card_no() As String 'Since one p_order_no can cause several order-ops, which are running in parallel, a loop is needed and this variable (r_prev_op_card_no) "points to an index later on.
    ''' <summary>
    ''' gen_stop_code, gen_stop_code_active and gen_stop_description are parallel arrays;
    ''' update_stop_reasons_list_screen reads them with the same index i.
    ''' </summary>
    Public gen_stop_code() As String
    Public gen_stop_code_active() As String
    Public gen_stop_description() As String
    ''' <summary>
    ''' Codes listed here are the set-up stop codes; stop_code_is_setup_code matches against them
    ''' with exact, case-sensitive equality.
    ''' </summary>
    Private setup_code() As String

    Friend WithEvents btnFirst_piece_control_ready As Button

    'Handles stop_of_work order (depending on flow it's triggered from isense or from a button on eTouch directly)
    Public Sub stop_torder_Click(sender As System.Object, e As System.EventArgs) Handles stop_torder.Click
        Dim current_selected_running As Integer
        Dim blnCancel_all As Boolean = False
        Dim blnAcknowledge_scrap_diff As Boolean = False
        Dim ds_old_sf203 As DataSet

        ' Every early Exit Sub below comes before the stop button is disabled, so the button is
        ' only disabled on paths that reach the re-enable line after this Try.
        Try
            ' The SF203 summary dialog acts as a gate: if a valid summary exists and the dialog
            ' result is anything but "OK", the stop is abandoned before any state changes.
            If special_function203_status = "active" Then
                ds_old_sf203 = New DataSet
                ds_old_sf203 = objws.fensavo_get_SF203_summary(StrCompany_id, StrCompany_key, strLast_card_no_selected)
                If ds_is_valid(ds_old_sf203) Then
                    Dim sf203_frm As New frmSF203(ds_old_sf203)
                    sf203_frm.ShowDialog()
                    If sf203_frm.res <> "OK" Then
                        sf203_frm.Dispose()
                        Exit Sub
                    End If
                    sf203_frm.Dispose()
                End If
            End If

            If special_function160_status = "active" Then
                If Not (check_wo_finish_SF160()) Then
                    MsgBox(tlFensavo.Tl(3813), vbOKOnly + vbExclamation, StrApp)
                    Exit Sub
                End If
            End If

            ' Checked after the SF203 and SF160 gates, so those can block a stop even when no card
            ' is selected.
            If selected_running = 0 Then
                MsgBox(tlFensavo.Tl(2773), vbOKOnly + vbInformation, "Fensavo - eTouch")
                Exit Sub
            End If

            If special_function131_status = "active" Then
                If MsgBox(tlFensavo.Tl(2940), vbYesNo + vbQuestion, "Fensavo - eTouch") <> vbYes Then
                    logg(" --- stop_torder_Click User answered No when asked 'Should this order be ended?' --- ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Exit Sub
                End If
                logg(" --- stop_torder_Click log entry 4 (User answered Yes when asked 'Should this order be ended?') --- ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            ' The selection is saved here and written back after the SF37 scrap loop, so the
            ' dialogs cannot leave a different card selected.
            current_selected_running = selected_running

            If special_function37_status = "active" And Not (IsNothing(r_prev_op_card_no)) Then
                ' The SF37 scrap step only runs when index 1 exists and holds a previous-operation
                ' card number other than "0".
                If UBound(r_prev_op_card_no, 1) > 0 Then
                    If Not r_prev_op_card_no(1) = "0" Then
                        dblSF37_remaining_scrap_qty = -1 'Set to value <> 0 so in function may exit 
                        ' The scrap dialog is shown again until the shared remaining scrap
                        ' quantity reads 0 after a dialog closes, or blnCancel_all is set. A No
                        ' answer to the difference question leaves both unchanged, so the dialog
                        ' reopens.
                        While dblSF37_remaining_scrap_qty <> 0
                            If blnCancel_all Then
                                Exit While
                            End If
                            Dim scrap_frm As New frmSF37Scrap_to_previous_op
                            scrap_frm.company_key = StrCompany_key
                            scrap_frm.company_id = StrCompany_id
                            scrap_frm.current_card_no = r_cardno(1)
                            scrap_frm.previous_card_no = r_prev_op_card_no(1)
                            scrap_frm.translation = tlFensavo
                            scrap_frm.machine_id = strMachine_id
                            scrap_frm.scrap_reason_category = strMachine_scrap_reason_category
                            scrap_frm.ShowDialog()

                            ' Two ways out of the loop. Answering Yes sets both flags, and the
                            ' stop goes on despite the difference. close_with_no_question sets
                            ' cancel only, and the check after the loop then returns without
                            ' stopping.
                            If (Not dblSF37_remaining_scrap_qty = 0) And (Not scrap_frm.close_with_no_question) Then
                                If MsgBox("All kassationsdifferens [" + CStr(dblSF37_remaining_scrap_qty) + "] är ej redovisad." + vbCrLf + "Vill du avsluta ordern trots detta?.", vbYesNo + vbQuestion, "Fensavo - eTouch") = MsgBoxResult.Yes Then
                                    logg(" --- stop_torder_Click log entry 10 (User answered Yes when asked about finishing order despite scrap diffirence.) --- ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    blnAcknowledge_scrap_diff = True
                                    blnCancel_all = True
                                End If
                            ElseIf scrap_frm.close_with_no_question Then
                                blnCancel_all = True
                                blnAcknowledge_scrap_diff = False
                            End If
                            scrap_frm.Dispose()
                        End While
                        selected_running = current_selected_running
                    End If
                End If
            End If

            If blnCancel_all And Not blnAcknowledge_scrap_diff Then Exit Sub

            stop_torder.Enabled = False
            ' Turning the timer off and on again restarts its interval, so the next control tick
            ' is counted from the moment of the stop.
            Me.tmrControl.Enabled = False
            Me.tmrControl.Enabled = True
            Me.clear_selectio.Enabled = False


            ' after_stop_work_order only runs on success, so this caller always passes True as its
            ' flag. The running-order reload below runs in both cases.
            Dim blnStop_of_order_succeeded As Boolean = stop_work_order(True)

            If blnStop_of_order_succeeded = True Then
                after_stop_work_order(blnStop_of_order_succeeded)
            End If

            dtLast_forced_Monitor_transfer = Now

            Dim intNo_of_running_orders As Integer = 0
            read_running_orders(intNo_of_running_orders, True)

        Catch ex As System.Exception
            logg("Errors occurred in stop_torder, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Runs after the Catch too, so an exception during the stop still leaves the button
        ' usable.
        stop_torder.Enabled = True
    End Sub
    Private Sub after_stop_work_order(ByVal stop_work_order_ok As Boolean, Optional ByVal sf47_processed As Boolean = False)
        Dim strDelete_order_msgbox_result As MsgBoxResult
        Dim error_str_cancel_order As String
        Dim ws_result As String = ""
        Dim wsConnectionTimeout As Integer

        ' The original timeout is saved because the SF64 step raises it to 300000 ms (five
        ' minutes). Both the normal path and the exception handler put it back.
        wsConnectionTimeout = objws.Timeout

        Try
            objSF292_state.SF292_status_updated = False
            objSF292_state.SF292_value = False

            If special_function129_status = "active" Then
                hide_sf129_dashboard()
            End If

            ' With a proxy, objws is replaced here, after the timeout was saved; the saved value
            ' is later written to the new object.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Try
                If special_function64_status = "active" Then
                    objws.Timeout = 300000
                    ' If no planned order is found, no question is asked, so
                    ' strDelete_order_msgbox_result keeps its default value, which is not Yes, and
                    ' the No branch logs.
                    If objws.fensavo_check_planned_order(StrCompany_id, StrCompany_key, strLast_card_no_selected) = False Then
                        MsgBox(tlFensavo.Tl(2554) + tlFensavo.Tl(2555) + vbCrLf + tlFensavo.Tl(2557), vbOKOnly + vbExclamation, "Fensavo - eTouch")
                        logg("No order in object_planned_work_order, no deletion will be made ... ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Else
                        strDelete_order_msgbox_result = MsgBox(tlFensavo.Tl(1761), vbYesNo + vbQuestion, tlFensavo.Tl(4331))
                    End If
                    If strDelete_order_msgbox_result = MsgBoxResult.Yes Then
                        logg("User answered Yes at question about deleting order ... ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        ws_result = objws.fensavo_delete_planned_order(StrCompany_id, StrCompany_key, strLast_card_no_selected)
                        If UCase(ws_result) <> "OK" Then
                            strDelete_order_msgbox_result = MsgBoxResult.Ok
                            ' Retry loop: each OK answer calls the delete again until it returns
                            ' "OK" (compared upper-cased). Cancel sets ws_result to "OK" only to
                            ' leave the loop, after logging that the user gave up.
                            While strDelete_order_msgbox_result = MsgBoxResult.Ok And UCase(ws_result) <> "OK"
                                strDelete_order_msgbox_result = MsgBox(tlFensavo.Tl(2468) + vbCrLf + tlFensavo.Tl(2467), vbOKCancel + vbQuestion, "Fensavo - eTouch")
                                If strDelete_order_msgbox_result = MsgBoxResult.Ok Then
                                    ws_result = objws.fensavo_delete_planned_order(StrCompany_id, StrCompany_key, strLast_card_no_selected)
                                    If UCase(ws_result) = "OK" Then
                                        logg("Order was deleted successfully at second try, Card_no = " + strLast_card_no_selected, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    End If
                                Else
                                    ws_result = "OK"
                                    logg("Attempt to delete order failed, user decided to not try again, Card_no = " + strLast_card_no_selected, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End If
                            End While
                        Else
                            logg("Order was deleted successfully. Card_no = " + strLast_card_no_selected, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    Else
                        logg("User answered No at question about deleting order ... ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    objws.Timeout = wsConnectionTimeout
                End If
            Catch ex5 As Exception
                objws.Timeout = wsConnectionTimeout
                logg("Errors occurred in after_stop_work_order, deleting planned order, message : " + ex5.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                ' Only an empty SF47 status uses this check call; "active" is handled by the SF47
                ' block further down, and any other value skips both.
                If special_function47_status = "" Then
                    If objws.fensavo_check_cancellation_3_0_S(StrCompany_id, StrCompany_key, p_order_no) = False Then
                        logg("Failed processing p_order_no " + p_order_no + " after stopping work_order, cancellation-records might not have been created.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
            Catch ex As Exception
                logg("Errors occurred in after_stop_work_order, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try


            ' With SF31 active, an empty card number is sent, so the employee is set for the whole
            ' p_order; otherwise the call names the selected card number.
            If Len(strEmployee_stopping_order) > 0 Then
                If special_function31_status = "active" Then
                    If objws.fensavo_set_employee_stopping_order(StrCompany_id, StrCompany_key, p_order_no, "", strEmployee_stopping_order, False) = False Then
                        logg("Failed setting " + strEmployee_stopping_order + " as responsible for stopping p_order " + p_order_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Else
                    If objws.fensavo_set_employee_stopping_order(StrCompany_id, StrCompany_key, p_order_no, strLast_card_no_selected, strEmployee_stopping_order, False) = False Then
                        logg("Failed setting " + strEmployee_stopping_order + " responsible for stopping order with card_no = " + strLast_card_no_selected, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
            End If

            ' sf47_processed lets a caller skip this block; stop_torder_Click never passes it, so
            ' the default False applies there.
            If special_function47_status = "active" And Not sf47_processed Then
                logg("SF47 active ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim new_state As Integer = 0
                Dim process_new_746_state As Boolean = True
                ' The log text names index 1 as the planned quantity and index 0 as the good
                ' quantity. The whole array is replaced by the web service result on the next
                ' line.
                Dim str_order_cancellation_states(5) As String

                str_order_cancellation_states = objws.fensavo_get_order_cancellation_info(StrCompany_id, StrCompany_key, strLast_card_no_selected)

                If MsgBox(tlFensavo.Tl(7785) + "?", vbYesNo + vbQuestion, "Fensavo eTouch") = vbYes Then
                    ' Loop repeats the cancellation call until it returns 2 (finished equals
                    ' planned) or the user answers No to retrying after another result.
                    While new_state <> 2 AndAlso process_new_746_state <> False

                        ' This check only writes a log entry; the values actually sent come from
                        ' get_safe_integer, so the logged strings show the original out-of-range
                        ' numbers.
                        If (get_safe_double(str_order_cancellation_states(1)) > Integer.MaxValue Or get_safe_double(str_order_cancellation_states(0)) > Integer.MaxValue) Then
                            logg("1) When finishing card_no [" + strLast_card_no_selected + "] planned_qty [" + str_order_cancellation_states(1) + "] or good_qty [" + str_order_cancellation_states(0) + "] exceeded Integer.MaxValue, replaced with 0 as value via get_safe_integer.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If

                        new_state = objws.fensavo_create_order_cancellation_16_1_29(StrCompany_id, StrCompany_key, strLast_card_no_selected, get_safe_integer(str_order_cancellation_states(1)), get_safe_integer(str_order_cancellation_states(0)), strMachine_id, strErp_reporting_resource, cancellation_reasons.order_stopped)
                        ' States -1, 1 and 3 each get their own message text, which is shown with
                        ' the retry question, since only 2 ends the loop without asking.
                        Select Case new_state
                            Case -1
                                error_str_cancel_order = tlFensavo.Tl(3778)
                            Case 1
                                error_str_cancel_order = tlFensavo.Tl(3780) 'OK
                            Case 2
                                error_str_cancel_order = tlFensavo.Tl(3779) 'OK message when finished order = planned
                            Case 3
                                error_str_cancel_order = tlFensavo.Tl(3781) 'OK message but no corresponding planned order => No cancellation record default value = ok.
                        End Select

                        If new_state <> 2 Then
                            logg("Errors occurred in after_stop_work_order, trying to create cancellation record, message : " + error_str_cancel_order, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            If MsgBox(error_str_cancel_order + vbCrLf + tlFensavo.Tl(6456), vbYesNo + vbQuestion, StrApp) = vbNo Then
                                process_new_746_state = False
                            End If
                        Else
                            show_three_second_message(tlFensavo.Tl(3779), Me.ParentForm, New Point(), 3)
                        End If
                    End While
                Else
                    If (get_safe_double(str_order_cancellation_states(1)) > Integer.MaxValue Or get_safe_double(str_order_cancellation_states(0)) > Integer.MaxValue) Then
                        logg("2) When finishing card_no [" + strLast_card_no_selected + "] planned_qty [" + str_order_cancellation_states(1) + "] or good_qty [" + str_order_cancellation_states(0) + "] exceeded Integer.MaxValue, replaced with 0 as value via get_safe_integer.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    ' On a No answer, one record is still created, with status "I" and a fixed
                    ' note, so the refusal is stored on the server as well as in the log.
                    If objws.fensavo_create_order_cancellation_with_status(StrCompany_id, StrCompany_key, strLast_card_no_selected, get_safe_integer(str_order_cancellation_states(1)), get_safe_integer(str_order_cancellation_states(0)), strMachine_id, strErp_reporting_resource, "I", "User answered No when asked about cancelling card_no.") = False Then
                        logg("Failed logging that user selected No when asked about cancelling card_no [" + strLast_card_no_selected + "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Else
                        logg("User selected No when asked about cancelling card_no [" + strLast_card_no_selected + "], call to ws succeeded.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If

                End If
            Else
                logg("SF47 NOT active ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If


            ' The reset happens whatever the result of the calls above, since their failures are
            ' caught and logged rather than thrown here.
            strEmployee_stopping_order = "" 'Reset after order stop reset the employee
            selected_running = 0

            If stop_work_order_ok Then
                ' The running orders array is only emptied on success, so a failed stop leaves the
                ' same card numbers for the retry and the later steps.
                empty_running_orders_array()
            End If

            bolFirst_verify_order_after_stop = True

            update_planned_and_running_orders()

            ' Checked after the refresh call, so the prepare status is only switched off when no
            ' running order remains.
            If intRunningorders = 0 Then
                update_prepare_status("off", "after_stop_work_order")
            End If

            update_card_total()

            ' For a manual machine with no running orders, adding is disabled and the stop-time
            ' button turns red to show the machine is stopped.
            If bolManual_machine AndAlso intRunningorders = 0 Then
                bolManual_machine_status = False
                btnManual_machine_add.Enabled = False
                btnManual_machine_run_time.BackColor = SystemColors.Control
                btnManual_machine_stop_time.BackColor = Color.Red
            End If

            ' A stop order code set elsewhere is sent as the stop reason right after the stop,
            ' with the countdown reset first.
            If strStop_order_code <> "" Then
                intManually_set_stopreason_countdown_time = 0
                send_stop_reason_webservice(strStop_order_code, tlFensavo.Tl(6164))
            End If


            Dim ds_valid_card_nos As New DataSet
            ws_result = ""

            Try
                ' Clears the EAN code verified flag for this machine; a failure is only logged, so
                ' the next order needs a new verification.
                ws_result = objws.fensavo_set_EAN_Code_Verified_Status(StrCompany_id, StrCompany_key, strMachine_id, False)
            Catch ex As Exception
                logg("failed updating EAN_code_verified to false", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Catch ex As Exception
            logg("Errors occurred in after_stop_work_order, message : " + ex.Message + vbNewLine + "StackTrace : " + ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' In Finally, so the SF238 refresh and list rebuild also run when an exception
            ' interrupted the steps above.
            perform_sf238_refresh()
            initialize_running_orders_list(True)
        End Try

        ' For one company id, a fixed command is sent over TCP to the label printer of machine PM
        ' or D1; the existing comment gives its purpose. A False result and an exception are both
        ' only logged.
        If StrCompany_id = "5036" Then
            If strMachine_id = "PM" Then
                'Send command for label close (to empty present label)
                Try
                    If TCPServer.TCPSend_generic("192.168.12.38", "#!A1#!CA#!P1", 9100, 5000, 5000) = False Then
                        logg("Tömning av etikett i PM skrivare misslyckades!", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Catch
                    logg("PM Fel uppstod i tömning av etikett!", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                End Try
            End If
            If strMachine_id = "D1" Then
                Try
                    If TCPServer.TCPSend_generic("192.168.12.35", "#!A1#!CA#!P1", 9100, 5000, 5000) = False Then
                        logg("Tömning av etikett i D1 skrivare misslyckades!", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Catch
                    logg("D1 Fel uppstod i tömning av etikett!", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                End Try
            End If
        End If

        Try
            If special_function143_status = "active" Then
                ' The previous operation's machine is found through r_prev_op_card_no(1), and the
                ' difference is reported for the selected card against that machine.
                Dim str_old_machine_ID As String = objws.fensavo_get_machine_id_from_card_no(StrCompany_id, StrCompany_key, r_prev_op_card_no(1), strErp_connection_type)
                ws_result = objws.fensavo_SF143_report_diff(StrCompany_id, StrCompany_key, strLast_card_no_selected, str_old_machine_ID)
                If UCase(ws_result) <> "OK" Then
                    logg("Call to fensavo_get_machine_id_from_card_no / fensavo_SF143_report_diff generated errors, check log for further info.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    MsgBox(tlFensavo.Tl(3288), vbOKOnly + vbExclamation)
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, after_stop_work_order, trying to run SF143 functionality for reporting diff. qty., message : " + ex.Message.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Try
            ' Uses the last element of r_cardno. If the array is Nothing, UBound throws, and the
            ' Catch logs the message without a card number.
            ws_result = objws.fensavo_reset_create_card_statistics(StrCompany_id, StrCompany_key, r_cardno(UBound(r_cardno)))
        Catch ex5m As Exception
            If Not (IsNothing(r_cardno)) Then
                logg("Failed updating card_statistics_created with NULL in btnFirst_piece_control_ready for card_no : " + r_cardno(UBound(r_cardno)), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                logg("Failed updating card_statistics_created in btnFirst_piece_control_ready with NULL.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        End Try

        dsMaterials = Nothing 'Forces rebuild of material data tables
        ' Toggling Enabled restarts the SF166 timer interval from this point.
        tmrSF166.Enabled = False
        tmrSF166.Enabled = True

        'Inform SF197 object that the status of current work order has been changed to "off".
        Try
            ' The SF197 notification only fires when r_porder is Nothing, that is, when no p_order
            ' remains; any exception from it is ignored.
            If IsNothing(r_porder) Then
                objSF197.wo_state_changed("off")
            End If
        Catch ex5s As Exception
        End Try

        dblSF195_quantity = 0 'Reset value used with SF195, to allow stopping of work to be made when work order has reached 100% of planned quantity

    End Sub
    ''' <summary>
    ''' Resets the order total labels to empty or "--" placeholders. The progress bars are only
    ''' zeroed when no card numbers are loaded, so values stay while cards remain.
    ''' </summary>
    Private Sub empty_card_total_screen()
        If r_cardno Is Nothing Then
            time_progress_bar.Value = 0
            quantity_progress_bar.Value = 0
        End If
        ' Only the translated captions with a "%" suffix are kept, without any number.
        gpbOrder_used_time.Text = tlFensavo.Tl(600) + " %"
        gpbOrder_prod_no_procent.Text = tlFensavo.Tl(2709) + " %"
        lbl_prod_qty_order.Text = "0"
        Lbl_order_scrap.Text = ""
        lbl_rem_time_order.Text = ""
        lbl_calc_order_ready.Text = ""
        lblPlan_ctime.Text = "--"
        lbl_real_cycle.Text = "--"
        ' lbl_m_order is kept while SF323 is set to anything but "" or while a p_order is still
        ' loaded.
        If special_function323_status = "" And IsNothing(r_porder) Then
            lbl_m_order.Text = "--"
        End If
        lblcvt.Text = "--"
        ' lbl_calc_order_ready is also cleared above; this later assignment decides its final
        ' text, "--".
        lbl_calc_order_ready.Text = "--"
    End Sub
    ''' <summary>
    ''' Zeroes the running totals and cycle values; good quantity and consumed time are only cleared
    ''' once r_cardno is Nothing, so they survive while card numbers remain.
    ''' </summary>
    Private Sub empty_running_order_variables()
        Try
            dblMachine_manual_qty = 0
            dblMachine_qty = 0
            dblManual_qty = 0
            strCard_total = "0"
            intTotal_run_time = 0
            intTotal_stop_time = 0
            intTotal_cycles = 0
            intTotal_prod_order = 0
            strStop_today = 0
            dblReal_cycle = 0
            dblReal_order_cycle = 0
            If IsNothing(r_cardno) Then
                dblGood_qty = 0
                intConsumed_time_percentage = 0
            End If
        Catch ex As Exception
            logg("Exception occurred in empty_running_order_variables, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the stop reason list from the parallel gen_stop_ arrays, keeping only codes
    ''' check_stop_code_visibility allows. The list stops at the first visible empty code, and any
    ''' exception is logged with the items added so far kept.
    ''' </summary>
    Private Sub update_stop_reasons_list_screen()
        Dim i As Integer 'Used as loop counter
        Dim intStop_code_no As Integer

        intStop_code_no = 0
        Try

            lstSelect_stop_reason.Items.Clear()
            ' The loop runs over the bounds of gen_stop_description; nothing is listed if it or
            ' gen_stop_code_active is Nothing.
            If Not IsNothing(gen_stop_description) And Not IsNothing(gen_stop_code_active) Then
                For i = 0 To UBound(gen_stop_description, 1)
                    If check_stop_code_visibility(gen_stop_code(i)) Then 'Here the setup flag is checked.
                        If gen_stop_code(i) = "" Then
                            Exit For
                        Else
                            If ((Not (gen_stop_code_active(i) Is Nothing)) = True) And (i < UBound(gen_stop_description, 1) + 1) And (i < UBound(gen_stop_code, 1) + 1) Then
                                ' The code is appended after 700 spaces, so the visible text is
                                ' the description while each item string still ends with its code.
                                lstSelect_stop_reason.Items.Add(gen_stop_description(i) + Space(700) + gen_stop_code(i))
                            End If
                        End If
                    End If
                    ' Counts every index visited, hidden codes included. With 10 indices visited
                    ' the button is enabled, while with 9 it is not.
                    intStop_code_no = intStop_code_no + 1
                Next
            End If

            ' This method only ever enables the down button; it never disables it.
            If intStop_code_no > 9 Then
                btnStop_reason_down.Enabled = True
            End If

        Catch ex As Exception
            logg("errors occurred in update_stop_reasons_list_screen, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the code's setup membership matches the mode. If the prepare status is ON,
    ''' only setup codes pass; otherwise only non-setup codes pass. On an exception it returns True,
    ''' so the code is shown.
    ''' </summary>
    Private Function check_stop_code_visibility(ByVal stop_code As String) As Boolean
        'The function intends to check if user is in "set-up mode (i.e the machine has been prepared in some way and not set to status off.)
        'If so stop codes intended for set-up is shown, otherwise the operator functional stop-codes should be used.
        'Normal procedure is in two parts:
        'First run this function, it will return true or false, if the function returns true the stop code is valid for current situation
        'Second perform stop code check in array "setup_code()". The security here is that the stop codes must be equal or the check will fail and a MsgBox announced.
        'Logging mechanism is implemented inside this function as well to simplify detection of errors (hopefully)
        Try
            If UCase(Trim(strPrepare_status)) = "ON" Then
                If stop_code_is_setup_code(stop_code) Then
                    Return True
                Else
                    Return False
                End If 'stop_code_is_setup_code(stop_code)
            Else
                If stop_code_is_setup_code(stop_code) Then
                    Return False
                Else
                    Return True
                End If 'stop_code_is_setup_code(stop_code)

            End If 'UCase(Trim(strPrepare_status)) = "ON"
        Catch ex As Exception
            logg("Exception occurred in check_stop_code_visibility, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Exact, case-sensitive linear search of setup_code. An empty array gives False, and a Nothing
    ''' array makes For Each throw, which is caught and also returns False.
    ''' </summary>
    Private Function stop_code_is_setup_code(ByVal stop_code As String) As Boolean

        Try

            For Each code As String In setup_code
                If stop_code = code Then
                    Return True
                End If
            Next

            Return (False)

        Catch ex As Exception
            logg("Exception occurred in stop_code_is_setup_code, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try

    End Function
End Class
