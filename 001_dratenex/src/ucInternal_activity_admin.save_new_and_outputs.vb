' Builds a new internal activity from the admin form and keeps dependent controls consistent while
' the user edits it. btnSave_new_Click reads every input and replaces missing or unparsable
' selections with fixed fallback values (mostly -1, 0 or ""). It stops with a message on an empty
' description or non-integer numeric text, then sends everything in one web-service call. On a
' reported count of 1 it saves the multiple-checklist data under the returned record_no, clears
' the form, reloads the grid and resets Record_no to -1. The remaining handlers enable or disable
' related controls, and the loaders fill four action-list combos that all start with a -1 "none"
' entry.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports dratenex.clsData
Imports dratenex.dmDataManager

Partial Public Class ucInternal_activity_admin
    Inherits UserControl


    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click

        ' Grid focus and scroll position are captured first so both the success path and the
        ' exception path can put the user back where they were after the grid reloads.
        Dim focused_row_handle As Integer = gvActivities.FocusedRowHandle
        Dim top_row_index As Integer = gvActivities.TopRowIndex
        Try


            Dim description = tbxDescription.Text
            Dim duration = tbxDuration.Text
            Dim op_no = cbxOp_no.Text
            Dim part_no As String
            ' Any conversion failure of the part combo's value falls back to an empty part number
            ' instead of aborting the save.
            Try
                part_no = CStr(cbxPart_no.EditValue)
            Catch
                part_no = ""
            End Try


            Dim timeout_pre_creation = tbxPre_create.Text
            Dim timeout_action = tbxCreate_later.Text
            Dim tool_if As String = cbxTool_id.EditValue
            Dim part_type = cbxPart_type.Text
            Dim type As IDToText = cbxType.SelectedItem
            Dim schedule As IDToText = cbxSchedule.SelectedItem
            Dim rules As TextToValue = cbxRules.SelectedItem
            Dim unique = cbUnique.Checked

            Dim Machine_object_no As String
            Try
                Machine_object_no = CStr(cbxMachines.EditValue)
            Catch
                Machine_object_no = ""
            End Try
            ' A machine value equal to the translated text from tlFensavo.Tl(570) is sent as the
            ' literal "ALL". cbxMachines_SelectedIndexChanged checks for the same marker to decide
            ' whether department, zone and category are editable.
            If Machine_object_no = tlFensavo.Tl(570) Then
                Machine_object_no = "ALL"
            End If

            Dim checklist_id As Integer
            ' -1 means no checklist. It is used when the value is missing or not convertible, and
            ' it is the same marker checklist_and_input_group_changed tests.
            Try
                checklist_id = CInt(cbxChecklists.EditValue)
            Catch ex As Exception
                checklist_id = -1
            End Try
            Dim input_group_id As Integer
            Dim department_value As TextToValue = cbxDepartment.SelectedItem
            Dim zone_value As TextToValue = cbxZone.SelectedItem
            Dim category_value As TextToValue = cbxCategory.SelectedItem

            Dim authentication_mode_text As TextToValue = cbxAuthentication_mode.SelectedItem

            Dim special_function_type As IDToText = cbxSpecial_function.SelectedItem
            Dim active = cxActive.Checked
            Dim manual_start = cxStart_manually.Checked
            Dim Alarm_period = tbxAlarm_period.Text

            Dim output_on_ok_create_activity As IDToText = cmbOutput_on_ok_create_activity.SelectedItem
            Dim output_on_ok_create_activity_id As Integer
            ' With nothing selected this id keeps the Integer default 0, not -1, and 0 is what the
            ' service receives.
            If Not output_on_ok_create_activity Is Nothing Then output_on_ok_create_activity_id = output_on_ok_create_activity.Id

            Dim output_on_ok_create_after As Double
            ' Text that StringToDouble cannot convert is sent as -1.
            Try
                output_on_ok_create_after = StringToDouble(tbxOutput_on_ok_create_after.Text)
            Catch ex As Exception
                output_on_ok_create_after = -1
            End Try

            Dim output_on_ok_enter_time As Boolean = cbxOutput_on_ok_enter_time.Checked
            Dim output_on_ok_mail_address As String = tbxOutput_on_ok_mail_address.Text
            Dim output_on_ok_mail_title As String = tbxOutput_on_ok_mail_title.Text
            Dim output_on_ok_mail_message As String = tbxOutput_on_ok_mail_message.Text
            Dim output_on_deviation_create_activity As IDToText = cmbOutput_on_deviation_create_activity.SelectedItem
            Dim output_on_deviation_create_activity_id As Integer
            If Not output_on_deviation_create_activity Is Nothing Then output_on_deviation_create_activity_id = output_on_deviation_create_activity.Id

            Dim before_start_deviation As String = tbxOutput_on_deviation_create_after.Text
            Dim output_on_deviation_create_after As Double
            Try
                output_on_deviation_create_after = StringToDouble(tbxOutput_on_deviation_create_after.Text)
            Catch ex As Exception
                output_on_deviation_create_after = -1
            End Try
            Dim output_on_deviation_enter_time As Boolean = cbxOutput_on_deviation_enter_time.Checked
            Dim output_on_deviation_mail_address As String = tbxOutput_on_deviation_mail_address.Text
            Dim output_on_deviation_mail_title As String = tbxOutput_on_deviation_mail_title.Text
            Dim output_on_deviation_mail_message As String = tbxOutput_on_deviation_mail_message.Text

            Dim output_on_cancelled_mail_address As String = tbxOutput_on_cancelled_mail_address.Text
            Dim output_on_cancelled_mail_title As String = tbxOutput_on_cancelled_mail_title.Text
            Dim output_on_cancelled_mail_message As String = tbxOutput_on_cancelled_mail_message.Text
            ' Both set-value fields are trimmed, so "  5 " is sent as "5".
            Dim set_if_value_is As String = txtSet_if_value_is.Text.Trim
            Dim set_to_value As String = txtSet_to_value.Text.Trim
            ' The spinner's Decimal value is converted with CInt, which rounds to the nearest
            ' integer and sends halves to the even neighbour (2.5 becomes 2).
            Dim delay_after_create As Integer = CInt(nudDelay_after_create.Value)

            Dim process_values_checklist_id As Integer
            Dim process_values_input_group As TextToID
            process_values_input_group = cmbProcess_values.SelectedItem
            Dim quantity_to_create_ok As Integer = CInt(seQuantity_to_create_ok.Value)
            Dim quantity_to_create_deviation As Integer = CInt(seQuantity_to_create_deviation.Value)
            Dim include_questions_with_deviations As Boolean = chkIncludeQuestionsWithDeviations.Checked

            ' Create quantities below 1 are raised to 1, so 0 or -3 is sent as 1.
            If IsDBNull(quantity_to_create_ok) Or quantity_to_create_ok <= 0 Then quantity_to_create_ok = 1
            If IsDBNull(quantity_to_create_deviation) Or quantity_to_create_deviation <= 0 Then quantity_to_create_deviation = 1

            ' The process-values id comes from the selected TextToID and is -1 when nothing is
            ' selected.
            If Not process_values_input_group Is Nothing Then
                process_values_checklist_id = process_values_input_group.ID
            Else
                process_values_checklist_id = -1
            End If

            ' Validation only starts after all controls are read. An empty description returns
            ' before any service call and leaves the form and grid untouched.
            If String.IsNullOrEmpty(description) Then
                MsgBox("Beskrivning får ej vara tomt.", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If

            Dim duration_value As Integer
            ' Empty text means 0. Text that is not a whole number, such as "1.5" or "abc", is
            ' shown back to the user in the message and aborts the save.
            If String.IsNullOrEmpty(duration) Then
                duration_value = 0
            ElseIf Not Integer.TryParse(duration, duration_value) Then
                MsgBox(duration & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If

            Dim timeout_pre_creation_value As Integer
            If String.IsNullOrEmpty(timeout_pre_creation) Then
                timeout_pre_creation_value = 0
            ElseIf Not Integer.TryParse(timeout_pre_creation, timeout_pre_creation_value) Then
                MsgBox(timeout_pre_creation & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If

            ' Uses the same empty-is-zero rule as duration, but with a different translated
            ' message for text that fails to parse.
            Dim alarm_period_value As Integer
            If String.IsNullOrEmpty(Alarm_period) Then
                alarm_period_value = 0
            ElseIf Not Integer.TryParse(Alarm_period, alarm_period_value) Then
                MsgBox(Alarm_period & " " & tlFensavo.Tl(4349) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If

            ' Department, zone and category send the selected TextToValue's Value, or an empty
            ' string when the combo has no selection.
            Dim department As String
            If department_value Is Nothing Then
                department = ""
            Else
                department = department_value.Value
            End If
            Dim zone As String
            If zone_value Is Nothing Then
                zone = ""
            Else
                zone = zone_value.Value
            End If
            Dim category As String
            If category_value Is Nothing Then
                category = ""
            Else
                category = category_value.Value
            End If
            ' A missing schedule or type selection is sent as -1.
            Dim schedule_id As Integer
            If schedule Is Nothing Then
                schedule_id = -1
            Else
                schedule_id = schedule.Id
            End If
            Dim type_id As Integer
            If type Is Nothing Then
                type_id = -1
            Else
                type_id = type.Id
            End If
            Dim rules_value As String
            If rules Is Nothing Then
                rules_value = ""
            Else
                rules_value = rules.Value
            End If
            ' With no authentication mode selected the activity is saved as "NO_SIGNATURE".
            Dim authentication_mode As String
            If authentication_mode_text Is Nothing Then
                authentication_mode = "NO_SIGNATURE"
            Else
                authentication_mode = authentication_mode_text.Value
            End If
            ' A missing special function defaults to 0 rather than -1. Id 0 is one of the ids for
            ' which cbxSpecial_function_SelectedIndexChanged locks the schedule combo.
            Dim special_function_id As Integer
            If special_function_type Is Nothing Then
                special_function_id = 0
            Else
                special_function_id = special_function_type.Id
            End If

            ' With no selection, DirectCast yields Nothing and .ID throws, as does an item of
            ' another type. Both land in the Catch, which falls back to 0 here and to -1 in the
            ' casts below.
            Dim period_type_id As Integer
            Try
                period_type_id = DirectCast(cbxDuration_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                period_type_id = 0
            End Try
            Try
                input_group_id = DirectCast(cbxInput_group.SelectedItem, IDToText).Id
            Catch ex As Exception
                input_group_id = -1
            End Try
            Dim extra_info_1_id As Integer
            Try
                extra_info_1_id = DirectCast(cbeExtra_info_1.SelectedItem, TextToID).ID
            Catch ex As Exception
                extra_info_1_id = -1
            End Try
            Dim output_on_ok_action_list_id As Integer
            Try
                output_on_ok_action_list_id = DirectCast(cbxOutput_on_ok_action_list.SelectedItem, TextToID).ID
            Catch ex As Exception
                output_on_ok_action_list_id = -1
            End Try
            Dim output_on_deviation_action_list_id As Integer
            Try
                output_on_deviation_action_list_id = DirectCast(cbxOutput_on_deviation_action_list.SelectedItem, TextToID).ID
            Catch ex As Exception
                output_on_deviation_action_list_id = -1
            End Try
            Dim output_on_cancel_action_list_id As Integer
            Try
                output_on_cancel_action_list_id = DirectCast(cbxOutput_on_cancel_action_list.SelectedItem, TextToID).ID
            Catch ex As Exception
                output_on_cancel_action_list_id = -1
            End Try
            ' The explicit Nothing check gives the same -1 as the Catch, which still covers an
            ' item that is not a TextToID.
            Dim func_id As Integer
            Try
                If Not cmbFunction.SelectedItem Is Nothing Then
                    func_id = DirectCast(cmbFunction.SelectedItem, TextToID).ID
                Else
                    func_id = -1
                End If
            Catch ex As Exception
                func_id = -1
            End Try

            ' The second timeout follows the same empty-is-zero, abort-on-bad-integer rule, but is
            ' checked after all other selections have been resolved.
            Dim timeout_action_value As Integer
            If String.IsNullOrEmpty(timeout_action) Then
                timeout_action_value = 0
            ElseIf Not Integer.TryParse(timeout_action, timeout_action_value) Then
                MsgBox(timeout_action & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If

            ' When the first process-values entry (index 0) is selected, the delay after creation
            ' is forced to 0 whatever the spinner shows.
            If cmbProcess_values.SelectedIndex = 0 Then
                delay_after_create = 0
            End If

            Dim first_piece As Boolean = ceBlock_first_piece.Checked
            Dim order_bound As Boolean = ceOrder_bound.Checked
            Dim block_pallet_flag As Boolean = ceBlock_pallet_flag.Checked

            ' This cast is outside any inner Try. An item of another type goes to the outer Catch
            ' and shows the save-failed message.
            Dim create_on_create_activity As IDToText = DirectCast(cmbOutput_on_create_create_activity.SelectedItem, IDToText)
            ' Reads the OK quantity spinner again, directly. A spinner value of 0 is sent here as
            ' 0, while quantity_to_create_ok was raised to 1 above.
            Dim quantity_to_create As Integer = CInt(seQuantity_to_create_ok.Value)

            Dim output_on_create_create_activity_id As Integer
            ' Like the other create-activity ids, this stays 0 when nothing is selected.
            If Not create_on_create_activity Is Nothing Then output_on_create_create_activity_id = create_on_create_activity.Id
            Dim output_on_create_create_after As Double
            Dim output_on_create_enter_time As Boolean
            Dim output_on_create_mail_address As String
            Dim output_on_create_mail_title As String
            Dim output_on_create_mail_message As String
            Dim output_on_create_action_list_id As Integer
            ' Any unexpected failure in this block is swallowed. Fields not yet read keep their
            ' defaults: False for the flag, Nothing for the strings and 0 for the action-list id.
            Try
                Try
                    output_on_create_create_after = StringToDouble(tbxOutput_on_create_create_after.Text)
                Catch ex As Exception
                    output_on_create_create_after = -1
                End Try


                output_on_create_enter_time = cbxOutput_on_create_enter_time.Checked
                output_on_create_mail_address = tbxOutput_on_create_mail_address.Text
                output_on_create_mail_title = tbxOutput_on_create_mail_title.Text
                output_on_create_mail_message = tbxOutput_on_create_mail_message.Text


                Try
                    output_on_create_action_list_id = DirectCast(cbxOutput_on_create_action_list.SelectedItem, TextToID).ID
                Catch ex As Exception
                    output_on_create_action_list_id = -1
                End Try
            Catch ex As Exception

            End Try

            Dim output_on_ok_mail_message_group As String = ""

            Dim output_on_deviation_mail_message_group As String = ""
            Dim output_on_cancel_mail_message_group As String = ""
            Dim output_on_create_mail_message_group As String = ""
            ' Each message-group combo sends its TextToValue.Value, or an empty string when
            ' nothing usable is selected.
            Try
                output_on_ok_mail_message_group = DirectCast(cmbOutput_on_ok_message_group.SelectedItem, TextToValue).Value
            Catch ex As Exception
                output_on_ok_mail_message_group = ""
            End Try
            Try
                output_on_deviation_mail_message_group = DirectCast(cmbOutput_on_deviation_message_group.SelectedItem, TextToValue).Value

            Catch ex As Exception
                output_on_deviation_mail_message_group = ""
            End Try
            Try
                output_on_cancel_mail_message_group = DirectCast(cmbOutput_on_cancel_message_group.SelectedItem, TextToValue).Value

            Catch ex As Exception
                output_on_cancel_mail_message_group = ""
            End Try
            Try
                output_on_create_mail_message_group = DirectCast(cmbOutput_on_create_message_group.SelectedItem, TextToValue).Value

            Catch ex As Exception
                output_on_create_mail_message_group = ""
            End Try


            ' A missing or mistyped multiple-order selection is sent as 0.
            Dim multiple_order_setting As Integer = 0
            Try
                multiple_order_setting = DirectCast(cmbMultiple_order_settings.SelectedItem, TextToID).ID
            Catch ex As Exception
                multiple_order_setting = 0
            End Try
            Dim SuppressWarningOnCreateForInactiveTool As Boolean
            Dim SuppressWarningOnCreateForInactivePart As Boolean

            SuppressWarningOnCreateForInactiveTool = cbxSuppress_warning_inactive_tool.Checked
            SuppressWarningOnCreateForInactivePart = cbxSuppress_warning_inactive_part.Checked

            Dim MaintenanceId As Integer
            Dim ShowExtraDescriptionInsteadOfPdf As Boolean
            ShowExtraDescriptionInsteadOfPdf = chkShowExtraDescriptionInsteadOfPDF.Checked

            Try
                ' IIf evaluates both branches, so CInt runs even for non-numeric text and throws,
                ' and the Catch turns "abc" into 0. IsNumeric accepts "12.7", which CInt rounds to
                ' 13.
                MaintenanceId = IIf(IsNumeric(txtMainenanceID.Text), CInt(txtMainenanceID.Text), 0)
            Catch ex As Exception
                MaintenanceId = 0
            End Try

            Dim DeleteIfChecklistIsEmpty As Boolean
            Dim OnlyOnceOrderDetail As Boolean
            Dim UseMultipleChecklists As Boolean
            DeleteIfChecklistIsEmpty = cbDelete_if_checklist_empty.Checked
            OnlyOnceOrderDetail = cbOnly_once_per_order.Checked
            UseMultipleChecklists = cbxUseMultipleChecklists.Checked


            ' Every value is passed positionally, so adding or reordering a field must match the
            ' service method's parameter order exactly. Record_no is passed with the current form
            ' state.
            Dim dsip = objwsAdmin.fensavo_save_internal_activity_25_3_0(StrCompany_id, StrCompany_key, Record_no, Machine_object_no, description, part_no, op_no, duration_value, active, type_id,
                                                             schedule_id, checklist_id, rules_value, timeout_pre_creation_value, manual_start, department, zone, category, tool_if, authentication_mode, special_function_id, part_type, alarm_period_value, period_type_id,
                               output_on_ok_create_activity_id, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message,
                     output_on_deviation_create_activity_id, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message,
               output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_id, extra_info_1_id, output_on_ok_action_list_id, output_on_deviation_action_list_id, output_on_cancel_action_list_id,
               process_values_checklist_id, set_if_value_is, set_to_value, delay_after_create, first_piece, order_bound, timeout_action_value,
               func_id, quantity_to_create_ok, quantity_to_create_deviation, block_pallet_flag, output_on_create_create_activity_id, quantity_to_create, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list_id,
               output_on_ok_mail_message_group, output_on_deviation_mail_message_group, output_on_cancel_mail_message_group, output_on_create_mail_message_group, multiple_order_setting, SuppressWarningOnCreateForInactiveTool, SuppressWarningOnCreateForInactivePart, unique, MaintenanceId, ShowExtraDescriptionInsteadOfPdf, include_questions_with_deviations, DeleteIfChecklistIsEmpty, OnlyOnceOrderDetail, UseMultipleChecklists)

            ' Success requires a valid dataset whose first row reports count = 1. That row's
            ' record_no is the new activity's id, which the multiple-checklist data is saved under
            ' before the form is cleared and reloaded.
            If ds_is_valid(dsip) AndAlso dsip.Tables(0).Rows(0).Item("count") = 1 Then
                Dim activityId As Integer = dsip.Tables(0).Rows(0).Item("record_no")
                activityMultipleChecklist.SaveNew(activityId)
                clear_input()
                load_activities()
                Record_no = -1
            Else
                ' On failure nothing is cleared or reloaded, so the user's input stays in place
                ' for another attempt.
                MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(898) & vbNewLine & tlFensavo.Tl(3437), MsgBoxStyle.Exclamation, tlFensavo.Tl(898))

            End If
            ' Restoring focus after load_activities keeps the user's place in the refreshed grid.
            gvActivities.FocusedRowHandle = focused_row_handle
            gvActivities.TopRowIndex = top_row_index
        Catch ex As Exception
            ' Unexpected errors are logged, the user is told the save failed and the grid view is restored.
            Logg("Exception in ucInternal_activity_admin - btnSave_new_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(898) & vbNewLine & tlFensavo.Tl(3437), MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
            gvActivities.FocusedRowHandle = focused_row_handle
            gvActivities.TopRowIndex = top_row_index
        End Try
    End Sub


    ''' <summary>
    ''' Changing the part reloads the operation numbers, so the op combo reflects the selected part.
    ''' </summary>
    Private Sub cbxPart_no_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            load_op_no()
        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - cbxPart_no_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxMachines_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Department, category and zone are editable only when the selected machine's value is
            ' "ALL". Without a selection their state is left unchanged.
            If cbxMachines.GetSelectedDataRow()("object_no", "description") IsNot Nothing Then
                If DirectCast(cbxMachines.GetSelectedDataRow()("object_no", "description"), TextToValue).Value = "ALL" Then
                    cbxDepartment.Enabled = True
                    cbxCategory.Enabled = True
                    cbxZone.Enabled = True
                Else
                    cbxDepartment.Enabled = False
                    cbxCategory.Enabled = False
                    cbxZone.Enabled = False
                End If
            End If
        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - cbxMachines_SelectedIndexChanged, message: " & ex.Message)

        End Try
    End Sub

    Private Sub cbxSpecial_function_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Special function ids 0, 1 and 2 reset the schedule to its first entry and lock it.
            ' Any other id unlocks it. With no selection the cast throws and is only logged.
            If DirectCast(cbxSpecial_function.SelectedItem, IDToText).Id = 0 Or DirectCast(cbxSpecial_function.SelectedItem, IDToText).Id = 1 Or DirectCast(cbxSpecial_function.SelectedItem, IDToText).Id = 2 Then
                cbxSchedule.SelectedIndex = 0
                cbxSchedule.Enabled = False
            Else
                cbxSchedule.Enabled = True
            End If
        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - cbxSpecial_function_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When an OK follow-up activity is chosen (id not -1), the enter-time checkbox and quantity
    ''' spinner are enabled. The create-after box is enabled only while enter-time is unchecked.
    ''' Otherwise all three are disabled. A missing or mistyped selection counts as -1.
    ''' </summary>
    Private Sub toggle_output_on_ok_enabled()
        Dim create_activity As Integer
        Try
            create_activity = DirectCast(cmbOutput_on_ok_create_activity.SelectedItem, IDToText).Id
        Catch ex As Exception
            create_activity = -1
        End Try

        If Not create_activity = -1 Then
            cbxOutput_on_ok_enter_time.Enabled = True
            tbxOutput_on_ok_create_after.Enabled = Not (cbxOutput_on_ok_enter_time.Checked)
            seQuantity_to_create_ok.Enabled = True
        Else
            tbxOutput_on_ok_create_after.Enabled = False
            cbxOutput_on_ok_enter_time.Enabled = False
            seQuantity_to_create_ok.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors toggle_output_on_ok_enabled for the deviation follow-up controls.
    ''' </summary>
    Private Sub toggle_output_on_deviation_enabled()
        Dim create_activity As Integer
        Try
            create_activity = DirectCast(cmbOutput_on_deviation_create_activity.SelectedItem, IDToText).Id
        Catch ex As Exception
            create_activity = -1
        End Try
        If Not create_activity = -1 Then
            cbxOutput_on_deviation_enter_time.Enabled = True
            tbxOutput_on_deviation_create_after.Enabled = Not (cbxOutput_on_deviation_enter_time.Checked)
            seQuantity_to_create_deviation.Enabled = True
        Else
            tbxOutput_on_deviation_create_after.Enabled = False
            cbxOutput_on_deviation_enter_time.Enabled = False
            seQuantity_to_create_deviation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The checkbox handlers and the combo handlers below call the same toggles, so either change
    ''' recomputes the whole enabled state.
    ''' </summary>
    Private Sub cbxOutput_on_ok_enter_time_CheckedChanged(sender As Object, e As EventArgs) Handles cbxOutput_on_ok_enter_time.CheckedChanged
        toggle_output_on_ok_enabled()
    End Sub

    Private Sub cbxOutput_on_deviation_enter_time_CheckedChanged(sender As Object, e As EventArgs) Handles cbxOutput_on_deviation_enter_time.CheckedChanged
        toggle_output_on_deviation_enabled()
    End Sub

    Private Sub cmbOutput_on_ok_create_activity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOutput_on_ok_create_activity.SelectedIndexChanged
        toggle_output_on_ok_enabled()
    End Sub

    Private Sub cmbOutput_on_deviation_create_activity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOutput_on_deviation_create_activity.SelectedIndexChanged
        toggle_output_on_deviation_enabled()
    End Sub

    Private Sub cbxInput_group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxInput_group.SelectedIndexChanged
        checklist_and_input_group_changed()
    End Sub

    Private Sub cbxChecklists_SelectedIndexChanged(sender As Object, e As EventArgs)
        checklist_and_input_group_changed()
    End Sub

    ''' <summary>
    ''' Keeps the checklist and the input group mutually exclusive. Choosing one (id not -1) while
    ''' the other is -1 disables the other combo, and both at -1 enables both. When both hold real
    ''' ids, no rule applies and the enabled state is left as it was.
    ''' </summary>
    Private Sub checklist_and_input_group_changed()
        Dim input_group_id As Integer
        Dim checklist_id As Integer
        Try
            input_group_id = DirectCast(cbxInput_group.SelectedItem, IDToText).Id
            If Not cbxChecklists.EditValue Is Nothing Then
                ' EditValue can be an IDToText or a plain value convertible with CInt, and both
                ' forms are handled. When it is Nothing, checklist_id keeps its default 0.
                If TypeOf cbxChecklists.EditValue Is IDToText Then
                    checklist_id = DirectCast(cbxChecklists.EditValue, IDToText).Id
                Else
                    checklist_id = CInt(cbxChecklists.EditValue)
                End If
            End If

            If input_group_id = -1 And Not checklist_id = -1 Then
                cbxInput_group.Enabled = False
                cbxChecklists.Enabled = True
            End If
            If checklist_id = -1 And Not input_group_id = -1 Then
                cbxInput_group.Enabled = True
                cbxChecklists.Enabled = False
            End If
            If checklist_id = -1 And input_group_id = -1 Then
                cbxInput_group.Enabled = True
                cbxChecklists.Enabled = True
            End If
        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - checklist_and_input_group_changed, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Requests both the OPC action lists and the message groups from dmDataManager. A failure in
    ''' either request is logged, not shown to the user.
    ''' </summary>
    Private Sub start_data_manager_load()
        Try
            dmDataManager.loadData(clsData.enmDataType.OPCActionList)
            dmDataManager.loadData(clsData.enmDataType.MessageGroup)
        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - load_OPC_action_list, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' All four action-list combos are cleared and refilled with identical items. A Nothing dataset
    ''' leaves them untouched.
    ''' </summary>
    Private Sub load_OPC_action_list_to_list(ByVal dsActionList As DataSet) 'Load all OPC action lists to combobox
        Try


            If dsActionList IsNot Nothing Then
                cbxOutput_on_ok_action_list.Properties.Items.Clear()
                cbxOutput_on_deviation_action_list.Properties.Items.Clear()
                cbxOutput_on_cancel_action_list.Properties.Items.Clear()
                cbxOutput_on_create_action_list.Properties.Items.Clear()
                ' Each combo gets a leading -1 entry, which matches the -1 fallback
                ' btnSave_new_Click uses for "no action list".
                cbxOutput_on_ok_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">")) 'Nothing
                cbxOutput_on_deviation_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">")) 'Nothing
                cbxOutput_on_cancel_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">")) 'Nothing
                cbxOutput_on_create_action_list.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">")) 'Nothing

                ' Rows with a DBNull or -1 record_no, or a DBNull or empty action_name, are
                ' skipped. If Tables(0) is missing, the exception is logged after the combos were
                ' cleared and hold only the -1 entry.
                For Each row As DataRow In dsActionList.Tables(0).Rows
                    Dim record_no As Integer
                    Dim action_name As String
                    record_no = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                    action_name = IIf(IsDBNull(row("action_name")), "", row("action_name"))
                    If Not record_no = -1 And Not action_name = "" Then
                        cbxOutput_on_ok_action_list.Properties.Items.Add(New TextToID(record_no, action_name))
                        cbxOutput_on_deviation_action_list.Properties.Items.Add(New TextToID(record_no, action_name))
                        cbxOutput_on_cancel_action_list.Properties.Items.Add(New TextToID(record_no, action_name))
                        cbxOutput_on_create_action_list.Properties.Items.Add(New TextToID(record_no, action_name))
                    End If
                Next
                ' Selecting index 0 resets every combo to the -1 entry after each reload.
                cbxOutput_on_ok_action_list.SelectedIndex = 0
                cbxOutput_on_deviation_action_list.SelectedIndex = 0
                cbxOutput_on_cancel_action_list.SelectedIndex = 0
                cbxOutput_on_create_action_list.SelectedIndex = 0
            End If

        Catch ex As Exception
            Logg("Exception in ucInternal_activity_admin - load_OPC_action_list_to_list, message: " & ex.Message)
        End Try

    End Sub

End Class
