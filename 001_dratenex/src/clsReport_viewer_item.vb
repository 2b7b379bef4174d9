' Groups what belongs to one displayed report: its title, its layout id, and the chart, pivot grid
' and split container that show it.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid

Public Class clsReport_viewer_item
    Public intLayout_id As Integer
    Public strTitle As String
    Public ccChart As ChartControl
    Public pgGrid As PivotGridControl
    Public scSplit As SplitContainer
    Public Sub New(strTitle As String, intLayout_id As Integer, ByRef pgChart As ChartControl, ByRef pgGrid As PivotGridControl, scSplit As SplitContainer)
        Me.strTitle = strTitle
        Me.intLayout_id = intLayout_id
        Me.ccChart = pgChart
        Me.pgGrid = pgGrid
        Me.scSplit = scSplit
    End Sub

End Class
