' Reads the process-value limit editor's controls, turns them into one long list of typed
' arguments, and sends them through objwsAdmin to create or update a limits record, or deletes the
' record selected in the gvLimits grid. Each button handler runs the same chain: ValidateForm,
' then store_values, then clear, then load_limits, then switching tcMain back to its first tab.
' The handlers share the class-level objwsAdmin, StrCompany_id, StrCompany_key and intRecord_no
' with the rest of the partial class. Bad or missing control input mostly falls back to fixed
' defaults rather than stopping the save, and every exception is logged through logg.
Imports System.Data.SqlClient
Imports eltevik

Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds every column value from the form and calls the create method when update is False, or
    ''' the update method for intRecord_no when it is True. Returns True only when the objwsAdmin
    ''' call returns True. It returns False when that call reports failure, after showing a message
    ''' box, or when an exception escapes to the outer catch, which only logs it.
    ''' </summary>
    Private Function store_values(ByVal update As Boolean) As Boolean
        Try


            ' The two std reasonable limits are passed on as raw text, not converted to numbers
            ' like the other limits, and become an empty string if reading the text box throws.
            Dim str_upper_std_reasonable_limit As String
            Dim str_lower_std_reasonable_limit As String

            Try
                str_upper_std_reasonable_limit = txtUpper_std_reasonable_limit.Text
            Catch ex As Exception
                str_upper_std_reasonable_limit = ""
            End Try
            Try
                str_lower_std_reasonable_limit = txtLower_std_reasonable_limit.Text
            Catch ex As Exception
                str_lower_std_reasonable_limit = ""
            End Try

            ' The description goes to the server unchanged, and may be empty.
            Dim strDescription As String = tbxDescription.Text


            'part_type_id, part_no, machine_id, tool_id, op_no, process_value_id, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, 
            'upper_alarm_limit, lower_alarm_limit, upper_limit_action_id, upper_limit_alarm_code, lower_limit_action_id, lower_limit_alarm_code, upper_alarm_action_id
            'upper_alarm_alarm_code, lower_alarm_action_id, lower_alarm_alarm_code, min_time_between_alarm, alarm_description, cpk_alarm_code, cpk_record_link_id, cpk_limit, 
            'cp_limit, cp_alarm_code, cp_record_link_id, cpk_max_queue, cpk_min_queue
            Dim intPart_type_id As Integer
            ' Falls back to -1 when nothing is selected, because DirectCast of Nothing gives
            ' Nothing and .Id then throws. It also falls back when the selected item is not a
            ' TextToId.
            Try
                intPart_type_id = DirectCast(cbxPart_type_id.SelectedItem, TextToId).Id
            Catch ex As Exception
                intPart_type_id = -1
            End Try
            ' Part number and tool id come from the combo boxes' Text, so a value typed into the
            ' box is stored even if it is not in the list.
            Dim strPart_no As String = cbxPart_no.Text
            Dim strMachine_id As String
            Try
                ' Machine id is the Value of the selected TextToValue, or an empty string when
                ' nothing usable is selected.
                strMachine_id = DirectCast(cbxMachine_id.SelectedItem, TextToValue).Value
            Catch ex As Exception
                strMachine_id = ""
            End Try
            Dim strTool_id As String = cbxTool_id.Text
            Dim intOp_no As Integer
            Try
                ' Relies on VB implicit String-to-Integer conversion: "12" gives 12, while "" or
                ' "abc" throws and the catch stores -1.
                intOp_no = tbxOp_no.Text
            Catch ex As Exception
                intOp_no = -1
            End Try
            Dim intProcess_value_id As Integer
            Try
                ' Process value id follows the same rule as the part type: -1 when there is no
                ' TextToId selection.
                intProcess_value_id = DirectCast(cbxProcess_value.SelectedItem, TextToId).Id
            Catch ex As Exception
                intProcess_value_id = -1
            End Try
            Dim dblNominal_value As Double
            ' A blank nominal value is stored as 0, unlike the limits below, which are left
            ' open-ended when blank.
            If String.IsNullOrEmpty(tbxNominal_value.Text) Then
                dblNominal_value = 0
            Else
                dblNominal_value = StringToDouble(tbxNominal_value.Text)
            End If
            Dim dblUpper_limit As Double
            ' A blank upper bound becomes Double.MaxValue and a blank lower bound Double.MinValue,
            ' so the side left empty acts as no limit. Example: upper blank and lower "2.5" store
            ' Double.MaxValue and StringToDouble("2.5").
            If String.IsNullOrEmpty(tbxUpper_limit.Text) Then
                dblUpper_limit = Double.MaxValue
            Else
                dblUpper_limit = StringToDouble(tbxUpper_limit.Text)
            End If
            Dim dblLower_limit As Double
            If String.IsNullOrEmpty(tbxLower_limit.Text) Then
                dblLower_limit = Double.MinValue
            Else
                dblLower_limit = StringToDouble(tbxLower_limit.Text)
            End If
            Dim dblUpper_reasonable_limit As Double
            ' The reasonable-limit pair uses the same blank-means-open convention: Double.MaxValue
            ' above and Double.MinValue below.
            If String.IsNullOrEmpty(tbxUpper_reasonable_limit.Text) Then
                dblUpper_reasonable_limit = Double.MaxValue
            Else
                dblUpper_reasonable_limit = StringToDouble(tbxUpper_reasonable_limit.Text)
            End If
            Dim dblLower_reasonable_limit As Double
            If String.IsNullOrEmpty(tbxLower_reasonable_limit.Text) Then
                dblLower_reasonable_limit = Double.MinValue
            Else
                dblLower_reasonable_limit = StringToDouble(tbxLower_reasonable_limit.Text)
            End If
            Dim dblUpper_alarm_limit As Double
            ' The alarm-limit pair does the same. None of these six blocks catches a failure from
            ' StringToDouble, so such a failure reaches the outer catch and the save returns
            ' False.
            If String.IsNullOrEmpty(tbxUpper_alarm_limit.Text) Then
                dblUpper_alarm_limit = Double.MaxValue
            Else
                dblUpper_alarm_limit = StringToDouble(tbxUpper_alarm_limit.Text)
            End If
            Dim dblLower_alarm_limit As Double
            If String.IsNullOrEmpty(tbxLower_alarm_limit.Text) Then
                dblLower_alarm_limit = Double.MinValue
            Else
                dblLower_alarm_limit = StringToDouble(tbxLower_alarm_limit.Text)
            End If

            Dim intMin_time_between_alarm As Integer
            Try
                ' Convert.ToInt32 on the Decimal value rounds to the nearest even integer, so 2.5
                ' becomes 2. If reading fails, 10 is used.
                intMin_time_between_alarm = Convert.ToInt32(nudMin_time_between_alarm.Value)
            Catch ex As Exception
                intMin_time_between_alarm = 10
            End Try

            Dim color_upper_reasonable_limit As String
            Dim color_upper_limit As String
            Dim color_lower_limit As String
            Dim color_lower_reasonable_limit As String
            ' Each limit colour is stored by Color.Name, with fixed fallbacks: Red for the two
            ' reasonable limits and Yellow for the two plain limits.
            Try
                color_upper_reasonable_limit = ceUpper_reasonable_limit.Color.Name
            Catch ex As Exception
                color_upper_reasonable_limit = "Red"
            End Try
            Try
                color_upper_limit = ceUpper_limit.Color.Name
            Catch ex As Exception
                color_upper_limit = "Yellow"
            End Try
            Try
                color_lower_limit = ceLower_limit.Color.Name
            Catch ex As Exception
                color_lower_limit = "Yellow"
            End Try
            Try
                color_lower_reasonable_limit = ceLower_reasonable_limit.Color.Name
            Catch ex As Exception
                color_lower_reasonable_limit = "Red"
            End Try

            ' When the text is blank, IIf hands StringToDouble the number 0 instead of an empty
            ' string. IIf evaluates both branches, which is harmless here because both only read
            ' Text.
            Dim dblCpk_limit = StringToDouble(IIf(String.IsNullOrEmpty(tbxCpk_limit.Text), 0, tbxCpk_limit.Text))
            Dim dblCp_limit = StringToDouble(IIf(String.IsNullOrEmpty(tbxCp_limit.Text), 0, tbxCp_limit.Text))
            ' These 28 locals have no initializers. Each of the four Try blocks below assigns all
            ' seven of its own set on every path, the Id = 0 branch, the else branch and the
            ' catch, so none reaches the service call unset.
            Dim intUpper_limit_qty As Integer
            Dim intUpper_limit_action_id As Integer
            Dim strUpper_limit_alarm_code As String
            Dim intUpper_limit_opc_record_link_id As Integer
            Dim strUpper_limit_opc_set_value As String
            Dim intUpper_limit_opc_record_link_id1 As Integer
            Dim strUpper_limit_opc_set_value1 As String
            Dim intLower_limit_qty As Integer
            Dim intLower_limit_action_id As Integer
            Dim strLower_limit_alarm_code As String
            Dim intLower_limit_opc_record_link_id As Integer
            Dim strLower_limit_opc_set_value As String
            Dim intLower_limit_opc_record_link_id1 As Integer
            Dim strLower_limit_opc_set_value1 As String
            Dim intUpper_alarm_qty As Integer
            Dim intUpper_alarm_action_id As Integer
            Dim strUpper_alarm_alarm_code As String
            Dim intUpper_alarm_opc_record_link_id As Integer
            Dim strUpper_alarm_opc_set_value As String
            Dim intUpper_alarm_opc_record_link_id1 As Integer
            Dim strUpper_alarm_opc_set_value1 As String
            Dim intLower_alarm_qty As Integer
            Dim intLower_alarm_action_id As Integer
            Dim strLower_alarm_alarm_code As String
            Dim intLower_alarm_opc_record_link_id As Integer
            Dim strLower_alarm_opc_set_value As String
            Dim intLower_alarm_opc_record_link_id1 As Integer
            Dim strLower_alarm_opc_set_value1 As String
            ' Upper limit action settings. SelectedItem is assigned to a TextToId without a check,
            ' so an empty selection throws on .Id and is handled by the catch below.
            Try
                Dim objTID_UpperLimit As TextToId = cbxUpper_limit_action.SelectedItem
                ' Action id 0 means no action. The quantity, alarm code and both OPC links are
                ' then cleared, with link ids set to -1 and set values empty, whatever the other
                ' controls still show.
                If objTID_UpperLimit.Id = 0 Then
                    intUpper_limit_qty = 0
                    intUpper_limit_action_id = 0
                    strUpper_limit_alarm_code = ""
                    intUpper_limit_opc_record_link_id = -1
                    strUpper_limit_opc_set_value = ""
                    intUpper_limit_opc_record_link_id1 = -1
                    strUpper_limit_opc_set_value1 = ""
                Else
                    ' With an action chosen, quantity, alarm code, two OPC record links and their
                    ' two set values are all read. A failure on any one of them drops into the
                    ' catch, which overwrites every value already read here.
                    intUpper_limit_qty = Convert.ToInt32(nudUpper_limit_qty.Value)
                    intUpper_limit_action_id = objTID_UpperLimit.Id
                    Dim objTV_UpperLimit As TextToValue = cbxUpper_limit_alarm_code.SelectedItem
                    strUpper_limit_alarm_code = IIf(objTV_UpperLimit.Value = "<none>", "", objTV_UpperLimit.Value)
                    intUpper_limit_opc_record_link_id = DirectCast(cbxUpper_limit_opc_record_link.SelectedItem, TextToId).Id
                    strUpper_limit_opc_set_value = tbxUpper_limit_opc_set_value.Text
                    intUpper_limit_opc_record_link_id1 = DirectCast(cbxUpper_limit_opc_record_link1.SelectedItem, TextToId).Id
                    strUpper_limit_opc_set_value1 = tbxUpper_limit_opc_set_value1.Text
                End If
            Catch ex As Exception
                ' Logs the failure and saves the upper limit with exactly the defaults used for
                ' action id 0, so the record is still written instead of the save being aborted.
                logg("Exception in ucProcess_value_limits_admin - store_values, will use default values for upper limit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                intUpper_limit_qty = 0
                intUpper_limit_action_id = 0
                strUpper_limit_alarm_code = ""
                intUpper_limit_opc_record_link_id = -1
                strUpper_limit_opc_set_value = ""
                intUpper_limit_opc_record_link_id1 = -1
                strUpper_limit_opc_set_value1 = ""
            End Try
            Try
                ' Lower limit action settings, following the same rules as the upper limit block:
                ' id 0 or any exception gives qty 0, action 0, empty codes and link ids -1.
                Dim objTID_LowerLimit As TextToId = cbxLower_limit_action.SelectedItem
                If objTID_LowerLimit.Id = 0 Then
                    intLower_limit_qty = 0
                    intLower_limit_action_id = 0
                    strLower_limit_alarm_code = ""
                    intLower_limit_opc_record_link_id = -1
                    strLower_limit_opc_set_value = ""
                    intLower_limit_opc_record_link_id1 = -1
                    strLower_limit_opc_set_value1 = ""
                Else
                    intLower_limit_qty = Convert.ToInt32(nudLower_limit_qty.Value)
                    intLower_limit_action_id = objTID_LowerLimit.Id
                    Dim objTV_LowerLimit As TextToValue = cbxLower_limit_alarm_code.SelectedItem
                    strLower_limit_alarm_code = IIf(objTV_LowerLimit.Value = "<none>", "", objTV_LowerLimit.Value)
                    intLower_limit_opc_record_link_id = DirectCast(cbxLower_limit_opc_record_link.SelectedItem, TextToId).Id

                    strLower_limit_opc_set_value = tbxLower_limit_opc_set_value.Text

                    intLower_limit_opc_record_link_id1 = DirectCast(cbxLower_limit_opc_record_link1.SelectedItem, TextToId).Id
                    strLower_limit_opc_set_value1 = tbxLower_limit_opc_set_value1.Text

                End If
            Catch ex As Exception
                logg("Exception in ucProcess_value_limits_admin - store_values, will use default values for upper limit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                intLower_limit_qty = 0
                intLower_limit_action_id = 0
                strLower_limit_alarm_code = ""
                intLower_limit_opc_record_link_id = -1
                strLower_limit_opc_set_value = ""
                intLower_limit_opc_record_link_id1 = -1
                strLower_limit_opc_set_value1 = ""
            End Try
            Try
                ' Upper alarm action settings, with the same id-0 and exception defaults as the
                ' limit blocks.
                Dim objTID_UpperAlarm As TextToId = cbxUpper_alarm_action.SelectedItem
                If objTID_UpperAlarm.Id = 0 Then
                    intUpper_alarm_qty = 0
                    intUpper_alarm_action_id = 0
                    strUpper_alarm_alarm_code = ""
                    intUpper_alarm_opc_record_link_id = -1
                    strUpper_alarm_opc_set_value = ""
                    intUpper_alarm_opc_record_link_id1 = -1
                    strUpper_alarm_opc_set_value1 = ""
                Else
                    intUpper_alarm_qty = Convert.ToInt32(nudUpper_alarm_qty.Value)
                    intUpper_alarm_action_id = objTID_UpperAlarm.Id
                    Dim objTV_UpperAlarm As TextToValue = cbxUpper_alarm_alarm_code.SelectedItem
                    strUpper_alarm_alarm_code = IIf(objTV_UpperAlarm.Value = "<none>", "", objTV_UpperAlarm.Value)
                    intUpper_alarm_opc_record_link_id = DirectCast(cbxUpper_alarm_opc_record_link.SelectedItem, TextToId).Id
                    strUpper_alarm_opc_set_value = tbxUpper_alarm_opc_set_value.Text
                    intUpper_alarm_opc_record_link_id1 = DirectCast(cbxUpper_alarm_opc_record_link1.SelectedItem, TextToId).Id
                    strUpper_alarm_opc_set_value1 = tbxUpper_alarm_opc_set_value1.Text
                End If
            Catch ex As Exception
                logg("Exception in ucProcess_value_limits_admin - store_values, will use default values for upper limit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                intUpper_alarm_qty = 0
                intUpper_alarm_action_id = 0
                strUpper_alarm_alarm_code = ""
                intUpper_alarm_opc_record_link_id = -1
                strUpper_alarm_opc_set_value = ""
                intUpper_alarm_opc_record_link_id1 = -1
                strUpper_alarm_opc_set_value1 = ""
            End Try
            Try
                ' Lower alarm action settings, with the same defaults. This is the last of the
                ' four parallel blocks, so a change to one block's defaults usually belongs in all
                ' four.
                Dim objTID_LowerAlarm As TextToId = cbxLower_alarm_action.SelectedItem
                If objTID_LowerAlarm.Id = 0 Then
                    intLower_alarm_qty = 0
                    intLower_alarm_action_id = 0
                    strLower_alarm_alarm_code = ""
                    intLower_alarm_opc_record_link_id = -1
                    strLower_alarm_opc_set_value = ""
                    intLower_alarm_opc_record_link_id1 = -1
                    strLower_alarm_opc_set_value1 = ""
                Else
                    intLower_alarm_qty = Convert.ToInt32(nudLower_alarm_qty.Value)
                    intLower_alarm_action_id = objTID_LowerAlarm.Id
                    Dim objTV_LowerAlarm As TextToValue = cbxLower_alarm_alarm_code.SelectedItem
                    strLower_alarm_alarm_code = IIf(objTV_LowerAlarm.Value = "<none>", "", objTV_LowerAlarm.Value)
                    intLower_alarm_opc_record_link_id = DirectCast(cbxLower_alarm_opc_record_link.SelectedItem, TextToId).Id
                    strLower_alarm_opc_set_value = tbxLower_alarm_opc_set_value.Text

                    intLower_alarm_opc_record_link_id1 = DirectCast(cbxLower_alarm_opc_record_link1.SelectedItem, TextToId).Id
                    strLower_alarm_opc_set_value1 = tbxLower_alarm_opc_set_value1.Text

                End If
            Catch ex As Exception
                logg("Exception in ucProcess_value_limits_admin - store_values, will use default values for upper limit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                intLower_alarm_qty = 0
                intLower_alarm_action_id = 0
                strLower_alarm_alarm_code = ""
                intLower_alarm_opc_record_link_id = -1
                strLower_alarm_opc_set_value = ""
                intLower_alarm_opc_record_link_id1 = -1
                strLower_alarm_opc_set_value1 = ""
            End Try
            ' The Cpk record link stays -1 when nothing is selected. Here the selection is
            ' null-checked instead of relying on an exception.
            Dim intCpk_record_link_id As Integer = -1
            If cbxCpk_record_link.SelectedItem IsNot Nothing Then
                Dim objTID_Cpk As TextToId = cbxCpk_record_link.SelectedItem
                If objTID_Cpk IsNot Nothing Then
                    intCpk_record_link_id = objTID_Cpk.Id
                End If
            End If
            Dim strCpk_alarm_code As String = ""
            If cbxCpk_alarm_code.SelectedItem IsNot Nothing Then
                Dim objTID_Cpk As TextToValue = cbxCpk_alarm_code.SelectedItem
                strCpk_alarm_code = IIf(objTID_Cpk.Value = "<none>", "", objTID_Cpk.Value)
            End If
            ' The Cpk queue sizes are read without their own Try, so a failure here reaches the
            ' outer catch and the whole save returns False.
            Dim intCpk_max_queue As Integer = Convert.ToInt32(nudCpk_max_queue.Value)
            Dim intCpk_min_queue As Integer = Convert.ToInt32(nudCpk_min_queue.Value)


            ''part_type_id, part_no, machine_id, tool_id, op_no, process_value_id, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, 
            'upper_alarm_limit, lower_alarm_limit, upper_limit_action_id, upper_limit_alarm_code, lower_limit_action_id, lower_limit_alarm_code, upper_alarm_action_id
            'upper_alarm_alarm_code, lower_alarm_action_id, lower_alarm_alarm_code, min_time_between_alarm, alarm_description, cpk_alarm_code, cpk_record_link_id, cpk_limit, 
            'cp_limit, cp_alarm_code, cp_record_link_id, cpk_max_queue, cpk_min_queue

            Dim intCp_record_link_id As Integer = -1
            If cbxCp_record_link.SelectedItem IsNot Nothing Then
                Dim objTID_Cp As TextToId = cbxCp_record_link.SelectedItem
                If objTID_Cp IsNot Nothing Then
                    intCp_record_link_id = objTID_Cp.Id
                End If
            End If
            Dim strCp_alarm_code As String = ""
            If cbxCp_alarm_code.SelectedItem IsNot Nothing Then
                Dim objTV_Cp As TextToValue = cbxCp_alarm_code.SelectedItem
                strCp_alarm_code = IIf(objTV_Cp.Value = "<none>", "", objTV_Cp.Value)
            End If
            ' With no selection the group stays at the Integer default 0. Only a Value that fails
            ' implicit conversion to Integer gives -1.
            Dim intProcess_value_group As Integer
            Try
                Dim objTable As TextToValue = cbxProcess_value_group.SelectedItem
                If objTable IsNot Nothing Then
                    intProcess_value_group = objTable.Value
                End If
            Catch ex As Exception
                intProcess_value_group = -1
            End Try
            ' An update targets the existing record through intRecord_no, which is set elsewhere
            ' in the class. A create sends the same field list without a record number.
            If update = True Then
                ' The arguments are positional. The colours go in the order upper reasonable,
                ' upper, lower reasonable, lower, which differs from the order they are read
                ' above. Dblcpk_limit comes well before the Cp values, so any new column must keep
                ' the service's order.
                If objwsAdmin.fensavo_update_process_value_limits_22_5_0(StrCompany_id, StrCompany_key, intRecord_no,
                                                                            intPart_type_id, strPart_no, strMachine_id, strTool_id, intOp_no, intProcess_value_id, dblNominal_value,
                                                                            dblUpper_limit, dblLower_limit, dblUpper_reasonable_limit, dblLower_reasonable_limit, dblUpper_alarm_limit,
                                                                            dblLower_alarm_limit, dblCpk_limit, intUpper_limit_qty, intUpper_limit_action_id, strUpper_limit_alarm_code,
                                                                            intUpper_limit_opc_record_link_id, strUpper_limit_opc_set_value, intUpper_limit_opc_record_link_id1, strUpper_limit_opc_set_value1, intLower_limit_qty, intLower_limit_action_id, strLower_limit_alarm_code,
                                                                            intLower_limit_opc_record_link_id, strLower_limit_opc_set_value, intLower_limit_opc_record_link_id1, strLower_limit_opc_set_value1, intUpper_alarm_qty, intUpper_alarm_action_id, strUpper_alarm_alarm_code,
                                                                            intUpper_alarm_opc_record_link_id, strUpper_alarm_opc_set_value, intUpper_alarm_opc_record_link_id1, strUpper_alarm_opc_set_value1, intLower_alarm_qty, intLower_alarm_action_id,
                                                                            strLower_alarm_alarm_code, intLower_alarm_opc_record_link_id, strLower_alarm_opc_set_value, intLower_alarm_opc_record_link_id1, strLower_alarm_opc_set_value1, strDescription, strCpk_alarm_code,
                                                                            intCp_record_link_id, dblCp_limit, strCp_alarm_code, intCpk_max_queue, intCpk_min_queue, intCpk_record_link_id,
                                                              intProcess_value_group, intMin_time_between_alarm,
                                                              color_upper_reasonable_limit, color_upper_limit, color_lower_reasonable_limit, color_lower_limit, str_upper_std_reasonable_limit, str_lower_std_reasonable_limit) = False Then
                    ' A False result from the service is shown as a warning, and False is returned
                    ' so the caller keeps the form content for another try.
                    MsgBox(tlFensavo.Tl(6745), MsgBoxStyle.Exclamation, tlFensavo.Tl(2971))
                    Return False
                End If
            Else
                ' The create call passes the same values in the same order as the update call,
                ' minus intRecord_no.
                If objwsAdmin.fensavo_create_process_value_limits_22_5_0(StrCompany_id, StrCompany_key,
                                                                        intPart_type_id, strPart_no, strMachine_id, strTool_id, intOp_no, intProcess_value_id, dblNominal_value,
                                                                        dblUpper_limit, dblLower_limit, dblUpper_reasonable_limit, dblLower_reasonable_limit, dblUpper_alarm_limit,
                                                                        dblLower_alarm_limit, dblCpk_limit, intUpper_limit_qty, intUpper_limit_action_id, strUpper_limit_alarm_code,
                                                                        intUpper_limit_opc_record_link_id, strUpper_limit_opc_set_value, intUpper_limit_opc_record_link_id1, strUpper_limit_opc_set_value1, intLower_limit_qty, intLower_limit_action_id, strLower_limit_alarm_code,
                                                                        intLower_limit_opc_record_link_id, strLower_limit_opc_set_value, intLower_limit_opc_record_link_id1, strLower_limit_opc_set_value1, intUpper_alarm_qty, intUpper_alarm_action_id, strUpper_alarm_alarm_code,
                                                                        intUpper_alarm_opc_record_link_id, strUpper_alarm_opc_set_value, intUpper_alarm_opc_record_link_id1, strUpper_alarm_opc_set_value1, intLower_alarm_qty, intLower_alarm_action_id,
                                                                        strLower_alarm_alarm_code, intLower_alarm_opc_record_link_id, strLower_alarm_opc_set_value, intLower_alarm_opc_record_link_id1, strLower_alarm_opc_set_value1, strDescription, strCpk_alarm_code,
                                                                        intCp_record_link_id, dblCp_limit, strCp_alarm_code, intCpk_max_queue, intCpk_min_queue, intCpk_record_link_id,
                                                              intProcess_value_group, intMin_time_between_alarm, color_upper_reasonable_limit, color_upper_limit, color_lower_reasonable_limit, color_lower_limit, str_upper_std_reasonable_limit, str_lower_std_reasonable_limit) = False Then
                    MsgBox(tlFensavo.Tl(6745), MsgBoxStyle.Exclamation, tlFensavo.Tl(2971))
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' An unexpected exception is only logged, with no message box, and execution falls
            ' through to Return False.
            logg("Exception in ucProcess_value_limits_admin - store_values, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Creates a new record from the form. AndAlso makes store_values run only after ValidateForm
    ''' passes, and clear and reload happen only after a successful store.
    ''' </summary>
    Private Sub btnSave_new_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave_new.Click
        Try
            If ValidateForm() = True AndAlso store_values(False) = True Then
                clear()
                ' After a create, load_limits is called with True. The update and delete paths
                ' call it with False.
                load_limits(True)
                tcMain.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - btnSave_new_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Updates the record identified by intRecord_no, using the same validate, store, clear and
    ''' reload order as saving a new record.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        Try
            If ValidateForm() = True AndAlso store_values(True) = True Then
                clear()

                ' The list is reloaded with False, as after a delete, and the first tab is shown
                ' again.
                load_limits(False)
                tcMain.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - btnUpdate_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the first selected grid row after a Yes/No confirmation. If no row is selected, it
    ''' only shows an information message.
    ''' </summary>
    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try
            If gvLimits.SelectedRowsCount > 0 Then
                ' Only the first selected row handle is used, so with several rows selected only
                ' one record is deleted.
                Dim rowHandle As Integer = gvLimits.GetSelectedRows()(0)
                ' A DBNull record_no becomes -1, and that -1 is still sent to the delete call if
                ' the user confirms.
                Dim intId As Integer = IIf(IsDBNull(gvLimits.GetRowCellValue(rowHandle, "record_no")), -1, gvLimits.GetRowCellValue(rowHandle, "record_no"))
                If MsgBox(tlFensavo.Tl(2380) & " " & tlFensavo.Tl(2963) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then
                    ' A False result from the delete call shows a two-part warning and leaves the
                    ' grid and tab as they are.
                    If objwsAdmin.fensavo_delete_process_value_limits(StrCompany_id, StrCompany_key, intId) = False Then
                        MsgBox(tlFensavo.Tl(3688) & vbCrLf & tlFensavo.Tl(3689), MsgBoxStyle.Exclamation, tlFensavo.Tl(2971))
                    Else
                        ' After a successful delete the limits list is reloaded and the first tab
                        ' is selected, matching the save and update paths, except that clear is
                        ' not called here.
                        load_limits(False)
                        tcMain.SelectedIndex = 0
                    End If
                End If
            Else
                ' Shown when no row is selected in gvLimits, so nothing is sent to the server.
                MsgBox(tlFensavo.Tl(4926) & ".", MsgBoxStyle.Information, tlFensavo.Tl(1981))
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - btnDelete_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
