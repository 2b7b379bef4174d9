' Runs the scheduler's background jobs: event processing, log-file cleanup and the outgoing
' message queue. Timer ticks start the cleanup and message workers, guarded by IsBusy so that a
' worker never overlaps itself. The message worker loads pending rows through objws and decides
' from each row's status and age whether to send it. It may add company users as recipients, then
' dispatches through send_email to mail, SMS or push, and writes the new status back. The jobs
' share form fields: StrCompany_id/StrCompany_key, dictCompanySettings, dtSystem_messages and the
' mail server settings.
#Region "imports"
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Data.OleDb
Imports System.Net.Mail
#End Region


Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

#Region "Backgroundworker"
    ''' <summary>
    ''' Runs four stages in order, each in its own Try: load the company id/key, close old events,
    ''' fetch and handle new events, then delete old events. A failure in one stage is logged and
    ''' reported, and the later stages still run with whatever StrCompany_id and StrCompany_key
    ''' hold.
    ''' </summary>
    Private Sub bwEvents_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwEvents.DoWork
        Try
            get_event_company_id_key()
        Catch ex As Exception
            logg("Exception in frmScheduler - bwEvents_DoWork get company_id and key, ex.message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bwEvents_DoWork")
            bugsnagClient.Notify(ex)
        End Try

        Try
            DebugLog("Close old events.", "events")
            ' Old events are closed before new ones are fetched, so the fetch below sees the state
            ' after closing.
            objws.fensavo_close_old_events(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmScheduler - bwEvents close old events, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bwEvents")
            bugsnagClient.Notify(ex)
        End Try

        Try
            DebugLog("frmScheduler - bwEvents_DoWork started", "events")
            Dim ds_events As DataSet = objws.fensavo_get_new_events(StrCompany_id, StrCompany_key)

            Dim objEventFactory As New EventFactory(dictEvent_company_id_key)
            Dim currentEvent As BaseEvent
            If ds_is_valid(ds_events) Then
                For Each theEventRow As DataRow In ds_events.Tables.Item(0).Rows
                    ' Each row has its own Try, so one event that fails to build or handle is
                    ' reported and the loop goes on with the next row.
                    Try
                        currentEvent = objEventFactory.CreateEvent(theEventRow)
                        ' The factory may return Nothing for a row; such rows are skipped without
                        ' logging.
                        If currentEvent IsNot Nothing Then
                            DebugLog("Handling event " & currentEvent.record_no.ToString, "events")
                            currentEvent.handleEvent()
                        End If
                    Catch ex As Exception
                        logg("Exception in frmScheduler - bwEvents_DoWork, error when parsing event. Message: " & ex.Message)
                        LeaveBreadCrumbs("Errors occurred frmScheduler - bwEvents_DoWork")
                        bugsnagClient.Notify(ex)
                    End Try
                Next
            Else
                DebugLog("No events found.", "events")
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bwEvents handle events, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bwEvents_DoWork")
            bugsnagClient.Notify(ex)
        End Try

        ' Deletion runs after handling, so events fetched in this pass are processed before any
        ' cleanup.
        Try
            DebugLog("Removing events older then 10 days...", "events")
            objws.fensavo_delete_old_events(StrCompany_id, StrCompany_key)
            DebugLog("frmScheduler - bwEvents_DoWork ended", "events")
        Catch ex As Exception
            logg("Exception in frmScheduler - bwEvents remove, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every file in the fensavo_log folder whose last write is more than 24 hours old. The
    ''' path is relative to the current working directory, not the executable's folder.
    ''' </summary>
    Private Sub bgwRemove_logg_files_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            Dim folder_path As String = System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "fensavo_log"
            ' CreateDirectory does nothing if the folder exists, and it guarantees that GetFiles
            ' below does not fail on a missing folder.
            System.IO.Directory.CreateDirectory(folder_path)
            Dim Files As String() = System.IO.Directory.GetFiles(folder_path)
            If Files IsNot Nothing Then
                Dim fi As System.IO.FileInfo
                For Each strFile As String In Files
                    fi = My.Computer.FileSystem.GetFileInfo(strFile)
                    If fi IsNot Nothing Then
                        ' Example: a file last written 25 hours ago is deleted; one written 23
                        ' hours ago stays until a later tick.
                        If fi.LastWriteTime < Now.AddHours(-24) Then
                            ' Each file is deleted in its own Try, so a locked file is reported
                            ' and the remaining files are still checked.
                            Try
                                My.Computer.FileSystem.DeleteFile(strFile)
                            Catch ex As Exception
                                logg("Exception in frmScheduler - bgwRemove_logg_files_DoWork Unable to remove the file: " & strFile & ", message: " & ex.Message)
                                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwRemove_logg_files_DoWork")
                                bugsnagClient.Notify(ex)
                            End Try
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwRemove_logg_files_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwRemove_logg_files_DoWork")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrRemove_logg_files_Tick(sender As Object, e As EventArgs) Handles tmrRemove_logg_files.Tick
        Try
            DebugLog("frmScheduler - tmrRemove_logg_files_tick - begin")
            ' RunWorkerAsync throws if the worker is still running, so a tick that arrives during
            ' a slow cleanup is skipped.
            If Not bgwRemove_logg_files.IsBusy Then
                bgwRemove_logg_files.RunWorkerAsync()
            End If
            DebugLog("frmScheduler - tmrRemove_logg_files_tick - end")
        Catch ex As Exception
            logg("Exception in frmetouch - tmrRemove_logg_files_tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrRemove_logg_files_tick")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrSystem_messages_Tick(sender As Object, e As EventArgs) Handles tmrSystem_messages.Tick
        Try
            DebugLog("frmScheduler - tmrSystem_messages_tick - begin")
            ' The timer is disabled only while this handler runs and is re-enabled in Finally even
            ' if starting the worker throws. Overlap between runs is prevented by the IsBusy
            ' check, not by the timer.
            tmrSystem_messages.Enabled = False
            If Not bgwSystem_messages.IsBusy Then
                bgwSystem_messages.RunWorkerAsync()
            End If
            DebugLog("frmScheduler - tmrSystem_messages_tick - end")
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSystem_messages_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSystem_messages_Tick")
            bugsnagClient.Notify(ex)
        Finally
            tmrSystem_messages.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Processes every pending message row. A status of n, r1, r2 or r3 (any case) is eligible.
    ''' Rows older than a day are failed, and the others are sent and moved to C, to the next retry
    ''' state, or to F.
    ''' </summary>
    Private Sub bgwSystem_messages_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSystem_messages.DoWork
        Try
            ' Cleared first, so a failed or empty fetch leaves Nothing rather than the previous
            ' run's table.
            dtSystem_messages = Nothing
            Dim ds As DataSet = objws.fensavo_get_new_system_message_emails(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                dtSystem_messages = ds.Tables.Item(0)
            End If

            If dtSystem_messages IsNot Nothing Then
                For Each dr As DataRow In dtSystem_messages.Rows
                    ' Each DBNull column falls back to the default shown. A column missing from
                    ' the table throws here instead, and the outer Catch then ends the whole pass,
                    ' including all later rows.
                    Dim intRecord_no As Integer = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                    ' VB names are case-insensitive, so this local hides the StrCompany_id field
                    ' for the rest of the loop body. The status and user-lookup calls below pass
                    ' the row's company_id together with the field StrCompany_key.
                    Dim strCompany_id As String = IIf(IsDBNull(dr("company_id")), "", dr("company_id"))
                    Dim dtmTrans_time As Date = IIf(IsDBNull(dr("trans_time")), Format(Now(), "yyyy-MM-dd HH:mm:ss"), dr("trans_time"))
                    Dim strMessage_type As String = IIf(IsDBNull(dr("message_type")), "invalid", dr("message_type"))
                    Dim strMessage_from As String = IIf(IsDBNull(dr("message_from")), "", dr("message_from"))
                    Dim strMessage_to As String = IIf(IsDBNull(dr("message_to")), "", dr("message_to"))
                    Dim strSubject As String = IIf(IsDBNull(dr("subject")), "", dr("subject"))
                    Dim strBody As String = IIf(IsDBNull(dr("message")), "", dr("message"))
                    Dim strStatus As String = IIf(IsDBNull(dr("status")), "n", dr("status"))
                    Dim strStatus_message As String = IIf(IsDBNull(dr("status_message")), "", dr("status_message"))
                    Dim bolSystem_message As Boolean = IIf(IsDBNull(dr("system_message")), False, dr("system_message"))

                    Dim strException As String = ""
                    Dim bolFound As Boolean = False
                    ' SMS rows are left untouched, with no status update, when ShouldSendSms is
                    ' False. Such rows are fetched again on later passes.
                    If strMessage_type.ToLower = "sms" AndAlso Not ShouldSendSms(strCompany_id) Then
                        bolFound = True
                    End If
                    If Not bolFound AndAlso (strStatus.ToLower = "n" Or strStatus.ToLower = "r1" Or strStatus.ToLower = "r2" Or strStatus.ToLower = "r3") Then  'new or retry
                        ' Example: a row stamped yesterday 08:00 and processed today at 09:00 is
                        ' older than Now minus one day. It is marked F without any send attempt.
                        If dtmTrans_time < Now.AddDays(-1) Then
                            objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, intRecord_no, "F", "Failed to send message " & Now.ToString("yyyy-MM-dd HH:mm:ss") & vbCrLf &
                                        "Message was to old.")
                        Else
                            ' For system messages the company's users that have an epost value are
                            ' appended to the recipient list, so one message reaches all of them.
                            If bolSystem_message And Not String.IsNullOrEmpty(strCompany_id) Then
                                'Get the users of the company that receive system messages
                                Dim ds_users As DataSet = objws.fensavo_get_user_with_sys_message_for_company(StrCompany_id, StrCompany_key, strCompany_id)
                                If ds_is_valid(ds_users) Then
                                    For Each dr_users As DataRow In ds_users.Tables(0).Rows
                                        If Not IsDBNull(dr_users("epost")) Then
                                            ' Appending with a leading separator gives an empty
                                            ' first entry when message_to was empty. For example,
                                            ' "" becomes ";a@b", which splits into "" and "a@b".
                                            ' send_email skips blank entries.
                                            strMessage_to += ";" + dr_users("epost")
                                        End If
                                    Next
                                End If
                            End If

                            ' An empty message_from falls back to strEmail_login. For mail, the
                            ' From address comes from strEmail_sender instead, so this sender
                            ' value only reaches the SMS and push logs.
                            If send_email(strCompany_id, IIf(String.IsNullOrEmpty(strMessage_from), strEmail_login, strMessage_from), strMessage_to, strSubject, strBody, strException, strMessage_type.ToLower) Then
                                objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, intRecord_no, "C", "Message sent " + Now.ToString("yyyy-MM-dd HH:mm:ss") + vbCrLf +
                                            IIf(Not String.IsNullOrEmpty(strException), "Exception: " & strException, ""))
                            Else
                                Dim strTemp_status As String
                                ' A failed SMS goes straight to F with no retries. The comparison
                                ' here is case-sensitive, unlike the lowercased check in
                                ' send_email.
                                If strMessage_type = "sms" Then
                                    strTemp_status = "F"
                                Else
                                    ' Retry ladder for failed sends: n goes to R1, R1 to R2, R2 to
                                    ' R3, and R3 to F. A message therefore gets at most four
                                    ' attempts across passes, all within a day of trans_time.
                                    Select Case strStatus.ToLower
                                        Case Is = "n" 'new
                                            strTemp_status = "R1"
                                        Case Is = "r1" 'retry 1
                                            strTemp_status = "R2"
                                        Case Is = "r2" 'retry 2
                                            strTemp_status = "R3"
                                        Case Is = "r3" 'retry 3
                                            strTemp_status = "F"
                                    End Select
                                End If
                                objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, intRecord_no, strTemp_status, "Failed to send message " + Now.ToString("yyyy-MM-dd HH:mm:ss") + vbCrLf +
                                            IIf(Not String.IsNullOrEmpty(strException), "Exception: " & strException, ""))
                            End If
                        End If
                    End If
                Next
            Else
                ' Reached when the fetch returned no usable DataSet. The field values are logged
                ' to help trace which company was queried.
                DebugLog("frmScheduler - Call to fensavo_get_new_system_message_emails (company_id [" & StrCompany_id &
                "], company_key [" & StrCompany_key & "]) resulted in 0 rows, exiting.", "system_messages")
            End If
            DebugLog("frmScheduler - bwSystem_messages_DoWork ended", "system_messages")
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwSystem_messages_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSystem_messages_DoWork")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' SMS is allowed only for companies present in dictCompanySettings whose sms_sender is not
    ''' "plc", in any case. For example, "PLC" gives False, and so does an unknown company_id.
    ''' </summary>
    Private Function ShouldSendSms(company_id As String) As Boolean
        If dictCompanySettings.ContainsKey(company_id) Then
            Return dictCompanySettings(company_id).sms_sender.ToLower <> "plc"
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Routes by message_type: sms and push go to their own senders, and anything else is sent as
    ''' plain-text mail through SendEmail. It returns True only when a send completes. Any
    ''' exception, including one from the SMS or push senders, is caught and gives False.
    ''' </summary>
    Private Function send_email(company_id As String, sender As String, receiver As String, title As String, body As String, ByRef exception_message As String, message_type As String) As Boolean
        Try
            exception_message = ""

            ' Split always yields at least one element. An empty receiver gives a single "", so
            ' the mail path adds no recipient and returns False.
            Dim strReceiver_array As String() = receiver.Split(";"c)

            If message_type = "sms" Then
                Return CreateAndSendSms(sender, receiver, title, body, exception_message, message_type, strReceiver_array)
            ElseIf message_type = "push" Then
                Return CreateAndSendPushNotices(company_id, sender, receiver, title, body, exception_message, message_type, strReceiver_array)
            End If

            ' Create a new Mail Client
            Dim objEmail_message As New MailMessage()

            ' The From address is always strEmail_sender, whatever the sender argument holds.
            ' Recipients are trimmed, and one that MailAddress rejects is noted in
            ' exception_message and skipped.
            If strReceiver_array.Length > 0 Then

                ' Set the email From, TO, SUBJECT and MESSAGE
                objEmail_message.From = New MailAddress(strEmail_sender)
                For Each email As String In strReceiver_array
                    Try
                        If Not String.IsNullOrWhiteSpace(email) Then
                            objEmail_message.To.Add(New MailAddress(email.Trim))
                        End If
                    Catch ex As Exception
                        exception_message += "Failed to add recipient: " & ex.Message & vbCrLf
                        logg("Exception in frmScheduler - send_email adding receiver: " & email & ". Message: " & ex.Message)
                        LeaveBreadCrumbs("Errors occurred frmScheduler - send_email 1")
                        bugsnagClient.Notify(ex)
                    End Try
                Next
                ' Mail is sent only if at least one recipient was accepted. Otherwise control
                ' falls through to Return False.
                If objEmail_message.To.Count > 0 Then
                    objEmail_message.Subject = title
                    objEmail_message.IsBodyHtml = False
                    objEmail_message.Body = body

                    ' If SendEmail throws, control moves to the Catch blocks and False is
                    ' returned. SmtpException is only logged and does not add to
                    ' exception_message.
                    SendEmail(strEmail_login, strEmail_password, strEmail_server, intEmail_port, bolEmail_use_tls, objEmail_message)
                    objEmail_message = Nothing
                    Return True
                End If
            End If
        Catch ex As SmtpException
            ' SmtpException is logged without a bug report, unlike the general Catch below.
            logg("SmtpException in frmScheduler - send_email, exception: " & ex.Message)
            If ex.InnerException IsNot Nothing Then
                logg("Inner SmtpException in frmScheduler - send_email, exception: " & ex.InnerException.Message)
            End If
        Catch ex As Exception
            exception_message += "Major exception: " & ex.Message & vbCrLf
            logg("Exception in frmScheduler - send_email, exception: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - send_email 2")
            bugsnagClient.Notify(ex)
            If ex.InnerException IsNot Nothing Then
                logg("Inner exceptino in frmScheduler - send_email, exception: " & ex.InnerException.Message)
            End If
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Sends one POST per non-blank receiver, with the message body as the text and priority 1.
    ''' Success starts True only if some receiver is non-blank. Any receiver whose request throws
    ''' sets it to False, and the loop still tries the remaining receivers.
    ''' </summary>
    Private Function CreateAndSendPushNotices(company_id As String, sender As String, receiver As String, title As String, body As String, ByRef exception_message As String, message_type As String, strReceiver_array As String()) As Object
        ' Blank receivers are skipped; with none left, as in the mail path, nothing counts as sent.
        Dim bolSuccess As Boolean = Array.Exists(strReceiver_array, Function(r) Not String.IsNullOrWhiteSpace(r))
        logg("CreateAndSendPushNotices inparameters : sender [" & sender & "], receiver [" & receiver & "], title [" & title & "], message_type [" & message_type & "] ")
        Dim API_key As String = "YOUR_PUSHOVER_API_TOKEN"
        ' The company's push_notice_api_key, when set and non-empty, replaces the default token
        ' for every receiver in this call.
        If dictCompanySettings.ContainsKey(company_id) AndAlso Not String.IsNullOrEmpty(dictCompanySettings(company_id).push_notice_api_key) Then
            API_key = dictCompanySettings(company_id).push_notice_api_key
        End If
        For Each rec As String In strReceiver_array
            If String.IsNullOrWhiteSpace(rec) Then Continue For
            Dim strURL As String = "https://api.pushover.net/1/messages.json"
            logg("CreateAndSendPushNotices inparameters : sender [" & sender & "]" & vbCrLf &
                                                " receiver in loop [" & rec & "]" & vbCrLf &
                                                "title [" & title & "] " & vbCrLf &
                                                " message_type [" & message_type & "]" & vbCrLf &
                                                " generated URL : " & vbCrLf & strURL)
            Try
                Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(strURL)
                request.Method = "Post"
                request.ContentType = "application/json"

                ' The JSON is built by hand. user and message go through JsonConvert.ToString,
                ' which quotes and escapes them, while token is inserted between literal quotes as
                ' it stands. The title is only logged and is not part of the payload.
                Dim payload As String = ""
                payload = payload & "{" & vbCrLf
                payload = payload & "    ""token"":""" & API_key & """," & vbCrLf
                payload = payload & "    ""user"":" & JsonConvert.ToString(If(rec, "")) & "," & vbCrLf
                payload = payload & "    ""message"":" & JsonConvert.ToString(If(body, "")) & "," & vbCrLf
                payload = payload & "    ""priority"":1," & vbCrLf
                payload = payload & "    ""sound"":""fensavo""" & vbCrLf
                payload = payload & "}" & vbCrLf

                Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(payload)
                request.ContentLength = bytes.Length
                Using requestStream As IO.Stream = request.GetRequestStream()
                    requestStream.Write(bytes, 0, bytes.Length)
                End Using

                ' The response body is read and discarded. An error status surfaces as a
                ' WebException from GetResponse, which is what marks a receiver as failed.
                Using response As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                    Using reader As New IO.StreamReader(response.GetResponseStream())
                        Dim output As String = reader.ReadToEnd()
                    End Using
                End Using
            Catch wex As System.Net.WebException
                bolSuccess = False
                logg("WebException occured in CreateAndSendPushNotices - DownloadOrdersFromMonitor, message: " & wex.Message)
                logg("http response: " & CInt(wex.Status))
                ' InnerException may be Nothing. The empty Catch absorbs the resulting exception
                ' so that this logging cannot escape the handler.
                Try
                    logg("Exception occured in CreateAndSendPushNotices - Execute, innermessage: " & wex.InnerException.Message)
                    logg("Exception occured in CreateAndSendPushNotices - Execute, innerinnermessage: " & wex.InnerException.InnerException.Message)
                Catch exInner As Exception

                End Try
            Catch ex As Exception
                bolSuccess = False
                logg("Exception occured in CreateAndSendPushNotices - DownloadOrdersFromMonitor, message: " & ex.Message)
                bugsnagClient.Notify(ex)
            End Try
        Next
        Return bolSuccess
    End Function

    ''' <summary>
    ''' Sends one HTTP GET per non-blank receiver and treats a response without "&lt;response
    ''' code=0&gt;" as a failure. It has no Try, so a network error propagates to send_email, which
    ''' returns False and skips the remaining receivers.
    ''' </summary>
    Private Shared Function CreateAndSendSms(sender As String, receiver As String, title As String, body As String, ByRef exception_message As String, message_type As String, strReceiver_array As String()) As Boolean
        ' Blank receivers are skipped; with none left, as in the mail path, nothing counts as sent.
        Dim bolSuccess As Boolean = Array.Exists(strReceiver_array, Function(r) Not String.IsNullOrWhiteSpace(r))
        logg("CreateAndSendSms inparameters : sender [" & sender & "], receiver [" & receiver & "], title [" & title & "], message_type [" & message_type & "] ")

        For Each rec As String In strReceiver_array
            If String.IsNullOrWhiteSpace(rec) Then Continue For

            Dim strURL As String = "https://pixie.se/sendsms?account=YOUR_SMS_ACCOUNT&pwd=YOUR_SMS_PASSWORD&receivers=<receiver>&sender=Fensavo&message=<JALVONOR>"
            ' Receiver and body are URL-escaped before substitution into the query string. For
            ' example, "Hi & bye" becomes "Hi%20%26%20bye".
            strURL = strURL.Replace("<receiver>", Uri.EscapeDataString(If(rec, "")))
            strURL = strURL.Replace("<JALVONOR>", Uri.EscapeDataString(If(body, "")))
            ' The password value is masked before the URL is written to the log.
            logg("send_email inparameters : sender [" & sender & "]" & vbCrLf &
                                                " receiver in loop [" & rec & "]" & vbCrLf &
                                                "title [" & title & "] " & vbCrLf &
                                                " message_type [" & message_type & "]" & vbCrLf &
                                                " generated URL : " & vbCrLf & strURL.Replace("pwd=YOUR_SMS_PASSWORD", "pwd=****"))

            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(strURL)
            request.Credentials = System.Net.CredentialCache.DefaultCredentials
            ' The StreamReader is not disposed separately. Disposing dataStream at End Using
            ' closes the underlying response stream.
            Using dataStream As IO.Stream = request.GetResponse().GetResponseStream()
                Dim reader As New IO.StreamReader(dataStream)

                Dim responseFromServer As String = reader.ReadToEnd()
                ' Quotes are stripped first, so a response such as <response code="0"> also
                ' matches the check below.
                responseFromServer = responseFromServer.Replace("""", "")
                ' On failure exception_message is overwritten, not appended, so only the last
                ' failing receiver's response is kept.
                If IIf(Not responseFromServer.Contains("<response code=0>"), True, False) Then
                    exception_message = responseFromServer
                    bolSuccess = False
                End If
                logg("CreateAndSendSms : Response from server : " & vbCrLf & responseFromServer & vbCrLf & "Exception message : " & exception_message)
            End Using
        Next
        Return bolSuccess
    End Function

    ''' <summary>
    ''' Toggles the location file: when running in central it is deleted, otherwise it is written
    ''' with "True". Both branches end in load_running_central, so that call runs only if the file
    ''' change succeeded.
    ''' </summary>
    Private Sub btnToggle_central_Click(sender As Object, e As EventArgs) Handles btnToggle_central.Click
        Try
            If bolRunning_in_central Then
                If IO.File.Exists(strLocation_file) Then
                    IO.File.Delete(strLocation_file)
                End If
                load_running_central()
            Else
                IO.File.WriteAllText(strLocation_file, True.ToString)
                load_running_central()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - btnToggle_Central_click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - btnToggle_Central_click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region
End Class
