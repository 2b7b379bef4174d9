' Background and UI handlers of the connector form. A worker drains the web-service write queue,
' retries failed items according to their TTL, and passes any OPC write result on to the OPC write
' queue. Timers delete old log files once a day and re-emit unchanged on-change values after their
' interval has lapsed. A machine transaction handler gives each row its own per-second timestamp
' before queueing an INSERT. Buttons test OPC UA reads and writes and open the module analyzers
' and the settings form. Most handlers catch their exceptions and report them through the log
' queue or logg.
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports Microsoft.Office.Interop.Excel
Imports System.Threading
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports OpcLabs.EasyOpc.DataAccess
Imports fensavo_service
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports Newtonsoft.Json.Linq
Imports System.Linq
Imports System.Collections.Generic
Imports DevExpress.XtraReports.Parameters
Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on the background worker until cancellation is requested. Each pass drains the
    ''' web-service queue only while the queue is active, then idles for 100 ms so an empty or
    ''' paused queue does not spin the CPU.
    ''' </summary>
    Private Sub bgwWrite_from_ws_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWrite_from_ws_queue.DoWork
        Try
            While Not bgwWrite_from_ws_queue.CancellationPending
                ' The Checked test is repeated for every item, so unticking the box stops draining
                ' after the current item and leaves the rest queued.
                While wsWrite_queue.Count > 0 AndAlso cbxWs_queue_active.Checked
                    ' Pop can yield Nothing, and such an entry is skipped without a retry.
                    Dim wsImp_queue_item As Webservice_Write = wsWrite_queue.Pop
                    If wsImp_queue_item IsNot Nothing Then
                        Try
                            ' Exceptions from Execute are swallowed here, so a thrown call shows
                            ' up only through Success staying False below.
                            wsImp_queue_item.Execute()
                        Catch ex As Exception
                        End Try

                        ' Failed items go back on the queue. Items without a TTL are retried for
                        ' as long as they keep failing.
                        If wsImp_queue_item.Success = False Then 'something failed - or should we add the same item to the queue again?
                            If wsImp_queue_item.TTL = Webservice_Write.NoTTL Then 'no TTL defined
                                wsWrite_queue.addValue(wsImp_queue_item)
                            Else
                                ' A TTL counts down the attempts. With TTL 3 the item fails and is
                                ' requeued at 2, fails and is requeued at 1, then fails at 0 and
                                ' is dropped, so it runs three times at most.
                                wsImp_queue_item.TTL -= 1
                                If wsImp_queue_item.TTL > 0 Then
                                    wsWrite_queue.addValue(wsImp_queue_item)
                                End If
                            End If
                        End If

                        Try
                            ' This forward does not depend on Success: any OPC_Write_Value the
                            ' item returned is handed to the OPC write queue, including on a
                            ' failed attempt.
                            If wsImp_queue_item.ReturnValue IsNot Nothing AndAlso TypeOf wsImp_queue_item.ReturnValue Is OPC_Write_Value Then
                                opcWrite_queue.addValue(DirectCast(wsImp_queue_item.ReturnValue, OPC_Write_Value))
                            End If
                        Catch ex As Exception
                            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_ws_queue, message: " & ex.Message, -1, Nothing, "")
                        End Try

                    End If
                    ' The 10 ms pause between items spaces out consecutive web-service calls.
                    Thread.Sleep(10)
                End While
                Thread.Sleep(100)
            End While
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwWrite_from_ws_queue_DoWork, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Opens an analyzer window for the double-clicked module. OrderPlanningModule items get their
    ''' own analyzer, and every other item is treated as a ProcessValueModule.
    ''' </summary>
    Private Sub lbxModules_DoubleClick(sender As Object, e As System.EventArgs) Handles lbxModules.DoubleClick
        'instantiate a frmProcessValueModule - This will actually be the parent...
        Try
            If lbxModules.SelectedItem IsNot Nothing Then
                If TypeOf (lbxModules.SelectedItem) Is OrderPlanningModule Then
                    Dim ObjOrderPlanningModule As OrderPlanningModule = lbxModules.SelectedItem
                    Dim frmOrderPlanningAnalyzer As New frmOrderPlanningModule_Analyzer(ObjOrderPlanningModule)
                    frmOrderPlanningAnalyzer.Show()
                Else
                    ' If the selected item is not a ProcessValueModule, this assignment throws,
                    ' and the exception is only logged.
                    Dim ObjProcessValueModule As ProcessValueModule = lbxModules.SelectedItem
                    Dim frmProcessValuesModuleAnalyzer As New frmProcessValueModule_analyzer(ObjProcessValueModule)
                    frmProcessValuesModuleAnalyzer.Show()
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - lbxModules_DoubleClick, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' When a stop code changes for a machine, it resets the timer of every ActionListModule in
    ''' lstModules that belongs to that machine. An empty machine id or stop code does nothing.
    ''' </summary>
    Private Sub StopReasonModule_StopChangedEvent(ByVal machine_id As String, ByVal stop_code As String)
        Try
            If Not String.IsNullOrEmpty(machine_id) AndAlso Not String.IsNullOrEmpty(stop_code) Then
                For Each objPVM As ProcessValueModule In lstModules
                    ' lstModules holds different module kinds, and only the action-list ones have
                    ' a timer to reset.
                    If TypeOf objPVM Is ActionListModule Then
                        Dim objAction_list_module As ActionListModule = objPVM
                        If objAction_list_module.MachineId = machine_id Then
                            objAction_list_module.ResetTimer()
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - StopReasonModule_StopChangedEvent, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps one settings window. It is created again only when it was never made or has been
    ''' closed and disposed, so repeated clicks bring the same instance forward.
    ''' </summary>
    Private Sub btnLocal_Click(sender As Object, e As EventArgs) Handles btnFensavo_local.Click
        Try
            If frmServer_settings Is Nothing OrElse frmServer_settings.IsDisposed Then
                frmServer_settings = New frmOpc_fensavo_local
            End If
            frmServer_settings.Show()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - btnLocal_Click, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close of the settings window, whether or not anything was saved, because new
    ''' settings take effect only after a restart.
    ''' </summary>
    Private Sub frmServerSettings_Closing(sender As Object, e As FormClosingEventArgs) Handles frmServer_settings.FormClosing
        MessageBox.Show("You need to restart the application to reload the new settings", "Restart", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    ''' <summary>
    ''' Reads one node from the endpoint and node descriptors typed in the text boxes and shows its
    ''' value and the local read time. Both boxes must be filled.
    ''' </summary>
    Private Sub btnTest_opc_ua_Click(sender As Object, e As EventArgs) Handles btnTest_opc_ua.Click
        Try
            If Not String.IsNullOrEmpty(tbxEndPointDescriptor.Text) AndAlso Not String.IsNullOrEmpty(tbxNodeDescriptor.Text) Then
                Dim client As New EasyUAClient
                ' The text is converted implicitly to the library's descriptor types.
                Dim endpointDescriptor As UAEndpointDescriptor = tbxEndPointDescriptor.Text
                Dim nodeDescriptor As UANodeDescriptor = tbxNodeDescriptor.Text

                Dim readArguments() As UAReadArguments = {New UAReadArguments(endpointDescriptor, nodeDescriptor)}

                Dim uaValue As Object = Nothing
                Try
                    ' A single read argument is sent, so the result is element 0. Its attribute
                    ' data is cast to UADataValue to reach the raw value.
                    uaValue = CType(client.ReadMultiple(readArguments)(0).AttributeData, UADataValue).Value
                Catch ex As Exception
                    uaValue = Nothing
                    add_to_logg_queue("Exception in frmOpc_connector - btnTest_opc_ua_Click when testing OPC-UA, message:" & ex.Message, -1, Nothing, "")
                End Try

                ' A failed read or a null value both show as "-", so the label never keeps a value
                ' from an earlier read.
                If uaValue Is Nothing Then
                    lblOPC_ua_read_value.Text = "-"
                Else
                    lblOPC_ua_read_value.Text = uaValue.ToString
                End If
                lblOPC_ua_timestamp.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
            Else
                MsgBox("Please enter both endpointdescriptor and node descriptor.", MsgBoxStyle.Information, "OPC-UA")
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - btnTest_opc_ua_Click, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    Private Sub tmrDelete_log_files_Tick(sender As Object, e As EventArgs) Handles tmrDelete_log_files.Tick
        '3. Delete old logg files - better with daily, not hourly.
        Call delete_old_log("", Nothing, "yyyy-MM-dd HH:mm:ss")
        ' After the first tick the interval becomes one day: 60 * 60 * 1000 * 24 = 86,400,000 ms,
        ' which still fits in an Integer.
        tmrDelete_log_files.Interval = 60 * 60 * 1000 * 24
    End Sub


    ''' <summary>
    ''' Re-emits the last known value of each on-change parameter once its interval has passed
    ''' without a new change. The old value and quality are sent with an empty timestamp through
    ''' ProcessValueChangeHandler.
    ''' </summary>
    Private Sub tmrValue_on_change_new_value_Tick(sender As Object, e As EventArgs) Handles tmrValue_on_change_new_value.Tick
        Try
            For Each objPP As ProcessParameter In lstValue_on_change
                ' Comparing the timestamp with Nothing checks for the default DateTime, so
                ' parameters that never received a value are skipped.
                If objPP.vtqItem IsNot Nothing AndAlso objPP.vtqItem.Timestamp <> Nothing Then
                    If objPP.Update_Counter > 1 Then 'only insert once we consider the process parameter initialized
                        'check if enough time has passed (usually the timestamp - but also based on the value of the time between changes defined
                        Dim intMilliseconds As Integer = 0
                        ' The interval is the maximum time between changes when one is set.
                        ' Otherwise it is the parameter's own subscription rate, and -1 means the
                        ' form-wide intSubscription_rate.
                        If objPP.Time_between_changes_maximum_value > 0 Then
                            intMilliseconds = objPP.Time_between_changes_maximum_value
                        Else
                            intMilliseconds = IIf(objPP.Custom_subscription_rate = -1, intSubscription_rate, objPP.Custom_subscription_rate)
                        End If
                        ' Example: with a 5000 ms interval and a last timestamp of 10:00:00, the
                        ' first tick after 10:00:05 re-emits the value.
                        If objPP.vtqItem.Timestamp.AddMilliseconds(intMilliseconds) < Now Then 'It  is time to insert a new value
                            'here we have old value, old timestamp and replace it with a new timestamp
                            ProcessValueChangeHandler(New ProcessValueChangeEventArgs(objPP.Record_no, New ValueTimestampQuality(objPP.vtqItem.Value, Nothing, objPP.vtqItem.Quality)))
                        End If

                    End If
                End If
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrValue_on_change_new_value_Tick, message: " & ex.Message, -1, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Gives a machine transaction a timestamp that does not collide with the last written one,
    ''' then queues an INSERT of the eight counter values. Current and Previous rows share
    ''' LastMachineTransactionTimestamp, so each kind sees the other's writes.
    ''' </summary>
    Private Sub OPC_machine_WriteToFensavoLocalEvent_handler(ByRef opcMachine As OPC_Machine, ByVal ValueType As OPC_Machine.ValueType)
        Try
            If opcMachine IsNot Nothing Then
                Dim strSQL As String
                Select Case ValueType
                    Case OPC_Machine.ValueType.Current
                        ' A default (unset) timestamp marks the first Current write, which simply
                        ' takes Now.
                        If opcMachine.CurrentMachineTransactionTimestamp = Nothing Then 'first time
                            opcMachine.CurrentMachineTransactionTimestamp = Now
                        Else
                            ' The times are compared as "yyyy-MM-dd HH:mm:ss" strings. These are
                            ' fixed width with the largest unit first, so string order matches
                            ' time order at one-second resolution.
                            If opcMachine.CurrentMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss") = Now.ToString("yyyy-MM-dd HH:mm:ss") Then 'we have the same timestamp already
                                If opcMachine.CurrentMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss") <= opcMachine.LastMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss") Then 'To avoid duplicate in database
                                    ' Example: the last row was written at 10:00:05 and another
                                    ' Current write arrives in the same second. It is shifted to
                                    ' 10:00:06 so the machine_id and trans_time pair stays
                                    ' distinct.
                                    opcMachine.CurrentMachineTransactionTimestamp = opcMachine.LastMachineTransactionTimestamp.AddSeconds(1)
                                Else
                                    opcMachine.CurrentMachineTransactionTimestamp = Now
                                End If
                            Else
                                opcMachine.CurrentMachineTransactionTimestamp = Now
                            End If
                        End If
                        ' Recorded before building the SQL, because trans_time is taken from
                        ' LastMachineTransactionTimestamp.
                        opcMachine.LastMachineTransactionTimestamp = opcMachine.CurrentMachineTransactionTimestamp
                    Case OPC_Machine.ValueType.Previous
                        If opcMachine.PreviousMachineTransactionTimestamp = Nothing Then
                            opcMachine.PreviousMachineTransactionTimestamp = Now
                        Else
                            ' While the current time has not moved past the last written one, the
                            ' Previous timestamp is pinned to that value and nothing is queued, so a Previous write
                            ' never duplicates or precedes an existing trans_time.
                            If Now.ToString("yyyy-MM-dd HH:mm:ss") <= opcMachine.LastMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss") Then
                                'As soon as we reach the first timestamp already inserterd into the local fensavo db - get out or clear the timestamp (if we have moved at least 1 second)
                                opcMachine.PreviousMachineTransactionTimestamp = opcMachine.LastMachineTransactionTimestamp
                                ' Leaving here skips the INSERT entirely for this Previous event.
                                Exit Sub
                            Else
                                opcMachine.PreviousMachineTransactionTimestamp = Now
                            End If
                        End If
                        opcMachine.LastMachineTransactionTimestamp = opcMachine.PreviousMachineTransactionTimestamp
                End Select


                ' A connection is assembled from the server, login and password fields, but a
                ' non-empty full connection string replaces it.
                Dim objConnection As Object = "Server=" & strFensavo_local_server & "; Database=fensavo_local; User Id=" & strFensavo_local_login & "; Password=" & strFensavo_local_password
                If Not String.IsNullOrEmpty(strFensavo_local_connection_string) Then
                    objConnection = strFensavo_local_connection_string
                End If

                ' io1 to io8 are taken from CounterValues(0) to CounterValues(7). Fewer than eight
                ' entries throw, and the exception is logged without queueing anything.
                strSQL = "INSERT INTO machine_transaction(io1, io2, io3, io4, io5, io6, io7, io8, machine_id, trans_time) " & vbCrLf
                ' Each value is written as a quoted literal with embedded single quotes doubled.
                ' The timestamp uses the same second-resolution format as the comparisons above.
                strSQL &= " VALUES('" & Replace(CStr(opcMachine.CounterValues(0).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(1).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(2).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(3).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(4).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(5).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(6).Value), "'", "''") & "', '" & Replace(CStr(opcMachine.CounterValues(7).Value), "'", "''") & "', '" & Replace(opcMachine.MachineId, "'", "''") & "', '" & opcMachine.LastMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss") & "')"
                ' The statement is not run here. It goes onto the SQL write queue at low priority.
                add_to_sql_write_queue(New SQL_Write(strSQL, objConnection, 1, SQL_Write.Priority.Low))
            Else
                add_to_logg_queue("OPC_Machine - writeToFensavoLocal, machine: " & If(opcMachine Is Nothing, "", opcMachine.MachineId) & " is not initialized.", modOpc_logg_level.LOGG_COPY_TO_FENSAVO, Nothing, "")
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in OPC_Machine - writeToFensavoLocal, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the signal-quality setting first, then copies the checkbox state to every known
    ''' machine so they follow it at once.
    ''' </summary>
    Private Sub cbxCheck_signal_quality_CheckedChanged(sender As Object, e As EventArgs) Handles cbxCheck_signal_quality.CheckedChanged
        Try
            store_check_signal_quality_settings()
            If dictMachines IsNot Nothing Then
                For Each pair As KeyValuePair(Of String, OPC_Machine) In dictMachines
                    pair.Value.CheckQuality = cbxCheck_signal_quality.Checked
                Next
            End If
        Catch ex As Exception
            logg("Exception in cbxCheck_signal_quality_CheckedChange - message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the text box value, as a string, to the node named by the same descriptors the read
    ''' test uses. It then shows one line per write result, numbered from 0 in argument order.
    ''' </summary>
    Private Sub btnOPC_ua_write_Click(sender As Object, e As EventArgs) Handles btnOPC_ua_write.Click
        Try
            Dim client As New EasyUAClient
            Dim lstNodesToWrite As New List(Of UAWriteArguments)
            Dim endpointDescriptor As UAEndpointDescriptor = tbxEndPointDescriptor.Text
            Dim nodeDescriptor As UANodeDescriptor = tbxNodeDescriptor.Text

            Dim writeArguments As New UAWriteArguments(CType(New UAWriteValueArguments(endpointDescriptor, nodeDescriptor), UAAttributeArguments))
            ' The attribute data of new write arguments is cast to UADataValue so its Value can be
            ' set before sending.
            CType(writeArguments.AttributeData, UADataValue).Value = tbxOPC_ua_write.Text
            lstNodesToWrite.Add(writeArguments)

            Dim lstArray As UAWriteArguments() = lstNodesToWrite.ToArray

            For i As Integer = 0 To lstArray.Length - 1
                ' Each attempted write is logged before sending, so the log holds the endpoint,
                ' node and value even if WriteMultiple throws.
                add_to_logg_queue("btnOPC_ua_write_Click, Trying to write OPC-UA value. endpointDescriptor: " & DirectCast(lstArray(i), UANodeArguments).EndpointDescriptor.ToString() & ", nodeDescriptor: " & DirectCast(lstArray(i), UANodeArguments).NodeDescriptor.ToString() & ", value: " & CType(lstArray(i).AttributeData, UADataValue).Value, -1, Nothing, "")
            Next

            Dim OptResults() As OpcLabs.BaseLib.OperationModel.OperationResult
            OptResults = client.WriteMultiple(lstArray)

            Dim sb As New System.Text.StringBuilder
            Dim intResult As Integer = 0
            For Each opResult As OpcLabs.BaseLib.OperationModel.OperationResult In OptResults
                If Not opResult.Succeeded Then
                    ' For a failed result, the base exception message (the innermost cause) is
                    ' shown as well as the outer message.
                    sb.AppendLine(intResult & " - Unable to write OPC-UA value. BaseException Message: " & opResult.Exception.GetBaseException.Message)
                    sb.AppendLine(intResult & " - Exception Message: " & opResult.Exception.Message)
                Else
                    sb.AppendLine(intResult & " - Ok")
                End If
                intResult += 1
            Next
            MsgBox(sb.ToString)
        Catch ex As Exception
            logg("Exception in btnOPC_ua_write_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Pairs a record number with a value kept as text.
    ''' </summary>
    Private Class LogOnChangeValue
        Public Record_no As Integer
        Public Value As String

        Public Sub New(ByVal Record_no As Integer, ByVal Value As String)
            Me.Record_no = Record_no
            Me.Value = Value
        End Sub
    End Class


End Class
