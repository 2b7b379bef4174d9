' Hosts a machine-history detail chart inside a titled group panel, with a right-side button
' panel, a close button and a title bar that drags the parent form. The constructor only stores
' the machine list, time window and touch flag. The Load handler then builds the detail control
' from those values, docks it into tlpMain, wires its events, sets button images and captions, and
' only then shows it. Button clicks become shared events that listeners subscribe to, while the
' detail control sends back the selected stop row, new intervals and title text. The two shared
' handlers attached on load are removed again in the Disposed handler.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking2010
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports System.Windows.Forms


''' <summary>
''' Implements IFont so a host can push a font name and sizes, but only the small size is applied,
''' and only to the buttons of wubpButtonPanel.
''' </summary>
Public Class ucGraphical_history_by_machine
    Implements IFont
    Private strFontName As String
    Private intFontSizeSmall As Integer
    Private intFontSizeMedium As Integer
    Private intFontSizeLarge As Integer
    ''' <summary>
    ''' Machine list and time window are captured in the constructor and handed to the detail
    ''' control when it is created in Load; new_interval_set later overwrites the window.
    ''' </summary>
    Private strMachine_list As String
    Private dtStart_time As DateTime
    Private dtEnd_time As DateTime
    ''' <summary>
    ''' Last row reported by the detail control. It stays Nothing until a selection arrives, and the
    ''' stop-info and stop-reason buttons check for that.
    ''' </summary>
    Private drSelected_stopreason As DataRow
    Private bolSupertips As Boolean = False
    ''' <summary>
    ''' Created in Load rather than the constructor, so it is Nothing until Load runs; the supertips
    ''' handlers that touch it before then throw inside their Try and do nothing.
    ''' </summary>
    Private WithEvents objGraphical_history_by_machines As ucGraphical_history_by_machine_detail
    ''' <summary>
    ''' These events are Shared, so a raise from any instance reaches every subscriber, whichever
    ''' instance it came from.
    ''' </summary>
    Public Shared Event evtReset_zoom()
    Public Shared Event evtRefresh_data()
    Public Shared Event evtBack()
    Public Shared Event evtForward()
    Public Shared Event evtNew_interval()
    ''' <summary>
    ''' Signature matches new_header_set so that method can re-invoke itself on the UI thread.
    ''' </summary>
    Public Delegate Sub new_header_setCallback(ByVal strText As String)
    ''' <summary>
    ''' Drag state for the title bar: the flag plus the cursor's offset from the parent form's
    ''' top-left corner, captured on left mouse down.
    ''' </summary>
    Private drag As Boolean = False
    Dim mouse_x_pos As Integer
    Dim mouse_y_pos As Integer
    Private imgBz_logo As Image
    Private bolTouch_enhanced As Boolean = False
    ''' <summary>
    ''' Recomputed on each new interval as end minus start.
    ''' </summary>
    Private tsTime_span As TimeSpan = New TimeSpan
    Private Property touch_enhanced As Boolean
        Get
            Return bolTouch_enhanced
        End Get
        Set(ByVal value As Boolean)
            bolTouch_enhanced = value
        End Set
    End Property
    Private Property MachineList As String
        Get
            Return strMachine_list
        End Get
        Set(ByVal value As String)
            strMachine_list = value
        End Set
    End Property
    Private Property StartTime As DateTime
        Get
            Return dtStart_time
        End Get
        Set(ByVal value As DateTime)
            dtStart_time = value
        End Set
    End Property
    Private Property EndTime As DateTime
        Get
            Return dtEnd_time
        End Get
        Set(ByVal value As DateTime)
            dtEnd_time = value
        End Set
    End Property
    ''' <summary>
    ''' Changing the name re-applies all three sizes, because every Font object carries its family
    ''' name and must be rebuilt to pick up the new one.
    ''' </summary>
    Public Property FontName As String Implements IFont.FontName
        Set(value As String)
            'For now just use this
            strFontName = value

            updateFontSizeSmall()
            updateFontSizeMedium()
            updateFontSizeLarge()
        End Set
        Get
            Return strFontName
        End Get
    End Property
    Public Property FontSizeSmall As Integer Implements IFont.FontSizeSmall
        Set(value As Integer)
            intFontSizeSmall = value

            updateFontSizeSmall()
        End Set
        Get
            Return intFontSizeSmall
        End Get
    End Property
    Public Property FontSizeMedium As Integer Implements IFont.FontSizeMedium
        Set(value As Integer)
            intFontSizeMedium = value
            updateFontSizeMedium()
        End Set
        Get
            Return intFontSizeMedium
        End Get
    End Property
    Public Property FontSizeLarge As Integer Implements IFont.FontSizeLarge
        Set(value As Integer)
            intFontSizeLarge = value

            updateFontSizeLarge()
        End Set
        Get
            Return intFontSizeLarge
        End Get
    End Property
    ''' <summary>
    ''' Builds a fresh Font for each button from the current name and small size, so it must run
    ''' again whenever either one changes.
    ''' </summary>
    Public Sub updateFontSizeSmall() Implements IFont.updateFontSizeSmall
        For Each wuiButtons As WindowsUIButton In wubpButtonPanel.Buttons
            wuiButtons.Appearance.Font = New Font(Me.FontName, Me.FontSizeSmall)
        Next

    End Sub

    Public Sub updateFontSizeMedium() Implements IFont.updateFontSizeMedium
        ' Not used
    End Sub

    Public Sub updateFontSizeLarge() Implements IFont.updateFontSizeLarge
        'Not used
    End Sub
    ''' <summary>
    ''' Only a button whose Tag is the string "close" closes the parent form; a non-string Tag gives
    ''' Nothing from TryCast, which does not match. Failures are logged, not rethrown.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            Dim clickedButtonProperties = TryCast(e.Button.Properties.Tag, String)
            If clickedButtonProperties = "close" Then
                Me.ParentForm.Close()
            End If
        Catch ex As Exception
            logg("exception in ucVersions - wubpButtonPanel_ButtonClick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Only stores values and loads the logo. The child control is not built here, so Load sees
    ''' whatever StartTime and EndTime hold at that moment.
    ''' </summary>
    Public Sub New(ByVal machine_list As String, ByVal dtStart_time As DateTime, ByVal dtEnd_time As DateTime, Optional ByVal pbolTouch_enhanced As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        strMachine_list = machine_list
        touch_enhanced = pbolTouch_enhanced
        StartTime = dtStart_time
        EndTime = dtEnd_time
        Try
            ' The logo is loaded from an images folder under the current working directory, which
            ' may differ from the executable's folder. Any failure, such as a missing file, is
            ' swallowed and just leaves the caption without an image.
            If StrCompany_id = "1001" Then
                imgBz_logo = System.Drawing.Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\bz_32_32.png")
                gcTitle.CaptionImageOptions.Image = imgBz_logo
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Both branches are identical except for the image collection: icClient in normal mode,
    ''' icEtouch in touch-enhanced mode. Buttons are looked up by key, so a missing key throws; the
    ''' throw is logged and every caption after that point stays unset.
    ''' </summary>
    Private Sub setup_right_side_menu_buttons()
        Try
            '-- Configure right-side menu buttons...
            If Not touch_enhanced Then
                Dim icButtonImages As ImageCollection = Me.icClient
                wubpButtonPanel.Images = icClient.Images
                wubpButtonPanel.Buttons.Item("supertips").Properties.Image = icButtonImages.Images.Item("label_32x32.png")
                wubpButtonPanel.Buttons.Item("show_stopinfo").Properties.Image = icButtonImages.Images.Item("switchtimescalesto_32x32.png")
                wubpButtonPanel.Buttons.Item("Reset zoom").Properties.Image = icButtonImages.Images.Item("previewchart_32x32.png")
                wubpButtonPanel.Buttons.Item("refresh").Properties.Image = icButtonImages.Images.Item("recurrence_32x32.png")
                wubpButtonPanel.Buttons.Item("Forward").Properties.Image = icButtonImages.Images.Item("next_32x32.png")
                wubpButtonPanel.Buttons.Item("Back").Properties.Image = icButtonImages.Images.Item("prev_32x32.png")
                wubpButtonPanel.Buttons.Item("New interval").Properties.Image = icButtonImages.Images.Item("info_32x32.png")
                bpButton_panel_close.Buttons.Item("close").Properties.Image = icButtonImages.Images.Item("close_32x32.png")
                icButtonImages = Nothing
            Else
                Dim icButtonImages As ImageCollection = Me.icEtouch
                wubpButtonPanel.Images = icEtouch.Images
                wubpButtonPanel.Buttons.Item("supertips").Properties.Image = icButtonImages.Images.Item("label_32x32.png")
                wubpButtonPanel.Buttons.Item("show_stopinfo").Properties.Image = icButtonImages.Images.Item("switchtimescalesto_32x32.png")
                wubpButtonPanel.Buttons.Item("Reset zoom").Properties.Image = icButtonImages.Images.Item("previewchart_32x32.png")
                wubpButtonPanel.Buttons.Item("refresh").Properties.Image = icButtonImages.Images.Item("recurrence_32x32.png")
                wubpButtonPanel.Buttons.Item("Forward").Properties.Image = icButtonImages.Images.Item("next_32x32.png")
                wubpButtonPanel.Buttons.Item("Back").Properties.Image = icButtonImages.Images.Item("prev_32x32.png")
                wubpButtonPanel.Buttons.Item("New interval").Properties.Image = icButtonImages.Images.Item("info_32x32.png")
                bpButton_panel_close.Buttons.Item("close").Properties.Image = icButtonImages.Images.Item("close_32x32.png")
                icButtonImages = Nothing
            End If

            ' Forward, Back and New interval are forced visible whatever the designer set.
            wubpButtonPanel.Buttons.Item("Forward").Properties.Visible = True
            wubpButtonPanel.Buttons.Item("Back").Properties.Visible = True
            wubpButtonPanel.Buttons.Item("New interval").Properties.Visible = True

            ' Each button's text is centered, and its caption comes from a tlFensavo.Tl lookup by
            ' number, so captions follow that lookup rather than the designer text.
            wubpButtonPanel.Buttons.Item("supertips").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("supertips").Properties.Caption = tlFensavo.Tl(5233) 'bubble_info
            wubpButtonPanel.Buttons.Item("show_stopinfo").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("show_stopinfo").Properties.Caption = tlFensavo.Tl(5229) '"Vis årsakstext"
            wubpButtonPanel.Buttons.Item("Reset zoom").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("Reset zoom").Properties.Caption = tlFensavo.Tl(5238) '"Tilbakestill forstørrelse"
            wubpButtonPanel.Buttons.Item("refresh").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("refresh").Properties.Caption = tlFensavo.Tl(169) '"Last på nytt"
            wubpButtonPanel.Buttons.Item("Forward").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("Forward").Properties.Caption = tlFensavo.Tl(2942)
            wubpButtonPanel.Buttons.Item("Back").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("Back").Properties.Caption = tlFensavo.Tl(823)
            wubpButtonPanel.Buttons.Item("New interval").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            wubpButtonPanel.Buttons.Item("New interval").Properties.Caption = tlFensavo.Tl(5466) 'new_time_interval

            bpButton_panel_close.Buttons.Item("close").Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            bpButton_panel_close.Buttons.Item("close").Properties.Caption = tlFensavo.Tl(792)

        Catch ex As Exception
            logg("Errors occurred in setup_right_side_menu_buttons, ucGraphical_history_by_machine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub ucGraphical_history_by_machine_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' The detail control starts hidden and with supertips on. It is shown only after the
            ' buttons are configured below.
            objGraphical_history_by_machines = New ucGraphical_history_by_machine_detail(strMachine_list, StartTime, EndTime)
            objGraphical_history_by_machines.Visible = False
            objGraphical_history_by_machines.Dock = DockStyle.Fill
            objGraphical_history_by_machines.supertips = True
            gcTitle.Text = tlFensavo.Tl(5235) '"Grafisk timhistorie per maskin"
            tlpMain.Controls.Add(objGraphical_history_by_machines)
            ' The stop-reason event is per instance. The other two are Shared events on the detail
            ' class, so this handler fires for any detail instance, and it must be removed on
            ' dispose so a closed control is not called back.
            AddHandler objGraphical_history_by_machines.evtStopreason_selected, AddressOf stopreason_selected
            AddHandler ucGraphical_history_by_machine_detail.evtNew_interval_set, AddressOf new_interval_set
            AddHandler ucGraphical_history_by_machine_detail.evtNew_header_set, AddressOf new_header_set
            '-- Wait doing  anything with resources until they are loading 
            setup_right_side_menu_buttons()
            '-- then set them visible...
            objGraphical_history_by_machines.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' May be called from a non-UI thread. In that case it re-invokes itself synchronously through
    ''' the delegate on the control's thread. DoEvents lets the new title paint at once, even while
    ''' the UI thread is busy.
    ''' </summary>
    Public Sub new_header_set(ByVal strText As String)
        If gcTitle.InvokeRequired Then
            Dim d As New new_header_setCallback(AddressOf new_header_set)
            Me.Invoke(d, New Object() {strText})
        Else
            gcTitle.Text = strText
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Stores the interval reported by the detail control, then raises the shared refresh event, so
    ''' every refresh subscriber reloads, not only this instance's chart. For example, 08:00 to
    ''' 16:00 gives a span of 8 hours.
    ''' </summary>
    Private Sub new_interval_set(ByVal pdtStart_time As DateTime, ByVal pdtEnd_time As DateTime)
        Try
            dtEnd_time = pdtEnd_time
            dtStart_time = pdtStart_time
            tsTime_span = pdtEnd_time.Subtract(pdtStart_time)
            RaiseEvent evtRefresh_data()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Holds the row until the next selection replaces it; nothing here clears it.
    ''' </summary>
    Private Sub stopreason_selected(ByVal dr As DataRow)
        drSelected_stopreason = dr
    End Sub

    ''' <summary>
    ''' Checked and Unchecked together toggle the detail control's supertips. UCase makes the Tag
    ''' match case-insensitive.
    ''' </summary>
    Private Sub wubpButtonPanel_ButtonChecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonChecked
        Try
            If UCase(e.Button.Properties.Tag) = "SUPERTIPS" Then
                objGraphical_history_by_machines.supertips = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Dispatches on the upper-cased Tag, so designer tags may use any case. Tags that are not
    ''' listed fall through with no effect. Exceptions are logged.
    ''' </summary>
    Private Sub wubpButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            Dim strTag = UCase(e.Button.Properties.Tag)
            Select Case strTag
                Case "SHOW_STOPINFO"
                    ' Without a selected row, a message shows for 3 seconds and nothing else
                    ' happens.
                    If drSelected_stopreason Is Nothing Then
                        show_three_second_message(tlFensavo.Tl(5231), Me.ParentForm, New Point(), 3) '"Ingen stopp markert"
                        Exit Sub
                    End If
                    ' Shows the row's "info" column in a modal OK-only box.
                    MsgBox(drSelected_stopreason.Item("info"), MsgBoxStyle.OkOnly, tlFensavo.Tl(5232)) '"Årsakstekst"
                Case "CODE_STOPREASONS"
                    If drSelected_stopreason Is Nothing Then
                        show_three_second_message(tlFensavo.Tl(5231), Me.ParentForm, New Point(), 3) '"Ingen stopp markert"
                        Exit Sub
                    End If
                    ' Only a row whose status is "R" produces the 5-second message at (300,150);
                    ' any other status does nothing.
                    If drSelected_stopreason.Item("status") = "R" Then
                        show_three_second_message(tlFensavo.Tl(5234), Me.ParentForm, New Point(300, 150), 5) '------ The selected period is in development -----"
                    End If
                Case "RESET_ZOOM"
                    ' This class does not handle these events itself; whichever listeners
                    ' subscribed to the shared events do the work.
                    RaiseEvent evtReset_zoom()
                Case "REFRESH"
                    RaiseEvent evtRefresh_data()
                Case "BACK"
                    RaiseEvent evtBack()
                Case "FORWARD"
                    RaiseEvent evtForward()
                Case "NEW_INTERVAL"
                    RaiseEvent evtNew_interval()
            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub wubpButtonPanel_ButtonUnchecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonUnchecked

        Try
            If UCase(e.Button.Properties.Tag) = "SUPERTIPS" Then
                objGraphical_history_by_machines.supertips = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A left press starts a drag and records the cursor's offset from the parent form. For
    ''' example, cursor (500,300) with the form at (400,250) stores (100,50). A right press cancels
    ''' any drag and toggles between Normal and Maximized, and any non-Normal state, minimized
    ''' included, goes to Normal.
    ''' </summary>
    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                drag = True
                mouse_x_pos = System.Windows.Forms.Cursor.Position.X - Me.ParentForm.Left
                mouse_y_pos = System.Windows.Forms.Cursor.Position.Y - Me.ParentForm.Top
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                drag = False ' Just to make sure...
                If Me.ParentForm.WindowState <> FormWindowState.Normal Then
                    Me.ParentForm.WindowState = FormWindowState.Normal
                Else
                    Me.ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the stored offset fixed, so the form follows the cursor: with offset (100,50), cursor
    ''' (600,320) places the form at (500,270).
    ''' </summary>
    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove
        Try
            If drag Then
                Me.ParentForm.Top = System.Windows.Forms.Cursor.Position.Y - mouse_y_pos
                Me.ParentForm.Left = System.Windows.Forms.Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releasing any mouse button ends the drag, so later moves no longer shift the form.
    ''' </summary>
    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Removes only the shared handlers and frees the logo image. The instance handler on the child
    ''' is not removed here.
    ''' </summary>
    Private Sub ucGraphical_history_by_machine_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        RemoveHandler ucGraphical_history_by_machine_detail.evtNew_interval_set, AddressOf new_interval_set
        RemoveHandler ucGraphical_history_by_machine_detail.evtNew_header_set, AddressOf new_header_set
        If imgBz_logo IsNot Nothing Then
            imgBz_logo.Dispose()
            imgBz_logo = Nothing
        End If
    End Sub

    Private Sub wubpButtonPanel_Click(sender As Object, e As EventArgs) Handles wubpButtonPanel.Click

    End Sub

    Private Sub gcTitle_Paint(sender As Object, e As PaintEventArgs) Handles gcTitle.Paint

    End Sub
End Class
