' Fills the edit fields of this control from the limit record selected in the gvLimits grid when
' the edit button is pressed. btnEdit_Click reads each column of that row into a typed local,
' putting a fixed fallback in place of NULL. It then writes those locals into text boxes, combo
' boxes, color editors and numeric up-down controls. The class field intRecord_no carries the
' edited row's record_no for the rest of the control to use, and -1 marks that no record is
' loaded. The handler only loads a row when exactly one grid row is selected.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl
    
    ''' <summary>
    ''' Copies every column of the single selected limit row into the edit controls and sets
    ''' intRecord_no. NULL columns get fixed fallbacks. Any failure is logged and shown to the
    ''' user, and intRecord_no is set back to -1.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        ' One outer Try covers both reading the row and filling the controls, so any failure in
        ' either half reaches the same handler that clears intRecord_no.
        Try
            ' Zero rows or several selected rows both go to the Else branch. For example, with
            ' three rows selected the message is shown and every edit field and intRecord_no keep
            ' their earlier values.
            If gvLimits.SelectedRowsCount = 1 Then

                ' Only the first entry of GetSelectedRows is used; the count check above ensures
                ' it is the only one.
                Dim intRowHandle As Integer = gvLimits.GetSelectedRows(0)
                ' intRecord_no is a class field, not a local, and it is set before anything else
                ' is read. If a later line throws, the outer Catch resets the field to -1 so the
                ' mix of old and new values in the edit fields is not tied to any record.
                intRecord_no = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "record_no")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "record_no"))
                ' IIf evaluates both of its branches, so each cell is read twice per line. Its
                ' result is an Object that is converted implicitly to the declared type of the
                ' local. A cell that cannot be converted, such as text in a numeric local, throws
                ' and goes to the outer Catch before any control has been written.
                Dim strDescription As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "description")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "description"))
                ' Integer link columns use -1 for NULL. Later the same -1 is assigned as the
                ' SelectedItem of the matching combo box.
                Dim intPart_type_id As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "part_type_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "part_type_record_link"))
                Dim strPart_no As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "part_no")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "part_no"))
                Dim strOp_no As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "op_no")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "op_no"))
                ' A NULL machine_id becomes the text "ALL" rather than an empty string, and that
                ' text is later selected in cbxMachine_id.
                Dim strMachine_id As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "machine_id")) = True, "ALL", gvLimits.GetRowCellValue(intRowHandle, "machine_id"))
                Dim strTool_id As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "tool_id")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "tool_id"))
                ' The process value link follows the same -1 rule as the part type link and is
                ' later selected in cbxProcess_value.
                Dim intProcess_value As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "record_link_process_value")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "record_link_process_value"))

                ' All limit values fall back to 0 for NULL. The edit field therefore looks the
                ' same for a NULL limit and for a stored limit of 0.
                Dim dblNominal_value As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "nominal_value")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "nominal_value"))
                Dim dblUpper_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "upper_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "upper_limit"))
                Dim dblLower_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "lower_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "lower_limit"))
                Dim dblUpper_reasonable_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "upper_reasonable_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "upper_reasonable_limit"))
                Dim dblLower_reasonable_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "lower_reasonable_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "lower_reasonable_limit"))

                Dim dblUpper_alarm_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "upper_alarm_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "upper_alarm_limit"))
                Dim dblLower_alarm_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "lower_alarm_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "lower_alarm_limit"))
                Dim dblCpk_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cpk_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "cpk_limit"))
                ' The group link is read here with -1 for NULL and is later selected in
                ' cbxProcess_value_group.
                Dim intProcess_value_group_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "process_value_group_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "process_value_group_record_link"))


                ' The four recurring-outside blocks (upper limit, lower limit, upper alarm, lower
                ' alarm) share one shape: qty falls back to -1, action to 0, alarm code and set
                ' values to "", and both OPC links to -1.
                Dim intrecurring_outside_upper_limit_qty As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_qty")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_qty"))
                ' Actions fall back to 0, not -1 like the quantities and links. A NULL action is
                ' then looked up as the item 0 in its combo box.
                Dim intrecurring_outside_upper_limit_action As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_action")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_action"))
                Dim strrecurring_outside_upper_limit_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_alarm_code"))
                Dim intrecurring_outside_upper_limit_opc_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_record_link"))
                Dim strrecurring_outside_upper_limit_opc_set_value As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_set_value")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_set_value"))

                ' Each block has a second OPC link and set-value pair with the suffix 1. It is
                ' read and written exactly like the first pair, into the controls ending in 1.
                Dim intrecurring_outside_upper_limit_opc_record_link1 As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_record_link1")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_record_link1"))
                Dim strrecurring_outside_upper_limit_opc_set_value1 As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_set_value1")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_limit_opc_set_value1"))

                Dim intrecurring_outside_lower_limit_qty As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_qty")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_qty"))
                Dim intrecurring_outside_lower_limit_action As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_action")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_action"))
                Dim strrecurring_outside_lower_limit_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_alarm_code"))
                Dim intrecurring_outside_lower_limit_opc_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_record_link"))
                Dim strrecurring_outside_lower_limit_opc_set_value As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_set_value")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_set_value"))
                Dim intrecurring_outside_lower_limit_opc_record_link1 As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_record_link1")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_record_link1"))
                Dim strrecurring_outside_lower_limit_opc_set_value1 As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_set_value1")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_limit_opc_set_value1"))

                Dim intrecurring_outside_upper_alarm_qty As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_qty")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_qty"))
                Dim intrecurring_outside_upper_alarm_action As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_action")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_action"))
                Dim strrecurring_outside_upper_alarm_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_alarm_code"))
                Dim intrecurring_outside_upper_alarm_opc_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_record_link"))
                Dim strrecurring_outside_upper_alarm_opc_set_value As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_set_value")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_set_value"))
                Dim intrecurring_outside_upper_alarm_opc_record_link1 As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_record_link1")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_record_link1"))
                Dim strrecurring_outside_upper_alarm_opc_set_value1 As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_set_value1")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_upper_alarm_opc_set_value1"))

                Dim intrecurring_outside_lower_alarm_qty As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_qty")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_qty"))
                Dim intrecurring_outside_lower_alarm_action As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_action")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_action"))
                Dim strrecurring_outside_lower_alarm_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_alarm_code"))
                Dim intrecurring_outside_lower_alarm_opc_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_record_link"))
                Dim strrecurring_outside_lower_alarm_opc_set_value As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_set_value")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_set_value"))
                Dim intrecurring_outside_lower_alarm_opc_record_link1 As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_record_link1")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_record_link1"))
                Dim strrecurring_outside_lower_alarm_opc_set_value1 As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_set_value1")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "recurring_outside_lower_alarm_opc_set_value1"))

                ' The queue sizes are the only columns with non-zero numeric fallbacks. For
                ' example, a row with both NULL loads 1000 into nudCpk_max_queue and 100 into
                ' nudCpk_min_queue.
                Dim intcpk_max_queue As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cpk_max_queue")) = True, 1000, gvLimits.GetRowCellValue(intRowHandle, "cpk_max_queue"))
                Dim intcpk_min_queue As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cpk_min_queue")) = True, 100, gvLimits.GetRowCellValue(intRowHandle, "cpk_min_queue"))

                ' Cpk and Cp each carry a link, defaulting to -1, and an alarm code, defaulting to
                ' "". They are later selected in the four matching combo boxes.
                Dim intcpk_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cpk_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "cpk_record_link"))
                Dim strcpk_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cpk_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "cpk_alarm_code"))
                Dim intcp_record_link As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cp_record_link")) = True, -1, gvLimits.GetRowCellValue(intRowHandle, "cp_record_link"))
                Dim strcp_alarm_code As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cp_alarm_code")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "cp_alarm_code"))

                ' The Cp limit gets the same NULL-to-0 rule as the other limits and is shown
                ' through DoubleToString.
                Dim dblcp_limit As Double = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "cp_limit")) = True, 0, gvLimits.GetRowCellValue(intRowHandle, "cp_limit"))
                ' The std reasonable limits are read as strings, not doubles. They go straight
                ' into their text boxes without passing through DoubleToString.
                Dim stdupper_reasonable_limit As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "std_upper_reasonable_limit")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "std_upper_reasonable_limit"))
                Dim stdlower_reasonable_limit As String = IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "std_lower_reasonable_limit")) = True, "", gvLimits.GetRowCellValue(intRowHandle, "std_lower_reasonable_limit"))
                ' time_between_alarm is the only column read without an IsDBNull test. Its
                ' fallback comes from the Catch below instead.
                Dim inttime_between_alarm As Integer
                Try
                    ' A NULL cell is a DBNull object, and converting it to Integer throws. That
                    ' exception is caught, so NULL and any other unconvertible value both end up
                    ' as 10.
                    inttime_between_alarm = gvLimits.GetRowCellValue(intRowHandle, "time_between_alarm")
                Catch ex As Exception
                    ' 10 is what nudMin_time_between_alarm receives when the stored value cannot
                    ' be read as an Integer.
                    inttime_between_alarm = 10
                End Try

                ' Each color editor gets its own Try, so a bad color value for one limit falls
                ' back to the default for that editor alone and does not abort the load.
                Try
                    ' The stored color is a name passed to Color.FromName. A NULL cell uses the
                    ' name "Red", and any exception during the read or conversion sets Color.Red
                    ' directly, so both paths give the same default.
                    ceUpper_reasonable_limit.Color = Color.FromName(IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "upper_reasonable_limit_color")) = True, "Red", gvLimits.GetRowCellValue(intRowHandle, "upper_reasonable_limit_color")))
                Catch ex As Exception
                    ceUpper_reasonable_limit.Color = Color.Red
                End Try

                Try
                    ' Inner limits default to yellow and reasonable limits to red. The lower
                    ' editors below follow the same pairing.
                    ceUpper_limit.Color = Color.FromName(IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "upper_limit_color")) = True, "Yellow", gvLimits.GetRowCellValue(intRowHandle, "upper_limit_color")))
                Catch ex As Exception
                    ceUpper_limit.Color = Color.Yellow
                End Try

                Try
                    ceLower_reasonable_limit.Color = Color.FromName(IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "lower_reasonable_limit_color")) = True, "Red", gvLimits.GetRowCellValue(intRowHandle, "lower_reasonable_limit_color")))
                Catch ex As Exception
                    ceLower_reasonable_limit.Color = Color.Red
                End Try

                Try
                    ceLower_limit.Color = Color.FromName(IIf(IsDBNull(gvLimits.GetRowCellValue(intRowHandle, "lower_limit_color")) = True, "Yellow", gvLimits.GetRowCellValue(intRowHandle, "lower_limit_color")))
                Catch ex As Exception
                    ceLower_limit.Color = Color.Yellow
                End Try

                ' Text boxes are filled first, then combo boxes, and the numeric up-down controls
                ' last. An exception at any step leaves the controls before it showing the new row
                ' and those after it showing the previous one.
                txtLower_std_reasonable_limit.Text = stdlower_reasonable_limit
                txtUpper_std_reasonable_limit.Text = stdupper_reasonable_limit
                tbxDescription.Text = strDescription
                ' Every Double limit is turned into text through DoubleToString, so a changed
                ' display format for limits affects all of these boxes at once.
                tbxCpk_limit.Text = DoubleToString(dblCpk_limit)
                cbxLower_alarm_alarm_code.SelectedItem = strrecurring_outside_lower_alarm_alarm_code
                tbxLower_alarm_limit.Text = DoubleToString(dblLower_alarm_limit)
                tbxLower_alarm_opc_set_value.Text = strrecurring_outside_lower_alarm_opc_set_value
                tbxLower_alarm_opc_set_value1.Text = strrecurring_outside_lower_alarm_opc_set_value1
                tbxLower_limit.Text = DoubleToString(dblLower_limit)
                cbxLower_limit_alarm_code.SelectedItem = strrecurring_outside_lower_limit_alarm_code
                tbxLower_limit_opc_set_value.Text = strrecurring_outside_lower_limit_opc_set_value
                tbxLower_limit_opc_set_value1.Text = strrecurring_outside_lower_limit_opc_set_value1
                tbxLower_reasonable_limit.Text = DoubleToString(dblLower_reasonable_limit)
                tbxNominal_value.Text = DoubleToString(dblNominal_value)
                ' An operation number stored as the text "-1" is shown as an empty box, the same
                ' as a NULL op_no.
                tbxOp_no.Text = IIf(strOp_no = "-1", "", strOp_no)
                cbxUpper_alarm_alarm_code.SelectedItem = strrecurring_outside_upper_alarm_alarm_code
                tbxUpper_alarm_limit.Text = DoubleToString(dblUpper_alarm_limit)
                tbxUpper_alarm_opc_set_value.Text = strrecurring_outside_upper_alarm_opc_set_value
                tbxUpper_alarm_opc_set_value1.Text = strrecurring_outside_upper_alarm_opc_set_value1
                tbxUpper_reasonable_limit.Text = DoubleToString(dblUpper_reasonable_limit)
                cbxUpper_limit_alarm_code.SelectedItem = strrecurring_outside_upper_limit_alarm_code
                tbxUpper_limit.Text = DoubleToString(dblUpper_limit)
                tbxUpper_limit_opc_set_value.Text = strrecurring_outside_upper_limit_opc_set_value
                tbxUpper_limit_opc_set_value1.Text = strrecurring_outside_upper_limit_opc_set_value1
                tbxCp_limit.Text = DoubleToString(dblcp_limit)
                ' Setting NumericUpDown.Value to a number outside the control's Minimum to Maximum
                ' range throws. That exception reaches the outer Catch with the text boxes above
                ' already filled.
                nudMin_time_between_alarm.Value = inttime_between_alarm

                ' Actions and links are assigned to SelectedItem as boxed Integers. They only
                ' select an entry when the combo box holds an item equal to that Integer.
                cbxLower_alarm_action.SelectedItem = intrecurring_outside_lower_alarm_action
                cbxLower_alarm_opc_record_link.SelectedItem = intrecurring_outside_lower_alarm_opc_record_link
                cbxLower_alarm_opc_record_link1.SelectedItem = intrecurring_outside_lower_alarm_opc_record_link1

                cbxLower_limit_action.SelectedItem = intrecurring_outside_lower_limit_action
                cbxLower_limit_opc_record_link.SelectedItem = intrecurring_outside_lower_limit_opc_record_link
                cbxLower_limit_opc_record_link1.SelectedItem = intrecurring_outside_lower_limit_opc_record_link1

                ' The machine id is selected as a string. A NULL column therefore looks for an
                ' "ALL" item in the list.
                cbxMachine_id.SelectedItem = strMachine_id
                cbxProcess_value_group.SelectedItem = intProcess_value_group_record_link
                ' Part number and tool id are written through Text rather than SelectedItem, so
                ' the stored value is shown without being matched against the list items.
                cbxPart_no.Text = strPart_no
                cbxPart_type_id.SelectedItem = intPart_type_id
                cbxProcess_value.SelectedItem = intProcess_value
                cbxTool_id.Text = strTool_id

                cbxUpper_alarm_action.SelectedItem = intrecurring_outside_upper_alarm_action
                cbxUpper_alarm_opc_record_link.SelectedItem = intrecurring_outside_upper_alarm_opc_record_link
                cbxUpper_alarm_opc_record_link1.SelectedItem = intrecurring_outside_upper_alarm_opc_record_link1

                cbxUpper_limit_action.SelectedItem = intrecurring_outside_upper_limit_action
                cbxUpper_limit_opc_record_link.SelectedItem = intrecurring_outside_upper_limit_opc_record_link
                cbxUpper_limit_opc_record_link1.SelectedItem = intrecurring_outside_upper_limit_opc_record_link1

                cbxCpk_record_link.SelectedItem = intcpk_record_link
                cbxCp_record_link.SelectedItem = intcp_record_link
                cbxCpk_alarm_code.SelectedItem = strcpk_alarm_code
                cbxCp_alarm_code.SelectedItem = strcp_alarm_code

                ' The quantity fallback of -1 is passed to these controls unchanged. It must lie
                ' within each control's range, or the assignment throws as described above.
                nudLower_alarm_qty.Value = intrecurring_outside_lower_alarm_qty
                nudLower_limit_qty.Value = intrecurring_outside_lower_limit_qty
                nudUpper_alarm_qty.Value = intrecurring_outside_upper_alarm_qty
                nudUpper_limit_qty.Value = intrecurring_outside_upper_limit_qty

                ' Both queue sizes are written last. A NULL row places 1000 and 100 here, subject
                ' to the same range rule.
                nudCpk_max_queue.Value = intcpk_max_queue
                nudCpk_min_queue.Value = intcpk_min_queue

            Else
                ' The message and caption are looked up by number through tlFensavo.Tl. A full
                ' stop is appended to the message text.
                MsgBox(tlFensavo.Tl(4927) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506))
            End If
        Catch ex As Exception
            ' Only the exception message is logged, so the stack trace is lost. The user is shown
            ' the message, and the form may be left partly loaded, so intRecord_no is cleared.
            intRecord_no = -1
            ' The logged line names the control and the handler before the message, so entries
            ' from this method can be found in the log.
            logg("Exception in ucProcess_value_limits_admin - btnEdit_Click, message: " & ex.Message)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    
End Class
