' Writes report data into Excel workbooks through Excel interop. The process-value path puts one
' data row into up to fifteen worksheets at a shared cursor held in new_process_value_row and
' new_process_value_column. get_new_row advances that cursor and get_new_column only reads it, so
' the row must be taken first. OEE_to_excel fills the "maskindata" and "maskinstopp" sheets of a
' read-only template from two objws datasets, saves a copy under user_files and opens it. Failures
' are logged, sent to Bugsnag and returned as a status string rather than thrown.
Partial Module modReport

    ''' <summary>
    ''' Matches each field name case-insensitively against PROCESS_VALUE1 to PROCESS_VALUE15 to pick
    ''' the sheet of the same number, then writes dr(0) and dr(2 + i) side by side. For example,
    ''' strFields = {"process_value3"} gives i = 0, so sheet 3 receives dr(0) and dr(2). Names that
    ''' match no case are skipped.
    ''' </summary>
    Private Sub add_process_value_to_excel(ByRef dr As DataRow, ByRef strFields() As String, ByRef xlWorkSheet() As Microsoft.Office.Interop.Excel.Worksheet)
        Dim i As Integer
        Dim row As Integer
        Dim col As Integer
        ' The row must be fetched before the column because get_new_row can move the column when
        ' rows wrap. Every sheet written in this call uses this same row.
        row = get_new_row()
        col = get_new_column()
        Try
            ' An empty array gives UBound -1, so nothing is written, but the shared row cursor has
            ' still moved on by one.
            For i = 0 To UBound(strFields)
                Select Case UCase(strFields(i))
                    Case "PROCESS_VALUE1"
                        xlWorkSheet(1).Cells(row, col).value = dr(0)
                        xlWorkSheet(1).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE2"
                        xlWorkSheet(2).Cells(row, col).value = dr(0)
                        xlWorkSheet(2).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE3"
                        xlWorkSheet(3).Cells(row, col).value = dr(0)
                        xlWorkSheet(3).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE4"
                        xlWorkSheet(4).Cells(row, col).value = dr(0)
                        xlWorkSheet(4).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE5"
                        xlWorkSheet(5).Cells(row, col).value = dr(0)
                        xlWorkSheet(5).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE6"
                        xlWorkSheet(6).Cells(row, col).value = dr(0)
                        xlWorkSheet(6).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE7"
                        xlWorkSheet(7).Cells(row, col).value = dr(0)
                        xlWorkSheet(7).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE8"
                        xlWorkSheet(8).Cells(row, col).value = dr(0)
                        xlWorkSheet(8).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE9"
                        xlWorkSheet(9).Cells(row, col).value = dr(0)
                        xlWorkSheet(9).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE10"
                        xlWorkSheet(10).Cells(row, col).value = dr(0)
                        xlWorkSheet(10).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE11"
                        xlWorkSheet(11).Cells(row, col).value = dr(0)
                        xlWorkSheet(11).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE12"
                        xlWorkSheet(12).Cells(row, col).value = dr(0)
                        xlWorkSheet(12).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE13"
                        xlWorkSheet(13).Cells(row, col).value = dr(0)
                        xlWorkSheet(13).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE14"
                        xlWorkSheet(14).Cells(row, col).value = dr(0)
                        xlWorkSheet(14).Cells(row, col + 1).value = dr(2 + i)
                    Case "PROCESS_VALUE15"
                        xlWorkSheet(15).Cells(row, col).value = dr(0)
                        xlWorkSheet(15).Cells(row, col + 1).value = dr(2 + i)
                End Select
            Next
        Catch ex As Exception
            ' An exception stops the remaining fields of this row and is not rethrown.
            modShared.logg("Errors occurred in add_process_value_to_excel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - add_process_value_to_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Pre-increments the shared row. Past 65000 the row restarts at 7 and the column moves right
    ''' by 2, one pair of value columns. For example, column 31 becomes 33, which is above 32, so it
    ''' is set to 42.
    ''' </summary>
    Public Function get_new_row() As Integer
        Try
            new_process_value_row = new_process_value_row + 1
            If new_process_value_row > 65000 Then
                new_process_value_row = 7
                new_process_value_column = new_process_value_column + 2
                If new_process_value_column > 32 Then
                    new_process_value_column = 42
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in get_new_row, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - get_new_row", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        ' Returns the current row even after a caught exception.
        Return new_process_value_row
    End Function
    ''' <summary>
    ''' Reads the column without changing it. The trailing Return 0 is reached only after a caught
    ''' exception.
    ''' </summary>
    Public Function get_new_column() As Integer
        Try
            Return new_process_value_column
        Catch ex As Exception
            modShared.logg("Errors occurred in get_new_column, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - get_new_column", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns "ok" on success, Tl(1662) text when the OEE dataset fails ds_is_valid, "Kan inte
    ''' hitta excel" when Excel cannot be created, or Tl(1663) and Tl(1354) text on any other error.
    ''' </summary>
    Public Function OEE_to_excel(ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal shift_from As String, ByVal shift_to As String, ByVal username As String) As String
        Dim i As Integer
        Dim ds_oee, ds_stop_time As DataSet
        Dim oldTimeout As Integer
        Dim currentDir, templateDirAndFilename, reportname As String
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWorkSheet_OEE, xlWorkSheet_STOP_TIME As Microsoft.Office.Interop.Excel.Worksheet
        Dim random, returnvalue As String
        returnvalue = "failed"
        Try
            'skapa ett temporärt excel-ark från templaten oee_template1
            oldTimeout = objws.Timeout
            ' The template and output paths are built from the process working directory, so they
            ' depend on where the program was started.
            currentDir = System.IO.Directory.GetCurrentDirectory()
            templateDirAndFilename = currentDir & "\excel_templates\" & "oee_template1"
            ' The raised timeout covers both dataset calls. The Finally block restores the old
            ' value on every exit, including the early return.
            objws.Timeout = 180000
            ' This call passes usFensavo.Username, while the stop-time call below does not.
            ds_oee = objws.fensavo_report_oee_run_time_15_2_15(StrCompany_id, StrCompany_key, usFensavo.Username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date)
            If ds_is_valid(ds_oee) Then
                ' Times are converted in place before any cell is written.
                convertFromLocalToDBTime(ds_oee)
                'öppna excel sheeten
                Try
                    xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
                Catch ex As Exception
                    logg("Exception in modReport OEE_to_excel, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - OEE_to_excel", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                    If bolToPdf Then
                    End If
                    ' Returning inside this Try still runs the outer Finally.
                    Return "Kan inte hitta excel"
                End Try
                ' The third argument opens the template read-only, so it is never changed and the
                ' result is saved under a new name.
                xlWorkBook = xlApp.Workbooks.Open(templateDirAndFilename, 1, True)
                xlWorkSheet_OEE = xlWorkBook.Worksheets("maskindata")
                xlWorkSheet_STOP_TIME = xlWorkBook.Worksheets("maskinstopp")

                'skriv data till excel
                For Each row As DataRow In ds_oee.Tables("report_oee_excel").Rows
                    ' i starts at 0 and indexes the table directly instead of using row, so the
                    ' first record lands on sheet row 3, columns 1 to 9.
                    xlWorkSheet_OEE.Cells(i + 3, 1) = ds_oee.Tables("report_oee_excel").Rows(i)("key_id")
                    xlWorkSheet_OEE.Cells(i + 3, 2) = ds_oee.Tables("report_oee_excel").Rows(i)("machine_id")
                    xlWorkSheet_OEE.Cells(i + 3, 3) = ds_oee.Tables("report_oee_excel").Rows(i)("dw")
                    xlWorkSheet_OEE.Cells(i + 3, 4) = ds_oee.Tables("report_oee_excel").Rows(i)("sum_prod")
                    xlWorkSheet_OEE.Cells(i + 3, 5) = ds_oee.Tables("report_oee_excel").Rows(i)("total_scrap")
                    xlWorkSheet_OEE.Cells(i + 3, 6) = ds_oee.Tables("report_oee_excel").Rows(i)("sum_stop_time")
                    xlWorkSheet_OEE.Cells(i + 3, 7) = ds_oee.Tables("report_oee_excel").Rows(i)("sum_run_time")
                    xlWorkSheet_OEE.Cells(i + 3, 8) = ds_oee.Tables("report_oee_excel").Rows(i)("scrapped_in_machine")
                    xlWorkSheet_OEE.Cells(i + 3, 9) = ds_oee.Tables("report_oee_excel").Rows(i)("sum_scrap")
                    i = i + 1
                Next
                'ta stopptider
                ds_stop_time = objws.fensavo_report_oee_1_stop_time_15_2_15(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date)
                convertFromLocalToDBTime(ds_stop_time)
                'skriv data till excel
                i = 0
                ' Writes the five columns of the "oee" table into columns 1 to 5 of the second
                ' sheet.
                For Each row As DataRow In ds_stop_time.Tables("oee").Rows
                    xlWorkSheet_STOP_TIME.Cells(i + 3, 1) = ds_stop_time.Tables("oee").Rows(i)("key_id")
                    xlWorkSheet_STOP_TIME.Cells(i + 3, 2) = ds_stop_time.Tables("oee").Rows(i)("machine_id")
                    xlWorkSheet_STOP_TIME.Cells(i + 3, 3) = ds_stop_time.Tables("oee").Rows(i)("dw")
                    xlWorkSheet_STOP_TIME.Cells(i + 3, 4) = ds_stop_time.Tables("oee").Rows(i)("group_stop_reason")
                    xlWorkSheet_STOP_TIME.Cells(i + 3, 5) = ds_stop_time.Tables("oee").Rows(i)("sum_stop_time")
                    i = i + 1
                Next

                'spara den färdiga rapporten
                random = Int(Rnd() * 100000)
                ' No extension is given here, but the file opened afterward is this name plus
                ' ".xls".
                xlWorkBook.SaveAs(currentDir & "\user_files\oee1_" & username & random)
                ' The workbook is closed without saving again, because SaveAs has already written
                ' it.
                xlWorkBook.Close(False)
                xlWorkBook = Nothing
                ' Excel is quit before the saved file is handed to Process.Start.
                xlApp.Quit()
                xlApp = Nothing
                ' Process.Start opens the saved report in whatever program the system links to
                ' that file type.
                System.Diagnostics.Process.Start(currentDir & "\user_files\oee1_" & username & random & ".xls")
                returnvalue = "ok"
            Else
                returnvalue = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in OEE_to_Excel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            returnvalue = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            ' Separate Try blocks ensure that a failure to close the workbook does not skip
            ' quitting Excel.
            Try
                If xlWorkBook IsNot Nothing Then xlWorkBook.Close(False)
            Catch
            End Try
            Try
                If xlApp IsNot Nothing Then xlApp.Quit()
            Catch
            End Try
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - OEE_to_Excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = oldTimeout
        End Try
        Return returnvalue
    End Function

End Module
