' Stand-in for DevExpress DevExpress.XtraEditors value editors (not served by any registry):
' DateEdit and TimeEdit host a DateTimePicker, SpinEdit a NumericUpDown, CheckEdit/ToggleSwitch a CheckBox,
' RadioGroup radio buttons, PictureEdit a PictureBox, ProgressBarControl a ProgressBar, TrackBarControl a
' TrackBar, ColorEdit a colour box with a ColorDialog button, PopupContainerEdit a drop-down showing its
' PopupContainerControl. Each keeps EditValue and raises its change events when the value changes.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class DateEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Protected Overrides Function CreateInnerControl() As Control
            Return New DateTimePicker() With {.Format = DateTimePickerFormat.Short}
        End Function

        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(InnerControl, DateTimePicker)
            End Get
        End Property

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        Public Event DateTimeChanged As EventHandler

        Protected Overrides Sub HookInner(inner As Control)
            Dim p = DirectCast(inner, DateTimePicker)
            AddHandler p.ValueChanged, Sub(s, e)
                                           If _updating > 0 Then Return
                                           SetEditValueFromInner(p.Value)
                                           ' A picked date shows in the date format (no longer blank).
                                           UpdateDisplay()
                                       End Sub
            AddHandler p.DropDown, Sub(s, e) RaisePopup()
            AddHandler p.CloseUp, Sub(s, e) RaiseClosed(PopupCloseMode.Normal)
        End Sub

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        ' The .NET format of the shown date: the mask or display format if it is a pattern.
        Protected Overridable Function FormatPattern() As String
            Dim f = Properties.Mask.EditMask
            If String.IsNullOrEmpty(f) OrElse (Properties.Mask.MaskType <> DevExpress.XtraEditors.Mask.MaskType.DateTime AndAlso
                                               Properties.Mask.MaskType <> DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret) Then
                f = Properties.DisplayFormat.FormatString
            End If
            Dim m = Properties.MaskSettings.Get("mask")
            If m IsNot Nothing Then f = m.ToString()
            Select Case f
                Case "", "d" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
                Case "D" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern
                Case "g" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                Case "G", "f", "F" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
                Case "t" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                Case "T" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
            End Select
            Return f
        End Function

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Picker.Format = DateTimePickerFormat.Custom
                Dim v = EditValue
                If TypeOf v Is Date Then
                    Dim d = CDate(v)
                    If d < Picker.MinDate Then d = Picker.MinDate
                    If d > Picker.MaxDate Then d = Picker.MaxDate
                    Picker.CustomFormat = FormatPattern()
                    Picker.Value = d
                Else
                    ' No date: the picker shows nothing.
                    Picker.CustomFormat = " "
                End If
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Sub ApplyProperties()
            UpdateDisplay()
        End Sub

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d Else If CStr(value) = "" Then value = Nothing
                End If
                If value Is DBNull.Value Then value = Nothing
                MyBase.EditValue = value
            End Set
        End Property

        Public Property DateTime As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Property DateTimeOffset As DateTimeOffset
            Get
                Return New DateTimeOffset(DateTime)
            End Get
            Set(value As DateTimeOffset)
                DateTime = value.DateTime
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent DateTimeChanged(Me, EventArgs.Empty)
        End Sub

        Public Overrides Property Text As String
            Get
                If TypeOf EditValue Is Date Then Return GetDisplayText(EditValue)
                Return ""
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class BaseSpinEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemBaseSpinEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemBaseSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemBaseSpinEdit)
            End Get
        End Property

        Protected Overrides Function ShowsOwnButton(b As EditorButton) As Boolean
            Return True
        End Function
    End Class

    ' EditValue and Time are a Date whose time of day is shown with up/down buttons.
    Public Class TimeEdit
        Inherits BaseSpinEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Protected Overrides Function CreateInnerControl() As Control
            Return New DateTimePicker() With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True}
        End Function

        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(InnerControl, DateTimePicker)
            End Get
        End Property

        Protected Overrides Sub HookInner(inner As Control)
            Dim p = DirectCast(inner, DateTimePicker)
            AddHandler p.ValueChanged, Sub(s, e)
                                           If _updating > 0 Then Return
                                           ' The picked time of day on the date the value had (none: the first day, as a TimeSpan gives).
                                           Dim day = If(TypeOf EditValue Is Date, CDate(EditValue).Date, Date.MinValue)
                                           SetEditValueFromInner(day + p.Value.TimeOfDay)
                                           ' A picked time shows in the time format (no longer blank).
                                           UpdateDisplay()
                                       End Sub
        End Sub

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        Private Function FormatPattern() As String
            Dim f = Properties.Mask.EditMask
            If String.IsNullOrEmpty(f) Then f = Properties.EditMask
            Dim m = Properties.MaskSettings.Get("mask")
            If m IsNot Nothing Then f = m.ToString()
            If String.IsNullOrEmpty(f) Then f = Properties.DisplayFormat.FormatString
            Select Case f
                Case "", "T" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
                Case "t" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                Case "g" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                Case "G" : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
            End Select
            Return f
        End Function

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Picker.Format = DateTimePickerFormat.Custom
                If TypeOf EditValue Is Date Then
                    Dim d = CDate(EditValue)
                    If d < Picker.MinDate Then d = Picker.MinDate.Date + d.TimeOfDay
                    If d > Picker.MaxDate Then d = Picker.MaxDate
                    Picker.CustomFormat = FormatPattern()
                    Picker.Value = d
                Else
                    Picker.CustomFormat = " "
                End If
            Finally
                _updating -= 1
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        Public Overrides Sub ApplyProperties()
            UpdateDisplay()
        End Sub

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d Else If CStr(value) = "" Then value = Nothing
                ElseIf TypeOf value Is TimeSpan Then
                    ' A time of day alone: its Ticks are the time's, so callers add them to a date's.
                    value = New Date(CType(value, TimeSpan).Ticks)
                End If
                If value Is DBNull.Value Then value = Nothing
                MyBase.EditValue = value
            End Set
        End Property

        ' Puts the focus into the time box (its up/down buttons take the place of a drop-down).
        Public Sub ShowPopup()
            Picker.Focus()
        End Sub

        ' The edited time of day, on the first day (whatever date the value holds, e.g. a designer's
        ' initial value): its callers add its Ticks to a date's, or read its TimeOfDay.
        Public Property Time As Date
            Get
                If TypeOf EditValue Is Date Then Return Date.MinValue + CDate(EditValue).TimeOfDay
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue).ToString(FormatPattern())
                Return ""
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    ' EditValue and Value are a Decimal, shown in a NumericUpDown within MinValue..MaxValue (none when both are 0).
    Public Class SpinEdit
        Inherits BaseSpinEdit

        Public Sub New()
            _editValue = 0D
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Protected Overrides Function CreateInnerControl() As Control
            Return New NumericUpDown() With {.Minimum = -1000000000000D, .Maximum = 1000000000000D, .DecimalPlaces = 2}
        End Function

        Protected ReadOnly Property Spinner As NumericUpDown
            Get
                Return DirectCast(InnerControl, NumericUpDown)
            End Get
        End Property

        Public Event ValueChanged As EventHandler

        Protected Overrides Sub HookInner(inner As Control)
            Dim n = DirectCast(inner, NumericUpDown)
            AddHandler n.ValueChanged, Sub(s, e)
                                           If _updating = 0 Then SetEditValueFromInner(n.Value)
                                       End Sub
            AddHandler n.TextChanged, Sub(s, e) OnTextChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        Private Function DecimalPlacesOf(format As String) As Integer
            If String.IsNullOrEmpty(format) Then Return -1
            Dim f = format.Trim()
            If f.Length >= 2 AndAlso "nNfFcCpP".Contains(f(0)) AndAlso IsNumeric(f.Substring(1)) Then Return CInt(f.Substring(1))
            Dim dot = f.IndexOf("."c)
            If dot >= 0 Then Return f.Substring(dot + 1).TakeWhile(Function(ch) ch = "0"c OrElse ch = "#"c).Count()
            If f.Length >= 1 AndAlso (f(0) = "0"c OrElse f(0) = "#"c OrElse f = "n" OrElse f = "d" OrElse f = "N" OrElse f = "D") Then Return 0
            Return -1
        End Function

        Public Overrides Sub ApplyProperties()
            _updating += 1
            Try
                Dim p = Properties
                If p.MinValue = 0D AndAlso p.MaxValue = 0D Then
                    Spinner.Minimum = -1000000000000D : Spinner.Maximum = 1000000000000D
                Else
                    Spinner.Minimum = Math.Min(p.MinValue, p.MaxValue) : Spinner.Maximum = Math.Max(p.MinValue, p.MaxValue)
                End If
                Spinner.Increment = p.Increment
                Spinner.ReadOnly = p.ReadOnly
                Dim places = DecimalPlacesOf(p.Mask.EditMask)
                If places < 0 Then places = DecimalPlacesOf(p.DisplayFormat.FormatString)
                If places < 0 Then places = If(p.IsFloatValue, 2, 0)
                If Not p.IsFloatValue Then places = 0
                Spinner.DecimalPlaces = places
            Finally
                _updating -= 1
            End Try
            UpdateDisplay()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Dim v = Value
                If v < Spinner.Minimum Then v = Spinner.Minimum
                If v > Spinner.Maximum Then v = Spinner.Maximum
                Spinner.Value = v
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso Not TypeOf value Is Decimal Then
                    Dim d As Decimal
                    If Decimal.TryParse(Convert.ToString(value, Globalization.CultureInfo.CurrentCulture), d) Then value = d
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse v Is DBNull.Value Then Return 0D
                Try
                    Return Convert.ToDecimal(v)
                Catch ex As Exception
                    Return 0D
                End Try
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Spinner.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    ' EditValue is ValueChecked / ValueUnchecked of Properties (True / False unless set).
    Public Class CheckEdit
        Inherits BaseEdit

        Private _lastState As CheckState = CheckState.Unchecked

        Public Sub New()
            _editValue = Properties.ValueUnchecked
            Dim cb As New CheckBox() With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
            HostControl(cb)
            AddHandler cb.CheckStateChanged, Sub(s, e)
                                                 If _updating = 0 Then SetEditValueFromInner(Properties.ValueByCheckState(cb.CheckState))
                                             End Sub
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Protected ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(InnerControl, CheckBox)
            End Get
        End Property

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Property CheckState As CheckState
            Get
                Return Properties.CheckStateByValue(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = Properties.ValueByCheckState(value)
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Box.ThreeState = Properties.AllowGrayed
                Box.CheckState = CheckState
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            _lastState = CheckState
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim st = CheckState
            If st <> _lastState Then
                _lastState = st
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                Properties.RaiseCheckedChanged(Me, EventArgs.Empty)
                RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
                Properties.RaiseCheckStateChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Overrides Sub ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            UpdateDisplay()
        End Sub

        Protected Overrides Sub ApplyAppearance()
            MyBase.ApplyAppearance()
            Box.TextAlign = Properties.Appearance.TextOptions.GetContentAlignment(ContentAlignment.MiddleLeft)
        End Sub

        ' The caption is the text.
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Public Sub Toggle()
            Checked = Not Checked
        End Sub
    End Class

    Public Class ToggleSwitch
        Inherits CheckEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Public Event Toggled As EventHandler

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent Toggled(Me, EventArgs.Empty)
            Properties.RaiseToggled(Me, EventArgs.Empty)
            ApplyProperties()
        End Sub

        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Properties.ShowText Then Box.Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub
    End Class

    ' Radio buttons of Properties.Items; EditValue is the picked item's Value.
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly _panel As New Panel()
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _lastIndex As Integer = -1

        Public Sub New()
            HostControl(_panel)
            AddHandler Properties.Items.Changed, Sub(s, e) RebuildButtons()
            AddHandler _panel.Resize, Sub(s, e) LayoutButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler

        Private Sub RebuildButtons()
            For Each b In _buttons
                _panel.Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim idx = i
                Dim rb As New RadioButton() With {.Text = Properties.Items(i).Description, .Enabled = Properties.Items(i).Enabled, .AutoSize = False}
                AddHandler rb.CheckedChanged, Sub(s, e)
                                                  If _updating = 0 AndAlso rb.Checked Then SetEditValueFromInner(Properties.Items(idx).Value)
                                              End Sub
                _buttons.Add(rb)
                _panel.Controls.Add(rb)
            Next
            LayoutButtons()
            UpdateDisplay()
        End Sub

        Private Sub LayoutButtons()
            Dim n = _buttons.Count
            If n = 0 Then Return
            Dim cols = If(Properties.Columns > 0, Properties.Columns, n)
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim w = Math.Max(1, _panel.ClientSize.Width \ cols), h = Math.Max(1, _panel.ClientSize.Height \ rows)
            For i = 0 To n - 1
                _buttons(i).SetBounds((i Mod cols) * w, (i \ cols) * h, w, h)
            Next
        End Sub

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Dim sel = SelectedIndex
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = sel)
                Next
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value).Value
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ' EditValue is an Image or the bytes of one; Image gives it as an Image.
    Public Class PictureEdit
        Inherits BaseEdit

        Public Sub New()
            HostControl(New PictureBox() With {.SizeMode = PictureBoxSizeMode.Normal})
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Protected ReadOnly Property Box As PictureBox
            Get
                Return DirectCast(InnerControl, PictureBox)
            End Get
        End Property

        Public Property Image As Image
            Get
                Dim v = EditValue
                If TypeOf v Is Image Then Return DirectCast(v, Image)
                If TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                    Try
                        Return Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                    Catch ex As ArgumentException
                        Return Nothing
                    End Try
                End If
                Return Nothing
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            Box.Image = Image
        End Sub

        Public Overrides Sub ApplyProperties()
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : Box.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : Box.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : Box.SizeMode = PictureBoxSizeMode.Normal
            End Select
        End Sub

        Public Overrides Function GetDisplayText(value As Object) As String
            Return ""
        End Function

        Public Overrides Property Text As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Sub SaveImage()
            If Image Is Nothing Then Return
            Using dlg As New SaveFileDialog() With {.Filter = "PNG|*.png"}
                If dlg.ShowDialog() = DialogResult.OK Then Image.Save(dlg.FileName)
            End Using
        End Sub
    End Class

    Public Class BaseProgressBarControl
        Inherits BaseEdit
    End Class

    ' Position (EditValue) is shown by a ProgressBar between Properties.Minimum and Maximum.
    Public Class ProgressBarControl
        Inherits BaseProgressBarControl

        Public Sub New()
            _editValue = 0
            HostControl(New ProgressBar())
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Protected ReadOnly Property Bar As ProgressBar
            Get
                Return DirectCast(InnerControl, ProgressBar)
            End Get
        End Property

        Public Event PositionChanged As EventHandler

        Public Property Position As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse v Is DBNull.Value Then Return 0
                Return Convert.ToInt32(v)
            End Get
            Set(value As Integer)
                EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
            End Set
        End Property

        Public Sub PerformStep()
            Position += Properties.Step
        End Sub

        Public Sub Increment(value As Integer)
            Position += value
        End Sub

        Protected Overrides Sub UpdateDisplay()
            Dim p = Position
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, p))
        End Sub

        Public Overrides Sub ApplyProperties()
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            Bar.Step = Properties.Step
            UpdateDisplay()
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent PositionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Value (EditValue) is shown by a TrackBar.
    Public Class TrackBarControl
        Inherits BaseEdit

        Public Sub New()
            _editValue = 0
            Dim tb As New TrackBar()
            HostControl(tb)
            AddHandler tb.ValueChanged, Sub(s, e)
                                            If _updating = 0 Then SetEditValueFromInner(tb.Value)
                                        End Sub
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTrackBar()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property

        Protected ReadOnly Property Bar As TrackBar
            Get
                Return DirectCast(InnerControl, TrackBar)
            End Get
        End Property

        Public Event ValueChanged As EventHandler

        Public Property Value As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse v Is DBNull.Value Then Return 0
                Return Convert.ToInt32(v)
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            _updating += 1
            Try
                Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Value))
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Sub ApplyProperties()
            _updating += 1
            Try
                Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
                Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
                Bar.TickFrequency = Math.Max(1, Properties.TickFrequency)
                Bar.SmallChange = Properties.SmallChange
                Bar.LargeChange = Properties.LargeChange
            Finally
                _updating -= 1
            End Try
            UpdateDisplay()
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Color (EditValue) is shown as the box's colour and name; the button opens a ColorDialog.
    Public Class ColorEdit
        Inherits PopupBaseEdit

        Public Sub New()
            _editValue = Color.Empty
            Properties.Buttons.Add(New EditorButton(ButtonPredefines.Combo))
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorEdit)
            End Get
        End Property

        Protected Overrides Function ShowsOwnButton(b As EditorButton) As Boolean
            If (b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown) AndAlso Enumerable.Count(Properties.Buttons, Function(x) x.Kind = b.Kind) > 1 AndAlso Properties.Buttons.IndexOf(b) > 0 Then Return True
            Return Not b.Visible
        End Function

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        Public Property Color As Color
            Get
                Dim v = EditValue
                If TypeOf v Is Color Then Return CType(v, Color)
                If TypeOf v Is Integer Then Return Color.FromArgb(CInt(v))
                Return Color.Empty
            End Get
            Set(value As Color)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            Dim c = Color
            MaskBox.BackColor = If(c.IsEmpty, SystemColors.Window, c)
            MyBase.UpdateDisplay()
        End Sub

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim c = Color
            If c.IsEmpty Then Return ""
            Return c.Name
        End Function

        Protected Overrides Sub OpenDropDown()
            Using dlg As New ColorDialog() With {.Color = Color, .FullOpen = Properties.ShowCustomColors}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then Color = dlg.Color
            End Using
            RaiseClosed(PopupCloseMode.Normal)
        End Sub

    End Class

    Public Class ColorPickEdit
        Inherits ColorEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorPickEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemColorPickEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorPickEdit)
            End Get
        End Property
    End Class

    ' Shows Properties.PopupControl in a drop-down; QueryResultValue gives the value when it closes.
    Public Class PopupContainerEdit
        Inherits PopupBaseEdit

        Private _dropDown As ToolStripDropDown

        Public Sub New()
            Properties.Buttons.Add(New EditorButton(ButtonPredefines.Combo))
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupContainerEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Public Event QueryResultValue As QueryResultValueEventHandler
        Public Event QueryDisplayText As QueryDisplayTextEventHandler

        Protected Overrides Function ShowsOwnButton(b As EditorButton) As Boolean
            If (b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown) AndAlso Properties.Buttons.IndexOf(b) > 0 AndAlso Properties.Buttons(0).Kind = b.Kind Then Return True
            Return Not b.Visible
        End Function

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim e As New QueryDisplayTextEventArgs(value, MyBase.GetDisplayText(value))
            RaiseEvent QueryDisplayText(Me, e)
            Properties.RaiseQueryDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Protected Overrides Sub OpenDropDown()
            Dim pc = Properties.PopupControl
            If pc Is Nothing Then Return
            pc.OwnerEdit = Me
            Dim host As New ToolStripControlHost(pc) With {.AutoSize = False, .Size = pc.Size, .Padding = Padding.Empty, .Margin = Padding.Empty}
            pc.Visible = True
            _dropDown = New ToolStripDropDown() With {.Padding = Padding.Empty}
            _dropDown.Items.Add(host)
            AddHandler _dropDown.Closed, Sub(s, e) PopupClosed()
            _dropDown.Show(Me, New Point(0, Height))
        End Sub

        Private Sub PopupClosed()
            Dim q As New QueryResultValueEventArgs() With {.Value = EditValue}
            RaiseEvent QueryResultValue(Me, q)
            Properties.RaiseQueryResultValue(Me, q)
            EditValue = q.Value
            RefreshEditValue()
            RaiseClosed(PopupCloseMode.Normal)
        End Sub

        Protected Overrides Sub CloseDropDown()
            If _dropDown IsNot Nothing AndAlso _dropDown.Visible Then _dropDown.Close()
        End Sub
    End Class

End Namespace
