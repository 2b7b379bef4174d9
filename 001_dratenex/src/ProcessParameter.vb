''' <summary>
''' Holds the configuration and latest reading of one monitored process value for one machine, and
''' turns that reading into database work. Callers assign readings through Item, which flags the
''' value as changed, passes good readings to the optional limit handler and keeps a count of
''' consecutive good readings. Other methods read that same vtqItem to build SQL: a live-value
''' update and a value-log insert, both of which can run immediately through the private
''' fensavo_execsql_ds, and alarm open/close, value-log and good-quantity statements returned as
''' SQL_Write objects for the caller to queue. raise_alarm is throttled by dtNext_alarm_allowed.
''' Limit checks report nothing until addLimitHandler has built a handler.
''' </summary>
Public Class ProcessParameter

    ''' <summary>
    ''' Spliced into every SQL statement built here and into ToString; the constructor also uses it
    ''' to pick the scrap-code record link.
    ''' </summary>
    Private strMachine_id As String
    Private strCompany_id As String
    Private strParameter_name As String
    ''' <summary>
    ''' Identity of this process value: Equals compares only this number, and it is written as
    ''' record_no or opc_item_record_link in the generated SQL.
    ''' </summary>
    Private intRecord_no As Integer
    ''' <summary>
    ''' Public, so assigning the field directly skips the Item setter: the changed flag, the limit
    ''' handler and Update_Counter then stay as they were.
    ''' </summary>
    Public vtqItem As ValueTimestampQuality
    ''' <summary>
    ''' Set to True by every Item assignment, including Nothing; cleared by update_process_value or
    ''' SetChanged. Exposed untyped through Changed.
    ''' </summary>
    Private bolValue_changed As Boolean
    ''' <summary>
    ''' Master switch for logg_value and get_logg_value_sql_write; when False both do nothing.
    ''' </summary>
    Private bolLogg_is_enabled As Boolean
    Private bolLogg_value As Boolean
    Private strLogg_intervall As String
    Private intCollector_counter_value As Integer
    Private intCollector_io_value As Integer
    Private dblDistance_factor As Double
    Private dblCurrent_speed As Double
    Private dtRecalculated_time_stamp As Date
    ''' <summary>
    ''' The seven logging names below must all be non-empty for create_logg_value_sql to produce
    ''' SQL; they are inserted as table and column identifiers without quoting.
    ''' </summary>
    Private strLogg_database As String
    Private strLogg_table As String
    Private strLogg_field_name_name As String
    Private strLogg_field_value_name As String
    Private strLogg_date_field As String
    Private strLogg_quality_field_name As String
    Private strLogg_numericid_field_name As String
    ''' <summary>
    ''' Compared case-insensitively with "on" in within_threshold; only "on" turns the numeric range
    ''' check on, and any other text lets every value through.
    ''' </summary>
    Private strOpc_item_logg_trigger As String
    ''' <summary>
    ''' Exclusive bounds for the trigger value: with lower 10 and upper 20, a trigger of 15 passes
    ''' but 10 and 20 do not.
    ''' </summary>
    Private dblOpc_item_logg_trigger_lower As Double
    Private dblOpc_item_logg_trigger_upper As Double
    Private strTrigger_stop_reason_value As String
    Private strStop_reason_for_trigger As String
    Private bolMachine_log_trigger As Boolean
    Private strMachine_log_trigger_upper As Double
    Private strMachine_log_trigger_lower As Double
    Private strCollector_io_high_from_value As String
    Private strCollector_io_high_to_value As String
    Private dblDivide_value_by As Double
    Private bolLog_on_change As Boolean
    Private bolChange_on_bad_quality As Boolean
    Private strBad_quality_value As String
    Private strAlarm_code_for_trigger As String
    Private strAlarm_trigger_lower_on As String
    Private strAlarm_trigger_upper_on As String
    Private strAlarm_trigger_lower_off As String
    Private strAlarm_trigger_upper_off As String
    Private strScrap_reason_for_trigger As String
    Private strScrap_trigger_lower As String
    Private strScrap_trigger_upper As String
    Private intCustom_subscription_rate As Integer
    Private bolLarm_when_not_running As Boolean
    ''' <summary>
    ''' Counts good-quality (192) assignments through Item in a row. Any other quality resets it to
    ''' 0, and assigning Nothing leaves it unchanged. Although the type is ULong, it wraps back to 1
    ''' once it reaches 2147483647.
    ''' </summary>
    Public Update_Counter As ULong

    Private bolContinous_stop As Boolean
    ''' <summary>
    ''' Built only by addLimitHandler and cleared by removeLimitHandler. While it is Nothing,
    ''' readings are not forwarded, isLimitsExceeded returns False and getExceededLimit returns
    ''' Nothing.
    ''' </summary>
    Private opcLimit_handler As OPC_Limit_Handler
    Private strProcess_field_name As String

    ' Alarm variables 
    Private intMin_time_between_alarm As Integer
    ''' <summary>
    ''' Nothing here is Date.MinValue, so the first raise_alarm always passes its time gate.
    ''' </summary>
    Private dtNext_alarm_allowed As Date = Nothing
    ''' <summary>
    ''' The constructor always assigns this field from its argument, so the initializer only applies
    ''' to code running before the constructor body.
    ''' </summary>
    Private strProcess_parameter_type As String = "opc"
    ''' <summary>
    ''' Also always replaced by the constructor argument; this class only stores and exposes the
    ''' compare type and never branches on it.
    ''' </summary>
    Private intAlarm_trigger_compare_type As Integer = COMPARE_TYPE_STANDARD
    Private intAlarm_trigger_compare_process_record_link_1 As Integer
    ''' <summary>
    ''' Decides whether raise_alarm inserts an alarm row. lower_alarm closes open rows regardless of
    ''' this flag.
    ''' </summary>
    Private bolLog_alarm As Boolean
    ''' <summary>
    ''' With a record link above 0, raise_alarm logs the raise value and lower_alarm logs the lower
    ''' value as a new process-value entry; an empty or Nothing value skips that insert.
    ''' </summary>
    Private bolAlarm_set_process_value_on_change As Boolean
    Private intAlarm_set_process_value_record_link As Integer
    Private strAlarm_set_process_value_raise_value As String
    Private strAlarm_set_process_value_lower_value As String

    ' Subscription type
    Private intSubscription_type As Integer

    ' Scrap type
    Private intScrap_type As Integer
    Public Const SCRAP_TYPE_EVENT As Integer = 0
    Public Const SCRAP_TYPE_ACTUAL_VALUE As Integer = 1

    ' Subscription type
    Public Const SUBSCRIPTION_TYPE_ACTUAL_VALUE As Integer = 0
    Public Const SUBSCRIPTION_TYPE_DIFF_POSITIVE_COUNTER As Integer = 1
    Public Const SUBSCRIPTION_TYPE_DIFF_ALL_COUNTER As Integer = 2
    Public Const SUBSCRIPTION_TYPE_ACCUMULATIVE_POSITIVE_COUNTER As Integer = 3
    Public Const SUBSCRIPTION_TYPE_HEX_STRING As Integer = 4
    Public Const SUBSCRIPTION_TYPE_COUNTER As Integer = 5
    Public Const SUBSCRIPTION_TYPE_VALUE_ON_CHANGE As Integer = 6
    Public Const SUBSCRIPTION_TYPE_HEX_DEC As Integer = 7
    Public Const SUBSCRIPTION_TYPE_TIME_BETWEEN_CHANGES As Integer = 8

    ' Alarm compare type
    Public Const COMPARE_TYPE_STANDARD As Integer = 0
    Public Const COMPARE_TYPE_EQUALS As Integer = 1
    Public Const COMPARE_TYPE_DIFFERENT As Integer = 2

    ''' <summary>
    ''' Read and written only by callers through Last_value; no method in this class touches it.
    ''' </summary>
    Private objLast_value As Object
    Private dblMin_counter_change As Double
    Private dblMax_counter_change As Double
    ''' <summary>
    ''' Like Last_value, kept only for callers through the Accumulative_value property.
    ''' </summary>
    Private dblAccumulative_value As Double

    ' Added 2007-01-29, heartbeat
    Private intHeartbeat_time_out As Integer
    Private bolIs_heartbeat As Boolean

    ' Opc address
    Private strOpc_machine_name As String
    Private strOpc_server_class As String
    Private strOpc_item_id As String

    ' Machine good qty link
    Private bolReport_good_qty As Boolean
    Private intReport_good_qty_link As Integer

    ' Interval process value link
    Private intInterval_process_value_link As Integer

    ' Process value start value
    Private strStart_value As String

    ' Ignore Stop reason on scrap
    Private bolIgnore_stop_reason_on_scrap As Boolean

    ' Show process values on live data screen
    Private bolShow_in_live_data As Boolean

    ' Set stop reason
    Private bolSet_stop_reason As Boolean
    Private strStop_reason_trigger_value As String
    Private strStop_reason_confirm_value As String
    Private strStop_reason_stop_code_constant As String
    Private intStop_reason_stop_code_record_link As Integer
    Private bolStop_reason_use_process_value As Boolean

    ' Internal activites
    Private intInternal_activity_link As Integer = -1

    ' Parameter create alrm activity
    Private strUpper_limit_create_activity As String
    Private strLower_limit_create_activity As String
    Private bolUse_stop_reason_interval As Boolean
    Private strStop_reason_upper_value As String
    Private strStop_reason_lower_value As String
    Private strStop_reason_stop_code_prefix As String

    ' Value on change
    Private strValue_on_change_new_value As String
    Private strValue_on_change_old_value As String

    ' Filereader
    Private intCloned_process_value_record_link As Integer

    ' Row start position
    Private intFile_row_start_position As Integer

    ' Row length
    Private intFile_row_length As Integer

    ' Row link
    Private intFile_row_link As Integer

    ' Adjust order good quantity 
    Private bolAdjust_good_quantity_order As Boolean = False

    Private bolPrint_pallet_flag_on_change As Boolean = False
    ''' <summary>
    ''' Not a constructor parameter, so it keeps "1" for every instance.
    ''' </summary>
    Private strPrint_pallet_flag_on_change_value As String = "1"
    Private bolSend_to_websocket As Boolean = False

    ' Group
    Private intProcess_value_group_record_link As Integer

    ' Scrap and good cycle
    Private bolScrap_cycle As Boolean = False
    Private bolGood_cycle As Boolean = False

    ' Process value subscription credentials
    Private strProcess_value_username As String
    ''' <summary>
    ''' Stored as passed to the constructor and returned unchanged by Process_value_password.
    ''' </summary>
    Private strProcess_value_password As String

    ' Scrap reason setup
    Private strScrap_reason_for_trigger_setup As String

    ' time between changes max value
    Private intTime_between_changes_minimum_value As Integer
    Private intTime_between_changes_maximum_value As Integer

    ' Subscription expression
    Private strSubscription_expression As String

    ' Use as cycle time
    Private bolUse_as_cycle_time As Boolean

    ' Minimum scrap amount alarm
    Private dblMinimum_scrap_amount As Double

    ' Maximum scrap amount forced alarm
    Private dblMaximum_scrap_amount As Double = Double.MaxValue

    ' Value from other process value
    Private intValue_from_other_process_value_record_link As Integer

    Private intWrite_to_process_value_after_scrap_record_link As Integer
    Private strWrite_to_process_value_after_scrap_value As String

    ' Scrap code from other process value
    Private intScrap_code_from_other_process_value_record_link As Integer = 2075

    Public FensavoTime As Date

    Public ReadOnly Property Use_as_cycle_time As Boolean
        Get
            Return bolUse_as_cycle_time
        End Get
    End Property

    Public ReadOnly Property Subscription_expression As String
        Get
            Return strSubscription_expression
        End Get
    End Property

    Public ReadOnly Property Time_between_changes_minimum_value As Integer
        Get
            Return intTime_between_changes_minimum_value
        End Get
    End Property

    Public ReadOnly Property Time_between_changes_maximum_value As Integer
        Get
            Return intTime_between_changes_maximum_value
        End Get
    End Property

    Public ReadOnly Property Process_value_username As String
        Get
            Return strProcess_value_username
        End Get
    End Property

    Public ReadOnly Property Process_value_password As String
        Get
            Return strProcess_value_password
        End Get
    End Property

    Public ReadOnly Property Scrap_cycle As Boolean
        Get
            Return bolScrap_cycle
        End Get
    End Property

    Public ReadOnly Property Good_Cycle As Boolean
        Get
            Return bolGood_cycle
        End Get
    End Property

    Public ReadOnly Property Process_value_group_record_link As Integer
        Get
            Return intProcess_value_group_record_link
        End Get
    End Property

    Public ReadOnly Property Send_to_websocket As Boolean
        Get
            Return bolSend_to_websocket
        End Get
    End Property

    Public ReadOnly Property Scrap_code_from_other_process_value_record_link As Integer
        Get
            Return intScrap_code_from_other_process_value_record_link
        End Get
    End Property

    Public ReadOnly Property Maximum_scrap_amount As Double
        Get
            Return dblMaximum_scrap_amount
        End Get
    End Property

    Public ReadOnly Property Print_pallet_flag_on_change As Boolean
        Get
            Return bolPrint_pallet_flag_on_change
        End Get
    End Property

    Public ReadOnly Property Print_pallet_flag_on_change_value As String
        Get
            Return strPrint_pallet_flag_on_change_value
        End Get
    End Property

    Public ReadOnly Property Contionusly_set_stop As Boolean
        Get
            Return bolContinous_stop
        End Get
    End Property

    Public ReadOnly Property Adjust_good_quantity_order As Boolean
        Get
            Return bolAdjust_good_quantity_order
        End Get
    End Property

    Public ReadOnly Property File_row_start_position As Integer
        Get
            Return intFile_row_start_position
        End Get
    End Property

    Public ReadOnly Property File_row_length As Integer
        Get
            Return intFile_row_length
        End Get
    End Property

    Public ReadOnly Property File_row_link As Integer
        Get
            Return intFile_row_link
        End Get
    End Property

    Public ReadOnly Property Cloned_process_value_record_link As Integer
        Get
            Return intCloned_process_value_record_link
        End Get
    End Property

    Public ReadOnly Property Value_on_change_new_value As String
        Get
            Return strValue_on_change_new_value
        End Get
    End Property

    Public ReadOnly Property Value_on_change_old_value As String
        Get
            Return strValue_on_change_old_value
        End Get
    End Property

    Public ReadOnly Property Stop_reason_stop_code_prefix As String
        Get
            Return strStop_reason_stop_code_prefix
        End Get
    End Property

    Public ReadOnly Property Stop_reason_lower_value As String
        Get
            Return strStop_reason_lower_value
        End Get
    End Property

    Public ReadOnly Property Stop_reason_upper_value As String
        Get
            Return strStop_reason_upper_value
        End Get
    End Property

    Public ReadOnly Property Use_stop_reason_interval As Boolean
        Get
            Return bolUse_stop_reason_interval
        End Get
    End Property

    Public ReadOnly Property Upper_limit_create_activity As String
        Get
            Return strUpper_limit_create_activity
        End Get
    End Property

    Public ReadOnly Property Lower_limit_create_activity As String
        Get
            Return strLower_limit_create_activity
        End Get
    End Property

    Public ReadOnly Property Internal_activity_link As Integer
        Get
            Return intInternal_activity_link
        End Get
    End Property

    Public ReadOnly Property Stop_reason_use_process_value As Boolean
        Get
            Return bolStop_reason_use_process_value
        End Get
    End Property

    Public ReadOnly Property Stop_reason_stop_code_record_link As Integer
        Get
            Return intStop_reason_stop_code_record_link
        End Get
    End Property

    Public ReadOnly Property Stop_reason_stop_code_constant As String
        Get
            Return strStop_reason_stop_code_constant
        End Get
    End Property

    Public ReadOnly Property Stop_reason_confirm_value As String
        Get
            Return strStop_reason_confirm_value
        End Get
    End Property

    Public ReadOnly Property Stop_reason_trigger_value As String
        Get
            Return strStop_reason_trigger_value
        End Get
    End Property

    Public ReadOnly Property Set_stop_reason As Boolean
        Get
            Return bolSet_stop_reason
        End Get
    End Property

    Public ReadOnly Property Show_in_live_data As Boolean
        Get
            Return bolShow_in_live_data
        End Get
    End Property

    Public ReadOnly Property Ignore_stop_reason_on_scrap As Boolean
        Get
            Return bolIgnore_stop_reason_on_scrap
        End Get
    End Property

    Public ReadOnly Property Start_value As String
        Get
            Return strStart_value
        End Get
    End Property

    Public ReadOnly Property Interval_process_value_link As Integer
        Get
            Return intInterval_process_value_link
        End Get
    End Property

    Public ReadOnly Property Report_good_qty_link As Integer
        Get
            Return intReport_good_qty_link
        End Get
    End Property

    Public ReadOnly Property Report_good_qty As Boolean
        Get
            Return bolReport_good_qty
        End Get
    End Property

    ' Added 2007-01-29, heartbeat
    Public ReadOnly Property Heartbeat_time_out As Integer
        Get
            ' Clamps the stored time-out so callers never get less than 1: a configured 0 or -5
            ' becomes 1, and 30 stays 30.
            Return Math.Max(intHeartbeat_time_out, 1)
        End Get
    End Property

    Public ReadOnly Property Is_heartbeat As Boolean
        Get
            Return bolIs_heartbeat
        End Get
    End Property

    Public Property Accumulative_value As Double
        Get
            Return dblAccumulative_value
        End Get
        Set(value As Double)
            dblAccumulative_value = value
        End Set
    End Property

    Public ReadOnly Property Min_counter_change As Double
        Get
            Return dblMin_counter_change
        End Get
    End Property

    Public ReadOnly Property Max_counter_change As Double
        Get
            Return dblMax_counter_change
        End Get
    End Property

    ''' <summary>
    ''' Declared As Object, so callers receive a boxed Integer and must convert it before comparing
    ''' with the SCRAP_TYPE_ constants.
    ''' </summary>
    Public ReadOnly Property Scrap_type As Object
        Get
            Return intScrap_type
        End Get
    End Property

    Public ReadOnly Property Subscription_type As Integer
        Get
            Return intSubscription_type
        End Get
    End Property

    ''' <summary>
    ''' Plain storage slot for callers; assigning it has no side effects here.
    ''' </summary>
    Public Property Last_value As Object
        Get
            Return objLast_value
        End Get
        Set(value As Object)
            objLast_value = value
        End Set
    End Property

    Public ReadOnly Property Alarm_set_process_value_lower_value As String
        Get
            Return strAlarm_set_process_value_lower_value
        End Get
    End Property

    Public ReadOnly Property Alarm_set_process_value_raise_value As String
        Get
            Return strAlarm_set_process_value_raise_value
        End Get
    End Property

    Public ReadOnly Property Alarm_set_process_value_record_link As Integer
        Get
            Return intAlarm_set_process_value_record_link
        End Get
    End Property

    Public ReadOnly Property Log_alarm As Boolean
        Get
            Return bolLog_alarm
        End Get
    End Property

    Public ReadOnly Property Alarm_set_process_value_on_change As Boolean
        Get
            Return bolAlarm_set_process_value_on_change
        End Get
    End Property


    Public ReadOnly Property Alarm_trigger_compare_type As Integer
        Get
            Return intAlarm_trigger_compare_type
        End Get
    End Property


    Public ReadOnly Property Alarm_trigger_compare_process_record_link_1 As Integer
        Get
            Return intAlarm_trigger_compare_process_record_link_1
        End Get
    End Property

    Public ReadOnly Property Process_parameter_type As String
        Get
            Return strProcess_parameter_type
        End Get
    End Property

    Public ReadOnly Property Larm_when_not_running As Boolean
        Get
            Return bolLarm_when_not_running
        End Get
    End Property

    Public ReadOnly Property Min_time_between_alarm As Integer
        Get
            Return intMin_time_between_alarm
        End Get
    End Property

    ''' <summary>
    ''' Writable, so callers can push the throttle window forward or clear it; raise_alarm compares
    ''' Now against this value.
    ''' </summary>
    Public Property Next_alarm_allowed As Date
        Get
            Return dtNext_alarm_allowed
        End Get
        Set(value As Date)
            dtNext_alarm_allowed = value
        End Set
    End Property

    Public ReadOnly Property Custom_subscription_rate As Integer
        Get
            Return intCustom_subscription_rate
        End Get
    End Property

    Public ReadOnly Property Limit_Handler As OPC_Limit_Handler
        Get
            Return opcLimit_handler
        End Get
    End Property

    Public ReadOnly Property Record_no As Integer
        Get
            Return intRecord_no
        End Get
    End Property

    Public ReadOnly Property Scrap_reason_for_trigger As String
        Get
            Return strScrap_reason_for_trigger
        End Get
    End Property

    Public ReadOnly Property Scrap_reason_for_trigger_setup As String
        Get
            Return strScrap_reason_for_trigger_setup
        End Get
    End Property

    Public ReadOnly Property Scrap_trigger_lower As String
        Get
            Return strScrap_trigger_lower
        End Get
    End Property

    Public ReadOnly Property Parameter_name As String
        Get
            Return strParameter_name
        End Get
    End Property

    Public ReadOnly Property Scrap_trigger_upper As String
        Get
            Return strScrap_trigger_upper
        End Get
    End Property

    Public ReadOnly Property Collector_io_high_from_value As String
        Get
            Return strCollector_io_high_from_value
        End Get
    End Property

    Public ReadOnly Property Collector_io_high_to_value As String
        Get
            Return strCollector_io_high_to_value
        End Get
    End Property

    Public ReadOnly Property Divide_value_by As Double
        Get
            Return dblDivide_value_by
        End Get
    End Property

    Public ReadOnly Property Machine_log_trigger As Boolean
        Get
            Return bolMachine_log_trigger
        End Get
    End Property

    Public ReadOnly Property Machine_log_trigger_upper As Double
        Get
            Return strMachine_log_trigger_upper
        End Get
    End Property

    Public ReadOnly Property Log_on_change As Boolean
        Get
            Return bolLog_on_change
        End Get
    End Property

    Public ReadOnly Property Machine_log_trigger_lower As Double
        Get
            Return strMachine_log_trigger_lower
        End Get
    End Property

    Public ReadOnly Property Stop_reason_for_trigger As String
        Get
            Return strStop_reason_for_trigger
        End Get
    End Property

    Public ReadOnly Property Trigger_stop_reason_value As String
        Get
            Return strTrigger_stop_reason_value
        End Get
    End Property

    Public ReadOnly Property Machine_id As String
        Get
            Return strMachine_id
        End Get
    End Property

    Public ReadOnly Property OPC_Trigger As String
        Get
            Return strOpc_item_logg_trigger
        End Get
    End Property

    ''' <summary>
    ''' No As clause, so it returns the interval string typed as Object.
    ''' </summary>
    Public ReadOnly Property Logg_Intervall
        Get
            Return strLogg_intervall
        End Get
    End Property

    ''' <summary>
    ''' Typed as Object for the same reason; it reflects bolValue_changed.
    ''' </summary>
    Public ReadOnly Property Changed
        Get
            Return bolValue_changed
        End Get
    End Property

    Public ReadOnly Property Opc_machine_name As String
        Get
            Return strOpc_machine_name
        End Get
    End Property

    Public ReadOnly Property Opc_server_class As String
        Get
            Return strOpc_server_class
        End Get
    End Property

    Public ReadOnly Property Opc_item As String
        Get
            Return strOpc_item_id
        End Get
    End Property

    ''' <summary>
    ''' Entry point for new readings. Beyond storing the item, the setter marks the value changed,
    ''' feeds good readings to the limit handler and maintains Update_Counter.
    ''' </summary>
    Public Property Item As ValueTimestampQuality
        Get
            Return vtqItem
        End Get
        Set(value As ValueTimestampQuality)
            vtqItem = value
            ' Set before any check, so even assigning Nothing or a bad-quality item marks the
            ' value as changed.
            bolValue_changed = True

            ' Update opc limit handler
            If Not vtqItem Is Nothing Then
                If Not opcLimit_handler Is Nothing Then
                    ' Only quality 192 readings reach the limit handler. CDbl throws out of the
                    ' setter on a non-numeric value, and Update_Counter is then not updated.
                    If vtqItem.Quality = 192 Then
                        opcLimit_handler.addValue(CDbl(vtqItem.Value))
                    End If
                End If
            End If

            ' Update timstamp handler
            If Not vtqItem Is Nothing Then
                If vtqItem.Quality = 192 Then

                    ' Example: at 5 a good reading makes it 6; at 2147483647 the next good reading
                    ' makes it 1 rather than growing further.
                    If Update_Counter < 2147483647 Then
                        Update_Counter += 1
                    Else
                        Update_Counter = 1
                    End If
                Else
                    ' Any non-192 quality breaks the run, so the counter shows how many good
                    ' readings have arrived since the last bad one.
                    Update_Counter = 0
                End If
            End If

        End Set
    End Property

    Public ReadOnly Property Change_on_bad_quality As Boolean
        Get
            Return bolChange_on_bad_quality
        End Get
    End Property

    Public ReadOnly Property Bad_quality_value As String
        Get
            Return strBad_quality_value
        End Get
    End Property

    Public ReadOnly Property Collector_counter_value As Integer
        Get
            Return intCollector_counter_value
        End Get
    End Property

    Public ReadOnly Property Collector_io_value As Integer
        Get
            Return intCollector_io_value
        End Get
    End Property

    Public ReadOnly Property Alarm_code_for_trigger As String
        Get
            Return strAlarm_code_for_trigger
        End Get
    End Property

    Public ReadOnly Property Alarm_trigger_lower_on As String
        Get
            Return strAlarm_trigger_lower_on
        End Get
    End Property

    Public ReadOnly Property Alarm_trigger_upper_on As String
        Get
            Return strAlarm_trigger_upper_on
        End Get
    End Property

    Public ReadOnly Property Alarm_trigger_lower_off As String
        Get
            Return strAlarm_trigger_lower_off
        End Get
    End Property

    Public ReadOnly Property Alarm_trigger_upper_off As String
        Get
            Return strAlarm_trigger_upper_off
        End Get
    End Property

    Public ReadOnly Property Minimum_scrap_amount As Double
        Get
            Return dblMinimum_scrap_amount
        End Get
    End Property

    Public ReadOnly Property Value_from_other_process_value_record_link As Integer
        Get
            Return intValue_from_other_process_value_record_link
        End Get
    End Property

    Public ReadOnly Property Write_to_process_value_after_scrap_record_link As Integer
        Get
            Return intWrite_to_process_value_after_scrap_record_link
        End Get
    End Property

    Public ReadOnly Property Write_to_process_value_after_scrap_value As String
        Get
            Return strWrite_to_process_value_after_scrap_value
        End Get
    End Property


    ''' <summary>
    ''' Copies each argument into its field, with no validation or conversion. The scrap-code link
    ''' is the exception: it is chosen from the machine id rather than passed in. The limit handler
    ''' is not created here; addLimitHandler must be called separately.
    ''' </summary>
    Public Sub New(intRecord_no As Integer, strMachine_id As String, strCompany_id As String, strParameter_name As String, bolLogg_Enabled As Boolean, strLogg_intervall As String, strLogg_database As String, strLogg_table As String, strLogg_field_name_name As String, strLogg_field_value_name As String, strLogg_date_field As String, dblDistance_factor As Double, strLogg_quality_field_name As String, strLogg_numericid_field_name As String, strOpc_item_logg_trigger As String, dblOpc_item_logg_trigger_lower As Double, dblOpc_item_logg_trigger_upper As Double, strProcess_field_name As String, strTrigger_stop_reason_value As String, strStop_reason_for_trigger As String, intCollector_io_value As Integer, intCollector_counter_value As Integer, bolMachine_log_trigger As Boolean, strMachine_log_trigger_lower As Double, strMachine_log_trigger_upper As Double, strCollector_io_high_from_value As String, strCollector_io_high_to_value As String, dblDivide_value_by As Double, bolLog_on_change As Boolean, bolChange_on_bad_quality As Boolean, strBad_quality_value As String, strAlarm_code_for_trigger As String, strAlarm_trigger_lower_on As String, strAlarm_trigger_upper_on As String, strAlarm_trigger_lower_off As String, strAlarm_trigger_upper_off As String, strScrap_reason_for_trigger As String, strScrap_trigger_lower As String, strScrap_trigger_upper As String, intCustom_subscription_rate As Integer, intMin_time_between_alarm As Integer, bolLarm_when_not_running As Boolean, strProcess_parameter_type As String, intAlarm_trigger_compare_type As Integer, intAlarm_trigger_compare_process_record_link_1 As Integer, bolLog_alarm As Boolean, bolAlarm_set_process_value_on_change As Boolean, intAlarm_set_process_value_record_link As Integer, strAlarm_set_process_value_raise_value As String, strAlarm_set_process_value_lower_value As String, intSubscription_type As Integer, intScrap_type As Integer, dblMin_counter_change As Double, dblMax_counter_change As Double, bolIs_heartbeat As Boolean, intHeartbeat_time_out As Integer, strOpc_machine_name As String, strOpc_server_class As String, strOpc_item_id As String, bolReport_good_qty As Boolean, intReport_good_qty_link As Integer, intInterval_process_value_link As Integer, strStart_value As String, bolIgnore_stop_reason_on_scrap As Boolean, bolShow_in_live_data As Boolean, bolSet_stop_reason As Boolean, strStop_reason_trigger_value As String, strStop_reason_confirm_value As String, strStop_reason_stop_code_constant As String, intStop_reason_stop_code_record_link As Integer, bolStop_reason_use_process_value As Boolean, intInternal_activity_link As Integer, strUpper_limit_create_activity As String, strLower_limit_create_activity As String, bolUse_stop_reason_interval As Boolean, strStop_reason_upper_value As String, strStop_reason_lower_value As String, strStop_reason_stop_code_prefix As String, strValue_on_change_new_value As String, strValue_on_change_old_value As String, intCloned_process_value_record_link As Integer, intFile_row_start_position As Integer, intFile_row_length As Integer, intFile_row_link As Integer, bolAdjust_good_quantity_order As Boolean, bolContinous_stop As Boolean, bolPrint_pallet_flag_on_change As Boolean, dblMinimum_scrap_amount As Double, intValue_from_other_process_value_record_link As Integer, intWrite_to_process_value_after_scrap_record_link As Integer, strWrite_to_process_value_after_scrap_value As String, dblMaximum_scrap_amount As Double, bolSend_to_websocket As Boolean, intProcess_value_group_record_link As Integer, bolScrap_cycle As Boolean, bolGood_cycle As Boolean, strProcess_value_username As String, strProcess_value_password As String, strScrap_reason_for_trigger_setup As String, intTime_between_changes_minimum_value As Integer, intTime_between_changes_maximum_value As Integer, strSubscription_expression As String, bolUse_as_cycle_time As Boolean)

        Me.intRecord_no = intRecord_no
        Me.strMachine_id = strMachine_id
        Me.strCompany_id = strCompany_id
        bolLogg_is_enabled = bolLogg_Enabled
        Me.strLogg_intervall = strLogg_intervall
        Me.strLogg_database = strLogg_database
        Me.strParameter_name = strParameter_name
        Me.strLogg_table = strLogg_table
        Me.strLogg_date_field = strLogg_date_field
        Me.strLogg_field_name_name = strLogg_field_name_name
        Me.strLogg_field_value_name = strLogg_field_value_name
        Me.dblDistance_factor = dblDistance_factor
        Me.strLogg_quality_field_name = strLogg_quality_field_name
        Me.strLogg_numericid_field_name = strLogg_numericid_field_name
        Me.strOpc_item_logg_trigger = strOpc_item_logg_trigger
        Me.dblOpc_item_logg_trigger_lower = dblOpc_item_logg_trigger_lower
        Me.dblOpc_item_logg_trigger_upper = dblOpc_item_logg_trigger_upper
        Me.strProcess_field_name = strProcess_field_name
        Me.strTrigger_stop_reason_value = strTrigger_stop_reason_value
        Me.strStop_reason_for_trigger = strStop_reason_for_trigger
        Me.intCollector_counter_value = intCollector_counter_value
        Me.intCollector_io_value = intCollector_io_value
        Me.bolMachine_log_trigger = bolMachine_log_trigger
        Me.strMachine_log_trigger_lower = strMachine_log_trigger_lower
        Me.strMachine_log_trigger_upper = strMachine_log_trigger_upper
        Me.strCollector_io_high_from_value = strCollector_io_high_from_value
        Me.strCollector_io_high_to_value = strCollector_io_high_to_value
        Me.dblDivide_value_by = dblDivide_value_by
        Me.bolLog_on_change = bolLog_on_change
        Me.bolChange_on_bad_quality = bolChange_on_bad_quality
        Me.strBad_quality_value = strBad_quality_value
        Me.strAlarm_code_for_trigger = strAlarm_code_for_trigger
        Me.strAlarm_trigger_lower_off = strAlarm_trigger_lower_off
        Me.strAlarm_trigger_lower_on = strAlarm_trigger_lower_on
        Me.strAlarm_trigger_upper_off = strAlarm_trigger_upper_off
        Me.strAlarm_trigger_upper_on = strAlarm_trigger_upper_on
        Me.strScrap_reason_for_trigger = strScrap_reason_for_trigger
        Me.strScrap_trigger_lower = strScrap_trigger_lower
        Me.strScrap_trigger_upper = strScrap_trigger_upper
        Me.intCustom_subscription_rate = intCustom_subscription_rate

        ' Alarm variables
        Me.intMin_time_between_alarm = intMin_time_between_alarm
        Me.bolLarm_when_not_running = bolLarm_when_not_running
        Me.strProcess_parameter_type = strProcess_parameter_type
        Me.intAlarm_trigger_compare_process_record_link_1 = intAlarm_trigger_compare_process_record_link_1
        Me.intAlarm_trigger_compare_type = intAlarm_trigger_compare_type
        Me.bolLog_alarm = bolLog_alarm
        Me.bolAlarm_set_process_value_on_change = bolAlarm_set_process_value_on_change
        Me.intAlarm_set_process_value_record_link = intAlarm_set_process_value_record_link
        Me.strAlarm_set_process_value_lower_value = strAlarm_set_process_value_lower_value
        Me.strAlarm_set_process_value_raise_value = strAlarm_set_process_value_raise_value

        ' Subscription type
        Me.intSubscription_type = intSubscription_type

        ' Scrap type
        Me.intScrap_type = intScrap_type
        Me.dblMin_counter_change = dblMin_counter_change
        Me.dblMax_counter_change = dblMax_counter_change

        ' Added 2007-01-29, heartbeat
        Me.bolIs_heartbeat = bolIs_heartbeat
        Me.intHeartbeat_time_out = intHeartbeat_time_out

        ' Opc address
        Me.strOpc_server_class = strOpc_server_class
        Me.strOpc_item_id = strOpc_item_id
        Me.strOpc_machine_name = strOpc_machine_name

        ' Machine good qty link
        Me.bolReport_good_qty = bolReport_good_qty
        Me.intReport_good_qty_link = intReport_good_qty_link

        ' Interval process value link
        Me.intInterval_process_value_link = intInterval_process_value_link

        ' Start value
        Me.strStart_value = strStart_value

        ' Ignore Stop reason on scrap
        Me.bolIgnore_stop_reason_on_scrap = bolIgnore_stop_reason_on_scrap

        ' Show process values on live data screen
        Me.bolShow_in_live_data = bolShow_in_live_data

        ' Set stop reason
        Me.bolSet_stop_reason = bolSet_stop_reason
        Me.strStop_reason_trigger_value = strStop_reason_trigger_value
        Me.strStop_reason_confirm_value = strStop_reason_confirm_value
        Me.strStop_reason_stop_code_constant = strStop_reason_stop_code_constant
        Me.intStop_reason_stop_code_record_link = intStop_reason_stop_code_record_link
        Me.bolStop_reason_use_process_value = bolStop_reason_use_process_value

        ' Internal activites
        Me.intInternal_activity_link = intInternal_activity_link

        ' Parameter create alrm activity
        Me.strUpper_limit_create_activity = strUpper_limit_create_activity
        Me.strLower_limit_create_activity = strLower_limit_create_activity
        Me.bolUse_stop_reason_interval = bolUse_stop_reason_interval
        Me.strStop_reason_upper_value = strStop_reason_upper_value
        Me.strStop_reason_lower_value = strStop_reason_lower_value
        Me.strStop_reason_stop_code_prefix = strStop_reason_stop_code_prefix

        ' Value on change
        Me.strValue_on_change_new_value = strValue_on_change_new_value
        Me.strValue_on_change_old_value = strValue_on_change_old_value

        ' Filereader
        Me.intCloned_process_value_record_link = intCloned_process_value_record_link

        ' Row start position
        Me.intFile_row_start_position = intFile_row_start_position

        ' Row length
        Me.intFile_row_length = intFile_row_length

        ' Row link
        Me.intFile_row_link = intFile_row_link

        ' Adjust order good quantity 
        Me.bolAdjust_good_quantity_order = bolAdjust_good_quantity_order

        ' Continous stop 
        Me.bolContinous_stop = bolContinous_stop

        ' Print pallet flag on change
        Me.bolPrint_pallet_flag_on_change = bolPrint_pallet_flag_on_change

        Me.bolSend_to_websocket = bolSend_to_websocket

        ' Minimum scrap amount alarm
        Me.dblMinimum_scrap_amount = dblMinimum_scrap_amount

        ' Value from other process value
        Me.intValue_from_other_process_value_record_link = intValue_from_other_process_value_record_link

        ' Write to process value after scrap
        Me.intWrite_to_process_value_after_scrap_record_link = intWrite_to_process_value_after_scrap_record_link
        Me.strWrite_to_process_value_after_scrap_value = strWrite_to_process_value_after_scrap_value

        ' Maximum scrap amount for forced alarm
        Me.dblMaximum_scrap_amount = dblMaximum_scrap_amount

        ' Group
        Me.intProcess_value_group_record_link = intProcess_value_group_record_link

        ' Obseravbel user credentials
        Me.strProcess_value_password = strProcess_value_password
        Me.strProcess_value_username = strProcess_value_username

        ' Scrap reason handling
        If Machine_id = "84001C" Then
            intScrap_code_from_other_process_value_record_link = 2075
        ElseIf Machine_id = "84001B" Then
            intScrap_code_from_other_process_value_record_link = 2370
        ElseIf Machine_id = "84002B" Then
            intScrap_code_from_other_process_value_record_link = 2767
        ElseIf Machine_id = "84001A" Then
            intScrap_code_from_other_process_value_record_link = 3088
        ElseIf Machine_id = "84002A" Then
            intScrap_code_from_other_process_value_record_link = 3486
        ElseIf Machine_id = "84003A" Then
            intScrap_code_from_other_process_value_record_link = 5089
        ElseIf Machine_id = "84003B" Then
            intScrap_code_from_other_process_value_record_link = 5083
        Else
            intScrap_code_from_other_process_value_record_link = -1
        End If

        Me.bolGood_cycle = bolGood_cycle
        Me.bolScrap_cycle = bolScrap_cycle

        ' Setup scrap reason
        Me.strScrap_reason_for_trigger_setup = strScrap_reason_for_trigger_setup

        ' Time between changes maximum value
        Me.intTime_between_changes_maximum_value = intTime_between_changes_maximum_value
        Me.intTime_between_changes_minimum_value = intTime_between_changes_minimum_value

        Me.strSubscription_expression = strSubscription_expression

        Me.bolUse_as_cycle_time = bolUse_as_cycle_time

    End Sub

    ''' <summary>
    ''' Lets callers clear or set the changed flag without writing the value to the database.
    ''' </summary>
    Public Sub SetChanged(isChanged As Boolean)
        bolValue_changed = isChanged
    End Sub

    Public Function hasLimitHandler() As Boolean
        Return Not opcLimit_handler Is Nothing
    End Function

    Public Sub removeLimitHandler()
        opcLimit_handler = Nothing
    End Sub

    ''' <summary>
    ''' True if the handler reports any of its four checks exceeded: lower alarm, lower limit, upper
    ''' alarm or upper limit. Short-circuits on the first one.
    ''' </summary>
    Public Function isLimitsExceeded() As Boolean
        If opcLimit_handler Is Nothing Then
            Return False
        Else
            Return opcLimit_handler.isLowerAlarmExceeded OrElse opcLimit_handler.isLowerLimitExceeded OrElse opcLimit_handler.isUpperAlarmExceeded OrElse opcLimit_handler.isUpperLimitExceeded
        End If
    End Function

    ''' <summary>
    ''' Delegates to the handler; Nothing when no handler exists.
    ''' </summary>
    Public Function getExceededLimit() As OPC_Limit
        If opcLimit_handler Is Nothing Then
            Return Nothing
        Else
            Return opcLimit_handler.getExceededLimit
        End If
    End Function

    ''' <summary>
    ''' Builds the limit handler from one configuration row, replacing any existing one. A missing
    ''' column or a failed conversion is caught and logged, and the previous handler is then kept.
    ''' </summary>
    Public Sub addLimitHandler(row As DataRow)
        Try

            Dim intRecord_no_limit As Integer = CInt(row.Item("record_no"))
            ' Each DBNull column falls back to a neutral default: nominal 0, lower bounds
            ' Double.MinValue, upper bounds Double.MaxValue, cpk queues 1000 and 100, links -1,
            ' codes "" and set values Nothing.
            Dim dblNominal_value As Double = CDbl(IIf(IsDBNull(row.Item("nominal_value")), 0, row.Item("nominal_value")))
            Dim dblLower_limit As Double = CDbl(IIf(IsDBNull(row.Item("lower_limit")), Double.MinValue, row.Item("lower_limit")))
            ' The configured copies keep the row's limits even after the active limits are widened
            ' below, so the handler gets both the effective and the configured values.
            Dim dblLower_limit_configured As Double = CDbl(IIf(IsDBNull(row.Item("lower_limit")), Double.MinValue, row.Item("lower_limit")))
            Dim dblUpper_limit As Double = CDbl(IIf(IsDBNull(row.Item("upper_limit")), Double.MaxValue, row.Item("upper_limit")))
            Dim dblUpper_limit_configured As Double = CDbl(IIf(IsDBNull(row.Item("upper_limit")), Double.MaxValue, row.Item("upper_limit")))
            Dim dblLower_reasonable_limit As Double = CDbl(IIf(IsDBNull(row.Item("lower_reasonable_limit")), Double.MinValue, row.Item("lower_reasonable_limit")))
            Dim dblUpper_reasonable_limit As Double = CDbl(IIf(IsDBNull(row.Item("upper_reasonable_limit")), Double.MaxValue, row.Item("upper_reasonable_limit")))
            Dim dblLower_alarm_limit As Double = CDbl(IIf(IsDBNull(row.Item("lower_alarm_limit")), Double.MinValue, row.Item("lower_alarm_limit")))
            Dim dblUpper_alarm_limit As Double = CDbl(IIf(IsDBNull(row.Item("upper_alarm_limit")), Double.MaxValue, row.Item("upper_alarm_limit")))
            Dim intCpk_max_queue As Integer = CInt(IIf(IsDBNull(row.Item("cpk_max_queue")), 1000, row.Item("cpk_max_queue")))
            Dim intCpk_min_queue As Integer = CInt(IIf(IsDBNull(row.Item("cpk_min_queue")), 100, row.Item("cpk_min_queue")))
            Dim intCpk_opc_record_link As Integer = CInt(IIf(IsDBNull(row.Item("cpk_record_link")), -1, row.Item("cpk_record_link")))
            Dim dblCpk_limit As Double = CDbl(IIf(IsDBNull(row.Item("cpk_limit")), -1, row.Item("cpk_limit")))
            Dim strCpk_alarm_code As String = CStr(IIf(IsDBNull(row.Item("cpk_alarm_code")), "", row.Item("cpk_alarm_code")))

            ' Outside upper limit
            Dim recurring_outside_upper_limit_action As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_action")), OPC_Limit.OPC_Action.NoAction, row.Item("recurring_outside_upper_limit_action")))
            Dim recurring_outside_upper_limit_qty As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_qty")), -1, row.Item("recurring_outside_upper_limit_qty")))
            Dim recurring_outside_upper_limit_alarm_code As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_alarm_code")), "", row.Item("recurring_outside_upper_limit_alarm_code")))
            Dim recurring_outside_upper_limit_opc_record_link As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_opc_record_link")), -1, row.Item("recurring_outside_upper_limit_opc_record_link")))
            Dim recurring_outside_upper_limit_opc_set_value As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_opc_set_value")), Nothing, row.Item("recurring_outside_upper_limit_opc_set_value")))
            Dim recurring_outside_upper_limit_opc_record_link1 As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_opc_record_link1")), -1, row.Item("recurring_outside_upper_limit_opc_record_link1")))
            Dim recurring_outside_upper_limit_opc_set_value1 As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_limit_opc_set_value1")), Nothing, row.Item("recurring_outside_upper_limit_opc_set_value1")))

            ' Outside lower limit
            Dim recurring_outside_lower_limit_action As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_action")), OPC_Limit.OPC_Action.NoAction, row.Item("recurring_outside_lower_limit_action")))
            Dim recurring_outside_lower_limit_qty As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_qty")), -1, row.Item("recurring_outside_lower_limit_qty")))
            Dim recurring_outside_lower_limit_alarm_code As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_alarm_code")), "", row.Item("recurring_outside_lower_limit_alarm_code")))
            Dim recurring_outside_lower_limit_opc_record_link As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_opc_record_link")), -1, row.Item("recurring_outside_lower_limit_opc_record_link")))
            Dim recurring_outside_lower_limit_opc_set_value As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_opc_set_value")), Nothing, row.Item("recurring_outside_lower_limit_opc_set_value")))
            Dim recurring_outside_lower_limit_opc_record_link1 As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_opc_record_link1")), -1, row.Item("recurring_outside_lower_limit_opc_record_link1")))
            Dim recurring_outside_lower_limit_opc_set_value1 As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_limit_opc_set_value1")), Nothing, row.Item("recurring_outside_lower_limit_opc_set_value1")))


            ' Outside upper alarm limit
            Dim recurring_outside_upper_alarm_action As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_action")), OPC_Limit.OPC_Action.NoAction, row.Item("recurring_outside_upper_alarm_action")))
            Dim recurring_outside_upper_alarm_qty As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_qty")), -1, row.Item("recurring_outside_upper_alarm_qty")))
            Dim recurring_outside_upper_alarm_alarm_code As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_alarm_code")), "", row.Item("recurring_outside_upper_alarm_alarm_code")))
            Dim recurring_outside_upper_alarm_opc_record_link As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_opc_record_link")), -1, row.Item("recurring_outside_upper_alarm_opc_record_link")))
            Dim recurring_outside_upper_alarm_opc_set_value As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_opc_set_value")), Nothing, row.Item("recurring_outside_upper_alarm_opc_set_value")))
            Dim recurring_outside_upper_alarm_opc_record_link1 As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_opc_record_link1")), -1, row.Item("recurring_outside_upper_alarm_opc_record_link1")))
            Dim recurring_outside_upper_alarm_opc_set_value1 As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_upper_alarm_opc_set_value1")), Nothing, row.Item("recurring_outside_upper_alarm_opc_set_value1")))


            ' Outside lower alarm limit
            Dim recurring_outside_lower_alarm_action As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_action")), OPC_Limit.OPC_Action.NoAction, row.Item("recurring_outside_lower_alarm_action")))
            Dim recurring_outside_lower_alarm_qty As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_qty")), -1, row.Item("recurring_outside_lower_alarm_qty")))
            Dim recurring_outside_lower_alarm_alarm_code As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_alarm_code")), "", row.Item("recurring_outside_lower_alarm_alarm_code")))
            Dim recurring_outside_lower_alarm_opc_record_link As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_opc_record_link")), -1, row.Item("recurring_outside_lower_alarm_opc_record_link")))
            Dim recurring_outside_lower_alarm_opc_set_value As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_opc_set_value")), Nothing, row.Item("recurring_outside_lower_alarm_opc_set_value")))
            Dim recurring_outside_lower_alarm_opc_record_link1 As Integer = CInt(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_opc_record_link1")), -1, row.Item("recurring_outside_lower_alarm_opc_record_link1")))
            Dim recurring_outside_lower_alarm_opc_set_value1 As String = CStr(IIf(IsDBNull(row.Item("recurring_outside_lower_alarm_opc_set_value1")), Nothing, row.Item("recurring_outside_lower_alarm_opc_set_value1")))


            ' If limit config not shoud be active, set limits to inifinity
            If recurring_outside_upper_limit_action = 0 Then
                dblUpper_limit = Double.MaxValue
            End If
            If recurring_outside_lower_limit_action = 0 Then
                dblLower_limit = Double.MinValue
            End If
            If recurring_outside_upper_alarm_action = 0 Then
                dblUpper_alarm_limit = Double.MaxValue
            End If
            If recurring_outside_lower_alarm_action = 0 Then
                dblLower_alarm_limit = Double.MinValue
            End If

            Dim intTime_between_alarm As Integer
            ' Any failure reading time_between_alarm, whether the column is missing or the value
            ' is DBNull or non-numeric, falls back to 10.
            Try
                intTime_between_alarm = CInt(row.Item("time_between_alarm"))
            Catch ex As Exception
                intTime_between_alarm = 10
            End Try

            ' Limit
            Dim objOpc_limit As New OPC_Limit(recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, intTime_between_alarm)
            Dim obJOpc_lower_limit As New OPC_Limit(recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, intTime_between_alarm)

            ' Alarm
            Dim objOpc_upper_alarm As New OPC_Limit(recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, intTime_between_alarm)
            Dim objOpc_lower_alarm As New OPC_Limit(recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, intTime_between_alarm)

            ' Assigned last, so a failure anywhere above leaves the previous handler in place.
            opcLimit_handler = New OPC_Limit_Handler(intRecord_no_limit, dblNominal_value, dblUpper_limit, dblLower_limit, dblUpper_reasonable_limit, dblLower_reasonable_limit, dblUpper_alarm_limit, dblLower_alarm_limit, dblCpk_limit, objOpc_limit, obJOpc_lower_limit, objOpc_upper_alarm, objOpc_lower_alarm, intCpk_max_queue, intCpk_min_queue, intCpk_opc_record_link, dblUpper_limit_configured, dblLower_limit_configured, strCpk_alarm_code)

        Catch ex As Exception
            logg("Exception in ProcessParameter - addLimitHandler, message: " & ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns an EXEC of fun_update_process_value, or Nothing if building the string throws. Value
    ''' and quality are always quoted, so a "NULL" marker passed for them reaches the procedure as
    ''' the text 'NULL'. The timestamp becomes SQL NULL when it is "NULL", empty or Nothing, and is
    ''' quoted otherwise.
    ''' </summary>
    Public Function create_update_process_value_sql(value As String, quality As String, timestamp As String) As String
        Try


            Return "EXEC dbo.fun_update_process_value @company_id = '" & strCompany_id & "', @machine_id = '" & strMachine_id & "', @record_no = '" & intRecord_no.ToString() & "', @last_process_value = '" & value & "', @last_process_value_date = " & IIf(timestamp = "NULL" Or String.IsNullOrEmpty(timestamp), "NULL", "'" & timestamp & "'") & ", " & "@last_process_value_quality = '" & quality & "'"

        Catch ex As Exception
            logg("Exception in ProcessParameter - create_update_process_value_sql, message: " & ex.Message)
        Finally

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes the current reading to the live-data row immediately and synchronously. Only items
    ''' marked Show_in_live_data are written; failures are logged, not raised.
    ''' </summary>
    Public Sub update_process_value(strConnection_string As String)

        Try
            ' Reset value changed 
            bolValue_changed = False

            If Not vtqItem Is Nothing Then
                If bolShow_in_live_data = True Then
                    ' Build values
                    Dim strValue As String
                    Dim strQuality As String
                    Dim strTimestamp As String

                    ' Value
                    If vtqItem.Value Is Nothing Then
                        strValue = "NULL"
                    Else
                        ' Single quotes are doubled because the value ends up inside a quoted SQL
                        ' literal.
                        strValue = Replace(vtqItem.Value.ToString(), "'", "''")
                    End If

                    ' Quality
                    If vtqItem.Quality = -32768 Then
                        strQuality = "NULL"
                    Else
                        strQuality = vtqItem.Quality.ToString()
                    End If

                    ' Timestamp
                    If vtqItem.Timestamp = Nothing Then
                        strTimestamp = "NULL"
                    Else
                        ' Converted to local time before formatting, with whole seconds only; a
                        ' default Date gives the NULL marker instead.
                        strTimestamp = vtqItem.Timestamp.ToLocalTime().ToString("yyyy-MM-dd HH:mm:ss")
                    End If


                    Dim strSql As String = create_update_process_value_sql(strValue, strQuality, strTimestamp)

                    ' fensavo_execsql_ds returns Nothing on any failure, which is the only failure
                    ' signal here.
                    If fensavo_execsql_ds(strSql, strConnection_string) Is Nothing Then
                        logg("ProcessParameter - update_process_value: Failed", LOGG_WRITE_OPC)
                    Else
                        logg("ProcessParameter - update_process_value: Succeeded", LOGG_WRITE_OPC)
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in ProcessParameter - update_process_value, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Builds, but does not run, a call to sp_opc_good_qty_transaction_with_custom_qty stamped with
    ''' Now. Work order, box, pallet and cavity have their quotes doubled, and scrap_qty is
    ''' formatted by DoubleToString. Pallet defaults to "-1" and bundle to -1. Returns Nothing if
    ''' building throws.
    ''' </summary>
    Public Function get_good_qty_sql_write(strConnection_string As String, scrap_qty As Double, work_order_no As String, Optional box_id As String = "", Optional pallet_no As String = "-1", Optional cavity_no As String = "", Optional bundle_no As Integer = -1) As SQL_Write
        Try
            Dim strSql As String = "exec sp_opc_good_qty_transaction_with_custom_qty '" & strCompany_id & "', '" & Machine_id & "', '" & Replace(work_order_no, "'", "''") & "','" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', " & DoubleToString(scrap_qty) & ", '" & Replace(box_id, "'", "''") & "', '" & Replace(pallet_no, "'", "''") & "', '" & Replace(cavity_no, "'", "''") & "', " & bundle_no
            Return New SQL_Write(strSql, strConnection_string, 20, SQL_Write.Priority.High)
        Catch ex As Exception
            logg("Exception in ProcessParameter - get_good_qty_sql_write, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Decides whether a value may be logged, based on a separate trigger reading. It returns True
    ''' when triggering is off or the trigger value is not numeric, and False on bad trigger
    ''' quality, a value outside the exclusive range, or any exception.
    ''' </summary>
    Private Function within_threshold(objOpc_item_logg_trigger_value As Object, sngOpc_item_logg_trigger_quality As Single) As Boolean
        Try
            ' A Nothing setting makes ToLower throw, and the catch below then returns False.
            If strOpc_item_logg_trigger.ToLower() <> "on" Then

                logg("ProcessParameter - within_threshold:" & strParameter_name & " is opc_item_logg_trigger ON", LOGG_WRITE_OPC)

                Return True
            End If

            ' If trigger value is not an numeric
            If Not (TypeOf objOpc_item_logg_trigger_value Is Double OrElse TypeOf objOpc_item_logg_trigger_value Is Single OrElse TypeOf objOpc_item_logg_trigger_value Is Integer OrElse TypeOf objOpc_item_logg_trigger_value Is Short OrElse TypeOf objOpc_item_logg_trigger_value Is Long) Then
                ' Always log value

                Return True
            End If

            ' The trigger is only checked for quality after the type test, so a bad-quality
            ' non-numeric trigger still returns True above.
            If sngOpc_item_logg_trigger_quality <> 192 Then

                logg("ProcessParameter - within_theshold: " & strParameter_name & " logg_trigger: " & strOpc_item_logg_trigger & " is bad quality - " & sngOpc_item_logg_trigger_quality.ToString(), LOGG_WRITE_OPC)

                Return False
            End If

            ' Get numeric value
            Dim dblOpc_item_logg_trigger_value = CDbl(objOpc_item_logg_trigger_value)

            ' Check if value is within limits
            If dblOpc_item_logg_trigger_value > dblOpc_item_logg_trigger_lower And dblOpc_item_logg_trigger_value < dblOpc_item_logg_trigger_upper Then
                Return True
            End If
        Catch ex As Exception
            logg("Exception in ProcessParameter - within_threshold, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try

        Return False
    End Function

    ''' <summary>
    ''' Starts the throttle window. Example: with 30, Next_alarm_allowed becomes Now plus 30
    ''' seconds; with -1 it is left as it was.
    ''' </summary>
    Public Sub calculate_next_allowed_alarm()
        If intMin_time_between_alarm > -1 Then
            Next_alarm_allowed = Now.AddSeconds(intMin_time_between_alarm)
        End If
    End Sub

    ''' <summary>
    ''' Builds, but does not run, a transaction that opens an alarm row and/or logs the raise value.
    ''' It returns Nothing while inside the throttle window, when neither Log_alarm nor
    ''' Alarm_set_process_value_on_change is set, or on an exception. A Nothing vtqItem throws here,
    ''' and the catch turns that into Nothing.
    ''' </summary>
    Public Function raise_alarm(strConnection_string As String) As SQL_Write
        Try
            If Now >= dtNext_alarm_allowed Then

                Dim strSql As String
                Dim strValue As String
                Dim intOpc_limit_record_no As Integer
                If vtqItem.Value Is Nothing Then
                    strValue = ""
                Else
                    strValue = Replace(vtqItem.Value.ToString(), "'", "''")
                End If
                If IsNothing(opcLimit_handler) Then
                    ' -1 is written as the limits record link when no limit handler exists.
                    intOpc_limit_record_no = -1
                Else
                    intOpc_limit_record_no = opcLimit_handler.record_no
                End If

                If Log_alarm = True Or Alarm_set_process_value_on_change = True Then

                    strSql = "BEGIN TRAN" & vbNewLine

                    If Log_alarm = True Then

                        ' The IF NOT EXISTS guard skips the insert while an alarm with the same
                        ' code has no end time, so repeated raises do not stack open rows.
                        strSql = strSql & "If Not EXISTS" & vbNewLine
                        strSql = strSql & "(" & vbNewLine
                        strSql = strSql & "select * from object_machine_alarm_transaction where company_id = '" & strCompany_id & "' and machine_id = '" & strMachine_id & "' and alarm_id = '" & Alarm_code_for_trigger & "' and alarm_end_time is null" & vbNewLine
                        strSql = strSql & ")" & vbNewLine
                        strSql = strSql & "BEGIN" & vbNewLine

                        strSql = strSql & "INSERT INTO object_machine_alarm_transaction(company_id, machine_id, alarm_id, alarm_start_time, alarm_status, opc_value, opc_item_record_link, process_value_limits_record_link)" & vbNewLine
                        strSql = strSql & "VALUES('" & strCompany_id & "', '" & strMachine_id & "', '" & Alarm_code_for_trigger & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 'N', '" & strValue & "', " & Record_no & ", " & intOpc_limit_record_no.ToString() & ")" & vbNewLine

                        strSql = strSql & "END" & vbNewLine

                    End If

                    ' With no usable link or raise value, and Log_alarm off, the statement is just
                    ' BEGIN TRAN/COMMIT TRAN, yet it is still returned and still arms the
                    ' throttle.
                    If Alarm_set_process_value_on_change = True And Alarm_set_process_value_record_link > 0 Then


                        ' VB string comparison treats Nothing and "" as equal, so an empty raise
                        ' value also skips the insert.
                        If Alarm_set_process_value_raise_value <> Nothing Then


                            strSql = strSql & "INSERT into object_machine_process_value_log (company_id, machine_id, trans_time, record_link, p_order, old_value, new_value, status)" & vbNewLine
                            ' p_order comes from dbo.fun_get_p_order evaluated on the server at
                            ' the same Now timestamp; old_value and status are left NULL.
                            strSql = strSql & "VALUES('" & strCompany_id & "', '" & strMachine_id & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', " & Alarm_set_process_value_record_link & ", dbo.fun_get_p_order('" & strCompany_id & "', '" & strMachine_id & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'), NULL, '" & Alarm_set_process_value_raise_value & "', NULL)" & vbNewLine
                        End If

                    End If


                    strSql = strSql & "COMMIT TRAN"

                    ' The throttle starts when the statement is built, not when the caller
                    ' executes it, so a failed write still blocks the next alarm for the
                    ' configured time.
                    calculate_next_allowed_alarm()

                    Return New SQL_Write(strSql, strConnection_string, 1, SQL_Write.Priority.High)

                End If

            End If
        Catch ex As Exception
            logg("Exception in ProcessParameter - raise_alarm, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a transaction that closes every open row (no end time, status 'N') for this machine
    ''' and alarm code. Each is set to status 'C' with its duration in seconds, and the lower value
    ''' is optionally logged. No throttle applies, and it does not depend on Log_alarm.
    ''' </summary>
    Public Function lower_alarm(strConnection_string As String) As SQL_Write
        Try
            Dim strSql As String

            strSql = "BEGIN TRAN" & vbNewLine


            strSql = strSql & "UPDATE object_machine_alarm_transaction SET alarm_end_time = '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', alarm_status ='C', alarm_duration_seconds = DATEDIFF(second, alarm_start_time, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "') where company_id = '" & strCompany_id & "' and machine_id = '" & strMachine_id & "'" & vbNewLine
            strSql = strSql & "and alarm_id = '" & strAlarm_code_for_trigger & "' and alarm_end_time is null and alarm_status = 'N'" & vbNewLine

            If Alarm_set_process_value_on_change = True And Alarm_set_process_value_record_link > 0 Then

                ' As in raise_alarm, Nothing and "" are both treated as no value, so the insert is
                ' skipped.
                If Alarm_set_process_value_lower_value <> Nothing Then

                    strSql = strSql & "INSERT into object_machine_process_value_log (company_id, machine_id, trans_time, record_link, p_order, old_value, new_value, status)" & vbNewLine
                    strSql = strSql & "VALUES('" & strCompany_id & "', '" & strMachine_id & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', " & Alarm_set_process_value_record_link & ", dbo.fun_get_p_order('" & strCompany_id & "', '" & strMachine_id & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'), NULL, '" & Alarm_set_process_value_lower_value & "', NULL)" & vbNewLine

                End If

            End If


            strSql = strSql & "COMMIT TRAN"

            Return New SQL_Write(strSql, strConnection_string, 1, SQL_Write.Priority.High)

        Catch ex As Exception
            logg("Exception in ProcessParameter - lower_alarm, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns an INSERT into the configured log table, or Nothing when any of the seven logging
    ''' names is empty or building throws. A default timestamp is replaced by Now, and both are
    ''' formatted with milliseconds. The record number and value are quoted, while numericid is
    ''' written unquoted and defaults to 0.
    ''' </summary>
    Public Function create_logg_value_sql(value As String, quality As String, timestamp As Date, Optional numericid As Integer = 0) As String
        Try

            ' prepare timestamp
            Dim strTimestamp As String = "'" & IIf(timestamp = Nothing,
                      Now.ToString("yyyy-MM-dd HH:mm:ss.fff"),
                      timestamp.ToString("yyyy-MM-dd HH:mm:ss.fff")) & "'"

            ' check if something to logg
            If String.IsNullOrEmpty(strLogg_database) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_table) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_date_field) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_field_name_name) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_field_value_name) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_quality_field_name) Then Return Nothing
            If String.IsNullOrEmpty(strLogg_numericid_field_name) Then Return Nothing

            ' prepare logg table
            Dim strSql As String = "INSERT INTO " & strLogg_database & "." & strLogg_table & vbNewLine
            strSql += "(" & strLogg_date_field & ", " & strLogg_field_name_name & ", " & strLogg_field_value_name & ", " & strLogg_quality_field_name & ", " & strLogg_numericid_field_name & ") " & vbNewLine
            strSql += "VALUES (" & strTimestamp & ", '" & Record_no.ToString & "', '" & value & "', '" & quality & "', " & numericid & ")"

            Return strSql

        Catch ex As Exception
            logg("Exception in ProcessParameter - create_logg_value_sql, message: " & ex.Message)
        Finally

        End Try
        Return Nothing
    End Function

    Public Sub logg_value(strConnection_string As String, objOpc_item_logg_trigger_value As Object, sngOpc_item_logg_trigger_quality As Single, dtProcess_value_timestamp As Date)

        Try

            ' Check if value should be logg
            If bolLogg_is_enabled = True Then

                ' Nothing happens, and nothing is logged, when no reading has been assigned yet.
                If Not IsNothing(vtqItem) Then

                    ' Only good readings are logged, and the trigger reading is then checked
                    ' separately by within_threshold.
                    If vtqItem.Quality = 192 Then

                        ' If value within limits
                        If within_threshold(objOpc_item_logg_trigger_value, sngOpc_item_logg_trigger_quality) Then

                            Dim strDefault_value As String
                            If vtqItem.Value Is Nothing Then
                                strDefault_value = ""
                            Else
                                ' GetString gives type-specific text, which then has its single
                                ' quotes doubled for the SQL literal.
                                strDefault_value = Replace(GetString(), "'", "''")
                            End If
                            Dim strDefault_quality As String
                            If vtqItem.Quality = -32768 Then
                                strDefault_quality = "-1"
                            Else
                                strDefault_quality = vtqItem.Quality.ToString()
                            End If

                            Dim strSql As String = create_logg_value_sql(strDefault_value, strDefault_quality, dtProcess_value_timestamp)
                            logg("ProcessParameter - logg_value, SQL = " & strSql, LOGG_SUBSCRIPTION)
                            ' Executes immediately and synchronously, unlike
                            ' get_logg_value_sql_write, which hands the same statement back for
                            ' queueing.
                            Dim dt As DataSet = fensavo_execsql_ds(strSql, strConnection_string)
                            If dt Is Nothing Then
                                logg("ProcessParameter - logg_value: Failed", LOGG_SUBSCRIPTION)
                            End If

                        Else
                            logg("ProcessParameter - logg_value: vtqItem is not within threshold.", LOGG_SUBSCRIPTION)
                        End If
                    Else
                        logg("ProcessParameter - logg_value: vtqItem quality is not 192.", LOGG_SUBSCRIPTION)
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ProcessParameter - logg_value, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Formats the current value for logging: strings as they are, Doubles through DoubleToString,
    ''' Booleans as "1" or "0", dates with milliseconds, and anything else through ToString. Any
    ''' exception yields "". Example: True gives "1", and 42 gives "42".
    ''' </summary>
    Private Function GetString() As String
        Try
            If TypeOf vtqItem.Value Is String Then
                Return vtqItem.Value.ToString
            End If

            If TypeOf vtqItem.Value Is Double Then
                Return DoubleToString(CType(vtqItem.Value, Double))
            End If
            If TypeOf vtqItem.Value Is Integer Then
                Return CType(vtqItem.Value, Integer).ToString()
            End If

            If TypeOf vtqItem.Value Is Boolean Then
                Return CType(IIf(CType(vtqItem.Value, Boolean), "1", "0"), String)
            End If
            If TypeOf vtqItem.Value Is Date Then
                Return CType(vtqItem.Value, Date).ToString("yyyy-MM-dd HH:mm:ss.fff")
            End If
            If TypeOf vtqItem.Value Is System.DateTime Then
                Return CType(vtqItem.Value, Date).ToString("yyyy-MM-dd HH:mm:ss.fff")
            End If

            Return vtqItem.Value.ToString
        Catch ex As Exception
            logg("Exception in ProcessParameter - GetString, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Uses the same gates and value formatting as logg_value but returns a low-priority SQL_Write
    ''' instead of executing. It returns Nothing when logging is disabled, there is no good reading,
    ''' the trigger check fails, the log configuration is incomplete, or an exception occurs.
    ''' </summary>
    Public Function get_logg_value_sql_write(strConnection_string As String, objOpc_item_logg_trigger_value As Object, sngOpc_item_logg_trigger_quality As Single, dtProcess_value_timestamp As Date) As SQL_Write

        Try

            ' Check if value should be logg
            If bolLogg_is_enabled = True Then

                If Not IsNothing(vtqItem) Then

                    If vtqItem.Quality = 192 Then

                        ' If value within limits
                        If within_threshold(objOpc_item_logg_trigger_value, sngOpc_item_logg_trigger_quality) Then

                            Dim strDefault_value As String
                            If vtqItem.Value Is Nothing Then
                                strDefault_value = ""
                            Else
                                strDefault_value = Replace(GetString(), "'", "''")
                            End If
                            Dim strDefault_quality As String
                            If vtqItem.Quality = -32768 Then
                                strDefault_quality = "-1"
                            Else
                                strDefault_quality = vtqItem.Quality.ToString()
                            End If

                            Dim strSql As String = create_logg_value_sql(strDefault_value, strDefault_quality, dtProcess_value_timestamp)
                            logg("ProcessParameter - logg_value, SQL = " & strSql, LOGG_SUBSCRIPTION)
                            ' Incomplete log configuration makes create_logg_value_sql return
                            ' Nothing, and no write is created for it.
                            If strSql Is Nothing Then Return Nothing
                            Return New SQL_Write(strSql, strConnection_string, -1, SQL_Write.Priority.Low)

                        Else
                            logg("ProcessParameter - logg_value: vtqItem is not within threshold.", LOGG_SUBSCRIPTION)
                        End If
                    Else
                        logg("ProcessParameter - logg_value: vtqItem quality is not 192.", LOGG_SUBSCRIPTION)
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ProcessParameter - logg_value, message: " & ex.Message, LOGG_EXCEPTION)
        Finally

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Chooses the setup scrap code only when isSetup is True and the setup code is not "none".
    ''' Because VB treats Nothing like "", a Nothing setup code also differs from "none" and is
    ''' returned as Nothing.
    ''' </summary>
    Public Function GetScrapCode(isSetup As Boolean) As String

        If isSetup AndAlso Scrap_reason_for_trigger_setup <> "none" Then
            Return Scrap_reason_for_trigger_setup
        Else
            Return Scrap_reason_for_trigger
        End If

    End Function

    ''' <summary>
    ''' Runs one SQL batch and returns the filled DataSet, or Nothing on any failure after logging
    ''' the SQL and the error. The timeout is never below 15 seconds: 5 becomes 15 and 60 stays 60.
    ''' The connection is closed on both paths.
    ''' </summary>
    Private Function fensavo_execsql_ds(sql_text As String, connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As DataSet

        Dim dt_New As New DataSet
        Dim cmd As New System.Data.SqlClient.SqlCommand
        Dim conn As New System.Data.SqlClient.SqlConnection
        Dim da As System.Data.SqlClient.SqlDataAdapter

        Try
            If intTimeout > 15 Then
                cmd.CommandTimeout = intTimeout
            Else
                cmd.CommandTimeout = 15
            End If


            conn.ConnectionString = connection_string

            cmd.Connection = conn
            cmd.CommandText = sql_text
            conn.Open()
            da = New System.Data.SqlClient.SqlDataAdapter(cmd)

            ' The adapter fills a table named by strTableName; callers here only test the result
            ' for Nothing and do not read its rows.
            da.Fill(dt_New, strTableName)
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        Catch e As Exception
            If caller_name <> "" Then
                logg("ProcessParameter, Calling routine : [" & caller_name & "] *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & e.Message & vbCrLf & "CommandTimeout = " & intTimeout, LOGG_EXCEPTION)
            Else
                logg("ProcessParameter, *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & e.Message & vbCrLf & "CommandTimeout = " & intTimeout, LOGG_EXCEPTION)
            End If
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            Return Nothing
        End Try
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
        Return dt_New
    End Function

    Public Overrides Function ToString() As String

        Return strMachine_id & ": " & Parameter_name
    End Function

    ''' <summary>
    ''' Two ProcessParameter instances are equal when their Record_no values match, even across
    ''' machines; any other object falls back to reference equality.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean

        If TypeOf obj Is ProcessParameter Then
            Return (CType(obj, ProcessParameter).Record_no = Record_no)
        Else

            Return MyBase.Equals(obj)
        End If
    End Function

End Class
