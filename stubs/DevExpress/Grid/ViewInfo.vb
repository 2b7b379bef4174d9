' Stand-in for DevExpress XtraGrid view info (namespace DevExpress.XtraGrid.Views.Grid.ViewInfo; not
' served by any registry): hit-test results (GridHitInfo) and the rows on screen (GridViewInfo) that
' GridView.CalcHitInfo and GetViewInfo hand back.
Imports System.Drawing
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Enum GridHitTest
        None
        Row
        RowCell
        RowIndicator
        Column
        ColumnPanel
        ColumnEdge
        GroupPanel
        GroupPanelColumn
        Footer
        RowFooterCell
        EmptyRow
        FilterPanel
        HScrollBar
        VScrollBar
        RowDetail
        RowPreview
        RowGroupButton
        Band
        BandPanel
    End Enum

    ''' What lies under a point of the grid: the row handle and column there.
    Public Class GridHitInfo
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property HitPoint As Point
        Public Property Band As DevExpress.XtraGrid.Views.BandedGrid.GridBand

        Public ReadOnly Property InRow As Boolean
            Get
                Return RowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso (HitTest = GridHitTest.Row OrElse HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator)
            End Get
        End Property

        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property

        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property

        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return HitTest = GridHitTest.Column OrElse HitTest = GridHitTest.ColumnPanel
            End Get
        End Property

        Public ReadOnly Property InGroupRow As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property InGroupPanel As Boolean
            Get
                Return HitTest = GridHitTest.GroupPanel
            End Get
        End Property

        Public ReadOnly Property InFilterPanel As Boolean
            Get
                Return HitTest = GridHitTest.FilterPanel
            End Get
        End Property

        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class

    ''' The rows of a grid view on screen.
    Public Class GridViewInfo
        Private ReadOnly m_view As GridView

        Public Sub New(view As GridView)
            m_view = view
        End Sub

        Public ReadOnly Property RowsInfo As New GridRowInfoCollection()

        Public Function GetGridCellInfo(rowHandle As Integer, column As GridColumn) As GridCellInfo
            Dim a As New DevExpress.Utils.AppearanceObject()
            Dim src = If(m_view.IsRowSelected(rowHandle), m_view.Appearance.SelectedRow, m_view.Appearance.Row)
            a.BackColor = src.BackColor
            a.ForeColor = src.ForeColor
            Return New GridCellInfo(rowHandle, column, a)
        End Function
    End Class

    Public Class GridRowInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridRowInfo)
    End Class

    Public Class GridRowInfo
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Bounds As Rectangle
    End Class

    Public Class GridDataRowInfo
        Inherits GridRowInfo
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class

    ''' A group row being drawn (the stand-in draws none).
    Public Class GridGroupRowInfo
        Inherits GridRowInfo
        Public Sub New(rowHandle As Integer, column As GridColumn)
            MyBase.New(rowHandle)
            Me.Column = column
        End Sub
        Public Property GroupText As String = ""
        Public ReadOnly Property Column As GridColumn
        Public Property GroupValueText As String = ""
    End Class

    Public Class GridCellInfo
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As DevExpress.Utils.AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property Bounds As Rectangle
    End Class

End Namespace
