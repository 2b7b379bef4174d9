' Runs the scheduler form's recurring background duties: loading and editing mail settings,
' working through the prepared print queues after the printer worker finishes, sending a UDP
' heartbeat, removing expired schedules once a day, running a remote SQL queue with retry
' counters, setting automatic stop reasons and calculating performance. Timer ticks that drive a
' BackgroundWorker start it only when IsBusy is false, so at most one run of each job is in
' progress at a time. Remote work goes through the objws wrapper. Most handlers log failures with
' logg, leave a Bugsnag breadcrumb and send the exception with bugsnagClient.Notify. DebugLog adds
' extra tracing to log files only while the debug checkbox is ticked.
Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    'email server settings

    Private Sub btnConfigure_mail_Click(sender As Object, e As EventArgs) Handles btnConfigure_mail.Click
        ' The dialog gets the same file path and separator that load_mail_settings uses to split
        ' the file; Using disposes the modal dialog once ShowDialog returns.
        Try
            Using frmMail_server As New frmMail_server(strMail_file, strSplit_constant)
                frmMail_server.ShowDialog(Me)
            End Using
        Catch ex As Exception
            logg("Exception in frmScheduler - btnConfigure_mail_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - btnConfigure_mail_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the mail file as separator-joined fields in this order: server, port, login, password,
    ''' optional sender, optional TLS flag. A missing or empty file leaves the current settings
    ''' untouched; the defaults are applied only when an exception reaches the outer Catch.
    ''' </summary>
    Private Sub load_mail_settings()
        Try
            If My.Computer.FileSystem.FileExists(strMail_file) Then
                Dim strFile_content As String = My.Computer.FileSystem.ReadAllText(strMail_file)
                If Not String.IsNullOrEmpty(strFile_content) Then
                    ' With fewer than four fields, indexing 0 to 3 throws, and the outer Catch
                    ' then replaces every setting with its default.
                    Dim arrSingle_file_content As String() = strFile_content.Split(strSplit_constant)
                    strEmail_server = arrSingle_file_content(0)
                    ' The string field is converted implicitly to an integer, so a non-numeric
                    ' port such as "abc" also falls through to the defaults.
                    intEmail_port = arrSingle_file_content(1)
                    strEmail_login = arrSingle_file_content(2)
                    strEmail_password = arrSingle_file_content(3)
                    ' Sender is optional: a file with only four fields makes index 4 throw, and
                    ' the sender falls back to the login name.
                    Try
                        strEmail_sender = arrSingle_file_content(4)
                    Catch ex As Exception
                        strEmail_sender = strEmail_login
                    End Try
                    ' TLS stays off when the sixth field is missing or when Boolean.Parse rejects
                    ' it; Parse accepts "True" or "false" in any case but not "1".
                    Try
                        bolEmail_use_tls = Boolean.Parse(arrSingle_file_content(5))
                    Catch ex As Exception
                        bolEmail_use_tls = False
                    End Try
                End If
            End If
        Catch ex As Exception
            ' Fallback values used for all six settings when the file cannot be read or has too
            ' few fields.
            strEmail_login = "noreply@scheduler.example"
            strEmail_password = "YOUR_EMAIL_PASSWORD"
            intEmail_port = 26
            strEmail_server = "smtpin.fsdata.se"
            strEmail_sender = "noreply@scheduler.example"
            bolEmail_use_tls = False
            logg("Failed loading mail settings. Will use default on all.")
            logg("Exception in frmScheduler - load_mail_settings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works through both prepared queues, pallet-flag jobs first and then file jobs; Pop returning
    ''' Nothing ends each loop. An exception ends the whole pass, so any later jobs are not handled
    ''' in this call.
    ''' </summary>
    Private Sub bwPrinter_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwPrinter.RunWorkerCompleted
        Try
            DebugLog("Printer run worker completed started.", "printer")
            Dim print_job As Pallet_Flag_Print_Job = queuePrepared_pallet_flag_print_jobs.Pop()
            While print_job IsNot Nothing
                DebugLog("Printing " & print_job.intRecord_no.ToString, "printer")
                ' On success the server record is marked "Printed"; a nonzero call_code is only
                ' logged, and the job is not tried again here.
                If print_job.print() Then   'Success
                    DebugLog("Job printed. Updating status.", "printer")

                    Dim objSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_print_job_status) With {
                        .company_id = print_job.strCompany_id,
                        .company_key = print_job.strCompany_key
                        }
                    objSendData.AddValue("print_text", print_job.strPrint_text)
                    objSendData.AddValue("date", print_job.dtPrint_date)
                    objSendData.AddValue("print_status", "Printed")
                    objSendData.AddValue("alternative_printer", "")
                    logg("update_print_job_status, record_no " & print_job.intRecord_no)
                    objSendData.AddValue("record_no", print_job.intRecord_no)
                    Dim objReturn As FensavoReturnData = objSendData.Execute
                    If objReturn.call_code <> 0 Then    'Something went wrong
                        logg("frmScheduler - btnPrint_Click, bwPrinter_RunWorkerCompleted, stop_time call_code: " & objReturn.call_code & ", call_message: " & objReturn.call_message)
                    End If

                Else   'Failed
                    ' Failed jobs climb a retry ladder: new to r1, r1 to r2, r2 to r3, and r3 or
                    ' any unknown status to Error. For example, a job read with status "R2"
                    ' lowercases to "r2" and is reported as "r3".
                    Dim strNew_status As String
                    ' Print_job_nice_label jobs are always reported as "r1" on failure, whatever
                    ' their current status.
                    If TypeOf print_job Is Print_job_nice_label Then
                        strNew_status = "r1"
                    Else
                        Select Case print_job.strPrint_status.ToLower
                            Case "new"
                                strNew_status = "r1"
                            Case "r1"
                                strNew_status = "r2"
                            Case "r2"
                                strNew_status = "r3"
                            Case "r3"
                                strNew_status = "Error"
                            Case Else
                                strNew_status = "Error"
                        End Select
                    End If

                    Dim objSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_print_job_status) With {
                        .company_id = print_job.strCompany_id,
                        .company_key = print_job.strCompany_key
                        }
                    objSendData.AddValue("print_text", print_job.strPrint_text)
                    objSendData.AddValue("date", print_job.dtPrint_date)
                    objSendData.AddValue("print_status", strNew_status)
                    objSendData.AddValue("alternative_printer", "")
                    logg("update_print_job_status, record_no " & print_job.intRecord_no)
                    objSendData.AddValue("record_no", print_job.intRecord_no)
                    Dim objReturn As FensavoReturnData = objSendData.Execute
                    If objReturn.call_code <> 0 Then    'Something went wrong
                        logg("frmScheduler - btnPrint_Click, bwPrinter_RunWorkerCompleted, stop_time call_code: " & objReturn.call_code & ", call_message: " & objReturn.call_message)
                    End If

                    ' When the job carries a note, it is saved to the pallet flag history in
                    ' addition to the status update.
                    If Not String.IsNullOrEmpty(print_job.strPrint_note) Then
                        objws.fensavo_update_pallet_flag_history_note(print_job.strCompany_id, print_job.strCompany_key, print_job.intRecord_no, print_job.strPrint_note)
                    End If
                    logg("Failed to print " & print_job.intRecord_no.ToString)
                End If

                ' CleanUp runs after every attempt, success or failure, before the next job is
                ' popped.
                If Not print_job.CleanUp() Then
                    DebugLog("Failed to cleanup after printjob.", "printer")
                End If
                print_job = queuePrepared_pallet_flag_print_jobs.Pop()
            End While


            ' File jobs follow the same flow, but their status goes through the generic print job
            ' call and no server reply is checked.
            Dim file_print_job As File_Print_Job = queuePrepared_file_print_jobs.Pop()
            While file_print_job IsNot Nothing
                DebugLog("Printing " & file_print_job.record_no.ToString, "printer")
                If file_print_job.print() Then   'Success
                    DebugLog("Job printed. Updating status.", "printer")
                    objws.fensavo_update_generic_print_job_status(file_print_job.company_id, file_print_job.company_key, file_print_job.record_no, "Printed")
                Else   'Failed
                    Dim strNew_status As String
                    ' Same ladder as for pallet jobs, read from processed_status; for example,
                    ' "new" becomes "r1" and "r3" becomes "Error".
                    Select Case file_print_job.processed_status.ToLower
                        Case "new"
                            strNew_status = "r1"
                        Case "r1"
                            strNew_status = "r2"
                        Case "r2"
                            strNew_status = "r3"
                        Case "r3"
                            strNew_status = "Error"
                        Case Else
                            strNew_status = "Error"
                    End Select

                    objws.fensavo_update_generic_print_job_status(file_print_job.company_id, file_print_job.company_key, file_print_job.record_no, strNew_status)
                    logg("Failed to print " & file_print_job.record_no.ToString)
                End If
                If Not file_print_job.cleanUp() Then
                    logg("Failed to cleanup after printjob.", "printer")
                End If
                file_print_job = queuePrepared_file_print_jobs.Pop()
            End While
        Catch ex As Exception
            logg("Exception in frmScheduler - bwPrinter_RunWorkerCompleted, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bwPrinter_RunWorkerCompleted", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Writes only while the debug checkbox is ticked; with no file name given, the message goes to
    ''' the "debug_log" file.
    ''' </summary>
    Private Sub DebugLog(message As String, Optional strFile As String = "")
        Try
            If cbxDebug_log.Checked Then
                If Not String.IsNullOrEmpty(strFile) Then
                    logg(message, strFile)
                Else
                    logg(message, "debug_log")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - DebugLog, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - DebugLog", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrClock_Tick(sender As Object, e As EventArgs) Handles tmrClock.Tick
        Try
            ' Shows year-month-day with 24-hour time, refreshed on every tick.
            Me.lblTime.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub timRemove_expired_schedules_Tick(sender As Object, e As EventArgs) Handles tmrRemove_expired_schedules.Tick
        ' The first tick may use the designer interval; from then on the timer fires every
        ' 86,400,000 ms, which is once every 24 hours.
        tmrRemove_expired_schedules.Interval = 86400000
        ' RunWorkerAsync throws if the worker is still running, so a busy worker simply skips this
        ' tick.
        If Not bgwRemove_expired_schedules.IsBusy Then
            bgwRemove_expired_schedules.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwRemove_expired_schedules_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwRemove_expired_schedules.DoWork
        Try
            ' Runs off the UI thread; a failure is reported, and the call is made again on the
            ' next daily tick.
            objws.fensavo_remove_old_schedules(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwRemove_expired_schedules_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwRemove_expired_schedules_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrHeart_beat_Tick(sender As Object, e As EventArgs) Handles tmrHeart_beat.Tick
        Try
            ' Skipping the tick while the worker is busy keeps at most one heartbeat in progress.
            If Not bgwHeart_beat.IsBusy Then
                bgwHeart_beat.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrHeart_beat_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrHeart_beat_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwHeart_beat_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwHeart_beat.DoWork
        Try
            ' Sends the executable path as a single ASCII UDP datagram to port 1945 on the
            ' loopback address. Nothing is read back, so delivery is never confirmed. ASCII
            ' encoding turns any non-ASCII character in the path into '?'.
            Dim intServer_port As Integer = 1945
            Dim strMessage As String = Application.ExecutablePath

            Dim udpSocket As New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.Dgram, System.Net.Sockets.ProtocolType.Udp)
            Dim addr As System.Net.IPAddress = System.Net.IPAddress.Loopback
            Dim arrBytes_message As Byte() = System.Text.Encoding.ASCII.GetBytes(strMessage)
            Dim remEP As New System.Net.IPEndPoint(addr, intServer_port)
            udpSocket.SendTo(arrBytes_message, remEP)

            ' A new socket is created for every beat and released here after the send.
            udpSocket.Close()
            udpSocket.Dispose()
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwHeart_beat_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwHeart_beat_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub bgwHeart_beat_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwHeart_beat.RunWorkerCompleted
        Try
            ' DoWork handles its own exceptions, so this completion handler runs after every
            ' attempt, whether the send failed or not.
            DebugLog("frmScheduler - Heartbeat sent " & Application.ExecutablePath & ".", "heartbeat")
        Catch ex As Exception
            logg("Exception in bgwHeart_beat_RunWorkerCompleted, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwHeart_beat_RunWorkerCompleted", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub cbxDebug_log_CheckedChanged(sender As Object, e As EventArgs) Handles cbxDebug_log.CheckedChanged
        ' Toggling debug logging reruns create_heart_beat_settings.
        create_heart_beat_settings()
    End Sub

    Private Sub tmrReinitialize_global_parameters_Tick(sender As Object, e As EventArgs) Handles tmrReinitialize_global_parameters.Tick
        Try
            ' Calls set_global_variable on every tick until bolGlobal_initialization reads True,
            ' then disables this timer so it stops polling.
            If bolGlobal_initialization Then
                tmrReinitialize_global_parameters.Enabled = False
            Else
                set_global_variable()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrReinitialize_global_parameters_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrReinitialize_global_parameters_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrExecute_sql_queue_Tick(sender As Object, e As EventArgs) Handles tmrExecute_sql_queue.Tick
        Try
            If Not bgwExecute_sql_queue.IsBusy Then
                bgwExecute_sql_queue.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrExecute_sql_queue_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrExecute_sql_queue_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Two independent steps: purge old queue entries, then run the pending ones. Each step has its
    ''' own Try, so a failed purge still lets the queue run.
    ''' </summary>
    Private Sub bgwExecute_sql_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwExecute_sql_queue.DoWork
        Try
            Try
                objws.fensavo_delete_old_sql_queue(company_id, company_key)
            Catch ex As Exception
                logg("Exception in frmScheduler - bgwExecute_sql_queue_DoWork, delete old sql queue message: " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwExecute_sql_queue_DoWork 1", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
            Try
                Dim ds_sql_queue As DataSet = objws.fensavo_get_sql_queue(company_id, company_key)
                If ds_is_valid(ds_sql_queue) Then
                    For Each singleRow As DataRow In ds_sql_queue.Tables(0).Rows
                        ' Null columns get defaults: a missing script becomes "" and the row is
                        ' skipped, a missing retry counter means one attempt, and a missing
                        ' timeout means 30 seconds. Timeouts below 5 are raised to 5, so 2 becomes
                        ' 5.
                        Dim intRecord_no As Integer = singleRow("record_no")
                        Dim strSQL As String = IIf(IsDBNull(singleRow("sql_script")), "", singleRow("sql_script"))
                        Dim intRetry As Integer = IIf(IsDBNull(singleRow("retry_counter")), 1, singleRow("retry_counter"))
                        Dim intTime_out As Integer = IIf(IsDBNull(singleRow("time_out_sec")), 30, singleRow("time_out_sec"))
                        If intTime_out <= 5 Then intTime_out = 5
                        Dim strError_code As String
                        ' intRetry is the number of attempts left; rows at 0 (done) or -1 (used
                        ' up) are skipped and not written back again.
                        If Not String.IsNullOrEmpty(strSQL) AndAlso intRetry > 0 Then
                            Try
                                Dim ds_result As DataSet = objws.fensavo_execute_sql_overview_16_1_55(company_id, company_key, strSQL, intTime_out)
                                If ds_result IsNot Nothing AndAlso ds_result.Tables.Contains("call_status") Then
                                    ' Status 0 means success and sets intRetry to 0, so the row is
                                    ' not run again. An empty call_status table makes Rows(0)
                                    ' throw, and the inner Catch counts that as a failed attempt.
                                    If ds_result.Tables("call_status").Rows(0).Item("status") = 0 Then  'Everything went well
                                        intRetry = 0
                                        strError_code = ""
                                    Else
                                        ' A failure uses up one attempt, and reaching 0 is stored
                                        ' as -1 so that used-up rows differ from successful ones.
                                        ' For example, retry 2 fails down to 1, then 1 fails to 0
                                        ' and is stored as -1.
                                        intRetry -= 1
                                        If intRetry < 1 Then
                                            intRetry = -1
                                        End If
                                        ' The error text is the translated status, then " - ",
                                        ' then the server message, with nulls replaced by empty
                                        ' text.
                                        strError_code = IIf(IsDBNull(ds_result.Tables("call_status").Rows(0).Item("status")), "", tlFensavo.Tl(ds_result.Tables("call_status").Rows(0).Item("status"))) & " - " & IIf(IsDBNull(ds_result.Tables("call_status").Rows(0).Item("message")), "", ds_result.Tables("call_status").Rows(0).Item("message"))
                                    End If
                                Else
                                    intRetry -= 1
                                    If intRetry < 1 Then
                                        intRetry = -1
                                    End If
                                    ' A result without a call_status table counts as a failed
                                    ' attempt.
                                    strError_code = "No call status. Unable to determine cause of error."
                                End If
                            Catch ex As Exception
                                ' An exception during execution also uses up an attempt, and its
                                ' message is stored as the error.
                                intRetry -= 1
                                If intRetry < 1 Then
                                    intRetry = -1
                                End If
                                strError_code = ex.Message
                                logg("Exception in frmScheduler - bgwExecute_sql_queue, when executing sql query message: " & ex.Message)
                                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwExecute_sql_queue_DoWork 2", Bugsnag.BreadcrumbType.Log, Nothing)
                                bugsnagClient.Notify(ex)
                            End Try
                            ' The new counter and error text are written back after each row
                            ' inside their own Try, so one failed update does not stop the rest of
                            ' the queue.
                            Try
                                objws.fensavo_update_sql_queue(company_id, company_key, intRecord_no, intRetry, strError_code)
                            Catch ex As Exception
                                logg("Exception in frmScheduler - bgwExecute_sql_queue, when updating sql query, message: " & ex.Message)
                                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwExecute_sql_queue_DoWork 3", Bugsnag.BreadcrumbType.Log, Nothing)
                                bugsnagClient.Notify(ex)
                            End Try

                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Exception in frmScheduler - bgwExecute_sql_queue_DoWork, Get new SQL-queries message: " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwExecute_sql_queue_DoWork 1", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwExecute_sql_queue_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwExecute_sql_queue_DoWork 4", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrAutomatic_stop_reasons_Tick(sender As Object, e As EventArgs) Handles tmrAutomatic_stop_reasons.Tick
        ' This tick has no Try; a busy worker simply skips the tick.
        If Not bgwAutomatic_stop_reasons.IsBusy Then
            bgwAutomatic_stop_reasons.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwAutomatic_stop_reasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwAutomatic_stop_reasons.DoWork
        ' The lock is held for the whole loop, so code that takes objCompanySettingsSyncLock
        ' cannot change dictCompanySettings during enumeration; each company key gets one call. An
        ' exception stops the loop for the remaining companies until the next tick.
        SyncLock objCompanySettingsSyncLock
            Try
                For Each singlePair As KeyValuePair(Of String, clsCompanySettings) In dictCompanySettings
                    objws.fensavo_set_automatic_stop_reasons_16_1_97(singlePair.Key, singlePair.Value.company_key)
                Next
            Catch ex As Exception
                logg("Exception in frmScheduler - bgwAutomatic_stop_reasons_DoWork, message: " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwAutomatic_stop_reasons_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        End SyncLock
    End Sub

    Private Sub tmrPerformance_calculation_Tick(sender As Object, e As EventArgs) Handles tmrPerformance_calculation.Tick
        Try
            ' Unlike the other timers, a tick skipped because the worker is still busy is logged.
            If Not bgwPerformance_calculations.IsBusy Then
                bgwPerformance_calculations.RunWorkerAsync()
            Else
                logg("frmScheduler -tmrPerformance_calculation_Tick, bgwPerformance_calculations is busy.")
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrPerformance_calculation_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrPerformance_calculation_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwPerformance_calculations_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwPerformance_calculations.DoWork
        ' Runs calculate_performance on the worker thread with no local Try; any exception that
        ' escapes is captured by the BackgroundWorker into its completion result.
        calculate_performance()
    End Sub
End Class
