' Form code for three admin areas: process parameter values, company-specific translations and
' employee records, plus folder and file pickers and a status message that clears itself. Data
' comes from service calls on objws or from FensavoJsonSendData, is bound to grids, and goes back
' as changed rows or as a one-row table. The field ds_translate holds the translation table
' between loading and saving, and dsEmployee_information holds the employee grid data. The field
' iCountdown_timer links set_timed_statusmessage to the timer tick. Exceptions are logged, sent to
' bugsnagClient and then swallowed, so the caller carries on.
Imports dratenex.modAdmin
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars


Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "privates"
    ''' <summary>
    ''' Deletes the parameter row matching record_no within the current StrCompany_id by sending a
    ''' DELETE statement through objws.dratenex_sysadm_3_0 with the company credentials and admin
    ''' username. Returns True only when that call returns exactly "OK". Any other reply, or an
    ''' exception, falls through to the warning box and returns False. parameter_name is used only
    ''' in that warning.
    ''' </summary>
    Private Function delete_process_values(ByVal record_no As String, parameter_name As String) As Boolean

        Dim strQ As String = ""
        Try

            ' Single quotes in both values are doubled so the literal stays closed; a record_no of
            ' 12'3 is sent as '12''3'.
            strQ = "DELETE " &
                   "FROM object_machines_process_parameters " &
                   "WHERE record_no = '" + Replace(record_no, "'", "''") + "' " &
                   "AND company_id = '" + Replace(StrCompany_id, "'", "''") + "'"

            If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strQ) = "OK" Then
                Return True
            End If

        Catch ex As Exception
            logg("Errors occurred in frmAdmin - " & NameOf(delete_process_values) & ", message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(delete_process_values), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

        ' Reached both after a non-OK reply and after a caught exception, because the Catch block
        ' does not return, so the user is warned in both cases.
        MsgBox(tlFensavo.Tl(2597) & " " & parameter_name & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(281))

        Return False

    End Function

    ''' <summary>
    ''' Puts every process value editor back to its start state. Not all defaults are blank: the
    ''' custom subscription rate becomes 200, the time before write becomes 5000, the UDP trust
    ''' count becomes 1, show-in-live-data and alarm-when-not-running are checked, and the alarm
    ''' code and scrap reason lists go to their first item. An exception stops the reset at that
    ''' control, leaves the rest unchanged and is not logged.
    ''' </summary>
    Private Sub empty_process_values_form()
        Try
            cbxScrap_cycle.CheckState = CheckState.Unchecked
            cbUse_websockets.CheckState = CheckState.Unchecked
            cbxProcess_value_print_pallet_flag.Checked = False
            txtProcess_values_process_value_username.Text = ""
            txtProcess_values_process_value_password.Text = ""
            cbxProcess_values_machine_id.SelectedIndex = -1
            cbxProcess_values_value_group.SelectedIndex = -1
            txtProcess_values_number.Text = ""
            txtProcess_values_name.Text = ""
            txtProcess_values_OPC_server.Text = ""
            txtProcess_values_OPC_item.Text = ""
            txtProcess_values_process_db_name.Text = ""
            txtProcess_values_table_name.Text = ""
            txtProcess_values_field_name.Text = ""
            txtProcess_values_date_field.Text = ""
            txtProcess_values_field_name_name.Text = ""
            txtProcess_values_fieldname_process_value.Text = ""
            cbxProcess_values_logging_method.SelectedIndex = -1
            txtProcess_values_no_of_decimals_value.Text = ""
            cbxProcess_values_opc_type_value.SelectedIndex = -1
            tbxCollector_io_high_from_value.Text = ""
            tbxCollector_io_high_to_value.Text = ""
            tbxDivide_value_by.Text = ""
            tbxProcess_values_fieldname_numeric_id.Text = ""
            tbxProcess_values_fieldname_quality.Text = ""
            cbxLog_on_change.Checked = False
            cbxChange_on_bad_quality.Checked = False
            tbxValue_on_bad_quality.Text = ""
            tbxAlarm_trigger_lower_off.Text = ""
            tbxAlarm_trigger_lower_off.Text = ""
            tbxAlarm_trigger_lower_on.Text = ""
            tbxAlarm_trigger_upper_off.Text = ""
            tbxAlarm_trigger_upper_on.Text = ""
            cbxAlarm_code.SelectedIndex = 0
            cbxScrap_reason_for_trigger.SelectedIndex = 0
            tbxScrap_trigger_lower.Text = ""
            tbxScrap_trigger_upper.Text = ""
            cbxRequested_data_type.SelectedItem = "Default"
            cbxUse_custom_subscription_rate.Checked = False
            nudCustom_subscription_rate.Value = 200
            nudMin_time_between_alarm.Value = 0
            cbxLarm_when_not_running.Checked = True
            txtProcess_values_opc_server_class.Text = ""

            ' The count check keeps index 0 from being selected on a list with no items; an empty
            ' list keeps its current selection.
            If cbxNarrow_logging_intervall_seconds.Items.Count > 0 Then
                cbxNarrow_logging_intervall_seconds.SelectedIndex = 0
            End If

            tbxOpc_item_log_trigger_upper.Text = ""
            tbxOpc_item_log_trigger_lower.Text = ""
            tbxMachine_log_trigger_upper.Text = ""
            tbxMachine_log_trigger_lower.Text = ""
            cbxMachine_log_trigger.Checked = False
            cbxOpc_item_log_trigger.Checked = False

            cbxShow_in_live_data.Checked = True
            cmbProcess_values_livedata_color.SelectedItem = tlFensavo.Tl(1167)

            ' This is a form field, not a control; it is reset here together with the SQL query
            ' and connection string boxes.
            intProcess_value_sql_record_link = -1
            tbxProcess_value_sql_query.Text = ""
            txtProcess_value_sql_connection_string.Text = ""

            If cbxProcess_value_sql_data_source.Items.Count > 0 Then
                cbxProcess_value_sql_data_source.SelectedIndex = 0
            End If

            txtProcess_values_csv_timestamp_field_no.Text = ""
            txtProcess_values_csv_value_field_no.Text = ""

            txtProcess_values_compare_false_value.Text = ""
            txtProcess_values_compare_true_value.Text = ""
            cbxProcess_values_compare_type.SelectedItem = 0
            cbxProcess_values_compare_process_value_1.SelectedItem = -1
            cbxProcess_values_compare_process_value_2.SelectedItem = -1
            cbxProcess_value_active.Checked = False

            txtProcess_values_csv_good_quality.Text = ""
            txtProcess_values_csv_scrap_quality.Text = ""
            txtProcess_values_csv_quality_field.Text = ""

            cmbProcess_values_udp_parse_type.SelectedItem = "ascii"
            txtProcess_value_udp_ip_address.Text = ""
            nudProcess_values_udp_trust_count.Value = 1
            cbxProcess_value_subscription_type.SelectedItem = "0"

            tbxProcess_values_max_counter_change.Text = ""
            tbxProcess_values_min_counter_change.Text = ""
            tbxProcess_values_heartbeat_timeout.Text = ""
            cbxProcess_values_is_heartbeat.Checked = False

            tbxProcess_value_log_on_other_value_change_value.Text = ""
            cbxProcess_value_log_on_other_value_change.Checked = False

            sluProcess_value_other_change_value.Text = ""

            cbxProcess_values_special_function.SelectedItem = 0
            txtProcess_value_machine_status_column_name.Text = ""

            cbxProcess_value_good_qty_order_number.SelectedItem = -1

            cbxProcess_value_report_good_qty.Checked = False
            cbxProcess_values_interval_link.SelectedItem = -1

            cbxIgnore_stop_reason_on_scrap.Checked = False

            tbxProcess_value_constant_start_value.Text = ""
            cbxSet_stop_reason.Checked = False
            cbxStop_reason_use_process_value.Checked = False
            cbxProcess_value_continous_stop.Checked = False
            txtStop_reason_confirm_value_process_value.Text = ""
            txtStop_reason_stop_code_constant.Text = ""
            txtStop_reason_trigger_value_process_value.Text = ""
            cmbStop_reason_stop_code_record_link.SelectedItem = -1

            cbxAdjust_with_delta_time.Checked = False

            cbxProcess_values_arithmetic_type.SelectedIndex = -1
            cbxProcess_values_arithmetic_process_value_1.SelectedItem = -1
            cbxProcess_values_arithmetic_process_value_2.SelectedItem = -1

            cbxUse_stop_reason_interval.Checked = False

            tbxStop_reason_lower_value.Text = ""
            tbxStop_reason_upper_value.Text = ""
            tbxStop_reason_stop_code_prefix.Text = ""

            teProcess_values_csv_reader_working_folder.Text = ""
            teProcess_values_csv_reader_file_format.Text = ""
            teProcess_values_csv_reader_column_index.Text = ""

            tbxProcess_value_value_on_change_new_value.Text = ""
            tbxProcess_value_value_on_change_old_value.Text = ""

            sluProcess_value_cloned_value.EditValue = -1
            ceProcess_values_adjust_good_quantity_order.Checked = False

            cbxWrite_machine_value_on_change.Checked = False
            cbxStore_previous_machine_value_before_change.Checked = False
            nudTime_before_write.Value = 5000

            ' Both the selection and the text are cleared, so neither a chosen item nor typed text
            ' is left behind.
            cbeWittra_data_location.SelectedItem = Nothing
            cbeWittra_data_location.Text = ""
            txtProcess_value_value_min_time_between_changes.Text = ""
            txtProcess_value_value_max_time_between_changes.Text = ""

            teWittra_api_key.Text = ""
            teWittra_device_id.Text = ""
            teWittra_organization_id.Text = ""
            teWittra_project_id.Text = ""

            ' The label shows a dash placeholder rather than an empty string.
            lblWittra_value.Text = "-"

            txtProcess_values_upper_reasonable_limit.Text = ""
            txtProcess_values_upper_limit.Text = ""
            txtProcess_values_nominal_value.Text = ""
            txtProcess_values_lower_limit.Text = ""
            txtProcess_values_lower_reasonable_limit.Text = ""

            cpUpper_reasonable_limit_color.Text = ""
            cpUpper_limit_color.Text = ""
            cpLower_limit_color.Text = ""
            cpLower_reasonable_limit_color.Text = ""

            txtHttp_address.Text = ""
            txtHttp_regex.Text = ""
            ceHttp_use_authorization.Checked = False
            txtHttp_username.Text = ""
            txtHttp_password.Text = ""

            cbxScrap_reason_for_trigger_setup.SelectedIndex = 0

            teProcess_value_data_collection_formula_formula.Text = ""
            txtProcess_value_data_collection_CPCPK_record_link.Text = ""
            cbProcess_values_use_as_cycle_time.Checked = False

            txtMqTTAddress.Text = ""
            txtMqttPort.Text = ""
            txtMqttSubject.Text = ""
            txtMqttUsername.Text = ""
            txtMqttPassword.Text = ""
            txtMqttRegex.Text = ""

            nudProcess_value_udp_port.Value = 0
            txtProcess_parameters_udp_regex.Text = ""

        Catch ex As Exception
            'Dont log this
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' load_language_selection must run first, because load_companyspecific_translation reads the
    ''' chosen language from cbxLanguage. Layout is suspended while both lists fill and the tab is
    ''' switched.
    ''' </summary>
    Private Sub CompanyspecificTranslationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiBasic_company_translation.Click

        Try
            SuspendLayout()

            load_language_selection(cbxLanguage)
            load_companyspecific_translation()

            tabAdmin.Visible = True
            tabAdmin.SelectTab(tabpTranslation)

            ResumeLayout()
            ' Handles pending window messages so the newly shown tab repaints before the handler
            ' returns.
            Application.DoEvents()

        Catch ex As Exception
            logg("Errors occurred in CompanyspecificTranslationToolStripMenuItem_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(CompanyspecificTranslationToolStripMenuItem_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#Region "TRANSLATION"

    ''' <summary>
    ''' Asks for the language list through FensavoJsonSendData.Execute. The result is used only when
    ''' call_code is NoError; otherwise ds stays the empty DataSet created above. The combo is
    ''' refilled only when ds_is_valid accepts ds, and "SWE" is then chosen as the starting
    ''' language.
    ''' </summary>
    Private Sub load_language_selection(ByRef cbxLanguage As ComboBox)

        Dim ds As New DataSet
        Dim brd As FensavoReturnData

        Try
            Dim bjsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_languages)

            brd = bjsd.Execute

            If brd.call_code = FensavoReturnData.Errors.NoError Then
                ds = brd.GetReturnValue
            End If

            If ds_is_valid(ds) Then

                ' Cleared before filling, so opening the tab again does not add the languages
                ' twice.
                cbxLanguage.Items.Clear()
                For Each row As DataRow In ds.Tables.Item(0).Rows
                    ' Each item is code and description joined by a colon; code SWE with
                    ' description Swedish becomes "SWE:Swedish".
                    cbxLanguage.Items.Add(row.Item("code") & ":" & row.Item("description"))
                Next
                ' DropDownList allows no typed text, so the combo only ever holds one of the
                ' loaded items.
                cbxLanguage.DropDownStyle = ComboBoxStyle.DropDownList

                choose_value_in_combobox(cbxLanguage, "SWE")

            End If

        Catch ex As Exception
            logg("Errors occurred in load_language_selection, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(load_language_selection), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the translation rows for the language picked in cbxLanguage and binds them to the
    ''' grid. The language is read before the Try, so an error there goes to the caller. Three
    ''' columns are renamed to the texts for keys 1833, 366 and 1834, and
    ''' btnCompany_translation_update_Click uses the same keys to rename them back.
    ''' </summary>
    Private Sub load_companyspecific_translation()

        Dim lang_code As String = get_value_in_combobox(cbxLanguage)

        Try

            ' Empties the DataSet currently referenced; the reference is then replaced by the
            ' service result.
            ds_translate.Tables.Clear()
            ds_translate = objws.fensavo_get_company_specific_translation_16_1_0(StrCompany_id, StrCompany_key, lang_code, usFensavo.Lang_code)

            ds_translate.Tables(0).Columns("record_no").ColumnName = tlFensavo.Tl(1833)
            ds_translate.Tables(0).Columns("text").ColumnName = tlFensavo.Tl(366)
            ds_translate.Tables(0).Columns("translated_text").ColumnName = tlFensavo.Tl(1834)
            dxdgvCompany_translation.DataSource = ds_translate.Tables(0)
            dxView_company_translation.GridControl = dxdgvCompany_translation
            With dxView_company_translation
                ' The first two columns are read-only, so only the translated text column can be
                ' edited and sent back.
                .Columns.Item(tlFensavo.Tl(1833)).OptionsColumn.AllowEdit = False
                .Columns.Item(tlFensavo.Tl(366)).OptionsColumn.AllowEdit = False
                ' The column is hidden but kept. The update handler finds it by position 3, so the
                ' order of columns in the service result matters.
                .Columns.Item("lang_code").Visible = False
                .ShowFindPanel()

            End With

        Catch ex As Exception
            logg("Errors occurred in load_companyspecific translation, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(load_companyspecific_translation), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

#End Region

    Private Sub dxdgvCompany_translation_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Takes the added, changed and deleted rows from a copy of the translation table and renames
    ''' the display headers back to service names. Column 1833 goes back as record_link, not as the
    ''' record_no it was loaded as. The rows are then sent in a new DataSet. Because GetChanges runs
    ''' on a copy, the row states in ds_translate are not reset, and a later click sends the same
    ''' edits again together with any new ones.
    ''' </summary>
    Private Sub btnCompany_translation_update_Click(sender As Object, e As EventArgs) Handles btnCompany_translation_update.Click

        Dim ds As New DataSet
        Dim dt_changes As New DataTable
        Dim ds_changes As New DataSet
        Dim dc As New DataColumn

        Try
            dt_changes = ds_translate.Tables(0).Copy.GetChanges

            ' GetChanges gives Nothing when no row was edited; in that case nothing is sent and no
            ' message appears.
            If dt_changes IsNot Nothing AndAlso dt_changes.Rows.Count > 0 Then
                If Not IsNothing(ds) Then
                    dt_changes.Columns(tlFensavo.Tl(1833)).ColumnName = "record_link"
                    dt_changes.Columns(tlFensavo.Tl(366)).ColumnName = "text"
                    dt_changes.Columns(tlFensavo.Tl(1834)).ColumnName = "translated_text"
                    dt_changes.Columns(3).ColumnName = "lang_code"

                    ds.Tables.Add(dt_changes)

                    ' The Boolean result chooses between the success and failure texts, each shown
                    ' for 3000 ms.
                    If objws.fensavo_update_company_specific_translation(StrCompany_id, StrCompany_key, ds) Then

                        set_timed_statusmessage(tlFensavo.Tl(248), 3000)

                    Else

                        set_timed_statusmessage(tlFensavo.Tl(465), 3000)

                    End If

                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in btnCompany_translation_update_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(btnCompany_translation_update_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Each language change reloads and replaces ds_translate, so edits that were not saved are
    ''' dropped.
    ''' </summary>
    Private Sub cbxLanguage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLanguage.SelectedIndexChanged

        Try
            load_companyspecific_translation()
        Catch ex As Exception
            logg("Errors occurred in cbxLanguage_SelectedIndexChanged, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(cbxLanguage_SelectedIndexChanged), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub dxView_company_translation_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dxView_company_translation.CellValueChanged

    End Sub

    ''' <summary>
    ''' Counts down the status message and clears it once. For example, with an interval of 500 ms,
    ''' 3000 falls to 2500, 2000, 1500, 1000, 500 and 0, and the sixth tick clears the label. A
    ''' start of 1200 goes to 700, 200 and -300, and is cleared at -300. The value -999 marks the
    ''' countdown as idle, so later ticks do nothing until a new message is set.
    ''' </summary>
    Private Sub tmrTimed_statusmessage_Tick(sender As Object, e As EventArgs) Handles tmrTimed_statusmessage.Tick

        Try

            If iCountdown_timer >= 0 Then
                iCountdown_timer -= tmrTimed_statusmessage.Interval
            End If

            ' The lower bound -999 keeps the clear from repeating on every tick once the idle
            ' value is set. A negative start such as -5 is not decremented but is still cleared on
            ' the next tick.
            If iCountdown_timer <= 0 And iCountdown_timer > -999 Then
                lblMessage.Text = ""
                iCountdown_timer = -999
            End If

        Catch ex As Exception
            logg("Errors occurred in tmrTimed_statusmessage, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tmrTimed_statusmessage", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the text at once and arms the countdown that the timer tick consumes. A new message
    ''' replaces the old one and restarts the count. This method does not start
    ''' tmrTimed_statusmessage.
    ''' </summary>
    Private Sub set_timed_statusmessage(strText As String, intMilliseconds As Integer)

        Try

            lblMessage.Text = strText
            iCountdown_timer = intMilliseconds

        Catch ex As Exception
            logg("Errors occurred in set_timed_statusmessage, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(set_timed_statusmessage), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The field is only written when the dialog returns OK, so cancelling keeps the current path.
    ''' </summary>
    Private Sub btnChecklist_path_Click(sender As Object, e As EventArgs) Handles btnChecklist_path.Click

        Try
            Dim fol As New FolderBrowserDialog
            fol.Description = tlFensavo.Tl(877)
            If fol.ShowDialog() = DialogResult.OK Then
                txtChecklist_document_path.Text = fol.SelectedPath
            End If

        Catch ex As Exception
            logg("Errors occurred in " & NameOf(btnChecklist_path_Click) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(btnChecklist_path_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The dialog accepts only existing files and opens in the current working directory. The
    ''' dialog result is not checked, so after Cancel the empty FileName of a fresh dialog is
    ''' written and clears the link box.
    ''' </summary>
    Private Sub btnInternal_activity_schema_lines_path_Click(sender As Object, e As EventArgs)

        Try

            Dim fod As New OpenFileDialog
            fod.CheckFileExists = True
            fod.InitialDirectory = IO.Directory.GetCurrentDirectory()
            fod.Title = tlFensavo.Tl(582) & " " & tlFensavo.Tl(877)
            fod.ShowDialog()
            txtInternal_activities_schema_lines_document_link.Text = fod.FileName
        Catch ex As Exception
            logg("Errors occurred in " & NameOf(btnInternal_activity_schema_lines_path_Click) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(btnInternal_activity_schema_lines_path_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub txtInternal_activities_schema_lines_document_link_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' A new ToolTip is created on each hover, showing the Tag that the TextChanged handler keeps
    ''' equal to the box text.
    ''' </summary>
    Private Sub txtInternal_activities_schema_lines_document_link_MouseHover(sender As Object, e As EventArgs)

        Try
            Dim this_tooltip As New ToolTip()
            this_tooltip.SetToolTip(txtInternal_activities_schema_lines_document_link, txtInternal_activities_schema_lines_document_link.Tag)

        Catch ex As Exception
            logg("Errors occurred in " & NameOf(txtInternal_activities_schema_lines_document_link_MouseHover) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(txtInternal_activities_schema_lines_document_link_MouseHover), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub txtInternal_activities_schema_lines_document_link_TextChanged(sender As Object, e As EventArgs)

        Try
            ' Mirrors the text into Tag, which the hover handler shows as the tooltip.
            txtInternal_activities_schema_lines_document_link.Tag = txtInternal_activities_schema_lines_document_link.Text

        Catch ex As Exception
            logg("Errors occurred in " & NameOf(txtInternal_activities_schema_lines_document_link_MouseHover) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(txtInternal_activities_schema_lines_document_link_MouseHover), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#Region "OEE calculation"

#End Region

    ''' <summary>
    ''' Loads the grid before switching tabs; SelectTab with a string finds the tab page by its
    ''' Name.
    ''' </summary>
    Private Sub tsmiEmployee_management_Click(sender As Object, e As EventArgs) Handles tsmiEmployee_management.Click

        Try
            fill_employee_info()
            tabAdmin.SelectTab("tabpemployee")

        Catch ex As Exception
            logg("Errors occurred in " & NameOf(tsmiEmployee_management_Click) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(tsmiEmployee_management_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the employee rows into dsEmployee_information and binds the first table. record_no
    ''' and company_id are hidden, and the four visible headers are set from their text keys. When
    ''' ds_is_valid rejects the result, the grid keeps its previous data source, although the field
    ''' has already been replaced.
    ''' </summary>
    Private Sub fill_employee_info()

        Try
            dgvEmployee_info.SuspendLayout()

            dsEmployee_information = objws.fensavo_get_employee_info(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsEmployee_information) Then
                dgvEmployee_info.DataSource = dsEmployee_information.Tables(0)
                dgvEmployee_info.Columns("record_no").Visible = False
                dgvEmployee_info.Columns("company_id").Visible = False
                dgvEmployee_info.Columns("employee_id").HeaderText = tlFensavo.Tl(1498)
                dgvEmployee_info.Columns("employee_first_name").HeaderText = tlFensavo.Tl(119)
                dgvEmployee_info.Columns("employee_last_name").HeaderText = tlFensavo.Tl(118)
                dgvEmployee_info.Columns("employee_tag_id").HeaderText = tlFensavo.Tl(2169)
                dgvEmployee_info.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            End If

        Catch ex As Exception
            logg("Errors occurred in " & NameOf(fill_employee_info) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(fill_employee_info), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

        ' Placed outside the Try so the grid layout resumes even after an error.
        dgvEmployee_info.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Clears only the four input boxes; txtEmployee_record_no is left as is and still holds the
    ''' last record number.
    ''' </summary>
    Private Sub clear_employee_tab()

        Try
            txtEmployee_employee_id_value.Text = ""
            txtEmployee_first_name_value.Text = ""
            txtEmployee_last_name_value.Text = ""
            txtEmployee_tag_id_value.Text = ""

        Catch ex As Exception
            logg("Errors occurred in frmAdmin, " & NameOf(clear_employee_tab) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(clear_employee_tab), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Serves both the save-new and update buttons, telling them apart by the sender's control
    ''' name. Builds a one-row table with the same columns the grid shows and passes it to
    ''' fensavo_update_employee_info with True for a new record or False for an update. On an
    ''' exception the status message reports failure and the typed values stay in place.
    ''' </summary>
    Private Sub btnEmployee_update_Click(sender As Object, e As EventArgs) Handles btnEmployee_save_new.Click, btnEmployee_update.Click

        Dim dsToSend As New DataSet
        Dim dtToSend As New DataTable

        Try
            ' record_no is typed Int32, so in the update branch the record number text must
            ' convert. "42" is stored as 42, while "" or "abc" throws and goes to the Catch.
            dtToSend.Columns.Add("record_no", Type.GetType("System.Int32"))
            dtToSend.Columns.Add("company_id", Type.GetType("System.String"))
            dtToSend.Columns.Add("employee_id", Type.GetType("System.String"))
            dtToSend.Columns.Add("employee_first_name", Type.GetType("System.String"))
            dtToSend.Columns.Add("employee_last_name", Type.GetType("System.String"))
            dtToSend.Columns.Add("employee_tag_id", Type.GetType("System.String"))

            Dim drToSend As DataRow = dtToSend.NewRow
            ' sender is read late-bound by its Name. A new record is sent with no record number,
            ' and an update is sent with the number from txtEmployee_record_no.
            If sender.name = "btnEmployee_save_new" Then
                drToSend.Item("record_no") = DBNull.Value
            Else
                drToSend.Item("record_no") = txtEmployee_record_no.Text
            End If
            drToSend.Item("company_id") = StrCompany_id
            drToSend.Item("employee_id") = txtEmployee_employee_id_value.Text
            drToSend.Item("employee_first_name") = txtEmployee_first_name_value.Text
            drToSend.Item("employee_last_name") = txtEmployee_last_name_value.Text
            drToSend.Item("employee_tag_id") = txtEmployee_tag_id_value.Text

            dtToSend.Rows.Add(drToSend)
            dsToSend.Tables.Add(dtToSend)


            ' The same one-row DataSet is sent in both branches; only the last argument differs.
            If sender.name = "btnEmployee_save_new" Then
                ' ONLY SAVE NEW
                objws.fensavo_update_employee_info(StrCompany_id, StrCompany_key, dsToSend, True)
            Else
                ' ONLY UPDATE
                objws.fensavo_update_employee_info(StrCompany_id, StrCompany_key, dsToSend, False)
            End If


        Catch ex As Exception
            logg("Errors occurred in frmAdmin, " & NameOf(btnEmployee_update_Click) & ", message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - " & NameOf(btnEmployee_update_Click), Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            ' Exit Sub skips the refresh and clear below, so the form keeps what the user typed.
            set_timed_statusmessage(tlFensavo.Tl(465), 3000)
            Exit Sub
        End Try

        ' Runs only when no error was raised above, so after a failed save the typed values stay.
        fill_employee_info()
        ' Runs after the grid reload, so the inputs are emptied only once fresh data is shown.
        clear_employee_tab()

    End Sub

#Region "TEST_FUCTION_FOR_TS_DEVELOPMENT"

#End Region


End Class
