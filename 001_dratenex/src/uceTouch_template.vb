' Turns a user control into a custom title bar and window frame for its parent form. Dragging the
' title panel with the left mouse button moves the form. A right-click, or the tagged maximize
' button, switches the form between Normal and Maximized. A close-tagged button closes the form.
' The three fields below carry drag state from MouseDown through MouseMove until MouseUp.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010

Public Class uceTouch_template
    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            ' TryCast yields Nothing for a non-string tag, and that matches neither branch, so the
            ' click does nothing.
            Dim sTag As String = TryCast(e.Button.Properties.Tag, String)
            If (sTag = "maximize") Then
                MaximizeWindow()
            ElseIf (sTag = "close") Then
                Me.ParentForm.Close()
            End If
        Catch ex As Exception
            ' Errors, such as a missing parent form, are logged with a timestamp format instead of
            ' reaching the caller.
            logg("exception in ucVersions - WindowsUIButtonPanel1_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Set only by a left press on the title panel and cleared by a right press or any release, so
    ''' moves happen only while dragging.
    ''' </summary>
    Dim drag As Boolean = False
    ''' <summary>
    ''' Offset of the cursor from the form's top-left at press time, e.g. cursor X 500 and form Left
    ''' 420 give 80; a cursor later at 600 puts Left at 520.
    ''' </summary>
    Dim mouse_x_pos As Integer
    Dim mouse_y_pos As Integer

    Public Sub New(ByVal machine_list As String, ByVal dtStart_time As Date, ByVal dtEnd_time As Date)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        setup_right_side_menu_buttons()
    End Sub
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        setup_right_side_menu_buttons()
    End Sub
    Private Sub setup_right_side_menu_buttons()

    End Sub

    Private Sub wubpButtonPanel_ButtonChecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonChecked


        Try
            UCase(e.Button.Properties.Tag)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            UCase(e.Button.Properties.Tag)

        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonUnchecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonUnchecked
        Try
            UCase(e.Button.Properties.Tag)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            If (e.Button = MouseButtons.Left) Then
                drag = True
                mouse_x_pos = Cursor.Position.X - Me.ParentForm.Left
                mouse_y_pos = Cursor.Position.Y - Me.ParentForm.Top
            ElseIf (e.Button = MouseButtons.Right) Then
                drag = False
                ' Any non-Normal state, Minimized included, returns to Normal; unlike
                ' MaximizeWindow, no caption changes here.
                If Me.ParentForm.WindowState <> FormWindowState.Normal Then
                    Me.ParentForm.WindowState = FormWindowState.Normal
                Else
                    Me.ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gcTitle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTitle.MouseMove
        Try
            If (drag = True) Then
                Me.ParentForm.Top = Cursor.Position.Y - mouse_y_pos
                Me.ParentForm.Left = Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub gcTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTitle.MouseUp
        ' When the mouse button is released then...
        drag = False
    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo.Tl by numeric key, one text for each state the form is left in.
    ''' </summary>
    Private Sub MaximizeWindow()
        If Me.ParentForm.WindowState <> FormWindowState.Normal Then
            Me.ParentForm.WindowState = FormWindowState.Normal

            For Each button As WindowsUIButton In bpButton_panel_close.Buttons
                ' UCase matches the tag in any letter case, while the click handler needs
                ' lowercase "maximize".
                If UCase(button.Tag) = "MAXIMIZE" Then
                    button.Caption = tlFensavo.Tl(1673)
                End If
            Next


        Else
            Me.ParentForm.WindowState = FormWindowState.Maximized

            For Each button As WindowsUIButton In bpButton_panel_close.Buttons
                If UCase(button.Tag) = "MAXIMIZE" Then
                    button.Caption = tlFensavo.Tl(1092)
                End If
            Next
        End If


    End Sub

End Class
