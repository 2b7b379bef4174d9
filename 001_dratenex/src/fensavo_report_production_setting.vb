Imports DevExpress.XtraReports.UI

''' <summary>
''' The production setting report: the settings of a machine's work order
''' (fensavo_get_production_settings_report_data_source) as a table. A saved layout may replace
''' this one. With replace_text_with_tags the tags in the texts are replaced when it prints.
''' </summary>
Public Class fensavo_report_production_setting
    Private translationTagAdder As New clsReport_translation_tag_adder(Me)

    Public Property replace_text_with_tags As Boolean
        Get
            Return translationTagAdder.replace_text_with_tags
        End Get
        Set(ByVal value As Boolean)
            translationTagAdder.replace_text_with_tags = value
        End Set
    End Property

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
