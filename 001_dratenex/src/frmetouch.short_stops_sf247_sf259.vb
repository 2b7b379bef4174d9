' Event handlers and helpers for the touch form cover several areas: toggling short-stop
' visibility, opening the pallet flag dialog, queuing material receipt print commands, finding a
' part to start an order, switching language, and looking up the next card or machine for an
' order. Most paths call the web service object objws with StrCompany_id and StrCompany_key. They
' gate optional behaviour on special_function…_status strings, which count as on only when they
' equal "active". Failures are logged through logg, and most handlers do not rethrow.
' show_sf247_form pauses the form's timers and main-tab control while its modal dialog is open and
' turns them back on afterwards.
Imports System
Imports System.Data
Imports System.Threading
Imports MQTTnet
Imports System.IO.Ports
Imports System.Drawing.Color
Imports dorvario.fensavoWebService
Imports Microsoft.Win32
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports dotnetCHARTING.WinForms
Imports System.Security.Cryptography
Imports System.Configuration
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents frmSF255 As frmEmpty_user_control_form
    Public WithEvents ucSF255 As ucSF255_start_order_by_barcode
    Public WithEvents ucMain As ucSF247_container

    ''' <summary>
    ''' Returns the service's Boolean result. The result is False both when the service reports
    ''' failure and when the call throws, and both cases are logged, so callers never see an
    ''' exception from here.
    ''' </summary>
    Function clear_running_order_buffer() As Boolean
        Dim bolReturn As Boolean = False
        Try
            bolReturn = objws.fensavo_clear_running_order_buffer(StrCompany_id, StrCompany_key)
            If Not bolReturn Then
                logg("frmeTouch, clear_running_order_buffer, : Failed clearing running orders buffer", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, clear_running_order_buffer, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return bolReturn
    End Function

    ''' <summary>
    ''' The order matters: the flag is flipped first, and the button colour is then set from the new
    ''' value. The setting is saved per machine; a failed save is only logged, so the toggle still
    ''' applies locally. After that, the stop-reason history is emptied and reloaded with no
    ''' alternative interval, and the panel is repainted from the reloaded data.
    ''' </summary>
    Private Sub btnHide_short_stops_Click(sender As Object, e As EventArgs) Handles btnHide_short_stops.Click
        Try
            bolShow_short_stops = Not bolShow_short_stops
            set_show_short_stop_backgroundcolor()
            ' The service result is compared as text with "True", so any other value, including
            ' "False", counts as a failed save.
            If objws.fensavo_update_show_short_stops_etouch_setting(StrCompany_id, StrCompany_key, strMachine_id, bolShow_short_stops).ToString <> "True" Then
                logg("Failed saving latest setting of show_short_stops ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            empty_stop_reason_history()
            get_extended_stop_reason_history(True, stop_reason_history_alternative_interval.none)
            paint_panel_background_from_ds()
        Catch ex As Exception
            logg("Errors occurred in btnHide_short_stops_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The refresh and DoEvents are in Finally, so the button repaints with its new colour
            ' even when a later step throws.
            btnHide_short_stops.Refresh()
            Application.DoEvents()
        End Try
    End Sub
    ''' <summary>
    ''' Red marks short stops as hidden. Otherwise the button copies the current-shift history
    ''' button's colour so it matches its neighbours. Any exception is swallowed.
    ''' </summary>
    Private Sub set_show_short_stop_backgroundcolor()
        Try
            If bolShow_short_stops = False Then
                btnHide_short_stops.Appearance.BackColor = Color.Red
            Else
                btnHide_short_stops.Appearance.BackColor = btnStopreason_hst_current_shift.BackColor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tmrDelete_log_files_Tick(sender As Object, e As EventArgs) Handles tmrDelete_log_files.Tick
        delete_old_log("", Nothing, "yyyy-MM-dd HH:mm:ss")
        ' 86400000 ms is 24 × 60 × 60 × 1000. After the first tick, whatever the designer interval
        ' was, cleanup repeats once a day.
        tmrDelete_log_files.Interval = 86400000  ' ONE DAY
    End Sub
    ''' <summary>
    ''' The form-level force-text flag is set before delegating, so the shared group-choice handler
    ''' runs with it already in place. This handler does not reset the flag.
    ''' </summary>
    Private Sub btnStopreason_group_choice_and_text_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_choice_and_text.Click
        Try
            bolForce_text_flag_for_stopreason = True
            Call btnStopreason_group_choice_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_group_choice_and_text_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Fetches the parts known for this machine and looks for the one matching the trimmed command
    ''' text. A failed dataset, zero matches, more than one match and an exception all end in the
    ''' same five-second message.
    ''' </summary>
    Private Sub run_SF246_routine(strCmd As String)
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_SF246_search_part(StrCompany_id, StrCompany_key, strMachine_id)
            Dim rows() As DataRow
            If fensavo_ds_status(ds, False) Then
                ' Single quotes are doubled for the DataTable.Select filter literal. For example,
                ' the input AB'1 becomes part_no = 'AB''1', which keeps the quote from ending the
                ' string early.
                rows = ds.Tables(0).Select("part_no = '" & Trim(strCmd).Replace("'", "''") & "'")
                If rows.Length = 1 Then
                    txtStart_order_by_parts_part_no.Text = rows(0).Item("part_no")
                    ' Quantity, work order and cycle factor are cleared so that values from an
                    ' earlier order don't carry over. Quantity per cycle comes from the matched
                    ' row.
                    txtStart_order_by_parts_quantity.Text = ""
                    txtStart_order_by_parts_quantity_per_cycle.Text = rows(0).Item("quantity_per_cycle").ToString
                    txtStart_order_by_parts_workorder.Text = ""
                    txtStart_orders_by_parts_SF180_cycle_factor.Text = ""
                    lblStart_order_by_parts_op_no_text.Text = rows(0).Item("op_no").ToString
                    lblStart_order_by_parts_op_name_text.Text = rows(0).Item("op_name").ToString
                    lblStart_order_by_parts_planned_setup_time_text.Text = rows(0).Item("planned_setup_time").ToString
                    lblStart_order_by_parts_planned_unit_time_text.Text = rows(0).Item("planned_unit_time").ToString
                    lblStart_order_by_parts_planned_speed_text.Text = rows(0).Item("planned_speed").ToString
                    lblStart_order_by_parts_capacity_factor_text.Text = rows(0).Item("capacity_factor").ToString
                    lblStart_order_by_parts_part_description_text.Text = rows(0).Item("part_description").ToString
                    tabeTouch.SelectTab("tabpStart_order_by_parts")
                    ' DoEvents lets the newly selected tab paint before focus is moved to the work
                    ' order box when special function 83 is active.
                    Application.DoEvents()
                    If special_function83_status = "active" Then
                        txtStart_order_by_parts_workorder.Focus()
                    End If
                Else
                    show_three_second_message(tlFensavo.Tl(5369), ParentForm, Nothing, 5)
                End If
            Else
                show_three_second_message(tlFensavo.Tl(5369), ParentForm, Nothing, 5)
            End If
        Catch ex As Exception
            logg("Errors occurred in run_SF246_routine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            show_three_second_message(tlFensavo.Tl(5369), ParentForm, Nothing, 5)
        End Try
    End Sub
    Private Sub txtStart_order_by_parts_quantity_MouseDown(sender As Object, e As MouseEventArgs) Handles txtStart_order_by_parts_quantity.MouseDown
        ' The numeric prompt only opens while the start-by-parts tab is showing, and it starts
        ' from the box's current text.
        If tabeTouch.SelectedTab.Name = "tabpStart_order_by_parts" Then
            txtStart_order_by_parts_quantity.Text = get_user_input_numerical(txtStart_order_by_parts_quantity, tlFensavo.Tl(4060))
        End If
    End Sub
    Private Sub txtStart_order_by_parts_quantity_TextChanged(sender As Object, e As EventArgs) Handles txtStart_order_by_parts_quantity.TextChanged
    End Sub

    ''' <summary>
    ''' Builds a semicolon-separated command: the fixed tag followed by eight fields in parameter
    ''' order, each ending in ";". For example, card C1, order P1, op 10, machine M1, qty 5, printer
    ''' PR, layout L1 and scrap 0 give "pallet_flag_SF249;C1;P1;10;M1;5;PR;L1;0;". An exception
    ''' returns "".
    ''' </summary>
    Private Function get_sf249_pallet_flag_string(strTemp_card_no As String, strP_order As String, strLast_op_selected As String, strMachine_id As String, strPallet_good_qty As String, pallet_flag_printer As String, strlayout As String, pallet_flag_scrap As String)
        Dim tmp As String = ""
        Try
            tmp = "pallet_flag_SF249;"
            tmp = tmp & strTemp_card_no & ";"
            tmp = tmp & strP_order & ";"
            tmp = tmp & strLast_op_selected & ";"
            tmp = tmp & strMachine_id & ";"
            tmp = tmp & strPallet_good_qty & ";"
            tmp = tmp & pallet_flag_printer & ";"
            tmp = tmp & strlayout & ";"
            tmp = tmp & pallet_flag_scrap & ";"
        Catch ex As Exception
            logg("Errors occurred in get_SF249_pallet_flag_string, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return ""
        End Try

        Return tmp
    End Function

    Private Sub btnSF247_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnSF247_pallet_flag.Click
        Dim card_no As String = "", wo As String = ""
        Dim tmp As New frmEmpty_user_control_form
        Dim selected_row As DataRow
        Try
            ' A failure here is swallowed and leaves selected_row as Nothing, which the next block
            ' treats as "nothing selected".
            selected_row = ucPlanned_orders.get_selected_row()
        Catch ex As Exception

        End Try
        Try

            If selected_row Is Nothing Then
                show_three_second_message(tlFensavo.Tl(2570), ParentForm)
                Exit Sub
            Else
                card_no = selected_row.Item("card_no").ToString
                wo = selected_row.Item("work_order_no").ToString
                ' Both the card number and the work order must be non-empty before the dialog
                ' opens in PRINT mode.
                If wo = "" Or card_no = "" Then
                    show_three_second_message(tlFensavo.Tl(3808), ParentForm)
                    Exit Sub
                Else
                    show_sf247_form(card_no, wo, "PRINT")
                End If


            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF247_pallet_flag_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Hosts a new ucSF247 inside a fresh ucSF247_container on a modal form. While the dialog is
    ''' open, back_to_main_tab, tmrControl and verify_machine_status are switched off. Finally
    ''' switches them back on and disposes the host form on every path, including the early Exit
    ''' Sub.
    ''' </summary>
    Private Sub show_sf247_form(card_no As String, wo As String, mode As String)
        Dim tmp As New frmEmpty_user_control_form
        Dim bolSingle_flag As Boolean = False
        Try

            back_to_main_tab.Enabled = False
            tmrControl.Enabled = False
            verify_machine_status.Enabled = False
            ' A work order starting with "P" sets the single flag. For example, "P1234" gives True
            ' and "W1234" gives False.
            bolSingle_flag = IIf(wo.Substring(0, 1) = "P", True, False)
            ' Any earlier container is disposed before the field is replaced, so only the newest
            ' one is kept.
            If ucMain IsNot Nothing Then ucMain.Dispose()
            ucMain = New ucSF247_container(IIf(mode = "PRINT", ucSF247_container.SF247_run_mode.PRINT, ucSF247_container.SF247_run_mode.TRACE), bolSingle_flag, True)
            ucMain.gcTitle.Text = tlFensavo.Tl(5437)
            Dim last_pallet_flag As Integer = objws.fensavo_get_last_pallet_flag_ID_by_card_no(StrCompany_id, StrCompany_key, card_no)
            ' TRACE mode always passes 0 as the last pallet flag ID. Only PRINT mode requires a
            ' nonzero ID and stops with a message when the service returns 0.
            If mode = "TRACE" Then
                last_pallet_flag = 0
            End If
            If last_pallet_flag = 0 And mode = "PRINT" Then
                show_three_second_message(tlFensavo.Tl(5785).Replace("[X]", vbNewLine), ParentForm)
                Exit Sub
            End If
            Dim ucTmp = New ucSF247(strMachine_id, card_no, wo, mode, strLast_part_no_selected, strLast_part_desc_selected, strErp_reporting_resource, last_pallet_flag)
            ' Special functions 308 and 367 are passed to the control as Booleans that are True
            ' only for "active".
            ucTmp.sf308_active = IIf(special_function308_status = "active", True, False)
            ucTmp.sf367_active = IIf(special_function367_status = "active", True, False)

            tmp.Text = tlFensavo.Tl(5349)
            ucMain.Dock = DockStyle.Fill
            ucMain.gcTitle.Text = tlFensavo.Tl(5431)
            tmp.Controls.Add(ucMain)
            ucMain.Visible = True
            ucTmp.Visible = True
            ucTmp.Dock = DockStyle.Fill
            ucMain.tlpMain.Controls.Add(ucTmp)
            ' ShowDialog blocks until the user closes the dialog. Only then does Finally restore
            ' the timers and dispose the form.
            tmp.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in btnSF247_pallet_flag_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally

            back_to_main_tab.Enabled = True
            tmrControl.Enabled = True
            verify_machine_status.Enabled = True
            tmp.Dispose()
        End Try
    End Sub

    Private Sub lstSelect_stop_reason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSelect_stop_reason.SelectedIndexChanged
        Try
            ' With special function 273 active, picking a reason saves it immediately. Index -1 is
            ' excluded because clearing the selection also raises this event.
            If special_function273_status = "active" AndAlso lstSelect_stop_reason.SelectedIndex <> -1 Then
                btnStopreason_save_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub tsmiChange_manning_Click(sender As Object, e As EventArgs) Handles tsmiChange_manning.Click
    End Sub
    ''' <summary>
    ''' UBound greater than 0 means the array has at least two elements. For example, with indices
    ''' 0..2 the card passed is r_cardno(2), while a single-element array passes "". When special
    ''' function 238 is inactive, the call gets an empty card and False.
    ''' </summary>
    Private Sub perform_sf238_refresh()
        Try
            If special_function238_status = "active" Then
                Dim card_no As String = ""
                If UBound(r_cardno) > 0 Then
                    card_no = r_cardno(UBound(r_cardno))
                End If
                activate_SF238(card_no, True, False)
            Else
                activate_SF238("", False, False)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub perform_sf256_refresh()
        Try
            If special_function256_status = "active" Then
                ' Clearing the text before the call means a throwing call leaves it empty rather
                ' than keeping the previous machine's texts.
                strSF256_data = ""
                strSF256_data = objws.fensavo_get_sf256_texts(StrCompany_id, StrCompany_key, strMachine_id)
            End If
        Catch ex As Exception
            logg("perform_sf256_refresh : Failed to retrieve data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub set_SF256_value(bolSF_active As Boolean, strSF256_header As String, strSF256_value As String, strSF256_unit As String)
        Try

            If bolSF_active = True Then
                ' The value and unit are joined with nothing between them; for example, "12" and "
                ' kg" show as "12 kg".
                lbl_m_order.Text = strSF256_value & strSF256_unit
                gpbOrder_Muo.Text = strSF256_header
            Else
                ' When the feature is off, the default header is restored only if
                ' special_function323_status is empty. Otherwise the header is left as it is.
                If special_function323_status = "" Then
                    gpbOrder_Muo.Text = tlFensavo.Tl(1711)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        Dim frmKeyb As New frmKeyboard
        Dim StrReturn As String
        ' The current operator ID prefills the keyboard, and the edited value is written back. If
        ' the keyboard call throws, the box keeps its old text.
        StrReturn = txtMan_at_machine_id.Text
        Try
            frmKeyb.show_input_form(StrReturn, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, tlFensavo.Tl(5379), tlFensavo.Tl(5379), 0, 0, Nothing, "", Nothing, Nothing, StrReturn)
            txtMan_at_machine_id.Text = StrReturn
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Indexed in parallel with r_cardno: the entry at the same index holds that card's next
    ''' machine ID.
    ''' </summary>
    Dim r_next_machine_id() As String
    Private special_function83_status As String
    Private special_function259_status As String
    Private special_function273_status As String
    ''' <summary>
    ''' Works out the target from the selection counters. A running order only gives planned = False
    ''' and p_order_no. A planned order only gives planned = True and an empty order. Both or
    ''' neither selected gives message 3316 and no command.
    ''' </summary>
    Private Sub tsbtnSF259_material_receipt_click() Handles tsbtnSF259_material_receipt.Click
        Try

            If special_function259_status = "active" Then
                Dim bolSelected_planned As Boolean
                Dim strSelected_p_order As String
                If selected_planned = 0 And selected_running <> 0 Then
                    bolSelected_planned = False
                    strSelected_p_order = p_order_no
                ElseIf selected_planned <> 0 And selected_running = 0 Then
                    bolSelected_planned = True
                    strSelected_p_order = ""
                Else
                    Dim frmThree_second_message As New frmThree_second_message With {
                    .StartPosition = FormStartPosition.CenterScreen,
                    .text_align = "middlecenter",
                    .message = tlFensavo.Tl(3316),
                    .header = ""
                }
                    frmThree_second_message.Show()
                    Exit Sub
                End If


                Dim strPrint_command As String
                ' The command is saved with the current time, the last selected work order and the
                ' "material_receipt_SF259" type.
                strPrint_command = get_sf259_material_receipt_string(strLast_card_no_selected, strMachine_id, bolSelected_planned, strSelected_p_order)
                ' The confirmation below is shown only when this call returns True.
                If objws.fensavo_save_print_command(StrCompany_id, StrCompany_key, strPrint_command, Now.ToString("yyyy-MM-dd HH:mm:ss"), strLast_wo_selected, "material_receipt_SF259").ToString <> "True" Then
                    logg("Failed saving print command in frmetouch - tsbtnSF259_material_receipt_click", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Exit Sub
                End If
                Dim frmThree_second_message2 As New frmThree_second_message With {
                    .StartPosition = FormStartPosition.CenterScreen,
                    .text_align = "middlecenter",
                    .message = tlFensavo.Tl(1829),
                    .header = ""
                }
                frmThree_second_message2.Show()
            Else
                ' Reached only when special function 259 is not active; nothing is sent.
                logg("Exception occurred in frmetouch - tsbtnSF239_material_receipt_click, we should not be able to get here. sf259 is not active. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception occurred in frmetouch - tsbtnSF239_material_receipt_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The work order field comes from the form field strLast_wo_selected, not from a parameter.
    ''' The Boolean is concatenated as text, for example
    ''' "material_receipt_SF259;C7;W9;M2;False;P100;". An exception returns "".
    ''' </summary>
    Private Function get_sf259_material_receipt_string(strTemp_card_no As String, strMachine_id As String, planned_order As Boolean, p_order As String)
        Dim tmp As String = ""
        Try
            tmp = "material_receipt_SF259;"
            tmp = tmp & strTemp_card_no & ";"
            tmp = tmp & strLast_wo_selected & ";"
            tmp = tmp & strMachine_id & ";"
            tmp = tmp & planned_order & ";"
            tmp = tmp & p_order & ";"


        Catch ex As Exception
            logg("Errors occurred in get_SF249_pallet_flag_string, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return ""
        End Try

        Return tmp
    End Function
    Function get_pallet_flag_printer() As String
        Return strPallet_flag_printer

    End Function
    Dim data() As Byte
    ''' <summary>
    ''' Asks for the language list through a JSON request. The result is used only when call_code is
    ''' 0; otherwise ds stays an empty DataSet, and ds_is_valid then sends control to the "no
    ''' languages" message.
    ''' </summary>
    Private Sub tsbtnLanguage_Click(sender As Object, e As EventArgs) Handles tsbtnLanguage.Click
        Dim ds As New DataSet
        Try
            Dim json_factory = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_languages)
            Dim retur_obj = json_factory.Execute()
            If retur_obj.call_code = 0 Then
                ds = retur_obj.GetReturnValue()
            End If
            If ds_is_valid(ds) Then

                Dim frmKeyb As New frmKeyboard
                Dim alValue As New ArrayList
                Dim alText As New ArrayList
                Dim strOutput As String = ""
                Dim alSourceColumn As New ArrayList
                Dim alHeader As New ArrayList
                alValue = dataset_to_arraylist(ds, "code")
                alText = dataset_to_arraylist(ds, "description")
                alSourceColumn.Add("code")

                alHeader.Add("code")
                alHeader.Add("description")
                ' The grid shows code and description, and it returns the chosen code in
                ' strOutput.
                frmKeyb.show_input_form(strOutput, "tabpInput_choose_by_grid", tlFensavo, alText, alValue, 0, "Fensavo eTouch", tlFensavo.Tl(5726), 0, 0, ds, "", alSourceColumn, alHeader)
                ' An empty choice, or the language already in use, changes nothing. Otherwise the
                ' code is stored, the texts are reloaded with it, and the form is retranslated;
                ' the notice is shown before the reload.
                If strOutput <> "" And strOutput <> tlFensavo.Lang_code Then
                    show_three_second_message(tlFensavo.Tl(5727), Me)

                    tlFensavo.Lang_code = strOutput
                    tlFensavo.translate_texts(StrCompany_id, StrCompany_key, True)
                    translate_form_eTouch()
                End If
            Else
                show_three_second_message(tlFensavo.Tl(5725), Me)
            End If

        Catch ex As Exception
            logg("Errors occurred in tsbtnLanguage, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The repaint runs in Finally so that translated captions appear even after a partial
            ' failure.
            Me.Refresh()
        End Try
    End Sub
    ''' <summary>
    ''' Looks first in the in-memory r_cardno and r_next_card_no arrays, which share indices, then
    ''' in the order dataset. Returns "" when nothing is found or on any exception.
    ''' </summary>
    Private Function find_next_card_no(card_no As String) As String
        Dim e As IEnumerator
        Try
            Dim cnt As Integer = 0
            Dim next_card_no As String = ""
            ' The loop never exits early, so if a card number appears more than once, the last
            ' match wins. IsNothing turns an unset slot into "".
            For Each o In r_cardno
                If o = card_no Then
                    next_card_no = IIf(IsNothing(r_next_card_no(cnt)), "", r_next_card_no(cnt))
                End If
                cnt = cnt + 1
            Next
            ' The dataset is scanned only when the arrays gave no answer. The column checks keep
            ' rows without the optional columns from throwing.
            If next_card_no = "" Then
                Try
                    e = dsP_order.Tables(0).Rows.GetEnumerator
                    While e.MoveNext
                        Dim row As DataRow = e.Current
                        If row.Table.Columns.Contains("next_op_card_no") Then
                            If Trim(row.Item("card_no").ToString) = Trim(card_no) Then
                                next_card_no = IIf(IsDBNull(row.Item("next_op_card_no")), "", Trim(row.Item("next_op_card_no").ToString))
                            End If
                        End If
                        If row.Table.Columns.Contains("after_too_rappnr") Then
                            If Trim(row.Item("after_too_rappnr").ToString) = card_no Then
                                next_card_no = IIf(IsDBNull(row.Item("after_too_rappnr")), "", Trim(row.Item("after_too_rappnr").ToString))
                            End If
                        End If
                    End While
                Finally
                    ' To make sure resource clean up happens correctly when exceptions occur.
                    If TypeOf e Is IDisposable Then
                        TryCast(e, IDisposable).Dispose()
                    End If
                End Try
            End If
            Return next_card_no
        Catch ex As Exception
            logg("Exception occurred in find_next_card_no, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' Follows the same two-stage lookup as find_next_card_no, using r_next_machine_id first and
    ''' then the dataset's next_machine_id column. Returns "" on a miss or an exception.
    ''' </summary>
    Private Function find_next_machine_id(card_no As String) As String
        Dim e As IEnumerator
        Try
            Dim cnt As Integer = 0
            Dim next_machine_id As String = ""
            For Each o In r_cardno
                If o = card_no Then
                    next_machine_id = IIf(IsNothing(r_next_machine_id(cnt)), "", r_next_machine_id(cnt))
                End If
                cnt = cnt + 1
            Next
            If next_machine_id = "" Then
                Try
                    e = dsP_order.Tables(0).Rows.GetEnumerator
                    While e.MoveNext
                        Dim row As DataRow = e.Current
                        If row.Table.Columns.Contains("next_machine_id") Then
                            If Trim(row.Item("card_no").ToString) = Trim(card_no) Then
                                next_machine_id = IIf(IsDBNull(row.Item("next_machine_id")), "", Trim(row.Item("next_machine_id").ToString))
                            End If
                        End If
                    End While
                Finally
                    ' To make sure resource clean up happens correctly when exceptions occur.
                    If TypeOf e Is IDisposable Then
                        TryCast(e, IDisposable).Dispose()
                    End If
                End Try
            End If
            Return next_machine_id
        Catch ex As Exception
            logg("Exception occurred in find_next_machine_id, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Disposes the control before its host form and sets both fields to Nothing. Calling this
    ''' again does nothing, and the next use must create fresh instances.
    ''' </summary>
    Private Sub disposeSF255Form()
        Try
            If Not ucSF255 Is Nothing Then
                If Not ucSF255.IsDisposed Then
                    ucSF255.Dispose()
                End If
                ucSF255 = Nothing
            End If
            If Not frmSF255 Is Nothing Then
                If Not frmSF255.IsDisposed Then
                    frmSF255.Dispose()
                End If
                frmSF255 = Nothing
            End If
        Catch ex As Exception
            logg("Exception occurred in frmEtouch - disposeSF255Form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
