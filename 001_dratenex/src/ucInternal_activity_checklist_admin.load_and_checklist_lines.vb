' Sets up the checklist admin control when it loads and keeps its editors in step with the chosen
' input type. The Load handler runs a fixed sequence of loaders, writing a numbered marker to the
' log before most of them, and calls translate to set every caption from tlFensavo.Tl. Choosing an
' input type first disables the type-specific editors and then re-enables the ones that type uses.
' It then calls enable_input_types for the limit fields and toggle_output_on_row for the yes/no
' output editors. Checklist lines are fetched on a BackgroundWorker into the shared
' dsChecklistLines field, using intChecklist_id.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl
#Region "Initialize"

#Region "Load and Close form"

    ''' <summary>
    ''' Fills the single and multi part-type condition combos from dtPart_type, each starting with a
    ''' placeholder whose value is an empty string. A row with id "A1" and description "Bolt"
    ''' becomes display "A1 - Bolt" with value "A1". Rows whose id or description is DBNull or empty
    ''' are left out of both combos.
    ''' </summary>
    Private Sub load_part_type_to_list()
        Dim strPart_type_id As String
        Dim strPart_type_description As String
        Try
            ' Part
            cmbCondition_part_type.Items.Clear()
            ' Both collections are cleared first so that calling this again does not duplicate
            ' entries.
            cmbMulti_condition_part_type.Properties.Items.Clear()
            cmbCondition_part_type.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(570) & ">"))
            ' The second argument True adds the placeholder to the multi-select list as a checked
            ' item.
            cmbMulti_condition_part_type.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(570) & ">"), True)
            ' When dtPart_type is Nothing, both combos hold only the placeholder.
            If dtPart_type IsNot Nothing Then
                For Each row As DataRow In dtPart_type.Rows
                    ' DBNull is mapped to "" so that the IsNullOrEmpty test below drops the row
                    ' instead of failing on the conversion.
                    strPart_type_id = IIf(IsDBNull(row("part_type_id")), "", row("part_type_id"))
                    strPart_type_description = IIf(IsDBNull(row("part_type_description")), "", row("part_type_description"))
                    If Not String.IsNullOrEmpty(strPart_type_id) AndAlso Not String.IsNullOrEmpty(strPart_type_description) Then
                        cmbCondition_part_type.Items.Add(New TextToValue(strPart_type_id, strPart_type_id & " - " & strPart_type_description))
                        cmbMulti_condition_part_type.Properties.Items.Add(New TextToValue(strPart_type_id, strPart_type_id & " - " & strPart_type_description))
                    End If
                Next row
            End If
            ' The placeholder was added first, so index 0 selects the placeholder rather than a
            ' real part type.
            If cmbCondition_part_type.Items.Count > 0 Then
                cmbCondition_part_type.SelectedIndex = 0
            End If
        Catch ex As Exception
            ' On an exception the combos keep whatever items were added before the failure.
            logg("Exception in ucInternal_activity_checklist_admin - load_machines_to_list, message: " & ex.Message)
        End Try
    End Sub

    'Form is initialized
    Private Sub ucInternal_activity_checklist_admin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The steps run in order inside one Try, so an exception in any step skips every later
        ' step. The last numbered marker in the log shows how far loading got.
        Try
            logg("ucInternal_activity_checklist_admin, 2.1")
            load_verify_with()

            logg("ucInternal_activity_checklist_admin, 2.2")
            load_input_types()

            logg("ucInternal_activity_checklist_admin, 2.3")
            load_part_info_lists()

            logg("ucInternal_activity_checklist_admin, 2.4")
            load_process_value_groups()

            logg("ucInternal_activity_checklist_admin, 2.5")
            load_pallet_flag_fields()

            logg("ucInternal_activity_checklist_admin, 2.6")
            load_standard_value_types()

            logg("ucInternal_activity_checklist_admin, 2.7")
            load_value_calculations()

            logg("ucInternal_activity_checklist_admin, 2.8")
            ' translate loads the translation table and sets the captions before the checklist and
            ' the remaining lists are loaded.
            translate()
            load_checklist()


            logg("ucInternal_activity_checklist_admin, 2.9")
            load_tools()

            logg("ucInternal_activity_checklist_admin, 2.10")
            load_machines()

            logg("ucInternal_activity_checklist_admin, 2.11")
            load_parts()

            logg("ucInternal_activity_checklist_admin, 2.12")
            load_part_type()

            logg("ucInternal_activity_checklist_admin, 2.13")
            load_OPC_action_list()

            logg("ucInternal_activity_checklist_admin, 2.14")
            load_sql_queries()

            logg("ucInternal_activity_checklist_admin, 2.15")
            load_list()

            logg("ucInternal_activity_checklist_admin, 2.16")
            ' The PDF picker is hosted in pnlPDF, and docking it with Fill makes it take the whole
            ' panel.
            pnlPDF.Controls.Add(pdf_Picker)

            logg("ucInternal_activity_checklist_admin, 2.17")
            pdf_Picker.Dock = DockStyle.Fill

            ' This loader has no marker of its own, so a failure here leaves 2.17 as the last
            ' marker logged.
            load_input_verification_types()

            logg("ucInternal_activity_checklist_admin, 2.18")
            load_measurement_methods()

            logg("ucInternal_activity_checklist_admin, 2.19")

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the translation table first, because every caption below is looked up from it by a
    ''' numeric key through tlFensavo.Tl. Some keys are shared by several labels, for example the
    ''' general and parts versions of the same limit.
    ''' </summary>
    Private Sub translate()
        ttTranslate_Table.load_translation()

        lblUse_input_verification_header.Text = tlFensavo.Tl(7258)
        lblInput_verification_source_header.Text = tlFensavo.Tl(7259)

        lblSkip_create_on_activity_create.Text = tlFensavo.Tl(6723)
        lblUpper_control_limit.Text = tlFensavo.Tl(6726)
        lblLower_control_limit.Text = tlFensavo.Tl(6727)
        lblHidden.Text = tlFensavo.Tl(6728)

        lblDrawing_number.Text = tlFensavo.Tl(6576)
        lblMeasure_position.Text = tlFensavo.Tl(6577)
        lblPart_unique.Text = tlFensavo.Tl(6575)

        ' GroupBox
        gbxChecklist.Text = tlFensavo.Tl(938)
        gbxLines.Text = tlFensavo.Tl(4887)
        ' TabPage
        tpInput.Text = tlFensavo.Tl(4888)
        tpStandard_value.Text = tlFensavo.Tl(3758)
        tpFrom_parts.Text = tlFensavo.Tl(6340)
        ' Label
        lblChecklist.Text = tlFensavo.Tl(938)
        lblInput_type.Text = tlFensavo.Tl(4889)
        lblLower_limit.Text = tlFensavo.Tl(4890)
        lblLower_reasonable_limit.Text = tlFensavo.Tl(4891)
        lblNominal_value.Text = tlFensavo.Tl(1859)
        lblNote.Text = tlFensavo.Tl(115)
        ' This caption is a fixed literal and is not looked up in the translation table.
        lblPdf.Text = "PDF"
        lblQuery.Text = tlFensavo.Tl(434)
        lblRow_number.Text = tlFensavo.Tl(4892)
        lblUpper_limit.Text = tlFensavo.Tl(4893)
        lblUpper_reasonable_limit.Text = tlFensavo.Tl(4894)
        lblValue_unit.Text = tlFensavo.Tl(2286)
        lblDeviation_text.Text = tlFensavo.Tl(2818)
        lblShow_pdf.Text = tlFensavo.Tl(3411)
        lblForce_comment.Text = tlFensavo.Tl(5865)
        lblEnable_outside_limit.Text = tlFensavo.Tl(5866)
        lblLock_if_out_of_value.Text = tlFensavo.Tl(5867)
        lblValue_calculation.Text = tlFensavo.Tl(3412)
        lblVerify_with.Text = tlFensavo.Tl(3457)
        lblScan_directory.Text = tlFensavo.Tl(4300)
        lblParts_upper_reasonable_limit.Text = tlFensavo.Tl(4894)
        lblParts_upper_limit.Text = tlFensavo.Tl(4893)
        lblParts_nominal_limit.Text = tlFensavo.Tl(1859)
        lblParts_lower_limit.Text = tlFensavo.Tl(4890)
        lblParts_lower_reasonable_limit.Text = tlFensavo.Tl(4891)
        lblFrom_part_info.Text = tlFensavo.Tl(6436)
        ' Button
        btnCreate_checklist.Text = tlFensavo.Tl(4895)
        btnDelete_checklist.Text = tlFensavo.Tl(281)
        btDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnEdit_checklist.Text = tlFensavo.Tl(506)
        btnSave.Text = tlFensavo.Tl(169)
        btnSave_as_checklist.Text = tlFensavo.Tl(1801)
        btnSave_new.Text = tlFensavo.Tl(515)
        ' This caption is assigned again further down with key 3497, and the later assignment is
        ' the one shown.
        lblLimit_process_value_group.Text = tlFensavo.Tl(3793)
        ' Extra controls
        tbpConditions.Text = tlFensavo.Tl(4151)
        tbpMain_lines.Text = tlFensavo.Tl(4152)

        tbpOutput_from_row.Text = tlFensavo.Tl(4590)
        ' gbxOutput_row_yes and gbxOutput_row_no are set again in the block below, and those later
        ' texts replace these.
        gbxOutput_row_yes.Text = tlFensavo.Tl(4591)
        gbxOutput_row_no.Text = tlFensavo.Tl(4592)


        lblUse_conditions.Text = tlFensavo.Tl(4153)
        lblCondition_machine_id.Text = tlFensavo.Tl(1)
        lblCondition_op_number.Text = tlFensavo.Tl(4897)
        lblCondition_part_no.Text = tlFensavo.Tl(393)
        lblCondition_part_type.Text = tlFensavo.Tl(2965)
        lblCondition_tool_id.Text = tlFensavo.Tl(777)
        lblUse_multiple_conditions.Text = tlFensavo.Tl(4321)
        lblMulti_condition_machine_id.Text = tlFensavo.Tl(1)
        lblMulti_condition_part_number.Text = tlFensavo.Tl(393)
        lblMulti_condition_part_type.Text = tlFensavo.Tl(2965)
        lblMulti_condition_tool_id.Text = tlFensavo.Tl(777)
        pdf_Picker.btnUpload.Text = tlFensavo.Tl(2540)

        lblStandard_value_type.Text = tlFensavo.Tl(4155)
        lblRow_1.Text = tlFensavo.Tl(4156)
        lblRow_2.Text = tlFensavo.Tl(4157)
        lblProcess_value_group.Text = tlFensavo.Tl(3497)
        lblLimit_process_value_group.Text = tlFensavo.Tl(3497)
        lblFile_pattern.Text = tlFensavo.Tl(4361)
        lblUpdate_pdf.Text = tlFensavo.Tl(4512)

        ' Lines
        lblUse_output_from_row.Text = tlFensavo.Tl(4657)
        cbxLock_after_standard_value.Text = tlFensavo.Tl(4518)
        ' Temp
        tblpOutput_row.Text = tlFensavo.Tl(4604)
        gbxOutput_row_yes.Text = tlFensavo.Tl(4605)
        lblOutput_on_yes_output_folder.Text = tlFensavo.Tl(4606)
        lblOutput_on_yes_mail_address.Text = tlFensavo.Tl(38)
        lblOutput_on_yes_email_header.Text = tlFensavo.Tl(4607)
        lblOutput_on_yes_email_message.Text = tlFensavo.Tl(4608)
        lblOutput_on_yes_operator_message.Text = tlFensavo.Tl(4609)
        lblOutput_on_yes_finish_activity.Text = tlFensavo.Tl(4610)
        lblOutput_on_no_output_folder.Text = tlFensavo.Tl(4606)
        lblOutput_on_no_email_address.Text = tlFensavo.Tl(38)
        lblOutput_on_no_email_header.Text = tlFensavo.Tl(4607)
        lblOutput_on_no_email_message.Text = tlFensavo.Tl(4608)
        lblOutput_on_no_operator_message.Text = tlFensavo.Tl(4609)
        lblOutput_on_no_finish_activity.Text = tlFensavo.Tl(4610)
        gbxOutput_row_no.Text = tlFensavo.Tl(4611)
        lblIgnore_limit_color.Text = tlFensavo.Tl(4648)
        lblOutput_on_no_action_list.Text = tlFensavo.Tl(3784)
        lblOutput_on_yes_action_list.Text = tlFensavo.Tl(3784)

        lblFrequency.Text = tlFensavo.Tl(1006)
        ' These captions are built from translated parts: a frequency text followed by " offset",
        ' and another text plus the lowercased frequency text.
        lblFrequency_offset.Text = tlFensavo.Tl(1006) & " offset"
        lblUse_frequency.Text = tlFensavo.Tl(822) & " " & tlFensavo.Tl(1006).ToLower
        lblSql_query.Text = tlFensavo.Tl(2485)
        lblList.Text = tlFensavo.Tl(460)

        lblActivity_to_create_yes.Text = tlFensavo.Tl(5877)
        lblActivity_to_create_no.Text = tlFensavo.Tl(5877)
        lblQuantity_to_create_yes.Text = tlFensavo.Tl(5809)
        lblQuantity_to_create_no.Text = tlFensavo.Tl(5809)
        lblAllow_user_input.Text = tlFensavo.Tl(5875)

        tpOther.Text = tlFensavo.Tl(2914)

        lblUpdate_pallet_flag.Text = tlFensavo.Tl(5932)
        lblUpdate_pallet_flag_field.Text = tlFensavo.Tl(5328)

        lblUse_reasonable_limit_as_deviation.Text = tlFensavo.Tl(6888)

        lblMaterialFilter.Text = tlFensavo.Tl(7792)
        cbMaterialFilterUseRegex.Text = tlFensavo.Tl(7793)

        lblMeasurement_method.Text = tlFensavo.Tl(8112)
    End Sub
#End Region


    ''' <summary>
    ''' Enables or disables all numeric limit, unit and value-calculation editors as one group. When
    ''' disabling, the value calculation combo is first reset to its first entry so that a disabled
    ''' field does not keep an earlier calculation choice.
    ''' </summary>
    Private Sub enable_input_types(ByVal enable As Boolean)
        If enable = False Then
            cbxValue_calculation.SelectedIndex = 0
        End If

        tbxLower_limit.Enabled = enable
        tbxLower_reasonable_limit.Enabled = enable
        tbxNominal_value.Enabled = enable
        tbxUpper_limit.Enabled = enable
        tbxUpper_reasonable_limit.Enabled = enable
        txtLower_control_limit.Enabled = enable
        txtUpper_control_limit.Enabled = enable
        tbxValue_unit.Enabled = enable
        cbxValue_calculation.Enabled = enable
    End Sub

    ''' <summary>
    ''' Maps the numeric ID of the selected input type to the editors it uses. For example, ID 7
    ''' enables the scan directory and the output-from-row checkbox, while ID 8 enables the scan
    ''' directory and the file pattern.
    ''' </summary>
    Private Sub cbxInput_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxInput_type.SelectedIndexChanged
        Try
            If cbxInput_type.SelectedItem IsNot Nothing Then
                Dim selected_input_type As TextToID = cbxInput_type.SelectedItem
                ' Every type-specific editor is disabled first, so switching types never leaves
                ' the previous type's editors enabled. Each case then turns back on only its own
                ' editors.
                cbxVerify_with.Enabled = False
                tbxScan_directory.Enabled = False
                tbxFile_pattern.Enabled = False
                cbxUse_output_data_from_row.Enabled = False
                cmbSql_queries.Enabled = False
                cmbList.Enabled = False
                btnSql.Enabled = False
                Select Case selected_input_type.ID
                    Case 0
                        cbxVerify_with.SelectedItem = -1
                        enable_input_types(True)

                    Case 1
                        cbxVerify_with.SelectedItem = -1
                        cbxUse_output_data_from_row.Enabled = True
                        enable_input_types(False)

                    Case 2
                        cbxVerify_with.SelectedItem = -1
                        cbxUse_output_data_from_row.Enabled = True
                        enable_input_types(False)

                    ' ID 3 is the only type that enables the verify-with combo, and it does not
                    ' reset that combo's selection.
                    Case 3
                        cbxVerify_with.Enabled = True
                        enable_input_types(False)

                    Case 4
                        cbxVerify_with.SelectedItem = -1
                        enable_input_types(False)
                    Case 5
                        enable_input_types(False)
                    Case 6
                        enable_input_types(False)
                    Case 7
                        enable_input_types(False)
                        tbxScan_directory.Enabled = True
                        cbxUse_output_data_from_row.Enabled = True
                    Case 8
                        enable_input_types(False)
                        tbxScan_directory.Enabled = True
                        tbxFile_pattern.Enabled = True
                    ' IDs 9, 10 and 11 do not call enable_input_types, so the limit editors keep
                    ' the state left by the previous selection. An ID outside 0 to 11 leaves all
                    ' type-specific editors disabled and the limit editors unchanged.
                    Case 9
                        cmbSql_queries.Enabled = True
                        btnSql.Enabled = True
                    Case 10
                        ' Before cmbList is enabled, list data is requested through dmDataManager
                        ' with the ListNoMultiSelect type.
                        dmDataManager.loadData(clsData.enmDataType.ListNoMultiSelect, True)
                        cmbList.Enabled = True
                    Case 11
                        cmbSql_queries.Enabled = True
                        btnSql.Enabled = True
                End Select

            End If
            ' This runs even when nothing is selected, so the output editors always follow the
            ' checkbox state as it stands after the switch above.
            toggle_output_on_row()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - cbxInput_type_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The output editors are active only when the output-from-row checkbox is both enabled and
    ''' checked. Only IDs 1, 2 and 7 enable that checkbox, so with ID 8 selected the editors stay
    ''' disabled even if the box is checked.
    ''' </summary>
    Private Sub toggle_output_on_row()
        If cbxUse_output_data_from_row.Enabled AndAlso cbxUse_output_data_from_row.Checked Then
            beOutput_on_no_output_folder.Enabled = True
            beOutput_on_yes_output_folder.Enabled = True
            cbxOutput_on_no_finish_activity.Enabled = True
            cbxOutput_on_yes_finish_activity.Enabled = True
            tbxOutput_on_no_email_address.Enabled = True
            tbxOutput_on_no_email_header.Enabled = True
            tbxOutput_on_no_email_message.Enabled = True
            tbxOutput_on_no_operator_message.Enabled = True
            cbeOutput_on_no_action_list.Enabled = True
            tbxOutput_on_yes_email_address.Enabled = True
            tbxOutput_on_yes_email_header.Enabled = True
            tbxOutput_on_yes_email_message.Enabled = True
            tbxOutput_on_yes_operator_message.Enabled = True
            cbeOutput_on_yes_action_list.Enabled = True
            cmbActivity_to_create_yes.Enabled = True
            cmbActivity_to_create_no.Enabled = True
        Else
            beOutput_on_no_output_folder.Enabled = False
            beOutput_on_yes_output_folder.Enabled = False
            cbxOutput_on_no_finish_activity.Enabled = False
            cbxOutput_on_yes_finish_activity.Enabled = False
            tbxOutput_on_no_email_address.Enabled = False
            tbxOutput_on_no_email_header.Enabled = False
            tbxOutput_on_no_email_message.Enabled = False
            tbxOutput_on_no_operator_message.Enabled = False
            tbxOutput_on_yes_email_address.Enabled = False
            tbxOutput_on_yes_email_header.Enabled = False
            tbxOutput_on_yes_email_message.Enabled = False
            tbxOutput_on_yes_operator_message.Enabled = False
            cbeOutput_on_no_action_list.Enabled = False
            cbeOutput_on_yes_action_list.Enabled = False
            cmbActivity_to_create_yes.Enabled = False
            cmbActivity_to_create_no.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Requests the internal activity checklist data through dmDataManager and logs any exception
    ''' instead of raising it.
    ''' </summary>
    Private Sub load_checklist()
        Try
            dmDataManager.loadData(clsData.enmDataType.InternalActivityChecklist)
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_checklist, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds a checklist data set to a search lookup that shows description and returns record_no.
    ''' The caller must pass a data set that has a first table, and when CreatedChecklistRecord_no
    ''' is -1 that table also needs at least one row.
    ''' </summary>
    Private Sub add_checklist_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsChecklist As DataSet)
        ' tool_display_member is added only once, so a repeated call does not try to add the
        ' column again. A row with record_no 12 and description "Daily" gets "12: Daily", and a
        ' DBNull record_no gives -1.
        If ds_is_valid(dsChecklist) AndAlso Not dsChecklist.Tables(0).Columns.Contains("tool_display_member") Then
            dsChecklist.Tables(0).Columns.Add("tool_display_member", GetType(String))
            For Each row As DataRow In dsChecklist.Tables(0).Rows
                row("tool_display_member") = IIf(IsDBNull(row("record_no")), -1, row("record_no")) & ": " & IIf(IsDBNull(row("description")), "", row("description"))
            Next row
        End If

        ' The data source is cleared and column auto-population is turned off before rebinding, so
        ' the popup shows only the description column defined below.
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsChecklist.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "description"
        sleSearch_look_up_edit.Properties.ValueMember = "record_no"
        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

        Dim column As GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("description")
        column.VisibleIndex = 0
        column.Caption = "Description"
        sleSearch_look_up_edit.Properties.BestFitMode = BestFitMode.BestFit
        ' The popup is twice the editor's width but no wider than this control. An editor 200 wide
        ' inside a control 350 wide gives min(400, 350) = 350.
        sleSearch_look_up_edit.Properties.PopupFormWidth = Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width)

        ' A value of -1 means no checklist was just created, so the first row is selected.
        ' Otherwise the newly created checklist is selected.
        If CreatedChecklistRecord_no = -1 Then
            sleSearch_look_up_edit.EditValue = dsChecklist.Tables(0).Rows(0)("record_no")
        Else
            sleSearch_look_up_edit.EditValue = CreatedChecklistRecord_no
        End If
    End Sub
    ''' <summary>
    ''' Fills both process value group combos from a single web service call made with the company
    ''' id and key. Each combo starts with an entry of ID -1 that stands for no group. A row with
    ''' code "P1" and description "Press" shows as "P1: Press" and carries its record_no as the ID.
    ''' Rows with a DBNull code or description are skipped.
    ''' </summary>
    Private Sub load_process_value_groups()
        Try
            cbxProcess_value_group.Items.Clear()
            cbxLimits_process_value_group.Items.Clear()
            cbxProcess_value_group.Items.Add(New TextToID(-1, "<Ingen>"))
            cbxLimits_process_value_group.Items.Add(New TextToID(-1, "<Ingen>"))
            Dim dtProcess_value_groups As DataSet = objwsAdmin.fensavo_get_process_value_group(StrCompany_id, StrCompany_key)
            If ds_is_valid(dtProcess_value_groups) Then
                For Each row As DataRow In dtProcess_value_groups.Tables(0).Rows
                    If Not IsDBNull(row("code")) AndAlso Not IsDBNull(row("description")) Then
                        cbxProcess_value_group.Items.Add(New TextToID(row("record_no"), row("code") & ": " & row("description")))
                        cbxLimits_process_value_group.Items.Add(New TextToID(row("record_no"), row("code") & ": " & row("description")))
                    End If
                Next row
            End If
            cbxProcess_value_group.SelectedItem = -1
            cbxLimits_process_value_group.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_process_value_groups, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the lines load only if the worker is idle, so a call made while a load is running is
    ''' dropped. An exception from starting the worker is caught and not logged.
    ''' </summary>
    Private Sub load_checklist_lines()
        Try
            If Not bgwLoadChecklistLines.IsBusy Then
                bgwLoadChecklistLines.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs on a worker thread and reads intChecklist_id at the moment the worker starts. It
    ''' replaces dsChecklistLines with the lines for that checklist, so code using dsChecklistLines
    ''' should wait until the worker has completed. Following BackgroundWorker rules, an exception
    ''' thrown here is passed to the completion event rather than raised on the UI thread.
    ''' </summary>
    Private Sub load_checklist_lines_doWork() Handles bgwLoadChecklistLines.DoWork
        dsChecklistLines = objwsAdmin.fensavo_get_checklist_lines_checklist_id_3_0_S(StrCompany_id, StrCompany_key, intChecklist_id)
    End Sub

#End Region

End Class
