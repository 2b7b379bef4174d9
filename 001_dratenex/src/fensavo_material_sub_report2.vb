Imports DevExpress.XtraReports.UI

''' <summary>
''' The material part of the green card print: the work order's ERP material
''' (fensavo_get_erp_material_for_t_order_16_1_121) as a table.
''' </summary>
Public Class fensavo_material_sub_report2

    ''' <summary>
    ''' The table has one column per column of the first data table, in its order, headed by the
    ''' translated column name; the columns are made when the report starts printing.
    ''' </summary>
    Private Sub build_columns(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        modReport_table_rows.build_columns(Me, rowHeader, rowDetail)
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        show_row_by_position(rowDetail.Cells, TryCast(GetCurrentRow(), DataRowView), False)
    End Sub

End Class
