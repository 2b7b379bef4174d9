' Stand-in for DevExpress DevExpress.XtraEditors.Repository (not served by any registry):
' the RepositoryItem* classes hold an editor's settings (the editor's Properties, or a grid column's editor).
' Settings that change what an editor does (read-only, max length, items, caption, ranges, data source) are
' handed to the editor that owns the item; appearance settings are kept and do nothing.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
        DateTimeOffset = 8
        TimeSpan = 9
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As Globalization.CultureInfo
    End Class

    ' Mask settings set by name; kept in a dictionary.
    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function
        Public Sub Configure(Of T)(Optional settings As Action(Of T) = Nothing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _owner As BaseEdit

        Public Sub New()
        End Sub

        ' The editor whose Properties this item is (Nothing for a grid's repository item).
        Public ReadOnly Property OwnerEdit As BaseEdit
            Get
                Return _owner
            End Get
        End Property

        Public Sub SetOwnerEdit(edit As BaseEdit)
            _owner = edit
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property AccessibleName As String
        Public Property NullText As String = ""
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode = EditValueChangedFiringMode.Default
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property UseReadOnlyAppearance As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "BaseEdit"
            End Get
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Public Event FormatEditValue As ConvertEditValueEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler

        ' Raisers: called by the editor that owns the item (or a grid's in-place editor).
        Public Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Public Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Public Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Public Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Public Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Public Sub RaiseMouseDown(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub

        ' The text shown for a value: the display format, then CustomDisplayText handlers.
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return GetDisplayText(DisplayFormat, editValue)
        End Function

        Public Overridable Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim text As String = If(format, DisplayFormat).GetDisplayText(editValue)
            Dim e As New CustomDisplayTextEventArgs(editValue, text)
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function

        ' Tells the owning editor to show changed settings.
        Protected Sub OnPropertiesChanged()
            If _owner IsNot Nothing Then _owner.ApplyProperties()
        End Sub

        ' Makes an editor of this item's kind with a copy of its settings.

        ' The designer brackets an editor's settings with its Properties' BeginInit/EndInit: the editor
        ' is initializing then.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            If _owner IsNot Nothing Then _owner.BeginInit()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
            If _owner IsNot Nothing Then _owner.EndInit()
        End Sub

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            OnPropertiesChanged()
        End Sub

        Public Sub CancelUpdate()
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As RepositoryItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _passwordChar As Char = ChrW(0)
        Private _useSystemPasswordChar As Boolean
        Private _charCasing As CharacterCasing = CharacterCasing.Normal

        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties()
        Public ReadOnly Property MaskSettings As New DevExpress.XtraEditors.Mask.MaskSettings()
        Public Property EditMask As String
            Get
                Return Mask.EditMask
            End Get
            Set(value As String)
                Mask.EditMask = value
            End Set
        End Property
        Public Property UseMaskAsDisplayFormat As Boolean
            Get
                Return Mask.UseMaskAsDisplayFormat
            End Get
            Set(value As Boolean)
                Mask.UseMaskAsDisplayFormat = value
            End Set
        End Property
        Public Property BeepOnError As Boolean
        Public Property HideSelection As Boolean = True
        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoComplete As Boolean = True

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _charCasing
            End Get
            Set(value As CharacterCasing)
                _charCasing = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Event Spin As SpinEventHandler

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property

    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard

        Public Sub New()
            AddHandler Buttons.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection()

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ButtonEdit"
            End Get
        End Property

    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property PopupSizeable As Boolean = True
        Public Property PopupFormSize As Size
        Public Property PopupFormWidth As Integer
        Public Property PopupResizeMode As ResizeMode
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property ImmediatePopup As Boolean
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler

        Public Sub RaisePopup(sender As Object, e As EventArgs)
            RaiseEvent Popup(sender, e)
        End Sub
        Public Sub RaiseQueryPopUp(sender As Object, e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub
        Public Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
        Public Sub RaiseClosed(sender As Object, e As ClosedEventArgs)
            RaiseEvent Closed(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemPopupBaseAutoSearchEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupFilterMode As PopupFilterMode
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBaseAutoSearchEdit

        Public Sub New()
            AddHandler _items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Protected _items As ComboBoxItemCollection = CreateItemCollection()

        Protected Overridable Function CreateItemCollection() As ComboBoxItemCollection
            Return New ComboBoxItemCollection()
        End Function

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property Sorted As Boolean
        Public Property HighlightedItemStyle As Integer
        Public Property HotTrackItems As Boolean = True
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject()

        Public Event DrawItem As ListBoxDrawItemEventHandler
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub RaiseDrawItem(sender As Object, e As ListBoxDrawItemEventArgs)
            RaiseEvent DrawItem(sender, e)
        End Sub
        Public Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
        Public Sub RaiseSelectedValueChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedValueChanged(sender, e)
        End Sub

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ComboBoxEdit"
            End Get
        End Property

    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox

        Protected Overrides Function CreateItemCollection() As ComboBoxItemCollection
            Return New ImageComboBoxItemCollection()
        End Function

        Public Shadows ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                Return DirectCast(_items, ImageComboBoxItemCollection)
            End Get
        End Property

        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim it = Items.GetItem(editValue)
            If it IsNot Nothing Then Return it.Description
            Return MyBase.GetDisplayText(format, editValue)
        End Function

    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase

        Public Sub New()
            AddHandler Items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New CheckedListBoxItemCollection()
        Public Property SeparatorChar As Char = ","c
        Public Property IncrementalSearch As Boolean
        Public Property DropDownRows As Integer = 7
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""

        Public Event ItemCheck As ItemCheckEventHandler
        Public Event DrawItem As ListBoxDrawItemEventHandler

        Public Sub RaiseItemCheck(sender As Object, e As ItemCheckEventArgs)
            RaiseEvent ItemCheck(sender, e)
        End Sub

    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ShowFooter As Boolean
        Public Property ShowHeader As Boolean = True
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode

        Public Event ProcessNewValue As ProcessNewValueEventHandler

        ' The rows of the data source (DataRowView for a DataTable or DataView, else the list's items).
        Public Function GetRows() As IList
            Dim ds = _dataSource
            If TypeOf ds Is DataSet Then
                Dim dset = DirectCast(ds, DataSet)
                If dset.Tables.Count = 0 Then Return New List(Of Object)()
                ds = dset.Tables(0)
            End If
            If TypeOf ds Is DataTable Then Return DirectCast(ds, DataTable).DefaultView
            If TypeOf ds Is IListSource Then Return DirectCast(ds, IListSource).GetList()
            If TypeOf ds Is IList Then Return DirectCast(ds, IList)
            If TypeOf ds Is IEnumerable Then Return DirectCast(ds, IEnumerable).Cast(Of Object)().ToList()
            Return New List(Of Object)()
        End Function

        ' The value of a field (column or property) of a row.
        Public Shared Function GetFieldValue(row As Object, field As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(field) Then Return row
            If TypeOf row Is DataRowView Then
                Dim drv = DirectCast(row, DataRowView)
                If drv.Row.Table.Columns.Contains(field) Then Return drv(field)
                Return Nothing
            End If
            If TypeOf row Is DataRow Then
                Dim dr = DirectCast(row, DataRow)
                If dr.Table.Columns.Contains(field) Then Return dr(field)
                Return Nothing
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(row)
        End Function

        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse a Is DBNull.Value Then Return b Is Nothing OrElse b Is DBNull.Value
            If b Is Nothing OrElse b Is DBNull.Value Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Convert.ToString(b, Globalization.CultureInfo.InvariantCulture))
        End Function

        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If SameValue(GetFieldValue(rows(i), ValueMember), keyValue) Then Return i
            Next
            Return -1
        End Function

        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i = GetIndexByKeyValue(keyValue)
            If i < 0 Then Return Nothing
            Return GetRows()(i)
        End Function

        Public Function GetDataSourceRowByDisplayValue(displayValue As Object) As Object
            For Each r In GetRows()
                If SameValue(GetFieldValue(r, DisplayMember), displayValue) Then Return r
            Next
            Return Nothing
        End Function

        Public Function GetDisplayValueByKeyValue(keyValue As Object) As Object
            Dim r = GetDataSourceRowByKeyValue(keyValue)
            If r Is Nothing Then Return Nothing
            Return GetFieldValue(r, DisplayMember)
        End Function

        Public Function GetKeyValueByDisplayValue(displayValue As Object) As Object
            Dim r = GetDataSourceRowByDisplayValue(displayValue)
            If r Is Nothing Then Return Nothing
            Return GetFieldValue(r, ValueMember)
        End Function

        Public Function GetKeyValueByDisplayText(displayText As String) As Object
            Return GetKeyValueByDisplayValue(displayText)
        End Function

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            If _dataSource IsNot Nothing AndAlso editValue IsNot Nothing AndAlso editValue IsNot DBNull.Value Then
                Dim d = GetDisplayValueByKeyValue(editValue)
                If d IsNot Nothing Then Return MyBase.GetDisplayText(format, d)
            End If
            Return MyBase.GetDisplayText(format, editValue)
        End Function

    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property DropDownRows As Integer = 7
        Public Property ShowLines As Boolean = True
        Public Property KeyMember As String = ""
        Public Property PopupFilterMode As PopupFilterMode
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject()

        Public Sub PopulateColumns()
            Columns.Clear()
            Dim rows = GetRows()
            If TypeOf rows Is DataView Then
                For Each c As DataColumn In DirectCast(rows, DataView).Table.Columns
                    Columns.Add(New LookUpColumnInfo(c.ColumnName))
                Next
            End If
        End Sub

    End Class

    ' The drop-down of these lookups is a grid view; it is kept as given (an XtraGrid view object).
    Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase
        Public Property View As Object
        Public Property PopupView As Object
            Get
                Return View
            End Get
            Set(value As Object)
                View = value
            End Set
        End Property
        Public Property PopupFilterMode As PopupFilterMode
        Public Property KeyMember As String = ""
        Public Property ShowClearButton As Boolean = True
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
        Public Property ShowFindPanel As Boolean = True
    End Class

    Public Enum CalendarView
        [Default] = 0
        Classic = 1
        Vista = 2
        TouchUI = 3
        Fluent = 4
    End Enum

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime : DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime : EditFormat.FormatString = "d"
        End Sub

        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MaxValue
        Public Property NullDate As Object
        Public Property ShowToday As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property CalendarView As CalendarView
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaCalendarViewStyle As VistaCalendarViewStyle
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()

    End Class

    Public Class RepositoryItemBaseSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Enum TimeEditStyle
        SpinButtons = 0
        TouchUI = 1
    End Enum

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemBaseSpinEdit

        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime : DisplayFormat.FormatString = "T"
            EditFormat.FormatType = FormatType.DateTime : EditFormat.FormatString = "T"
        End Sub

        Public Property TimeEditStyle As TimeEditStyle
        Public Property ShowToday As Boolean
        Public Property NullDate As Object

    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemBaseSpinEdit

        Private _min As Decimal
        Private _max As Decimal

        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True

    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer

    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Near
        Public Property ImageOptions As New DevExpress.Utils.ImageOptions()

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
        Public Sub RaiseCheckStateChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub

        ' Maps an edit value to a check state.
        Public Function CheckStateByValue(value As Object) As CheckState
            If value Is Nothing OrElse value Is DBNull.Value Then Return If(AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
            If Object.Equals(value, ValueChecked) Then Return CheckState.Checked
            If Object.Equals(value, ValueUnchecked) Then Return CheckState.Unchecked
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            Dim s = value.ToString()
            If s = "1" OrElse String.Equals(s, "true", StringComparison.OrdinalIgnoreCase) Then Return CheckState.Checked
            If AllowGrayed AndAlso Object.Equals(value, ValueGrayed) Then Return CheckState.Indeterminate
            Return CheckState.Unchecked
        End Function

        Public Function ValueByCheckState(state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Indeterminate : Return ValueGrayed
                Case Else : Return ValueUnchecked
            End Select
        End Function

    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
        Public Property ShowText As Boolean = True

        Public Event Toggled As EventHandler
        Public Sub RaiseToggled(sender As Object, e As EventArgs)
            RaiseEvent Toggled(sender, e)
        End Sub

    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            AddHandler Items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New RadioGroupItemCollection()
        Public Property Columns As Integer
        Public Property GlyphAlignment As HorzAlignment

        Public Event SelectedIndexChanged As EventHandler
        Public Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            If i >= 0 Then Return Items(i).Description
            Return MyBase.GetDisplayText(format, editValue)
        End Function

    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility

    End Class

    Public Enum ProgressViewStyle
        [Default] = 0
        Solid = 1
        Broken = 2
    End Enum

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property ProgressViewStyle As ProgressViewStyle
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar

        Private _min As Integer
        Private _max As Integer = 100

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True

    End Class

    Public Enum SmallChangeUseMode
        ArrowKeys = 0
        ArrowKeysAndMouse = 1
    End Enum

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Private _min As Integer
        Private _max As Integer = 10

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property TickFrequency As Integer = 1
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property SmallChangeUseMode As SmallChangeUseMode
        Public Property ShowLabels As Boolean
        Public Property Orientation As Orientation = Orientation.Horizontal
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public ReadOnly Property LabelAppearance As New AppearanceObject()

    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase
        Public Property ShowSystemColors As Boolean = True
        Public Property ShowCustomColors As Boolean = True

    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemColorEdit
        Public Property AutomaticColor As Color = Color.Black

    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As PopupContainerControl
        Public Event QueryResultValue As QueryResultValueEventHandler
        Public Event QueryDisplayText As QueryDisplayTextEventHandler

        Public Sub RaiseQueryResultValue(sender As Object, e As QueryResultValueEventArgs)
            RaiseEvent QueryResultValue(sender, e)
        End Sub
        Public Sub RaiseQueryDisplayText(sender As Object, e As QueryDisplayTextEventArgs)
            RaiseEvent QueryDisplayText(sender, e)
        End Sub

    End Class

    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItemPopupBase
        Public Property Gallery As New Object()
    End Class

End Namespace
