Imports DevExpress.XtraReports.UI

''' <summary>
''' The tool list report (fensavo_report_tool_list_16_1_113): the selection and the names of the
''' five services in the header, then one row per tool with the column texts the caller sets; each
''' row shows the columns of its data table in their order, one per cell. bolService1 to 5 tell
''' which services were chosen; only those service names are shown.
''' </summary>
Public Class fensavo_report_tool_list_2
    Public bolService1 As Boolean
    Public bolService2 As Boolean
    Public bolService3 As Boolean
    Public bolService4 As Boolean
    Public bolService5 As Boolean

    Private Sub fensavo_report_tool_list_2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblService1.Visible = bolService1
        lblService2.Visible = bolService2
        lblService3.Visible = bolService3
        lblService4.Visible = bolService4
        lblService5.Visible = bolService5
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        show_row_by_position(rowDetail.Cells, TryCast(GetCurrentRow(), DataRowView))
    End Sub

End Class
