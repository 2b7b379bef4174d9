Imports DevExpress.XtraReports.UI

''' <summary>
''' Shared by the reports whose tables show their data table's columns in order, one per cell,
''' because the service's column names are not known to them.
''' </summary>
Module modReport_table_rows

    ''' <summary>
    ''' Shows the current row's columns in the cells, in column order. A cell past the last column,
    ''' or every cell when there is no current row, is emptied when clear_missing is True and keeps
    ''' its text otherwise.
    ''' </summary>
    Public Sub show_row_by_position(ByVal cells As IEnumerable, ByVal drv As DataRowView, Optional ByVal clear_missing As Boolean = True)
        Dim i As Integer = 0
        For Each cell As XRTableCell In cells
            If drv IsNot Nothing AndAlso i < drv.Row.Table.Columns.Count Then
                cell.Text = If(IsDBNull(drv.Row(i)), "", drv.Row(i).ToString)
            ElseIf clear_missing Then
                cell.Text = ""
            End If
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' The report's data table: its DataMember's table of a DataSet (else the first), or a DataTable.
    ''' </summary>
    Public Function first_table(ByVal report As XtraReport) As DataTable
        Dim ds As DataSet = TryCast(report.DataSource, DataSet)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            Return If(report.DataMember <> "" AndAlso ds.Tables.Contains(report.DataMember), ds.Tables(report.DataMember), ds.Tables(0))
        End If
        Return TryCast(report.DataSource, DataTable)
    End Function

    ''' <summary>
    ''' Gives the table one column per column of the report's data table, in its order, headed by the
    ''' translated column name.
    ''' </summary>
    Public Sub build_columns(ByVal report As XtraReport, ByVal rowHeader As XRTableRow, ByVal rowDetail As XRTableRow)
        Try
            Dim dt As DataTable = first_table(report)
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
            logg("Exception in " & report.GetType().Name & " - build_columns, message: " & ex.Message)
        End Try
    End Sub

End Module
