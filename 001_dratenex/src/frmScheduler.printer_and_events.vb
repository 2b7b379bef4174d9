' Runs the form's background work for outgoing mail and printing: timer ticks start
' BackgroundWorkers, and the workers pull pending jobs per company from the web service.
' bwPrinter_DoWork walks every company in dictPrint_company_id_key. It loads that company's label
' and M3 settings into the shared pjFactory, then hands pallet flag jobs either to the threaded
' print manager or to queuePrepared_pallet_flag_print_jobs, and generic file jobs to
' queuePrepared_file_print_jobs. Each timer is switched off while its worker starts and switched
' back on only when bolRunning_in_central is False. get_event_company_id_key rebuilds the company
' list used for event processing.
Imports System.ComponentModel
Imports System.IO
Imports System.Net.Mail

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends one plain-text mail to a ";"-separated receiver list and returns True only when
    ''' SendEmail was reached. It returns False when the throttle blocks the mail, when no receiver
    ''' address parses, or when anything throws. Throwing errors are logged and reported rather than
    ''' passed on.
    ''' </summary>
    Private Function send_email_with_attachment_array(ByVal sender As String, ByVal receiver As String, ByVal title As String, ByVal body As String, ByVal attachment As ArrayList, ByVal file_name As String, ByVal record_no As Int32) As Boolean
        Try
            Dim emsg As New MailMessage
            Dim attach_file As Attachment

            ' The throttle is keyed per receiver string and report record, so the same report can
            ' still go to a different receiver list at once.
            Dim dic_key As String = receiver & "-" & record_no.ToString
            ' A first-seen key is seeded 24 hours in the past, so the check below lets the first
            ' mail through.
            If Not dictSimple_spam_filter.ContainsKey(dic_key) Then dictSimple_spam_filter.Add(dic_key, Now.AddHours(-24))
            ' Example: a mail at 10:00 stores 10:00, a retry at 10:10 gives 10 minutes and is
            ' blocked, and a retry at 10:16 passes and stores 10:16. The timestamp is stored
            ' before sending, so a send that later throws still starts a new 15-minute window.
            If DateDiff(DateInterval.Minute, dictSimple_spam_filter.Item(dic_key), Now) < 15 Then
                modShared.logg("frmScheduler - send_email_with_attachment, mail blocked by spamfilter. Receiver: " & receiver & " report record_no: " & record_no.ToString, , , )
                Return False
            Else
                dictSimple_spam_filter.Item(dic_key) = Now
            End If

            Dim list_of_receivers() As String = receiver.Split(";")

            If list_of_receivers.Length > 0 Then
                ' Mail is sent from strEmail_sender, but SendEmail below logs in with
                ' strEmail_login, so the two settings can hold different accounts.
                emsg.From = New MailAddress(strEmail_sender) 'usually same as login, but with service mail this differs

                'create mailaddresses for all recipents
                For Each ss As String In list_of_receivers
                    ' Each address is parsed on its own, so one malformed entry is logged and
                    ' reported but does not stop the others from being added.
                    Try
                        emsg.To.Add(New MailAddress(ss.Trim))
                    Catch ex As Exception
                        modShared.logg("Exception in scheduler send_email_with_attachment adding receiver: " & ss & ". Message: " & ex.Message, , , )
                        modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - send_email_with_attachment_array", Bugsnag.BreadcrumbType.Log, Nothing)
                        modBugsnag.bugsnagClient.Notify(ex)
                    End Try
                Next

                ' If no address parsed, the code falls through to the final Return False without
                ' sending and without a log line.
                If emsg.To.Count > 0 Then
                    emsg.Subject = title
                    emsg.IsBodyHtml = False
                    emsg.Body = body

                    'add attachments
                    For Each dr As mail_attachment In attachment
                        ' An attachment is added only when its byte content is set and the
                        ' file_name argument is non-empty. The attachment's own dr.file_name names
                        ' the file in the mail.
                        If dr.file IsNot Nothing Then
                            If Not String.IsNullOrEmpty(file_name) Then
                                ' Each attachment wraps its bytes in a new MemoryStream; the
                                ' stream is not disposed here.
                                attach_file = New Attachment(New MemoryStream(dr.file), dr.file_name)
                                emsg.Attachments.Add(attach_file)
                            End If
                        End If
                    Next

                    'execute
                    SendEmail(strEmail_login, strEmail_password, strEmail_server, intEmail_port, bolEmail_use_tls, emsg)
                    ' Clearing these references does not dispose the message or its attachments.
                    emsg = Nothing
                    attach_file = Nothing

                    Return True
                Else
                    'This happens when different recipent list separators are used.
                End If
            End If
        Catch ex As Exception
            'record failure and keep running
            modShared.logg("Exception in frmScheduler.send_email_with_attachment, exception: " & ex.Message, , , )
            If ex.InnerException IsNot Nothing AndAlso Not String.IsNullOrEmpty(ex.InnerException.Message) Then
                modShared.logg("InnerException in frmScheduler.send_email_with_attachment, exception: " & ex.InnerException.Message, , , )
            End If
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - send_email_with_attachment_array 2", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
        Return False
    End Function
    Private Sub copy_file_to_location(ByVal old_file As String, ByVal old_location As String, ByVal new_filename As String, ByVal new_location As String)
    End Sub
    Private Sub btnClear_settings_Click(sender As Object, e As EventArgs) Handles btnClear_settings.Click
        Try
            ' Only these two settings files are deleted; the running form keeps whatever it
            ' already loaded, which is why the message asks for a restart.
            If File.Exists(strCompany_file) = True Then File.Delete(strCompany_file)
            If File.Exists(strTimer_file) = True Then File.Delete(strTimer_file)
            MsgBox("Settings are removed. Restart fensavo to continue.", MsgBoxStyle.OkOnly, "Settings removed.")
        Catch ex As Exception
            modShared.logg("Error btnClear_start_file_Click, " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - btnClear_start_file_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the whole application as soon as this form is disposed, so closing the form also stops
    ''' its timers and workers.
    ''' </summary>
    Private Sub frmScheduler_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        'When program is disposed stop and close the client/connection, else the program will throw error at next startup. Not very elegant but it works.
        Application.Exit()
    End Sub

    Private Sub btnUpdate_fensavo_Click(sender As Object, e As EventArgs) Handles btnUpdate_fensavo.Click
        Loader.get_new_version_loader()
    End Sub

    ''' <summary>
    ''' Replaces dtInternal_activity_table with the first table returned for the own company. It
    ''' sets the field to Nothing when the result is not valid. If the call throws, the previous
    ''' table is kept.
    ''' </summary>
    Private Sub get_internal_activity_table()
        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activities(modShared.StrCompany_id, modShared.StrCompany_key)
            If ds_is_valid(ds) Then dtInternal_activity_table = ds.Tables(0) Else dtInternal_activity_table = Nothing
        Catch ex As Exception
            modShared.logg("Exception in get_internal_activity_table, message: " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - get_internal_activity_table", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The timer is disabled for the length of this handler. The IsBusy check means a tick that
    ''' arrives while the previous print run is still working starts nothing.
    ''' </summary>
    Private Sub tmrPrinter_Tick(sender As Object, e As EventArgs) Handles tmrPrinter.Tick
        DebugLog("frmScheduler - tmrPrinter_tick - begin", "")
        Try
            tmrPrinter.Enabled = False
            If Not bwPrinter.IsBusy Then bwPrinter.RunWorkerAsync()
        Catch ex As Exception
            modShared.logg("Exception in frmScheduler - tmrPrinter_Tick, message: " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrPrinter_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            ' Finally re-enables the timer even after an exception, but never while running in
            ' central mode, where printing stays off.
            If Not bolRunning_in_central Then tmrPrinter.Enabled = True
        End Try
        DebugLog("frmScheduler - tmrPrinter_tick - end", "")
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. For each company it refreshes the print settings, then processes
    ''' pallet flag jobs, then generic file print jobs. Any exception ends the whole run, skipping
    ''' the remaining companies until the next tick.
    ''' </summary>
    Private Sub bwPrinter_DoWork(sender As Object, e As DoWorkEventArgs) Handles bwPrinter.DoWork
        ' The web service timeout is saved here and restored in Finally, which also runs on the
        ' early Exit Sub below.
        Dim ws_timeout_before As Integer = objws.Timeout

        Try
            DebugLog("frmScheduler - bgwPrinter_DoWork started", "printer")

            If bolRunning_in_central Then Exit Sub
            get_print_company_id_key()

            ' pjFactory settings are shared by all companies and overwritten on each pass, so jobs
            ' read later in the same pass must be created before the next company's settings load.
            For Each kvp As KeyValuePair(Of String, String) In dictPrint_company_id_key
                Dim ds_company_settings As DataSet = objws.fensavo_get_company_settings(kvp.Key, kvp.Value)
                ' Only the first settings row is used; a missing or empty result clears all four
                ' paths in the Else branch.
                If ds_company_settings IsNot Nothing AndAlso ds_company_settings.Tables.Count > 0 AndAlso ds_company_settings.Tables(0).Rows.Count > 0 Then
                    Try
                        ' IIf evaluates both branches, so a missing column throws inside the Try,
                        ' and the path is set to "".
                        pjFactory.NiceLabelPrintSettings.Nice_label_folder = IIf(IsDBNull(ds_company_settings.Tables(0).Rows(0).Item("nice_label_folder")), "", ds_company_settings.Tables(0).Rows(0).Item("nice_label_folder"))
                        ' The label folder and layout folder always end with a separator, so an
                        ' empty value becomes a lone separator. Example: "C:\labels" becomes
                        ' "C:\labels\".
                        If Not pjFactory.NiceLabelPrintSettings.Nice_label_folder.EndsWith(Path.DirectorySeparatorChar) Then pjFactory.NiceLabelPrintSettings.Nice_label_folder &= Path.DirectorySeparatorChar
                    Catch ex As Exception
                        pjFactory.NiceLabelPrintSettings.Nice_label_folder = ""
                    End Try
                    Try
                        pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder = IIf(IsDBNull(ds_company_settings.Tables(0).Rows(0).Item("nice_label_backup_folder")), "", ds_company_settings.Tables(0).Rows(0).Item("nice_label_backup_folder"))
                        ' Unlike the label folder, an empty backup folder stays "" so that empty
                        ' still means no backup folder.
                        If pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder <> "" AndAlso Not pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder.EndsWith(Path.DirectorySeparatorChar) Then pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder &= Path.DirectorySeparatorChar
                    Catch ex As Exception
                        pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder = ""
                    End Try
                    Try
                        pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder = IIf(IsDBNull(ds_company_settings.Tables(0).Rows(0).Item("nice_label_layout_folder")), "", ds_company_settings.Tables(0).Rows(0).Item("nice_label_layout_folder"))
                        If Not pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder.EndsWith(Path.DirectorySeparatorChar) Then pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder &= Path.DirectorySeparatorChar
                    Catch ex As Exception
                        pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder = ""
                    End Try
                    Try
                        pjFactory.M3PrintSettings.M3_address = IIf(IsDBNull(ds_company_settings.Tables(0).Rows(0).Item("m3_address")), "", ds_company_settings.Tables(0).Rows(0).Item("m3_address"))
                        ' The M3 address is also left empty when unset and otherwise always ends
                        ' with a separator, for the reason given in the trailing comment.
                        If pjFactory.M3PrintSettings.M3_address <> "" AndAlso Not pjFactory.M3PrintSettings.M3_address.EndsWith(Path.DirectorySeparatorChar) Then pjFactory.M3PrintSettings.M3_address &= Path.DirectorySeparatorChar  'if the address does not end with a directory separator a file of New_excel.xls is created (no new folder) and trying to overwrite that file from multiple reports at a time fails in a mess....
                    Catch ex As Exception
                        pjFactory.M3PrintSettings.M3_address = ""
                    End Try
                Else
                    pjFactory.NiceLabelPrintSettings.Nice_label_folder = ""
                    pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder = ""
                    pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder = ""
                    pjFactory.M3PrintSettings.M3_address = ""
                End If
                ' The manager's print status is refreshed before new jobs are fetched, once per
                ' company.
                If bolUseThreadedPrinting AndAlso pjmThreadedPrintManager IsNot Nothing Then pjmThreadedPrintManager.UpdatePrintStatus()
                Dim ds As DataSet = objws.fensavo_get_unprinted_jobs(kvp.Key, kvp.Value)
                If ds_is_valid(ds) Then

                    If bolUseThreadedPrinting Then

                        If pjmThreadedPrintManager IsNot Nothing Then
                            For Each dr As DataRow In ds.Tables(0).Rows
                                ' Rows that the factory cannot turn into a job come back as
                                ' Nothing and are skipped without a status update.
                                Dim pj As Pallet_Flag_Print_Job = pjFactory.GetPrintJob(dr)
                                If pj Is Nothing Then Continue For
                                ' The company key is stored on the job because later processing of
                                ' the job happens outside this company loop.
                                pj.strCompany_key = kvp.Value

                                pjmThreadedPrintManager.AddPrintJobToQueue(pj)
                            Next
                        End If
                    Else
                        ' The non-threaded path first prunes the job set and clears the pallet
                        ' flag job's shared dictionaries before handling the rows.
                        ds = pjFactory.PrunePrintJobs(ds)

                        Print_Job_sf249_Pallet_Flag.ClearDictionaries()

                        For Each dr As DataRow In ds.Tables(0).Rows
                            Dim pj As Pallet_Flag_Print_Job = pjFactory.GetPrintJob(dr)
                            If pj Is Nothing Then Continue For
                            pj.strCompany_key = kvp.Value

                            ' A job runs when it reports it is due, or when its row date is over 5
                            ' minutes old. Example: a job dated 10:00 seen at 10:06 runs even if
                            ' it is not yet due. Or evaluates both operands, so ShouldRunReportNow
                            ' is always called.
                            If pj.ShouldRunReportNow Or dr("date") < Now.AddMinutes(-5) Then

                                '###########################################################################################################################
                                '############################################# PALLET FLAG AGENT ###########################################################
                                '###########################################################################################################################
                                If pj.Prepare Then
                                    ' Prepared jobs are only queued here; the actual printing
                                    ' reads queuePrepared_pallet_flag_print_jobs.
                                    queuePrepared_pallet_flag_print_jobs.addValue(pj)
                                Else
                                    modShared.logg("Failed to prepare pallet flag print job " & pj.intRecord_no.ToString, , , )
                                    Dim status_text As String = dr("print_status")
                                    Dim new_status_text As String = ""

                                    ' Each failed preparation moves the status one retry step:
                                    ' new, r1, r2, r3, then Error. Any other status, Error
                                    ' included, maps to Error. Example: a job at "r2" fails and is
                                    ' written back as "r3"; one more failure makes it "Error". The
                                    ' match ignores case.
                                    Select Case status_text.ToLower
                                        Case "new"
                                            new_status_text = "r1"
                                        Case "r1"
                                            new_status_text = "r2"
                                        Case "r2"
                                            new_status_text = "r3"
                                        Case "r3"
                                            new_status_text = "Error"
                                        Case Else
                                            new_status_text = "Error"
                                    End Select

                                    ' The status update goes through the JSON call, not objws, and
                                    ' carries the job's text, date and record number along with
                                    ' the new status.
                                    Dim pjsd1 As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_print_job_status) With {
                                        .company_id = kvp.Key,
                                        .company_key = kvp.Value
                                    }
                                    pjsd1.AddValue("print_text", pj.strPrint_text)
                                    pjsd1.AddValue("date", pj.dtPrint_date)
                                    pjsd1.AddValue("alternative_printer", "")
                                    pjsd1.AddValue("print_status", new_status_text)
                                    pjsd1.AddValue("record_no", pj.intRecord_no)

                                    modShared.logg("update_print_job_status, record_no " & pj.intRecord_no, , , )
                                    Dim brd1 As FensavoReturnData = pjsd1.Execute
                                    ' A non-zero call_code is only logged; the loop continues with
                                    ' the next job.
                                    If brd1.call_code <> 0 Then modShared.logg("frmScheduler - btnPrint_Click, bwPrinter_DoWork, stop_time call_code: " & brd1.call_code & ", call_message: " & brd1.call_message, , , )


                                    If Not String.IsNullOrEmpty(pj.strPrint_note) Then
                                        objws.fensavo_update_pallet_flag_history_note(kvp.Key, kvp.Value, pj.intRecord_no, pj.strPrint_note)
                                    End If
                                End If

                            Else
                                ' A job that is not yet due stays in the list and gets a
                                ' timestamped waiting note on every pass until it runs.
                                objws.fensavo_update_pallet_flag_history_note(kvp.Key, kvp.Value, pj.intRecord_no, "Waiting for print, " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                            End If
                        Next
                    End If
                End If


                '###########################################################################################################################
                '############################################# EXPORT FILE PRINT AGENT #####################################################
                '###########################################################################################################################
                ds = objws.fensavo_get_new_generic_print_jobs(kvp.Key, kvp.Value)
                If ds_is_valid(ds) Then
                    For Each dr As DataRow In ds.Tables(0).Rows
                        ' Each file job copies the current company's label folders at creation, so
                        ' it keeps them after pjFactory moves on to the next company.
                        Dim fpj As New File_Print_Job(dr)
                        fpj.nice_label_backup_folder = pjFactory.NiceLabelPrintSettings.Nice_label_backup_folder
                        fpj.nice_label_folder = pjFactory.NiceLabelPrintSettings.Nice_label_folder
                        fpj.nice_label_layout_folder = pjFactory.NiceLabelPrintSettings.Nice_label_layout_folder
                        fpj.company_key = kvp.Value

                        If fpj.prepare Then
                            queuePrepared_file_print_jobs.addValue(fpj)
                        Else
                            modShared.logg("Failed to prepare file print job " & dr("record_no"), , , )
                            ' A failed preparation is marked Failed at once, with no retry steps
                            ' as used for pallet flags.
                            objws.fensavo_update_generic_print_job_status(fpj.company_id, fpj.company_key, fpj.record_no, "Failed")
                        End If

                    Next
                End If
            Next
            DebugLog("frmScheduler - bgwPrinter_DoWork ended", "printer")

        Catch ex As Exception
            modShared.logg("Exception in frmScheduler - bwPrinter_DoWork, message: " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bwPrinter_DoWork", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            ' Restores the timeout saved at the start, whatever path the work took.
            objws.Timeout = ws_timeout_before
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same pattern as tmrPrinter_Tick: it disables the timer, starts bwEvents unless it
    ''' is still busy, and re-enables the timer only outside central mode.
    ''' </summary>
    Private Sub tmrEvents_Tick(sender As Object, e As EventArgs) Handles tmrEvents.Tick
        DebugLog("frmScheduler - tmrEvents_tick - begin", "")
        Try
            tmrEvents.Enabled = False

            'only start new threads if the central procedure is not already running
            If Not bwEvents.IsBusy Then bwEvents.RunWorkerAsync()
        Catch ex As Exception
            modShared.logg("Exception in frmScheduler - tmrEvents_Tick, message: " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrEvents_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            If Not bolRunning_in_central Then tmrEvents.Enabled = True
        End Try
        DebugLog("frmScheduler - tmrEvents_tick - end", "")
    End Sub
    ''' <summary>
    ''' Rebuilds dictEvent_company_id_key from the own company's company list. If the web call or a
    ''' row throws, the dictionary is left cleared or partly filled, and the own company may be
    ''' missing.
    ''' </summary>
    Private Sub get_event_company_id_key()
        Try
            dictEvent_company_id_key.Clear()

            Dim ds As DataSet = objws.fensavo_get_company_list_16_1_38(modShared.StrCompany_id, modShared.StrCompany_key)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' And evaluates both IsDBNull tests; a row lacking either value is skipped.
                    If Not IsDBNull(dr.Item("company_id")) And Not IsDBNull(dr.Item("company_key")) Then
                        ' Keys ending in "x" (in either case) are left out, and a repeated
                        ' company_id keeps its first key.
                        If Not (dr.Item("company_key").ToString.ToLower.EndsWith("x")) AndAlso Not dictEvent_company_id_key.ContainsKey(dr.Item("company_id")) Then dictEvent_company_id_key.Add(dr.Item("company_id"), dr.Item("company_key"))
                    End If
                Next
            End If

            ' The own company is added last if the list did not contain it, so a successful run
            ' always includes it.
            If dictEvent_company_id_key.ContainsKey(modShared.StrCompany_id) = False Then
                dictEvent_company_id_key.Add(modShared.StrCompany_id, modShared.StrCompany_key)
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmScheduler - get_event_company_id_key, message: " & ex.Message, , , )
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - get_event_company_id_key", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

    End Sub
End Class
