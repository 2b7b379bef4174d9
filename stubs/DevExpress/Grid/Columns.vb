' Stand-in for DevExpress XtraGrid columns (namespace DevExpress.XtraGrid.Columns; not served by any
' registry): GridColumn keeps its field name, caption, visibility and order, sort and display format;
' the view uses them to read and show the bound rows. Appearance and options keep their values.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class GridColumn
        Inherits Component

        Private m_fieldName As String = ""
        Private m_caption As String = ""
        Private m_visible As Boolean
        Private m_visibleIndex As Integer = -1
        Private m_sortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Private m_sortIndex As Integer = -1
        Private m_width As Integer = 75
        Friend m_view As ColumnView

        Public Sub New()
        End Sub

        Public Property Name As String = ""

        Public Property FieldName As String
            Get
                Return m_fieldName
            End Get
            Set(value As String)
                m_fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Function GetCaption() As String
            If m_caption <> "" Then Return m_caption
            Return m_fieldName
        End Function

        Public Function GetTextCaption() As String
            Return GetCaption()
        End Function

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function

        Public Property Visible As Boolean
            Get
                If m_view IsNot Nothing Then Return m_view.VisibleOrder.Contains(Me)
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                If m_view IsNot Nothing Then
                    Dim isIn = m_view.VisibleOrder.Contains(Me)
                    If value AndAlso Not isIn Then
                        m_view.VisibleOrder.Add(Me)
                    ElseIf Not value AndAlso isIn Then
                        m_view.VisibleOrder.Remove(Me)
                    End If
                    Changed()
                ElseIf Not value Then
                    m_visibleIndex = -1
                End If
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                If m_view IsNot Nothing Then Return m_view.VisibleOrder.IndexOf(Me)
                Return If(m_visible, m_visibleIndex, -1)
            End Get
            Set(value As Integer)
                m_visibleIndex = value
                m_visible = value >= 0
                If m_view IsNot Nothing Then
                    m_view.VisibleOrder.Remove(Me)
                    If value >= 0 Then m_view.VisibleOrder.Insert(Math.Min(value, m_view.VisibleOrder.Count), Me)
                    Changed()
                End If
            End Set
        End Property

        ''' Called when the column joins a view: takes its place among the visible columns.
        Friend Sub Attach(view As ColumnView)
            m_view = view
            If m_visible AndAlso Not view.VisibleOrder.Contains(Me) Then
                If m_visibleIndex >= 0 Then
                    view.VisibleOrder.Insert(Math.Min(m_visibleIndex, view.VisibleOrder.Count), Me)
                Else
                    view.VisibleOrder.Add(Me)
                End If
            End If
        End Sub

        Friend Sub Detach()
            If m_view IsNot Nothing Then
                m_visibleIndex = m_view.VisibleOrder.IndexOf(Me)
                m_visible = m_visibleIndex >= 0
                m_view.VisibleOrder.Remove(Me)
            End If
            m_view = Nothing
        End Sub

        Public ReadOnly Property View As ColumnView
            Get
                Return m_view
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If m_view Is Nothing Then Return -1
                Return m_view.Columns.IndexOf(Me)
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return m_width
            End Get
            Set(value As Integer)
                m_width = value
                Changed()
            End Set
        End Property

        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property Fixed As FixedStyle
        Public Property GroupIndex As Integer = -1
        Public Property SortMode As ColumnSortMode
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property UnboundExpression As String = ""

        Private m_unboundType As DevExpress.Data.UnboundColumnType
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
            Get
                Return m_unboundType
            End Get
            Set(value As DevExpress.Data.UnboundColumnType)
                m_unboundType = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject()
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection()

        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
            Get
                Return m_sortOrder
            End Get
            Set(value As DevExpress.Data.ColumnSortOrder)
                m_sortOrder = value
                If value = DevExpress.Data.ColumnSortOrder.None Then
                    m_sortIndex = -1
                ElseIf m_sortIndex < 0 AndAlso m_view IsNot Nothing Then
                    m_sortIndex = m_view.NextSortIndex(Me)
                End If
                SortChanged()
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                Return m_sortIndex
            End Get
            Set(value As Integer)
                m_sortIndex = value
                If value < 0 Then
                    m_sortOrder = DevExpress.Data.ColumnSortOrder.None
                ElseIf m_sortOrder = DevExpress.Data.ColumnSortOrder.None Then
                    m_sortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                End If
                SortChanged()
            End Set
        End Property

        ''' The type of the bound field's values (Object when unknown).
        Public ReadOnly Property ColumnType As Type
            Get
                If m_view IsNot Nothing Then
                    Dim t = m_view.GetFieldType(m_fieldName)
                    If t IsNot Nothing Then Return t
                End If
                Select Case m_unboundType
                    Case DevExpress.Data.UnboundColumnType.Integer : Return GetType(Integer)
                    Case DevExpress.Data.UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case DevExpress.Data.UnboundColumnType.DateTime : Return GetType(DateTime)
                    Case DevExpress.Data.UnboundColumnType.String : Return GetType(String)
                    Case DevExpress.Data.UnboundColumnType.Boolean : Return GetType(Boolean)
                End Select
                Return GetType(Object)
            End Get
        End Property

        ''' Width that fits the caption and the shown rows' texts.
        Public Function GetBestWidth() As Integer
            Dim w = m_width
            Try
                Dim f = System.Windows.Forms.Control.DefaultFont
                w = System.Windows.Forms.TextRenderer.MeasureText(GetCaption(), f).Width + 20
                If m_view IsNot Nothing Then
                    Dim n = Math.Min(m_view.RowCount, 200)
                    For i = 0 To n - 1
                        Dim t = m_view.GetRowCellDisplayText(i, Me)
                        w = Math.Max(w, System.Windows.Forms.TextRenderer.MeasureText(If(t, ""), f).Width + 10)
                    Next
                End If
            Catch ex As Exception
            End Try
            If MaxWidth > 0 Then w = Math.Min(w, MaxWidth)
            Return Math.Max(w, MinWidth)
        End Function

        ''' Groups the view by this column (after the columns already grouped).
        Public Sub Group()
            If GroupIndex >= 0 OrElse m_view Is Nothing Then
                If GroupIndex < 0 Then GroupIndex = 0
                Return
            End If
            GroupIndex = m_view.Columns.Where(Function(c) c.GroupIndex >= 0).Count()
        End Sub

        Public Sub UnGroup()
            GroupIndex = -1
        End Sub

        Public Sub BestFit()
            Width = GetBestWidth()
        End Sub

        Private Sub Changed()
            If m_view IsNot Nothing Then m_view.OnColumnsChanged()
        End Sub

        Private Sub SortChanged()
            If m_view IsNot Nothing Then m_view.OnSortChanged()
        End Sub
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowCaption As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property AllowShowHide As Boolean = True
    End Class

    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        DateSmart
        DateAlt
        [Date]
        Excel
    End Enum

    Public Class OptionsColumnFilter
        Public Property FilterPopupMode As FilterPopupMode
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
    End Class

    ''' Summary item of a column: keeps its settings.
    Public Class GridColumnSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSummaryItem)

        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim s As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(s)
            Return s
        End Function

        Public Sub AddRange(items As GridColumnSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' The columns of a view. Item(name) looks a column up by its field name.
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly m_view As ColumnView

        Public Sub New(view As ColumnView)
            m_view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        ''' The column of the field (an exact match first, then one that differs only in case).
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If c.FieldName = fieldName Then Return c
            Next
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(columnName As String) As GridColumn
            For Each c In Me
                If c.Name = columnName Then Return c
            Next
            Return Nothing
        End Function

        ''' Adds a hidden column for the field.
        Public Function AddField(fieldName As String) As GridColumn
            Dim c = m_view.CreateColumn()
            c.FieldName = fieldName
            Add(c)
            Return c
        End Function

        ''' Adds a shown column for the field.
        Public Function AddVisible(fieldName As String) As GridColumn
            Return AddVisible(fieldName, "")
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = m_view.CreateColumn()
            c.FieldName = fieldName
            c.Caption = caption
            c.Visible = True
            Add(c)
            Return c
        End Function

        Public Overloads Function Add() As GridColumn
            Dim c = m_view.CreateColumn()
            Add(c)
            Return c
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Overloads Function Contains(fieldName As String) As Boolean
            Return ColumnByFieldName(fieldName) IsNot Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.Attach(m_view)
            m_view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Detach()
            MyBase.RemoveItem(index)
            m_view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.Detach()
            Next
            MyBase.ClearItems()
            m_view.VisibleOrder.Clear()
            m_view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridColumn)
            Me(index).Detach()
            MyBase.SetItem(index, item)
            item.Attach(m_view)
            m_view.OnColumnsChanged()
        End Sub
    End Class

    ''' The shown columns of a view, in their order.
    Public Class GridColumnReadOnlyCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of GridColumn)

        Public Sub New(list As IList(Of GridColumn))
            MyBase.New(list)
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If c.FieldName = fieldName Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' A sort setting (column and order) for ColumnView.SortInfo.
    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Private ReadOnly m_view As ColumnView

        Public Sub New(view As ColumnView)
            m_view = view
        End Sub

        Public Sub AddRange(items As GridColumnSortInfo())
            m_view.BeginSort()
            Try
                For Each i In items
                    i.Column.SortOrder = i.SortOrder
                Next
            Finally
                m_view.EndSort()
            End Try
        End Sub

        Public Sub Add(item As GridColumnSortInfo)
            AddRange({item})
        End Sub

        Public Sub Clear()
            m_view.ClearSorting()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_view.SortedColumns.Count
            End Get
        End Property
    End Class

End Namespace
