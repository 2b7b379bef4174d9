' Drives the process-value, alarm and performance-deviation parts of the admin form. The
' collection-type and subscription-type combo boxes enable or disable the matching input fields
' and bring the relevant settings tab forward. Checkboxes switch their dependent fields on or off.
' Menu items either build a user control once, keep it in a form field, dock it into its tab page
' and select that tab, or open a separate settings window owned by this form. Several handlers
' catch any exception, log it, leave a breadcrumb and report it to Bugsnag, so an error never
' closes the form.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports MQTTnet
Imports Newtonsoft.Json

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes the whole collection-type panel whenever the selection changes. All flags start
    ''' False and the Select sets at most one of them, so each control's Enabled state comes
    ''' straight from its own flag. Controls that belonged to the previous type are therefore always
    ''' switched off again. An unrecognised value leaves every flag False: every listed field is
    ''' disabled, neither label is shown and the selected tab stays where it was.
    ''' </summary>
    Private Sub cbxProcess_value_collect_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProcess_value_collect_type.SelectedIndexChanged
        Try

            ' One flag per collection type, all reset on each call so no state carries over from
            ' the previous selection.
            Dim opc_true As Boolean = False
            Dim sql_true As Boolean = False
            Dim csv_true As Boolean = False
            Dim compare_true As Boolean = False
            Dim udp_true As Boolean = False
            Dim status_true As Boolean = False
            Dim Process_value_constant As Boolean = False
            Dim Process_value_interval As Boolean = False
            Dim Process_value_arithmetic As Boolean = False
            Dim Process_value_csv_reader As Boolean = False
            Dim Process_value_cloned_value As Boolean = False
            Dim Process_value_wittra As Boolean = False
            Dim Process_value_stop_reason As Boolean = False
            Dim Process_value_http_request_enabled As Boolean = False
            Dim Advanced_formula As Boolean = False
            Dim Process_value_cpk_enabled As Boolean = False
            Dim mqtt_enabled As Boolean = False

            ' Only the value of the selected TextToValue item is compared; its display text plays
            ' no part in the choice.
            Select Case CType(cbxProcess_value_collect_type.SelectedItem, TextToValue).value
                Case "opc"
                    opc_true = True
                Case "expression"
                    Advanced_formula = True
                Case "sql"
                    sql_true = True
                Case "csv"
                    csv_true = True
                Case "compare"
                    compare_true = True
                Case "udp"
                    udp_true = True
                Case "status"
                    status_true = True
                Case "constant"
                    Process_value_constant = True
                Case "interval"
                    Process_value_interval = True
                ' "opc-ua" shares the OPC flag, so it enables the same OPC server, class and item
                ' fields and opens the same OPC tab as "opc".
                Case "opc-ua"
                    opc_true = True
                Case "arithmetic"
                    Process_value_arithmetic = True
                Case "csv-reader"
                    Process_value_csv_reader = True
                Case "clone"
                    Process_value_cloned_value = True
                Case "wittra"
                    Process_value_wittra = True
                Case "stop_reason"
                    Process_value_stop_reason = True
                Case "http_request"
                    Process_value_http_request_enabled = True
                ' Both "cp" and "cpk" map to one flag, which enables the single CP/CPK record-link
                ' field and tab.
                Case "cp", "cpk"
                    Process_value_cpk_enabled = True
                Case "mqtt"
                    mqtt_enabled = True
            End Select

            ' Each assignment uses the flag directly, so a field is enabled only while its type is
            ' selected. For example, picking "mqtt" enables the six MQTT fields and disables every
            ' SQL, OPC, CSV and other field in this block. The "stop_reason" and "http_request"
            ' types enable nothing here.
            tbxProcess_value_sql_query.Enabled = sql_true
            cbxProcess_value_sql_data_source.Enabled = sql_true
            txtProcess_value_sql_connection_string.Enabled = sql_true
            txtProcess_values_OPC_item.Enabled = opc_true
            txtProcess_values_OPC_server.Enabled = opc_true
            txtProcess_values_opc_server_class.Enabled = opc_true
            txtProcess_values_csv_timestamp_field_no.Enabled = csv_true
            txtProcess_values_csv_value_field_no.Enabled = csv_true
            txtProcess_values_compare_false_value.Enabled = compare_true
            txtProcess_values_compare_true_value.Enabled = compare_true
            cbxProcess_values_compare_process_value_1.Enabled = compare_true
            cbxProcess_values_compare_process_value_2.Enabled = compare_true
            cbxProcess_values_compare_type.Enabled = compare_true
            txtProcess_values_csv_good_quality.Enabled = csv_true
            txtProcess_values_csv_quality_field.Enabled = csv_true
            txtProcess_values_csv_scrap_quality.Enabled = csv_true
            txtProcess_value_udp_ip_address.Enabled = udp_true
            cmbProcess_values_udp_parse_type.Enabled = udp_true
            nudProcess_values_udp_trust_count.Enabled = udp_true
            txtProcess_value_machine_status_column_name.Enabled = status_true
            tbxProcess_value_constant_start_value.Enabled = Process_value_constant
            cbxAdjust_with_delta_time.Enabled = Process_value_interval
            cbxProcess_values_interval_link.Enabled = Process_value_interval
            cbxProcess_values_arithmetic_process_value_1.Enabled = Process_value_arithmetic
            cbxProcess_values_arithmetic_process_value_2.Enabled = Process_value_arithmetic
            cbxProcess_values_arithmetic_type.Enabled = Process_value_arithmetic
            teProcess_values_csv_reader_column_index.Enabled = Process_value_csv_reader
            teProcess_values_csv_reader_file_format.Enabled = Process_value_csv_reader
            teProcess_values_csv_reader_working_folder.Enabled = Process_value_csv_reader
            sluProcess_value_cloned_value.Enabled = Process_value_cloned_value
            teWittra_api_key.Enabled = Process_value_wittra
            teWittra_device_id.Enabled = Process_value_wittra
            teWittra_organization_id.Enabled = Process_value_wittra
            teWittra_project_id.Enabled = Process_value_wittra
            cbeWittra_data_location.Enabled = Process_value_wittra
            btnWittra_get_data_locations.Enabled = Process_value_wittra
            teProcess_value_data_collection_formula_formula.Enabled = Advanced_formula
            txtProcess_value_data_collection_CPCPK_record_link.Enabled = Process_value_cpk_enabled
            txtMqTTAddress.Enabled = mqtt_enabled
            txtMqttPort.Enabled = mqtt_enabled
            txtMqttSubject.Enabled = mqtt_enabled
            txtMqttUsername.Enabled = mqtt_enabled
            txtMqttPassword.Enabled = mqtt_enabled
            txtMqttRegex.Enabled = mqtt_enabled

            ' The type header and value labels are hidden by default. Only the status and
            ' stop-reason branches below show them again, so moving to any other type hides them.
            lblProcessvalue_type_header.Visible = False
            lblProcessvalue_type_value.Visible = False

            ' Because at most one flag is True, exactly one branch runs, or none for an unknown
            ' type. That single branch picks the tab, so the order of the ElseIf chain does not
            ' change the outcome.
            If opc_true = True Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_opc_settings
            ElseIf sql_true = True Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_sql_settings
            ElseIf csv_true = True Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_csv_settings
            ElseIf compare_true Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_compare_settings
            ElseIf udp_true Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_udp_settings
            ElseIf status_true Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_status_settings
                lblProcessvalue_type_header.Visible = True
                lblProcessvalue_type_value.Visible = True
                ' Both label texts are looked up by numeric id through tlFensavo.Tl, so they
                ' follow the active translation rather than being fixed strings.
                lblProcessvalue_type_header.Text = tlFensavo.Tl(4138)
                lblProcessvalue_type_value.Text = tlFensavo.Tl(601)
            ElseIf Process_value_constant Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_constant
            ElseIf Process_value_interval Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_interval_settings
            ElseIf Process_value_arithmetic Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_arithmetic
            ElseIf Process_value_csv_reader Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_value_csv_reader
            ElseIf Process_value_cloned_value Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_value_cloned_value
            ElseIf Process_value_wittra Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_value_wittra
            ElseIf Process_value_stop_reason Then
                lblProcessvalue_type_header.Visible = True
                lblProcessvalue_type_value.Visible = True
                txtProcess_value_machine_status_column_name.Enabled = True
                lblProcessvalue_type_header.Text = tlFensavo.Tl(4138)
                lblProcessvalue_type_value.Text = tlFensavo.Tl(168)
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_values_status_settings
            ElseIf Process_value_http_request_enabled Then
                tcProcess_values_data_collecting.SelectedTab = tabpHttp_request
            ElseIf Advanced_formula Then
                tcProcess_values_data_collecting.SelectedTab = tabpFormula
            ElseIf Process_value_cpk_enabled Then
                tcProcess_values_data_collecting.SelectedTab = tabpProcess_value_CP_CPK
            ElseIf mqtt_enabled Then
                tcProcess_values_data_collecting.SelectedTab = tabpMqTTDataCollection
            End If

            ' Runs after every collection-type change, once all Enabled states and the tab have
            ' been set.
            ToggleCustomSubscriptionRateControls()

        Catch ex As Exception
            ' Error handling here and in the other handlers follows one pattern: log the message
            ' with a timestamp format, leave a breadcrumb, then send the exception to Bugsnag.
            ' Nothing is rethrown, so a half-applied panel state can remain visible.
            logg("Exception in frmAdmin - cbxProcess_value_collect_type_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxProcess_value_collect_type_SelectedIndexChanged", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the work to check_process_value_alarm_trigger_compare_type on every selection change.
    ''' </summary>
    Private Sub cbxProcess_value_alarm_trigger_compare_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProcess_value_alarm_trigger_compare_type.SelectedIndexChanged
        check_process_value_alarm_trigger_compare_type()
    End Sub

    ''' <summary>
    ''' Builds the alarms-shown control only on the first click and docks it to fill the tab. Later
    ''' clicks reuse the same instance and only switch to the tab.
    ''' </summary>
    Private Sub tsmiAlarms_shown_Click(sender As Object, e As EventArgs) Handles tsmiAlarms_shown.Click
        If ucAdmin_machine_alarms_shown Is Nothing Then
            ucAdmin_machine_alarms_shown = New ucAdmin_machine_alarms_shown()
            ucAdmin_machine_alarms_shown.Dock = DockStyle.Fill
            tabpAlarm_user_settings.Controls.Add(ucAdmin_machine_alarms_shown)
        End If
        tabAdmin.SelectedTab = tabpAlarm_user_settings
    End Sub

    ''' <summary>
    ''' Disables all four counter-change and value-on-change fields first, then enables only those
    ''' the chosen type needs. If nothing is selected, the whole block is skipped and the fields
    ''' keep their previous state.
    ''' </summary>
    Private Sub cbxProcess_value_subscription_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxProcess_value_subscription_type.SelectedIndexChanged
        Try
            If Not cbxProcess_value_subscription_type.SelectedItem Is Nothing Then
                tbxProcess_values_max_counter_change.Enabled = False
                tbxProcess_values_min_counter_change.Enabled = False
                tbxProcess_value_value_on_change_new_value.Enabled = False
                tbxProcess_value_value_on_change_old_value.Enabled = False

                ' Types 1, 2 and 3 each enable the max and min counter-change fields, and type 6
                ' enables the new and old value-on-change fields. Any other value, for example 4,
                ' leaves all four disabled.
                Select Case CType(cbxProcess_value_subscription_type.SelectedItem, TextToValue).value
                    Case 3
                        tbxProcess_values_max_counter_change.Enabled = True
                        tbxProcess_values_min_counter_change.Enabled = True
                    Case 2
                        tbxProcess_values_max_counter_change.Enabled = True
                        tbxProcess_values_min_counter_change.Enabled = True
                    Case 1
                        tbxProcess_values_max_counter_change.Enabled = True
                        tbxProcess_values_min_counter_change.Enabled = True
                    Case 6
                        tbxProcess_value_value_on_change_new_value.Enabled = True
                        tbxProcess_value_value_on_change_old_value.Enabled = True
                End Select
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - cbxProcess_value_subscription_type_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxProcess_value_subscription_type_SelectedIndexChanged", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The timeout box is enabled only while the heartbeat box is checked. An empty timeout is
    ''' filled with "5" on every toggle, including when the box is unchecked.
    ''' </summary>
    Private Sub cbxIs_heartbeat_CheckedChanged(sender As Object, e As EventArgs) Handles cbxProcess_values_is_heartbeat.CheckedChanged
        tbxProcess_values_heartbeat_timeout.Enabled = cbxProcess_values_is_heartbeat.Checked
        If String.IsNullOrEmpty(tbxProcess_values_heartbeat_timeout.Text) Then
            tbxProcess_values_heartbeat_timeout.Text = "5"
        End If
    End Sub

    ''' <summary>
    ''' Both the other-value lookup and its trigger value follow the checkbox, so they are only
    ''' editable while logging on another value's change is switched on.
    ''' </summary>
    Private Sub cbxProcess_value_log_on_other_value_change_CheckedChanged(sender As Object, e As EventArgs) Handles cbxProcess_value_log_on_other_value_change.CheckedChanged
        If cbxProcess_value_log_on_other_value_change.Checked Then
            sluProcess_value_other_change_value.Enabled = True
            tbxProcess_value_log_on_other_value_change_value.Enabled = True
        Else
            sluProcess_value_other_change_value.Enabled = False
            tbxProcess_value_log_on_other_value_change_value.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Reporting good quantity and adjusting good quantity on the order are kept mutually
    ''' exclusive. Checking the box enables the order-number field and disables the adjust option;
    ''' unchecking reverses both.
    ''' </summary>
    Private Sub cbxProcess_value_report_good_qty_CheckedChanged(sender As Object, e As EventArgs) Handles cbxProcess_value_report_good_qty.CheckedChanged
        cbxProcess_value_good_qty_order_number.Enabled = cbxProcess_value_report_good_qty.Checked
        ceProcess_values_adjust_good_quantity_order.Enabled = Not cbxProcess_value_report_good_qty.Checked
    End Sub
    ''' <summary>
    ''' The control is created and docked only once. reload_grid runs on every click, including the
    ''' first, so the grid is refreshed each time the tab is opened.
    ''' </summary>
    Private Sub tsmiTool_insert_possible_Click(sender As Object, e As EventArgs) Handles tsmiTool_insert_possible.Click
        Try
            If ctrlTool_inserts_possible Is Nothing Then
                ctrlTool_inserts_possible = New ucTool_inserts_possible
                tabpTool_insert_possible.Controls.Add(ctrlTool_inserts_possible)
                ctrlTool_inserts_possible.Visible = True
                ctrlTool_inserts_possible.Dock = DockStyle.Fill
            End If

            ctrlTool_inserts_possible.reload_grid()
            tabAdmin.SelectTab(tabpTool_insert_possible)

        Catch ex As Exception
            logg("Errors occurred in frmAdmin tsmiTool_insert_possible_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiTool_insert_possible_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub
    ''' <summary>
    ''' reset is called on every open, so the files view starts from its initial state each time,
    ''' not only when it is first created.
    ''' </summary>
    Private Sub tsmiInternal_activities_files_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_files.Click
        If ucInternal_activity_files Is Nothing Then
            ucInternal_activity_files = New ucInternal_activities_pdf_handler
            tabpInternal_activity_files.Controls.Add(ucInternal_activity_files)
            ucInternal_activity_files.Dock = DockStyle.Fill
        End If
        ucInternal_activity_files.reset()
        tabAdmin.SelectTab(tabpInternal_activity_files)
    End Sub

    ''' <summary>
    ''' The overview XML path is set on every click, before load_grid_data. The path is built from
    ''' the process's current working directory, for example
    ''' &lt;cwd&gt;/user_files/admin_auto_stopreasons.xml. It therefore moves if the working
    ''' directory changes while the program runs.
    ''' </summary>
    Private Sub tsmiBasic_Auto_stopreasons_Click(sender As Object, e As EventArgs) Handles tsmiBasic_Auto_stopreasons.Click
        If ucAdmin_auto_stopreasons Is Nothing Then
            ucAdmin_auto_stopreasons = New ucAdmin_auto_stopreasons()
            ucAdmin_auto_stopreasons.Dock = DockStyle.Fill
            tabpAuto_stopreasons.Controls.Add(ucAdmin_auto_stopreasons)
        End If
        usFensavo.Overview_xml_filename = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "admin_auto_stopreasons.xml"
        ucAdmin_auto_stopreasons.load_grid_data()
        tabAdmin.SelectTab(tabpAuto_stopreasons)
    End Sub
    ''' <summary>
    ''' Both the set-stop-reason and use-process-value checkboxes share this handler, so changing
    ''' either one recalculates the stop-reason fields through
    ''' Toggle_process_values_stop_reason_enabled.
    ''' </summary>
    Private Sub cbxSet_stop_reason_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSet_stop_reason.CheckedChanged, cbxStop_reason_use_process_value.CheckedChanged
        Try
            Toggle_process_values_stop_reason_enabled()
        Catch ex As Exception
            logg("Errors occurred in frmAdmin - cbxSet_stop_reason_CheckedChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxSet_stop_reason_CheckedChanged", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the ERP reporting control on first use and switches to its tab. load_files then runs
    ''' on every call, after the tab has been selected.
    ''' </summary>
    Private Sub tsmiFailed_reportings_Click(sender As Object, e As EventArgs)
        If ucErp_reporting Is Nothing Then
            ucErp_reporting = New ucErp_reporting_SAP_idoc()
            ucErp_reporting.Dock = DockStyle.Fill
            tabpErp_reporting.Controls.Add(ucErp_reporting)
        End If
        tabAdmin.SelectedTab = tabpErp_reporting
        ucErp_reporting.load_files()

    End Sub

    ''' <summary>
    ''' On the first click the control is only created and docked, without calling downloadAll.
    ''' Every later click calls downloadAll on the existing instance to refresh it before its tab is
    ''' selected.
    ''' </summary>
    Private Sub tsmi_touch_SFByMachine_Click(sender As Object, e As EventArgs) Handles tsmi_touch_MachineBySF_New.Click
        If ucAdmin_SF_by_machine Is Nothing Then
            ucAdmin_SF_by_machine = New ucAdmin_SF_by_machine
            ucAdmin_SF_by_machine.Dock = DockStyle.Fill
            tabpSF_at_machine.Controls.Add(ucAdmin_SF_by_machine)
        Else
            ucAdmin_SF_by_machine.downloadAll()
        End If
        tabAdmin.SelectedTab = tabpSF_at_machine
    End Sub

    ''' <summary>
    ''' Same create-or-refresh pattern as the handler above: creation on the first click,
    ''' downloadAll on later clicks, then the tab is selected.
    ''' </summary>
    Private Sub tsmi_touch_MachineBySF_Click(sender As Object, e As EventArgs) Handles tsmi_touch_SF_by_machine.Click
        If ucAdmin_machine_by_SF Is Nothing Then
            ucAdmin_machine_by_SF = New ucAdmin_machine_by_SF
            ucAdmin_machine_by_SF.Dock = DockStyle.Fill
            tabpMachine_having_SF.Controls.Add(ucAdmin_machine_by_SF)
        Else
            ucAdmin_machine_by_SF.downloadAll()
        End If
        tabAdmin.SelectedTab = tabpMachine_having_SF
    End Sub

    ''' <summary>
    ''' Opens a new window each time it is called, owned by this form through Show(Me), and does not
    ''' wait for it to close.
    ''' </summary>
    Private Sub ToolsMachinesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frm As New frmTool_machine_settings_main
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' Each click creates a new parts settings window, so repeated clicks open several windows. All
    ''' of them are owned by this form.
    ''' </summary>
    Private Sub tsmiProduction_settings_parts_Click_1(sender As Object, e As EventArgs) Handles tsmiProduction_settings_parts.Click
        Try
            Dim frm As New frmPart_settings_main
            frm.Show(Me)
        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiProduction_settings_parts_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProduction_settings_parts_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a new machine settings window per click, owned by this form. Errors while creating or
    ''' showing it are logged and reported instead of being raised.
    ''' </summary>
    Private Sub tsmiProduction_settings_parts_machine_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_parts_machine.Click
        Try
            Dim frm As New frmMachine_settings_main
            frm.Show(Me)
        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiProduction_settings_machines_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProduction_settings_machines_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a new tool settings window per click, owned by this form.
    ''' </summary>
    Private Sub tsmiProduction_settings_tools_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_tools.Click
        Dim frm As New frmTool_settings_main
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens the same tool-machine settings window type as ToolsMachinesToolStripMenuItem_Click,
    ''' again as a new instance per click.
    ''' </summary>
    Private Sub tsmiProduction_settings_tools_machine_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_tools_machine.Click
        Dim frm As New frmTool_machine_settings_main
        frm.Show(Me)
    End Sub
    ''' <summary>
    ''' Opens a new property setting group window per click, owned by this form.
    ''' </summary>
    Private Sub tsmiProduction_settings_group_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_group.Click
        Dim frm As New frmProperty_setting_group
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens a new machine-machine settings window per click, owned by this form.
    ''' </summary>
    Private Sub MachinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_machine.Click
        Dim frm As New frmMachine_machine_settings_main
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' The control is created once and added to the tab page only if that page does not already
    ''' hold it, so repeated clicks do not add it twice. The page is found by its key
    ''' "tabpPerf_dev_groups". Visible is set to True on every click.
    ''' </summary>
    Private Sub tsmiPerformance_deviation_groups_Click(sender As Object, e As EventArgs) Handles tsmiPerformance_deviation_groups.Click
        If ucPerformance_deviations_group_values Is Nothing Then ucPerformance_deviations_group_values = New ucAdmin_performance_deviation_group

        If Not tabAdmin.TabPages.Item("tabpPerf_dev_groups").Controls.Contains(ucPerformance_deviations_group_values) Then
            tabAdmin.TabPages.Item("tabpPerf_dev_groups").Controls.Add(ucPerformance_deviations_group_values)
            ucPerformance_deviations_group_values.Dock = DockStyle.Fill
        End If
        ucPerformance_deviations_group_values.Visible = True
        tabAdmin.SelectTab(tabpPerf_dev_groups)
    End Sub

    ''' <summary>
    ''' Same create-once, add-if-missing pattern for the deviation codes control, using the page key
    ''' "tabpPerf_dev_codes".
    ''' </summary>
    Private Sub tsmiPerformance_deviation_codes_Click(sender As Object, e As EventArgs) Handles tsmiPerformance_deviation_codes.Click
        If ucPerformance_deviations_codes Is Nothing Then ucPerformance_deviations_codes = New ucAdmin_performance_deviation_codes

        If Not tabAdmin.TabPages.Item("tabpPerf_dev_codes").Controls.Contains(ucPerformance_deviations_codes) Then
            tabAdmin.TabPages.Item("tabpPerf_dev_codes").Controls.Add(ucPerformance_deviations_codes)
            ucPerformance_deviations_codes.Dock = DockStyle.Fill
        End If
        ucPerformance_deviations_codes.Visible = True
        tabAdmin.SelectTab(tabpPerf_dev_codes)
    End Sub

    ''' <summary>
    ''' Same create-once, add-if-missing pattern. The tab is selected by name rather than by field,
    ''' so the key "tabpPerf_dev_at_machine" must match a page in tabAdmin for both the lookup and
    ''' the selection to work.
    ''' </summary>
    Private Sub tsmiPerformance_deviation_code_by_machine_Click(sender As Object, e As EventArgs) Handles tsmiPerformance_deviation_code_by_machine.Click
        Try
            If ucAdmin_perf_dev_code_by_machine Is Nothing Then ucAdmin_perf_dev_code_by_machine = New ucAdmin_performance_deviations_by_machine

            If Not tabAdmin.TabPages.Item("tabpPerf_dev_at_machine").Controls.Contains(ucAdmin_perf_dev_code_by_machine) Then
                tabAdmin.TabPages.Item("tabpPerf_dev_at_machine").Controls.Add(ucAdmin_perf_dev_code_by_machine)
                ucAdmin_perf_dev_code_by_machine.Dock = DockStyle.Fill
            End If
            ucAdmin_perf_dev_code_by_machine.Visible = True
            tabAdmin.SelectTab("tabpPerf_dev_at_machine")
        Catch ex As Exception
            logg("Errors occurred in tsmiPerformance_deviation_code_by_machine_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiPerformance_deviation_code_by_machine_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the machine-by-deviation-code view, with both the lookup and the selection
    ''' keyed on the page name "tabpMachine_having_perf_dev".
    ''' </summary>
    Private Sub tsmiPerformance_deviation_by_code_Click(sender As Object, e As EventArgs) Handles tsmiPerformance_deviation_machine_by_code.Click
        Try
            If ucAdmin_perf_dev_machine_by_code Is Nothing Then ucAdmin_perf_dev_machine_by_code = New ucAdmin_machine_by_performance_deviations

            If Not tabAdmin.TabPages.Item("tabpMachine_having_perf_dev").Controls.Contains(ucAdmin_perf_dev_machine_by_code) Then
                tabAdmin.TabPages.Item("tabpMachine_having_perf_dev").Controls.Add(ucAdmin_perf_dev_machine_by_code)
                ucAdmin_perf_dev_machine_by_code.Dock = DockStyle.Fill
            End If
            ucAdmin_perf_dev_machine_by_code.Visible = True
            tabAdmin.SelectTab("tabpMachine_having_perf_dev")
        Catch ex As Exception
            logg("Errors occurred in tsmiPerformance_deviation_by_code_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiPerformance_deviation_by_code_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new input group settings window per click, owned by this form.
    ''' </summary>
    Private Sub tsmiInput_group_Click(sender As Object, e As EventArgs) Handles tsmiInput_group.Click
        Dim frm As New frmProduction_setting_input_group
        frm.Show(Me)
    End Sub

End Class
