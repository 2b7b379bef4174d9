' Starts and stops work orders on a machine through web-service calls, and keeps the highlight
' colours of the running and planned order panels in step with the selected order indexes.
' start_work_order_Json builds a JSON request with optional cavity, cavity-reduction, cluster and
' quantity fields, and turns the reply into "OK" or a message. stop_work_order runs a chain of
' gates driven by the special-function status flags, and each gate can prompt the operator and
' abort. It then builds a semicolon-separated identifier for the selected running order and sends
' it to the stop service with a temporarily longer timeout. Afterwards it clears the running
' selection and panel colours and saves the machine ini file, while
' update_planned_and_running_orders hands refreshing to a background worker paced by a timer.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    'SFXXX dims
    Dim special_function17_status As String
    ''' <summary>
    ''' Each status field is compared only against the exact string "active"; any other value,
    ''' including Nothing, skips that special function's step in the code below.
    ''' </summary>
    Dim special_function25_status As String
    Dim special_function27_status As String
    Dim special_function148_status As String
    Dim special_function190_status As String
    Dim special_function258_status As String

    Dim special_function348_status As String
    'hidden reset

    Dim r_next_card_no() As String

    ''' <summary>
    ''' Returns "OK" when the service's call_code is 0 and the service's call_message otherwise. It
    ''' returns "error" when building or executing the request throws, so callers can tell
    ''' exceptions apart from service messages.
    ''' </summary>
    Private Function start_work_order_Json(WO As String, machine_id As String, card_no_to_start As String, intCavity As Integer, Optional intCavity_reduction As Integer = 0, Optional dblSF266_qty As Double = 0) As String
        'initiate the json data class
        Dim FensavoJsonData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.start_work_order)

        Try
            'add parameters
            FensavoJsonData.AddValue("machine_id", machine_id)
            FensavoJsonData.AddValue("card_no", card_no_to_start)
            FensavoJsonData.AddValue("work_order_no", WO)

            FensavoJsonData.AddValue("application", "eTouch")
            ' When a first signed-in employee exists, line breaks in that value become spaces and
            ' the machine id is appended after a colon, so employee "E12" on machine "M1" sends
            ' "E12:M1". An empty employee sends just "M1".
            FensavoJsonData.AddValue("username", IIf(strFirst_signed_in_employee <> "", strFirst_signed_in_employee.Replace(vbCrLf, " ") + ":" + modShared.strMachine_id, modShared.strMachine_id))
            logg("StartWorkOrder cavities = " + intCavity.ToString())
            ' The cavity count is only sent when it is positive; zero or a negative value leaves
            ' the field out of the request.
            If intCavity > 0 Then
                FensavoJsonData.AddValue("insatser", intCavity)
            End If
            If intCavity_reduction <> 0 Then
                FensavoJsonData.AddValue("cavity_reduction", intCavity_reduction)
            End If
            ' The cluster flag is only added while special function 25 is active, and it is never
            ' sent as False.
            If special_function25_status = "active" Then
                FensavoJsonData.AddValue("cluster_order", True)
            End If
            If dblSF266_qty <> 0 Then
                FensavoJsonData.AddValue("sf266_qty", dblSF266_qty)
            End If

            'execute the webservice
            Dim ReturnDataFromWebService As FensavoReturnData = FensavoJsonData.Execute()

            'process returned data
            If ReturnDataFromWebService.call_code = 0 Then
                Return "OK"
            Else
                Return ReturnDataFromWebService.call_message
            End If

        Catch ex As Exception
            logg("Exception in start_work_order_Json, message : " + ex.Message)
            Return "error"
        End Try

    End Function

    ''' <summary>
    ''' The timer is disabled while the worker is checked and started so that a tick cannot fire in
    ''' the middle. Finally re-enables it even when RunWorkerAsync throws. If the worker is already
    ''' busy, the call only toggles the timer, so requests made during a refresh are dropped, not
    ''' queued.
    ''' </summary>
    Private Sub update_planned_and_running_orders()
        'start the background update only if no updating is ongoing
        If bolbgwLogging Then logg("update_planned_and_running_orders entered ...")

        Try
            tmrVerify_orders.Enabled = False

            If Not bgwVerify_orders.IsBusy() Then
                bgwVerify_orders.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmetouch - update_planned_and_running_orders, message: " + ex.Message)
        Finally
            tmrVerify_orders.Enabled = True
        End Try
        If bolbgwLogging Then logg("update_planned_and_running_orders exited ...")
    End Sub

    ''' <summary>
    ''' Fetches special function 348 data for the card and always asks the operator to confirm.
    ''' Valid data gives a question with [X] replaced by a line break, [Y] by dblGood_qty and [Z] by
    ''' the first row's ERP good quantity. Missing data gives a critical-icon question. Yes returns
    ''' True; No or any exception returns False, which makes stop_work_order abort.
    ''' </summary>
    Function check_sf348(card_no As String) As Boolean

        Dim strResult As String = "not run"
        Dim r_ds As DataSet = New DataSet

        Try
            ' get SF348 data 
            r_ds = objws.fensavo_get_sf348_data(modShared.StrCompany_id, modShared.StrCompany_key, card_no)

            If ds_is_valid(r_ds) Then
                'check that numbers are the same
                Dim intScancounts As Double = 0
                Dim intErpCounts As Double = 0

                ' Only the first row of the first table is read; ds_is_valid is relied on to
                ' guarantee that this row exists.
                intScancounts = get_safe_double(r_ds.Tables(0).Rows(0).Item("owo_card_good_qty"))
                intErpCounts = get_safe_double(r_ds.Tables(0).Rows(0).Item("opfh_good_qty"))

                'make sure the numbers are not above what is set in ERP
                If MsgBox(tlFensavo.Tl(6544).Replace("[X]", vbCrLf).Replace("[Y]", dblGood_qty.ToString).Replace("[Z]", intErpCounts.ToString), CType(vbYesNo + vbQuestion, MsgBoxStyle), "Fensavo eTouch") = vbYes Then
                    'all ok, cont
                    Return True
                Else
                    Return False
                End If
            Else
                If MsgBox(tlFensavo.Tl(6545), CType(vbYesNo + vbCritical, MsgBoxStyle), "Fensavo eTouch") = vbYes Then
                    'all ok, cont
                    Return True
                Else
                    Return False
                End If
            End If

        Catch ex As Exception
            logg("Exception occurred in check_sf348, message : " + ex.Message)
            strResult = "error"
        End Try

        ' Reached only after an exception, because both dialog branches return directly.
        Return False
    End Function


    ''' <summary>
    ''' Returns True only when the stop service answers exactly "OK", or whenever the special
    ''' function 31 branch runs. t_order chooses whether the running order is taken from
    ''' selected_running or, when bolChoose_running_orders is set, from intChoose_running_orders.
    ''' </summary>
    Private Function stop_work_order(t_order As Boolean) As Boolean

        Dim strResult As String = ""
        Dim bolStop_all_go As Boolean = False
        Dim bolWorkOrderStoppedCorrect As Boolean = False


        'check if sf348 prompt is run
        If special_function348_status = "active" Then
            'run function
            If Not check_sf348(strLast_card_no_selected) Then
                ' Any gate that returns False before the stop call also skips the panel reset and
                ' ini save at the end, so selected_running and the panel colours stay as they
                ' were.
                Return False
            End If
        End If

        'check sf190 series produced 1/1/16p1
        If special_function190_status = "active" Then
            'sf190 status check
            If Not check_SF190(r_insatser(1), r_cardno(selected_running)) Then Return False ' check sf  190 status before cont
        End If


        ' When the special function 258 check returns False, the operator must answer Yes to go
        ' on; the card looked up is r_next_card_no at the selected_running slot.
        If special_function258_status = "active" Then
            'look for SF258 activated for stop
            If Not objws.fensavo_check_SF258(modShared.StrCompany_id, modShared.StrCompany_key, machine_id, r_next_card_no(selected_running)) Then

                'The function throw storage is activated. do you want to continue the stop of work order?
                If MsgBox(tlFensavo.Tl(5713), CType(vbYesNo + vbQuestion, MsgBoxStyle), Nothing) <> vbYes Then
                    Return False
                End If
            End If
        End If

        ' Only an explicit No aborts here; any other answer lets the stop continue even though the
        ' material check failed.
        If special_function165_status = "active" Then

            'check SF 165 material withdrawals needs to be run before stopping
            If Not objws.fensavo_check_material_withdrawal_by_criteria(modShared.StrCompany_id, modShared.StrCompany_key, "card_no", r_cardno(selected_running)) Then

                If MsgBox(tlFensavo.Tl(3889), CType(vbYesNo + vbQuestion, MsgBoxStyle), StrApp) = vbNo Then
                    'break if not all materials have benn uttaged on the requested work order
                    Return False
                End If

            End If
        End If


        'check for SF148 = tool change
        If special_function148_status = "active" Then
            'check the card_no for this running order, if true then proceed
            If t_order = True Then
                '2019-01-17 fix for multiples on toolchange.
                If Not IsNothing(r_cardno) Then
                    ' On the t_order path, a Nothing r_cardno skips this check and lets the stop
                    ' continue. The other path checks only when a running order was chosen, using
                    ' intChoose_running_orders as the index.
                    If Not (objws.fensavo_check_sf148_status(modShared.StrCompany_id, modShared.StrCompany_key, modShared.strMachine_id, r_cardno(selected_running))) Then
                        'sf 148 false, not a toolchange.
                        MsgBox(tlFensavo.Tl(3340), CType(vbExclamation, MsgBoxStyle), tlFensavo.Tl(3340))
                        Return False
                    End If
                End If
            ElseIf bolChoose_running_orders = True Then
                If Not (objws.fensavo_check_sf148_status(modShared.StrCompany_id, modShared.StrCompany_key, modShared.strMachine_id, r_cardno(intChoose_running_orders))) Then
                    'sf 148 false, not a toolchange.
                    MsgBox(tlFensavo.Tl(3340), CType(vbExclamation, MsgBoxStyle), tlFensavo.Tl(3340))
                    Return False
                End If
            End If
        End If
        'special function dim ends
        'throw ticket on printer
        If modShared.StrCompany_id = "5036" And strMachine_id = "PM" Then
            ' This printer send runs only for one company and machine combination. A failed send
            ' or an exception is only logged and never blocks the stop.
            Try
                If Not TCPServer.TCPSend_generic("192.168.12.38", "#!A1#!CA#!P1", 9100, 5000, 5000) Then logg("Tömning av etikett i skrivare misslyckades!")
            Catch
                logg("Fel uppstod i tömning av etikett!")
            End Try
        End If
        'request sign off employee number before allowing stop of work order.
        If special_function27_status = "active" Then
            Dim frm As frmKeyboard = New frmKeyboard
            Dim bolGo As Boolean = False
            Dim ds_good_qty As DataSet = New DataSet

            ' The proxy connection is rebuilt before the employee lookups so that they go through
            ' it.
            If BolProxy = True Then objws = webservicelocal_proxy()
            ' The input form is shown again until an ID is accepted, and the loop has no cancel
            ' path. With ERP connection type "1", an ID is accepted only when the signed-in lookup
            ' returns at least one row. Otherwise any ID that is non-blank after trimming is
            ' accepted.
            Do Until bolGo = True
                frm.show_input_form(strEmployee_stopping_order, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, "Fensavo - eTouch", tlFensavo.Tl(1495) + ":", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, CBool(IIf(special_function209_status = "active", True, False)), 0, "", False) 'get employee
                If strErp_connection_type = "1" Then
                    ds_good_qty = objws.fensavo_get_employee_signed_in_Monitor(StrCompany_id, StrCompany_key, strEmployee_stopping_order)
                    If Not IsNothing(ds_good_qty) AndAlso ds_good_qty.Tables(0).Rows.Count > 0 Then
                        bolGo = True
                    Else
                        MsgBox(tlFensavo.Tl(1492) + " [" + strEmployee_stopping_order + "] " + tlFensavo.Tl(1499) + ".", CType(vbExclamation + vbOKOnly, MsgBoxStyle), tlFensavo.Tl(1494))
                        bolGo = False
                    End If
                Else
                    If Len(Trim(strEmployee_stopping_order)) > 0 Then
                        bolGo = True
                    Else
                        MsgBox("AnställningsID får inte vara tomt.", MsgBoxStyle.OkOnly, "AnställningsID måste anges.")
                        bolGo = False
                    End If
                End If

            Loop

        End If

        ' With special function 31 active, every running order is stopped instead, and True is
        ' returned even when stop_all_running_orders fails. This branch skips the single-order
        ' call, the selection reset and the ini save below.
        If special_function31_status = "active" Then
            bolStop_all_go = stop_all_running_orders()

            If bolStop_all_go = True Then
                after_stop_work_order(bolStop_all_go, False)
                empty_show_all_running_orders()
                fill_all_running_orders()
            End If

            Return True
        End If

        'special function 17 code start
        If special_function17_status = "active" Then
            ' Special function 17 always uses the card in slot 1, whatever slot is selected. When
            ' the dialog reports an abort, the stop button is re-enabled and the flag is cleared
            ' for the next attempt before returning False.
            strSF17_card_no = r_cardno(1)
            frmSuggestedScrap_SF17.ShowDialog()

            If bolAbort_scrap_report = True Then
                stop_torder.Enabled = True
                bolAbort_scrap_report = False

                Return False
            End If
            'special function 17 code end 
        End If
        'special function dimensions are controlled and imposed at this point.
        'stop order selected, check UBound of r_cardno
        Dim rBU As Integer
        ' rBU stays 0 when r_cardno is Nothing, which keeps the slot 2 branch below from running.
        If Not IsNothing(r_cardno) Then rBU = UBound(r_cardno, 1)
        ' The timestamp is shifted back by intTime_diff seconds, so with a difference of 30 a
        ' clock reading of 12:00:30 is sent as 12:00:00, formatted as yyyy-MM-dd HH:mm:ss.
        Dim tNow As Date = DateAdd(DateInterval.Second, -intTime_diff, Now)
        Dim tNowstr As String = tNow.ToString
        tNowstr = Format(tNow, "yyyy-MM-dd HH:mm:ss")

        Dim r_intStop_fail_ok_current_pane As Integer
        Dim strCardNoInUse As String = ""

        Dim intOk_to_go As Integer = 0 'no wows with same card_no active
        ' intSelected_nr starts at 1, meaning that nothing is selected. It drops to 0 only when a
        ' slot's fields are appended to the identifier.
        Dim intSelected_nr As Integer = 1 'will use first as default

        ' The identifier is company id, key, machine, time, card, order and location, each
        ' followed by a semicolon, for example "C;K;M1;<time>;1001;P7;3;".
        strCardNoInUse = StrCompany_id + ";"
        strCardNoInUse = strCardNoInUse + StrCompany_key + ";"
        strCardNoInUse = strCardNoInUse + strMachine_id + ";"
        strCardNoInUse = strCardNoInUse + tNowstr + ";"

        If t_order = True Then
            'check arguments for stop work order, is one of the work orders allready on this given card_no
            ' if so then refuse to proceed
            If selected_running = 1 And Not IsNothing(r_cardno) Then
                intSelected_nr = 0
                strCardNoInUse = strCardNoInUse + r_cardno(1) + ";"
                strCardNoInUse = strCardNoInUse + r_porder(1) + ";"
                strCardNoInUse = strCardNoInUse + CStr(r_locations(1)) + ";"
                logg(strCardNoInUse)
            End If

            If selected_running = 2 And Not IsNothing(r_cardno) And rBU >= 2 Then 'modified logic
                intSelected_nr = 0
                strCardNoInUse = strCardNoInUse + r_cardno(2) + ";"
                strCardNoInUse = strCardNoInUse + r_porder(2) + ";"
                strCardNoInUse = strCardNoInUse + CStr(r_locations(2)) + ";"
                logg(strCardNoInUse)
                If Len(r_cardno(2)) < 2 Then
                    r_intStop_fail_ok_current_pane = 1
                End If
            End If

        Else
            'r_cardno is a parameter in call. Use selected info to create proper string
            If bolChoose_running_orders = True Then
                intSelected_nr = 0
                ' A choice of 0 falls back to selected_running. If the chosen card is shorter than
                ' 2 characters, selected_running is used when its card is long enough; otherwise
                ' the failure flag is set. The fields are still appended, but the flag keeps them
                ' from being sent.
                If intChoose_running_orders = 0 Then intChoose_running_orders = selected_running
                If Len(r_cardno(intChoose_running_orders)) < 2 Then
                    If Len(r_cardno(selected_running)) < 2 Then
                        r_intStop_fail_ok_current_pane = 1
                    Else
                        intChoose_running_orders = selected_running
                    End If
                End If
                strCardNoInUse = strCardNoInUse + r_cardno(intChoose_running_orders) + ";"
                strCardNoInUse = strCardNoInUse + r_porder(intChoose_running_orders) + ";"
                strCardNoInUse = strCardNoInUse + CStr(r_locations(intChoose_running_orders)) + ";"
                logg(strCardNoInUse)

            Else
                ' Without t_order and without a chosen running order, nothing is selected, so the
                ' message below is shown and the service is not called.
                intSelected_nr = 1
            End If

        End If

        'stop work order sanity check, is there one or is there two.
        If r_intStop_fail_ok_current_pane = 1 Then
            'Selected order of 2 should not contain blank card_no, in that case it is not logical.
            MsgBox(tlFensavo.Tl(493), CType(vbExclamation, MsgBoxStyle), tlFensavo.Tl(495) + " " + tlFensavo.Tl(24))
            bolWorkOrderStoppedCorrect = False
        End If

        If intSelected_nr = 1 Then 'not discriminative as this blank will be first and if second is used we will still catch this.
            MsgBox(tlFensavo.Tl(1024), CType(vbExclamation, MsgBoxStyle), tlFensavo.Tl(495) + " " + tlFensavo.Tl(24))
            bolWorkOrderStoppedCorrect = False
        End If

        ' The stop service is called only when a slot was appended and no blank-card failure was
        ' flagged.
        If r_intStop_fail_ok_current_pane = 0 And intSelected_nr = 0 Then

            selected_running = 0
            'do work_order_stop job
            Dim mess_back As String = ""
            Dim bolTimeout_overridden As Boolean = False
            Try
                'in case proxy should be used
                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                'override connection timeout time
                iObj_ws_timeout = CType(objws, Web.Services.Protocols.WebClientProtocol).Timeout

                'set a new time out that is longer then normal, intil the ws is handled in separate worker thread async';
                CType(objws, Web.Services.Protocols.WebClientProtocol).Timeout = 2 * 60 * 1000
                bolTimeout_overridden = True

                ' run webservice
                mess_back = objws.fensavo_stop_work_order_16_1_123(modShared.StrCompany_id, modShared.StrCompany_key, strCardNoInUse, modShared.strMachine_id, "fensavo_eTouch", "E", False)

                CType(objws, Web.Services.Protocols.WebClientProtocol).Timeout = iObj_ws_timeout
            Catch ex As Exception
                mess_back = "error " + ex.Message
                bolWorkOrderStoppedCorrect = False
                If bolTimeout_overridden Then CType(objws, Web.Services.Protocols.WebClientProtocol).Timeout = iObj_ws_timeout
            End Try
            ' Any reply other than exactly "OK" counts as a failure. The reply "SF431", in any
            ' letter case, is replaced by translated text before it is shown and logged.
            If mess_back <> "OK" Then
                If mess_back.ToUpper = "SF431" Then mess_back = tlFensavo.Tl(7716)
                MsgBox(tlFensavo.Tl(929) + ". " + tlFensavo.Tl(1025) + ". " + tlFensavo.Tl(1022) + vbCrLf + mess_back, CType(vbExclamation, MsgBoxStyle), tlFensavo.Tl(495) + " " + tlFensavo.Tl(24))
                logg("Problem uppstod med webservice 'Stop work order' - " + mess_back)
                bolWorkOrderStoppedCorrect = False
            Else
                bolWorkOrderStoppedCorrect = True
            End If
        End If

        'update panels
        selected_running = 0

        ' Every path that reaches this point clears the selection, unhighlights both running
        ' panels and saves the ini file, including after a failed stop.
        ro_Panel1.BackColor = Color.WhiteSmoke
        ro_panel2.BackColor = Color.WhiteSmoke

        'save to ini file
        save_ini_to_machine_file()

        Return bolWorkOrderStoppedCorrect
    End Function

    ''' <summary>
    ''' Colours the running panel that matches selected_running green after resetting both. Slot 1
    ''' is deselected when r_cardno's upper bound is 0, and slot 2 when it is exactly 1. A Nothing
    ''' r_cardno leaves the colours and selection untouched.
    ''' </summary>
    Sub set_running_order()

        Try


            If Not IsNothing(r_cardno) Then
                'No panel is green
                ro_Panel1.BackColor = Color.WhiteSmoke
                ro_panel2.BackColor = Color.WhiteSmoke

                If selected_running = 1 Then
                    If UBound(r_cardno, 1) = 0 Then
                        selected_running = 0
                    Else
                        ro_Panel1.BackColor = Color.Green
                    End If

                End If

                If selected_running = 2 Then
                    If UBound(r_cardno, 1) = 1 Then
                        selected_running = 0
                    Else
                        ro_panel2.BackColor = Color.Green
                    End If

                End If

            End If


        Catch ex As Exception
            logg("Errors occurred in set_running_order, message : " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs only when planned cards exist. It turns the start button green, resets all five planned
    ''' panels and refills the planned screen. The panel and row for selected_planned then turn
    ''' green only when that slot's order text is non-empty. The refill comes first because the
    ''' checks below read the p_porder text boxes.
    ''' </summary>
    Private Sub set_planned_panel()
        If Not IsNothing(p_cardno) Then

            start_torder.BackColor = Color.Green

            'No panel is green
            po_panel1.BackColor = Color.WhiteSmoke
            po_Panel2.BackColor = Color.WhiteSmoke
            po_Panel3.BackColor = Color.WhiteSmoke
            po_Panel4.BackColor = Color.WhiteSmoke
            po_panel5.BackColor = Color.WhiteSmoke

            fill_planned_order_screen()

            If selected_planned = 1 Then
                If p_porder_1.Text <> "" Then
                    po_panel1.BackColor = Color.Green
                    tlpPlanned_order_row_1.BackColor = Color.Green
                End If
            End If

            If selected_planned = 2 Then
                If p_porder_2.Text <> "" Then
                    po_Panel2.BackColor = Color.Green
                    tlpPlanned_order_row_2.BackColor = Color.Green
                End If
            End If

            If selected_planned = 3 Then
                If p_porder_3.Text <> "" Then
                    po_Panel3.BackColor = Color.Green
                    tlpPlanned_order_row_3.BackColor = Color.Green
                End If
            End If

            If selected_planned = 4 Then
                If p_porder_4.Text <> "" Then
                    po_Panel4.BackColor = Color.Green
                    tlpPlanned_order_row_4.BackColor = Color.Green
                End If
            End If

            If selected_planned = 5 Then
                If p_porder_5.Text <> "" Then
                    po_panel5.BackColor = Color.Green
                    tlpPlanned_order_row_5.BackColor = Color.Green
                End If
            End If
        End If


    End Sub

End Class
