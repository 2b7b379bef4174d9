' Stand-in for DevExpress DevExpress.XtraEditors.Controls (not served by any registry):
' editor buttons, item collections of combo boxes, radio groups and checked lists, and the editors' event
' arguments. The collections raise Changed so that the editor that owns them shows the new items.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs
        Public Sub New(graphics As Graphics, appearance As AppearanceObject, bounds As Rectangle, item As Object, index As Integer, state As DrawItemState)
            Me.Graphics = graphics : Me.Appearance = appearance : Me.Bounds = bounds : Me.Item = item : Me.Index = index : Me.State = state
            Me.Cache = New DevExpress.Utils.Drawing.GraphicsCache(graphics)
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Item As Object
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As DrawItemState
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ListBoxDrawItemEventHandler(sender As Object, e As ListBoxDrawItemEventArgs)

    Public Enum FindMode
        [Default] = 0
        Always = 1
        FindClick = 2
    End Enum

    Public Enum FindPanelBehavior
        [Default] = 0
        Filter = 1
        Search = 2
    End Enum

    Public Enum FilterCriteriaDisplayStyle
        [Default] = 0
        Text = 1
        Visual = 2
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum

End Namespace

Namespace DevExpress.Utils

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = -1
        Close = 0
        Right = 1
        Left = 2
        Up = 3
        Down = 4
        Ellipsis = 5
        Combo = 6
        SpinRight = 7
        SpinLeft = 8
        SpinUp = 9
        SpinDown = 10
        OK = 11
        Delete = 12
        Undo = 13
        Redo = 14
        Plus = 15
        Minus = 16
        DropDown = 17
        Search = 18
        Clear = 19
        Separator = 20
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        HideTextEditor = 1
        DisableTextEditor = 2
    End Enum

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
        ShowHeader = 3
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum PopupFilterMode
        [Default] = 0
        StartsWith = 1
        Contains = 2
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
        AutoSearch = 3
    End Enum

    Public Enum ResizeMode
        [Default] = 0
        LiveResize = 1
        FrameResize = 2
    End Enum

    Public Enum ShowDropDown
        Never = 0
        SingleClick = 1
        DoubleClick = 2
    End Enum

    Public Enum PopupCloseMode
        Normal = 0
        Cancel = 1
        Immediate = 2
        ButtonClick = 3
        CloseUpKey = 4
    End Enum

    Public Enum VistaCalendarViewStyle
        [Default] = 0
        MonthView = 1
        YearView = 2
        YearsGroupView = 3
        CenturyView = 4
        All = 5
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.Kind = kind : Me.Caption = caption
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.IsLeft = isLeft : Me.ImageLocation = imageLocation : Me.Image = image : Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance.Assign(appearance)
            Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip : Me.EnableImageTransparency = enableImageTransparency
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageLocation As ImageLocation
        Public Property Image As Image
        Public Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property Shortcut As KeyShortcut
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property EnableImageTransparency As Boolean
        Public Property Index As Integer
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Event Changed As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            Renumber()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Renumber()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Renumber()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            MyBase.SetItem(index, item)
            Renumber()
        End Sub
        Private Sub Renumber()
            For i = 0 To Count - 1
                Me(i).Index = i
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Items of a combo box; BeginUpdate/EndUpdate hold Changed back until the end.
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Private _lock As Integer
        Public Event Changed As EventHandler

        Public Sub BeginUpdate()
            _lock += 1
        End Sub

        Public Sub EndUpdate()
            If _lock > 0 Then _lock -= 1
            If _lock = 0 Then OnChanged()
        End Sub

        Public Sub CancelUpdate()
            If _lock > 0 Then _lock -= 1
        End Sub

        Public Sub AddRange(items As ICollection)
            BeginUpdate()
            For Each i In items
                Add(i)
            Next
            EndUpdate()
        End Sub

        Public Sub AddRange(items As Object())
            AddRange(DirectCast(items, ICollection))
        End Sub

        Protected Sub OnChanged()
            If _lock = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
    End Class

    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value : Me.Description = If(value Is Nothing, "", value.ToString())
        End Sub
        Public Sub New(value As Object, imageIndex As Integer)
            Me.New(value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String, value As Object)
            Me.Description = description : Me.Value = value
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description : Me.Value = value : Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String, imageIndex As Integer)
            Me.Description = description : Me.Value = description : Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ComboBoxItemCollection

        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub

        Public Function GetItem(value As Object) As ImageComboBoxItem
            For Each o In Me
                Dim it = TryCast(o, ImageComboBoxItem)
                If it IsNot Nothing AndAlso Object.Equals(it.Value, value) Then Return it
            Next
            Return Nothing
        End Function

    End Class

    Public Class CheckedListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : CheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.Value = value : Me.Description = description : Me.CheckState = checkState
        End Sub
        Public Sub New(value As Object, checkState As CheckState)
            Me.Value = value : Me.CheckState = checkState
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState = CheckState.Unchecked
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            If Value Is Nothing Then Return ""
            Return Value.ToString()
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)

        Private _lock As Integer
        Public Event Changed As EventHandler

        Public Overloads Sub Add(value As Object)
            If TypeOf value Is CheckedListBoxItem Then
                MyBase.Add(DirectCast(value, CheckedListBoxItem))
            Else
                MyBase.Add(New CheckedListBoxItem(value))
            End If
        End Sub
        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            MyBase.Add(New CheckedListBoxItem(value, isChecked))
        End Sub
        Public Overloads Sub Add(value As Object, description As String)
            MyBase.Add(New CheckedListBoxItem(value, description))
        End Sub
        Public Overloads Sub Add(value As Object, description As String, checkState As CheckState, enabled As Boolean)
            MyBase.Add(New CheckedListBoxItem(value, description, checkState) With {.Enabled = enabled})
        End Sub
        Public Overloads Sub Add(value As Object, checkState As CheckState, enabled As Boolean)
            MyBase.Add(New CheckedListBoxItem(value, checkState) With {.Enabled = enabled})
        End Sub
        Public Sub AddRange(items As CheckedListBoxItem())
            BeginUpdate()
            For Each i In items
                MyBase.Add(i)
            Next
            EndUpdate()
        End Sub
        Public Overloads Function Contains(value As Object) As Boolean
            If TypeOf value Is CheckedListBoxItem Then Return MyBase.Contains(DirectCast(value, CheckedListBoxItem))
            Return Me.Any(Function(i) Object.Equals(i.Value, value))
        End Function
        Public Overloads Function IndexOf(value As Object) As Integer
            If TypeOf value Is CheckedListBoxItem Then Return MyBase.IndexOf(DirectCast(value, CheckedListBoxItem))
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
        Default Public Overloads Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As CheckedListBoxItem)
                MyBase.Item(index) = value
            End Set
        End Property
        Default Public Overloads ReadOnly Property Item(itemValue As Object) As CheckedListBoxItem
            Get
                Dim i = IndexOf(itemValue)
                If i < 0 Then Return Nothing
                Return MyBase.Item(i)
            End Get
        End Property

        Public Sub BeginUpdate()
            _lock += 1
        End Sub
        Public Sub EndUpdate()
            If _lock > 0 Then _lock -= 1
            OnChanged()
        End Sub
        Friend Sub OnChanged()
            If _lock = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As CheckedListBoxItem)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object)
            Me.New(value, description, enabled)
            Me.Tag = tag
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Public Event Changed As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Columns shown in a lookup's drop-down.
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(cols As LookUpColumnInfo())
            For Each c In cols
                Add(c)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, displayText As String)
            Me.Value = value : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)

    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Sub New(closeMode As PopupCloseMode)
            Me.CloseMode = closeMode
        End Sub
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class

    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, accept As Boolean)
            Me.Value = value : Me.AcceptValue = accept
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean = True
        Public Property CloseMode As PopupCloseMode
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)

    Public Class QueryResultValueEventArgs
        Inherits EventArgs
        Public Property Value As Object
    End Class

    Public Delegate Sub QueryResultValueEventHandler(sender As Object, e As QueryResultValueEventArgs)

    Public Class QueryDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(editValue As Object, displayText As String)
            Me.EditValue = editValue : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property EditValue As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub QueryDisplayTextEventHandler(sender As Object, e As QueryDisplayTextEventArgs)

    Public Class ProcessNewValueEventArgs
        Inherits EventArgs
        Public Sub New(displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub
        Public Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)


    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

    Public Class SpinEventArgs
        Inherits EventArgs
        Public Sub New(isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub
        Public Property IsSpinUp As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SpinEventHandler(sender As Object, e As SpinEventArgs)

End Namespace
