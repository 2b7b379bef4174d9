' Partial class adding event handlers and helpers to the touch form. It covers moving the
' planned-orders grid to its first or last cell and refreshing the planned-orders tab on a timer.
' It works out when the current production day began from the daybreak time, and shows a work
' order's operation texts fetched from the JSON service, with the SF407 value appended when that
' function is active. It starts an internal activity to order or return the selected material,
' keeps the pallet-flag quantity boxes in step, and blanks the SF114 screen. Arrays indexed by the
' running or planned selection (r_SF407, p_SF407) are shared with the code that fills them.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Per running order SF407 value, indexed directly by selected_running when the work order text
    ''' is shown.
    ''' </summary>
    Dim r_SF407() As String



    ''' <summary>
    ''' Running-orders table of the SF114 screen; SF114_empty_screen detaches its data source.
    ''' </summary>
    Private ucSF114_running_orders As ucOverviewTable

    ''' <summary>
    ''' Only the value "active" makes the work order text popup append the SF407 value.
    ''' </summary>
    Private special_function407_status As String


    'Planned production variables
    Dim p_SF407() As String

    ''' <summary>
    ''' Acts only when a grid column has focus; the grid gets focus first so the simulated HOME key
    ''' lands in it.
    ''' </summary>
    Private Sub btnSF99_leftmost_cell_Click(sender As Object, e As EventArgs) Handles btnSF99_leftmost_cell.Click
        Try
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.Focus()
                SendKeys.Send("{HOME}")
            End If
        Catch ex As Exception
            ' Fallback if sending the key fails: refocus the nearest column that can take focus.
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.gvGrid_view.FocusedColumn = ucPlanned_orders.gvGrid_view.GetNearestCanFocusedColumn(ucPlanned_orders.gvGrid_view.FocusedColumn)
            End If

        End Try
    End Sub

    Private Sub btnSF99_rightmost_cell_Click(sender As Object, e As EventArgs) Handles btnSF99_rightmost_cell.Click
        Try
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.Focus()
                ' END moves to the last cell, mirroring the leftmost handler.
                SendKeys.Send("{END}")
            End If
        Catch ex As Exception
            If Not IsNothing(ucPlanned_orders.gvGrid_view.FocusedColumn) Then
                ucPlanned_orders.gvGrid_view.FocusedColumn = ucPlanned_orders.gvGrid_view.GetNearestCanFocusedColumn(ucPlanned_orders.gvGrid_view.FocusedColumn)
            End If
        End Try
    End Sub

    Private Sub tabpSF99_planned_orders_Click(sender As Object, e As EventArgs) Handles tabpSF99_planned_orders.Click

    End Sub

    Private Sub tsmiSF99_planned_orders_Click(sender As Object, e As EventArgs) Handles tsmiSF99_planned_orders.Click
        tabeTouch.SelectTab(tabpSF99_planned_orders)
    End Sub

    ''' <summary>
    ''' One-shot timer: clears the block flag and disables itself, so it must be re-enabled wherever
    ''' the block is set.
    ''' </summary>
    Private Sub tmrBlock_stopreason_label_update_Tick(sender As Object, e As EventArgs) Handles tmrBlock_stopreason_label_update.Tick
        bolBlock_stopreason_label_update = False
        tmrBlock_stopreason_label_update.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns the start of the current production day. With daybreak 06:00:00, at 14:30 it returns
    ''' today 06:00; at 03:15 it returns yesterday 06:00. On an exception it logs and returns the
    ''' default Date (01/01/0001 00:00:00).
    ''' </summary>
    Private Function get_today_start() As Date

        Dim dtNow As Date = Now

        Try
            Dim dtmp As DateTime

            dtmp = Today
            ' Only the hour, minute and second of dtDaybreak_time are used; its date part is
            ' ignored.
            dtmp = DateAdd(DateInterval.Hour, DatePart(DateInterval.Hour, dtDaybreak_time), dtmp)
            dtmp = DateAdd(DateInterval.Minute, DatePart(DateInterval.Minute, dtDaybreak_time), dtmp)
            dtmp = DateAdd(DateInterval.Second, DatePart(DateInterval.Second, dtDaybreak_time), dtmp)

            ' Zero-padded "HH:mm:ss" strings sort like times, so text comparison works; an exact
            ' match with daybreak is not greater and falls through to the previous day.
            If (Format(dtNow, "HH:mm:ss") > Format(dtDaybreak_time, "HH:mm:ss")) Then
                Return dtmp
            End If

            Return DateAdd(DateInterval.Day, -1, dtmp)

        Catch ex As Exception
            logg("Errors occurred in get_today_start, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return Nothing
    End Function

    Private Sub tmrSF99_Tick(sender As Object, e As EventArgs) Handles tmrSF99.Tick
        Try
            ' Refreshes only while the planned-orders tab is shown, so the timer costs nothing on
            ' other tabs.
            If tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" Then
                update_SF99(False)
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSF99_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub other_menu_show_wo_text_Click(sender As Object, e As EventArgs) Handles other_menu_show_wo_text.Click

        Dim strtmp As String = ""

        Try
            'Prepare variables in case of unknown
            If IsNothing(selected_running) Then selected_running = 0
            If IsNothing(selected_planned + first_planned_order - 1) Then selected_planned = 0

            Dim jsend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_operation_texts)
            Dim jreceive As New FensavoReturnData
            Dim ds As New DataSet

            ' Company 1001 always asks for texts from the "Fensavo" ERP; others use the configured
            ' ERP system.
            If StrCompany_id <> "1001" Then
                jsend.AddValue("erp_system", strErp_system_used)
            Else
                jsend.AddValue("erp_system", "Fensavo")
            End If
            logg("other_menu_show_wo_text_Click: erp_system " & strErp_system_used, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' Any non-zero running selection wins over a planned selection. A selected order with
            ' no card number still sends the request without card_no.
            If selected_running Then
                If Not IsNothing(r_cardno(selected_running)) Then
                    jsend.AddValue("card_no", r_cardno(selected_running))
                    logg("other_menu_show_wo_text_Click: running card_no " & r_cardno(selected_running), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Else
                If selected_planned <> 0 Then
                    If Not IsNothing(p_cardno(selected_planned + first_planned_order - 1)) Then
                        jsend.AddValue("card_no", p_cardno(selected_planned + first_planned_order - 1))
                        logg("other_menu_show_wo_text_Click: planned card_no " & p_cardno(selected_planned + first_planned_order - 1), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Else
                    ' Neither a running nor a planned order is selected, so nothing is requested.
                    MsgBox(tlFensavo.Tl(3700) & vbCrLf & "(" & tlFensavo.Tl(3701) & ")", MsgBoxStyle.Information, "Fensavo - eTouch")
                    Exit Sub
                End If
            End If

            jreceive = jsend.Execute()

            ds = jreceive.GetReturnValue

            If ds_is_valid(ds) Then
                ' The text comes from column "res" of the first row of the first table.
                strtmp = ds.Tables(0).Rows(0).Item("res")
            Else
                strtmp = ""
            End If


            If special_function407_status = "active" Then
                If selected_running Then
                    ' r_SF407 must be sized for selected_running, or the exception is caught and
                    ' logged and no popup appears.
                    strtmp = strtmp & vbCrLf & tlFensavo.Tl(4093) & " : " & r_SF407(selected_running).ToString
                ElseIf selected_planned Then
                    strtmp = strtmp & vbCrLf & tlFensavo.Tl(4093) & " : " & p_SF407(selected_planned + first_planned_order - 1).ToString
                End If
            End If

            ' Message 1599 is shown when neither the service nor SF407 supplied any text.
            If strtmp <> "" Then
                MsgBox(strtmp, MsgBoxStyle.Information, "Fensavo - eTouch")
            Else
                MsgBox(tlFensavo.Tl(1599), MsgBoxStyle.Information, "Fensavo - eTouch")
            End If

        Catch ex As Exception
            logg("Errors occurred in frmetouch, other_menu_show_wo_text_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub tsbtnCreate_activity_Click(sender As Object, e As EventArgs) Handles tsbtnCreate_activity.Click
        Try
            ' The dialog is modal, so the handler returns only after it closes.
            Dim f As New frmInternal_activities_start_new(strMachine_id, True, "")
            f.Font_size = 20
            f.Layout_Owner = strMachine_id
            f.ShowDialog()

        Catch ex As Exception
            logg("Error occurred in frmEtouch - tsbtnCreate_activity_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub txtPallet_flag_prod_qty_2_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty_2.TextChanged
        Try
            ' The production quantity is copied only when numeric, while the scrap handler copies
            ' scrap unconditionally.
            If IsNumeric(txtPallet_flag_prod_qty_2.Text) Then txtPallet_flag_prod_qty_3.Text = txtPallet_flag_prod_qty_2.Text
            If IsNumeric(txtPallet_flag_prod_qty_2.Text) And IsNumeric(txtPallet_flag_scrap_qty_2.Text) Then
                ' Good = produced - scrap, e.g. 120 and 5 give 115. A non-numeric entry in either
                ' box leaves the previous good quantity in place.
                txtPallet_flag_good_qty_2.Text = CInt(txtPallet_flag_prod_qty_2.Text) - CInt(txtPallet_flag_scrap_qty_2.Text)
            End If
        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_prod_qty_2_TextChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    Private Sub txtPallet_flag_scrap_qty_2_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty_2.TextChanged
        Try
            txtPallet_flag_scrap_qty_3.Text = txtPallet_flag_scrap_qty_2.Text
            If IsNumeric(txtPallet_flag_prod_qty_2.Text) And IsNumeric(txtPallet_flag_scrap_qty_2.Text) Then
                txtPallet_flag_good_qty_2.Text = CInt(txtPallet_flag_prod_qty_2.Text) - CInt(txtPallet_flag_scrap_qty_2.Text)
            End If
        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_scrap_qty_2_TextChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub txtPallet_flag_good_qty_2_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty_2.TextChanged
    End Sub

    ''' <summary>
    ''' Shared by two buttons. The button name picks the mode passed to the service, 1 to order
    ''' material and 2 to return it.
    ''' </summary>
    Private Sub btnOrder_material_Click(sender As Object, e As EventArgs) Handles btnMaterial_order_return_material.Click, btnOrder_material.Click
        Try
            Dim ds As New DataSet
            Dim los As String
            Dim mabez As String
            Dim new_record_no As Integer = -1
            Dim strSQL As String = ""
            Dim nRows As Integer()
            Dim row As DataRowView

            Dim nOrder_return As Integer = 0

            nRows = ucMaterials.gvGrid_view.GetSelectedRows()
            ' Only the first selected grid row is used.
            row = CType(ucMaterials.gvGrid_view.GetRow(nRows(0)), DataRowView)

            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If

            Select Case sender.name
                Case "btnOrder_material"
                    nOrder_return = 1

                Case "btnMaterial_order_return_material"
                    nOrder_return = 2

            End Select

            ' The service returns a template activity row for the chosen mode; an invalid result
            ' shows messages 3458/3459 and starts nothing.
            ds = objws.fensavo_order_materials_SF110_15_2_162(StrCompany_id, StrCompany_key, nOrder_return)

            If ds_is_valid(ds) Then
                Dim r As DataRow
                r = ds.Tables(0).Rows(0)

                ' DBNull material fields become empty strings, so the description is never null.
                los = IIf(IsDBNull(row("material_no")), "", Trim(row("material_no")))
                mabez = IIf(IsDBNull(row("material_desc")), "", Trim(row("material_desc")))

                r.Item("machine_id") = strMachine_id

                Dim i As New Internal_activity(r)
                Dim activity As String = "eTouch"
                Try
                    ' If strMachine_id is Nothing, ToString throws, and the activity text stays
                    ' "eTouch".
                    activity += ";" & strMachine_id.ToString
                Catch ex As Exception

                End Try

                ' A return value of -1 means no activity record was created, and the description
                ' update is skipped.
                new_record_no = i.start_activity(activity, True, Nothing, 1)

                If new_record_no <> -1 Then
                    ' Writes "material_no material_desc" into the new record's extra_description
                    ' with single quotes doubled, e.g. O'Ring becomes O''Ring inside the literal.
                    strSQL = "update object_internal_activity_action_list set extra_description = '" & Replace(los, "'", "''") & " " & Replace(mabez, "'", "''") & "' where record_no = " & CStr(new_record_no) & " and company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
                    ' The call counts as successful only when it answers "OK", compared
                    ' case-insensitively.
                    If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strSQL)) <> "OK" Then
                        MsgBox(tlFensavo.Tl(2633) & vbCrLf & tlFensavo.Tl(2422), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Else
                        Select Case nOrder_return
                            Case 1
                                MsgBox(tlFensavo.Tl(2634), MsgBoxStyle.Information, "Fensavo - eTouch")
                            Case 2
                                MsgBox(tlFensavo.Tl(3460), MsgBoxStyle.Information, "Fensavo - eTouch")
                        End Select
                    End If

                End If

            Else
                MsgBox(tlFensavo.Tl(3458) & ".".ToString & vbCrLf & tlFensavo.Tl(3459), MsgBoxStyle.Exclamation, tlFensavo.Tl(3458))
            End If

        Catch ex As Exception
            logg("Errors occurred in frmeTouch, btnOrder_material.click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Resets every SF114 value label, the progress bar and the alarm colours. The start and end of
    ''' the reset are logged with the same marker when background logging is on.
    ''' </summary>
    Private Sub SF114_empty_screen()

        If bolbgwLogging Then logg("****SF114 empty screen", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Try

            ' Only logs the cross-thread call; the labels are still cleared afterwards.
            If lblSF114_oee_target_machine_percent_value.InvokeRequired Then
                logg("frmeTouch - SF114_empty_screen invoke required. Callign from wrong thread.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            lblSF114_oee_target_machine_percent_value.Text = ""
            lblSF114_oee_machine_1_hour_value.Text = ""
            lblSF114_oee_machine_8_hour_value.Text = ""
            lblSF114_oee_machine_24_hour_value.Text = ""

            lblSF114_oee_target_block_percent_value.Text = ""
            lblSF114_oee_block_1_hour_value.Text = ""
            lblSF114_oee_block_8_hour_value.Text = ""
            lblSF114_oee_block_24_hour_value.Text = ""

            lblSF114_scrap_machine_target_percent_value.Text = ""
            lblSF114_scrap_machine_1_hour_value.Text = ""
            lblSF114_scrap_machine_8_hour_value.Text = ""
            lblSF114_scrap_machine_24_hour_value.Text = ""

            lblSF114_scrap_block_target_percent_value.Text = ""
            lblSF114_scrap_block_1_hour_value.Text = ""
            lblSF114_scrap_block_8_hour_value.Text = ""
            lblSF114_scrap_block_24_hour_value.Text = ""

            lblSF114_real_cycle_time_header_value.Text = ""
            lblSF114_cycle_time_guideline_value_value.Text = ""
            lblSF114_planned_ready_value.Text = ""
            lblSF114_calculated_ready_value.Text = ""

            lblSF114_current_alarm.Text = ""

            lblSF114_percent_ready.Text = ""
            pgbSF114_percent_ready.Value = 0

            lblSF114_current_alarm.Text = ""
            lblSF114_current_alarm.ForeColor = Color.Black
            lblSF114_current_alarm.BackColor = Color.Transparent

            ' Warning logs are suppressed on both controls before the data source is set to
            ' Nothing.
            objsf114_recent_alarms.supress_eTouch_warning_logs = True
            ucSF114_running_orders.supress_eTouch_warning_logs = True

            ucSF114_running_orders.data_source = Nothing
            ucSF114_running_orders.Refresh()

            ' Lets the cleared controls repaint at once, before the caller continues.
            Application.DoEvents()

        Catch ex As Exception
            logg("Errors occurred in frmeTouch, sub SF114_empty_screen, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        If bolbgwLogging Then logg("****SF114 empty screen", Nothing, "yyyy-MM-dd HH:mm:ss", "")

    End Sub

End Class
