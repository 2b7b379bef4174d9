' Collects every setting of one checklist line from the admin control's editors, checks and
' converts them, and saves the line to the admin web service in a single create or update call.
' save_data does the work and btnSave_Click calls it with the update path. Before the line is
' saved, its multi-condition set is saved, and the link id held in intMulti_condition_record_link
' is passed along with the line. After a successful save the control reloads its lines grid. The
' other two handlers open the checklist editor dialog, either to edit the selected checklist or to
' copy it under a new name, and then reload the checklist list.
Imports DevExpress.XtraEditors

Partial Public Class ucInternal_activity_checklist_admin
    Inherits UserControl

    ''' <summary>
    ''' save_new picks the web-service call: True creates a new line, False updates the line whose
    ''' id is already in Checklist_line_id. Each validation or conversion failure shows a message
    ''' and leaves with Exit Sub before anything is sent, so nothing is saved.
    ''' </summary>
    Private Sub save_data(save_new As Boolean)

        ' Exceptions that are not caught by the inner Try blocks end up in the outer handler at
        ' the bottom, which only logs them.
        Try


            ' For a new line the old multi-condition link is dropped. Otherwise the
            ' multi-condition block further down would update the condition record of the line
            ' that was loaded last, instead of creating a new record for this line.
            If save_new Then
                intMulti_condition_record_link = -1
            End If

            ' One particular list choice combined with one particular input type is rejected
            ' before any field is read. Both are matched by their translated display text, so the
            ' check follows the UI language.
            If cmbList.Text = tlFensavo.Tl(6325) AndAlso cbxInput_type.Text = tlFensavo.Tl(460) Then

                MsgBox(tlFensavo.Tl(6729), MsgBoxStyle.Exclamation, StrApp)

                Exit Sub

            End If

            ' The numeric locals start at 0 and the Booleans at False. A limit whose text box is
            ' disabled therefore keeps 0 unless the input-type override below sets it.
            Dim dblRow_number As Double
            Dim dblLower_limit As Double
            Dim dblLower_reasonable_limit As Double
            Dim dblNominal_value As Double
            Dim dblUpper_limit As Double
            Dim dblUpper_reasonable_limit As Double
            Dim Query As String
            Dim Note As String
            Dim condition_machine_id As String
            Dim condition_part_no As String
            Dim condition_tool_id As String
            Dim condition_part_type As String
            Dim condition_part_unique As Boolean = False
            Dim Input_type As Integer
            Dim Deviation_text As String
            Dim action_list_id_yes As Integer
            Dim action_list_id_no As Integer
            Dim standard_value_type_id As Integer
            Dim verify_with_id As Integer
            Dim activity_to_create_id_yes As Integer
            Dim activity_to_create_id_no As Integer
            Dim quantity_to_create_yes As Integer
            Dim quantity_to_create_no As Integer
            Dim update_pallet_flag As Boolean
            Dim update_pallet_flag_field As String
            Dim parts_nominal_limit_field_id As Integer
            Dim parts_upper_limit_field_id As Integer
            Dim parts_upper_reasonable_limit_field_id As Integer
            Dim parts_lower_limit_field_id As Integer
            Dim parts_lower_reasonable_limit_field_id As Integer
            Dim condition_from_part_info As Integer
            Dim condition_from_part_info_text As String
            Dim value_unit As String
            Dim intDrawingnumber As String
            Dim intMeasureposition As String
            Dim cbUse_reasonable_limit_as_deviation As Boolean
            Dim use_cell_color_on_outside_limit As Boolean
            Dim skip_create_on_activity_create As Boolean
            Dim value_calculation_id As Integer
            Dim measurement_method_id As Integer
            Dim use_input_verification As Boolean
            Dim input_verification_source As String

            ' Control limits are optional. A blank or unparsable entry becomes 0 here, and it may
            ' later be widened to an integer extreme.
            Dim dblControl_limit_upper As Double
            Dim dblControl_limit_lower As Double

            ' Holds the result of the final create or update call, which decides between reloading
            ' the grid and showing an error.
            Dim boolResult As Boolean

            Dim sql_id As Integer
            Dim list_id As Integer
            Dim reserved_text_1 As String
            Dim reserved_text_2 As String
            Dim file_pattern As String
            Dim output_to_folder_yes As String
            Dim output_to_email_address_yes As String
            Dim output_to_email_header_yes As String
            Dim output_to_email_message_yes As String
            Dim output_to_message_yes As String
            Dim output_to_folder_no As String
            Dim output_to_email_address_no As String
            Dim output_to_email_header_no As String
            Dim output_to_email_message_no As String
            Dim output_to_message_no As String
            Dim condition_controll_op_number As String
            Dim use_frequency As Boolean
            Dim output_on_no_finish_activity As Boolean
            Dim output_on_yes_finish_activity As Boolean
            Dim use_output_data_from_row As Boolean
            Dim use_multi_condition As Boolean
            Dim lock_after_standard_value As Boolean
            Dim update_pdf As Boolean
            Dim frequency As Integer
            Dim frequency_offset As Integer
            Dim force_comment As Boolean
            Dim enable_outside_limit As Boolean
            Dim lock_if_out_of_value As Boolean
            Dim show_pdf As Boolean
            Dim allow_user_input As Boolean
            Dim use_condition As Boolean
            Dim ignore_limit_color As Boolean

            ' Enable input verification from here
            Try
                ' Reading the checkbox is guarded. A failure shows a message and stops the save,
                ' so input verification is never sent in an unknown state.
                use_input_verification = cbUse_input_verification.Checked
            Catch ex As Exception
                MsgBox(tlFensavo.Tl(7256), MsgBoxStyle.Exclamation, tlFensavo.Tl(4064))

                Exit Sub
            End Try


            ' IIf evaluates both branches and returns Object, so each line either swaps in a value
            ' or keeps the current one. One option maps to "work_order_materials", another maps to
            ' an empty string, and any other text leaves Nothing, which the third line turns into
            ' "".
            Try
                ' From where to enable input verification 
                input_verification_source = IIf(cbInput_verification_source.Text = tlFensavo.Tl(7257), "work_order_materials", input_verification_source)
                input_verification_source = IIf(cbInput_verification_source.Text = tlFensavo.Tl(833), "", input_verification_source)

                input_verification_source = IIf(String.IsNullOrEmpty(input_verification_source), "", input_verification_source)
            Catch ex As Exception

            End Try

            ' Limits are parsed only when their box is enabled. A parse failure names the
            ' offending field in the message and aborts the whole save.
            If tbxLower_limit.Enabled Then

                Try
                    dblLower_limit = StringToDouble(tbxLower_limit.Text)
                Catch ex As Exception

                    MsgBox(tlFensavo.Tl(4890) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4890))

                    Exit Sub
                End Try

            End If

            If tbxLower_reasonable_limit.Enabled Then

                Try
                    dblLower_reasonable_limit = StringToDouble(tbxLower_reasonable_limit.Text)
                Catch ex As Exception

                    MsgBox(tlFensavo.Tl(4891) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4891))

                    Exit Sub
                End Try

            End If

            If tbxNominal_value.Enabled Then

                Try
                    dblNominal_value = StringToDouble(tbxNominal_value.Text)
                Catch ex As Exception

                    MsgBox(tlFensavo.Tl(1859) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(1859))

                    Exit Sub
                End Try

            End If


            ' The hidden checkbox decides whether cells are coloured when a value falls outside
            ' its limits.
            use_cell_color_on_outside_limit = IIf(chkHidden.Checked, True, False)

            ' Unlike the other limits, a bad control-limit entry does not abort the save. It falls
            ' back to 0.
            Try
                dblControl_limit_upper = StringToDouble(txtUpper_control_limit.Text)
            Catch
                dblControl_limit_upper = 0
            End Try

            Try
                dblControl_limit_lower = StringToDouble(txtLower_control_limit.Text)
            Catch
                dblControl_limit_lower = 0
            End Try


            ' Free-text fields are taken as typed. Their length checks follow below.
            Query = tbxQuery.Text
            Note = tbxNote.Text
            Deviation_text = tbxDeviation_text.Text

            show_pdf = cbxShow_pdf.Checked
            force_comment = cbxForce_comment.Checked
            enable_outside_limit = cbxEnable_outside_limit.Checked
            lock_if_out_of_value = cbxLock_if_out_of_value.Checked
            allow_user_input = cbxAllow_user_input.Checked
            skip_create_on_activity_create = chkSkip_create_on_activity_create.Checked

            ' Drawing number and measure position are strings despite their prefixes and are
            ' passed on unchanged.
            intDrawingnumber = txtDrawingnumber.Text
            intMeasureposition = txtMeasureposition.Text


            ''''''''''''''''''''
            ' Make some checks
            If Not String.IsNullOrEmpty(Query) Then
                ' Length caps are 500 characters for the query, 100 for the note and 200 for the
                ' deviation text. An empty or null text skips its check, and a 501-character query
                ' stops the save.
                If Query.Length > 500 Then
                    MsgBox(tlFensavo.Tl(2816) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrEmpty(Note) Then
                If Note.Length > 100 Then
                    MsgBox(tlFensavo.Tl(2817) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrEmpty(Deviation_text) Then
                If Deviation_text.Length > 200 Then
                    MsgBox(tlFensavo.Tl(2820) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
                    Exit Sub
                End If
            End If

            ' Proceed
            ''''''''''''''''''''

            Try
                ' The row number is always parsed, whatever the enabled state, so an empty or
                ' non-numeric row number always blocks the save.
                dblRow_number = StringToDouble(tbxRow_number.Text)
            Catch ex As Exception

                MsgBox(tlFensavo.Tl(4892) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4892))

                Exit Sub
            End Try


            ' Upper limits follow the same enabled-only parsing as the lower ones. A disabled box
            ' leaves 0 for the service.
            If tbxUpper_limit.Enabled Then

                Try
                    dblUpper_limit = StringToDouble(tbxUpper_limit.Text)
                Catch ex As Exception

                    MsgBox(tlFensavo.Tl(4893) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4893))

                    Exit Sub
                End Try

            End If

            If tbxUpper_reasonable_limit.Enabled Then

                Try
                    dblUpper_reasonable_limit = StringToDouble(tbxUpper_reasonable_limit.Text)
                Catch ex As Exception

                    MsgBox(tlFensavo.Tl(4894) & " " & tlFensavo.Tl(4808) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4894))

                    Exit Sub
                End Try

            End If

            ' Reading ID from a missing selection throws, and the Catch turns that into 0. This
            ' try/default pattern repeats for every combo below, though some fields default to -1
            ' and others to 0.
            Try
                value_calculation_id = CType(cbxValue_calculation.SelectedItem, TextToID).ID
            Catch ex As Exception
                value_calculation_id = 0
            End Try
            ' The unit is free text and is saved as typed.
            value_unit = tbxValue_unit.Text


            ' With no input type selected, type 0 is sent. The limit override further down then
            ' does not apply.
            If cbxInput_type.SelectedItem Is Nothing Then
                Input_type = 0
            Else
                Input_type = CType(cbxInput_type.SelectedItem, TextToID).ID
            End If


            ' The first entry of these combos counts as "none" and gives -1. If the combo has no
            ' items at all the id stays 0, which is different from -1.
            If cmbSql_queries.Properties.Items.Count > 0 Then
                If cmbSql_queries.SelectedItem Is Nothing Or cmbSql_queries.SelectedIndex = 0 Then
                    sql_id = -1
                Else
                    sql_id = CType(cmbSql_queries.SelectedItem, TextToID).ID
                End If
            End If

            ' The list combo uses the same rule: index 0 or no selection gives -1, and an empty
            ' item list leaves 0.
            If cmbList.Properties.Items.Count > 0 Then
                If cmbList.SelectedItem Is Nothing Or cmbList.SelectedIndex = 0 Then
                    list_id = -1
                Else
                    list_id = CType(cmbList.SelectedItem, TextToID).ID
                End If
            End If


            If Not cbxInput_type.SelectedItem Is Nothing Then

                ' Input types 1, 2 and 8 always store a fixed range of 0 to 1 for every limit,
                ' whatever was typed. For example, type 2 with an upper limit of 5 entered is
                ' still saved with an upper limit of 1.
                Select Case CType(cbxInput_type.SelectedItem, TextToID).ID
                    Case 1
                        dblUpper_reasonable_limit = 1
                        dblUpper_limit = 1
                        dblLower_reasonable_limit = 0
                        dblLower_limit = 0
                    Case 2
                        dblUpper_reasonable_limit = 1
                        dblUpper_limit = 1
                        dblLower_reasonable_limit = 0
                        dblLower_limit = 0
                    Case 8
                        dblUpper_reasonable_limit = 1
                        dblUpper_limit = 1
                        dblLower_reasonable_limit = 0
                        dblLower_limit = 0
                End Select
            End If


            ' If update, Checklist_line_id has to be set in module level, from form load/open

            ' attach drawing?
            Dim pdf_id As Integer = pdf_Picker.SelectedId

            ' verify against, if any
            Try
                ' A missing verify-with selection is sent as -1, while a missing standard value
                ' type is sent as 0.
                verify_with_id = CType(cbxVerify_with.SelectedItem, TextToID).ID
            Catch ex As Exception
                verify_with_id = -1
            End Try

            Try
                standard_value_type_id = CType(cbxStandard_value_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                standard_value_type_id = 0
            End Try

            ' Row references and process-value groups are optional. Each one falls back to -1 when
            ' its combo has no selection.
            Dim row_1_id As Integer
            Dim row_2_id As Integer
            Dim process_value_group_id As Integer
            Dim limits_process_value_group_id As Integer

            Try
                row_1_id = CType(cbxRow_1.SelectedItem, TextToID).ID
            Catch ex As Exception
                row_1_id = -1
            End Try

            Try
                row_2_id = CType(cbxRow_2.SelectedItem, TextToID).ID
            Catch ex As Exception
                row_2_id = -1
            End Try
            Try
                process_value_group_id = CType(cbxProcess_value_group.SelectedItem, TextToID).ID
            Catch ex As Exception
                process_value_group_id = -1
            End Try
            Try
                limits_process_value_group_id = CType(cbxLimits_process_value_group.SelectedItem, TextToID).ID
            Catch ex As Exception
                limits_process_value_group_id = -1
            End Try

            ' This flag enables the single-condition fields below. The multi-condition flag is
            ' separate and read later.
            use_condition = cbxUse_conditions.Checked

            ' -- Condition

            Try
                ' The machine condition is read from EditValue. A failure to read it leaves an
                ' empty string, meaning no machine condition.
                condition_machine_id = cmbCondition_machine_id.EditValue
            Catch
                condition_machine_id = ""
            End Try


            ' The placeholder entry, a translated word in angle brackets, counts as no machine and
            ' is stored as an empty string.
            If condition_machine_id = "<" & tlFensavo.Tl(570) & ">" Then
                condition_machine_id = ""
            End If

            Try
                ' Part type is taken from a TextToValue string value, not from an integer ID like
                ' the other combos.
                condition_part_type = CType(cmbCondition_part_type.SelectedItem, TextToValue).value
            Catch
                condition_part_type = ""
            End Try
            condition_part_unique = chkPart_unique.Checked
            condition_part_no = cmbCondition_part_no.Text
            condition_tool_id = cmbCondition_tool_id.Text

            ' The scan-directory editor's text is sent in the RowFilter position of the service
            ' call.
            Dim RowFilter As String = CType(tbxScan_directory, TextEdit).Text

            use_multi_condition = cbxUse_multi_condition.Checked

            ' -- Condition end
            file_pattern = tbxFile_pattern.Text
            ' The button editor is cast to TextEdit only to read its Text.
            output_to_folder_yes = CType(beOutput_on_yes_output_folder, TextEdit).Text
            output_to_email_address_yes = tbxOutput_on_yes_email_address.Text
            output_to_email_header_yes = tbxOutput_on_yes_email_header.Text
            output_to_email_message_yes = tbxOutput_on_yes_email_message.Text

            ' Bare line feeds in the yes-branch email body are turned into CR LF pairs before
            ' sending.
            output_to_email_message_yes = output_to_email_message_yes.Replace(Chr(10), Chr(13) & Chr(10))

            output_to_message_yes = tbxOutput_on_yes_operator_message.Text
            output_to_folder_no = CType(beOutput_on_no_output_folder, TextEdit).Text
            output_to_email_address_no = tbxOutput_on_no_email_address.Text
            output_to_email_header_no = tbxOutput_on_no_email_header.Text
            output_to_email_message_no = tbxOutput_on_no_email_message.Text

            output_to_email_message_no = output_to_email_message_no.Replace(Chr(10), Chr(13) & Chr(10))
            output_to_email_message_no = output_to_email_message_no.Replace(Chr(13), "")

            output_to_message_no = tbxOutput_on_no_operator_message.Text
            ' These flags are copied straight from their checkboxes into the service call.
            use_output_data_from_row = cbxUse_output_data_from_row.Checked
            output_on_no_finish_activity = cbxOutput_on_no_finish_activity.Checked
            output_on_yes_finish_activity = cbxOutput_on_yes_finish_activity.Checked
            lock_after_standard_value = cbxLock_after_standard_value.Checked
            update_pdf = cbxUpdate_pdf.Checked
            ignore_limit_color = cbxIgnore_limit_color.Checked


            ' Save any multi conditions
            If use_multi_condition Then

                ' Conditions are saved before the line, because the line call needs the condition
                ' link id. A link id above 0 means an existing record is updated. Otherwise a
                ' record is created under "internal_activity_checklist" and the returned id is
                ' kept in the module field.
                Dim dsMulti_conditions As DataSet = getMulti_conditions()

                If intMulti_condition_record_link > 0 Then
                    If Not objwsAdmin.fensavo_update_conditions(StrCompany_id, StrCompany_key, intMulti_condition_record_link, dsMulti_conditions) Then
                        MsgBox("Misslyckades med att skapa multipla villkor.", MsgBoxStyle.Exclamation, "Villkor")
                        Exit Sub
                    End If
                Else
                    intMulti_condition_record_link = objwsAdmin.fensavo_create_conditions(StrCompany_id, StrCompany_key, "internal_activity_checklist", dsMulti_conditions)
                    ' A returned link of 0 or less counts as failure and stops the save before the
                    ' line is written.
                    If intMulti_condition_record_link <= 0 Then
                        MsgBox("Misslyckades med att skapa multipla villkor.", MsgBoxStyle.Exclamation, "Villkor")
                        Exit Sub
                    End If
                End If
            End If

            Try
                ' Action lists for the yes and no outcomes default to -1 when nothing is selected.
                action_list_id_yes = CType(cbeOutput_on_yes_action_list.SelectedItem, TextToID).ID
            Catch ex As Exception
                action_list_id_yes = -1
            End Try

            Try
                action_list_id_no = CType(cbeOutput_on_no_action_list.SelectedItem, TextToID).ID
            Catch ex As Exception
                action_list_id_no = -1
            End Try

            ' Activities to create on yes and no default to -1. Their quantities come from spin
            ' editors and are converted to Int32.
            Try
                activity_to_create_id_yes = CType(cmbActivity_to_create_yes.SelectedItem, TextToID).ID
            Catch ex As Exception
                activity_to_create_id_yes = -1
            End Try

            Try
                activity_to_create_id_no = CType(cmbActivity_to_create_no.SelectedItem, TextToID).ID
            Catch ex As Exception
                activity_to_create_id_no = -1
            End Try

            ' Convert.ToInt32 rounds the spin editor values to the nearest whole number, with
            ' halves going to the even number.
            quantity_to_create_yes = Convert.ToInt32(seQuantity_to_create_yes.Value)
            quantity_to_create_no = Convert.ToInt32(seQuantity_to_create_no.Value)

            ' The op-number condition is free text and is sent as typed.
            condition_controll_op_number = tbxCondition_op_number.Text

            use_frequency = cbxUse_frequency.Checked
            ' Frequency and offset are read even when use_frequency is off, so their current
            ' values are always saved.
            frequency = Convert.ToInt32(seFrequency.Value)
            frequency_offset = Convert.ToInt32(seFrequency_offset.Value)

            ' Update pallet flag on save
            update_pallet_flag = ceUpdate_pallet_flag.Checked
            ' The field name defaults to an empty string, both before the read and when there is
            ' no selection.
            update_pallet_flag_field = ""
            Try
                update_pallet_flag_field = CType(cbeUpdate_pallet_flag_field.SelectedItem, TextToValue).value
            Catch ex As Exception
                update_pallet_flag_field = ""
            End Try

            ' Parts data
            Try
                ' Each parts limit field id falls back to -1 when no parts field is chosen for
                ' that limit.
                parts_upper_reasonable_limit_field_id = CType(cbeParts_upper_reasonable_limit.SelectedItem, TextToID).ID
            Catch ex As Exception
                parts_upper_reasonable_limit_field_id = -1
            End Try
            Try
                parts_upper_limit_field_id = CType(cbeParts_upper_limit.SelectedItem, TextToID).ID
            Catch ex As Exception
                parts_upper_limit_field_id = -1
            End Try
            Try
                parts_nominal_limit_field_id = CType(cbeParts_nominal_limit.SelectedItem, TextToID).ID
            Catch ex As Exception
                parts_nominal_limit_field_id = -1
            End Try
            Try
                parts_lower_limit_field_id = CType(cbeParts_lower_limit.SelectedItem, TextToID).ID
            Catch ex As Exception
                parts_lower_limit_field_id = -1
            End Try
            Try
                parts_lower_reasonable_limit_field_id = CType(cbeParts_lower_reasonable_limit.SelectedItem, TextToID).ID
            Catch ex As Exception
                parts_lower_reasonable_limit_field_id = -1
            End Try

            ' Condition from part info
            Try
                ' The part-info condition has an id from the combo, defaulting to -1, plus a
                ' separate free-text value.
                condition_from_part_info = CType(cbeCondition_from_part_info.SelectedItem, TextToID).ID
            Catch ex As Exception
                condition_from_part_info = -1
            End Try
            condition_from_part_info_text = teCondition_from_part_info.Text

            cbUse_reasonable_limit_as_deviation = cbxUse_reasonable_limit_as_deviation.Checked

            ' When the lower reasonable limit box is enabled, a control limit is left open if its
            ' text is not numeric with either decimal separator. IsNumeric is tried as typed, with
            ' dots swapped for commas, and with commas swapped for dots. A blank upper becomes
            ' 2147483647 and a blank lower becomes -2147483648, in place of the 0 set earlier.
            If tbxLower_reasonable_limit.Enabled Then
                If Not (IsNumeric(txtUpper_control_limit.Text) Or IsNumeric(Replace(txtUpper_control_limit.Text, ".", ",")) Or IsNumeric(Replace(txtUpper_control_limit.Text, ",", "."))) Then
                    dblControl_limit_upper = Integer.MaxValue.ToString
                End If
            End If

            If tbxLower_reasonable_limit.Enabled Then
                If Not (IsNumeric(txtLower_control_limit.Text) Or IsNumeric(Replace(txtLower_control_limit.Text, ".", ",")) Or IsNumeric(Replace(txtLower_control_limit.Text, ",", "."))) Then
                    dblControl_limit_lower = Integer.MinValue
                End If
            End If


            ' The material-filter match word and its regex flag default to empty and False when
            ' the editors can't be read.
            Dim activity_fullfill_matchword_text As String = ""
            Dim activity_fullfill_set_as_regex_bool As Boolean = False

            Try
                activity_fullfill_matchword_text = txtMaterialFilter.Text
                activity_fullfill_set_as_regex_bool = cbMaterialFilterUseRegex.Checked
            Catch ex As Exception
                activity_fullfill_matchword_text = ""
                activity_fullfill_set_as_regex_bool = False
            End Try

            Try
                ' A missing measurement method is sent as -1.
                measurement_method_id = CType(cbeMeasurement_method.SelectedItem, TextToID).ID
            Catch ex As Exception
                measurement_method_id = -1
            End Try

            ' Both service calls take the same argument list in the same order. The only
            ' difference is that the update call also takes Checklist_line_id right after
            ' intChecklist_id. Adding a field means changing both calls.
            If save_new Then
                ' Save new line
                boolResult = objwsAdmin.fensavo_create_checklist_line_25_4_0(StrCompany_id, StrCompany_key, Query, Note,
                                                                  dblRow_number, Input_type, dblLower_limit,
                                                                  dblLower_reasonable_limit, dblNominal_value,
                                                                  dblUpper_limit, dblUpper_reasonable_limit, value_unit,
                                                                  intChecklist_id, pdf_id, Deviation_text,
                                                                  show_pdf, value_calculation_id, verify_with_id,
                                                                  standard_value_type_id, row_1_id, row_2_id,
                                                                  process_value_group_id, limits_process_value_group_id,
                                                                  use_condition, condition_machine_id,
                                                                  condition_tool_id, condition_part_no,
                                                                  condition_part_type, RowFilter,
                                                                  use_multi_condition, intMulti_condition_record_link,
                                                                  reserved_text_1, reserved_text_2,
                                                                  file_pattern, lock_after_standard_value,
                                                                  update_pdf, output_to_folder_yes,
                                                                  output_to_email_address_yes, output_to_email_header_yes,
                                                                  output_to_email_message_yes, output_to_message_yes,
                                                                  output_to_folder_no, output_to_email_address_no,
                                                                  output_to_email_header_no, output_to_email_message_no,
                                                                  output_to_message_no, use_output_data_from_row,
                                                                  output_on_yes_finish_activity,
                                                                  output_on_no_finish_activity, ignore_limit_color,
                                                                  action_list_id_yes, action_list_id_no,
                                                                  condition_controll_op_number, use_frequency, frequency,
                                                                  sql_id, list_id, force_comment, enable_outside_limit,
                                                                  lock_if_out_of_value, frequency_offset,
                                                                  allow_user_input, activity_to_create_id_yes,
                                                                  quantity_to_create_yes, activity_to_create_id_no,
                                                                  quantity_to_create_no, update_pallet_flag,
                                                                  update_pallet_flag_field,
                                                                  parts_upper_reasonable_limit_field_id,
                                                                  parts_upper_limit_field_id,
                                                                  parts_nominal_limit_field_id,
                                                                  parts_lower_limit_field_id,
                                                                  parts_lower_reasonable_limit_field_id,
                                                                  condition_from_part_info,
                                                                  condition_from_part_info_text, intDrawingnumber,
                                                                  intMeasureposition, condition_part_unique,
                                                                  skip_create_on_activity_create, dblControl_limit_upper,
                                                                  dblControl_limit_lower, use_cell_color_on_outside_limit,
                                                                  cbUse_reasonable_limit_as_deviation, use_input_verification, input_verification_source, activity_fullfill_matchword_text, activity_fullfill_set_as_regex_bool, measurement_method_id)
            Else
                ' Update line
                boolResult = objwsAdmin.fensavo_update_checklist_line_25_4_0(StrCompany_id, StrCompany_key, Query, Note,
                                                                  dblRow_number, Input_type, dblLower_limit,
                                                                  dblLower_reasonable_limit, dblNominal_value,
                                                                  dblUpper_limit, dblUpper_reasonable_limit, value_unit,
                                                                  intChecklist_id, Checklist_line_id, pdf_id,
                                                                  Deviation_text, show_pdf, value_calculation_id,
                                                                  verify_with_id, standard_value_type_id, row_1_id,
                                                                  row_2_id, process_value_group_id,
                                                                  limits_process_value_group_id, use_condition,
                                                                  condition_machine_id, condition_tool_id,
                                                                  condition_part_no, condition_part_type, RowFilter,
                                                                  use_multi_condition, intMulti_condition_record_link,
                                                                  reserved_text_1, reserved_text_2,
                                                                  file_pattern, lock_after_standard_value, update_pdf,
                                                                  output_to_folder_yes, output_to_email_address_yes,
                                                                  output_to_email_header_yes, output_to_email_message_yes,
                                                                  output_to_message_yes, output_to_folder_no,
                                                                  output_to_email_address_no, output_to_email_header_no,
                                                                  output_to_email_message_no, output_to_message_no,
                                                                  use_output_data_from_row, output_on_yes_finish_activity,
                                                                  output_on_no_finish_activity, ignore_limit_color,
                                                                  action_list_id_yes, action_list_id_no,
                                                                  condition_controll_op_number, use_frequency, frequency,
                                                                  sql_id, list_id, force_comment, enable_outside_limit,
                                                                  lock_if_out_of_value, frequency_offset,
                                                                  allow_user_input, activity_to_create_id_yes,
                                                                  quantity_to_create_yes, activity_to_create_id_no,
                                                                  quantity_to_create_no, update_pallet_flag,
                                                                  update_pallet_flag_field,
                                                                  parts_upper_reasonable_limit_field_id,
                                                                  parts_upper_limit_field_id,
                                                                  parts_nominal_limit_field_id,
                                                                  parts_lower_limit_field_id,
                                                                  parts_lower_reasonable_limit_field_id,
                                                                  condition_from_part_info,
                                                                  condition_from_part_info_text, intDrawingnumber,
                                                                  intMeasureposition, condition_part_unique,
                                                                  skip_create_on_activity_create, dblControl_limit_upper,
                                                                  dblControl_limit_lower, use_cell_color_on_outside_limit,
                                                                  cbUse_reasonable_limit_as_deviation, use_input_verification, input_verification_source, activity_fullfill_matchword_text, activity_fullfill_set_as_regex_bool, measurement_method_id)
            End If



            ' On success the main lines tab is shown and the grid is cleared and reloaded, so the
            ' saved line appears with its stored values.
            If boolResult Then
                tcLines.SelectedTab = tbpMain_lines

                ' Reload grid
                clear_lines()
                load_checklist_lines()

            Else

                ' A False result from the service ends here. The multi-condition record saved
                ' above is not touched.
                MsgBox("Failed to update checklist line.", MsgBoxStyle.Exclamation, "Checklist line")

            End If




        Catch ex As Exception

            ' Exceptions from anywhere in the save are only logged, under the btnSave_Click label.
            ' The user gets no message box.
            logg("Exception in ucInternal_activity_checklist_admin - btnSave_Click, message: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' The Save button always takes the update path, so Checklist_line_id must already point at the
    ''' loaded line.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        save_data(False)

    End Sub

    ''' <summary>
    ''' Opens the checklist editor as a modal dialog for the selected checklist, then reloads the
    ''' checklist combo so that renames show up.
    ''' </summary>
    Private Sub btnEdit_checklist_Click(sender As Object, e As EventArgs) Handles btnEdit_checklist.Click

        Try
            Dim checklist_id As Integer
            Dim Name As String
            Dim FormChecklist As ucInternal_activity_checklist


            ' Nothing selected stops the handler with a message before any id is read.
            If cbxChecklist.EditValue Is Nothing Then

                MsgBox(tlFensavo.Tl(4928) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506))

                Exit Sub

            End If

            ' EditValue is converted implicitly to the Integer id, and the display text is used as
            ' the name.
            checklist_id = cbxChecklist.EditValue
            Name = cbxChecklist.Text

            If Not IsDBNull(checklist_id) Then
                FormChecklist = New ucInternal_activity_checklist

                ' edit is called before ShowDialog so the dialog opens already filled with this
                ' checklist. The dialog is disposed once it closes.
                FormChecklist.edit(checklist_id, Name)
                FormChecklist.ShowDialog()
                FormChecklist.Dispose()

                load_checklist()


            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - btnEdit_checklist_Click, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Copies the selected checklist through the same dialog, in copy mode, and then reloads the
    ''' checklist combo.
    ''' </summary>
    Private Sub btnSave_as_checklist_Click(sender As Object, e As EventArgs) Handles btnSave_as_checklist.Click

        Try
            Dim checklist_id As Integer
            Dim Name As String
            Dim FormChecklist As ucInternal_activity_checklist

            If cbxChecklist.EditValue Is Nothing Then

                MsgBox(tlFensavo.Tl(4929) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(1801))

                Exit Sub

            End If

            checklist_id = cbxChecklist.EditValue
            Name = cbxChecklist.Text


            If Not IsDBNull(checklist_id) Then

                FormChecklist = New ucInternal_activity_checklist

                ' The proposed copy name is the current name plus " - " and a translated suffix.
                ' For example, a checklist named "Lathe" is offered as "Lathe - " followed by that
                ' suffix.
                FormChecklist.copy(checklist_id, Name & " - " & tlFensavo.Tl(4930))
                FormChecklist.ShowDialog()
                FormChecklist.Dispose()

                load_checklist()
            End If
        Catch ex As Exception
            ' Failures are logged under this handler's name, and the user sees no message.
            logg("Exception in ucInternal_activity_checklist_admin - btnSave_as_checklist_Click, message: " & ex.Message)
        End Try

    End Sub


End Class
