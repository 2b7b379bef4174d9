' Turns one grid row of checklist line settings into the state of the edit form, in a fixed order
' of passes. clear_lines resets the form first. Each column of the first selected row of gvLines
' is then read into a typed local, and those locals are copied into the edit controls in one
' block. The material filter is read and shown next, then condition rows come back from
' objws.fensavo_get_condition and tick items in the four multi-condition lists, and the
' measurement method is set last. Checklist_line_id and intMulti_condition_record_link are written
' to class fields, and the condition fetch reads the second, so that read has to happen before the
' fetch. Every value arrives from the grid as an Object and is converted by late binding, so the
' stored type of a column decides whether its read succeeds, falls back to a default or ends the
' load.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Loads the settings of the first selected checklist line into the edit fields and ticks its
    ''' linked multi-conditions. Every column falls back to a default when it is DBNull. Columns
    ''' read inside their own Try also fall back when their value cannot be converted.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' GetSelectedRows returns grid row handles. Every read below passes selectedRows(0)
            ' and a field name to GetRowCellValue, so values come from the view by handle and
            ' column name. Each IsDBNull-checked column is fetched twice, once for the test and
            ' once for the value.
            Dim selectedRows() As Integer = gvLines.GetSelectedRows()

            ' When several rows are selected, only the first is loaded. With none selected, the
            ' user gets a warning and no field changes.
            If selectedRows.Length >= 1 Then
                ' Runs before any control is set, so each assignment below overwrites what it
                ' leaves. Controls not assigned in this method keep whatever state it sets.
                clear_lines()

                ' Reads that check IsDBNull only handle DBNull. Any other value that fails to
                ' convert throws to the outer handler, which logs it and skips every remaining
                ' read, including the control assignments further down.
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "use_input_verification")) Then
                    ' Only a value equal to TriState.True (-1) ticks the box. A Boolean True from
                    ' the row converts to -1 and matches, while a stored 1 leaves the box
                    ' unchecked.
                    cbUse_input_verification.CheckState = IIf(gvLines.GetRowCellValue(selectedRows(0), "use_input_verification") = TriState.True, CheckState.Checked, CheckState.Unchecked)
                Else
                    ' A DBNull row lands here as unchecked. A row holding 0 or False also ends
                    ' unchecked through the comparison above, so the box does not show which of
                    ' the three the row held.
                    cbUse_input_verification.CheckState = CheckState.Unchecked
                End If

                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "input_verification_source")) Then
                    ' The stored source is matched against the translated text of Tl(833) as well
                    ' as the key "work_order_materials". Every other value, including an unknown
                    ' key, shows Tl(833).
                    Select Case gvLines.GetRowCellValue(selectedRows(0), "input_verification_source")
                        ' Because this case compares with the translated text, a row that stored
                        ' the display text instead of a key still loads, provided that text
                        ' matches the current translation.
                        Case tlFensavo.Tl(833)
                            cbInput_verification_source.Text = tlFensavo.Tl(833)
                        Case "work_order_materials"
                            ' For this source the stored key and the shown text differ: the row
                            ' holds "work_order_materials" while the combo shows Tl(7257), so the
                            ' combo's Text is not the stored key.
                            cbInput_verification_source.Text = tlFensavo.Tl(7257)
                        Case Else
                            cbInput_verification_source.Text = tlFensavo.Tl(833)
                    End Select
                Else
                    ' A DBNull source gets the same display as an unrecognised value, so once
                    ' loaded the form cannot tell an empty column from an unknown key.
                    cbInput_verification_source.Text = tlFensavo.Tl(833)
                End If

                '----- skip_create_on_activity_create
                Dim currSkip_create_on_activity_create As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "skip_create_on_activity_create")) Then
                    ' The Object is converted to Boolean by late binding. A Boolean passes
                    ' through, a number maps nonzero to True, and text such as "True" or "0" is
                    ' parsed. Text that is neither throws to the outer handler and stops the load.
                    currSkip_create_on_activity_create = gvLines.GetRowCellValue(selectedRows(0), "skip_create_on_activity_create")
                Else
                    currSkip_create_on_activity_create = False
                End If

                '----- lower_control_limit
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "lower_control_limit")) Then
                    ' The control limits go through modShared.DoubleToString, while the other
                    ' limits further down are shown as the stored text.
                    txtLower_control_limit.Text = modShared.DoubleToString(gvLines.GetRowCellValue(selectedRows(0), "lower_control_limit"))
                Else
                    ' A missing control limit becomes blank text, not 0, so on screen an empty box
                    ' and a stored zero stay distinct.
                    txtLower_control_limit.Text = ""
                End If

                '----- upper_control_limit
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "upper_control_limit")) Then
                    ' The lower and upper control limits are read and shown independently. One can
                    ' be blank while the other is filled, and this method does not compare the
                    ' two.
                    txtUpper_control_limit.Text = modShared.DoubleToString(gvLines.GetRowCellValue(selectedRows(0), "upper_control_limit"))
                Else
                    txtUpper_control_limit.Text = ""
                End If

                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "hidden")) Then
                    ' CBool accepts a Boolean or a numeric column value; any nonzero number ticks
                    ' the box.
                    chkHidden.CheckState = IIf(CBool(gvLines.GetRowCellValue(selectedRows(0), "hidden")), CheckState.Checked, CheckState.Unchecked)
                Else
                    chkHidden.CheckState = CheckState.Unchecked
                End If

                '----- drawing_number
                Dim currDrawing_number As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "drawing_number")) Then
                    ' Assigning the Object to a String turns any non-DBNull value into text, so a
                    ' numeric column still loads. DBNull needs the explicit check because
                    ' converting it to String throws.
                    currDrawing_number = gvLines.GetRowCellValue(selectedRows(0), "drawing_number")
                Else
                    currDrawing_number = ""
                End If

                '----- measure_position
                Dim currMeasure_position As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "measure_position")) Then
                    currMeasure_position = gvLines.GetRowCellValue(selectedRows(0), "measure_position")
                Else
                    currMeasure_position = ""
                End If

                '----- lower_limit
                Dim currLower_limit As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "lower_limit")) Then
                    currLower_limit = gvLines.GetRowCellValue(selectedRows(0), "lower_limit")
                Else
                    currLower_limit = ""
                End If

                '----- lower_reasonable_limit
                Dim currLower_reasonable_limit As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "lower_reasonable_limit")) Then
                    currLower_reasonable_limit = gvLines.GetRowCellValue(selectedRows(0), "lower_reasonable_limit")
                Else
                    currLower_reasonable_limit = ""
                End If

                '----- nominal_value
                Dim currNominal_value As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "nominal_value")) Then
                    currNominal_value = gvLines.GetRowCellValue(selectedRows(0), "nominal_value")
                Else
                    currNominal_value = ""
                End If

                '----- question_note
                Dim currNote As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "question_note")) Then
                    ' The note is copied as stored. Unlike the two email texts further down, its
                    ' line breaks are not widened to CRLF.
                    currNote = gvLines.GetRowCellValue(selectedRows(0), "question_note")
                Else
                    currNote = ""
                End If

                '----- question
                Dim currQuery As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "question")) Then
                    currQuery = gvLines.GetRowCellValue(selectedRows(0), "question")
                Else
                    currQuery = ""
                End If

                '----- row_number
                Dim currRow_number As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "row_number")) Then
                    ' row_number is kept as text, so a stored 3 loads as "3". Nothing here checks
                    ' its order or whether it repeats another line's number.
                    currRow_number = gvLines.GetRowCellValue(selectedRows(0), "row_number")
                Else
                    currRow_number = ""
                End If

                '----- upper_limit
                Dim currUpper_limit As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "upper_limit")) Then
                    currUpper_limit = gvLines.GetRowCellValue(selectedRows(0), "upper_limit")
                Else
                    currUpper_limit = ""
                End If

                '----- upper_reasonable_limit
                Dim currUpper_reasonable_limit As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "upper_reasonable_limit")) Then
                    currUpper_reasonable_limit = gvLines.GetRowCellValue(selectedRows(0), "upper_reasonable_limit")
                Else
                    currUpper_reasonable_limit = ""
                End If

                '----- value_unit
                Dim currValue_unit As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "value_unit")) Then
                    currValue_unit = gvLines.GetRowCellValue(selectedRows(0), "value_unit")
                Else
                    currValue_unit = ""
                End If

                '----- input_type
                Dim currInput_type As Integer
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "input_type")) Then
                    ' The Object is converted to Integer by late binding. A fractional value is
                    ' rounded to even, so 2.5 loads as 2 and 3.5 as 4. A value beyond the Integer
                    ' range throws to the outer handler and stops the load.
                    currInput_type = gvLines.GetRowCellValue(selectedRows(0), "input_type")
                Else
                    currInput_type = 0
                End If

                '----- record_no
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "record_no")) Then
                    ' Kept in a class field rather than a local, so it outlives this handler. -1
                    ' stands for a row without record_no.
                    Checklist_line_id = gvLines.GetRowCellValue(selectedRows(0), "record_no")
                Else
                    ' The field is assigned in both branches, so once this point is reached the
                    ' previous line's id no longer remains in Checklist_line_id.
                    Checklist_line_id = -1
                End If

                '----- document_record_no
                Dim intDocument_record_no As Integer
                ' -1 is handed to pdf_Picker.SelectedId when the line has no linked document.
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "document_record_no")) Then
                    intDocument_record_no = gvLines.GetRowCellValue(selectedRows(0), "document_record_no")
                Else
                    intDocument_record_no = -1
                End If

                '----- deviation_text
                Dim currDeviation_text As String
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "deviation_text")) Then
                    ' The deviation text is also copied without any line-break change, so a bare
                    ' LF reaches tbxDeviation_text unchanged.
                    currDeviation_text = gvLines.GetRowCellValue(selectedRows(0), "deviation_text")
                Else
                    currDeviation_text = ""
                End If

                '----- value_calculation
                Dim intValue_calculation As Integer
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "value_calculation")) Then
                    intValue_calculation = gvLines.GetRowCellValue(selectedRows(0), "value_calculation")
                Else
                    intValue_calculation = 0
                End If

                Dim show_pdf As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "show_pdf")) Then
                    show_pdf = gvLines.GetRowCellValue(selectedRows(0), "show_pdf")
                Else
                    show_pdf = False
                End If

                '----- force_comment_at_unreasonable_value
                Dim force_comment_at_unreasonable_value As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "force_comment_at_unreasonable_value")) Then
                    force_comment_at_unreasonable_value = gvLines.GetRowCellValue(selectedRows(0), "force_comment_at_unreasonable_value")
                Else
                    force_comment_at_unreasonable_value = False
                End If

                '----- allow_outside_reasonable_limit
                Dim enable_outside_limit As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "allow_outside_reasonable_limit")) Then
                    enable_outside_limit = gvLines.GetRowCellValue(selectedRows(0), "allow_outside_reasonable_limit")
                Else
                    enable_outside_limit = False
                End If

                '----- lock_if_outside_reasonable_value
                Dim lock_if_out_of_value As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "lock_if_outside_reasonable_value")) Then
                    ' This flag, allow_outside_reasonable_limit and
                    ' force_comment_at_unreasonable_value are read one by one and none limits the
                    ' others here. A row storing both allow and lock as True shows both boxes
                    ' ticked.
                    lock_if_out_of_value = gvLines.GetRowCellValue(selectedRows(0), "lock_if_outside_reasonable_value")
                Else
                    lock_if_out_of_value = False
                End If

                '----- allow_user_input
                Dim allow_user_input As Boolean
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "allow_user_input")) Then
                    ' A stored False still blocks input. Only DBNull takes the True default in the
                    ' branch below.
                    allow_user_input = gvLines.GetRowCellValue(selectedRows(0), "allow_user_input")
                Else
                    ' Unlike the other flags, a missing value allows user input rather than
                    ' blocking it.
                    allow_user_input = True
                End If


                '----- verify_with
                Dim intVerify_with As Integer
                ' From here on, most reads catch the failed conversion instead of checking
                ' IsDBNull. DBNull cannot convert to Integer, Boolean or String, so the catch
                ' supplies the default and the load carries on.
                Try
                    ' -1 stands for no row to verify with. standard_value_type below falls back to
                    ' 0 instead.
                    intVerify_with = gvLines.GetRowCellValue(selectedRows(0), "verify_with")
                Catch ex As Exception
                    ' The catch takes any conversion failure, not only DBNull. Text in an Integer
                    ' column also becomes -1, so after loading a broken value looks the same as a
                    ' missing one.
                    intVerify_with = -1
                End Try

                Dim intStandard_value_type As Integer
                Try
                    ' A missing or unconvertible type and a stored 0 both load as 0, so
                    ' cbxStandard_value_type shows the same entry for all three.
                    intStandard_value_type = gvLines.GetRowCellValue(selectedRows(0), "standard_value_type")
                Catch ex As Exception
                    intStandard_value_type = 0
                End Try

                Dim intRow_1 As Integer
                Try
                    ' Row links use -1 for none, as do the process value group links that follow.
                    intRow_1 = gvLines.GetRowCellValue(selectedRows(0), "row_1_record_no")
                Catch ex As Exception
                    intRow_1 = -1
                End Try

                Dim intRow_2 As Integer
                Try
                    ' Row 1 and row 2 are read separately. One can point to a row while the other
                    ' falls back to -1.
                    intRow_2 = gvLines.GetRowCellValue(selectedRows(0), "row_2_record_no")
                Catch ex As Exception
                    intRow_2 = -1
                End Try

                Dim int_process_value_group As Integer
                Try
                    ' The process value group and the limits process value group are two separate
                    ' links. Each goes to its own combo, and a -1 in one leaves the other
                    ' untouched.
                    int_process_value_group = gvLines.GetRowCellValue(selectedRows(0), "process_value_group_record_link")
                Catch ex As Exception
                    int_process_value_group = -1
                End Try

                Dim int_limits_process_value_group As Integer
                Try
                    int_limits_process_value_group = gvLines.GetRowCellValue(selectedRows(0), "limits_process_value_group_record_link")
                Catch ex As Exception
                    int_limits_process_value_group = -1
                End Try

                Dim bool_use_conditions As Boolean
                Try
                    ' Unlike the IsDBNull-checked flags above, text here that fails to parse
                    ' quietly becomes False instead of ending the load.
                    bool_use_conditions = gvLines.GetRowCellValue(selectedRows(0), "use_conditions")
                Catch ex As Exception
                    bool_use_conditions = False
                End Try

                Dim curr_condition_machine_id As String
                Try
                    ' The single-condition fields are loaded whatever use_conditions holds, and
                    ' the multi-condition lists are filled separately at the end. Both sets are
                    ' shown in every case.
                    curr_condition_machine_id = gvLines.GetRowCellValue(selectedRows(0), "condition_machine_id")
                Catch ex As Exception
                    curr_condition_machine_id = ""
                End Try

                Dim curr_condition_tool_id As String
                Try
                    curr_condition_tool_id = gvLines.GetRowCellValue(selectedRows(0), "condition_tool_id")
                Catch ex As Exception
                    curr_condition_tool_id = ""
                End Try

                Dim curr_condition_part_no As String
                Try
                    ' An empty string means no condition for part number, part type and tool id,
                    ' and those three show "" as is. Only the machine id later swaps "" for a
                    ' bracketed placeholder.
                    curr_condition_part_no = gvLines.GetRowCellValue(selectedRows(0), "condition_part_no")
                Catch ex As Exception
                    curr_condition_part_no = ""
                End Try

                Dim curr_condition_part_type_id As String
                Try
                    ' Read as a String and later handed to cmbCondition_part_type.SelectedItem as
                    ' that String, unlike the Integer codes that the other combos receive.
                    curr_condition_part_type_id = gvLines.GetRowCellValue(selectedRows(0), "condition_part_type_id")
                Catch ex As Exception
                    curr_condition_part_type_id = ""
                End Try

                '-----input_scan_directory
                Dim input_scan_directory As String
                Try
                    input_scan_directory = gvLines.GetRowCellValue(selectedRows(0), "input_scan_directory")
                Catch ex As Exception
                    input_scan_directory = ""
                End Try

                Dim use_multi_condition As Boolean
                Try
                    ' This flag only sets cbxUse_multi_condition. The fetch at the end depends on
                    ' intMulti_condition_record_link alone, so a line with the flag off but a
                    ' positive link still gets its lists ticked.
                    use_multi_condition = gvLines.GetRowCellValue(selectedRows(0), "use_multi_condition")
                Catch ex As Exception
                    use_multi_condition = False
                End Try

                Try
                    ' Class-level field used by the multi-condition fetch near the end. -1 on
                    ' failure makes that fetch skip.
                    intMulti_condition_record_link = gvLines.GetRowCellValue(selectedRows(0), "multi_condition_record_link")
                Catch ex As Exception
                    intMulti_condition_record_link = -1
                End Try

                Dim output_directory_correct As String
                Try
                    output_directory_correct = gvLines.GetRowCellValue(selectedRows(0), "output_directory_correct")
                Catch ex As Exception

                End Try

                Dim output_directory_wrong As String
                Try
                    output_directory_wrong = gvLines.GetRowCellValue(selectedRows(0), "output_directory_wrong")
                Catch ex As Exception

                End Try


                '-----file_pattern
                Dim file_pattern As String
                Try
                    file_pattern = gvLines.GetRowCellValue(selectedRows(0), "file_pattern")
                Catch ex As Exception
                    file_pattern = ""
                End Try

                '-----update_pdf
                Dim update_pdf As Boolean
                Try
                    update_pdf = gvLines.GetRowCellValue(selectedRows(0), "update_pdf")
                Catch ex As Exception
                    update_pdf = False
                End Try

                '-----use_output_data_from_row
                Dim use_output_data_from_row As Boolean
                Try
                    use_output_data_from_row = gvLines.GetRowCellValue(selectedRows(0), "use_output_data_from_row")
                Catch ex As Exception
                    use_output_data_from_row = False
                End Try

                '----- output_on_yes_email_address
                Dim output_on_yes_email_address As String
                Try
                    ' The yes and no outputs mirror each other. Each side has an email address,
                    ' header, text, operator message, output folder, finish flag, action list,
                    ' activity to create and quantity, all read here and written to matching
                    ' controls later.
                    output_on_yes_email_address = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_email_address")
                Catch ex As Exception
                    output_on_yes_email_address = ""
                End Try

                '----- output_on_yes_email_header
                Dim output_on_yes_email_header As String
                Try
                    output_on_yes_email_header = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_email_header")
                Catch ex As Exception
                    output_on_yes_email_header = ""
                End Try

                '----- output_on_yes_email_text-----
                Dim output_on_yes_email_text As String
                Try
                    ' Kept with its stored line breaks for now. The CRLF widening is applied only
                    ' when the text is written to its box.
                    output_on_yes_email_text = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_email_text")
                Catch ex As Exception
                    output_on_yes_email_text = ""
                End Try

                Dim output_on_yes_operator_message As String
                Try
                    output_on_yes_operator_message = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_operator_message")
                Catch ex As Exception
                    output_on_yes_operator_message = ""
                End Try


                Dim output_on_yes_finish_activity As Boolean
                Try
                    output_on_yes_finish_activity = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_finish_activity")
                Catch ex As Exception
                    output_on_yes_finish_activity = False
                End Try

                '----- output_on_yes_output_folder
                Dim output_on_yes_output_folder As String
                Try
                    output_on_yes_output_folder = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_output_folder")
                Catch ex As Exception
                    output_on_yes_output_folder = ""
                End Try

                Dim output_on_no_output_folder As String
                Try
                    output_on_no_output_folder = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_output_folder")
                Catch ex As Exception
                    output_on_no_output_folder = ""
                End Try

                '----- output_on_no_email_address
                Dim output_on_no_email_address As String
                Try
                    output_on_no_email_address = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_email_address")
                Catch ex As Exception
                    output_on_no_email_address = ""
                End Try

                '----- output_on_no_email_header
                Dim output_on_no_email_header As String
                Try
                    output_on_no_email_header = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_email_header")
                Catch ex As Exception
                    output_on_no_email_header = ""
                End Try

                '----- output_on_no_email_text-----
                Dim output_on_no_email_text As String
                Try
                    output_on_no_email_text = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_email_text")
                Catch ex As Exception
                    output_on_no_email_text = ""
                End Try

                Dim output_on_no_operator_message As String
                Try
                    output_on_no_operator_message = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_operator_message")
                Catch ex As Exception
                    output_on_no_operator_message = ""
                End Try

                Dim output_on_no_finish_activity As Boolean
                Try
                    output_on_no_finish_activity = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_finish_activity")
                Catch ex As Exception
                    output_on_no_finish_activity = False
                End Try


                Dim bool_ignore_limit_color As Boolean
                Try
                    bool_ignore_limit_color = gvLines.GetRowCellValue(selectedRows(0), "ignore_limit_color")
                Catch ex As Exception
                    bool_ignore_limit_color = False
                End Try

                Dim currOutput_on_no_action_list As Integer
                Try
                    ' DBNull and an unconvertible value both fall back to -1 here, so in either
                    ' case cbeOutput_on_no_action_list receives -1 as its SelectedItem.
                    currOutput_on_no_action_list = gvLines.GetRowCellValue(selectedRows(0), "output_on_no_action_list")
                Catch ex As Exception
                    currOutput_on_no_action_list = -1
                End Try

                Dim currOutput_on_yes_action_list As Integer
                Try
                    currOutput_on_yes_action_list = gvLines.GetRowCellValue(selectedRows(0), "output_on_yes_action_list")
                Catch ex As Exception
                    currOutput_on_yes_action_list = -1
                End Try


                Dim currActivity_to_create_yes As Integer
                Try
                    currActivity_to_create_yes = gvLines.GetRowCellValue(selectedRows(0), "activity_to_create_yes")
                Catch ex As Exception
                    currActivity_to_create_yes = -1
                End Try

                Dim currActivity_to_create_no As Integer
                Try
                    currActivity_to_create_no = gvLines.GetRowCellValue(selectedRows(0), "activity_to_create_no")
                Catch ex As Exception
                    currActivity_to_create_no = -1
                End Try


                ' Quantities default to 1, not 0, when the column cannot be converted.
                Dim currqty_to_create_yes As Integer
                Try
                    ' A stored 0 is kept as 0. Only a failed conversion gives 1, so a row storing
                    ' 0 still shows 0 in the spin edit.
                    currqty_to_create_yes = gvLines.GetRowCellValue(selectedRows(0), "qty_to_create_yes")
                Catch ex As Exception
                    currqty_to_create_yes = 1
                End Try

                Dim currqty_to_create_no As Integer
                Try
                    currqty_to_create_no = gvLines.GetRowCellValue(selectedRows(0), "qty_to_create_no")
                Catch ex As Exception
                    currqty_to_create_no = 1
                End Try


                '-----condition_op_number
                Dim condition_op_number As String
                Try
                    ' Read as text, so a value stored as text, such as 0010, keeps its leading
                    ' zeros in tbxCondition_op_number.
                    condition_op_number = gvLines.GetRowCellValue(selectedRows(0), "condition_op_number")
                Catch ex As Exception
                    condition_op_number = ""
                End Try

                '-----use_frequency
                Dim use_frequency As Boolean
                Try
                    ' The frequency and its offset are read whatever use_frequency holds. A row
                    ' with the flag off still loads its stored numbers.
                    use_frequency = gvLines.GetRowCellValue(selectedRows(0), "use_frequency")
                Catch ex As Exception
                    use_frequency = False
                End Try

                '-----frequency
                Dim frequency As Integer
                ' Frequency defaults to 1 and its offset to 0 when DBNull. A non-numeric value
                ' here throws to the outer handler instead of falling back.
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "frequency")) Then
                    ' A stored 0 or negative frequency loads as stored. Only DBNull becomes 1.
                    frequency = gvLines.GetRowCellValue(selectedRows(0), "frequency")
                Else
                    frequency = 1
                End If

                '-----frequency_offset
                Dim frequency_offset As Integer
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "frequency_offset")) Then
                    frequency_offset = gvLines.GetRowCellValue(selectedRows(0), "frequency_offset")
                Else
                    frequency_offset = 0
                End If

                '-----sql_query
                Dim sql_query As Integer
                ' sql_query and list use -1 for none, matching the other record links.
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "sql_query")) Then
                    sql_query = gvLines.GetRowCellValue(selectedRows(0), "sql_query")
                Else
                    sql_query = -1
                End If

                '-----list
                Dim list As Integer
                If Not IsDBNull(gvLines.GetRowCellValue(selectedRows(0), "list")) Then
                    list = gvLines.GetRowCellValue(selectedRows(0), "list")
                Else
                    list = -1
                End If

                '-----update_pallet_flag
                Dim update_pallet_flag As Boolean
                Try
                    ' The pallet flag field is read and shown even when this flag is False, so a
                    ' disabled flag can still display a field name.
                    update_pallet_flag = gvLines.GetRowCellValue(selectedRows(0), "update_pallet_flag")
                Catch ex As Exception
                    update_pallet_flag = False
                End Try

                '-----update_pallet_flag_field
                Dim update_pallet_flag_field As String
                Try
                    update_pallet_flag_field = gvLines.GetRowCellValue(selectedRows(0), "update_pallet_flag_field")
                Catch ex As Exception
                    update_pallet_flag_field = ""
                End Try


                ' Each parts limit selector falls back to -1 when its column cannot be converted.
                Dim parts_upper_reasonable_limit As Integer
                Try
                    ' Each of the five limits has a parts selector read here and a text limit read
                    ' earlier. Both are loaded, and neither overrides the other in this method.
                    parts_upper_reasonable_limit = gvLines.GetRowCellValue(selectedRows(0), "parts_upper_reasonable_limit")
                Catch ex As Exception
                    parts_upper_reasonable_limit = -1
                End Try

                Dim parts_upper_limit As Integer
                Try
                    parts_upper_limit = gvLines.GetRowCellValue(selectedRows(0), "parts_upper_limit")
                Catch ex As Exception
                    parts_upper_limit = -1
                End Try

                Dim parts_nominal_limit As Integer
                Try
                    parts_nominal_limit = gvLines.GetRowCellValue(selectedRows(0), "parts_nominal_limit")
                Catch ex As Exception
                    parts_nominal_limit = -1
                End Try

                Dim parts_lower_limit As Integer
                Try
                    parts_lower_limit = gvLines.GetRowCellValue(selectedRows(0), "parts_lower_limit")
                Catch ex As Exception
                    parts_lower_limit = -1
                End Try

                Dim parts_lower_reasonable_limit As Integer
                Try
                    parts_lower_reasonable_limit = gvLines.GetRowCellValue(selectedRows(0), "parts_lower_reasonable_limit")
                Catch ex As Exception
                    parts_lower_reasonable_limit = -1
                End Try

                Dim condition_from_part_info As Integer
                Try
                    ' The selector and condition_from_part_info_value are read separately, so the
                    ' value box can show text while the selector stays at -1.
                    condition_from_part_info = gvLines.GetRowCellValue(selectedRows(0), "condition_from_part_info")
                Catch ex As Exception
                    condition_from_part_info = -1
                End Try

                '-----condition_from_part_info_value
                Dim condition_from_part_info_value As String
                Try
                    condition_from_part_info_value = gvLines.GetRowCellValue(selectedRows(0), "condition_from_part_info_value")
                Catch ex As Exception
                    condition_from_part_info_value = ""
                End Try

                '-----lock_after_standard_value
                Dim lock_after_standard_value As Boolean
                Try
                    lock_after_standard_value = gvLines.GetRowCellValue(selectedRows(0), "lock_after_standard_value")
                Catch ex As Exception
                    lock_after_standard_value = False
                End Try

                '-----part_unique
                Dim part_unique As Boolean
                Try
                    part_unique = gvLines.GetRowCellValue(selectedRows(0), "part_unique")
                Catch ex As Exception
                    part_unique = False
                End Try


                '----- use_reasonable_limit_as_deviation
                Try
                    ' Assigned straight to the check box inside the Try, so a DBNull value ends up
                    ' unchecked through the catch.
                    cbxUse_reasonable_limit_as_deviation.Checked = gvLines.GetRowCellValue(selectedRows(0), "use_reasonable_limit_as_deviation")
                Catch ex As Exception
                    cbxUse_reasonable_limit_as_deviation.Checked = False
                End Try

                Dim intMeasurement_method As Integer
                Try
                    ' -1 when missing or unconvertible. It is held in this local until the last
                    ' assignment of the load, after the condition fetch.
                    intMeasurement_method = gvLines.GetRowCellValue(selectedRows(0), "measurement_method")
                Catch ex As Exception
                    intMeasurement_method = -1
                End Try

                ' The controls are filled only after all values above have been read. A conversion
                ' failure in one of the IsDBNull-checked reads therefore leaves all of these
                ' controls unchanged.
                chkSkip_create_on_activity_create.CheckState = IIf(currSkip_create_on_activity_create = True, CheckState.Checked, CheckState.Unchecked)
                ' Each text box here receives the string read above, "" for a missing column, so
                ' every box assigned in this block is overwritten with this line's value.
                txtDrawingnumber.Text = currDrawing_number
                txtMeasureposition.Text = currMeasure_position
                chkPart_unique.Checked = part_unique
                cbeOutput_on_no_action_list.SelectedItem = currOutput_on_no_action_list
                cbeOutput_on_yes_action_list.SelectedItem = currOutput_on_yes_action_list
                cmbSql_queries.SelectedItem = sql_query
                cmbList.SelectedItem = list
                cmbActivity_to_create_yes.SelectedItem = currActivity_to_create_yes
                cmbActivity_to_create_no.SelectedItem = currActivity_to_create_no
                ' The Integer quantity is widened to the spin edit's Decimal Value without loss,
                ' so a fallback of 1 shows as 1.
                seQuantity_to_create_yes.Value = currqty_to_create_yes
                seQuantity_to_create_no.Value = currqty_to_create_no
                cbxLock_after_standard_value.Checked = lock_after_standard_value
                cbxShow_pdf.Checked = show_pdf
                cbxForce_comment.Checked = force_comment_at_unreasonable_value
                cbxEnable_outside_limit.Checked = enable_outside_limit
                cbxLock_if_out_of_value.Checked = lock_if_out_of_value
                cbxAllow_user_input.Checked = allow_user_input
                tbxDeviation_text.Text = currDeviation_text
                tbxLower_limit.Text = currLower_limit
                tbxLower_reasonable_limit.Text = currLower_reasonable_limit
                tbxNominal_value.Text = currNominal_value
                tbxNote.Text = currNote
                tbxQuery.Text = currQuery
                tbxRow_number.Text = currRow_number
                tbxUpper_limit.Text = currUpper_limit
                tbxUpper_reasonable_limit.Text = currUpper_reasonable_limit
                tbxValue_unit.Text = currValue_unit
                ' The Integer codes go straight to SelectedItem with the sentinels chosen above: 0
                ' for value calculation, input type and standard value type, and -1 for verify
                ' with, both row links and both process value group links.
                cbxValue_calculation.SelectedItem = intValue_calculation
                cbxInput_type.SelectedItem = currInput_type
                cbxVerify_with.SelectedItem = intVerify_with
                pdf_Picker.SelectedId = intDocument_record_no
                cbxStandard_value_type.SelectedItem = intStandard_value_type
                cbxRow_1.SelectedItem = intRow_1
                cbxRow_2.SelectedItem = intRow_2
                cbxProcess_value_group.SelectedItem = int_process_value_group
                cbxLimits_process_value_group.SelectedItem = int_limits_process_value_group
                cbxUse_conditions.Checked = bool_use_conditions
                cmbCondition_machine_id.EditValue = curr_condition_machine_id
                ' An empty machine id is shown as the translated Tl(570) text inside angle
                ' brackets. This replaces the value set on the line above.
                If curr_condition_machine_id = "" Then
                    cmbCondition_machine_id.EditValue = "<" & tlFensavo.Tl(570) & ">"
                Else
                    cmbCondition_machine_id.EditValue = curr_condition_machine_id
                End If
                cmbCondition_part_no.Text = curr_condition_part_no
                cmbCondition_part_type.SelectedItem = curr_condition_part_type_id
                cmbCondition_tool_id.Text = curr_condition_tool_id
                tbxScan_directory.Text = input_scan_directory
                cbxUse_multi_condition.Checked = use_multi_condition
                tbxFile_pattern.Text = file_pattern
                cbxUpdate_pdf.Checked = update_pdf
                beOutput_on_yes_output_folder.Text = output_on_yes_output_folder
                tbxOutput_on_yes_email_address.Text = output_on_yes_email_address
                tbxOutput_on_yes_email_header.Text = output_on_yes_email_header
                ' Bare LF breaks are widened to CRLF so the text box shows them as separate lines.
                ' Text that already holds CRLF gets an extra CR: "a" & CrLf & "b" becomes "a" & Cr
                ' & CrLf & "b".
                tbxOutput_on_yes_email_message.Text = output_on_yes_email_text.Replace(ControlChars.Lf, ControlChars.CrLf)
                ' Operator messages are copied without the LF to CRLF widening applied to the
                ' email texts.
                tbxOutput_on_yes_operator_message.Text = output_on_yes_operator_message
                beOutput_on_no_output_folder.Text = output_on_no_output_folder
                tbxOutput_on_no_email_address.Text = output_on_no_email_address
                tbxOutput_on_no_email_header.Text = output_on_no_email_header
                ' Same LF to CRLF widening as the yes message, with the same effect on text that
                ' already contains CRLF.
                tbxOutput_on_no_email_message.Text = output_on_no_email_text.Replace(ControlChars.Lf, ControlChars.CrLf)
                tbxOutput_on_no_operator_message.Text = output_on_no_operator_message
                cbxUse_output_data_from_row.Checked = use_output_data_from_row
                cbxOutput_on_no_finish_activity.Checked = output_on_no_finish_activity
                cbxOutput_on_yes_finish_activity.Checked = output_on_yes_finish_activity
                cbxIgnore_limit_color.Checked = bool_ignore_limit_color
                tbxCondition_op_number.Text = condition_op_number
                cbxUse_frequency.Checked = use_frequency
                seFrequency.Value = frequency
                seFrequency_offset.Value = frequency_offset
                ceUpdate_pallet_flag.Checked = update_pallet_flag
                cbeUpdate_pallet_flag_field.SelectedItem = update_pallet_flag_field
                cbeParts_upper_reasonable_limit.SelectedItem = parts_upper_reasonable_limit
                cbeParts_upper_limit.SelectedItem = parts_upper_limit
                cbeParts_nominal_limit.SelectedItem = parts_nominal_limit
                cbeParts_lower_limit.SelectedItem = parts_lower_limit
                cbeParts_lower_reasonable_limit.SelectedItem = parts_lower_reasonable_limit
                cbeCondition_from_part_info.SelectedItem = condition_from_part_info
                teCondition_from_part_info.Text = condition_from_part_info_value

                ' Read after the main control block, so a failure here still leaves the other
                ' fields loaded. A DBNull filter shows as an empty box.
                Dim material_filter As String = ""
                Try
                    material_filter = gvLines.GetRowCellValue(selectedRows(0), "material_filter")
                Catch ex As Exception
                    material_filter = ""
                End Try

                Dim material_filter_use_regex As Boolean = False
                Try
                    ' The flag only ticks cbMaterialFilterUseRegex. The filter text is loaded as
                    ' stored and not checked as a pattern here.
                    material_filter_use_regex = gvLines.GetRowCellValue(selectedRows(0), "material_filter_use_regex")
                Catch ex As Exception
                    material_filter_use_regex = False
                End Try

                ' Both reads above always yield a value, so these two controls are set whenever
                ' this point is reached.
                txtMaterialFilter.Text = material_filter
                cbMaterialFilterUseRegex.Checked = material_filter_use_regex


                ' Both 0 and -1 skip the fetch. A line without a linked multi-condition therefore
                ' keeps whatever ticks the multi-condition lists had before this block.
                If intMulti_condition_record_link > 0 Then
                    Try
                        Dim ds As DataSet
                        ' The multi-condition link read from the row is passed along with
                        ' StrCompany_id and StrCompany_key. Only the first table of the returned
                        ' DataSet is used below.
                        ds = objws.fensavo_get_condition(StrCompany_id, StrCompany_key, intMulti_condition_record_link)

                        ' The lists are cleared only once a valid dataset is back. A failed or
                        ' empty fetch leaves the earlier ticks in place rather than clearing them.
                        If ds_is_valid(ds) Then
                            ' All four lists are unticked before any row is applied. Example: if
                            ' machine A was ticked for the previous line and the rows name only
                            ' machine B, just B ends up ticked.
                            For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_machines.Properties.Items
                                ci.CheckState = CheckState.Unchecked
                            Next
                            For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_no.Properties.Items
                                ci.CheckState = CheckState.Unchecked
                            Next
                            For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_type.Properties.Items
                                ci.CheckState = CheckState.Unchecked
                            Next
                            For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_tool_id.Properties.Items
                                ci.CheckState = CheckState.Unchecked
                            Next

                            ' Each row ticks matching items in one list, chosen by its tag.
                            ' Several rows with the same tag tick several items, and rows with any
                            ' other tag are ignored.
                            For Each dr As DataRow In ds.Tables(0).Rows
                                ' IIf evaluates both arguments. That is harmless here because
                                ' reading a DBNull field returns DBNull without throwing, and only
                                ' the chosen result is converted to String.
                                Dim curr_tag As String = IIf(IsDBNull(dr("tag")), "", dr("tag"))
                                ' value_1 is the only value column used. A DBNull value_1 is
                                ' compared as "", so it ticks items whose value is empty or
                                ' Nothing, since VB string equality treats Nothing as "".
                                Dim curr_value_1 As String = IIf(IsDBNull(dr("value_1")), "", dr("value_1"))

                                ' A DBNull tag becomes "" and matches no case, so that row is
                                ' skipped.
                                Select Case curr_tag
                                    Case "machine_id"
                                        ' Every item in the list is compared, so each item sharing
                                        ' the row's value is ticked, not just the first.
                                        For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_machines.Properties.Items
                                            ' The cast requires every item in this list to hold a
                                            ' TextToValue. Any other item type throws, the catch
                                            ' below logs it, and the remaining condition rows are
                                            ' not ticked.
                                            If CType(ci.Value, TextToValue).value = curr_value_1 Then
                                                ' Items are set to Checked only inside this row
                                                ' loop. Rows can add ticks but never remove one, and
                                                ' the clearing above is the only reset.
                                                ci.CheckState = CheckState.Checked
                                            End If
                                        Next
                                    Case "part_no"
                                        For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_no.Properties.Items
                                            If CType(ci.Value, TextToValue).value = curr_value_1 Then
                                                ci.CheckState = CheckState.Checked
                                            End If
                                        Next
                                    Case "part_type_id"
                                        For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_type.Properties.Items
                                            ' Part types use the same match as machines: the
                                            ' item's TextToValue value compared as text with
                                            ' value_1.
                                            If CType(ci.Value, TextToValue).value = curr_value_1 Then
                                                ci.CheckState = CheckState.Checked
                                            End If
                                        Next
                                    Case "tool_id"
                                        For Each ci As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_tool_id.Properties.Items
                                            ' The tool list follows the same rule. A tool id that
                                            ' matches no item ticks nothing and raises no error.
                                            If CType(ci.Value, TextToValue).value = curr_value_1 Then
                                                ci.CheckState = CheckState.Checked
                                            End If
                                        Next
                                End Select
                            Next
                        End If

                    Catch ex As Exception
                        ' Logged and swallowed here so the measurement method below is still
                        ' loaded when the condition fetch or the ticking fails.
                        logg("Exception in ucInternal_activity_checklist_admin - loading_conditions, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try
                End If

                ' Placed after the condition block so it runs whether or not the fetch succeeded.
                cbeMeasurement_method.SelectedItem = intMeasurement_method
            Else
                ' Nothing is loaded; the user only sees the warning.
                MsgBox(tlFensavo.Tl(4927) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506))
            End If
        Catch ex As Exception
            ' Only logged, so the user sees no message. Fields filled before the failure keep
            ' their new values.
            logg("Exception in ucInternal_activity_checklist_admin - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
