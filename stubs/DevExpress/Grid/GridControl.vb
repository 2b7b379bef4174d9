' Stand-in for DevExpress XtraGrid (namespace DevExpress.XtraGrid; not served by any registry):
' GridControl is a WinForms control that hosts a DataGridView and shows the rows of its DataSource
' (DataTable, DataView, DataSet + DataMember, list) through its MainView; clicks, focus and
' selection in the DataGridView are handed to the view. Format rules and the navigator keep
' their values; ExportToXls/Xlsx/Pdf write the shown columns and rows.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits System.Windows.Forms.Control
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Friend ReadOnly Grid As GridDataGridView
        Private m_dataSource As Object
        Private m_dataMember As String = ""
        Private m_mainView As BaseView
        Private ReadOnly m_views As ViewCollection
        Private m_updateCount As Integer

        Public Event ProcessGridKey As KeyEventHandler

        Public Sub New()
            m_views = New ViewCollection(Me)
            Grid = New GridDataGridView(Me)
            Grid.Dock = DockStyle.Fill
            Controls.Add(Grid)
            Size = New Size(400, 200)
        End Sub

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                RefreshDataSource()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_dataMember
            End Get
            Set(value As String)
                m_dataMember = If(value, "")
                RefreshDataSource()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return m_mainView
            End Get
            Set(value As BaseView)
                If m_mainView Is value Then Return
                m_mainView = value
                If value IsNot Nothing Then
                    If Not m_views.Contains(value) Then m_views.Add(value)
                    value.SetGridControl(Me)
                End If
                RefreshDataSource()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return m_mainView
            End Get
        End Property

        Public Property FocusedView As BaseView
            Get
                Return m_mainView
            End Get
            Set(value As BaseView)
            End Set
        End Property

        Public ReadOnly Property ViewCollection As ViewCollection
            Get
                Return m_views
            End Get
        End Property

        Public ReadOnly Property Views As ViewCollection
            Get
                Return m_views
            End Get
        End Property

        Public ReadOnly Property LevelTree As New GridLevelNode()

        Public Function GetViewAt(pt As Point) As BaseView
            Return m_mainView
        End Function

        ''' Reads the data source again and shows its rows.
        Public Sub RefreshDataSource()
            Dim cv = TryCast(m_mainView, ColumnView)
            If cv IsNot Nothing Then cv.BindToSource(m_dataSource, m_dataMember)
        End Sub

        ' Updates only hold back painting; the data source is read at once.
        Public Sub BeginUpdate()
            m_updateCount += 1
            If m_updateCount = 1 Then Grid.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            If m_updateCount = 0 Then Return
            m_updateCount -= 1
            If m_updateCount = 0 Then
                Grid.ResumeLayout()
                Grid.Invalidate()
            End If
        End Sub

        Public Sub ForceInitialize()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator()
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public Property MenuManager As Object
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property UseEmbeddedNavigator As Boolean

        ' Export writes the main view's shown columns, a line of captions and then its rows: a
        ' spreadsheet (.xls too) as the workbook stand-in saves one, a PDF of the rows' texts as
        ' the report stand-in writes one.
        Public Sub ExportToXlsx(filePath As String)
            Dim book As New DevExpress.Spreadsheet.Workbook()
            Dim lines = ExportLines(False)
            For r = 0 To lines.Count - 1
                For c = 0 To lines(r).Length - 1
                    book.Worksheets(0)(r, c).SetValue(lines(r)(c))
                Next
            Next
            book.SaveDocument(filePath)
        End Sub
        Public Sub ExportToXlsx(filePath As String, options As Object)
            ExportToXlsx(filePath)
        End Sub
        Public Sub ExportToXls(filePath As String)
            ExportToXlsx(filePath)
        End Sub
        Public Sub ExportToXls(filePath As String, options As Object)
            ExportToXlsx(filePath)
        End Sub
        Public Sub ExportToPdf(filePath As String)
            Using fs = IO.File.Create(filePath)
                DevExpress.XtraReports.UI.PlainPdf.Write(fs, ExportLines(True).Select(Function(l) String.Join(" | ", l)), 595, 842)
            End Using
        End Sub

        ' The captions of the view's shown columns, then each row's values (or display texts).
        Private Function ExportLines(texts As Boolean) As List(Of Object())
            Dim lines As New List(Of Object())
            Dim v = TryCast(m_mainView, ColumnView)
            If v Is Nothing Then Return lines
            Dim cols = v.VisibleColumns
            lines.Add(cols.Select(Function(c) CObj(c.GetCaption())).ToArray())
            For h = 0 To v.RowCount - 1
                Dim row = h
                lines.Add(cols.Select(Function(c) If(texts, v.GetRowCellDisplayText(row, c), v.GetRowCellValue(row, c))).ToArray())
            Next
            Return lines
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim cv = TryCast(m_mainView, ColumnView)
            If cv IsNot Nothing Then cv.FlushColumnSync()
        End Sub

        Protected Overridable Sub OnProcessGridKey(e As KeyEventArgs)
            RaiseEvent ProcessGridKey(Me, e)
        End Sub

        Friend Sub RaiseProcessGridKey(e As KeyEventArgs)
            OnProcessGridKey(e)
        End Sub

        ' Mouse and key events of the hosted grid come out as events of this control.
        Friend Sub ForwardMouseDown(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub
        Friend Sub ForwardMouseUp(e As MouseEventArgs)
            OnMouseUp(e)
        End Sub
        Friend Sub ForwardMouseMove(e As MouseEventArgs)
            OnMouseMove(e)
        End Sub
        Friend Sub ForwardClick(e As EventArgs)
            OnClick(e)
        End Sub
        Friend Sub ForwardDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub
        Friend Sub ForwardKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
    End Class

    ''' The views of a grid control.
    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Private ReadOnly m_owner As GridControl

        Friend Sub New(owner As GridControl)
            m_owner = owner
        End Sub

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing AndAlso item.GridControl Is Nothing Then item.SetGridControl(m_owner)
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class GridControlNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons()
        Public Property Visible As Boolean
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property Append As New NavigatorButton()
        Public ReadOnly Property Remove As New NavigatorButton()
        Public ReadOnly Property Edit As New NavigatorButton()
        Public ReadOnly Property EndEdit As New NavigatorButton()
        Public ReadOnly Property CancelEdit As New NavigatorButton()
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
    End Class

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum

    ''' A conditional format rule of a view: kept, not drawn.
    Public Class GridFormatRule
        Public Property Name As String
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
    End Class

    Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)

        Public Sub AddRange(rules As GridFormatRule())
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

End Namespace
