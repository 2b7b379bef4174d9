' Wraps a hosted control with a draggable title, two button panels and a table layout whose
' indices run from 0 to 2. SetFensavoUserControl is the entry point: it docks the control into
' pcMain, fills both panels, sizes the form, places the panels, hands out fonts and has the
' control translate itself. RegisterHandlers must attach a form before Load, Shown and FormClosing
' can reach the hosted control. A click reaches the hosted control first and is then matched
' against the default maximize, minimize and exit tags. The default bottom buttons are swapped
' whenever the window state is toggled.
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel

''' <summary>
''' Hosts one IFensavoUserControl inside pcMain. It forwards the parent form's Load, Shown and
''' FormClosing events and the string tags of button presses to that control, and arranges the
''' button panels around it.
''' </summary>
Public Class ucFactory_user_control
    Implements IFensavoUserControlFormEvents

#Region "Fields"
    ''' <summary>
    ''' Set only while the left button is held on gcTitle, so mouse moves over the title move the
    ''' form only during a left drag.
    ''' </summary>
    Private drag As Boolean = False
    ''' <summary>
    ''' Cursor offset from the parent form's top-left corner, taken at mouse down, so the form keeps
    ''' its position relative to the pointer while dragged.
    ''' </summary>
    Private mouse_x_pos As Integer
    Private mouse_y_pos As Integer
    ''' <summary>
    ''' Fraction of the parent form's size given to this control when the size type is not
    ''' CustomSize.
    ''' </summary>
    Private PercentageOfParentSize As Double = 0.8
    Private FensavoUserControl As IFensavoUserControl
    Public Event CloseForm As IFensavoUserControlFormEvents.CloseFormEventHandler Implements IFensavoUserControlFormEvents.CloseForm

    ''' <summary>
    ''' These three Font objects are shared: the same instances go to the hosted control, the button
    ''' panels and the title caption.
    ''' </summary>
    Private SmallFont As New System.Drawing.Font("Microsoft Sans Serif", 10)
    Private MediumFont As New System.Drawing.Font("Microsoft Sans Serif", 14)
    Private LargeFont As New System.Drawing.Font("Microsoft Sans Serif", 18)

    ''' <summary>
    ''' Built once in the constructor and reused; SetDefaultBottomButtons picks between these two by
    ''' window state.
    ''' </summary>
    Private MaximizeBottomButtonCollection As FensavoButtonCollection
    Private MinimizeBottomButtonCollection As FensavoButtonCollection

    ''' <summary>
    ''' Fixed column widths and row heights for table columns 0 and 2 and rows 0 and 2; the vertical
    ''' values swap the horizontal ones, 115 and 130.
    ''' </summary>
    Private intHorizontal_menu_span_column_width = 130
    Private intVertical_menu_span_column_width = 115

    Private intHorizontal_menu_span_row_height = 115
    Private intVertical_menu_span_row_height = 130

#End Region






#Region "main"

    Public Sub New()
        InitializeComponent()
        ' The default collections must exist before any call to SetDefaultBottomButtons, which the
        ' first AddButtons call can trigger.
        InitializeDefaultBottomButtons()
    End Sub

    ''' <summary>
    ''' A Minimized window is not Normal, so it also falls to the branch that restores Normal.
    ''' </summary>
    Private Sub ToggleMaximizeNormal()
        If ParentForm.WindowState = FormWindowState.Normal Then
            ParentForm.WindowState = FormWindowState.Maximized
        Else
            ParentForm.WindowState = FormWindowState.Normal
        End If
        ' Refreshes the bottom panel to match the new state unless the hosted control supplied its
        ' own bottom buttons. For example, going from Normal to Maximized shows Minimize plus
        ' Exit.
        If FensavoUserControl IsNot Nothing AndAlso (FensavoUserControl.BottomButtons Is Nothing OrElse FensavoUserControl.BottomButtons.Type <> FensavoButtonCollection.ButtonType.CustomButtons) Then
            SetDefaultBottomButtons()
        End If
    End Sub


    Public ReadOnly Property UserControl As IFensavoUserControl
        Get
            Return FensavoUserControl
        End Get
    End Property

