' Shows one of several overview controls in a window and keeps its data refreshed. Initialize
' picks the control for the requested overview type, places it in the layout, gives it its own
' web-service client and parameters, sets the refresh timer from the control's update frequency
' and starts the first load. Each load runs DownloadData on a BackgroundWorker thread, then
' updates the title, the last-update label and the display through UpdateData on the UI thread;
' the timer is stopped during the download and restarted after it. A waiting message covers the
' first load and manual reloads, and a system-menu item or Ctrl+M toggles between the settings
' view and the data view.
Imports DevExpress.XtraEditors
Imports System.Runtime.InteropServices


Public Class frmOverviewViewer






    ''' <summary>
    ''' Windows message number for system-menu commands; WndProc compares against it to catch the
    ''' item added on Load.
    ''' </summary>
    Private WM_SYSCOMMAND As Long = &H112
    Private recordNo As Integer
    Private ovOverviewType As OverviewType
    Private objOverview As Object
    ''' <summary>
    ''' Same object as objOverview, typed as IOverview; WithEvents lets SettingsLoaded handle its
    ''' evtSettingsLoaded.
    ''' </summary>
    Private WithEvents overview As IOverview
    ''' <summary>
    ''' Starts True, so the first toggle hides the settings; completed loads put the time in the
    ''' title only while this is False.
    ''' </summary>
    Private bolShowSettings As Boolean = True
    Private strLastUpdate As String
    ''' <summary>
    ''' Allows the waiting message on timer ticks; cleared after the first completed load so
    ''' automatic refreshes run silently, and set again by the update button.
    ''' </summary>
    Private bolShowMessage As Boolean = True
    ''' <summary>
    ''' True while a waiting message is open, so no second one is created before the current load
    ''' finishes.
    ''' </summary>
    Private bolShowingMessage As Boolean = False
    ''' <summary>
    ''' Replaced by a new instance each time the message is shown; FormClosing closes whichever one
    ''' is current.
    ''' </summary>
    Private messageBox As frmThree_second_message = New frmThree_second_message
    Private SettingsSavedMessageBox As frmThree_second_message = New frmThree_second_message
#Region "Public enums"

    Public Enum OverviewType
        OwnOverview
        MyMachines
        FinishedOrders
        RunningOrders
        Scrap
        PivotOverview
        PivotPlusGraphOverview
    End Enum
#End Region
#Region "No designer"


#End Region

#Region "Public functions"
    Public Function Initialize(ByVal overviewType As OverviewType, ByVal recordNo As Integer, ByVal name As String, ByVal days As Integer) As Boolean
        Dim functionReturnValue As Boolean = False
        Try
            TranslateForm()
            Me.recordNo = recordNo
            Me.ovOverviewType = overviewType
            ' All seven enum values map to a control; objOverview is typed Object, so Dock and the
            ' later assignment to the IOverview field are resolved at run time.
            Select Case Me.ovOverviewType
                Case OverviewType.OwnOverview
                    objOverview = New ucOwnOverview
                Case OverviewType.MyMachines
                    objOverview = New ucMyMachinesOverview
                Case OverviewType.Scrap
                    objOverview = New ucScrapOverview
                Case OverviewType.RunningOrders
                    objOverview = New ucRunningOrdersOverview
                Case OverviewType.FinishedOrders
                    objOverview = New ucFinishedOrdersOverview
                Case OverviewType.PivotOverview
                    objOverview = New ucPivotOverview
                Case OverviewType.PivotPlusGraphOverview
                    objOverview = New ucPivotGridPlusGraphOverview
            End Select
            objOverview.Dock = DockStyle.Fill
            Me.tlpOverview.Controls.Add(objOverview)
            ' Row 1 spanning both columns sits under row 0, whose height ShowSettings and
            ' HideSettings switch between 25 and 0.
            Me.tlpOverview.SetCellPosition(objOverview, New TableLayoutPanelCellPosition(0, 1))
            Me.tlpOverview.SetColumnSpan(objOverview, 2)
            Me.overview = objOverview
            ' Each viewer creates its own Service1 pointed at the same URL as objws.
            Dim objService1 As New Service1
            objService1.Url = objws.Url
            Me.overview.objectWs = objService1
            ' Runs after objectWs is assigned, and updateFrequency is read only after it returns.
            Me.overview.Initialize(recordNo, name, days)
            If Me.overview.updateFrequency > 0 Then
                ' The frequency is in minutes: a value of 5 gives 60000 * 5 = 300000 ms; zero or
                ' less leaves the interval as it was.
                Me.tmrUpdateFrequency.Interval = 60000 * Me.overview.updateFrequency

            End If

            ' RunWorkerAsync throws while a run is in progress, so every start in this form checks
            ' IsBusy first.
            If Not Me.bgwLoadData.IsBusy Then
                Me.bgwLoadData.RunWorkerAsync()
            End If
            Me.Text = Me.overview.OverviewName
        Catch ex As Exception
            logg("Exception occured in frmOverviewViewer - Initialize, message: " & ex.Message)
        End Try

        Return functionReturnValue
    End Function
