' Runs the form's background loops, which move queued work out to OPC servers, the database and
' log files, and keeps the queue progress bars up to date. Each worker has a start timer that
' launches it whenever it is not busy, so a worker that stops after cancellation or an unhandled
' exception is started again on a later tick. The OPC and SQL workers drain their queues only
' while their checkboxes are ticked. The cpk worker and the alarm logic add new rows to the SQL
' queues, so they feed the SQL worker rather than write directly. Timer-driven fetches refresh
' process value limits, and Ctrl-key shortcuts open diagnostic windows on the shared queues and
' dictionaries.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading
Imports DorvaRio.Worksheet_order_planning
Imports DevExpress.Utils.Animation
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OperationModel

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form


#Region "Actions triggered by timers"
    ''' <summary>
    ''' Applies a new log level from the slider and rebuilds the logging group box caption from it.
    ''' Levels 0 to 5 each add a label; any other value leaves only "Logging: n - ".
    ''' </summary>
    Private Sub tbLogg_level_ValueChanged(sender As Object, e As EventArgs) Handles tbLogg_level.ValueChanged


        Try
            ' Level 5 or higher must be confirmed before it is stored in LoggLevel.
            If tbLogg_level.Value >= 5 Then 'This has it's own confirm message since it's such a high level that needs confirmation on.
                If MessageBox.Show("Setting log level 5 will result in very large log files and decreased performance. Are you sure you want to set this logg level?", "Log level warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then
                    ' Setting Value here raises this handler again with the old level, and that
                    ' call rebuilds the caption for it.
                    tbLogg_level.Value = LoggLevel 'Reset to previous level
                    Exit Sub
                End If
            End If

            LoggLevel = tbLogg_level.Value 'Updating the LoggLevel will change the header in the logg window

            ' The caption is built in two steps: the number first, then the level name from the
            ' Select below. For example, level 3 gives "Logging: 3 - Write OPC".
            gbxLogging.Text = ("Logging: " & LoggLevel.ToString() & " - ")


            Select Case LoggLevel
                Case 0
                    gbxLogging.Text = gbxLogging.Text & "Only Exceptions"
                Case 1
                    gbxLogging.Text = gbxLogging.Text & "Machine status"
                Case 2
                    gbxLogging.Text = gbxLogging.Text & "Copy to Fensavo"
                Case 3
                    gbxLogging.Text = gbxLogging.Text & "Write OPC"
                Case 4
                    gbxLogging.Text = gbxLogging.Text & "Read OPC"
                Case 5
                    gbxLogging.Text = gbxLogging.Text & "Subscription"
            End Select

            add_to_logg_queue("frmOpc_connector - tbLogg_level_ValueChanged, LoggLevel: " & LoggLevel.ToString())

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tbLogg_level_ValueChanged, message: " & ex.Message)
        End Try
    End Sub


    'This timer is disable, and in order to use it the enable button has to be added
    Private Sub tmrStart_copy_to_fensavo_Tick(sender As Object, e As EventArgs) Handles tmrStart_copy_to_fensavo.Tick

        ' Starts the copy worker only if it is idle. The Finally block turns the timer off every
        ' time, so each enable gives at most one start.
        Try
            If Not bwCopy_to_fensavo.IsBusy Then
                bwCopy_to_fensavo.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrStart_copy_to_fensavo_Tick, message: " & ex.Message)
        Finally
            tmrStart_copy_to_fensavo.Enabled = False
        End Try

    End Sub
    ''' <summary>
    ''' Runs on a worker thread and fetches the current process value limits for the company. It
    ''' stores only the first table, or Nothing when the DataSet fails the validity check. If the
    ''' call throws, dtProcess_value_limits keeps its old value, and the completed handler applies
    ''' that value again.
    ''' </summary>
    Private Sub bgwGet_process_value_limits_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_process_value_limits.DoWork
        Try
            Dim ds As DataSet = objws.fensavo_get_work_order_process_value_limits(StrCompany_id, StrCompany_key)
            If modShared.ds_is_valid(ds) Then
                dtProcess_value_limits = ds.Tables(0)
            Else
                dtProcess_value_limits = Nothing
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwGet_process_value_limits_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the fetch and makes every process parameter's limit handler match the fetched
    ''' table. A parameter with a matching row gets a handler, one without a row loses it, and a
    ''' null table removes all handlers.
    ''' </summary>
    Private Sub bgwGet_process_value_limits_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_process_value_limits.RunWorkerCompleted

        Try
            If dtProcess_value_limits IsNot Nothing Then
                For Each pp As ProcessParameter In dictProcess_parameters.Values
                    ' Matches rows on the parameter's Record_no. For example, Record_no 42 gives
                    ' the filter "record_link_process_value = 42". Only the first matching row is
                    ' used below.
                    Dim lstrows() As DataRow = dtProcess_value_limits.Select("record_link_process_value = " & pp.Record_no.ToString)
                    'In Fensavo cloud there is currently only one limit handler per process_parameter, thus the if clause assumes that
                    If lstrows.Length > 0 Then 'We have a handler and need to update it or create it.
                        'Only refresh cpk-values when there is a new limit to start from, thus if they have been set manually the recording is continued.
                        If pp.Limit_Handler IsNot Nothing Then
                            ' The handler is replaced only when the row is a different limit
                            ' record. If the handler's record_no is 12 and the row's is also 12,
                            ' the existing handler and its cpk data are kept; a row with record_no
                            ' 15 replaces it.
                            If pp.Limit_Handler.record_no <> lstrows(0)("record_no") Then
                                pp.addLimitHandler(lstrows(0))
                            End If
                        Else
                            pp.addLimitHandler(lstrows(0)) 'There is no existing limit handler
                        End If
                    Else 'We have no handler and have to make sure we don't have a handler.
                        pp.removeLimitHandler()
                    End If
                Next
            Else 'We have no limits at all, remove all limit handlers!
                For Each pp As ProcessParameter In dictProcess_parameters.Values
                    pp.removeLimitHandler()
                Next

            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwGet_process_value_limits_RunWorkerCompleted, message: " & ex.Message)
        End Try

        ' The tick handler turns this timer off before it starts the worker, so the next interval
        ' is counted only from here. A fetch therefore never overlaps the previous one, and a slow
        ' fetch delays the next one rather than stacking up.
        tmrGet_process_value_limits.Enabled = True
    End Sub

    'Get the latest set process value limits
    Private Sub tmrGet_process_value_limits_Tick(sender As Object, e As EventArgs) Handles tmrGet_process_value_limits.Tick
        Try
            If Not bgwGet_process_value_limits.IsBusy Then
                ' If the worker is still busy, the timer stays enabled and simply tries again on
                ' its next tick.
                tmrGet_process_value_limits.Enabled = False
                bgwGet_process_value_limits.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrGet_process_value_limits_Tick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Long-running loop that takes values off the OPC write queue and writes each one to an OPC
    ''' Classic or OPC UA server. It keeps running until cancellation is requested. Between drains
    ''' it reports progress and waits 50 ms.
    ''' </summary>
    Private Sub bgwWrite_from_opc_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWrite_from_opc_queue.DoWork
        Try
            Do Until bgwWrite_from_opc_queue.CancellationPending
                ' The inner loop drains the queue while the checkbox is ticked. Unticking the box
                ' pauses writing without stopping the worker.
                Do While (opcWrite_queue.Count > 0 And cbxOpc_queue_active.Checked)
                    Try
                        ' The count is checked again before Pop, so the queue can only be popped
                        ' when it is not empty.
                        If opcWrite_queue.Count > 0 Then
                            Dim writeValue As OPC_Write_Value = opcWrite_queue.Pop()

                            ' The type is compared in lower case, so "OPC" and "Opc-UA" also
                            ' match. An item of any other type is popped and not written, although
                            ' its delay still applies.
                            Select Case writeValue.strProcess_parameter_type.ToLower
                                Case "opc"
                                    ' For OPC Classic, the server is located by machine name and
                                    ' server class, and the write goes through the shared EasyDA
                                    ' client.
                                    Dim ds_desc As OpcLabs.EasyOpc.ServerDescriptor = New OpcLabs.EasyOpc.ServerDescriptor()
                                    ds_desc.MachineName = writeValue.opcAddress.strMachine_name
                                    ds_desc.ServerClass = writeValue.opcAddress.strServer_class
                                    Dim da_desc As OpcLabs.EasyOpc.DataAccess.DAItemDescriptor = New OpcLabs.EasyOpc.DataAccess.DAItemDescriptor(writeValue.opcAddress.strOpc_item)

                                    OpcLabs.EasyOpc.DataAccess.IEasyDAClientExtension.WriteItemValue(EasyDA, ds_desc, da_desc, writeValue.strValue)
                                Case "opc-ua"
                                    ' For OPC UA, a new client is created for each item. The
                                    ' endpoint and node descriptors are built from the machine
                                    ' name and item strings through implicit conversion.
                                    Dim easyUAClient As EasyUAClient = New EasyUAClient()
                                    Dim uaWriteArgumentsList = New List(Of UAWriteArguments)
                                    Dim endpointDescriptor As UAEndpointDescriptor = writeValue.opcAddress.strMachine_name
                                    Dim nodeDescriptor As UANodeDescriptor = writeValue.opcAddress.strOpc_item
                                    Dim uaWriteArguments = New UAWriteArguments(New UAWriteValueArguments(endpointDescriptor, nodeDescriptor))
                                    uaWriteArguments.AttributeData.Value = writeValue.strValue
                                    uaWriteArgumentsList.Add(uaWriteArguments)

                                    add_to_logg_queue("bgwWrite_from_opc_queue_DoWork, Trying to write OPC-UA value. endpointDescriptor: " & endpointDescriptor.ToString() & ", nodeDescriptor: " & nodeDescriptor.ToString() & ", value: " & writeValue.strValue)
                                    ' WriteMultiple reports failures through the OperationResult
                                    ' array, so each result is checked and logged on its own.
                                    Dim operationResults As OpcLabs.BaseLib.OperationModel.OperationResult() = easyUAClient.WriteMultiple(uaWriteArgumentsList.ToArray)
                                    For Each opRes In operationResults
                                        If Not opRes.Succeeded Then
                                            add_to_logg_queue("bgwWrite_from_opc_queue_DoWork, Unable to write OPC-UA value. Message: " & opRes.Exception.GetBaseException().Message)
                                        Else
                                            add_to_logg_queue("bgwWrite_from_opc_queue_DoWork, Written OPC-UA value. ")
                                        End If
                                    Next

                            End Select

                            ' Waits after a write when the item asks for a delay, capped at 30 s.
                            ' For example, intDelay 45000 sleeps 30000 ms and intDelay 0 does not
                            ' sleep.
                            If writeValue.intDelay > 0 Then
                                Thread.Sleep(Math.Min(writeValue.intDelay, 30000))
                            End If
                        End If
                    Catch ex As Exception
                        ' A failure on one item is logged together with its inner exception, and
                        ' the loop moves on to the next item.
                        Dim msg As String = "Exception in frmOpc_connector - bgwWrite_from_opc_queue, message: " & ex.Message
                        If ex.InnerException IsNot Nothing Then
                            msg = msg & ". Inner exception: " & ex.InnerException.Message
                        End If
                        add_to_logg_queue(msg)
                    End Try
                Loop
                ' Reports progress after each drain, so the ProgressChanged handler on the UI
                ' thread can update the queue bar.
                bgwWrite_from_opc_queue.ReportProgress(0)
                Thread.Sleep(50)
            Loop
        Catch ex As Exception
            Dim msg As String = "Exception in frmOpc_connector - bgwWrite_from_opc_queue, message: " & ex.Message
            If ex.InnerException IsNot Nothing Then
                msg = msg & ". Inner exception: " & ex.InnerException.Message
            End If
            add_to_logg_queue(msg)
        End Try
    End Sub

    ''' <summary>
    ''' Acts as a watchdog for the OPC write worker. It pauses its own timer while it checks, and
    ''' restarts the worker if the worker has stopped, for example after CancelAsync.
    ''' </summary>
    Private Sub tmrStart_bgwWrite_from_opc_queue_Tick(sender As Object, e As EventArgs) Handles tmrStart_bgwWrite_from_opc_queue.Tick
        tmrStart_bgwWrite_from_opc_queue.Enabled = False
        Try
            If Not bgwWrite_from_opc_queue.IsBusy Then
                bgwWrite_from_opc_queue.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrStart_bgwWrite_from_opc_queue_Tick, message: " & ex.Message)
        End Try
        tmrStart_bgwWrite_from_opc_queue.Enabled = True
    End Sub

    ''' <summary>
    ''' Ctrl-key shortcuts that open diagnostic and analyzer windows. Each key is matched by
    ''' comparing the name of the KeyCode enum value with a letter.
    ''' </summary>
    Private Sub frmOpc_connector_KeyDown(sender As Object, e As KeyEventArgs)

        'https://msdn.microsoft.com/en-us/library/aa974349%28v=vs.71%29.aspx
        Try
            If e.Control And e.KeyCode.ToString() = "A" Then
                If dictProcess_parameters IsNot Nothing AndAlso dictProcess_parameters.Count > 0 Then
                    ' Asks the OPC write worker to stop before the chooser opens. The start timer
                    ' will restart it on a later tick.
                    bgwWrite_from_opc_queue.CancelAsync()
                    Dim lstProcessParameters As List(Of ProcessParameter) = New List(Of ProcessParameter)()
                    ' The list holds the same ProcessParameter objects, but the chooser cannot add
                    ' to or remove from the dictionary.
                    For Each processParameter In dictProcess_parameters.Values 'Copying the values so we don't pass a reference to the dictionary
                        lstProcessParameters.Add(processParameter)
                    Next

                    Dim itemChooser As frmOPC_item_chooser = New frmOPC_item_chooser(lstProcessParameters)
                    itemChooser.ShowDialog()
                    If itemChooser.SelectedItem IsNot Nothing Then
                        Dim itemAnalyzer As frmOpc_connector_analyzer = New frmOpc_connector_analyzer(itemChooser.SelectedItem)
                        itemAnalyzer.Show()
                    End If
                    itemChooser.Dispose()
                End If
            ElseIf e.Control And e.KeyCode.ToString() = "Q" Then
                Dim queueAnalyzer As frmOpc_connector_queue_analyzer = New frmOpc_connector_queue_analyzer
                ' The queue analyzer receives references to the live queues, so it sees the same
                ' objects the workers pop from.
                queueAnalyzer.OPC_Queue = opcWrite_queue
                queueAnalyzer.High_Priority_SQL_Queue = sqlHigh_priority_write_queue
                queueAnalyzer.Low_Priority_SQL_Queue = sqlLow_priority_write_queue
                queueAnalyzer.Show()

            ElseIf e.Control And e.KeyCode.ToString() = "M" Then
                If dictMachines IsNot Nothing AndAlso dictMachines.Count > 0 Then
                    Dim lstMachines As List(Of OPC_Machine) = New List(Of OPC_Machine)()
                    For Each opcMachine As OPC_Machine In dictMachines.Values
                        lstMachines.Add(opcMachine)
                    Next
                    Dim machineChooser As frmOPC_machine_chooser = New frmOPC_machine_chooser(lstMachines)
                    machineChooser.ShowDialog()
                    If machineChooser.SelectedItem IsNot Nothing Then
                        Dim machineAnalyzer As frmOpc_connector_machine_analyzer = New frmOpc_connector_machine_analyzer(machineChooser.SelectedItem)
                        machineAnalyzer.Show()
                    End If
                    machineChooser.Dispose()
                End If
            ElseIf e.Control And e.KeyCode.ToString() = "P" Then
                ' ToArray takes a snapshot, so the SQL worker can keep popping while the queued
                ' queries are written to log files. Each query is logged at the exception level,
                ' so it is written at every log level.
                For Each write As SQL_Write In sqlHigh_priority_write_queue.ToArray
                    add_to_logg_queue(write.Query, modOpc_logg_level.LOGG_EXCEPTION, "high_priority_queue")
                Next
                For Each write As SQL_Write In sqlLow_priority_write_queue.ToArray
                    add_to_logg_queue(write.Query, modOpc_logg_level.LOGG_EXCEPTION, "low_priority_queue")
                Next
            ElseIf e.Control And e.KeyCode.ToString() = "Z" Then
                Dim zumbachAnalyzer As frmZumbach_analyzer = New frmZumbach_analyzer(zumbach)
                zumbachAnalyzer.Show()
            ElseIf e.Control And e.KeyCode.ToString() = "T" Then
                Dim csvManagerAnalyzer As frmCsv_manager_analyzer = New frmCsv_manager_analyzer(csvSubscriptionManager)
                csvManagerAnalyzer.Show()
            ElseIf e.Control And e.KeyCode.ToString() = "O" Then
                Dim compareManagerAnalyzer As frmCompare_manager_analyzer = New frmCompare_manager_analyzer(compareSubscriptionManager)
                compareManagerAnalyzer.Show()
            ElseIf e.Control And e.KeyCode.ToString() = "F" Then
                Dim fileFetcherManagerAnalyzer As frmFile_fetcher_analyzer = New frmFile_fetcher_analyzer(fileFetcherManager)
                fileFetcherManagerAnalyzer.Show()
            ElseIf e.Control And e.KeyCode.ToString() = "U" Then
                Dim udpManagerAnalyzer As frmUdp_manager_analyzer = New frmUdp_manager_analyzer(udpSubscriptionManager)
                udpManagerAnalyzer.Show()
            ElseIf e.Control And e.KeyCode.ToString() = "R" Then 'Restart subsciptions
                ' After a confirmed resubscription, turning tmrSubscribe off and on again restarts
                ' its interval countdown.
                If MessageBox.Show("Are you sure you want to force a resubscription?", "Subscription", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    resubscribe()
                    tmrSubscribe.Enabled = False
                    tmrSubscribe.Enabled = True
                End If
            ElseIf e.Control And e.KeyCode.ToString() = "D" Then
                Dim moduleChooser As frmModule_chooser = New frmModule_chooser(lstModules)
                moduleChooser.ShowDialog()
                If moduleChooser.SelectedModule IsNot Nothing Then
                    ' Only modules that are not OrderPlanningModule get the not-implemented
                    ' message; selecting an OrderPlanningModule does nothing here.
                    If Not TypeOf moduleChooser.SelectedModule Is OrderPlanningModule Then
                        MsgBox("Module analyzer for " & moduleChooser.SelectedModule.Name & " is not implemented yet.")
                    End If
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - frmOpc_connector_KeyDown, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread and sets the OPC queue bar to the current queue length, or 0 when the
    ''' queue is null.
    ''' </summary>
    Private Sub bgwWrite_from_opc_queue_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles bgwWrite_from_opc_queue.ProgressChanged
        Try
            If opcWrite_queue IsNot Nothing Then
                pbOpc_queue.Value = opcWrite_queue.Count
            Else
                pbOpc_queue.Value = 0
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_opc_queue_ProgressChanged, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Long-running loop that drains both SQL queues, one item at a time. The high-priority queue
    ''' is taken first, and writes that fail are put back until their TTL runs out. It keeps running
    ''' until cancellation is requested.
    ''' </summary>
    Private Sub bgwWrite_from_sql_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWrite_from_sql_queue.DoWork
        Try

            Do Until bgwWrite_from_sql_queue.CancellationPending
                ' Snapshot of the backlog taken before the drain. It is used only to choose the
                ' pause after the drain.
                Dim initialQueueItemsCount As Integer = sqlHigh_priority_write_queue.Count + sqlLow_priority_write_queue.Count

                Do While (sqlHigh_priority_write_queue.Count > 0 Or sqlLow_priority_write_queue.Count > 0) And cbxSql_queue_active.Checked
                    'The high priority queue is always emptied first.
                    'This way we will always prioritise alarms writes before process_values etc.
                    Dim sqlWrite As SQL_Write
                    If sqlHigh_priority_write_queue.Count > 0 Then
                        sqlWrite = sqlHigh_priority_write_queue.Pop()
                    Else
                        sqlWrite = sqlLow_priority_write_queue.Pop()
                    End If

                    ' An item that is null or has no connection string is dropped without being
                    ' written.
                    If sqlWrite IsNot Nothing AndAlso Not String.IsNullOrEmpty(sqlWrite.ConnectionString) Then
                        ' TTL is reduced before the attempt, so it counts attempts. With TTL 5
                        ' there are up to 5 attempts; with TTL 1 there is only one.
                        sqlWrite.TTL -= 1
                        If Not fensavo_execsql_no_return(sqlWrite.Query, sqlWrite.ConnectionString, "bgwWrite_from_sql_queue", "NewDataTable", 15) AndAlso sqlWrite.TTL > 0 Then
                            'Add the written value back on the queue if we were unable to write to the database, but the TTL is higher than 0.
                            add_to_sql_write_queue(sqlWrite)
                        End If

                    End If
                    ' Reports progress after every item, and the 10 ms sleep spaces the database
                    ' writes apart.
                    bgwWrite_from_sql_queue.ReportProgress(1)
                    Thread.Sleep(10)
                Loop

                ' For example, a backlog of 20 items gives a 10 ms pause before the next pass, and
                ' 3 items give 100 ms.
                If initialQueueItemsCount >= 15 Then ' If we have a large enough queue we decrease the wait time
                    Thread.Sleep(10)
                Else
                    Thread.Sleep(100)
                End If

            Loop
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_sql_queue_DoWork, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Watchdog for the SQL write worker. It pauses its timer during the check and starts the
    ''' worker again whenever it is idle.
    ''' </summary>
    Private Sub tmrStart_bgwWrite_from_sql_queue_Tick(sender As Object, e As EventArgs) Handles tmrStart_bgwWrite_from_sql_queue.Tick
        tmrStart_bgwWrite_from_sql_queue.Enabled = False
        Try
            If Not bgwWrite_from_sql_queue.IsBusy Then
                bgwWrite_from_sql_queue.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrStart_bgwWrite_from_sql_queue_Tick, message: " & ex.Message)
        End Try
        tmrStart_bgwWrite_from_sql_queue.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the high- and low-priority queue bars from the current queue lengths, using 0 for a
    ''' null queue.
    ''' </summary>
    Private Sub bgwWrite_from_sql_queue_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles bgwWrite_from_sql_queue.ProgressChanged
        Try
            If sqlHigh_priority_write_queue IsNot Nothing Then
                pbSql_queue_high.Value = sqlHigh_priority_write_queue.Count
            Else
                pbSql_queue_high.Value = 0
            End If
            If sqlLow_priority_write_queue IsNot Nothing Then
                pbSql_queue_low.Value = sqlLow_priority_write_queue.Count
            Else
                pbSql_queue_low.Value = 0
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_sql_queue_ProgressChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a cpk pass whenever the previous pass has finished. This timer is not switched off,
    ''' so a tick that arrives during a running pass is skipped.
    ''' </summary>
    Private Sub tmrCalculate_cpk_value_Tick(sender As Object, e As EventArgs) Handles tmrCalculate_cpk_value.Tick
        Try
            If Not bgwCalculate_cpk_value.IsBusy Then
                bgwCalculate_cpk_value.RunWorkerAsync()
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrCalculate_cpk_value_Tick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For every parameter that has a limit handler with a cpk queue, calculates the cpk. A valid
    ''' result is logged to the linked cpk parameter, and an alarm is raised when it is at or below
    ''' the limit. All database work is queued as SQL_Write items.
    ''' </summary>
    Private Sub bgwCalculate_cpk_value_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCalculate_cpk_value.DoWork
        Try

            If dictProcess_parameters IsNot Nothing Then
                For Each pp As ProcessParameter In dictProcess_parameters.Values
                    If pp IsNot Nothing AndAlso pp.Limit_Handler IsNot Nothing AndAlso pp.Limit_Handler.cpkQueue IsNot Nothing Then
                        pp.Limit_Handler.cpkQueue.CalculateCpk()
                        If pp.Limit_Handler.cpkQueue.ValidCalculation Then
                            ' The machine is looked up by the parameter's Machine_id. A missing
                            ' key throws and is caught by the outer Try, which ends the whole
                            ' pass.
                            Dim om As OPC_Machine = dictMachines(pp.Machine_id)
                            ' The cpk value is written only when a link is set (not -1), the
                            ' machine has logging enabled, and the linked parameter exists in the
                            ' dictionary.
                            If pp.Limit_Handler.intCpk_record_link <> -1 AndAlso om.LoggingEnabled AndAlso dictProcess_parameters.ContainsKey(pp.Limit_Handler.intCpk_record_link) Then 'Cpk needs to be written to the database
                                Dim ppCpk As ProcessParameter = dictProcess_parameters(pp.Limit_Handler.intCpk_record_link)

                                ' Here the decimal point is changed to a comma, while the alarm
                                ' insert below changes commas to points. The two strings must keep
                                ' these forms.
                                Dim cpkValue As String = pp.Limit_Handler.cpkQueue.CpkValue.ToString().Replace(".", ",")
                                Dim cpkFlag As String = "192"
                                ' The same value is queued twice: a history insert at low priority
                                ' with TTL 5, and an update of the current value at high priority
                                ' with TTL 1, so the update is tried only once.
                                Dim sqlWrite_cpk_value_insert As SQL_Write = New SQL_Write(ppCpk.create_logg_value_sql(cpkValue, cpkFlag, Now, 0), strSystem_connection_string, 5, SQL_Write.Priority.Low)
                                Dim sqlWrite_cpk_value_update As SQL_Write = New SQL_Write(ppCpk.create_update_process_value_sql(cpkValue, cpkFlag, Now.ToString("yyyy-MM-dd HH:mm:ss")), strSystem_connection_string, 1, SQL_Write.Priority.High)

                                add_to_sql_write_queue(sqlWrite_cpk_value_insert)
                                add_to_sql_write_queue(sqlWrite_cpk_value_update)
                            End If

                            ' Alarm conditions: the cpk is above -1, at or below dblCpk_limit, and
                            ' an alarm code is set. For example, with a limit of 1.33, a cpk of
                            ' 1.1 qualifies, while 1.5 or -1 do not.
                            If pp.Limit_Handler.cpkQueue.CpkValue > -1 AndAlso pp.Limit_Handler.cpkQueue.CpkValue <= pp.Limit_Handler.dblCpk_limit AndAlso Not String.IsNullOrEmpty(pp.Limit_Handler.strCpk_alarm_code) Then 'Send cpk-alarm, if we are below the cpk-limit and the limit handler has an alarm code assigned to it.
                                Dim send_alarm As Boolean = False
                                ' A machine with logging enabled always alarms. Otherwise, the
                                ' alarm is sent only if the parameter allows alarms when the
                                ' machine is not running.
                                If om.LoggingEnabled Then
                                    send_alarm = True
                                Else
                                    If pp.Larm_when_not_running Then
                                        send_alarm = True
                                    Else
                                        send_alarm = False
                                    End If
                                End If
                                ' Next_alarm_allowed throttles repeated alarms.
                                ' calculate_next_allowed_alarm moves it forward only after an
                                ' alarm has been queued.
                                If Now >= pp.Next_alarm_allowed Then
                                    If send_alarm = True Then
                                        Dim sqlstr As String = "INSERT INTO object_machine_alarm_transaction(company_id, machine_id, alarm_id, alarm_start_time, alarm_status, opc_value, opc_item_record_link, process_value_limits_record_link)" & vbCrLf
                                        ' The alarm row gets status 'N', the current time, the cpk
                                        ' value and links to both the parameter record and the
                                        ' limit record.
                                        sqlstr = sqlstr & "VALUES('" & StrCompany_id & "', '" & pp.Machine_id & "', '" & pp.Limit_Handler.strCpk_alarm_code & "', '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 'N', '" & pp.Limit_Handler.cpkQueue.CpkValue.ToString().Replace(",", ".") & "', " & pp.Record_no & ", " & pp.Limit_Handler.record_no & ")"

                                        add_to_sql_write_queue(New SQL_Write(sqlstr, strSystem_connection_string, 5, SQL_Write.Priority.High))
                                        pp.calculate_next_allowed_alarm()
                                    End If
                                End If
                            End If
                        End If

                    End If
                Next
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwCalculate_cpk_value_DoWork, message: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Sets every queue bar and the module count from the live collections, using 0 for any null
    ''' collection. Exceptions here are swallowed without being logged.
    ''' </summary>
    Private Sub tmrRefresh_progress_bars_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_progress_bars.Tick
        Try

            If opcWrite_queue IsNot Nothing Then
                pbOpc_queue.Value = opcWrite_queue.Count
            Else
                pbOpc_queue.Value = 0
            End If

            If sqlHigh_priority_write_queue IsNot Nothing Then
                pbSql_queue_high.Value = sqlHigh_priority_write_queue.Count
            Else
                pbSql_queue_high.Value = 0
            End If

            If sqlLow_priority_write_queue IsNot Nothing Then
                pbSql_queue_low.Value = sqlLow_priority_write_queue.Count
            Else
                pbSql_queue_low.Value = 0
            End If

            If logWrite_queue IsNot Nothing Then
                pbLogg_write_queue.Value = logWrite_queue.Count
            Else
                pbLogg_write_queue.Value = 0
            End If

            If wsWrite_queue IsNot Nothing Then
                pbWs_queue.Value = wsWrite_queue.Count
            Else
                pbWs_queue.Value = 0
            End If

            If lstModules IsNot Nothing Then
                lblModules_running.Text = lstModules.Count
            Else
                lblModules_running.Text = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Watchdog for the log writer. It also skips the start while a cancellation is still pending.
    ''' </summary>
    Private Sub tmrStart_bgwWrite_from_logg_queue_Tick(sender As Object, e As EventArgs) Handles tmrStart_bgwWrite_from_logg_queue.Tick
        tmrStart_bgwWrite_from_logg_queue.Enabled = False
        Try
            If Not bgwWrite_from_logg_queue.IsBusy Then
                If Not bgwWrite_from_logg_queue.CancellationPending Then
                    bgwWrite_from_logg_queue.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrStart_bgwWrite_from_logg_queue_Tick, message: " & ex.Message)
        End Try
        tmrStart_bgwWrite_from_logg_queue.Enabled = True
    End Sub

    ''' <summary>
    ''' Long-running loop that writes queued log messages to their files. While the checkbox is
    ''' ticked it drains the queue, then it pauses for 10 ms or 100 ms depending on the backlog seen
    ''' at the start of the pass.
    ''' </summary>
    Private Sub bgwWrite_from_logg_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWrite_from_logg_queue.DoWork
        Try
            Do Until bgwWrite_from_logg_queue.CancellationPending
                Dim initialLoggItemsCount As Integer = logWrite_queue.Count
                Do While (logWrite_queue.Count > 0 And cbxLogg_write_queue.Checked)
                    Dim l As Logg_Write = logWrite_queue.Pop
                    ' Null entries and empty messages are skipped.
                    If l IsNot Nothing AndAlso Not String.IsNullOrEmpty(l.Message) Then
                        logg(l.Message, l.FileName, "yyyy-MM-dd HH:mm:ss", l.Subfolder)
                    End If
                Loop
                If initialLoggItemsCount >= 15 Then ' If we have a large enough queue we decrease the wait time
                    Thread.Sleep(10)
                Else
                    Thread.Sleep(100)
                End If
            Loop
        Catch ex As Exception
            ' This handler calls logg directly instead of add_to_logg_queue, because this worker
            ' is the one that drains the log queue and has just left its loop.
            logg("Exception in frmOpc_connector - bgwWrite_from_logg_queue, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the log queue bar from the current queue length, using 0 when the queue is null.
    ''' </summary>
    Private Sub bgwWrite_from_logg_queue_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles bgwWrite_from_logg_queue.ProgressChanged
        Try
            If logWrite_queue IsNot Nothing Then
                pbLogg_write_queue.Value = logWrite_queue.Count
            Else
                pbLogg_write_queue.Value = 0
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_logg_queue_ProgressChanged, message: " & ex.Message)
        End Try
    End Sub


#End Region

End Class