#Region "Set controls"

    ''' <summary>
    ''' Needs this control to already sit on a form, because ParentForm is read without a Nothing
    ''' check. A Nothing argument changes nothing. AddButtons runs before the layout and font steps,
    ''' and the panel fonts are applied last, after the buttons exist.
    ''' </summary>
    Public Sub SetFensavoUserControl(ByRef ucControl As IFensavoUserControl)
        If ucControl IsNot Nothing Then
            pcMain.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True

            FensavoUserControl = ucControl
            SetUserControl(FensavoUserControl.Control)
            AddButtons(FensavoUserControl)
            SetFormSize(FensavoUserControl)
            SetControlLayout(FensavoUserControl)
            SetFont(FensavoUserControl)
            TranslateUserControl(FensavoUserControl)
            ParentForm.Text = FensavoUserControl.Title
            gcTitle.Text = FensavoUserControl.Header
            gcTitle.AppearanceCaption.Font = LargeFont
            ' These subscriptions keep the form text and the gcTitle caption in step with later
            ' changes made by the hosted control.
            AddHandler ucControl.HeaderChanged, AddressOf HeaderChanged
            AddHandler ucControl.TitleChanged, AddressOf TitleChanged


            SetWindowsUIButtonPanelFont(wubpButton_panel_main, SmallFont)
            SetWindowsUIButtonPanelFont(wubpButton_panel_bottom, SmallFont)

        End If
    End Sub


    Private Sub TitleChanged()
        ParentForm.Text = FensavoUserControl.Title
    End Sub

    Private Sub HeaderChanged()
        gcTitle.Text = FensavoUserControl.Header
    End Sub

    Private Sub SetUserControl(ByRef ucControl As System.Windows.Forms.UserControl)
        If ucControl IsNot Nothing Then
            ' Adding the control to pcMain gives pcMain ownership of it in the control tree. Fill
            ' docking makes it follow pcMain's size as the table resizes.
            pcMain.Controls.Add(ucControl)
            ucControl.Dock = DockStyle.Fill
        End If
    End Sub


    ''' <summary>
    ''' Runs after SetFont, so the control already holds the shared fonts when it translates.
    ''' </summary>
    Private Sub TranslateUserControl(ByRef ucControl As IFensavoUserControlTranslate)
        ucControl.Translate()
    End Sub

    ''' <summary>
    ''' A Nothing FensavoFormSize leaves every size untouched. CustomSize resizes the parent form.
    ''' Any other type resizes this control, not the form.
    ''' </summary>
    Private Sub SetFormSize(ByRef ucControl As IFensavoUserControlFormSize)
        ' Example for the non-custom branch: a 1000 by 600 parent gives this control 800 by 480.
        If ucControl.FensavoFormSize IsNot Nothing Then
            If ucControl.FensavoFormSize.Type = FensavoFormSize.SizeType.CustomSize Then
                If ParentForm IsNot Nothing Then
                    ParentForm.Size = ucControl.FensavoFormSize.Size
                End If

            Else
                If ParentForm IsNot Nothing Then
                    Size = New System.Drawing.Size(CInt(PercentageOfParentSize * ParentForm.Size.Width), CInt(PercentageOfParentSize * ParentForm.Size.Height))
                End If
            End If


            ' Setting both limits to the current size fixes the form at its size. ParentForm is
            ' used here without a check, so this branch needs a parent form.
            If ucControl.FensavoFormSize.Resizeable = False Then
                ParentForm.MaximumSize = ParentForm.Size
                ParentForm.MinimumSize = ParentForm.Size
            End If
        End If
    End Sub




#End Region


#End Region

#Region "Handle form moving"
    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            ' Stores the offset between the cursor and the form corner. For example, with Left 100
            ' and cursor X 250 the offset is 150, and a later cursor X of 400 puts Left at 250.
            If e.Button = MouseButtons.Left Then
                drag = True
                mouse_x_pos = Cursor.Position.X - ParentForm.Left
                mouse_y_pos = Cursor.Position.Y - ParentForm.Top
            ElseIf e.Button = MouseButtons.Right Then
                ' A right click ends any drag before toggling, so the form does not jump after the
                ' state change.
                drag = False
                ToggleMaximizeNormal()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove
        Try
            ' Screen coordinates from Cursor.Position are used rather than e.X and e.Y. This keeps
            ' the offset valid even though moving the form shifts gcTitle under the pointer.
            If drag = True Then
                ParentForm.Top = Cursor.Position.Y - mouse_y_pos
                ParentForm.Left = Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        ' Any button release ends the drag.
        drag = False
    End Sub

#End Region

