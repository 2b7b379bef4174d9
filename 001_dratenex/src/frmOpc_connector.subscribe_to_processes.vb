' Builds the live data-collection setup from the process-value configuration rows in
' dtProcess_data_table. Each row's columns are read into typed locals, with a fixed default for
' NULL and, for most columns, also for a missing or unconvertible value. The row is then
' registered as a ProcessParameter under its record_no in dictProcess_parameters, its machine
' inputs, watch links and optional modules are attached, and it is handed to one subscription
' manager chosen by its lower-cased process_parameter_type. OPC Classic items are collected during
' the loop and subscribed in bulk through EasyDA afterwards, and the managers created on demand
' are started last. Success and failure counts end up in two form labels.
Imports System.Data.SqlClient
Imports System.Globalization
Imports dratenex.OPCSubscriptionManager
Imports dratenex.modShared
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports OpcLabs.EasyOpc


Partial Public Class frmOpc_connector
    Inherits Form

    ''' <summary>
    ''' Runs once per (re)subscription pass and rebuilds state from scratch: the two shared
    ''' dictionaries are cleared first and the success counter is reset, so calling it again does
    ''' not add duplicate ProcessParameter entries. Every row is processed inside its own Try, so a
    ''' bad row is counted as failed and logged, and the rows after it are still processed.
    ''' </summary>
    Private Sub subscribe_to_processes()
        Dim dictSubscription_parameters As New List(Of DAItemGroupArguments)
        Dim strOPC_server As String
        Dim strOpc_server_class As String
        Dim strOPC_item As String
        Dim strParameter_name As String
        Dim strMachine_id As String
        Dim server_descriptor As ServerDescriptor
        Dim group_parameters As DAGroupParameters
        Dim processsParameter As ProcessParameter
        Dim item_descriptor As DAItemDescriptor
        Dim intRecord_no As Integer
        Dim strProcess_db_name As String
        Dim strProcess_table_name As String
        Dim strProcess_field_name_name As String
        Dim strProcess_field_value_name As String
        Dim strProcess_date_field As String
        Dim dblDistance_recalc_factor As Double
        Dim strNumericid_field_name As String
        Dim strQuality_field_name As String
        Dim dblOpc_item_log_trigger_upper As Double
        Dim dblOpc_item_log_trigger_lower As Double
        Dim strOpc_item_log_trigger As String
        Dim strTrigger_stop_reason_value As String
        Dim strStop_reason_for_trigger As String
        Dim blnMachine_log_trigger As Boolean
        Dim dblMachine_log_trigger_upper As Double
        Dim dblMachine_log_trigger_lower As Double
        Dim strProcess_field_name As String

        Dim blnEnable_narrow_logging As Boolean
        Dim strNarrow_logging_interval_seconds As String
        Dim intCollector_counter_value As Integer
        Dim intCollector_io_value As Integer
        Dim strCollector_io_high_from_value As Double
        Dim strCollector_io_high_to_value As Double
        Dim dblDivide_value_by As Double
        Dim blnLog_on_change As Boolean
        Dim blnChange_on_bad_quality As Boolean
        Dim strBad_quality_value As String
        Dim strAlarm_code_for_trigger As String
        Dim strAlarm_trigger_lower_on As String
        Dim strAlarm_trigger_upper_on As String
        Dim strAlarm_trigger_lower_off As String
        Dim strAlarm_trigger_upper_off As String
        Dim strScrap_reason_for_trigger As String
        Dim strScrap_trigger_lower As String
        Dim strScrap_trigger_upper As String
        ' These initial values only matter before the first row; each of these locals is assigned
        ' again for every row before it is used, because the locals are declared outside the loop
        ' and would otherwise carry the previous row's value.
        Dim intCustom_subscription_rate As Integer = -1
        Dim intIntervall_between_alarm As Integer = -1
        Dim blnAlarm_when_not_running As Boolean = True
        Dim strRequested_data_type As String
        Dim strProcess_parameter_type As String
        Dim strSQL_query As String
        Dim intAlarm_compare_type As Integer
        Dim intAlarm_compare_process_record_link_1 As Integer
        Dim blnLog_alarm As Boolean
        Dim blnAlarm_set_process_value As Boolean
        Dim intAlarm_set_process_value_record_link As Integer
        Dim strAlarm_set_process_value_raise_value As String
        Dim strAlarm_set_process_value_lower_value As String
        Dim intNo_oc_connections As Integer = 0
        Dim compare_type As CompareSubscriptionManager.CompareType
        Dim arithmetic_type As ArithmeticSubscriptionManager.ArithmeticType
        Dim strDestination_db_name As String
        Dim strDestination_table_name As String
        Dim strDate_time_field_name As String
        Dim strMachine_status_column As String
        Dim strDestination_server As String
        Dim strDestination_username As String
        Dim strDestination_password As String
        Dim blnSkip_last_record_on_initialize As Boolean
        Dim blnUse_row_number As Boolean
        Dim strData_source As String
        Dim strConnection_string As String
        Dim strLast_processed_row_full_path As String
        Dim strCombined_row_link_column As String
        Dim strChanged_define_column As String
        Dim intCSV_value_field_number As Integer
        Dim intCSV_timestamp_field_number As Integer
        Dim intCSV_quality_field_number As Integer
        Dim intCompare_process_value_1_record_link As Integer
        Dim intCompare_process_value_2_record_link As Integer
        Dim intarithmetic_process_value_1_record_link As Integer
        Dim intArithmetic_process_value_2_record_link As Integer
        Dim compare_true_value As Object
        Dim compare_false_value As Object
        Dim intCompare_type As Object
        Dim strCSV_scrap_quality_value As String
        Dim strUdp_ip_address As String
        Dim strUPD_parse_type As String
        Dim intUdp_Trust_count As Integer
        Dim intSubscription_type As Integer
        Dim intScrap_type As Integer
        Dim dblMin_count_change As Double
        Dim dblMax_count_change As Double
        Dim blnIs_heartbeat As Boolean
        Dim intHeartbeat_time_out As Integer
        Dim blnLog_on_other_value_change As Boolean
        Dim intLog_on_other_value_record_link As Integer
        Dim strLog_on_other_value_value As String
        Dim intSpecial_function As Integer
        Dim blnReport_good_qty As Boolean
        Dim intReport_good_qty_link As Integer
        Dim strStart_value As String
        Dim blnIgnore_stop_reason_on_scrap As Boolean
        Dim blnShow_in_live_data As Boolean
        Dim blnSet_stop_reason As Boolean
        Dim strStop_reason_trigger_value As String
        Dim strSstop_reason_confirm_value As String
        Dim strStop_reason_stop_code_constant As String
        Dim intStop_reason_stop_code_record_link As Integer
        Dim blnStop_reason_use_process_value As Boolean
        Dim intCollector_type As Integer
        Dim blnAdjust_with_delta_time As Boolean
        Dim strOpc_type As String
        Dim intInternal_activity_link As Integer = -1
        Dim strUpper_limit_create_activity As String
        Dim strLower_limit_create_activity As String
        Dim blnUse_stop_reason_interval As Boolean
        Dim strStop_reason_upper_value As String
        Dim strStop_reason_lower_value As String
        Dim strStop_reason_stop_code_prefix As String
        Dim strCsv_reader_working_folder As String
        Dim strCsv_reader_file_format As String
        Dim intCsv_reader_column_index As Integer
        Dim intInterval_process_value_link As Integer
        Dim intRow_start As Integer
        Dim intRow_length As Integer
        Dim strStart_value_old As String
        Dim strValue_on_change_new_value As String
        Dim strValue_on_change_old_value As String
        Dim intClone_process_value_link As Integer
        Dim strProcess_value_username As String
        Dim strProcess_value_password As String
        Dim intFile_row_start_position As Integer
        Dim intFile_row_length As Integer
        Dim intFile_row_link As Integer
        Dim strWittra_organization_id As String
        Dim strWittra_project_id As String
        Dim strWittra_api_key As String
        Dim strWittra_device_id As String
        Dim strWittra_data_location As String
        Dim blnContinous_stop As Boolean
        Dim blnPrint_pallet_flag As Boolean
        Dim strHttp_address As String
        Dim strHttp_regex As String
        Dim blnHttp_use_authorization As Boolean
        Dim strHttp_username As String
        Dim strHttp_password As String
        Dim min_scrap_amount As Double
        Dim intCpk_record_link As Integer
        Dim dblMax_count_adjust_on_scrap_change As Double
        Dim intValue_from_other_process_value_record_link As Integer
        Dim intWrite_value_to_process_value_after_scrap_record_link As Integer
        Dim strWrite_value_to_process_value_after_scrap_value As String
        ' As at the top of the list, these initialisers are overwritten for every row. For
        ' write_machine_value_on_change and store_previous_machine_value_before_change, a NULL
        ' column gives False, not the True shown here.
        Dim blnAdjust_good_quantity_order As Boolean = False
        Dim blnWrite_machine_value_on_change As Boolean = True
        Dim blnStore_previous_machine_value_before_change As Boolean = True
        Dim intTime_before_write As Integer
        Dim blnSend_to_websocket As Boolean
        Dim intProcess_value_group As Integer
        Dim blnScrap_cycle As Boolean
        Dim blnGood_cycle As Boolean
        Dim strScrap_reason_for_trigger_setup As String
        Dim intTime_between_changes_minimum_value As Integer
        Dim intTime_between_changes_maximum_value As Integer
        Dim strSubscriptionExpression As String
        Dim blnUse_as_cycle_time As Boolean
        Dim strMqtt_address As String
        Dim intMqtt_port As Integer
        Dim strMqtt_username As String
        Dim strMqtt_password As String
        Dim strMqtt_subject As String
        Dim strMqtt_regex As String
        Dim intUdp_Port As Integer
        Dim strUDP_regex As String
        Dim dblScrap_cycle_mold_insert_factor As Double
        ' The failure count is local to this call and goes to its label only at the end, while
        ' intSuccessfull_subscriptions is a form field that is reset just below, so both labels
        ' reflect this pass alone.
        Dim intFailed_subscriptions As Integer = 0
        Dim intCustom_interval_between_subscription_cycle As Integer = -1





        ' Updated before the loop starts, so the status is visible while the rows are being read;
        ' the two count labels are written only after all the work, including the bulk OPC
        ' subscribe, has finished or failed.
        lblNext_resubscribe_text.Text = "Searching for OPC-items..."
        ' Reset here rather than at the end so that each branch below can simply increment it. A
        ' row that never reaches a subscription branch, such as an OPC row with no server class,
        ' adds nothing to either counter.
        intSuccessfull_subscriptions = 0


        ' The outer Try covers the dictionary clears, the row loop and the post-loop bulk
        ' subscribe and manager starts. An exception here skips everything after the failing step,
        ' but the labels after End Try are still updated with whatever was counted so far.
        Try

            ' Both dictionaries are refilled from the rows below. Clearing them first keeps the
            ' later Add on dictProcess_parameters from throwing on record numbers that were loaded
            ' by an earlier pass.
            dictChange_on_other_values.Clear()
            dictProcess_parameters.Clear()
            ' With no table loaded, nothing is subscribed, no manager is started and both labels
            ' show 0.
            If dtProcess_data_table IsNot Nothing Then
                ' Rows are handled strictly in table order. This matters because the modules
                ' created for a row receive dictProcess_parameters while it holds only that row
                ' and the ones before it.
                For i As Integer = 0 To dtProcess_data_table.Rows.Count - 1
                    ' Per-row guard: any exception that is not caught by a field's own Try (for
                    ' example, a non-numeric record_no or a duplicate record_no on the Add below)
                    ' abandons the rest of this row, adds one to the failure count and writes a
                    ' log entry.
                    Try
                        ' A NULL server becomes an empty string, not Nothing, so later string
                        ' handling and the log message always have text to work with.
                        If IsDBNull(dtProcess_data_table.Rows(i)("OPC_server")) Then
                            strOPC_server = ""
                        Else
                            strOPC_server = dtProcess_data_table.Rows(i)("OPC_server").ToString.Trim
                        End If

                        If IsDBNull(dtProcess_data_table.Rows(i)("process_field_name")) Then
                            strProcess_field_name = ""
                        Else
                            strProcess_field_name = dtProcess_data_table.Rows(i)("process_field_name").ToString.Trim
                        End If

                        ' IIf evaluates both branches before choosing one. This is harmless here
                        ' because calling ToString on DBNull returns an empty string instead of
                        ' throwing, so a NULL class also ends up as an empty string.
                        strOpc_server_class = IIf(IsDBNull(dtProcess_data_table.Rows(i)("OPC_server_class")), "", dtProcess_data_table.Rows(i)("OPC_server_class").ToString.Trim)
                        ' These three columns have no NULL check: a NULL becomes an empty string
                        ' through DBNull.ToString. An empty OPC_item later prevents the OPC
                        ' subscription, but it does not fail the row.
                        strOPC_item = dtProcess_data_table.Rows(i)("OPC_item").ToString.Trim
                        strParameter_name = dtProcess_data_table.Rows(i)("parameter_name").ToString.Trim
                        strMachine_id = dtProcess_data_table.Rows(i)("machine_id").ToString.Trim
                        ' record_no is the key for everything that follows: the
                        ' dictProcess_parameters entry, the item-descriptor map and each manager
                        ' subscription. A NULL cannot convert to Integer, so such a row fails
                        ' here, before anything is registered for it.
                        intRecord_no = dtProcess_data_table.Rows(i)("record_no")
                        ' Unlike the server and field-name columns, these database and field names
                        ' default to Nothing rather than an empty string, so consumers of
                        ' ProcessParameter can tell "not configured" apart from an empty name.
                        If IsDBNull(dtProcess_data_table.Rows(i)("process_db_name")) Then
                            strProcess_db_name = Nothing
                        Else
                            strProcess_db_name = dtProcess_data_table.Rows(i)("process_db_name").ToString.Trim
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("process_table_name")) Then
                            strProcess_table_name = Nothing
                        Else
                            strProcess_table_name = dtProcess_data_table.Rows(i)("process_table_name").ToString.Trim
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("process_field_name_name")) Then
                            strProcess_field_name_name = Nothing
                        Else
                            strProcess_field_name_name = dtProcess_data_table.Rows(i)("process_field_name_name").ToString.Trim
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("process_field_value_name")) Then
                            strProcess_field_value_name = Nothing
                        Else
                            strProcess_field_value_name = dtProcess_data_table.Rows(i)("process_field_value_name").ToString.Trim
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("process_date_field")) Then
                            strProcess_date_field = Nothing
                        Else
                            strProcess_date_field = dtProcess_data_table.Rows(i)("process_date_field").ToString.Trim
                        End If
                        ' Both NULL and an empty value give 0. Any other value is converted
                        ' implicitly to Double, and text that cannot convert throws and fails the
                        ' whole row, because this read has no Try of its own.
                        If IsDBNull(dtProcess_data_table.Rows(i)("distance_recalc_factor")) Then
                            dblDistance_recalc_factor = 0
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("distance_recalc_factor")) Then
                            dblDistance_recalc_factor = 0
                        Else
                            dblDistance_recalc_factor = dtProcess_data_table.Rows(i)("distance_recalc_factor")
                        End If
                        ' The logging flag defaults to False, and its interval defaults to the
                        ' text "60". The interval is kept as a trimmed string and is never parsed
                        ' here, so a non-numeric value passes through to ProcessParameter
                        ' unchanged.
                        If IsDBNull(dtProcess_data_table.Rows(i)("enable_narrow_logging")) Then
                            blnEnable_narrow_logging = False
                        Else
                            blnEnable_narrow_logging = dtProcess_data_table.Rows(i)("enable_narrow_logging")
                        End If

                        If IsDBNull(dtProcess_data_table.Rows(i)("narrow_logging_interval_seconds")) Then
                            strNarrow_logging_interval_seconds = "60"
                        Else
                            strNarrow_logging_interval_seconds = dtProcess_data_table.Rows(i)("narrow_logging_interval_seconds").ToString.Trim
                        End If


                        ' -1 is the "not set" marker for both collector channels, used for NULL
                        ' and for empty text. The machine wiring further down only registers a
                        ' channel when its number is 0 or above.
                        If IsDBNull(dtProcess_data_table.Rows(i)("collector_counter_value")) Then
                            intCollector_counter_value = -1
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("collector_counter_value").ToString) Then
                            intCollector_counter_value = -1
                        Else
                            intCollector_counter_value = dtProcess_data_table.Rows(i)("collector_counter_value")
                        End If

                        ' Same -1 marker as the counter channel. A real value is converted to
                        ' Integer implicitly, so a value such as "abc" throws and fails the row.
                        If IsDBNull(dtProcess_data_table.Rows(i)("collector_io_value")) Then
                            intCollector_io_value = -1
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("collector_io_value")) Then
                            intCollector_io_value = -1
                        Else
                            intCollector_io_value = dtProcess_data_table.Rows(i)("collector_io_value")
                        End If
                        ' Trimmed names, or Nothing for NULL. These two columns only pass through
                        ' to ProcessParameter.
                        If IsDBNull(dtProcess_data_table.Rows(i)("numericid_field_name")) Then
                            strNumericid_field_name = Nothing
                        Else
                            strNumericid_field_name = dtProcess_data_table.Rows(i)("numericid_field_name").ToString.Trim
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("quality_field_name")) Then
                            strQuality_field_name = Nothing
                        Else
                            strQuality_field_name = dtProcess_data_table.Rows(i)("quality_field_name").ToString.Trim
                        End If

                        'due to BDFAS-384, if the opc_item_log_trigger (as we here assume that it can be nothing but ON and OFF)
                        'is null, we assume that it is "ON", and has been set to null. Quick fix...

                        If IsDBNull(dtProcess_data_table.Rows(i)("opc_item_log_trigger_upper")) Then
                            ' NULL or empty gives Double.MaxValue for the upper bound, and the
                            ' lower bound below gets Double.MinValue. A row with neither bound
                            ' configured therefore carries a range that covers every finite
                            ' Double.
                            dblOpc_item_log_trigger_upper = Double.MaxValue
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("opc_item_log_trigger_upper").ToString) Then
                            dblOpc_item_log_trigger_upper = Double.MaxValue
                        Else
                            dblOpc_item_log_trigger_upper = dtProcess_data_table.Rows(i)("opc_item_log_trigger_upper")
                        End If


                        If IsDBNull(dtProcess_data_table.Rows(i)("opc_item_log_trigger_lower")) Then
                            dblOpc_item_log_trigger_lower = Double.MinValue
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("opc_item_log_trigger_lower")) Then
                            dblOpc_item_log_trigger_lower = Double.MinValue
                        Else
                            dblOpc_item_log_trigger_lower = dtProcess_data_table.Rows(i)("opc_item_log_trigger_lower")
                        End If


                        If IsDBNull(dtProcess_data_table.Rows(i)("opc_item_log_trigger")) Then
                            strOpc_item_log_trigger = "ON"
                        Else
                            ' The configured trigger text is taken as it is, without trimming,
                            ' while stop_reason_for_trigger just below is trimmed. Surrounding
                            ' spaces survive here and would affect any exact comparison made on
                            ' this value.
                            strOpc_item_log_trigger = dtProcess_data_table.Rows(i)("opc_item_log_trigger")
                        End If
                        ' Empty string means "no trigger value". As with the log trigger, the text
                        ' is not trimmed.
                        If IsDBNull(dtProcess_data_table.Rows(i)("trigger_stop_reason_value")) Then
                            strTrigger_stop_reason_value = ""
                        Else
                            strTrigger_stop_reason_value = dtProcess_data_table.Rows(i)("trigger_stop_reason_value")
                        End If
                        If IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_for_trigger")) Then
                            strStop_reason_for_trigger = ""
                        Else
                            strStop_reason_for_trigger = dtProcess_data_table.Rows(i)("stop_reason_for_trigger").ToString.Trim
                        End If

                        ' The trimmed text goes through VB's implicit string-to-Boolean
                        ' conversion, so "True", "False" or numeric text such as "1" work. Any
                        ' other text throws and fails the row.
                        If IsDBNull(dtProcess_data_table.Rows(i)("machine_log_trigger")) Then
                            blnMachine_log_trigger = False
                        Else
                            blnMachine_log_trigger = dtProcess_data_table.Rows(i)("machine_log_trigger").ToString.Trim
                        End If
                        ' Same MaxValue/MinValue defaults as the item log trigger bounds, so a
                        ' machine trigger row with no bounds has no effective limit on either
                        ' side.
                        If IsDBNull(dtProcess_data_table.Rows(i)("machine_log_trigger_upper")) Then
                            dblMachine_log_trigger_upper = Double.MaxValue
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("machine_log_trigger_upper")) Then
                            dblMachine_log_trigger_upper = Double.MaxValue
                        Else
                            dblMachine_log_trigger_upper = dtProcess_data_table.Rows(i)("machine_log_trigger_upper")
                        End If

                        If IsDBNull(dtProcess_data_table.Rows(i)("machine_log_trigger_lower")) Then
                            dblMachine_log_trigger_lower = Double.MinValue
                        ElseIf String.IsNullOrEmpty(dtProcess_data_table.Rows(i)("machine_log_trigger_lower")) Then
                            dblMachine_log_trigger_lower = Double.MinValue
                        Else
                            dblMachine_log_trigger_lower = dtProcess_data_table.Rows(i)("machine_log_trigger_lower")
                        End If

                        ' Although named with a str prefix, these two locals are declared As
                        ' Double. NULL stores Double.MinValue, which is the same value a failed
                        ' parse produces, so the two cases cannot be told apart later.
                        If IsDBNull(dtProcess_data_table.Rows(i)("collector_io_high_from_value")) Then
                            strCollector_io_high_from_value = Double.MinValue
                        Else
                            ' The text is first parsed with the current culture's number format,
                            ' without thousands separators. If that fails, every comma is replaced
                            ' with a dot and the text is parsed again with the invariant culture.
                            ' If both attempts fail, Double.MinValue is stored,
                            ' which is also the value used for NULL.
                            Dim temp_collector_io_high_from_value As String = dtProcess_data_table.Rows(i)("collector_io_high_from_value")
                            ' Example: under a culture with a dot as the decimal separator, the
                            ' text "12,5" fails the first parse because NumberStyles.Float does
                            ' not allow thousands separators. It becomes "12.5" after the replace
                            ' and parses as 12.5. Text like "1.234,5" becomes "1.234.5", fails
                            ' both parses and ends as Double.MinValue.
                            If Not Double.TryParse(temp_collector_io_high_from_value, NumberStyles.Float, CultureInfo.CurrentCulture, strCollector_io_high_from_value) Then
                                ' Lyckades inte med punkt, prova med kommatecken
                                If Not Double.TryParse(temp_collector_io_high_from_value.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, strCollector_io_high_from_value) Then
                                    strCollector_io_high_from_value = Double.MinValue
                                End If
                            End If
                        End If


                        ' Same two-step parse as the from-value above. An unreadable upper value
                        ' also becomes Double.MinValue, not MaxValue.
                        If IsDBNull(dtProcess_data_table.Rows(i)("collector_io_high_to_value")) Then
                            strCollector_io_high_to_value = Double.MinValue
                        Else
                            Dim temp_collector_io_high_to_value As String = dtProcess_data_table.Rows(i)("collector_io_high_to_value")
                            ' Example: if the column holds a numeric type, the implicit conversion
                            ' to String formats it in the current culture, for instance 0,75 under
                            ' a comma culture, so this first current-culture parse reads the value
                            ' back without needing the comma fallback.
                            If Not Double.TryParse(temp_collector_io_high_to_value, NumberStyles.Float, CultureInfo.CurrentCulture, strCollector_io_high_to_value) Then
                                ' Lyckades inte med punkt, prova med kommatecken
                                If Not Double.TryParse(temp_collector_io_high_to_value.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, strCollector_io_high_to_value) Then
                                    strCollector_io_high_to_value = Double.MinValue
                                End If
                            End If
                        End If
                        ' Unlike the two values above, this block has its own Try. A NULL,
                        ' unparseable or unconvertible value gives 0 instead of failing the row.
                        ' Example: "2,5" under a dot culture fails the first parse, becomes "2.5"
                        ' and is stored as 2.5.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("divide_value_by")) Then
                                dblDivide_value_by = 0
                            Else
                                Dim temp_divide_value_by As String = dtProcess_data_table.Rows(i)("divide_value_by")
                                If Not Double.TryParse(temp_divide_value_by, NumberStyles.Float, CultureInfo.CurrentCulture, dblDivide_value_by) Then
                                    ' Lyckades inte med punkt, prova med komma
                                    If Not Double.TryParse(temp_divide_value_by.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, dblDivide_value_by) Then
                                        dblDivide_value_by = 0
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                            dblDivide_value_by = 0
                        End Try
                        ' From here on, almost every column has its own Try. The DataRow indexer
                        ' throws for an unknown column name, and a value that cannot convert also
                        ' throws, so a missing column or a bad value falls back to the same
                        ' default as NULL and the row carries on.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("log_on_change")) Then
                                blnLog_on_change = False
                            Else
                                blnLog_on_change = dtProcess_data_table.Rows(i)("log_on_change")
                            End If
                        Catch ex As Exception
                            blnLog_on_change = False
                        End Try
                        ' Both flags default to False, whether the column is NULL, missing or not
                        ' convertible to Boolean.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("change_on_bad_quality")) Then
                                blnChange_on_bad_quality = False
                            Else
                                blnChange_on_bad_quality = dtProcess_data_table.Rows(i)("change_on_bad_quality")
                            End If
                        Catch ex As Exception
                            blnChange_on_bad_quality = False
                        End Try
                        ' The bad-quality substitute value stays as text, and an empty string is
                        ' its "not set" value.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("bad_quality_value")) Then
                                strBad_quality_value = ""
                            Else
                                strBad_quality_value = dtProcess_data_table.Rows(i)("bad_quality_value")
                            End If
                        Catch ex As Exception
                            strBad_quality_value = ""
                        End Try
                        ' The literal "none" is the unset marker for the alarm code, instead of an
                        ' empty string; scrap_reason_for_trigger and
                        ' scrap_reason_for_trigger_setup below use the same "none" default.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("alarm_code_for_trigger")) Then
                                strAlarm_code_for_trigger = "none"
                            Else
                                strAlarm_code_for_trigger = dtProcess_data_table.Rows(i)("alarm_code_for_trigger")
                            End If
                        Catch ex As Exception
                            strAlarm_code_for_trigger = "none"
                        End Try

                        ' The four alarm thresholds stay as strings, with an empty string meaning
                        ' "not set". They are neither parsed nor checked against each other here,
                        ' so a lower value above an upper one is passed on as it is.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_lower_on")) Then
                                strAlarm_trigger_lower_on = ""
                            Else
                                strAlarm_trigger_lower_on = dtProcess_data_table.Rows(i)("alarm_trigger_lower_on")
                            End If
                        Catch ex As Exception
                            strAlarm_trigger_lower_on = ""
                        End Try

                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_upper_on")) Then
                                strAlarm_trigger_upper_on = ""
                            Else
                                strAlarm_trigger_upper_on = dtProcess_data_table.Rows(i)("alarm_trigger_upper_on")
                            End If
                        Catch ex As Exception
                            strAlarm_trigger_upper_on = ""
                        End Try
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_lower_off")) Then
                                strAlarm_trigger_lower_off = ""
                            Else
                                strAlarm_trigger_lower_off = dtProcess_data_table.Rows(i)("alarm_trigger_lower_off")
                            End If
                        Catch ex As Exception
                            strAlarm_trigger_lower_off = ""
                        End Try
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_upper_off")) Then
                                strAlarm_trigger_upper_off = ""
                            Else
                                strAlarm_trigger_upper_off = dtProcess_data_table.Rows(i)("alarm_trigger_upper_off")
                            End If
                        Catch ex As Exception
                            strAlarm_trigger_upper_off = ""
                        End Try

                        ' Scrap reason defaults to "none", and both scrap limits default to empty
                        ' strings; all three go to ProcessParameter unparsed.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("scrap_reason_for_trigger")) Then
                                strScrap_reason_for_trigger = "none"
                            Else
                                strScrap_reason_for_trigger = dtProcess_data_table.Rows(i)("scrap_reason_for_trigger")
                            End If
                        Catch ex As Exception
                            strScrap_reason_for_trigger = "none"
                        End Try

                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("scrap_trigger_lower")) Then
                                strScrap_trigger_lower = ""
                            Else
                                strScrap_trigger_lower = dtProcess_data_table.Rows(i)("scrap_trigger_lower")
                            End If
                        Catch ex As Exception
                            strScrap_trigger_lower = ""
                        End Try

                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("scrap_trigger_upper")) Then
                                strScrap_trigger_upper = ""
                            Else
                                strScrap_trigger_upper = dtProcess_data_table.Rows(i)("scrap_trigger_upper")
                            End If
                        Catch ex As Exception
                            strScrap_trigger_upper = ""
                        End Try
                        ' "default" is passed as the data type when nothing is configured. The
                        ' same string goes to set_requested_data_type for OPC items and to every
                        ' manager's SubscribeValue.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("requested_data_type")) Then
                                strRequested_data_type = "default"
                            Else
                                strRequested_data_type = dtProcess_data_table.Rows(i)("requested_data_type")
                            End If
                        Catch ex As Exception
                            strRequested_data_type = "default"
                        End Try

                        ' -1 means "use the form-wide intSubscription_rate". Each subscription
                        ' branch below checks for exactly -1 before picking a rate, so any
                        ' configured value replaces the shared rate for this row only.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("custom_subscription_rate")) Then
                                intCustom_subscription_rate = -1
                            Else
                                intCustom_subscription_rate = dtProcess_data_table.Rows(i)("custom_subscription_rate")
                                ' Configured rates are clamped to at least 10. Example: 0 or 5
                                ' become 10, and 250 stays 250, so a configured 0 never reaches
                                ' the -1 test used later and cannot fall back to the shared rate.
                                If intCustom_subscription_rate < 10 Then
                                    intCustom_subscription_rate = 10
                                End If
                            End If
                        Catch ex As Exception
                            intCustom_subscription_rate = -1
                        End Try

                        ' -1 is stored when no minimum time between alarms is configured.
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("min_time_between_alarm")) Then
                                intIntervall_between_alarm = -1
                            Else
                                intIntervall_between_alarm = dtProcess_data_table.Rows(i)("min_time_between_alarm")
                            End If
                        Catch ex As Exception
                            intIntervall_between_alarm = -1
                        End Try

                        ' The column name is read exactly as "larm_when_not_running". If the
                        ' column is NULL or missing, alarms default to being allowed when the
                        ' machine is not running (True).
                        Try
                            If IsDBNull(dtProcess_data_table.Rows(i)("larm_when_not_running")) Then
                                blnAlarm_when_not_running = True
                            Else
                                blnAlarm_when_not_running = dtProcess_data_table.Rows(i)("larm_when_not_running")
                            End If
                        Catch ex As Exception
                            blnAlarm_when_not_running = True
                        End Try

                        ' Lower-cased but not trimmed. The type string picks the subscription
                        ' branch later by exact comparison, so "SQL" works but " sql" with a
                        ' leading space matches no branch and the row is counted neither as
                        ' success nor as failure. The default is "opc".
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("process_parameter_type")) Then
                                strProcess_parameter_type = dtProcess_data_table.Rows(i)("process_parameter_type").ToString.ToLower
                            Else
                                strProcess_parameter_type = "opc"
                            End If
                        Catch ex As Exception
                            strProcess_parameter_type = "opc"
                        End Try

                        ' The query is kept verbatim, without trimming. The sql branch later only
                        ' rejects a query that is Nothing or empty.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("sql_query")) Then
                                strSQL_query = dtProcess_data_table.Rows(i)("sql_query").ToString
                            Else
                                strSQL_query = ""
                            End If
                        Catch ex As Exception
                            strSQL_query = ""
                        End Try

                        ' Compare type 0 and link -1 are the defaults. The -1 link follows the
                        ' same "no linked record" convention used by the other record links in
                        ' this method.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_compare_type")) Then
                                intAlarm_compare_type = dtProcess_data_table.Rows(i)("alarm_trigger_compare_type")
                            Else
                                intAlarm_compare_type = 0
                            End If
                        Catch ex As Exception
                            intAlarm_compare_type = 0
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_trigger_compare_process_record_link_1")) Then
                                intAlarm_compare_process_record_link_1 = dtProcess_data_table.Rows(i)("alarm_trigger_compare_process_record_link_1")
                            Else
                                intAlarm_compare_process_record_link_1 = -1
                            End If
                        Catch ex As Exception
                            intAlarm_compare_process_record_link_1 = -1
                        End Try
                        ' Alarm logging defaults to on (True), unlike most flags here, which
                        ' default to False.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("log_alarm")) Then
                                blnLog_alarm = dtProcess_data_table.Rows(i)("log_alarm")
                            Else
                                blnLog_alarm = True
                            End If
                        Catch ex As Exception
                            blnLog_alarm = True
                        End Try
                        ' On-change writing defaults to off. Its target link defaults to -1, and
                        ' its raise and lower values default to Nothing rather than empty strings.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_set_process_value_on_change")) Then
                                blnAlarm_set_process_value = dtProcess_data_table.Rows(i)("alarm_set_process_value_on_change")
                            Else
                                blnAlarm_set_process_value = False
                            End If
                        Catch ex As Exception
                            blnAlarm_set_process_value = False
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_set_process_value_record_link")) Then
                                intAlarm_set_process_value_record_link = dtProcess_data_table.Rows(i)("alarm_set_process_value_record_link")
                            Else
                                intAlarm_set_process_value_record_link = -1
                            End If
                        Catch ex As Exception
                            intAlarm_set_process_value_record_link = -1
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_set_process_value_raise_value")) Then
                                strAlarm_set_process_value_raise_value = dtProcess_data_table.Rows(i)("alarm_set_process_value_raise_value")
                            Else
                                strAlarm_set_process_value_raise_value = Nothing
                            End If
                        Catch ex As Exception
                            strAlarm_set_process_value_raise_value = Nothing
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("alarm_set_process_value_lower_value")) Then
                                strAlarm_set_process_value_lower_value = dtProcess_data_table.Rows(i)("alarm_set_process_value_lower_value")
                            Else
                                strAlarm_set_process_value_lower_value = Nothing
                            End If
                        Catch ex As Exception
                            strAlarm_set_process_value_lower_value = Nothing
                        End Try

                        ' On one specific workstation name the OPC server is blanked for every
                        ' row. The empty value is what goes into ProcessParameter and into the
                        ' server-descriptor lookup below, while every other setting on the row
                        ' stays as configured.
                        If Environment.MachineName.Equals("DEVPC-01") Then
                            strOPC_server = ""
                        End If

                        ' A fixed default source name is used when data_source is NULL. Together
                        ' with connection_string, it is passed only to the sql subscription;
                        ' connection_string is also used by status.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("data_source")) Then
                                strData_source = dtProcess_data_table.Rows(i)("data_source")
                            Else
                                strData_source = "Fensavo"
                            End If
                        Catch ex As Exception
                            strData_source = "Fensavo"
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("connection_string")) Then
                                strConnection_string = dtProcess_data_table.Rows(i)("connection_string")
                            Else
                                strConnection_string = ""
                            End If
                        Catch ex As Exception
                            strConnection_string = ""
                        End Try



                        ' -1 marks an unset CSV field number. The csv branch later needs both the
                        ' value and timestamp numbers to be 0 or above, so leaving either column
                        ' NULL makes that row count as a failed subscription.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_value_field_number")) Then
                                intCSV_value_field_number = dtProcess_data_table.Rows(i)("csv_value_field_number")
                            Else
                                intCSV_value_field_number = -1
                            End If
                        Catch ex As Exception
                            intCSV_value_field_number = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_time_stamp_field_number")) Then
                                intCSV_timestamp_field_number = dtProcess_data_table.Rows(i)("csv_time_stamp_field_number")
                            Else
                                intCSV_timestamp_field_number = -1
                            End If
                        Catch ex As Exception
                            intCSV_timestamp_field_number = -1
                        End Try
                        ' The compare links default to -1. The compare branch requires both to be
                        ' at least 1, so 0 is rejected as well as the -1 default.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("compare_process_value_1_record_link")) Then
                                intCompare_process_value_1_record_link = dtProcess_data_table.Rows(i)("compare_process_value_1_record_link")
                            Else
                                intCompare_process_value_1_record_link = -1
                            End If
                        Catch ex As Exception
                            intCompare_process_value_1_record_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("compare_process_value_2_record_link")) Then
                                intCompare_process_value_2_record_link = dtProcess_data_table.Rows(i)("compare_process_value_2_record_link")
                            Else
                                intCompare_process_value_2_record_link = -1
                            End If
                        Catch ex As Exception
                            intCompare_process_value_2_record_link = -1
                        End Try
                        ' Arithmetic links follow the same rule: the default is -1, and the
                        ' arithmetic branch accepts only values of 1 or more for both.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("arithmetic_process_value_1_record_link")) Then
                                intarithmetic_process_value_1_record_link = dtProcess_data_table.Rows(i)("arithmetic_process_value_1_record_link")
                            Else
                                intarithmetic_process_value_1_record_link = -1
                            End If
                        Catch ex As Exception
                            intarithmetic_process_value_1_record_link = -1
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("arithmetic_process_value_2_record_link")) Then
                                intArithmetic_process_value_2_record_link = dtProcess_data_table.Rows(i)("arithmetic_process_value_2_record_link")
                            Else
                                intArithmetic_process_value_2_record_link = -1
                            End If
                        Catch ex As Exception
                            intArithmetic_process_value_2_record_link = -1
                        End Try
                        ' The stored integer is mapped to the enum: 0 EQUALS, 1 DIFFER, 2 GREATER,
                        ' 3 LESS. Anything else, NULL included, becomes INVALID. A compare row
                        ' with INVALID is still subscribed as long as both links are valid.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("compare_type")) Then
                                Select Case dtProcess_data_table.Rows(i)("compare_type")
                                    Case 0
                                        compare_type = CompareSubscriptionManager.CompareType.EQUALS
                                    Case 1
                                        compare_type = CompareSubscriptionManager.CompareType.DIFFER
                                    Case 2
                                        compare_type = CompareSubscriptionManager.CompareType.GREATER
                                    Case 3
                                        compare_type = CompareSubscriptionManager.CompareType.LESS
                                    Case Else
                                        compare_type = CompareSubscriptionManager.CompareType.INVALID
                                End Select
                            Else
                                compare_type = CompareSubscriptionManager.CompareType.INVALID
                            End If
                        Catch ex As Exception
                            compare_type = CompareSubscriptionManager.CompareType.INVALID
                        End Try
                        ' Same pattern for arithmetic: 0 ADDITION, 1 SUBTRACTION, 2
                        ' MULTIPLICATION, 3 DIVISION, otherwise INVALID. Example: a stored 4 gives
                        ' INVALID.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("arithmetic_type")) Then
                                Select Case dtProcess_data_table.Rows(i)("arithmetic_type")
                                    Case 0
                                        arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.ADDITION
                                    Case 1
                                        arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.SUBTRACTION
                                    Case 2
                                        arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.MULTIPLICATION
                                    Case 3
                                        arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.DIVISION
                                    Case Else
                                        arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.INVALID
                                End Select
                            Else
                                arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.INVALID
                            End If
                        Catch ex As Exception
                            arithmetic_type = ArithmeticSubscriptionManager.ArithmeticType.INVALID
                        End Try

                        ' The true and false results are kept as raw Objects in whatever type the
                        ' column holds. NULL becomes Nothing, and nothing is converted here.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("compare_false_value")) Then
                                compare_false_value = dtProcess_data_table.Rows(i)("compare_false_value")
                            Else
                                compare_false_value = Nothing
                            End If
                        Catch ex As Exception
                            compare_false_value = Nothing
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("compare_true_value")) Then
                                compare_true_value = dtProcess_data_table.Rows(i)("compare_true_value")
                            Else
                                compare_true_value = Nothing
                            End If
                        Catch ex As Exception
                            compare_true_value = Nothing
                        End Try

                        ' The quality field number is optional for CSV rows: -1 is stored and
                        ' passed through, and, unlike the value and timestamp numbers, it is never
                        ' checked.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_quality_field_number")) Then
                                intCSV_quality_field_number = dtProcess_data_table.Rows(i)("csv_quality_field_number")
                            Else
                                intCSV_quality_field_number = -1
                            End If
                        Catch ex As Exception
                            intCSV_quality_field_number = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_scrap_quality_value")) Then
                                strCSV_scrap_quality_value = dtProcess_data_table.Rows(i)("csv_scrap_quality_value")
                            Else
                                strCSV_scrap_quality_value = ""
                            End If
                        Catch ex As Exception
                            strCSV_scrap_quality_value = ""
                        End Try

                        ' UDP settings default to an empty address, the parse type "ascii" and a
                        ' trust count of 1.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("udp_ip_address")) Then
                                strUdp_ip_address = dtProcess_data_table.Rows(i)("udp_ip_address")
                            Else
                                strUdp_ip_address = ""
                            End If
                        Catch ex As Exception
                            strUdp_ip_address = ""
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("udp_parse_type")) Then
                                strUPD_parse_type = dtProcess_data_table.Rows(i)("udp_parse_type")
                            Else
                                strUPD_parse_type = "ascii"
                            End If
                        Catch ex As Exception
                            strUPD_parse_type = "ascii"
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("udp_trust_count")) Then
                                intUdp_Trust_count = dtProcess_data_table.Rows(i)("udp_trust_count")
                            Else
                                intUdp_Trust_count = 1
                            End If
                        Catch ex As Exception
                            intUdp_Trust_count = 1
                        End Try

                        ' Subscription type 0 is the default. Type 6 is the only value this method
                        ' acts on itself: it adds the row to lstValue_on_change after
                        ' registration.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("subscription_type")) Then
                                intSubscription_type = dtProcess_data_table.Rows(i)("subscription_type")
                            Else
                                intSubscription_type = 0
                            End If
                        Catch ex As Exception
                            intSubscription_type = 0
                        End Try

                        ' Scrap type defaults to 0. No check is made against any known set of
                        ' values.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("scrap_type")) Then
                                intScrap_type = dtProcess_data_table.Rows(i)("scrap_type")
                            Else
                                intScrap_type = 0
                            End If
                        Catch ex As Exception
                            intScrap_type = 0
                        End Try

                        ' The counter-change bounds default to Double.MinValue and
                        ' Double.MaxValue, so every change passes when the columns are NULL. A
                        ' configured minimum larger than the maximum is not rejected here.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("min_counter_change")) Then
                                dblMin_count_change = dtProcess_data_table.Rows(i)("min_counter_change")
                            Else
                                dblMin_count_change = Double.MinValue
                            End If
                        Catch ex As Exception
                            dblMin_count_change = Double.MinValue
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("max_counter_change")) Then
                                dblMax_count_change = dtProcess_data_table.Rows(i)("max_counter_change")
                            Else
                                dblMax_count_change = Double.MaxValue
                            End If
                        Catch ex As Exception
                            dblMax_count_change = Double.MaxValue
                        End Try

                        ' Heartbeat is off by default, and its time-out defaults to 5 in whatever
                        ' unit ProcessParameter uses.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("is_heartbeat")) Then
                                blnIs_heartbeat = dtProcess_data_table.Rows(i)("is_heartbeat")
                            Else
                                blnIs_heartbeat = False
                            End If
                        Catch ex As Exception
                            blnIs_heartbeat = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("heartbeat_time_out")) Then
                                intHeartbeat_time_out = dtProcess_data_table.Rows(i)("heartbeat_time_out")
                            Else
                                intHeartbeat_time_out = 5
                            End If
                        Catch ex As Exception
                            intHeartbeat_time_out = 5
                        End Try

                        ' These three fields are not passed to ProcessParameter. They are used
                        ' only to build the dictChange_on_other_values index after registration.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("log_on_other_value_change")) Then
                                blnLog_on_other_value_change = dtProcess_data_table.Rows(i)("log_on_other_value_change")
                            Else
                                blnLog_on_other_value_change = False
                            End If
                        Catch ex As Exception
                            blnLog_on_other_value_change = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("log_on_other_value_record_link")) Then
                                intLog_on_other_value_record_link = dtProcess_data_table.Rows(i)("log_on_other_value_record_link")
                            Else
                                intLog_on_other_value_record_link = -1
                            End If
                        Catch ex As Exception
                            intLog_on_other_value_record_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("log_on_other_value_value")) Then
                                strLog_on_other_value_value = dtProcess_data_table.Rows(i)("log_on_other_value_value")
                            Else
                                strLog_on_other_value_value = ""
                            End If
                        Catch ex As Exception
                            strLog_on_other_value_value = ""
                        End Try


                        ' 0 is stored when nothing is configured. A module is created only if this
                        ' value equals one of the dratenex module constants in the Select Case
                        ' below; any other value creates nothing.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("special_function")) Then
                                intSpecial_function = dtProcess_data_table.Rows(i)("special_function")
                            Else
                                intSpecial_function = 0
                            End If
                        Catch ex As Exception
                            intSpecial_function = 0
                        End Try

                        ' The status column is shared by the "status" and "stop_reason" types, and
                        ' both count an empty value as a failed subscription.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("machine_status_column")) Then
                                strMachine_status_column = dtProcess_data_table.Rows(i)("machine_status_column")
                            Else
                                strMachine_status_column = ""
                            End If
                        Catch ex As Exception
                            strMachine_status_column = ""
                        End Try

                        ' Good-quantity reporting is off by default, with link -1.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("report_good_qty")) Then
                                blnReport_good_qty = dtProcess_data_table.Rows(i)("report_good_qty")
                            Else
                                blnReport_good_qty = False
                            End If
                        Catch ex As Exception
                            blnReport_good_qty = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("report_good_qty_link")) Then
                                intReport_good_qty_link = dtProcess_data_table.Rows(i)("report_good_qty_link")
                            Else
                                intReport_good_qty_link = -1
                            End If
                        Catch ex As Exception
                            intReport_good_qty_link = -1
                        End Try

                        ' The interval link is passed to the interval manager without any check,
                        ' so an unset -1 is subscribed as it is.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("interval_process_value_link")) Then
                                intInterval_process_value_link = dtProcess_data_table.Rows(i)("interval_process_value_link")
                            Else
                                intInterval_process_value_link = -1
                            End If
                        Catch ex As Exception
                            intInterval_process_value_link = -1
                        End Try
                        ' The start value is the only input the "constant" type uses. An empty
                        ' string is subscribed as the constant when the column is NULL.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("start_value")) Then
                                strStart_value = dtProcess_data_table.Rows(i)("start_value")
                            Else
                                strStart_value = ""
                            End If
                        Catch ex As Exception
                            strStart_value = ""
                        End Try

                        ' Three more flags that default to False and are only passed through to
                        ' ProcessParameter.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("ignore_stop_reason_on_scrap")) Then
                                blnIgnore_stop_reason_on_scrap = dtProcess_data_table.Rows(i)("ignore_stop_reason_on_scrap")
                            Else
                                blnIgnore_stop_reason_on_scrap = False
                            End If
                        Catch ex As Exception
                            blnIgnore_stop_reason_on_scrap = False
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("show_in_live_data")) Then
                                blnShow_in_live_data = dtProcess_data_table.Rows(i)("show_in_live_data")
                            Else
                                blnShow_in_live_data = False
                            End If
                        Catch ex As Exception
                            blnShow_in_live_data = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("set_stop_reason")) Then
                                blnSet_stop_reason = dtProcess_data_table.Rows(i)("set_stop_reason")
                            Else
                                blnSet_stop_reason = False
                            End If
                        Catch ex As Exception
                            blnSet_stop_reason = False
                        End Try

                        ' The stop-reason trigger, confirm and constant values default to Nothing,
                        ' the record link to -1, and use_process_value to False.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_trigger_value")) Then
                                strStop_reason_trigger_value = dtProcess_data_table.Rows(i)("stop_reason_trigger_value")
                            Else
                                strStop_reason_trigger_value = Nothing
                            End If
                        Catch ex As Exception
                            strStop_reason_trigger_value = Nothing
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_confirm_value")) Then
                                strSstop_reason_confirm_value = dtProcess_data_table.Rows(i)("stop_reason_confirm_value")
                            Else
                                strSstop_reason_confirm_value = Nothing
                            End If
                        Catch ex As Exception
                            strSstop_reason_confirm_value = Nothing
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_stop_code_constant")) Then
                                strStop_reason_stop_code_constant = dtProcess_data_table.Rows(i)("stop_reason_stop_code_constant")
                            Else
                                strStop_reason_stop_code_constant = Nothing
                            End If
                        Catch ex As Exception
                            strStop_reason_stop_code_constant = Nothing
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_stop_code_record_link")) Then
                                intStop_reason_stop_code_record_link = dtProcess_data_table.Rows(i)("stop_reason_stop_code_record_link")
                            Else
                                intStop_reason_stop_code_record_link = -1
                            End If
                        Catch ex As Exception
                            intStop_reason_stop_code_record_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_use_process_value")) Then
                                blnStop_reason_use_process_value = dtProcess_data_table.Rows(i)("stop_reason_use_process_value")
                            Else
                                blnStop_reason_use_process_value = False
                            End If
                        Catch ex As Exception
                            blnStop_reason_use_process_value = False
                        End Try

                        ' The delta-time flag is passed only to the interval manager.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("adjust_with_delta_time")) Then
                                blnAdjust_with_delta_time = dtProcess_data_table.Rows(i)("adjust_with_delta_time")
                            Else
                                blnAdjust_with_delta_time = False
                            End If
                        Catch ex As Exception
                            blnAdjust_with_delta_time = False
                        End Try

                        ' "Read/Write" is the default. Later only an exact, case-insensitive
                        ' "write" skips subscribing, so every other text, including unknown
                        ' values, lets the row subscribe.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("opc_type")) Then
                                strOpc_type = dtProcess_data_table.Rows(i)("opc_type")
                            Else
                                strOpc_type = "Read/Write"
                            End If
                        Catch ex As Exception
                            strOpc_type = "Read/Write"
                        End Try

                        ' -1 for no activity link, and empty strings for the two activity limits.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("internal_activity_link")) Then
                                intInternal_activity_link = dtProcess_data_table.Rows(i)("internal_activity_link")
                            Else
                                intInternal_activity_link = -1
                            End If
                        Catch ex As Exception
                            intInternal_activity_link = -1
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("upper_limit_create_activity")) Then
                                strUpper_limit_create_activity = dtProcess_data_table.Rows(i)("upper_limit_create_activity")
                            Else
                                strUpper_limit_create_activity = ""
                            End If
                        Catch ex As Exception
                            strUpper_limit_create_activity = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("lower_limit_create_activity")) Then
                                strLower_limit_create_activity = dtProcess_data_table.Rows(i)("lower_limit_create_activity")
                            Else
                                strLower_limit_create_activity = ""
                            End If
                        Catch ex As Exception
                            strLower_limit_create_activity = ""
                        End Try

                        ' Stop-reason interval settings: off by default, empty upper and lower
                        ' values, and an empty code prefix.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("use_stop_reason_interval")) Then
                                blnUse_stop_reason_interval = dtProcess_data_table.Rows(i)("use_stop_reason_interval")
                            Else
                                blnUse_stop_reason_interval = False
                            End If
                        Catch ex As Exception
                            blnUse_stop_reason_interval = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_upper_value")) Then
                                strStop_reason_upper_value = dtProcess_data_table.Rows(i)("stop_reason_upper_value")
                            Else
                                strStop_reason_upper_value = ""
                            End If
                        Catch ex As Exception
                            strStop_reason_upper_value = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_lower_value")) Then
                                strStop_reason_lower_value = dtProcess_data_table.Rows(i)("stop_reason_lower_value")
                            Else
                                strStop_reason_lower_value = ""
                            End If
                        Catch ex As Exception
                            strStop_reason_lower_value = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("stop_reason_stop_code_prefix")) Then
                                strStop_reason_stop_code_prefix = dtProcess_data_table.Rows(i)("stop_reason_stop_code_prefix")
                            Else
                                strStop_reason_stop_code_prefix = ""
                            End If
                        Catch ex As Exception
                            strStop_reason_stop_code_prefix = ""
                        End Try


                        ' The CSV-reader folder and file format default to empty strings. The
                        ' csv-reader branch fails the row if either one is empty.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_reader_working_folder")) Then
                                strCsv_reader_working_folder = dtProcess_data_table.Rows(i)("csv_reader_working_folder")
                            Else
                                strCsv_reader_working_folder = ""
                            End If
                        Catch ex As Exception
                            strCsv_reader_working_folder = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_reader_file_format")) Then
                                strCsv_reader_file_format = dtProcess_data_table.Rows(i)("csv_reader_file_format")
                            Else
                                strCsv_reader_file_format = ""
                            End If
                        Catch ex As Exception
                            strCsv_reader_file_format = ""
                        End Try

                        ' -2 is the unset default here, not -1. The csv-reader branch accepts -1
                        ' and above, so a configured -1 is a valid index while a NULL column (-2)
                        ' fails the subscription.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("csv_reader_column_index")) Then
                                intCsv_reader_column_index = dtProcess_data_table.Rows(i)("csv_reader_column_index")
                            Else
                                intCsv_reader_column_index = -2
                            End If
                        Catch ex As Exception
                            intCsv_reader_column_index = -2
                        End Try
                        ' Both on-change values default to empty strings and only pass through to
                        ' ProcessParameter.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("value_on_change_new_value")) Then
                                strValue_on_change_new_value = dtProcess_data_table.Rows(i)("value_on_change_new_value")
                            Else
                                strValue_on_change_new_value = ""
                            End If
                        Catch ex As Exception
                            strValue_on_change_new_value = ""
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("value_on_change_old_value")) Then
                                strValue_on_change_old_value = dtProcess_data_table.Rows(i)("value_on_change_old_value")
                            Else
                                strValue_on_change_old_value = ""
                            End If
                        Catch ex As Exception
                            strValue_on_change_old_value = ""
                        End Try
                        ' The clone link defaults to -1. The clone branch requires a value greater
                        ' than 0.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("cloned_process_value_record_link")) Then
                                intClone_process_value_link = dtProcess_data_table.Rows(i)("cloned_process_value_record_link")
                            Else
                                intClone_process_value_link = -1
                            End If
                        Catch ex As Exception
                            intClone_process_value_link = -1
                        End Try


                        ' These credentials go to ProcessParameter and to the opc-ua subscription.
                        ' An empty string is passed when they are not set.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("process_value_username")) Then
                                strProcess_value_username = dtProcess_data_table.Rows(i)("process_value_username")
                            Else
                                strProcess_value_username = ""
                            End If
                        Catch ex As Exception
                            strProcess_value_username = ""
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("process_value_password")) Then
                                strProcess_value_password = dtProcess_data_table.Rows(i)("process_value_password")
                            Else
                                strProcess_value_password = ""
                            End If
                        Catch ex As Exception
                            strProcess_value_password = ""
                        End Try

                        ' The file-row start, length and link default to -1. The filerow branch
                        ' passes start and length on without checking them.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("file_row_start_position")) Then
                                intFile_row_start_position = dtProcess_data_table.Rows(i)("file_row_start_position")
                            Else
                                intFile_row_start_position = -1
                            End If
                        Catch ex As Exception
                            intFile_row_start_position = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("file_row_length")) Then
                                intFile_row_length = dtProcess_data_table.Rows(i)("file_row_length")
                            Else
                                intFile_row_length = -1
                            End If
                        Catch ex As Exception
                            intFile_row_length = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("file_row_link")) Then
                                intFile_row_link = dtProcess_data_table.Rows(i)("file_row_link")
                            Else
                                intFile_row_link = -1
                            End If
                        Catch ex As Exception
                            intFile_row_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("adjust_good_quantity_order")) Then
                                blnAdjust_good_quantity_order = dtProcess_data_table.Rows(i)("adjust_good_quantity_order")
                            Else
                                blnAdjust_good_quantity_order = False
                            End If
                        Catch ex As Exception
                            blnAdjust_good_quantity_order = False
                        End Try
                        ' A NULL gives False, which differs from the True these two locals were
                        ' given at declaration. This value and time_before_write go into every
                        ' machine input registered for this row.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("write_machine_value_on_change")) Then
                                blnWrite_machine_value_on_change = dtProcess_data_table.Rows(i)("write_machine_value_on_change")
                            Else
                                blnWrite_machine_value_on_change = False
                            End If
                        Catch ex As Exception
                            blnWrite_machine_value_on_change = False
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("store_previous_machine_value_before_change")) Then
                                blnStore_previous_machine_value_before_change = dtProcess_data_table.Rows(i)("store_previous_machine_value_before_change")
                            Else
                                blnStore_previous_machine_value_before_change = False
                            End If
                        Catch ex As Exception
                            blnStore_previous_machine_value_before_change = False
                        End Try

                        ' The write delay defaults to 5000 and is passed to the machine input
                        ' registration below.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("time_before_write")) Then
                                intTime_before_write = dtProcess_data_table.Rows(i)("time_before_write")
                            Else
                                intTime_before_write = 5000
                            End If
                        Catch ex As Exception
                            intTime_before_write = 5000
                        End Try

                        ' These five identifiers feed only the subscription type whose manager is
                        ' created on first use further down. Each one defaults to an empty string.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("wittra_organization_id")) Then
                                strWittra_organization_id = dtProcess_data_table.Rows(i)("wittra_organization_id")
                            Else
                                strWittra_organization_id = ""
                            End If
                        Catch ex As Exception
                            strWittra_organization_id = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("wittra_project_id")) Then
                                strWittra_project_id = dtProcess_data_table.Rows(i)("wittra_project_id")
                            Else
                                strWittra_project_id = ""
                            End If
                        Catch ex As Exception
                            strWittra_project_id = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("wittra_api_key")) Then
                                strWittra_api_key = dtProcess_data_table.Rows(i)("wittra_api_key")
                            Else
                                strWittra_api_key = ""
                            End If
                        Catch ex As Exception
                            strWittra_api_key = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("wittra_device_id")) Then
                                strWittra_device_id = dtProcess_data_table.Rows(i)("wittra_device_id")
                            Else
                                strWittra_device_id = ""
                            End If
                        Catch ex As Exception
                            strWittra_device_id = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("wittra_data_location")) Then
                                strWittra_data_location = dtProcess_data_table.Rows(i)("wittra_data_location")
                            Else
                                strWittra_data_location = ""
                            End If
                        Catch ex As Exception
                            strWittra_data_location = ""
                        End Try

                        ' For both flags, any value that cannot convert to Boolean lands in the
                        ' Catch, and the flag ends up False.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("continous_stop")) Then
                                blnContinous_stop = dtProcess_data_table.Rows(i)("continous_stop")
                            Else
                                blnContinous_stop = ""
                            End If
                        Catch ex As Exception
                            blnContinous_stop = False
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("print_pallet_flag")) Then
                                blnPrint_pallet_flag = dtProcess_data_table.Rows(i)("print_pallet_flag")
                            Else
                                blnPrint_pallet_flag = ""
                            End If
                        Catch ex As Exception
                            blnPrint_pallet_flag = False
                        End Try

                        ' The HTTP address, regex and credentials default to empty strings, and
                        ' the authorization flag defaults to False. All of them go only to the
                        ' http_request manager.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("http_address")) Then
                                strHttp_address = dtProcess_data_table.Rows(i)("http_address")
                            Else
                                strHttp_address = ""
                            End If
                        Catch ex As Exception
                            strHttp_address = ""
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("http_regex")) Then
                                strHttp_regex = dtProcess_data_table.Rows(i)("http_regex")
                            Else
                                strHttp_regex = ""
                            End If
                        Catch ex As Exception
                            strHttp_regex = ""
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("http_use_authorization")) Then
                                blnHttp_use_authorization = dtProcess_data_table.Rows(i)("http_use_authorization")
                            Else
                                blnHttp_use_authorization = False
                            End If
                        Catch ex As Exception
                            blnHttp_use_authorization = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("http_username")) Then
                                strHttp_username = dtProcess_data_table.Rows(i)("http_username")
                            Else
                                strHttp_username = ""
                            End If
                        Catch ex As Exception
                            strHttp_username = ""
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("http_password")) Then
                                strHttp_password = dtProcess_data_table.Rows(i)("http_password")
                            Else
                                strHttp_password = ""
                            End If
                        Catch ex As Exception
                            strHttp_password = ""
                        End Try
                        ' The cpk link defaults to -1. The "cpk" and "cp" types both need it to be
                        ' at least 1.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("cpk_record_link")) Then
                                intCpk_record_link = dtProcess_data_table.Rows(i)("cpk_record_link")
                            Else
                                intCpk_record_link = -1
                            End If
                        Catch ex As Exception
                            intCpk_record_link = -1
                        End Try

                        ' The minimum scrap amount defaults to 0, and the two scrap write-back
                        ' links default to -1 with an empty write value.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("minimum_scrap_amount")) Then
                                min_scrap_amount = dtProcess_data_table.Rows(i)("minimum_scrap_amount")
                            Else
                                min_scrap_amount = 0
                            End If
                        Catch ex As Exception
                            min_scrap_amount = 0
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("value_from_other_process_value_record_link")) Then
                                intValue_from_other_process_value_record_link = dtProcess_data_table.Rows(i)("value_from_other_process_value_record_link")
                            Else
                                intValue_from_other_process_value_record_link = -1
                            End If
                        Catch ex As Exception
                            intValue_from_other_process_value_record_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("write_to_process_value_after_scrap_record_link")) Then
                                intWrite_value_to_process_value_after_scrap_record_link = dtProcess_data_table.Rows(i)("write_to_process_value_after_scrap_record_link")
                            Else
                                intWrite_value_to_process_value_after_scrap_record_link = -1
                            End If
                        Catch ex As Exception
                            intWrite_value_to_process_value_after_scrap_record_link = -1
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("write_to_process_value_after_scrap_value")) Then
                                strWrite_value_to_process_value_after_scrap_value = dtProcess_data_table.Rows(i)("write_to_process_value_after_scrap_value")
                            Else
                                strWrite_value_to_process_value_after_scrap_value = ""
                            End If
                        Catch ex As Exception
                            strWrite_value_to_process_value_after_scrap_value = ""
                        End Try

                        ' Only one specific company_id gets a cap of 80 on the max count
                        ' adjustment; every other company gets Double.MaxValue. The value is set
                        ' per row but depends only on company_id.
                        If company_id = "5008" Then
                            dblMax_count_adjust_on_scrap_change = 80
                        Else
                            dblMax_count_adjust_on_scrap_change = Double.MaxValue
                        End If

                        ' This runs before the ProcessParameter is added, so the machine inputs
                        ' are registered even if the Add below throws on a duplicate record_no.
                        ' Example: io 3 and counter -1 give exactly one AddInput call, for channel
                        ' 3. Rows whose machine_id is not in dictMachines register nothing.
                        If dictMachines.ContainsKey(strMachine_id) Then
                            If intCollector_io_value >= 0 Then
                                dictMachines(strMachine_id).AddInput(intCollector_io_value, blnWrite_machine_value_on_change, intTime_before_write, blnStore_previous_machine_value_before_change)
                            End If
                            If intCollector_counter_value >= 0 Then
                                dictMachines(strMachine_id).AddInput(intCollector_counter_value, blnWrite_machine_value_on_change, intTime_before_write, blnStore_previous_machine_value_before_change)
                            End If
                        End If
                        ' Websocket sending is off by default, and the group link defaults to -1.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("send_to_websocket")) Then
                                blnSend_to_websocket = dtProcess_data_table.Rows(i)("send_to_websocket")
                            Else
                                blnSend_to_websocket = False
                            End If
                        Catch ex As Exception
                            blnSend_to_websocket = False
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("process_value_group_record_link")) Then
                                intProcess_value_group = dtProcess_data_table.Rows(i)("process_value_group_record_link")
                            Else
                                intProcess_value_group = -1
                            End If
                        Catch ex As Exception
                            intProcess_value_group = -1
                        End Try

                        ' Both cycle flags default to False, and nothing here prevents a row from
                        ' having both set.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("scrap_cycle")) Then
                                blnScrap_cycle = dtProcess_data_table.Rows(i)("scrap_cycle")
                            Else
                                blnScrap_cycle = False
                            End If
                        Catch ex As Exception
                            blnScrap_cycle = False
                        End Try
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("good_cycle")) Then
                                blnGood_cycle = dtProcess_data_table.Rows(i)("good_cycle")
                            Else
                                blnGood_cycle = False
                            End If
                        Catch ex As Exception
                            blnGood_cycle = False
                        End Try

                        ' As with the other scrap reason, "none" is the unset marker.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("scrap_reason_for_trigger_setup")) Then
                                strScrap_reason_for_trigger_setup = dtProcess_data_table.Rows(i)("scrap_reason_for_trigger_setup")
                            Else
                                strScrap_reason_for_trigger_setup = "none"
                            End If
                        Catch ex As Exception
                            strScrap_reason_for_trigger_setup = "none"
                        End Try

                        ' -1 marks an unset minimum or maximum time between changes.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("time_between_changes_minimum_value")) Then
                                intTime_between_changes_minimum_value = dtProcess_data_table.Rows(i)("time_between_changes_minimum_value")
                            Else
                                intTime_between_changes_minimum_value = -1
                            End If
                        Catch ex As Exception
                            intTime_between_changes_minimum_value = -1
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("time_between_changes_maximum_value")) Then
                                intTime_between_changes_maximum_value = dtProcess_data_table.Rows(i)("time_between_changes_maximum_value")
                            Else
                                intTime_between_changes_maximum_value = -1
                            End If
                        Catch ex As Exception
                            intTime_between_changes_maximum_value = -1
                        End Try

                        ' The expression defaults to an empty string. The expression branch
                        ' rejects text that is empty or only whitespace.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("subscription_expression")) Then
                                strSubscriptionExpression = dtProcess_data_table.Rows(i)("subscription_expression")
                            Else
                                strSubscriptionExpression = ""
                            End If
                        Catch ex As Exception
                            strSubscriptionExpression = ""
                        End Try

                        ' The check uses "use_as_cycle_time" and the read uses
                        ' "Use_as_cycle_time". Any exception falls back to False.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("use_as_cycle_time")) Then
                                blnUse_as_cycle_time = dtProcess_data_table.Rows(i)("Use_as_cycle_time")
                            Else
                                blnUse_as_cycle_time = False
                            End If
                        Catch ex As Exception
                            blnUse_as_cycle_time = False
                        End Try

                        ' The MQTT settings default to empty strings, with port 0. They are passed
                        ' to the MQTT manager without checks.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_address")) Then
                                strMqtt_address = dtProcess_data_table.Rows(i)("mqtt_address")
                            Else
                                strMqtt_address = ""
                            End If
                        Catch ex As Exception
                            strMqtt_address = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_port")) Then
                                intMqtt_port = dtProcess_data_table.Rows(i)("mqtt_port")
                            Else
                                intMqtt_port = 0
                            End If
                        Catch ex As Exception
                            intMqtt_port = 0
                        End Try

                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_username")) Then
                                strMqtt_username = dtProcess_data_table.Rows(i)("mqtt_username")
                            Else
                                strMqtt_username = ""
                            End If
                        Catch ex As Exception
                            strMqtt_username = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_password")) Then
                                strMqtt_password = dtProcess_data_table.Rows(i)("mqtt_password")
                            Else
                                strMqtt_password = ""
                            End If
                        Catch ex As Exception
                            strMqtt_password = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_subject")) Then
                                strMqtt_subject = dtProcess_data_table.Rows(i)("mqtt_subject")
                            Else
                                strMqtt_subject = ""
                            End If
                        Catch ex As Exception
                            strMqtt_subject = ""
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("mqtt_regex")) Then
                                strMqtt_regex = dtProcess_data_table.Rows(i)("mqtt_regex")
                            Else
                                strMqtt_regex = ""
                            End If
                        Catch ex As Exception
                            strMqtt_regex = ""
                        End Try
                        ' The UDP port defaults to 0 and the regex to an empty string.
                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("udp_port")) Then
                                intUdp_Port = dtProcess_data_table.Rows(i)("udp_port")
                            Else
                                intUdp_Port = 0
                            End If
                        Catch ex As Exception
                            intUdp_Port = 0
                        End Try


                        Try
                            If Not IsDBNull(dtProcess_data_table.Rows(i)("udp_regex")) Then
                                strUDP_regex = dtProcess_data_table.Rows(i)("udp_regex")
                            Else
                                strUDP_regex = ""
                            End If
                        Catch ex As Exception
                            strUDP_regex = ""
                        End Try


                        ' dictProcess_parameters.Add throws if record_no is already present. The
                        ' row-level Catch then counts it as a failure, so the first row with a
                        ' given number wins and later duplicates get no modules or subscriptions.
                        ' Several values read above, such as the connection string and CSV
                        ' numbers, are not passed here and are used only by the managers.
                        dictProcess_parameters.Add(intRecord_no, New ProcessParameter(intRecord_no,
                                                                                          strMachine_id,
                                                                                          modShared.StrCompany_id,
                                                                                          strParameter_name,
                                                                                          blnEnable_narrow_logging,
                                                                                          strNarrow_logging_interval_seconds,
                                                                                          strProcess_db_name,
                                                                                          strProcess_table_name,
                                                                                          strProcess_field_name_name,
                                                                                          strProcess_field_value_name,
                                                                                          strProcess_date_field,
                                                                                          dblDistance_recalc_factor,
                                                                                          strQuality_field_name,
                                                                                          strNumericid_field_name,
                                                                                          strOpc_item_log_trigger,
                                                                                          dblOpc_item_log_trigger_lower,
                                                                                          dblOpc_item_log_trigger_upper,
                                                                                          strProcess_field_name,
                                                                                          strTrigger_stop_reason_value,
                                                                                          strStop_reason_for_trigger,
                                                                                          intCollector_io_value,
                                                                                          intCollector_counter_value,
                                                                                          blnMachine_log_trigger,
                                                                                          dblMachine_log_trigger_lower,
                                                                                          dblMachine_log_trigger_upper,
                                                                                          strCollector_io_high_from_value,
                                                                                          strCollector_io_high_to_value,
                                                                                          dblDivide_value_by, blnLog_on_change,
                                                                                          blnChange_on_bad_quality,
                                                                                          strBad_quality_value,
                                                                                          strAlarm_code_for_trigger,
                                                                                          strAlarm_trigger_lower_on,
                                                                                          strAlarm_trigger_upper_on,
                                                                                          strAlarm_trigger_lower_off,
                                                                                          strAlarm_trigger_upper_off,
                                                                                          strScrap_reason_for_trigger,
                                                                                          strScrap_trigger_lower,
                                                                                          strScrap_trigger_upper,
                                                                                          intCustom_subscription_rate,
                                                                                          intIntervall_between_alarm,
                                                                                          blnAlarm_when_not_running,
                                                                                          strProcess_parameter_type,
                                                                                          intAlarm_compare_type,
                                                                                          intAlarm_compare_process_record_link_1,
                                                                                          blnLog_alarm,
                                                                                          blnAlarm_set_process_value,
                                                                                          intAlarm_set_process_value_record_link,
                                                                                          strAlarm_set_process_value_raise_value,
                                                                                          strAlarm_set_process_value_lower_value,
                                                                                          intSubscription_type,
                                                                                          intScrap_type,
                                                                                          dblMin_count_change,
                                                                                          dblMax_count_change,
                                                                                          blnIs_heartbeat,
                                                                                          intHeartbeat_time_out,
                                                                                          strOPC_server,
                                                                                          strOpc_server_class,
                                                                                          strOPC_item,
                                                                                          blnReport_good_qty,
                                                                                          intReport_good_qty_link,
                                                                                          intInterval_process_value_link,
                                                                                          strStart_value,
                                                                                          blnIgnore_stop_reason_on_scrap,
                                                                                          blnShow_in_live_data,
                                                                                          blnSet_stop_reason,
                                                                                          strStop_reason_trigger_value,
                                                                                          strSstop_reason_confirm_value,
                                                                                          strStop_reason_stop_code_constant,
                                                                                          intStop_reason_stop_code_record_link,
                                                                                          blnStop_reason_use_process_value,
                                                                                          intInternal_activity_link,
                                                                                          strUpper_limit_create_activity,
                                                                                          strLower_limit_create_activity,
                                                                                          blnUse_stop_reason_interval,
                                                                                          strStop_reason_upper_value,
                                                                                          strStop_reason_lower_value,
                                                                                          strStop_reason_stop_code_prefix,
                                                                                          strValue_on_change_new_value,
                                                                                          strValue_on_change_old_value,
                                                                                          intClone_process_value_link,
                                                                                          intFile_row_start_position,
                                                                                          intFile_row_length,
                                                                                          intFile_row_link,
                                                                                          blnAdjust_good_quantity_order,
                                                                                          blnContinous_stop,
                                                                                          blnPrint_pallet_flag,
                                                                                          min_scrap_amount,
                                                                                          intValue_from_other_process_value_record_link,
                                                                                          intWrite_value_to_process_value_after_scrap_record_link,
                                                                                          strWrite_value_to_process_value_after_scrap_value,
                                                                                          dblMax_count_adjust_on_scrap_change,
                                                                                          blnSend_to_websocket,
                                                                                          intProcess_value_group,
                                                                                          blnScrap_cycle,
                                                                                          blnGood_cycle,
                                                                                          strProcess_value_username,
                                                                                          strProcess_value_password,
                                                                                          strScrap_reason_for_trigger_setup,
                                                                                          intTime_between_changes_minimum_value,
                                                                                          intTime_between_changes_maximum_value,
                                                                                          strSubscriptionExpression,
                                                                                          blnUse_as_cycle_time))
                        ' The instance added to lstValue_on_change is the same object stored in
                        ' dictProcess_parameters, looked up again by record_no.
                        If intSubscription_type = 6 Then
                            lstValue_on_change.Add(dictProcess_parameters.Item(intRecord_no))
                        End If
                        ' Builds a reverse index from the watched record to the rows that watch
                        ' it. Rows with the flag set but link -1 are skipped without being counted
                        ' as failures.
                        If blnLog_on_other_value_change Then
                            If intLog_on_other_value_record_link <> -1 Then
                                ' Example: if rows 12 and 15 both watch record 7, the first
                                ' creates the list under key 7 and the second appends to it,
                                ' giving [(12, value), (15, value)].
                                If dictChange_on_other_values.ContainsKey(intLog_on_other_value_record_link) Then
                                    dictChange_on_other_values.Item(intLog_on_other_value_record_link).Add(New LogOnChangeValue(intRecord_no, strLog_on_other_value_value))
                                Else
                                    dictChange_on_other_values.Add(intLog_on_other_value_record_link, New List(Of LogOnChangeValue))
                                    dictChange_on_other_values.Item(intLog_on_other_value_record_link).Add(New LogOnChangeValue(intRecord_no, strLog_on_other_value_value))
                                End If
                            End If
                        End If


                        ' At most one module per row comes from this Select Case, chosen by the
                        ' special_function value. Each case creates the module, passes it to
                        ' AddModule, then assigns Settings fetched for this machine, the module
                        ' constant and the module's Name. An exception from a constructor or from
                        ' GetModuleSettings fails the row after its ProcessParameter has already
                        ' been added.
                        Select Case intSpecial_function
                            Case dratenex.BOX_DATA_MODULE
                                ' Several modules take dictProcess_parameters. At this moment it
                                ' contains this row and the earlier rows only, not those still to
                                ' be read.
                                Dim boxModule As New BoxDataModule(strMachine_id, intRecord_no, strOPC_server, strOpc_server_class, strOPC_item, dictProcess_parameters, strSystem_connection_string)
                                AddModule(boxModule)
                                boxModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, boxModule.Name)
                            Case dratenex.PALLET_CHANGE_MODULE
                                Dim pallet_module As New PalletChangeModule(strMachine_id, intRecord_no, strOPC_server, strOpc_server_class, strOPC_item, dictProcess_parameters)
                                AddModule(pallet_module)
                                pallet_module.Settings = GetModuleSettings(strMachine_id, intSpecial_function, pallet_module.Name)

                            Case dratenex.ORDER_PLANNING_MODULE
                                Dim order_planing_module As New OrderPlanningModule(intRecord_no, dictProcess_parameters, strSystem_connection_string)
                                AddModule(order_planing_module)
                                order_planing_module.Settings = GetModuleSettings(strMachine_id, intSpecial_function, order_planing_module.Name)

                            Case dratenex.STOP_ORDER_MODULE
                                Dim dxcModule As New StopOrderModule(strMachine_id, intRecord_no, dictProcess_parameters, strSystem_connection_string)
                                AddModule(dxcModule)
                                dxcModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, dxcModule.Name)
                            Case dratenex.ACTION_LIST_MODULE
                                Dim actionModule As New ActionListModule(strMachine_id, intRecord_no, strSystem_connection_string, dictProcess_parameters)
                                AddModule(actionModule)
                                ' Settings are merged in two layers: GetModuleSettings with an
                                ' empty machine id supplies the defaults, and the machine-specific
                                ' entries are laid on top.
                                Dim def_module_setting As Dictionary(Of String, String) = GetModuleSettings("", intSpecial_function, actionModule.Name)
                                Dim machine_setting As Dictionary(Of String, String) = GetModuleSettings(strMachine_id, intSpecial_function, actionModule.Name)
                                ' Example: defaults {A:1, B:2} and machine settings {B:5, C:7}
                                ' give {A:1, B:5, C:7}. The merged defaults dictionary becomes the
                                ' module's Settings.
                                For Each kvp As KeyValuePair(Of String, String) In machine_setting
                                    If def_module_setting.ContainsKey(kvp.Key) Then
                                        def_module_setting.Item(kvp.Key) = kvp.Value
                                    Else
                                        def_module_setting.Add(kvp.Key, kvp.Value)
                                    End If
                                Next
                                actionModule.Settings = def_module_setting
                            Case dratenex.BELVOZA_RECIPE_MODULE
                                Dim recipeModule As New BELVOZARecipeModule(dictProcess_parameters, strSystem_connection_string, intRecord_no)
                                AddModule(recipeModule)
                                recipeModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, recipeModule.Name)
                            Case dratenex.BELVOZA_RECIPE_OPC_MODULE
                                Dim recipeModule As New BELVOZARecipeOPCModule(dictProcess_parameters, strSystem_connection_string, intRecord_no)
                                AddModule(recipeModule)
                                recipeModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, recipeModule.Name)
                            Case dratenex.BELVOZA_RECIPE_QUANTITY_MODULE
                                Dim recipeModule As New BELVOZARecipeQuantityReportModule(dictProcess_parameters, intRecord_no)
                                AddModule(recipeModule)
                                recipeModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, recipeModule.Name)
                            Case dratenex.EUROMAP_MODULE
                                Dim euroModule As New EuromapModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(euroModule)
                                euroModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, euroModule.Name)
                            Case dratenex.VERIFY_EMPTY_CONTAINER
                                Dim euroModule As New VerifyEmptyContainerModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(euroModule)
                                euroModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, euroModule.Name)
                            Case dratenex.BELVOZA_PING_MODULE
                                Dim pingModule As New BELVOZAPingModule(dictProcess_parameters, intRecord_no)
                                AddModule(pingModule)
                                pingModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, pingModule.Name)
                            Case dratenex.BELVOZA_FLASHER_MODULE
                                Dim flasherModule As New BELVOZAFlasherModule(dictProcess_parameters, intRecord_no, strSystem_connection_string)
                                AddModule(flasherModule)
                                flasherModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, flasherModule.Name)

                            Case dratenex.FENBENIX_UDP_SCANNER_OVEN
                                Dim udpModule As New UDPOvenScannerModule(intRecord_no, strSystem_connection_string)
                                AddModule(udpModule)
                                udpModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, udpModule.Name)
                                ' This is the only module here whose events are wired in this
                                ' method: its ProcessValueChange is routed to the form's
                                ' ProcessValueChangeHandler after its settings are set.
                                AddHandler udpModule.ProcessValueChange, AddressOf ProcessValueChangeHandler


                            Case dratenex.ZALLETRO_STOP_REASON_MODULE
                                Dim zalletroStopModule As New ZalletroStopreasonModule(intRecord_no, dictProcess_parameters, strSystem_connection_string)
                                AddModule(zalletroStopModule)
                                zalletroStopModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, zalletroStopModule.Name)
                            Case dratenex.VIDEO_JET_PRINTER_MODULE
                                Dim zalletroStopModule As New VideojetPrinterModule(intRecord_no, dictProcess_parameters, dataManager)
                                AddModule(zalletroStopModule)
                                zalletroStopModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, zalletroStopModule.Name)

                            Case dratenex.START_ORDER_FROM_PART_MODULE
                                Dim startOrderModule As New StartOrderFromPartModule(intRecord_no, strMachine_id, dictProcess_parameters, dataManager)
                                AddModule(startOrderModule)
                                startOrderModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, startOrderModule.Name)

                            Case dratenex.RECIPE_MONITOR
                                Dim recipeModule As New RecipeControlModule(intRecord_no, dictProcess_parameters)
                                AddModule(recipeModule)
                                recipeModule.Settings = GetModuleSettings(strMachine_id, intSpecial_function, recipeModule.Name)
                            Case dratenex.PIN_CODE_MODULE
                                Dim pinModule As New PinCodeModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(pinModule)
                                ' From here on the module constant is passed by name instead of
                                ' intSpecial_function. The values are equal because the Case only
                                ' matches when they are.
                                pinModule.Settings = GetModuleSettings(strMachine_id, PIN_CODE_MODULE, pinModule.Name)
                            Case dratenex.SEND_ORDER_TO_BIZTALK_MODULE
                                Dim pinModule As New SendOrderToBiztalkModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(pinModule)
                                pinModule.Settings = GetModuleSettings(strMachine_id, SEND_ORDER_TO_BIZTALK_MODULE, pinModule.Name)

                            Case dratenex.RFID_LOGIN
                                Dim pinModule As New RFIDModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(pinModule)
                                pinModule.Settings = GetModuleSettings(strMachine_id, RFID_LOGIN, pinModule.Name)
                            Case dratenex.FRONT_AUTOMATION
                                Dim front_module As New FrontAutomationOrderModule(intRecord_no, strMachine_id, dictProcess_parameters)
                                AddModule(front_module)
                                front_module.Settings = GetModuleSettings(strMachine_id, FRONT_AUTOMATION, front_module.Name)
                            Case dratenex.FRONT_AUTOMATION_LIFE_BIT
                                Dim front_module As New FrontAutomationLifeBit(intRecord_no, strMachine_id, dictProcess_parameters)
                                AddModule(front_module)
                                front_module.Settings = GetModuleSettings(strMachine_id, FRONT_AUTOMATION_LIFE_BIT, front_module.Name)
                            Case dratenex.FRONT_AUTOMATION_SCRAP_BOX
                                Dim front_module As New FrontAutomationScrapBox(intRecord_no, strMachine_id, dictProcess_parameters)
                                AddModule(front_module)
                                front_module.Settings = GetModuleSettings(strMachine_id, FRONT_AUTOMATION_SCRAP_BOX, front_module.Name)
                            Case dratenex.FRONT_AUTOMATION_PRINT_PALLET
                                Dim front_module As New FronAutomationPrintPallet(intRecord_no, strMachine_id, dictProcess_parameters, strSystem_connection_string)
                                AddModule(front_module)
                                front_module.Settings = GetModuleSettings(strMachine_id, FRONT_AUTOMATION_PRINT_PALLET, front_module.Name)
                            Case dratenex.SSC_NUMBER_FROM_JEEVES
                                Dim ssccModule As New SSCCFromJeevesModule(intRecord_no, strMachine_id, dictProcess_parameters, strSystem_connection_string)
                                AddModule(ssccModule)
                                ssccModule.Settings = GetModuleSettings(strMachine_id, SSC_NUMBER_FROM_JEEVES, ssccModule.Name)
                            Case dratenex.START_WORK_ORDER_FROM_CARD_NO_MODULE
                                Dim startOrderModule As New StartOrderFromCardNoModule(intRecord_no, strMachine_id, dictProcess_parameters, dataManager)
                                AddModule(startOrderModule)
                                startOrderModule.Settings = GetModuleSettings(strMachine_id, START_WORK_ORDER_FROM_CARD_NO_MODULE, startOrderModule.Name)

                            Case dratenex.START_WORK_ORDER_FROM_WORK_ORDER_NO_MODULE
                                Dim startOrderModule As New StartOrderFromWorkOrderNoModule(intRecord_no, strMachine_id, dictProcess_parameters, dataManager)
                                AddModule(startOrderModule)
                                startOrderModule.Settings = GetModuleSettings(strMachine_id, START_WORK_ORDER_FROM_WORK_ORDER_NO_MODULE, startOrderModule.Name)
                            Case dratenex.START_WORK_ORDER_FROM_PART_IN_PLANNING_MODULE
                                Dim startOrderModule As New StartOrderFromPartInPlannedOrdersModule(intRecord_no, strMachine_id, dictProcess_parameters, dataManager)
                                AddModule(startOrderModule)
                                startOrderModule.Settings = GetModuleSettings(strMachine_id, START_WORK_ORDER_FROM_PART_IN_PLANNING_MODULE, startOrderModule.Name)
                            Case dratenex.CYDERIA_QUANTITY_MODULE
                                Dim cyderiaModule As New CYDERIAQuantityModule(intRecord_no, strMachine_id, dictProcess_parameters, strSystem_connection_string)
                                AddModule(cyderiaModule)
                                cyderiaModule.Settings = GetModuleSettings(strMachine_id, CYDERIA_QUANTITY_MODULE, cyderiaModule.Name)
                            Case dratenex.ESPE_RECIPE_SEMI_AUTOMATIC
                                Dim belvoZaRecipeModule As New BELVOZARecipeSemiAutomatic(dictProcess_parameters, strSystem_connection_string, intRecord_no)
                                AddModule(belvoZaRecipeModule)
                                belvoZaRecipeModule.Settings = GetModuleSettings(strMachine_id, ESPE_RECIPE_SEMI_AUTOMATIC, belvoZaRecipeModule.Name)
                            Case dratenex.BELVOZA_PRINT_PALLET_FLAG
                                Dim belvoZaRecipeModule As New BELVOZAPrintPalletFlagModule(dictProcess_parameters, intRecord_no, strSystem_connection_string)
                                AddModule(belvoZaRecipeModule)
                                belvoZaRecipeModule.Settings = GetModuleSettings(strMachine_id, BELVOZA_PRINT_PALLET_FLAG, belvoZaRecipeModule.Name)
                            Case dratenex.FRONT_PACKING_CELL_ORDER_MODULE
                                Dim belvoZaRecipeModule As New PackingCellOrderModule(strMachine_id, intRecord_no, dictProcess_parameters, strSystem_connection_string)
                                AddModule(belvoZaRecipeModule)
                                belvoZaRecipeModule.Settings = GetModuleSettings(strMachine_id, FRONT_PACKING_CELL_ORDER_MODULE, belvoZaRecipeModule.Name)
                            Case dratenex.FRONT_PACKING_CELL_PALLET_MODULE
                                Dim belvoZaRecipeModule As New PackingCellPalletFlagModule(strMachine_id, intRecord_no, dictProcess_parameters, strSystem_connection_string)
                                AddModule(belvoZaRecipeModule)
                                belvoZaRecipeModule.Settings = GetModuleSettings(strMachine_id, FRONT_PACKING_CELL_PALLET_MODULE, belvoZaRecipeModule.Name)
                            Case dratenex.SELNEREN_PALLET_PLASTIC_WRAPPER
                                Dim selnerenPalletWrapper As New SelnerenPalletPlasticWrapper(strMachine_id, strSystem_connection_string, intRecord_no, dictProcess_parameters)
                                AddModule(selnerenPalletWrapper)
                                selnerenPalletWrapper.Settings = GetModuleSettings(strMachine_id, SELNEREN_PALLET_PLASTIC_WRAPPER, selnerenPalletWrapper.Name)
                            Case dratenex.DRANOVIK_AGV_PRINT_MODULE
                                Dim dranovikAgvModule As New DranovikAgvPrintModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(dranovikAgvModule)
                                dranovikAgvModule.Settings = GetModuleSettings(strMachine_id, DRANOVIK_AGV_PRINT_MODULE, dranovikAgvModule.Name)
                            Case dratenex.DRANOVIK_AGV_ORDER_MODULE
                                Dim dranovikAgvModule As New DranovikAgvOrderModule(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(dranovikAgvModule)
                                dranovikAgvModule.Settings = GetModuleSettings(strMachine_id, DRANOVIK_AGV_ORDER_MODULE, dranovikAgvModule.Name)
                            Case dratenex.GALRODEX_PALLET_PLASTIC_WRAPPER
                                Dim galrodexPalletWrapper As New GalrodexPalletPlasticWrapper(strMachine_id, strSystem_connection_string, intRecord_no, dictProcess_parameters)
                                AddModule(galrodexPalletWrapper)
                                galrodexPalletWrapper.Settings = GetModuleSettings(strMachine_id, GALRODEX_PALLET_PLASTIC_WRAPPER, galrodexPalletWrapper.Name)
                            Case dratenex.FRONT_EVO_LABEL_PRINTER
                                Dim frontEVOLabelPrinter As New FrontEvoLabelPrinter(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(frontEVOLabelPrinter)
                                frontEVOLabelPrinter.Settings = GetModuleSettings(strMachine_id, FRONT_EVO_LABEL_PRINTER, frontEVOLabelPrinter.Name)
                            Case dratenex.RALVIVO_CLEAR_PALLET_POSITION
                                Dim ralvivoClearPallet As New RalvivoClearPalletPosition(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(ralvivoClearPallet)
                                ralvivoClearPallet.Settings = GetModuleSettings(strMachine_id, RALVIVO_CLEAR_PALLET_POSITION, ralvivoClearPallet.Name)
                            Case dratenex.RALVIVO_FRONT_REPORT_PALLET
                                Dim ralvivoClearPallet As New RalvivoFrontPalletReporting(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(ralvivoClearPallet)
                                ralvivoClearPallet.Settings = GetModuleSettings(strMachine_id, RALVIVO_FRONT_REPORT_PALLET, ralvivoClearPallet.Name)
                            Case dratenex.RALVIVO_FRONT_LOAD_PALLET_DATA
                                Dim ralvivoLoadPallet As New RalvivoLoadPalletData(strMachine_id, intRecord_no, dictProcess_parameters)
                                AddModule(ralvivoLoadPallet)
                                ralvivoLoadPallet.Settings = GetModuleSettings(strMachine_id, RALVIVO_FRONT_LOAD_PALLET_DATA, ralvivoLoadPallet.Name)
                            Case dratenex.FRONT_REPORT_QUANTITY
                                Dim frontReportQty As New FrontReportQuantityModule(strMachine_id, intRecord_no, dictProcess_parameters, strSystem_connection_string, company_id, company_key)
                                AddModule(frontReportQty)
                                frontReportQty.Settings = GetModuleSettings(strMachine_id, FRONT_REPORT_QUANTITY, frontReportQty.Name)
                        End Select
                        ' This check is independent of the Select above, so a row can get both a
                        ' special-function module and this module.
                        If blnPrint_pallet_flag = True Then
                            Dim palletFlagModule As New PalletFlagModule(strMachine_id, intRecord_no, dictProcess_parameters)
                            AddModule(palletFlagModule)
                            palletFlagModule.Settings = GetModuleSettings(strMachine_id, PALLET_FLAG_MODULE, palletFlagModule.Name)

                        End If

                        ' Write-only rows stop here. They keep their ProcessParameter, machine
                        ' inputs and modules, but they are not subscribed and are counted neither
                        ' as success nor as failure.
                        If Not strOpc_type.ToLower = "write" Then

                            ' Every type check below is a separate If on the same lower-cased
                            ' string, so exactly one branch runs for a recognised type and none
                            ' for an unknown one.
                            If strProcess_parameter_type = "opc" Then
                                If Not String.IsNullOrEmpty(strOpc_server_class) Then

                                    ' An OPC row is skipped without any count when the server
                                    ' class is empty, when no descriptor is returned or when the
                                    ' item is empty. Only the sql-style branches below count a
                                    ' missing setting as a failure.
                                    server_descriptor = get_server_descriptor(strOPC_server, strOpc_server_class)
                                    If server_descriptor IsNot Nothing Then
                                        If Not String.IsNullOrEmpty(strOPC_item) Then
                                            item_descriptor = New DAItemDescriptor(strOPC_item)
                                            set_requested_data_type(item_descriptor, strRequested_data_type)
                                            Dim blnLowerSubscriptionFound As Boolean = False
                                            Dim stritem As DAItemGroupArguments = Nothing


                                            ' The custom rate, already clamped to at least 10,
                                            ' replaces the shared rate only when it is not -1.
                                            If intCustom_subscription_rate = -1 Then
                                                group_parameters = New DAGroupParameters(intSubscription_rate)
                                            Else
                                                group_parameters = New DAGroupParameters(intCustom_subscription_rate)
                                            End If
                                            ' Nothing here calls EasyDA directly. The actual
                                            ' subscribe calls happen after the loop, one
                                            ' SubscribeMultipleItems call per list in
                                            ' dictItem_map.
                                            add_item_to_group_argument(server_descriptor, item_descriptor, group_parameters)
                                            ' The map runs from the descriptor object back to
                                            ' record_no, so a data change for this item can be
                                            ' tied to its ProcessParameter.
                                            dictRecord_no_Item_descriptor_map.Add(item_descriptor, intRecord_no)
                                            ' Counted as successful once it is queued for the
                                            ' later bulk subscribe, so a failure in that later
                                            ' call is not reflected in this count.
                                            intSuccessfull_subscriptions += 1
                                            logg("opc_connector subscribed to item: " & strOPC_item & " at machine_name: " & strOPC_server & " with parameter_name: " & strParameter_name, modOpc_logg_level.LOGG_STARTUP, Nothing)
                                        End If
                                    End If
                                End If
                            End If

                            ' The sql type needs a non-empty query. The rate is the custom rate
                            ' when set, otherwise the shared rate, and it is passed together with
                            ' the data source and connection string.
                            If strProcess_parameter_type = "sql" Then
                                If Not String.IsNullOrEmpty(strSQL_query) Then

                                    sqlSubscriptionManager.SubscribeValue(intRecord_no, IIf(intCustom_subscription_rate = -1, intSubscription_rate, intCustom_subscription_rate), strSQL_query, strRequested_data_type, strData_source, strConnection_string)
                                    intSuccessfull_subscriptions += 1
                                Else

                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' Status rows need a machine status column, and they are the only rows
                            ' besides sql that pass the connection string.
                            If strProcess_parameter_type = "status" Then
                                If Not String.IsNullOrEmpty(strMachine_status_column) Then

                                    statusViewManager.SubscribeValue(intRecord_no, strMachine_id, strMachine_status_column, strRequested_data_type, strConnection_string)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' Both the value and timestamp field numbers must be 0 or higher. The
                            ' quality number and scrap quality value are passed as they are, even
                            ' when the quality number is -1.
                            If strProcess_parameter_type = "csv" Then
                                If intCSV_timestamp_field_number >= 0 And intCSV_value_field_number >= 0 Then
                                    csvSubscriptionManager.SubscribeValue(intRecord_no, intCSV_value_field_number, intCSV_timestamp_field_number, intCSV_quality_field_number, strCSV_scrap_quality_value, strRequested_data_type)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' Example: a column index of -1 with a folder and format set is
                            ' accepted, while the NULL default of -2 fails. An empty folder or
                            ' format fails regardless of the index.
                            If strProcess_parameter_type = "csv-reader" Then
                                If intCsv_reader_column_index >= -1 AndAlso Not String.IsNullOrEmpty(strCsv_reader_working_folder) AndAlso Not String.IsNullOrEmpty(strCsv_reader_file_format) Then
                                    csvReaderManager.SubscribeValue(intRecord_no, intCsv_reader_column_index, strCsv_reader_working_folder, strCsv_reader_file_format)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' Both links must be 1 or higher. An INVALID compare type is not
                            ' checked here and is passed to the manager.
                            If strProcess_parameter_type = "compare" Then
                                If intCompare_process_value_1_record_link >= 1 AndAlso intCompare_process_value_2_record_link >= 1 Then
                                    compareSubscriptionManager.SubscribeValue(intRecord_no, intCompare_process_value_1_record_link, intCompare_process_value_2_record_link, compare_type, compare_true_value, compare_false_value, strRequested_data_type)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' "cpk" and "cp" share the same link column and the same manager, and
                            ' differ only in the SubscriptionType passed.
                            If strProcess_parameter_type = "cpk" Then
                                If intCpk_record_link >= 1 Then
                                    cpkSubscriptionManager.SubscribeValue(intRecord_no, intCpk_record_link, CPKSubscriptionManager.SubscriptionType.CPK)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If

                            If strProcess_parameter_type = "cp" Then
                                If intCpk_record_link >= 1 Then
                                    cpkSubscriptionManager.SubscribeValue(intRecord_no, intCpk_record_link, CPKSubscriptionManager.SubscriptionType.CP)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If

                            ' The same -1 test as the other branches picks the custom or the
                            ' shared rate, and both links must be at least 1.
                            If strProcess_parameter_type = "arithmetic" Then
                                If intarithmetic_process_value_1_record_link >= 1 AndAlso intArithmetic_process_value_2_record_link >= 1 Then
                                    If intCustom_subscription_rate = -1 Then
                                        arithmeticSubscriptionManager.SubscribeValue(intRecord_no, intarithmetic_process_value_1_record_link, intArithmetic_process_value_2_record_link, arithmetic_type, strRequested_data_type, intSubscription_rate)
                                    Else
                                        arithmeticSubscriptionManager.SubscribeValue(intRecord_no, intarithmetic_process_value_1_record_link, intArithmetic_process_value_2_record_link, arithmetic_type, strRequested_data_type, intCustom_subscription_rate)
                                    End If
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' This is the only branch that uses IsNullOrWhiteSpace, so an
                            ' expression made only of spaces counts as a failure.
                            If strProcess_parameter_type = "expression" Then
                                If Not String.IsNullOrWhiteSpace(strSubscriptionExpression) Then
                                    formulaSubscriptionManager.SubscribeValue(intRecord_no, strSubscriptionExpression, strRequested_data_type)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' The UDP manager is started before its first subscription rather than
                            ' after the loop. UDP always uses the shared rate and is counted as a
                            ' success without checking the address or port.
                            If strProcess_parameter_type = "udp" Then
                                If Not udpSubscriptionManager.Started Then
                                    udpSubscriptionManager.StartManager()
                                End If
                                udpSubscriptionManager.SubscribeValue(intRecord_no, strUdp_ip_address, strUPD_parse_type, intUdp_Trust_count, intSubscription_rate, strRequested_data_type, intUdp_Port, strUDP_regex)

                                intSuccessfull_subscriptions += 1
                            End If

                            ' Interval rows are always counted as successful; the interval link is
                            ' not checked.
                            If strProcess_parameter_type = "interval" Then

                                If intCustom_subscription_rate = -1 Then
                                    intervalSubscriptionManager.SubscribeValue(intInterval_process_value_link, intRecord_no, intSubscription_rate, blnAdjust_with_delta_time)
                                Else
                                    intervalSubscriptionManager.SubscribeValue(intInterval_process_value_link, intRecord_no, intCustom_subscription_rate, blnAdjust_with_delta_time)
                                End If
                                intSuccessfull_subscriptions += 1
                            End If
                            ' Constant rows subscribe the start value with the requested data
                            ' type. They have no check, so an empty start value still counts as
                            ' success.
                            If strProcess_parameter_type = "constant" Then
                                constantSubscriptionManager.SubscribeValue(intRecord_no, strStart_value, strRequested_data_type)
                                intSuccessfull_subscriptions += 1
                            End If
                            ' OPC UA rows always use the shared rate, even when a custom rate is
                            ' configured, and they reuse the OPC server and item columns.
                            If strProcess_parameter_type = "opc-ua" Then
                                opcUASubsctiptionManager.SubscribeValue(intRecord_no, intSubscription_rate, strOPC_server, strOPC_item, strProcess_value_username, strProcess_value_password)
                                intSuccessfull_subscriptions += 1
                            End If
                            If strProcess_parameter_type = "clone" Then
                                If intClone_process_value_link > 0 Then
                                    cloneValueSubscriptionManager.SubscribeValue(intRecord_no, intClone_process_value_link)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                                ' This log line is written for every clone row, including rows
                                ' whose link was rejected.
                                logg($"subscribe_to_processes, processvalue {intRecord_no}with cloned value link: {intClone_process_value_link}subscribing to cloneManager", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End If
                            ' The manager is created on the first matching row and reused for
                            ' later rows. It is started once after the loop, if it exists.
                            If strProcess_parameter_type = "wittra" Then
                                If wittraSubscriptionManager Is Nothing Then wittraSubscriptionManager = New WittraSubscriptionManager
                                wittraSubscriptionManager.SubscribeValue(intRecord_no, IIf(intCustom_subscription_rate = -1, intSubscription_rate, intCustom_subscription_rate), strRequested_data_type, strWittra_organization_id, strWittra_project_id, strWittra_api_key, strWittra_device_id, strWittra_data_location)
                                intSuccessfull_subscriptions += 1
                            End If
                            ' Stop-reason rows are checked like status rows: they need a status
                            ' column, but they take no connection string.
                            If strProcess_parameter_type = "stop_reason" Then
                                If Not String.IsNullOrEmpty(strMachine_status_column) Then
                                    stopReasonSubscriptionManager.SubscribeValue(intRecord_no, strMachine_id, strMachine_status_column, strRequested_data_type)
                                    intSuccessfull_subscriptions += 1
                                Else
                                    intFailed_subscriptions += 1
                                End If
                            End If
                            ' Filerow rows do nothing, and are counted nowhere, when no cadas
                            ' manager exists. With a manager, only two hard-coded machine ids get
                            ' a subscription, each with its own fixed working, processed and
                            ' failed folders; any other machine id counts as a failure.
                            If strProcess_parameter_type = "filerow" Then
                                If Not cadasSubscriptionManager Is Nothing Then
                                    If strMachine_id = "M14" Then
                                        intSuccessfull_subscriptions += 1
                                        cadasSubscriptionManager.SubscribeValue(intRecord_no, intFile_row_start_position, intFile_row_length, strRequested_data_type, "C:\fensavo\MachineDownload\m14", "C:\fensavo\MachineDownload\m14\Processed", False, "C:\fensavo\MachineDownload\m14\Failed")
                                    ElseIf strMachine_id = "M9" Then
                                        intSuccessfull_subscriptions += 1
                                        cadasSubscriptionManager.SubscribeValue(intRecord_no, intFile_row_start_position, intFile_row_length, strRequested_data_type, "C:\fensavo\MachineDownload\m09", "C:\fensavo\MachineDownload\m09\Processed", False, "C:\fensavo\MachineDownload\m09\Failed")
                                    Else
                                        intFailed_subscriptions += 1
                                    End If

                                End If
                            End If

                            ' The HTTP and MQTT managers are created on first use like the one
                            ' above, each row is counted as a success without checks, and both are
                            ' started after the loop.
                            If strProcess_parameter_type = "http_request" Then
                                If HttpSubscriptionManager Is Nothing Then HttpSubscriptionManager = New HttpSubscriptionManager
                                HttpSubscriptionManager.SubscribeValue(intRecord_no, IIf(intCustom_subscription_rate = -1, intSubscription_rate, intCustom_subscription_rate), strRequested_data_type, strHttp_address, strHttp_regex, blnHttp_use_authorization, strHttp_username, strHttp_password)
                                intSuccessfull_subscriptions += 1
                            End If
                            If strProcess_parameter_type = "mqtt" Then
                                If mqttSubscriptionManager Is Nothing Then mqttSubscriptionManager = New MqTTSubscriptionManager
                                mqttSubscriptionManager.SubscribeValue(intRecord_no, strMqtt_address, intMqtt_port, strMqtt_username, strMqtt_password, strMqtt_subject, strMqtt_regex, strRequested_data_type)
                                intSuccessfull_subscriptions += 1
                            End If

                        End If
                    Catch ex As Exception
                        ' A failed row never reaches the subscription branches, but any machine
                        ' inputs and a ProcessParameter already added for it stay in place.
                        intFailed_subscriptions += 1
                        ' The message includes the item, server and parameter name so the failing
                        ' row can be found in the log.
                        add_to_logg_queue("Exception one in opc_connector subscribe_to_processes, message: " & ex.Message & ". Using item: " & strOPC_item & " at machine_name: " & strOPC_server & " with parameter_name: " & strParameter_name, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                    End Try

                Next
                ' Every machine is marked Loaded once all rows have been processed, including
                ' machines whose rows failed.
                For Each kvpMacine As KeyValuePair(Of String, OPC_Machine) In dictMachines
                    kvpMacine.Value.Loaded = True
                Next


                ' One bulk subscribe call per entry of dictItem_map. An exception from one call
                ' jumps to the outer Catch, which skips the remaining groups and the manager
                ' starts below.
                For Each kvp_subscription_group As KeyValuePair(Of String, List(Of DAItemGroupArguments)) In dictItem_map
                    EasyDA.SubscribeMultipleItems(kvp_subscription_group.Value.ToArray)
                Next

                ' cadas is the only manager here started only when it is not already running. The
                ' three managers below are started whenever they exist.
                If cadasSubscriptionManager IsNot Nothing Then
                    If Not cadasSubscriptionManager.Started Then
                        cadasSubscriptionManager.StartManager()
                    End If
                End If
                If Not wittraSubscriptionManager Is Nothing Then
                    wittraSubscriptionManager.StartManager()
                End If
                If HttpSubscriptionManager IsNot Nothing Then
                    HttpSubscriptionManager.StartManager()
                End If
                If mqttSubscriptionManager IsNot Nothing Then
                    mqttSubscriptionManager.StartManager()
                End If
            End If
        Catch ex As Exception
            ' This catch covers failures outside a single row, such as the clears, the bulk OPC
            ' subscribe or the manager starts. The counts shown below then reflect only the work
            ' done before the failure.
            add_to_logg_queue("Exception two in opc_connector subscribe_to_processes, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
        ' The label shows the local failure count together with the success field reset at the
        ' start, so both numbers describe this pass only.
        lblFailed_subscriptions_text.Text = intFailed_subscriptions.ToString
        lblNumber_of_subscription_text.Text = intSuccessfull_subscriptions.ToString

    End Sub


End Class
