' Builds three kinds of reports from data fetched through the shared web service object objws: a
' setup time deviation report rendered as a DevExpress XtraReport, a pivot or graph view of one
' tagged SQL query shown in frmReport_viewer, and a spreadsheet fed by five tagged SQL queries
' shown in frmExcel_viewer. Each function raises objws.Timeout to 600000 while it works and puts
' the saved value back in Finally. When the module-level bolToPdf flag is set, output goes to a
' file built from strFile_path and strFile_name; otherwise it goes to an on-screen viewer. The two
' SQL functions share the module-level dtSQL_tags table, which is cleared, filled through
' add_or_update_sql_tag and copied into the dataset sent with each query. Each function returns
' "ok", a translated status text, or, after an exception has been logged and sent to Bugsnag, a
' combined translated error text.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.IO
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web.Script.Serialization

Partial Module modReport

    ''' <summary>
    ''' Returns "ok" once the report has been exported or handed to the preview, Tl(1662) when the
    ''' service returns an invalid dataset or one whose first table has no rows, and the
    ''' Tl(1663)/Tl(1354) pair on any exception. The *_description arguments are never sent to the
    ''' service; they only fill the header labels.
    ''' </summary>
    Function setup_time_deviation_report(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String,
                                      zone_from_description As String, zone_to As String, zone_to_description As String, machine_from As String, machine_from_description As String, machine_to As String, machine_to_description As String,
                                      start_date As Date, stop_date As Date, setup_type_from As String, setup_type_to As String,
                                         deviation_type As String, allowed_negative_deviation As String, allowed_positive_deviation As String, exclude_short_order As Boolean,
                                      strDate_choice As String, grouping_term As String, show_summation As Boolean) As String


        Dim intOld_timeout As Integer
        Dim strFrom_date, strTo_date As String
        Dim setup_time_dataset As DataSet
        Dim strExec_status As String = "failed"
        Dim dict_params As New Dictionary(Of String, String)

        Try

            ' These label strings use the default Date.ToString format, while the service call
            ' below receives the fixed "yyyy-MM-dd HH:mm:ss" form, so the header can show the
            ' dates differently from the query.
            strFrom_date = start_date.ToString
            strTo_date = stop_date.ToString

            ' The current timeout is saved before the long report call so that Finally can restore
            ' it for whatever uses objws next.
            intOld_timeout = objws.Timeout
            objws.Timeout = 600000
            ' Only the code ranges, the formatted dates, the setup type and deviation settings,
            ' the short-order flag, the date choice and the grouping term reach the service,
            ' together with the company id and key.
            setup_time_dataset = objws.fensavo_report_setup_time_deviation_16_1_16(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to,
                                                         start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation,
                                                         allowed_positive_deviation, exclude_short_order, strDate_choice, grouping_term)

            If ds_is_valid(setup_time_dataset) = True Then

                ' convertFromLocalToDBTime runs on the whole dataset before the row check and
                ' before binding, so the report is built from the dataset after that call.
                convertFromLocalToDBTime(setup_time_dataset)
                ' Only Tables(0) is checked; an empty first table gives the same Tl(1662) status
                ' as an invalid dataset.
                If setup_time_dataset.Tables(0).Rows.Count > 0 Then

                    Dim foo = New fensavo_report_setup_time_deviation
                    ' Grouping on "machine_id" keeps the designed group header and shows per-group
                    ' totals only when show_summation is set. For any other grouping term the
                    ' group fields are cleared, so the header band no longer groups rows.
                    If grouping_term = "machine_id" Then
                        foo.GroupHeader1.Visible = True
                        foo.GroupFooter1.Visible = show_summation
                    Else
                        foo.GroupHeader1.GroupFields.Clear()
                    End If
                    ' The grand total footer follows show_summation whatever the grouping term is.
                    foo.ReportFooter.Visible = show_summation

                    foo.lblCompany.Text = StrCompany_name
                    ' With no module-level custom title, Tl(3569) is the main title and the extra
                    ' line stays blank; with a custom title, that title takes the main line and
                    ' Tl(3569) moves to the extra line.
                    If strReport_title = "" Then
                        foo.lblTitle.Text = tlFensavo.Tl(3569)
                        foo.lblTitle_extra.Text = ""
                    Else
                        foo.lblTitle.Text = strReport_title
                        foo.lblTitle_extra.Text = tlFensavo.Tl(3569)
                    End If
                    ' The creation stamp comes from the local clock at build time, not from the
                    ' data.
                    foo.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    foo.lblDate.Text = tlFensavo.Tl(3629) & ": " & strFrom_date & " - " & strTo_date
                    foo.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                    foo.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description
                    foo.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description
                    foo.lblMachine.Text = tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description
                    ' Column captions come from translation ids, so changing a header means
                    ' changing the Tl id here, not the report layout.
                    foo.cellWork_order.Text = tlFensavo.Tl(109)
                    foo.cellOperation_no.Text = tlFensavo.Tl(603)
                    foo.cellPart_no.Text = tlFensavo.Tl(393)
                    foo.cellPart_description.Text = tlFensavo.Tl(2510)
                    foo.cellSetup_type.Text = tlFensavo.Tl(1442)
                    foo.cellPlanned_setup_time.Text = tlFensavo.Tl(954)
                    foo.cellSetup_time.Text = tlFensavo.Tl(3574)
                    foo.cellDeviation_percentage.Text = tlFensavo.Tl(1044) & " %"
                    foo.cellDeviation_hour.Text = tlFensavo.Tl(1044) & " " & tlFensavo.Tl(633)
                    foo.cellOther_setup_time.Text = tlFensavo.Tl(3571)
                    foo.cellFirst_piece.Text = tlFensavo.Tl(3656)
                    foo.cellEmp_first_piece.Text = tlFensavo.Tl(3657)
                    foo.cellSetup_note.Text = tlFensavo.Tl(3572)
                    ' The group footer (lblPart_*) and report footer (lblFull_*) labels reuse the
                    ' same three text ids; they differ only in the band they sit in.
                    foo.lblPart_sum.Text = tlFensavo.Tl(459)
                    foo.lblPart_average.Text = tlFensavo.Tl(1320)
                    foo.lblPart_count.Text = tlFensavo.Tl(574)
                    foo.lblFull_sum.Text = tlFensavo.Tl(459)
                    foo.lblFull_average.Text = tlFensavo.Tl(1320)
                    foo.lblFull_count.Text = tlFensavo.Tl(574)

                    ' The dataset is bound only after every label has been set, and before either
                    ' the export or the preview step.
                    foo.DataSource = setup_time_dataset

                    If bolToPdf = True Then

                        ' A separator is added only when neither side already supplies one, so
                        ' "out" + "rep" becomes "out\rep" on Windows, while "out" + "\rep" is left
                        ' alone. strFile_path and strFile_name are module-level, so this change
                        ' and the ".pdf" suffix stay in them after the call.
                        If strFile_path.EndsWith(System.IO.Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(System.IO.Path.DirectorySeparatorChar) = False Then
                            strFile_path &= System.IO.Path.DirectorySeparatorChar
                        End If
                        If strFile_name.EndsWith(".pdf") = False Then
                            strFile_name &= ".pdf"
                        End If
                        ' CreateDocument builds the pages before ExportToPdf writes them, and the
                        ' report is disposed once the file is written.
                        foo.CreateDocument()
                        foo.ExportToPdf(strFile_path & strFile_name)
                        foo.Dispose()
                    Else
                        ' In the preview branch the report is not disposed here; it is passed to
                        ' the ribbon preview.
                        Dim tool As ReportPrintTool = New ReportPrintTool(foo)
                        tool.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
                    End If

                    strExec_status = "ok"
                Else
                    strExec_status = tlFensavo.Tl(1662)
                End If
            Else
                strExec_status = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            ' The failure is logged locally, left as a breadcrumb and sent to Bugsnag, and the
            ' caller gets the two translated texts joined by ", ".
            logg("Errors occurred in setup_time_deviation_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strExec_status = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - setup_time_deviation_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Runs on every exit path, so the shared proxy never keeps the raised timeout.
            objws.Timeout = intOld_timeout
        End Try

        Return strExec_status


    End Function

    ''' <summary>
    ''' Sends one stored query, identified by strSql_query_no, to the service with the filter values
    ''' as tags. It strips several columns from the first result table and opens frmReport_viewer in
    ''' pivot or graph mode, depending on bolPivot_graph. The strReport_title parameter hides the
    ''' module-level field of the same name inside this function.
    ''' </summary>
    Private Function sql_pivot_graph(strDepartment_from As String, strDepartment_description_from As String, strDepartment_to As String, strDepartment_description_to As String, strCategory_from As String, strCategory_description_from As String, strCategory_to As String, strCategory_description_to As String, strZone_from As String, strZone_description_from As String, strZone_to As String, strZone_description_to As String, strMachine_from As String, strMachine_description_from As String, strMachine_to As String, strMachine_description_to As String, strStart_date As String, strStop_date As String, intFrom_shift As Integer, intTo_shift As Integer, strSql_query_no As String, layoutId As Integer, strReport_title As String, bolPivot_graph As Boolean) As String

        Dim strExec_status As String, tagging_and_sql_dataset As DataSet = New DataSet, strSql_custom_1 As DataSet
        Dim intOld_timeout As Integer
        Dim dictParams As New Dictionary(Of String, String)


        strExec_status = "failed"
        Try


            intOld_timeout = objws.Timeout
            objws.Timeout = 600000

            ' dtSQL_tags is shared at module level, so it is cleared first and tags from an
            ' earlier report cannot leak into this query.
            dtSQL_tags.Clear()
            add_or_update_sql_tag("department_from", strDepartment_from)
            add_or_update_sql_tag("department_to", strDepartment_to)
            add_or_update_sql_tag("category_from", strCategory_from)
            add_or_update_sql_tag("category_to", strCategory_to)
            add_or_update_sql_tag("zone_from", strZone_from)
            add_or_update_sql_tag("zone_to", strZone_to)
            add_or_update_sql_tag("machine_id_from", strMachine_from)
            add_or_update_sql_tag("machine_id_to", strMachine_to)
            add_or_update_sql_tag("start_date", strStart_date)
            add_or_update_sql_tag("stop_date", strStop_date)
            add_or_update_sql_tag("from_shift", intFrom_shift)
            add_or_update_sql_tag("to_shift", intTo_shift)
            ' The query number is sent both as the "sql_query" tag and as the direct call argument
            ' below.
            add_or_update_sql_tag("sql_query", strSql_query_no)
            dtSQL_tags.TableName = "SQL_tags"
            ' A copy is added because a DataTable can belong to only one DataSet; adding the
            ' shared table itself would throw on a later call once it already sat in an earlier
            ' dataset.
            tagging_and_sql_dataset.Tables.Add(dtSQL_tags.Copy)

            strSql_custom_1 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                      strSql_query_no, tagging_and_sql_dataset)

            If strSql_custom_1 IsNot Nothing Then

                ' A result without a "call_status" table ends in the Tl(1663) message below; a
                ' first table with no rows gives the Tl(1662) "no data" message.
                If strSql_custom_1.Tables.Contains("call_status") Then

                    If strSql_custom_1.Tables(0).Rows.Count = 0 Then
                        strExec_status = tlFensavo.Tl(1662)
                        ' Returning inside Try still runs Finally, so the timeout is restored on
                        ' this early exit too.
                        Return strExec_status
                    Else
                        convertFromLocalToDBTime(strSql_custom_1)

                        ' These columns are removed only if the query returned them, so queries
                        ' that omit any of them work unchanged; the viewer never sees the ones
                        ' that are removed.
                        If strSql_custom_1.Tables(0).Columns.Contains("record_no") = True Then
                            strSql_custom_1.Tables(0).Columns.Remove("record_no")
                        End If
                        If strSql_custom_1.Tables(0).Columns.Contains("company_id") = True Then
                            strSql_custom_1.Tables(0).Columns.Remove("company_id")
                        End If

                        If strSql_custom_1.Tables(0).Columns.Contains("zone") = True Then
                            strSql_custom_1.Tables(0).Columns.Remove("zone")
                        End If
                        If strSql_custom_1.Tables(0).Columns.Contains("category") = True Then
                            strSql_custom_1.Tables(0).Columns.Remove("category")
                        End If
                        If strSql_custom_1.Tables(0).Columns.Contains("department") = True Then
                            strSql_custom_1.Tables(0).Columns.Remove("department")
                        End If

                        ' Keys are "From "/"Tom " plus a translated term. Dictionary.Add throws on
                        ' a duplicate key, so two Tl ids that translate to the same text would
                        ' send the call to Catch.
                        dictParams.Add("From " & tlFensavo.Tl(2), strDepartment_description_from)
                        dictParams.Add("Tom " & tlFensavo.Tl(2), strDepartment_description_to)
                        dictParams.Add("From " & tlFensavo.Tl(332), strCategory_description_from)
                        dictParams.Add("Tom " & tlFensavo.Tl(332), strCategory_description_to)
                        dictParams.Add("From " & tlFensavo.Tl(331), strZone_description_from)
                        dictParams.Add("Tom " & tlFensavo.Tl(331), strZone_description_to)
                        dictParams.Add("From " & tlFensavo.Tl(1), strMachine_description_from)
                        dictParams.Add("Tom " & tlFensavo.Tl(1), strMachine_description_to)
                        dictParams.Add("From " & tlFensavo.Tl(41), strStart_date)
                        dictParams.Add("Tom " & tlFensavo.Tl(41), strStop_date)
                        ' The executed SQL text is read from the "SQL" column of the first
                        ' call_status row; a call_status table with no rows throws here and ends
                        ' in Catch.
                        dictParams.Add("SQL [" & strSql_query_no & "]", strSql_custom_1.Tables("call_status").Rows(0).Item("SQL"))

                        ' layoutId and bolPivot_graph pass straight through to the viewer, and
                        ' Tl(4320) is passed as the viewer's title text.
                        Dim frmReport_viewer As frmReport_viewer = New frmReport_viewer("sql_pivot_graph", dictParams, strSql_custom_1, layoutId, tlFensavo.Tl(4320), False, Nothing, -1, "", bolPivot_graph)
                        ' An empty parameter title keeps the viewer's own title; any other text is
                        ' forced over it.
                        If strReport_title <> "" Then
                            frmReport_viewer.forced_title = strReport_title
                        End If
                        If bolToPdf = True Then
                            ' Unlike the other two functions, the path is joined with a literal
                            ' backslash and no extension is added; export_all receives the name as
                            ' given.
                            frmReport_viewer.export_all(strFile_path & "\" & strFile_name)
                            frmReport_viewer.Dispose()
                        Else
                            ' A modal viewer is disposed once it closes; a modeless one stays open
                            ' and is left to its own lifetime.
                            If bolShowModal = True Then
                                frmReport_viewer.ShowDialog()
                                frmReport_viewer.Dispose()
                            Else
                                frmReport_viewer.Show()
                            End If
                        End If
                        strExec_status = "ok"

                    End If

                Else
                    strExec_status = tlFensavo.Tl(1663)
                End If

            Else
                strExec_status = tlFensavo.Tl(1663)
            End If

        Catch ex As Exception
            logg("Errors occurred in sql_pivot_graph, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strExec_status = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - sql_pivot_graph", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intOld_timeout
        End Try

        Return strExec_status

    End Function

    ''' <summary>
    ''' Runs five stored queries with the same tag set, optionally loads a stored workbook template,
    ''' and feeds all five results to frmExcel_viewer, which is either saved as .xlsx or shown.
    ''' </summary>
    Private Function sql_excel(strDepartment_from As String, strDepartment_description_from As String, strDepartment_to As String, strDepartment_description_to As String, strCategory_from As String, strCategory_description_from As String, strCategory_to As String, strCategory_description_to As String, strZone_from As String, strZone_description_from As String, strZone_to As String, strZone_description_to As String, strMachine_from As String, strMachine_description_from As String, strMachine_to As String, strMachine_description_to As String, strStart_date As String, strStop_date As String, intFrom_shift As Integer, intTo_shift As Integer, strSql_query_1 As String, strSql_query_2 As String, strSql_query_3 As String, strSql_query_4 As String, strSql_query_5 As String, strSql_template As String, strReport_title As String, strPart_from As String, strPart_to As String) As String

        Dim strExec_status As String, tagging_and_sql_dataset As DataSet = New DataSet, strSql_custom_1, strSql_custom_2, strSql_custom_3, strSql_custom_4, strSql_custom_5 As DataSet
        Dim intOld_timeout As Integer
        Dim dictParams As New Dictionary(Of String, String)


        strExec_status = "failed"
        Try


            intOld_timeout = objws.Timeout
            objws.Timeout = 600000

            dtSQL_tags.Clear()
            add_or_update_sql_tag("department_from", strDepartment_from)
            add_or_update_sql_tag("department_to", strDepartment_to)
            add_or_update_sql_tag("category_from", strCategory_from)
            add_or_update_sql_tag("category_to", strCategory_to)
            add_or_update_sql_tag("zone_from", strZone_from)
            add_or_update_sql_tag("zone_to", strZone_to)
            add_or_update_sql_tag("machine_id_from", strMachine_from)
            add_or_update_sql_tag("machine_id_to", strMachine_to)
            add_or_update_sql_tag("start_date", strStart_date)
            add_or_update_sql_tag("stop_date", strStop_date)
            add_or_update_sql_tag("from_shift", intFrom_shift)
            add_or_update_sql_tag("to_shift", intTo_shift)
            ' This function sends two more tags than sql_pivot_graph, the part range bounds.
            add_or_update_sql_tag("part_from", strPart_from)
            add_or_update_sql_tag("part_to", strPart_to)
            ' Only the first query number is stored in the "sql_query" tag, yet the same tag
            ' dataset goes with all five calls.
            add_or_update_sql_tag("sql_query", strSql_query_1)
            dtSQL_tags.TableName = "SQL_tags"
            tagging_and_sql_dataset.Tables.Add(dtSQL_tags.Copy)

            ' The five calls run one after another under the raised timeout; an exception in any
            ' of them skips the rest and goes to Catch.
            strSql_custom_1 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                      strSql_query_1, tagging_and_sql_dataset)
            strSql_custom_2 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                      strSql_query_2, tagging_and_sql_dataset)
            strSql_custom_3 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                     strSql_query_3, tagging_and_sql_dataset)
            strSql_custom_4 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                     strSql_query_4, tagging_and_sql_dataset)
            strSql_custom_5 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key,
                                                                     strSql_query_5, tagging_and_sql_dataset)


            ' Or evaluates all five checks and opens the viewer if any single result is valid. For
            ' example, if only query 3 is valid, all five datasets, invalid ones included, are
            ' still passed on. If none is valid, the status is Tl(1663), not the "no data"
            ' Tl(1662).
            If ds_is_valid(strSql_custom_1) = True Or ds_is_valid(strSql_custom_2) = True Or ds_is_valid(strSql_custom_3) = True Or ds_is_valid(strSql_custom_4) = True Or ds_is_valid(strSql_custom_5) = True Then
                Dim frmExcel_viewer As frmExcel_viewer = New frmExcel_viewer
                ' "-1" means no template. Both nested Catch blocks swallow errors, so a missing
                ' file or a failed load falls back to the viewer without a template.
                If strSql_template <> "-1" Then
                    Try
                        Dim stemplate_dataset As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, strSql_template)
                        If ds_is_valid(stemplate_dataset) = True Then
                            Try
                                ' The template bytes come from the "data" column of the first row
                                ' of the returned file dataset.
                                frmExcel_viewer.load_template(stemplate_dataset.Tables(0).Rows(0)("data"))
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try

                End If
                ' Data is entered only after any template has been loaded.
                frmExcel_viewer.enter_datasources(strSql_custom_1, strSql_custom_2, strSql_custom_3, strSql_custom_4, strSql_custom_5)
                If bolToPdf = True Then
                    ' A local copy is built here, so the module-level strFile_path and
                    ' strFile_name keep their values, unlike in setup_time_deviation_report.
                    ' Despite the flag's name, this branch writes an .xlsx workbook.
                    Dim strExcel_path As String = strFile_path
                    If strExcel_path.EndsWith(System.IO.Path.DirectorySeparatorChar) = False Then
                        strExcel_path &= System.IO.Path.DirectorySeparatorChar
                    End If
                    strExcel_path &= strFile_name
                    If strExcel_path.EndsWith(".xlsx") = False Then
                        strExcel_path &= ".xlsx"
                    End If
                    ' The whole workbook behind the control's active sheet is saved, and the form
                    ' is disposed without ever being shown.
                    frmExcel_viewer.scControl.ActiveWorksheet.Workbook.SaveDocument(strExcel_path)
                    frmExcel_viewer.Dispose()
                    strExec_status = "ok"
                Else
                    ' The viewer is shown modeless and is not disposed here.
                    frmExcel_viewer.Show()
                    strExec_status = "ok"
                End If


            Else
                strExec_status = tlFensavo.Tl(1663)
            End If

        Catch ex As Exception
            logg("Errors occurred in modReport - sql_excel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strExec_status = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - sql_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Restores the saved timeout on success, on failure and on the all-invalid path alike.
            objws.Timeout = intOld_timeout
        End Try

        Return strExec_status

    End Function

End Module
