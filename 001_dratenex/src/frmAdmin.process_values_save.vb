' Collects the settings of one process-value definition from the admin form's controls, checks
' them, and saves them with one INSERT or UPDATE on object_machines_process_parameters through a
' web-service call. save_process_values reads each control into a local. Empty or unparsable input
' becomes a sentinel (Double.MaxValue, Double.MinValue, Integer.MinValue, -1, -2 or the text
' "NULL"), and the statement builders later write each sentinel as SQL NULL. Before the main
' statement, the function warns about collector inputs already used on the same machine. It also
' saves the linked row in object_sql_queries first, so the kept or new query record number can be
' stored on the process value. On success it raises an event carrying the machine id and record
' number and returns True; otherwise it returns False.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports dotnetCHARTING.WinForms
Imports DevExpress.Data
Imports DevExpress.Export.Xl
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports dotnetCHARTING.Mono

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Makes text fit inside a single-quoted SQL literal. Nothing becomes an empty string and each
    ''' single quote is doubled, so it's becomes it''s, and the literal 'it''s' reads back as the
    ''' original. Double quotes and all other characters pass through unchanged. That is why the
    ''' linked SQL query text is escaped separately, by doubling double quotes inside a
    ''' double-quoted literal.
    ''' </summary>
    Private Shared Function escape_sql_text(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' strOperation picks the statement. The main INSERT and UPDATE branches match only the exact
    ''' lowercase strings "insert" and "update", while some earlier steps compare without regard to
    ''' case. The function returns True only when the web service answers "OK" to the main
    ''' statement. Every validation stop returns False after its own message, and a failed or thrown
    ''' save returns False after the generic failure message at the end. For "update",
    ''' txtProcess_values_record_no must hold the numeric record number, because the duplicate
    ''' check, the WHERE clause and the event all use it.
    ''' </summary>
    Private Function save_process_values(ByVal strOperation As String) As Boolean

        ' Holds two statements in turn. First it holds the optional statement for the linked row
        ' in object_sql_queries. The INSERT or UPDATE for the process value then overwrites it
        ' before the final execution.
        Dim sql_insert As String = ""
        Dim MachID As String
        Dim ParameterNo As String
        Dim ParameterName As String
        Dim opc_server As String
        Dim opc_item As String
        Dim process_log_method As String
        Dim process_table_name As String
        Dim process_field_name As String
        Dim process_date_field As String
        Dim process_field_name_name As String
        Dim process_field_value_name As String
        Dim process_db_name As String
        Dim no_of_decimals As String
        Dim opc_type As String
        Dim opc_server_class As String
        Dim enable_narrow_logging As Boolean
        ' Stays Nothing when the interval combobox has no selection, and is then written as an
        ' empty quoted literal; "0" is set only when reading the item throws.
        Dim narrow_logging_interval_seconds As String
        Dim collector_counter_value As String
        Dim collector_io_value As String
        Dim opc_item_log_trigger As Boolean
        Dim opc_item_log_trigger_lower As String
        Dim opc_item_log_trigger_upper As String
        Dim trigger_stop_reason_value As String
        Dim stop_reason_for_trigger As String
        Dim machine_log_trigger As Boolean
        Dim machine_log_trigger_upper As String
        Dim machine_log_trigger_lower As String
        Dim collector_io_high_from_value As String
        Dim collector_io_high_to_value As String
        Dim divide_value_by As String
        Dim log_on_change As Boolean
        Dim numericid_field_name As String
        Dim quality_field_name As String

        Dim change_on_bad_quality As Boolean
        Dim bad_quality_value As String
        Dim alarm_code_for_trigger As String
        Dim scrap_reason_for_trigger As String
        Dim requested_data_type As String
        Dim custom_subscription_rate As String

        ' The NumericUpDown values read into this and time_before_write are Decimals, and
        ' assigning them to Integer rounds any fraction.
        Dim min_time_between_alarm As Integer
        Dim larm_when_not_running As Boolean
        Dim show_in_live_data As Boolean
        Dim livedata_color_name As String
        ' Stays at the Integer default 0 when no group is selected, and 0 is written as is. Only a
        ' thrown read sets -1, which the builders write as NULL.
        Dim process_value_group_record_link As Integer
        Dim scrap_trigger_upper As String
        Dim scrap_trigger_lower As String

        Dim alarm_trigger_upper_off As String
        Dim alarm_trigger_lower_off As String
        Dim alarm_trigger_upper_on As String
        Dim alarm_trigger_lower_on As String
        Dim process_value_collect_type As String
        ' Empty or non-numeric limit fields are held as Double.MaxValue, and that includes the
        ' lower limits. Each builder writes that exact value as NULL, so a limit really equal to
        ' Double.MaxValue is stored as NULL like an empty field.
        Dim upper_reasonable_limit As Double
        Dim upper_limit As Double
        Dim lower_reasonable_limit As Double
        Dim lower_limit As Double

        Dim nominal_value As Double
        Dim upper_reasonable_limit_color As String
        Dim upper_limit_color As String
        Dim lower_limit_color As String
        Dim lower_reasonable_limit_color As String
        Dim active As Boolean
        Dim alarm_trigger_compare_type As Integer
        Dim alarm_trigger_compare_process_value_1 As Integer

        ' A plain Integer despite its prefix. -1 means no linked query row; any other value is the
        ' record_no of a row in object_sql_queries and is written unquoted into sql_record_link.
        Dim cbxProcess_value_sql_record_link As Integer
        Dim cbxProcess_value_sql_query As String
        Dim cbxProcess_value_sql_connection_string As String
        Dim sql_data_source As String
        Dim cbxProcess_values_csv_value_field_no_value As String
        Dim cbxProcess_values_csv_timestamp_field_no_value As String

        ' The collect-type test compares the combobox display text with the string from
        ' tlFensavo.Tl(4126), not with the selected item's value. It therefore fires only when the
        ' displayed text matches that string exactly. Any exception in this guard is ignored and
        ' the save goes on.
        Try
            ' Check for empty connection string when collect type is sql and source is ODBC
            If cbxProcess_value_collect_type.Text = tlFensavo.Tl(4126) AndAlso cbxProcess_value_sql_data_source.Text = "ODBC" Then
                If String.IsNullOrEmpty(txtProcess_value_sql_connection_string.Text) Then
                    ' Show a message to the user
                    show_three_second_message(tlFensavo.Tl(7677), Me.ParentForm)
                    ' Stopping here leaves the database untouched: neither the query row nor the
                    ' process value has been written yet.
                    Return False
                End If
            End If
        Catch ex As Exception

        End Try

        Dim scrap_type As String
        Dim subscription_type As String
        ' The counter-change pair uses Double.MaxValue (max) and Double.MinValue (min) to mean
        ' "not set". Both the validation further down and the statement builders depend on those
        ' exact values.
        Dim max_counter_change As Double
        Dim min_counter_change As Double
        Dim is_heartbeat As Boolean
        Dim heartbeat_time_out As Integer

        Dim log_on_other_value_change As Boolean
        Dim log_on_other_value_record_link As Integer
        Dim log_on_other_value_value As String
        Dim special_function As Integer
        Dim machine_status_column As String
        Dim report_good_qty As Boolean
        Dim good_qty_order_number As Integer
        Dim interval_process_value_link As Integer
        Dim start_value As String

        Dim set_stop_reason As Boolean
        Dim stop_reason_trigger_value As String
        Dim stop_reason_confirm_value As String
        Dim stop_reason_stop_code As String
        Dim stop_reason_stop_code_record_link As Integer
        Dim stop_reason_use_process_value As Boolean
        Dim ignore_stop_reason_on_scrap As Boolean
        Dim adjust_with_delta_time As Boolean
        Dim internal_activity_link As Integer
        Dim upper_limit_create_activity As String
        Dim lower_limit_create_activity As String

        Dim arithmetic_type As Integer
        Dim arithmetic_process_value_1_record_link As Integer
        Dim arithmetic_process_value_2_record_link As Integer
        Dim use_stop_reason_value As Boolean

        Dim upper_value As String
        Dim lower_value As String
        Dim stop_code_prefix As String
        Dim csv_directory As String
        Dim csv_file_format As String
        Dim csv_columnindex As Integer

        Dim new_value As String
        Dim old_value As String
        ' Holds the record number chosen in the cloned-value lookup. Any negative value is written
        ' as NULL.
        Dim cloned_value As Integer
        Dim adjust_good_quantity_order As Boolean

        Dim process_value_username As String
        Dim process_value_password As String
        Dim write_machine_value_on_change As Boolean
        Dim store_previous_machine_value_before_change As Boolean
        Dim time_before_write As Integer
        Dim wittra_data_location As String
        Dim wittra_device_id As String
        Dim wittra_project_id As String
        Dim wittra_organization_id As String
        Dim wittra_api_key As String

        Dim scrap_reason_for_trigger_setup As String

        Dim subscription_expression As String

        Dim use_as_cycle_time As Boolean

        Dim continuous_stop As Boolean
        Dim print_pallet_flag As Boolean
        Dim http_address As String
        Dim http_regex As String
        Dim http_use_authorization As Boolean
        Dim http_username As String
        Dim http_password As String
        Dim mqtt_address, mqtt_port, mqtt_subject, mqtt_username, mqtt_password, mqtt_regex As String
        Dim udp_port As Integer
        Dim udp_regex As String

        ' Integer.MinValue marks an empty or invalid time-between-changes field and becomes NULL
        ' in the statement.
        Dim min_time_between_changes_value As Integer
        Dim max_time_between_changes_value As Integer

        Dim use_websockets As Boolean = False

        Dim scrap_cycle As Boolean = False
        ' Holds either the text "NULL" or the canonical text of an Integer. Both forms are
        ' concatenated into the statement without quotes.
        Dim cpk_record_link As String
        Try
            ' An empty field gives the text "NULL", which later goes into the statement as an SQL
            ' NULL. Otherwise the text must parse as Integer and is written unquoted as the
            ' parsed number.
            If Not String.IsNullOrEmpty(Trim(txtProcess_value_data_collection_CPCPK_record_link.Text)) Then

                cpk_record_link = txtProcess_value_data_collection_CPCPK_record_link.Text

                Dim cpk_record_link_number As Integer
                If Not Integer.TryParse(cpk_record_link, cpk_record_link_number) Then
                    MsgBox(tlFensavo.Tl(7663), vbInformation, StrApp)
                    Return False
                End If
                ' Integer.TryParse accepts surrounding white space and a sign, so " 42 " parses to
                ' 42 and is rewritten as "42". A value such as "4.2" or "abc" stops the save with
                ' a message before anything is written.
                cpk_record_link = cpk_record_link_number.ToString
            Else
                cpk_record_link = "NULL"
            End If
        Catch ex As Exception

        End Try


        Try
            ' Read as a plain Boolean, so an indeterminate check state counts as unchecked.
            scrap_cycle = (cbxScrap_cycle.CheckState = CheckState.Checked)
        Catch ex As Exception

        End Try

        Try
            ' Non-numeric text is cleared in the visible textbox. The next line then converts the
            ' empty string to Integer, which throws, and the Catch stores Integer.MinValue.
            ' Numeric text goes through Visual Basic's string-to-Integer conversion, which rounds,
            ' so "12.7" is saved as 13. Example: "abc" clears the textbox, gives Integer.MinValue,
            ' and is written as NULL.
            If Not IsNumeric(txtProcess_value_value_min_time_between_changes.Text) Then
                txtProcess_value_value_min_time_between_changes.Text = ""
            End If
            min_time_between_changes_value = txtProcess_value_value_min_time_between_changes.Text
        Catch ex As Exception
            min_time_between_changes_value = Integer.MinValue
        End Try
        Try
            ' Same mapping as the minimum: non-numeric text clears the textbox and gives
            ' Integer.MinValue (NULL), and numeric text is rounded to an integer.
            If Not IsNumeric(txtProcess_value_value_max_time_between_changes.Text) Then
                txtProcess_value_value_max_time_between_changes.Text = ""
            End If
            max_time_between_changes_value = txtProcess_value_value_max_time_between_changes.Text
        Catch ex As Exception
            max_time_between_changes_value = Integer.MinValue
        End Try

        Try

            ' Quotes are doubled here by hand, and the builders place subscription_expression
            ' inside quotes without calling escape_sql_text. Adding escape_sql_text there would
            ' double them twice. Example: a'b becomes a''b here and is stored as a'b.
            subscription_expression = teProcess_value_data_collection_formula_formula.Text.Replace("'", "''")
        Catch ex As Exception
            subscription_expression = ""
        End Try

        Try
            ' IIf evaluates both branches, which are constants here. An indeterminate check state
            ' counts as not sending to websockets.
            use_websockets = IIf(cbUse_websockets.CheckState = CheckState.Checked, True, False)


        Catch ex As Exception
            use_websockets = False
        End Try


        Try
            ' This comparison trims and uppercases, so " Insert " also matches. A new process
            ' value is made active by checking the box before cbxProcess_value_active is read
            ' further down. Moving that read above this step would let new records be saved
            ' inactive.
            If Trim(UCase(strOperation)) = "INSERT" Then
                cbxProcess_value_active.CheckState = CheckState.Checked
            End If
        Catch ex As Exception

        End Try


        Try

            ' IIf evaluates both arguments, so StringToDouble also runs for non-numeric text. If
            ' it throws, the Catch sets the same Double.MaxValue sentinel that the non-numeric
            ' branch would give.
            upper_reasonable_limit = IIf(IsNumeric(txtProcess_values_upper_reasonable_limit.Text), StringToDouble(txtProcess_values_upper_reasonable_limit.Text), Double.MaxValue)


        Catch ex As Exception
            upper_reasonable_limit = Double.MaxValue
        End Try

        Try
            upper_limit = IIf(IsNumeric(txtProcess_values_upper_limit.Text), StringToDouble(txtProcess_values_upper_limit.Text), Double.MaxValue)

        Catch ex As Exception
            upper_limit = Double.MaxValue
        End Try

        Try
            nominal_value = IIf(IsNumeric(txtProcess_values_nominal_value.Text), StringToDouble(txtProcess_values_nominal_value.Text), Double.MaxValue)

        Catch ex As Exception
            nominal_value = Double.MaxValue
        End Try

        Try
            ' The lower limits also use Double.MaxValue, not Double.MinValue, as their empty
            ' marker. This matches the NULL test in both statement builders.
            lower_limit = IIf(IsNumeric(txtProcess_values_lower_limit.Text), StringToDouble(txtProcess_values_lower_limit.Text), Double.MaxValue)

        Catch ex As Exception
            lower_limit = Double.MaxValue
        End Try

        Try
            lower_reasonable_limit = IIf(IsNumeric(txtProcess_values_lower_reasonable_limit.Text), StringToDouble(txtProcess_values_lower_reasonable_limit.Text), Double.MaxValue)
        Catch ex As Exception
            lower_reasonable_limit = Double.MaxValue
        End Try

        Try
            ' Color.Name gives a known name such as "Red" for named colors, an eight-digit hex
            ' ARGB string for other colors, and "0" for Color.Empty. The builders write "0" as
            ' NULL, so a picker left unset stores NULL. If one picker throws, the colors read
            ' after it stay unassigned.
            upper_reasonable_limit_color = cpUpper_reasonable_limit_color.Color.Name
            upper_limit_color = cpUpper_limit_color.Color.Name
            lower_limit_color = cpLower_limit_color.Color.Name
            lower_reasonable_limit_color = cpLower_reasonable_limit_color.Color.Name
        Catch ex As Exception

        End Try
        Try
            ' Both credentials are trimmed before storage, so leading or trailing spaces in the
            ' password are not kept.
            process_value_password = txtProcess_values_process_value_password.Text.Trim
        Catch ex As Exception
            process_value_password = ""
        End Try
        Try
            process_value_username = txtProcess_values_process_value_username.Text.Trim
        Catch ex As Exception
            process_value_username = ""
        End Try

        Try


            ' obj is reused for several TextToValue comboboxes below. Each read reassigns it, so
            ' every assignment needs its own Nothing check before .value is used.
            Dim obj As TextToValue
            Try
                ' IIf evaluates CInt even for non-numeric text; that throws and is caught, giving
                ' 0. Numeric text is rounded, so "7.6" gives 8. The result is kept as text and
                ' written unquoted into parameter_number.
                ParameterNo = IIf(IsNumeric(txtProcess_values_number.Text), CInt(txtProcess_values_number.Text), 0)
            Catch ex As Exception
                ParameterNo = 0
            End Try
            ' Non-numeric or empty decimals text is replaced by "2" in the visible textbox, so an
            ' empty field saves 2 decimals. Text such as "1.5" passes IsNumeric here and is
            ' rejected only by the Integer check further down.
            txtProcess_values_no_of_decimals_value.Text = IIf(IsNumeric(txtProcess_values_no_of_decimals_value.Text), txtProcess_values_no_of_decimals_value.Text, "2")
            ' Only the combobox value "1" selects WIDE. Every other value, including no selection,
            ' selects NARROW.
            process_log_method = get_value_in_combobox(cbxProcess_values_logging_method)

            If process_log_method = "1" Then
                process_log_method = "WIDE"
            Else
                process_log_method = "NARROW"
            End If

            ' The trimmed MachID is also the key of the duplicate-input check and is put into the
            ' event raised after a successful save.
            MachID = get_value_in_combobox(cbxProcess_values_machine_id)

            If Not MachID Is Nothing Then
                MachID = MachID.Trim
            End If
            ParameterName = txtProcess_values_name.Text
            If Not ParameterName Is Nothing Then
                ParameterName = ParameterName.Trim
            End If

            opc_server = txtProcess_values_OPC_server.Text
            If Not opc_server Is Nothing Then
                opc_server = opc_server.Trim
            End If
            opc_item = txtProcess_values_OPC_item.Text
            If Not opc_item Is Nothing Then
                opc_item = opc_item.Trim
            End If

            process_db_name = txtProcess_values_process_db_name.Text
            If Not process_db_name Is Nothing Then
                process_db_name = process_db_name.Trim
            End If
            process_table_name = txtProcess_values_table_name.Text
            If Not process_table_name Is Nothing Then
                process_table_name = process_table_name.Trim
            End If
            process_field_name = txtProcess_values_field_name.Text
            If Not process_field_name Is Nothing Then
                process_field_name = process_field_name.Trim
            End If
            process_date_field = txtProcess_values_date_field.Text
            If Not process_date_field Is Nothing Then
                process_date_field = process_date_field.Trim
            End If
            process_field_name_name = txtProcess_values_field_name_name.Text
            If Not process_field_name_name Is Nothing Then
                process_field_name_name = process_field_name_name.Trim
            End If
            process_field_value_name = txtProcess_values_fieldname_process_value.Text
            If Not process_field_value_name Is Nothing Then
                process_field_value_name = process_field_value_name.Trim
            End If
            quality_field_name = tbxProcess_values_fieldname_quality.Text
            If Not quality_field_name Is Nothing Then
                quality_field_name = quality_field_name.Trim
            End If
            numericid_field_name = tbxProcess_values_fieldname_numeric_id.Text
            If Not numericid_field_name Is Nothing Then
                numericid_field_name = numericid_field_name.Trim
            End If

            opc_server_class = txtProcess_values_opc_server_class.Text
            If Not opc_server_class Is Nothing Then
                opc_server_class = opc_server_class.Trim
            End If

            ' no_of_decimals goes unquoted into the statement, so it must be an integer. The
            ' IsNumeric reset above guarantees it is not empty, and this TryParse rejects
            ' fractional forms such as "1.5".
            no_of_decimals = txtProcess_values_no_of_decimals_value.Text
            If Not no_of_decimals Is Nothing Then
                no_of_decimals = no_of_decimals.Trim
                If Not String.IsNullOrEmpty(no_of_decimals) Then
                    Dim myan As Integer
                    If Not Integer.TryParse(no_of_decimals, myan) Then
                        MsgBox(tlFensavo.Tl(2144) & " " & tlFensavo.Tl(2588) & ".", vbInformation, tlFensavo.Tl(2144))
                        Return False
                    End If
                End If
            End If

            ' SelectedItem is converted to String implicitly. With no selection opc_type is
            ' Nothing, and escape_sql_text turns it into an empty literal.
            opc_type = cbxProcess_values_opc_type_value.SelectedItem
            enable_narrow_logging = cbxEnable_narrow_logging.Checked
            Try
                obj = cbxNarrow_logging_intervall_seconds.SelectedItem
                If Not obj Is Nothing Then
                    narrow_logging_interval_seconds = obj.value
                End If
            Catch ex As Exception
                narrow_logging_interval_seconds = "0"
            End Try

            Try
                ' A selected counter input must be an integer string, or the save stops. If
                ' reading the item throws, "-1" marks no counter input. With no selection the
                ' value stays Nothing and is written as an empty quoted literal.
                obj = cbxCollector_counter_value.SelectedItem
                If Not obj Is Nothing Then
                    collector_counter_value = obj.value
                    If Not String.IsNullOrEmpty(collector_counter_value) Then
                        Dim myan As Integer
                        If Not Integer.TryParse(collector_counter_value, myan) Then
                            MsgBox(tlFensavo.Tl(4753) & " " & tlFensavo.Tl(2589) & ".", vbInformation, tlFensavo.Tl(4753))
                            Return False
                        End If
                    End If
                End If
            Catch ex As Exception
                collector_counter_value = "-1"
            End Try


            Try
                ' Same rules as the counter input: an integer string or a stop with a message, and
                ' "-1" when the read throws.
                obj = cbxCollector_io_value.SelectedItem
                If Not obj Is Nothing Then
                    collector_io_value = obj.value
                    If Not String.IsNullOrEmpty(collector_io_value) Then
                        Dim myan As Integer
                        If Not Integer.TryParse(collector_io_value, myan) Then
                            MsgBox(tlFensavo.Tl(4754) & " " & tlFensavo.Tl(2589) & ".", vbInformation, tlFensavo.Tl(4754))
                            Return False
                        End If
                    End If
                End If
            Catch ex As Exception
                collector_io_value = "-1"
            End Try
            opc_item_log_trigger = cbxOpc_item_log_trigger.Checked
            opc_item_log_trigger_lower = tbxOpc_item_log_trigger_lower.Text
            If Not opc_item_log_trigger_lower Is Nothing Then
                opc_item_log_trigger_lower = opc_item_log_trigger_lower.Trim
            End If
            opc_item_log_trigger_upper = tbxOpc_item_log_trigger_upper.Text
            If Not opc_item_log_trigger_upper Is Nothing Then
                opc_item_log_trigger_upper = opc_item_log_trigger_upper.Trim
            End If
            trigger_stop_reason_value = tbxTrigger_stop_reason_value.Text
            If Not trigger_stop_reason_value Is Nothing Then
                trigger_stop_reason_value = trigger_stop_reason_value.Trim
            End If
            ' With no stop reason selected, an empty string is stored.
            obj = cbxStop_reason_for_trigger.SelectedItem
            If Not obj Is Nothing Then
                stop_reason_for_trigger = obj.value
            Else
                stop_reason_for_trigger = ""
            End If
            machine_log_trigger = cbxMachine_log_trigger.Checked
            machine_log_trigger_lower = tbxMachine_log_trigger_lower.Text
            If Not machine_log_trigger_lower Is Nothing Then
                machine_log_trigger_lower = machine_log_trigger_lower.Trim
            End If
            machine_log_trigger_upper = tbxMachine_log_trigger_upper.Text
            If Not machine_log_trigger_upper Is Nothing Then
                machine_log_trigger_upper = machine_log_trigger_upper.Trim
            End If
            collector_io_high_from_value = tbxCollector_io_high_from_value.Text
            If Not collector_io_high_from_value Is Nothing Then
                collector_io_high_from_value = collector_io_high_from_value.Trim
            End If
            collector_io_high_to_value = tbxCollector_io_high_to_value.Text
            If Not collector_io_high_to_value Is Nothing Then
                collector_io_high_to_value = collector_io_high_to_value.Trim
            End If
            divide_value_by = tbxDivide_value_by.Text
            If Not divide_value_by Is Nothing Then
                divide_value_by = divide_value_by.Trim
                If Not String.IsNullOrEmpty(divide_value_by) Then
                    Dim myan As Double

                    ' The text is first tried in the current culture, then with commas turned into
                    ' dots; the save stops only if both attempts fail. Whatever passes is stored
                    ' with commas replaced by dots, so "2,5" is saved as '2.5' whichever culture
                    ' accepted it.
                    If Not Double.TryParse(divide_value_by, myan) Then
                        Dim divide_value_byS As String = divide_value_by.Replace(",", ".")
                        If Not Double.TryParse(divide_value_byS, myan) Then
                            MsgBox(tlFensavo.Tl(4770) & " " & tlFensavo.Tl(2588) & ".", vbInformation, tlFensavo.Tl(4770))
                            Return False
                        End If
                    End If
                End If
                divide_value_by = divide_value_by.Replace(",", ".")
            End If
            log_on_change = cbxLog_on_change.Checked
            change_on_bad_quality = cbxChange_on_bad_quality.Checked
            bad_quality_value = tbxValue_on_bad_quality.Text
            If Not bad_quality_value Is Nothing Then
                bad_quality_value = bad_quality_value.Trim
            End If
            Try
                ' With no selection, scrap_reason_for_trigger stays Nothing. Visual Basic compares
                ' Nothing like an empty string, so it is not equal to "none" and the bounds below
                ' become required. "none" comes only from the Catch or from an item whose value is
                ' "none".
                obj = cbxScrap_reason_for_trigger.SelectedItem
                If Not obj Is Nothing Then
                    scrap_reason_for_trigger = obj.value
                End If
            Catch ex As Exception
                scrap_reason_for_trigger = "none"
            End Try
            scrap_trigger_lower = tbxScrap_trigger_lower.Text
            scrap_trigger_upper = tbxScrap_trigger_upper.Text
            ' When a scrap reason is set, both bounds must be non-empty. They are neither trimmed
            ' nor checked for being numeric.
            If scrap_reason_for_trigger <> "none" Then
                If String.IsNullOrEmpty(scrap_trigger_lower) Then
                    MsgBox(tlFensavo.Tl(2611) & " " & tlFensavo.Tl(2612) & ".")
                    Return False
                End If
                If String.IsNullOrEmpty(scrap_trigger_upper) Then
                    MsgBox(tlFensavo.Tl(2611) & " " & tlFensavo.Tl(2613) & ".")
                    Return False
                End If

            End If

            Try
                obj = cbxProcess_values_value_group.SelectedItem
                If Not obj Is Nothing Then
                    ' The item's value is converted to Integer. A value that cannot convert throws
                    ' and is caught, giving -1.
                    process_value_group_record_link = obj.value
                End If
            Catch ex As Exception
                process_value_group_record_link = -1
            End Try

            livedata_color_name = get_KPI_color(cmbProcess_values_livedata_color)
            requested_data_type = cbxRequested_data_type.SelectedItem
            ' The decimal is printed in the current culture and any comma replaced by a dot, so
            ' SQL reads it as a number; for example 1,5 becomes 1.5. When the box is unchecked,
            ' the word NULL is inserted unquoted and gives SQL NULL.
            custom_subscription_rate = IIf(cbxUse_custom_subscription_rate.Checked, nudCustom_subscription_rate.Value.ToString.Replace(",", "."), "NULL")

            min_time_between_alarm = nudMin_time_between_alarm.Value
            larm_when_not_running = cbxLarm_when_not_running.Checked
            show_in_live_data = cbxShow_in_live_data.Checked
            Try

                ' Any failure to read the selected item, including no selection, falls back to
                ' "opc" as the stored process_parameter_type.
                process_value_collect_type = CType(cbxProcess_value_collect_type.SelectedItem, TextToValue).value
            Catch ex As Exception
                process_value_collect_type = "opc"
            End Try

            ' Read after the earlier step checked the box for inserts, so on insert this is True.
            active = cbxProcess_value_active.Checked

            Try
                ' Compare type 0 is also the fallback. Together with a chosen alarm code, it makes
                ' all four threshold fields required below.
                alarm_trigger_compare_type = CType(cbxProcess_value_alarm_trigger_compare_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                alarm_trigger_compare_type = 0
            End Try

            Try
                alarm_trigger_compare_process_value_1 = CType(cbxProcess_value_alarm_compare_process_record_link_1.SelectedItem, TextToID).ID
            Catch ex As Exception
                alarm_trigger_compare_process_value_1 = -1
            End Try

            Try
                obj = cbxAlarm_code.SelectedItem
                If Not obj Is Nothing Then
                    alarm_code_for_trigger = obj.value
                End If
            Catch ex As Exception
                alarm_code_for_trigger = "none"
            End Try
            alarm_trigger_lower_off = tbxAlarm_trigger_lower_off.Text
            alarm_trigger_lower_on = tbxAlarm_trigger_lower_on.Text
            alarm_trigger_upper_off = tbxAlarm_trigger_upper_off.Text
            alarm_trigger_upper_on = tbxAlarm_trigger_upper_on.Text

            ' The threshold checks apply only when an alarm code is set and the compare type is 0;
            ' for other compare types the thresholds may stay empty. As with the scrap reason, no
            ' selection leaves Nothing, which is not equal to "none".
            If alarm_code_for_trigger <> "none" AndAlso alarm_trigger_compare_type = 0 Then
                If String.IsNullOrEmpty(alarm_trigger_lower_off) Then
                    MsgBox(tlFensavo.Tl(2590) & " " & tlFensavo.Tl(2591) & ".")
                    Return False
                End If
                If String.IsNullOrEmpty(alarm_trigger_lower_on) Then
                    MsgBox(tlFensavo.Tl(2590) & " " & tlFensavo.Tl(2592) & ".")
                    Return False
                End If
                If String.IsNullOrEmpty(alarm_trigger_upper_off) Then
                    MsgBox(tlFensavo.Tl(2590) & " " & tlFensavo.Tl(2593) & ".")
                    Return False
                End If
                If String.IsNullOrEmpty(alarm_trigger_upper_on) Then
                    MsgBox(tlFensavo.Tl(2590) & " " & tlFensavo.Tl(2594) & ".")
                    Return False
                End If
            End If

            ' Starts from the form-level link of the record loaded for editing. For an insert it
            ' is reset to -1 further down, so a query saved with a new process value gets its own
            ' row.
            cbxProcess_value_sql_record_link = intProcess_value_sql_record_link
            cbxProcess_value_sql_query = tbxProcess_value_sql_query.Text
            cbxProcess_value_sql_connection_string = txtProcess_value_sql_connection_string.Text

            ' An empty field gives "" and is written as NULL. Otherwise Integer.Parse must
            ' succeed: " 3 " is stored as 3, while "3a" stops the save with a message. The
            ' value-field number below follows the same rule.
            If String.IsNullOrEmpty(txtProcess_values_csv_timestamp_field_no.Text) Then
                cbxProcess_values_csv_timestamp_field_no_value = ""
            Else
                Try
                    Dim cbxProcess_values_csv_timestamp_field_no = Integer.Parse(txtProcess_values_csv_timestamp_field_no.Text)
                    cbxProcess_values_csv_timestamp_field_no_value = cbxProcess_values_csv_timestamp_field_no.ToString
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(4284) & tlFensavo.Tl(1352))
                    Return False
                End Try
            End If


            If String.IsNullOrEmpty(txtProcess_values_csv_value_field_no.Text) Then
                cbxProcess_values_csv_value_field_no_value = ""
            Else
                Try
                    Dim cbxProcess_values_csv_value_field_no = Integer.Parse(txtProcess_values_csv_value_field_no.Text)
                    cbxProcess_values_csv_value_field_no_value = cbxProcess_values_csv_value_field_no.ToString
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(4285) & tlFensavo.Tl(1352))
                    Return False
                End Try
            End If

            Try
                ' CType to String returns Nothing when nothing is selected, and that becomes an
                ' empty literal. The fixed data source name is used only if the cast throws.
                sql_data_source = CType(cbxProcess_value_sql_data_source.SelectedItem, String)
            Catch ex As Exception
                sql_data_source = "Fensavo"
            End Try

            Dim compare_process_value_1_record_link As Integer
            Dim compare_process_value_2_record_link As Integer
            Dim compare_type As CompareSubscriptionManager.CompareType

            ' A failed read, including no selection, stores CompareType.INVALID, which is written
            ' as its integer value.
            Try
                compare_type = CType(cbxProcess_values_compare_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                compare_type = CompareSubscriptionManager.CompareType.INVALID
            End Try
            Try
                ' Both compare links fall back to -1 and are written as -1, not NULL.
                compare_process_value_1_record_link = CType(cbxProcess_values_compare_process_value_1.SelectedItem, TextToID).ID
            Catch ex As Exception
                compare_process_value_1_record_link = -1
            End Try
            Try
                compare_process_value_2_record_link = CType(cbxProcess_values_compare_process_value_2.SelectedItem, TextToID).ID
            Catch ex As Exception
                compare_process_value_2_record_link = -1
            End Try

            Dim compare_false_value As String
            Dim compare_true_value As String
            Dim csv_quality_field_number As Integer
            Dim csv_good_quality_value As String
            Dim csv_scrap_quality_value As String

            compare_false_value = txtProcess_values_compare_false_value.Text
            compare_true_value = txtProcess_values_compare_true_value.Text

            ' The compare false and true values are placed inside single quotes without
            ' escape_sql_text. A quote is therefore refused here instead of being escaped.
            If compare_false_value.Contains("'") Then
                MsgBox("False value contains the following illegal character: '", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "False value")
                Return False
            End If

            If compare_true_value.Contains("'") Then
                MsgBox("True value contains the following illegal character: '", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "True value")
                Return False
            End If

            Try
                ' A blank or non-integer field gives -1, and -1 is written as NULL, so typing -1
                ' also stores NULL.
                csv_quality_field_number = Integer.Parse(txtProcess_values_csv_quality_field.Text)
            Catch ex As Exception
                csv_quality_field_number = -1
            End Try
            Try
                csv_good_quality_value = txtProcess_values_csv_good_quality.Text
            Catch ex As Exception
                csv_good_quality_value = ""
            End Try
            Try
                csv_scrap_quality_value = txtProcess_values_csv_scrap_quality.Text
            Catch ex As Exception
                csv_scrap_quality_value = ""
            End Try

            Dim process_value_udp_ip_address As String

            Try
                process_value_udp_ip_address = txtProcess_value_udp_ip_address.Text
            Catch ex As Exception
                process_value_udp_ip_address = ""
            End Try

            Dim udp_parse_type As String

            Try
                ' With no parse type selected the cast yields Nothing and the .value access
                ' throws, so the empty fallback is used. An empty parse type is written as NULL.
                udp_parse_type = CType(cmbProcess_values_udp_parse_type.SelectedItem, TextToValue).value
            Catch ex As Exception
                udp_parse_type = ""
            End Try

            Dim udp_trust_count As Integer
            Try
                ' A trust count of 0 is raised to 1 when the statement is built, through
                ' Math.Max(1, udp_trust_count).
                udp_trust_count = nudProcess_values_udp_trust_count.Value
            Catch ex As Exception
                udp_trust_count = 1
            End Try

            Try
                ' "0" is the stored fallback for both subscription type and scrap type when no
                ' item can be read.
                subscription_type = CType(cbxProcess_value_subscription_type.SelectedItem, TextToValue).value
            Catch ex As Exception
                subscription_type = "0"
            End Try
            Try
                scrap_type = CType(cbxProcess_value_scrap_type.SelectedItem, TextToValue).value
            Catch ex As Exception
                scrap_type = "0"
            End Try

            Try
                max_counter_change = StringToDouble(tbxProcess_values_max_counter_change.Text)
            Catch ex As Exception
                max_counter_change = Double.MaxValue
            End Try

            Try
                min_counter_change = StringToDouble(tbxProcess_values_min_counter_change.Text)
            Catch ex As Exception
                min_counter_change = Double.MinValue
            End Try

            ' An enabled, non-empty field whose conversion failed still holds the sentinel set in
            ' the Catch, and that is how invalid text is detected. A disabled or empty field keeps
            ' whatever StringToDouble returned, and the sentinel itself is saved as NULL. The
            ' condition uses And, so both operands are evaluated.
            If tbxProcess_values_max_counter_change.Enabled And tbxProcess_values_max_counter_change.Text <> "" Then
                If max_counter_change = Double.MaxValue Then
                    MsgBox("Max counter value " & tbxProcess_values_max_counter_change.Text & " is invalid.")
                    Return False
                End If
            End If
            If tbxProcess_values_min_counter_change.Enabled And tbxProcess_values_min_counter_change.Text <> "" Then
                If min_counter_change = Double.MinValue Then
                    MsgBox("Min counter value " & tbxProcess_values_min_counter_change.Text & " is invalid.")
                    Return False
                End If
            End If

            is_heartbeat = cbxProcess_values_is_heartbeat.Checked

            Try
                ' The textbox text is converted to Integer, and any failure gives 5. The UPDATE
                ' turns this integer into text, which is never empty, so there the value is always
                ' written quoted and never NULL.
                heartbeat_time_out = tbxProcess_values_heartbeat_timeout.Text
            Catch ex As Exception
                heartbeat_time_out = 5
            End Try
            Try
                log_on_other_value_value = tbxProcess_value_log_on_other_value_change_value.Text
            Catch ex As Exception
                log_on_other_value_value = ""
            End Try
            Try
                ' GetSelectedDataRow returns the row behind the chosen entry. With nothing chosen,
                ' indexing it throws, and the link becomes -1, which is written as NULL.
                log_on_other_value_record_link = sluProcess_value_other_change_value.GetSelectedDataRow()("record_no")
            Catch ex As Exception
                log_on_other_value_record_link = -1
            End Try
            Try
                log_on_other_value_change = cbxProcess_value_log_on_other_value_change.Checked
            Catch ex As Exception
                log_on_other_value_change = False
            End Try
            Try
                special_function = CType(cbxProcess_values_special_function.SelectedItem, TextToID).ID
            Catch ex As Exception
                special_function = 0
            End Try
            Try
                machine_status_column = txtProcess_value_machine_status_column_name.Text
            Catch ex As Exception
                machine_status_column = ""
            End Try


            report_good_qty = cbxProcess_value_report_good_qty.Checked
            Try
                ' -1 here, and for the interval link below, is written as NULL by both builders.
                good_qty_order_number = CType(cbxProcess_value_good_qty_order_number.SelectedItem, TextToID).ID
            Catch ex As Exception
                good_qty_order_number = -1
            End Try
            Try
                interval_process_value_link = CType(cbxProcess_values_interval_link.SelectedItem, TextToID).ID
            Catch ex As Exception
                interval_process_value_link = -1
            End Try
            start_value = tbxProcess_value_constant_start_value.Text
            ignore_stop_reason_on_scrap = cbxIgnore_stop_reason_on_scrap.Checked
            set_stop_reason = cbxSet_stop_reason.Checked
            stop_reason_use_process_value = cbxStop_reason_use_process_value.Checked
            stop_reason_trigger_value = txtStop_reason_trigger_value_process_value.Text
            stop_reason_confirm_value = txtStop_reason_confirm_value_process_value.Text
            stop_reason_stop_code = txtStop_reason_stop_code_constant.Text
            continuous_stop = cbxProcess_value_continous_stop.Checked
            Try
                stop_reason_stop_code_record_link = CType(cmbStop_reason_stop_code_record_link.SelectedItem, TextToID).ID
            Catch ex As Exception
                stop_reason_stop_code_record_link = -1
            End Try
            adjust_with_delta_time = cbxAdjust_with_delta_time.Checked

            ' No internal activity gives -1, which is written as the quoted text '-1', not NULL.
            If cmbInternal_activity.SelectedItem IsNot Nothing Then
                internal_activity_link = CType(cmbInternal_activity.SelectedItem, TextToID).ID
            Else
                internal_activity_link = -1
            End If

            ' Non-empty text is trimmed, so text made only of spaces ends up empty. The lower
            ' field below works the same way.
            If txtUpper_limit_create_activity.Text <> "" Then
                upper_limit_create_activity = txtUpper_limit_create_activity.Text.Trim()
            Else
                upper_limit_create_activity = ""
            End If
            If txtLower_limit_create_activity.Text <> "" Then
                lower_limit_create_activity = txtLower_limit_create_activity.Text.Trim()
            Else
                lower_limit_create_activity = ""
            End If
            Try
                ' The arithmetic settings fall back to -1 and are written as quoted numbers, '-1'
                ' included.
                arithmetic_type = CType(cbxProcess_values_arithmetic_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                arithmetic_type = -1
            End Try
            Try
                arithmetic_process_value_1_record_link = CType(cbxProcess_values_arithmetic_process_value_1.SelectedItem, TextToID).ID
            Catch ex As Exception
                arithmetic_process_value_1_record_link = -1
            End Try
            Try
                arithmetic_process_value_2_record_link = CType(cbxProcess_values_arithmetic_process_value_2.SelectedItem, TextToID).ID
            Catch ex As Exception
                arithmetic_process_value_2_record_link = -1
            End Try
            use_stop_reason_value = cbxUse_stop_reason_interval.Checked

            stop_code_prefix = tbxStop_reason_stop_code_prefix.Text
            upper_value = tbxStop_reason_upper_value.Text
            lower_value = tbxStop_reason_lower_value.Text

            csv_directory = teProcess_values_csv_reader_working_folder.Text
            csv_file_format = teProcess_values_csv_reader_file_format.Text
            Try
                ' The text is converted to Integer; any failure, including an empty field, gives
                ' -2. The builders write any value below -1 as NULL, so an empty field stores NULL
                ' while an entered -1 is stored as -1.
                csv_columnindex = teProcess_values_csv_reader_column_index.Text

            Catch ex As Exception
                csv_columnindex = -2
            End Try

            new_value = tbxProcess_value_value_on_change_new_value.Text
            old_value = tbxProcess_value_value_on_change_old_value.Text

            Try
                ' EditValue is converted to Integer. A failed conversion gives -1, and the
                ' builders write any negative value as NULL.
                cloned_value = sluProcess_value_cloned_value.EditValue
            Catch ex As Exception
                cloned_value = -1
            End Try
            Try
                http_address = txtHttp_address.Text
            Catch ex As Exception
                http_address = ""
            End Try
            Try
                http_regex = txtHttp_regex.Text
                ' http_regex is written inside single quotes without escape_sql_text, so a quote
                ' is refused here with a message.
                If http_regex.Contains("'") Then
                    MsgBox(tlFensavo.Tl(7046))
                    Return False
                End If
            Catch ex As Exception
                http_regex = ""
            End Try
            Try
                http_use_authorization = ceHttp_use_authorization.Checked
            Catch ex As Exception
                http_use_authorization = False
            End Try
            Try
                http_username = txtHttp_username.Text
            Catch ex As Exception
                http_username = ""
            End Try
            Try
                http_password = txtHttp_password.Text
            Catch ex As Exception
                http_password = ""
            End Try

            adjust_good_quantity_order = ceProcess_values_adjust_good_quantity_order.Checked

            write_machine_value_on_change = cbxWrite_machine_value_on_change.Checked
            store_previous_machine_value_before_change = cbxStore_previous_machine_value_before_change.Checked

            time_before_write = nudTime_before_write.Value
            ' The values read into these fields and the API key go through escape_sql_text as
            ' quoted text. Empty boxes store empty strings, not NULL.
            wittra_data_location = cbeWittra_data_location.Text
            wittra_device_id = teWittra_device_id.Text
            wittra_project_id = teWittra_project_id.Text
            wittra_organization_id = teWittra_organization_id.Text
            wittra_api_key = teWittra_api_key.Text

            print_pallet_flag = cbxProcess_value_print_pallet_flag.Checked

            Try
                ' No selection or a failed read gives an empty string.
                obj = cbxScrap_reason_for_trigger_setup.SelectedItem
                If Not obj Is Nothing Then
                    scrap_reason_for_trigger_setup = obj.value
                Else
                    scrap_reason_for_trigger_setup = ""
                End If
            Catch ex As Exception
                scrap_reason_for_trigger_setup = ""
            End Try

            Try
                use_as_cycle_time = cbProcess_values_use_as_cycle_time.Checked
            Catch ex As Exception
                use_as_cycle_time = False
            End Try


            Try
                mqtt_address = txtMqTTAddress.Text
                ' The port is kept as text and stored as a quoted literal, not as a number.
                mqtt_port = txtMqttPort.Text
                mqtt_subject = txtMqttSubject.Text
                mqtt_username = txtMqttUsername.Text
                mqtt_password = txtMqttPassword.Text
                mqtt_regex = txtMqttRegex.Text

            Catch ex As Exception
                http_address = ""
                mqtt_port = ""
                mqtt_subject = ""
                mqtt_username = ""
                mqtt_password = ""
                mqtt_regex = ""

            End Try
            ' This test ignores case. A new process value must not reuse the query row of the
            ' record loaded before, so the link is cleared. A new query row is then inserted below
            ' when query text is present.
            If strOperation.ToLower = "insert" Then
                cbxProcess_value_sql_record_link = -1

            End If
            Try
                ' Port 0 means not set and is written as NULL.
                udp_port = nudProcess_value_udp_port.Value
            Catch ex As Exception
                udp_port = 0
            End Try
            Try

                udp_regex = txtProcess_parameters_udp_regex.Text


            Catch ex As Exception
                udp_regex = ""
            End Try

            Try
                ' Runs only when a counter or IO input is chosen, with -1 meaning none. It scans
                ' the rows already bound to gcProcess_values rather than querying the database, so
                ' it sees only what the grid holds. Any exception in the check, such as a
                ' conversion failure on a row value, is swallowed, and the save continues without
                ' a warning.
                If collector_counter_value <> -1 OrElse collector_io_value <> -1 Then

                    'Check if combination of machine, collector_counter_value and input value already exists.
                    Dim dt_process_parameters As DataTable = gcProcess_values.DataSource
                    If Not dt_process_parameters Is Nothing AndAlso dt_process_parameters.Rows.Count > 0 Then
                        Dim machine_id_in_parameters As String
                        Dim collector_counter_value_in_parameters As Integer = -1
                        Dim collector_io_value_in_parameters As Integer = -1
                        Dim record_no_in_parameters As Integer = -1
                        Dim counter_is_duplicated As Boolean = False
                        Dim io_is_duplicated As Boolean = False
                        Dim existing_counter_parameter_name As String
                        Dim existing_io_parameter_name As String
                        Dim existing_counter_machine_name As String
                        Dim existing_io_machine_name As String
                        Dim existing_io_record_no As Integer
                        Dim existing_counter_record_no As Integer
                        For Each My_Row As DataRow In dt_process_parameters.Rows
                            machine_id_in_parameters = My_Row("machine_id")
                            ' DBNull inputs count as -1, so rows without a counter or IO input
                            ' never match a chosen input.
                            collector_counter_value_in_parameters = IIf(
                            IsDBNull(My_Row("collector_counter_value")), -1, My_Row("collector_counter_value"))
                            collector_io_value_in_parameters = IIf(
                            IsDBNull(My_Row("collector_io_value")), -1, My_Row("collector_io_value"))
                            record_no_in_parameters = My_Row("record_no")

                            If machine_id_in_parameters = MachID Then
                                ' For an update, the row being edited is skipped by comparing its
                                ' record_no with the textbox. Any operation other than "update"
                                ' compares against every row of the same machine.
                                If strOperation.ToLower <> "update" OrElse
                                    (strOperation.ToLower = "update" AndAlso
                                     record_no_in_parameters <> txtProcess_values_record_no.Text) Then

                                    If collector_counter_value <> -1 Then

                                        ' When several rows match, the last one found supplies the
                                        ' machine, record number and parameter name shown in the
                                        ' warning. The IO input below behaves the same way.
                                        If collector_counter_value_in_parameters = collector_counter_value Then
                                            counter_is_duplicated = True
                                            existing_counter_parameter_name = IIf(IsDBNull(My_Row("parameter_name")), "", My_Row("parameter_name"))
                                            existing_counter_machine_name = machine_id_in_parameters
                                            existing_counter_record_no = record_no_in_parameters
                                        End If
                                    End If
                                    If collector_io_value <> -1 Then

                                        If collector_io_value_in_parameters = collector_io_value Then
                                            io_is_duplicated = True
                                            existing_io_parameter_name = IIf(IsDBNull(My_Row("parameter_name")), "", My_Row("parameter_name"))
                                            existing_io_machine_name = machine_id_in_parameters
                                            existing_io_record_no = record_no_in_parameters
                                        End If
                                    End If

                                End If
                            End If
                        Next
                        ' Each duplicate is a warning, not a hard block: No stops the save and Yes
                        ' continues. The counter prompt comes first and the IO prompt second, so
                        ' both can appear in one save.
                        If counter_is_duplicated Then
                            If MsgBox(tlFensavo.Tl(7832) & vbNewLine &
                                      tlFensavo.Tl(1) & ": " & existing_counter_machine_name & ", " & tlFensavo.Tl(177) & ": " & existing_counter_record_no & ", " & tlFensavo.Tl(2147) & ": " & existing_counter_parameter_name & vbNewLine & tlFensavo.Tl(4222), vbYesNo) = vbNo Then
                                Return False
                            End If
                        End If
                        If io_is_duplicated Then
                            If MsgBox(tlFensavo.Tl(7831) & vbNewLine &
                                      tlFensavo.Tl(1) & ": " & existing_io_machine_name & ", " & tlFensavo.Tl(177) & ": " & existing_io_record_no & ", " & tlFensavo.Tl(2147) & ": " & existing_io_parameter_name & vbNewLine & tlFensavo.Tl(4222), vbYesNo) = vbNo Then
                                Return False
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try


            'Save SQL query here.
            If cbxProcess_value_sql_record_link <> -1 Then
                ' An existing link with blank query text (after trimming) deletes the query row.
                ' The link is then reset so the process value stores -1 in sql_record_link.
                If String.IsNullOrEmpty(cbxProcess_value_sql_query.Trim) Then
                    sql_insert = "DELETE FROM object_sql_queries where record_no = " & cbxProcess_value_sql_record_link
                    cbxProcess_value_sql_record_link = -1
                Else
                    sql_insert = "BEGIN TRAN" & vbNewLine
                    ' QUOTED_IDENTIFIER OFF makes SQL Server read double-quoted text as a string
                    ' literal, so the query keeps its single quotes and only its double quotes are
                    ' doubled. Example: SELECT "a" FROM t WHERE x='y' is sent as "SELECT ""a""
                    ' FROM t WHERE x='y'". The setting is switched back on before COMMIT.
                    sql_insert = sql_insert & "SET QUOTED_IDENTIFIER OFF" & vbNewLine
                    sql_insert = sql_insert & "UPDATE object_sql_queries set sql_query = """ & cbxProcess_value_sql_query.Replace("""", """""") & """, " &
                            "description = '" & escape_sql_text(ParameterName) & "', " &
                            "data_source = '" & escape_sql_text(sql_data_source) & "', " &
                            "connection_string = '" & escape_sql_text(cbxProcess_value_sql_connection_string) & "' " & vbNewLine
                    sql_insert = sql_insert & " where record_no = " & cbxProcess_value_sql_record_link & vbNewLine
                    sql_insert = sql_insert & "Set QUOTED_IDENTIFIER On" & vbNewLine
                    sql_insert = sql_insert & "COMMIT TRAN"
                End If

                ' The result of this update or delete is not inspected; the process value is saved
                ' afterwards either way.
                objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sql_insert, "Fensavo")

            ElseIf Not String.IsNullOrEmpty(cbxProcess_value_sql_query) And cbxProcess_value_sql_record_link = -1 Then

                ' Reached when there is no link yet and query text is present. Text made only of
                ' spaces counts as present here, because this branch does not trim. SCOPE_IDENTITY
                ' returns the identity created by this INSERT, read back under the column name id.
                sql_insert = "BEGIN TRAN" & vbNewLine
                sql_insert = sql_insert & "Set QUOTED_IDENTIFIER OFF" & vbNewLine
                sql_insert = sql_insert & "INSERT INTO object_sql_queries(company_id, description, sql_query, query_type, query_information, editable_in_admin, data_source, connection_string)" & vbNewLine
                sql_insert = sql_insert & "VALUES('" & StrCompany_id & "', '" & escape_sql_text(ParameterName) & "', """ & cbxProcess_value_sql_query.Replace("""", """""") & """, 'Fensavo', '', 0, '" & escape_sql_text(sql_data_source) & "', '" & escape_sql_text(cbxProcess_value_sql_connection_string) & "')" & vbNewLine
                sql_insert = sql_insert & "SELECT SCOPE_IDENTITY() as id" & vbNewLine
                sql_insert = sql_insert & "SET QUOTED_IDENTIFIER ON" & vbNewLine
                sql_insert = sql_insert & "COMMIT TRAN"

                Dim ds_sql As DataSet = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sql_insert, "Fensavo")
                If ds_is_valid(ds_sql) Then
                    ' The new record number becomes the sql_record_link of the process value. A
                    ' DBNull id or an invalid result leaves -1, and after the message the process
                    ' value is still saved.
                    cbxProcess_value_sql_record_link = IIf(IsDBNull(ds_sql.Tables(0).Rows(0).Item("id")), -1, ds_sql.Tables(0).Rows(0).Item("id"))
                Else
                    cbxProcess_value_sql_record_link = -1
                    MsgBox("Misslyckades med att spara SQL-frågan.", vbCritical)
                End If
            End If
            ' The column list and the VALUES list are positional, so each column added to the list
            ' needs its value at the same position below. The UPDATE branch needs the matching
            ' assignment too. server_name and distance_recalc_factor always get the fixed values
            ' '' and '1'.
            If strOperation = "insert" Then

                sql_insert = "insert into object_machines_process_parameters (company_id, machine_id, parameter_number, parameter_name, OPC_server, OPC_item, process_log_method, process_table_name, process_field_name, process_date_field, process_field_name_name, process_field_value_name, server_name, distance_recalc_factor, "
                sql_insert = sql_insert & "process_db_name, no_of_decimals, opc_type, OPC_server_class, enable_narrow_logging, narrow_logging_interval_seconds, collector_counter_value, collector_io_value, opc_item_log_trigger, opc_item_log_trigger_lower, opc_item_log_trigger_upper, trigger_stop_reason_value, "
                sql_insert = sql_insert & "stop_reason_for_trigger, machine_log_trigger, machine_log_trigger_upper, machine_log_trigger_lower, collector_io_high_from_value, collector_io_high_to_value, divide_value_by, log_on_change, numericid_field_name, quality_field_name, change_on_bad_quality, bad_quality_value, "
                sql_insert = sql_insert & "alarm_code_for_trigger, alarm_trigger_lower_on, alarm_trigger_upper_on, alarm_trigger_lower_off, alarm_trigger_upper_off, " & vbNewLine
                sql_insert = sql_insert & "scrap_reason_for_trigger, scrap_trigger_lower, scrap_trigger_upper, requested_data_type, custom_subscription_rate, min_time_between_alarm, larm_when_not_running, show_in_live_data, process_value_group_record_link, color, " & vbNewLine
                sql_insert = sql_insert & "process_parameter_type, active, sql_record_link, alarm_trigger_compare_type, alarm_trigger_compare_process_record_link_1, csv_value_field_number, csv_time_stamp_field_number, compare_process_value_1_record_link, compare_process_value_2_record_link, compare_type, compare_false_value, compare_true_value, csv_quality_field_number, csv_good_quality_value, csv_scrap_quality_value, " & vbNewLine
                sql_insert = sql_insert & "udp_ip_address, udp_parse_type, udp_trust_count, subscription_type, scrap_type, min_counter_change, max_counter_change, is_heartbeat, heartbeat_time_out, log_on_other_value_change, log_on_other_value_record_link, log_on_other_value_value, machine_status_column, special_function, report_good_qty, report_good_qty_link, interval_process_value_link, ignore_stop_reason_on_scrap, start_value, " & vbNewLine
                sql_insert = sql_insert & "set_stop_reason, stop_reason_trigger_value, stop_reason_confirm_value, stop_reason_stop_code_constant, stop_reason_stop_code_record_link, stop_reason_use_process_value, adjust_with_delta_time, internal_activity_link, upper_limit_create_activity, lower_limit_create_activity, " & vbNewLine
                sql_insert = sql_insert & "arithmetic_type, arithmetic_process_value_1_record_link, arithmetic_process_value_2_record_link, use_stop_reason_interval, stop_reason_upper_value, stop_reason_lower_value, stop_reason_stop_code_prefix, csv_reader_working_folder, csv_reader_file_format, csv_reader_column_index, " & vbNewLine &
                               " value_on_change_new_value, value_on_change_old_value, cloned_process_value_record_link, adjust_good_quantity_order, process_value_username, process_value_password, write_machine_value_on_change, store_previous_machine_value_before_change, time_before_write, wittra_data_location, wittra_device_id, wittra_project_id, wittra_organization_id, wittra_api_key, " & vbNewLine &
                               " static_nominal_value, static_upper_limit, static_lower_limit, static_upper_reasonable_limit, static_lower_reasonable_limit, " & vbNewLine &
                               " static_upper_limit_color, static_upper_reasonable_limit_color, static_lower_limit_color, static_lower_reasonable_limit_color, continous_stop, print_pallet_flag, " & vbNewLine &
                               " http_address, http_regex, http_use_authorization, http_username, http_password, send_to_websocket, scrap_reason_for_trigger_setup, subscription_expression, time_between_changes_minimum_value, time_between_changes_maximum_value, scrap_cycle  "

                sql_insert = sql_insert & " , cpk_record_link, use_as_cycle_time, mqtt_address, mqtt_port, mqtt_subject, mqtt_username, mqtt_password, mqtt_regex " & vbNewLine


                sql_insert = sql_insert & " , udp_port, udp_regex " & vbNewLine

                sql_insert = sql_insert & ") " & vbNewLine

                sql_insert = sql_insert & "VALUES"
                ' Booleans are written in two ways. ToString gives the text 'True' or 'False' for
                ' some columns, which SQL Server converts to bit, and IIf gives 1 or 0 for others;
                ' opc_item_log_trigger alone is stored as 'on' or 'off'. ParameterNo and
                ' no_of_decimals are unquoted numbers.
                sql_insert = sql_insert & "('" & StrCompany_id & "','" & escape_sql_text(MachID) & "', " & ParameterNo & ",  '" & escape_sql_text(ParameterName) & "', '" & escape_sql_text(opc_server) & "', '" & escape_sql_text(opc_item) & "', '" & process_log_method & "', '" & escape_sql_text(process_table_name) & "', '" & escape_sql_text(process_field_name) & "', '" & escape_sql_text(process_date_field) & "', '" & escape_sql_text(process_field_name_name) & "', '" & escape_sql_text(process_field_value_name) & "', '', '1', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(process_db_name) & "', " & no_of_decimals & ",  '" & escape_sql_text(opc_type) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(opc_server_class) & "', '" & enable_narrow_logging.ToString & "', '" & escape_sql_text(narrow_logging_interval_seconds) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & collector_counter_value & "', '" & collector_io_value & "', '" & IIf(opc_item_log_trigger, "on", "off") & "', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(opc_item_log_trigger_lower) & "', '" & escape_sql_text(opc_item_log_trigger_upper) & "', '" & escape_sql_text(trigger_stop_reason_value) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(stop_reason_for_trigger) & "', '" & machine_log_trigger.ToString & "', '" & escape_sql_text(machine_log_trigger_upper) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(machine_log_trigger_lower) & "', '" & escape_sql_text(collector_io_high_from_value) & "', '" & escape_sql_text(collector_io_high_to_value) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & escape_sql_text(divide_value_by) & "', '" & log_on_change.ToString & "', '" & escape_sql_text(numericid_field_name) & "', '" & escape_sql_text(quality_field_name) & "', " & vbNewLine
                sql_insert = sql_insert & " '" & change_on_bad_quality.ToString & "', '" & escape_sql_text(bad_quality_value) & "', '" & escape_sql_text(alarm_code_for_trigger) & "', '" &
                    escape_sql_text(alarm_trigger_lower_on) & "', " & vbNewLine

                sql_insert = sql_insert & " '" & escape_sql_text(alarm_trigger_upper_on) & "', '" &
                    escape_sql_text(alarm_trigger_lower_off) & "', '" &
                    escape_sql_text(alarm_trigger_upper_off) & "'," & vbNewLine

                ' custom_subscription_rate is inserted unquoted, so it is either a dot-decimal
                ' number or the word NULL.
                sql_insert = sql_insert & "'" & escape_sql_text(scrap_reason_for_trigger) & "', '" & escape_sql_text(scrap_trigger_lower) & "', '" & escape_sql_text(scrap_trigger_upper) & "', '" &
                    escape_sql_text(requested_data_type) & "', " & custom_subscription_rate & ", " & vbNewLine

                ' An unselected group (-1) becomes NULL. IIf returns Object, so the number is
                ' concatenated in its default text form.
                sql_insert = sql_insert & min_time_between_alarm.ToString & ", '" &
                    larm_when_not_running.ToString & "', '" & show_in_live_data.ToString & "', " & IIf(process_value_group_record_link = -1, "NULL", process_value_group_record_link) &
                    ", '" & escape_sql_text(livedata_color_name) & "'," & vbNewLine

                ' sql_record_link receives whatever the query step above left: an existing row, a
                ' newly created row, or -1.
                sql_insert = sql_insert & "'" & escape_sql_text(process_value_collect_type) & "', '" & IIf(active, "1", "0") & "', " & cbxProcess_value_sql_record_link & ", " & alarm_trigger_compare_type & ", " & alarm_trigger_compare_process_value_1 & ", " &
                    "" & vbNewLine

                sql_insert = sql_insert & IIf(String.IsNullOrEmpty(cbxProcess_values_csv_value_field_no_value), "NULL", cbxProcess_values_csv_value_field_no_value) & ", " &
                    IIf(String.IsNullOrEmpty(cbxProcess_values_csv_timestamp_field_no_value), "NULL", cbxProcess_values_csv_timestamp_field_no_value) & ", " &
                    compare_process_value_1_record_link & ", " & compare_process_value_2_record_link & ", " & CInt(compare_type) & ", '" & compare_false_value & "', '" & compare_true_value & "', " &
                    IIf(csv_quality_field_number = -1, "NULL", csv_quality_field_number.ToString) & ", '" & escape_sql_text(csv_good_quality_value) & "', '" & escape_sql_text(csv_scrap_quality_value) & "'" & vbNewLine

                ' An empty UDP address and parse type become NULL rather than empty strings. The
                ' counter-change sentinels become NULL, and other counter values are quoted
                ' strings from DoubleToString.
                sql_insert = sql_insert & ", " & IIf(String.IsNullOrEmpty(process_value_udp_ip_address), "NULL", "'" & escape_sql_text(process_value_udp_ip_address) & "'") & ", " & IIf(String.IsNullOrEmpty(udp_parse_type), "NULL", "'" & escape_sql_text(udp_parse_type) & "'") &
                    ", " & Math.Max(1, udp_trust_count) & ", '" & escape_sql_text(subscription_type) & "', '" & escape_sql_text(scrap_type) &
                    "', " & IIf(min_counter_change = Double.MinValue, "NULL", "'" & DoubleToString(min_counter_change) & "'") & ", " & IIf(max_counter_change = Double.MaxValue, "NULL", "'" & DoubleToString(max_counter_change) & "'") & ", '" & is_heartbeat & "', '" & heartbeat_time_out & "'," & vbNewLine

                sql_insert = sql_insert & " '" & log_on_other_value_change & "', " & IIf(log_on_other_value_record_link = -1, "NULL", log_on_other_value_record_link.ToString) & ", " &
                     IIf(String.IsNullOrEmpty(log_on_other_value_value), "NULL", "'" & escape_sql_text(log_on_other_value_value) & "'") &
                    ", '" & escape_sql_text(machine_status_column) & "', " & special_function & ", '" & report_good_qty.ToString & "', " & IIf(good_qty_order_number = -1, "NULL", good_qty_order_number.ToString) & ", " & IIf(interval_process_value_link = -1,
                                                                                                                                                               "NULL",
                                                                                                                                                               interval_process_value_link.ToString) &
                    ", '" & ignore_stop_reason_on_scrap.ToString & "', '" & escape_sql_text(start_value) & "'," & vbNewLine
                ' The stop-code record link is written quoted, so no selection stores the text
                ' '-1'.
                sql_insert = sql_insert & " '" & set_stop_reason.ToString & "', '" & escape_sql_text(stop_reason_trigger_value) &
                    "', '" & escape_sql_text(stop_reason_confirm_value) & "', '" & escape_sql_text(stop_reason_stop_code) & "', '" & stop_reason_stop_code_record_link & "', '" & stop_reason_use_process_value.ToString & "', '" & adjust_with_delta_time.ToString & "', '"

                sql_insert = sql_insert & internal_activity_link &
                    "', '" & escape_sql_text(upper_limit_create_activity) & "', '" & escape_sql_text(lower_limit_create_activity) &
                    "', '" & arithmetic_type & "', '" & arithmetic_process_value_1_record_link & "', '" & arithmetic_process_value_2_record_link & "', " & IIf(use_stop_reason_value, "1", "0") & ", '"

                ' A column index below -1, i.e. the -2 from an empty or invalid field, becomes
                ' NULL.
                sql_insert = sql_insert & escape_sql_text(upper_value) & "', '" & escape_sql_text(lower_value) & "', '" & escape_sql_text(stop_code_prefix) & "', '" & escape_sql_text(csv_directory) & "', '" & escape_sql_text(csv_file_format) & "', " & IIf(csv_columnindex < -1, "NULL", csv_columnindex.ToString) & ", '" &
                    escape_sql_text(new_value) & "', '"

                sql_insert = sql_insert & escape_sql_text(old_value) & "', " &
                    IIf(cloned_value < 0, "NULL", cloned_value.ToString) & ", " & IIf(adjust_good_quantity_order, "1", "0") & ", '" & escape_sql_text(process_value_username) & "', '" & escape_sql_text(process_value_password) & "', '"

                sql_insert = sql_insert & IIf(write_machine_value_on_change, "1", "0") & "', '" & IIf(store_previous_machine_value_before_change, "1", "0") & "', " & time_before_write.ToString & ", '" &
                    escape_sql_text(wittra_data_location) & "', '" & escape_sql_text(wittra_device_id) & "', '" & escape_sql_text(wittra_project_id) & "', '" & escape_sql_text(wittra_organization_id) & "', '" & escape_sql_text(wittra_api_key) & "', "

                ' Each limit equal to Double.MaxValue, the marker for an empty or invalid field,
                ' becomes NULL. The four colors below use "0", the name of Color.Empty, as their
                ' NULL marker.
                sql_insert = sql_insert & IIf(nominal_value = Double.MaxValue, "NULL", "'" & DoubleToString(nominal_value) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(upper_limit = Double.MaxValue, "NULL", "'" & DoubleToString(upper_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(lower_limit = Double.MaxValue, "NULL", "'" & DoubleToString(lower_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(upper_reasonable_limit = Double.MaxValue, "NULL", "'" & DoubleToString(upper_reasonable_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(lower_reasonable_limit = Double.MaxValue, "NULL", "'" & DoubleToString(lower_reasonable_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(upper_limit_color = "0", "NULL", "'" & upper_limit_color & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(upper_reasonable_limit_color = "0", "NULL", "'" & upper_reasonable_limit_color & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(lower_limit_color = "0", "NULL", "'" & lower_limit_color & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(lower_reasonable_limit_color = "0", "NULL", "'" & lower_reasonable_limit_color & "'") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(continuous_stop, "1", "0") & ", " & vbNewLine
                sql_insert = sql_insert & IIf(print_pallet_flag, "1", "0") & ", " & vbNewLine

                ' http_regex goes in unescaped because quotes were refused when it was read.
                ' http_use_authorization is written as 1 or 0.
                sql_insert = sql_insert & " '" & escape_sql_text(http_address) & "', '" & http_regex & "', " & IIf(http_use_authorization, 1, 0) & ", '" & escape_sql_text(http_username) & "', '" & escape_sql_text(http_password) & "', " & vbNewLine
                sql_insert = sql_insert & IIf(use_websockets, "1", "0") & vbNewLine

                sql_insert = sql_insert & ", '" & escape_sql_text(scrap_reason_for_trigger_setup) & "' " & vbNewLine

                ' Quotes were already doubled when this value was read, so it is placed directly
                ' between the quotes.
                sql_insert = sql_insert & ", '" & subscription_expression & "' " & vbNewLine

                sql_insert = sql_insert & ", " & IIf(min_time_between_changes_value = Integer.MinValue, "NULL", min_time_between_changes_value.ToString) & " " & vbNewLine
                sql_insert = sql_insert & ", " & IIf(max_time_between_changes_value = Integer.MinValue, "NULL", max_time_between_changes_value.ToString) & " " & vbNewLine

                sql_insert = sql_insert & ", " & IIf(scrap_cycle, "1", "0") & " " & vbNewLine

                ' cpk_record_link is either NULL or a canonical integer, and both are written
                ' unquoted.
                sql_insert = sql_insert & ", " & IIf(cpk_record_link = "NULL", "NULL", cpk_record_link) & " " & vbNewLine

                sql_insert = sql_insert & ", " & IIf(use_as_cycle_time, "1", "0") & vbNewLine


                sql_insert = sql_insert & ", '" & escape_sql_text(mqtt_address) & "', '" & escape_sql_text(mqtt_port) & "', '" & escape_sql_text(mqtt_subject) & "', '" & escape_sql_text(mqtt_username) & "', '" & escape_sql_text(mqtt_password) & "', '" & escape_sql_text(mqtt_regex) & "' " & vbNewLine

                ' Port 0 and an empty regex become NULL. This closes the VALUES list, which must
                ' end at the same position as the column list.
                sql_insert = sql_insert & ", " & IIf(udp_port = 0, "NULL", udp_port) & ", " & IIf(String.IsNullOrEmpty(udp_regex), "NULL", "'" & escape_sql_text(udp_regex) & "'") & vbNewLine

                sql_insert = sql_insert & ")"
            ElseIf strOperation = "update" Then
                ' Mirrors the INSERT column by column. Any column added to or removed from one
                ' branch must be changed in the other, or inserts and updates will store different
                ' sets of settings.
                sql_insert = "update object_machines_process_parameters set machine_id='" & escape_sql_text(MachID) & "', parameter_number=" & ParameterNo & ", parameter_name = '" & escape_sql_text(ParameterName) & "', " & vbNewLine
                sql_insert = sql_insert & " OPC_server = '" & escape_sql_text(opc_server) & "', OPC_item = '" & escape_sql_text(opc_item) & "', process_log_method = '" & process_log_method & "', process_table_name = '" & escape_sql_text(process_table_name) & "', process_field_name='" & escape_sql_text(process_field_name) & "', process_date_field= '" & escape_sql_text(process_date_field) & "', process_field_name_name='" & escape_sql_text(process_field_name_name) & "', process_field_value_name = '" & escape_sql_text(process_field_value_name) & "', server_name = '', distance_recalc_factor='1', " & vbNewLine
                sql_insert = sql_insert & " process_db_name = '" & escape_sql_text(process_db_name) & "', no_of_decimals = " & no_of_decimals & ", opc_type = '" & escape_sql_text(opc_type) & "', " & vbNewLine
                sql_insert = sql_insert & " OPC_server_class = '" & escape_sql_text(opc_server_class) & "', " &
                    "enable_narrow_logging = '" & enable_narrow_logging.ToString & "', " &
                    "narrow_logging_interval_seconds = '" & escape_sql_text(narrow_logging_interval_seconds) & "', " & vbNewLine

                sql_insert = sql_insert & " collector_counter_value = '" & collector_counter_value & "', " &
                    "collector_io_value = '" & collector_io_value & "', " &
                    "opc_item_log_trigger = '" & IIf(opc_item_log_trigger, "on", "off") & "', " & vbNewLine

                sql_insert = sql_insert & " opc_item_log_trigger_lower = '" & escape_sql_text(opc_item_log_trigger_lower) & "', " &
                    "opc_item_log_trigger_upper = '" & escape_sql_text(opc_item_log_trigger_upper) & "', " &
                    "trigger_stop_reason_value = '" & escape_sql_text(trigger_stop_reason_value) & "', " & vbNewLine

                sql_insert = sql_insert & " stop_reason_for_trigger = '" & escape_sql_text(stop_reason_for_trigger) & "', " &
                    "machine_log_trigger = '" & machine_log_trigger.ToString & "', " &
                    "machine_log_trigger_upper = '" & escape_sql_text(machine_log_trigger_upper) & "', " & vbNewLine
                sql_insert = sql_insert & " machine_log_trigger_lower = '" & escape_sql_text(machine_log_trigger_lower) & "', " & vbNewLine
                sql_insert = sql_insert & " collector_io_high_from_value = '" & escape_sql_text(collector_io_high_from_value) & "', " &
                    "collector_io_high_to_value = '" & escape_sql_text(collector_io_high_to_value) & "', " & vbNewLine
                sql_insert = sql_insert & " divide_value_by = '" & escape_sql_text(divide_value_by) & "', " &
                    "log_on_change = '" & log_on_change.ToString & "'," & vbNewLine

                sql_insert = sql_insert & " numericid_field_name = '" & escape_sql_text(numericid_field_name) & "', " &
                    "quality_field_name = '" & escape_sql_text(quality_field_name) & "', " & vbNewLine

                sql_insert = sql_insert & " change_on_bad_quality = '" & change_on_bad_quality.ToString & "', " &
                    "bad_quality_value = '" & escape_sql_text(bad_quality_value) & "', " & vbNewLine

                sql_insert = sql_insert & " alarm_code_for_trigger = '" & escape_sql_text(alarm_code_for_trigger) & "', " &
                    "alarm_trigger_lower_on = '" & escape_sql_text(alarm_trigger_lower_on) & "', " & vbNewLine

                sql_insert = sql_insert & " alarm_trigger_upper_on = '" & escape_sql_text(alarm_trigger_upper_on) & "', " &
                    "alarm_trigger_lower_off = '" & escape_sql_text(alarm_trigger_lower_off) & "', " & vbNewLine

                sql_insert = sql_insert & " alarm_trigger_upper_off = '" & escape_sql_text(alarm_trigger_upper_off) & "', " &
                    "scrap_reason_for_trigger = '" & escape_sql_text(scrap_reason_for_trigger) & "'," & vbNewLine

                sql_insert = sql_insert & " scrap_trigger_lower = '" & escape_sql_text(scrap_trigger_lower) & "', " &
                    "scrap_trigger_upper = '" & escape_sql_text(scrap_trigger_upper) & "', " &
                    "requested_data_type = '" & escape_sql_text(requested_data_type) & "'," & vbNewLine


                sql_insert = sql_insert & " custom_subscription_rate = " & custom_subscription_rate & ", " &
                    "min_time_between_alarm = " & min_time_between_alarm.ToString & ", " &
                    "larm_when_not_running = '" & larm_when_not_running.ToString & "'," & vbNewLine

                sql_insert = sql_insert & " show_in_live_data = '" & show_in_live_data.ToString & "', " &
                    "process_value_group_record_link = " & IIf(process_value_group_record_link = -1, "NULL", process_value_group_record_link) & ", " &
                    "color = '" & escape_sql_text(livedata_color_name) & "', " & vbNewLine
                sql_insert = sql_insert & " process_parameter_type = '" & escape_sql_text(process_value_collect_type) & "', " &
                    "active = '" & IIf(active, "1", "0") & "', " &
                    "sql_record_link = " & cbxProcess_value_sql_record_link & ", " &
                    "alarm_trigger_compare_type = " & alarm_trigger_compare_type & ", " &
                    "alarm_trigger_compare_process_record_link_1 = " & alarm_trigger_compare_process_value_1 & ", " &
                    "" & vbNewLine

                ' Empty CSV field numbers become NULL here too. The non-empty ones were already
                ' checked as integers and are written unquoted.
                sql_insert = sql_insert & " csv_value_field_number = " & IIf(String.IsNullOrEmpty(cbxProcess_values_csv_value_field_no_value), "NULL", cbxProcess_values_csv_value_field_no_value) & ", " &
                    "csv_time_stamp_field_number = " & IIf(String.IsNullOrEmpty(cbxProcess_values_csv_timestamp_field_no_value), "NULL", cbxProcess_values_csv_timestamp_field_no_value) & ", " &
                    "" & vbNewLine

                sql_insert = sql_insert & " compare_process_value_1_record_link = " & compare_process_value_1_record_link &
                    ", compare_process_value_2_record_link = " & compare_process_value_2_record_link &
                    ", compare_type = " & CInt(compare_type) &
                    ", compare_false_value = '" & compare_false_value &
                    "', compare_true_value = '" & compare_true_value & "'," & vbNewLine

                sql_insert = sql_insert & " csv_quality_field_number = " &
                    IIf(csv_quality_field_number = -1, "NULL", csv_quality_field_number.ToString) &
                    ", csv_good_quality_value = '" & escape_sql_text(csv_good_quality_value) &
                    "', csv_scrap_quality_value = '" & escape_sql_text(csv_scrap_quality_value) & "'," & vbNewLine

                sql_insert = sql_insert & " udp_ip_address = " & IIf(String.IsNullOrEmpty(process_value_udp_ip_address), "NULL", "'" & escape_sql_text(process_value_udp_ip_address) & "'") &
                    ", udp_parse_type = " & IIf(String.IsNullOrEmpty(udp_parse_type), "NULL", "'" & escape_sql_text(udp_parse_type) & "'") &
                    ", udp_trust_count = " & Math.Max(1, udp_trust_count) &
                    ", subscription_type = '" & escape_sql_text(subscription_type) & "'" &
                    ", scrap_type = '" & escape_sql_text(scrap_type) & "', " & vbNewLine

                ' The counter-change sentinels become NULL as in the INSERT.
                sql_insert = sql_insert & " min_counter_change = " & IIf(min_counter_change = Double.MinValue, "NULL", "'" & DoubleToString(min_counter_change) & "'") &
                    ", max_counter_change = " & IIf(max_counter_change = Double.MaxValue, "NULL", "'" & DoubleToString(max_counter_change) & "'") &
                    ", is_heartbeat = '" & is_heartbeat & "'" &
                    ", heartbeat_time_out = " & IIf(String.IsNullOrEmpty(heartbeat_time_out), "NULL", "'" & heartbeat_time_out & "'") & "," & vbNewLine

                sql_insert = sql_insert & " log_on_other_value_change = '" & log_on_other_value_change & "', " &
                    "log_on_other_value_record_link = " & IIf(log_on_other_value_record_link = -1, "NULL", log_on_other_value_record_link.ToString) & ", " &
                    "log_on_other_value_value = " & IIf(String.IsNullOrEmpty(log_on_other_value_value), "NULL", "'" & escape_sql_text(log_on_other_value_value) & "'") & ", " &
                    "machine_status_column = '" & escape_sql_text(machine_status_column) & "', " &
                    "special_function = " & special_function & "," & vbNewLine

                sql_insert = sql_insert & " report_good_qty = '" & report_good_qty.ToString & "', " &
                    "report_good_qty_link = " & IIf(good_qty_order_number = -1, "NULL", good_qty_order_number.ToString) & ", " &
                    "interval_process_value_link = " & IIf(interval_process_value_link = -1, "NULL", interval_process_value_link.ToString) & ", " &
                    "ignore_stop_reason_on_scrap = '" & ignore_stop_reason_on_scrap & "', " &
                    "start_value = '" & escape_sql_text(start_value) & "', " & vbNewLine

                sql_insert = sql_insert & " set_stop_reason = '" & set_stop_reason & "', " &
                    "stop_reason_trigger_value = '" & escape_sql_text(stop_reason_trigger_value) & "', " &
                    "stop_reason_confirm_value = '" & escape_sql_text(stop_reason_confirm_value) & "', " &
                    "stop_reason_stop_code_constant = '" & escape_sql_text(stop_reason_stop_code) & "', " &
                    "stop_reason_stop_code_record_link = '" & stop_reason_stop_code_record_link & "', " &
                    "stop_reason_use_process_value = '" & stop_reason_use_process_value & "'," & vbNewLine

                sql_insert = sql_insert & " adjust_with_delta_time = '" & adjust_with_delta_time & "', " &
                    "internal_activity_link = '" & internal_activity_link & "', " &
                    "upper_limit_create_activity = '" & escape_sql_text(upper_limit_create_activity) & "', " &
                    "lower_limit_create_activity = '" & escape_sql_text(lower_limit_create_activity) & "', " &
                    "arithmetic_type = '" & arithmetic_type & "', " &
                    "arithmetic_process_value_1_record_link = '" & arithmetic_process_value_1_record_link & "', " &
                    "arithmetic_process_value_2_record_link = '" & arithmetic_process_value_2_record_link & "'," & vbNewLine

                sql_insert = sql_insert & " use_stop_reason_interval = " & IIf(use_stop_reason_value, "1", "0") & ", stop_reason_upper_value = '" & escape_sql_text(upper_value) & "', " &
                    "stop_reason_lower_value = '" & escape_sql_text(lower_value) & "', " &
                    "stop_reason_stop_code_prefix = '" & escape_sql_text(stop_code_prefix) & "'," & vbNewLine

                sql_insert = sql_insert & " csv_reader_working_folder = '" & escape_sql_text(csv_directory) & "', " &
                    "csv_reader_file_format = '" & escape_sql_text(csv_file_format) & "', " &
                    "csv_reader_column_index = " & IIf(csv_columnindex < -1, "NULL", csv_columnindex.ToString) & ", " &
                    "value_on_change_new_value = '" & escape_sql_text(new_value) &
                    "', value_on_change_old_value = '" & escape_sql_text(old_value) &
                    "', " & "cloned_process_value_record_link = " & IIf(cloned_value < 0, "NULL", cloned_value.ToString) & ", " & vbNewLine

                sql_insert = sql_insert & " adjust_good_quantity_order = " & IIf(adjust_good_quantity_order, "1", "0") & ", " & vbNewLine
                sql_insert = sql_insert & " process_value_username = '" & escape_sql_text(process_value_username) & "', " &
                    "process_value_password = '" & escape_sql_text(process_value_password) & "', " &
                    "write_machine_value_on_change = '" & IIf(write_machine_value_on_change, "1", "0") & "', " &
                    "store_previous_machine_value_before_change = '" & IIf(store_previous_machine_value_before_change, "1", "0") & "', " &
                    "time_before_write = " & time_before_write.ToString & ", "

                sql_insert = sql_insert & " wittra_data_location = '" & escape_sql_text(wittra_data_location) &
                    "', wittra_device_id = '" & escape_sql_text(wittra_device_id) &
                    "', wittra_project_id = '" & escape_sql_text(wittra_project_id) &
                    "', wittra_organization_id = '" & escape_sql_text(wittra_organization_id) &
                    "', wittra_api_key = '" & escape_sql_text(wittra_api_key) & "', "

                ' Same sentinel rule as the INSERT: Double.MaxValue becomes NULL for every limit,
                ' and "0" becomes NULL for every color.
                sql_insert = sql_insert & " static_nominal_value = " & IIf(nominal_value = Double.MaxValue, "NULL", "'" & DoubleToString(nominal_value) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & " static_upper_limit = " & IIf(upper_limit = Double.MaxValue, "NULL", "'" & DoubleToString(upper_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & " static_lower_limit = " & IIf(lower_limit = Double.MaxValue, "NULL", "'" & DoubleToString(lower_limit) & "'") & ", " & vbNewLine

                sql_insert = sql_insert & " static_upper_reasonable_limit = " & IIf(upper_reasonable_limit = Double.MaxValue, "NULL", "'" & DoubleToString(upper_reasonable_limit) & "'") & ", " & vbNewLine
                sql_insert = sql_insert & " static_lower_reasonable_limit = " & IIf(lower_reasonable_limit = Double.MaxValue, "NULL", "'" & DoubleToString(lower_reasonable_limit) & "'") & ", " & vbNewLine

                sql_insert = sql_insert & "static_upper_limit_color = " & IIf(upper_limit_color = "0", "NULL", "'" & upper_limit_color & "'") & ", " & vbNewLine

                sql_insert = sql_insert & "static_upper_reasonable_limit_color = " & IIf(upper_reasonable_limit_color = "0", "NULL", "'" & upper_reasonable_limit_color & "'") & ", " & vbNewLine

                sql_insert = sql_insert & "static_lower_limit_color = " & IIf(lower_limit_color = "0", "NULL", "'" & lower_limit_color & "'") & ", " & vbNewLine

                sql_insert = sql_insert & "static_lower_reasonable_limit_color = " & IIf(lower_reasonable_limit_color = "0", "NULL", "'" & lower_reasonable_limit_color & "'") & ", " & vbNewLine

                sql_insert = sql_insert & "continous_stop = " & IIf(continuous_stop, "1", "0") & ", " & vbNewLine
                sql_insert = sql_insert & "print_pallet_flag = " & IIf(print_pallet_flag, "1", "0") & ", " & vbNewLine

                ' http_regex is unescaped because quotes were refused when it was read, and
                ' subscription_expression below was quote-doubled when read.
                sql_insert = sql_insert & "http_address = '" & escape_sql_text(http_address) & "', http_regex = '" & http_regex & "', http_use_authorization = " & IIf(http_use_authorization, 1, 0) & ", http_username = '" & escape_sql_text(http_username) & "', http_password = '" & escape_sql_text(http_password) & "', " & vbNewLine
                sql_insert = sql_insert & "send_to_websocket = " & IIf(use_websockets, "1", "0") & vbNewLine
                sql_insert = sql_insert & ", scrap_reason_for_trigger_setup = '" & escape_sql_text(scrap_reason_for_trigger_setup) & "' " & vbNewLine

                sql_insert = sql_insert & ", subscription_expression = '" & subscription_expression & "' " & vbNewLine

                sql_insert = sql_insert & ", time_between_changes_minimum_value = " & IIf(min_time_between_changes_value = Integer.MinValue, "NULL", min_time_between_changes_value.ToString) & " " & vbNewLine
                sql_insert = sql_insert & ", time_between_changes_maximum_value = " & IIf(max_time_between_changes_value = Integer.MinValue, "NULL", max_time_between_changes_value.ToString) & " " & vbNewLine

                sql_insert = sql_insert & ", scrap_cycle = " & IIf(scrap_cycle, "1", "0") & " " & vbNewLine

                sql_insert = sql_insert & ", cpk_record_link = " & IIf(cpk_record_link = "NULL", "NULL", cpk_record_link) & " " & vbNewLine
                sql_insert = sql_insert & ", use_as_cycle_time = " & IIf(use_as_cycle_time, "1", "0") & " " & vbNewLine

                sql_insert = sql_insert & ", mqtt_address = '" & escape_sql_text(mqtt_address) & "', mqtt_port = '" & escape_sql_text(mqtt_port) & "', mqtt_subject = '" & escape_sql_text(mqtt_subject) & "', mqtt_username = '" & escape_sql_text(mqtt_username) & "', mqtt_password = '" & escape_sql_text(mqtt_password) & "', mqtt_regex = '" & escape_sql_text(mqtt_regex) & "' " & vbNewLine


                sql_insert = sql_insert & ", udp_port = " & IIf(udp_port = 0, "NULL", udp_port) & ", udp_regex = " & IIf(String.IsNullOrEmpty(udp_regex), "NULL", "'" & escape_sql_text(udp_regex) & "'") & " " & vbNewLine

                ' CInt throws on non-numeric record-number text, which ends in the outer Catch and
                ' the failure message. The company_id condition limits the update to the current
                ' company's row.
                sql_insert = sql_insert & " where company_id = '" & StrCompany_id & "' and record_no = " & CInt(txtProcess_values_record_no.Text).ToString
            End If
            ' dratenex_sysadm_3_0 runs the statement together with the admin user name. Only a
            ' reply of exactly "OK" counts as success; any other reply falls through to the
            ' failure message after the Try.
            If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql_insert) = "OK" Then
                Dim ci_record_no As Integer
                If strOperation = "update" Then
                    ci_record_no = txtProcess_values_record_no.Text
                Else
                    ' For an insert the new record number is not known here, so the event carries
                    ' -1.
                    ci_record_no = -1
                End If
                ' The event payload is a JSON object with machine_id and record_no, serialized by
                ' GenericJsonDictionary.ToJson.
                Dim dc = New GenericJsonDictionary()
                dc.Add("machine_id", MachID)
                dc.Add("record_no", ci_record_no)
                Dim json = dc.ToJson()


                ' The event is raised with the current local time, the JSON payload, the record
                ' number, the machine id and the name "UpdateProcessParameters". Its result is not
                ' inspected before True is returned.
                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, json, "N", ci_record_no, MachID, "UpdateProcessParameters")
                Return True
            End If

        Catch ex As Exception
            ' Exceptions from reading, building or executing above are logged, left as a
            ' breadcrumb and sent to Bugsnag. Execution then continues to the failure message, so
            ' the caller still gets False.
            logg("Errors occurred in frmAdmin - save_process_values , message: " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_process_values", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)

        End Try

        ' Exactly "insert" selects the insert wording and title; any other operation gets the
        ' update wording.
        If strOperation = "insert" Then
            MsgBox(tlFensavo.Tl(2595) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(4895))
        Else
            MsgBox(tlFensavo.Tl(2596) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
        End If
        Return False
    End Function

End Class
