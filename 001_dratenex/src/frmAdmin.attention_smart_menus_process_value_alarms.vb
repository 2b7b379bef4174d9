' Handles admin menu items and settings controls on the admin form. The update menu items create
' or delete a blockupdate.txt marker file in the working directory. Handlers sync a stop reason's
' machine list with the web service, lazily build admin user controls inside tab pages, and open
' the smart chart form in one of several run modes. Process-value save and delete reload the grid
' and put back its scroll and focus position. Most handlers follow the same error pattern of
' logging, breadcrumbs and a Bugsnag notification. The alarm-code combo delegates to
' check_process_value_alarm_trigger_compare_type to decide which trigger inputs can be edited.
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports Google.Apis.Sheets.v4.Data

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Deleting blockupdate.txt undoes what tsmiBlock_update_Click creates, so the file's presence
    ''' is the only state these two items toggle. File.Delete raises no error when the file is
    ''' already gone, so the success message also appears when updates were not blocked.
    ''' </summary>
    Private Sub tsmiAllow_update_Click(sender As Object, e As EventArgs) Handles tsmiAllow_update.Click

        Try

            ' The path is built from the process working directory, not the executable's folder,
            ' so both items act on whatever directory the application was started in.
            System.IO.File.Delete(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "blockupdate.txt")

            MsgBox(tlFensavo.Tl(2452) & ".", MsgBoxStyle.Information, tlFensavo.Tl(169))

        Catch ex As Exception
            ' The shared error pattern writes the message to the local log, shows a generic
            ' localized error box, records a breadcrumb and sends the exception to Bugsnag, so one
            ' failure is recorded in three places.
            logg("Exception in frmAdmin - tsmiAllow_update_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2197) & ". " & tlFensavo.Tl(2060) & ".", MsgBoxStyle.Critical, tlFensavo.Tl(169))
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAllow_update_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiBlock_update_Click(sender As Object, e As EventArgs) Handles tsmiBlock_update.Click

        Try

            ' File.Create returns an open FileStream, and disposing it at once releases the handle
            ' so the marker is not left locked. If the file already exists it is truncated to
            ' empty, so blocking twice is harmless.
            System.IO.File.Create(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "blockupdate.txt").Dispose()

            MsgBox(tlFensavo.Tl(2451) & ".", MsgBoxStyle.Information, tlFensavo.Tl(169))

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiBlock_update_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2197) & ". " & tlFensavo.Tl(2060) & ".", MsgBoxStyle.Critical, tlFensavo.Tl(169))
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiBlock_update_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the complete machine list for the stop reason chosen in cbxStop_reason_machines.
    ''' Despite the variable name, the combo item's Record_no is used as the stop reason ID. Nothing
    ''' happens without a selection, and the confirmation box appears only after the service call
    ''' returns without throwing.
    ''' </summary>
    Private Sub btnUpdate_machines_for_stop_reason_Click(sender As Object, e As EventArgs) Handles btnUpdate_machines_for_stop_reason.Click

        Dim selected_machine As KeyText
        Dim selected_arr As String()
        Dim i As Integer = 0
        Dim stop_reason_id As Integer
        Dim selected_item As Object
        Try

            selected_machine = cbxStop_reason_machines.SelectedItem
            If selected_machine IsNot Nothing Then

                stop_reason_id = selected_machine.Record_no

                ' The array is sized to the list box's item count, not its selection, so every
                ' listed machine is sent. An empty list gives a zero-length array, which is still
                ' passed to the service.
                selected_arr = New String(0 To lbxStop_reason_selected_machines.Items.Count - 1) {}

                For Each selected_item In lbxStop_reason_selected_machines.Items

                    ' Each entry is the machine's Record_no as text, e.g. items with Record_no 4
                    ' and 9 give {"4", "9"}. A non-KeyText item throws here, before the service
                    ' call, so nothing is sent in that case.
                    selected_arr(i) = CType(selected_item, KeyText).Record_no.ToString
                    i = i + 1
                Next


                objws.fensavo_save_machine_stop_reason_16_1_28(StrCompany_id, StrCompany_key, selected_arr, stop_reason_id)

                ' The button handler is called directly with Nothing arguments; it ignores both,
                ' so passing no sender is acceptable.
                btnMachine_stop_reasons_Click(Nothing, Nothing)

                MsgBox(tlFensavo.Tl(1992), MsgBoxStyle.Information, tlFensavo.Tl(43))

            End If

        Catch ex As Exception

            ' Unlike the update-block items, a failure here is only logged and reported, and the
            ' user gets no message box.
            logg("Errors occurred in btnUpdate_machine_stop_reasons_Click, message : " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUpdate_machine_stop_reasons_Click")
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Discards unsaved moves by reloading both the available and the selected machine lists for
    ''' the chosen stop reason. The two loads use the same Record_no, so the lists stay consistent
    ''' with each other.
    ''' </summary>
    Private Sub btnCancel_machines_for_stop_reason_Click(sender As Object, e As EventArgs) Handles btnCancel_machines_for_stop_reason.Click

        Dim selected_machine As KeyText

        Try

            If cbxStop_reason_machines.SelectedItem IsNot Nothing Then
                selected_machine = CType(cbxStop_reason_machines.SelectedItem, KeyText)

                If selected_machine IsNot Nothing Then
                    load_available_machines(selected_machine.Record_no)
                    load_selected_machines(selected_machine.Record_no)

                End If


            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - btnCancel_machines_for_stop_reason_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCancel_machines_for_stop_reason_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnMachine_stop_reasons_Click(sender As Object, e As EventArgs) Handles btnMachine_stop_reasons.Click

    End Sub

    ''' <summary>
    ''' Lazy pattern shared by several menu items: the user control is created and docked into its
    ''' tab page on the first click only. Later clicks reuse the same instance and call reset()
    ''' before switching tabs, so the page shows a fresh state each time without being rebuilt.
    ''' </summary>
    Private Sub tsmiInternal_activities_schema_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_schema.Click

        If ucInternal_activity_schedule Is Nothing Then

            ucInternal_activity_schedule = New ucInternal_activity_schedule_admin(False)
            tabpInternal_activity_schedule.Controls.Add(ucInternal_activity_schedule)

            ucInternal_activity_schedule.Dock = DockStyle.Fill

        End If
        ' reset() runs on every click, including the first, right after construction.
        ucInternal_activity_schedule.reset()
        tabAdmin.SelectTab(tabpInternal_activity_schedule)


    End Sub

    Private Sub tsmiOdbc_data_sources_Click(sender As Object, e As EventArgs) Handles tsmiOdbc_data_sources.Click
        ' Same create-once pattern; here Dock is set before the control is added to the page,
        ' which gives the same filled layout.
        If ucData_sources Is Nothing Then

            ucData_sources = New ucData_sources_admin()

            ucData_sources.Dock = DockStyle.Fill
            tabpOdbc_data_sources.Controls.Add(ucData_sources)
        End If
        ucData_sources.reset()
        tabAdmin.SelectTab(tabpOdbc_data_sources)
    End Sub

    Private Sub tsmiInternal_activities_checklist_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_checklist.Click

        ' Create-once pattern for the checklist page, reset on every visit.
        If ucInternal_activity_checklist Is Nothing Then

            ucInternal_activity_checklist = New ucInternal_activity_checklist_admin()
            tabpInternal_activity_checklist.Controls.Add(ucInternal_activity_checklist)
            ucInternal_activity_checklist.Dock = DockStyle.Fill

        End If
        ucInternal_activity_checklist.reset()
        tabAdmin.SelectTab(tabpInternal_activity_checklist)

    End Sub

    Private Sub cbxEnable_narrow_logging_CheckedChanged(sender As Object, e As EventArgs) Handles cbxEnable_narrow_logging.CheckedChanged

        Try

            ' The interval combo is editable only while narrow logging is enabled; unchecking
            ' leaves its value in place but locks it.
            cbxNarrow_logging_intervall_seconds.Enabled = cbxEnable_narrow_logging.Checked

        Catch ex As Exception
            logg("Exception in frmAdmin - cbxEnable_narrow_logging_CheckedChange, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxEnable_narrow_logging_CheckedChange")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub cbxOpc_item_log_trigger_CheckedChanged(sender As Object, e As EventArgs) Handles cbxOpc_item_log_trigger.CheckedChanged

        Try

            ' Both bounds follow the checkbox together, so a trigger range can be entered only
            ' while the OPC item trigger is on.
            tbxOpc_item_log_trigger_lower.Enabled = cbxOpc_item_log_trigger.Checked
            tbxOpc_item_log_trigger_upper.Enabled = cbxOpc_item_log_trigger.Checked


        Catch ex As Exception
            logg("Exception in frmAdmin - cbxOpc_item_log_trigger_CheckedChange, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxOpc_item_log_trigger_CheckedChange")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub cbxMachine_log_trigger_CheckedChanged(sender As Object, e As EventArgs) Handles cbxMachine_log_trigger.CheckedChanged

        Try

            ' Same rule as the OPC trigger: lower and upper machine-trigger bounds are editable
            ' only while the checkbox is checked.
            tbxMachine_log_trigger_lower.Enabled = cbxMachine_log_trigger.Checked
            tbxMachine_log_trigger_upper.Enabled = cbxMachine_log_trigger.Checked


        Catch ex As Exception
            logg("Exception in frmAdmin - cbxMachine_log_trigger_CheckedChange, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxMachine_log_trigger_CheckedChange")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a new process value from the form fields. Only when save_process_values reports
    ''' success is the form cleared and the grid reloaded, so rejected input stays on screen for
    ''' correction.
    ''' </summary>
    Private Sub btnProcess_values_save_new_Click(sender As Object, e As EventArgs) Handles btnProcess_values_save_new.Click

        Dim row_handle As Integer
        Dim top_index As Integer

        Try

            ' Focus and scroll position are captured before the reload because
            ' load_process_values_grid rebinds the grid and would otherwise reset them. The
            ' restore is by row handle, which is a position rather than a record, so focus lands
            ' on whatever row now sits there.
            row_handle = gvProcess_values.FocusedRowHandle
            top_index = gvProcess_values.TopRowIndex

            If save_process_values("insert") Then

                empty_process_values_form()
                load_process_values_grid()

                gvProcess_values.FocusedRowHandle = row_handle
                gvProcess_values.TopRowIndex = top_index

            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - btnProcess_values_save_new_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnProcess_values_save_new_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the first selected grid row after a Yes/No confirmation, reloads the grid, restores
    ''' its position and then posts an event to the service. The deleted row is taken from
    ''' GetSelectedRows, while the restored position comes from the focused row, and these can
    ''' differ when several rows are selected.
    ''' </summary>
    Private Sub btnProcess_values_delete_Click(sender As Object, e As EventArgs) Handles btnProcess_values_delete.Click

        Dim row As DataRow
        Dim top_index As Integer
        Dim row_handle As Integer
        Dim process_value_id As String
        Dim process_value_name As String

        Try

            If gvProcess_values.SelectedRowsCount > 0 Then

                row_handle = gvProcess_values.FocusedRowHandle
                top_index = gvProcess_values.TopRowIndex
                row = gvProcess_values.GetDataRow(gvProcess_values.GetSelectedRows()(0))

                If row IsNot Nothing Then

                    process_value_id = CType(row.Item("record_no"), String)
                    ' A DBNull parameter name becomes an empty string; with the check below, such
                    ' a row cannot be deleted from here at all.
                    process_value_name = CType(IIf(IsDBNull(row.Item("parameter_name")), "", row.Item("parameter_name")), String)

                    ' Both the record number and the name must be non-empty before the
                    ' confirmation is shown. The non-short-circuit And evaluates both sides, which
                    ' is harmless for these string checks.
                    If Not String.IsNullOrEmpty(process_value_id) And Not String.IsNullOrEmpty(process_value_name) Then
                        If MsgBox("Are you sure you want to delete " & process_value_name & "?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                            If delete_process_values(process_value_id, process_value_name) Then

                                empty_process_values_form()
                                load_process_values_grid()

                                gvProcess_values.FocusedRowHandle = row_handle
                                gvProcess_values.TopRowIndex = top_index


                                ' The event carries a one-key JSON body holding record_no and uses
                                ' the same ID converted with CInt, so a non-numeric record number
                                ' throws here. Because the delete and reload have already
                                ' happened, such a failure loses only the event, not the deletion.
                                Dim event_data As New GenericJsonDictionary()
                                event_data.Add("record_no", process_value_id)
                                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), event_data.ToJson(), "N", CInt(process_value_id), "", "UpdateProcessParameters")

                            End If
                        End If
                    End If

                End If

            Else

                ' Reached only when no row is selected; a selected row that fails the checks above
                ' exits silently.
                MsgBox("Please select a process value to delete.", MsgBoxStyle.Information, "Delete")

            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - btnProcess_values_delete_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnProcess_values_delete_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The "None" entry is matched by its displayed text. Choosing it locks both high-range boxes,
    ''' and any other entry unlocks them; a cleared selection leaves them as they were.
    ''' </summary>
    Private Sub cbxCollector_io_value_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCollector_io_value.SelectedIndexChanged

        Try

            If cbxCollector_io_value.SelectedItem IsNot Nothing Then

                If cbxCollector_io_value.SelectedItem.ToString = "None" Then

                    tbxCollector_io_high_from_value.Enabled = False
                    tbxCollector_io_high_to_value.Enabled = False


                Else


                    tbxCollector_io_high_from_value.Enabled = True
                    tbxCollector_io_high_to_value.Enabled = True

                End If

            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - cbxCollector_io_value_SelectedIndexChanged, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxCollector_io_value_SelectedIndexChanged")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub cmbeTouch_parameters_pallet_flag_print_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbeTouch_parameters_pallet_flag_print.SelectedIndexChanged

    End Sub

    Private Sub cmbUser_language_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUser_language.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each click builds a new, independent smart chart form and shows it modelessly, so several
    ''' can be open at once. run_mode must be set before Show so the form starts in chart mode.
    ''' </summary>
    Private Sub tsmiAttention_smartchart_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smartchart.Click

        Dim smart_chart_form As New frmAdmin_smart_chart_and_grid

        Try

            smart_chart_form.run_mode = "chart"

            smart_chart_form.Show()

        Catch ex As Exception

            logg("Errors occurred in tsmiSmartchart_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiSmartchart_Click")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub tsmiAttention_smart_slide_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smart_slide.Click

        Dim smart_chart_form As New frmAdmin_smart_chart_and_grid

        Try
            ' Same pattern with the "mixed_slide" run mode; this handler's catch block does
            ' nothing.
            smart_chart_form.run_mode = "mixed_slide"
            smart_chart_form.Show()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cbxChange_on_bad_quality_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChange_on_bad_quality.CheckedChanged


        ' The replacement value for bad-quality readings can be typed only while the option is
        ' checked.
        If cbxChange_on_bad_quality.Checked Then
            tbxValue_on_bad_quality.Enabled = True
        Else
            tbxValue_on_bad_quality.Enabled = False
        End If

    End Sub

    Private Sub tsmiAttention_smart_web_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smart_web.Click

        Dim smart_chart_form As New frmAdmin_smart_chart_and_grid

        Try

            ' Opens a fresh smart form in "web" run mode, set before Show as in the other smart
            ' items.
            smart_chart_form.run_mode = "web"

            smart_chart_form.Show()

        Catch ex As Exception

            logg("Errors occurred in tsmiAttention_smart_web_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smart_web_Click")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub tsmiAttention_smart_gauge_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smart_gauge.Click

        Dim smart_chart_form As New frmAdmin_smart_chart_and_grid

        Try

            ' "gauge" run mode; a new form instance per click, as with the chart item.
            smart_chart_form.run_mode = "gauge"

            smart_chart_form.Show()

        Catch ex As Exception

            logg("Errors occurred in tsmiAttention_smart_gauge_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smart_gauge_Click")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub tsmiAttention_smart_fourpack_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smart_fourpack.Click

        Dim smart_chart_form As New frmAdmin_smart_chart_and_grid

        Try

            ' "four_pack" run mode. The log text reuses the gauge handler's name, so log entries
            ' from here read as gauge errors.
            smart_chart_form.run_mode = "four_pack"

            smart_chart_form.Show()

        Catch ex As Exception

            logg("Errors occurred in tsmiAttention_smart_gauge_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smart_gauge_Click")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    ''' <summary>
    ''' Asks the service to recompile the monitor views and reports two counts from the result. The
    ''' Timeout is raised for this one call and put back on both the success and failure paths.
    ''' </summary>
    Private Sub tsmiUpdate_Monitor_views_Click(sender As Object, e As EventArgs) Handles tsmiUpdate_Monitor_views.Click

        Dim recompile_result = ""
        Dim Message As String


        Dim TimeOutValue As Integer

        Try


            ' The previous Timeout is kept so the override does not persist on the shared objws
            ' proxy for later calls.
            TimeOutValue = objws.Timeout

            'For views with many rows it might take some time. Timeout can be set higher, but the user will most likely not sit at the GUI wait for 600 seconds... 

            objws.Timeout = 30000

            recompile_result = objws.fensavo_recompile_monitor_views(StrCompany_id, StrCompany_key)

            ' An empty result is treated as failure and falls through to the error box below, the
            ' same as an exception.
            If recompile_result <> "" Then

                Message = tlFensavo.Tl(4873) & ":" & divide(recompile_result, ":")(1) & vbNewLine
                Message = Message & tlFensavo.Tl(4874) & ":" & divide(recompile_result, ":")(3) & vbNewLine & vbNewLine

                ' The check is a string comparison on index 3 of divide(recompile_result, ":").
                ' "0" selects the full-success text; any other string, including "00" or a blank,
                ' selects the partial-success text.
                If divide(recompile_result, ":")(3) <> "0" Then

                    Message = Message & tlFensavo.Tl(4876) 'Successfully updated views, but some views had incorrectly set columns

                Else

                    Message = Message & tlFensavo.Tl(4875) 'Successfully updated views

                End If

                MsgBox(Message, MsgBoxStyle.Information, "Fensavo - Admin")

                objws.Timeout = TimeOutValue

                ' Leaving here skips the failure box, which is therefore reached only after an
                ' empty result or a caught exception.
                Exit Sub

            End If

        Catch ex As Exception

            logg("Errors occurred in tsmiUpdate_Monitor_views_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiUpdate_Monitor_views_Click")
            bugsnagClient.Notify(ex)

        End Try

        ' Shown for both an empty service result and any exception from the call or from parsing
        ' the result.
        MsgBox(tlFensavo.Tl(465), MsgBoxStyle.Critical, "Fensavo - Admin") 'Failed to update views

        objws.Timeout = TimeOutValue

    End Sub

    ''' <summary>
    ''' The "none" alarm code locks the compare type, the four thresholds and the link combo. Any
    ''' other code unlocks the compare type and leaves the remaining inputs to
    ''' check_process_value_alarm_trigger_compare_type, so that method's rules also apply when the
    ''' alarm code changes.
    ''' </summary>
    Private Sub cbxAlarm_code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAlarm_code.SelectedIndexChanged

        Dim selected_alarm_code As TextToValue

        Try

            If cbxAlarm_code.SelectedItem IsNot Nothing Then
                selected_alarm_code = cbxAlarm_code.SelectedItem

                If selected_alarm_code IsNot Nothing Then

                    If selected_alarm_code.value = "none" Then

                        cbxProcess_value_alarm_trigger_compare_type.Enabled = False
                        tbxAlarm_trigger_lower_off.Enabled = False
                        tbxAlarm_trigger_lower_on.Enabled = False
                        tbxAlarm_trigger_upper_off.Enabled = False
                        tbxAlarm_trigger_upper_on.Enabled = False
                        cbxProcess_value_alarm_compare_process_record_link_1.Enabled = False

                    Else

                        cbxProcess_value_alarm_trigger_compare_type.Enabled = True

                        check_process_value_alarm_trigger_compare_type()

                    End If


                End If

            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - cbxAlarm_code_SelectedIndexChanged, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxAlarm_code_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sets which alarm-trigger inputs are editable from the alarm code and compare type. It
    ''' repeats the "none" check so it gives the right state when called by itself. Compare ID 0
    ''' enables the four threshold boxes and disables the link combo; IDs 1 and 2 do the reverse.
    ''' Any other ID, or no compare type selected, leaves the thresholds and link combo in whatever
    ''' state they had. For example, after "none" disabled them, choosing a code with no compare
    ''' type keeps them disabled.
    ''' </summary>
    Private Sub check_process_value_alarm_trigger_compare_type()

        Dim selected_alarm_code As TextToValue

        Try

            If cbxAlarm_code.SelectedItem IsNot Nothing Then
                selected_alarm_code = cbxAlarm_code.SelectedItem

                If selected_alarm_code IsNot Nothing Then

                    If selected_alarm_code.value = "none" Then

                        cbxProcess_value_alarm_trigger_compare_type.Enabled = False
                        tbxAlarm_trigger_lower_off.Enabled = False
                        tbxAlarm_trigger_lower_on.Enabled = False
                        tbxAlarm_trigger_upper_off.Enabled = False
                        tbxAlarm_trigger_upper_on.Enabled = False
                        cbxProcess_value_alarm_compare_process_record_link_1.Enabled = False

                    Else

                        cbxProcess_value_alarm_trigger_compare_type.Enabled = True

                        If cbxProcess_value_alarm_trigger_compare_type.SelectedItem IsNot Nothing Then

                            ' DirectCast requires the items to be TextToID; any other item type
                            ' throws here and is logged by the catch below.
                            Dim compare_type As TextToID = DirectCast(cbxProcess_value_alarm_trigger_compare_type.SelectedItem, TextToID)

                            Select Case compare_type.ID
                                Case 0
                                    tbxAlarm_trigger_lower_off.Enabled = True
                                    tbxAlarm_trigger_lower_on.Enabled = True
                                    tbxAlarm_trigger_upper_off.Enabled = True
                                    tbxAlarm_trigger_upper_on.Enabled = True
                                    cbxProcess_value_alarm_compare_process_record_link_1.Enabled = False

                                Case 1
                                    tbxAlarm_trigger_lower_off.Enabled = False
                                    tbxAlarm_trigger_lower_on.Enabled = False
                                    tbxAlarm_trigger_upper_off.Enabled = False
                                    tbxAlarm_trigger_upper_on.Enabled = False
                                    cbxProcess_value_alarm_compare_process_record_link_1.Enabled = True

                                Case 2
                                    tbxAlarm_trigger_lower_off.Enabled = False
                                    tbxAlarm_trigger_lower_on.Enabled = False
                                    tbxAlarm_trigger_upper_off.Enabled = False
                                    tbxAlarm_trigger_upper_on.Enabled = False
                                    cbxProcess_value_alarm_compare_process_record_link_1.Enabled = True
                            End Select

                        End If

                    End If


                End If

            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - check_process_value_alarm_trigger_compare_type, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - check_process_value_alarm_trigger_compare_type")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub TypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TypeToolStripMenuItem.Click

        ' Unlike the create-once pages, the activity types are reloaded on every visit before the
        ' tab is shown.
        load_internal_activity_types()
        tabAdmin.SelectTab(tabpInternal_activity_types)

    End Sub

    ''' <summary>
    ''' A "none" scrap reason locks both trigger bounds, and any other reason unlocks them. With no
    ''' selection, the boxes keep their current state.
    ''' </summary>
    Private Sub cbxScrap_reason_for_trigger_SelectedIndexChanged(sender As Object, e As EventArgs)

        Dim selected_reason As TextToValue

        Try

            If cbxScrap_reason_for_trigger.SelectedItem IsNot Nothing Then
                selected_reason = cbxScrap_reason_for_trigger.SelectedItem

                If selected_reason IsNot Nothing Then

                    If selected_reason.value = "none" Then

                        tbxScrap_trigger_lower.Enabled = False
                        tbxScrap_trigger_upper.Enabled = False

                    Else

                        tbxScrap_trigger_lower.Enabled = True
                        tbxScrap_trigger_upper.Enabled = True

                    End If

                End If

            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - cbxScrap_reason_for_trigger_SelectedIndexChanged, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxScrap_reason_for_trigger_SelectedIndexChanged")
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub tsmiInternal_activities_events_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_events.Click

        If ucInternal_activity_events Is Nothing Then

            ucInternal_activity_events = New ucInternal_activity_events_admin()
            tabpInternal_activity_events.Controls.Add(ucInternal_activity_events)
            ucInternal_activity_events.Dock = DockStyle.Fill

        End If
        ucInternal_activity_events.reset()
        tabAdmin.SelectTab(tabpInternal_activity_events)

    End Sub

    Private Sub LarmkoderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiAlarm_codes.Click
        ' Alarm codes follow the create-once pattern but are prepared with clear() rather than
        ' reset() on each visit.
        If ucLarm_codes Is Nothing Then

            ucLarm_codes = New ucLarm_codes_admin()
            ucLarm_codes.Dock = DockStyle.Fill
            tabpLarm_codes.Controls.Add(ucLarm_codes)
        End If
        ucLarm_codes.clear()
        tabAdmin.SelectTab(tabpLarm_codes)
    End Sub


    Private Sub tsmiProcess_value_limits_Click(sender As Object, e As EventArgs)

        ' Only switches tabs; it neither loads nor resets anything, so the page shows whatever it
        ' last held.
        tabAdmin.SelectTab(tabpProcess_value_limits)

    End Sub

    Private Sub cbxUse_custom_subscription_rate_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_custom_subscription_rate.CheckedChanged

        ' The numeric rate is editable only while the custom subscription rate is enabled;
        ' unchecking locks the value without changing it.
        nudCustom_subscription_rate.Enabled = cbxUse_custom_subscription_rate.Checked

    End Sub
End Class
