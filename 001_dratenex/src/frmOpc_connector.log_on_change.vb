' Processes one updated OPC process parameter, whose latest value, quality and timestamp sit in
' its vtqItem, and routes it into shared state. The value can go to a machine's counter or I/O
' slot in dictMachines, or switch that machine's LoggingEnabled flag. It can also queue SQL log
' writes for the parameter itself or for parameters in dictChange_on_other_values that depend on
' it, or queue alarm raise and lower writes. The logging and alarm methods read the LoggingEnabled
' flag that log_on_machine_trigger sets, so their result depends on whether the trigger
' parameter's latest update has already been handled. Every method catches its own exceptions and
' reports them through add_to_logg_queue. Database work is only queued through
' add_to_sql_write_queue, never run here.
Imports dorvario.Service1
Imports System.Web.Script.Serialization
Imports System.Data.SqlClient
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports OpcLabs.EasyOpc
Imports DevExpress.Images
Imports DevExpress.Utils.Drawing
Imports System.Math
Imports DevExpress.XtraScheduler.Outlook
Imports System.Net.Mail
Imports System.text
Imports Bugsnag
Imports System.Data.SqlTypes
Imports System.Xml.Schema
Imports OpcLabs.EasyOpc.UA.Extensions
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the parameter's value in the machine counter slot numbered Collector_counter_value,
    ''' after turning it into an integer. Boolean becomes 1 or 0, an integer is kept, and a decimal
    ''' is rounded. The quality flag passed along is True only when the item quality equals 192.
    ''' </summary>
    Private Sub log_collector_counter_value(processParameter As ProcessParameter)
        Try
            ' A Collector_counter_value of -1 or lower marks the parameter as not feeding a
            ' counter, so nothing happens. Both sides of this And are always evaluated.
            If processParameter.Collector_counter_value > -1 And Not processParameter.vtqItem Is Nothing Then
                If processParameter.vtqItem Is Nothing Then
                    Exit Sub
                End If

                ' A machine id missing from dictMachines is only logged, and no counter is
                ' touched.
                If dictMachines.ContainsKey(processParameter.Machine_id) Then
                    Dim bolValue As Boolean = False
                    Dim intValue As Integer = -1
                    Dim dblValue As Double = -1

                    ' With no value, the slot is set again from its current stored value, so only
                    ' the quality flag changes. CounterValues is read at index
                    ' Collector_counter_value - 1, so counter numbers are 1-based: counter 3 reads
                    ' CounterValues(2).
                    If processParameter.vtqItem.Value Is Nothing Then
                        dictMachines(processParameter.Machine_id).setCounterValue(processParameter.Collector_counter_value, dictMachines(processParameter.Machine_id).CounterValues(processParameter.Collector_counter_value - 1).Value, processParameter.vtqItem.Quality = 192)
                    ElseIf Boolean.TryParse(processParameter.vtqItem.Value, bolValue) Then
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is a boolean. Value: " + bolValue.ToString + " converted to " + IIf(bolValue, 1, 0).ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        ' IIf returns Object, so 1 or 0 reaches setCounterValue through implicit
                        ' conversion. True stores 1 and False stores 0.
                        dictMachines(processParameter.Machine_id).setCounterValue(processParameter.Collector_counter_value, IIf(bolValue, 1, 0), processParameter.vtqItem.Quality = 192)
                    ElseIf Integer.TryParse(processParameter.vtqItem.Value, intValue) Then
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is an integer. Value: " + intValue.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        dictMachines(processParameter.Machine_id).setCounterValue(processParameter.Collector_counter_value, intValue, processParameter.vtqItem.Quality = 192)
                    ElseIf Double.TryParse(processParameter.vtqItem.Value, dblValue) Then
                        ' Math.Round rounds half to even by default, so 2.5 becomes 2 and 3.5
                        ' becomes 4. A value outside the Integer range raises an OverflowException
                        ' on the implicit narrowing, and the Catch logs it.
                        intValue = Round(dblValue)
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is a decimal. Value: " + dblValue.ToString + " converted to integer " + intValue.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        dictMachines(processParameter.Machine_id).setCounterValue(processParameter.Collector_counter_value, intValue, processParameter.vtqItem.Quality = 192)
                    ElseIf Double.TryParse(processParameter.vtqItem.Value.ToString.Replace(".", ","), dblValue) Then
                        intValue = Round(dblValue)
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is a decimal. Value: " + dblValue.ToString + " converted to integer " + intValue.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        dictMachines(processParameter.Machine_id).setCounterValue(processParameter.Collector_counter_value, intValue, processParameter.vtqItem.Quality = 192)
                    Else
                        ' A value that fits none of the parses is only logged, and the counter
                        ' keeps its previous value. The message text reads processParameter.Item
                        ' rather than vtqItem.
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is not a boolean or integer. Value: " + processParameter.Item.Value.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)
                    End If
                Else
                    ' Reports the counter number and machine id so a parameter pointing at an
                    ' unknown machine can be traced in the log.
                    add_to_logg_queue("frmOpc_connector - subscription_handler, Unable to set Collector_counter_value " + processParameter.Collector_counter_value.ToString + " on machine " + processParameter.Machine_id + ". Machine does not exist.", modOpc_logg_level.LOGG_READ_OPC)
                End If
            End If
        Catch ex As Exception
            ' Any failure is turned into a log entry, so one bad parameter never stops the
            ' caller's processing of other updates.
            add_to_logg_queue("Exception in frmOPC_Connector - log_collector_counter_value on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + ", message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the machine I/O slot numbered Collector_io_value to 1 or 0, depending on whether the
    ''' value falls inside the inclusive high window from Collector_io_high_from_value to
    ''' Collector_io_high_to_value. A bound that does not parse leaves that side of the window open.
    ''' The type of the incoming value picks the way it is compared.
    ''' </summary>
    Private Sub log_collector_io_value(processParameter As ProcessParameter)
        Try
            If processParameter.Collector_io_value > -1 And Not processParameter.vtqItem Is Nothing Then
                If processParameter.vtqItem Is Nothing Then
                    Exit Sub
                End If

                If dictMachines.ContainsKey(processParameter.Machine_id) Then
                    Dim bolValue As Boolean = False
                    Dim intValue As Integer = -1
                    Dim dblValue As Double = -1

                    ' With no value, the slot is set from CounterValues at index
                    ' Collector_io_value - 1, using the counter list rather than a separate I/O
                    ' list, and the quality flag is refreshed.
                    If processParameter.vtqItem.Value Is Nothing Then
                        add_to_logg_queue("frmOpc_connector - subscription_handler, Collector_counter_value " + processParameter.Parameter_name + " is nothing. Use current value.", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, dictMachines(processParameter.Machine_id).CounterValues(processParameter.Collector_io_value - 1).Value, processParameter.vtqItem.Quality = 192)
                    ElseIf Boolean.TryParse(processParameter.vtqItem.Value, bolValue) Then
                        add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is a boolean. Value: " + bolValue.ToString + " converted to " + IIf(bolValue, 1, 0).ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        Dim intIO_value As Integer = 0

                        Dim dblFrom As Double
                        Dim dblTo As Double

                        ' Parse_Double fills dblFrom and returns False when the text does not
                        ' parse. An empty or invalid bound becomes Double.MinValue here and
                        ' Double.MaxValue for the upper bound, and these sentinels are tested
                        ' below.
                        If Not Parse_Double(processParameter.Collector_io_high_from_value, dblFrom) Then
                            dblFrom = Double.MinValue
                        End If

                        If Not Parse_Double(processParameter.Collector_io_high_to_value, dblTo) Then
                            dblTo = Double.MaxValue
                        End If

                        ' For True, the result is 1 when no upper bound is set or the upper bound
                        ' is exactly 1, and 0 otherwise. For False, the result is 1 only when the
                        ' lower bound is exactly 1. Example: with no bounds, True gives 1 and
                        ' False gives 0; with from "1" and to "5", True gives 0 and False gives 1.
                        If bolValue Then
                            If Double.MaxValue = dblTo Then
                                intIO_value = 1
                            ElseIf 1 = dblTo Then
                                intIO_value = 1
                            Else
                                intIO_value = 0
                            End If
                        Else
                            If Double.MinValue = dblFrom Then
                                intIO_value = 0
                            ElseIf 1 = dblFrom Then
                                intIO_value = 1
                            Else
                                intIO_value = 0
                            End If
                        End If

                        dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, intIO_value, processParameter.vtqItem.Quality = 192)
                    ElseIf Integer.TryParse(processParameter.vtqItem.Value, intValue) Then
                        add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is an integer. Value: " + intValue.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        Dim intFrom As Integer
                        Dim intTo As Integer

                        If Not Integer.TryParse(processParameter.Collector_io_high_from_value, intFrom) Then
                            intFrom = Integer.MinValue
                        End If

                        If Not Integer.TryParse(processParameter.Collector_io_high_to_value, intTo) Then
                            intTo = Integer.MaxValue
                        End If

                        ' Inclusive on both ends. Example: value 5 with from "3" and an empty
                        ' upper bound gives intTo = Integer.MaxValue, so 5 lies inside and the
                        ' slot becomes 1. Value 2 with the same bounds gives 0.
                        If intValue >= intFrom And intValue <= intTo Then
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 1.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 1, processParameter.vtqItem.Quality = 192)
                        Else
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is not between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 0.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 0, processParameter.vtqItem.Quality = 192)
                        End If
                    ElseIf Parse_Double(processParameter.vtqItem.Value, dblValue) Then
                        add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is a decimal. Value: " + dblValue.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        Dim dblFrom As Double
                        Dim dblTo As Double

                        If Not Parse_Double(processParameter.Collector_io_high_from_value, dblFrom) Then
                            dblFrom = Double.MinValue
                        End If

                        If Not Parse_Double(processParameter.Collector_io_high_to_value, dblTo) Then
                            dblTo = Double.MaxValue
                        End If

                        add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " value: " + dblValue.ToString + ". Compare from: " + dblFrom.ToString + " to: " + dblTo.ToString, modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        ' Example: value 7.5 with from "5" and to "10" gives 1, while value 10.5
                        ' gives 0. Both comparisons always run, because And does not
                        ' short-circuit.
                        If dblValue >= dblFrom And dblValue <= dblTo Then
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 1.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 1, processParameter.vtqItem.Quality = 192)
                        Else
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is not between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 0.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 0, processParameter.vtqItem.Quality = 192)
                        End If
                    Else
                        add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is not a boolean or integer or double. Value: " + processParameter.Item.Value.ToString + ".", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        ' As a last resort, the raw text is compared with the bound strings, so
                        ' ordering goes character by character rather than by number. Example: "B"
                        ' lies between "A" and "C" and gives 1, and "10" sorts before "9".
                        If processParameter.vtqItem.Value.ToString >= processParameter.Collector_io_high_from_value And processParameter.vtqItem.Value.ToString <= processParameter.Collector_io_high_to_value Then
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 1.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 1, processParameter.vtqItem.Quality = 192)
                        Else
                            add_to_logg_queue("frmOpc_connector - log_collector_io_value, Collector_io_value " + processParameter.Parameter_name + " is not between: " + processParameter.Collector_io_high_from_value.ToString + " and " + processParameter.Collector_io_high_to_value.ToString + ". I/O value is 0.", modOpc_logg_level.LOGG_READ_OPC, processParameter.Machine_id)

                            dictMachines(processParameter.Machine_id).setIOValue(processParameter.Collector_io_value, 0, processParameter.vtqItem.Quality = 192)
                        End If
                    End If
                Else
                    ' An I/O parameter on a machine missing from dictMachines is only logged. The
                    ' message reuses the counter wording.
                    add_to_logg_queue("frmOpc_connector - log_collector_io_value, Unable to set Collector_counter_value " + processParameter.Collector_io_value.ToString + " on machine " + processParameter.Machine_id + ". Machine does not exist.", modOpc_logg_level.LOGG_READ_OPC)
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOPC_Connector - log_collector_io_value on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + ", message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Turns logging on or off for the parameter's machine, based on whether the trigger value lies
    ''' inside Machine_log_trigger_lower to Machine_log_trigger_upper, inclusive. The logging and
    ''' alarm methods below read this LoggingEnabled flag.
    ''' </summary>
    Private Sub log_on_machine_trigger(processParameter As ProcessParameter)
        Try
            ' Only parameters flagged as the machine log trigger are handled. A missing value
            ' leaves the current LoggingEnabled state unchanged.
            If processParameter.Machine_log_trigger Then
                If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then
                    Exit Sub
                End If

                Dim bolOn As Boolean = True
                Dim dblValue As Double

                Dim bolParsed As Boolean

                ' A Boolean is mapped to 1 or 0 before anything else, because Double.TryParse on
                ' its text "True" or "False" would fail.
                If TypeOf processParameter.vtqItem.Value Is Boolean Then
                    If processParameter.vtqItem.Value Then
                        dblValue = 1
                    Else
                        dblValue = 0
                    End If
                    bolParsed = True
                Else
                    ' Other values go through implicit string conversion. Text that does not parse
                    ' leaves bolParsed False, and logging stays as it was.
                    bolParsed = Double.TryParse(processParameter.vtqItem.Value, dblValue)
                End If

                If bolParsed Then
                    add_to_logg_queue("frmOpc_connector - log_on_machine_trigger, machine_log_trigger compare value= " + dblValue.ToString + " between lower = " + processParameter.Machine_log_trigger_lower.ToString + " and upper = " + processParameter.Machine_log_trigger_upper.ToString, modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                    ' Example: with lower 1 and upper 1, a True trigger gives 1, so logging is on,
                    ' and False gives 0, so logging is off. With lower 100 and upper 5000, a speed
                    ' of 0 turns logging off.
                    bolOn = dblValue >= processParameter.Machine_log_trigger_lower And dblValue <= processParameter.Machine_log_trigger_upper

                    If dictMachines.ContainsKey(processParameter.Machine_id) Then
                        add_to_logg_queue("frmOpc_connector - log_on_machine_trigger, Logging on machine " + processParameter.Machine_id + " is " + bolOn.ToString, modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        ' Besides the flag, the trigger value, quality and item name are copied
                        ' onto the machine, so it records which item last decided its logging
                        ' state.
                        dictMachines(processParameter.Machine_id).LoggingEnabled = bolOn
                        dictMachines(processParameter.Machine_id).OPC_Trigger_Item_Value = dblValue.ToString
                        dictMachines(processParameter.Machine_id).OPC_Trigger_Item_Quality = processParameter.vtqItem.Quality.ToString
                        dictMachines(processParameter.Machine_id).OPC_Trigger_Item = processParameter.Parameter_name
                    Else
                        add_to_logg_queue("frmOpc_connector - log_on_machine_trigger, Unable to set machine_log_trigger on machine " + processParameter.Machine_id + ". Machine does not exist.", modOpc_logg_level.LOGG_READ_OPC)
                    End If
                Else
                    ' The unparsed value is joined into the message with +, which relies on
                    ' late-bound string conversion of the Object value.
                    add_to_logg_queue("frmOpc_connector - log_on_machine_trigger, Unable to compare machine_log_trigger. The opc value " + processParameter.vtqItem.Value + " is not a double or boolean.", modOpc_logg_level.LOGG_SUBSCRIPTION)
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOPC_Connector - log_on_machine_trigger on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + ", message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' When a parameter changes, queues log writes for the other parameters registered against its
    ''' Record_no in dictChange_on_other_values. Each registered parameter is logged with its own
    ''' current value and quality, but with the changed parameter's FensavoTime, so all the rows
    ''' share one timestamp.
    ''' </summary>
    Private Sub log_on_other_value_change(processParameter As ProcessParameter)
        Try
            If processParameter Is Nothing Then
                Exit Sub
            End If

            If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then
                Exit Sub
            End If

            ' An Update_Counter of 1 is skipped, so the first value a parameter delivers does not
            ' cause dependent logging.
            If processParameter.Update_Counter = 1 Then
                Exit Sub
            End If

            ' The key is the changed parameter's Record_no. Each LogOnChangeValue names a
            ' dependent parameter by Record_no, plus an optional value filter.
            If dictChange_on_other_values.ContainsKey(processParameter.Record_no) Then
                For Each changeValue As LogOnChangeValue In dictChange_on_other_values(processParameter.Record_no)
                    ' An empty filter matches any new value. Otherwise the filter must equal the
                    ' new value under VB's late-bound comparison. Example: parameter 17 changes to
                    ' "3" with entries {42, "3"} and {43, ""}, so both 42 and 43 are logged, while
                    ' {44, "5"} is not.
                    If String.IsNullOrEmpty(changeValue.Value) OrElse changeValue.Value = processParameter.vtqItem.Value Then
                        If dictProcess_parameters.ContainsKey(changeValue.Record_no) Then
                            If dictMachines.ContainsKey(dictProcess_parameters(changeValue.Record_no).Machine_id) Then
                                ' When the dependent parameter's machine is not logging, the whole
                                ' method returns, so any later entries in the list are skipped for
                                ' this change too. A machine missing from dictMachines is not
                                ' checked, and logging goes ahead.
                                If Not dictMachines(dictProcess_parameters(changeValue.Record_no).Machine_id).LoggingEnabled Then
                                    add_to_logg_queue("frmOpc_connector - log_on_other_value_change, logging is currently not on for machine " + dictProcess_parameters(changeValue.Record_no).Machine_id + ". Item " + dictProcess_parameters(changeValue.Record_no).Parameter_name + " will not be logged.", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                                    Exit Sub
                                Else
                                    add_to_logg_queue("frmOpc_connector - log_on_other_value_change, logging is currently on for machine " + dictProcess_parameters(changeValue.Record_no).Machine_id + ". Item " + dictProcess_parameters(changeValue.Record_no).Parameter_name + " will not be logged.", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)
                                End If
                            End If

                            Dim sql As SQL_Write

                            If Not dictProcess_parameters(changeValue.Record_no).vtqItem Is Nothing Then
                                ' The dependent parameter's stored value and quality are written,
                                ' not the triggering value. get_logg_value_sql_write may return
                                ' Nothing, and that case is handled below.
                                sql = dictProcess_parameters(changeValue.Record_no).get_logg_value_sql_write(strSystem_connection_string, dictProcess_parameters(changeValue.Record_no).vtqItem.Value, dictProcess_parameters(changeValue.Record_no).vtqItem.Quality, processParameter.FensavoTime)
                            Else
                                ' A dependent parameter with no value yet is written with -1 for
                                ' value and quality and the current local time.
                                sql = dictProcess_parameters(changeValue.Record_no).get_logg_value_sql_write(strSystem_connection_string, -1, -1, Now)
                            End If

                            ' Only a returned write is queued. A Nothing from
                            ' get_logg_value_sql_write means no row for this entry.
                            If Not sql Is Nothing Then
                                add_to_sql_write_queue(sql)
                            End If
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - log_on_change on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + " message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Queues a log row for the parameter's own new value when it is flagged Log_on_change, using
    ''' its value, quality and FensavoTime. It is gated by the machine's LoggingEnabled flag, which
    ''' log_on_machine_trigger maintains.
    ''' </summary>
    Private Sub log_on_change(processParameter As ProcessParameter)
        Try
            If processParameter.Log_on_change Then
                If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then
                    Exit Sub
                End If

                If dictMachines.ContainsKey(processParameter.Machine_id) Then
                    ' Rows are suppressed only for a known machine with logging off. A machine id
                    ' absent from dictMachines skips this check and still logs.
                    If Not dictMachines(processParameter.Machine_id).LoggingEnabled Then
                        add_to_logg_queue("frmOpc_connector - Log_on_change, logging is currently not on for machine " + processParameter.Machine_id + ". Item " + processParameter.Parameter_name + " will not be logged.", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)

                        Exit Sub
                    Else
                        add_to_logg_queue("frmOpc_connector - Log_on_change, logging is currently on for machine " + processParameter.Machine_id + ". Item " + processParameter.Parameter_name + " will not be logged.", modOpc_logg_level.LOGG_SUBSCRIPTION, processParameter.Machine_id)
                    End If
                End If

                Dim sql As SQL_Write

                If Not processParameter.vtqItem Is Nothing Then
                    ' The SQL is built here but run later by whatever drains
                    ' add_to_sql_write_queue. A Nothing result is dropped below.
                    sql = processParameter.get_logg_value_sql_write(strSystem_connection_string, processParameter.vtqItem.Value, processParameter.vtqItem.Quality, processParameter.FensavoTime)
                Else
                    sql = processParameter.get_logg_value_sql_write(strSystem_connection_string, -1, -1, Now)
                End If

                If Not sql Is Nothing Then
                    add_to_sql_write_queue(sql)
                End If
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - log_on_change on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + " message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Raises or lowers the alarm configured on the parameter, using one of three comparison modes
    ''' picked by Alarm_trigger_compare_type. Alarm rows come from raise_alarm and lower_alarm and
    ''' are queued like the logging writes.
    ''' </summary>
    Private Sub trigger_alarm(processParameter As ProcessParameter)
        Try
            'check if the ocp monitored point has an alarm code
            If Not processParameter Is Nothing Then
                ' The code "none" marks a parameter with no alarm, and it returns without any
                ' work.
                If Not processParameter.Alarm_code_for_trigger = "none" Then
                    If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then
                        Exit Sub
                    End If

                    ' Alarms are held back until the parameter has delivered more than
                    ' intMin_count_before_alarm updates. Example: with a minimum of 2, the first
                    ' two updates are ignored and the third can alarm.
                    If processParameter.Update_Counter <= intMin_count_before_alarm Then
                        Exit Sub
                    End If

                    ' The machine is read without a ContainsKey check, so an unknown machine id
                    ' raises KeyNotFoundException, which the Catch logs. The alarm goes ahead when
                    ' the machine is logging, or when Larm_when_not_running allows alarms on a
                    ' stopped machine.
                    If dictMachines(processParameter.Machine_id).LoggingEnabled Then
                    ElseIf processParameter.Larm_when_not_running Then
                    Else
                        Exit Sub
                    End If

                    add_to_logg_queue("Alarm for item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id, modOpc_logg_level.LOGG_WRITE_OPC)

                    Select Case processParameter.Alarm_trigger_compare_type
                        ' Mode 0 tests two independent inclusive ranges, so a value inside both
                        ' can raise and lower in the same call. Example: with on 80..100 and off
                        ' 0..50, 90 raises, 30 lowers and 60 does neither. The comparisons are
                        ' late-bound on the Object value.
                        Case 0
                            'value is double. compare between
                            If processParameter.vtqItem.Value >= processParameter.Alarm_trigger_lower_on And processParameter.vtqItem.Value <= processParameter.Alarm_trigger_upper_on Then
                                'trigger alarm
                                add_to_logg_queue("Alarm for item upper triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                Dim sql As SQL_Write = processParameter.raise_alarm(strSystem_connection_string)

                                If Not sql Is Nothing Then
                                    add_to_sql_write_queue(sql)
                                End If
                            End If

                            ' This is checked even after a raise above, so overlapping on and off
                            ' ranges give two queued writes in raise-then-lower order.
                            If processParameter.vtqItem.Value >= processParameter.Alarm_trigger_lower_off And processParameter.vtqItem.Value <= processParameter.Alarm_trigger_upper_off Then
                                'log alarm end
                                add_to_logg_queue("Alarm for item lower triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                Dim sql As SQL_Write = processParameter.lower_alarm(strSystem_connection_string)

                                If Not sql Is Nothing Then
                                    add_to_sql_write_queue(sql)
                                End If
                            End If
                        ' Mode 1 raises while the value equals the current value of the linked
                        ' parameter Alarm_trigger_compare_process_record_link_1 and lowers
                        ' otherwise. A link of 0 or less, an unknown record or a linked parameter
                        ' without a value does nothing.
                        Case 1
                            'compare that the opc_item is the same as compare_opc_item
                            If processParameter.Alarm_trigger_compare_process_record_link_1 > 0 Then
                                If dictProcess_parameters.ContainsKey(processParameter.Alarm_trigger_compare_process_record_link_1) Then
                                    Dim vtqItemCompare As ValueTimestampQuality = dictProcess_parameters(processParameter.Alarm_trigger_compare_process_record_link_1).vtqItem

                                    If Not vtqItemCompare Is Nothing Then
                                        ' Every evaluation queues either a raise or a lower, so
                                        ' repeated updates produce repeated calls. Any suppression
                                        ' of duplicates is left to raise_alarm and lower_alarm
                                        ' returning Nothing.
                                        If vtqItemCompare.Value = processParameter.vtqItem.Value Then
                                            'trigger alarm
                                            add_to_logg_queue("Alarm for item upper triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                            Dim sql As SQL_Write = processParameter.raise_alarm(strSystem_connection_string)

                                            If Not sql Is Nothing Then
                                                add_to_sql_write_queue(sql)
                                            End If
                                        Else
                                            'end alarm
                                            add_to_logg_queue("Alarm for item lower triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                            Dim sql As SQL_Write = processParameter.lower_alarm(strSystem_connection_string)

                                            If Not sql Is Nothing Then
                                                add_to_sql_write_queue(sql)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ' Mode 2 is the inverse of mode 1. It raises while the value differs from
                        ' the linked parameter's current value and lowers when they match, with
                        ' the same link and null checks.
                        Case 2
                            'compare other parameter value
                            If processParameter.Alarm_trigger_compare_process_record_link_1 > 0 Then
                                If dictProcess_parameters.ContainsKey(processParameter.Alarm_trigger_compare_process_record_link_1) Then
                                    Dim vtqItemCompare As ValueTimestampQuality = dictProcess_parameters(processParameter.Alarm_trigger_compare_process_record_link_1).vtqItem

                                    If Not vtqItemCompare Is Nothing Then
                                        ' The comparison uses late-bound <>, so 5 and "5" can
                                        ' compare equal when VB converts one to the other's type.
                                        If vtqItemCompare.Value <> processParameter.vtqItem.Value Then
                                            'trigger alarm
                                            add_to_logg_queue("Alarm for item upper triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                            Dim sql As SQL_Write = processParameter.raise_alarm(strSystem_connection_string)

                                            If Not sql Is Nothing Then
                                                add_to_sql_write_queue(sql)
                                            End If
                                        Else
                                            'end alarm
                                            add_to_logg_queue("Alarm for item lower triggered for value " + processParameter.vtqItem.Value.ToString, modOpc_logg_level.LOGG_WRITE_OPC)

                                            Dim sql As SQL_Write = processParameter.lower_alarm(strSystem_connection_string)

                                            If Not sql Is Nothing Then
                                                add_to_sql_write_queue(sql)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ' Any other compare type raises no alarm and lowers none.
                        Case Else
                            'not implemented
                    End Select
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOPC_Connector - trigger_alarm on item " + processParameter.Parameter_name + " on machine " + processParameter.Machine_id + ", message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub

End Class
