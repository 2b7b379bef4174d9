' Turns one configuration row into a ProcessParameter stored in dictProcess_parameters under the
' row's record number, and then starts at most one live data source for it. Every column is
' converted to a typed local with a fallback default. The lowercased process_parameter_type picks
' the source: an OPC DA item subscribed through EasyDA, or one of the form's sql, status, csv,
' csv-reader, compare, cpk, cp, arithmetic, udp, interval, opc-ua, clone or stop_reason managers.
' Rows whose opc_type is "write" are registered but get no source. The method also updates
' dictMachines, lstValue_on_change and dictRecord_no_Item_descriptor_map, and it reports failures
' through add_to_logg_queue instead of throwing them.
Imports System.Globalization
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel


Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Nothing row returns without doing anything or logging. Any exception raised inside is
    ''' caught and queued as a log entry, so a faulty row stops only its own registration and
    ''' subscription, and no exception reaches the caller.
    ''' </summary>
    Private Sub subscribe_single(ByVal row As DataRow)
        Dim OPC_item_names As New List(Of DAItemGroupArguments)
        ' These three objects are assigned only in the OPC branch near the end. For every other
        ' parameter type they stay unset.
        Dim server_descriptor As ServerDescriptor
        Dim OPC_group_parameters As DAGroupParameters
        Dim OPC_item_descriptor As DAItemDescriptor

        ' Locals declared here without a default get their values inside the inner Try. If that
        ' Try fails before a value is read, the value stays Nothing.
        Dim machine_id As String
        Dim OPC_machine_name As String, OPC_machine_class As String, OPC_item As String, OPC_parameter_name As String
        Dim str_subscribe_table_name As String
        Dim str_subscribe_field_name As String
        Dim upper_field_name As String, lower_field_name As String
        Dim record_no As Integer
        Dim distance_recalc_factor As Double
        Dim divide_value_by As Double
        Dim process_field_name_name As String
        Dim process_date_field As String
        Dim log_on_change As Boolean
        Dim narrow_logging_interval As String
        Dim collector_counter_value As Integer
        Dim collector_io_value As Integer
        Dim numeric_id_field_name As String
        Dim quality_field_name As String
        Dim log_on_change_to_bad_quality As Boolean
        Dim upper_limit_log_trigger_value As Double
        Dim lower_limit_log_trigger_value As Double
        ' "ON" is the log trigger type used when the column is null. The same literal is assigned
        ' again below for that case.
        Dim opc_item_log_trigger_type As String = "ON"
        Dim trigger_stop_reason_value As String
        Dim stop_reason_for_trigger As String
        Dim machine_log_trigger As Boolean
        Dim machine_log_trigger_upper As Double
        Dim machine_log_trigger_lower As Double
        ' Double.MinValue is the unset marker for both IO activation bounds. The parsing below
        ' sets it again whenever the column text is not a number.
        Dim collector_io_activation_value As Double = Double.MinValue
        Dim collector_io_activation_bound_value As Double = Double.MinValue
        ' The string defaults here match the values assigned in the null branches below. A row
        ' that fails part way through therefore still holds consistent defaults in these
        ' variables.
        Dim bad_quality_trigger As String = ""
        Dim change_on_bad_quality As Boolean = False
        Dim alarm_code_for_trigger As String = "none"
        Dim alarm_trigger_lower_on As String = ""
        Dim alarm_trigger_upper_on As String = ""
        Dim alarm_trigger_lower_off As String = ""
        Dim alarm_trigger_upper_off As String = ""
        Dim scrap_reason_for_trigger As String = "none"
        Dim scrap_trigger_lower As String = ""
        Dim scrap_trigger_upper As String = ""
        ' -1 means no custom rate. Every branch at the end that uses a rate then falls back to the
        ' form-wide intSubscription_rate.
        Dim custom_subscription_rate As Integer = -1
        Dim min_time_between_alarm As Integer = -1
        ' Unlike most flags, this one defaults to True. It stays True both when the column is null
        ' and when the column cannot be read.
        Dim larm_when_not_running As Boolean = True
        Dim subscription_counter As Integer = 0
        Dim error_counter As Integer = 0

        ' When the column is null or unreadable this becomes "default". The text is passed
        ' unchanged to set_requested_data_type and to most of the subscription managers.
        Dim requested_data_type As String

        Try
            ' A Nothing row skips all parsing, registration and logging.
            If Not row Is Nothing Then
                ' From here down to scrap_trigger_upper, every column except divide_value_by and
                ' the three bad-quality columns is read without a Try of its own. A missing
                ' column, or a value that cannot be converted, jumps to the Catch at the end, logs
                ' "Exception one" and drops the whole row. The columns further down each fall back
                ' to their own default instead.
                Try

                    'Item details
                    If IsDBNull(row("OPC_server")) Then
                        OPC_machine_name = ""
                    Else
                        OPC_machine_name = row("OPC_server").ToString.Trim
                    End If

                    ' The local process_field_name_name is read from the column
                    ' process_field_name. The local upper_field_name, by contrast, is read from
                    ' the column process_field_name_name. Keep this crossing in mind when renaming
                    ' either one.
                    If IsDBNull(row("process_field_name")) Then
                        process_field_name_name = ""
                    Else
                        process_field_name_name = row("process_field_name").ToString.Trim
                    End If


                    ' These four columns have no DBNull check. DBNull.ToString gives "", so a null
                    ' OPC_server_class becomes "", and the String.IsNullOrEmpty test in the OPC
                    ' branch then skips the DA subscription.
                    OPC_machine_class = row("OPC_server_class").ToString.Trim
                    OPC_item = row("OPC_item").ToString.Trim
                    OPC_parameter_name = row("parameter_name").ToString.Trim
                    machine_id = row("machine_id").ToString.Trim
                    ' The implicit Integer conversion throws on DBNull or on non-numeric text,
                    ' which aborts the row. record_no is the key in dictProcess_parameters, in
                    ' dictRecord_no_Item_descriptor_map and in every manager's SubscribeValue
                    ' call.
                    record_no = row("record_no")

                    ' The subscribe field name is read from the column process_db_name. A null
                    ' value leaves Nothing rather than "", and the same Nothing-versus-empty
                    ' choice applies to the table and field names below.
                    If IsDBNull(row("process_db_name")) Then
                        str_subscribe_field_name = Nothing
                    Else
                        str_subscribe_field_name = row("process_db_name").ToString.Trim
                    End If

                    If IsDBNull(row("process_table_name")) Then
                        str_subscribe_table_name = Nothing
                    Else
                        str_subscribe_table_name = row("process_table_name").ToString.Trim
                    End If

                    ' upper_field_name comes from process_field_name_name, and lower_field_name
                    ' from process_field_value_name. Both are trimmed, and both are Nothing when
                    ' the column is null.
                    If IsDBNull(row("process_field_name_name")) Then
                        upper_field_name = Nothing
                    Else
                        upper_field_name = row("process_field_name_name").ToString.Trim
                    End If

                    If IsDBNull(row("process_field_value_name")) Then
                        lower_field_name = Nothing
                    Else
                        lower_field_name = row("process_field_value_name").ToString.Trim
                    End If

                    If IsDBNull(row("process_date_field")) Then
                        process_date_field = Nothing
                    Else
                        process_date_field = row("process_date_field").ToString.Trim
                    End If

                    ' Both null and empty text give 0. Any other value goes through VB's implicit
                    ' Double conversion with the current culture. For example, "2,5" under a
                    ' comma-decimal culture becomes 2.5, while text that is not a number throws
                    ' and drops the row.
                    If IsDBNull(row("distance_recalc_factor")) Then
                        distance_recalc_factor = 0
                    ElseIf String.IsNullOrEmpty(row("distance_recalc_factor")) Then
                        distance_recalc_factor = 0
                    Else
                        distance_recalc_factor = row("distance_recalc_factor")
                    End If

                    ' The column enable_narrow_logging feeds the local log_on_change. The column
                    ' that is itself named log_on_change is read further down into
                    ' log_on_change_to_bad_quality.
                    If IsDBNull(row("enable_narrow_logging")) Then
                        log_on_change = False
                    Else
                        log_on_change = row("enable_narrow_logging")
                    End If

                    ' The interval stays as trimmed text and is not checked to be numeric. A null
                    ' column gives "60".
                    If IsDBNull(row("narrow_logging_interval_seconds")) Then
                        narrow_logging_interval = "60"
                    Else
                        narrow_logging_interval = row("narrow_logging_interval_seconds").ToString.Trim
                    End If

                    ' -1 means no counter input. Only values of 0 or more are registered with
                    ' dictMachines further down, so a null or empty column never creates an input.
                    If IsDBNull(row("collector_counter_value")) Then
                        collector_counter_value = -1
                    ElseIf String.IsNullOrEmpty(row("collector_counter_value").ToString) Then
                        collector_counter_value = -1
                    Else
                        collector_counter_value = row("collector_counter_value")
                    End If

                    ' Same -1 rule as the counter. An empty string gives -1, and a numeric column
                    ' converts directly.
                    If IsDBNull(row("collector_io_value")) Then
                        collector_io_value = -1
                    ElseIf String.IsNullOrEmpty(row("collector_io_value")) Then
                        collector_io_value = -1
                    Else
                        collector_io_value = row("collector_io_value")
                    End If

                    If IsDBNull(row("numericid_field_name")) Then
                        numeric_id_field_name = Nothing
                    Else
                        numeric_id_field_name = row("numericid_field_name").ToString.Trim
                    End If

                    If IsDBNull(row("quality_field_name")) Then
                        quality_field_name = Nothing
                    Else
                        quality_field_name = row("quality_field_name").ToString.Trim
                    End If

                    ' A missing upper trigger becomes Double.MaxValue, and the lower trigger below
                    ' becomes Double.MinValue. Every finite reading then lies inside the range on
                    ' the side that was left unset.
                    If IsDBNull(row("opc_item_log_trigger_upper")) Then
                        upper_limit_log_trigger_value = Double.MaxValue
                    ElseIf String.IsNullOrEmpty(row("opc_item_log_trigger_upper").ToString) Then
                        upper_limit_log_trigger_value = Double.MaxValue
                    Else
                        upper_limit_log_trigger_value = row("opc_item_log_trigger_upper")
                    End If


                    If IsDBNull(row("opc_item_log_trigger_lower")) Then
                        lower_limit_log_trigger_value = Double.MinValue
                    ElseIf String.IsNullOrEmpty(row("opc_item_log_trigger_lower")) Then
                        lower_limit_log_trigger_value = Double.MinValue
                    Else
                        lower_limit_log_trigger_value = row("opc_item_log_trigger_lower")
                    End If

                    ' The type text is kept untrimmed. Only a null column falls back to "ON".
                    If IsDBNull(row("opc_item_log_trigger")) Then
                        opc_item_log_trigger_type = "ON"
                    Else
                        opc_item_log_trigger_type = row("opc_item_log_trigger")
                    End If

                    ' trigger_stop_reason_value is kept untrimmed, while stop_reason_for_trigger
                    ' below is trimmed. Null gives "" for both.
                    If IsDBNull(row("trigger_stop_reason_value")) Then
                        trigger_stop_reason_value = ""
                    Else
                        trigger_stop_reason_value = row("trigger_stop_reason_value")
                    End If

                    If IsDBNull(row("stop_reason_for_trigger")) Then
                        stop_reason_for_trigger = ""
                    Else
                        stop_reason_for_trigger = row("stop_reason_for_trigger").ToString.Trim
                    End If

                    ' The trimmed text is converted to Boolean by VB's string rules. "True",
                    ' "False" and numeric text such as "1" all convert, and any other text throws
                    ' and drops the row.
                    If IsDBNull(row("machine_log_trigger")) Then
                        machine_log_trigger = False
                    Else
                        machine_log_trigger = row("machine_log_trigger").ToString.Trim
                    End If

                    ' Same open-bound defaults as the item log triggers: MaxValue for the upper
                    ' side and MinValue for the lower side whenever the column is null or empty.
                    If IsDBNull(row("machine_log_trigger_upper")) Then
                        machine_log_trigger_upper = Double.MaxValue
                    ElseIf String.IsNullOrEmpty(row("machine_log_trigger_upper")) Then
                        machine_log_trigger_upper = Double.MaxValue
                    Else
                        machine_log_trigger_upper = row("machine_log_trigger_upper")
                    End If

                    If IsDBNull(row("machine_log_trigger_lower")) Then
                        machine_log_trigger_lower = Double.MinValue
                    ElseIf String.IsNullOrEmpty(row("machine_log_trigger_lower")) Then
                        machine_log_trigger_lower = Double.MinValue
                    Else
                        machine_log_trigger_lower = row("machine_log_trigger_lower")
                    End If

                    If IsDBNull(row("collector_io_high_from_value")) Then
                        collector_io_activation_value = Double.MinValue
                    Else
                        ' Assigning the column to a String converts a numeric column to its text
                        ' first. Text and numeric columns both reach the same parser.
                        Dim io_value_from_string As String = row("collector_io_high_from_value")

                        ' Double.TryParse writes 0 into its target when it fails. The explicit
                        ' reset to Double.MinValue is therefore needed to keep the unset marker.
                        ' Parsing is tried first with the current culture, without thousands
                        ' separators, then again with every comma turned into a dot and the
                        ' invariant culture.
                        If Not Double.TryParse(io_value_from_string, NumberStyles.Float, CultureInfo.CurrentCulture, collector_io_activation_value) Then
                            ' Worked example: under a comma-decimal current culture, "1.5" fails
                            ' the first parse because '.' is not accepted there and thousands
                            ' separators are off. The invariant retry then reads 1.5. Under a dot
                            ' culture, "1,5" fails the first parse and becomes "1.5", which is
                            ' 1.5. Text such as "abc" fails both attempts.
                            If Not Double.TryParse(io_value_from_string.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, collector_io_activation_value) Then
                                collector_io_activation_value = Double.MinValue
                            End If
                        End If
                    End If

                    ' The upper IO bound uses exactly the same two-step parse and the same
                    ' Double.MinValue marker as the lower bound above.
                    If IsDBNull(row("collector_io_high_to_value")) Then
                        collector_io_activation_bound_value = Double.MinValue
                    Else
                        Dim io_value_from_string As String = row("collector_io_high_to_value")

                        If Not Double.TryParse(io_value_from_string, NumberStyles.Float, CultureInfo.CurrentCulture, collector_io_activation_bound_value) Then
                            If Not Double.TryParse(io_value_from_string.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, collector_io_activation_bound_value) Then
                                collector_io_activation_bound_value = Double.MinValue
                            End If
                        End If
                    End If

                    ' Unlike the reads above it, this read has its own Try. A missing
                    ' divide_value_by column, or one that cannot be turned into a string, leaves 0
                    ' and lets the row continue.
                    Try
                        If IsDBNull(row("divide_value_by")) Then
                            divide_value_by = 0
                        Else
                            Dim divide_value_by_String As String = row("divide_value_by")
                            ' A null, unparsable or unreadable value gives 0. Parsing uses the
                            ' same two steps as the collector IO values, first the current
                            ' culture, then commas replaced by dots with the invariant culture.
                            If Not Double.TryParse(divide_value_by_String, NumberStyles.Float, CultureInfo.CurrentCulture, divide_value_by) Then
                                If Not Double.TryParse(divide_value_by_String.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, divide_value_by) Then
                                    divide_value_by = 0
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        divide_value_by = 0
                    End Try

                    ' The column log_on_change is stored in log_on_change_to_bad_quality. A null,
                    ' missing or non-Boolean column gives False without dropping the row.
                    Try
                        If IsDBNull(row("log_on_change")) Then
                            log_on_change_to_bad_quality = False
                        Else
                            log_on_change_to_bad_quality = row("log_on_change")
                        End If
                    Catch ex As Exception
                        log_on_change_to_bad_quality = False
                    End Try


                    'Bad quality values..
                    Try
                        ' A null column, a missing column or a failed conversion all give False.
                        If IsDBNull(row("change_on_bad_quality")) Then
                            change_on_bad_quality = False
                        Else
                            change_on_bad_quality = row("change_on_bad_quality")
                        End If
                    Catch ex As Exception
                        change_on_bad_quality = False
                    End Try


                    ' A value that is not a string is converted to its text. Any failure leaves
                    ' "".
                    Try
                        If IsDBNull(row("bad_quality_value")) Then
                            bad_quality_trigger = ""
                        Else
                            bad_quality_trigger = row("bad_quality_value")
                        End If
                    Catch ex As Exception
                        bad_quality_trigger = ""
                    End Try

                    'Create alarm values
                    If IsDBNull(row("alarm_code_for_trigger")) Then
                        alarm_code_for_trigger = "none"
                    Else
                        alarm_code_for_trigger = row("alarm_code_for_trigger")
                    End If

                    If IsDBNull(row("alarm_trigger_lower_on")) Then
                        alarm_trigger_lower_on = ""
                    Else
                        alarm_trigger_lower_on = row("alarm_trigger_lower_on")
                    End If

                    If IsDBNull(row("alarm_trigger_upper_on")) Then
                        alarm_trigger_upper_on = ""
                    Else
                        alarm_trigger_upper_on = row("alarm_trigger_upper_on")
                    End If

                    If IsDBNull(row("alarm_trigger_lower_off")) Then
                        alarm_trigger_lower_off = ""
                    Else
                        alarm_trigger_lower_off = row("alarm_trigger_lower_off")
                    End If

                    If IsDBNull(row("alarm_trigger_upper_off")) Then
                        alarm_trigger_upper_off = ""
                    Else
                        alarm_trigger_upper_off = row("alarm_trigger_upper_off")
                    End If

                    'Create scrap values
                    If IsDBNull(row("scrap_reason_for_trigger")) Then
                        scrap_reason_for_trigger = "none"
                    Else
                        scrap_reason_for_trigger = row("scrap_reason_for_trigger")
                    End If

                    If IsDBNull(row("scrap_trigger_lower")) Then
                        scrap_trigger_lower = ""
                    Else
                        scrap_trigger_lower = row("scrap_trigger_lower")
                    End If

                    If IsDBNull(row("scrap_trigger_upper")) Then
                        scrap_trigger_upper = ""
                    Else
                        scrap_trigger_upper = row("scrap_trigger_upper")
                    End If


                    Try
                        If IsDBNull(row("requested_data_type")) Then
                            requested_data_type = "default"
                        Else
                            requested_data_type = row("requested_data_type")
                        End If
                    Catch ex As Exception
                        requested_data_type = "default"
                    End Try

                    ' Any stored rate below 10 is raised to 10. For example, 5 becomes 10, and so
                    ' does an explicit -1 stored in the column. Only a null column or a failed
                    ' read leaves -1, which later selects intSubscription_rate.
                    Try
                        If IsDBNull(row("custom_subscription_rate")) Then
                            custom_subscription_rate = -1
                        Else
                            custom_subscription_rate = row("custom_subscription_rate")
                            If custom_subscription_rate < 10 Then
                                custom_subscription_rate = 10
                            End If
                        End If

                    Catch ex As Exception
                        custom_subscription_rate = -1
                    End Try

                    ' Unlike the subscription rate, this value has no lower limit. A stored -1 and
                    ' a null column both give -1.
                    Try
                        If IsDBNull(row("min_time_between_alarm")) Then
                            min_time_between_alarm = -1
                        Else
                            min_time_between_alarm = row("min_time_between_alarm")
                        End If

                    Catch ex As Exception
                        min_time_between_alarm = -1
                    End Try

                    Try
                        If IsDBNull(row("larm_when_not_running")) Then
                            larm_when_not_running = True
                        Else
                            larm_when_not_running = row("larm_when_not_running")
                        End If
                    Catch ex As Exception
                        larm_when_not_running = True
                    End Try

                    ' Only on a host whose name equals this literal exactly (String.Equals is
                    ' case-sensitive) is the OPC server machine name blanked. The
                    ' ProcessParameter, the DA server descriptor, the OPC UA subscription and the
                    ' log messages then all receive "".
                    If Environment.MachineName.Equals("dev-workstation.example") Then
                        OPC_machine_name = ""
                    End If

                    ' This value decides which single subscription branch runs at the end. It is
                    ' lowercased but not trimmed, so surrounding spaces leave it matching no
                    ' branch.
                    Dim process_parameter_type As String

                    ' A null or unreadable column defaults to "opc". That means a row with no type
                    ' is treated as an OPC DA item.
                    Try
                        If Not IsDBNull(row("process_parameter_type")) Then
                            process_parameter_type = row("process_parameter_type").ToString.ToLower
                        Else
                            process_parameter_type = "opc"
                        End If
                    Catch ex As Exception
                        process_parameter_type = "opc"
                    End Try

                    Dim process_parameter_sql_query As String

                    ' The entire query text is lowercased, including any quoted literals it
                    ' contains. An empty result keeps the sql branch from subscribing.
                    Try
                        If Not IsDBNull(row("sql_query")) Then
                            process_parameter_sql_query = row("sql_query").ToString.ToLower
                        Else
                            process_parameter_sql_query = ""
                        End If
                    Catch ex As Exception
                        process_parameter_sql_query = ""
                    End Try


                    Dim alarm_trigger_value_compare_type As Integer

                    ' 0 is used when the compare type is null or unreadable. The value is stored
                    ' as given, with no range check.
                    Try
                        If Not IsDBNull(row("alarm_trigger_compare_type")) Then
                            alarm_trigger_value_compare_type = row("alarm_trigger_compare_type")
                        Else
                            alarm_trigger_value_compare_type = 0
                        End If
                    Catch ex As Exception
                        alarm_trigger_value_compare_type = 0
                    End Try

                    Dim compare_trigger_record_link_1 As Integer

                    ' -1 means no linked record. Link fields elsewhere in this method are tested
                    ' against 1 or 0 before they are used.
                    Try
                        If Not IsDBNull(row("alarm_trigger_compare_process_record_link_1")) Then
                            compare_trigger_record_link_1 = row("alarm_trigger_compare_process_record_link_1")
                        Else
                            compare_trigger_record_link_1 = -1
                        End If
                    Catch ex As Exception
                        compare_trigger_record_link_1 = -1
                    End Try


                    Dim log_alarm As Boolean

                    ' This flag defaults to True, unlike most flags here. A null column or a
                    ' failed read leaves alarm logging on.
                    Try
                        If Not IsDBNull(row("log_alarm")) Then
                            log_alarm = row("log_alarm")
                        Else
                            log_alarm = True
                        End If
                    Catch ex As Exception
                        log_alarm = True
                    End Try

                    Dim set_process_value_on_change As Boolean

                    ' The flag, record link and raise/lower values below describe a write to
                    ' another process value. Their defaults are False, -1 and Nothing.
                    Try
                        If Not IsDBNull(row("alarm_set_process_value_on_change")) Then
                            set_process_value_on_change = row("alarm_set_process_value_on_change")
                        Else
                            set_process_value_on_change = False
                        End If
                    Catch ex As Exception
                        set_process_value_on_change = False
                    End Try

                    Dim set_process_value_record_link As Integer

                    Try
                        If Not IsDBNull(row("alarm_set_process_value_record_link")) Then
                            set_process_value_record_link = row("alarm_set_process_value_record_link")
                        Else
                            set_process_value_record_link = -1
                        End If
                    Catch ex As Exception
                        set_process_value_record_link = -1
                    End Try

                    Dim set_process_value_raise_value As String

                    Try
                        If Not IsDBNull(row("alarm_set_process_value_raise_value")) Then
                            ' Assigning to a String converts a numeric column to its text. A
                            ' failure leaves Nothing rather than "".
                            set_process_value_raise_value = row("alarm_set_process_value_raise_value")
                        Else
                            set_process_value_raise_value = Nothing
                        End If
                    Catch ex As Exception
                        set_process_value_raise_value = Nothing
                    End Try

                    Dim set_process_value_lower_value As String

                    Try
                        If Not IsDBNull(row("alarm_set_process_value_lower_value")) Then
                            set_process_value_lower_value = row("alarm_set_process_value_lower_value")
                        Else
                            set_process_value_lower_value = Nothing
                        End If
                    Catch ex As Exception
                        set_process_value_lower_value = Nothing
                    End Try


                    Dim data_source As String

                    ' A null or unreadable data_source falls back to a fixed literal name. The
                    ' connection string below falls back to "". Both are passed only to the sql
                    ' manager, and the connection string also goes to the status manager.
                    Try
                        If Not IsDBNull(row("data_source")) Then
                            data_source = row("data_source")
                        Else
                            data_source = "Fensavo"
                        End If
                    Catch ex As Exception
                        data_source = "Fensavo"
                    End Try

                    Dim data_connection_string As String

                    Try
                        If Not IsDBNull(row("connection_string")) Then
                            data_connection_string = row("connection_string")
                        Else
                            data_connection_string = ("")
                        End If
                    Catch ex As Exception
                        data_connection_string = ("")
                    End Try

                    Dim csv_value_field_number As Integer

                    ' -1 marks the csv value and timestamp field numbers as unset. The csv branch
                    ' subscribes only when both are 0 or greater.
                    Try
                        If Not IsDBNull(row("csv_value_field_number")) Then
                            csv_value_field_number = row("csv_value_field_number")
                        Else
                            csv_value_field_number = -1
                        End If
                    Catch ex As Exception
                        csv_value_field_number = -1
                    End Try

                    Dim csv_timestamp_field_number As Integer

                    Try
                        If Not IsDBNull(row("csv_time_stamp_field_number")) Then
                            csv_timestamp_field_number = row("csv_time_stamp_field_number")
                        Else
                            csv_timestamp_field_number = -1
                        End If
                    Catch ex As Exception
                        csv_timestamp_field_number = -1
                    End Try


                    Dim compare_process_value_1_record_link As Integer

                    ' The compare and arithmetic branches use the two record links below only when
                    ' both are 1 or more. The -1 default therefore disables them.
                    Try
                        If Not IsDBNull(row("compare_process_value_1_record_link")) Then
                            compare_process_value_1_record_link = row("compare_process_value_1_record_link")
                        Else
                            compare_process_value_1_record_link = -1
                        End If
                    Catch ex As Exception
                        compare_process_value_1_record_link = -1
                    End Try

                    Dim compare_process_value_2_record_link As Integer

                    Try
                        If Not IsDBNull(row("compare_process_value_2_record_link")) Then
                            compare_process_value_2_record_link = row("compare_process_value_2_record_link")
                        Else
                            compare_process_value_2_record_link = -1
                        End If
                    Catch ex As Exception
                        compare_process_value_2_record_link = -1
                    End Try

                    Dim arithmetic_process_value_1_record_link As Integer

                    Try
                        If Not IsDBNull(row("arithmetic_process_value_1_record_link")) Then
                            arithmetic_process_value_1_record_link = row("arithmetic_process_value_1_record_link")
                        Else
                            arithmetic_process_value_1_record_link = -1
                        End If
                    Catch ex As Exception
                        arithmetic_process_value_1_record_link = -1
                    End Try

                    Dim arithmetic_process_value_2_record_link As Integer

                    Try
                        If Not IsDBNull(row("arithmetic_process_value_2_record_link")) Then
                            arithmetic_process_value_2_record_link = row("arithmetic_process_value_2_record_link")
                        Else
                            arithmetic_process_value_2_record_link = -1
                        End If
                    Catch ex As Exception
                        arithmetic_process_value_2_record_link = -1
                    End Try


                    Dim compare_type As CompareSubscriptionManager.CompareType

                    ' Worked example: a stored 2 maps to GREATER, and 7 maps to INVALID. Text that
                    ' cannot be compared with an integer throws inside Select Case and also ends
                    ' as INVALID.
                    Try
                        If Not IsDBNull(row("compare_type")) Then
                            Select Case row("compare_type")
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

                    Dim arithmetic_type As ArithmeticSubscriptionManager.ArithmeticType

                    ' The mapping follows the same numbering: 0 is ADDITION, 1 SUBTRACTION, 2
                    ' MULTIPLICATION and 3 DIVISION. Anything else, null, or a failed comparison
                    ' gives INVALID.
                    Try
                        If Not IsDBNull(row("arithmetic_type")) Then
                            Select Case row("arithmetic_type")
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


                    ' Declared without a type, so the value is held as Object and keeps the
                    ' column's own type. It is Nothing when the column is null.
                    Dim compare_false_value

                    Try
                        If Not IsDBNull(row("compare_false_value")) Then
                            compare_false_value = row("compare_false_value")
                        Else
                            compare_false_value = Nothing
                        End If
                    Catch ex As Exception
                        compare_false_value = Nothing
                    End Try

                    Dim compare_true_value

                    Try
                        If Not IsDBNull(row("compare_true_value")) Then
                            compare_true_value = row("compare_true_value")
                        Else
                            compare_true_value = Nothing
                        End If
                    Catch ex As Exception
                        compare_true_value = Nothing
                    End Try

                    ' -1 marks no csv quality field. This value is not checked before it is handed
                    ' to the csv manager, so -1 is passed through as it is.
                    Dim csv_quality_field_number As Integer

                    Try
                        If Not IsDBNull(row("csv_quality_field_number")) Then
                            csv_quality_field_number = row("csv_quality_field_number")
                        Else
                            csv_quality_field_number = -1
                        End If
                    Catch ex As Exception
                        csv_quality_field_number = -1
                    End Try

                    Dim csv_scrap_quality_value As String

                    Try
                        If Not IsDBNull(row("csv_scrap_quality_value")) Then
                            csv_scrap_quality_value = row("csv_scrap_quality_value")
                        Else
                            csv_scrap_quality_value = ""
                        End If
                    Catch ex As Exception
                        csv_scrap_quality_value = ""
                    End Try

                    ' These udp settings are used only by the udp branch. The IP address defaults
                    ' to "", and the parse type defaults to "ascii".
                    Dim udp_ip_address As String

                    Try
                        If Not IsDBNull(row("udp_ip_address")) Then
                            udp_ip_address = row("udp_ip_address")
                        Else
                            udp_ip_address = ""
                        End If
                    Catch ex As Exception
                        udp_ip_address = ""
                    End Try

                    Dim udp_parse_type As String

                    Try
                        If Not IsDBNull(row("udp_parse_type")) Then
                            udp_parse_type = row("udp_parse_type")
                        Else
                            udp_parse_type = "ascii"
                        End If
                    Catch ex As Exception
                        udp_parse_type = "ascii"
                    End Try


                    ' A trust count of 1 is used when the column is null or unreadable.
                    Dim udp_trust_count As Integer

                    Try
                        If Not IsDBNull(row("udp_trust_count")) Then
                            udp_trust_count = row("udp_trust_count")
                        Else
                            udp_trust_count = 1
                        End If
                    Catch ex As Exception
                        udp_trust_count = 1
                    End Try


                    Dim subscription_type As Integer

                    ' 0 is the default. A value of 6 makes a newly registered parameter join
                    ' lstValue_on_change.
                    Try
                        If Not IsDBNull(row("subscription_type")) Then
                            subscription_type = row("subscription_type")
                        Else
                            subscription_type = 0
                        End If
                    Catch ex As Exception
                        subscription_type = 0
                    End Try

                    Dim scrap_type As Integer

                    Try
                        If Not IsDBNull(row("scrap_type")) Then
                            scrap_type = row("scrap_type")
                        Else
                            scrap_type = 0
                        End If
                    Catch ex As Exception
                        scrap_type = 0
                    End Try

                    Dim counter_min_change As Double

                    ' A missing minimum change becomes Double.MinValue and a missing maximum
                    ' becomes Double.MaxValue. The allowed counter change then has no bound on
                    ' either side.
                    Try
                        If Not IsDBNull(row("min_counter_change")) Then
                            counter_min_change = row("min_counter_change")
                        Else
                            counter_min_change = Double.MinValue
                        End If
                    Catch ex As Exception
                        counter_min_change = Double.MinValue
                    End Try

                    Dim counter_max_change As Double

                    Try
                        If Not IsDBNull(row("max_counter_change")) Then
                            counter_max_change = row("max_counter_change")
                        Else
                            counter_max_change = Double.MaxValue
                        End If
                    Catch ex As Exception
                        counter_max_change = Double.MaxValue
                    End Try

                    Dim is_heartbeat As Boolean

                    ' The heartbeat is off by default, and the timeout below falls back to 5 when
                    ' null or unreadable.
                    Try
                        If Not IsDBNull(row("is_heartbeat")) Then
                            is_heartbeat = row("is_heartbeat")
                        Else
                            is_heartbeat = False
                        End If
                    Catch ex As Exception
                        is_heartbeat = False
                    End Try

                    Dim heartbeat_time_out As Integer

                    Try
                        If Not IsDBNull(row("heartbeat_time_out")) Then
                            heartbeat_time_out = row("heartbeat_time_out")
                        Else
                            heartbeat_time_out = 5
                        End If
                    Catch ex As Exception
                        heartbeat_time_out = 5
                    End Try

                    Dim log_on_other_value_change As Boolean

                    ' Assigning Nothing gives False for this Boolean, and for the Integer record
                    ' link below it gives 0, not -1.
                    Try
                        If Not IsDBNull(row("log_on_other_value_change")) Then
                            log_on_other_value_change = row("log_on_other_value_change")
                        Else
                            log_on_other_value_change = Nothing
                        End If
                    Catch ex As Exception
                        log_on_other_value_change = Nothing
                    End Try

                    Dim log_on_other_value_record_link As Integer

                    Try
                        If Not IsDBNull(row("log_on_other_value_record_link")) Then
                            log_on_other_value_record_link = row("log_on_other_value_record_link")
                        Else
                            log_on_other_value_record_link = Nothing
                        End If
                    Catch ex As Exception
                        log_on_other_value_record_link = Nothing
                    End Try

                    Dim log_on_other_value_value As String

                    Try
                        If Not IsDBNull(row("log_on_other_value_value")) Then
                            log_on_other_value_value = row("log_on_other_value_value")
                        Else
                            log_on_other_value_value = Nothing
                        End If
                    Catch ex As Exception
                        log_on_other_value_value = Nothing
                    End Try

                    Dim machine_status_column As String

                    ' An empty machine_status_column keeps both the status branch and the
                    ' stop_reason branch from subscribing.
                    Try
                        If Not IsDBNull(row("machine_status_column")) Then
                            machine_status_column = row("machine_status_column")
                        Else
                            machine_status_column = ""
                        End If
                    Catch ex As Exception
                        machine_status_column = ""
                    End Try

                    Dim report_good_qty As Boolean

                    Try
                        If Not IsDBNull(row("report_good_qty")) Then
                            report_good_qty = row("report_good_qty")
                        Else
                            report_good_qty = False
                        End If
                    Catch ex As Exception
                        report_good_qty = False
                    End Try

                    Dim report_good_qty_link As Integer

                    ' -1 means no good-quantity link when the column is null or unreadable.
                    Try
                        If Not IsDBNull(row("report_good_qty_link")) Then
                            report_good_qty_link = row("report_good_qty_link")
                        Else
                            report_good_qty_link = -1
                        End If
                    Catch ex As Exception
                        report_good_qty_link = -1
                    End Try


                    Dim interval_process_value_link As Integer

                    ' The interval branch uses this link without checking it. A null column
                    ' therefore reaches the interval manager as -1.
                    Try
                        If Not IsDBNull(row("interval_process_value_link")) Then
                            interval_process_value_link = row("interval_process_value_link")
                        Else
                            interval_process_value_link = -1
                        End If
                    Catch ex As Exception
                        interval_process_value_link = -1
                    End Try


                    Dim start_value As String

                    ' The start value stays as text, and "" is used when it is absent.
                    Try
                        If Not IsDBNull(row("start_value")) Then
                            start_value = row("start_value")
                        Else
                            start_value = ""
                        End If
                    Catch ex As Exception
                        start_value = ""
                    End Try

                    Dim ignore_stop_reason_on_scrap As Boolean

                    Try
                        If Not IsDBNull(row("ignore_stop_reason_on_scrap")) Then
                            ignore_stop_reason_on_scrap = row("ignore_stop_reason_on_scrap")
                        Else
                            ignore_stop_reason_on_scrap = False
                        End If
                    Catch ex As Exception
                        ignore_stop_reason_on_scrap = False
                    End Try

                    Dim show_in_live_data As Boolean

                    Try
                        If Not IsDBNull(row("show_in_live_data")) Then
                            show_in_live_data = row("show_in_live_data")
                        Else
                            show_in_live_data = False
                        End If
                    Catch ex As Exception
                        show_in_live_data = False
                    End Try

                    ' The stop-reason settings read from here on default to False, Nothing, -1 or
                    ' "". They are passed to the ProcessParameter constructor without validation.
                    Dim set_stop_reason As Boolean
                    Try
                        If Not IsDBNull(row("set_stop_reason")) Then
                            set_stop_reason = row("set_stop_reason")
                        Else
                            set_stop_reason = False
                        End If
                    Catch ex As Exception
                        set_stop_reason = False
                    End Try


                    Dim stop_reason_trigger_value As String
                    Try
                        If Not IsDBNull(row("stop_reason_trigger_value")) Then
                            stop_reason_trigger_value = row("stop_reason_trigger_value")
                        Else
                            stop_reason_trigger_value = Nothing
                        End If
                    Catch ex As Exception
                        stop_reason_trigger_value = Nothing
                    End Try

                    Dim stop_reason_confirm_value As String
                    Try
                        If Not IsDBNull(row("stop_reason_confirm_value")) Then
                            stop_reason_confirm_value = row("stop_reason_confirm_value")
                        Else
                            stop_reason_confirm_value = Nothing
                        End If
                    Catch ex As Exception
                        stop_reason_confirm_value = Nothing
                    End Try

                    Dim stop_reason_stop_code_constant As String
                    Try
                        If Not IsDBNull(row("stop_reason_stop_code_constant")) Then
                            stop_reason_stop_code_constant = row("stop_reason_stop_code_constant")
                        Else
                            stop_reason_stop_code_constant = Nothing
                        End If
                    Catch ex As Exception
                        stop_reason_stop_code_constant = Nothing
                    End Try

                    Dim stop_reason_stop_code_record_link As Integer
                    Try
                        If Not IsDBNull(row("stop_reason_stop_code_record_link")) Then
                            stop_reason_stop_code_record_link = row("stop_reason_stop_code_record_link")
                        Else
                            stop_reason_stop_code_record_link = -1
                        End If
                    Catch ex As Exception
                        stop_reason_stop_code_record_link = -1
                    End Try

                    Dim stop_reason_use_process_value As Boolean
                    Try
                        If Not IsDBNull(row("stop_reason_use_process_value")) Then
                            stop_reason_use_process_value = row("stop_reason_use_process_value")
                        Else
                            stop_reason_use_process_value = False
                        End If
                    Catch ex As Exception
                        stop_reason_use_process_value = False
                    End Try

                    Dim adjust_with_delta_time As Boolean
                    Try
                        ' This flag is read here but used only by the interval manager at the end,
                        ' which receives it directly.
                        If Not IsDBNull(row("adjust_with_delta_time")) Then
                            adjust_with_delta_time = row("adjust_with_delta_time")
                        Else
                            adjust_with_delta_time = False
                        End If
                    Catch ex As Exception
                        adjust_with_delta_time = False
                    End Try

                    Dim opc_type As String
                    ' Only "write", in any letter case, skips every subscription at the end. The
                    ' "Read/Write" default, and any other text, still subscribes.
                    Try
                        If Not IsDBNull(row("opc_type")) Then
                            opc_type = row("opc_type")
                        Else
                            opc_type = "Read/Write"
                        End If
                    Catch ex As Exception
                        opc_type = "Read/Write"
                    End Try

                    Dim internal_activity_link As Integer

                    ' -1 marks no linked activity. The upper and lower activity texts below
                    ' default to "".
                    Try
                        If Not IsDBNull(row("internal_activity_link")) Then
                            internal_activity_link = row("internal_activity_link")
                        Else
                            internal_activity_link = -1
                        End If
                    Catch ex As Exception
                        internal_activity_link = -1
                    End Try

                    Dim upper_limit_create_activity As String
                    Try
                        If Not IsDBNull(row("upper_limit_create_activity")) Then
                            upper_limit_create_activity = row("upper_limit_create_activity")
                        Else
                            upper_limit_create_activity = ""
                        End If
                    Catch ex As Exception
                        upper_limit_create_activity = ""
                    End Try

                    Dim lower_limit_create_activity As String
                    Try
                        If Not IsDBNull(row("lower_limit_create_activity")) Then
                            lower_limit_create_activity = row("lower_limit_create_activity")
                        Else
                            lower_limit_create_activity = ""
                        End If
                    Catch ex As Exception
                        lower_limit_create_activity = ""
                    End Try

                    Dim use_stop_reason_interval_post_value As Boolean
                    Try
                        ' The column use_stop_reason_interval feeds the local
                        ' use_stop_reason_interval_post_value.
                        If Not IsDBNull(row("use_stop_reason_interval")) Then
                            use_stop_reason_interval_post_value = row("use_stop_reason_interval")
                        Else
                            use_stop_reason_interval_post_value = False
                        End If
                    Catch ex As Exception
                        use_stop_reason_interval_post_value = False
                    End Try

                    Dim stop_reason_upper_value As String
                    Try
                        If Not IsDBNull(row("stop_reason_upper_value")) Then
                            stop_reason_upper_value = row("stop_reason_upper_value")
                        Else
                            stop_reason_upper_value = ""
                        End If
                    Catch ex As Exception
                        stop_reason_upper_value = ""
                    End Try

                    Dim stop_reason_lower_value As String
                    Try
                        If Not IsDBNull(row("stop_reason_lower_value")) Then
                            stop_reason_lower_value = row("stop_reason_lower_value")
                        Else
                            stop_reason_lower_value = ""
                        End If
                    Catch ex As Exception
                        stop_reason_lower_value = ""
                    End Try

                    Dim stop_reason_stop_code_prefix As String
                    Try
                        If Not IsDBNull(row("stop_reason_stop_code_prefix")) Then
                            stop_reason_stop_code_prefix = row("stop_reason_stop_code_prefix")
                        Else
                            stop_reason_stop_code_prefix = ""
                        End If
                    Catch ex As Exception
                        stop_reason_stop_code_prefix = ""
                    End Try

                    ' The csv-reader branch needs both the working folder and the file format to
                    ' be non-empty.
                    Dim csv_reader_working_folder As String
                    Try
                        If Not IsDBNull(row("csv_reader_working_folder")) Then
                            csv_reader_working_folder = row("csv_reader_working_folder")
                        Else
                            csv_reader_working_folder = ""
                        End If
                    Catch ex As Exception
                        csv_reader_working_folder = ""
                    End Try

                    Dim csv_reader_file_format As String
                    Try
                        If Not IsDBNull(row("csv_reader_file_format")) Then
                            csv_reader_file_format = row("csv_reader_file_format")
                        Else
                            csv_reader_file_format = ""
                        End If
                    Catch ex As Exception
                        csv_reader_file_format = ""
                    End Try

                    ' The default -2 is the only value blocked by the csv-reader branch's ">= -1"
                    ' test. A stored -1 still subscribes.
                    Dim csv_reader_column_index As Integer
                    Try
                        If Not IsDBNull(row("csv_reader_column_index")) Then
                            csv_reader_column_index = row("csv_reader_column_index")
                        Else
                            csv_reader_column_index = -2
                        End If
                    Catch ex As Exception
                        csv_reader_column_index = -2
                    End Try

                    ' The new and old change values are kept as text, and each defaults to "".
                    Dim value_on_change_new_value As String
                    Try
                        If Not IsDBNull(row("value_on_change_new_value")) Then
                            value_on_change_new_value = row("value_on_change_new_value")
                        Else
                            value_on_change_new_value = ""
                        End If
                    Catch ex As Exception
                        value_on_change_new_value = ""
                    End Try

                    Dim value_on_change_old_value As String
                    Try
                        If Not IsDBNull(row("value_on_change_old_value")) Then
                            value_on_change_old_value = row("value_on_change_old_value")
                        Else
                            value_on_change_old_value = ""
                        End If
                    Catch ex As Exception
                        value_on_change_old_value = ""
                    End Try

                    ' The clone branch accepts only a link greater than 0. The -1 default counts
                    ' as an error there.
                    Dim cloned_process_value_record_link As Integer
                    Try
                        If Not IsDBNull(row("cloned_process_value_record_link")) Then
                            cloned_process_value_record_link = row("cloned_process_value_record_link")
                        Else
                            cloned_process_value_record_link = -1
                        End If
                    Catch ex As Exception
                        cloned_process_value_record_link = -1
                    End Try

                    ' The username and password go both to the ProcessParameter and to the OPC UA
                    ' manager. Each defaults to "".
                    Dim process_value_username As String
                    Try
                        If Not IsDBNull(row("process_value_username")) Then
                            process_value_username = row("process_value_username")
                        Else
                            process_value_username = ""
                        End If
                    Catch ex As Exception
                        process_value_username = ""
                    End Try

                    Dim process_value_password As String
                    Try
                        If Not IsDBNull(row("process_value_password")) Then
                            process_value_password = row("process_value_password")
                        Else
                            process_value_password = ""
                        End If
                    Catch ex As Exception
                        process_value_password = ""
                    End Try

                    ' -1 marks each file-row setting as absent when the column is null or
                    ' unreadable.
                    Dim file_row_start_position As Integer

                    Try
                        If Not IsDBNull(row("file_row_start_position")) Then
                            file_row_start_position = row("file_row_start_position")
                        Else
                            file_row_start_position = -1
                        End If
                    Catch ex As Exception
                        file_row_start_position = -1
                    End Try

                    Dim file_row_length As Integer

                    Try
                        If Not IsDBNull(row("file_row_length")) Then
                            file_row_length = row("file_row_length")
                        Else
                            file_row_length = -1
                        End If
                    Catch ex As Exception
                        file_row_length = -1
                    End Try

                    Dim file_row_file_link As Integer

                    Try
                        If Not IsDBNull(row("file_row_file_link")) Then
                            file_row_file_link = row("file_row_file_link")
                        Else
                            file_row_file_link = -1
                        End If
                    Catch ex As Exception
                        file_row_file_link = -1
                    End Try


                    Dim adjust_good_quantity_order As Boolean
                    Try
                        If Not IsDBNull(row("adjust_good_quantity_order")) Then
                            adjust_good_quantity_order = row("adjust_good_quantity_order")
                        Else
                            adjust_good_quantity_order = False
                        End If
                    Catch ex As Exception
                        adjust_good_quantity_order = False
                    End Try

                    ' The write-on-change flag, the store-previous flag and time_before_write
                    ' below are passed to dictMachines' AddInput. They are also passed to the
                    ' ProcessParameter constructor further down.
                    Dim write_machine_value_on_change As Boolean
                    Try
                        If Not IsDBNull(row("write_machine_value_on_change")) Then
                            write_machine_value_on_change = row("write_machine_value_on_change")
                        Else
                            write_machine_value_on_change = False
                        End If
                    Catch ex As Exception
                        write_machine_value_on_change = False
                    End Try

                    Dim store_previous_machine_value_before_change As Boolean
                    Try
                        If Not IsDBNull(row("store_previous_machine_value_before_change")) Then
                            store_previous_machine_value_before_change = row("store_previous_machine_value_before_change")
                        Else
                            store_previous_machine_value_before_change = False
                        End If
                    Catch ex As Exception
                        store_previous_machine_value_before_change = False
                    End Try

                    ' 5000 is the wait used when the column is null or unreadable.
                    Dim time_before_write As Integer
                    Try
                        If Not IsDBNull(row("time_before_write")) Then
                            time_before_write = row("time_before_write")
                        Else
                            time_before_write = 5000

                        End If
                    Catch ex As Exception
                        time_before_write = 5000
                    End Try

                    Dim continous_stop As Boolean
                    Try
                        If Not IsDBNull(row("continous_stop")) Then
                            continous_stop = row("continous_stop")
                        Else
                            ' CBool("") throws InvalidCastException, so a null column ends in the
                            ' Catch below. The result there is False.
                            continous_stop = CBool("")
                        End If
                    Catch ex As Exception
                        continous_stop = False
                    End Try

                    ' Inputs are added only when the machine is already in dictMachines and the
                    ' input number is 0 or more. A row with IO 3 and counter 4 adds two inputs,
                    ' both with the same write settings. This runs before the ProcessParameter is
                    ' built or replaced.
                    If dictMachines.ContainsKey(machine_id) Then
                        If collector_io_value >= 0 Then
                            dictMachines(machine_id).AddInput(collector_io_value, write_machine_value_on_change, time_before_write, store_previous_machine_value_before_change)

                        End If
                        If collector_counter_value >= 0 Then
                            dictMachines(machine_id).AddInput(collector_counter_value, write_machine_value_on_change, time_before_write, store_previous_machine_value_before_change)

                        End If

                    End If

                    Dim print_pallet_flag As Boolean
                    Try
                        If Not IsDBNull(row("print_pallet_flag")) Then
                            print_pallet_flag = row("print_pallet_flag")
                        Else
                            ' As with continous_stop, a null column reaches False through the
                            ' InvalidCastException that CBool("") raises.
                            print_pallet_flag = CBool("")
                        End If
                    Catch ex As Exception
                        print_pallet_flag = False
                    End Try


                    ' This single link serves both the cpk and the cp branches. A value below 1
                    ' counts as an error in either one.
                    Dim cpk_record_link As Integer
                    Try
                        If Not IsDBNull(row("cpk_record_link")) Then
                            cpk_record_link = row("cpk_record_link")
                        Else
                            cpk_record_link = -1
                        End If
                    Catch ex As Exception
                        cpk_record_link = -1
                    End Try

                    Dim send_to_websocket As Boolean
                    Try
                        If Not IsDBNull(row("send_to_websocket")) Then
                            send_to_websocket = row("send_to_websocket")
                        Else
                            send_to_websocket = False
                        End If
                    Catch ex As Exception
                        send_to_websocket = False
                    End Try

                    Dim minimum_scrap_amount As Double
                    Try
                        If Not IsDBNull(row("minimum_scrap_amount")) Then
                            minimum_scrap_amount = row("minimum_scrap_amount")
                        Else
                            minimum_scrap_amount = 0
                        End If
                    Catch ex As Exception
                        minimum_scrap_amount = 0
                    End Try

                    ' The column value_from_other_process_value_record_link feeds this
                    ' longer-named local.
                    Dim write_to_process_value_from_other_process_value_record_link As Integer
                    Try
                        If Not IsDBNull(row("value_from_other_process_value_record_link")) Then
                            write_to_process_value_from_other_process_value_record_link = row("value_from_other_process_value_record_link")
                        Else
                            write_to_process_value_from_other_process_value_record_link = -1
                        End If
                    Catch ex As Exception
                        write_to_process_value_from_other_process_value_record_link = -1
                    End Try

                    Dim write_to_process_value_after_scrap_record_link As Integer
                    Try
                        If Not IsDBNull(row("write_to_process_value_after_scrap_record_link")) Then
                            write_to_process_value_after_scrap_record_link = row("write_to_process_value_after_scrap_record_link")
                        Else
                            write_to_process_value_after_scrap_record_link = -1
                        End If
                    Catch ex As Exception
                        write_to_process_value_after_scrap_record_link = -1
                    End Try

                    Dim write_to_process_value_after_scrap_value As String
                    Try
                        If Not IsDBNull(row("write_to_process_value_after_scrap_value")) Then
                            write_to_process_value_after_scrap_value = row("write_to_process_value_after_scrap_value")
                        Else
                            write_to_process_value_after_scrap_value = ""
                        End If
                    Catch ex As Exception
                        write_to_process_value_after_scrap_value = ""
                    End Try


                    ' When company_id equals this literal, the override is 80. Every other company
                    ' gets Double.MaxValue.
                    Dim temporary_timer_interval_override As Double
                    If company_id = "5008" Then
                        temporary_timer_interval_override = 80
                    Else
                        temporary_timer_interval_override = Double.MaxValue
                    End If

                    Dim process_value_group_record_link As Integer

                    ' -1 marks no group link when the column is null or unreadable.
                    Try
                        If Not IsDBNull(row("process_value_group_record_link")) Then
                            process_value_group_record_link = row("process_value_group_record_link")
                        Else
                            process_value_group_record_link = -1
                        End If
                    Catch ex As Exception
                        process_value_group_record_link = -1
                    End Try

                    ' The scrap and good cycle flags both default to False.
                    Dim scrap_cycle As Boolean
                    Try
                        If Not IsDBNull(row("scrap_cycle")) Then
                            scrap_cycle = row("scrap_cycle")
                        Else
                            scrap_cycle = False
                        End If
                    Catch ex As Exception
                        scrap_cycle = False
                    End Try

                    Dim good_cycle As Boolean
                    Try
                        If Not IsDBNull(row("good_cycle")) Then
                            good_cycle = row("good_cycle")
                        Else
                            good_cycle = False
                        End If
                    Catch ex As Exception
                        good_cycle = False
                    End Try

                    Dim scrap_reason_for_trigger_setup As String
                    Try
                        If Not IsDBNull(row("scrap_reason_for_trigger_setup")) Then
                            scrap_reason_for_trigger_setup = row("scrap_reason_for_trigger_setup")
                        Else
                            scrap_reason_for_trigger_setup = "none"
                        End If
                    Catch ex As Exception
                        scrap_reason_for_trigger_setup = "none"
                    End Try


                    ' -1 marks each missing minimum or maximum time between changes.
                    Dim time_between_changes_minimum_value As Integer
                    Try
                        If Not IsDBNull(row("time_between_changes_minimum_value")) Then
                            time_between_changes_minimum_value = row("time_between_changes_minimum_value")
                        Else
                            time_between_changes_minimum_value = -1
                        End If
                    Catch ex As Exception
                        time_between_changes_minimum_value = -1
                    End Try

                    Dim time_between_changes_maximum_value As Integer
                    Try
                        If Not IsDBNull(row("time_between_changes_maximum_value")) Then
                            time_between_changes_maximum_value = row("time_between_changes_maximum_value")
                        Else
                            time_between_changes_maximum_value = -1
                        End If
                    Catch ex As Exception
                        time_between_changes_maximum_value = -1
                    End Try


                    ' The expression text is passed on unparsed, and "" is used when it is absent.
                    Dim subscription_expression As String
                    Try
                        If Not IsDBNull(row("subscription_expression")) Then
                            subscription_expression = row("subscription_expression")
                        Else
                            subscription_expression = ""
                        End If
                    Catch ex As Exception
                        subscription_expression = ""
                    End Try

                    ' The null check uses "use_as_cycle_time" but the read uses
                    ' "Use_as_cycle_time". DataRow falls back to a case-insensitive column match,
                    ' so both names resolve to the same column when it is unique.
                    Dim use_as_cycle_time As Boolean
                    Try
                        If Not IsDBNull(row("use_as_cycle_time")) Then
                            use_as_cycle_time = row("Use_as_cycle_time")
                        Else
                            use_as_cycle_time = False
                        End If
                    Catch ex As Exception
                        use_as_cycle_time = False
                    End Try

                    ' These two settings reach only the udp manager. A null port gives 0 and a
                    ' null pattern gives "".
                    Dim udp_port As Integer

                    Try
                        If Not IsDBNull(row("udp_port")) Then
                            udp_port = row("udp_port")
                        Else
                            udp_port = 0
                        End If
                    Catch ex As Exception
                        udp_port = 0
                    End Try

                    Dim udp_regex As String

                    Try
                        If Not IsDBNull(row("udp_regex")) Then
                            udp_regex = row("udp_regex")
                        Else
                            udp_regex = ""
                        End If
                    Catch ex As Exception
                        udp_regex = ""
                    End Try

                    ' A record that is already registered is rebuilt from the current row, but its
                    ' runtime state survives. For example, a parameter holding Last_value 42 and
                    ' Accumulative_value 1000 keeps both after a reload, while every configuration
                    ' field takes the new row's values.
                    If dictProcess_parameters.ContainsKey(record_no) Then

                        ' These three values are read before the replacement, because the
                        ' assignment below drops the old instance from the dictionary.
                        Dim item_last_value = dictProcess_parameters(record_no).Last_value
                        Dim item_last_counter_value As Double = dictProcess_parameters(record_no).Accumulative_value
                        Dim item_item = dictProcess_parameters(record_no).Item

                        ' The argument list must match the constructor's parameter order exactly,
                        ' and it is repeated word for word in the Add call below, so a constructor
                        ' change must update both. The IO activation bounds are passed as
                        ' culture-formatted text, so the Double.MinValue marker arrives as that
                        ' number's text.
                        dictProcess_parameters(record_no) = New ProcessParameter(record_no, machine_id, StrCompany_id, OPC_parameter_name, log_on_change, narrow_logging_interval, str_subscribe_field_name, str_subscribe_table_name, upper_field_name, lower_field_name, process_date_field, distance_recalc_factor, quality_field_name, numeric_id_field_name, opc_item_log_trigger_type, lower_limit_log_trigger_value, upper_limit_log_trigger_value, process_field_name_name, trigger_stop_reason_value, stop_reason_for_trigger, collector_io_value, collector_counter_value, machine_log_trigger, machine_log_trigger_lower, machine_log_trigger_upper, CStr(collector_io_activation_value), CStr(collector_io_activation_bound_value), divide_value_by, log_on_change_to_bad_quality, change_on_bad_quality, bad_quality_trigger, alarm_code_for_trigger, alarm_trigger_lower_on, alarm_trigger_upper_on, alarm_trigger_lower_off, alarm_trigger_upper_off, scrap_reason_for_trigger, scrap_trigger_lower, scrap_trigger_upper, custom_subscription_rate, min_time_between_alarm, larm_when_not_running, process_parameter_type, alarm_trigger_value_compare_type, compare_trigger_record_link_1, log_alarm, set_process_value_on_change, set_process_value_record_link, set_process_value_raise_value, set_process_value_lower_value, subscription_type, scrap_type, counter_min_change, counter_max_change, is_heartbeat, heartbeat_time_out, OPC_machine_name, OPC_machine_class, OPC_item, report_good_qty, report_good_qty_link, interval_process_value_link, start_value, ignore_stop_reason_on_scrap, show_in_live_data, set_stop_reason, stop_reason_trigger_value, stop_reason_confirm_value, stop_reason_stop_code_constant, stop_reason_stop_code_record_link, stop_reason_use_process_value, internal_activity_link, upper_limit_create_activity, lower_limit_create_activity, use_stop_reason_interval_post_value, stop_reason_upper_value, stop_reason_lower_value, stop_reason_stop_code_prefix, value_on_change_new_value, value_on_change_old_value, cloned_process_value_record_link, file_row_start_position, file_row_length, file_row_file_link, adjust_good_quantity_order, continous_stop, print_pallet_flag, minimum_scrap_amount, write_to_process_value_from_other_process_value_record_link, write_to_process_value_after_scrap_record_link, write_to_process_value_after_scrap_value, temporary_timer_interval_override, send_to_websocket, process_value_group_record_link, scrap_cycle, good_cycle, process_value_username, process_value_password, scrap_reason_for_trigger_setup, time_between_changes_minimum_value, time_between_changes_maximum_value, subscription_expression, use_as_cycle_time)

                        ' Copying the saved values back onto the new instance keeps a reload from
                        ' resetting Last_value, Accumulative_value and Item.
                        dictProcess_parameters(record_no).Last_value = item_last_value
                        dictProcess_parameters(record_no).Accumulative_value = item_last_counter_value
                        dictProcess_parameters(record_no).Item = item_item


                    Else

                        ' A record number seen for the first time is added as a new entry.
                        dictProcess_parameters.Add(record_no, New ProcessParameter(record_no, machine_id, StrCompany_id, OPC_parameter_name, log_on_change, narrow_logging_interval, str_subscribe_field_name, str_subscribe_table_name, upper_field_name, lower_field_name, process_date_field, distance_recalc_factor, quality_field_name, numeric_id_field_name, opc_item_log_trigger_type, lower_limit_log_trigger_value, upper_limit_log_trigger_value, process_field_name_name, trigger_stop_reason_value, stop_reason_for_trigger, collector_io_value, collector_counter_value, machine_log_trigger, machine_log_trigger_lower, machine_log_trigger_upper, CStr(collector_io_activation_value), CStr(collector_io_activation_bound_value), divide_value_by, log_on_change_to_bad_quality, change_on_bad_quality, bad_quality_trigger, alarm_code_for_trigger, alarm_trigger_lower_on, alarm_trigger_upper_on, alarm_trigger_lower_off, alarm_trigger_upper_off, scrap_reason_for_trigger, scrap_trigger_lower, scrap_trigger_upper, custom_subscription_rate, min_time_between_alarm, larm_when_not_running, process_parameter_type, alarm_trigger_value_compare_type, compare_trigger_record_link_1, log_alarm, set_process_value_on_change, set_process_value_record_link, set_process_value_raise_value, set_process_value_lower_value, subscription_type, scrap_type, counter_min_change, counter_max_change, is_heartbeat, heartbeat_time_out, OPC_machine_name, OPC_machine_class, OPC_item, report_good_qty, report_good_qty_link, interval_process_value_link, start_value, ignore_stop_reason_on_scrap, show_in_live_data, set_stop_reason, stop_reason_trigger_value, stop_reason_confirm_value, stop_reason_stop_code_constant, stop_reason_stop_code_record_link, stop_reason_use_process_value, internal_activity_link, upper_limit_create_activity, lower_limit_create_activity, use_stop_reason_interval_post_value, stop_reason_upper_value, stop_reason_lower_value, stop_reason_stop_code_prefix, value_on_change_new_value, value_on_change_old_value, cloned_process_value_record_link, file_row_start_position, file_row_length, file_row_file_link, adjust_good_quantity_order, continous_stop, print_pallet_flag, minimum_scrap_amount, write_to_process_value_from_other_process_value_record_link, write_to_process_value_after_scrap_record_link, write_to_process_value_after_scrap_value, temporary_timer_interval_override, send_to_websocket, process_value_group_record_link, scrap_cycle, good_cycle, process_value_username, process_value_password, scrap_reason_for_trigger_setup, time_between_changes_minimum_value, time_between_changes_maximum_value, subscription_expression, use_as_cycle_time))

                        ' Only newly added parameters join lstValue_on_change. Reloading an
                        ' existing record with type 6 does not add it to the list again.
                        If subscription_type = 6 Then
                            lstValue_on_change.Add(dictProcess_parameters(record_no))
                        End If

                    End If

                    ' The "write" check above means the ProcessParameter is still registered, but
                    ' no data source is started for it.
                    If Not opc_type.ToLower = "write" Then

                        'Check if item has denounced OPC data server
                        If process_parameter_type = "opc" AndAlso Not String.IsNullOrEmpty(OPC_machine_class) Then
                            'Get the server descriptor..
                            server_descriptor = get_server_descriptor(OPC_machine_name, OPC_machine_class)

                            ' When no descriptor is returned, the item is skipped silently, with
                            ' no log entry and no error count.
                            If Not server_descriptor Is Nothing Then
                                If Not String.IsNullOrEmpty(OPC_item) Then


                                    ' The requested data type is set on the descriptor before it
                                    ' is used. The group argument, the record map and the
                                    ' subscription therefore all see the same configured
                                    ' descriptor.
                                    OPC_item_descriptor = New DAItemDescriptor(OPC_item)
                                    set_requested_data_type(OPC_item_descriptor, requested_data_type)

                                    'Get the subscription rate..
                                    If custom_subscription_rate = -1 Then
                                        ' For example, custom_subscription_rate -1 takes
                                        ' intSubscription_rate, while a stored 250 gives a group
                                        ' with update rate 250. Any stored value of 10 or more is
                                        ' used as it is.
                                        OPC_group_parameters = New DAGroupParameters(intSubscription_rate)
                                    Else
                                        OPC_group_parameters = New DAGroupParameters(custom_subscription_rate)
                                    End If

                                    ' The item is added to the group arguments before
                                    ' EasyDA.SubscribeItem is called.
                                    add_item_to_group_argument(server_descriptor, OPC_item_descriptor, OPC_group_parameters)

                                    ' The map is keyed by descriptor and holds the record number.
                                    ' An equal descriptor already present is pointed at this
                                    ' record rather than added twice.
                                    If dictRecord_no_Item_descriptor_map.ContainsKey(OPC_item_descriptor) Then
                                        dictRecord_no_Item_descriptor_map(OPC_item_descriptor) = record_no
                                    Else
                                        dictRecord_no_Item_descriptor_map.Add(OPC_item_descriptor, record_no)
                                    End If

                                    subscription_counter = subscription_counter + 1

                                    ' The subscription is requested with a Nothing state object.
                                    ' Anything handling the change notifications for this item
                                    ' must therefore identify it from the descriptor, not from a
                                    ' state value.
                                    EasyDA.SubscribeItem(server_descriptor, OPC_item_descriptor, OPC_group_parameters, Nothing)

                                    ' A resubscribe-level log entry is written only after
                                    ' SubscribeItem has returned without throwing.
                                    add_to_logg_queue("opc_connector subscribed to item: " & OPC_item & " at machine_name: " & OPC_machine_name & " with parameter_name: " & OPC_parameter_name, modOpc_logg_level.LOGG_RESUBSCRIBE, Nothing, "")

                                End If

                            End If


                        End If

                        ' IIf evaluates both rates and returns Object, which becomes the manager's
                        ' rate. For example, custom -1 sends intSubscription_rate, and 500 sends
                        ' 500.
                        If process_parameter_type = "sql" AndAlso Not String.IsNullOrEmpty(process_parameter_sql_query) Then
                            sqlSubscriptionManager.SubscribeValue(record_no, IIf(custom_subscription_rate = -1, intSubscription_rate, custom_subscription_rate), process_parameter_sql_query, requested_data_type, data_source, data_connection_string)
                        End If

                        ' A status subscription needs a non-empty machine_status_column. It is
                        ' passed the row's connection string, and uses the machine id rather than
                        ' OPC data.
                        If process_parameter_type = "status" AndAlso Not String.IsNullOrEmpty(machine_status_column) Then
                            statusViewManager.SubscribeValue(record_no, machine_id, machine_status_column, requested_data_type, data_connection_string)
                        End If

                        ' Both the csv timestamp and value field numbers must be 0 or greater,
                        ' while the quality field number (-1 when absent) is passed as it is.
                        If process_parameter_type = "csv" AndAlso csv_timestamp_field_number >= 0 And csv_value_field_number >= 0 Then
                            csvSubscriptionManager.SubscribeValue(record_no, csv_value_field_number, csv_timestamp_field_number, csv_quality_field_number, csv_scrap_quality_value, requested_data_type)
                        End If

                        ' A csv-reader subscription needs a column index of -1 or more and a
                        ' non-empty folder and file format. When these fail, nothing is subscribed
                        ' and nothing is logged.
                        If process_parameter_type = "csv-reader" AndAlso csv_reader_column_index >= -1 AndAlso Not String.IsNullOrEmpty(csv_reader_working_folder) AndAlso Not String.IsNullOrEmpty(csv_reader_file_format) Then
                            csvReaderManager.SubscribeValue(record_no, csv_reader_column_index, csv_reader_working_folder, csv_reader_file_format)
                        End If

                        ' Both linked records must be 1 or greater. The compare type is not
                        ' checked, so an INVALID type is still subscribed.
                        If process_parameter_type = "compare" AndAlso compare_process_value_1_record_link >= 1 AndAlso compare_process_value_2_record_link >= 1 Then
                            compareSubscriptionManager.SubscribeValue(record_no, compare_process_value_1_record_link, compare_process_value_2_record_link, compare_type, compare_true_value, compare_false_value, requested_data_type)

                        End If

                        ' cpk and cp differ only in the SubscriptionType passed. A missing link
                        ' increments error_counter but writes nothing to the log.
                        If process_parameter_type = "cpk" Then
                            If cpk_record_link >= 1 Then
                                cpkSubscriptionManager.SubscribeValue(record_no, cpk_record_link, CPKSubscriptionManager.SubscriptionType.CPK)
                                subscription_counter = subscription_counter + 1
                            Else
                                error_counter = error_counter + 1
                            End If
                        End If

                        If process_parameter_type = "cp" Then
                            If cpk_record_link >= 1 Then
                                cpkSubscriptionManager.SubscribeValue(record_no, cpk_record_link, CPKSubscriptionManager.SubscriptionType.CP)
                                subscription_counter = subscription_counter + 1
                            Else
                                error_counter = error_counter + 1
                            End If
                        End If

                        ' The rate follows the usual rule: -1 uses intSubscription_rate, and
                        ' anything else uses the custom rate. An INVALID arithmetic type is still
                        ' subscribed.
                        If process_parameter_type = "arithmetic" AndAlso arithmetic_process_value_1_record_link >= 1 AndAlso arithmetic_process_value_2_record_link >= 1 Then
                            If custom_subscription_rate = -1 Then
                                arithmeticSubscriptionManager.SubscribeValue(record_no, arithmetic_process_value_1_record_link, arithmetic_process_value_2_record_link, arithmetic_type, requested_data_type, intSubscription_rate)
                            Else
                                arithmeticSubscriptionManager.SubscribeValue(record_no, arithmetic_process_value_1_record_link, arithmetic_process_value_2_record_link, arithmetic_type, requested_data_type, custom_subscription_rate)
                            End If
                            subscription_counter = subscription_counter + 1
                        End If

                        ' The udp manager is started on the first udp row that reaches this point.
                        ' Later rows find it already running and only add their subscription.
                        If process_parameter_type = "udp" Then
                            If Not udpSubscriptionManager.Started Then
                                udpSubscriptionManager.StartManager()
                            End If

                            ' The udp subscription always uses intSubscription_rate, so the row's
                            ' custom rate has no effect here.
                            udpSubscriptionManager.SubscribeValue(record_no, udp_ip_address, udp_parse_type, udp_trust_count, intSubscription_rate, requested_data_type, udp_port, udp_regex)

                        End If

                        ' The interval link is passed without a check, so -1 reaches the manager
                        ' when the column was null.
                        If process_parameter_type = "interval" Then
                            If custom_subscription_rate = -1 Then
                                intervalSubscriptionManager.SubscribeValue(interval_process_value_link, record_no, intSubscription_rate, adjust_with_delta_time)
                            Else
                                intervalSubscriptionManager.SubscribeValue(interval_process_value_link, record_no, custom_subscription_rate, adjust_with_delta_time)
                            End If

                        End If

                        If process_parameter_type = "opc-ua" Then

                            ' The OPC UA subscription uses intSubscription_rate regardless of
                            ' custom_subscription_rate. It receives OPC_machine_name, which may
                            ' already have been blanked by the host-name check.
                            opcUASubsctiptionManager.SubscribeValue(record_no, intSubscription_rate, OPC_machine_name, OPC_item, process_value_username, process_value_password)
                        End If

                        If process_parameter_type = "clone" Then
                            ' Only a positive link subscribes. A zero or -1 link increments
                            ' error_counter without a log entry.
                            If cloned_process_value_record_link > 0 Then
                                cloneValueSubscriptionManager.SubscribeValue(record_no, cloned_process_value_record_link)
                                subscription_counter = subscription_counter + 1
                            Else
                                error_counter = error_counter + 1
                            End If

                        End If

                        ' Like the status branch, a stop_reason subscription needs a non-empty
                        ' machine_status_column.
                        If process_parameter_type = "stop_reason" AndAlso Not String.IsNullOrEmpty(machine_status_column) Then
                            stopReasonSubscriptionManager.SubscribeValue(record_no, machine_id, machine_status_column, requested_data_type)
                        End If

                    End If

                Catch ex As Exception

                    ' Any failure in parsing, registration or subscription ends here for this row.
                    ' Entries already written to the shared dictionaries, and subscriptions
                    ' already made, are not undone.
                    error_counter = error_counter + 1

                    ' If the failure happened before the item, machine or parameter names were
                    ' read, they are still Nothing and appear empty in the message.
                    add_to_logg_queue("Exception one in opc_connector subscribe_single, message: " & ex.Message & ". " & "Using item: " & OPC_item & " at machine_name: " & OPC_machine_name & " with parameter_name: " & OPC_parameter_name, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")

                End Try

            End If
        Catch ex As Exception
            ' This handler catches anything that escapes the inner Catch, including an exception
            ' thrown while queuing the first log message.
            add_to_logg_queue("Exception two in opc_connector subscribe_single, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try



    End Sub

End Class
