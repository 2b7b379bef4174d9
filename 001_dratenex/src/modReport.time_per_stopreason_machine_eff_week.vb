' Builds four production reports from web-service datasets: a stop-time list grouped by a chosen
' column and then by stop reason, a stop-reason chart, and two weekly machine-efficiency views.
' Each function follows the same path. It saves the web service timeout and raises it, then
' fetches a DataSet for the company and the from/to ranges. It checks the data with DS_is_valid
' and runs convertFromLocalToDBTime, then exports to PDF or opens a window depending on the shared
' bolToPdf flag, using the shared strFile_path, strFile_name and strReport_title. Each returns a
' status string, logs and reports any exception, and restores the timeout in Finally.
Imports System.ComponentModel
Imports dratenex.modShared
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.Charts
Imports DevExpress.DataAccess.Native.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet

Partial Module modReport

    ''' <summary>
    ''' Produces the stop-time list report. It narrows the fetched rows by the machine and
    ''' stop-reason lists, groups them by the column that variants selects and then by stop reason,
    ''' and fills the header labels from the description arguments. Returns "ok" after a PDF export
    ''' or preview. If no rows survive the filters, it returns the translated no-rows text. If an
    ''' exception escapes, it returns the translated error text. The two lists are ByRef but are
    ''' only read here.
    ''' </summary>
    Function time_per_stopreason_report_list_2(ByVal run_time As Boolean, _
                                        ByVal department_from As String, _
                                        ByVal department_from_description As String, _
                                        ByVal department_to As String, _
                                        ByVal department_to_description As String, _
                                        ByVal category_from As String, _
                                        ByVal category_from_description As String, _
                                        ByVal category_to As String, _
                                        ByVal category_to_description As String, _
                                        ByVal zone_from As String, _
                                        ByVal zone_from_description As String, _
                                        ByVal zone_to As String, _
                                        ByVal zone_to_description As String, _
                                        ByVal machine_from As String, _
                                        ByVal machine_from_description As String, _
                                        ByVal machine_to As String, _
                                        ByVal machine_to_description As String, _
                                        ByVal shift_from As String, _
                                        ByVal shift_from_description As String, _
                                        ByVal shift_to As String, _
                                        ByVal shift_to_description As String, _
                                        ByVal start_date As DateTime, _
                                        ByVal stop_date As DateTime, _
                                        ByVal tool_id_from As String, _
                                        ByVal tool_id_to As String, _
                                        ByVal part_no_from As String, _
                                        ByVal part_no_to As String, _
                                        ByVal variants As String, _
                                        ByVal strFrom_card_no As String, _
                                        ByVal strTo_card_no As String, _
                                        ByRef lstMachines As List(Of String), _
                                        ByRef lstStopreasons As List(Of String)) As String

        ' Stays "failed" only if nothing later assigns it. Every branch, including the exception
        ' handler, overwrites it before Return.
        Dim report As String = "failed"
        Dim sort_before As String = ""
        Dim sort_before_appendix As String = ""
        Dim title_standard_text As String = ""
        Dim sort_appendix As String = ""
        ' Holds seconds only briefly. After the rounding below it holds hours, and that value is
        ' what the report shows.
        Dim run_time_seconds As Double
        Dim intTimeout As Integer

        Try

            Dim dsData As DataSet
            ' The previous timeout is saved first so that the Finally block can restore it for
            ' other callers of the shared objws, even when the fetch throws.
            intTimeout = objws.Timeout
            objws.Timeout = 180000
            ' Dates go to the service as invariant "yyyy-MM-dd HH:mm:ss" text. Every range bound
            ' is passed exactly as received.
            dsData = objws.fensavo_report_time_per_stopreason_list_16_1_106(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no)

            ' The run time is fetched only when the caller asked for it. Otherwise
            ' run_time_seconds stays 0 and the run-time labels are hidden further down.
            If run_time = True Then
                run_time_seconds = get_run_time_all_choices(department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date)
                ' Converts seconds to hours with two decimals. For example, 5400 s / 3600 = 1.5,
                ' and 4000 s gives 1.11.
                run_time_seconds = Math.Round(run_time_seconds / 3600, 2)
            End If

            If DS_is_valid(dsData) = True Then
                ' Conversion happens once on the whole dataset before any filtering, so the
                ' filtered copies made below already carry the converted values.
                convertFromLocalToDBTime(dsData)

                Try
                    ' A Nothing or empty machine list leaves the table unfiltered, and so does a
                    ' list containing the "<all>" entry.
                    If lstMachines IsNot Nothing Then
                        If lstMachines.Count > 0 Then
                            Dim filter_text As String = ""

                            If Not lstMachines.Contains("<all>") Then
                                filter_text = filter_text & "("
                                For Each machine In lstMachines
                                    ' Single quotes are doubled so that a machine id such as
                                    ' O'Neil stays a valid DataView string literal. Each id
                                    ' becomes one OR term.
                                    filter_text = filter_text & "machine_id = '" & Replace(machine, "'", "''") & "' or "
                                Next
                                If filter_text.Length > 0 Then
                                    ' Cuts the last three characters, the "or " after the final
                                    ' term. For ids A and B the text becomes "(machine_id = 'A' or
                                    ' machine_id = 'B' )".
                                    filter_text = filter_text.Remove(filter_text.Length - 3)
                                End If
                                filter_text = filter_text & ")"
                            End If

                            If filter_text <> "" Then
                                Dim dataView As New DataView()
                                dataView.Table = dsData.Tables("report_time_per_stopreason")
                                dataView.RowFilter = filter_text

                                ' The original table must be removed before the filtered copy is
                                ' added, because a DataSet cannot hold two tables with the same
                                ' name. ToTable keeps the source table's name, so later lookups by
                                ' name find the filtered rows.
                                dsData.Tables.Remove("report_time_per_stopreason")
                                dsData.Tables.Add(dataView.ToTable())
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try

                Try
                    If lstStopreasons IsNot Nothing Then
                        Dim filter_text As String = ""
                        If lstStopreasons.Count > 0 Then
                            ' This list uses the sentinel "all", not the "<all>" used for
                            ' machines. A list containing "all" means no stop-reason filter.
                            If Not lstStopreasons.Contains("all") Then
                                filter_text = filter_text & "("
                                For Each stopreason In lstStopreasons
                                    filter_text = filter_text & "stop_reason = '" & Replace(stopreason, "'", "''") & "' or "
                                Next
                                If filter_text.Length > 0 Then
                                    filter_text = filter_text.Remove(filter_text.Length - 3)
                                End If
                                filter_text = filter_text & ")"
                            End If
                        End If
                        ' Runs on the table produced by the machine filter when one was applied,
                        ' so both filters combine as AND.
                        If filter_text <> "" Then
                            Dim dataView As New DataView()
                            dataView.Table = dsData.Tables("report_time_per_stopreason")
                            dataView.RowFilter = filter_text

                            dsData.Tables.Remove("report_time_per_stopreason")
                            dsData.Tables.Add(dataView.ToTable())
                        End If
                    End If
                Catch ex As Exception

                End Try

                ' Rows are counted after both filters, so a selection that removes every row
                ' yields the no-rows message instead of an empty report.
                If dsData.Tables("report_time_per_stopreason").Rows.Count > 0 Then
                    Dim report_time_per_stopreason As New fensavo_report_time_per_stopreason_2

                    ' Chooses the grouping column as sort_before plus sort_before_appendix, and
                    ' the description column as sort_before plus "_description". For variant "7"
                    ' these are tool_id and tool_description, and for "3" they are department and
                    ' department_description. Variants "1", "2" and any unknown value group by
                    ' machine_id, differing only in the standard label text.
                    Select Case variants
                        Case "1"
                            sort_before = "machine"
                            sort_before_appendix = "_id"
                            title_standard_text = tlFensavo.Tl(579)
                        Case "2"
                            sort_before = "machine"
                            sort_before_appendix = "_id"
                            title_standard_text = tlFensavo.Tl(1)
                        Case "3"
                            sort_before = "department"
                            title_standard_text = tlFensavo.Tl(2)
                        Case "4"
                            sort_before = "zone"
                            title_standard_text = tlFensavo.Tl(331)
                        Case "5"
                            sort_before = "category"
                            title_standard_text = tlFensavo.Tl(332)
                        Case "6"
                            sort_before = "shift"
                            title_standard_text = tlFensavo.Tl(245)
                        Case "7"
                            sort_before = "tool"
                            sort_before_appendix = "_id"
                            title_standard_text = tlFensavo.Tl(704)
                        Case Else
                            sort_before = "machine"
                            sort_before_appendix = "_id"
                            title_standard_text = tlFensavo.Tl(579)
                    End Select

                    ' Sorts the default view of the first table in the dataset by the grouping
                    ' column.
                    dsData.Tables(0).DefaultView.Sort = sort_before & sort_before_appendix & " ASC"

                    Dim i As Integer = 0
                    Dim run_time_array(0) As Double
                    Dim dictionary As New Dictionary(Of String, Double)

                    For Each row As DataRow In dsData.Tables(0).Rows
                        If dictionary.ContainsKey(row(sort_before & sort_before_appendix)) = False Then
                            dictionary.Add(row(sort_before & sort_before_appendix), 0)
                        End If
                        dictionary(row(sort_before & sort_before_appendix)) += Convert.ToDouble(row("stop_time"))
                    Next

                    ' Copies the per-group totals into run_time_array in dictionary enumeration
                    ' order, growing it by one slot per key. The totals above give [30, 5].
                    For Each pair As KeyValuePair(Of String, Double) In dictionary
                        ReDim Preserve run_time_array(i)
                        run_time_array(i) = pair.Value
                        i = i + 1
                    Next

                    ' Existing group fields are cleared first so that the outer band groups only
                    ' by the chosen column. The inner band then groups each of those groups by
                    ' stop_reason, both ascending.
                    report_time_per_stopreason.ghSort.GroupFields.Clear()
                    report_time_per_stopreason.ghSort.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField(sort_before & sort_before_appendix, DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))

                    report_time_per_stopreason.ghSort_stop_reason.GroupFields.Clear()
                    report_time_per_stopreason.ghSort_stop_reason.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))


                    ' The binding paths are prefixed with the table name
                    ' report_time_per_stopreason, which must match the table name kept through the
                    ' filtering above.
                    report_time_per_stopreason.lblSort.DataBindings.Add("Text", report_time_per_stopreason.DataSource, "report_time_per_stopreason." & sort_before & sort_before_appendix)
                    report_time_per_stopreason.lblSort_description.DataBindings.Add("Text", report_time_per_stopreason.DataSource, "report_time_per_stopreason." & sort_before & "_description")
                    report_time_per_stopreason.DataSource = dsData

                    ' The run-time label, its caption and the separator line show only when
                    ' run_time was requested.
                    report_time_per_stopreason.lblRun_time.Visible = run_time
                    report_time_per_stopreason.lblRun_time_text.Visible = run_time
                    report_time_per_stopreason.lineRun_time.Visible = run_time

                    report_time_per_stopreason.lblCompany.Text = StrCompany_name
                    ' A non-empty shared strReport_title replaces the main title. The standard
                    ' report title then moves to the extra title line.
                    If strReport_title = "" Then
                        report_time_per_stopreason.lblTitle.Text = tlFensavo.Tl(456)
                        report_time_per_stopreason.lblTitle_extra.Text = ""
                    Else
                        report_time_per_stopreason.lblTitle.Text = strReport_title
                        report_time_per_stopreason.lblTitle_extra.Text = tlFensavo.Tl(456)
                    End If
                    report_time_per_stopreason.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    report_time_per_stopreason.lblDate.Text = tlFensavo.Tl(41) & ": " & start_date.ToString & " - " & stop_date.ToString
                    report_time_per_stopreason.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                    report_time_per_stopreason.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description
                    report_time_per_stopreason.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description
                    report_time_per_stopreason.lblMachine.Text = tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description
                    ' The shift line is built as "shift >= from" followed by a connecting word and
                    ' "shift <= to", while the other ranges use "from - to".
                    report_time_per_stopreason.lblShift.Text = tlFensavo.Tl(245) & " >= " & shift_from_description & " " & tlFensavo.Tl(969) & " " & tlFensavo.Tl(245) & " <= " & shift_to_description
                    report_time_per_stopreason.lblTool_id.Text = tlFensavo.Tl(496) & ": " & tool_id_from & " - " & tool_id_to
                    report_time_per_stopreason.lblPart.Text = tlFensavo.Tl(393) & ": " & part_no_from & " - " & part_no_to


                    report_time_per_stopreason.lblStop_reason.Text = tlFensavo.Tl(423)
                    report_time_per_stopreason.lblStop_time.Text = tlFensavo.Tl(58)
                    report_time_per_stopreason.lblStandard.Text = title_standard_text
                    report_time_per_stopreason.lblRun_time_text.Text = tlFensavo.Tl(57)
                    ' Assigns the hour value computed above, or 0 when run time was not requested.
                    report_time_per_stopreason.lblRun_time.Text = run_time_seconds
                    report_time_per_stopreason.lblCount.Text = tlFensavo.Tl(574)
                    report_time_per_stopreason.lblSum_group.Text = tlFensavo.Tl(459)
                    report_time_per_stopreason.lblSum_total.Text = tlFensavo.Tl(459)


                    If bolToPdf = True Then

                        ' Adds a separator unless the path already ends with one or the name
                        ' starts with one. For example, path C:\out and name r become C:\out\ and
                        ' r. The shared strFile_path and strFile_name are changed in place, so
                        ' later reports see the adjusted values.
                        If strFile_path.EndsWith(System.IO.Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(System.IO.Path.DirectorySeparatorChar) = False Then
                            strFile_path = strFile_path & System.IO.Path.DirectorySeparatorChar
                        End If

                        ' The check is case-sensitive, so "r.PDF" becomes "r.PDF.pdf".
                        If Not strFile_name.EndsWith(".pdf") Then
                            strFile_name = strFile_name & ".pdf"
                        End If

                        ' CreateDocument builds the pages from the bound data before the export
                        ' writes them. The report is disposed only on this PDF path.
                        report_time_per_stopreason.CreateDocument()
                        report_time_per_stopreason.ExportToPdf(strFile_path & strFile_name)
                        report_time_per_stopreason.Dispose()
                    Else
                        ' Opens a ribbon preview window for the report instead of writing a file.
                        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report_time_per_stopreason)
                        printTool.ShowRibbonPreview()
                    End If

                    report = "ok"
                Else
                    report = tlFensavo.Tl(1662) 'Inga rader att visa
                End If
            Else
                report = tlFensavo.Tl(1662) 'Inga rader att visa
            End If
        Catch ex As Exception
            ' Logs under the name time_per_stopreason_report_list, then records a breadcrumb and
            ' sends the exception to the error-reporting client. The caller gets the translated
            ' error text in place of "ok".
            logg("Errors occurred in " & "time_per_stopreason_report_list" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            report = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) 'Kontroller finns i versionen
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - " & "time_per_stopreason_report_list", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            ' Runs on success and on failure, returning the shared web service to the timeout it
            ' had before this call.
            objws.Timeout = intTimeout
        End Try


        Return report
    End Function
    ''' <summary>
    ''' Produces the stop-reason chart. The run time in seconds is always fetched and passed on
    ''' unconverted. The run_time flag only decides whether the chart is compact: compact when
    ''' run_time is False.
    ''' </summary>
    Function time_per_stopreason_report_graph(ByVal run_time As Boolean, _
                                               ByVal department_from As String, _
                                               ByVal department_from_description As String, _
                                               ByVal department_to As String, _
                                               ByVal department_to_description As String, _
                                               ByVal category_from As String, _
                                               ByVal category_from_description As String, _
                                               ByVal category_to As String, _
                                               ByVal category_to_description As String, _
                                               ByVal zone_from As String, _
                                               ByVal zone_from_description As String, _
                                               ByVal zone_to As String, _
                                               ByVal zone_to_description As String, _
                                               ByVal machine_from As String, _
                                               ByVal machine_from_description As String, _
                                               ByVal machine_to As String, _
                                               ByVal machine_to_description As String, _
                                               ByVal shift_from As String, _
                                               ByVal shift_from_description As String, _
                                               ByVal shift_to As String, _
                                               ByVal shift_to_description As String, _
                                               ByVal start_date As DateTime, _
                                               ByVal stop_date As DateTime) As String

        Dim dsData As DataSet
        Dim run_time_seconds As Double = 0
        Dim title_text As String = ""
        Dim report As String = "failed"
        Dim compact_chart As Boolean = False
        Dim intTimeout As Integer

        Try

            intTimeout = objws.Timeout
            objws.Timeout = 180000
            ' Uses the same range filters and date format as the list report, but without tool,
            ' part or card ranges.
            dsData = objws.fensavo_report_time_per_stopreason_graph_15_2_15(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"))

            ' Unlike the list report, this value is neither rounded nor converted to hours before
            ' reaching the chart routine.
            run_time_seconds = get_run_time_all_choices(department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date)
            If run_time = True Then
                compact_chart = False
            Else
                compact_chart = True
            End If

            If DS_is_valid(dsData) = True Then

                convertFromLocalToDBTime(dsData)

                ' The title text is built only when the history table has rows. With zero rows,
                ' the chart is still created and shown with an empty title, and the function
                ' returns "ok".
                If dsData.Tables("object_stop_reason_history").Rows.Count > 0 Then
                    title_text = tlFensavo.Tl(456) & Chr(13) & Chr(10) & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & Chr(13) & Chr(10) & tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description
                End If

                ' The chart is set up by chart_default, then chart_color, then
                ' update_statistics_stop_reason_2_6_A. That last call receives the dataset, the
                ' table name object_stop_reason_history, the run time, the compact flag and the
                ' mini chart.
                Dim graph As New frmReports_graph
                chart_default(graph.chReports, title_text, "", "", 0, 0)
                chart_color()
                update_statistics_stop_reason_2_6_A(graph.chReports, dsData, True, "object_stop_reason_history", run_time_seconds, compact_chart, graph.chReports_mini_chart, "")

                ' The paint button is made visible only in compact mode. In full mode it keeps
                ' whatever visibility the form gives it.
                If compact_chart = True Then
                    graph.btnReport_graph_paint.Visible = True
                End If

                graph.lblReports_graph.Text = tlFensavo.Tl(489) 'Diagram

                If bolToPdf = True Then
                    ' Writes the chart using the shared file name and path, then disposes the
                    ' form. Otherwise the form is shown modeless and left to close itself.
                    print_chart_to_pdf(graph.chReports, strFile_name, False, strFile_path)
                    graph.Dispose()
                Else
                    graph.Show()
                End If

                report = "ok"
            Else
                report = tlFensavo.Tl(1662) 'Inga rader att visa
            End If
        Catch ex As Exception
            ' Same failure handling as the list report, logged under this function's name.
            logg("Errors occurred in " & "time_per_stopreason_report_graph" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            report = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) 'Kontroller finns i versionen
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - " & "time_per_stopreason_report_graph", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intTimeout
        End Try

        Return report
    End Function

    ''' <summary>
    ''' Produces the weekly machine-efficiency chart. Here the dates are strings passed to the
    ''' service and into the title unchanged, and the timeout is raised to 600000 for this call.
    ''' Returns "ok" when a chart was exported or shown.
    ''' </summary>
    Function machine_eff_week_report(ByVal department_from As String, _
                                                ByVal department_from_description As String, _
                                                ByVal department_to As String, _
                                                ByVal department_to_description As String, _
                                                ByVal category_from As String, _
                                                ByVal category_from_description As String, _
                                                ByVal category_to As String, _
                                                ByVal category_to_description As String, _
                                                ByVal zone_from As String, _
                                                ByVal zone_from_description As String, _
                                                ByVal zone_to As String, _
                                                ByVal zone_to_description As String, _
                                                ByVal machine_from As String, _
                                                ByVal machine_from_description As String, _
                                                ByVal machine_to As String, _
                                                ByVal machine_to_description As String, _
                                                ByVal shift_from As String, _
                                                ByVal shift_from_description As String, _
                                                ByVal shift_to As String, _
                                                ByVal shift_to_description As String, _
                                                ByVal start_date As String, _
                                                ByVal stop_date As String) As String

        Dim intTimeout As Integer
        Dim dsData As DataSet
        Dim title_text As String = ""
        Dim report As String = "failed"

        Try
            start_date.ToString()
            stop_date.ToString()
            intTimeout = objws.Timeout
            objws.Timeout = 600000
            ' This service variant takes no grouping or availability arguments. The week rows come
            ' back in the table report_stat_view_week.
            dsData = objws.fensavo_report_machine_eff_week_3_0_O(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date)

            If DS_is_valid(dsData) = True Then
                convertFromLocalToDBTime(dsData)
                ' The chart is created only when the week table has rows. Otherwise the translated
                ' no-rows text is returned and no form is opened.
                If dsData.Tables("report_stat_view_week").Rows.Count > 0 Then
                    'Tar fram en titel av objectsen
                    title_text = tlFensavo.Tl(478) & Chr(13) & Chr(10) & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & Chr(13) & Chr(10) & tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description
                    Dim graph As New frmReports_graph
                    ' The chart is prepared with a title, an axis caption and a "%" unit before
                    ' update_statistics_machine_eff_week fills it from the dataset.
                    chart_default(graph.chReports, title_text, tlFensavo.Tl(129), "%", 0, 0)
                    update_statistics_machine_eff_week(graph.chReports, dsData)
                    graph.lblReports_graph.Text = tlFensavo.Tl(489) 'Diagram

                    If bolToPdf = True Then
                        ' Exports through the same routine as the stop-reason chart and disposes
                        ' the form afterwards. Otherwise the form is shown modeless.
                        print_chart_to_pdf(graph.chReports, strFile_name, False, strFile_path)
                        graph.Dispose()
                    Else
                        graph.Show()
                    End If


                    report = "ok"
                Else
                    report = tlFensavo.Tl(1662) 'Inga rader att visa
                End If
            Else
                report = tlFensavo.Tl(1662) 'Inga rader att visa
            End If
        Catch ex As Exception
            logg("Errors occurred in " & "machine_eff_week_report" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            report = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) 'Kontroller finns i versionen
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - " & "machine_eff_week_report", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intTimeout
        End Try

        Return report
    End Function
    ''' <summary>
    ''' Produces the layout-driven weekly availability or run-time report in a report viewer. It can
    ''' also fetch a second period for comparison. Success returns an empty string rather than "ok",
    ''' so callers must treat "" as success for this function.
    ''' </summary>
    Function machine_eff_week_report_2(ByVal department_from As String, _
                                               ByVal department_from_description As String, _
                                               ByVal department_to As String, _
                                               ByVal department_to_description As String, _
                                               ByVal category_from As String, _
                                               ByVal category_from_description As String, _
                                               ByVal category_to As String, _
                                               ByVal category_to_description As String, _
                                               ByVal zone_from As String, _
                                               ByVal zone_from_description As String, _
                                               ByVal zone_to As String, _
                                               ByVal zone_to_description As String, _
                                               ByVal machine_from As String, _
                                               ByVal machine_from_description As String, _
                                               ByVal machine_to As String, _
                                               ByVal machine_to_description As String, _
                                               ByVal shift_from As String, _
                                               ByVal shift_from_description As String, _
                                               ByVal shift_to As String, _
                                               ByVal shift_to_description As String, _
                                               ByVal start_date As String, _
                                               ByVal stop_date As String, _
                                               ByVal layoutId As Integer, _
                                               ByVal group_by_time As Integer, _
                                               ByVal group_by_object As Integer, _
                                               ByVal production_time As Integer, _
                                               ByVal compare_dates As Boolean, _
                                               ByVal secondary_start_date As String, _
                                               ByVal secondary_stop_date As String, _
                                               ByVal secondary_layout As Integer, _
                                               ByVal from_availability_level As Integer, _
                                               ByVal to_availability_level As Integer,
                                               ByVal strDatatype As String) As String

        Dim intTimeout As Integer
        Dim dsData As DataSet
        Dim dsDataSecondary As DataSet = Nothing
        Dim report As String = "failed"

        ' Collects the filter values handed to the viewer as named properties. Dictionary.Add
        ' throws on a repeated key, which would reach the outer handler.
        Dim properties As New Dictionary(Of String, String)

        Try
            start_date.ToString()
            stop_date.ToString()

            intTimeout = objws.Timeout
            objws.Timeout = 600000
            dsData = objws.fensavo_report_machine_eff_week_16_1_27(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level)
            If compare_dates = True Then
                ' The comparison period reuses every filter and grouping argument and changes only
                ' the dates. It is converted only when valid, but it is passed to the viewer as
                ' fetched, possibly Nothing.
                dsDataSecondary = objws.fensavo_report_machine_eff_week_16_1_27(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, secondary_start_date, secondary_stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level)
                If DS_is_valid(dsDataSecondary) = True Then
                    convertFromLocalToDBTime(dsDataSecondary)
                End If
            End If

            ' Only the primary period decides whether the report is shown. An empty comparison
            ' period alone does not stop it.
            If DS_is_valid(dsData) = True Then
                convertFromLocalToDBTime(dsData)
                If dsData.Tables("report_stat_view_week").Rows.Count > 0 Then
                    ' This title text is built but is not passed to the viewer below. The viewer
                    ' receives the properties, data and layouts instead.
                    Dim title_text As String = tlFensavo.Tl(478) & Chr(13) & Chr(10) & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & Chr(13) & Chr(10) & tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & Chr(13) & Chr(10) & tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description

                    properties.Add("Company ID", StrCompany_id)
                    properties.Add("From department", department_from)
                    properties.Add("To department", department_to)
                    properties.Add("From category", category_from)
                    properties.Add("To category", category_to)
                    properties.Add("From zone", zone_from)
                    properties.Add("To zone", zone_to)
                    properties.Add("From machine", machine_from)
                    properties.Add("To machine", machine_to)
                    properties.Add("From shift", shift_from)
                    properties.Add("To shift", shift_to)
                    properties.Add("Start date", start_date)
                    properties.Add("Stop date", stop_date)
                    ' The integer grouping codes are stored as text, because the dictionary holds
                    ' strings.
                    properties.Add("Grupperingsterm, tid", group_by_time)
                    properties.Add("Grupperingsterm, object", group_by_object)
                    ' The comparison dates are added under translated keys only when comparison is
                    ' on, so the viewer sees them only in that mode.
                    If compare_dates = True Then
                        properties.Add(tlFensavo.Tl(3911), secondary_start_date)
                        properties.Add(tlFensavo.Tl(3912), secondary_stop_date)
                    End If
                    Dim reportDesc As String
                    ' Matching ignores case, and any value other than "run_time" gets the same
                    ' description as "availability". A Nothing strDatatype throws here and ends in
                    ' the outer handler.
                    Select Case strDatatype.ToLower
                        Case "availability"
                            reportDesc = tlFensavo.Tl(221)
                        Case "run_time"
                            reportDesc = tlFensavo.Tl(659)
                        Case Else
                            reportDesc = tlFensavo.Tl(221)
                    End Select
                    ' The viewer receives the report key, the properties, both datasets, the
                    ' primary and secondary layout ids and the chosen description.
                    Dim graph = New frmReport_viewer("availability_per_week_report_2", properties, dsData, layoutId, reportDesc, False, dsDataSecondary, secondary_layout, "", True)
                    ' The datatype is passed in its original casing, not the lowered form used for
                    ' the description.
                    graph.AvailabilityDataType = strDatatype
                    ' A non-empty shared strReport_title is forced onto the viewer. Otherwise the
                    ' viewer keeps its own title.
                    If strReport_title <> "" Then
                        graph.forced_title = strReport_title
                    End If
                    If bolToPdf = True Then
                        ' The path and name are joined with a literal backslash, unlike the
                        ' separator check in the list report. The viewer is disposed after
                        ' exporting.
                        graph.export_all(strFile_path & "\" & strFile_name)
                        graph.Dispose()
                    Else
                        ' A modal viewer is disposed once its dialog closes. A modeless viewer
                        ' stays open and is not disposed here.
                        If bolShowModal = True Then
                            graph.ShowDialog()
                            graph.Dispose()
                        Else
                            graph.Show()
                        End If
                    End If
                    report = ""
                Else
                    report = tlFensavo.Tl(1662) 'Inga rader att visa
                End If
            Else
                report = tlFensavo.Tl(1662) 'Inga rader att visa
            End If
        Catch ex As Exception
            ' Same failure handling as the other reports, logged under this function's name.
            ' Because success here returns "", the error text is the only non-empty result apart
            ' from the no-rows text.
            logg("Errors occurred in " & "machine_eff_week_report_2" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            report = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) 'Kontroller finns i versionen
            modBugsnag.LeaveBreadCrumbs("Errors occurred modReport - " & "machine_eff_week_report_2", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            ' Restores the timeout saved before the raise to 600000, whether the fetch succeeded
            ' or threw.
            objws.Timeout = intTimeout
        End Try

        Return report
    End Function
End Module
