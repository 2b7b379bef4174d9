Imports DevExpress.XtraReports.UI

''' <summary>
''' Part of the machine production report: the efficiency per shift during the day. The caller sets the title and the column
''' headers; each row shows the columns of its data table in their order, one per cell.
''' </summary>
Public Class fensavo_report_production_machine_efficiency

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim cells As XRTableCell() = {cellValue_1, cellValue_2, cellValue_3, cellValue_4, cellValue_5, cellValue_6, cellValue_7, cellValue_8}
        Dim drv As DataRowView = TryCast(GetCurrentRow(), DataRowView)
        For i As Integer = 0 To cells.Length - 1
            If drv IsNot Nothing AndAlso i < drv.Row.Table.Columns.Count Then
                cells(i).Text = If(IsDBNull(drv.Row(i)), "", drv.Row(i).ToString)
            Else
                cells(i).Text = ""
            End If
        Next
    End Sub

End Class
