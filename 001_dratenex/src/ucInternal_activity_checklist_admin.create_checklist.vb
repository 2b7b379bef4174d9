' Loads a chosen checklist's lines into the grid and resets the line editor in the checklist admin
' control. Picking a checklist in cbxChecklist stores its id in intChecklist_id, requests its
' lines and clears the editor. When bgwLoadChecklistLines completes, load_checklist_lines_to_grid
' binds dsChecklistLines to the grid and refills the two row pickers from the same rows. Creating
' a checklist opens a modal dialog and then reloads the checklist list. Every method logs
' exceptions through logg and swallows them, so a failure leaves the controls partly updated
' instead of stopping the form.
Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Runs when the worker completes, so it touches the grid on the thread that raised
    ''' RunWorkerCompleted. An id of -1 or a dataset with no tables unbinds the grid instead of
    ''' leaving stale lines on screen.
    ''' </summary>
    Private Sub load_checklist_lines_to_grid() Handles bgwLoadChecklistLines.RunWorkerCompleted
        Try
            If intChecklist_id <> -1 Then
                If dsChecklistLines IsNot Nothing AndAlso dsChecklistLines.Tables.Count > 0 Then
                    ' Focus and scroll position are captured before rebinding, because replacing
                    ' the DataSource and restoring the saved layout can move them. They are put
                    ' back afterwards so the user stays on the same line.
                    Dim intRow As Integer = gvLines.FocusedRowHandle
                    Dim intTopRow As Integer = gvLines.TopRowIndex

                    gcLines.DataSource = dsChecklistLines.Tables(0)
                    restore_xml_settings(gcLines, lhLayout_handler)
                    gvLines.FocusedRowHandle = intRow
                    gvLines.TopRowIndex = intTopRow

                    ' Both row pickers are rebuilt from scratch on each load, so they never keep
                    ' lines from a previously chosen checklist. The -1 entry goes in first as the
                    ' choice for no row.
                    cbxRow_1.Items.Clear()
                    cbxRow_2.Items.Clear()

                    cbxRow_1.Items.Add(New TextToID(-1, "<Ingen>"))
                    cbxRow_2.Items.Add(New TextToID(-1, "<Ingen>"))

                    For Each rRow As DataRow In dsChecklistLines.Tables(0).Rows
                        ' Rows that lack a question or a record_no are skipped. Each kept line
                        ' becomes an entry whose id is its record_no and whose text is its
                        ' question; for example, record_no 12 with question "Pressure" gives entry
                        ' 12 labelled "Pressure" in both pickers.
                        If Not IsDBNull(rRow("question")) And Not IsDBNull(rRow("record_no")) Then
                            cbxRow_1.Items.Add(New TextToID(CInt(rRow("record_no")), CStr(rRow("question"))))
                            cbxRow_2.Items.Add(New TextToID(CInt(rRow("record_no")), CStr(rRow("question"))))
                        End If
                    Next

                    cbxRow_1.SelectedItem = -1
                    cbxRow_2.SelectedItem = -1
                Else
                    gcLines.DataSource = Nothing
                End If
            Else
                gcLines.DataSource = Nothing
            End If

            ' Captions are translated from field names even when the grid was just unbound, for
            ' whatever columns the view still holds.
            For Each cCol As DevExpress.XtraGrid.Columns.GridColumn In gvLines.Columns
                cCol.Caption = ttTranslate_Table.translate(cCol.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_checklist_lines, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCreate_checklist_Click(sender As Object, e As EventArgs) Handles btnCreate_checklist.Click
        Try
            ' The dialog is modal, so CreatedNew and CreatedId are read only after the user closes
            ' it, and before Dispose.
            Dim ucTemp As New ucInternal_activity_checklist
            ucTemp.ShowDialog()

            ' CreatedChecklistRecord_no is set before load_checklist runs. It keeps its previous
            ' value when the dialog created nothing.
            If ucTemp.CreatedNew Then CreatedChecklistRecord_no = ucTemp.CreatedId
            ucTemp.Dispose()

            ' The checklist list is reloaded whether or not anything was created.
            Call load_checklist()

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - btnCreate_checklist_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub cbxChecklist_TextChanged(sender As Object, e As EventArgs) Handles cbxChecklist.TextChanged
        Try
            If cbxChecklist.EditValue IsNot Nothing Then
                ' CInt throws on a non-numeric EditValue. The Catch then logs the error and
                ' intChecklist_id keeps its old value, so the grid stays on the previous
                ' checklist.
                Dim intTemp As Integer = CInt(cbxChecklist.EditValue)
                If Not IsDBNull(intTemp) Then
                    ' The id is stored before load_checklist_lines because
                    ' load_checklist_lines_to_grid tests it against -1 when binding. clear_lines
                    ' runs afterwards so no values from the previous checklist's line stay in the
                    ' editor.
                    intChecklist_id = intTemp

                    load_checklist_lines()
                    clear_lines()

                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - cbxChecklist_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the line editor fields to their state for a new line. Texts become empty and
    ''' checkboxes turn off except cbxAllow_user_input. Frequency becomes 1 with offset 0, creation
    ''' quantities become 1, and list pickers move to their first entry or -1.
    ''' </summary>
    Private Sub clear_lines()
        Try
            chkSkip_create_on_activity_create.CheckState = CheckState.Unchecked
            cbInput_verification_source.Text = tlFensavo.Tl(833)
            cbUse_input_verification.CheckState = CheckState.Unchecked
            Me.txtLower_control_limit.Text = ""
            Me.txtUpper_control_limit.Text = ""
            chkHidden.CheckState = CheckState.Unchecked
            Me.chkPart_unique.Checked = False
            Me.txtMeasureposition.Text = ""
            Me.txtDrawingnumber.Text = ""
            Me.tbxLower_limit.Text = ""
            Me.tbxLower_reasonable_limit.Text = ""
            Me.tbxNominal_value.Text = ""
            Me.tbxNote.Text = ""
            Me.tbxQuery.Text = ""
            Me.tbxRow_number.Text = ""
            Me.tbxUpper_limit.Text = ""
            Me.tbxUpper_reasonable_limit.Text = ""
            Me.tbxValue_unit.Text = ""
            Me.tbxDeviation_text.Text = ""
            Me.cbxShow_pdf.Checked = False
            Me.cbxLock_after_standard_value.Checked = False
            Me.cbxUpdate_pdf.Checked = False
            Me.cbxForce_comment.Checked = False
            Me.cbxEnable_outside_limit.Checked = False
            Me.cbxLock_if_out_of_value.Checked = False
            Me.cbxAllow_user_input.Checked = True

            ' Index 0 is set only when the list has items, because setting SelectedIndex 0 on an
            ' empty list throws and the Catch would skip the rest of the reset.
            If Me.cbxInput_type.Items.Count > 0 Then
                Me.cbxInput_type.SelectedIndex = 0
            End If

            If Me.pdf_Picker.Count > 0 Then
                Me.pdf_Picker.SelectedIndex = 0
            End If

            If Me.cmbSql_queries.Properties.Items.Count > 0 Then
                Me.cmbSql_queries.SelectedIndex = 0
            End If

            If Me.cmbList.Properties.Items.Count > 0 Then
                Me.cmbList.SelectedIndex = 0
            End If
            Me.cbxProcess_value_group.SelectedItem = -1
            Me.cbxLimits_process_value_group.SelectedItem = -1
            Me.cbxValue_calculation.SelectedItem = -1
            Me.cbxRow_1.SelectedItem = -1
            Me.cbxRow_2.SelectedItem = -1
            Me.cbxStandard_value_type.SelectedItem = 0

            Me.tbxScan_directory.Text = ""
            Me.tbxFile_pattern.Text = ""
            Me.cbxUse_conditions.Checked = False
            Me.cbxUse_multi_condition.Checked = False
            Me.cbxIgnore_limit_color.Checked = False

            ' In each of the four multi-condition lists, items whose TextToValue value is empty
            ' are checked and all others are unchecked, which clears ticks left from the previous
            ' line. An item whose Value is not a TextToValue makes CType throw and ends the reset
            ' in the Catch.
            For Each cItem As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.cmbMulti_condition_machines.Properties.Items
                If CType(cItem.Value, TextToValue).value = "" Then                  ' 20171221 Hittade en plats där allt var markerat, inte endast <Alla>
                    cItem.CheckState = CheckState.Checked
                Else
                    cItem.CheckState = CheckState.Unchecked
                End If
            Next

            For Each cItem As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.cmbMulti_condition_part_no.Properties.Items
                If CType(cItem.Value, TextToValue).value = "" Then                  ' 20171221 Hittade en plats där allt var markerat, inte endast <Alla>
                    cItem.CheckState = CheckState.Checked
                Else
                    cItem.CheckState = CheckState.Unchecked
                End If
            Next

            For Each cItem As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.cmbMulti_condition_part_type.Properties.Items
                If CType(cItem.Value, TextToValue).value = "" Then                  ' 20171221 Hittade en plats där allt var markerat, inte endast <Alla>
                    cItem.CheckState = CheckState.Checked
                Else
                    cItem.CheckState = CheckState.Unchecked
                End If
            Next

            For Each cItem As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.cmbMulti_condition_tool_id.Properties.Items
                If CType(cItem.Value, TextToValue).value = "" Then                  ' 20171221 Hittade en plats där allt var markerat, inte endast <Alla>
                    cItem.CheckState = CheckState.Checked
                Else
                    cItem.CheckState = CheckState.Unchecked
                End If
            Next

            ' The multi-condition record link is reset to -1 together with the multi-condition
            ' lists above.
            Me.intMulti_condition_record_link = -1

            Me.beOutput_on_yes_output_folder.Text = ""
            Me.tbxOutput_on_yes_email_address.Text = ""
            Me.tbxOutput_on_yes_email_header.Text = ""
            Me.tbxOutput_on_yes_email_message.Text = ""
            Me.tbxOutput_on_yes_operator_message.Text = ""

            Me.beOutput_on_no_output_folder.Text = ""
            Me.tbxOutput_on_no_email_address.Text = ""
            Me.tbxOutput_on_no_email_header.Text = ""
            Me.tbxOutput_on_no_email_message.Text = ""
            Me.tbxOutput_on_no_operator_message.Text = ""

            Me.cbxUse_output_data_from_row.Checked = False
            Me.cbxOutput_on_no_finish_activity.Checked = False
            Me.cbxOutput_on_yes_finish_activity.Checked = False

            Me.cbxUse_frequency.Checked = False
            Me.seFrequency.Value = 1
            Me.seFrequency_offset.Value = 0
            Me.txtMaterialFilter.Text = ""
            Me.cbMaterialFilterUseRegex.Checked = False

            ' Unlike the guarded pickers above, these set index 0 with no count check. If one
            ' throws, the Catch logs it and every field below keeps its old value.
            Me.cbeOutput_on_no_action_list.SelectedIndex = 0
            Me.cbeOutput_on_yes_action_list.SelectedIndex = 0

            Me.cmbCondition_machine_id.Properties.View.SelectRow(0) ' Selects first row
            Me.cmbCondition_part_no.Text = ""
            Me.cmbCondition_part_type.Text = ""
            Me.cmbCondition_tool_id.Text = ""
            Me.tbxCondition_op_number.Text = ""

            Me.cmbActivity_to_create_yes.SelectedIndex = 0
            Me.cmbActivity_to_create_no.SelectedIndex = 0
            Me.seQuantity_to_create_yes.Value = 1
            Me.seQuantity_to_create_no.Value = 1
            ' The part-info limit pickers are cleared through SelectedItem -1 in the same way as
            ' the row pickers.
            Me.cbeParts_upper_reasonable_limit.SelectedItem = -1
            Me.cbeParts_upper_limit.SelectedItem = -1
            Me.cbeParts_nominal_limit.SelectedItem = -1
            Me.cbeParts_lower_limit.SelectedItem = -1
            Me.cbeParts_lower_reasonable_limit.SelectedItem = -1
            Me.cbeCondition_from_part_info.SelectedItem = -1
            Me.teCondition_from_part_info.Text = ""
            Me.cbxUse_reasonable_limit_as_deviation.Checked = False

            Me.cbeMeasurement_method.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - clear_lines, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
