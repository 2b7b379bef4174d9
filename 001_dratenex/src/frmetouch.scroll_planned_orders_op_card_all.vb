' Handles several frmetouch screen events: sorting of the planned-order list, hold-to-scroll
' through that list, scrap reporting from a menu, operator-card printing, label loading and
' stop-code index lookup. The sort handlers for the order-number header, the plan-start header and
' the default button share strAscDesc and strPlannedOrderSorting. Each one pauses
' tmrVerify_orders, sets the sort state, then re-reads, clears and refills the planned-order
' screen. Scrolling works through the mouse flags, tmrScrollPlannedOrders and an idle
' BackgroundWorker whose completion handler clicks order_up or order_down repeatedly while a
' button is held. Printing builds one semicolon-separated command from the selected running or
' planned order, then sends it through the web service or over TCP.
Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports
Imports Microsoft.VisualBasic.PowerPacks

Imports dratenex.Fensavo
Imports Newtonsoft.Json
Imports dratenex.FensavoJsonFunctions
Imports Bugsnag
Imports dratenex.SharedPreferences
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Buffer for debug text. tmrDebugInfo_Tick puts a timestamp in front of it, shows it in
    ''' txtDebugInfo and clears it, so each display holds only the text gathered since the previous
    ''' one.
    ''' </summary>
    Private strDebugInfo As String
    ''' <summary>
    ''' Set while order_down is held and cleared on release. Each MouseDown handler also clears the
    ''' other flag, so a press leaves only one direction active.
    ''' </summary>
    Private bolMouseDownScrollDown As Boolean
    Private bolMouseDownScrollUp As Boolean
    ''' <summary>
    ''' The three special-function status strings below are compared with "active". 231 gates the
    ''' machine-label click, 300 forces ascending default sort and 301 forces descending default
    ''' sort.
    ''' </summary>
    Dim special_function231_status As String
    Dim special_function300_status As String
    Dim special_function301_status As String



    ''' <summary>
    ''' Toggles the sort direction. When the header is not bold, it becomes bold and underlined, the
    ''' other two headers lose bold, and the sort is descending. When it is bold, it loses bold and
    ''' the sort is ascending. Because ascending leaves the header un-bolded, clicks alternate:
    ''' desc, asc, desc.
    ''' </summary>
    Private Sub lblOrder_coming_torder_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_torder.Click
        'coming planned order sorting
        If special_function111_status = "active" Then Exit Sub
        ' Stops order verification during the reload so its ticks cannot interleave with it. The
        ' timer is switched back on at the end even after an error, because the Catch only logs.
        tmrVerify_orders.Enabled = False
        Try
            If Not lblOrder_coming_torder.Font.Bold Then
                lblOrder_coming_torder.Font = New Drawing.Font(lblOrder_coming_torder.Font, FontStyle.Bold Or FontStyle.Underline)
                lblOrder_coming_part.Font = New Drawing.Font(lblOrder_coming_part.Font, FontStyle.Underline)
                lblOrder_coming_plan_start.Font = New Drawing.Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
                strAscDesc = "desc"
            Else
                lblOrder_coming_torder.Font = New Drawing.Font(lblOrder_coming_torder.Font, FontStyle.Underline)
                strAscDesc = "asc"
            End If


            ' Red marks that a non-default sort is active. pb_SortOrderDefault_Click turns it
            ' green again.
            pb_SortOrderDefault.BackColor = Color.Red
            strPlannedOrderSorting = "orderno"
            If bolExtended_logging_enabled Then
                Call logg("lblOrder_coming_torder_click : strAscDesc = " + strAscDesc + ", strPlannedOrderSorting : " + strPlannedOrderSorting)
            End If

            ' Reloads and redraws the list with the new direction and key.
            update_planned_orders()

        Catch ex As Exception
            logg("Error occurred in lblOrder_coming_torder_Click, errortext : " & ex.Message)
        End Try
        tmrVerify_orders.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads planned orders, clears the screen, fills it and resets the sorting timer, in that
    ''' order. An exception in any step skips the steps after it and is only logged.
    ''' </summary>
    Private Sub update_planned_orders()
        Try
            read_planned_orders(True, False)
            empty_planned_order_screen()
            fill_planned_order_screen()
            reset_planned_order_sorting_timer()
        Catch ex As Exception
            logg("Errors occurred in update_planned_orders, message : " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same bold-toggle rules as the order-number header but with the sort key "date". It runs the
    ''' reload steps inline rather than through update_planned_orders and does no extended logging.
    ''' </summary>
    Private Sub lblOrder_coming_plan_start_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_plan_start.Click
        If special_function111_status = "active" Then Exit Sub
        tmrVerify_orders.Enabled = False
        Try
            If Not lblOrder_coming_plan_start.Font.Bold Then
                lblOrder_coming_plan_start.Font = New Drawing.Font(lblOrder_coming_plan_start.Font, FontStyle.Bold Or FontStyle.Underline)
                lblOrder_coming_part.Font = New Drawing.Font(lblOrder_coming_part.Font, FontStyle.Underline)
                lblOrder_coming_torder.Font = New Drawing.Font(lblOrder_coming_torder.Font, FontStyle.Underline)
                strAscDesc = "desc"
            Else
                lblOrder_coming_plan_start.Font = New Drawing.Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
                strAscDesc = "asc"
            End If

            pb_SortOrderDefault.BackColor = Color.Red
            strPlannedOrderSorting = "date"
            read_planned_orders(True, False)
            Call empty_planned_order_screen()
            Call fill_planned_order_screen()
            Call reset_planned_order_sorting_timer()
        Catch ex As Exception
            logg("Error occurred in lblOrder_coming_plan_start_Click, errortext : " & ex.Message)
        End Try
        tmrVerify_orders.Enabled = True
    End Sub

    Private Sub time_progress_bar_Click(sender As Object, e As EventArgs) Handles time_progress_bar.Click

    End Sub

    ''' <summary>
    ''' After startup, every tick moves dtUncodedStopStart to the current time.
    ''' </summary>
    Private Sub tmrUncodedStops_Tick(sender As Object, e As EventArgs) Handles tmrUncodedStops.Tick
        If bolApp_started = True Then
            dtUncodedStopStart = Now
        End If
    End Sub

    Private Sub lstConsumption_tool_list_DragDrop(sender As Object, e As DragEventArgs)
    End Sub


    Private Sub gpbTAK2_Enter(sender As Object, e As EventArgs) Handles gpbTAK2.Enter

    End Sub

    ''' <summary>
    ''' Keeps the current-machine status button the same color as the status sign.
    ''' </summary>
    Private Sub m_status_sign_BackColorChanged(sender As Object, e As EventArgs) Handles m_status_sign.BackColorChanged
        btnRO_resource_status_current_machine.BackColor = m_status_sign.BackColor
    End Sub


    ''' <summary>
    ''' A click synchronizes the clock through update_system_time with the tag "[User synch]".
    ''' dtLast_clock_synch is updated only if that call does not throw.
    ''' </summary>
    Private Sub m_status_sign_Click(sender As Object, e As EventArgs) Handles m_status_sign.Click
        'Synchronize Eventus time with PC time
        Try
            Call update_system_time("[User synch]")
            dtLast_clock_synch = Now

        Catch ex As Exception
            logg("Errors occurred in m_status_sign_click, message : " + ex.Message)
        End Try
    End Sub

    Private Sub tmrDebugInfo_Tick(sender As Object, e As EventArgs) Handles tmrDebugInfo.Tick
        ' Len returns 0 for both Nothing and an empty string, so the display is left alone when
        ' nothing has been gathered.
        If Len(strDebugInfo) > 0 Then
            strDebugInfo = "Data hämtad : " & Now() & vbNewLine & strDebugInfo
            txtDebugInfo.Text = strDebugInfo
            strDebugInfo = ""
        End If
    End Sub

    ''' <summary>
    ''' The worker is started only when idle, so ticks that arrive while it is busy are dropped. Its
    ''' DoWork is empty, so each run just raises RunWorkerCompleted, which acts on the scroll flags.
    ''' </summary>
    Private Sub tmrScrollPlannedOrders_Tick(sender As Object, e As EventArgs) Handles tmrScrollPlannedOrders.Tick
        If bolApp_started = True Then
            If bgwScrollPlannedOrders.IsBusy = False Then
                bgwScrollPlannedOrders.RunWorkerAsync()
            End If
            tmrScrollPlannedOrders.Enabled = True
        End If
    End Sub

    Private Sub order_down_LostFocus(sender As Object, e As EventArgs) Handles order_down.LostFocus

    End Sub



    ''' <summary>
    ''' Pressing starts hold-to-scroll downward. The next worker completion performs the first
    ''' repeated click.
    ''' </summary>
    Private Sub order_down_MouseDown(sender As Object, e As MouseEventArgs) Handles order_down.MouseDown
        bolMouseDownScrollDown = True
        bolMouseDownScrollUp = False
    End Sub

    Private Sub order_up_LostFocus(sender As Object, e As EventArgs) Handles order_up.LostFocus

    End Sub

    Private Sub order_up_MouseDown(sender As Object, e As MouseEventArgs) Handles order_up.MouseDown
        bolMouseDownScrollUp = True
        bolMouseDownScrollDown = False
    End Sub

    ''' <summary>
    ''' Releasing stops the repeats and puts the interval back to 300 ms, so the next hold starts
    ''' slowly again.
    ''' </summary>
    Private Sub order_up_MouseUp(sender As Object, e As MouseEventArgs) Handles order_up.MouseUp
        bolMouseDownScrollUp = False
        tmrScrollPlannedOrders.Interval = 300
    End Sub

    Private Sub order_down_MouseUp(sender As Object, e As MouseEventArgs) Handles order_down.MouseUp
        bolMouseDownScrollDown = False
        tmrScrollPlannedOrders.Interval = 300
    End Sub

    Private Sub bgwScrollPlannedOrders_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwScrollPlannedOrders.DoWork

    End Sub

    ''' <summary>
    ''' While a flag is set, each completion clicks the matching button once and cuts the interval
    ''' by 20 ms. Starting from 300, after 14 repeats the interval reaches 20 and stays there,
    ''' because only values above 20 are reduced.
    ''' </summary>
    Private Sub bgwScrollPlannedOrders_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwScrollPlannedOrders.RunWorkerCompleted
        'Move up/down in planned order list
        Try
            If bolMouseDownScrollDown Then
                order_down.PerformClick()
                If tmrScrollPlannedOrders.Interval > 20 Then
                    tmrScrollPlannedOrders.Interval = tmrScrollPlannedOrders.Interval - 20
                End If
            End If

            If bolMouseDownScrollUp Then
                order_up.PerformClick()
                If tmrScrollPlannedOrders.Interval > 20 Then
                    tmrScrollPlannedOrders.Interval = tmrScrollPlannedOrders.Interval - 20
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in bgwScrollPlannedOrders_RunWorkerCompleted, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports scrap for each non-Nothing card in r_cardno, using the setup scrap code and a
    ''' quantity of 5 times r_insatser for that card. For example, r_insatser(i) = 4 sends "20".
    ''' strResult keeps only the reply of the last call made. If no card is present, it stays "" and
    ''' the error log branch runs.
    ''' </summary>
    Private Sub other_menu_scrap_5_Click(sender As Object, e As EventArgs) Handles other_menu_scrap_5.Click
        ' Computerized scrap alternative 2 i.e automatic selection of number of scrapped units to save time
        Dim strResult As String = ""
        Dim strPar1 As String
        Dim strPar2 As String
        Dim strPar3 As String
        Dim strPar4 As String
        Dim strPar5 As String
        Dim i As Integer = 0

        ' In proxy mode, objws is replaced with the local proxy before any call.
        If BolProxy = True Then objws = webservicelocal_proxy()
        Try
            For i = 0 To UBound(r_cardno)
                If Not IsNothing(r_cardno(i)) Then
                    strPar1 = Now.ToString
                    strPar2 = r_cardno(i)
                    strPar3 = strScrap_code_setup
                    strPar5 = "Scrap reported by menufunction (other_menu_scrap_5_Click)"
                    strPar4 = CStr(5 * r_insatser(i))
                    strResult = objws.fensavo_receive_scrap_2_3_H(StrCompany_id, StrCompany_key, strMachine_id, strPar1, strPar2, strPar3, strPar4, strPar5, StrEmployee)
                End If
            Next
        Catch ex As Exception
            logg("error occurred in other_menu_scrap_5_Click, message : " + ex.Message)
        End Try

        ' The reply is compared case-insensitively, so "ok" and "OK" both count as success.
        If UCase(strResult) <> "OK" Then
            logg("error(s) occurred in webservice function fensavo_receive_scrap_2_3_H, check log for further details. Message : " + strResult)
        Else
            MsgBox(tlFensavo.Tl(1373), MsgBoxStyle.Information, tlFensavo.Tl(1374))
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the 5-unit menu item, with a multiplier of 10.
    ''' </summary>
    Private Sub other_menu_scrap_10_Click(sender As Object, e As EventArgs) Handles other_menu_scrap_10.Click
        ' Computerized scrap alternative 2 i.e automatic selection of number of scrapped units to save time
        Dim strResult As String = ""
        Dim strPar1 As String
        Dim strPar2 As String
        Dim strPar3 As String
        Dim strPar4 As String
        Dim strPar5 As String
        Dim i As Integer = 0

        If BolProxy = True Then objws = webservicelocal_proxy()
        Try
            For i = 0 To UBound(r_cardno)
                If Not IsNothing(r_cardno(i)) Then
                    strPar1 = Now.ToString
                    strPar2 = r_cardno(i)
                    strPar3 = strScrap_code_setup

                    strPar5 = "Scrap reported by menufunction (other_menu_scrap_10_Click)"
                    ' For example, r_insatser(i) = 3 reports "30" scrapped units.
                    strPar4 = CStr(10 * r_insatser(i))
                    strResult = objws.fensavo_receive_scrap_2_3_H(StrCompany_id, StrCompany_key, strMachine_id, strPar1, strPar2, strPar3, strPar4, strPar5, StrEmployee)
                End If
            Next
        Catch ex As Exception
            logg("error occurred in other_menu_scrap_10_Click, message : " + ex.Message)
        End Try

        If UCase(strResult) <> "OK" Then
            logg("error(s) occurred in webservice function fensavo_receive_scrap_2_3_H, check log for further details. Message : " + strResult)
        Else
            MsgBox(tlFensavo.Tl(1373), MsgBoxStyle.Information, tlFensavo.Tl(1374))
        End If

    End Sub

    ''' <summary>
    ''' Acts only when SF231 is inactive or it has no dashboard name. If the label shows an image, a
    ''' box shows the machine id, description and the label's Tag; otherwise show_tab(False) is
    ''' called. Exceptions are silently ignored.
    ''' </summary>
    Private Sub lblMachineTopLeft_Click(sender As Object, e As EventArgs) Handles lblMachineTopLeft.Click
        'Display text / image placed in machine description box. SF231
        Try
            If special_function231_status <> "active" OrElse sf231_dashboard_name = "" Then
                If Not IsNothing(lblMachineTopLeft.Image) Then
                    MsgBox(tlFensavo.Tl(1) & " " & strMachine_id & " " & strMachine_description & vbNewLine & tlFensavo.Tl(702) & ":" & lblMachineTopLeft.Tag, MsgBoxStyle.Information, "eTouch")
                Else
                    Call show_tab(False)
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Maps a running index among active stop codes to its position in gen_stop_code. Entries count
    ''' when gen_stop_code_active equals CStr(True), i.e. "True"; in group mode they must also match
    ''' strEdited_stop_group. For example, with active entries at 0, 2 and 5, index 1 returns 2.
    ''' With no match, the loop ends at UBound(gen_stop_code), which is returned.
    ''' </summary>
    Public Function getStopCodeActiveIndex(ByVal arrStopCode As String(), ByVal index As Integer) As Integer
        'Returning the index of the requested active stop code where the index is a running index for active stop codes
        Dim active_index As Integer = 0
        Dim all_index As Integer = 0
        Dim bolCurrent_stopreason_cfg As Boolean
        Try
            ' Saves the group setting, clears it temporarily in prepare mode and restores it after
            ' the loop, even if the loop throws.
            bolCurrent_stopreason_cfg = bolStopreason_by_group
            If strPrepare_status = "on" Then
                'Skip display of stop reasons by group when in prepare mode
                If bolStopreason_by_group Then bolStopreason_by_group = False
            End If
            While all_index < UBound(gen_stop_code)
                If gen_stop_code_active(all_index) = CStr(True) Then
                    If bolStopreason_by_group Then
                        If strEdited_stop_group = gen_stop_group(all_index) Then
                            active_index = active_index + 1
                        End If
                    Else
                        active_index = active_index + 1
                    End If
                End If
                ' Checked after counting and before advancing, so all_index is still the position
                ' of the matching entry when the loop exits.
                If active_index = index + 1 Then Exit While
                all_index = all_index + 1
            End While
        Catch ex As Exception
            Call logg("Errors occurred in getStopCodeActiveIndex, message : " + ex.Message)
        End Try
        bolStopreason_by_group = bolCurrent_stopreason_cfg
        Return all_index
    End Function

    Public Function dbgPrintStringArray(ByVal arr() As String, Optional ByVal strName As String = "") As String
        Dim i As Integer = 0
        If IsNothing(strName) Then strName = ""
        While i < UBound(arr)
            i = i + 1
        End While
        Return "ok"
    End Function

    ''' <summary>
    ''' Prints all operator cards for the selected work order through a saved print command. A
    ''' planned selection overrides a running one because it is assigned second. With nothing
    ''' selected, the handler exits.
    ''' </summary>
    Private Sub btnOp_card_print_all_Click(sender As Object, e As EventArgs) Handles btnOp_card_print_all.Click
        'Print all operator cards in database for current WO
        Dim strCommand As String = ""

        Try
            If selected_running <> 0 Then
                ' The command is semicolon-terminated: keyword, machine, order and printer.
                strCommand = "print_op_card_all;" & strMachine_id & ";" & r_porder(selected_running) & ";" & strPallet_flag_printer & ";"
            End If
            If selected_planned <> 0 Then
                ' selected_planned is a 1-based position on the visible list, offset by its first
                ' row. For example, first_planned_order = 10 and selected_planned = 3 read
                ' p_porder(12).
                strCommand = "print_op_card_all;" & strMachine_id & ";" & p_porder(first_planned_order + selected_planned - 1) & ";" & strPallet_flag_printer & ";"
            End If

            If strCommand = "" Then Exit Sub
            ' A False result shows a warning. Otherwise a short message form appears centered,
            ' with font size 20 and an empty header.
            If Not objws.fensavo_save_print_command(StrCompany_id, StrCompany_key, strCommand, Now, "-", "OP_CARD_ALL") Then
                MsgBox(tlFensavo.Tl(1071) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(629))
            Else
                Dim my3secondform As New frmThree_second_message
                my3secondform.StartPosition = FormStartPosition.CenterScreen
                my3secondform.message = tlFensavo.Tl(1829)
                my3secondform.lblMessage.Font = New Drawing.Font(my3secondform.lblMessage.Font.FontFamily, 20)
                my3secondform.header = ""
                my3secondform.Show()
            End If
        Catch ex As Exception
            logg("Errors occurred in btnOp_card_print_all_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the print-all command for a given card number straight to the collector over TCP. The
    ''' send result is not checked, and only exceptions are logged.
    ''' </summary>
    Private Sub print_op_card_all(strCard_no As String)
        'Print all operator cards in database for current WO
        Dim strCommand As String = ""
        Try
            strCommand = "print_op_card_all;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";"
            TCPServer.TCPSend(strIP_fensavo_collector, strCommand, 40000, 40000)
        Catch ex As Exception
            logg("Errors occurred in print_op_card_all, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same selection rules as the print-all button, but the command goes over TCP. A message box
    ''' is shown on both failure and success.
    ''' </summary>
    Private Sub print_op_card_all_generic()
        'Print all operator cards in database for current WO. Generic function using TCPServer.
        Dim strCommand As String = ""
        Try
            If selected_running <> 0 Then
                strCommand = "print_op_card_all;" & strMachine_id & ";" & r_porder(selected_running) & ";" & strPallet_flag_printer & ";"
            End If
            If selected_planned <> 0 Then
                strCommand = "print_op_card_all;" & strMachine_id & ";" & p_porder(first_planned_order + selected_planned - 1) & ";" & strPallet_flag_printer & ";"
            End If

            If strCommand = "" Then Exit Sub
            If Not TCPServer.TCPSend(strIP_fensavo_collector, strCommand, 40000, 40000) Then
                MsgBox(tlFensavo.Tl(1071) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628))
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(1266) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628))
            End If

        Catch ex As Exception
            logg("Errors occurred in print_op_card_all, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the default sort: green indicator and all three headers underlined without bold.
    ''' The direction comes from the ERP system value and is then overridden by SF300 (asc) and
    ''' SF301 (desc). SF301 is checked last, so it wins when both are active.
    ''' </summary>
    Private Sub pb_SortOrderDefault_Click(sender As Object, e As EventArgs) Handles pb_SortOrderDefault.Click
        tmrVerify_orders.Enabled = False
        Try
            If pb_SortOrderDefault.BackColor <> Color.Green Then
                pb_SortOrderDefault.BackColor = Color.Green
            End If
            lblOrder_coming_part.Font = New Drawing.Font(lblOrder_coming_part.Font, FontStyle.Underline)
            lblOrder_coming_torder.Font = New Drawing.Font(lblOrder_coming_torder.Font, FontStyle.Underline)
            lblOrder_coming_plan_start.Font = New Drawing.Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
            If UCase(strErp_system_used) = "JEEVES" Then
                strAscDesc = "desc"
            Else
                strAscDesc = "asc"
            End If

            If special_function300_status = "active" Then
                'Force strAscDesc to asc since where clause in database was altered in function get_data_planned_orders
                strAscDesc = "asc"
            End If

            If special_function301_status = "active" Then
                'Force strAscDesc to desc since where clause in database was altered in function get_data_planned_orders
                strAscDesc = "desc"
            End If

            logg("pb_SortOrderDefault_Click : strErp_system_used = [" + strErp_system_used + "], strAscDesc [" + strAscDesc + "], SF300 active (default asc) [" & IIf(special_function300_status = "active", "TRUE", "FALSE") & "], SF301 active (default desc) [" & IIf(special_function301_status = "active", "TRUE", "FALSE") & "]")
            ' An empty sort key selects the default ordering when the list is read again.
            strPlannedOrderSorting = ""
            read_planned_orders(True, False)
            Call empty_planned_order_screen()
            Call fill_planned_order_screen()
            Call reset_planned_order_sorting_timer()
        Catch ex As Exception
            logg("Error occurred In pb_SortOrderDefault_Click, errortext : " & " " & ex.Message)
        End Try
        tmrVerify_orders.Enabled = True
    End Sub


    ''' <summary>
    ''' Once the app has started, each tick shows or hides the order-function and RO-setup buttons
    ''' according to bolShowbtnOrder_function.
    ''' </summary>
    Private Sub tmrShowbtnOrder_function_Tick(sender As Object, e As EventArgs) Handles tmrShowbtnOrder_function.Tick
        'Display RO_list
        If bolApp_started = False Then Exit Sub
        If bolApp_started Then
            If bolShowbtnOrder_function Then
                btnOrder_function.Visible = True
                btnRO_setup.Visible = True
            Else
                btnOrder_function.Visible = False
                btnRO_setup.Visible = False
            End If
        End If
    End Sub

    Private Sub other_menu_loadlabel_Click(sender As Object, e As EventArgs) Handles other_menu_loadlabel.Click
        'Load Quanera labels. 
        Try
            load_label_quanera(False)
        Catch ex As Exception
            logg("Errors occurred in other_menu_loadlabel_Click, message : " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sends machine_id and wo_start through the JSON function nice_label_5036. A call_code of 0
    ''' shows a fixed success text. If call_message equals one exact text asking for a manual scan,
    ''' the user scans a code and the call is repeated once with scanned_code added. Any other
    ''' outcome shows the returned message.
    ''' </summary>
    Public Sub load_label_quanera(ByVal bolWo_start As Boolean)
        ' Load Quanera labels and start WO
        Try
            Dim send_data As New FensavoJsonSendData(Functions.nice_label_5036)
            Dim receive_data As New FensavoReturnData
            send_data.AddValue("machine_id", strMachine_id)
            send_data.AddValue("wo_start", bolWo_start)

            Call logg("load_label_quanera, nice labe indata: " & send_data.ToString)
            receive_data = send_data.Execute()

            If receive_data.call_code = 0 Then
                MsgBox("Etikettdata skickat!")

            ElseIf receive_data.call_message = "Ikea etikett måste skannas. Ladda etikett manuellt. " Then
                Dim scanCodeForm As New frm5036LoadLabelsScanneCode
                scanCodeForm.BringToFront()
                ' Visa fomuläret modalt
                scanCodeForm.ShowDialog()
                Dim scanned_code As String = scanCodeForm.ScannedCode
                scanCodeForm.Dispose()

                Dim next_data As New FensavoJsonSendData(Functions.nice_label_5036)
                Dim last_data As New FensavoReturnData
                next_data.AddValue("machine_id", strMachine_id)
                next_data.AddValue("wo_start", bolWo_start)
                next_data.AddValue("scanned_code", scanned_code)

                Call logg("load_label_quanera, nice labe indata: " & next_data.ToString)
                last_data = next_data.Execute()

                If last_data.call_code = 0 Then
                    MsgBox("Etikettdata skickat!")
                Else
                    MsgBox(last_data.call_message)
                End If
            Else
                MsgBox(receive_data.call_message)
            End If

        Catch ex As Exception
            logg("Errors occurred in load_label_quanera, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the 12 characters starting at index 3 of the date's default string form. That form
    ''' depends on the current culture, and Substring throws if it is shorter than 15 characters.
    ''' </summary>
    Function FixDate(ByVal dtDate As Date) As String
        Return dtDate.ToString.Substring(3, 12)
    End Function

    Private Sub imgC_time1_MouseHover(sender As Object, e As EventArgs) Handles imgC_time9.MouseHover, imgC_time8.MouseHover, imgC_time7.MouseHover, imgC_time6.MouseHover, imgC_time5.MouseHover, imgC_time4.MouseHover, imgC_time3.MouseHover, imgC_time2.MouseHover, imgC_time1.MouseHover

    End Sub

    Private Sub imgC_time1_Paint(sender As Object, e As PaintEventArgs) Handles imgC_time1.Paint

    End Sub


    Private Sub ttpetouch_Popup(sender As Object, e As PopupEventArgs) Handles ttpetouch.Popup

    End Sub

    Private Sub tmrStatistics_Tick(sender As Object, e As EventArgs) Handles tmrStatistics.Tick

    End Sub

    Private Sub lbl_real_cycle_Click(sender As Object, e As EventArgs) Handles lbl_real_cycle.Click

    End Sub

    Private Sub lblPlan_ctime_Click(sender As Object, e As EventArgs) Handles lblPlan_ctime.Click

    End Sub

End Class
