' Runs the scheduler form's periodic housekeeping: timer ticks start BackgroundWorker jobs that
' call the Fensavo JSON service, either once or once per company, and log the outcome. The
' per-company jobs work from a locked snapshot of the shared company settings. One job signs out
' Fensavo users who are not signed in to IFS, and a timer moves label files from local folders to
' server shares. The threaded-printing choice is stored in a settings file as "True" or "False"
' and kept in sync with a checkbox, and a single print-queue window is created on demand. Most
' handlers catch and log their own errors, so a failure ends only the current run.
Imports System.IO

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Groups an attachment's raw bytes with its file name and its full path.
    ''' </summary>
    Public Structure mail_attachment
        Public file As Byte()
        Public file_name As String
        Public complete_path_and_filename As String
    End Structure

#Region "Check IFS signed in"
    ''' <summary>
    ''' Signs out of Fensavo every signed-in user whose employee number is absent from the IFS
    ''' signed-in list. Both lists are read from Tables(0) of the returned DataSets, and a non-zero
    ''' call_code on either fetch skips the comparison.
    ''' </summary>
    Private Sub bgwIFS_check_signed_in_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwIFS_check_signed_in.DoWork
        Try
            Dim jsonData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_IFS_signed_in)
            Dim returnData As FensavoReturnData = New FensavoReturnData()

            Dim dsIFS_users As New DataSet
            Dim dsFensavo_users As New DataSet
            Dim bolFoundUser As Boolean = False

            returnData = jsonData.Execute

            ' A call_code of zero is treated as success by every service call in this file.
            If returnData.call_code = 0 Then
                'Continue lgg checks.
                dsIFS_users = returnData.GetReturnValue

                ' The Fensavo list comes from sign_out_user_everywhere with action
                ' select_all_signed_in and employee_number "-", rather than from a separate lookup
                ' function.
                jsonData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_user_everywhere)
                jsonData.AddValue("action", "select_all_signed_in")
                jsonData.AddValue("employee_number", "-")

                returnData = jsonData.Execute

                If returnData.call_code = 0 Then
                    dsFensavo_users = returnData.GetReturnValue()

                    For Each rowFensavo As DataRow In dsFensavo_users.Tables(0).Rows
                        For Each rowIFS As DataRow In dsIFS_users.Tables(0).Rows
                            ' Rows where either employee number is DBNull never count as a match.
                            If Not IsDBNull(rowIFS("employee_number")) AndAlso Not IsDBNull(rowFensavo("employee_number")) Then
                                ' Both numbers are trimmed and upper-cased before comparing, so "
                                ' ab12" in Fensavo matches "AB12" in IFS.
                                If Trim(UCase(rowFensavo("employee_number"))) = Trim(UCase(rowIFS("employee_number"))) Then
                                    bolFoundUser = True
                                    ' This leaves only the inner ERP loop; the outer loop goes on
                                    ' with the next Fensavo user.
                                    Exit For
                                End If
                            End If
                        Next

                        If Not bolFoundUser Then
                            'Abort and log user out. bolUserSignedIN.
                            jsonData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_user_everywhere)
                            ' The sign-out uses the same trimmed, upper-cased number that was
                            ' compared.
                            jsonData.AddValue("action", "sign_out")
                            jsonData.AddValue("employee_number", Trim(UCase(rowFensavo("employee_number"))))

                            returnData = jsonData.Execute
                            If returnData.call_code = 0 Then
                                ' Successful sign-outs are logged only for company 1001, while
                                ' failures below are logged for any company.
                                If company_id = "1001" Then
                                    logg("Successfully logged out " & Trim(UCase(rowFensavo("employee_number"))) & " via bgwIFS_check_signed_in.DoWork")
                                End If
                            Else
                                logg("Failed logging out employee [" & Trim(UCase(rowFensavo("employee_number"))) & "] via bgwIFS_check_signed_in.DoWork")
                            End If
                        End If

                        ' This must be reset for every Fensavo user. Otherwise one match would
                        ' mark every later user as found, and they would never be signed out.
                        bolFoundUser = False
                    Next
                Else
                    logg("bgwIFS_check_signed_in : Failed fetching ")
                End If
            Else
                logg("Returned from call to FensavoJsonFunctions.Functions.get_IFS_signed_in, with call_code [" & returnData.call_code.ToString & "], call_message : " & returnData.call_message &
                     vbNewLine & "Skipped checking logged in IFS/Fensavo comparison.")
            End If

        Catch ex As Exception
            logg("Exception in bgwIFS_check_signed_in_DoWork, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Nicelabel file transfer"
    ''' <summary>
    ''' For companies 5036, 1001 and T1001 only, moves every file from two local label folders to
    ''' their server shares. Each pair is skipped on this tick if either its local or its server
    ''' folder is missing. Moves overwrite, so a file of the same name on the server is replaced.
    ''' </summary>
    Private Sub tmr5036FileCopy_Tick(sender As Object, e As EventArgs) Handles tmr5036FileCopy.Tick
        Dim path_to_local_etikettfiler_label As String
        Dim path_to_local_etikettfiler_normal As String

        Dim path_to_server_nicelabel As String
        Dim path_to_server_netikettfiler As String

        Try
            If company_id = "5036" Or company_id = "1001" Or company_id = "T1001" Then
                'Flyttar media till server.

                'lbl
                path_to_local_etikettfiler_label = "C:\fensavo\Etikettfiler\lbl"
                path_to_server_nicelabel = "\\fileserver.example\nicelabel\label_files"

                If Directory.Exists(path_to_local_etikettfiler_label) Then
                    If Directory.Exists(path_to_server_nicelabel) Then
                        'Move files to server.
                        For Each file_to_move As String In My.Computer.FileSystem.GetFiles(path_to_local_etikettfiler_label)
                            Try
                                ' Path.Combine discards everything before a rooted argument, so
                                ' the local folder drops out and the target is the server folder
                                ' plus the file name: C:\fensavo\Etikettfiler\lbl\a.lbl lands in
                                ' the label_files share as a.lbl. The Try is per file, so a
                                ' failing file is logged and the rest still move.
                                My.Computer.FileSystem.MoveFile(file_to_move, Path.Combine(path_to_local_etikettfiler_label, path_to_server_nicelabel, Path.GetFileName(file_to_move)), True)
                            Catch ex As Exception
                                logg("Exception in tmr5036FileCopy_Tick, message : " & ex.Message)
                            End Try
                        Next
                    End If
                End If

                'nlbl
                path_to_local_etikettfiler_normal = "C:\fensavo\Etikettfiler\nlbl"
                path_to_server_netikettfiler = "\\labelserver.example\label-data$"

                If Directory.Exists(path_to_local_etikettfiler_normal) Then
                    If Directory.Exists(path_to_server_netikettfiler) Then
                        ' Unlike the lbl loop, this Try wraps the whole loop, so the first file
                        ' that fails stops the remaining nlbl files until the next tick.
                        Try
                            'Move files to server.
                            For Each file_to_move As String In My.Computer.FileSystem.GetFiles(path_to_local_etikettfiler_normal)
                                My.Computer.FileSystem.MoveFile(file_to_move, Path.Combine(path_to_local_etikettfiler_normal, path_to_server_netikettfiler, Path.GetFileName(file_to_move)), True)
                            Next
                        Catch ex As Exception
                            logg("Exception in tmr5036FileCopy_Tick, nlbl, message : " & ex.Message)
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in tmr5036FileCopy_Tick, outer message: " & ex.Message)
        End Try

    End Sub
#End Region

#Region "User settings"
    ''' <summary>
    ''' Reads the first line of the strThreadedPrinting file, splits it on "%" and converts element
    ''' 0 to Boolean. The file as written by cbUseThreadedPrint_CheckedChanged holds only "True" or
    ''' "False", which gives a single element. An empty file makes ReadLine return Nothing, and text
    ''' that is not a Boolean fails the conversion; both land in the Catch, which falls back to
    ''' False. A missing file leaves the flag and the checkbox unchanged.
    ''' </summary>
    Private Sub load_threaded_print_settings()
        Dim bolFileExists As Boolean = False

        bolFileExists = File.Exists(strThreadedPrinting)

        Try
            If bolFileExists Then
                Dim fs As New FileStream(strThreadedPrinting, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)

                Dim arrSettings() As String

                Try
                    arrSettings = sr.ReadLine.Split("%")
                Finally
                    ' Closing the reader also closes the FileStream beneath it, so the file is
                    ' released even if reading throws.
                    sr.Close()
                End Try

                If arrSettings.Length > 0 Then
                    bolUseThreadedPrinting = arrSettings(0)
                Else
                    bolUseThreadedPrinting = False
                End If

                ' Setting Checked raises CheckedChanged when the value differs, which writes the
                ' flag straight back to the file.
                cbUseThreadedPrint.Checked = bolUseThreadedPrinting
            End If

            ' This runs whether or not the file exists, but not when reading it threw.
            lblMessage.Text = "Getting data for company: " & company_id & " with key: " & company_key
        Catch ex As Exception
            logg("Exception in frmScheduler - load_threaded_print_settings, message: " & ex.Message & vbNewLine & ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_threaded_print_settings", Bugsnag.BreadcrumbType.log)
            bugsnagClient.Notify(ex)

            bolUseThreadedPrinting = False
            ' If the box was checked, this change also fires CheckedChanged and rewrites the file
            ' as "False".
            cbUseThreadedPrint.Checked = bolUseThreadedPrinting
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the settings file with the text "True" or "False", the format
    ''' load_threaded_print_settings reads back.
    ''' </summary>
    Private Sub cbUseThreadedPrint_CheckedChanged(sender As Object, e As EventArgs) Handles cbUseThreadedPrint.CheckedChanged
        Try
            bolUseThreadedPrinting = cbUseThreadedPrint.Checked

            System.IO.File.WriteAllText(strThreadedPrinting, bolUseThreadedPrinting.ToString)
        Catch ex As Exception
            logg("Exception in frmScheduler - cbUseThreadedPrint_CheckedChanged, message: " & ex.Message & vbNewLine & ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - cbUseThreadedPrint_CheckedChanged", Bugsnag.BreadcrumbType.log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps at most one print-queue window. It is built with pjmThreadedPrintManager only when
    ''' tpqPrintQueue is Nothing, and later clicks call Show on the same instance.
    ''' </summary>
    Private Sub btnPrint_threaded_queue_Click(sender As Object, e As EventArgs) Handles btnPrint_threaded_queue.Click
        Try
            If tpqPrintQueue Is Nothing Then
                tpqPrintQueue = New frmThreadedPrintQueue(pjmThreadedPrintManager)
                ' A form shown modelessly is disposed when closed and cannot be shown again.
                ' Clearing the field on FormClosed makes the next click build a new window. VB's
                ' relaxed delegate conversion lets a parameterless Sub handle this event.
                AddHandler tpqPrintQueue.FormClosed, AddressOf ThreadedPrintQueueClose
            End If

            tpqPrintQueue.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ThreadedPrintQueueClose()
        Try
            tpqPrintQueue = Nothing
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Archive"
    ''' <summary>
    ''' A tick is skipped while the previous archive run is still busy, because RunWorkerAsync on a
    ''' busy worker throws InvalidOperationException.
    ''' </summary>
    Private Sub tmrArchiveReportingBundles_Tick(sender As Object, e As EventArgs) Handles tmrArchiveReportingBundles.Tick
        Try
            If Not bgwArchiveReportingBundle.IsBusy Then
                bgwArchiveReportingBundle.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrArchiveReportingBundles_Tick, message: " & ex.Message & vbNewLine & ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - tmrArchiveReportingBundles_Tick", Bugsnag.BreadcrumbType.log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' For each company in turn, sends report_bundle with feature archive_bundle under that
    ''' company's id and key, and logs call_message, plus call_code when it is non-zero. The calls
    ''' are sequential, so a slow company delays the rest. A Nothing result is logged and the loop
    ''' moves to the next company, but an exception ends the run for all remaining companies.
    ''' </summary>
    Private Sub bgwArchiveReportingBundle_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwArchiveReportingBundle.DoWork
        Try
            Dim dictSettings As Dictionary(Of String, clsCompanySettings)

            ' The dictionary is copied under objCompanySettingsSyncLock and the copy is iterated.
            ' Other threads can then change the shared dictionary during the long service calls
            ' without breaking this enumeration.
            SyncLock objCompanySettingsSyncLock
                dictSettings = New Dictionary(Of String, clsCompanySettings)(dictCompanySettings)
            End SyncLock

            If dictSettings IsNot Nothing Then
                For Each kvpSetting As KeyValuePair(Of String, clsCompanySettings) In dictSettings

                    LeaveBreadCrumbs("Starting frmScheduler - bgwArchiveReportingBundle_DoWork, company: " & kvpSetting.Value.company_id, Bugsnag.BreadcrumbType.log)

                    Dim json_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_bundle)
                    json_data.AddValue("feature", "archive_bundle")

                    json_data.company_id = kvpSetting.Value.company_id
                    json_data.company_key = kvpSetting.Value.company_key
                    json_data.Timeout = 600000

                    Dim returnData As FensavoReturnData = json_data.Execute()

                    If returnData IsNot Nothing Then
                        If returnData.call_code <> 0 Then
                            logg("frmScheduler - bgwArchiveReportingBundle_DoWork, returnData.CallCode: " & returnData.call_code)
                        End If
                        logg("frmScheduler - bgwArchiveReportingBundle_DoWork, returnData.CallMessage: " & returnData.call_message)
                    Else
                        logg("frmScheduler - bgwArchiveReportingBundle_DoWork ReturnData is nothing, can not continue. ")
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwArchiveReportingBundle_DoWork, message: " & ex.Message & vbNewLine & ex.Source)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "SF462"

    ''' <summary>
    ''' The timer is disabled before the worker starts, so only bgwSF462_RunWorkerCompleted
    ''' schedules the next run. Runs cannot overlap, and the gap is measured from the end of each
    ''' run.
    ''' </summary>
    Private Sub tmrSF462_Tick(sender As Object, e As EventArgs) Handles tmrSF462.Tick
        Try
            tmrSF462.Enabled = False

            If Not bgwSF462.IsBusy Then
                bgwSF462.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSF462_Tick, message: " & ex.Message)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Calls sf462 once rather than per company; StrCompany_id appears only in the log line.
    ''' </summary>
    Private Sub bgwSF462_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF462.DoWork
        Try
            logg("Calling SF462 for company " & StrCompany_id)

            Dim jsonData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf462)
            Dim returnData As FensavoReturnData

            returnData = jsonData.Execute()

        Catch ex As Exception
            logg("Exception in frmScheduler - bgwSF462_DoWork, message: " & ex.Message)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This runs after every DoWork, including one that caught an exception. It re-arms the timer
    ''' for 1,800,000 ms, which is 30 minutes after the run finished. The first tick uses whatever
    ''' interval the timer had before.
    ''' </summary>
    Private Sub bgwSF462_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSF462.RunWorkerCompleted
        tmrSF462.Interval = 1800000
        tmrSF462.Enabled = True
    End Sub
#End Region

#Region "SF464"
    ''' <summary>
    ''' Unlike SF462, the timer stays enabled at its own interval, and a tick that finds the worker
    ''' still busy is simply skipped.
    ''' </summary>
    Private Sub tmrSF464_Tick(sender As Object, e As EventArgs) Handles tmrSF464.Tick
        Try
            If Not bgwSF464.IsBusy Then
                bgwSF464.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - tmrSF464_Tick, message: " & ex.Message & vbNewLine & ex.Source)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same snapshot-and-loop pattern as the archive job, sending sf464 per company
    ''' with no extra values.
    ''' </summary>
    Private Sub bgwSF464_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF464.DoWork
        Try
            Dim dictSettings As Dictionary(Of String, clsCompanySettings)

            SyncLock objCompanySettingsSyncLock
                dictSettings = New Dictionary(Of String, clsCompanySettings)(dictCompanySettings)
            End SyncLock

            If dictSettings IsNot Nothing Then
                For Each kvpSetting As KeyValuePair(Of String, clsCompanySettings) In dictSettings
                    LeaveBreadCrumbs("Starting frmScheduler - bgwSF464_DoWork, company: " & kvpSetting.Value.company_id, Bugsnag.BreadcrumbType.log)

                    Dim dataSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf464)
                    dataSend.company_id = kvpSetting.Value.company_id
                    dataSend.company_key = kvpSetting.Value.company_key
                    dataSend.Timeout = 600000

                    Dim returnData As FensavoReturnData = dataSend.Execute()

                    If returnData IsNot Nothing Then
                        If returnData.call_code <> 0 Then
                            logg("frmScheduler - bgwSF464_DoWork, returnData.CallCode: " & returnData.call_code)
                        End If
                        logg("frmScheduler - bgwSF464_DoWork, returnData.CallMessage: " & returnData.call_message)
                    Else
                        logg("frmScheduler - bgwSF464_DoWork ReturnData is nothing, can not continue. ")
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - bgwSF464_DoWork, message: " & ex.Message & vbNewLine & ex.Source)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

End Class
