' Builds two reports from web-service datasets. OEE_to_excel_2 fetches run-time rows and stop-time
' rows and fills the maskindata and maskinstopp sheets of an Excel template through Office
' interop. It then saves a copy under user_files and opens it. setup_time_average_report_2 fills a
' DevExpress report with setup-time data and either exports it to PDF or shows a preview,
' depending on bolToPdf. Both raise objws.Timeout for the long calls and restore the saved value
' in Finally, and both pass the first dataset through ds_is_valid and convertFromLocalToDBTime
' before use.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports System.IO
Imports System.Security.Cryptography
Imports DevExpress.Printing.Core
Imports DevExpress.XtraSpreadsheet
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Web

Partial Module modReport

    ''' <summary>
    ''' Returns "ok" after the workbook is saved and opened. If the run-time dataset is invalid or
    ''' Excel cannot be started, it returns text from tlFensavo.Tl. Any other exception gives two
    ''' such texts joined by ", ".
    ''' </summary>
    Function OEE_to_excel_2(department_from As String, department_to As String, category_from As String, category_to As String, zone_from As String, zone_to As String, machine_id_from As String, machine_id_to As String, start_date As String, stop_date As String, shift_from As String, shift_to As String, username As String) As String


        Dim return_value As String = "failed"
        Dim timeOutValue As Integer
        Dim rowindex As Integer
        Dim myexcel As Excel.Application = Nothing
        Dim myworkbook As Excel.Workbook = Nothing


        Try
            ' The current timeout is saved first so that the Finally block can put it back on
            ' every exit path, including the early Return statements inside the Try.
            timeOutValue = objws.Timeout


            Dim strCurrentDir As String = Directory.GetCurrentDirectory()
            Dim strTemplatesDir As String = strCurrentDir + "\excel_templates\"
            Dim mystring As String = "oee_template1"
            Dim timestamp As String
            ' The template path follows the working directory and carries no extension. For
            ' example, a working directory of C:\app gives C:\app\excel_templates\oee_template1.
            Dim excel_file As String = strTemplatesDir + mystring

            objws.Timeout = 180000
            Dim ds_oee1 As DataSet = objws.fensavo_report_oee_2_run_time_15_2_150(StrCompany_id, StrCompany_key, usFensavo.Username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date)

            ' When the dataset fails the check, no Excel instance is started and the function
            ' returns tlFensavo.Tl(1662).
            If ds_is_valid(ds_oee1) = True Then
                convertFromLocalToDBTime(ds_oee1)



                ' Starting Excel has its own handler so that a missing or broken Excel install
                ' ends the export with a specific message instead of the generic one below.
                Try
                    myexcel = New Excel.ApplicationClass
                Catch ex1 As Exception
                    logg("Exception in modReport OEE_to_excel, message: " & ex1.Message)
                    LeaveBreadCrumbs("Errors occurred modReport - OEE_to_excel", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex1)
                    ' The message box appears only when bolToPdf is False; the text is returned in
                    ' either case.
                    If bolToPdf = False Then
                        MsgBox(tlFensavo.Tl(3255), MsgBoxStyle.Critical, tlFensavo.Tl(2061))

                    End If
                    Return tlFensavo.Tl(3255)
                End Try


                ' The template is opened read-only, so results reach disk only through the SaveAs
                ' call below and the template itself stays unchanged.
                myworkbook = myexcel.Workbooks.Open(excel_file, UpdateLinks:=1,
                                                      ReadOnly:=True)

                Dim sheet_oee1 As Excel.Worksheet = myworkbook.Worksheets("maskindata")
                Dim sheet_oee2 As Excel.Worksheet = myworkbook.Worksheets("maskinstopp")

                ' Rows 1 and 2 of both sheets hold headers. These two cells label the extra
                ' columns 6 and 7 that the stop loop fills.
                sheet_oee2.Cells(2, 6) = "Shiftcode"
                sheet_oee2.Cells(2, 7) = "Count_of_stops"

                ' The loop variable is not read; rowindex (0 at this point) picks the row instead.
                ' Dataset row i lands on sheet row i + 3, so the first row goes to row 3 and the
                ' tenth to row 12.
                For Each mydatarow1 As DataRow In ds_oee1.Tables("report_oee_excel").Rows


                    sheet_oee1.Cells(rowindex + 3, 1) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("key_id")
                    sheet_oee1.Cells(rowindex + 3, 2) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("machine_id")
                    sheet_oee1.Cells(rowindex + 3, 3) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("dw")
                    sheet_oee1.Cells(rowindex + 3, 4) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("sum_prod")
                    sheet_oee1.Cells(rowindex + 3, 5) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("total_scrap")
                    sheet_oee1.Cells(rowindex + 3, 6) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("sum_stop_time")
                    sheet_oee1.Cells(rowindex + 3, 7) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("sum_run_time")
                    sheet_oee1.Cells(rowindex + 3, 8) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("scrapped_in_machine")
                    sheet_oee1.Cells(rowindex + 3, 9) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("sum_scrap")
                    sheet_oee1.Cells(rowindex + 3, 10) = ds_oee1.Tables("report_oee_excel").Rows(rowindex)("shift_description")


                    rowindex = rowindex + 1
                Next

                ' The stop-time rows are fetched only after the run-time rows were written, and
                ' they are used without a ds_is_valid check.
                Dim ds_oee2 As DataSet = objws.fensavo_report_oee_2_stop_time_15_2_150(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date)
                convertFromLocalToDBTime(ds_oee2)


                ' This header sits in row 2, above the data, so setting it after the loop does not
                ' affect the rows already written.
                sheet_oee1.Cells(2, 10) = "Shiftcode"

                ' The reset is needed because rowindex still holds the run-time row count. Without
                ' it, the stop rows would start that many rows lower on the second sheet.
                rowindex = 0
                For Each mydatarow2 As DataRow In ds_oee2.Tables("oee").Rows


                    sheet_oee2.Cells(rowindex + 3, 1) = ds_oee2.Tables("oee").Rows(rowindex)("key_id")
                    sheet_oee2.Cells(rowindex + 3, 2) = ds_oee2.Tables("oee").Rows(rowindex)("machine_id")
                    sheet_oee2.Cells(rowindex + 3, 3) = ds_oee2.Tables("oee").Rows(rowindex)("dw_alias")
                    sheet_oee2.Cells(rowindex + 3, 4) = ds_oee2.Tables("oee").Rows(rowindex)("group_stop_reason")
                    sheet_oee2.Cells(rowindex + 3, 5) = ds_oee2.Tables("oee").Rows(rowindex)("sum_stop_time")
                    sheet_oee2.Cells(rowindex + 3, 6) = ds_oee2.Tables("oee").Rows(rowindex)("shift_description")
                    sheet_oee2.Cells(rowindex + 3, 7) = ds_oee2.Tables("oee").Rows(rowindex)("number_of_stops")

                    rowindex = rowindex + 1
                Next

                ' The value is a random integer from 0 to 99999, not a time. It separates repeated
                ' exports by the same user.
                timestamp = Int(Rnd() * 100000)

                ' For username "user1" and number 4711, the file is saved as
                ' user_files\oee1_user14711 under the working directory.
                myworkbook.SaveAs(strCurrentDir + "\user_files\oee1_" & username & timestamp)

                ' The workbook is closed without saving again, and Excel is quit before the file
                ' is opened. This ensures the saved file is no longer held by this automation
                ' instance.
                myworkbook.Close(False)
                myworkbook = Nothing

                myexcel.Quit()
                myexcel = Nothing


                ' The path passed to the shell adds ".xls" to the name given to SaveAs, so the two
                ' names must agree for the file to open.
                System.Diagnostics.Process.Start(strCurrentDir + "\user_files\oee1_" & username & timestamp & ".xls")
                Return "ok"

            Else
                Return tlFensavo.Tl(1662)

            End If
        Catch ex As Exception

            ' After logging and reporting, the workbook and Excel are closed in separate
            ' empty-catch blocks. A failure in one does not stop the other or hide the original
            ' error.
            logg("Errors occurred in OEE_to_Excel, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred modReport - OEE_to_Excel", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)

            Try
                If myworkbook IsNot Nothing Then myworkbook.Close(False)
            Catch
            End Try
            Try
                If myexcel IsNot Nothing Then myexcel.Quit()
            Catch
            End Try


            Return tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            ' The timeout is restored here whether the function returned normally, early, or
            ' through the Catch block.
            objws.Timeout = timeOutValue

        End Try


    End Function

    ''' <summary>
    ''' Each range takes a code used for the query and a description used only in the header labels.
    ''' The function returns "ok", tlFensavo.Tl(1662) for an invalid dataset, or a joined error
    ''' text.
    ''' </summary>
    Public Function setup_time_average_report_2(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String, zone_from_description As String, zone_to As String, zone_to_description As String, machine_id_from As String, machine_id_from_description As String, machine_id_to As String, machine_id_to_description As String, start_date As String, stop_date As String, shift_from As Integer, shift_from_description As String, shift_to As Integer, shift_to_description As String, from_setup_type As String, to_setup_type As String, from_stop_reason As String, to_stop_reason As String, strSort_order As String) As String
        Dim return_value As String = "failed"
        Dim timeOutValue As Integer
        Try
            ' The proxy object replaces objws before the timeout is read, so the value saved and
            ' restored belongs to the object actually used.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            timeOutValue = objws.Timeout
            ' This timeout is far longer than the 180000 used by the OEE export.
            objws.Timeout = 960000
            Dim ds_setup_time_average As DataSet = objws.fensavo_report_setup_average_time_3_0_R(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, usFensavo.Username, from_setup_type, to_setup_type, from_stop_reason, to_stop_reason, strSort_order)

            If ds_is_valid(ds_setup_time_average) = True Then

                convertFromLocalToDBTime(ds_setup_time_average)



                Dim rpt As New fensavo_report_setup_time_average_2

                rpt.DataSource = ds_setup_time_average


                rpt.ghSort.GroupFields.Clear()
                ' The group header is regrouped on the column named by strSort_order, so that name
                ' must exist in the returned dataset.
                rpt.ghSort.GroupFields.Add(New GroupField(strSort_order, XRColumnSortOrder.Ascending))

                rpt.lblCompany.Text = StrCompany_name

                ' An empty custom title falls back to tlFensavo.Tl(1082) with no subtitle. A
                ' custom title moves tlFensavo.Tl(1082) into the subtitle.
                If strReport_title = "" Then
                    rpt.lblTitle.Text = tlFensavo.Tl(1082)
                    rpt.lblTitle_extra.Text = ""
                Else
                    rpt.lblTitle.Text = strReport_title
                    rpt.lblTitle_extra.Text = tlFensavo.Tl(1082)
                End If

                rpt.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

                rpt.lblDate.Text = tlFensavo.Tl(41) & ": " & start_date.ToString & " - " & stop_date.ToString
                rpt.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                rpt.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description
                rpt.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description
                rpt.lblMachine.Text = tlFensavo.Tl(1) & ": " & machine_id_from_description & " - " & machine_id_to_description
                ' The label reads as a lower bound and an upper bound on shift, joined by
                ' tlFensavo.Tl(969), for example "Shift >= Day … Shift <= Night".
                rpt.lblShift.Text = tlFensavo.Tl(245) & " >= " & shift_from_description & " " & tlFensavo.Tl(969) & " " & tlFensavo.Tl(245) & " <= " & shift_to_description

                rpt.cellMachine_id.Text = tlFensavo.Tl(1)
                rpt.cellMachine_description.Text = tlFensavo.Tl(19)
                rpt.cellNumber_of_setups.Text = tlFensavo.Tl(1083)
                rpt.cellTotal_setup_time.Text = tlFensavo.Tl(2177)
                rpt.cellAverege_setup_time.Text = tlFensavo.Tl(1082)
                rpt.cellPlaned_setup_time.Text = tlFensavo.Tl(954)
                rpt.cellPlaned_averege_setup_time.Text = tlFensavo.Tl(1366)
                rpt.cellOther_setup_time.Text = tlFensavo.Tl(2178)
                rpt.cellSetup_without_order.Text = tlFensavo.Tl(2179)
                rpt.lblSum.Text = tlFensavo.Tl(459)


                If bolToPdf = True Then
                    ' A separator is added only when neither side already supplies one. For
                    ' example, "C:\out" and "rep" become "C:\out\rep.pdf", while "C:\out\" and
                    ' "rep.pdf" are used unchanged.
                    If strFile_path.EndsWith(Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(Path.DirectorySeparatorChar) = False Then
                        strFile_path = strFile_path & Path.DirectorySeparatorChar
                    End If
                    If strFile_name.EndsWith(".pdf") = False Then
                        strFile_name = strFile_name & ".pdf"
                    End If

                    ' CreateDocument builds the pages before the export, and the report is
                    ' disposed only after the PDF is written.
                    rpt.CreateDocument()
                    rpt.ExportToPdf(strFile_path & strFile_name)
                    rpt.Dispose()
                Else
                    ' In preview mode the report is handed to the print tool and shown with the
                    ' default look and feel.
                    Dim tool1 As ReportPrintTool = New ReportPrintTool(rpt, False)


                    tool1.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
                End If


                return_value = "ok"
            Else
                return_value = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception

            ' Unlike the OEE export, errors here are only logged, with no breadcrumb or Bugsnag
            ' notification.
            logg("Error setup_time_average_report(), " & ex.Message)
            return_value = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)


        Finally
            ' The saved timeout is put back even when the web-service call itself throws.
            objws.Timeout = timeOutValue


        End Try
        Return return_value

    End Function

End Module
