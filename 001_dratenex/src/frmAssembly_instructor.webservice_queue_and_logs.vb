' Runs the assembly form's background work: it drains the shared web-service write queue, retrying
' failed writes, and deletes old log files. It also handles scrapping a cycle, sending assembly
' events, choosing a language, saving PDF view settings and reading logging switches from disk.
' Two timers start the two BackgroundWorkers; the queue worker loops until cancelled, pulling
' items from sqWebservice_queue, which add_to_webservice_queue also fills. The PDF controller form
' is kept as a single instance: FormClosed resets the field so the next button click builds a new
' one.
Imports dratenex.modShared
Imports dratenex.modLogin
Imports System.IO
Imports dratenex.frmLicense
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports dratenex.ucAssembly_action
Imports dratenex.frmStarted_orders
Imports System.ComponentModel
Imports Advantech.Adam
Imports DevExpress.Data.PLinq.Helpers

Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

#Region "Attributes"

#End Region

    ''' <summary>
    ''' Restarts the actions from intLoop_start and clears the scrap flag. It then shows an
    ''' information box for 2000 ms and records a SCRAP event, using -1 as the order link when no
    ''' order is loaded.
    ''' </summary>
    Public Sub scrap_current_cycle(ByVal ucAction As ucAssembly_action)
        Try
            logg("Scrap_current_cycle.")
            initialize_actions(intLoop_start)
            bolScrap_cycle = False
            JalvonorBoxTouch(tlFensavo.Tl(2373) + ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(65), 2000, Me)
            ucAction.Action.event_logg(Date.Now, intCurrent_cycle, Nothing, "SCRAP", IIf(Order Is Nothing, -1, Order.Record_no))
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - scrap_current_cycle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True only when this form's handle equals the window that GetForegroundWindow reports as
    ''' active.
    ''' </summary>
    Private ReadOnly Property IsForegroundWindow() As Boolean
        Get
            Return (Me.Handle = GetForegroundWindow())
        End Get
    End Property

    ''' <summary>
    ''' Passing no timestamp leaves Date's default value, so the current time is sent instead. The
    ''' -1 passed as an argument is fixed by this method, not by the caller.
    ''' </summary>
    Public Function event_logg(Optional timestamp As Date = Nothing,
                               Optional ByVal cycle As Integer = -1,
                               Optional ByVal entered_value As String = Nothing,
                               Optional ByVal status As String = Nothing,
                               Optional orders_record_link As Integer = -1) As Boolean

        Try
            objws.fensavo_assembly_event_logg(StrCompany_id, StrCompany_key, strMachine_id, usFensavo.Username, IIf(timestamp = Nothing, Date.Now, timestamp), entered_value, -1, status, cycle, orders_record_link)
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - event_logg, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The language changes only when the modal selector reports Ok; cancelling keeps the current
    ''' language.
    ''' </summary>
    Private Sub btnLanguage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLanguage.Click
        Try
            Dim ls As New frmLanguage_selector(Language)
            ls.Owner = Me
            ls.ShowDialog()
            If ls.Ok Then
                Language = ls.Language
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnLanguage_click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each tick drops the stored admin user, so usAdmin is Nothing until it is set again.
    ''' </summary>
    Private Sub tmrReset_admin_credentials_Tick(sender As Object, e As EventArgs) Handles tmrReset_admin_credentials.Tick
        usAdmin = Nothing
    End Sub

    Private Sub tmrStart_bgwWebservice_queue_handler_Tick(sender As Object, e As EventArgs) Handles tmrStart_bgwWebservice_queue_handler.Tick
        Try
            ' RunWorkerAsync throws if the worker is already running, so a tick only starts it
            ' when it is idle and not being cancelled.
            If Not bgwWebservice_queue_handler.IsBusy And Not bgwWebservice_queue_handler.CancellationPending Then
                bgwWebservice_queue_handler.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - tmrStart_bgwWebservice_queue_handler, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwWebservice_queue_handler_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwWebservice_queue_handler.DoWork
        Try
            Dim ws As Webservice_Write
            Dim bolExceptionOccured As Boolean = False

            'queue handler loop
            If sqWebservice_queue Is Nothing Then
                Exit Sub
            End If
            Do While Not bgwWebservice_queue_handler.CancellationPending

                ' An empty queue yields Nothing; the 50 ms sleep keeps the loop from spinning.
                ws = sqWebservice_queue.Pop
                If ws Is Nothing Then
                    Threading.Thread.Sleep(50)
                    Continue Do
                ElseIf ws.TTL = 0 Then
                    Continue Do
                End If

                Try
                    bolExceptionOccured = False
                    ' NoTTL items are never counted down and can retry indefinitely. For example,
                    ' a failing item with TTL 3 runs with TTL 2, then 1, then 0, and is not
                    ' re-queued after the third try.
                    If ws.TTL <> Webservice_Write.NoTTL Then ws.TTL -= 1
                    ' Assembly_action_event_logg items are executed only when bolLog_to_database
                    ' is False; every other item is logged and executed.
                    If Not TypeOf (ws) Is Assembly_action_event_logg OrElse Not bolLog_to_database Then
                        logg(ws.ToString)
                        ws.Execute()
                    End If
                Catch ex As Exception
                    bolExceptionOccured = True
                End Try

                ' An item goes back on the queue when it failed or threw, as long as it still has
                ' attempts left (TTL above 0) or is NoTTL.
                If (Not ws.Success Or bolExceptionOccured) AndAlso (ws.TTL = Webservice_Write.NoTTL Or ws.TTL > 0) Then
                    sqWebservice_queue.addValue(ws)
                End If
                ' A longer pause after an exception slows retries while the service is failing.
                If bolExceptionOccured Then
                    Threading.Thread.Sleep(1000)
                Else
                    Threading.Thread.Sleep(10)
                End If

            Loop
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - bgwWebservice_queue_handler_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is queued when either the item or the queue is Nothing.
    ''' </summary>
    Public Sub add_to_webservice_queue(wsWebservice_write As Webservice_Write)
        Try
            If wsWebservice_write IsNot Nothing AndAlso sqWebservice_queue IsNot Nothing Then
                sqWebservice_queue.addValue(wsWebservice_write)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - add_to_webservice_queue, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrRemove_old_logs_Tick(sender As Object, e As EventArgs) Handles tmrRemove_old_logs.Tick
        Try
            ' The timer is paused while it is re-armed and restarted in Finally, so it keeps
            ' running even if starting the worker fails. After the first tick it fires every
            ' 3,600,000 ms (one hour).
            tmrRemove_old_logs.Enabled = False
            tmrRemove_old_logs.Interval = 3600000
            If Not bgwRemove_old_logs.IsBusy Then bgwRemove_old_logs.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - tmrRemove_old_logs_Tick, message: " & ex.Message)
        Finally
            tmrRemove_old_logs.Enabled = True
        End Try
    End Sub

    Private Sub bgwRemove_old_logs_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwRemove_old_logs.DoWork
        Try
            ' The log folder sits under the process's current working directory and is created if
            ' missing, so GetFiles does not throw on a first run.
            Dim log_path = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "fensavo_log"
            Directory.CreateDirectory(log_path) 'If folder exists, nothing will happen.
            Dim files As String() = Directory.GetFiles(log_path)

            If files Is Nothing Then Exit Sub

            Dim fi As FileInfo
            For Each file In files
                fi = My.Computer.FileSystem.GetFileInfo(file)
                If fi IsNot Nothing Then
                    ' 168 hours is seven days; a file last written earlier than that is deleted.
                    If fi.LastWriteTime < Date.Now.AddHours(-168.0) Then
                        Try
                            ' A file that cannot be deleted is logged and skipped, so the
                            ' remaining files are still checked.
                            My.Computer.FileSystem.DeleteFile(file)
                        Catch ex As Exception
                            logg("Exception in frmAssembly_instructor - bgwRemove_old_logs_DoWork, Unable to remove the file: " & file & ", message: " & ex.Message)
                        End Try

                    End If

                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - bgwRemove_old_logs_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exception type that carries only a message.
    ''' </summary>
    Private Class OPCSetFailedException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Private Sub btnPdf_settings_Click(sender As Object, e As EventArgs) Handles btnPdf_settings.Click
        Try
            ' Only one controller window is kept; a second click brings the existing one forward.
            If pdfController Is Nothing Then
                pdfController = New frmPdf_controller(pdfViewer, scSplit_container)
                pdfController.Show(Me)
            Else
                pdfController.BringToFront()
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnPdf_settings_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Sub pdfController_SaveSettingsClicked() Handles pdfController.SaveSettingsClicked
        Try
            ' Settings can only be stored when both an order and a current PDF action are present;
            ' otherwise a warning is shown for 2000 ms.
            If Order Is Nothing Then
                JalvonorBoxTouch(tlFensavo.Tl(2367) + " " + tlFensavo.Tl(2368) + ".", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2369), 2000, Me)
                Exit Sub
            ElseIf aaCurrent_pdf_action Is Nothing Then
                JalvonorBoxTouch(tlFensavo.Tl(2370) + " " + tlFensavo.Tl(2368) + ".", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2369), 2000, Me)
                Exit Sub
            End If

            ' Captures the viewer's current zoom and scroll positions so the same view can be
            ' stored on the action.
            Dim zoom As Single = pdfViewer.ZoomFactor
            Dim hor_scroll As Single = pdfViewer.HorizontalScrollPosition
            Dim ver_scroll As Single = pdfViewer.VerticalScrollPosition

            aaCurrent_pdf_action.Zoom = zoom
            aaCurrent_pdf_action.Horizontal_scroll = hor_scroll
            aaCurrent_pdf_action.Vertical_scroll = ver_scroll

            ' The values are assigned first, then commit and commitToSource run in that order.
            aaCurrent_pdf_action.commit()
            aaCurrent_pdf_action.commitToSource()

            JalvonorBoxTouch(tlFensavo.Tl(1992), frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(2058), 1000, Me)
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - pdfController_SaveSettingsClicked, message: " + ex.Message)
        End Try
    End Sub

    Private Sub pdfController_FormClosed(sender As Object, e As FormClosedEventArgs) Handles pdfController.FormClosed
        ' Clearing the reference lets btnPdf_settings_Click create a fresh controller next time.
        pdfController = Nothing
    End Sub

    ''' <summary>
    ''' Reads two text files under assembly_files, each holding a Boolean.Parse value such as True
    ''' or False. A missing or unreadable file falls back to database logging off and file logging
    ''' on.
    ''' </summary>
    Private Sub load_logging_settings()
        'Code to get logging preferences from disk
        'file path
        Dim path As String = Directory.GetCurrentDirectory() & "\assembly_files\"
        Dim path_detailed_database_logging As String = path & "detailed_database_logging.txt"
        Dim path_detailed_file_logging As String = path & "detailed_file_logging.txt"

        'Load detailed_database_logging
        Try
            bolLog_to_database = Boolean.Parse(My.Computer.FileSystem.ReadAllText(path_detailed_database_logging))
        Catch ex As Exception
            bolLog_to_database = False
        End Try

        'Load detailed_file_logging
        Try
            bolLog_to_file = Boolean.Parse(My.Computer.FileSystem.ReadAllText(path_detailed_file_logging))
        Catch ex As Exception
            bolLog_to_file = True
        End Try
    End Sub

    Private Sub tmrTest_write_Tick(sender As Object, e As EventArgs) Handles tmrTest_write.Tick
    End Sub

End Class
