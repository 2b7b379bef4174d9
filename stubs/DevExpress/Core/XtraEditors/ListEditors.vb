' Stand-in for DevExpress DevExpress.XtraEditors list editors (not served by any registry):
' ComboBoxEdit (and FontEdit) host a ComboBox that shows Properties.Items;
' CheckedComboBoxEdit shows its checked items and drops down a CheckedListBox; LookUpEdit, SearchLookUpEdit
' and GridLookUpEdit host a ComboBox that lists the DataSource rows by DisplayMember and keep the
' ValueMember of the picked row as EditValue.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private _lastIndex As Integer = -1

        Public Sub New()
            AddHandler Properties.Items.Changed, Sub(s, e) SyncItems()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overrides Function CreateInnerControl() As Control
            Return New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
        End Function

        Protected ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(InnerControl, ComboBox)
            End Get
        End Property

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Event DrawItem As ListBoxDrawItemEventHandler

        Protected Overrides Sub HookInner(inner As Control)
            MyBase.HookInner(inner)
            Dim cb = DirectCast(inner, ComboBox)
            AddHandler cb.SelectedIndexChanged, AddressOf InnerSelectedIndexChanged
            AddHandler cb.DrawItem, AddressOf InnerDrawItem
            AddHandler cb.DropDown, Sub(s, e) RaisePopup()
            AddHandler cb.DropDownClosed, Sub(s, e) RaiseClosed(PopupCloseMode.Normal)
            AddHandler cb.KeyPress, AddressOf InnerKeyPress
        End Sub

        Private Sub InnerKeyPress(sender As Object, e As KeyPressEventArgs)
            If Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard Then e.Handled = True
        End Sub

        Private Sub InnerSelectedIndexChanged(sender As Object, e As EventArgs)
            If _updating > 0 Then Return
            Dim i = Combo.SelectedIndex
            If i >= 0 AndAlso i < Properties.Items.Count Then SetEditValueFromInner(ItemValue(Properties.Items(i)))
        End Sub

        ' The value an item stands for (an image combo item's Value, else the item).
        Protected Overridable Function ItemValue(item As Object) As Object
            Return item
        End Function

        Protected Overridable Function IndexOfValue(value As Object) As Integer
            If value Is Nothing Then Return -1
            Return Properties.Items.IndexOf(value)
        End Function

        Protected Overrides Sub OnInnerTextTyped(text As String)
            Dim i = Combo.SelectedIndex
            If i >= 0 AndAlso i < Properties.Items.Count AndAlso Properties.Items(i) IsNot Nothing AndAlso Properties.Items(i).ToString() = text Then Return
            SetEditValueFromInner(text)
        End Sub

        Private Sub InnerDrawItem(sender As Object, e As DrawItemEventArgs)
            If e.Index < 0 Then Return
            Dim item = Combo.Items(e.Index)
            Dim args As New ListBoxDrawItemEventArgs(e.Graphics, New AppearanceObject() With {.Font = e.Font, .ForeColor = e.ForeColor, .BackColor = e.BackColor},
                                                     e.Bounds, item, e.Index, e.State)
            RaiseEvent DrawItem(Me, args)
            Properties.RaiseDrawItem(Me, args)
            If args.Handled Then Return
            e.DrawBackground()
            Using br As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Combo.GetItemText(item), e.Font, br, e.Bounds)
            End Using
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If DrawItemEvent IsNot Nothing Then Combo.DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        ' Puts Properties.Items into the hosted ComboBox.
        Private Sub SyncItems()
            _updating += 1
            Try
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each it In Properties.Items
                    Combo.Items.Add(If(it, ""))
                Next
                Combo.EndUpdate()
            Finally
                _updating -= 1
            End Try
            UpdateDisplay()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If Combo.Items.Count <> Properties.Items.Count Then
                SyncItems()
                Return
            End If
            _updating += 1
            Try
                Dim i = IndexOfValue(EditValue)
                If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
                If i < 0 Then Combo.Text = GetDisplayText(EditValue)
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            If Properties.DropDownItemHeight > 0 Then Combo.ItemHeight = Properties.DropDownItemHeight
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = ItemValue(Properties.Items(value))
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                If i >= 0 Then Return Properties.Items(i)
                Return EditValue
            End Get
            Set(value As Object)
                Dim i = Properties.Items.IndexOf(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    EditValue = value
                End If
            End Set
        End Property

        Protected Overrides Sub OpenDropDown()
            Combo.DroppedDown = True
        End Sub

        Protected Overrides Sub CloseDropDown()
            Combo.DroppedDown = False
        End Sub

        Public Overrides ReadOnly Property IsPopupOpen As Boolean
            Get
                Return Combo.DroppedDown
            End Get
        End Property
    End Class

    ' Lists the installed font names; EditValue is the picked name.
    Public Class FontEdit
        Inherits ComboBoxEdit

        Public Sub New()
            Properties.Items.BeginUpdate()
            For Each f In FontFamily.Families
                Properties.Items.Add(f.Name)
            Next
            Properties.Items.EndUpdate()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemFontEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemFontEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemFontEdit)
            End Get
        End Property
    End Class

    ' EditValue is the checked items' values joined by SeparatorChar; the text shows the same.
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit

        Private _dropDown As ToolStripDropDown
        Private _list As CheckedListBox
        Private _lastValue As String = ""

        Public Sub New()
            AddHandler Properties.Items.Changed, Sub(s, e) ItemsChanged()
            Properties.Buttons.Add(New EditorButton(ButtonPredefines.Combo))
            AddHandler ButtonClick, Sub(s, e) If e.Button.Kind = ButtonPredefines.Combo Then ShowPopup()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property

        Protected Overrides Function ShowsOwnButton(b As EditorButton) As Boolean
            ' One drop-down button is enough.
            If b.Kind = ButtonPredefines.Combo AndAlso Properties.Buttons.IndexOf(b) <> Properties.Buttons.ToList().FindIndex(Function(x) x.Kind = ButtonPredefines.Combo) Then Return True
            Return Not b.Visible
        End Function

        Private Function JoinChecked(useDescription As Boolean) As String
            Dim sep = Properties.SeparatorChar & " "
            Return String.Join(sep, Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).
                Select(Function(i) If(useDescription, i.ToString(), Convert.ToString(i.Value))))
        End Function

        Public Overrides Property EditValue As Object
            Get
                If Properties.Items.Count = 0 Then Return MyBase.EditValue
                Return JoinChecked(False)
            End Get
            Set(value As Object)
                If Properties.Items.Count > 0 Then
                    Dim parts = Convert.ToString(value).Split(Properties.SeparatorChar).Select(Function(p) p.Trim()).ToList()
                    For Each it In Properties.Items
                        it.CheckState = If(parts.Contains(Convert.ToString(it.Value)), CheckState.Checked, CheckState.Unchecked)
                    Next
                End If
                MyBase.EditValue = value
                CheckedChangedByCode()
            End Set
        End Property

        Public Overrides Function GetDisplayText(value As Object) As String
            If Properties.Items.Count = 0 Then Return MyBase.GetDisplayText(value)
            Return JoinChecked(True)
        End Function

        ' Items added after EditValue was set take their check states from it.
        Private ReadOnly _known As New HashSet(Of CheckedListBoxItem)

        Private Sub ItemsChanged()
            Dim kept = Convert.ToString(MyBase.EditValue)
            Dim parts = kept.Split(Properties.SeparatorChar).Select(Function(p) p.Trim()).ToList()
            For Each it In Properties.Items
                If _known.Add(it) AndAlso kept <> "" AndAlso parts.Contains(Convert.ToString(it.Value)) Then it.CheckState = CheckState.Checked
            Next
            _known.IntersectWith(Properties.Items)
            UpdateDisplay()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            MyBase.UpdateDisplay()
            _lastValue = Convert.ToString(EditValue)
        End Sub

        ' After the check states changed in code or in the drop-down: show them, raise EditValueChanged once.
        Private Sub CheckedChangedByCode()
            UpdateDisplay()
        End Sub

        Public Overrides Sub RefreshEditValue()
            Dim v = Convert.ToString(EditValue)
            UpdateDisplay()
            If v <> _lastValue Then OnEditValueChanged()
        End Sub

        Public Sub CheckAll()
            For Each it In Properties.Items
                it.CheckState = CheckState.Checked
            Next
            ListChecked()
        End Sub

        Private Sub ListChecked()
            Dim before = _lastValue
            _editValue = JoinChecked(False)
            UpdateDisplay()
            If Convert.ToString(EditValue) <> before Then OnEditValueChanged()
        End Sub

        Protected Overrides Sub OpenDropDown()
            _list = New CheckedListBox() With {.CheckOnClick = True, .Width = Math.Max(Width, 150), .BorderStyle = System.Windows.Forms.BorderStyle.None}
            For Each it In Properties.Items
                _list.Items.Add(it.ToString(), it.CheckState = CheckState.Checked)
            Next
            _list.Height = Math.Min(Properties.Items.Count, Math.Max(1, Properties.DropDownRows)) * _list.ItemHeight + 6
            AddHandler _list.ItemCheck, Sub(s, e)
                                            Properties.Items(e.Index).CheckState = e.NewValue
                                            Properties.RaiseItemCheck(Me, New ItemCheckEventArgs(e.Index, e.NewValue))
                                            BeginInvoke(New MethodInvoker(AddressOf ListChecked))
                                        End Sub
            _dropDown = New ToolStripDropDown() With {.Padding = Padding.Empty}
            _dropDown.Items.Add(New ToolStripControlHost(_list) With {.Padding = Padding.Empty, .AutoSize = False, .Size = _list.Size})
            AddHandler _dropDown.Closed, Sub(s, e) RaiseClosed(PopupCloseMode.Normal)
            _dropDown.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub CloseDropDown()
            If _dropDown IsNot Nothing Then _dropDown.Close()
        End Sub
    End Class

    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Protected _rows As IList = New List(Of Object)()

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Protected Overrides Function CreateInnerControl() As Control
            Return New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .IntegralHeight = False}
        End Function

        Protected ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(InnerControl, ComboBox)
            End Get
        End Property

        Protected Overrides ReadOnly Property HasOwnDropDown As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub HookInner(inner As Control)
            MyBase.HookInner(inner)
            Dim cb = DirectCast(inner, ComboBox)
            AddHandler cb.SelectedIndexChanged, AddressOf InnerSelectedIndexChanged
            AddHandler cb.DropDown, Sub(s, e)
                                        LoadRows()
                                        RaisePopup()
                                    End Sub
            AddHandler cb.DropDownClosed, Sub(s, e) RaiseClosed(PopupCloseMode.Normal)
        End Sub

        Protected Overrides Sub OnInnerTextTyped(text As String)
        End Sub

        Private Sub InnerSelectedIndexChanged(sender As Object, e As EventArgs)
            If _updating > 0 Then Return
            Dim i = Combo.SelectedIndex
            If i >= 0 AndAlso i < _rows.Count Then SetEditValueFromInner(RepositoryItemLookUpEditBase.GetFieldValue(_rows(i), Properties.ValueMember))
        End Sub

        ' Lists the data source's rows by their display member.
        Protected Sub LoadRows()
            _rows = Properties.GetRows()
            _updating += 1
            Try
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each r In _rows
                    Combo.Items.Add(Properties.DisplayFormat.GetDisplayText(RepositoryItemLookUpEditBase.GetFieldValue(r, Properties.DisplayMember)))
                Next
                Combo.EndUpdate()
                Combo.SelectedIndex = SelectedRowIndex()
            Finally
                _updating -= 1
            End Try
        End Sub

        Private Function SelectedRowIndex() As Integer
            If EditValue Is Nothing OrElse EditValue Is DBNull.Value Then Return -1
            Return Properties.GetIndexByKeyValue(EditValue)
        End Function

        Public Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            LoadRows()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If _rows.Count <> Combo.Items.Count Then
                LoadRows()
                Return
            End If
            _updating += 1
            Try
                Combo.SelectedIndex = If(SelectedRowIndex() < _rows.Count, SelectedRowIndex(), -1)
            Finally
                _updating -= 1
            End Try
        End Sub

        Public Overrides Property Text As String
            Get
                Return GetDisplayText(EditValue)
            End Get
            Set(value As String)
                EditValue = Properties.GetKeyValueByDisplayText(value)
            End Set
        End Property

        ' The data source row of the current value (a DataRowView for tables), or Nothing.
        Public Function GetSelectedDataRow() As Object
            If EditValue Is Nothing OrElse EditValue Is DBNull.Value Then Return Nothing
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function

        Public Function GetColumnValue(fieldName As String) As Object
            Return RepositoryItemLookUpEditBase.GetFieldValue(GetSelectedDataRow(), fieldName)
        End Function

        Protected Overrides Sub OpenDropDown()
            Combo.DroppedDown = True
        End Sub

        Protected Overrides Sub CloseDropDown()
            Combo.DroppedDown = False
        End Sub

        Public Event ProcessNewValue As ProcessNewValueEventHandler
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Public Class GridLookUpEditBase
        Inherits LookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEditBase)
            End Get
        End Property
    End Class

    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property

        ' The text of the lookup; setting it picks the row whose display text it is.
        Public Shadows Property SelectedText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

End Namespace