#Region "Form handlers"

    Public Sub FormClosing(sender As Object, e As FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing
        If FensavoUserControl IsNot Nothing Then
            FensavoUserControl.FormClosing(sender, e)
        End If
    End Sub

    Public Sub FormShown(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormShown
        If FensavoUserControl IsNot Nothing Then
            FensavoUserControl.FormShown(sender, e)
        End If
    End Sub

    Private Sub FormLoad(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormLoad
        If FensavoUserControl IsNot Nothing Then
            FensavoUserControl.FormLoad(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Each RemoveHandler clears an earlier subscription of the same method and does nothing if
    ''' there was none. Repeated calls therefore leave one subscription per event instead of
    ''' forwarding each event several times.
    ''' </summary>
    Public Sub RegisterHandlers(ByRef form As System.Windows.Forms.Form)
        If form IsNot Nothing Then
            RemoveHandler form.FormClosing, AddressOf FormClosing
            RemoveHandler form.Shown, AddressOf FormShown
            RemoveHandler form.Load, AddressOf FormLoad

            AddHandler form.FormClosing, AddressOf FormClosing
            AddHandler form.Shown, AddressOf FormShown
            AddHandler form.Load, AddressOf FormLoad

        End If
    End Sub
#End Region

#Region "Handle button press"


    Private Sub MainButtonChanged()
        ' Rebuilds the main panel when the hosted control reports new main buttons.
        AddButtonsToButtonPanel(wubpButton_panel_main, FensavoUserControl.MainButtons)
    End Sub

    Private Sub BottomButtonsChanged()
        AddButtonsToButtonPanel(wubpButton_panel_bottom, FensavoUserControl.BottomButtons)
    End Sub

    Private Sub AddButtons(ByRef ucButtons As IFensavoUserControlButtons)
        ' Subscribes before the first fill, so later collection changes from the hosted control
        ' rebuild the panels.
        AddHandler ucButtons.MainButtonChanged, AddressOf MainButtonChanged
        AddHandler ucButtons.BottomButtonsChanged, AddressOf BottomButtonsChanged

        AddButtonsToButtonPanel(wubpButton_panel_main, ucButtons.MainButtons)
        AddButtonsToButtonPanel(wubpButton_panel_bottom, ucButtons.BottomButtons)
    End Sub

    ''' <summary>
    ''' A CustomButtons collection replaces every button in the panel, with each FensavoButton's Tag
    ''' copied so clicks can be routed back. For any other collection, including Nothing, the bottom
    ''' panel gets the state-based defaults and the main panel keeps what it has. The default
    ''' collections are CustomButtons, so the call from SetDefaultBottomButtons takes the first
    ''' branch and does not come back here.
    ''' </summary>
    Private Sub AddButtonsToButtonPanel(ByRef buttonPanel As WindowsUIButtonPanel, ByRef buttonCollection As FensavoButtonCollection)

        If buttonPanel IsNot Nothing Then
            If buttonCollection IsNot Nothing AndAlso buttonCollection.Type = FensavoButtonCollection.ButtonType.CustomButtons Then
                buttonPanel.Buttons.Clear()
                For Each button As FensavoButton In buttonCollection
                    Dim buttonInfo As WindowsUIButton = New WindowsUIButton(button.Caption, button.ButtonStyle)
                    buttonInfo.Tag = button.Tag
                    buttonInfo.ImageOptions.Image = button.Image

                    buttonPanel.Buttons.Add(buttonInfo)
                Next
            ElseIf buttonPanel.Equals(wubpButton_panel_bottom) Then
                SetDefaultBottomButtons()
            End If
        End If

    End Sub

    Private Sub wubpButton_ButtonChecked(sender As Object, e As ButtonEventArgs) Handles wubpButton_panel_main.ButtonChecked, wubpButton_panel_bottom.ButtonChecked
        If e IsNot Nothing AndAlso e.Button IsNot Nothing Then
            ' TryCast yields Nothing for a missing or non-string tag, and the hosted control
            ' receives that Nothing as is.
            Dim tag As String = TryCast(e.Button.Properties.Tag, String)
            If FensavoUserControl IsNot Nothing Then
                FensavoUserControl.ButtonChecked(tag)
            End If
        End If
    End Sub

    Private Sub wubpButton_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpButton_panel_main.ButtonClick, wubpButton_panel_bottom.ButtonClick
        If e IsNot Nothing AndAlso e.Button IsNot Nothing Then
            Dim tag As String = TryCast(e.Button.Properties.Tag, String)
            If FensavoUserControl IsNot Nothing Then
                FensavoUserControl.ButtonClick(tag)
            End If

            ' Runs after the hosted control has seen the click, so the control is told about an
            ' Exit tag before the form's FormClosing fires.
            HandleDefaultButtonPresses(tag)
        End If
    End Sub

    Private Sub wubpButton_ButtonUnchecked(sender As Object, e As ButtonEventArgs) Handles wubpButton_panel_main.ButtonUnchecked, wubpButton_panel_bottom.ButtonUnchecked
        If e IsNot Nothing AndAlso e.Button IsNot Nothing Then
            Dim tag As String = TryCast(e.Button.Properties.Tag, String)
            If FensavoUserControl IsNot Nothing Then
                FensavoUserControl.ButtonUnchecked(tag)
            End If
        End If
    End Sub

#End Region

#Region "Handle default buttons click"

    Private Sub HandleDefaultButtonPresses(ByVal tag As String)
        ' Matching against FensavoButton.Maximize, Minimize and Exit only succeeds where those
        ' values are lower case.
        If tag Is Nothing Then
            Return
        End If
        Dim t As String = tag.ToLower()
        If t = FensavoButton.Maximize Then
            ' The Minimize tag toggles the same way as Maximize: from Maximized it returns the
            ' form to Normal rather than minimizing it.
            ToggleMaximizeNormal()
        ElseIf t = FensavoButton.Minimize Then
            ToggleMaximizeNormal()
        ElseIf t = FensavoButton.Exit Then
            ' Closing raises FormClosing, which RegisterHandlers forwards to the hosted control.
            ParentForm.Close()
        End If
    End Sub


    Private Sub InitializeDefaultBottomButtons()
        MaximizeBottomButtonCollection = New FensavoButtonCollection()
        MaximizeBottomButtonCollection.Type = FensavoButtonCollection.ButtonType.CustomButtons
        MaximizeBottomButtonCollection.Add(New FensavoButtonMaximize())
        MaximizeBottomButtonCollection.Add(New FensavoButtonExit())

        MinimizeBottomButtonCollection = New FensavoButtonCollection()
        MinimizeBottomButtonCollection.Type = FensavoButtonCollection.ButtonType.CustomButtons
        MinimizeBottomButtonCollection.Add(New FensavoButtonMinimize())
        MinimizeBottomButtonCollection.Add(New FensavoButtonExit())
    End Sub


#End Region


#Region "Layout pages"
    Private Sub SetDefaultBottomButtons()
        ' The Normal state offers Maximize; any other state offers Minimize. Exit is always
        ' second.
        If ParentForm.WindowState = FormWindowState.Normal Then
            AddButtonsToButtonPanel(wubpButton_panel_bottom, MaximizeBottomButtonCollection)
        Else
            AddButtonsToButtonPanel(wubpButton_panel_bottom, MinimizeBottomButtonCollection)
        End If
    End Sub

    Public Sub SetControlLayout(ByRef ucLayout As IFensavoUserControlLayout)
        ' There is no Case Else, so any other value leaves the table placement as it was.
        Select Case ucLayout.ButtonMenuLocation
            Case IFensavoUserControlLayout.ButtonLocation.Right
                SetButtonMenuRight()
                SetVerticalMenuSpan()
            Case IFensavoUserControlLayout.ButtonLocation.Left
                SetButtonMenuLeft()
                SetVerticalMenuSpan()
            Case IFensavoUserControlLayout.ButtonLocation.Top
                SetButtonMenuTop()
                SetHorizontalMenuSpan()
            Case IFensavoUserControlLayout.ButtonLocation.Bottom
                SetButtonMenuBottom()
                SetHorizontalMenuSpan()
        End Select
    End Sub

    ''' <summary>
    ''' pcMain spans rows 0 and 1 across all three columns. The main panel takes columns 0 and 1 of
    ''' row 2, and the bottom panel takes column 2 of row 2.
    ''' </summary>
    Private Sub SetButtonMenuBottom()
        tblpMain.SetColumn(pcMain, 0)
        tblpMain.SetRow(pcMain, 0)

        tblpMain.SetColumn(wubpButton_panel_main, 0)
        tblpMain.SetRow(wubpButton_panel_main, 2)

        tblpMain.SetColumn(wubpButton_panel_bottom, 2)
        tblpMain.SetRow(wubpButton_panel_bottom, 2)
    End Sub

    ''' <summary>
    ''' pcMain takes rows 1 and 2. Row 0 holds the main panel in columns 0 and 1, with the bottom
    ''' panel in column 2.
    ''' </summary>
    Private Sub SetButtonMenuTop()
        tblpMain.SetColumn(pcMain, 0)
        tblpMain.SetRow(pcMain, 1)

        tblpMain.SetColumn(wubpButton_panel_main, 0)
        tblpMain.SetRow(wubpButton_panel_main, 0)

        tblpMain.SetColumn(wubpButton_panel_bottom, 2)
        tblpMain.SetRow(wubpButton_panel_bottom, 0)
    End Sub

    ''' <summary>
    ''' pcMain fills columns 1 and 2. Column 0 holds the main panel in rows 0 and 1, with the bottom
    ''' panel in row 2.
    ''' </summary>
    Private Sub SetButtonMenuLeft()
        tblpMain.SetColumn(pcMain, 1)
        tblpMain.SetRow(pcMain, 0)

        tblpMain.SetColumn(wubpButton_panel_main, 0)
        tblpMain.SetRow(wubpButton_panel_main, 0)

        tblpMain.SetColumn(wubpButton_panel_bottom, 0)
        tblpMain.SetRow(wubpButton_panel_bottom, 2)
    End Sub

    ''' <summary>
    ''' pcMain fills columns 0 and 1. Column 2 holds the main panel in rows 0 and 1, with the bottom
    ''' panel in row 2.
    ''' </summary>
    Private Sub SetButtonMenuRight()
        tblpMain.SetColumn(pcMain, 0)
        tblpMain.SetRow(pcMain, 0)

        tblpMain.SetColumn(wubpButton_panel_main, 2)
        tblpMain.SetRow(wubpButton_panel_main, 0)

        tblpMain.SetColumn(wubpButton_panel_bottom, 2)
        tblpMain.SetRow(wubpButton_panel_bottom, 2)
    End Sub

    ''' <summary>
    ''' Must follow one of the Left or Right placements, because these spans assume pcMain's start
    ''' cell. Only styles 0 and 2 are set, so column and row 1 keep their designed style and take
    ''' the space left over.
    ''' </summary>
    Private Sub SetVerticalMenuSpan()
        tblpMain.SetColumnSpan(pcMain, 2)
        tblpMain.SetRowSpan(pcMain, 3)

        tblpMain.SetColumnSpan(wubpButton_panel_main, 1)
        tblpMain.SetRowSpan(wubpButton_panel_main, 2)

        tblpMain.SetColumnSpan(wubpButton_panel_bottom, 1)
        tblpMain.SetRowSpan(wubpButton_panel_bottom, 1)

        wubpButton_panel_main.Orientation = Orientation.Vertical
        wubpButton_panel_bottom.Orientation = Orientation.Vertical

        tblpMain.ColumnStyles(0).Width = intVertical_menu_span_column_width
        tblpMain.ColumnStyles(2).Width = intVertical_menu_span_column_width
        tblpMain.RowStyles(0).Height = intVertical_menu_span_row_height
        tblpMain.RowStyles(2).Height = intVertical_menu_span_row_height

    End Sub


    ''' <summary>
    ''' Must follow one of the Top or Bottom placements. The 130 width of columns 0 and 2 and the
    ''' 115 height of rows 0 and 2 mirror the vertical case.
    ''' </summary>
    Private Sub SetHorizontalMenuSpan()
        tblpMain.SetColumnSpan(pcMain, 3)
        tblpMain.SetRowSpan(pcMain, 2)

        tblpMain.SetColumnSpan(wubpButton_panel_main, 2)
        tblpMain.SetRowSpan(wubpButton_panel_main, 1)

        tblpMain.SetColumnSpan(wubpButton_panel_bottom, 1)
        tblpMain.SetRowSpan(wubpButton_panel_bottom, 1)

        wubpButton_panel_main.Orientation = Orientation.Horizontal
        wubpButton_panel_bottom.Orientation = Orientation.Horizontal

        tblpMain.ColumnStyles(0).Width = intHorizontal_menu_span_column_width
        tblpMain.ColumnStyles(2).Width = intHorizontal_menu_span_column_width
        tblpMain.RowStyles(0).Height = intHorizontal_menu_span_row_height
        tblpMain.RowStyles(2).Height = intHorizontal_menu_span_row_height
    End Sub
#End Region


#Region "Font"
    ''' <summary>
    ''' Passes all three shared fonts to the hosted control so its text matches the sizes used by
    ''' the title and the panels.
    ''' </summary>
    Private Sub SetFont(ByRef ucFont As IFensavoUserControlFont)
        ucFont.SetSmallFont(SmallFont)
        ucFont.SetMediumFont(MediumFont)
        ucFont.SetLargeFont(LargeFont)
    End Sub

    ''' <summary>
    ''' Sets the normal, hovered and pressed appearances as well as the panel font, so a button's
    ''' text size does not change as its state changes.
    ''' </summary>
    Private Sub SetWindowsUIButtonPanelFont(ByRef panel As WindowsUIButtonPanel, ByVal font As System.Drawing.Font)
        panel.Font = font
        panel.AppearanceButton.Normal.Font = font
        panel.AppearanceButton.Hovered.Font = font
        panel.AppearanceButton.Pressed.Font = font
    End Sub

#End Region


End Class
