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
        Try
            Dim dt As DataTable = first_table()
            If dt Is Nothing OrElse dt.Columns.Count = 0 Then Exit Sub
            Dim ttTranslate As New Translate_Tables()
            ttTranslate.load_translation()
            rowHeader.Cells.Clear()
            rowDetail.Cells.Clear()
            For Each col As DataColumn In dt.Columns
                rowHeader.Cells.Add(New XRTableCell With {.Text = ttTranslate.translate(col.ColumnName), .Weight = 1.0})
                rowDetail.Cells.Add(New XRTableCell With {.Weight = 1.0})
            Next
        Catch ex As Exception
            logg("Exception in fensavo_report_production_setting - build_columns, message: " & ex.Message)
        End Try
    End Sub

    Private Function first_table() As DataTable
        Dim ds As DataSet = TryCast(DataSource, DataSet)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            Return If(DataMember <> "" AndAlso ds.Tables.Contains(DataMember), ds.Tables(DataMember), ds.Tables(0))
        End If
        Return TryCast(DataSource, DataTable)
    End Function

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim drv As DataRowView = TryCast(GetCurrentRow(), DataRowView)
        For i As Integer = 0 To rowDetail.Cells.Count - 1
            If drv IsNot Nothing AndAlso i < drv.Row.Table.Columns.Count Then
                rowDetail.Cells(i).Text = If(IsDBNull(drv.Row(i)), "", drv.Row(i).ToString)
            End If
        Next
    End Sub

End Class
