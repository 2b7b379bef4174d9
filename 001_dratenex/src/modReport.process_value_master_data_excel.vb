' Exports process-value measurements and a master-data summary for one tool to an Excel workbook
' built from a template, then saves it under user_files and opens it. process_value_analysis_excel
' fetches process values from the web service objws, opens a GUID-captioned Excel instance on the
' template and passes each row, together with the whole sheet array, to
' add_process_value_to_excel. It then fetches master data with a temporarily raised timeout and
' hands it to update_master_data_excel, which writes a label/value list on the Master_data sheet.
' The caption lets EnsureProcessKilled end that Excel instance after saving or on error, and the
' shared flag bolAbort_creation_of_report_data can stop the row loop early.
Imports Microsoft.Office.Interop.Excel
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.SqlClient

Partial Module modReport

    ''' <summary>
    ''' Returns "failed" unless every step succeeds, "ok" after the file is saved and opened, or the
    ''' translated text Tl(1662) when the fetched data set fails ds_is_valid.
    ''' </summary>
    Public Function process_value_analysis_excel(ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strUser_name As String, ByVal strStart_PO As String, ByVal strStop_PO As String, ByVal strSelected_process_values As String) As String
        process_value_analysis_excel = "failed"
        Dim strExcel_caption As String = Nothing
        ' Saved here so Finally can put it back whether the export succeeds, fails or exits early.
        Dim old_timeout As Integer = objws.Timeout
        Try
            Dim new_style As String = "\excel_templates\Fensavo_process_logg.xltx"
            Dim path As String = IO.Directory.GetCurrentDirectory
            Dim strPath As String = path & new_style

            Dim appxls As Microsoft.Office.Interop.Excel.Application
            Dim workbook As Workbook

            Dim i As Integer = 0
            Dim arr_datetime() As String
            ' Indices 0 to 16 exist; 0 stays empty, 1 to 15 receive the process value sheets and
            ' 16 the Master_data sheet.
            Dim ws(16) As Worksheet
            Dim ds As New DataSet
            Dim strPath_full As String
            ' Called before any row is written, so whatever it resets starts over for this export.
            reset_process_row_column_counters()

            ds = objws.fensavo_get_process_values_for_excel_export_3_0_R(StrCompany_id, StrCompany_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values)

            If (ds_is_valid(ds)) = True Then
                convertFromLocalToDBTime(ds)
                ' The first cell of table 1 is split on ":" and the resulting parts are passed
                ' unchanged with every row.
                arr_datetime = divide(CStr(ds.Tables(1).Rows(0).Item(0)), ":")
                appxls = New ApplicationClass()
                ' A unique uppercase GUID caption marks this Excel instance so EnsureProcessKilled
                ' ends it and no other Excel window; the copy in strExcel_caption tells the Catch
                ' block whether an instance was started.
                appxls.Caption = Guid.NewGuid().ToString().ToUpper()
                strExcel_caption = appxls.Caption
                ' Opened read-only, so the template stays unchanged and the result is written
                ' under a new name by SaveAs.
                workbook = appxls.Workbooks.Open(strPath, UpdateLinks:=1, ReadOnly:=True)
                ws(1) = workbook.Worksheets("ProcessValue1")
                ws(2) = workbook.Worksheets("ProcessValue2")
                ws(3) = workbook.Worksheets("ProcessValue3")
                ws(4) = workbook.Worksheets("ProcessValue4")
                ws(5) = workbook.Worksheets("ProcessValue5")
                ws(6) = workbook.Worksheets("ProcessValue6")
                ws(7) = workbook.Worksheets("ProcessValue7")
                ws(8) = workbook.Worksheets("ProcessValue8")
                ws(9) = workbook.Worksheets("ProcessValue9")
                ws(10) = workbook.Worksheets("ProcessValue10")
                ws(11) = workbook.Worksheets("ProcessValue11")
                ws(12) = workbook.Worksheets("ProcessValue12")
                ws(13) = workbook.Worksheets("ProcessValue13")
                ws(14) = workbook.Worksheets("ProcessValue14")
                ws(15) = workbook.Worksheets("ProcessValue15")
                ws(16) = workbook.Worksheets("Master_data")
            Else
                ' Exit Function inside Try still runs Finally, so the timeout is restored, but the
                ' abort-flag reset after End Try is skipped on this path.
                process_value_analysis_excel = tlFensavo.Tl(1662)
                Exit Function
            End If
            For Each row As DataRow In ds.Tables(0).Rows
                If bolAbort_creation_of_report_data = False Then
                    ' i counts loop passes from zero, so it indexes the same row that the loop
                    ' variable holds.
                    add_process_value_to_excel(ds.Tables(0).Rows.Item(i), arr_datetime, ws)
                    ' Status updates are throttled: above 500 rows every 100th row, otherwise
                    ' every second row. With 1200 rows and i = 300, Round(300 / 1200, 2) * 100
                    ' shows 25%; the text is built before i is incremented, so it never reaches
                    ' 100%.
                    If ds.Tables(0).Rows.Count > 500 Then
                        If (i Mod 100 = 0) Then
                            frmClient.set_status_text(tlFensavo.Tl(1668) + " " + tlFensavo.Tl(1669) + " " + CStr(i) + " " + tlFensavo.Tl(1069) + " " + ds.Tables(0).Rows.Count.ToString + "  " & Math.Round((i / ds.Tables(0).Rows.Count), 2) * 100 & "%")
                        End If
                    Else
                        If (i Mod 2 = 0) Then
                            frmClient.set_status_text(tlFensavo.Tl(1668) + " " + tlFensavo.Tl(1669) + " " + CStr(i) + " " + tlFensavo.Tl(1069) + " " + ds.Tables(0).Rows.Count.ToString + "  " & Math.Round((i / ds.Tables(0).Rows.Count), 2) * 100 & "%")
                        End If
                    End If
                Else
                    ' After an abort the loop stops, but master data is still fetched and the
                    ' workbook is still saved with the rows already written.
                    frmClient.set_status_text(tlFensavo.Tl(14) + " " + tlFensavo.Tl(1667))
                    Exit For
                End If
                i = i + 1
            Next
            i = 0
            ' 180000 ms is three minutes. Finally puts back the value saved above.
            objws.Timeout = 180000
            ' The call uses the date, part and machine ranges only; the process-value range and
            ' selection apply to the first call alone.
            ds = objws.fensavo_get_master_data_for_excel_export_3_0_N(StrCompany_id, StrCompany_key, strTool_id, fromDate, toDate, fromPart, toPart, fromMachine, toMachine)
            convertFromLocalToDBTime(ds)
            update_master_data_excel(ds, ws(16), fromMachine, fromPart, toPart, strStart_PO, strStop_PO)
            ' The parts are joined without padding or separators, and the third part is the
            ' weekday number, not the day of the month.
            Dim strTime As String = DatePart(DateInterval.Year, Now()).ToString + DatePart(DateInterval.Month, Now()).ToString + DatePart(DateInterval.Weekday, Now()).ToString + DatePart(DateInterval.Hour, Now()).ToString + DatePart(DateInterval.Minute, Now()).ToString + DatePart(DateInterval.Second, Now()).ToString
            strPath_full = path + "\user_files\Process_analysis_" + strUser_name + strTime + ".xlsx"
            workbook.SaveAs(strPath_full)
            ' Excel is ended before the saved file is opened through the shell, and the caption is
            ' cleared so the Catch block cannot try to end it a second time.
            EnsureProcessKilled(Nothing, appxls.Caption)
            strExcel_caption = Nothing
            Process.Start(strPath_full)
            process_value_analysis_excel = "ok"
        Catch ex As Exception
            logg("Errors occurred in process_value_analysis_excel, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - process_value_analysis_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' Only runs when an Excel instance was started and not yet ended.
            If strExcel_caption IsNot Nothing Then
                EnsureProcessKilled(Nothing, strExcel_caption)
            End If
        Finally
            objws.Timeout = old_timeout
        End Try
        ' Clears the abort flag for the next report; this runs after both the normal path and the
        ' caught-error path.
        bolAbort_creation_of_report_data = False

    End Function
    ''' <summary>
    ''' Writes labels in column 1 and values in column 2 starting at row 1; row 0 of table 0
    ''' supplies company, tool and time values, and every row supplies one mapped_name/process_value
    ''' pair. An empty table throws at the first Rows(0), which is logged and not rethrown, so the
    ''' caller still saves the workbook.
    ''' </summary>
    Private Sub update_master_data_excel(ByRef ds As DataSet, ByRef xlWorkSheet As Worksheet, ByVal machine_id As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal strStart_PO As String, ByVal strStop_PO As String)
        Dim row_counter As Integer = 1
        Dim column_counter As Integer = 1
        Dim iterator As Integer = 0
        Try
            xlWorkSheet.Cells(row_counter, column_counter).value = "Company name"
            xlWorkSheet.Cells(row_counter, column_counter + 1).value = ds.Tables(0).Rows(0)("company_name")

            row_counter = row_counter + 1
            column_counter = 1
            xlWorkSheet.Cells(row_counter, column_counter).value = "Defined processvalues"
            row_counter = row_counter + 1

            ' With three defined values, rows 3 to 5 hold them, "Tool id" lands on row 6, the tool
            ' id and description on row 7, and "Stop PO" ends on row 15.
            For iterator = 0 To ds.Tables(0).Rows.Count - 1
                xlWorkSheet.Cells(row_counter, column_counter).value = ds.Tables(0).Rows(iterator)("mapped_name")
                xlWorkSheet.Cells(row_counter, column_counter + 1).value = ds.Tables(0).Rows(iterator)("process_value")
                column_counter = 1
                row_counter = row_counter + 1
            Next

            xlWorkSheet.Cells(row_counter, column_counter).value = "Tool id"
            row_counter = row_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = ds.Tables(0).Rows(0)("tool_id")
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = ds.Tables(0).Rows(0)("tool_description")
            column_counter = 1
            row_counter = row_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = "Interval"
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "Starttime"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = ds.Tables(0).Rows(0)("start_time")
            column_counter = 1
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "Stoptime"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = ds.Tables(0).Rows(0)("stop_time")
            column_counter = 1
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "From part"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = strFrom_part
            row_counter = row_counter + 1
            column_counter = 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "To part"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = strTo_part
            column_counter = 1
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "Machine id"
            column_counter = column_counter + 1
            ' The caller passes fromMachine here, so only the start of the machine range appears
            ' on the sheet.
            xlWorkSheet.Cells(row_counter, column_counter).value = machine_id
            column_counter = 1
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "Start PO"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = strStart_PO
            column_counter = 1
            row_counter = row_counter + 1

            xlWorkSheet.Cells(row_counter, column_counter).value = "Stop PO"
            column_counter = column_counter + 1
            xlWorkSheet.Cells(row_counter, column_counter).value = strStop_PO
            column_counter = 1
        Catch ex As Exception
            logg("Errors occurred in update_master_data_excel, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - update_master_data_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub


End Module
