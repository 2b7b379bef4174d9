' Admin-form handlers that open configuration panels and keep dependent inputs enabled or disabled
' to match their controlling checkboxes. Most menu handlers select a tab and, on the first click
' only, create that tab's user control and dock it into the page, caching it in a form-level field
' so later clicks reuse the same instance and keep its state. The other handlers build a new
' frmEmpty_user_control_form around a fresh user control on every click, so several such windows
' can be open at once unless the window is shown modally. Failures are mostly logged through logg,
' recorded as a breadcrumb and sent to bugsnagClient, and are not rethrown.
Imports System.Data.SqlClient
Imports DevExpress.Docs
Imports Newtonsoft.Json
Imports NCalc
Imports dratenex.dorvario.fensavo_service

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub tsmiCopy_settings_machine_Click(sender As Object, e As EventArgs) Handles tsmiCopy_settings_machine.Click
        ' A new host window and user control are built on every click; Show is non-modal, so
        ' repeated clicks open independent copies.
        Dim frmAdmin As New frmEmpty_user_control_form
        Dim uc_admin_copy_settings_machine As New ucAdmin_copy_settings_machine
        Try
            frmAdmin.Text = tlFensavo.Tl(5731) ' "Copy machine settings"
            frmAdmin.Size = New Point(450, 250)
            ' Setting MaximumSize and MinimumSize to the same value fixes the window at 450 by
            ' 250, so the user cannot resize it.
            frmAdmin.MaximumSize = frmAdmin.Size
            frmAdmin.MinimumSize = frmAdmin.Size
            uc_admin_copy_settings_machine.Dock = DockStyle.Fill
            frmAdmin.Controls.Add(uc_admin_copy_settings_machine)
            uc_admin_copy_settings_machine.Visible = True
            frmAdmin.Show()
        Catch ex As Exception
            ' The same three-step reporting (local log, breadcrumb, then Notify with the
            ' exception) recurs in most handlers here; the exception is consumed, so the menu
            ' click simply ends.
            logg("Exceptions occurred in frmAdmin, tsmiCopy_settings_machine_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiCopy_settings_machine_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiMachinespecific_stopreason_SMI_machines_having_stopreason_Click(sender As Object, e As EventArgs) Handles tsmiMachinespecific_stopreason_SMI_machines_having_stopreason.Click
        Try
            tabAdmin.SelectTab(tabpMachines_having_stop_reasons)
            ' The control is created only while the field is Nothing, so the tab page receives
            ' exactly one instance however often the menu is clicked.
            If ucAdmin_machines_having_stop_reasons Is Nothing Then
                ucAdmin_machines_having_stop_reasons = New ucAdmin_machines_having_stop_reasons
                tabpMachines_having_stop_reasons.Controls.Add(ucAdmin_machines_having_stop_reasons)
                ucAdmin_machines_having_stop_reasons.Dock = DockStyle.Fill
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsmiInternal_activities_certificate_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_certificate.Click
        tabAdmin.SelectTab(tabpCertificate)
        ' Unlike most handlers here this one has no Try block, so an exception from the
        ' constructor reaches the caller of the click event.
        If ucInternal_activities_certificate Is Nothing Then
            ucInternal_activities_certificate = New ucInternal_activities_certificate
            tabpCertificate.Controls.Add(ucInternal_activities_certificate)
            ucInternal_activities_certificate.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub tsmiInternal_activities_warn_by_machine_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_warn_by_machine.Click
        Try
            ' Here the control is created and docked before the tab is selected, and unlike the
            ' other lazy tabs the handler then reconfigures and reloads it on every click, not
            ' just the first.
            If ucInternal_activity_machine Is Nothing Then
                ucInternal_activity_machine = New ucInternal_activity_machine
                tabpInternal_activities_machine.Controls.Add(ucInternal_activity_machine)
                ucInternal_activity_machine.Dock = DockStyle.Fill
            End If

            tabAdmin.SelectedTab = tabpInternal_activities_machine
            ' May_Perform and header are set before load_form so that the reload sees the values
            ' for this view; they are reapplied on each click in case other code changed them.
            ucInternal_activity_machine.May_Perform = False
            ucInternal_activity_machine.header = False
            ucInternal_activity_machine.load_form()

        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiCopy_settings_machine_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiCopy_settings_machine_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub ScheduleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiShift_handover_schedule.Click
        tabAdmin.SelectTab(tabpShift_overhand_schedule)
        If ucAdmin_shift_overhand_create_schedule Is Nothing Then
            ' The field is filled with a ucInternal_activity_schedule_admin built with True, not
            ' with a control of a type matching the field's name; any change to this constructor
            ' argument alters what this tab shows.
            ucAdmin_shift_overhand_create_schedule = New ucInternal_activity_schedule_admin(True)
            tabpShift_overhand_schedule.Controls.Add(ucAdmin_shift_overhand_create_schedule)
            ucAdmin_shift_overhand_create_schedule.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub tsmiShift_handover_Click_1(sender As Object, e As EventArgs) Handles tsmiShift_handover.Click
        Dim frmAdmin As New frmEmpty_user_control_form
        Dim uc_admin_shift_handover_header As New ucAdmin_shift_handover_header
        Try
            frmAdmin.Text = tlFensavo.Tl(5832) ' "Create shift handover"
            frmAdmin.Size = New Point(1025, 701)
            ' Only a minimum size is set, so this 1025 by 701 window can grow but not shrink below
            ' its starting size.
            frmAdmin.MinimumSize = frmAdmin.Size
            uc_admin_shift_handover_header.Dock = DockStyle.Fill
            frmAdmin.Controls.Add(uc_admin_shift_handover_header)
            uc_admin_shift_handover_header.Visible = True
            frmAdmin.Show()
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiCopy_settings_machine_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiCopy_settings_machine_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiCreate_scheduled_report_Click(sender As Object, e As EventArgs) Handles tsmiCreate_scheduled_report.Click
        Try
            tabAdmin.SelectTab(tabpShift_overhand_create_report)
            ' The field checked here is ucAdmin_shift_overhand_schedule, distinct from the
            ' ucAdmin_shift_overhand_create_schedule field used by the schedule menu, so the two
            ' tabs hold separate instances.
            If ucAdmin_shift_overhand_schedule Is Nothing Then
                ucAdmin_shift_overhand_schedule = New ucAdmin_shift_overhand_schedules
                tabpShift_overhand_create_report.Controls.Add(ucAdmin_shift_overhand_schedule)
                ucAdmin_shift_overhand_schedule.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiCreate_scheduled_report_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiCreate_scheduled_report_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiBELVOZA_date_codes_Click(sender As Object, e As EventArgs) Handles tsmiBELVOZA_date_codes.Click
        Try
            tabAdmin.SelectTab(tabpBELVOZA_date_codes)
            ' The control is created once and kept, so switching away and back to this tab
            ' preserves whatever it is showing.
            If ucAdmin_BELVOZA_date_codes Is Nothing Then
                ucAdmin_BELVOZA_date_codes = New ucAdmin_BELVOZA_date_codes
                tabpBELVOZA_date_codes.Controls.Add(ucAdmin_BELVOZA_date_codes)
                ucAdmin_BELVOZA_date_codes.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiBELVOZA_date_codes_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiBELVOZA_date_codes_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only the interval checkbox is wired to recompute here; the same routine has to be called
    ''' wherever the other checkboxes it reads change.
    ''' </summary>
    Private Sub cbxUse_stop_reason_interval_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_stop_reason_interval.CheckedChanged
        Toggle_process_values_stop_reason_enabled()
    End Sub

    ''' <summary>
    ''' Derives the Enabled state of the stop-reason inputs from three checkboxes; example: with
    ''' cbxSet_stop_reason checked, interval checked and use-process-value unchecked, the constant
    ''' code box and the lower and upper bounds are enabled while the record-link combo and the
    ''' trigger and confirm value boxes are disabled.
    ''' </summary>
    Private Sub Toggle_process_values_stop_reason_enabled()
        ' These four assignments must stay first, because later lines read the Enabled values
        ' written here; moving them down would make those lines use stale values.
        cbxStop_reason_use_process_value.Enabled = cbxSet_stop_reason.Checked
        cbxUse_stop_reason_interval.Enabled = cbxSet_stop_reason.Checked
        tbxStop_reason_stop_code_prefix.Enabled = cbxSet_stop_reason.Checked
        cbxProcess_value_continous_stop.Enabled = cbxSet_stop_reason.Checked
        ' When cbxSet_stop_reason is unchecked, cbxStop_reason_use_process_value was just
        ' disabled, so the record link is disabled even if that checkbox still shows a tick.
        cmbStop_reason_stop_code_record_link.Enabled = cbxStop_reason_use_process_value.Checked And cbxStop_reason_use_process_value.Enabled
        ' The trigger and confirm values apply only to the non-interval mode, so checking the
        ' interval option disables both even while stop reasons are on.
        txtStop_reason_confirm_value_process_value.Enabled = cbxSet_stop_reason.Checked And Not cbxUse_stop_reason_interval.Checked
        ' The constant code and the record-link combo are opposites: exactly one is enabled while
        ' use-process-value is enabled, and neither is enabled otherwise.
        txtStop_reason_stop_code_constant.Enabled = Not cbxStop_reason_use_process_value.Checked And cbxStop_reason_use_process_value.Enabled
        txtStop_reason_trigger_value_process_value.Enabled = cbxSet_stop_reason.Checked And Not cbxUse_stop_reason_interval.Checked
        ' The lower and upper bounds follow the interval checkbox, and through its Enabled flag
        ' set above they are disabled whenever cbxSet_stop_reason is off.
        tbxStop_reason_lower_value.Enabled = cbxUse_stop_reason_interval.Checked And cbxUse_stop_reason_interval.Enabled
        tbxStop_reason_upper_value.Enabled = cbxUse_stop_reason_interval.Checked And cbxUse_stop_reason_interval.Enabled
    End Sub

    Private Sub PerformanceMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiPerformanceMonitor.Click
        Try
            tabAdmin.SelectTab(tabpPerformance_monitor)
            ' Each of the five monitor controls is checked and created on its own, so if one
            ' constructor throws, those already created stay in place and the remaining ones are
            ' tried again on the next click.
            If ucPerformance_monitor_webservice Is Nothing Then
                ucPerformance_monitor_webservice = New ucPerformance_monitor_webservice
                ' These controls go into sub-tab pages inside tabpPerformance_monitor, not into
                ' that page itself.
                xtabpPerformance_webservice.Controls.Add(ucPerformance_monitor_webservice)
                ucPerformance_monitor_webservice.Dock = DockStyle.Fill
            End If
            If ucPerformance_monitor_database Is Nothing Then
                ucPerformance_monitor_database = New ucPerformance_monitor_database
                xtabpPerformance_database.Controls.Add(ucPerformance_monitor_database)
                ucPerformance_monitor_database.Dock = DockStyle.Fill
            End If
            If ucPerformance_monitor_index Is Nothing Then
                ucPerformance_monitor_index = New ucPerformance_monitor_index
                xtabpPerformance_database_index.Controls.Add(ucPerformance_monitor_index)
                ' Some sub-page captions are assigned here, at creation, so they are set once,
                ' together with their control.
                xtabpPerformance_database_index.Text = tlFensavo.Tl(7193) 'Index
                ucPerformance_monitor_index.Dock = DockStyle.Fill
            End If
            If ucPerformance_monitor_table_sizes Is Nothing Then
                ucPerformance_monitor_table_sizes = New ucPerformance_monitor_table_sizes
                xtabpPerformance_database_table_sizes.Controls.Add(ucPerformance_monitor_table_sizes)
                xtabpPerformance_database_table_sizes.Text = tlFensavo.Tl(7194) 'Table sizes
                ucPerformance_monitor_table_sizes.Dock = DockStyle.Fill
            End If
            If ucPerformance_monitor_transaction_density Is Nothing Then
                ' The field receives a ucPerformance_monitor_transaction_density_machine instance.
                ucPerformance_monitor_transaction_density = New ucPerformance_monitor_transaction_density_machine
                xtabpPerformance_database_transaction_density.Controls.Add(ucPerformance_monitor_transaction_density)
                ucPerformance_monitor_transaction_density.Dock = DockStyle.Fill
                xtabpPerformance_database_transaction_density.Text = tlFensavo.Tl(6844) ' "Transaction density"
            End If
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, PerformanceMonitorToolStripMenuItem_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - PerformanceMonitorToolStripMenuItem_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiRecreate_history_per_day_interval_Click(sender As Object, e As EventArgs) Handles tsmiRecreate_history_per_day_interval.Click
        Try

            Dim frm As New frmEmpty_user_control_form
            Dim uc_create_calendar As New ucReCreate_history
            ' The host window is 561 by 151 and the user control 541 by 131 at the origin, leaving
            ' a 20-pixel margin for the window frame.
            frm.Size = New Point(561, 151)
            frm.MaximumSize = Me.Size
            frm.MinimumSize = frm.Size
            ' With no control box and an empty title the window has no title-bar close button, so
            ' it can only be closed through its contents or by code.
            frm.ControlBox = False
            frm.Text = ""
            frm.WindowState = FormWindowState.Normal
            uc_create_calendar.Size = New Point(541, 131)
            uc_create_calendar.Location = New Point(0, 0)
            ' The control's equal minimum and maximum sizes pin it at 541 by 131 instead of
            ' docking it to fill the window.
            uc_create_calendar.MaximumSize = uc_create_calendar.Size
            uc_create_calendar.MinimumSize = uc_create_calendar.Size
            uc_create_calendar.Visible = True
            frm.Controls.Add(uc_create_calendar)
            frm.Show()

        Catch ex As Exception
            logg("Errors occurred in tsmiRecreate_calendar_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiRecreate_calendar_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiChange_company_id_Click(sender As Object, e As EventArgs) Handles tsmiChange_company_id.Click
        ' The typed text is lowercased before the comparison, so the check ignores case; any other
        ' input skips the dialog and only shows the message below.
        If LCase(InputBox(tlFensavo.Tl(5874), tlFensavo.Tl(7))) = "admin_password_placeholder" Then
            Try
                Dim frm As New frmEmpty_user_control_form()
                ' The control is built from usFensavo.Signature at the moment of the click.
                Dim uc_change_machine_id As New ucCompany_change(usFensavo.Signature)
                uc_change_machine_id.Dock = DockStyle.Fill
                uc_change_machine_id.Margin = New Padding(3, 3, 3, 3)
                uc_change_machine_id.Padding = New Padding(3, 3, 3, 3)
                frm.Size = New Point(300, 200)
                frm.Text = ""
                frm.ControlBox = False
                frm.Controls.Add(uc_change_machine_id)
                ' ShowDialog is modal, so the admin form stays blocked until this window closes;
                ' without a control box the window must be closed from within the control.
                frm.ShowDialog()

            Catch ex As Exception
                logg("Errors occurred in frmAdmin, tsmiChange_machine_ID_Click, message : " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiChange_machine_ID_Click", Bugsnag.BreadcrumbType.Log)
                bugsnagClient.Notify(ex)
            End Try
        Else
            show_three_second_message(tlFensavo.Tl(5873), ParentForm) '  "Not a valid password. Aborting change."))
        End If
    End Sub

    Private Sub tsmiLayout_codes_Click(sender As Object, e As EventArgs) Handles tsmiLayout_codes.Click
        Try
            ' The caption and Dock are set in object initialisers, so the control fills the window
            ' the moment it is added.
            Dim frm As New frmEmpty_user_control_form With {.Text = tlFensavo.Tl(6083)} '"Layout codes"}
            Dim uc_layout_codes As New ucAdmin_nice_label_layout_map With {.Dock = DockStyle.Fill}

            frm.Controls.Add(uc_layout_codes)
            frm.Show()

        Catch ex As Exception
            logg("Errors occurred in tsmiLayout_codes_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiLayout_codes_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub cbxMachines_use_io_io_diff_scrap_CheckedChanged(sender As Object, e As EventArgs) Handles cbxMachines_use_io_io_diff_scrap.CheckedChanged
        ' The machine combo is usable only while the checkbox is ticked; its selected value is
        ' kept when it is disabled.
        If cbxMachines_use_io_io_diff_scrap.Checked Then
            cmbMachines_use_io_io_diff_scrap_machine.Enabled = True
        Else
            cmbMachines_use_io_io_diff_scrap_machine.Enabled = False
        End If
    End Sub

    Private Sub UnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiUnits.Click
        Try
            ' Lazy creation as elsewhere: the first click builds ucAdmin_unit_types into tabpUnits
            ' and later clicks only switch tabs.
            tabAdmin.SelectTab(tabpUnits)
            If ucAdmin_units Is Nothing Then
                ucAdmin_units = New ucAdmin_unit_types
                tabpUnits.Controls.Add(ucAdmin_units)
                ucAdmin_units.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin - UnitsToolStripMenuItem_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - UnitsToolStripMenuItem_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiWorkResource_Click(sender As Object, e As EventArgs) Handles tsmiWorkResource.Click
        Try
            tabAdmin.SelectTab(tabpWorkResource)
            ' The field ucAdmin_worker_recource holds a ucAdmin_human_worker_resources instance,
            ' created only on the first click.
            If ucAdmin_worker_recource Is Nothing Then
                ucAdmin_worker_recource = New ucAdmin_human_worker_resources
                tabpWorkResource.Controls.Add(ucAdmin_worker_recource)
                ucAdmin_worker_recource.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin - tsmiWorkResource_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiWorkResource_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiMachine_specific_scrap_reason_Click(sender As Object, e As EventArgs) Handles tsmiMachine_specific_scrap_reason.Click

    End Sub

    Private Sub tabpZone_Click(sender As Object, e As EventArgs) Handles tabpZone.Click

    End Sub

    Private Function check_template_machine(strType As String, strMachine_id As String) As Boolean
        Try
            ' Returns the service's answer for this company and key, type and machine id; any
            ' exception yields False, so callers see a failed call the same way as a negative
            ' answer.
            Return objwsAdmin.fensavo_check_template_machine(StrCompany_id, StrCompany_key, strType, strMachine_id)
        Catch
            Return False
        End Try
    End Function

    Private Sub ceProcess_values_adjust_good_quantity_order_CheckedChanged(sender As Object, e As EventArgs) Handles ceProcess_values_adjust_good_quantity_order.CheckedChanged
        ' The good-quantity report option is disabled while the order quantity is adjusted, and
        ' re-enabled when that box is cleared; its Checked value is not changed here.
        cbxProcess_value_report_good_qty.Enabled = Not ceProcess_values_adjust_good_quantity_order.Checked
    End Sub

    Private Sub CalculateHistoryPerDayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiCalculateHistoryPerDay.Click
        Try
            ' The window is modal, so the admin form waits until the calculation dialog closes.
            Dim frm As New frmCalculateHistoryPerDay()
            frm.ShowDialog()
        Catch ex As Exception
            logg("Exception occured in frmAdmin - CalculateHistoryPerDayToolStripMenuItem_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - CalculateHistoryPerDayToolStripMenuItem_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub cbxActive_user_CheckedChanged(sender As Object, e As EventArgs) Handles cbxActive_user.CheckedChanged

    End Sub

    Private Sub lblUser_zone_Click(sender As Object, e As EventArgs) Handles lblUser_zone.Click

    End Sub

    Private Sub cmbProcess_value_other_change_value_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub tsmiServer_document_folder_Click(sender As Object, e As EventArgs) Handles tsmiServer_document_folder.Click
        Try
            ' Creation and placement are checked separately: the control is made once, and it is
            ' added to the page only if the page does not already hold it, which prevents a second
            ' Add.
            If ucApprovedDownloadFolders Is Nothing Then
                ucApprovedDownloadFolders = New ucApprovedDownloadFolders
            End If

            If tabpServer_document_folder.Controls.Contains(ucApprovedDownloadFolders) = False Then
                ucApprovedDownloadFolders.Dock = DockStyle.Fill
                tabpServer_document_folder.Controls.Add(ucApprovedDownloadFolders)
            End If
            ' Visible is forced to True on every click, so the panel shows again even if something
            ' hid it earlier.
            ucApprovedDownloadFolders.Visible = True
            tabAdmin.SelectTab(tabpServer_document_folder)

        Catch ex As Exception
            logg("Errors occurred in tsmiManually_linked_doc_click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiManually_linked_doc_click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub txtCalendar_name_calendar_id_TextChanged(sender As Object, e As EventArgs) Handles txtCalendar_name_calendar_id.TextChanged
        ' Strips every non-digit after the text changes, which also covers pasted text that
        ' KeyPress never sees; example: "12a3" becomes "123". Any repeat event raised by this
        ' assignment finds only digits and changes nothing further.
        Dim Csdigits As New System.Text.RegularExpressions.Regex("[^\d]")
        txtCalendar_name_calendar_id.Text = Csdigits.Replace(txtCalendar_name_calendar_id.Text, "")
    End Sub

    Private Sub txtCalendar_name_calendar_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCalendar_name_calendar_id.KeyPress
        ' Control characters such as Backspace pass so editing still works; other non-numeric keys
        ' are swallowed after the message, and numeric characters that are not decimal digits are
        ' later removed by the TextChanged filter.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            show_three_second_message(tlFensavo.Tl(6648), ParentForm) ' "Only numbers are allowed"))
            e.Handled = True
        End If
    End Sub

    Private Sub btnWittra_get_data_locations_Click(sender As Object, e As EventArgs) Handles btnWittra_get_data_locations.Click
        Try
            ' The four inputs are checked in order and the first empty one stops the handler with
            ' its own message, so at most one prompt appears per click.
            If String.IsNullOrEmpty(teWittra_project_id.Text) Then
                MsgBox(tlFensavo.Tl(6679), vbInformation, tlFensavo.Tl(6678)) '"Please enter Project ID", vbInformation, "Wittra")
                Return
            End If
            If String.IsNullOrEmpty(teWittra_api_key.Text) Then
                MsgBox(tlFensavo.Tl(6680), vbInformation, tlFensavo.Tl(6678)) '"Please enter Api Key", vbInformation, "Wittra")
                Return
            End If
            If String.IsNullOrEmpty(teWittra_device_id.Text) Then
                MsgBox(tlFensavo.Tl(6681), vbInformation, tlFensavo.Tl(6678)) '"Please enter Device ID", vbInformation, "Wittra")
                Return
            End If
            If String.IsNullOrEmpty(teWittra_organization_id.Text) Then
                MsgBox(tlFensavo.Tl(6682), vbInformation, tlFensavo.Tl(6678)) '"Please enter Organization ID", vbInformation, "Wittra")
                Return
            End If

            Dim lstDataLocations As List(Of String)
            ' The inner Catch shows the service error directly and does not log it;
            ' lstDataLocations then stays Nothing, so the combo below is left untouched.
            Try
                lstDataLocations = WittraSubscriptionManager.GetDataLocationList(teWittra_organization_id.Text, teWittra_project_id.Text, teWittra_device_id.Text, teWittra_api_key.Text)
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, tlFensavo.Tl(6678)) '"Wittra")
            End Try

            If lstDataLocations IsNot Nothing Then
                ' The typed value is saved, the text cleared, the list rebuilt and the value
                ' restored, so refreshing the list does not lose what the user entered even when
                ' it is not in the new list.
                Dim strValue As String = cbeWittra_data_location.Text
                cbeWittra_data_location.Text = ""
                cbeWittra_data_location.Properties.Items.Clear()
                ' Locations are added in the order the service returned them, with no sorting and
                ' no removal of duplicates.
                For Each strLocation As String In lstDataLocations
                    cbeWittra_data_location.Properties.Items.Add(strLocation)
                Next
                cbeWittra_data_location.Text = strValue
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - btnWittra_get_data_locations_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnWittra_get_data_locations_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
