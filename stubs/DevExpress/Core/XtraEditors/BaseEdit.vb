' Stand-in for DevExpress DevExpress.XtraEditors base editors (not served by any registry):
' BaseControl, BaseEdit, TextEdit, MemoEdit, ButtonEdit and PopupBaseEdit. Each editor is a control that
' hosts the WinForms control nearest in role (TextEdit a TextBox, ComboBoxEdit a ComboBox, ...) and keeps
' EditValue: setting EditValue shows it; typing or picking in the hosted control sets EditValue and raises
' EditValueChanging/EditValueChanged. Keyboard, mouse and focus events of the hosted control are raised on the editor.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageAlignToText
        None = 0
        LeftTop = 1
        LeftCenter = 2
        LeftBottom = 3
        RightTop = 4
        RightCenter = 5
        RightBottom = 6
        TopLeft = 7
        TopCenter = 8
        TopRight = 9
        BottomLeft = 10
        BottomCenter = 11
        BottomRight = 12
    End Enum

    ' Holds appearance settings shared by several editors (kept only).
    Public Class StyleController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property BorderStyle As BorderStyles
    End Class

    Public Class BaseControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip

        ' Between the designer's BeginInit and EndInit, values are set without change events.
        Protected _initCount As Integer

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
        End Sub
    End Class

    Public Class BaseEdit
        Inherits BaseControl

        Private ReadOnly _properties As RepositoryItem
        Protected _editValue As Object
        Private _oldEditValue As Object
        ' Above zero while the editor itself writes into the hosted control (its events are then not input).
        Protected _updating As Integer
        Private _fromInner As Boolean

        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.SetOwnerEdit(Me)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return _properties.EditorTypeName
            End Get
        End Property

        Public Property IsModified As Boolean

        Public Property BorderStyle As BorderStyles
            Get
                Return _properties.BorderStyle
            End Get
            Set(value As BorderStyles)
                _properties.BorderStyle = value
            End Set
        End Property
        Public Property ErrorText As String = ""
        Public Property ErrorIconAlignment As ErrorIconAlignment

        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldEditValue
            End Get
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Public Event FormatEditValue As ConvertEditValueEventHandler
        Public Event Modified As EventHandler

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value)
            End Set
        End Property

        Protected Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing Then Return b Is Nothing
            If b Is Nothing Then Return False
            Return a.Equals(b)
        End Function

        ' Changes the value: EditValueChanging (may cancel), then the hosted control shows it, then EditValueChanged.
        Protected Sub SetEditValue(value As Object)
            If SameValue(_editValue, value) Then Return
            If _initCount > 0 Then
                _editValue = value
                UpdateDisplay()
                Return
            End If
            Dim e As New ChangingEventArgs(_editValue, value)
            RaiseEvent EditValueChanging(Me, e)
            _properties.RaiseEditValueChanging(Me, e)
            If e.Cancel Then
                UpdateDisplay()
                Return
            End If
            _oldEditValue = _editValue
            _editValue = e.NewValue
            If _fromInner Then
                IsModified = True
                RaiseEvent Modified(Me, EventArgs.Empty)
            Else
                UpdateDisplay()
            End If
            OnEditValueChanged()
        End Sub

        ' Called with the value the user typed or picked in the hosted control.
        Protected Sub SetEditValueFromInner(value As Object)
            _fromInner = True
            Try
                SetEditValue(value)
            Finally
                _fromInner = False
            End Try
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' Shows EditValue in the hosted control.
        Protected Overridable Sub UpdateDisplay()
        End Sub

        ' The text shown for a value (display format, then CustomDisplayText handlers).
        Public Overridable Function GetDisplayText(value As Object) As String
            Dim text = _properties.GetDisplayText(value)
            Dim e As New CustomDisplayTextEventArgs(value, text)
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Public ReadOnly Property DisplayText As String
            Get
                Return GetDisplayText(EditValue)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return GetDisplayText(EditValue)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        ' Applies changed Properties (read-only, items, ranges ...) to the hosted control.
        Public Overridable Sub ApplyProperties()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub

        Public Overridable Sub SelectAll()
        End Sub

        Public Overridable Sub RefreshEditValue()
            UpdateDisplay()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyProperties()
            UpdateDisplay()
        End Sub

        ' --- hosting ---
        Private _inner As Control

        ' The hosted WinForms control (Nothing for editors that host none).
        Public ReadOnly Property InnerControl As Control
            Get
                Return _inner
            End Get
        End Property

        ' Puts c into the editor, fills it, and raises its keyboard, mouse and focus events on the editor.
        Protected Sub HostControl(c As Control)
            _inner = c
            SetStyle(ControlStyles.Selectable, False)
            c.Dock = DockStyle.Fill
            Controls.Add(c)
            AddHandler c.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler c.PreviewKeyDown, Sub(s, e) OnPreviewKeyDown(e)
            AddHandler c.Click, Sub(s, e) OnClick(e)
            AddHandler c.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(Translate(c, e))
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(Translate(c, e))
            AddHandler c.MouseMove, Sub(s, e) OnMouseMove(Translate(c, e))
            AddHandler c.MouseClick, Sub(s, e) OnMouseClick(Translate(c, e))
            AddHandler c.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(Translate(c, e))
            AddHandler c.MouseWheel, Sub(s, e) OnMouseWheel(Translate(c, e))
            AddHandler c.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler c.MouseLeave, Sub(s, e) OnMouseLeave(e)
            AddHandler c.GotFocus, Sub(s, e) OnGotFocus(e)
            AddHandler c.LostFocus, Sub(s, e) OnLostFocus(e)
        End Sub

        ' Hooks the mouse events of a further hosted part (a button, a picture) the same way.
        Protected Sub ForwardMouse(c As Control)
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(Translate(c, e))
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(Translate(c, e))
            AddHandler c.MouseMove, Sub(s, e) OnMouseMove(Translate(c, e))
        End Sub

        Private Function Translate(c As Control, e As MouseEventArgs) As MouseEventArgs
            Return New MouseEventArgs(e.Button, e.Clicks, e.X + c.Left, e.Y + c.Top, e.Delta)
        End Function

        Public Shadows Function Focus() As Boolean
            If _inner IsNot Nothing AndAlso _inner.CanFocus Then Return _inner.Focus()
            Return MyBase.Focus()
        End Function

        Public Shadows Sub [Select]()
            If _inner IsNot Nothing Then _inner.Select() Else MyBase.Select()
        End Sub

        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return MyBase.Focused OrElse (_inner IsNot Nothing AndAlso _inner.Focused)
            End Get
        End Property

        ' Shows the appearance of Properties on the hosted control.
        Protected Overridable Sub ApplyAppearance()
            If _inner Is Nothing Then Return
            Dim a = _properties.Appearance
            If a.Options.UseFont AndAlso a.FontIfSet IsNot Nothing Then _inner.Font = a.FontIfSet
            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then _inner.BackColor = a.BackColor
            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then _inner.ForeColor = a.ForeColor
        End Sub

        Private _appearanceHooked As Boolean

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyAppearance()
            If _appearanceHooked Then Return
            _appearanceHooked = True
            AddHandler _properties.Appearance.Changed, Sub(s, ev) ApplyAppearance()
        End Sub
    End Class

    Public Class TextEdit
        Inherits BaseEdit

        Public Sub New()
            Dim inner = CreateInnerControl()
            HostControl(inner)
            HookInner(inner)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overridable Function CreateInnerControl() As Control
            Return New TextBox()
        End Function

        Protected Overridable Sub HookInner(inner As Control)
            AddHandler inner.TextChanged, AddressOf InnerTextChanged
        End Sub

        Private Sub InnerTextChanged(sender As Object, e As EventArgs)
            If _updating = 0 Then OnInnerTextTyped(InnerControl.Text)
            OnTextChanged(EventArgs.Empty)
        End Sub

        ' The user typed: the text becomes the value.
        Protected Overridable Sub OnInnerTextTyped(text As String)
            SetEditValueFromInner(text)
        End Sub

        ' The hosted TextBox (Nothing for editors hosting another kind of control).
        Public ReadOnly Property MaskBox As TextBox
            Get
                Return TryCast(InnerControl, TextBox)
            End Get
        End Property

        Protected Overrides Sub UpdateDisplay()
            Dim t = GetDisplayText(EditValue)
            If InnerControl.Text = t Then Return
            _updating += 1
            Try
                InnerControl.Text = t
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Property Text As String
            Get
                Return InnerControl.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Overrides Sub ApplyProperties()
            Dim tb = MaskBox
            If tb Is Nothing Then Return
            Dim p = Properties
            tb.ReadOnly = p.ReadOnly
            tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            tb.UseSystemPasswordChar = p.UseSystemPasswordChar
            tb.PasswordChar = p.PasswordChar
            tb.CharacterCasing = p.CharacterCasing
            Dim b = TryCast(p, RepositoryItemButtonEdit)
            If b IsNot Nothing Then tb.ReadOnly = p.ReadOnly OrElse b.TextEditStyle <> TextEditStyles.Standard
        End Sub

        Protected Overrides Sub ApplyAppearance()
            MyBase.ApplyAppearance()
            Dim tb = MaskBox
            If tb IsNot Nothing Then tb.TextAlign = Properties.Appearance.TextOptions.GetHorizontalAlignment(HorizontalAlignment.Left)
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return If(MaskBox Is Nothing, 0, MaskBox.SelectionStart)
            End Get
            Set(value As Integer)
                If MaskBox IsNot Nothing Then MaskBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return If(MaskBox Is Nothing, 0, MaskBox.SelectionLength)
            End Get
            Set(value As Integer)
                If MaskBox IsNot Nothing Then MaskBox.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return If(MaskBox Is Nothing, "", MaskBox.SelectedText)
            End Get
            Set(value As String)
                If MaskBox IsNot Nothing Then MaskBox.SelectedText = value
            End Set
        End Property

        Public Overrides Sub SelectAll()
            If MaskBox IsNot Nothing Then MaskBox.SelectAll()
        End Sub

        Public Sub DeselectAll()
            If MaskBox IsNot Nothing Then MaskBox.DeselectAll()
        End Sub

        Public Sub ScrollToCaret()
            If MaskBox IsNot Nothing Then MaskBox.ScrollToCaret()
        End Sub

        Public Sub Copy()
            If MaskBox IsNot Nothing Then MaskBox.Copy()
        End Sub

        Public Sub Paste()
            If MaskBox IsNot Nothing Then MaskBox.Paste()
        End Sub

        Public Sub Cut()
            If MaskBox IsNot Nothing Then MaskBox.Cut()
        End Sub

        Public Sub Undo()
            If MaskBox IsNot Nothing Then MaskBox.Undo()
        End Sub

        Public Event Spin As SpinEventHandler
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Protected Overrides Function CreateInnerControl() As Control
            Return New TextBox() With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True, .WordWrap = True}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            MaskBox.ScrollBars = Properties.ScrollBars
            MaskBox.WordWrap = Properties.WordWrap
            MaskBox.AcceptsTab = Properties.AcceptsTab
        End Sub

        Public Property Lines As String()
            Get
                Return MaskBox.Lines
            End Get
            Set(value As String())
                Text = String.Join(Environment.NewLine, value)
            End Set
        End Property
    End Class

    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _buttonControls As New List(Of Button)

        Public Sub New()
            AddHandler Properties.Buttons.Changed, Sub(s, e) RebuildButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ' Buttons the hosted control draws itself (a combo's arrow) get no button of their own.
        Protected Overridable Function ShowsOwnButton(b As EditorButton) As Boolean
            Return Not b.Visible
        End Function

        Private Shared Function ButtonCaption(b As EditorButton) As String
            If Not String.IsNullOrEmpty(b.Caption) Then Return b.Caption
            Select Case b.Kind
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "X"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "^"
                Case ButtonPredefines.Down, ButtonPredefines.SpinDown, ButtonPredefines.Combo, ButtonPredefines.DropDown : Return "v"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                Case ButtonPredefines.Search : Return "?"
            End Select
            Return ""
        End Function

        Private Sub RebuildButtons()
            SuspendLayout()
            For Each c In _buttonControls
                Controls.Remove(c)
                c.Dispose()
            Next
            _buttonControls.Clear()
            For Each b In Properties.Buttons
                If ShowsOwnButton(b) Then Continue For
                Dim eb = b
                Dim btn As New Button() With {.Text = ButtonCaption(b), .Image = b.Image, .Enabled = b.Enabled, .TabStop = False,
                    .Width = If(b.Width > 0, b.Width, 22), .Dock = If(b.IsLeft, DockStyle.Left, DockStyle.Right), .Tag = b}
                AddHandler btn.MouseDown, Sub(s, e) PerformButtonPressed(eb)
                AddHandler btn.Click, Sub(s, e) PerformClick(eb)
                _buttonControls.Add(btn)
                Controls.Add(btn)
            Next
            InnerControl.BringToFront()
            ResumeLayout()
        End Sub

        ' Raises ButtonClick for a button, as a click on it does.
        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Protected Sub PerformButtonPressed(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            Properties.RaiseButtonPressed(Me, e)
        End Sub

        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ' Without a text editor only the buttons show; a hosted list or date picker stays, as it
            ' opens the list and shows the chosen item (typing is kept out by the editor).
            If InnerControl IsNot Nothing Then InnerControl.Visible = Properties.TextEditStyle <> TextEditStyles.HideTextEditor OrElse Not TypeOf InnerControl Is TextBox
        End Sub
    End Class

    ' An editor with a drop-down. The hosted control's own drop-down serves where it has one.
    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler

        Private _popupOpen As Boolean

        Public Overridable ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _popupOpen
            End Get
        End Property

        Protected Overrides Function ShowsOwnButton(b As EditorButton) As Boolean
            Return MyBase.ShowsOwnButton(b) OrElse ((b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown) AndAlso HasOwnDropDown)
        End Function

        ' True where the hosted control opens its own drop-down (combo box, date picker).
        Protected Overridable ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overridable Sub ShowPopup()
            Dim q As New CancelEventArgs()
            RaiseEvent QueryPopUp(Me, q)
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then Return
            _popupOpen = True
            OpenDropDown()
            RaisePopup()
        End Sub

        Protected Overridable Sub OpenDropDown()
        End Sub

        Protected Overridable Sub CloseDropDown()
        End Sub

        Protected Sub RaisePopup()
            _popupOpen = True
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me, EventArgs.Empty)
        End Sub

        Protected Sub RaiseClosed(mode As PopupCloseMode)
            _popupOpen = False
            Dim cu As New CloseUpEventArgs(EditValue) With {.CloseMode = mode}
            RaiseEvent CloseUp(Me, cu)
            Properties.RaiseCloseUp(Me, cu)
            Dim ce As New ClosedEventArgs(mode)
            RaiseEvent Closed(Me, ce)
            Properties.RaiseClosed(Me, ce)
        End Sub
    End Class

End Namespace