#End Region
#Region "Private functions"
    Private Sub TranslateForm()
        Try
            Me.lblLastUpdate.Text = tlFensavo.Tl(2162)
            Me.btnUpdate.Text = tlFensavo.Tl(169)
        Catch ex As Exception
            logg("Exception occured in frmOverviewViewer - TranslateForm, message: " & ex.Message)
        End Try
    End Sub
#End Region
#Region "Private events"



   
    ''' <summary>
    ''' The message appears on ticks only until the first load completes, because RunWorkerCompleted
    ''' then clears bolShowMessage.
    ''' </summary>
    Private Sub tmrUpdateFrequency_Tick(sender As Object, e As EventArgs) Handles tmrUpdateFrequency.Tick
        Try
            If Me.bolShowMessage And Not Me.bolShowingMessage Then
                Me.bolShowingMessage = True
                Me.messageBox = New frmThree_second_message
                Me.messageBox.message = tlFensavo.Tl(1817)
                Me.messageBox.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                Me.messageBox.text_align = "middlecenter"
                Me.messageBox.Size = New Point(285, 100)
                Me.messageBox.parent_control = Me
                Me.messageBox.delay = 600000
                Me.messageBox.Show()
            End If

            If Not Me.bgwLoadData.IsBusy Then
                Me.bgwLoadData.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception occured in frmOverviewViewer - tmrUpdateFrequency_Tick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        Try
            ' Stopping the timer keeps ticks from arriving during a long download;
            ' RunWorkerCompleted restarts it.
            Me.tmrUpdateFrequency.Stop()
            ' Runs on the worker thread; exceptions are swallowed, so RunWorkerCompleted still
            ' runs and the timer can restart.
            Me.overview.DownloadData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgwLoadData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        Try
            ' Closes the message for the load just finished and clears bolShowMessage, so later
            ' ticks skip the message.
            If Me.bolShowingMessage Then
                Me.messageBox.close_prematurley()
                Me.bolShowMessage = False
                Me.bolShowingMessage = False
            End If
            ' A 24-hour timestamp, kept so HideSettings can rebuild the title later.
            Me.strLastUpdate = Now.ToString("yyyy-MM-dd HH:mm:ss")
            ' While settings are visible the title holds only the overview name.
            If Not Me.bolShowSettings Then
                Me.Text = Me.overview.OverviewName & ": " & Me.strLastUpdate
            End If


            Me.lblLastUpdate.Text = tlFensavo.Tl(2162) & ": " & Me.strLastUpdate

            ' Runs on the UI thread after the label and title have changed, passing the downloaded
            ' data into the display.
            Me.overview.UpdateData()
        Catch ex As Exception
            logg("Exception occured in frmOverviewViewer - bgwLoadData_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Restarts only when the interval exceeds one second, as it does after Initialize set
            ' it from a positive updateFrequency.
            If Me.tmrUpdateFrequency.Interval > 1000 Then
                Me.tmrUpdateFrequency.Start()
            End If

        End Try
    End Sub
#End Region

    Private Sub frmOverviewViewer_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        CenterForm(Me, Me.Owner)
        ' Clearing Owner after centering stops the viewer from minimizing or closing along with
        ' that form. Mono unmaps a shown window whose owner is cleared; a new handle maps it again.
        Me.Owner = Nothing
        If Type.GetType("Mono.Runtime") IsNot Nothing Then RecreateHandle()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click


        ' A click while a message is open creates no second message, but can still start a load if
        ' none is running.
        If Not Me.bolShowingMessage Then
            Me.bolShowMessage = True
            Me.bolShowingMessage = True
            Me.messageBox = New frmThree_second_message
            Me.messageBox.message = tlFensavo.Tl(1817)
            Me.messageBox.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
            Me.messageBox.text_align = "middlecenter"
            Me.messageBox.Size = New Point(285, 100)
            Me.messageBox.parent_control = Me
            Me.messageBox.delay = 600000
            Me.messageBox.Show()
        End If

        ' If a timer-started load is already running, that run's completion closes this message.
        If Not Me.bgwLoadData.IsBusy Then
            Me.bgwLoadData.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Handles Load: shows the waiting message, owned by this form, for the first load, then adds
    ''' the system-menu item.
    ''' </summary>
    Private Sub add_system_menu_item() Handles Me.Load
        Try
            If Me.bolShowMessage And Not Me.bolShowingMessage Then
                Me.bolShowingMessage = True
                Me.messageBox = New frmThree_second_message
                Me.messageBox.message = tlFensavo.Tl(1817)
                Me.messageBox.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                Me.messageBox.text_align = "middlecenter"
                Me.messageBox.Size = New Point(285, 100)
                Me.messageBox.parent_control = Me
                Me.messageBox.delay = 100000
                Me.messageBox.Show(Me)
            End If


            ' Passing False returns the window's own system menu for editing; the new item uses
            ' command id 8191, which WndProc watches for.
            Dim IntPtrSystemMenu As IntPtr = GetSystemMenu(Me.Handle, False)
            AppendMenu(IntPtrSystemMenu, MenuFlags.MF_STRING, 8191, tlFensavo.Tl(6202) & " (ctrl + M)")

        Catch ex As Exception
            logg("Errors occurred in frmDashboard, add_system_menu_item, message : " & ex.Message)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = Me.WM_SYSCOMMAND Then

            ' For WM_SYSCOMMAND the chosen command id arrives in WParam.
            Dim cmdSelected As Integer = m.WParam.ToInt32
            If cmdSelected = 8191 Then
                Me.ToggleSettings()
            End If
        End If

        ' Every message, the custom command included, still reaches the base handler, so the
        ' standard system-menu commands keep working.
        MyBase.WndProc(m)


    End Sub

    Private Sub ToggleSettings()

        If Me.bolShowSettings Then
            Me.HideSettings()
        Else
            Me.ShowSettings()
        End If

    End Sub
    Private Sub ShowSettings()
        Try
            ' Row 0 at height 25 shows the settings strip, and the two split containers swap which
            ' panel is collapsed.
            Me.tlpOverview.RowStyles(0).Height = 25
            Me.scLabelSplitter.Panel1Collapsed = False
            Me.scLabelSplitter.Panel2Collapsed = True
            Me.SplitContainer1.Panel1Collapsed = False
            Me.SplitContainer1.Panel2Collapsed = True
            Me.bolShowSettings = True
            Me.Text = Me.overview.OverviewName
            Me.overview.ShowSettings = Me.bolShowSettings
        Catch ex As Exception
            logg("Errors occurred in frmOverviewViewer, ShowSettings, message : " & ex.Message)
        End Try
    End Sub
    Private Sub HideSettings()
        Try
            ' Mirror of ShowSettings; the title gains the last-update time, which is still empty
            ' if no load has completed yet.
            Me.tlpOverview.RowStyles(0).Height = 0
            Me.scLabelSplitter.Panel1Collapsed = True
            Me.scLabelSplitter.Panel2Collapsed = False
            Me.SplitContainer1.Panel1Collapsed = True
            Me.SplitContainer1.Panel2Collapsed = False
            Me.bolShowSettings = False
            Me.Text = Me.overview.OverviewName & ": " & Me.strLastUpdate
            Me.overview.ShowSettings = Me.bolShowSettings
        Catch ex As Exception
            logg("Errors occurred in frmOverviewViewer, HideSettings, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the overview raises evtSettingsLoaded, the viewer switches to the data view.
    ''' </summary>
    Private Sub SettingsLoaded() Handles overview.evtSettingsLoaded
        Me.HideSettings()
    End Sub

    Private Sub frmOverviewViewer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+M does the same as the system-menu item.
        If e.Control Then
            If e.KeyCode = Keys.M Then
                Me.ToggleSettings()
            End If
        End If
    End Sub

    Private Sub frmOverviewViewer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closes a message that is still open so it does not stay on screen after the viewer;
            ' errors here are ignored.
            If Not Me.messageBox Is Nothing Then
                If Not Me.messageBox.IsDisposed Then
                    Me.messageBox.close_prematurley()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
