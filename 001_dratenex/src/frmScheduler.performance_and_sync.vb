' Runs the scheduler form's periodic upkeep. It computes machine performance deviations,
' synchronizes property settings and copies files listed by the client, re-checks stored activity
' files against their hashes, refreshes monitor tool relations, and empties the report folder.
' Each timer starts its BackgroundWorker only when that worker is idle, so a worker-backed job
' never overlaps itself. The workers use the shared objws web service object, except the monitor
' job, which builds its own. Errors are caught inside the working methods and reported the same
' way each time: logg, LeaveBreadCrumbs, then bugsnagClient.Notify.
Imports System.Data.SqlClient
Imports Bugsnag
Imports System.IO

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches machines whose performance calculation has expired and asks the service to review
    ''' each machine over a time window. It then writes one deviation transaction per
    ''' production-order line, or a single empty transaction when the review returns nothing. Rows
    ''' may belong to different companies, so each company's key is looked up per row rather than
    ''' reusing StrCompany_key.
    ''' </summary>
    Private Sub calculate_performance()
        Try
            Dim dsResult As DataSet
            dsResult = objws.fensavo_get_machines_with_expired_performance_calculations(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsResult) Then
                For Each dr As DataRow In dsResult.Tables(0).Rows
                    Dim strEvent_company_id As String = IIf(IsDBNull(dr("company_id")), "", dr("company_id"))
                    Dim strEvent_object_no As String = IIf(IsDBNull(dr("object_no")), "", dr("object_no"))
                    ' A null run time becomes Nothing, which for DateTime is Date.MinValue. The
                    ' checks below compare against Date.MinValue to treat it as missing.
                    Dim datEvent_performance_next_run_time As DateTime = IIf(IsDBNull(dr("performance_next_run_time")), Nothing, dr("performance_next_run_time"))
                    ' A null deviation becomes -1, so the "> 0" checks below skip that machine.
                    Dim dblEvent_performance_deviation_minutes As Double = IIf(IsDBNull(dr("performance_deviation_minutes")), -1, dr("performance_deviation_minutes"))
                    Dim dblEvent_performance_minimum_timeframe As Double = IIf(IsDBNull(dr("performance_minimum_timeframe")), 0, dr("performance_minimum_timeframe"))
                    ' Gain and loss thresholds default to 100 when null. With both at 100, a
                    ' result of exactly 100 falls into the loss branch, because loss is tested
                    ' first.
                    Dim dblEvent_performance_gain_percent As Double = IIf(IsDBNull(dr("performance_gain_percent")), 100, dr("performance_gain_percent"))
                    Dim dblEvent_performance_loss_percent As Double = IIf(IsDBNull(dr("performance_loss_percent")), 100, dr("performance_loss_percent"))
                    Dim datEnd_time As DateTime
                    Dim strCompany_key As String
                    ' The review window runs from the next run time to that time plus the
                    ' deviation minutes. For example, 08:00 with 30 minutes gives an end of 08:30.
                    ' If either value is missing, datEnd_time keeps its default, and the same
                    ' condition at the next If skips the row, so the default is never sent.
                    If datEvent_performance_next_run_time <> Date.MinValue AndAlso dblEvent_performance_deviation_minutes > 0 Then datEnd_time = datEvent_performance_next_run_time.AddMinutes(dblEvent_performance_deviation_minutes)
                    Try
                        ' A company id not in the dictionary leaves the key empty, and the calls
                        ' below still go ahead with it.
                        strCompany_key = dictEvent_company_id_key.Item(strEvent_company_id)
                    Catch ex As Exception
                        strCompany_key = ""
                        'Ignore error
                    End Try
                    ' Only rows with an object number, a company id, a run time and a positive
                    ' deviation get a review. Other rows are passed over without writing any
                    ' transaction.
                    If Not String.IsNullOrEmpty(strEvent_object_no) AndAlso
                                    Not String.IsNullOrEmpty(strEvent_company_id) AndAlso
                                    datEvent_performance_next_run_time <> Date.MinValue And
                                    dblEvent_performance_deviation_minutes > 0 Then
                        Dim dsPerformance As DataSet
                        ' Both window bounds are sent as "yyyy-MM-dd HH:mm:ss" strings, the same
                        ' format used for the transaction timestamp below.
                        dsPerformance = objws.fensavo_calculate_performance_review(strEvent_company_id,
                                                                                    strCompany_key,
                                                                                    strEvent_object_no,
                                                                                    datEvent_performance_next_run_time.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                    datEnd_time.ToString("yyyy-MM-dd HH:mm:ss"))
                        ' When the review comes back with no usable data, the Else branch still
                        ' records one transaction, so the machine gets an entry for this window
                        ' either way.
                        If ds_is_valid(dsPerformance) Then
                            For Each drLine As DataRow In dsPerformance.Tables(0).Rows
                                ' A null p_order becomes -1, and the check below drops such lines.
                                ' Null gained, stop and percent values become -1. A gained time of
                                ' -1 is not 0, so such a line is still classified.
                                Dim intP_order As Integer = IIf(IsDBNull(drLine("p_order")), -1, drLine("p_order"))
                                Dim intShift As Integer = IIf(IsDBNull(drLine("shift")), 0, drLine("shift"))
                                Dim dblTot_run_time As Double = IIf(IsDBNull(drLine("tot_run_time")), 0, drLine("tot_run_time"))
                                Dim dblTot_gained_time As Double = IIf(IsDBNull(drLine("tot_gained_time")), -1, drLine("tot_gained_time"))
                                Dim dblTot_stopp_time As Double = IIf(IsDBNull(drLine("tot_stop_time")), -1, drLine("tot_stop_time"))
                                Dim dblPerformance_percent As Double = IIf(IsDBNull(drLine("performance_percent")), -1, drLine("performance_percent"))

                                If intP_order > 0 Then
                                    ' The flag starts at 99 and is then chosen as follows. It is
                                    ' 99 when gained time is exactly 0, and 0 when run time is
                                    ' below minimum_timeframe times 60. Otherwise it depends on
                                    ' the percentage: 10 when it is at or under the loss
                                    ' threshold, 20 when it is at or over the gain threshold, and
                                    ' 50 in between. Example: with a minimum of 10, loss 90, gain
                                    ' 110 and run time 700 (at least 600), a percentage of 85
                                    ' gives 10, 115 gives 20 and 95 gives 50.
                                    Dim intStatus_flag As Integer = 99
                                    If dblTot_gained_time <> 0.0 Then
                                        If dblTot_run_time >= dblEvent_performance_minimum_timeframe * 60 Then
                                            If dblPerformance_percent <= dblEvent_performance_loss_percent Then
                                                intStatus_flag = 10
                                            ElseIf dblPerformance_percent >= dblEvent_performance_gain_percent Then
                                                intStatus_flag = 20
                                            Else
                                                intStatus_flag = 50
                                            End If
                                        Else
                                            intStatus_flag = 0
                                        End If
                                    Else
                                        intStatus_flag = 99
                                    End If
                                    ' Each line is stamped with the window end time, not its own
                                    ' time, and carries its own order, shift and totals.
                                    objws.fensavo_create_performance_deviation_transactions(strEvent_company_id,
                                                                                           strCompany_key,
                                                                                           strEvent_object_no,
                                                                                           datEnd_time.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                           dblTot_run_time,
                                                                                           dblTot_stopp_time,
                                                                                           dblTot_gained_time,
                                                                                           intP_order,
                                                                                           intStatus_flag,
                                                                                           dblPerformance_percent,
                                                                                           intShift)
                                End If
                            Next
                        Else
                            ' The placeholder transaction uses zero totals, order 0, shift 0 and
                            ' flag 99, the same flag used for lines with no gained time.
                            objws.fensavo_create_performance_deviation_transactions(strEvent_company_id,
                                                                                   strCompany_key,
                                                                                   strEvent_object_no,
                                                                                   datEnd_time.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                   0.0,
                                                                                   0.0,
                                                                                   0.0,
                                                                                   0,
                                                                                   99,
                                                                                   0.0,
                                                                                   0)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            ' One exception here ends the loop, so any remaining machines in dsResult wait until
            ' the next call.
            logg("Exception in frmScheduler - calculate_performance, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - calculate_performance")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalculate_performance_Click(sender As Object, e As EventArgs) Handles btnCalculate_performance.Click
        ' Runs the whole calculation synchronously on the form's thread. The form does not respond
        ' until every service call has returned.
        calculate_performance()
    End Sub

    Private Sub tmrSynchronize_production_settings_Tick(sender As Object, e As EventArgs) Handles tmrSynchronize_production_settings.Tick
        Try
            ' A tick that arrives while the previous sync is still running is simply skipped;
            ' nothing is queued.
            If Not bgwSynchronize_production_settings.IsBusy Then
                bgwSynchronize_production_settings.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSynchronize_produciton_settings_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSynchronize_produciton_settings_Tick")
            bugsnagClient.Notify(ex)
        Finally
            ' Set in Finally so the 15-minute interval applies even if starting the worker throws.
            tmrSynchronize_production_settings.Interval = 15 * 60 * 1000 '15 minutes
        End Try
    End Sub

    ''' <summary>
    ''' Copies the files listed in the client's list file, then asks the service to synchronize each
    ''' property setting row. File copying runs only when the settings query returns valid data.
    ''' Copy failures are caught in their own Try, so they never stop the synchronization loop that
    ''' follows.
    ''' </summary>
    Private Sub bgwSynchronize_production_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSynchronize_production_settings.DoWork
        Try
            ' The timeout is set on the shared objws and is not restored here. Later calls through
            ' objws elsewhere in this class keep the 12-hour value.
            objws.Timeout = 12 * 60 * 60 * 1000 '12 h
            Dim ds As DataSet
            Dim intRecord_no As Integer
            Dim strDescription As String
            Dim strSetting_type As String
            Dim strOutput_path As String
            Dim strPath As String
            Dim strFile() As String
            Dim strUnc_path As String
            Dim strFile_name As String

            ds = objws.fensavo_get_property_settings_with_sql(company_id, company_key)
            If ds_is_valid(ds) Then
                Try
                    ' If the output directory does not exist, create it
                    strOutput_path = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "scheduler" & System.IO.Path.DirectorySeparatorChar & "files"
                    ' CreateDirectory does nothing if the folder already exists, so this is safe
                    ' to run on every tick.
                    My.Computer.FileSystem.CreateDirectory(strOutput_path)
                    'Read file containing files from client to copy.
                    strPath = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "scheduler" & System.IO.Path.DirectorySeparatorChar & "file_to_copy.txt"
                    If My.Computer.FileSystem.FileExists(System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "scheduler" & System.IO.Path.DirectorySeparatorChar & "file_to_copy.txt") Then
                        strUnc_path = My.Computer.FileSystem.ReadAllText(strPath)
                        If Not String.IsNullOrEmpty(strUnc_path) Then
                            'Copy files from directories according to rows in file
                            Dim strLineBreak As Char = ChrW(13)
                            ' The text is split on carriage returns only. Leftover line feeds and
                            ' surrounding spaces are stripped from each entry on the next two
                            ' lines before copying.
                            strFile = strUnc_path.Split(strLineBreak)
                            For Each strUnc_file In strFile
                                Try
                                    strFile_name = RTrim(LTrim(strUnc_file))
                                    strFile_name = strFile_name.Replace(Chr(10), "").Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "")
                                    ' Files land flat in scheduler\files under their own file
                                    ' name, with overwrite on. Two listed files with the same name
                                    ' from different folders overwrite each other, and the last
                                    ' one in the list wins.
                                    My.Computer.FileSystem.CopyFile(strFile_name, strOutput_path & System.IO.Path.DirectorySeparatorChar & Path.GetFileName(strFile_name), True)
                                Catch ex As Exception
                                    ' The per-entry Try means an entry that fails to copy, blank
                                    ' lines included, is logged and reported, and the loop moves
                                    ' on.
                                    logg("Exception in frmScheduler - bgwSynchrnoize_production_settings_DoWork, when copying file " & strFile_name & " message: " & ex.Message)
                                    LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSynchrnoize_production_settings_DoWork")
                                    bugsnagClient.Notify(ex)
                                End Try
                            Next
                        End If
                    Else
                        ' A missing list file is not an error; it is logged and synchronization
                        ' continues.
                        logg("bgwSynchrnoize_production_settings_DoWork, " & System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "scheduler" & System.IO.Path.DirectorySeparatorChar & "file_to_copy.txt was not found. No files will be copied.")
                    End If
                Catch ex As Exception
                    logg("Exception in frmScheduler - bgwSynchrnoize_production_settings_DoWork, message: " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSynchrnoize_production_settings_DoWork2")
                    bugsnagClient.Notify(ex)
                End Try

                ' Rows with a null record_no (turned into -1), or an empty description or setting
                ' type, are skipped without a log line.
                For Each dr As DataRow In ds.Tables(0).Rows
                    intRecord_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                    strDescription = IIf(IsDBNull(dr("description")), "", dr("description"))
                    strSetting_type = IIf(IsDBNull(dr("setting_type")), "", dr("setting_type"))
                    If intRecord_no <> -1 AndAlso
                       Not String.IsNullOrEmpty(strDescription) AndAlso
                       Not String.IsNullOrEmpty(strSetting_type) Then
                        ' These progress lines go to the "sync" log at level LOGG_EXCEPTION.
                        ' Success or failure only reflects the Boolean the service returns, and a
                        ' failure is not retried.
                        logg("frmScheduler - bgwSynchronize_production_settings_DoWork, synchronizing " & strDescription & ", [" & strSetting_type & "], record_no = " & intRecord_no, LOGG_EXCEPTION, "sync")
                        If objws.fensavo_synchronize_property_setting(company_id, company_key, intRecord_no, strSetting_type) Then
                            logg("frmScheduler - bgwSynchronize_production_settings_DoWork, Success", LOGG_EXCEPTION, "sync")
                        Else
                            logg("frmScheduler - bgwSynchronize_production_settings_DoWork, Failed", LOGG_EXCEPTION, "sync")
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwSynchronize_production_settings_DoWork, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSynchrnoize_production_settings_DoWork3")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrVerify_files_i_a_Tick(sender As Object, e As EventArgs) Handles tmrVerify_files_i_a.Tick
        Try
            ' The timer is stopped while the tick runs and restarted in Finally. It is re-enabled
            ' even when starting the worker fails.
            tmrVerify_files_i_a.Enabled = False
            If Not bgwVerify_files_i_a.IsBusy Then
                bgwVerify_files_i_a.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrVerify_files_i_a_Tick, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrVerify_files_i_a_Tick")
            bugsnagClient.Notify(ex)
        Finally
            tmrVerify_files_i_a.Interval = 60 * 60 * 1000 '1 hour
            tmrVerify_files_i_a.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' For every company returned by the service, recomputes the hash of each stored activity file
    ''' and compares it with the hash on record. A mismatch re-uploads the file. Every row ends with
    ''' a status write-back of "OK" or "Error;&lt;reason&gt;".
    ''' </summary>
    Private Sub bgwVerify_files_i_a_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwVerify_files_i_a.DoWork
        Try
            Dim ds As DataSet

            ' This lists companies using StrCompany_id/StrCompany_key, while the settings sync
            ' above uses company_id/company_key.
            ds = objws.fensavo_get_company_list_16_1_38(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim strCompany_id As String
                    Dim strCompany_key As String
                    strCompany_id = ""
                    strCompany_key = ""
                    ' If either value is null, both stay empty and the company is skipped by the
                    ' next check.
                    If Not IsDBNull(dr("company_id")) And Not IsDBNull(dr("company_key")) Then
                        strCompany_id = dr("company_id")
                        strCompany_key = dr("company_key")
                    End If

                    ' Companies whose key ends in "x", in either case, are left out.
                    If Not String.IsNullOrEmpty(strCompany_id) AndAlso
                       Not String.IsNullOrEmpty(strCompany_key) AndAlso
                       Not strCompany_key.ToLower.EndsWith("x") Then
                        Dim ds_src As DataSet
                        ds_src = objws.fensavo_get_internal_activity_files_for_admin_16_1_111(strCompany_id, strCompany_key)
                        If ds_is_valid(ds_src) Then
                            For Each dr_src As DataRow In ds_src.Tables(0).Rows
                                Dim strReal_name As String = IIf(IsDBNull(dr_src("real_name")), "", dr_src("real_name"))
                                Dim strHash_b64 As String = IIf(IsDBNull(dr_src("hash")), "", dr_src("hash"))
                                Dim intRecord_no As Integer = dr_src("record_no")
                                Dim strFile_name As String = IIf(IsDBNull(dr_src("name")), "", dr_src("name"))
                                Dim strResult As String

                                Try
                                    ' Every path through this Try sets strResult, so each file row
                                    ' reaches the status update below.
                                    If My.Computer.FileSystem.FileExists(strReal_name) Then
                                        'Calculate hash 
                                        Try
                                            Dim src_file_buffer() As Byte
                                            src_file_buffer = My.Computer.FileSystem.ReadAllBytes(strReal_name)
                                            Dim hash_b64 As String
                                            ' The hash is taken over the whole file read into
                                            ' memory, and compared as a string with the stored
                                            ' value.
                                            hash_b64 = ByteArrayToString(CalculateHash(src_file_buffer))
                                            If strHash_b64 = hash_b64 Then
                                                strResult = "OK"
                                            Else
                                                'Save file again
                                                If objws.fensavo_save_assembly_pdf_3_0_S(strCompany_id,
                                                                                            strCompany_key,
                                                                                            strFile_name,
                                                                                            hash_b64,
                                                                                            src_file_buffer,
                                                                                            Path.GetDirectoryName(strReal_name)).Tables(0).Rows(0).Item("record_no") <> -1 Then
                                                    strResult = "OK"
                                                Else
                                                    strResult = "Error;Unable to save file"
                                                End If
                                            End If
                                        Catch ex As Exception
                                            logg("Exception in bgwVerify_files_i_a when checking hash, message: " & ex.Message)
                                            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwVerify_files_i_a")
                                            bugsnagClient.Notify(ex)
                                            ' The exception text is stored after "Error;", in the
                                            ' same shape as the other error results.
                                            strResult = "Error;" & ex.Message
                                        End Try
                                    Else
                                        strResult = "Error;File does not exist"
                                    End If
                                Catch ex As Exception
                                    logg("Exception in bgwVerify_files_i_a when checking if file exist, message: " & ex.Message)
                                    LeaveBreadCrumbs("Errors occurred frmScheduler - bgwVerify_files_i_a2")
                                    bugsnagClient.Notify(ex)
                                    strResult = "Error;" & ex.Message
                                End Try
                                ' The status update itself is outside the per-row Try. If it
                                ' throws, the whole run ends at the outer Catch and later rows and
                                ' companies are not updated.
                                objws.fensavo_update_internal_activity_files_status(strCompany_id, strCompany_key, intRecord_no, strResult)
                            Next
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwVerify_files_i_a_DoWork, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwVerify_files_i_a3")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Starts the monitor tool relation worker if it is idle. Otherwise it logs the skip; the
    ''' request is not queued.
    ''' </summary>
    Private Sub update_tools_from_Monitor()
        Try
            If Not bgwUpdate_tools_from_monitor.IsBusy Then
                DebugLog("update_tools_from_Monitor : Starting bgw since it was not busy [update_tools_from_Monitor] ....", "")
                bgwUpdate_tools_from_monitor.RunWorkerAsync()
            Else
                logg("update_tools_from_Monitor : Could not start bgwUpdate_tools_from_Monitor since bgw was busy.")
            End If
        Catch ex As Exception
            logg("Errors occurred in update_tools_from_Monitor, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - update_tools_from_Monitor")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub bgwUpdate_tools_from_monitor_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwUpdate_tools_from_monitor.DoWork
        Try
            Dim dbug_message As String
            ' The company key is masked in the debug text; only the id is written.
            dbug_message = "update_tools_from_Monitor : Starting bgw [bgwUpdate_tools_from_monitor_DoWork], using company_id [" + company_id.ToString + "] and company_key [****]...."
            DebugLog(dbug_message, "")

            ' A separate Service1 pointed at objws's URL. Its 10-minute timeout therefore does not
            ' change the shared objws.
            Dim ws = New Service1
            ws.Url = objws.Url
            ws.Timeout = 10 * 60 * 1000 '10 min

            ws.fensavo_initiate_monitor_tool_relations(company_id, company_key)
        Catch ex As Exception
            logg("Errors occurred in bgwUpdate_tools_from_monitor_DoWork, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwUpdate_tools_from_monitor_DoWork")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrUpdate_tools_from_Monitor_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_tools_from_Monitor.Tick
        Try
            ' The timer is stopped for the tick. Finally turns it back on only while
            ' bolErp_tool_sync_Monitor is true, so once the flag is false the timer stays off
            ' until something else enables it.
            tmrUpdate_tools_from_Monitor.Enabled = False
            ' Interval is in milliseconds; dividing by 1000 logs it in seconds.
            DebugLog("bolErp_tool_sync_Monitor : bolErp_tool_sync_Monitor [" + bolErp_tool_sync_Monitor.ToString + "], tmrUpdate_tools_from_Monitor.interval [" + (tmrUpdate_tools_from_Monitor.Interval / 1000).ToString + "] seconds.", "")
            If bolErp_tool_sync_Monitor Then
                DebugLog("tmrUpdate_tools_from_Monitor_Tick, running update_tools_from_Monitor", "")
                update_tools_from_Monitor()
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrUpdate_tools_from_monitor, message : " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrUpdate_tools_from_monitor")
            bugsnagClient.Notify(ex)
        Finally
            If bolErp_tool_sync_Monitor Then
                tmrUpdate_tools_from_Monitor.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the files directly inside strFile_path. Subfolders and their contents are untouched,
    ''' and a missing folder means nothing is done.
    ''' </summary>
    Private Sub clear_report_folder()
        Try
            If IO.Directory.Exists(strFile_path) Then
                Dim files() As String = System.IO.Directory.GetFiles(strFile_path, "*.*", System.IO.SearchOption.TopDirectoryOnly)
                For Each f As String In files
                    Try
                        ' Each delete has its own Try, so a locked or protected file is logged and
                        ' the remaining files are still removed.
                        System.IO.File.Delete(f)
                    Catch ex As Exception
                        logg("frmScheduler - clear_report_folder, failed to delete file " & f & vbNewLine & "message : " & ex.Message)
                        LeaveBreadCrumbs("Errors occurred frmScheduler - clear_report_folder")
                        bugsnagClient.Notify(ex)
                    End Try
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in frmScheduler - clear_report_folder, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - clear_report_folder2")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
