' Turns changes in process parameters into outgoing work. Good-quantity reports, scrap reports and
' cycle-time updates go onto wsWrite_queue, and limit alarms become SQL inserts on the SQL write
' queue. Each check reads the parameter's current vtqItem value and may look up linked parameters
' by record number in dictProcess_parameters, so the linked entries must already be in that
' dictionary when a check runs. Exceptions in each check are caught and logged, not rethrown. The
' rest of the file sends log text from the managers and modules to add_to_logg_queue with a source
' tag, restarts and notifies when the heartbeat stops, and keeps the webservice-queue worker
' running from a timer.
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Does two independent jobs. It queues a good-quantity report when Report_good_qty is set, and
    ''' it pushes the value into the running order's good quantity when Adjust_good_quantity_order
    ''' is set. The order number for the report is the current value of the parameter named by
    ''' Report_good_qty_link, read as a string.
    ''' </summary>
    Private Sub check_good_qty(processParameter As ProcessParameter)
        Try
            If processParameter IsNot Nothing Then
                If processParameter.Report_good_qty Then
                    ' A missing value leaves the whole method, so the order-quantity adjustment
                    ' further down is skipped as well.
                    If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then
                        add_to_logg_queue("frmOPC_Connector - process parameter is nothing", modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                        Exit Sub
                    End If

                    ' -1 means no linked order parameter. Exit Sub here also skips the
                    ' Adjust_good_quantity_order block below, and nothing is logged.
                    If processParameter.Report_good_qty_link = -1 Then Exit Sub

                    ' The value is an Object, so this is a late-bound comparison. Zero or a
                    ' negative quantity is logged and not reported, but the adjustment block still
                    ' runs.
                    If processParameter.vtqItem.Value > 0 Then
                        ' If the link record is not in the dictionary, nothing is reported and
                        ' nothing is logged.
                        If dictProcess_parameters.ContainsKey(processParameter.Report_good_qty_link) Then
                            Dim sageOfNumber As String = dictProcess_parameters(processParameter.Report_good_qty_link).vtqItem.Value

                            Dim counter_string As String
                            ' Only for these two company ids is the previous value added to the
                            ' report text. For example, a Last_value of 120 gives "Automatic
                            ' Report. Counter: 120".
                            If StrCompany_id = "5011" Or StrCompany_id = "1001" Then
                                counter_string = " Counter: " & processParameter.Last_value
                            Else
                                counter_string = ""
                            End If

                            ' An empty order number (the linked parameter has no current order)
                            ' stops the report, and the skip is logged.
                            If Not String.IsNullOrEmpty(sageOfNumber) Then
                                wsWrite_queue.addValue(New Opc_connector_report_good_qty(StrCompany_id, StrCompany_key, sageOfNumber, processParameter.vtqItem.Value, processParameter.Machine_id, "OPC", "Automatic Report." & counter_string, processParameter.Good_Cycle))
                                ' This extra trace is written only when company_id is 5011 and the
                                ' parameter is record 1.
                                If company_id = "5011" And processParameter.Record_no = 1 Then add_to_logg_queue("frmOpc_connector - check_good_qty, Queued report on order: " & sageOfNumber & " with quantity: " & CDbl(processParameter.vtqItem.Value) & " on machine: " & processParameter.Machine_id, modOpc_logg_level.LOGG_EXCEPTION, processParameter.Machine_id, "")
                            Else
                                add_to_logg_queue("frmOpc_connector - check_good_qty, parameter " & processParameter.Record_no & ": " & processParameter.Parameter_name & " on machine " & processParameter.Machine_id & " order_no is blank. No report will be performed.", -1, Nothing, "")
                            End If
                        End If
                    Else
                        add_to_logg_queue("frmOpc_connector - check_good_qty, parameter " & processParameter.Record_no & ": " & processParameter.Parameter_name & " on machine " & processParameter.Machine_id & " quantity reported is 0. No report will be performed.", -1, Nothing, "")
                    End If
                Else
                    ' Same restricted trace, for parameters that do not report good quantity.
                    If company_id = "5011" And processParameter.Record_no = 1 Then add_to_logg_queue("frmOpc_connector - check_good_qty, Item is not set to report good qty:" & processParameter.Parameter_name, modOpc_logg_level.LOGG_EXCEPTION, processParameter.Machine_id, "")
                End If

                If processParameter.Adjust_good_quantity_order Then
                    ' Update_Counter of 1 or less means this is the first value received. That
                    ' value is only logged, so the initial read does not overwrite the order
                    ' quantity.
                    If processParameter.Update_Counter > 1 Then
                        add_to_logg_queue("frmOpc_connector - check_good_qty, Change running order qty on machine " & processParameter.Machine_id & " to " & processParameter.vtqItem.Value, -1, Nothing, "")
                        ' Builds a JSON request for the set_order_good_quantity function, with the
                        ' machine and the raw current value.
                        Dim bj As New FensavoJsonSendData(FensavoJsonFunctions.Functions.set_order_good_quantity)
                        bj.AddValue("machine_id", processParameter.Machine_id)
                        bj.AddValue("good_qty", processParameter.vtqItem.Value)
                        ' Execute returns its result directly, so this check waits for the request
                        ' to finish. A result that is not ValidReturnData is only logged. It is
                        ' not retried.
                        Dim obj As FensavoReturnData = bj.Execute
                        If Not obj.ValidReturnData Then
                            add_to_logg_queue("frmOpc_connector - check_good_qty, unable to set quantity. ReturnData: " & obj.ToString(), -1, Nothing, "")
                        End If
                    Else
                        add_to_logg_queue("frmOpc_connector - check_good_qty, First change of value. Do not change running order qty on machine " & processParameter.Machine_id & " to " & processParameter.vtqItem.Value, -1, Nothing, "")
                    End If
                End If

            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - check_good_qty, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Reports scrap when the current value falls inside the trigger range and enough updates have
    ''' passed. Scrap_type 1 reports an amount, taken from this value or from a linked parameter.
    ''' Scrap_type 0 reports one piece per trigger. The scrap code can depend on whether the machine
    ''' is currently in setup.
    ''' </summary>
    Private Sub check_scrap(processParameter As ProcessParameter)
        Try
            If processParameter IsNot Nothing Then
                ' Scrap is off when both the normal and the setup reason are "none". The method
                ' returns before any logging.
                If processParameter.Scrap_reason_for_trigger = "none" And processParameter.Scrap_reason_for_trigger_setup = "none" Then Exit Sub

                add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " and scrap reason: " & processParameter.Scrap_reason_for_trigger, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")


                If processParameter.vtqItem Is Nothing OrElse processParameter.vtqItem.Value Is Nothing Then Exit Sub

                ' The test is strictly greater. With intMin_count_before_scrap = 2, the third
                ' update is the first one that can report.
                If processParameter.Update_Counter > intMin_count_before_scrap Then
                    Dim value As Double
                    ' Boolean items map True to 1.0 and False to 0.0 so they fit the numeric
                    ' trigger range. For example, lower "1" and upper "1" fire only on True.
                    If TypeOf (processParameter.vtqItem.Value) Is Boolean Then
                        If CBool(processParameter.vtqItem.Value) Then
                            value = 1.0
                        Else
                            value = 0.0
                        End If
                    Else
                        value = CDbl(processParameter.vtqItem.Value)
                    End If

                    add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " and value: " & processParameter.vtqItem.Value.ToString() & " converted to: " & value.ToString, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")

                    ' Both bounds are inclusive. They are stored as strings and parsed with
                    ' StringToDouble on every check.
                    If value >= StringToDouble(processParameter.Scrap_trigger_lower) And value <= StringToDouble(processParameter.Scrap_trigger_upper) Then
                        add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " between upper and lower value (" & processParameter.Scrap_trigger_lower & " <= " & value & " <= " & processParameter.Scrap_trigger_upper & ")", modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                        ' Machine status is loaded synchronously on each trigger. bIsSetup stays
                        ' False if the dataset is invalid or has no row for this machine. If
                        ' several rows match, the last one wins.
                        Dim currentStatus As DataSet = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.StatusViewClient, False))
                        Dim bIsSetup As Boolean
                        If ds_is_valid(currentStatus) = True Then
                            Dim r As DataRow
                            For Each r In currentStatus.Tables(0).Rows
                                If r("machine_id") = processParameter.Machine_id Then
                                    ' A DBNull setup_time counts as not in setup. Any other value
                                    ' is used as the Boolean setup flag.
                                    bIsSetup = IIf(IsDBNull(r("setup_time")) = True, False, r("setup_time"))
                                End If
                            Next
                        End If
                        add_to_logg_queue("chec_scrap isSetup: " & bIsSetup, -1, Nothing, "")
                        Dim wValue As Webservice_Write
                        Dim scrap_number As String

                        ' Any Scrap_type other than 0 or 1 leaves wValue as Nothing, so nothing is
                        ' queued.
                        Select Case processParameter.Scrap_type
                            Case 1
                                add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " check SCRAP_TYPE_ACTUAL_VALUE", modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                Dim scrap_value As Double
                                ' The amount comes from the linked parameter only if the link is
                                ' set and present in the dictionary. Otherwise it is this
                                ' parameter's own value.
                                If processParameter.Value_from_other_process_value_record_link <> -1 AndAlso
                                    dictProcess_parameters.ContainsKey(processParameter.Value_from_other_process_value_record_link) Then
                                    scrap_value = CDbl(dictProcess_parameters(processParameter.Value_from_other_process_value_record_link).vtqItem.Value)
                                    add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " scrap_value from other process value: " & processParameter.Value_from_other_process_value_record_link, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                Else
                                    scrap_value = CDbl(processParameter.vtqItem.Value)
                                End If

                                If processParameter.Scrap_code_from_other_process_value_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(processParameter.Scrap_code_from_other_process_value_record_link) Then
                                    ' For company 5119 the scrap code is read live from the linked
                                    ' OPC item through EasyDA, not from its cached vtqItem. If the
                                    ' read throws, the code is set to "none", which blocks the
                                    ' report below. An empty result gives an empty code, which
                                    ' does not block it.
                                    If StrCompany_id = "5119" Then
                                        Try
                                            Dim readArguments As DAReadItemArguments() = {
                                        New DAReadItemArguments(
                                        dictProcess_parameters(processParameter.Scrap_code_from_other_process_value_record_link).Opc_machine_name,
                                        dictProcess_parameters(processParameter.Scrap_code_from_other_process_value_record_link).Opc_server_class,
                                        dictProcess_parameters(processParameter.Scrap_code_from_other_process_value_record_link).Opc_item,
                                        0)}
                                            Dim result = EasyDA.ReadMultipleItemValues(readArguments)
                                            If result IsNot Nothing AndAlso result.Length > 0 Then
                                                scrap_number = result(0).Value
                                            Else
                                                scrap_number = ""
                                            End If
                                        Catch ex As Exception
                                            add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & ", exception: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                            scrap_number = "none"
                                        End Try
                                    Else
                                        scrap_number = CStr(dictProcess_parameters(processParameter.Scrap_code_from_other_process_value_record_link).vtqItem.Value)
                                    End If
                                    add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " scrap code from other process value: " & processParameter.Scrap_code_from_other_process_value_record_link, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                Else
                                    ' With no scrap-code link, the parameter chooses its code from
                                    ' the setup flag.
                                    scrap_number = processParameter.GetScrapCode(bIsSetup)
                                End If
                                add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " scrap_value is: " & scrap_value.ToString & " and scrap_code is: " & scrap_number, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")

                                ' Both amount bounds are exclusive. With Minimum 0 and Maximum
                                ' 100, an amount of 0.5 or 99.9 is reported, but 0 or 100 is not.
                                ' A code of "none" also suppresses the report.
                                If scrap_value > processParameter.Minimum_scrap_amount AndAlso scrap_value < processParameter.Maximum_scrap_amount AndAlso scrap_number <> "none" Then
                                    add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " scrap_value is above minimum scrap amount: " & processParameter.Minimum_scrap_amount.ToString, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                    wValue = New Opc_connector_report_scrap_qty(company_id, company_key, scrap_value, processParameter.Machine_id, scrap_number, processParameter.Ignore_stop_reason_on_scrap, processParameter.Scrap_cycle)
                                    ' Optionally attaches an OPC write to the report as
                                    ' ReturnValueOnSuccess. It targets the linked parameter's
                                    ' address and type, and the value written is
                                    ' Write_to_process_value_after_scrap_value.
                                    If processParameter.Write_to_process_value_after_scrap_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(processParameter.Write_to_process_value_after_scrap_record_link) Then
                                        wValue.ReturnValueOnSuccess = New OPC_Write_Value(New OPC_Address(dictProcess_parameters(processParameter.Write_to_process_value_after_scrap_record_link).Opc_machine_name, dictProcess_parameters(processParameter.Write_to_process_value_after_scrap_record_link).Opc_item, dictProcess_parameters(processParameter.Write_to_process_value_after_scrap_record_link).Opc_server_class), processParameter.Write_to_process_value_after_scrap_value, 0, dictProcess_parameters(processParameter.Write_to_process_value_after_scrap_record_link).Process_parameter_type)
                                    End If
                                Else
                                    add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " scrap_value is below minimum scrap amount: " & processParameter.Minimum_scrap_amount.ToString & " or above: " & processParameter.Maximum_scrap_amount.ToString, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                                End If
                            ' Type 0 always reports a quantity of 1.0, whatever the size of the
                            ' value.
                            Case 0
                                Dim scrap_code As String = processParameter.GetScrapCode(bIsSetup)
                                If scrap_code <> "none" Then
                                    wValue = New Opc_connector_report_scrap_qty(company_id, company_key, 1.0, processParameter.Machine_id, scrap_code, processParameter.Ignore_stop_reason_on_scrap, processParameter.Scrap_cycle)
                                Else
                                    add_to_logg_queue("Scrap_code: " & scrap_code & " is not usable for scrap.", -1, Nothing, "")
                                End If
                        End Select

                        ' wValue is Nothing whenever a branch above decided not to report.
                        If wValue IsNot Nothing Then
                            wsWrite_queue.addValue(wValue)
                        End If
                    Else
                        add_to_logg_queue("check_scrap on processParameter " & processParameter.Record_no & " if outside limits", modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
                    End If

                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - check_scrap, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub


    ''' <summary>
    ''' Asks the parameter for its exceeded limit and acts on the limit's action. An alarm is
    ''' written only while isAlarmAllowed, and AlarmTriggered is called right after each alarm
    ''' write. OPC actions go to write_opc_limit.
    ''' </summary>
    Private Sub check_limit_breach(processParameter As ProcessParameter)
        Try
            If processParameter.isLimitsExceeded Then
                Dim exceededLimit As OPC_Limit = processParameter.getExceededLimit
                If exceededLimit IsNot Nothing Then
                    Select Case exceededLimit.intLimit_action
                        Case OPC_Limit.OPC_Action.Alarm
                            If exceededLimit.isAlarmAllowed Then
                                write_alarm_limit(exceededLimit, processParameter)
                                exceededLimit.AlarmTriggered()
                            End If
                        Case OPC_Limit.OPC_Action.AlarmAndOPC
                            If exceededLimit.isAlarmAllowed Then
                                write_alarm_limit(exceededLimit, processParameter)
                                exceededLimit.AlarmTriggered()
                            End If
                            write_opc_limit(exceededLimit)
                        Case OPC_Limit.OPC_Action.OPC
                            write_opc_limit(exceededLimit)
                        Case OPC_Limit.OPC_Action.NoAction
                    End Select
                    ' clear() runs for every action, including NoAction and alarms that were not
                    ' allowed, once a limit has been returned.
                    exceededLimit.clear()
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - check_limit_breach, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds an INSERT for an open alarm (status 'N', start time from the local clock) and puts it
    ''' on the SQL queue at high priority, with no other work here. Each text value has its single
    ''' quotes doubled, so a value of a'b is stored as 'a''b'. Record_no is inserted unquoted, as a
    ''' number.
    ''' </summary>
    Public Sub write_alarm_limit(opcLimit As OPC_Limit, processParameter As ProcessParameter)
        Try

            ' An empty string is stored when there is no VTQ or no value, so the opc_value column
            ' never gets a null.
            Dim currentValue As String
            If processParameter.vtqItem IsNot Nothing Then
                If processParameter.vtqItem.Value Is Nothing Then
                    currentValue = ""
                Else
                    currentValue = processParameter.vtqItem.Value.ToString()
                End If
            Else
                currentValue = ""
            End If

            Dim StrSQL As String
            StrSQL = "INSERT INTO object_machine_alarm_transaction(company_id, machine_id, alarm_id, alarm_start_time, alarm_status, opc_value, opc_item_record_link)" & vbNewLine
            StrSQL = StrSQL & "VALUES('" & Replace(StrCompany_id, "'", "''") & "', '" & Replace(processParameter.Machine_id, "'", "''") & "', '" & Replace(opcLimit.strLimit_alarm_code, "'", "''") & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 'N', '" & Replace(currentValue, "'", "''") & "', " & processParameter.Record_no & ")"
            add_to_sql_write_queue(New SQL_Write(StrSQL, strSystem_connection_string, 5, SQL_Write.Priority.High))
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - write_alarm_limit, message: " & ex.Message, -1, Nothing, "")
        End Try

    End Sub

    ''' <summary>
    ''' Queues a cycle-time update with the raw current value for parameters marked
    ''' Use_as_cycle_time. vtqItem is not checked here. A failure is caught and logged.
    ''' </summary>
    Private Sub update_cycle_time(processParameter As ProcessParameter)
        Try
            If processParameter IsNot Nothing Then
                If processParameter.Use_as_cycle_time Then
                    Dim wValue As New Opc_connector_update_cycle_time(company_id, company_key, processParameter.Machine_id, processParameter.vtqItem.Value)
                    wsWrite_queue.addValue(wValue)
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - check_scrap, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try

    End Sub

    ''' <summary>
    ''' Each LoggValue handler below forwards the text at LOGG_EXCEPTION level. The third argument
    ''' is a fixed source tag, such as "file_row", or Nothing for some managers.
    ''' </summary>
    Public Sub cadasSubscriptionManager_LoggValue(ByVal loggText As String) Handles cadasSubscriptionManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "file_row", "")
    End Sub

    Public Sub sqlSubscriptionManager_LoggValue(ByVal loggText As String) Handles sqlSubscriptionManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
    End Sub

    Public Sub csvReaderManager_LoggValue(ByVal loggText As String) Handles csvReaderManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "csv_reader", "")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it receives events only after it is attached with
    ''' AddHandler. The same applies to the other handlers without one.
    ''' </summary>
    Public Sub cpkSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "cpk", "")
    End Sub

    Public Sub csvSubscriptionManager_LoggValue(ByVal loggText As String) Handles csvSubscriptionManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "csv_lines", "")
    End Sub

    Public Sub wittraSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "wittra", "")
    End Sub

    Public Sub StopReasonSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "stop_reason", "")
    End Sub

    Public Sub compareSubscriptionManager_LoggValue(ByVal loggText As String) Handles compareSubscriptionManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
    End Sub

    Public Sub arithmeticSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
    End Sub

    Public Sub cloneValueSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
    End Sub

    Public Sub fileFetcherManager_LoggValue(ByVal loggText As String) Handles fileFetcherManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "file_fetcher", "")
    End Sub

    Public Sub udpSubscriptionManager_LoggValue(ByVal loggText As String) Handles udpSubscriptionManager.LoggValue
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "udp_manager", "")
    End Sub

    Public Sub mqttSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "mqtt_manager", "")
    End Sub

    Public Sub heartbeatManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
    End Sub

    Public Sub httpSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "http_request", "")
    End Sub

    ''' <summary>
    ''' Module log lines are written only while cbxLogg_modules is checked. The module name is
    ''' passed both as the source and as the fourth argument.
    ''' </summary>
    Public Sub processValueModule_LoggValue(ByVal loggText As String, ByVal moduleName As String)
        If cbxLogg_modules.Checked Then
            add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, moduleName, moduleName)
        End If
    End Sub

    Public Sub statusViewManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "status_manager", "")
    End Sub

    Public Sub intervalSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "interval_manager", "")
    End Sub

    Public Sub constantSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "constant_manager", "")
    End Sub

    Public Sub opcUaSubscriptionManager_LoggValue(ByVal loggText As String)
        add_to_logg_queue(loggText, modOpc_logg_level.LOGG_EXCEPTION, "opc_ua", "")
    End Sub

    ''' <summary>
    ''' Modules hand finished SQL statements to the shared SQL queue through this handler. Nothing
    ''' is ignored.
    ''' </summary>
    Public Sub processValueModule_ExecuteSQL(sqlWrite As SQL_Write)
        If sqlWrite IsNot Nothing Then
            add_to_sql_write_queue(sqlWrite)
        End If
    End Sub

    ''' <summary>
    ''' When the heartbeat stops, this runs the restart file if it exists, sends an email system
    ''' message, and closes the form. A failed start or a failed mail is only logged, and the close
    ''' still happens. Only an exception outside the inner Try skips the close.
    ''' </summary>
    Public Sub heartbeatManager_HeartbeatStopped()
        Try

            add_to_logg_queue("Heartbeat stopped", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            add_to_logg_queue("Looking for file " & strHeartbeat_restart_file, modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            If My.Computer.FileSystem.FileExists(strHeartbeat_restart_file) Then
                add_to_logg_queue("Trying to execute file", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
                Try
                    ' UseShellExecute must be False for output redirection. The window is hidden,
                    ' and the redirected streams are not read here.
                    Dim p As System.Diagnostics.ProcessStartInfo = New System.Diagnostics.ProcessStartInfo(strHeartbeat_restart_file)
                    p.RedirectStandardError = True
                    p.RedirectStandardOutput = True
                    p.CreateNoWindow = False
                    p.WindowStyle = ProcessWindowStyle.Hidden
                    p.UseShellExecute = False
                    System.Diagnostics.Process.Start(p)
                    add_to_logg_queue("File executed", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
                Catch ex As Exception
                    add_to_logg_queue("Exception while executing file, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
                End Try
            Else
                add_to_logg_queue("File not found", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            End If

            ' Sends through the "email" channel, with the subject and body naming company_id. The
            ' Boolean result decides which log line is written.
            If objws.fensavo_create_system_message_15_2_157(company_id, company_key, "email", "", "", "OPC-Connector: Heartbeat stopped at " & company_id, "Heartbeat stopped at " & company_id, True) Then
                add_to_logg_queue("Mail sent", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            Else
                add_to_logg_queue("Failed to send email", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            End If

            add_to_logg_queue("Stopping program", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
            Me.Close()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - heartbeatManager_HeartbeatStopped", modOpc_logg_level.LOGG_EXCEPTION, "heartbeat", "")
        End Try
    End Sub

    ''' <summary>
    ''' Attaches the module's log and SQL events to this form, adds it to lstModules, and rebuilds
    ''' the list box from the whole list so it shows lstModules in order. Adding the same module
    ''' twice attaches its handlers twice and lists it twice.
    ''' </summary>
    Private Sub AddModule(ByRef newModule As ProcessValueModule)
        AddHandler newModule.LoggValue, AddressOf processValueModule_LoggValue
        AddHandler newModule.ExecuteSQL, AddressOf processValueModule_ExecuteSQL
        lstModules.Add(newModule)
        lbxModules.Items.Clear()
        lbxModules.Items.AddRange(lstModules.ToArray())
    End Sub

    ''' <summary>
    ''' Returns module settings keyed by lower-cased parameter name. DBNull becomes "", empty names
    ''' are skipped, and the first row wins for duplicates. For example, rows "Port"=1 and "PORT"=2
    ''' give {"port": "1"}. On an invalid dataset or an exception, the result is empty but never
    ''' Nothing.
    ''' </summary>
    Private Function GetModuleSettings(machine_id As String, special_function As Integer, module_name As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)

        Try
            Dim parameter_name As String
            Dim parameter_value As String

            add_to_logg_queue("Machine_id: " & machine_id & ", special_function: " & special_function.ToString() & ", module_name: " & module_name, -1, Nothing, "")


            Dim currentStatus As DataSet = objws.fensavo_get_module_settings(company_id, company_key, machine_id, special_function, module_name)
            If ds_is_valid(currentStatus) = True Then
                Dim r As DataRow
                For Each r In currentStatus.Tables(0).Rows
                    parameter_name = IIf(IsDBNull(r("parameter_name")) = True, "", r("parameter_name"))
                    parameter_value = IIf(IsDBNull(r("parameter_value")) = True, "", r("parameter_value"))
                    If String.IsNullOrEmpty(parameter_name) = False Then
                        parameter_name = parameter_name.ToLower()
                        If result.ContainsKey(parameter_name) = False Then
                            result.Add(parameter_name, parameter_value)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - GetModuleSettings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Starts the queue worker only when it is idle. Ticks that arrive during a run do nothing, so
    ''' only one run is ever active at a time.
    ''' </summary>
    Private Sub tmrStart_bgwWrite_from_ws_queue_Tick(sender As Object, e As EventArgs) Handles tmrStart_bgwWrite_from_ws_queue.Tick
        Try
            If Not bgwWrite_from_ws_queue.IsBusy Then
                bgwWrite_from_ws_queue.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrStart_bgwWrite_from_ws_queue_Tick, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub
End Class
