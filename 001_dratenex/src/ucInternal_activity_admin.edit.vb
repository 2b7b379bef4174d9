' Fills the activity editor from the one row currently selected in the gvActivities grid. One
' click handler drives it. It first checks that exactly one row is selected, then reads each
' activity column, putting a fixed default in place of any database null, and pushes each value
' into the matching text box, check box, combo or spin editor. The row's record_no goes into the
' class-level Record_no rather than a local, so it stays available to other members after the
' handler returns. Any exception stops the loading part-way and is only logged through logg.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports dratenex.modLocalize
Imports dratenex.modShared
Imports dorvario
Imports eltevik
Imports DevExpress.Printing.ExportHelpers
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet.Model
Imports Microsoft.Office.Interop
Imports Newtonsoft.Json

Partial Public Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

#Region "Edit"

    ''' <summary>
    ''' Runs on each click of btnEdit and returns nothing; its whole effect is the control state it
    ''' leaves behind plus Record_no. Most fields are read into locals first and then assigned to
    ''' their controls. The create-trigger, message-group, multiple-order and later fields are read
    ''' and assigned afterwards in their own groups. Because every step is inside the Try, a failure
    ''' at any point leaves the earlier controls already refreshed and the later ones still showing
    ''' whatever they held before.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' Exactly one selected row is required. With none selected, the Else branch shows a
            ' message and neither the controls nor Record_no is touched. The guard also keeps
            ' selectedrows(0) below from indexing an empty array.
            If gvActivities.SelectedRowsCount = 1 Then
                Dim selectedrows As Integer() = gvActivities.GetSelectedRows()
                Dim rownumber As Integer = selectedrows(0)        'only one row can be selected in grid because multiselect is false

                ' A null record_no becomes -1, so a row without a key still loads into the editor
                ' but leaves -1 in Record_no.
                Record_no = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "record_no")), -1, gvActivities.GetRowCellValue(rownumber, "record_no"))
                ' Each field uses the same pattern: IIf tests IsDBNull and supplies a default,
                ' otherwise the cell value is used. IIf is an ordinary function, so both arguments
                ' are evaluated and the cell is read twice either way. The Object it returns is
                ' converted to the declared variable type on assignment, so a non-null value that
                ' cannot convert raises an exception that ends in the Catch.
                Dim description As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "description")), "", gvActivities.GetRowCellValue(rownumber, "description"))
                ' Scope columns default to the literal ALL when null; machine_id's ALL is tested
                ' further down and shown differently, while department, zone and category pass ALL
                ' straight to their combos.
                Dim machine_id As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "machine_id")), "ALL", gvActivities.GetRowCellValue(rownumber, "machine_id"))
                Dim part_no As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "part_no")), "", gvActivities.GetRowCellValue(rownumber, "part_no"))
                Dim op_no As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "op_no")), "", gvActivities.GetRowCellValue(rownumber, "op_no"))
                Dim duration As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "duration")), "", gvActivities.GetRowCellValue(rownumber, "duration"))
                ' Boolean flags default to False, so a null in the row shows as an unticked box.
                Dim active As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "active")), False, gvActivities.GetRowCellValue(rownumber, "active"))
                ' Integer ids default to -1 when null, and that same -1 is later passed as
                ' SelectedItem, so the combo's own item list decides what a missing id shows as.
                Dim action_type_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "action_type_id")), -1, gvActivities.GetRowCellValue(rownumber, "action_type_id"))
                Dim schema_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "schema_id")), -1, gvActivities.GetRowCellValue(rownumber, "schema_id"))
                Dim checklist_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "checklist_id")), -1, gvActivities.GetRowCellValue(rownumber, "checklist_id"))
                Dim rules As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "rules")), "", gvActivities.GetRowCellValue(rownumber, "rules"))
                Dim pre_create As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "pre_create")), "", gvActivities.GetRowCellValue(rownumber, "pre_create"))
                Dim start_manually As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "start_manually")), False, gvActivities.GetRowCellValue(rownumber, "start_manually"))
                Dim department As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "department")), "ALL", gvActivities.GetRowCellValue(rownumber, "department"))
                Dim zone As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "zone")), "ALL", gvActivities.GetRowCellValue(rownumber, "zone"))
                Dim category As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "category")), "ALL", gvActivities.GetRowCellValue(rownumber, "category"))
                Dim tool_id As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "tool_id")), "", gvActivities.GetRowCellValue(rownumber, "tool_id"))
                ' A null authentication mode is shown as NO_SIGNATURE rather than left blank.
                Dim authentication_mode As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "authentication_mode")), "NO_SIGNATURE", gvActivities.GetRowCellValue(rownumber, "authentication_mode"))
                Dim special_function_number As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "special_function_number")), -1, gvActivities.GetRowCellValue(rownumber, "special_function_number"))
                Dim part_type_id As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "part_type_id")), "", gvActivities.GetRowCellValue(rownumber, "part_type_id"))
                Dim alarm_period As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "alarm_period")), "", gvActivities.GetRowCellValue(rownumber, "alarm_period"))
                ' duration_type uses 0, not -1, as its null default.
                Dim duration_type As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "duration_type")), 0, gvActivities.GetRowCellValue(rownumber, "duration_type"))

                Dim output_on_ok_create_activity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_create_activity")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_ok_create_activity"))
                ' The create-after delays are Double with -1 as the null marker; the sign test
                ' further down turns that marker into an empty text box.
                Dim output_on_ok_create_after As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_create_after")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_ok_create_after"))
                Dim output_on_ok_enter_time As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_enter_time")), False, gvActivities.GetRowCellValue(rownumber, "output_on_ok_enter_time"))
                ' The mail address, title and message fields for each outcome default to an empty
                ' string, so their text boxes are cleared instead of keeping the previous row's
                ' text.
                Dim output_on_ok_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_address")), "", gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_address"))
                Dim output_on_ok_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_title")), "", gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_title"))
                Dim output_on_ok_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_message")), "", gvActivities.GetRowCellValue(rownumber, "output_on_ok_mail_message"))

                Dim output_on_deviation_create_activity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_create_activity")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_deviation_create_activity"))
                Dim output_on_deviation_create_after As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_create_after")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_deviation_create_after"))
                Dim output_on_deviation_enter_time As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_enter_time")), False, gvActivities.GetRowCellValue(rownumber, "output_on_deviation_enter_time"))
                Dim output_on_deviation_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_address")), "", gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_address"))
                Dim output_on_deviation_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_title")), "", gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_title"))
                Dim output_on_deviation_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_message")), "", gvActivities.GetRowCellValue(rownumber, "output_on_deviation_mail_message"))

                Dim output_on_cancelled_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_address")), "", gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_address"))
                Dim output_on_cancelled_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_title")), "", gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_title"))
                Dim output_on_cancelled_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_message")), "", gvActivities.GetRowCellValue(rownumber, "output_on_cancelled_mail_message"))

                Dim input_group_record_link As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "input_group_record_link")), -1, gvActivities.GetRowCellValue(rownumber, "input_group_record_link"))

                Dim extra_info_1_type As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "extra_info_1_type")), -1, gvActivities.GetRowCellValue(rownumber, "extra_info_1_type"))

                ' These columns are read through GetDataRow(rownumber).Item, straight from the
                ' underlying DataRow, instead of through GetRowCellValue. Each call fetches the
                ' row again, and the IIf pattern still evaluates both lookups.
                Dim output_on_ok_action_list As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_ok_action_list")), -1, gvActivities.GetDataRow(rownumber).Item("output_on_ok_action_list"))
                Dim output_on_deviation_action_list As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_deviation_action_list")), -1, gvActivities.GetDataRow(rownumber).Item("output_on_deviation_action_list"))
                Dim output_on_cancelled_action_list As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_cancelled_action_list")), -1, gvActivities.GetDataRow(rownumber).Item("output_on_cancelled_action_list"))

                Dim process_values As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("process_values")), -1, gvActivities.GetDataRow(rownumber).Item("process_values"))
                Dim set_if_value_is As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("set_if_value_is")), "", gvActivities.GetDataRow(rownumber).Item("set_if_value_is"))
                Dim set_to_value As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("set_to_value")), "", gvActivities.GetDataRow(rownumber).Item("set_to_value"))
                ' delay_after_create falls back to 60 when null, the same figure forced below when
                ' process_values is -1.
                Dim delay_after_create As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("delay_after_create")), 60, gvActivities.GetDataRow(rownumber).Item("delay_after_create"))

                Dim create_later As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "create_later")), "", gvActivities.GetRowCellValue(rownumber, "create_later"))


                Dim condition As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "condition")), -1, gvActivities.GetRowCellValue(rownumber, "condition"))

                ' Quantities to create default to 1, not -1 or 0, so a null still loads as 1 in
                ' the spin editors.
                Dim output_quantity_to_create_on_ok As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_quantity_to_create_on_ok")), 1, gvActivities.GetRowCellValue(rownumber, "output_quantity_to_create_on_ok"))
                Dim output_quantity_to_create_on_deviation As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_quantity_to_create_on_deviation")), 1, gvActivities.GetRowCellValue(rownumber, "output_quantity_to_create_on_deviation"))

                Dim block_pallet_flag As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "block_pallet_flag")), False, gvActivities.GetRowCellValue(rownumber, "block_pallet_flag"))
                Dim suppress_warning_inactive_tool As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "suppress_warning_inactive_tool")), False, gvActivities.GetRowCellValue(rownumber, "suppress_warning_inactive_tool"))
                Dim suppress_warning_inactive_part As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "suppress_warning_inactive_part")), False, gvActivities.GetRowCellValue(rownumber, "suppress_warning_inactive_part"))
                Dim unique_activity As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "unique_activity")), False, gvActivities.GetRowCellValue(rownumber, "unique_activity"))
                Dim include_questions_with_deviations As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "include_questions_with_deviations")), False, gvActivities.GetRowCellValue(rownumber, "include_questions_with_deviations"))
                Dim use_multiple_checklists As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "use_multiple_checklists")), False, gvActivities.GetRowCellValue(rownumber, "use_multiple_checklists"))

                ' The Boolean is mapped to a CheckState by hand: True gives Checked, False gives
                ' Unchecked, and Indeterminate is never produced.
                cbUnique.CheckState = IIf(unique_activity = True, CheckState.Checked, CheckState.Unchecked)
                chkIncludeQuestionsWithDeviations.CheckState = IIf(include_questions_with_deviations = True, CheckState.Checked, CheckState.Unchecked)

                ' Text values are copied straight into their editors; empty strings from null
                ' cells clear them.
                tbxDescription.Text = description
                cbxPart_no.EditValue = part_no
                cbxOp_no.Text = op_no
                tbxDuration.Text = duration
                tbxPre_create.Text = pre_create
                tbxAlarm_period.Text = alarm_period
                cbxPart_type.Text = part_type_id
                cxActive.Checked = active
                cxStart_manually.Checked = start_manually

                ' The stored ALL is not shown as-is. In that case the result of tlFensavo.Tl(570)
                ' goes into cbxMachines, and any other machine id goes in unchanged.
                If machine_id = "ALL" Then
                    cbxMachines.EditValue = tlFensavo.Tl(570)  'all
                Else
                    cbxMachines.EditValue = machine_id
                End If

                ' Combo selections are set from the typed values read above, for example
                ' action_type_id as an Integer and rules as a String, including the -1 or empty
                ' defaults.
                cbxType.SelectedItem = action_type_id
                cbxSchedule.SelectedItem = schema_id
                cbxRules.SelectedItem = rules
                cbxChecklists.EditValue = checklist_id
                cbxDepartment.SelectedItem = department
                cbxZone.SelectedItem = zone
                cbxCategory.SelectedItem = category
                cbxTool_id.EditValue = tool_id
                cbxAuthentication_mode.SelectedItem = authentication_mode
                cbxSpecial_function.SelectedItem = special_function_number
                cbxDuration_type.SelectedItem = duration_type

                cmbOutput_on_ok_create_activity.SelectedItem = output_on_ok_create_activity
                ' A delay is displayed only when it is zero or positive. Example: a null cell
                ' becomes -1 and the box is emptied; a stored 0 passes the test and is formatted
                ' by DoubleToString, as is a stored 1.5. The deviation and create blocks repeat
                ' this test.
                If output_on_ok_create_after >= 0 Then
                    tbxOutput_on_ok_create_after.Text = DoubleToString(output_on_ok_create_after)
                Else
                    tbxOutput_on_ok_create_after.Text = ""
                End If

                cbxOutput_on_ok_enter_time.Checked = output_on_ok_enter_time
                tbxOutput_on_ok_mail_address.Text = output_on_ok_mail_address
                tbxOutput_on_ok_mail_title.Text = output_on_ok_mail_title
                ' Each line feed in the stored message becomes a carriage return plus line feed
                ' pair, so a message saved as line one, LF, line two appears on two lines in the
                ' multi-line box. The deviation, cancelled and create messages get the same
                ' conversion.
                tbxOutput_on_ok_mail_message.Text = output_on_ok_mail_message.Replace(vbLf, vbCrLf)

                cmbOutput_on_deviation_create_activity.SelectedItem = output_on_deviation_create_activity
                If output_on_deviation_create_after >= 0 Then
                    tbxOutput_on_deviation_create_after.Text = DoubleToString(output_on_deviation_create_after)
                Else
                    tbxOutput_on_deviation_create_after.Text = ""
                End If

                cbxOutput_on_deviation_enter_time.Checked = output_on_deviation_enter_time
                tbxOutput_on_deviation_mail_address.Text = output_on_deviation_mail_address
                tbxOutput_on_deviation_mail_title.Text = output_on_deviation_mail_title
                tbxOutput_on_deviation_mail_message.Text = output_on_deviation_mail_message.Replace(vbLf, vbCrLf)

                tbxOutput_on_cancelled_mail_address.Text = output_on_cancelled_mail_address
                tbxOutput_on_cancelled_mail_title.Text = output_on_cancelled_mail_title
                tbxOutput_on_cancelled_mail_message.Text = output_on_cancelled_mail_message.Replace(vbLf, vbCrLf)

                ' Input group and extra-info type are selected by their Integer ids, -1 when null.
                cbxInput_group.SelectedItem = input_group_record_link

                cbeExtra_info_1.SelectedItem = extra_info_1_type

                cbxOutput_on_ok_action_list.SelectedItem = output_on_ok_action_list
                cbxOutput_on_deviation_action_list.SelectedItem = output_on_deviation_action_list
                cbxOutput_on_cancel_action_list.SelectedItem = output_on_cancelled_action_list
                cmbProcess_values.SelectedItem = process_values
                txtSet_if_value_is.Text = set_if_value_is
                txtSet_to_value.Text = set_to_value

                ' The delay editor depends on process_values, not only on its own column. Example:
                ' process_values null (so -1) with a stored delay of 300 still shows 60.
                ' Process_values 2 with a stored delay of 300 shows 300, and process_values 2 with
                ' a null delay shows the 60 default.
                If process_values = -1 Then
                    nudDelay_after_create.Value = 60
                Else
                    nudDelay_after_create.Value = delay_after_create
                End If

                ' These two flags are read and assigned in one step without a local, using the
                ' same null-to-False rule.
                ceBlock_first_piece.Checked = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("block_first_piece")), False, gvActivities.GetDataRow(rownumber).Item("block_first_piece"))
                ceOrder_bound.Checked = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("order_bound")), False, gvActivities.GetDataRow(rownumber).Item("order_bound"))

                tbxCreate_later.Text = create_later

                ' The condition value, -1 when null, selects the entry in cmbFunction.
                cmbFunction.SelectedItem = condition

                ' The spin editors receive the quantities, 1 when null.
                seQuantity_to_create_ok.Value = output_quantity_to_create_on_ok
                seQuantity_to_create_deviation.Value = output_quantity_to_create_on_deviation

                ceBlock_pallet_flag.Checked = block_pallet_flag

                'create_activity
                Dim output_on_create_create_activity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_create_activity")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_create_create_activity"))
                ' The create-trigger block repeats the ok and deviation pattern: a -1 delay
                ' marker, a False time flag, empty mail texts and a -1 action list.
                Dim output_on_create_create_after As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_create_after")), -1, gvActivities.GetRowCellValue(rownumber, "output_on_create_create_after"))
                Dim output_on_create_enter_time As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_enter_time")), False, gvActivities.GetRowCellValue(rownumber, "output_on_create_enter_time"))
                Dim output_on_create_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_address")), "", gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_address"))
                Dim output_on_create_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_title")), "", gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_title"))
                Dim output_on_create_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_message")), "", gvActivities.GetRowCellValue(rownumber, "output_on_create_mail_message"))
                Dim output_on_create_action_list As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_create_action_list")), -1, gvActivities.GetDataRow(rownumber).Item("output_on_create_action_list"))

                cmbOutput_on_create_create_activity.SelectedItem = output_on_create_create_activity
                If output_on_create_create_after >= 0 Then
                    tbxOutput_on_create_create_after.Text = DoubleToString(output_on_create_create_after)
                Else
                    tbxOutput_on_create_create_after.Text = ""
                End If

                cbxOutput_on_create_enter_time.Checked = output_on_create_enter_time
                tbxOutput_on_create_mail_address.Text = output_on_create_mail_address
                tbxOutput_on_create_mail_title.Text = output_on_create_mail_title
                tbxOutput_on_create_mail_message.Text = output_on_create_mail_message.Replace(vbLf, vbCrLf)
                cbxOutput_on_create_action_list.SelectedItem = output_on_create_action_list

                ' Message groups are strings read from the DataRow, empty when null, and each
                ' selects its entry in one of the four message-group combos by that string.
                Dim output_on_ok_message_group As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_ok_message_group")), "", gvActivities.GetDataRow(rownumber).Item("output_on_ok_message_group"))
                Dim output_on_deviation_message_group As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_deviation_message_group")), "", gvActivities.GetDataRow(rownumber).Item("output_on_deviation_message_group"))
                Dim output_on_cancel_message_group As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_cancel_message_group")), "", gvActivities.GetDataRow(rownumber).Item("output_on_cancel_message_group"))
                Dim output_on_create_message_group As String = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("output_on_create_message_group")), "", gvActivities.GetDataRow(rownumber).Item("output_on_create_message_group"))

                cmbOutput_on_ok_message_group.SelectedItem = output_on_ok_message_group
                cmbOutput_on_deviation_message_group.SelectedItem = output_on_deviation_message_group
                cmbOutput_on_cancel_message_group.SelectedItem = output_on_cancel_message_group
                cmbOutput_on_create_message_group.SelectedItem = output_on_create_message_group

                ' multiple_order_setting defaults to 0 rather than -1 when null.
                Dim multiple_order_setting As Integer = IIf(IsDBNull(gvActivities.GetDataRow(rownumber).Item("multiple_order_setting")), 0, gvActivities.GetDataRow(rownumber).Item("multiple_order_setting"))
                cmbMultiple_order_settings.SelectedItem = multiple_order_setting

                cbxSuppress_warning_inactive_tool.Checked = suppress_warning_inactive_tool
                cbxSuppress_warning_inactive_part.Checked = suppress_warning_inactive_part

                Dim show_extra_description_instead_of_pdf As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "show_extra_description_instead_of_pdf")), False, gvActivities.GetRowCellValue(rownumber, "show_extra_description_instead_of_pdf"))
                ' A null maintenance_id becomes 0, and 0 is then treated as having no id.
                Dim maintenance_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "maintenance_id")), 0, gvActivities.GetRowCellValue(rownumber, "maintenance_id"))
                chkShowExtraDescriptionInsteadOfPDF.CheckState = IIf(show_extra_description_instead_of_pdf = True, CheckState.Checked, CheckState.Unchecked)
                ' Example: 0 or null shows an empty box and 42 shows 42. IIf returns Object, so
                ' the Integer is converted to text when assigned to Text.
                txtMainenanceID.Text = IIf(maintenance_id <> 0, maintenance_id, "")

                Dim delete_if_empty_checklist As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "delete_if_empty_checklist")), False, gvActivities.GetRowCellValue(rownumber, "delete_if_empty_checklist"))
                ' Checked is a Boolean, so the CheckState result is converted: Checked (value 1)
                ' becomes True and Unchecked (value 0) becomes False, which gives the same outcome
                ' as assigning the flag directly.
                cbDelete_if_checklist_empty.Checked = IIf(delete_if_empty_checklist = True, CheckState.Checked, CheckState.Unchecked)

                Dim only_once_per_order As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(rownumber, "only_once_per_order")), False, gvActivities.GetRowCellValue(rownumber, "only_once_per_order"))
                ' Here the CheckState property is set instead, with the same True-to-Checked
                ' mapping used for cbUnique.
                cbOnly_once_per_order.CheckState = IIf(only_once_per_order = True, CheckState.Checked, CheckState.Unchecked)

                ' use_multiple_checklists was read earlier with the other flags but is applied
                ' last.
                cbxUseMultipleChecklists.Checked = use_multiple_checklists

            Else
                ' Reached when the selection count is not exactly one; nothing is loaded and
                ' Record_no keeps its previous value.
                MsgBox(tlFensavo.Tl(4927) & ".", vbExclamation, tlFensavo.Tl(506)) 'select an item from the table
            End If
        Catch ex As Exception
            ' Only the method name and message text are logged. No message box is shown and the
            ' exception does not propagate, so the user is left with an editor that was refreshed
            ' only in part or not at all.
            logg("Exception in ucInternal_activity_admin - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
