' Opens the modal dialogs behind several special functions, signs users on and off the machine,
' switches the active machine and checks whether a work order may start. Each dialog follows the
' same sequence: build a frmEmpty_user_control_form, add a user control, call ShowDialog, then
' read results or dispose. Most steps go through the web service object objws, passing
' StrCompany_id, StrCompany_key and strMachine_id. The methods share form-level state such as the
' selected card, work order and operation, the order datasets, the special function status strings
' and the timers. Several timers are switched off around the modal dialogs.
Imports System.Threading
Imports DevExpress.Utils

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reuses the SF255 form and control fields while they are alive and recreates them when they
    ''' are Nothing or disposed. It passes strCommand to the control as if it had been scanned, then
    ''' shows the form modally. After the dialog returns, only tmrExternal_data is switched back on
    ''' in this method, and the running order is refreshed from outside.
    ''' </summary>
    Private Sub show_SF255_form(strCommand As String)
        Try
            ' A closed form is disposed and cannot be shown again, so IsDisposed is checked as
            ' well as Nothing. The Closed handler hands cleanup to disposeSF255Form.
            If IsNothing(frmSF255) OrElse frmSF255.IsDisposed Then
                frmSF255 = New frmEmpty_user_control_form()
                AddHandler frmSF255.Closed, Sub()
                                                disposeSF255Form()
                                            End Sub
            End If
            If IsNothing(ucSF255) OrElse ucSF255.IsDisposed Then
                ucSF255 = New ucSF255_start_order_by_barcode()
                ' The scan event is subscribed only when a new control is created, so a reused
                ' control is not subscribed twice.
                AddHandler evteTouch_SF255_code_scanned, AddressOf ucSF255.new_scanned_card_no
            End If
            ' Setting the minimum and maximum to the same size stops the dialog from being
            ' resized. Copying Location places it at this form's top-left corner.
            frmSF255.Size = New Point(500, 377)
            frmSF255.MinimumSize = frmSF255.Size
            frmSF255.MaximumSize = frmSF255.Size
            frmSF255.Location = Location

            frmSF255.Text = tlFensavo.Tl(5742)
            ucSF255.Size = New Size(New Point(480, 337))
            ucSF255.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ucSF255.Location = New Point(0, 0)

            frmSF255.KeyPreview = True

            ' The planned orders dataset is handed over and the control's data is cleared before
            ' the control is added and the command is fed in.
            ucSF255.set_planned_orders_dataset(dsP_order)
            ucSF255.clear_datasource()

            frmSF255.Controls.Add(ucSF255)
            ucSF255.new_scanned_card_no(strCommand)

            If Not IsNothing(frmSF255) Then
                tmrControl.Enabled = False
                verify_machine_status.Enabled = False
                tmrExternal_data.Enabled = False
                ' ShowDialog(Me) blocks until the dialog closes. The three timers are stopped
                ' first so they cannot fire while it is open.
                frmSF255.ShowDialog(Me)
                tmrExternal_data.Enabled = True 'Restarting the timer
                refresh_etouch_running_order_externally()
            End If
        Catch ex As Exception
            logg("Exception occurred in show_SF255_form, message : " & ex.Message)
        End Try
    End Sub


    Private Sub lblEnter_first_p_used_setup_Click(sender As Object, e As EventArgs) Handles lblEnter_first_p_used_setup.Click

    End Sub

    ''' <summary>
    ''' Switches to the alternative start page tab. Any exception is swallowed.
    ''' </summary>
    Private Sub tsbtnSF270_Click(sender As Object, e As EventArgs) Handles tsbtnSF270.Click
        Try
            tabeTouch.SelectTab("tabpAlternative_startpage")
        Catch ex As Exception
        End Try
    End Sub

    Public Function get_running_orders_grid() As ucOverviewTable
        Try
            Return ucRunning_orders
        Catch ex As Exception
            logg("Exception occurred in get_running_orders_grid, message : " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the first table of dsOrders, or Nothing when the dataset is missing. If the dataset
    ''' has no tables, Tables(0) throws, the exception is caught, and the final Return Nothing is
    ''' reached.
    ''' </summary>
    Public Function get_running_order_table() As DataTable
        Try
            If Not IsNothing(dsOrders) Then
                If Not IsNothing(dsOrders.Tables(0)) Then
                    Return dsOrders.Tables(0)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    Private Sub lblClock_Click(sender As Object, e As EventArgs) Handles lblClock.Click

    End Sub

    '20230210: Standing stop
    Private Sub code_stop_externally(machine_id As String, stop_no As Integer)
        ' Marks every row in dsStop_reason whose "stop" equals stop_no as selected, not just the
        ' first. It looks in the reloaded stop history first and falls back to uncoded stops from
        ' the last 24 hours only if no match was found.
        Dim bolstop_found = False
        Try
            'Uppdaterar alla stopp i etouch
            reload_stop_reason_history(stop_reason_history_alternative_interval.none, True)

            If ds_is_valid(dsStop_reason) Then
                For Each drStop As DataRow In dsStop_reason.Tables(0).Rows
                    If drStop("stop") = stop_no Then
                        drStop("selected") = "1"
                        bolstop_found = True
                    End If
                Next
            End If

            'Kontrollerar uncodded stops
            If Not bolstop_found Then
                ' The fallback loop scans dsStop_reason again after this reload, using the same
                ' match and mark rule as the first pass.
                reload_uncoded_stops(stop_reason_history_alternative_interval.twentyfour_hours)
                If ds_is_valid(dsStop_reason) Then
                    For Each drStop As DataRow In dsStop_reason.Tables(0).Rows
                        If drStop("stop") = stop_no Then

                            drStop("selected") = "1"
                            bolstop_found = True
                        End If
                    Next
                End If
            End If

            ' The flag is set before either handler runs, so the opened stop view knows to return
            ' to the main tab.
            bolSF270_back_to_main_tab = True
            ' A stop other than the current one goes to the stop reason edit handler. The current
            ' stop opens the stop reason menu instead. Both handlers are called directly with
            ' Nothing for sender and args.
            If intCurrent_stop_number <> stop_no Then
                btnStop_reason_edit_Click(Nothing, Nothing)
            Else
                stop_reason_menu_Click(Nothing, Nothing)
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub chMachine_today_tak_report_Click(sender As Object, e As EventArgs) Handles chMachine_today_tak_report.Click

    End Sub

    ''' <summary>
    ''' Runs only when validate_SF278_parameters passes. tmrBring_to_front is off for the whole call
    ''' and switched back on in Finally, so it restarts even after an exception or a failed
    ''' validation.
    ''' </summary>
    Private Sub show_sf_278_form(
                                Optional bolForce_row_creation As Boolean = False
                            )
        tmrBring_to_front.Enabled = False

        Try
            If validate_SF278_parameters() Then
                Dim sf278_display_form As New frmEmpty_user_control_form With {.Text = "", .ControlBox = False, .StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen,
                                                                    .Size = New Size(New Point(523, 321))}

                Dim sf278_ucSF278 As New ucSF278

                sf278_ucSF278.p_order_no = p_order_no
                ' For example, machine "M1" and company "7" give the function name "SF278_M1_7".
                sf278_ucSF278.function_name = "SF278_" & strMachine_id & "_" & StrCompany_id
                sf278_ucSF278.owner = strMachine_id

                sf278_ucSF278.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                sf278_ucSF278.Size = New Size(New Point(505, 270))
                sf278_ucSF278.Location = New Point(0, 0)

                sf278_ucSF278.Visible = True
                sf278_display_form.Controls.Add(sf278_ucSF278)

                ' show_form prepares the control before the dialog opens. Dispose is needed after
                ' ShowDialog returns because a modally shown form is not disposed on close.
                sf278_ucSF278.show_form()
                sf278_display_form.ShowDialog()
                sf278_display_form.Dispose()
            End If
        Catch ex As Exception
        Finally
            tmrBring_to_front.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only for a positive p_order_no, so zero and negative order numbers return
    ''' False. On an exception the function ends with its default value, False.
    ''' </summary>
    Private Function validate_SF278_parameters() As Boolean
        Try
            If p_order_no > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The result variable is preset to False, so a failing web service call is logged and reported
    ''' as False.
    ''' </summary>
    Private Function check_SF278_pallet_flag_printout() As Boolean
        check_SF278_pallet_flag_printout = False
        Try
            check_SF278_pallet_flag_printout = objws.fensavo_get_sf278_pallet_flag_printout_status(StrCompany_id, StrCompany_key, machine_id)
        Catch ex As Exception
            logg("check_SF278_pallet_flag_printout : Exception occurred when trying to determine if palletflagg could be printed [SF278], message : " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Shows or hides the man-at-machine group together with its digit keys, keyboard button and
    ''' clear key. Each Visible property is written only when it differs from the requested value,
    ''' so no redundant visibility change is made.
    ''' </summary>
    Private Sub setup_SF281_buttons(bolDisplay_controls As Boolean)
        Try
            If gpbMan_at_machine.Visible <> bolDisplay_controls Then gpbMan_at_machine.Visible = bolDisplay_controls
            If btnMan_at_machine_key_0.Visible <> bolDisplay_controls Then btnMan_at_machine_key_0.Visible = bolDisplay_controls
            If btnMan_at_machine_key_1.Visible <> bolDisplay_controls Then btnMan_at_machine_key_1.Visible = bolDisplay_controls
            If btnMan_at_machine_key_2.Visible <> bolDisplay_controls Then btnMan_at_machine_key_2.Visible = bolDisplay_controls
            If btnMan_at_machine_key_3.Visible <> bolDisplay_controls Then btnMan_at_machine_key_3.Visible = bolDisplay_controls
            If btnMan_at_machine_key_4.Visible <> bolDisplay_controls Then btnMan_at_machine_key_4.Visible = bolDisplay_controls
            If btnMan_at_machine_key_5.Visible <> bolDisplay_controls Then btnMan_at_machine_key_5.Visible = bolDisplay_controls
            If btnMan_at_machine_key_6.Visible <> bolDisplay_controls Then btnMan_at_machine_key_6.Visible = bolDisplay_controls
            If btnMan_at_machine_key_7.Visible <> bolDisplay_controls Then btnMan_at_machine_key_7.Visible = bolDisplay_controls
            If btnMan_at_machine_key_8.Visible <> bolDisplay_controls Then btnMan_at_machine_key_8.Visible = bolDisplay_controls
            If btnMan_at_machine_key_9.Visible <> bolDisplay_controls Then btnMan_at_machine_key_9.Visible = bolDisplay_controls
            If btnMan_at_machine_key_9.Visible <> bolDisplay_controls Then btnMan_at_machine_key_9.Visible = bolDisplay_controls
            If btnKeyboard.Visible <> bolDisplay_controls Then btnKeyboard.Visible = bolDisplay_controls
            If btnMan_at_machine_key_C.Visible <> bolDisplay_controls Then btnMan_at_machine_key_C.Visible = bolDisplay_controls
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtMan_at_machine_id_MouseDown(sender As Object, e As MouseEventArgs) Handles txtMan_at_machine_id.MouseDown

    End Sub

    ''' <summary>
    ''' Runs only when special function 281 is "active". It loads all users, lets the operator pick
    ''' several in a grid, and signs each one in by putting its value into txtMan_at_machine_id and
    ''' calling the sign-in button handler. Every path returns an empty string.
    ''' </summary>
    Private Function sign_in_SF281_users() As String
        sign_in_SF281_users = ""
        Dim dsUsers As New DataSet
        Dim arrSearch_columns As New ArrayList
        Dim arrFilter_columns As New ArrayList
        Dim strResult As String
        Dim arrResult_value As String()
        Dim arrResult_caption As String()
        Dim i As Integer = 0
        Dim k As Integer = 0
        Dim myWaitDialog As WaitDialogForm
        Try
            If special_function281_status = "active" Then
                bolSF281_sign_in_in_progress = True

                dsUsers = objws.fensavo_get_all_users(StrCompany_id, StrCompany_key)

                ' An invalid or empty user dataset skips the selection grid and shows an
                ' information message instead.
                If ds_is_valid(dsUsers) Then

                    Dim frmSF281_select_existing_user As New frmKeyboard

                    arrSearch_columns.Add("first_name")
                    arrSearch_columns.Add("last_name")
                    arrSearch_columns.Add("employee")
                    arrSearch_columns.Add("signature")

                    arrFilter_columns.Add("employee")
                    arrFilter_columns.Add("signature")
                    frmSF281_select_existing_user.show_input_form(strResult, "tabpInput_choose_multiple_by_grid", tlFensavo, , , 200, "Fensavo - eTouch", tlFensavo.Tl(5980), 0, 0, dsUsers, "", arrFilter_columns, arrSearch_columns)
                    ' An empty result means the selection was aborted. The Finally block still
                    ' clears the in-progress flag.
                    If strResult = "" Then
                        'Aborted
                        Return ""
                    End If

                    'Add selected users
                    'strResult comes as value[1]:caption[1]:value[2]:caption[2]:value[3]:caption[3]
                    arrResult_value = divide(strResult, ":")
                    ' Both arrays start as the same split of strResult. The two loops below then
                    ' keep the even positions as values and the odd positions as captions.
                    arrResult_caption = divide(strResult, ":")

                    ' For example, "12:X:34:Y" splits into four parts. With i = 0 and 2, the
                    ' values are compacted into positions 0 and 1 and k ends at 2.
                    k = 0
                    'Adds values at position 0,1,2 after  this operation
                    For i = 0 To UBound(arrResult_value) Step 2
                        arrResult_value(k) = arrResult_value(i)
                        k = k + 1
                    Next

                    ' Trims the array to the k kept entries, giving upper bound k - 1. In the
                    ' example this leaves ("12", "34").
                    ReDim Preserve arrResult_value(k - 1)

                    k = 0
                    ' The same compaction starts at index 1, so "12:X:34:Y" gives the captions
                    ' ("X", "Y").
                    For i = 1 To UBound(arrResult_caption) Step 2
                        arrResult_caption(k) = arrResult_caption(i)
                        k = k + 1
                    Next

                    ReDim Preserve arrResult_caption(k - 1)

                    bolSF281_sign_in_in_progress = True
                    myWaitDialog = New DevExpress.Utils.WaitDialogForm(tlFensavo.Tl(5983), tlFensavo.Tl(5985), New System.Drawing.Size(300, 80), Me)

                    k = 0
                    ' The value and its caption share index k. An empty value is skipped, but k
                    ' still advances, so the captions stay aligned with the values.
                    For Each element In arrResult_value
                        myWaitDialog.Caption = tlFensavo.Tl(5985) & "[" & arrResult_caption(k) & "]"
                        ' The text box is filled before the handler call because the sign-in
                        ' handler works on the value currently in it.
                        txtMan_at_machine_id.Text = arrResult_value(k)

                        If element <> "" Then
                            btnManAtMachine_sign_in_Click(Nothing, Nothing)
                        End If

                        k = k + 1
                    Next
                Else
                    MsgBox(tlFensavo.Tl(5986), vbInformation, StrApp)
                    Return ""
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in sign_in_SF281_users, message : " & ex.Message)
        Finally
            ' Runs on abort, on error and on success alike. myWaitDialog is still Nothing if the
            ' method returned before creating it, hence the check.
            bolSF281_sign_in_in_progress = False
            If Not IsNothing(myWaitDialog) Then
                myWaitDialog.Close()
                myWaitDialog.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Signs out each selected name in the signed-in list through the web service. The warning is
    ''' shown once after the wait dialog has closed if any call returned something other than OK,
    ''' compared case-insensitively through UCase.
    ''' </summary>
    Private Sub sign_out_SF281_user()
        Dim bolVerify_signout As Boolean = False
        Dim myWaitDialog As New DevExpress.Utils.WaitDialogForm(tlFensavo.Tl(5983), tlFensavo.Tl(5982), New System.Drawing.Size(300, 80), Me)
        Try

            For Each lstItem In lstManAtMachine_signed_in.SelectedItems
                myWaitDialog.Text = tlFensavo.Tl(5984) & lstItem.ToString
                Thread.Sleep(200)
                ' VB's And does not short-circuit, so the sign-out call runs for every selected
                ' item even after an earlier failure. The flag only ever changes from False to
                ' True.
                If UCase(objws.fensavo_sign_out_employee_at_machine_by_name(StrCompany_id, StrCompany_key, lstItem, strMachine_id)) <> "OK" And Not bolVerify_signout Then
                    bolVerify_signout = True
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in get_SF281_user, message : " & ex.Message)
        Finally
            myWaitDialog.Close()
            myWaitDialog.Dispose()
        End Try

        If bolVerify_signout Then
            MsgBox(tlFensavo.Tl(5981), vbInformation, StrApp)
        End If
    End Sub


    ''' <summary>
    ''' Updates the SF283 active status on the server. The button is disabled once the call returns
    ''' without an exception, whatever it returned. The three-second message appears when the call
    ''' returned False or threw.
    ''' </summary>
    Private Sub tsbtnSF283_Click(sender As Object, e As EventArgs) Handles tsbtnSF283.Click
        Dim bolSF283_updated As Boolean = False

        Try
            bolSF283_updated = objws.fensavo_update_SF_283_currently_active(StrCompany_id, StrCompany_key, strMachine_id)
            tsbtnSF283.Enabled = False
        Catch ex As Exception
            logg("Errors occurred when trying to update sf283_currently_active, message : " & ex.Message)
        End Try

        If Not bolSF283_updated Then show_three_second_message(tlFensavo.Tl(5994), ParentForm, New Size(400, 200), 3) 'Ett fel har uppstått. Kunde ej uppdatera SpecialFunktion 283

    End Sub

    Private Sub txtPallet_flag_prod_qty_LostFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty.LostFocus

    End Sub

    ''' <summary>
    ''' Forwards to the pallet flag print menu handler with Nothing for sender and args.
    ''' </summary>
    Private Sub tsbtnSF285_pallet_flag_Click(sender As Object, e As EventArgs) Handles tsbtnSF285_pallet_flag.Click
        Try
            Call print_menu_pallet_flag_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF285_pallet_flag_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the current row in priority order: the running selection, then the planned
    ''' selection, then the SF99 row, then the SF214 row. A zero index means nothing is selected at
    ''' that level.
    ''' </summary>
    Private Function get_selected_row() As DataRow
        Try
            If selected_running <> 0 Then
                ' Select(...)(0) throws when no row matches the card number. The exception is
                ' caught and the method returns Nothing.
                Return dsOrders.Tables(0).Select("card_no='" & r_cardno(selected_running).ToString & "'")(0)
            ElseIf selected_planned <> 0 Then
                ' Planned card numbers are offset by the first visible planned order. For example,
                ' selected_planned 2 with first_planned_order 11 reads p_cardno(12).
                Return dsP_order.Tables(0).Select("card_no='" & p_cardno(selected_planned + first_planned_order - 1).ToString & "'")(0)
            ElseIf special_function99_status = "active" Then
                Return sf99_selected_row
            ElseIf special_function214_status = "active" Then
                Return sf214_selected_row
            Else
                Return Nothing
            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    Private Sub show_new_good_qty_report()
        Try
            Dim row As DataRow = get_selected_row()
            Dim intLast_operation_number_as_integer As Integer = 0

            If IsNothing(row) Then
                show_three_second_message(tlFensavo.Tl(2570), ParentForm) ' Ingen rad vald
                Exit Sub
            Else
                ' A non-numeric last line number becomes 0, and a numeric one is converted
                ' implicitly. For example, "20" gives 20 and "" gives 0.
                intLast_operation_number_as_integer = IIf(Not IsNumeric(strLast_ManufactOrderLineNo), 0, strLast_ManufactOrderLineNo)
            End If

            Dim frmGood_qty_report As New frmEmpty_user_control_form
            Dim uc_good_qty_report As New uceTouch_good_qty_report(StrCompany_id, StrCompany_key, strMachine_id, strLast_card_no_selected, _
                                                                        strLast_wo_selected, strLast_op_selected, row, intTime_diff, intMax_manual_qty, bolLast_last_op_selected, bolSF116_use_alternate_recalc_factor, 1, intLast_operation_number_as_integer, intLast_p_order_selected)

            With frmGood_qty_report
                .Size = New Point(650, 550)
                .StartPosition = FormStartPosition.CenterScreen
                .ControlBox = False
                .Text = ""
                .MinimumSize = New Point(650, 550)
                ' "read" applies the size stored for this machine, replacing the 650x550 default
                ' set just above.
                update_form_size_by_name("eTouch_good_qty_report", frmGood_qty_report, strMachine_id, "read")
            End With

            With uc_good_qty_report
                .Location = New Point(0, 0)
                .Dock = DockStyle.Fill

                frmGood_qty_report.Controls.Add(uc_good_qty_report)
                uc_good_qty_report.Visible = True

                ' The report control raises this event when its historical button is pressed. The
                ' handler reopens the good quantity history.
                AddHandler .evtHistorical_button_clicked, AddressOf show_new_good_qty_report_historical_handler

            End With

            frmGood_qty_report.ShowDialog()
            ' The size is written back after the dialog closes, so a resize by the user is kept
            ' for this machine.
            update_form_size_by_name("eTouch_good_qty_report", frmGood_qty_report, strMachine_id, "write")
            frmGood_qty_report.Dispose()
        Catch ex As Exception
            logg("Errors occurred in show_new_machinelist, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the good quantity history through its button handler. Exceptions are ignored.
    ''' </summary>
    Private Sub show_new_good_qty_report_historical_handler()
        Try
            btnGood_qty_history_Click(Nothing, Nothing)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Lbl_order_scrap_Click(sender As Object, e As EventArgs) Handles Lbl_order_scrap.Click

    End Sub

    ''' <summary>
    ''' Does nothing unless a machine is selected in the list. With SF36 active the list holds
    ''' descriptions that are mapped to a machine id through the web service. Otherwise the item
    ''' itself is the id.
    ''' </summary>
    Private Sub btnSave_machine_Click(sender As Object, e As EventArgs) Handles btnSave_machine.Click
        Dim tmpstrMachine_id As String = strMachine_id
        Dim strSelected_machine_id As String = ""

        If lstMachines.SelectedIndex <> -1 Then


            'Setting this string so its empty to avoid any problems when  using SF103 concerning the parallell changes

            strPlannedOrderSorting = ""

            If special_function36_status = "active" Then
                ' When BolProxy is set, objws is replaced by the local proxy before the lookup.
                If BolProxy Then objws = webservicelocal_proxy()
                strSelected_machine_id = objws.fensavo_get_machine_id_from_description(StrCompany_id, StrCompany_key, lstMachines.SelectedItem)
            Else
                strSelected_machine_id = lstMachines.SelectedItem
            End If
            strMachine_id = strSelected_machine_id

            ' The previous id was kept in tmpstrMachine_id, so switch_machine runs only on a real
            ' change. The tab is hidden in both cases.
            If strMachine_id <> tmpstrMachine_id Then switch_machine(strMachine_id)
            show_tab(False)

            Dim ffa As FontFamily = FontFamily.GenericSansSerif

            Dim fontMachine_info_top_left As Font

            ' With SF36 active the top-left label shows the description at 14 pt. Otherwise it
            ' shows the machine id at 18 pt.
            If special_function36_status = "active" Then
                fontMachine_info_top_left = New Font(ffa, 14, FontStyle.Bold)
                set_machine_info_upper_left(strMachine_description)
            Else
                fontMachine_info_top_left = New Font(ffa, 18, FontStyle.Bold)
                lblMachineTopLeft.Text = strMachine_id
            End If

            lblMachineTopLeft.Font = fontMachine_info_top_left
        End If


    End Sub

    ''' <summary>
    ''' Hides the machine tab without changing the machine.
    ''' </summary>
    Private Sub btnMachine_Abort_Click_1(sender As Object, e As EventArgs) Handles btnMachine_Abort.Click
        show_tab(False)
    End Sub

    ''' <summary>
    ''' Shows the SF288 control modally and, after it closes, reads the available and used cavities
    ''' into positions 0 and 1. The array has three slots and position 2 stays 0. On an exception
    ''' the values read so far, or zeros, are returned.
    ''' </summary>
    Private Function fensavo_get_SF288_cavities(part_no As String) As Integer() 'Returnerar verktygsinformation om produktionsrobot

        Dim frmSylabex As New frmEmpty_user_control_form
        Dim arrData(2) As Integer
        Try
            Dim ucFensavo As New ucSF288(part_no)
            With ucFensavo
                .Dock = DockStyle.Fill
                frmSylabex.Size = New Point(500, 300)
                frmSylabex.ControlBox = False
                frmSylabex.Text = ""
                frmSylabex.Controls.Add(ucFensavo)
                .Visible = True
                frmSylabex.ShowDialog()

                arrData(0) = ucFensavo.available_cavities
                arrData(1) = ucFensavo.used_cavities
                frmSylabex.Dispose()
                Return arrData

            End With
        Catch ex As Exception
            logg("Errors occurred in fensavo_get_sf288_cavities, message : " & ex.Message)
        End Try
        Return arrData
    End Function

    ''' <summary>
    ''' Requires a selected card number and shows a message otherwise. The dialog takes its size and
    ''' location from the SF291 control.
    ''' </summary>
    Private Sub tsmiSF291_Click(sender As Object, e As EventArgs) Handles tsmiSF291.Click

        Try
            If strLast_card_no_selected = "" Then
                show_three_second_message(tlFensavo.Tl(3808), Me) 'Ingen rad är vald
                Exit Sub
            End If
        Catch ex2 As Exception
        End Try


        Dim frmSF06_personnel_scan As New frmEmpty_user_control_form
        Dim ucSF291_new As New ucSF291(strLast_card_no_selected, strMachine_id)

        Try

            With frmSF06_personnel_scan
                .StartPosition = FormStartPosition.CenterScreen
                .Text = ""
                .ControlBox = False

                With .Controls
                    .Add(ucSF291_new)
                End With

                ' The size and location are set after the control has been added, using the values
                ' the control computes for its parent, cast to Point.
                .Size = CType(ucSF291_new.adjust_parent_size, System.Drawing.Point)
                .Location = CType(ucSF291_new.adjust_parent_location, System.Drawing.Point)

                ucSF291_new.Dock = DockStyle.Fill
                ucSF291_new.Visible = True
            End With

            frmSF06_personnel_scan.ShowDialog()
            frmSF06_personnel_scan.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Operation "10", or any numeric operation below 10, passes without calling the server. For
    ''' any other operation, the web service result is returned. Examples: "5" returns True at once,
    ''' while "20" and "abc" go to the service.
    ''' </summary>
    Private Function verify_sf297_wo_start() As Boolean

        Dim bolStart_verification_failed As Boolean = True

        Try

            If strLast_op_selected = "10" Then Return True

            If IsNumeric(strLast_op_selected) Then
                If CType(strLast_op_selected, Integer) < 10 Then Return True
            End If

            ' The flag starts True and is only ever set to True, so the loop repeats until a
            ' service call returns or the operator answers No.
            Do Until Not bolStart_verification_failed ' repeats until verification is ok
                Try
                    Return objws.fensavo_verify_sf297_wo_start(StrCompany_id, StrCompany_key, strLast_wo_selected, strLast_op_selected)     ' This is to check if a WO start was not made manually, and thus verification unable to be perfromed
                Catch ex As Exception
                    bolStart_verification_failed = True
                End Try

                If bolStart_verification_failed Then
                    ' Yes retries the service call. No gives up and returns False.
                    If MsgBox(tlFensavo.Tl(6143), vbQuestion + vbYesNo) = MsgBoxResult.No Then
                        Return False
                    End If
                End If
            Loop

        Catch ex As Exception

            logg("Errors occurred in verify_sf297_wo_start, message : " & ex.Message)
            Return False

        End Try

        Return False

    End Function


End Class
