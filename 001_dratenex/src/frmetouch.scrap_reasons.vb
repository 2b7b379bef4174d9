' Handles scrap reporting on the touch form: the scrap menu click checks that reporting is
' allowed, picks the card to scrap against, runs optional special-function dialogs, and then opens
' either the employee tab or the scrap report tab. The on-screen keypad builds the quantity text
' in scrap_qty. The quantity is later sent over TCP or to the web service. The web service send
' reads state set during the menu click: the alarm dataset dsSF134 and the alternate-unit flag.
' load_scrap_reasons fills the parallel 1-based reason arrays from the web service, or from a file
' when that fails, and fill_scrap_reasons must run after it to show them in the list.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.Compression
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Alarm dataset returned by the SF134 dialog. It is reset to Nothing on every scrap menu click
    ''' and passed along with each web service scrap report.
    ''' </summary>
    Dim dsSF134 As DataSet
    ''' <summary>
    ''' Set True on every scrap menu click, marking that the quantity flow was started from the
    ''' menu.
    ''' </summary>
    Dim bolSF120_qty_from_menu As Boolean
    ''' <summary>
    ''' Planned-order row picked in SF99 mode; its card_no and work_order_no columns fill
    ''' strSF99_selected_card and strSF99_selected_wo.
    ''' </summary>
    Dim sf99_selected_row As System.Data.DataRow
    Dim strSF115_unit As String
    ''' <summary>
    ''' Chosen in the unit dialog of the scrap menu; when True, send_scrap_reason_WS multiplies the
    ''' quantity by dblAlternate_unit_recalc_factor_MONITOR.
    ''' </summary>
    Dim bolSF115_use_alternate_recalc_factor As Boolean
    Dim strAlternate_unit As String
    Dim dblAlternate_unit_recalc_factor_MONITOR As Double
    Dim strSF99_selected_wo As String
    Dim strSF114_selected_card As String
    ''' <summary>
    ''' These status fields switch features on when they equal "active"; special_function178_status
    ''' is instead tested for being empty.
    ''' </summary>
    Dim special_function115_status As String
    Dim special_function134_status As String
    Dim special_function142_status As String
    Dim special_function178_status As String
    Dim special_function269_status As String
    ''' <summary>
    ''' scrap_description and scrap_category are parallel to scrap_code and scrap_text_flag; index 0
    ''' is left unused and reasons start at index 1.
    ''' </summary>
    Dim scrap_description() As String
    Dim scrap_category() As String

    ''' <summary>
    ''' Runs in three Try blocks: the first validates and runs the dialogs, the second handles the
    ''' SF99 planned-order path and ends the sub there, and the third picks the card and opens the
    ''' input tab. An Exit Sub in either of the first two blocks ends the whole click.
    ''' </summary>
    Public Sub scrap_menu_Click(sender As Object, e As EventArgs) Handles scrap_menu.Click
        Dim strSelected_card As String = ""
        Dim bolSelected_card_is_numeric As Boolean
        Try
            'Order must be reported before any scrap 
            If verify_eTouch_quantity_reporting() = False Then
                modShared.logg("frmeTouch - scrap_menu_Click, can not report good qty from tab: " & tabeTouch.SelectedTab.Name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return
            End If

            ' On the historical orders tab the click stops unless verify_single_row_marked accepts
            ' the marking in ucHistorical_orders.
            If tabeTouch.SelectedTab.Name = tabpHistorical_orders.Name Then
                If verify_single_row_marked(Me, ucHistorical_orders, "", False) = False Then Exit Sub
            End If
            StrEmployee = ""

            If quantity_report_selection_check() = False Then
                MsgBox(tlFensavo.Tl(3744), MsgBoxStyle.Information, StrApp)
                Exit Sub
            End If

            ' This reads scrap_card before it is reset to "0" below, so a card left from a
            ' historical selection makes the history reload.
            If tabeTouch.SelectedTab.Name = "tabpHistorical_orders" And scrap_card <> "" Then
                bolReload_history = True
            Else
                bolReload_history = False
            End If

            ' With SF162 active, any non-empty text from the cancellation check is shown and
            ' blocks scrap for the last selected card.
            If special_function162_status = "active" Then
                Dim bal_status As String
                bal_status = check_cancellationstatus_of_card(strLast_card_no_selected) 'vi måste bestämma vilket order det är som skall flyttas

                If Not bal_status = "" Then
                    MsgBox(bal_status, MsgBoxStyle.Information, StrApp)
                    Exit Sub
                End If
            End If

            ' With one running order and no planned order selected, running slot 1 becomes the
            ' default selection.
            If intRunningorders = 1 And selected_planned = 0 Then
                selected_running = 1
            End If

            ' Only bolEnter_scrap is set True, so the shared input handlers treat the next entry
            ' as scrap rather than good quantity, pallet or history.
            bolPallet = False
            bolReg_scrap_manuell = False
            bolEnter_good = False
            bolEnter_scrap = True
            bolScrap_history = False
            bolHistory = False

            ' "0" marks that no card is chosen yet. The override flag is cleared when it is used,
            ' so it keeps a preset scrap_card for one click only.
            If bolOverride_clearing_scrap_card = False Then
                scrap_card = "0"
            Else
                bolOverride_clearing_scrap_card = False
            End If

            ' Disabled while the dialogs run; both Finally blocks turn it back on, including after
            ' an early Exit Sub.
            back_to_main_tab.Enabled = False
            ' Turning the timer off and on again restarts its interval.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            bolStopreason_by_group_show = False
            bolSF120_qty_from_menu = True ' this is due to the menu choosen between running/planned productions, and set itself true when menu is used, 

            'trying to clean up 
            clear_sf99_variables()
            strSF114_selected_card = ""
            dsSF134 = Nothing

            ' The SF134 dialog collects alarm data that is sent with the scrap report through
            ' dsSF134.
            If special_function134_status = "active" Then
                Dim frm As New frmSF134
                frm.ShowDialog()
                dsSF134 = frm.get_alarm_dataset
            End If
            ' strSelected_card takes the previous-operation card of the default or chosen running
            ' order; the non-employee path recomputes it before using it.
            If intRunningorders = 1 And selected_planned = 0 Then
                selected_running = 1
                strSelected_card = r_prev_op_card_no(1)
            ElseIf intChoose_running_orders > -1 Then
                strSelected_card = r_prev_op_card_no(intChoose_running_orders)
            End If

            ' With SF142 or SF124 active, the web service check always uses the card in running
            ' slot 1, not the selected slot; a refusal is logged and stops the click.
            If special_function142_status = "active" Or special_function124_status = "active" Then
                If Not objws.fensavo_check_SF142_20_0_10(StrCompany_id, StrCompany_key, r_cardno(1), strMachine_id) Then
                    logg("scrap_menu : SF142 blocked scrapreporting for card : " & r_cardno(1).ToString & ", via call to fensavo_check_SF142.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    MsgBox(tlFensavo.Tl(3270), MsgBoxStyle.Information, "Fensavo - eTouch")
                    Exit Sub
                End If
            End If

            lblScrap.Text = tlFensavo.Tl(357) & " - " & strMachine_id
            lblScrap_good_qty.Text = lbl_prod_qty_order.Text
            ' SF124 needs a selected running order with a non-zero previous-operation card;
            ' without a selection or with a zero card the click stops with a message.
            If special_function124_status = "active" Then
                If selected_running <> 0 Then
                    If r_prev_op_card_no(selected_running) = 0 Then
                        MsgBox(tlFensavo.Tl(2776), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                        Exit Sub
                    End If
                Else
                    MsgBox(tlFensavo.Tl(2773), MsgBoxStyle.Information, "Fensavo - eTouch")
                    Exit Sub
                End If
            End If

            'Ask for quantity units (SF115)
            If special_function115_status = "active" Then

                'Reporting in a different unit of measure is activated,
                'Ask for which unit to report in
                Dim frm As New frmSF116
                ' check_sf115 runs before the dialog texts are taken from strSF115_unit and
                ' strAlternate_unit.
                check_sf115()
                frm.message = tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(2286))
                frm.option1_text = strSF115_unit
                frm.option_1_return_value = strSF115_unit
                frm.option2_text = strAlternate_unit
                frm.option_2_return_value = strAlternate_unit
                frm.ShowDialog()
                ' An empty result means the dialog was closed without a choice, so the click is
                ' cancelled.
                If frm.result = "" Then
                    frm.Dispose()
                    Exit Sub
                Else
                    ' The first option is the base unit with no factor, and a configured heading
                    ' replaces the default label. The second option turns the factor on and shows
                    ' the alternate unit in the label.
                    If frm.result = frm.option1_text Then
                        bolSF115_use_alternate_recalc_factor = False

                        If Trim(strAlternate_qty_report_heading) <> "" Then
                            lblScrap_qty.Text = strAlternate_qty_report_heading
                        Else
                            lblScrap_qty.Text = tlFensavo.Tl(494) & " " & LCase(tlFensavo.Tl(1287))
                        End If
                    Else
                        lblScrap_qty.Text = tlFensavo.Tl(494) & " " & LCase(tlFensavo.Tl(574)) & " (" & strAlternate_unit & ")"
                        bolSF115_use_alternate_recalc_factor = True
                    End If
                End If
                frm.Dispose()
            End If
        Catch ex As Exception
            ' Exit Sub here still runs the Finally block, so the back button is re-enabled.
            logg("Errors occurred in scrap_menu, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Exit Sub
        Finally
            back_to_main_tab.Enabled = True
        End Try

        'whether there are running or planned orders 
        Try
            ' In SF99 mode scrap goes to the planned order selected in ucPlanned_orders, and the
            ' sub ends after opening a tab, skipping the running-order logic below.
            If special_function99_status = "active" Then
                lblScrap_good_qty.Text = ""
                sf99_selected_row = ucPlanned_orders.get_selected_row()
                If IsNothing(sf99_selected_row) Then
                    MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                Else
                    ' The row counts as valid only when the cell in its first visible column is
                    ' painted Color.Green; any other colour shows the same message as having no
                    ' selection.
                    If ucPlanned_orders.gvGrid_view.GetViewInfo().GetGridCellInfo(ucPlanned_orders.gvGrid_view.GetSelectedRows()(0), ucPlanned_orders.gvGrid_view.VisibleColumns(0)).Appearance.BackColor <> Color.Green Then
                        MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                        Exit Sub
                    End If
                End If
                ' The planned row's card becomes scrap_card, so later saves use it.
                strSF99_selected_card = sf99_selected_row.Item("card_no")
                strSF99_selected_wo = sf99_selected_row.Item("work_order_no")
                scrap_card = strSF99_selected_card
                ' When intEnter_scrap is 2 the employee tab opens first; otherwise the scrap tab
                ' opens directly.
                If intEnter_scrap = 2 Then
                    txtEmployee.Text = ""
                    tabeTouch.SelectTab(tabpEmployee)
                    txtEmployee.Focus()
                Else
                    tabeTouch.SelectTab(tabpReport_scrap)
                End If
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure while reading the grid selection is reported with the same
            ' invalid-selection message.
            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        Finally
            back_to_main_tab.Enabled = True
        End Try

        Try
            ' The good quantity label is refreshed only when a running slot is selected and it
            ' holds a card.
            If selected_running <> 0 Then
                If Not r_cardno(selected_running) = Nothing Then
                    lblScrap_good_qty.Text = lbl_prod_qty_order.Text
                End If
            End If

            ' Continues when running cards exist or a card is already set in scrap_card.
            If Not IsNothing(r_cardno) Or scrap_card <> "" Then
                ' Without multi-order mode, running slot 1 is always the one used.
                If bolMulti_orders = False Then
                    selected_running = 1
                End If

                ' Example: scrap_card "0" on a non-historical tab takes
                ' r_cardno(selected_running). On the historical tab, or when a card is already
                ' set, the last selected card is used if there is one.
                If scrap_card = "0" And Not IsNothing(r_cardno) And tabeTouch.SelectedTab.Name <> tabpHistorical_orders.Name Then
                    scrap_card = r_cardno(selected_running)
                Else
                    If Not strLast_card_no_selected = "" Then
                        scrap_card = strLast_card_no_selected
                    End If
                End If
                ' SF124 replaces the card with the previous-operation card and stops if the web
                ' service reports that it does not exist.
                If special_function124_status = "active" Then
                    scrap_card = r_prev_op_card_no(selected_running)
                    If Not objws.fensavo_check_SF142_card_exists(StrCompany_id, StrCompany_key, scrap_card) Then
                        MsgBox(tlFensavo.Tl(3270), MsgBoxStyle.Information, "Fensavo - eTouch")
                        Exit Sub
                    End If
                End If

                ' Remembers the card for the next click unless scrap_card is Nothing.
                strLast_card_no_selected = IIf(scrap_card Is Nothing, strLast_card_no_selected, scrap_card)

                ' A card still at "0" gives a warning, but the flow goes on when a running slot is
                ' selected.
                If scrap_card = "0" Then
                    MsgBox(tlFensavo.Tl(1029), MsgBoxStyle.Exclamation, tlFensavo.Tl(596))
                End If

                If selected_running > 0 Or intChoose_running_orders > 0 Or scrap_card <> "0" Then
                    ' Employee-first mode: SF209 asks for the employee number on a numeric
                    ' keyboard, while the other mode shows the employee tab.
                    If intEnter_scrap = 2 Then
                        txtEmployee.Text = ""
                        If special_function209_status = "active" Then
                            Dim frm As New frmKeyboard
                            Dim strInputvalue As String = ""
                            frm.show_input_form(strInputvalue,
                                        "tabpInput_numeric_only",
                                        tlFensavo,
                                    Nothing,
                                    Nothing,
                                    10,
                                    StrApp,
                                    tlFensavo.Tl(1495),
                                    0,
                                    0,
                                    Nothing,
                                    "",
                                    Nothing,
                                    Nothing,
                                    "",
                                    False,
                                    False,
                                    Nothing,
                                    Nothing,
                                    False,
                                    False,
                                CBool(IIf(special_function209_status = "active", True, False)),
                                0,
                                "",
                                False)
                            ' A non-empty entry is confirmed at once through btnEmployee_ok_Click,
                            ' as if OK had been pressed; an empty entry cancels the click.
                            txtEmployee.Text = strInputvalue
                            If strInputvalue <> "" Then
                                btnEmployee_ok_Click(Nothing, Nothing)
                            Else
                                Exit Sub
                            End If
                        Else
                            ' The field is focused only when SF178 is off, but the employee tab is
                            ' selected in both cases.
                            If special_function178_status = "" Then
                                txtEmployee.Focus()
                            End If
                            tabeTouch.SelectTab(tabpEmployee)
                        End If
                    Else

                        'choose which order to work with if there are 2
                        If bolChoose_running_orders = True Then
                            If intChoose_running_orders > 0 Then
                                strSelected_card = r_prev_op_card_no(intChoose_running_orders)
                            End If
                        ElseIf selected_running > 0 Then
                            strSelected_card = r_prev_op_card_no(selected_running)
                        End If
                        ' Example: "1234" is numeric and above zero, so it counts as valid; "0"
                        ' fails the comparison and "" is not numeric, so both count as invalid.
                        If IsNumeric(strSelected_card) Then
                            If strSelected_card > 0 Then
                                bolSelected_card_is_numeric = True
                            Else
                                bolSelected_card_is_numeric = False
                            End If
                        Else
                            bolSelected_card_is_numeric = False
                        End If
                        ' With a valid previous-operation card the save button shrinks from 194 to
                        ' 94 high to make room for the separate previous-operation save button.
                        If Not strSelected_card = "" And bolSelected_card_is_numeric = True Then
                            btnScrap_save.Height = 94
                            btnScrap_save.Width = 113
                            btnScrap_save_prev_op_card_no.Visible = True
                        Else
                            btnScrap_save.Height = 194
                            btnScrap_save.Width = 113
                            btnScrap_save_prev_op_card_no.Visible = False
                        End If
                        tabeTouch.SelectTab(tabpReport_scrap)
                        ' Clears the reason, quantity and employee so nothing from an earlier
                        ' report carries over.
                        lstScrap_reason.SelectedIndex = -1
                        scrap_qty.Text = ""
                        StrEmployee = ""
                    End If

                End If
            End If
        Catch ex As Exception
            ' Failures in the card selection are logged and shown to the operator as a
            ' three-second message.
            logg("Exception in scrap_menu_Click, (see #59405), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            show_three_second_message(tlFensavo.Tl(6261), ParentForm, Nothing, 3)
        End Try
        ' Reached after normal completion or a logged exception, but not after an early Exit Sub.
        tmrUpdate_overview.Enabled = False
    End Sub
    ''' <summary>
    ''' Moves the stop-reason selection up one step. With no selection the first item is selected,
    ''' and the first item stays selected.
    ''' </summary>
    Private Sub btnStop_reason_up_Click(sender As Object, e As EventArgs) Handles btnStop_reason_up.Click
        Dim intSelected_reason_index As Integer
        Dim intReasons As Integer

        intSelected_reason_index = lstSelect_stop_reason.SelectedIndex
        intReasons = lstSelect_stop_reason.Items.Count

        If intReasons = 0 Then
            Exit Sub
        End If

        If intSelected_reason_index = -1 Then
            lstSelect_stop_reason.SelectedIndex = 0
        ElseIf intSelected_reason_index <= intReasons - 1 And intSelected_reason_index > 0 Then
            lstSelect_stop_reason.SelectedIndex = intSelected_reason_index - 1
        End If
    End Sub
    Private Sub BC_Click(sender As Object, e As EventArgs) Handles BC.Click
        ' Empties the scrap quantity entry.
        scrap_qty.Text = ""
    End Sub

    Private Sub B7_Click(sender As Object, e As EventArgs)
        ' The keypad digits append to the text as entered; the text is only checked later, where
        ' send_scrap_reason_WS turns any non-numeric quantity into "0".
        scrap_qty.Text = scrap_qty.Text & "7"
    End Sub

    Private Sub B8_Click(sender As Object, e As EventArgs)
        scrap_qty.Text = scrap_qty.Text & "8"
    End Sub

    Private Sub B9_Click(sender As Object, e As EventArgs)
        scrap_qty.Text = scrap_qty.Text & "9"
    End Sub

    Private Sub B4_Click(sender As Object, e As EventArgs)
        scrap_qty.Text = scrap_qty.Text & "4"
    End Sub

    Private Sub B5_Click(sender As Object, e As EventArgs) Handles B5.Click
        scrap_qty.Text = scrap_qty.Text & "5"
    End Sub

    Private Sub B6_Click(sender As Object, e As EventArgs) Handles B6.Click
        scrap_qty.Text = scrap_qty.Text & "6"
    End Sub

    Private Sub B1_Click(sender As Object, e As EventArgs) Handles B1.Click
        scrap_qty.Text = scrap_qty.Text & "1"
    End Sub

    Private Sub B2_Click(sender As Object, e As EventArgs) Handles B2.Click
        scrap_qty.Text = scrap_qty.Text & "2"
    End Sub

    Private Sub B3_Click(sender As Object, e As EventArgs) Handles B3.Click
        scrap_qty.Text = scrap_qty.Text & "3"
    End Sub

    Private Sub B0_Click(sender As Object, e As EventArgs) Handles B0.Click
        scrap_qty.Text = scrap_qty.Text & "0"
    End Sub

    Private Sub Bdot_Click(sender As Object, e As EventArgs) Handles Bdot.Click
        ' Nothing here stops a second dot, so the text can become non-numeric and is then sent as
        ' "0".
        scrap_qty.Text = scrap_qty.Text & "."
    End Sub

    ''' <summary>
    ''' Sends a semicolon-separated SCRAP message with an empty field between the card and the
    ''' reason. The time is shifted by intTime_diff seconds; for example, with a difference of 30 a
    ''' local time of 10:00:30 is sent as 10:00:00.
    ''' </summary>
    Private Sub send_scrap_reason_TCP(ByVal card_no As String, scrap_reason As String, scrap_quantity As String)
        Dim strTrans_time As String = DateAdd(DateInterval.Second, -intTime_diff, Now).ToString 'time calculated to fensavo_service-time, because it is checked if the transtime is reported within 60 mins from current time.
        Dim strTCP_message As String
        strTCP_message = "SCRAP;" & strMachine_id & ";" & card_no & ";;" & scrap_reason & ";" & scrap_quantity & ";" & strTrans_time & ";"

        TCPServer.TCPSend(strIP_fensavo_collector, strTCP_message, 5000, 5000)
    End Sub
    ''' <summary>
    ''' Returns True only when the web service answers "OK" in any letter case. A failure answer, an
    ''' exception or card "0" returns False, so callers must check the result.
    ''' </summary>
    Public Function send_scrap_reason_WS(ByVal card_no As String, scrap_reason As String, scrap_quantity As String, trans_time As String, scrap_note As String, Optional scrap_machine_id As String = "", Optional bolAssign_porder As Boolean = False, Optional ByVal ManufactOrderNo As String = "", Optional ByVal ManufactRowNo As String = "", Optional ByVal ManufactOrderLineNo As String = "", Optional ByVal strWarehouse_location As String = "", Optional strCalling_function As String = "") As Boolean
        Try
            ' Card "0" is the "no card chosen" value from the scrap menu and is never sent: the
            ' operator sees a message, an audit row is written and False is returned.
            If card_no = "0" Then
                If strCalling_function <> "" Then
                    logg("Trying to report SCRAP on card_no 0 (This should not occurr, but has, at CaltaDex), called from [" & strCalling_function & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
                show_three_second_message(tlFensavo.Tl(7132), ParentForm, Nothing, 3)
                Dim strQuery As String
                Dim strAuditmessage As String = "Trying to report SCRAP on card_no 0 (This should not occurr, but has, at CaltaDex), called from [" & strCalling_function & "]"
                ' Single quotes in the values are doubled so they stay inside the SQL string
                ' literals.
                strQuery = "insert into object_audit_log (date_time, username, application, text, company_id, log_type) values('" & Now & "', '" & Replace(strMachine_id, "'", "''") & "','fensavo_eTouch','" & Replace(strAuditmessage, "'", "''") & "','" & Replace(StrCompany_id, "'", "''") & "','card_no=0')"
                objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strQuery)
                Return False
            End If
        Catch ex As Exception
            ' If showing the message or writing the audit row throws, card "0" still returns
            ' False; any other card goes on to the send.
            If card_no = "0" Then
                Return False
            End If
        End Try
        Dim result As String = ""
        Dim scrap_ok As Boolean
        Try
            ' In proxy mode objws is replaced with a fresh proxy on every call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The web service timeout is 20000 ms for this call.
            objws.Timeout = 20000
            If scrap_machine_id = "" Then
                scrap_machine_id = strMachine_id
            End If

            ' A non-numeric quantity is sent as "0" so that the conversion below cannot fail.
            scrap_quantity = IIf(IsNumeric(scrap_quantity) = False, "0", scrap_quantity)
            If special_function269_status = "active" Then
                ' With SF269 active, a missing work-order record for the next card and machine is
                ' created first; a result of -1 is only logged and the scrap is still sent.
                If create_wo_record_if_needed(find_next_card_no(card_no), find_next_machine_id(card_no)) = -1 Then
                    logg("btnScrap_save_click, Could not create wo-record for card_no [" & strLast_card_no_selected & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If
            '#75841
            If special_function115_status = "active" And bolSF115_use_alternate_recalc_factor = True Then
                ' The keypad enters "." as the decimal point, which StringToDouble reads on any
                ' culture. With the alternate unit
                ' chosen, the entered amount is multiplied by the recalculation factor. For
                ' example, 4 entered with a factor of 2.5 sends 10.
                result = objws.fensavo_receive_scrap_16_1_112(StrCompany_id, StrCompany_key, scrap_machine_id, trans_time, card_no, scrap_reason, StringToDouble(scrap_quantity.ToString) * dblAlternate_unit_recalc_factor_MONITOR, scrap_note, IIf(IsNothing(StrEmployee), "", StrEmployee), dsSF134, bolAssign_porder, 0, ManufactOrderNo, ManufactRowNo, ManufactOrderLineNo, strWarehouse_location)
            Else
                result = objws.fensavo_receive_scrap_16_1_112(StrCompany_id, StrCompany_key, scrap_machine_id, trans_time, card_no, scrap_reason, StringToDouble(scrap_quantity.ToString), scrap_note, IIf(IsNothing(StrEmployee), "", StrEmployee), dsSF134, bolAssign_porder, 0, ManufactOrderNo, ManufactRowNo, ManufactOrderLineNo, strWarehouse_location)
            End If
            ' A numeric answer is used as a text key and logged translated, while other answers
            ' are logged as they are. An exception skips this, and scrap_ok keeps its default of
            ' False.
            If Not UCase(result) = "OK" Then
                If IsNumeric(result) Then
                    logg("send_scrap_reason_WS : Failed reporting scrap, " & tlFensavo.Tl(result), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    logg("error on save scrap " & result, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
                scrap_ok = False
            Else
                scrap_ok = True
            End If
        Catch ex As Exception
            logg("Error send_scrap_reason_WS(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return scrap_ok
    End Function
    ''' <summary>
    ''' Web service data is cached to a file with save_scrap_reason_to_file. When the fetch fails,
    ''' ds stays Nothing and the cached file is read instead.
    ''' </summary>
    Private Sub load_scrap_reasons(Optional ByVal bolAll As Boolean = False)
        Dim nr_of_scrap As Integer = 1
        Dim now_is As Date = Now
        Dim currentRow As DataRow
        Dim ds As DataSet
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = get_dm_scrap_reasons(strMachine_id, bolAll)
        Catch ex As Exception
            logg("Error load_scrap_reasons(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            If Not StrCompany_id = "" Then
                If Not IsNothing(ds) Then
                    ' Each guard tests scrap_code only, and the clear leaves index 0 alone because
                    ' reasons start at 1; the ReDim below replaces all four arrays afterwards.
                    If Not IsNothing(scrap_code) Then
                        Dim SfInt As Integer

                        SfInt = scrap_code.Length
                        Array.Clear(scrap_code, 1, SfInt - 1)
                    End If
                    If Not IsNothing(scrap_code) Then
                        Dim SfInt As Integer

                        SfInt = scrap_description.Length
                        Array.Clear(scrap_description, 1, SfInt - 1)
                    End If
                    If Not IsNothing(scrap_code) Then
                        Dim SfInt As Integer

                        SfInt = scrap_text_flag.Length
                        Array.Clear(scrap_text_flag, 1, SfInt - 1)
                    End If
                    If Not IsNothing(scrap_code) Then
                        Dim SfInt As Integer

                        SfInt = scrap_category.Length
                        Array.Clear(scrap_category, 1, SfInt - 1)
                    End If
                    ' ReDim with N gives N + 1 slots. For example, 3 rows give arrays of length 4
                    ' with reasons at indexes 1 to 3.
                    Dim NumScrapreasons As Integer = ds.Tables("object_scrap_reason").Rows.Count
                    ReDim scrap_code(NumScrapreasons)
                    ReDim scrap_description(NumScrapreasons)
                    ReDim scrap_text_flag(NumScrapreasons)
                    ReDim scrap_category(NumScrapreasons)
                    For Each currentRow In ds.Tables("object_scrap_reason").Rows
                        scrap_description(nr_of_scrap) = currentRow.Item("description").ToString
                        scrap_code(nr_of_scrap) = currentRow.Item("code")
                        ' Null columns fall back to False for the text flag and "All" for the
                        ' category, so every slot in use holds a value.
                        If Not IsDBNull(currentRow.Item("scrap_text_flag")) Then
                            scrap_text_flag(nr_of_scrap) = currentRow.Item("scrap_text_flag")
                        Else
                            scrap_text_flag(nr_of_scrap) = False
                        End If
                        If Not IsDBNull(currentRow.Item("scrap_reason_category")) Then
                            scrap_category(nr_of_scrap) = currentRow.Item("scrap_reason_category")
                        Else
                            scrap_category(nr_of_scrap) = "All"
                        End If
                        nr_of_scrap = nr_of_scrap + 1
                    Next
                    save_scrap_reason_to_file()
                Else
                    read_scrap_reason_from_file()
                End If
            End If
            ' An empty company id loads nothing from either source and shows a warning instead.
            If StrCompany_id = "" Then
                MsgBox(tlFensavo.Tl(990), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
            End If
        Catch ex As Exception
            logg("Error read_scrap_reasons(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the descriptions from index 1 in order and stops at the first empty one, so unused
    ''' slots are skipped.
    ''' </summary>
    Private Sub fill_scrap_reasons()
        Dim nr_of_reasons As Integer = 1


        Try
            lstScrap_reason.Items.Clear()
            Dim sfint As Integer
            sfint = scrap_code.Length

            For nr_of_reasons = 1 To sfint - 1
                If scrap_description(nr_of_reasons) = "" Then
                    Exit For
                End If
                lstScrap_reason.Items.Add(scrap_description(nr_of_reasons))
            Next
            ' Length counts the unused slot 0. For example, 9 reasons give length 10, which
            ' enables the down button, while 8 reasons give length 9, which disables it.
            If sfint > 9 Then
                btnScrap_down.Enabled = True
            Else
                btnScrap_down.Enabled = False
            End If
        Catch ex As Exception
            logg("Error fill_scrap_reasons(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
