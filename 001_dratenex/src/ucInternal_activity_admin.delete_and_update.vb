' Deletes or updates one internal activity record through the objwsAdmin service object, and
' resets the editor controls afterwards. Both handlers work from Record_no, which is -1 when no
' activity is being edited. Delete can fall back to the first selected grid row, while update
' refuses to run without a record. After a successful call each handler reloads the grid with
' load_activities, blanks the editor with clear_input and sets Record_no back to -1, so the next
' action starts from an empty form. Exceptions that reach either handler's outer Catch are only
' written to the log through logg, never shown to the user.
Imports DevExpress.Export.Xl
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.Printing
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing

Partial Public Class ucInternal_activity_admin
    Inherits UserControl

    ''' <summary>
    ''' Picks the activity to delete. The record in the editor wins over the grid selection, and the
    ''' description shown in the confirmation prompt comes from the same source, so the user
    ''' confirms the record whose number is actually sent.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim activity_record_no As Integer
            Dim description As String
            If Record_no <> -1 Then
                activity_record_no = Record_no
                description = tbxDescription.Text
            Else
                ' Only the first selected row is used, even when several rows are selected,
                ' because index 0 of GetSelectedRows is the first selected row handle.
                If gvActivities.SelectedRowsCount > 0 Then
                    Dim row As Integer
                    row = gvActivities.GetSelectedRows(0)
                    ' A DBNull record_no becomes -1 and a DBNull description becomes an empty
                    ' string, so the prompt below can still be built. IIf evaluates both of its
                    ' branches, so each cell value is read twice.
                    activity_record_no = IIf(IsDBNull(gvActivities.GetRowCellValue(row, "record_no")), -1, gvActivities.GetRowCellValue(row, "record_no"))
                    description = IIf(IsDBNull(gvActivities.GetRowCellValue(row, "description")), "", gvActivities.GetRowCellValue(row, "description"))
                Else
                    ' With no record in the editor and no row selected there is nothing to delete,
                    ' so the user is told and the handler returns before any service call.
                    MsgBox(tlFensavo.Tl(4926) + ".", MsgBoxStyle.Information, tlFensavo.Tl(1981))
                    Exit Sub
                End If
            End If
            ' The service is called only after a Yes answer. Any other answer returns before the
            ' reload and reset, leaving the editor, the grid and Record_no untouched.
            If MsgBox(tlFensavo.Tl(2380) + " " + description + "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then
                ' The company id and key go with the record number, the same pair that the update
                ' call below starts with.
                objwsAdmin.fensavo_delete_internal_activity(StrCompany_id, StrCompany_key, activity_record_no)
            Else
                Exit Sub
            End If

            ' The grid is reloaded before clear_input runs, and Record_no is reset last, so a
            ' later Delete or Update cannot target the removed record. If any of these steps
            ' throws, the steps after it are skipped.
            load_activities()
            clear_input()
            Record_no = -1
        Catch ex As Exception
            ' Failures here, including one from the service call, are only logged. The user gets
            ' no message, and the form stays as it was at the failing step.
            logg("Exception in ucInternal_activity_admin - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns every editor control to its default: text boxes emptied, check boxes unchecked,
    ''' spinners set to fixed start values, and list-backed combos moved to their first entry.
    ''' Delete calls it after load_activities, and a successful update calls it before
    ''' load_activities.
    ''' </summary>
    Private Sub clear_input()
        chkIncludeQuestionsWithDeviations.CheckState = CheckState.Unchecked

        txtMainenanceID.Text = ""
        chkShowExtraDescriptionInsteadOfPDF.Checked = False

        ' The operation-number list loses its entries as well as its text, so it holds no choices
        ' until something fills it again.
        cbxOp_no.Items.Clear()
        cbUnique.CheckState = CheckState.Unchecked
        tbxDescription.Text = ""
        cbxPart_no.EditValue = ""
        cbxOp_no.Text = ""
        cbxTool_id.EditValue = ""
        tbxDuration.Text = ""
        tbxPre_create.Text = ""
        tbxAlarm_period.Text = ""
        cbxPart_type.Text = ""
        cxActive.Checked = False
        cxStart_manually.Checked = False


        ' Each guarded combo is moved to index 0 only when it has at least one entry, so an empty
        ' list is left as it is.
        If cbxType.Items.Count > 0 Then cbxType.SelectedIndex = 0
        If cbxSchedule.Items.Count > 0 Then cbxSchedule.SelectedIndex = 0
        If cbxRules.Items.Count > 0 Then cbxRules.SelectedIndex = 0
        ' -1 for the checklist lookup is the same value btnUpdate_Click falls back to when the
        ' checklist value cannot be converted.
        cbxChecklists.EditValue = -1
        ' The machines combo gets the same text that btnUpdate_Click compares against and replaces
        ' with "ALL", so a cleared form saves as all machines unless another machine is picked.
        cbxMachines.EditValue = tlFensavo.Tl(570)
        If cbxDepartment.Items.Count > 0 Then cbxDepartment.SelectedIndex = 0
        If cbxZone.Items.Count > 0 Then cbxZone.SelectedIndex = 0
        If cbxCategory.Items.Count > 0 Then cbxCategory.SelectedIndex = 0
        If cbxAuthentication_mode.Items.Count > 0 Then cbxAuthentication_mode.SelectedIndex = 0
        If cbxSpecial_function.Items.Count > 0 Then cbxSpecial_function.SelectedIndex = 0
        If cbxDuration_type.Items.Count > 0 Then cbxDuration_type.SelectedItem = 0
        cmbOutput_on_ok_create_activity.SelectedItem = -1
        tbxOutput_on_ok_create_after.Text = ""
        cbxOutput_on_ok_enter_time.Checked = False
        tbxOutput_on_ok_mail_address.Text = ""
        tbxOutput_on_ok_mail_title.Text = ""
        tbxOutput_on_ok_mail_message.Text = ""
        cmbOutput_on_deviation_create_activity.SelectedItem = -1
        tbxOutput_on_deviation_create_after.Text = ""
        cbxOutput_on_deviation_enter_time.Checked = False
        tbxOutput_on_deviation_mail_address.Text = ""
        tbxOutput_on_deviation_mail_title.Text = ""
        tbxOutput_on_deviation_mail_message.Text = ""
        tbxOutput_on_cancelled_mail_address.Text = ""
        tbxOutput_on_cancelled_mail_title.Text = ""
        tbxOutput_on_cancelled_mail_message.Text = ""
        If cbxInput_group.Items.Count > 0 Then cbxInput_group.SelectedIndex = 0
        cbeExtra_info_1.SelectedItem = -1

        ' Unlike the combos above, these action-list combos are set to index 0 without a count
        ' check.
        cbxOutput_on_ok_action_list.SelectedIndex = 0
        cbxOutput_on_deviation_action_list.SelectedIndex = 0
        cbxOutput_on_cancel_action_list.SelectedIndex = 0

        ' Index 0 of cmbProcess_values is the state in which btnUpdate_Click forces the delay
        ' after create to 0.
        Me.cmbProcess_values.SelectedIndex = 0

        txtSet_if_value_is.Text = ""
        txtSet_to_value.Text = ""
        ' 60 is the default delay after create. It is sent as shown only when a process value
        ' other than index 0 is chosen.
        nudDelay_after_create.Value = 60
        ceBlock_first_piece.Checked = False
        ceOrder_bound.Checked = False
        tbxCreate_later.Text = ""
        cmbFunction.SelectedItem = -1
        ' Both quantity spinners restart at 1. That is also the minimum btnUpdate_Click enforces
        ' by replacing values of 0 or less with 1.
        seQuantity_to_create_ok.Value = 1
        seQuantity_to_create_deviation.Value = 1
        ceBlock_pallet_flag.Checked = False

        cmbOutput_on_create_create_activity.SelectedItem = -1
        seQuantity_to_create_ok.Value = 1
        tbxOutput_on_create_create_after.Text = ""
        cbxOutput_on_create_enter_time.Checked = False
        tbxOutput_on_create_mail_address.Text = ""
        tbxOutput_on_create_mail_title.Text = ""
        tbxOutput_on_create_mail_message.Text = ""
        cbxOutput_on_create_action_list.SelectedIndex = 0

        ' The four message-group combos start at their first entry, also without a count check.
        cmbOutput_on_ok_message_group.SelectedIndex = 0
        cmbOutput_on_deviation_message_group.SelectedIndex = 0
        cmbOutput_on_cancel_message_group.SelectedIndex = 0
        cmbOutput_on_create_message_group.SelectedIndex = 0

        cmbMultiple_order_settings.SelectedIndex = 0
        cbxSuppress_warning_inactive_tool.Checked = False
        cbxSuppress_warning_inactive_part.Checked = False

        cbDelete_if_checklist_empty.CheckState = CheckState.Unchecked
        cbOnly_once_per_order.CheckState = CheckState.Unchecked

        cbxUseMultipleChecklists.Checked = False
    End Sub
    ''' <summary>
    ''' Reads every editor control into a local value, checks the free-text numeric fields, then
    ''' sends the whole activity to the service in one call keyed by Record_no. Unreadable or empty
    ''' selections are turned into defaults (-1, 0, an empty string or "NO_SIGNATURE") rather than
    ''' rejected. Only an empty description, or a duration, pre-create, create-later or alarm period
    ''' that does not parse as an Integer, stops the save.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' An update needs a record in the editor; without one the user is told and nothing is
            ' sent.
            If Record_no <> -1 Then
                Dim unique As Boolean
                Dim description As String
                Dim duration As String
                unique = cbUnique.Checked
                description = tbxDescription.Text
                duration = tbxDuration.Text

                Dim machine_id As String
                ' If converting EditValue to a String throws, the machine id falls back to an
                ' empty string.
                Try
                    machine_id = cbxMachines.EditValue
                Catch
                    machine_id = ""
                End Try
                ' The display text for all machines is replaced by the literal "ALL" before
                ' sending, and clear_input puts that same display text back.
                If machine_id = tlFensavo.Tl(570) Then
                    machine_id = "ALL"
                End If
                Dim operator_id As String
                operator_id = cbxOp_no.Text

                Dim part_id As String
                Try
                    part_id = cbxPart_no.EditValue
                Catch
                    part_id = ""
                End Try
                Dim checklist_temp_id As Integer
                ' A checklist value that cannot be converted to Integer, for example an empty
                ' string, ends up as -1.
                Try
                    checklist_temp_id = cbxChecklists.EditValue
                Catch ex As Exception
                    checklist_temp_id = -1
                End Try

                Dim pre_create As String
                Dim create_later As String
                Dim alarm_period As String
                Dim tool_id_to_validate As String
                Dim part_type As String


                Dim type As IDToText     'Activity_type
                Dim schedule As IDToText         'Activity_schedule
                Dim rules As TextToValue  'activity_rules
                Dim department_id As TextToValue    'Department
                Dim zone_id As TextToValue         'Zone_id
                Dim category_id As TextToValue           'Category_id
                Dim authentication_mode As TextToValue   'authentication_mode
                Dim special_function As IDToText    'special_function
                Dim set_if_value_is As String
                Dim set_to_value As String
                Dim delay_after_create As String
                Dim quantity_to_create_ok As Integer
                Dim quantity_to_create_deviation As Integer


                pre_create = tbxPre_create.Text
                create_later = tbxCreate_later.Text
                alarm_period = tbxAlarm_period.Text
                tool_id_to_validate = cbxTool_id.EditValue
                part_type = cbxPart_type.Text

                ' These casts from SelectedItem to the declared item classes sit outside the local
                ' Try blocks. A combo holding another kind of item therefore throws and ends the
                ' whole update in the outer Catch, while an empty selection simply gives Nothing,
                ' which is handled further down.
                type = cbxType.SelectedItem
                schedule = cbxSchedule.SelectedItem
                rules = cbxRules.SelectedItem
                department_id = cbxDepartment.SelectedItem
                zone_id = cbxZone.SelectedItem
                category_id = cbxCategory.SelectedItem
                authentication_mode = cbxAuthentication_mode.SelectedItem
                special_function = cbxSpecial_function.SelectedItem

                ' Both set values are trimmed, so leading and trailing spaces are never saved; "
                ' 5 " is sent as "5".
                set_if_value_is = txtSet_if_value_is.Text.Trim
                set_to_value = txtSet_to_value.Text.Trim

                ' The spinner's Decimal value is converted to a String, so 60 becomes "60".
                delay_after_create = nudDelay_after_create.Value

                quantity_to_create_ok = Convert.ToInt32(seQuantity_to_create_ok.Value)
                quantity_to_create_deviation = Convert.ToInt32(seQuantity_to_create_deviation.Value)

                ' Quantities of 0 or less are raised to 1. A spinner value of -3, for example, is
                ' sent as 1.
                If IsDBNull(quantity_to_create_ok) Or quantity_to_create_ok <= 0 Then
                    quantity_to_create_ok = 1
                End If
                If IsDBNull(quantity_to_create_deviation) Or quantity_to_create_deviation <= 0 Then
                    quantity_to_create_deviation = 1
                End If

                Dim active As Boolean
                Dim start_manually As Boolean
                active = cxActive.Checked
                start_manually = cxStart_manually.Checked

                Dim activity_on_ok_create As Integer
                Dim ui_activity As IDToText
                ui_activity = cmbOutput_on_ok_create_activity.SelectedItem
                ' When no activity is chosen, the Id stays at the Integer default 0, and 0 is what
                ' is sent.
                If ui_activity IsNot Nothing Then activity_on_ok_create = ui_activity.Id

                Dim activity_on_ok_create_after As Double
                Try
                    ' Any exception from StringToDouble leaves the on-OK create-after delay at -1.
                    activity_on_ok_create_after = StringToDouble(tbxOutput_on_ok_create_after.Text)
                Catch ex As Exception
                    activity_on_ok_create_after = -1
                End Try
                Dim activity_on_ok_enter_time As Boolean
                activity_on_ok_enter_time = cbxOutput_on_ok_enter_time.Checked
                Dim activity_on_ok_mail_address, activity_on_ok_mail_title, activity_on_ok_mail_message As String
                activity_on_ok_mail_address = tbxOutput_on_ok_mail_address.Text
                activity_on_ok_mail_title = tbxOutput_on_ok_mail_title.Text
                activity_on_ok_mail_message = tbxOutput_on_ok_mail_message.Text

                Dim activity_on_deviation_create As Integer
                Dim ui_activity_deviation As IDToText
                ui_activity_deviation = cmbOutput_on_deviation_create_activity.SelectedItem
                ' As with the OK output, no chosen activity leaves 0 as the id sent.
                If ui_activity_deviation IsNot Nothing Then activity_on_deviation_create = ui_activity_deviation.Id

                Dim work = tbxOutput_on_deviation_create_after.Text
                Dim activity_on_deviation_create_after As Double
                Try
                    ' Any exception from StringToDouble sets this delay to -1, the same fallback
                    ' as the OK delay.
                    activity_on_deviation_create_after = StringToDouble(tbxOutput_on_deviation_create_after.Text)
                Catch ex As Exception
                    activity_on_deviation_create_after = -1
                End Try

                Dim activity_on_deviation_enter_time As Boolean
                activity_on_deviation_enter_time = cbxOutput_on_deviation_enter_time.Checked
                Dim activity_on_deviation_mail_address, activity_on_deviation_mail_title, activity_on_deviation_mail_message As String
                activity_on_deviation_mail_address = tbxOutput_on_deviation_mail_address.Text
                activity_on_deviation_mail_title = tbxOutput_on_deviation_mail_title.Text
                activity_on_deviation_mail_message = tbxOutput_on_deviation_mail_message.Text

                Dim activity_on_cancelled_mail_address, activity_on_cancelled_mail_title, activity_on_cancelled_mail_message As String
                activity_on_cancelled_mail_address = tbxOutput_on_cancelled_mail_address.Text
                activity_on_cancelled_mail_title = tbxOutput_on_cancelled_mail_title.Text
                activity_on_cancelled_mail_message = tbxOutput_on_cancelled_mail_message.Text

                ' cmbProcess_values holds TextToID items, so the id is read through ID below, and
                ' Nothing gives -1.
                Dim process_values As TextToID = cmbProcess_values.SelectedItem
                Dim i_include_questions_with_deviations = chkIncludeQuestionsWithDeviations.Checked

                ' Validation runs only after all controls have been read. The first failing check
                ' shows a message and returns, so nothing is sent and the editor keeps the user's
                ' input for correction.
                If String.IsNullOrEmpty(description) Then
                    MsgBox(tlFensavo.Tl(4350), MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If
                Dim duration_int As Integer
                ' An empty field counts as 0; otherwise the text must parse as an Integer. "15"
                ' becomes 15, while "1.5" or "abc" is rejected with a message that repeats the bad
                ' text.
                If String.IsNullOrEmpty(duration) Then
                    duration_int = 0
                ElseIf Not Integer.TryParse(duration, duration_int) Then
                    MsgBox(duration & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If
                Dim pre_create_int As Integer
                If String.IsNullOrEmpty(pre_create) Then
                    pre_create_int = 0
                ElseIf Not Integer.TryParse(pre_create, pre_create_int) Then
                    MsgBox(pre_create & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If
                Dim create_later_int As Integer
                If String.IsNullOrEmpty(create_later) Then
                    create_later_int = 0
                ElseIf Not Integer.TryParse(create_later, create_later_int) Then
                    MsgBox(create_later & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If

                Dim alarm_period_int As Integer
                If String.IsNullOrEmpty(alarm_period) Then
                    alarm_period_int = 0
                ElseIf Not Integer.TryParse(alarm_period, alarm_period_int) Then
                    ' The alarm period follows the same parse rule but shows a different message
                    ' text.
                    MsgBox(alarm_period & " " & tlFensavo.Tl(4949) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If

                Dim department As String
                ' Missing department, zone or category selections are sent as empty strings.
                ' Schedule and type fall back to -1 instead.
                If department_id Is Nothing Then
                    department = ""
                Else
                    department = department_id.Value
                End If
                Dim zone As String
                If zone_id Is Nothing Then
                    zone = ""
                Else
                    zone = zone_id.Value
                End If
                Dim category As String
                If category_id Is Nothing Then
                    category = ""
                Else
                    category = category_id.Value
                End If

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
                Dim rules_text As String
                If rules Is Nothing Then
                    rules_text = ""
                Else
                    rules_text = rules.Value
                End If
                Dim authentication_mode_text As String
                ' With no authentication mode selected, the activity is saved with "NO_SIGNATURE".
                If authentication_mode Is Nothing Then
                    authentication_mode_text = "NO_SIGNATURE"
                Else
                    authentication_mode_text = authentication_mode.Value
                End If

                Dim special_function_id As Integer
                ' A missing special function is sent as 0, not -1 like the other missing ids.
                If special_function Is Nothing Then
                    special_function_id = 0
                Else
                    special_function_id = special_function.Id
                End If

                Dim process_values_id As Integer
                If process_values Is Nothing Then
                    process_values_id = -1
                Else
                    process_values_id = process_values.ID
                End If

                Dim duration_type As Integer
                ' Reading ID from a Nothing selection throws, as does casting an item of another
                ' class. Each Try here turns both cases into a fallback: 0 for the duration type
                ' and -1 for the input group, extra info, action lists and function.
                Try
                    duration_type = DirectCast(cbxDuration_type.SelectedItem, TextToID).ID
                Catch ex As Exception
                    duration_type = 0
                End Try

                Dim input_group_id As Integer
                Try
                    input_group_id = DirectCast(cbxInput_group.SelectedItem, IDToText).Id
                Catch ex As Exception
                    input_group_id = -1
                End Try
                Dim extra_info_id As Integer
                Try
                    extra_info_id = DirectCast(cbeExtra_info_1.SelectedItem, TextToID).ID
                Catch ex As Exception
                    extra_info_id = -1
                End Try

                Dim output_on_ok_action_list As Integer
                Try
                    output_on_ok_action_list = DirectCast(cbxOutput_on_ok_action_list.SelectedItem, TextToID).ID
                Catch ex As Exception
                    output_on_ok_action_list = -1
                End Try
                Dim output_on_deviation_action_list As Integer
                Try
                    output_on_deviation_action_list = DirectCast(cbxOutput_on_deviation_action_list.SelectedItem, TextToID).ID
                Catch ex As Exception
                    output_on_deviation_action_list = -1
                End Try
                Dim output_on_cancel_action_list As Integer
                Try
                    output_on_cancel_action_list = DirectCast(cbxOutput_on_cancel_action_list.SelectedItem, TextToID).ID
                Catch ex As Exception
                    output_on_cancel_action_list = -1
                End Try

                Dim function_id As Integer
                Try
                    function_id = DirectCast(cmbFunction.SelectedItem, TextToID).ID
                Catch ex As Exception
                    function_id = -1
                End Try


                If String.IsNullOrEmpty(create_later) Then
                    create_later_int = 0
                ElseIf Not Integer.TryParse(create_later, create_later_int) Then
                    MsgBox(create_later & " " & tlFensavo.Tl(4932) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If

                ' This runs after the spinner was read, so the value set here overrides whatever
                ' the spinner showed.
                If Me.cmbProcess_values.SelectedIndex = 0 Then
                    'If process values is not selected, delay after create can't be selected and should be set to 0
                    delay_after_create = 0
                End If

                Dim block_first_piece As Boolean = ceBlock_first_piece.Checked
                Dim order_bound As Boolean = ceOrder_bound.Checked
                Dim block_pallet_flag As Boolean = ceBlock_pallet_flag.Checked

                ' The focused row and scroll position are captured before saving and restored
                ' after the reload, so the user stays at the same place in the list.
                Dim selected_row = gvActivities.FocusedRowHandle
                Dim scroll_position = gvActivities.TopRowIndex

                Dim activity_on_ok_create_2 As Integer
                Dim ui_activity_on_create_ok As IDToText
                ui_activity_on_create_ok = cmbOutput_on_create_create_activity.SelectedItem

                ' This reads the same spinner as quantity_to_create_ok but skips the raise-to-1
                ' step, so its raw value is what is sent for the on-create output.
                Dim seQuantity_to_create_ok_2 = Convert.ToInt32(seQuantity_to_create_ok.Value)


                ' No chosen on-create activity leaves the Integer default 0 as the id sent.
                If ui_activity_on_create_ok IsNot Nothing Then activity_on_ok_create_2 = ui_activity_on_create_ok.Id
                Dim activity_on_ok_create_after_2 As Double
                Dim activity_on_ok_create_enter_time As Boolean
                Dim activity_on_create_ok_mail_address As String
                Dim activity_on_create_ok_mail_title As String
                Dim activity_on_create_ok_mail_message As String
                Dim output_on_create_ok_action_list As Integer
                ' The on-create settings are gathered inside an extra Try. If reading a control
                ' there throws, the variables not yet assigned keep their defaults (0, False or
                ' Nothing) and the save continues.
                Try
                    Try
                        activity_on_ok_create_after_2 = StringToDouble(tbxOutput_on_create_create_after.Text)
                    Catch ex As Exception
                        activity_on_ok_create_after_2 = -1
                    End Try
                    activity_on_ok_create_enter_time = cbxOutput_on_create_enter_time.Checked
                    activity_on_create_ok_mail_address = tbxOutput_on_create_mail_address.Text
                    activity_on_create_ok_mail_title = tbxOutput_on_create_mail_title.Text
                    activity_on_create_ok_mail_message = tbxOutput_on_create_mail_message.Text
                    Try
                        output_on_create_ok_action_list = DirectCast(cbxOutput_on_create_action_list.SelectedItem, TextToID).ID
                    Catch ex As Exception
                        output_on_create_ok_action_list = -1
                    End Try

                Catch ex As Exception

                End Try
                Dim output_on_ok_message_group As String = ""
                Dim output_on_deviation_message_group As String = ""
                Dim output_on_cancel_message_group As String = ""

                Dim output_on_create_message_group As String = ""

                ' Message groups are TextToValue items whose Value is sent; an empty selection or
                ' another item class sends an empty string.
                Try
                    output_on_ok_message_group = DirectCast(cmbOutput_on_ok_message_group.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    output_on_ok_message_group = ""
                End Try
                Try
                    output_on_deviation_message_group = DirectCast(cmbOutput_on_deviation_message_group.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    output_on_deviation_message_group = ""
                End Try
                Try
                    output_on_cancel_message_group = DirectCast(cmbOutput_on_cancel_message_group.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    output_on_cancel_message_group = ""
                End Try
                Try
                    output_on_create_message_group = DirectCast(cmbOutput_on_create_message_group.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    output_on_create_message_group = ""
                End Try

                Dim multiple_order_settings As Integer = 0
                ' Multiple-order settings default to 0 when nothing usable is selected.
                Try
                    multiple_order_settings = DirectCast(cmbMultiple_order_settings.SelectedItem, TextToID).ID
                Catch ex As Exception
                    multiple_order_settings = 0
                End Try

                Dim suppress_warning_inactive_tool As Boolean
                suppress_warning_inactive_tool = cbxSuppress_warning_inactive_tool.Checked
                Dim suppress_warning_inactive_part As Boolean
                suppress_warning_inactive_part = cbxSuppress_warning_inactive_part.Checked
                Dim maintenance_id As Integer
                Try
                    ' Only numeric text becomes a maintenance id. IIf evaluates CInt even for
                    ' non-numeric text such as "abc", which throws, and the Catch then supplies
                    ' the same 0 that IsNumeric would have chosen.
                    maintenance_id = IIf(IsNumeric(txtMainenanceID.Text), CInt(txtMainenanceID.Text), 0)
                Catch ex As Exception
                    maintenance_id = 0
                End Try
                Dim long_description As Boolean

                long_description = IIf(chkShowExtraDescriptionInsteadOfPDF.Checked = True, True, False)

                Dim delete_if_checklist_is_empty As Boolean = cbDelete_if_checklist_empty.Checked
                Dim only_once_per_order As Boolean = cbOnly_once_per_order.Checked
                Dim use_multiple_checklists As Boolean = cbxUseMultipleChecklists.Checked

                ' All collected values go to the service in one positional call, so the argument
                ' order must match the service method's parameter list exactly. A field added to
                ' the form needs a matching argument here and a matching reset in clear_input.
                Dim ds As DataSet = objwsAdmin.fensavo_update_internal_activity_25_3_0(StrCompany_id, StrCompany_key, Record_no, machine_id,
                                                                         description, part_id, operator_id,
                                                                         duration_int, active, type_id, schedule_id,
                                                                        checklist_temp_id, rules_text, pre_create_int,
                                                                        start_manually, department, zone, category, tool_id_to_validate,
                                                                        authentication_mode_text, special_function_id, part_type, alarm_period_int,
                                                                        duration_type, activity_on_ok_create, activity_on_ok_create_after,
                                                                        activity_on_ok_enter_time, activity_on_ok_mail_address, activity_on_ok_mail_title, activity_on_ok_mail_message,
                                                                        activity_on_deviation_create, activity_on_deviation_create_after, activity_on_deviation_enter_time,
                                                                        activity_on_deviation_mail_address, activity_on_deviation_mail_title, activity_on_deviation_mail_message,
                                                                        activity_on_cancelled_mail_address, activity_on_cancelled_mail_title, activity_on_cancelled_mail_message,
                                                                        input_group_id, extra_info_id, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values_id,
                                                                        set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later_int, function_id,
                                                                        quantity_to_create_ok, quantity_to_create_deviation, block_pallet_flag,
                                                                        activity_on_ok_create_2, seQuantity_to_create_ok_2, activity_on_ok_create_after_2, activity_on_ok_create_enter_time,
                                                                        activity_on_create_ok_mail_address, activity_on_create_ok_mail_title, activity_on_create_ok_mail_message, output_on_create_ok_action_list,
                                                                        output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group,
                                                                        output_on_create_message_group,
                                                                        multiple_order_settings, suppress_warning_inactive_tool, suppress_warning_inactive_part, unique, maintenance_id, long_description, i_include_questions_with_deviations, delete_if_checklist_is_empty, only_once_per_order, use_multiple_checklists)

                ' The multiple-checklist data is saved for Record_no before the result is checked,
                ' so it runs whether or not the update reports success.
                activityMultipleChecklist.SaveNew(Record_no)
                ' Success needs a dataset that ds_is_valid accepts and a count in the first row
                ' that converts to True, that is a nonzero count. A count of 0 shows an error box
                ' and keeps the record in the editor for another try.
                If ds_is_valid(ds) AndAlso ds.Tables(0).Rows(0)("count") Then
                    clear_input()
                    load_activities()
                    ' Record_no is reset only on success, so after a failure the same record can
                    ' be saved again without selecting it anew.
                    Record_no = -1
                Else
                    MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(898) & vbCrLf & tlFensavo.Tl(3437), MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
                End If
                ' These lines run on both success and failure, putting focus and scroll back to
                ' the values captured before the service call.
                gvActivities.FocusedRowHandle = selected_row
                gvActivities.TopRowIndex = scroll_position

            Else    'No activity is selected in grid
                MsgBox(tlFensavo.Tl(4933) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
            End If
        Catch ex As Exception
            ' Failures not caught by the local Try blocks end the update here and are only logged,
            ' so a partly gathered save is never sent.
            logg("Exception in ucInternal_activity_admin - btnUpdate_click, message: " & ex.Message)
        End Try
    End Sub

End Class
