' Runs the scheduler's periodic background jobs. Each Windows Forms timer tick starts its
' BackgroundWorker only when that worker is idle, and most job timers stop or disable themselves
' until the worker's RunWorkerCompleted handler turns them back on, so the next run is timed from
' the end of the previous one. An hourly job fetches the company list from the web service and
' fills dictCompanySettings and dictCompanySettingsCanea, each under its own lock. The
' target-calculation, CALVAVO and target-creation workers walk dictCompanySettings while holding
' objCompanySettingsSyncLock, so none of them runs at the same time as the settings refresh, and
' the dictionary is never changed during a loop. The other jobs make single web-service calls, and
' one worker polls every five seconds while the company id is "5054", until the form closes.
#Region "Imports"

Imports System.Threading
Imports dratenex.ClassIFSClient

Imports dratenex.modSF200
Imports dratenex.modShared
Imports dratenex.modGlobals
Imports MQTTnet

#End Region
Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

#Region "SF332"

    Private Sub tmrSF332_Tick(sender As Object, e As EventArgs) Handles tmrSF332.Tick
        Try

            ' The timer is disabled first so it stays off while the job runs, and
            ' bgwSF332_RunWorkerCompleted turns it back on. That handler also re-arms it when the
            ' worker was already busy at this tick.
            tmrSF332.Enabled = False
            If Not bgwSF332.IsBusy Then
                bgwSF332.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception occurred in tmrSF332_Tick, message: " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSF332_Tick")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwSF332_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF332.DoWork
        Try

            ' Runs on the worker thread. Exceptions from the constructor or from Perform are
            ' caught here, so the completed handler never sees an error from this worker.
            Dim objSF332 As New dratenex.SF332(strScheduler_dir)
            objSF332.Perform()

        Catch ex As Exception
            logg("Exception in bgwSF332_DoWork, message: " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF332")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwSF332_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSF332.RunWorkerCompleted
        ' Raised on the UI thread after DoWork returns, whether the job succeeded or not, so the
        ' SF332 cycle always resumes.
        tmrSF332.Enabled = True
    End Sub

#End Region
#Region "Get Company Settings"
    Private Sub tmrGetCompany_settings_Tick(sender As Object, e As EventArgs) Handles tmrGetCompany_settings.Tick
        Try
            ' Ticks after the first come every hour (3,600,000 ms). The timer is never stopped, so
            ' a tick that finds the worker still busy is simply skipped.
            tmrGetCompany_settings.Interval = 3600000
            If Not bgwGetCompany_settings.IsBusy Then
                bgwGetCompany_settings.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrGetCompany_settings_Tick, message: " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrGetCompany_settings_Tick")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub bgwGetCompany_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGetCompany_settings.DoWork

        Dim ds As DataSet
        ' The web call runs inside the lock, so the target and CALVAVO workers wait until the
        ' company list has been fetched and applied.
        SyncLock objCompanySettingsSyncLock
            Try
                ' One web call supplies the rows for both dictionaries below.
                ds = objws.fensavo_get_company_list_16_1_38(modShared.StrCompany_id, modShared.StrCompany_key)

                If modShared.ds_is_valid(ds) Then
                    For Each dr As DataRow In ds.Tables(0).Rows

                        Dim objCompany_settings As clsCompanySettings

                        ' A row that fails to parse is reported and skipped, and the remaining
                        ' rows are still applied.
                        Try
                            objCompany_settings = New clsCompanySettings(dr)
                        Catch ex As Exception
                            objCompany_settings = Nothing
                            logg("Exception in bgwGetCompany_settings_DoWork when parseing company settings. Message: " & ex.Message)
                            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwGetCompany_settings_DoWork")
                            modBugsnag.bugsnagClient.Notify(ex)
                        End Try


                        If objCompany_settings IsNot Nothing Then
                            ' A company whose key ends in "x" or "X" is neither added nor updated,
                            ' and any entry already stored for that id is left as it was. Other
                            ' rows add an entry or replace the one with the same company_id, so if
                            ' an id appears twice, the last row's settings win.
                            If Not objCompany_settings.company_key.ToLower.EndsWith("x") Then
                                If Not dictCompanySettings.ContainsKey(objCompany_settings.company_id) Then
                                    dictCompanySettings.Add(objCompany_settings.company_id, objCompany_settings)
                                Else
                                    dictCompanySettings(objCompany_settings.company_id) = objCompany_settings
                                End If
                            End If


                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Exception in frmScheduler - bgwGetCompany_settings_DoWork, message: " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwGetCompany_settings_DoWork 2")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        End SyncLock


        ' This second lock is taken only after the first is released, so the target workers can
        ' resume while dictCompanySettingsCanea is being filled.
        SyncLock objCompanySettingsCaneaSyncLock
            Try

                If modShared.ds_is_valid(ds) Then
                    For Each dr As DataRow In ds.Tables(0).Rows
                        Dim objCompany_settings As clsCompanySettings

                        Try
                            ' Each row is parsed again, so dictCompanySettingsCanea holds its own
                            ' clsCompanySettings instances instead of sharing the ones in
                            ' dictCompanySettings.
                            objCompany_settings = New clsCompanySettings(dr)
                        Catch ex As Exception
                            objCompany_settings = Nothing
                            logg("Exception in bgwGetCompany_settings_DoWork when parseing company settings. Message: " & ex.Message)
                            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwGetCompany_settings_DoWork 3")
                            modBugsnag.bugsnagClient.Notify(ex)
                        End Try

                        If objCompany_settings IsNot Nothing Then
                            If Not objCompany_settings.company_key.ToLower.EndsWith("x") Then
                                If Not dictCompanySettingsCanea.ContainsKey(objCompany_settings.company_id) Then
                                    dictCompanySettingsCanea.Add(objCompany_settings.company_id, objCompany_settings)
                                Else
                                    dictCompanySettingsCanea(objCompany_settings.company_id) = objCompany_settings
                                End If
                            End If
                        End If
                    Next
                End If

            Catch ex As Exception
                logg("Exception in frmScheduler - bgwGetCompany_settings_DoWork, message: " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwGetCompany_settings_DoWork 4")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try

        End SyncLock


    End Sub

#End Region
#Region "Calculate Target"
    Private Sub tmrCalculateTarget_Tick(sender As Object, e As EventArgs) Handles tmrCalculateTarget.Tick
        ' Ticks after the first wait 15 minutes (900,000 ms). Stop is called only when a run
        ' starts, and the completed handler restarts the timer, so the 15 minutes count from the
        ' end of a run. RunWorkerCompleted is raised on the UI thread, so it cannot run before
        ' this Stop.
        tmrCalculateTarget.Interval = 900000
        If Not bgwCalculateTarget.IsBusy Then
            bgwCalculateTarget.RunWorkerAsync()
            tmrCalculateTarget.Stop()
        End If
    End Sub

    Private Sub bgwCalculateTarget_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCalculateTarget.DoWork

        ' The lock is held for the whole loop, and the refresh, CALVAVO and target-creation
        ' workers take the same lock, so none of them can change or walk dictCompanySettings
        ' during this pass. With a 10-minute timeout per company, three slow companies can hold
        ' the lock for up to 30 minutes.
        SyncLock objCompanySettingsSyncLock

            Try
                logg("frmScheduler - bgwCalculateTarget_DoWork, calculating target, nr of companies: " & dictCompanySettings.Count)

                For Each r In dictCompanySettings
                    ' A failure for one company is reported, and the loop goes on to the next
                    ' company.
                    Try
                        Dim objFensavoDataSender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.calculate_target)

                        objFensavoDataSender.company_id = r.Value.company_id
                        objFensavoDataSender.company_key = r.Value.company_key
                        objFensavoDataSender.Timeout = 600000
                        Dim objDataReturn As FensavoReturnData = objFensavoDataSender.Execute()
                        ' call_code 0 means success, and a "no targets found" reply is not logged.
                        ' Any other code is logged with r.Key, which equals company_id because
                        ' entries are keyed by it.
                        If objDataReturn.call_code = 0 Then
                            If objDataReturn.call_message <> "no targets found" Then
                                logg("frmScheduler - bgwCalculateTarget_DoWork, target calculated for company: " & r.Value.company_id & ", message: " & objDataReturn.call_message)
                            End If
                        Else
                            logg("frmScheduler - bgwCalculateTarget_DoWork, failed to calulated for company: " & r.Key & ", call code: " & CStr(objDataReturn.call_code) & "message: " & objDataReturn.call_message)
                        End If
                    Catch ex As Exception
                        logg("Exception in frmScheduler - bgwCalculateTarget_DoWork, on company: " & r.Value.company_id & ", message: " & ex.Message)
                        modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCalculateTarget_DoWork 1")
                        modBugsnag.bugsnagClient.Notify(ex)
                    End Try


                Next


            Catch ex As Exception
                logg("Exception in frmScheduler - bgwCalculateTarget_DoWork, message: " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCalculateTarget_DoWork 2")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        End SyncLock

    End Sub

    Private Sub bgwCalculateTarget_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCalculateTarget.RunWorkerCompleted
        ' Restarts the 15-minute wait after every pass. DoWork catches its own exceptions, so this
        ' runs after each one.
        tmrCalculateTarget.Start()
    End Sub

#End Region
#Region "CALVAVO"
    Private Sub tmrCALVAVO_Tick(sender As Object, e As EventArgs) Handles tmrCALVAVO.Tick
        If Not bgwCALVAVO.IsBusy Then
            ' Unlike the target timer, the interval is changed only when a run actually starts.
            tmrCALVAVO.Interval = 900000
            bgwCALVAVO.RunWorkerAsync()
            tmrCALVAVO.Stop()
        End If
    End Sub

    Private Sub bgwCALVAVO_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCALVAVO.DoWork
        ' Shares objCompanySettingsSyncLock with the refresh and target workers, so CALVAVO runs
        ' strictly before or after them.
        SyncLock objCompanySettingsSyncLock

            Try

                For Each r In dictCompanySettings
                    Try
                        logg("frmScheduler - bgwCALVAVO_DoWork, calculating calvavo for company: " & r.Key)
                        ' For each company, data is downloaded and then calculated. An exception
                        ' in either step is only logged, not sent to the error reporter, and
                        ' processing moves to the next company.
                        Dim objCalculateUsedTime As New clsSF321CalculateUsedTime(r.Key, r.Value.company_key)
                        objCalculateUsedTime.DownloadData()
                        objCalculateUsedTime.CalculateValues()
                    Catch ex As Exception
                        logg("Exception in frmScheduler - bgwCALVAVO_DoWork, on company: " & r.Key & ", message: " & ex.Message)

                    End Try


                Next
            Catch ex As Exception
                logg("Exception in frmScheduler - bgwCALVAVO_DoWork, message: " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCALVAVO_DoWork")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        End SyncLock

    End Sub

    Private Sub bgwCALVAVO_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCALVAVO.RunWorkerCompleted
        tmrCALVAVO.Start()
    End Sub

#End Region
#Region "tmrCreateTargets"
    Private Sub tmrCreateTargets_Tick(sender As Object, e As EventArgs) Handles tmrCreateTargets.Tick
        ' Runs every 10 minutes (600,000 ms), counted from the end of each run, by the same stop
        ' and restart pattern as tmrCalculateTarget.
        tmrCreateTargets.Interval = 600000
        If Not bgwCreateTargets.IsBusy Then
            bgwCreateTargets.RunWorkerAsync()
            tmrCreateTargets.Stop()
        End If
    End Sub

    Private Sub bgwCreateTargets_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCreateTargets.DoWork

        SyncLock objCompanySettingsSyncLock
            Try
                logg("frmScheduler - bgwCreateTargets_DoWork, creating targets, nr of companies: " & dictCompanySettings.Count)
                For Each r In dictCompanySettings
                    Try
                        logg("frmScheduler - bgwCreateTargets_DoWork, creating targets for company: " & r.Value.company_id)
                        ' Follows the same request pattern as calculate_target, but with
                        ' create_scheduled_target. Both branches log "targets created", and only
                        ' the else branch adds the non-zero call code that marks a failure.
                        Dim objFensavoDataSender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.create_scheduled_target)
                        objFensavoDataSender.company_id = r.Value.company_id
                        objFensavoDataSender.company_key = r.Value.company_key
                        objFensavoDataSender.Timeout = 600000
                        Dim objDataReturn As FensavoReturnData = objFensavoDataSender.Execute()
                        If objDataReturn.call_code = 0 Then
                            logg("frmScheduler - bgwCreateTargets_DoWork, targets created for company: " & r.Value.company_id & ", message: " & objDataReturn.call_message)
                        Else
                            logg("frmScheduler - bgwCreateTargets_DoWork, targets created for company: " & r.Value.company_id & ", call code: " & CStr(objDataReturn.call_code) & "message: " & objDataReturn.call_message)
                        End If

                    Catch ex As Exception
                        logg("Exception in frmScheduler - bgwCreateTargets_DoWork, on company: " & r.Value.company_id & ", message: " & ex.Message)
                        modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCreateTargets_DoWork")
                        modBugsnag.bugsnagClient.Notify(ex)
                    End Try

                Next


            Catch ex As Exception
                logg("Exception in frmScheduler - bgwCreateTargets_DoWork, message: " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwCreateTargets_DoWork 2")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        End SyncLock
    End Sub

    Private Sub bgwCreateTargets_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCreateTargets.RunWorkerCompleted
        tmrCreateTargets.Start()
    End Sub
#End Region

#Region "Canea"

    Private Sub tmrCanea_Tick(sender As Object, e As EventArgs) Handles tmrCanea.Tick
        If Not bgwCanea.IsBusy Then
            bgwCanea.RunWorkerAsync()
        End If
    End Sub
    Private Sub bgwCanea_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCanea.DoWork
        SyncLock objCompanySettingsCaneaSyncLock
        End SyncLock
    End Sub

#End Region
#Region "Dorlavia print"
    Private Sub bgwDorlavia_print_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDorlavia_print.DoWork
        Try

            ' CancellationPending is checked only at the top of each pass. After CancelAsync the
            ' worker ends within one pass: at most the 5-second sleep plus a web call that can
            ' take up to 120 seconds.
            While bgwDorlavia_print.CancellationPending = False

                ' For any other company id, the loop only sleeps and checks again every 5 seconds
                ' until it is cancelled.
                If modShared.StrCompany_id = "5054" Then
                    ' this is a special timeout value for DorlaVia, we will create files in the outndir directory, for printing of pallet labels
                    logg("frmScheduler - bgwPrinter_DoWork, calling 5054 DorlaVia, objws-timeout [" & objws.Timeout.ToString & "] originally, temporarily changed to 120 seconds.", "dorlavia")
                    ' objws is shared, so the original timeout is put back after this call.
                    Dim intOrigTimeout As Integer = objws.Timeout
                    ' While this call runs, any other thread that uses objws also gets the
                    ' 120-second timeout.
                    objws.Timeout = 120000
                    Try
                        Dim b_return = objws.create_SF90_pallet_flag_file_DorlaVia(company_id, company_key)
                        logg("frmScheduler - bgwPrinter_DoWork, SF90 return: " & b_return.ToString, "dorlavia")
                    Finally
                        ' The timeout is restored in Finally so a failed call cannot leave the
                        ' longer value in place. The exception still leaves the loop and ends the
                        ' worker, and tmrDorlavia_print restarts it on a later tick.
                        objws.Timeout = intOrigTimeout
                    End Try
                End If
                Thread.Sleep(5000)
            End While
            logg("frmScheduler - bgwDorlavia_print_DoWork, CancellationPending. Stopping worker.")

        Catch ex As Exception
            logg("Exception in frmScheduler - bgwDorlavia_print_DoWork, message: " & ex.Message, "dorlavia")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - bgwDorlavia_print_DoWork")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrDorlavia_print_Tick(sender As Object, e As EventArgs) Handles tmrDorlavia_print.Tick
        Try

            ' The worker loops until cancelled, so most ticks find it busy. The timer matters for
            ' the first start and for restarting the worker after an exception has ended it.
            If modShared.StrCompany_id = "5054" Then
                If Not bgwDorlavia_print.IsBusy Then
                    bgwDorlavia_print.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrDorlavia_print_Tick, message: " & ex.Message, "dorlavia")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrDorlavia_print_Tick")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub frmScheduler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Only this worker loops until it is cancelled, so it is the only one stopped here.
            ' CancelAsync only sets the flag, and closing does not wait for the loop to finish.
            If Not bgwDorlavia_print Is Nothing Then
                If bgwDorlavia_print.IsBusy Then
                    bgwDorlavia_print.CancelAsync()
                End If
            End If

        Catch ex As Exception
            logg("frmScheduler - frmScheduler_FormClosing, Message: " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - frmScheduler_FormClosing")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "Check said"
    Private Sub tmrCheck_status_queue_Tick(sender As Object, e As EventArgs) Handles tmrCheck_status_queue.Tick
        Try
            ' From the second tick on, the status queue is checked every 30 minutes (1,800,000
            ' ms). The timer keeps running, so a tick while the worker is busy is skipped.
            tmrCheck_status_queue.Interval = 1800000
            If Not bgwCheck_status_queue.IsBusy Then
                bgwCheck_status_queue.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("frmScheduler - tmrCheck_status_queue_Tick, Message: " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrCheck_status_queue_Tick")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwCheck_status_queue_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCheck_status_queue.DoWork
        Try
            logg("Checking Fensavo Status queue")
            Dim objFensavoDataSender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.check_status_queue)
            ' Uses a 120-second timeout. The reply's call_message is logged whatever its
            ' call_code, and exceptions are only logged, never reported.
            objFensavoDataSender.Timeout = 120000
            Dim objDataReturn As FensavoReturnData = objFensavoDataSender.Execute()
            logg("Checking Fensavo status Queue, result: " & objDataReturn.call_message)
        Catch ex As Exception
            logg("exception occured in frmScheduler - bgwCheck_status_queue_DoWork, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "tmrDelete_old_sys_message_records"

    Private Sub tmrDelete_old_sys_message_records_Tick(sender As Object, e As EventArgs) Handles tmrDelete_old_sys_message_records.Tick
        Try
            If Not bgwDeleteOldArchiveFiles.IsBusy Then
                bgwDeleteOldArchiveFiles.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in tmrDelete_old_sys_message_records_Tick, message : " & ex.Message)
        End Try
    End Sub

    Private Sub bgwDelete_old_sys_message_records_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDelete_old_sys_message_records.DoWork
        Try
            ' No Timeout is set, so the sender's default applies. Only a non-zero call_code is
            ' logged, and success is silent.
            Dim objFensavoDataSender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.delete_old_sys_message_records)
            Dim objDataReturn As FensavoReturnData = objFensavoDataSender.Execute()
            If objDataReturn.call_code <> 0 Then
                logg("Failed deleting old sys_message-records, message from webservice was :" & objDataReturn.call_message)
            End If

        Catch ex As Exception

            logg("Exception in bgwDelete_old_sys_message_records_DoWork, message : " & ex.Message)

        End Try
    End Sub
#End Region

    Private Sub lblMessage_Click(sender As Object, e As EventArgs) Handles lblMessage.Click

    End Sub

    Private Sub tmrIFS_check_signed_in_Tick(sender As Object, e As EventArgs) Handles tmrIFS_check_signed_in.Tick

        Try
            ' A busy worker is not queued. The check is skipped and logged, and the next tick
            ' tries again.
            If Not bgwIFS_check_signed_in.IsBusy Then
                bgwIFS_check_signed_in.RunWorkerAsync()
            Else
                logg("tmrIFS_check_signed_in_Tick : Failed to run bgwIFS_check_signed_in, awaiting next cycle.")
            End If

        Catch ex As Exception
            logg("tmrIFS_check_signed_in_Tick : Exception occurred, message : " & ex.Message)
        End Try
    End Sub

End Class
