' Runs the form's periodic background work: timers fire and start BackgroundWorkers whose DoWork
' handlers do the slow network and database calls away from the timer ticks, and completion
' handlers or later ticks put the results on labels. Log lines go through add_to_logg_queue into a
' size-bounded queue rather than being written directly. The work covers a one-time alert and a
' startup message sent through objws, polling a TCP server for a value, fetching pending OPC
' writes into opcWrite_queue and marking them in the database, and logging current values of
' process parameters whose Logg_Intervall is 300 or 600. The handlers share form-level fields such
' as dtLatest_subscription_time, the zumbach object, dictProcess_parameters and dictMachines
' across these threads.
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading
Imports fensavo_service.fensavo_ws_interface
Imports dratenex.modShared_methods
Imports dratenex.dalmerio_windows_computer_default_shared
Imports dratenex.dalmerio_windows_computer_default_shared.modObjects_fensavo_ws
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports System.Data.OleDb
Imports OpcLabs.BaseLib.Sdk

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

#Region "Logging"
    ' Logging to queue, so that files will not be locked always and thus not be accessible by other threads.
    Private Sub add_to_logg_queue(logg_data As String, Optional logg_level As Integer = -1, Optional file_name As String = Nothing, Optional subfolder As String = "")
        ' Any exception inside is swallowed, so a logging failure never reaches the caller.
        Try
            If String.IsNullOrEmpty(logg_data) = True Then Exit Sub
            ' The entry is dropped when the message is empty or its level is above the current
            ' LoggLevel: with LoggLevel 2, a level 3 message is discarded and a level 2 one kept,
            ' while the default -1 passes whenever LoggLevel is at least -1.
            If LoggLevel < logg_level Then Exit Sub

            ' When the queue is at MaxSize the oldest entry goes first, so under a burst the
            ' newest lines survive and the earliest are lost.
            If logWrite_queue.Count = logWrite_queue.MaxSize Then
                ' Remove oldest value to prevent queue from outgrowing its size limit.
                logWrite_queue.Pop()
            End If
            ' file_name and subfolder travel with the entry; the per-machine messages in the
            ' logging workers pass the machine id as file_name.
            logWrite_queue.addValue(New Logg_Write(logg_data, logg_level, file_name, subfolder))
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Timers"
    ' Timer for checking operator log in status.
    Private Sub tmrCheck_status_Tick(sender As Object, e As EventArgs) Handles tmrCheck_status.Tick
        Try
            ' The timer is paused while the tick runs; the Finally block re-enables it even after
            ' the Exit Sub, and a tick that finds the worker still busy simply skips this round.
            tmrCheck_status.Enabled = False
            If bgwCheck_status.IsBusy = False Then
                bgwCheck_status.RunWorkerAsync()
            End If

            Exit Sub
        Catch ex As Exception
            logg("Exception in frmOpc_connector - tmrCheck_status_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            tmrCheck_status.Enabled = True
        End Try
    End Sub
    ' Notifies via email that no OPC subscription has been registered for maximum time.
    Private Sub bgwCheck_status_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwCheck_status.DoWork
        ' The alert goes out at most once per run: bolWarned_for_lack_of_subscriptions takes the
        ' return value of the send call, so a send that returns False is tried again on the next
        ' tick. Nothing is sent for company_id 1001, or before the first subscription has set
        ' dtLatest_subscription_time.
        Try
            Dim strSubject, strBody, strTo_email As String
            If company_id <> "1001" Then ' No or little traffic
                If bolWarned_for_lack_of_subscriptions = False Then ' Has not yet sent message
                    ' Comparing to Nothing tests against the default DateTime, meaning no
                    ' subscription time has been recorded yet.
                    If dtLatest_subscription_time <> Nothing Then   ' At least one subscription has been set during current execution of OPC connector
                        ' Example: with lngMax_time_without_subscription 3600 and the last
                        ' subscription at 10:00:00, DateDiff at 11:00:01 gives 3601 seconds and
                        ' the alert goes out; at exactly 11:00:00 it gives 3600 and waits.
                        If DateDiff(DateInterval.Second, dtLatest_subscription_time, Now) > lngMax_time_without_subscription Then
                            strSubject = "Automatic issue from OPC-Connector."
                            strBody = "No subscriptions received since " & dtLatest_subscription_time.ToString("yyyy-MM-dd HH:mm:ss") & " on company: " & StrCompany_id & vbCrLf
                            strBody = strBody & "This is a one time message. Please investigate the problem." & vbCrLf
                            strBody = strBody & "To receive further alarms the OPC-connecter must be restarted." & vbCrLf
                            strBody = strBody & "This message has also been sent to Fensavo support." & vbCrLf
                            strTo_email = "helpdesk@servicecenter.example"
                            bolWarned_for_lack_of_subscriptions = objws.fensavo_create_system_message_15_2_157(StrCompany_id, StrCompany_key, "email", "", strTo_email, strSubject, strBody, True)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - bgwCheck_status_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ' Start timer timer start OPC connector.  
    Private Sub bgwStart_message_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwStart_message.DoWork
        ' The startup email is skipped for company_id 1001 and is sent with the last argument
        ' False, unlike the True in the alert; the sign-in call runs for every company. Both share
        ' one Try, so an exception from the email call also skips the sign-in.
        Try
            ' Send a startup message.              
            If company_id <> "1001" Then
                Dim strSubject, strBody, strTo_email As String
                strSubject = "Automatic information from OPC-Connector."
                strBody = "OPC Connector started on " & Now.ToString("yyyy-MM-dd HH:mm:ss") & " on company: " & StrCompany_id
                strTo_email = "helpdesk@servicecenter.example"
                objws.fensavo_create_system_message_15_2_157(StrCompany_id, StrCompany_key, "email", "", strTo_email, strSubject, strBody, False)
            End If
            ' Sign in blazar windows computer.
            objws.fensavo_application_sign_in(StrCompany_id, StrCompany_key, get_sign_in_string())
        Catch ex As Exception
            logg("Exception in frmOpc_connector - bgwStart_message_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub tmrStart_message_Tick(sender As Object, e As EventArgs) Handles tmrStart_message.Tick
        Try
            ' One-shot timer: it disables itself and is not re-enabled here. With no successful
            ' subscriptions the form is closed, except for company id 5068, which starts the
            ' worker regardless.
            tmrStart_message.Enabled = False
            If intSuccessfull_subscriptions > 0 Or StrCompany_id = "5068" Then    ' Start only if at least one machine is connected and configured with opc subscriptions.
                If bgwStart_message.IsBusy = False Then
                    bgwStart_message.RunWorkerAsync()
                End If
            Else
                ' The log line is written before Close, so the reason for the shutdown is
                ' recorded.
                logg("No subscriptions found. Exiting application.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Me.Close()

            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - tmrStart_message_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub tmrUpdate_latest_subscription_text_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_latest_subscription_text.Tick
        Try
            ' Shows "-" until the first subscription sets dtLatest_subscription_time, which is
            ' still the default DateTime (compared as Nothing) before then.
            If dtLatest_subscription_time = Nothing Then
                lblLatest_subscription_time.Text = "-"
            Else
                lblLatest_subscription_time.Text = dtLatest_subscription_time.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - tmrUpdate_latest_subscription_text_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Temp Zumbach"
    ' Timer for checking zumbach pressure.
    Private Sub tmrZumbach_test_Tick(sender As Object, e As EventArgs) Handles tmrZumbach_test.Tick
        Try
            ' For companies other than 1001 and 5072 the timer turns itself off and stays off,
            ' because only the completion handler re-enables it and the worker is never started.
            If company_id <> "1001" And company_id <> "5072" Then tmrZumbach_test.Enabled = False : Exit Sub
            ' Disabled here and re-enabled in bgwZumbach_test_RunWorkerCompleted, so the next poll
            ' starts zumbach.intInterval after the previous one finished instead of overlapping
            ' it.
            tmrZumbach_test.Enabled = False
            ' Ready for running again.
            zumbach.dtZumbach_last_run = Now
            If bgwZumbach_test.IsBusy = False Then
                bgwZumbach_test.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - tmrZumbach_test_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ' Background worker to read zumbach test value.
    Private Sub bgwZumbach_test_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwZumbach_test.DoWork
        Try
            ' Reset first so a change flag from the previous poll is not acted on again in the
            ' completion handler.
            zumbach.bolZumbach_changed = False

            ' Opens a TCP connection to strZumbach_server on intZumbach_port and sends
            ' strZumbach_message as ASCII; a failed connect lands in the Catch, which records the
            ' exception text in strZumbach_status.
            Using tcpClient As New System.Net.Sockets.TcpClient(zumbach.strZumbach_server, zumbach.intZumbach_port)
            ' ASCII class to send message.
            Dim sendBytes As [Byte]() = System.Text.Encoding.ASCII.GetBytes(zumbach.strZumbach_message)
            Dim tcpStream As System.Net.Sockets.NetworkStream = tcpClient.GetStream()            ' Send to server

            zumbach.strZumbach_status = "Sending " & zumbach.strZumbach_message & " to server"

            ' Send the message
            tcpStream.Write(sendBytes, 0, sendBytes.Length)
            ' Receive the server reply.
            sendBytes = New [Byte](256) {}
            ' String to store the response ASCII representation.
            Dim strReturned_message As [String] = [String].Empty
            ' Read the first batch of the TcpServer response bytes.
            Dim intBytes As Int32 = tcpStream.Read(sendBytes, 0, sendBytes.Length)
            ' One Read only: the buffer holds 257 bytes (VB array bounds are inclusive), and a
            ' reply split across packets or longer than that is cut to what arrived first. A Read
            ' of 0 bytes, the server closing without answering, gives an empty string and the "No
            ' response" status.
            strReturned_message = System.Text.Encoding.ASCII.GetString(sendBytes, 0, intBytes)
            If String.IsNullOrEmpty(strReturned_message) = False Then
                ' Received response.
                zumbach.strZumbach_status = "Received: " & strReturned_message & "."
                ' Expected answer.
                If strReturned_message.StartsWith("DA") Then
                    ' Every "DA" in the reply is removed, not just the prefix, and the rest is
                    ' parsed by StringToDouble; for example "DA12.5" becomes 12.5.
                    zumbach.dblNew_zumbach_value = StringToDouble(strReturned_message.Replace("DA", ""))
                    ' Only a differing value replaces dblZumbach_value and raises the change flag,
                    ' so the completion handler acts only on new readings.
                    If zumbach.dblNew_zumbach_value <> zumbach.dblZumbach_value Then
                        zumbach.dblZumbach_value = zumbach.dblNew_zumbach_value
                        zumbach.bolZumbach_changed = True
                    End If
                Else
                    ' A reply not starting with "DA" keeps the "Received" text, appends the
                    ' invalid marker and leaves dblZumbach_value untouched.
                    zumbach.strZumbach_status &= " Invalid response."
                End If
            Else
                zumbach.strZumbach_status = "No response"
            End If
            ' Cleanup.            
            tcpStream.Close()
            tcpClient.Close()
            End Using
        Catch ex As Exception
            zumbach.strZumbach_status = "Exception, " & ex.Message
            logg("Exception in frmOpc_connector - bgwZumbach_test_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwZumbach_test_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles bgwZumbach_test.RunWorkerCompleted
        Try
            ' bolZumbach_changed is true only when the worker parsed a "DA" reply whose value
            ' differed from the stored one.
            If zumbach.bolZumbach_changed = True Then
                Dim descriptor As New DAItemDescriptor(zumbach.strZumbach_opc_item)
                Dim vtq As New DAVtq(zumbach.dblZumbach_value, Now, DAQuality.Good)
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - bgwZumbach_test_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Outside the Try so the timer restarts even when the block above throws; the interval is
        ' read from zumbach.intInterval on every cycle, so a changed value takes effect on the
        ' next poll.
        tmrZumbach_test.Interval = zumbach.intInterval
        tmrZumbach_test.Enabled = True
    End Sub
#End Region

    ' Search opc writes in database.
    Private Sub bgwSearch_opc_write_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwSearch_opc_write.DoWork
        ' Declared outside the Try so the Catch can report the machine and OPC item of the row
        ' being handled when the pass failed.
        Dim strValue, strMachine_id, strParameter_name, strOPC_server, strOPC_server_class, strRecord_no As String
        Dim intDelay_ms As Integer
        Dim ds As New DataSet
        Dim strFound_OPC_item, strProcess_parameter_type As String
        Try
            ' Stamped at the start of the pass, so the label shows when the last run began even if
            ' it then failed.
            dtLatest_opc_write_run = Now
            ds = New DataSet
            Dim str_sql, str_id_list As String
            str_id_list = ""
            ' Fetches the pending write rows through objws; ds_is_valid decides whether there is
            ' anything to process.
            ds = objws.fensavo_get_machine_process_value_log(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) = True Then
                ' Only write the data for the latest inserted value.
                add_to_logg_queue("frmOpc_connector - bgwSearch_opc_write_DoWork: Found data in object_machine_process_value_log_view with status null", LOGG_WRITE_OPC)
                ' The row count is kept for bgwSearch_opc_write_RunWorkerCompleted to show; it is
                ' only updated when data was found.
                intSearch_opc_write_found = ds.Tables(0).Rows.Count
                ' An exception anywhere in this loop, outside the two small Try blocks, ends the
                ' whole pass, so later rows in this DataSet are not handled in this pass.
                For Each row As DataRow In ds.Tables(0).Rows
                    strMachine_id = get_safe_value(row, "machine_id")
                    strParameter_name = get_safe_value(row, "parameter_name")
                    strValue = get_safe_value(row, "new_value")                ' Might need a specific search for each parameter to find the right value from the database.
                    strRecord_no = get_safe_value(row, "record_no")
                    strOPC_server = get_safe_value(row, "OPC_server")
                    strFound_OPC_item = get_safe_value(row, "OPC_item")
                    strOPC_server_class = get_safe_value(row, "OPC_server_class")
                    Try
                        ' row("delay_ms") throws when the column is absent, holds DBNull or can't
                        ' convert to Integer, and each case falls back to 0 ms;
                        ' process_parameter_type falls back to an empty string the same way.
                        intDelay_ms = row("delay_ms")
                    Catch ex As Exception
                        intDelay_ms = 0
                    End Try
                    Try
                        strProcess_parameter_type = row("process_parameter_type")
                    Catch ex As Exception
                        strProcess_parameter_type = ""
                    End Try
                    ' Initate basic OPC structures.
                    get_server_descriptor(strOPC_server, strOPC_server_class)

                    ' An empty OPC_server is logged as localhost.
                    add_to_logg_queue("frmOpc_connector - tmrWrite_opc_tick setting OPC_item: " & strFound_OPC_item & " on machine " & IIf(String.IsNullOrEmpty(strOPC_server), "localhost", strOPC_server) & ":" & strOPC_server_class, LOGG_WRITE_OPC)
                    ' Add to OPC write queue handled in separate thread.
                    If opcWrite_queue.Count = opcWrite_queue.MaxSize Then
                        ' Remove oldest value to prevent queue from outgrowing its size limit.
                        opcWrite_queue.Pop()
                    End If
                    ' Each row becomes one OPC_Write_Value carrying the address, the value as
                    ' text, the delay and the parameter type; this method only enqueues, and no
                    ' OPC write happens in it. When the queue is full the oldest pending write is
                    ' discarded.
                    opcWrite_queue.addValue(New OPC_Write_Value(New OPC_Address(strOPC_server, strFound_OPC_item, strOPC_server_class), strValue, intDelay_ms, strProcess_parameter_type))
                    ' Update write to read.
                    str_id_list = "1"
                    ' The row is marked with status 1 only after it has been queued. The record
                    ' number is parsed to Long and formatted with the invariant culture, so only a
                    ' plain integer goes into the SQL text; a record_no that does not parse leaves
                    ' the row's status unchanged.
                    str_sql = "UPDATE object_machine_process_value_log SET status=" & str_id_list
                    Dim lngRecord_no As Long
                    If Long.TryParse(strRecord_no, lngRecord_no) Then
                        str_sql &= " where record_no = " & lngRecord_no.ToString(Globalization.CultureInfo.InvariantCulture)
                        fensavo_execsql_ds(str_sql, strSystem_connection_string, "", "NewDataTable", 15)
                    End If
                Next
            Else
                add_to_logg_queue("frmOpc_connector - bgwSearch_opc_write_DoWork: No data in object_machine_process_value_log_view with status null", LOGG_WRITE_OPC)
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwSearch_opc_write_DoWork, message: " & ex.Message & ". Machine: " & strMachine_id & " OPC: " & strFound_OPC_item, LOGG_EXCEPTION)
        End Try
    End Sub
    Private Sub bgwSearch_opc_write_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSearch_opc_write.RunWorkerCompleted
        Try
            ' The next-run text adds the timer interval in milliseconds to the current time: with
            ' Interval 60000 at 10:00:00 it shows 10:01:00, in the default date format rather than
            ' the yyyy-MM-dd one used for the latest run.
            lblNext_transaction_write_text.Text = Now.AddMilliseconds(tmrSearch_opc_write.Interval).ToString()
            lblLatest_transaction_write_text.Text = dtLatest_opc_write_run.ToString("yyyy-MM-dd HH:mm:ss")
            lblSearch_opc_write_found.Text = intSearch_opc_write_found.ToString()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bgwSearch_opc_write_RunWorkerCompleted, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

#Region "Logging"
    ' Log to files.
    Private Sub tmrLogg_three_hundred_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLogg_three_hundred.Tick
        Try
            ' A tick is skipped while the worker is still running or has a cancellation pending,
            ' so two passes of the same interval never overlap.
            If Not bwLogg_three_hundred.IsBusy And Not bwLogg_three_hundred.CancellationPending Then bwLogg_three_hundred.RunWorkerAsync()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrLogg_three_hundred, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub
    Private Sub tmrLogg_six_hundred_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLogg_six_hundred.Tick
        Try
            ' Same guard as the 300 timer, applied to the 600 worker.
            If Not bwLogg_six_hundred.IsBusy And Not bwLogg_six_hundred.CancellationPending Then bwLogg_six_hundred.RunWorkerAsync()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrLogg_six_hundred, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub
    Private Sub bwLogg_three_hundred_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogg_three_hundred.DoWork
        ' vtq is reused across items; it is reassigned from vtqItem for each matching parameter
        ' before it is checked.
        Dim vtq As ValueTimestampQuality
        Try
            add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork is running", LOGG_LOG_TIMER)
            ' Walks every process parameter but acts only on those whose Logg_Intervall is the
            ' text "300"; a parameter whose machine id is not in dictMachines is skipped without
            ' any log line, and one whose machine has LoggingEnabled False gets a line in a file
            ' named after the machine.
            For Each pp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                ' Per-item Try: a failure for one parameter is logged with its machine and name,
                ' and the loop moves on to the next.
                Try
                    ' The pass stops and is flagged cancelled when bwLogg_one has a cancellation
                    ' pending; items not yet reached are not logged in this run.
                    If bwLogg_one.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    Else
                        If Not pp.Value Is Nothing Then
                            add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork logg value found.", LOGG_LOG_TIMER)
                            If pp.Value.Logg_Intervall = "300" Then
                                add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork with logg intervall 300", LOGG_LOG_TIMER)
                                Dim strTrigger As String = pp.Value.OPC_Trigger
                                Dim machineId As String = pp.Value.Machine_id
                                vtq = pp.Value.vtqItem
                                ' Logg all items regardless of IO trigger value (=on)
                                If dictMachines.ContainsKey(machineId) Then
                                    If dictMachines(machineId).LoggingEnabled = False Then
                                        add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork, logging is currently not on for machine " & machineId & ". Item " & pp.Value.Parameter_name & " will not be logged.", LOGG_LOG_TIMER, machineId)
                                    Else
                                        ' Logging is on for this machine. 
                                        add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork logging is on for machine", LOGG_LOG_TIMER)
                                        If strTrigger.ToLower <> "on" Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork opc_trigger = on", LOGG_LOG_TIMER)
                                        End If
                                        ' With no vtqItem, -1 is written as value and as quality
                                        ' instead of skipping the item.
                                        If Not vtq Is Nothing Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork tmpVtq is not nothing.", LOGG_LOG_TIMER)
                                            ' Value and quality come from the cached vtqItem, but
                                            ' the timestamp is the current time, not the time
                                            ' stored in vtq.
                                            pp.Value.logg_value(strSystem_connection_string, vtq.Value, vtq.Quality, Now)
                                        Else
                                            add_to_logg_queue("frmOpc_connector - bwLogg_three_hundred_DoWork tmpVtq is nothing. Logging -1 value and -1 quality.", LOGG_LOG_TIMER)
                                            pp.Value.logg_value(strSystem_connection_string, -1, -1, Now)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    add_to_logg_queue("Exception in frmOpc_connect - bgwLogg_three_hundred_DoWork, on machine " & pp.Value.Machine_id & " and item " & pp.Value.Parameter_name & ", message: " & ex.Message, LOGG_EXCEPTION)
                End Try
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwLogg_three_hundred_DoWork, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub
    Private Sub bwLogg_six_hundred_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogg_six_hundred.DoWork
        ' Same steps as bwLogg_three_hundred_DoWork, selecting parameters whose Logg_Intervall is
        ' "600"; it also stops on bwLogg_one's cancellation flag.
        Dim vtq As ValueTimestampQuality
        Try
            add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork is running", LOGG_LOG_TIMER)
            For Each pp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                Try
                    If bwLogg_one.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    Else
                        If Not pp.Value Is Nothing Then
                            add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork logg value found.", LOGG_LOG_TIMER)
                            ' Exact string comparison: a value such as " 600" or "600.0" does not
                            ' match, so that parameter is never logged by this worker.
                            If pp.Value.Logg_Intervall = "600" Then
                                add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork with logg intervall 600", LOGG_LOG_TIMER)
                                Dim strTrigger As String = pp.Value.OPC_Trigger
                                Dim machineId As String = pp.Value.Machine_id
                                vtq = pp.Value.vtqItem
                                ' Logg all items regardless of IO trigger value (=on)
                                If dictMachines.ContainsKey(machineId) Then
                                    If dictMachines(machineId).LoggingEnabled = False Then
                                        add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork, logging is currently not on for machine " & machineId & ". Item " & pp.Value.Parameter_name & " will not be logged.", LOGG_LOG_TIMER, machineId)
                                    Else
                                        ' Logging is on for this machine. 
                                        add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork logging is on for machine", LOGG_LOG_TIMER)
                                        If strTrigger.ToLower <> "on" Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork opc_trigger = on", LOGG_LOG_TIMER)
                                        End If
                                        ' As in the 300 worker, the timestamp is the time of this
                                        ' pass and a missing vtqItem is written as -1 value and -1
                                        ' quality.
                                        If Not vtq Is Nothing Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork tmpVtq is not nothing.", LOGG_LOG_TIMER)
                                            pp.Value.logg_value(strSystem_connection_string, vtq.Value, vtq.Quality, Now)
                                        Else
                                            add_to_logg_queue("frmOpc_connector - bwLogg_six_hundred_DoWork tmpVtq is nothing. Logging -1 value and -1 quality.", LOGG_LOG_TIMER)
                                            pp.Value.logg_value(strSystem_connection_string, -1, -1, Now)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    add_to_logg_queue("Exception in frmOpc_connect - bgwLogg_six_hundred_DoWork, on machine " & pp.Value.Machine_id & " and item " & pp.Value.Parameter_name & ", message: " & ex.Message, LOGG_EXCEPTION)
                End Try
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwLogg_six_hundred_DoWork, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

#End Region

End Class
