' Each instance holds one OPC tag's configuration for a company and machine, together with the
' tag's latest value, quality and timestamp. It turns that data into SQL Server statements. New
' readings arrive through the Item setter. The setter marks the item as changed, passes
' good-quality values to an optional limit handler and keeps a count of consecutive good readings.
' update_process_value, logg_value and scrap run their SQL at once through the private
' fensavo_execsql_ds helper. raise_alarm, lower_alarm, get_scrap_sql_write and
' get_logg_value_sql_write only build SQL_Write objects, which the caller runs later. Limit checks
' return False or Nothing until addLimitHandler has loaded a limit row, and raise_alarm stays
' silent until the time held in Next_alarm_allowed has passed.
Imports OpcLabs.EasyOpc.DataAccess

''' <summary>
''' An instance is identified by company, machine and record number, and every SQL statement it
''' builds filters on or inserts those three values.
''' </summary>
Public Class OPC_Item

    Private strMachine_id As String
    Private strCompany_id As String
    Private strParameter_name As String
    Private intRecord_no As Integer
    ''' <summary>
    ''' Assigning this field directly skips the Item setter, so the changed flag, Update_Counter and
    ''' the limit handler are not updated; use Item to get those side effects.
    ''' </summary>
    Public vtqItem As DAVtq 'HOLDS THE CURRENT VALUE OF THE OPC TAG
    ''' <summary>
    ''' Set only by the constructor and read back through Item_Descriptor.
    ''' </summary>
    Public dataItem As DAItemDescriptor ' HOLDS THE ITEM DESCRIPTOR ASSOCIATED WITH THE OPC TAGS
    ''' <summary>
    ''' Set to True by every Item assignment, even a Nothing one, and cleared only at the start of
    ''' update_process_value.
    ''' </summary>
    Private bolValue_changed As Boolean
    ''' <summary>
    ''' When False, logg_value does nothing and get_logg_value_sql_write returns Nothing, whatever
    ''' the trigger settings are.
    ''' </summary>
    Private bolLogg_enabled As Boolean
    Private bolLogg_value As Boolean
    ''' <summary>
    ''' Stored and returned unchanged through Logg_Intervall; no method here reads it.
    ''' </summary>
    Private strLogg_intervall As String
    Private intCollector_counter_value As Integer
    Private intCollector_io_value As Integer
    Private dblDistance_factor As Double
    Private dblCurrent_speed As Double
    Private dtRecalculated_time_stamp As Date
    Private strLogg_database As String
    Private strLogg_table As String
    Private strLogg_field_name_name As String
    Private strLogg_field_value_name As String
    Private strLogg_date_field As String
    Private strLogg_quality_field_name As String
    Private strLogg_numericid_field_name As String
    ''' <summary>
    ''' Selects the mode used by within_threshold: "on" always logs, "off" logs only when the
    ''' trigger quality is good, and any other text logs only when the trigger value lies strictly
    ''' between the two bounds below.
    ''' </summary>
    Private strOpc_item_logg_trigger As String
    Private dblOpc_item_logg_trigger_lower As Double
    Private dblOpc_item_logg_trigger_upper As Double
    Private strTrigger_stop_reason_value As String
    Private strStop_reason_for_trigger As String
    Private bolMachine_log_trigger As Boolean
    ''' <summary>
    ''' Despite the str prefix this is a Double, set by the constructor and returned by
    ''' Machine_log_trigger_upper; the lower field below works the same way.
    ''' </summary>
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
    ''' Counts consecutive good-quality (192) assignments to Item and drops to 0 on any other
    ''' quality, so 0 means the last reading was not good. For example, good, good, good, bad gives
    ''' 1, 2, 3, 0.
    ''' </summary>
    Public Update_Counter As ULong

    Public ReadOnly Property Larm_when_not_running As Boolean
        Get
            Return bolLarm_when_not_running
        End Get
    End Property
    ''' <summary>
    ''' The backing field is declared further down, next to dtNext_alarm_allowed; a value of -1 or
    ''' less turns off the cooldown in calculate_next_allowed_alarm.
    ''' </summary>
    Public ReadOnly Property Min_time_between_alarm As Integer
        Get
            Return intMin_time_between_alarm
        End Get
    End Property

    ''' <summary>
    ''' Starts as the default Date (DateTime.MinValue), so the first raise_alarm always passes its
    ''' time check. calculate_next_allowed_alarm moves it forward.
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

    ''' <summary>
    ''' Nothing until addLimitHandler succeeds, and Nothing again after removeLimitHandler.
    ''' </summary>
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
    Public ReadOnly Property Item_Descriptor As DAItemDescriptor
        Get
            Return dataItem
        End Get
    End Property
    ''' <summary>
    ''' Has no As clause, so it is typed Object and callers receive the string boxed.
    ''' </summary>
    Public ReadOnly Property Logg_Intervall
        Get
            Return strLogg_intervall
        End Get
    End Property
    ''' <summary>
    ''' Also typed Object; it returns the Boolean from bolValue_changed boxed.
    ''' </summary>
    Public ReadOnly Property Changed
        Get
            Return bolValue_changed
        End Get
    End Property

    ''' <summary>
    ''' This is the entry point for new readings from the OPC subscription. Setting it stores the
    ''' DAVtq and then updates the changed flag, the limit handler and Update_Counter, in that
    ''' order.
    ''' </summary>
    Public Property Item As DAVtq
        Get
            Return vtqItem
        End Get
        Set(value As DAVtq)
            vtqItem = value
            ' Set before the null check, so assigning Nothing still marks the item as changed.
            bolValue_changed = True

            ' The limit handler only sees readings with quality 192, the OPC DA Good quality code.
            ' Bad or uncertain readings never enter its statistics.
            If vtqItem IsNot Nothing AndAlso opcLimit_handler IsNot Nothing Then
                If vtqItem.Quality.InternalValue = 192 Then
                    opcLimit_handler.addValue(vtqItem.Value)
                End If
            End If

            'ADDED 2019-04-16 - UPDATE COUNTER TO SCRAP FROM PLC LOGIC
            If vtqItem IsNot Nothing Then
                If vtqItem.Quality.InternalValue = 192 Then
                    ' The counter is a ULong but wraps at the Int32 maximum: after 2147483647 the
                    ' next good reading sets it to 1, not 0, so a wrapped counter still shows a
                    ' good reading.
                    If Update_Counter < 2147483647 Then
                        Update_Counter += 1
                    Else
                        Update_Counter = 1
                    End If
                Else
                    ' Any non-good quality resets the count. The caller can therefore see a fresh
                    ' run of good readings begin.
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

    ''' <summary>
    ''' Created by addLimitHandler and owned by this item; hasLimitHandler, isLimitsExceeded,
    ''' getExceededLimit and raise_alarm all check it for Nothing first.
    ''' </summary>
    Dim opcLimit_handler As OPC_Limit_Handler

    ''' <summary>
    ''' Only tested for being empty. An empty or null value stops logg_value and
    ''' get_logg_value_sql_write before any SQL is built.
    ''' </summary>
    Dim strProcess_field_name As String

    ''' <summary>
    ''' Copies every argument into its field without checks. vtqItem, the limit handler and
    ''' Next_alarm_allowed keep their defaults until a reading arrives, addLimitHandler runs, or an
    ''' alarm is raised.
    ''' </summary>
    Public Sub New(intRecord_no As Integer,
                   strMachine_id As String,
                   strCompany_id As String,
                   strParameter_name As String,
                   dataItem As DAItemDescriptor,
                   bolLogg_Enabled As Boolean,
                   strLogg_intervall As String,
                   strLogg_database As String,
                   strLogg_table As String,
                   strLogg_field_name_name As String,
                   strLogg_field_value_name As String,
                   strLogg_date_field As String,
                   dblDistance_factor As Double,
                   strLogg_quality_field_name As String,
                   strLogg_numericid_field_name As String,
                   strOpc_item_logg_trigger As String,
                   dblOpc_item_logg_trigger_lower As Double,
                   dblOpc_item_logg_trigger_upper As Double,
                   strProcess_field_name As String,
                   strTrigger_stop_reason_value As String,
                   strStop_reason_for_trigger As String,
                   intCollector_io_value As Integer,
                   intCollector_counter_value As Integer,
                   bolMachine_log_trigger As Boolean,
                   strMachine_log_trigger_lower As Double,
                   strMachine_log_trigger_upper As Double,
                   strCollector_io_high_from_value As String,
                   strCollector_io_high_to_value As String,
                   dblDivide_value_by As Double,
                   bolLog_on_change As Boolean,
                   bolChange_on_bad_quality As Boolean,
                   strBad_quality_value As String,
                   strAlarm_code_for_trigger As String,
                   strAlarm_trigger_lower_on As String,
                   strAlarm_trigger_upper_on As String,
                   strAlarm_trigger_lower_off As String,
                   strAlarm_trigger_upper_off As String,
                   strScrap_reason_for_trigger As String,
                   strScrap_trigger_lower As String,
                   strScrap_trigger_upper As String,
                   intCustom_subscription_rate As Integer,
                   intMin_time_between_alarm As Integer,
                   bolLarm_when_not_running As Boolean)

        Me.intRecord_no = intRecord_no
        Me.strMachine_id = strMachine_id
        Me.strCompany_id = strCompany_id
        Me.dataItem = dataItem
        bolLogg_enabled = bolLogg_Enabled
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
        Me.intMin_time_between_alarm = intMin_time_between_alarm
        Me.bolLarm_when_not_running = bolLarm_when_not_running
    End Sub

    ''' <summary>
    ''' True only after a call to addLimitHandler that did not throw, and until removeLimitHandler
    ''' is called.
    ''' </summary>
    Public Function hasLimitHandler() As Boolean
        Return opcLimit_handler IsNot Nothing
    End Function

    ''' <summary>
    ''' Afterwards the Item setter stops feeding values to a handler, and the limit queries return
    ''' False or Nothing.
    ''' </summary>
    Public Sub removeLimitHandler()
        opcLimit_handler = Nothing
    End Sub

    ''' <summary>
    ''' Returns False without a handler. Otherwise OrElse stops at the first check that returns
    ''' True, in the order lower alarm, lower limit, upper alarm, upper limit.
    ''' </summary>
    Function isLimitsExceeded() As Boolean
        If opcLimit_handler Is Nothing Then
            Return False
        Else
            Return opcLimit_handler.isLowerAlarmExceeded() OrElse opcLimit_handler.isLowerLimitExceeded() OrElse opcLimit_handler.isUpperAlarmExceeded OrElse opcLimit_handler.isUpperLimitExceeded
        End If
    End Function

    ''' <summary>
    ''' Passes the question to the handler, which decides which OPC_Limit to report; without a
    ''' handler the result is Nothing.
    ''' </summary>
    Function getExceededLimit() As OPC_Limit
        If opcLimit_handler Is Nothing Then
            Return Nothing
        Else
            Return opcLimit_handler.getExceededLimit()
        End If
    End Function

    ''' <summary>
    ''' Builds a new OPC_Limit_Handler from one process_value_limit row and replaces any earlier
    ''' one. Each DBNull column gets a default. Any exception, such as a missing column or a failed
    ''' cast, is logged, and because the assignment is the last step the earlier handler stays in
    ''' place.
    ''' </summary>
    Public Sub addLimitHandler(row As DataRow)
        Try
            Dim intOPC_record_no As Integer = row("record_no")

            'process_value_limit
            Dim nominalValue As Double = IIf(IsDBNull(row("nominal_value")), 0, row("nominal_value"))
            Dim upperLimit As Double = IIf(IsDBNull(row("upper_limit")), Double.MaxValue, row("upper_limit"))
            ' Reads the upper_limit column again. Unlike upperLimit it is not changed by the
            ' NoAction checks below, so the configured value still reaches the handler's later
            ' argument slot; the lower copy works the same way.
            Dim upperAlarmLimitLimit As Double = IIf(IsDBNull(row("upper_limit")), Double.MaxValue, row("upper_limit"))
            Dim lowerLimit As Double = IIf(IsDBNull(row("lower_limit")), Double.MinValue, row("lower_limit"))
            Dim lowerAlarmLimitLimit As Double = IIf(IsDBNull(row("lower_limit")), Double.MinValue, row("lower_limit"))
            Dim upperReasonableLimit As Double = IIf(IsDBNull(row("upper_reasonable_limit")), Double.MaxValue, row("upper_reasonable_limit"))
            Dim lowerReasonableLimit As Double = IIf(IsDBNull(row("lower_reasonable_limit")), Double.MinValue, row("lower_reasonable_limit"))
            Dim upperAlarmLimit As Double = IIf(IsDBNull(row("upper_alarm_limit")), Double.MaxValue, row("upper_alarm_limit"))
            Dim lowerAlarmLimit As Double = IIf(IsDBNull(row("lower_alarm_limit")), Double.MinValue, row("lower_alarm_limit"))
            'New fields in process_value_limit table
            Dim intCpk_max_queue As Integer = IIf(IsDBNull(row("cpk_max_queue")), 1000, row("cpk_max_queue"))
            Dim intCpk_min_queue As Integer = IIf(IsDBNull(row("cpk_min_queue")), 100, row("cpk_min_queue"))
            Dim intCpk_record_link As Integer = IIf(IsDBNull(row("cpk_record_link")), -1, row("cpk_record_link"))
            Dim dblCpk_limit As Double = IIf(IsDBNull(row("cpk_limit")), -1, row("cpk_limit"))
            Dim strCpk_alarm_code As String = IIf(IsDBNull(row("cpk_alarm_code")), "", row("cpk_alarm_code"))

            Dim intTime_between_alarm As Integer

            ' For each of the four limits, a null action means NoAction, a null quantity or record
            ' link means -1 and a null set value means Nothing.
            Dim intOuterUpperLimitAction As Integer = IIf(IsDBNull(row("recurring_outside_upper_limit_action")), OPC_Limit.OPC_Action.NoAction, row("recurring_outside_upper_limit_action"))
            Dim intOuterUpperLimitActionQty As Integer = IIf(IsDBNull(row("recurring_outside_upper_limit_qty")), -1, row("recurring_outside_upper_limit_qty"))
            Dim strOuterUpperLimitActionAlarmCode As String = IIf(IsDBNull(row("recurring_outside_upper_limit_alarm_code")), "", row("recurring_outside_upper_limit_alarm_code"))
            Dim intOuterUpperLimitOpcRecordLink As Integer = IIf(IsDBNull(row("recurring_outside_upper_limit_opc_record_link")), -1, row("recurring_outside_upper_limit_opc_record_link"))
            Dim strOuterUpperLimitOpcSetValue As String = IIf(IsDBNull(row("recurring_outside_upper_limit_opc_set_value")), Nothing, row("recurring_outside_upper_limit_opc_set_value"))

            ' A second record-link and set-value pair for the same limit, with the same defaults.
            Dim intOuterUpperLimitOpcRecordLink1 As Integer = IIf(IsDBNull(row("recurring_outside_upper_limit_opc_record_link1")), -1, row("recurring_outside_upper_limit_opc_record_link1"))
            Dim strOuterUpperLimitOpcSetValue1 As String = IIf(IsDBNull(row("recurring_outside_upper_limit_opc_set_value1")), Nothing, row("recurring_outside_upper_limit_opc_set_value1"))

            Dim intOuterLowerLimitAction As Integer = IIf(IsDBNull(row("recurring_outside_lower_limit_action")), OPC_Limit.OPC_Action.NoAction, row("recurring_outside_lower_limit_action"))
            Dim intOuterLowerLimitActionQty As Integer = IIf(IsDBNull(row("recurring_outside_lower_limit_qty")), -1, row("recurring_outside_lower_limit_qty"))
            Dim strOuterLowerLimitActionAlarmCode As String = IIf(IsDBNull(row("recurring_outside_lower_limit_alarm_code")), "", row("recurring_outside_lower_limit_alarm_code"))
            Dim intOuterLowerLimitOpcRecordLink As Integer = IIf(IsDBNull(row("recurring_outside_lower_limit_opc_record_link")), -1, row("recurring_outside_lower_limit_opc_record_link"))
            Dim strOuterLowerLimitOpcSetValue As String = IIf(IsDBNull(row("recurring_outside_lower_limit_opc_set_value")), Nothing, row("recurring_outside_lower_limit_opc_set_value"))

            Dim intOuterLowerLimitOpcRecordLink1 As Integer = IIf(IsDBNull(row("recurring_outside_lower_limit_opc_record_link1")), -1, row("recurring_outside_lower_limit_opc_record_link1"))
            Dim strOuterLowerLimitOpcSetValue1 As String = IIf(IsDBNull(row("recurring_outside_lower_limit_opc_set_value1")), Nothing, row("recurring_outside_lower_limit_opc_set_value1"))

            Dim intOuterUpperAlarmAction As Integer = IIf(IsDBNull(row("recurring_outside_upper_alarm_action")), OPC_Limit.OPC_Action.NoAction, row("recurring_outside_upper_alarm_action"))
            Dim intOuterUpperAlarmActionQty As Integer = IIf(IsDBNull(row("recurring_outside_upper_alarm_qty")), -1, row("recurring_outside_upper_alarm_qty"))
            Dim strOuterUpperAlarmActionAlarmCode As String = IIf(IsDBNull(row("recurring_outside_upper_alarm_alarm_code")), "", row("recurring_outside_upper_alarm_alarm_code"))
            Dim intOuterUpperAlarmOpcRecordLink As Integer = IIf(IsDBNull(row("recurring_outside_upper_alarm_opc_record_link")), -1, row("recurring_outside_upper_alarm_opc_record_link"))
            Dim strOuterUpperAlarmOpcSetValue As String = IIf(IsDBNull(row("recurring_outside_upper_alarm_opc_set_value")), Nothing, row("recurring_outside_upper_alarm_opc_set_value"))
            Dim intOuterUpperAlarmOpcRecordLink1 As Integer = IIf(IsDBNull(row("recurring_outside_upper_alarm_opc_record_link1")), -1, row("recurring_outside_upper_alarm_opc_record_link1"))
            Dim strOuterUpperAlarmOpcSetValue1 As String = IIf(IsDBNull(row("recurring_outside_upper_alarm_opc_set_value1")), Nothing, row("recurring_outside_upper_alarm_opc_set_value1"))

            Dim intOuterLowerAlarmAction As Integer = IIf(IsDBNull(row("recurring_outside_lower_alarm_action")), OPC_Limit.OPC_Action.NoAction, row("recurring_outside_lower_alarm_action"))
            Dim intOuterLowerAlarmActionQty As Integer = IIf(IsDBNull(row("recurring_outside_lower_alarm_qty")), -1, row("recurring_outside_lower_alarm_qty"))
            Dim strOuterLowerAlarmActionAlarmCode As String = IIf(IsDBNull(row("recurring_outside_lower_alarm_alarm_code")), "", row("recurring_outside_lower_alarm_alarm_code"))
            Dim intOuterLowerAlarmOpcRecordLink As Integer = IIf(IsDBNull(row("recurring_outside_lower_alarm_opc_record_link")), -1, row("recurring_outside_lower_alarm_opc_record_link"))
            Dim strOuterLowerAlarmOpcSetValue As String = IIf(IsDBNull(row("recurring_outside_lower_alarm_opc_set_value")), Nothing, row("recurring_outside_lower_alarm_opc_set_value"))
            Dim intOuterLowerAlarmOpcRecordLink1 As Integer = IIf(IsDBNull(row("recurring_outside_lower_alarm_opc_record_link1")), -1, row("recurring_outside_lower_alarm_opc_record_link1"))
            Dim strOuterLowerAlarmOpcSetValue1 As String = IIf(IsDBNull(row("recurring_outside_lower_alarm_opc_set_value1")), Nothing, row("recurring_outside_lower_alarm_opc_set_value1"))

            ' A limit whose action is NoAction has its bound widened to the extreme Double value,
            ' just as if the column were null, whatever number the row holds.
            If intOuterUpperLimitAction = OPC_Limit.OPC_Action.NoAction Then
                upperLimit = Double.MaxValue
            End If
            If intOuterLowerLimitAction = OPC_Limit.OPC_Action.NoAction Then
                lowerLimit = Double.MinValue
            End If
            If intOuterUpperAlarmAction = OPC_Limit.OPC_Action.NoAction Then
                upperAlarmLimit = Double.MaxValue
            End If
            If intOuterLowerAlarmAction = OPC_Limit.OPC_Action.NoAction Then
                lowerAlarmLimit = Double.MinValue
            End If

            ' Read in its own Try because converting DBNull or a missing column to Integer throws;
            ' either case falls back to 10.
            Try
                intTime_between_alarm = row("time_between_alarm")
            Catch ex As Exception
                intTime_between_alarm = 10
            End Try

            ' Creates one OPC_Limit for each boundary, holding that boundary's action, quantity,
            ' alarm code and two record-link and value pairs; all four share the same time between
            ' alarms.
            Dim upperLimitHandler As OPC_Limit = New OPC_Limit(intOuterUpperLimitActionQty, intOuterUpperLimitAction, strOuterUpperLimitActionAlarmCode, intOuterUpperLimitOpcRecordLink, strOuterUpperLimitOpcSetValue, intOuterUpperLimitOpcRecordLink1, strOuterUpperLimitOpcSetValue1, intTime_between_alarm)
            Dim lowerLimitHandler As OPC_Limit = New OPC_Limit(intOuterLowerLimitActionQty, intOuterLowerLimitAction, strOuterLowerLimitActionAlarmCode, intOuterLowerLimitOpcRecordLink, strOuterLowerLimitOpcSetValue, intOuterLowerLimitOpcRecordLink1, strOuterLowerLimitOpcSetValue1, intTime_between_alarm)

            Dim upperAlarmLimitHandler As OPC_Limit = New OPC_Limit(intOuterUpperAlarmActionQty, intOuterUpperAlarmAction, strOuterUpperAlarmActionAlarmCode, intOuterUpperAlarmOpcRecordLink, strOuterUpperAlarmOpcSetValue, intOuterUpperAlarmOpcRecordLink1, strOuterUpperAlarmOpcSetValue1, intTime_between_alarm)
            Dim lowerAlarmLimitHandler As OPC_Limit = New OPC_Limit(intOuterLowerAlarmActionQty, intOuterLowerAlarmAction, strOuterLowerAlarmActionAlarmCode, intOuterLowerAlarmOpcRecordLink, strOuterLowerAlarmOpcSetValue, intOuterLowerAlarmOpcRecordLink1, strOuterLowerAlarmOpcSetValue1, intTime_between_alarm)

            ' The argument order matters: record number and nominal value, then the possibly
            ' widened limits, the reasonable and alarm limits, the Cpk limit, the four OPC_Limit
            ' objects, the queue sizes, the Cpk link, the unwidened upper and lower limits, and
            ' the Cpk alarm code.
            Me.opcLimit_handler = New OPC_Limit_Handler(intOPC_record_no, nominalValue, upperLimit, lowerLimit, upperReasonableLimit, lowerReasonableLimit, upperAlarmLimit, lowerAlarmLimit, dblCpk_limit, upperLimitHandler, lowerLimitHandler, upperAlarmLimitHandler, lowerAlarmLimitHandler, intCpk_max_queue, intCpk_min_queue, intCpk_record_link, upperAlarmLimitLimit, lowerAlarmLimitLimit, strCpk_alarm_code)

        Catch ex As Exception
            logg("Exception in OPC_Item - addLimitHandler, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a call to dbo.fun_update_process_value with named parameters. Text values are quoted
    ''' after sql_escape doubles their single quotes, so a value of it's is sent as 'it''s'. The
    ''' record number is also sent quoted. Returns Nothing if building the string throws.
    ''' </summary>
    Public Function create_update_process_value_sql(value As String, quality As String, timestamp As String) As String
        Try
            ' A timestamp of "NULL" or empty becomes an unquoted SQL NULL; any other timestamp is
            ' quoted.
            Dim strSQL As String = "EXEC dbo.fun_update_process_value @company_id = '" & sql_escape(strCompany_id) & "', " & "@machine_id = '" & sql_escape(strMachine_id) & "', " & "@record_no = '" & intRecord_no.ToString & "', " & "@last_process_value = '" & sql_escape(value) & "', " & "@last_process_value_date = " & IIf(timestamp = "NULL" Or String.IsNullOrEmpty(timestamp), "NULL", String.Concat("'", sql_escape(timestamp), "'")) & ", " & "@last_process_value_quality = '" & sql_escape(quality) & "'"

            Return strSQL
        Catch ex As Exception
            logg("Exception in OPC_Item - create_update_process_value_sql, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes the current reading through the stored procedure at once. The changed flag is cleared
    ''' before the write, so a failed write still leaves Changed False. Nothing happens when no
    ''' reading has arrived yet.
    ''' </summary>
    Public Sub update_process_value(strConnection_string As String)

        Try
            bolValue_changed = False
            If vtqItem IsNot Nothing Then
                Dim value As String
                Dim quality As String
                Dim timestamp As String
                Dim sql_text As String
                ' A Nothing value becomes the text NULL, which create_update_process_value_sql
                ' then quotes, so the procedure receives the string 'NULL', not an SQL NULL.
                If vtqItem.Value Is Nothing Then
                    value = "NULL"
                Else
                    value = vtqItem.Value.ToString()
                End If
                If vtqItem.Quality Is Nothing Then
                    quality = "NULL"
                Else
                    ' Quality is sent as its raw OPC number, such as 192 for Good.
                    quality = vtqItem.Quality.InternalValue.ToString
                End If

                ' Comparing with Nothing tests for the default Date. In that case the local
                ' current time is used; otherwise the OPC timestamp is converted to local time,
                ' and both use the 24-hour format the SQL expects.
                If vtqItem.Timestamp = Nothing Then
                    timestamp = Now.ToString("yyyy-MM-dd HH:mm:ss")
                Else
                    timestamp = vtqItem.Timestamp.ToLocalTime.ToString("yyyy-MM-dd HH:mm:ss")
                End If

                sql_text = create_update_process_value_sql(value, quality, timestamp)
                ' Nothing from fensavo_execsql_ds means the query failed; an empty DataSet still
                ' counts as success.
                If fensavo_execsql_ds(sql_text, strConnection_string) Is Nothing Then
                    logg("OPC_Item - update_process_value: Failed")
                Else
                    logg("OPC_Item - update_process_value: Succeeded")
                End If
            End If
        Catch ex As Exception
            logg("Exception in OPC_Item - update_process_value, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Only builds the scrap call to sp_opc_scrap_transaction, with positional arguments and the
    ''' current local time; it does not run it. The SQL_Write is queued at High priority with -1 as
    ''' its third argument.
    ''' </summary>
    Public Function get_scrap_sql_write(strConnection_string As String, scrap_status As String) As SQL_Write
        Try
            Dim strSQL As String = "exec sp_opc_scrap_transaction '" & sql_escape(strCompany_id) _
                & "', '" & sql_escape(Machine_id) _
                & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") _
                & "', '" & sql_escape(Scrap_reason_for_trigger) _
                & "', '" & sql_escape(scrap_status) & "'"

            Return New SQL_Write(strSQL, strConnection_string, -1, SQL_Write.Priority.High)

        Catch ex As Exception
            logg("Exception in OPC_Item - get_scrap_sql_write, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Records one scrapped part for the machine's open work order. It finds the card number,
    ''' checks the current stop reason's force-stop settings, then inserts one row. It returns True
    ''' once the insert has been issued, whatever the insert's own result.
    ''' </summary>
    Public Function scrap(strConnection_string As String, scrap_status As String) As Boolean
        Try
            ' An order with a null end_time counts as running. If several are open, only the first
            ' returned row's card number is used.
            Dim strSQL As String = "select card_no from object_work_order where company_id ='" & sql_escape(strCompany_id) & "' and machine_id ='" & sql_escape(Machine_id) & "' and end_time is null"
            Dim ds As DataSet = fensavo_execsql_ds(strSQL, strConnection_string)

            If ds_is_valid(ds) Then
                Dim strcard_no As String = IIf(IsDBNull(ds.Tables(0).Rows(0)("card_no")), "", ds.Tables(0).Rows(0)("card_no"))
                If Not String.IsNullOrEmpty(strcard_no) Then

                    ' Stays False if the status query returns nothing usable, so the scrap is then
                    ' counted with quantity 1.
                    Dim bolForce_stop_enabled As Boolean = False
                    Dim bolCount_onforce_stop As Boolean

                    strSQL = "select force_stop_enabled, count_on_force_stop from object_status as os" & vbCrLf
                    strSQL &= "left outer join" & vbCrLf
                    strSQL &= "object_stop_reasons as oss" & vbCrLf
                    strSQL &= "on os.current_stop_reason = oss.stop_code" & vbCrLf
                    strSQL &= "AND os.company_id = oss.company_id" & vbCrLf
                    strSQL &= "where os.machine_id = '" & sql_escape(Machine_id) & "' and os.company_id = '" & sql_escape(strCompany_id) & "'"

                    ds = fensavo_execsql_ds(strSQL, strConnection_string)
                    If ds_is_valid(ds) Then
                        ' Each setting counts as enabled only when its text, trimmed and
                        ' lowercased, equals yes; a null or any other text means False.
                        Dim bolForce_stop_enabled_local As Boolean = IIf(Not IsDBNull(ds.Tables(0).Rows(0)("force_stop_enabled")), ds.Tables(0).Rows(0)("force_stop_enabled").ToString.Trim.ToLower.Equals("yes"), False)
                        bolCount_onforce_stop = IIf(Not IsDBNull(ds.Tables(0).Rows(0)("count_on_force_stop")), ds.Tables(0).Rows(0)("count_on_force_stop").ToString.Trim.ToLower.Equals("yes"), False)

                        ' Example: force_stop_enabled yes and count_on_force_stop no give True, so
                        ' the row is written with quantity 0 and the force-stop note; if
                        ' count_on_force_stop is yes, the quantity is 1.
                        bolForce_stop_enabled = bolForce_stop_enabled_local And Not bolCount_onforce_stop
                    End If

                    Dim strNote As String
                    If bolForce_stop_enabled Then
                        strNote = "auto scrap by OPC Force stop enabled with nocount, system set scrap to 0, reported value was 1"
                    Else
                        strNote = "auto scrap by OPC"
                    End If

                    ' The insert runs inside its own BEGIN TRAN and COMMIT TRAN. The note is one
                    ' of the two fixed texts above, so it is added without escaping.
                    strSQL = "begin tran insert into object_scrap_transaction (company_id, machine_id, trans_time, card_no,"
                    strSQL &= "scrap_reason, scrap_qty, status, note)"
                    strSQL &= " Values("
                    strSQL &= "'" & sql_escape(strCompany_id) & "',"
                    strSQL &= "'" & sql_escape(Machine_id) & "',"
                    strSQL &= "'" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "',"
                    strSQL &= "'" & sql_escape(strcard_no) & "',"
                    strSQL &= "'" & sql_escape(Scrap_reason_for_trigger) & "',"
                    strSQL &= IIf(bolForce_stop_enabled, "0", "1") & ","
                    strSQL &= "'" & sql_escape(scrap_status) & "',"
                    strSQL &= "'" & strNote & "')"
                    strSQL &= " COMMIT TRAN"

                    ' Logs the full statement, including the card number and scrap reason, at the
                    ' OPC write level.
                    logg("opc_item - scrap sql: " & strSQL, modOpc_logg_level.LOGG_WRITE_OPC)

                    fensavo_execsql_ds(strSQL, strConnection_string)

                    Return True

                Else
                    logg("opc_item - scrap, strcard_no is null or empty.", modOpc_logg_level.LOGG_WRITE_OPC)
                End If
            Else
                logg("opc_item - scrap, machine " & Machine_id & " is not running any orders. Nothing will be scrapped.", modOpc_logg_level.LOGG_WRITE_OPC)
            End If
        Catch ex As Exception
            logg("Exception in OPC_Item - scrap, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Decides whether the trigger allows logging, and the order of tests matters. "on" returns
    ''' True even when the trigger quality is bad. Otherwise a quality other than 192 returns False
    ''' before "off" is tested. For any other text the value must lie strictly between the bounds:
    ''' with 10 and 20, 15 passes but 10 and 20 fail. A null trigger string throws in ToLower and
    ''' ends in False.
    ''' </summary>
    Private Function within_threshold(dblOpc_item_logg_trigger_value As Double, sngOpc_item_logg_trigger_quality As Single) As Boolean
        Try
            If strOpc_item_logg_trigger.ToLower = "on" Then
                logg("OPC_Item - within_threshold:" & strParameter_name & " is opc_item_logg_trigger ON", modOpc_logg_level.LOGG_WRITE_OPC)
                Return True
            ElseIf Not sngOpc_item_logg_trigger_quality = 192 Then
                logg("OPC_Item - within_theshold: " & strParameter_name & " logg_trigger: " & strOpc_item_logg_trigger & " is bad quality - " & sngOpc_item_logg_trigger_quality.ToString, modOpc_logg_level.LOGG_WRITE_OPC)
                Return False
            ElseIf strOpc_item_logg_trigger.ToLower = "off" Then
                Return True
            ElseIf dblOpc_item_logg_trigger_value > dblOpc_item_logg_trigger_lower And dblOpc_item_logg_trigger_value < dblOpc_item_logg_trigger_upper Then
                Return True
            End If

        Catch ex As Exception
            logg("Exception in OPC_Item - within_threshold, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The default Date, DateTime.MinValue, so any current time is later and the first alarm is
    ''' allowed.
    ''' </summary>
    Dim dtNext_alarm_allowed As Date = Nothing
    Dim intMin_time_between_alarm As Integer

    ''' <summary>
    ''' Opens the next alarm window: with 30 seconds, an alarm raised at time T blocks raise_alarm
    ''' until T plus 30 seconds. A negative setting leaves the window unchanged, and 0 allows the
    ''' next alarm at once.
    ''' </summary>
    Public Sub calculate_next_allowed_alarm()
        If intMin_time_between_alarm > -1 Then
            Me.Next_alarm_allowed = Now.AddSeconds(intMin_time_between_alarm)
        End If
    End Sub

    ''' <summary>
    ''' Builds an insert for a new open alarm row with status N, or returns Nothing while the
    ''' cooldown lasts. The cooldown starts when the SQL is built, not when it runs, so a queued
    ''' write that later fails still blocks the next alarm. A Nothing vtqItem throws, which is
    ''' caught, logged and returns Nothing.
    ''' </summary>
    Public Function raise_alarm(strConnection_string As String) As SQL_Write
        Try
            If Now >= dtNext_alarm_allowed Then
                Dim opc_item_value As String
                If vtqItem.Value Is Nothing Then
                    opc_item_value = ""
                Else
                    opc_item_value = vtqItem.Value.ToString()
                End If

                Dim strSQL As String
                Dim intProcess_value_limit_record_link As Integer
                ' Without a limit handler the alarm row stores -1 as its limit record link.
                If IsNothing(opcLimit_handler) Then
                    intProcess_value_limit_record_link = -1
                Else
                    intProcess_value_limit_record_link = opcLimit_handler.record_no
                End If
                strSQL = "BEGIN TRAN" & vbCrLf
                strSQL &= "INSERT INTO object_machine_alarm_transaction(company_id, machine_id, alarm_id, alarm_start_time, alarm_status, opc_value, opc_item_record_link, process_value_limits_record_link)" & vbCrLf
                strSQL &= "VALUES('" & sql_escape(strCompany_id) & "', '" & sql_escape(strMachine_id) & "', '" & sql_escape(Alarm_code_for_trigger) & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 'N', '" & sql_escape(opc_item_value) & "', " & Me.Record_no & ", " & intProcess_value_limit_record_link.ToString & ")"
                strSQL &= "COMMIT TRAN"

                ' Called only on the path that returns SQL, so calls refused by the cooldown do
                ' not extend it.
                calculate_next_allowed_alarm()

                Return New SQL_Write(strSQL, strConnection_string, 1, SQL_Write.Priority.High)
            End If

        Catch ex As Exception
            logg("Exception in OPC_item - raise_alarm, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds an update that closes every open alarm row with status N and no end time for this
    ''' company, machine and alarm code. It sets status C and an end time, and computes the duration
    ''' in seconds from the start time in SQL Server. It does not use the cooldown.
    ''' </summary>
    Public Function lower_alarm(strConnection_string As String) As SQL_Write
        Try
            Dim strSQL As String = "BEGIN TRAN" & vbCrLf
            strSQL &= "UPDATE object_machine_alarm_transaction SET alarm_end_time = '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', alarm_status ='C', alarm_duration_seconds = DATEDIFF(second, alarm_start_time, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "') where company_id = '" & sql_escape(strCompany_id) & "' and machine_id = '" & sql_escape(strMachine_id) & "'" & vbCrLf
            strSQL &= "and alarm_id = '" & sql_escape(strAlarm_code_for_trigger) & "' and alarm_end_time is null and alarm_status = 'N'" & vbCrLf
            strSQL &= "COMMIT TRAN"

            Return New SQL_Write(strSQL, strConnection_string, 1, SQL_Write.Priority.High)

        Catch ex As Exception
            logg("Exception in OPC_item - lower_alarm, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds an insert into the configured database and table. The table and column names are
    ''' inserted exactly as configured, while the value and quality pass through sql_escape. The
    ''' name column receives the record number as quoted text, the numeric id column always receives
    ''' 0, and the time is local time with milliseconds.
    ''' </summary>
    Public Function create_logg_value_sql(value As String, quality As String) As String
        Try
            Dim timestamp As String = "'" & Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "'"

            Dim strSQL As String

            strSQL = "INSERT INTO " & Me.strLogg_database & "." & strLogg_table & vbCrLf
            strSQL &= "(" & strLogg_date_field & ", " & strLogg_field_name_name & ", " & strLogg_field_value_name & ", " & strLogg_quality_field_name & ", " & strLogg_numericid_field_name & ") " & vbCrLf
            strSQL &= "VALUES (" & timestamp & ", '" & Me.Record_no.ToString & "', '" & sql_escape(value) & "', '" & sql_escape(quality) & "', 0)"

            Return strSQL

        Catch ex As Exception
            logg("Exception in OPC_Item - create_logg_value_sql, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes one log row at once if four checks pass in order: logging enabled with a reading, the
    ''' reading's own quality 192, within_threshold for the separate trigger value and quality, and
    ''' a non-empty process field name. Each failed check is logged, and a failed insert is only
    ''' logged.
    ''' </summary>
    Public Sub logg_value(strConnection_string As String, dblOpc_item_logg_trigger_value As Double, sngOpc_item_logg_trigger_quality As Single)
        Try
            If bolLogg_enabled AndAlso Not vtqItem Is Nothing Then
                If vtqItem.Quality.InternalValue = 192 Then
                    If within_threshold(dblOpc_item_logg_trigger_value, sngOpc_item_logg_trigger_quality) Then
                        If Not String.IsNullOrEmpty(strProcess_field_name) Then
                            Dim value As String
                            If vtqItem.Value Is Nothing Then
                                value = ""
                            Else
                                ' Decimal points become commas in the text sent, so 12.5 is stored
                                ' as 12,5; the text comes from the value's own ToString.
                                value = vtqItem.Value.ToString.Replace(".", ",")
                            End If

                            Dim quality As String
                            If vtqItem.Quality Is Nothing Then
                                quality = "-1"
                            Else
                                quality = vtqItem.Quality.InternalValue.ToString
                            End If
                            Dim sql_text = create_logg_value_sql(value, quality)
                            logg("Opc_item - logg_value, SQL = " & sql_text)
                            If fensavo_execsql_ds(sql_text, strConnection_string) Is Nothing Then
                                logg("OPC_Item - logg_value: Failed")
                            End If

                        Else
                            logg("OPC_Item - logg_value: Unable to log. Process_field_name is empty or null.")
                        End If

                    Else
                        logg("OPC_Item - logg_value: vtqItem is not within threshold.")
                    End If
                Else
                    logg("OPC_Item - logg_value: vtqItem quality is not 192.")
                End If
            End If

        Catch ex As Exception
            logg("Exception in OPC_Item - logg_value, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same checks and builds the same SQL as logg_value, but returns a Low priority
    ''' SQL_Write for the caller to queue instead of running it; when any check fails it returns
    ''' Nothing.
    ''' </summary>
    Public Function get_logg_value_sql_write(strConnection_string As String, dblOpc_item_logg_trigger_value As Double, sngOpc_item_logg_trigger_quality As Single) As SQL_Write
        Try
            If bolLogg_enabled AndAlso Not vtqItem Is Nothing Then
                If vtqItem.Quality.InternalValue = 192 Then
                    If within_threshold(dblOpc_item_logg_trigger_value, sngOpc_item_logg_trigger_quality) Then
                        If Not String.IsNullOrEmpty(strProcess_field_name) Then
                            Dim value As String
                            If vtqItem.Value Is Nothing Then
                                value = ""
                            Else
                                value = vtqItem.Value.ToString.Replace(".", ",")
                            End If

                            Dim quality As String
                            If vtqItem.Quality Is Nothing Then
                                quality = "-1"
                            Else
                                quality = vtqItem.Quality.InternalValue.ToString
                            End If
                            Dim sql_text = create_logg_value_sql(value, quality)
                            logg("Opc_item - logg_value, SQL = " & sql_text)
                            Return New SQL_Write(sql_text, strConnection_string, -1, SQL_Write.Priority.Low)

                        Else
                            logg("OPC_Item - logg_value: Unable to log. Process_field_name is empty or null.")
                        End If

                    Else
                        logg("OPC_Item - logg_value: vtqItem is not within threshold.")
                    End If
                Else
                    logg("OPC_Item - logg_value: vtqItem quality is not 192.")
                End If
            End If

        Catch ex As Exception
            logg("Exception in OPC_Item - logg_value, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Doubles each single quote so the text can go between quotes in SQL. Nothing is returned
    ''' unchanged, and the &amp; operator then turns it into an empty string.
    ''' </summary>
    Private Function sql_escape(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Opens a new connection, runs the text and fills a DataSet under the given table name. Any
    ''' exception is logged, with the caller name when one is given, and returns Nothing. The
    ''' command timeout never drops below 15 seconds: 5 becomes 15, and 30 stays 30.
    ''' </summary>
    Private Function fensavo_execsql_ds(sql_text As String, connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As DataSet
        Dim ds As New DataSet
        Dim oSQLcomm As New SqlClient.SqlCommand
        Dim oSqlconn As New SqlClient.SqlConnection

        Try

            If intTimeout > 15 Then
                oSQLcomm.CommandTimeout = intTimeout
            Else
                oSQLcomm.CommandTimeout = 15
            End If

            oSqlconn.ConnectionString = connection_string
            oSQLcomm.Connection = oSqlconn
            oSQLcomm.CommandText = sql_text
            oSqlconn.Open()
            Using comm As New SqlClient.SqlDataAdapter(oSQLcomm)
                ' A statement that returns no result set still leaves an empty DataSet, which
                ' callers treat as success; only Nothing means the call failed.
                comm.Fill(ds, strTableName)
            End Using
            If oSqlconn.State = ConnectionState.Open Then oSqlconn.Close()
        Catch Ex As Exception
            If caller_name <> "" Then
                logg("OPC_Item, Calling routine : [" & caller_name & "] *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & Ex.Message & vbCrLf & "CommandTimeout = " & intTimeout, modOpc_logg_level.LOGG_EXCEPTION)
            Else
                logg("OPC_Item, *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & Ex.Message & vbCrLf & "CommandTimeout = " & intTimeout, modOpc_logg_level.LOGG_EXCEPTION)
            End If
            Return Nothing
        Finally
            ' The command and connection are disposed on every path, including the early Return
            ' Nothing from the Catch block.
            oSQLcomm.Dispose()
            oSqlconn.Dispose()
        End Try
        If oSqlconn.State = ConnectionState.Open Then oSqlconn.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Gives machine id and parameter name as "machine: parameter", so the item is easy to pick out
    ''' in logs and lists.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return strMachine_id & ": " & Parameter_name
    End Function
End Class
