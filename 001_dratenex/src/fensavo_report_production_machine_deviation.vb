Imports DevExpress.XtraReports.UI

''' <summary>
''' Part of the machine production report: the top deviations. The caller sets the title and the column
''' headers; each row shows the columns of its data table in their order, one per cell.
''' </summary>
Public Class fensavo_report_production_machine_deviation

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim cells As XRTableCell() = {cellValue_1, cellValue_2}
        show_row_by_position(cells, TryCast(GetCurrentRow(), DataRowView))
    End Sub

End Class
