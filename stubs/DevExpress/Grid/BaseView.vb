' Stand-in for DevExpress XtraGrid base views (namespace DevExpress.XtraGrid.Views.Base; not served by
' any registry): BaseView and ColumnView hold the bound rows of a GridControl's data source (row
' handle = index into the view's current rows, after its filter and sort), the focused and selected
' rows, and read and write cell values; the unbound-column and display-text events are raised when a
' value or text is asked for. A layout restored from a stream or file puts back the columns' places;
' appearance and options keep their values.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Friend m_grid As GridControl
        Private m_updateCount As Integer

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ViewCaption As String = ""

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event LostFocus As EventHandler
        Public Event GotFocus As EventHandler

        Public Property GridControl As GridControl
            Get
                Return m_grid
            End Get
            Set(value As GridControl)
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
                SetGridControl(value)
            End Set
        End Property

        Friend Overridable Sub SetGridControl(grid As GridControl)
            m_grid = grid
        End Sub

        ''' The data source's list that the view shows.
        Public Overridable ReadOnly Property DataSource As Object
            Get
                Return Nothing
            End Get
        End Property

        Public Overridable ReadOnly Property RowCount As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overridable Function GetRow(rowHandle As Integer) As Object
            Return Nothing
        End Function

        Public Overridable Sub PopulateColumns()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub LayoutChanged()
        End Sub

        Public Sub Invalidate()
            If m_grid IsNot Nothing Then m_grid.Invalidate(True)
        End Sub

        Public ReadOnly Property IsVisible As Boolean
            Get
                Return m_grid IsNot Nothing AndAlso m_grid.MainView Is Me AndAlso m_grid.Visible
            End Get
        End Property

        Public Sub Focus()
            If m_grid IsNot Nothing Then m_grid.Grid.Focus()
        End Sub

        Public Overridable Sub BeginUpdate()
            m_updateCount += 1
        End Sub

        Public Overridable Sub EndUpdate()
            If m_updateCount > 0 Then m_updateCount -= 1
            If m_updateCount = 0 Then OnUpdateEnded()
        End Sub

        Protected Friend ReadOnly Property IsUpdating As Boolean
            Get
                Return m_updateCount > 0
            End Get
        End Property

        Protected Overridable Sub OnUpdateEnded()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property IsLoadingPanelVisible As Boolean

        Public Sub ShowLoadingPanel()
            IsLoadingPanelVisible = True
        End Sub

        Public Sub HideLoadingPanel()
            IsLoadingPanelVisible = False
        End Sub

        ' ---- layout: saved as a small XML of the columns; restoring from a stream or file puts back
        ' the columns' places and widths ----
        Protected Overridable Sub WriteLayout(stream As Stream)
            Dim doc As New Xml.XmlDocument()
            doc.AppendChild(doc.CreateElement("XtraSerializer"))
            doc.Save(stream)
        End Sub

        Protected Overridable Sub ReadLayout(stream As Stream)
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String)
            Using fs As New FileStream(xmlFile, FileMode.Create, FileAccess.Write)
                WriteLayout(fs)
            End Using
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String, options As DevExpress.Utils.OptionsLayoutBase)
            SaveLayoutToXml(xmlFile)
        End Sub

        Public Sub SaveLayoutToStream(stream As Stream)
            WriteLayout(stream)
        End Sub

        Public Sub SaveLayoutToStream(stream As Stream, options As DevExpress.Utils.OptionsLayoutBase)
            WriteLayout(stream)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Using fs As New FileStream(xmlFile, FileMode.Open, FileAccess.Read)
                ReadLayout(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String, options As DevExpress.Utils.OptionsLayoutBase)
            RestoreLayoutFromXml(xmlFile)
        End Sub

        Public Sub RestoreLayoutFromStream(stream As Stream)
            ReadLayout(stream)
        End Sub

        Public Sub RestoreLayoutFromStream(stream As Stream, options As DevExpress.Utils.OptionsLayoutBase)
            ReadLayout(stream)
        End Sub

        Public Sub SaveLayoutToRegistry(path As String)
        End Sub

        Public Sub RestoreLayoutFromRegistry(path As String)
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Friend Sub RaiseLostFocus(e As EventArgs)
            RaiseEvent LostFocus(Me, e)
        End Sub
    End Class

    ''' A view with columns over the rows of a data source.
    Public MustInherit Class ColumnView
        Inherits BaseView

        Private ReadOnly m_columns As GridColumnCollection
        Friend ReadOnly VisibleOrder As New List(Of GridColumn)
        Private m_source As Object
        Private m_baseList As IList
        Private m_rows As IList
        Private m_props As PropertyDescriptorCollection
        Private m_focused As Integer = GridControl.InvalidRowHandle
        Private m_focusedColumn As GridColumn
        Private ReadOnly m_selected As New List(Of Integer)
        Private m_filter As String = ""
        Private m_filterEnabled As Boolean = True
        Private m_sortLock As Integer
        Private m_topRow As Integer

        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event SelectionChanged As DevExpress.Data.SelectionChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event BeforeLeaveRow As RowAllowEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event StartSorting As EventHandler
        Public Event EndSorting As EventHandler
        Public Event TopRowChanged As EventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler

        Public Sub New()
            m_columns = CreateColumnCollection()
            SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

        Protected Overridable Function CreateColumnCollection() As GridColumnCollection
            Return New GridColumnCollection(Me)
        End Function

        Protected Friend Overridable Function CreateColumn() As GridColumn
            Return New GridColumn()
        End Function

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return m_columns
            End Get
        End Property

        Public ReadOnly Property VisibleColumns As GridColumnReadOnlyCollection
            Get
                Return New GridColumnReadOnlyCollection(VisibleOrder.ToList())
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection

        Public ReadOnly Property SortedColumns As GridColumnReadOnlyCollection
            Get
                Dim l = m_columns.Where(Function(c) c.SortOrder <> DevExpress.Data.ColumnSortOrder.None).
                    OrderBy(Function(c) If(c.SortIndex < 0, Integer.MaxValue, c.SortIndex)).ToList()
                Return New GridColumnReadOnlyCollection(l)
            End Get
        End Property

        Public ReadOnly Property FormatRules As New GridFormatRuleCollection()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsLayout As New OptionsLayoutGrid()
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind()
        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsClipboard As New GridOptionsClipboard()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property ActiveFilter As New ViewFilter(Me)
        Public Property ActiveEditor As DevExpress.XtraEditors.BaseEdit

        ' ---- data binding ----

        Public Overrides ReadOnly Property DataSource As Object
            Get
                Return m_baseList
            End Get
        End Property

        Friend Overrides Sub SetGridControl(grid As GridControl)
            MyBase.SetGridControl(grid)
            If grid IsNot Nothing AndAlso grid.MainView Is Me Then ShowRows()
        End Sub

        Private Shared Function ResolveList(source As Object, member As String) As IList
            If source Is Nothing Then Return Nothing
            Dim ds = TryCast(source, DataSet)
            If ds IsNot Nothing Then
                If member <> "" AndAlso ds.Tables.Contains(member) Then Return ds.Tables(member).DefaultView
                If member = "" Then Return If(ds.Tables.Count > 0, ds.Tables(0).DefaultView, Nothing)
            End If
            Dim l = ListBindingHelper.GetList(source, member)
            If TypeOf l Is IList Then Return DirectCast(l, IList)
            If TypeOf l Is IEnumerable Then
                Dim a As New ArrayList()
                For Each o In DirectCast(l, IEnumerable)
                    a.Add(o)
                Next
                Return a
            End If
            Return Nothing
        End Function

        ''' Takes the rows of the data source (called by the grid control).
        Friend Sub BindToSource(source As Object, member As String)
            Dim same = source IsNot Nothing AndAlso source Is m_source
            m_source = source
            m_baseList = ResolveList(source, member)
            m_props = If(m_baseList Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(m_baseList))
            If m_columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns AndAlso m_props IsNot Nothing Then PopulateColumns()
            Dim prev = m_focused
            m_selected.Clear()
            ApplyRows()
            Dim n = RowCount
            Dim target As Integer
            If n = 0 Then
                target = GridControl.InvalidRowHandle
            ElseIf same AndAlso prev >= 0 Then
                target = Math.Min(prev, n - 1)
            Else
                target = 0
            End If
            m_focused = target
            If OptionsSelection.MultiSelect AndAlso target >= 0 AndAlso OptionsSelection.MultiSelectMode <> GridMultiSelectMode.CheckBoxRowSelect Then m_selected.Add(target)
            PushStateToGrid()
            If prev <> target Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, target))
        End Sub

        ''' Builds the view's current rows from the data source's list, its filter and its sort.
        Private Sub ApplyRows()
            Dim dv = TryCast(m_baseList, DataView)
            Dim filter = If(m_filterEnabled, m_filter, "")
            Dim sort = SortString()
            m_rows = m_baseList
            If dv IsNot Nothing AndAlso (filter <> "" OrElse sort <> "") Then
                Dim rf = dv.RowFilter
                If filter <> "" Then rf = If(rf <> "", "(" & rf & ") AND (" & filter & ")", filter)
                Try
                    m_rows = New DataView(dv.Table, rf, If(sort <> "", sort, dv.Sort), dv.RowStateFilter)
                Catch ex As Exception
                    Try
                        m_rows = New DataView(dv.Table, dv.RowFilter, If(sort <> "", sort, dv.Sort), dv.RowStateFilter)
                    Catch ex2 As Exception
                        m_rows = m_baseList
                    End Try
                End Try
            End If
            ShowRows()
        End Sub

        Private Function SortString() As String
            If m_props Is Nothing Then Return ""
            Dim parts As New List(Of String)
            For Each c In SortedColumns
                If c.UnboundType = DevExpress.Data.UnboundColumnType.Bound AndAlso m_props.Find(c.FieldName, True) IsNot Nothing Then
                    parts.Add("[" & c.FieldName & "]" & If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", " ASC"))
                End If
            Next
            Return String.Join(", ", parts)
        End Function

        Private Function IsShown() As Boolean
            Return m_grid IsNot Nothing AndAlso m_grid.MainView Is Me
        End Function

        ''' Shows the current rows and the shown columns in the grid control's DataGridView.
        Private Sub ShowRows()
            If Not IsShown() Then Return
            Dim g = m_grid.Grid
            If g.DataSource IsNot m_rows Then
                g.DataSource = Nothing
                g.Columns.Clear()
                g.DataSource = m_rows
            End If
            SyncGridColumns()
        End Sub

        ''' Rebuilds the DataGridView's columns if column changes wait for it.
        Friend Sub FlushColumnSync()
            If m_syncPending Then
                m_syncPending = False
                SyncGridColumns()
            End If
        End Sub

        Friend Sub SyncGridColumns()
            If Not IsShown() OrElse IsUpdating Then Return
            m_syncPending = False
            Dim g = m_grid.Grid
            Dim editable = OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            g.Columns.Clear()
            For Each c In VisibleOrder
                Dim ft = If(GetFieldType(c.FieldName), c.ColumnType)
                Dim dc As DataGridViewColumn
                If TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit OrElse ft Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(ft) Then
                    dc = New DataGridViewImageColumn() With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                    dc.DefaultCellStyle.NullValue = Nothing
                ElseIf TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit OrElse ft Is GetType(Boolean) Then
                    dc = New DataGridViewCheckBoxColumn()
                Else
                    dc = New DataGridViewTextBoxColumn()
                End If
                dc.Tag = c
                dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                dc.HeaderText = c.GetCaption()
                dc.Width = Math.Max(20, c.Width)
                Dim bound = c.UnboundType = DevExpress.Data.UnboundColumnType.Bound AndAlso m_props IsNot Nothing AndAlso m_props.Find(c.FieldName, True) IsNot Nothing
                ' a header click sorts through the column's SortOrder (see OnHeaderClick)
                dc.SortMode = DataGridViewColumnSortMode.Programmatic
                If bound Then dc.DataPropertyName = c.FieldName
                If c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending Then
                    dc.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                ElseIf c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending Then
                    dc.HeaderCell.SortGlyphDirection = SortOrder.Descending
                End If
                dc.ReadOnly = Not (editable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly AndAlso (bound OrElse c.UnboundType <> DevExpress.Data.UnboundColumnType.Bound))
                g.Columns.Add(dc)
            Next
            g.ReadOnly = Not editable
            g.MultiSelect = OptionsSelection.MultiSelect
            g.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            ApplyViewStyle(g)
            PushStateToGrid()
        End Sub

        Friend Overridable Sub ApplyViewStyle(g As DataGridView)
        End Sub

        ''' Puts the view's focused row and selection into the DataGridView.
        Friend Sub PushStateToGrid()
            If Not IsShown() Then Return
            Dim g = m_grid.Grid
            If g.Rows.Count <> RowCount OrElse g.Columns.Count = 0 Then Return
            Try
                If m_focused >= 0 AndAlso m_focused < g.Rows.Count Then
                    Dim ci = If(g.CurrentCell IsNot Nothing, g.CurrentCell.ColumnIndex, 0)
                    If ci < 0 OrElse ci >= g.Columns.Count Then ci = 0
                    If g.CurrentCell Is Nothing OrElse g.CurrentCell.RowIndex <> m_focused Then g.CurrentCell = g.Rows(m_focused).Cells(ci)
                Else
                    ' no focused row: no current cell, so that a click on any row focuses it
                    g.CurrentCell = Nothing
                End If
                g.ClearSelection()
                For Each h In GetSelectedRows()
                    If h >= 0 AndAlso h < g.Rows.Count Then g.Rows(h).Selected = True
                Next
            Catch ex As Exception
            End Try
        End Sub

        Public Overloads Overrides Sub PopulateColumns()
            m_columns.Clear()
            If m_props Is Nothing Then Return
            Dim table As DataTable = Nothing
            Dim dv = TryCast(m_baseList, DataView)
            If dv IsNot Nothing Then table = dv.Table
            For Each p As PropertyDescriptor In m_props
                If Not p.PropertyType.IsArray AndAlso GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim c = CreateColumn()
                c.FieldName = p.Name
                c.Name = "col" & p.Name
                If table IsNot Nothing AndAlso table.Columns.Contains(p.Name) Then c.Caption = table.Columns(p.Name).Caption Else c.Caption = p.DisplayName
                c.Visible = True
                m_columns.Add(c)
            Next
        End Sub

        Public Overloads Sub PopulateColumns(dataSource As Object)
            m_baseList = ResolveList(dataSource, "")
            m_props = If(m_baseList Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(m_baseList))
            PopulateColumns()
            ApplyRows()
        End Sub

        Public Overrides Sub RefreshData()
            If m_grid IsNot Nothing Then m_grid.RefreshDataSource()
        End Sub

        Private m_syncPending As Boolean

        ''' Column changes come in runs (caption, visibility, order ...): the DataGridView's columns
        ''' are rebuilt once, when the run is over.
        Friend Sub OnColumnsChanged()
            If Not IsShown() OrElse m_syncPending Then Return
            m_syncPending = True
            If Not m_grid.IsHandleCreated Then Return
            m_grid.BeginInvoke(New MethodInvoker(Sub()
                                                     m_syncPending = False
                                                     SyncGridColumns()
                                                 End Sub))
        End Sub

        Protected Overrides Sub OnUpdateEnded()
            ApplyRows()
        End Sub

        Friend Function GetFieldType(fieldName As String) As Type
            If m_props Is Nothing Then Return Nothing
            Dim p = m_props.Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.PropertyType)
        End Function

        ' ---- sorting and filtering ----

        Friend Function NextSortIndex(col As GridColumn) As Integer
            Dim m = -1
            For Each c In m_columns
                If c IsNot col Then m = Math.Max(m, c.SortIndex)
            Next
            Return m + 1
        End Function

        Friend Sub OnSortChanged()
            If m_sortLock > 0 Then Return
            RaiseEvent StartSorting(Me, EventArgs.Empty)
            ' the focused and selected rows stay the same rows, at their new places
            Dim focusedRow = RowKey(GetRow(m_focused))
            Dim selectedRows = m_selected.Select(Function(h) RowKey(GetRow(h))).ToList()
            ApplyRows()
            Dim nf = FindHandle(focusedRow)
            If nf >= 0 Then m_focused = nf
            m_selected.Clear()
            For Each r In selectedRows
                Dim h = FindHandle(r)
                If h >= 0 Then m_selected.Add(h)
            Next
            PushStateToGrid()
            RaiseEvent EndSorting(Me, EventArgs.Empty)
        End Sub

        Private Shared Function RowKey(row As Object) As Object
            Dim drv = TryCast(row, DataRowView)
            Return If(drv IsNot Nothing, drv.Row, row)
        End Function

        Private Function FindHandle(key As Object) As Integer
            If key Is Nothing OrElse m_rows Is Nothing Then Return -1
            For h = 0 To m_rows.Count - 1
                If RowKey(m_rows(h)) Is key Then Return h
            Next
            Return -1
        End Function

        Public Sub BeginSort()
            m_sortLock += 1
        End Sub

        Public Sub EndSort()
            If m_sortLock > 0 Then m_sortLock -= 1
            If m_sortLock = 0 Then OnSortChanged()
        End Sub

        Public Sub ClearSorting()
            BeginSort()
            Try
                For Each c In m_columns
                    c.SortOrder = DevExpress.Data.ColumnSortOrder.None
                Next
            Finally
                EndSort()
            End Try
        End Sub

        Public Sub ClearGrouping()
            For Each c In m_columns
                c.GroupIndex = -1
            Next
        End Sub

        ''' The filter in criteria text ("[field] = 'x' Or [field] is null"), applied to the rows.
        Public Property ActiveFilterString As String
            Get
                Return m_filter
            End Get
            Set(value As String)
                m_filter = If(value, "")
                ApplyRows()
                ResetFocusAfterFilter()
                RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ActiveFilterEnabled As Boolean
            Get
                Return m_filterEnabled
            End Get
            Set(value As Boolean)
                m_filterEnabled = value
                ApplyRows()
                ResetFocusAfterFilter()
            End Set
        End Property

        Public Property ActiveFilterCriteria As Object
            Get
                If m_filter = "" Then Return Nothing
                Return m_filter
            End Get
            Set(value As Object)
                ActiveFilterString = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Private Sub ResetFocusAfterFilter()
            m_selected.Clear()
            Dim prev = m_focused
            m_focused = If(RowCount > 0, Math.Max(0, Math.Min(m_focused, RowCount - 1)), GridControl.InvalidRowHandle)
            PushStateToGrid()
            If prev <> m_focused Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, m_focused))
        End Sub

        Public Property FindFilterText As String = ""

        Public Sub ApplyFindFilter(text As String)
            FindFilterText = If(text, "")
        End Sub

        Public Sub ClearFindFilter()
            FindFilterText = ""
        End Sub

        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub

        ' ---- rows ----

        Public Overrides ReadOnly Property RowCount As Integer
            Get
                Return If(m_rows Is Nothing, 0, m_rows.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        Public Overrides Function GetRow(rowHandle As Integer) As Object
            If m_rows Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= m_rows.Count Then Return Nothing
            Return m_rows(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            Return If(drv Is Nothing, Nothing, drv.Row)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(m_focused)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(m_focused)
        End Function

        ''' Index of the row in the data source's list.
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return -1
            If m_rows Is m_baseList Then Return rowHandle
            Dim drv = TryCast(row, DataRowView)
            Dim bdv = TryCast(m_baseList, DataView)
            If drv IsNot Nothing AndAlso bdv IsNot Nothing AndAlso bdv.Sort = "" AndAlso bdv.RowFilter = "" AndAlso bdv.RowStateFilter = DataViewRowState.CurrentRows AndAlso drv.Row.RowState <> DataRowState.Deleted Then
                If bdv.Count = bdv.Table.Rows.Count Then Return bdv.Table.Rows.IndexOf(drv.Row)
            End If
            For i = 0 To m_baseList.Count - 1
                Dim o = m_baseList(i)
                If o Is row Then Return i
                If drv IsNot Nothing AndAlso TypeOf o Is DataRowView AndAlso DirectCast(o, DataRowView).Row Is drv.Row Then Return i
            Next
            Return -1
        End Function

        ''' Row handle of the row at the given index of the data source's list.
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            If m_baseList Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= m_baseList.Count Then Return GridControl.InvalidRowHandle
            If m_rows Is m_baseList Then Return dataSourceIndex
            Dim o = m_baseList(dataSourceIndex)
            Dim drv = TryCast(o, DataRowView)
            For h = 0 To m_rows.Count - 1
                Dim r = m_rows(h)
                If r Is o Then Return h
                If drv IsNot Nothing AndAlso TypeOf r Is DataRowView AndAlso DirectCast(r, DataRowView).Row Is drv.Row Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        Private Function FindProp(fieldName As String) As PropertyDescriptor
            If m_props Is Nothing OrElse fieldName Is Nothing Then Return Nothing
            Return m_props.Find(fieldName, True)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim col = m_columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then Return GetRowCellValue(rowHandle, col)
            Dim row = GetRow(rowHandle)
            Dim p = FindProp(fieldName)
            If row Is Nothing OrElse p Is Nothing Then Return Nothing
            Return p.GetValue(row)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            Dim p = FindProp(column.FieldName)
            If column.UnboundType <> DevExpress.Data.UnboundColumnType.Bound OrElse p Is Nothing Then
                If column.UnboundType = DevExpress.Data.UnboundColumnType.Bound Then Return Nothing
                Dim e As New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), row, Nothing, True)
                RaiseEvent CustomUnboundColumnData(Me, e)
                Return e.Value
            End If
            Return p.GetValue(row)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(m_focused, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(m_focused, column)
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            Return GetRowCellValue(GetRowHandle(listSourceRowIndex), fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim col = m_columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then Return GetRowCellDisplayText(rowHandle, col)
            Dim v = GetRowCellValue(rowHandle, fieldName)
            Return If(v Is Nothing OrElse v Is DBNull.Value, "", v.ToString())
        End Function

        ''' The cell's value formatted by the column's DisplayFormat, then by CustomColumnDisplayText.
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim v = GetRowCellValue(rowHandle, column)
            Dim text = FormatValue(v, column)
            Dim e As New CustomColumnDisplayTextEventArgs(column, v, text, GetDataSourceRowIndex(rowHandle), rowHandle)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Public Function GetFocusedDisplayText() As String
            Return GetRowCellDisplayText(m_focused, m_focusedColumn)
        End Function

        Private Shared Function FormatValue(v As Object, column As GridColumn) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            Dim fs = column.DisplayFormat.FormatString
            If Not String.IsNullOrEmpty(fs) AndAlso TypeOf v Is IFormattable Then
                Try
                    If fs.Contains("{0") Then Return String.Format(fs, v)
                    Return DirectCast(v, IFormattable).ToString(fs, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return v.ToString()
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim col = m_columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then
                SetRowCellValue(rowHandle, col, value)
            Else
                SetFieldValue(rowHandle, fieldName, value)
            End If
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            If column.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                Dim e As New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), row, value, False)
                RaiseEvent CustomUnboundColumnData(Me, e)
            ElseIf Not SetFieldValue(rowHandle, column.FieldName, value) Then
                Return
            End If
            RaiseCellValueChanged(rowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(m_focused, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(m_focused, column, value)
        End Sub

        Private Function SetFieldValue(rowHandle As Integer, fieldName As String, value As Object) As Boolean
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return False
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                If Not drv.Row.Table.Columns.Contains(fieldName) Then Return False
                drv.Row(fieldName) = If(value, DBNull.Value)
                Return True
            End If
            Dim p = FindProp(fieldName)
            If p Is Nothing OrElse p.IsReadOnly Then Return False
            p.SetValue(row, value)
            Return True
        End Function

        Public Sub DeleteRow(rowHandle As Integer)
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                drv.Delete()
            ElseIf Not m_rows.IsReadOnly AndAlso Not m_rows.IsFixedSize Then
                m_rows.RemoveAt(rowHandle)
            End If
            m_selected.Clear()
            If m_focused >= RowCount Then m_focused = If(RowCount > 0, RowCount - 1, GridControl.InvalidRowHandle)
            PushStateToGrid()
        End Sub

        Public Sub DeleteSelectedRows()
            Dim hs = GetSelectedRows().OrderByDescending(Function(h) h).ToList()
            For Each h In hs
                DeleteRow(h)
            Next
        End Sub

        Public Sub UpdateCurrentRow()
            Dim drv = TryCast(GetRow(m_focused), DataRowView)
            If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
            If drv IsNot Nothing Then RaiseEvent RowUpdated(Me, New RowObjectEventArgs(m_focused, drv))
        End Sub

        Public Sub SetFocusedRowModified()
        End Sub

        Public Sub CloseEditor()
            If IsShown() Then m_grid.Grid.EndEdit()
        End Sub

        Public Sub ShowEditor()
            If IsShown() Then m_grid.Grid.BeginEdit(True)
        End Sub

        Public Sub HideEditor()
            If IsShown() Then m_grid.Grid.CancelEdit()
        End Sub

        Public Function PostEditor() As Boolean
            If IsShown() Then m_grid.Grid.EndEdit()
            Return True
        End Function

        ''' Row handle of the first row whose field holds the value, from the given row on.
        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            Return LocateByValue(0, m_columns.ColumnByFieldName(fieldName), value, fieldName)
        End Function

        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            Return LocateByValue(startRowHandle, column, value, If(column Is Nothing, "", column.FieldName))
        End Function

        Private Function LocateByValue(start As Integer, column As GridColumn, value As Object, fieldName As String) As Integer
            For h = Math.Max(0, start) To RowCount - 1
                Dim v = If(column IsNot Nothing, GetRowCellValue(h, column), GetRowCellValue(h, fieldName))
                If Object.Equals(v, value) OrElse (v IsNot Nothing AndAlso value IsNot Nothing AndAlso v.ToString() = value.ToString()) Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        ' ---- focus and selection ----

        Public Property FocusedRowHandle As Integer
            Get
                Return m_focused
            End Get
            Set(value As Integer)
                SetFocusedRow(value, True)
            End Set
        End Property

        ''' Moves the focus; done by code (push = True), the selection follows the focused row.
        Private Sub SetFocusedRow(value As Integer, push As Boolean)
            Dim n = RowCount
            If n = 0 Then
                value = GridControl.InvalidRowHandle
            ElseIf value <> GridControl.InvalidRowHandle Then
                value = Math.Max(0, Math.Min(value, n - 1))
            End If
            If value = m_focused Then Return
            Dim args As New RowAllowEventArgs(m_focused, True)
            RaiseEvent BeforeLeaveRow(Me, args)
            If Not args.Allow Then
                If push Then
                    PushStateToGrid()
                ElseIf IsShown() AndAlso m_grid.IsHandleCreated Then
                    ' the user's move is undone once the DataGridView has finished it
                    m_grid.BeginInvoke(New MethodInvoker(AddressOf PushStateToGrid))
                End If
                Return
            End If
            Dim prev = m_focused
            m_focused = value
            Dim selChanged = False
            If push AndAlso OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode <> GridMultiSelectMode.CheckBoxRowSelect Then
                m_selected.Clear()
                If value >= 0 Then m_selected.Add(value)
                selChanged = True
            End If
            If push Then PushStateToGrid()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, value))
            If selChanged Then RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, value))
        End Sub

        Public Sub FocusInvalidRow()
            SetFocusedRow(GridControl.InvalidRowHandle, True)
        End Sub

        Public Sub MoveNext()
            FocusedRowHandle = m_focused + 1
        End Sub

        Public Sub MovePrev()
            FocusedRowHandle = Math.Max(0, m_focused - 1)
        End Sub

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If m_focusedColumn Is Nothing AndAlso VisibleOrder.Count > 0 Then Return VisibleOrder(0)
                Return m_focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is m_focusedColumn Then Return
                Dim prev = m_focusedColumn
                m_focusedColumn = value
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
            End Set
        End Property

        Public Function GetNearestCanFocusedColumn(column As GridColumn) As GridColumn
            If column IsNot Nothing AndAlso VisibleOrder.Contains(column) Then Return column
            Return If(VisibleOrder.Count > 0, VisibleOrder(0), Nothing)
        End Function

        ''' Called when the user moves the DataGridView's current cell.
        Friend Sub OnGridFocusChanged(rowIndex As Integer, column As GridColumn, selectedRows As List(Of Integer))
            SetFocusedRow(rowIndex, False)
            If column IsNot Nothing Then FocusedColumn = column
            OnGridSelectionChanged(selectedRows)
        End Sub

        ''' Called when the user changes the DataGridView's selection.
        Friend Sub OnGridSelectionChanged(rowHandles As List(Of Integer))
            If Not OptionsSelection.MultiSelect Then Return
            If rowHandles.SequenceEqual(m_selected) Then Return
            Dim added = rowHandles.Except(m_selected).ToList()
            Dim removed = m_selected.Except(rowHandles).ToList()
            m_selected.Clear()
            m_selected.AddRange(rowHandles)
            ' One row more or less is an Add or Remove of that row, as a click with Ctrl gives.
            If added.Count = 1 AndAlso removed.Count = 0 Then
                RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Add, added(0)))
            ElseIf removed.Count = 1 AndAlso added.Count = 0 Then
                RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Remove, removed(0)))
            Else
                RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, m_focused))
            End If
        End Sub

        ''' The selected rows' handles; the focused row when the view selects one row only.
        Public Function GetSelectedRows() As Integer()
            If Not OptionsSelection.MultiSelect Then
                If m_focused >= 0 AndAlso m_focused < RowCount Then Return {m_focused}
                Return New Integer() {}
            End If
            Return m_selected.Where(Function(h) h >= 0 AndAlso h < RowCount).ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            If Not OptionsSelection.MultiSelect Then
                FocusedRowHandle = rowHandle
                Return
            End If
            If m_selected.Contains(rowHandle) Then Return
            m_selected.Add(rowHandle)
            PushStateToGrid()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Add, rowHandle))
        End Sub

        Public Sub SelectRange(startRowHandle As Integer, endRowHandle As Integer)
            For h = Math.Min(startRowHandle, endRowHandle) To Math.Max(startRowHandle, endRowHandle)
                SelectRow(h)
            Next
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If Not m_selected.Remove(rowHandle) Then Return
            PushStateToGrid()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Remove, rowHandle))
        End Sub

        Public Sub ClearSelection()
            If m_selected.Count = 0 Then Return
            m_selected.Clear()
            PushStateToGrid()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle))
        End Sub

        Public Sub SelectAll()
            If Not OptionsSelection.MultiSelect Then Return
            m_selected.Clear()
            For h = 0 To RowCount - 1
                m_selected.Add(h)
            Next
            PushStateToGrid()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle))
        End Sub

        Public Sub SelectCell(rowHandle As Integer, column As GridColumn)
            SelectRow(rowHandle)
        End Sub

        Public Property TopRowIndex As Integer
            Get
                If IsShown() AndAlso m_grid.Grid.FirstDisplayedScrollingRowIndex >= 0 Then Return m_grid.Grid.FirstDisplayedScrollingRowIndex
                Return m_topRow
            End Get
            Set(value As Integer)
                m_topRow = Math.Max(0, value)
                If IsShown() AndAlso m_topRow < m_grid.Grid.Rows.Count Then
                    Try
                        m_grid.Grid.FirstDisplayedScrollingRowIndex = m_topRow
                    Catch ex As Exception
                    End Try
                End If
                RaiseEvent TopRowChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' ---- events handed on from the DataGridView ----

        Friend Sub RaiseCellValueChanged(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Friend Sub RaiseCellValueChanging(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Friend Sub RaiseShowingEditor(e As CancelEventArgs)
            RaiseEvent ShowingEditor(Me, e)
            If Not e.Cancel Then RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseTopRowChanged()
            RaiseEvent TopRowChanged(Me, EventArgs.Empty)
        End Sub

        Friend Overridable Sub RaiseRowClick(rowHandle As Integer, column As GridColumn, button As MouseButtons, clicks As Integer, location As Point)
        End Sub

        Friend Overridable Sub ShowContextMenu(location As Point)
        End Sub

        ''' A left click on a column header sorts by that column (again: the other way round).
        Friend Sub OnHeaderClick(column As GridColumn)
            If column Is Nothing OrElse Not OptionsCustomization.AllowSort OrElse column.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False Then Return
            Dim order = If(column.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            BeginSort()
            Try
                For Each c In m_columns
                    If c IsNot column Then c.SortOrder = DevExpress.Data.ColumnSortOrder.None
                Next
                column.SortOrder = order
            Finally
                EndSort()
            End Try
        End Sub

        Friend Overridable Sub ApplyCellStyle(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle)
        End Sub

        Protected Overrides Sub WriteLayout(stream As Stream)
            Dim doc As New Xml.XmlDocument()
            Dim root = doc.CreateElement("XtraSerializer")
            doc.AppendChild(root)
            For Each c In m_columns
                Dim el = doc.CreateElement("Column")
                el.SetAttribute("FieldName", c.FieldName)
                el.SetAttribute("Caption", c.Caption)
                el.SetAttribute("VisibleIndex", c.VisibleIndex.ToString())
                el.SetAttribute("Width", c.Width.ToString())
                root.AppendChild(el)
            Next
            doc.Save(stream)
        End Sub

        ''' Reads what WriteLayout writes: each named column takes its VisibleIndex (-1 hides it) and
        ''' Width; columns the layout does not name keep theirs.
        Protected Overrides Sub ReadLayout(stream As Stream)
            Dim doc As New Xml.XmlDocument()
            doc.Load(stream)
            For Each el In doc.SelectNodes("/XtraSerializer/Column").Cast(Of Xml.XmlElement)().OrderBy(Function(x) CInt(x.GetAttribute("VisibleIndex")))
                Dim c = m_columns.ColumnByFieldName(el.GetAttribute("FieldName"))
                If c Is Nothing Then Continue For
                c.VisibleIndex = CInt(el.GetAttribute("VisibleIndex"))
                If el.HasAttribute("Width") Then c.Width = CInt(el.GetAttribute("Width"))
            Next
        End Sub
    End Class

    ''' The view's filter.
    Public Class ViewFilter
        Private ReadOnly m_view As ColumnView

        Friend Sub New(view As ColumnView)
            m_view = view
        End Sub

        Public ReadOnly Property Expression As String
            Get
                Return m_view.ActiveFilterString
            End Get
        End Property

        Public ReadOnly Property Criteria As Object
            Get
                Return m_view.ActiveFilterCriteria
            End Get
        End Property

        Public Sub Clear()
            m_view.ActiveFilterString = ""
        End Sub

        Public Overrides Function ToString() As String
            Return Expression
        End Function
    End Class

    Public Class ColumnViewOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property Behavior As DevExpress.XtraEditors.FindPanelBehavior
        Public Property SearchInPreview As Boolean
        Public Property ShowCloseButton As Boolean = True
        Public Property FindNullPrompt As String = ""
        Public Property FindDelay As Integer = 1000
        Public Property HighlightFindResults As Boolean = True
        Public Property ShowFindButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
    End Class

    Public Class ColumnViewOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
    End Class

    ' ---- event arguments and handlers ----

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, row As Object, value As Object, isGetAction As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Row = row
            Me.Value = value
            Me.IsGetData = isGetAction
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn, value As Object, displayText As String, listSourceRowIndex As Integer, rowHandle As Integer)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property IsForGroupRow As Boolean
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class RowObjectEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)

    Public Class RowAllowEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, allow As Boolean)
            Me.RowHandle = rowHandle
            Me.Allow = allow
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public Property Allow As Boolean
    End Class
    Public Delegate Sub RowAllowEventHandler(sender As Object, e As RowAllowEventArgs)

    ''' Arguments of a custom draw event: kept for code that draws; the stand-in raises none.
    Public Class CustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(cache As DevExpress.Utils.Drawing.GraphicsCache, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject)
            Me.Cache = cache
            Me.Bounds = bounds
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property Handled As Boolean

        Public ReadOnly Property Graphics As Graphics
            Get
                Return If(Cache Is Nothing, Nothing, Cache.Graphics)
            End Get
        End Property
    End Class

    Public Class CustomDrawObjectEventArgs
        Inherits CustomDrawEventArgs

        Public Sub New(cache As DevExpress.Utils.Drawing.GraphicsCache, info As Object, appearance As DevExpress.Utils.AppearanceObject)
            MyBase.New(cache, Rectangle.Empty, appearance)
            Me.Info = info
        End Sub

        Public ReadOnly Property Info As Object
    End Class

    Public Class RowObjectCustomDrawEventArgs
        Inherits CustomDrawObjectEventArgs

        Public Sub New(cache As DevExpress.Utils.Drawing.GraphicsCache, rowHandle As Integer, info As Object, appearance As DevExpress.Utils.AppearanceObject)
            MyBase.New(cache, info, appearance)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class
    Public Delegate Sub RowObjectCustomDrawEventHandler(sender As Object, e As RowObjectCustomDrawEventArgs)

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomDrawEventArgs

        Public Sub New(cache As DevExpress.Utils.Drawing.GraphicsCache, rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject)
            MyBase.New(cache, bounds, appearance)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
    End Class
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)

End Namespace
