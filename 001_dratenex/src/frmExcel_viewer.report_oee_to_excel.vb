' Fills an OEE Excel template shown in the spreadsheet control with two result sets. The template
' file is loaded first, then header cells are written, and then each dataset's rows are copied
' into their own worksheet, one sheet row per data row. The first dataset goes to the second sheet
' and the second dataset to the third sheet. Any failure is logged and rethrown to the caller.
Imports System.IO
Imports DevExpress.Spreadsheet

Partial Public Class frmExcel_viewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one cell's location, borders, formula, number format and style together.
    ''' </summary>
    Private Class CellInformation
        Public location As Point
        Public borders As Borders
        Public formula As String
        Public numberFormat As String
        Public style As DevExpress.Spreadsheet.Style
    End Class

#Region "sql_excel - OEE report"

    Public Sub enter_datasources_report_oee_to_excel(ByVal dsResult1 As DataSet, ByVal dsResult2 As DataSet, ByVal strGrouping_criteria As String)
        Try
            Dim strTemplatePath As String = Directory.GetCurrentDirectory() & "\excel_templates\oee_template1.xls"
            If My.Computer.FileSystem.FileExists(strTemplatePath) = True Then
                ' If the template file is absent, the document already loaded in the control is
                ' filled instead.
                scControl.LoadDocument(strTemplatePath)
            End If

            Dim document As IWorkbook = scControl.Document
            Dim worksheets As WorksheetCollection = document.Worksheets
            Dim worksheet_main As Worksheet = worksheets(0)
            Dim worksheet_phase2_groups As Worksheet = worksheets(1)
            ' Indexes are zero-based, so the template needs at least three sheets. With fewer,
            ' this throws, and the method logs the error and passes it on.
            Dim worksheet_stops As Worksheet = worksheets(2)

            ' Cells takes zero-based row and column indexes, so (1, 5) is cell F2, the header row
            ' above the data.
            worksheet_stops.Cells(1, 5).SetValueFromText("Shiftcode")
            worksheet_stops.Cells(1, 6).SetValueFromText("Count_of_stops")

            worksheet_phase2_groups.Cells(1, 9).SetValueFromText("Shiftcode")

            ' Column D's header is replaced only for this grouping; otherwise the template's own
            ' header stays.
            If strGrouping_criteria = "stop_statistic_group" Then worksheet_stops.Cells(1, 3).SetValueFromText("Statistics group")

            ' VERIFY DATASET EXISTS AND NOT EMPTY 
            If ds_is_valid(dsResult1) = True Then

                ' The dataset is changed in place before its rows are read, so the sheet shows the
                ' converted values.
                convertFromLocalToDBTime(dsResult1)

                Dim i As Integer = 0
                For Each dr As DataRow In dsResult1.Tables.Item("report_oee_excel").Rows
                    ' Data starts at row index 2, so the first DataRow lands in sheet row 3, just
                    ' under the headers.
                    worksheet_phase2_groups.Cells(i + 2, 0).SetValueFromText(dr.Item("key_id"))
                    worksheet_phase2_groups.Cells(i + 2, 1).SetValueFromText(dr.Item("machine_id"))
                    worksheet_phase2_groups.Cells(i + 2, 2).SetValueFromText(dr.Item("dw"))
                    ' Numeric columns use SetValue so they keep their numeric type instead of
                    ' being parsed from text.
                    worksheet_phase2_groups.Cells(i + 2, 3).SetValue(dr.Item("sum_prod"))
                    worksheet_phase2_groups.Cells(i + 2, 4).SetValue(dr.Item("total_scrap"))
                    worksheet_phase2_groups.Cells(i + 2, 5).SetValue(dr.Item("sum_stop_time"))
                    worksheet_phase2_groups.Cells(i + 2, 6).SetValue(dr.Item("sum_run_time"))
                    worksheet_phase2_groups.Cells(i + 2, 7).SetValue(dr.Item("scrapped_in_machine"))
                    worksheet_phase2_groups.Cells(i + 2, 8).SetValue(dr.Item("sum_scrap"))
                    worksheet_phase2_groups.Cells(i + 2, 9).SetValueFromText(dr.Item("shift_description"))
                    i = i + 1
                Next

            End If

            ' VERIFY DATASET EXISTS AND NOT EMPTY 
            If ds_is_valid(dsResult2) = True Then
                convertFromLocalToDBTime(dsResult2)

                Dim i As Integer = 0
                For Each dr As DataRow In dsResult2.Tables.Item("oee").Rows

                    worksheet_stops.Cells(i + 2, 0).SetValueFromText(dr.Item("key_id"))
                    worksheet_stops.Cells(i + 2, 1).SetValueFromText(dr.Item("machine_id"))
                    worksheet_stops.Cells(i + 2, 2).SetValueFromText(dr.Item("dw_alias"))

                    ' The grouping criteria string is used as a column name, so the "oee" table
                    ' must contain a column with that name.
                    worksheet_stops.Cells(i + 2, 3).SetValueFromText(dr.Item(strGrouping_criteria))
                    worksheet_stops.Cells(i + 2, 4).SetValue(dr.Item("sum_stop_time"))
                    worksheet_stops.Cells(i + 2, 5).SetValueFromText(dr.Item("shift_description"))
                    worksheet_stops.Cells(i + 2, 6).SetValue(dr.Item("number_of_stops"))

                    i = i + 1
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in frmExcel_viewer - sql_excel, message : " & ex.Message)
            ' The bare Throw rethrows the original exception, so the caller still sees the failure
            ' after it is logged.
            Throw
        End Try
    End Sub

#End Region


End Class
