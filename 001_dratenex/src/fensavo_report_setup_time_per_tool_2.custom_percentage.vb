' Builds a custom summary for lblCustom_percentage: totalUnits is zeroed on each reset, counts one
' per summarized row, then is divided by the report's RowCount.
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_setup_time_per_tool_2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub lblCustom_percentage_SummaryReset(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom_percentage.SummaryReset
        totalUnits = 0
    End Sub

    Private Sub lblCustom_percentage_SummaryRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom_percentage.SummaryRowChanged
        totalUnits += 1
    End Sub

    Private Sub lblCustom_percentage_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles lblCustom_percentage.SummaryGetResult
        ' VB's / gives a fractional result, so 3 counted rows over a RowCount of 4 yields 0.75.
        e.Result = totalUnits / Me.RowCount
        e.Handled = True
    End Sub
End Class
