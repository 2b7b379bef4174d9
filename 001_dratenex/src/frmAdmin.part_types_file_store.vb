' Backs part of the admin form: menu handlers that open other windows or switch tabs, combo boxes
' that fill one another for process values and attention symbols, and the create, edit, update and
' delete flow for part types. Part type editing shares state through bolPart_type_allow_update and
' intPart_type_update_record_no. Edit copies the focused grid row into the text boxes and arms the
' update, Update sends the stored record number, and empty_part_type disarms it. Each successful
' part type write clears the form, reloads the grid and posts an event, and only logs if that
' event fails.
Imports sharedProject
Imports dratenex.modShared
Imports dratenex.modBugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created on the first click of the process value limits menu item, then reused, so it is
    ''' Nothing until that click.
    ''' </summary>
    Dim ucProcess_value_limits As ucProcess_value_limits_admin
    ''' <summary>
    ''' True only after Edit has loaded a row and before the next empty_part_type; Update refuses to
    ''' run while it is False.
    ''' </summary>
    Dim bolPart_type_allow_update As Boolean
    ''' <summary>
    ''' record_no of the row loaded by Edit; Update reads it only while the flag above is True, so a
    ''' value left over after clearing is not sent.
    ''' </summary>
    Dim intPart_type_update_record_no As Integer

    Private Sub ToggleCustomSubscriptionRateControls()

        '*Enable or disable the custom subcription rate controls (cbxUse_custom, nudCustom) depending on the selected collect type
        Dim strValue As String
        ' With no selection, DirectCast yields Nothing and reading value throws; a non-TextToValue
        ' item throws on the cast; both fall back to the empty string.
        Try
            strValue = DirectCast(Me.cbxProcess_value_collect_type.SelectedItem, TextToValue).value
        Catch ex As Exception
            strValue = ""
        End Try

        ' For these six collect types both rate controls are disabled whatever the checkbox says.
        ' For any other value, including the empty fallback, the checkbox is enabled and the rate
        ' box follows it.
        If (strValue = "clone") Or (strValue = "compare") Or (strValue = "constant") Or (strValue = "csv") Or (strValue = "csv-reader") Or (strValue = "status") Then
            Me.cbxUse_custom_subscription_rate.Enabled = False
            Me.nudCustom_subscription_rate.Enabled = False
            Return
        End If
        Me.cbxUse_custom_subscription_rate.Enabled = True
        ' The rate box is editable only while the checkbox is ticked, so toggling the checkbox
        ' alone does not unlock it unless this runs again.
        Me.nudCustom_subscription_rate.Enabled = Me.cbxUse_custom_subscription_rate.Checked
    End Sub

    Private Sub tsmiFile_store_categories_Click(sender As Object, e As EventArgs) Handles tsmiFile_store_categories.Click
        Try
            ' Each click opens a new, non-modal window, so several can be open at once;
            ' startup_mode is set before Show.
            Dim frmDBFiles As New frmDBFiles
            frmDBFiles.startup_mode = "categories"
            frmDBFiles.Show()
        Catch ex As Exception
            logg("Errors occurred in tsmiFile_store_categories_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiFile_store_categories_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiFile_store_files_Click(sender As Object, e As EventArgs) Handles tsmiFile_store_files.Click
        Try
            Dim frmDBFiles As New frmDBFiles
            frmDBFiles.startup_mode = "files"
            frmDBFiles.Show()
        Catch ex As Exception
            logg("Errors occurred in tsmiFile_store_categories_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiFile_store_categories_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiAttention_smart_three_step_indicator_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smart_three_step_indicator.Click
        ' The form is constructed outside the Try, so an exception from its constructor is not
        ' caught by this handler.
        Dim frmAdmin_smart As New frmAdmin_smart_chart_and_grid
        Try
            frmAdmin_smart.run_mode = "THREE_STEP_INDICATOR"
            frmAdmin_smart.Show()
        Catch ex As Exception
            logg("Errors occurred in tsmiAttention_smartgrid_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smartgrid_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiProcess_parameters_Click(sender As Object, e As EventArgs) Handles tsmiProcess_parameters.Click
        Try

            ' Order matters: the form is cleared first, then the admin data and grid are reloaded
            ' before the tab is shown.
            empty_process_values_form()
            load_process_values_admin()
            load_process_values_grid()

            tabAdmin.SelectTab("tabpProcess_values")

        Catch ex As Exception
            logg("Errors occurred in tsmiProcess_parameters_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProcess_parameters_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiProcess_value_limits_Click_1(sender As Object, e As EventArgs) Handles tsmiProcess_value_limits.Click
        ' The user control is built, docked and added to the tab only once; later clicks just
        ' reset it.
        If ucProcess_value_limits Is Nothing Then
            ucProcess_value_limits = New ucProcess_value_limits_admin
            ucProcess_value_limits.Dock = DockStyle.Fill
            tabpProcess_value_limits.Controls.Add(ucProcess_value_limits)
        End If

        ' reset_form runs on every click, so reopening the tab discards what was entered before.
        ucProcess_value_limits.reset_form()

        tabAdmin.SelectTab(tabpProcess_value_limits)

    End Sub

    Private Sub btnProcess_values_cancel_Click(sender As Object, e As EventArgs) Handles btnProcess_values_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub load_process_value_alarm_codes(ByVal machine_id As String)
        Try
            ' The list always starts with a "none" entry, so SelectedIndex 0 at the end is valid
            ' even with no machine, an invalid dataset or no matching alarms.
            cbxAlarm_code.Items.Clear()
            cbxAlarm_code.Items.Add(New TextToValue("none", tlFensavo.Tl(833)))

            If Not String.IsNullOrEmpty(machine_id) Then
                If modShared.ds_is_valid(dsProcess_value_alarms) Then
                    Dim dvProcess_value_alarms As New DataView(dsProcess_value_alarms.Tables(0))
                    ' Single quotes are doubled so the id stays one literal in the filter
                    ' expression, e.g. A'1 becomes 'A''1'.
                    dvProcess_value_alarms.RowFilter = "machine_id = '" & machine_id.Replace("'", "''") & "'"

                    ' ToTable copies only the rows that pass the filter, so the loop sees just
                    ' this machine's alarms.
                    Dim dt As DataTable = dvProcess_value_alarms.ToTable()

                    For Each sRow As DataRow In dt.Rows
                        ' The item value is the alarm code and the shown text is "code:
                        ' description", e.g. code A12 with description Overheat shows "A12:
                        ' Overheat".
                        cbxAlarm_code.Items.Add(New TextToValue(sRow("alarm_code"), sRow("alarm_code") + ": " + sRow("alarm_description")))
                    Next
                End If
            End If

            cbxAlarm_code.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmAdmin - load_process_value_alarm_codes, machine_id = " & machine_id & ", message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_process_value_alarm_codes")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub cbxProcess_values_machine_id_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProcess_values_machine_id.SelectedIndexChanged
        Try
            ' Clearing or refilling the machine list can fire this event with no selection; the
            ' guard skips reloading then.
            If Me.cbxProcess_values_machine_id.SelectedItem IsNot Nothing Then
                ' Alarm codes are reloaded before the compare process records, both for the same
                ' machine id.
                Dim sMachine_id As String = get_value_in_combobox(cbxProcess_values_machine_id)
                Call load_process_value_alarm_codes(sMachine_id)

                load_process_value_compare_process_record(sMachine_id)
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - cbxProcess-values_machine_id_SelectedIndexChanged, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - values_machine_id_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub cmbAttention_symbols_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAttention_symbols_type.SelectedIndexChanged
        Try
            ' Items use a "number:label" form and the part before the colon, as returned by
            ' divide, picks the case: 9 offers object types 1 and 2, 10 offers only type 3, and
            ' any other type hides the object type and object ID selectors.
            If divide(Me.cmbAttention_symbols_type.Text, ":")(0) = "9" Then ' smartgrid
                ' Both dependent lists are cleared so entries from the previous symbol type cannot
                ' stay selectable.
                Me.cbxAttention_symbols_objecttype.Items.Clear()
                Me.cbxAttention_symbols_object_ID.Items.Clear()
                Me.cbxAttention_symbols_objecttype.Items.Add("1:" + tlFensavo.Tl(4844))
                Me.cbxAttention_symbols_objecttype.Items.Add("2:" + tlFensavo.Tl(1802))
                Me.lblAttention_symbols_objecttype.Visible = True
                Me.cbxAttention_symbols_objecttype.Visible = True
                Me.lblAttention_symbols_object_ID.Visible = True
                Me.cbxAttention_symbols_object_ID.Visible = True
            ElseIf divide(Me.cmbAttention_symbols_type.Text, ":")(0) = "10" Then 'attention_pdf
                Me.cbxAttention_symbols_objecttype.Items.Clear()
                Me.cbxAttention_symbols_object_ID.Items.Clear()
                Me.cbxAttention_symbols_objecttype.Items.Add("3:" + tlFensavo.Tl(3239))
                Me.lblAttention_symbols_objecttype.Visible = True
                Me.cbxAttention_symbols_objecttype.Visible = True
                Me.lblAttention_symbols_object_ID.Visible = True
                Me.cbxAttention_symbols_object_ID.Visible = True
            Else
                Me.lblAttention_symbols_objecttype.Visible = False
                Me.cbxAttention_symbols_objecttype.Visible = False
                Me.lblAttention_symbols_object_ID.Visible = False
                Me.cbxAttention_symbols_object_ID.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbxAttention_symbols_objecttype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAttention_symbols_objecttype.SelectedIndexChanged
        Dim dsData = New DataSet
        Try
            Me.cbxAttention_symbols_object_ID.Items.Clear()
            ' The object type items carry the same "number:label" form built above; 1 loads gauge
            ' records, 2 the smartgrid list and 3 the attention PDF records. Any other prefix
            ' leaves the ID list empty after the Clear.
            Select Case divide(Me.cbxAttention_symbols_objecttype.Text, ":")(0)
                Case "1"
                    dsData = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
                    fill_drop_down_items(dsData, Me.cbxAttention_symbols_object_ID, "object_id", "description")
                Case "2"
                    dsData = objwsAdmin.fensavo_get_smartgrid_list(StrCompany_id, StrCompany_key)
                    fill_drop_down_items(dsData, Me.cbxAttention_symbols_object_ID, "grid_id", "grid_description")
                Case "3"
                    dsData = objwsAdmin.fensavo_get_attention_PDF_records(StrCompany_id, StrCompany_key)
                    fill_drop_down_items(dsData, Me.cbxAttention_symbols_object_ID, "object_id", "description")
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmAdmin, cbxAttention_symbols_objecttype_SelectedIndexChanged, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxAttention_symbols_objecttype_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A valid dataset gives a blank first entry followed by one "first:second" entry per row of
    ''' its first table, e.g. grid_id 4 and grid_description Line A give "4:Line A". An invalid
    ''' dataset leaves the list empty.
    ''' </summary>
    Private Sub fill_drop_down_items(ByRef ds As DataSet, ByRef cbxControl As ComboBox, strFirst_item As String, strSecond_item As String)
        Try
            If ds_is_valid(ds) Then
                cbxControl.Items.Clear()
                cbxControl.Items.Add("")
                For Each row As DataRow In ds.Tables(0).Rows
                    cbxControl.Items.Add(row(strFirst_item) & ":" & row(strSecond_item))
                Next
            Else
                cbxControl.Items.Clear()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin, fill_drop_down_items, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - fill_drop_down_items")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiAttention_smartPDF_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smartPDF.Click
        Dim frmAdmin_smart As New frmAdmin_smart_chart_and_grid
        Try
            frmAdmin_smart.run_mode = "pdf"
            frmAdmin_smart.Show()
        Catch ex As Exception
            logg("Errors occurred in tsmiAttention_smartPDF_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smartPDF_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiParts_part_type_Click(sender As Object, e As EventArgs) Handles tsmiParts_part_type.Click
        ' The text boxes and update flag are cleared before the grid reloads, so no earlier Edit
        ' carries over into the reopened tab.
        empty_part_type()
        load_part_type()


        tabAdmin.SelectTab(tabpPart_type)

    End Sub

    Private Sub btnPart_type_cancel_Click(sender As Object, e As EventArgs) Handles btnPart_type_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_part_type()
        Try
            Me.txtPart_type_description.Text = ""
            Me.txtPart_type_note.Text = ""
            Me.txtPart_type_id.Text = ""

            ' Resetting the flag means a later Update is refused until Edit is clicked again.
            bolPart_type_allow_update = False

        Catch ex As Exception
            logg("Errors occured in frmAdmin - empty_part_type, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - empty_part_type")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_part_type()
        Dim dsPart_type As New DataSet
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsPart_type = objwsAdmin.fensavo_get_part_type(StrCompany_id, StrCompany_key)
            ' If the call returns Nothing the grid keeps its old contents, but the DataManager
            ' cache reload below still runs.
            If dsPart_type IsNot Nothing Then

                Me.gcPart_type.DataSource = dsPart_type.Tables(0)
                ' These Columns lookups expect record_no, company_id, part_type_description,
                ' part_type_note and part_type_id in the returned table.
                Me.gvPart_type.Columns("record_no").Visible = False
                Me.gvPart_type.Columns("company_id").Visible = False
                Me.gvPart_type.Columns("part_type_description").Caption = tlFensavo.Tl(19)
                Me.gvPart_type.Columns("part_type_note").Caption = tlFensavo.Tl(115)
                Me.gvPart_type.Columns("part_type_id").Caption = tlFensavo.Tl(3386)

                Me.btnPart_type_cancel.Focus()

            End If

            ' Reload the DataManager cache for PartType
            Call Me.DataManager.loadData(clsData.enmDataType.PartType, True)

        Catch ex As Exception
            logg("Error occured in frmAdmin - load_part_type, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_part_type")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnPart_type_edit_Click(sender As Object, e As EventArgs) Handles btnPart_type_edit.Click
        Try
            ' With rows present, the focused row is copied into the boxes and its record_no stored
            ' for Update. With an empty grid the user is warned and the tab is cleared and
            ' reloaded.
            If Me.gvPart_type.DataRowCount > 0 Then

                Me.txtPart_type_description.Text = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_description").ToString
                Me.txtPart_type_note.Text = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_note").ToString
                Me.txtPart_type_id.Text = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_id").ToString

                bolPart_type_allow_update = True
                ' The cell value is converted implicitly to Integer; this is the number Update
                ' later sends to identify the row.
                intPart_type_update_record_no = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "record_no")

            Else
                Call MsgBox(tlFensavo.Tl(3389), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                empty_part_type()
                load_part_type()

            End If
        Catch ex As Exception
            logg("Error occured in frmAdmin - btnPart_type_edit_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPart_type_edit_Click")
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnPart_type_update_Click(sender As Object, e As EventArgs) Handles btnPart_type_update.Click
        Try
            ' Update needs a prior Edit; without it only a message is shown and nothing is sent.
            If bolPart_type_allow_update Then

                If fun_validate_input_part_type() Then

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    Dim strFormPart_type_description As String = txtPart_type_description.Text
                    Dim strFormPart_type_note As String = txtPart_type_note.Text
                    Dim strFormPart_type_id As String = txtPart_type_id.Text, intFormRecord_no = intPart_type_update_record_no

                    ' The record number comes from the stored field, not the grid, so moving the
                    ' grid focus after Edit does not change which record is updated.
                    If objws.fensavo_update_part_type(StrCompany_id, StrCompany_key, strFormPart_type_description, strFormPart_type_note, intFormRecord_no, strFormPart_type_id) Then
                        Call empty_part_type()
                        Call load_part_type()
                        bolPart_type_allow_update = False

                        Dim b As Boolean
                        ' The event is posted only after a successful write; its failure is logged
                        ' and does not undo the change.
                        b = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdatePartType ")
                        If b = False Then
                            logg("frmAdmin, UpdatePartType, failed creating event indicating stopreasons_parameter-update for update part ")
                        End If

                    Else
                        ' On failure the grid reloads but the flag stays True and the boxes keep
                        ' their text, so the user can correct and retry.
                        MsgBox(tlFensavo.Tl(3390), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                        load_part_type()
                    End If

                End If
            Else
                Call MsgBox(tlFensavo.Tl(3397), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            End If
        Catch ex As Exception
            Call MsgBox(tlFensavo.Tl(3390) & vbNewLine & tlFensavo.Tl(2381), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            logg("Error occured in frmAdmin -  btnPart_type_update_Click, message : ", ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPart_type_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Save always creates a new record, even after Edit, and ignores the update flag; success
    ''' clears the form, which also disarms any pending update.
    ''' </summary>
    Private Sub btnPart_type_save_Click(sender As Object, e As EventArgs) Handles btnPart_type_save.Click
        Try
            If fun_validate_input_part_type() Then
                'Save as new
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                Dim strFormPart_type_description As String = txtPart_type_description.Text
                Dim strFormPart_type_note As String = txtPart_type_note.Text
                Dim strFormPart_type_id As String = txtPart_type_id.Text

                ' On success the form is cleared and reloaded before the event is posted; on a
                ' False result the entered text stays for correction.
                If objws.fensavo_create_part_type(StrCompany_id, StrCompany_key, strFormPart_type_description, strFormPart_type_note, strFormPart_type_id) Then

                    Call empty_part_type()
                    Call load_part_type()


                    Dim b As Boolean
                    b = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdatePartType ")
                    If b = False Then
                        logg("frmAdmin, UpdatePartType, failed creating event indicating stopreasons_parameter-update for update part ")
                    End If

                Else
                    MsgBox(tlFensavo.Tl(3388) & vbNewLine & tlFensavo.Tl(3396), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))

                End If
            End If

        Catch ex As Exception
            MsgBox(tlFensavo.Tl(3388) & vbNewLine & tlFensavo.Tl(2381), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            logg("Error occured in frmAdmin - btnPart_type_save_Click, message : ", ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPart_type_save_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnPart_type_delete_Click(sender As Object, e As EventArgs) Handles btnPart_type_delete.Click
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' With an empty grid nothing is sent; the tab is cleared, reloaded and the user
            ' warned.
            If Me.gvPart_type.DataRowCount > 0 Then


                ' Answering No exits without any change.
                If MsgBox(tlFensavo.Tl(2403), MsgBoxStyle.YesNo + MsgBoxStyle.Question, tlFensavo.Tl(2965)) = MsgBoxResult.Yes Then

                    ' Delete takes its values from the focused grid row, not from the text boxes,
                    ' so it works without Edit.
                    Dim intFormRecord_no As Integer = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "record_no")
                    Dim strFormPart_type_description As String = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_description").ToString
                    Dim strFormPart_type_note As String = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_note").ToString
                    Dim strFormPart_type_id As String = Me.gvPart_type.GetRowCellValue(Me.gvPart_type.FocusedRowHandle, "part_type_id").ToString
                    If objws.fensavo_remove_part_type(StrCompany_id, StrCompany_key, strFormPart_type_description, strFormPart_type_note, intFormRecord_no, strFormPart_type_id) Then
                        Call empty_part_type()
                        Call load_part_type()

                        Dim b As Boolean
                        b = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdatePartType ")
                        If b = False Then
                            logg("frmAdmin, UpdatePartType, failed creating event indicating stopreasons_parameter-update for update part ")
                        End If

                    Else
                        ' On a False result the grid is not reloaded and the method exits.
                        MsgBox(tlFensavo.Tl(3387), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
            Else
                Call empty_part_type()
                load_part_type()
                Call MsgBox(tlFensavo.Tl(3389), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            End If
        Catch ex As Exception
            Call MsgBox(tlFensavo.Tl(3387) & vbNewLine & tlFensavo.Tl(2381), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            logg("Error occured in frmAdmin - btnPart_type_delete_Click, message : ", ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPart_type_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rules are checked in order and the first failure shows its message and returns False:
    ''' description must be non-empty and at most 50 characters, note at most 50, and id non-empty
    ''' and at most 50. For example, a 51 character description fails before an empty id is checked.
    ''' </summary>
    Private Function fun_validate_input_part_type() As Boolean
        ' IsNullOrEmpty lets a description of only spaces pass; only a zero-length text fails
        ' here.
        If String.IsNullOrEmpty(txtPart_type_description.Text) Then
            MsgBox(tlFensavo.Tl(2962), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
            Return False
        Else
            If txtPart_type_description.Text.Length > 50 Then
                Call MsgBox(tlFensavo.Tl(3394), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                Return False
            ElseIf txtPart_type_note.Text.Length > 50 Then
                Call MsgBox(tlFensavo.Tl(3393), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                Return False
            End If

            If String.IsNullOrEmpty(txtPart_type_id.Text) Then
                MsgBox(tlFensavo.Tl(3391), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                Return False
            Else
                If txtPart_type_id.Text.Length > 50 Then
                    Call MsgBox(tlFensavo.Tl(3392), MsgBoxStyle.Exclamation, tlFensavo.Tl(2965))
                    Return False
                End If
            End If
        End If
        Return True
    End Function


End Class
