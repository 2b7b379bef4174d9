' Builds machine reports for the client: time-axis charts with hourly tick labels and run/stop
' values, a stop-reason list report, and machine efficiency and machine analysis graphs. The
' report functions read shared module state: objws for service calls, the company id and key,
' bolToPdf to choose between exporting a PDF to strFile_path plus strFile_name and opening an
' interactive window, and tlFensavo for translated texts. stopreason_stop_list_2,
' machine_eff_per_24_report and machine_analys_report return "ok" on success, or a translated
' error text after logging and notifying Bugsnag. The first two can also return a translated
' no-data text, and they raise the service timeout, then restore the saved value in a Finally
' block.
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel
Imports System.IO
Imports dotnetCHARTING.WinForms

Partial Module modReport

    ''' <summary>
    ''' Adds one labelled extra tick per hour at positions 0 to days*24 inclusive, so days = 2 gives
    ''' 49 ticks. Each label pairs a date with an hour counter that starts at 00:00, whatever the
    ''' time in start_date, and wraps after 23. The date offset is 0 for ticks 0–23, becomes 1 at
    ''' tick 24 and stays at 1 from then on.
    ''' </summary>
    Public Sub time_axis_analysis_2_days_labels(the_chart As Chart, start_date As String, days As Integer)
        Dim dtTimestamp, dtDate, dtTemp As Date
        Dim cnt As Integer
        Dim strTimestamp As String
        Dim hour_controller As Integer = 0
        Dim day_controller As Integer = 0
        ' start_date must be a string VB can convert to Date, otherwise CType throws out of this
        ' sub, since there is no Try here.
        dtTemp = (CType(start_date, Date))
        dtDate = (CType(start_date, Date))

        For cnt = 0 To (days * 24)
            ' Moves the label date to the following day once the first 24 hourly ticks are placed;
            ' e.g. tick 23 reads the start date with 23:00, and tick 24 reads the next date with
            ' 00:00.
            If cnt = 24 Then
                day_controller = 1
            End If
            dtTimestamp = DateAdd(DateInterval.Day, day_controller, dtTemp)
            dtDate = CType(dtTimestamp.ToString, Date)
            ' Pads single-digit hours so the label always has two digits, e.g. 7 becomes 07:00
            ' while 15 stays 15:00.
            If hour_controller < 10 Then
                strTimestamp = "0" & hour_controller.ToString & ":00"
            Else
                strTimestamp = hour_controller.ToString & ":00"
            End If
            ' The tick is created at axis value cnt, so tick positions are hour indexes counted
            ' from the start.
            Dim newTick As New AxisTick(cnt)
            newTick.Label.Text = CType(dtDate, String) & " " & (strTimestamp)
            the_chart.XAxis.ExtraTicks.Add(newTick)
            hour_controller += 1
            ' Wraps the hour counter back to 0 after 23 so labels cycle through 00:00 to 23:00.
            If hour_controller = 24 Then
                hour_controller = 0
            End If
        Next
        the_chart.RefreshChart()
    End Sub
    ''' <summary>
    ''' Adds one series per row of report_time_axis_analysis, each holding a single element named
    ''' machine_description. Rows with status R plot tot_run_time in green and rows with status S
    ''' plot tot_stop_time in red, both converted from seconds to hours (5400 s gives 1.5). Rows
    ''' with any other status add nothing. Series are gathered first and then appended, and existing
    ''' chart series are not cleared.
    ''' </summary>
    Public Sub update_time_axis_analysis(the_chart As dotnetCHARTING.WinForms.Chart, Report As DataSet, machine_description As String)
        Dim cnt As Integer = 0
        Dim value As String = 0
        Dim chart_series As dotnetCHARTING.WinForms.Series
        Dim chart_element As dotnetCHARTING.WinForms.Element
        Dim series_collection As New dotnetCHARTING.WinForms.SeriesCollection
        Dim dtrHour As DataRow
        Try
            the_chart.XAxis.ClearValues = True

            For Each dtrHour In Report.Tables("report_time_axis_analysis").Rows
                chart_series = New dotnetCHARTING.WinForms.Series()
                chart_element = New dotnetCHARTING.WinForms.Element()
                chart_element.Name = machine_description
                ' cnt advances in step with the For Each, so Rows(cnt) is the same row as dtrHour.
                If Report.Tables("report_time_axis_analysis").Rows(cnt)("status") = "R" Then
                    chart_element.YValue = Report.Tables("report_time_axis_analysis").Rows(cnt)("tot_run_time") / 3600
                    chart_element.Color = Color.Green
                    chart_series.Elements.Add(chart_element)
                    series_collection.Add(chart_series)
                ElseIf Report.Tables("report_time_axis_analysis").Rows(cnt)("status") = "S" Then
                    chart_element.YValue = Report.Tables("report_time_axis_analysis").Rows(cnt)("tot_stop_time") / 3600
                    chart_element.Color = Color.Red
                    chart_series.Elements.Add(chart_element)
                    series_collection.Add(chart_series)
                End If
                cnt += 1
            Next
            ' Each R or S row got its own series, so the chart receives them in row order.
            For cnt = 0 To (series_collection.Count - 1)
                the_chart.SeriesCollection.Add(series_collection.Item(cnt))
            Next
            the_chart.RefreshChart()
        Catch ex As Exception
            ' Failures are only logged; if one happens while rows are read, the chart gets no new
            ' series, because series are added only after that loop.
            logg("Error update_time_axis_analysis, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Applies the shared time-axis settings. Chart type, shading mode, tick label mode and axis
    ''' scale are set from numeric enum values, the X axis interval comes from the caller, tick
    ''' labels are tilted 45 degrees and the legend is hidden.
    ''' </summary>
    Public Sub time_axis_analysis_standard(the_chart As Chart, interval As Integer)
        the_chart.Type = 2
        the_chart.ShadingEffectMode = 0
        the_chart.XAxis.ClearValues = True
        the_chart.XAxis.Interval = interval
        the_chart.XAxis.TickLabelMode = 1
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.XAxis.Scale = CType(4, dotnetCHARTING.WinForms.Scale)
        the_chart.LegendBox.Visible = False
    End Sub
    Public Function machine_earned_hour_report(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String, zone_from_description As String, zone_to As String, zone_to_description As String, machine_from As String, machine_from_description As String, machine_to As String, machine_to_description As String, shift_from As String, shift_from_description As String, shift_to As String, shift_to_description As String, start_date As Date, stop_date As Date) As String

    End Function
    ''' <summary>
    ''' Builds the stop-reason list report. It first asks the service for the machines in the
    ''' department, category and zone ranges. It then calls the stop-list service once with an empty
    ''' object and flag 1, and once per selected machine with flag 0. ds1 is replaced on each of
    ''' those calls, and only the stop-reason list fetched afterwards feeds the report. That list is
    ''' optionally narrowed by stop reasons, stop groups and a minimum stop count per machine, then
    ''' previewed or exported to PDF.
    ''' </summary>
    Public Function stopreason_stop_list_2(start_date As Date, stop_date As Date, department_from As String, department_to As String, machine_from As String, machine_to As String, department_from_description As String, department_to_description As String, machine_from_description As String, machine_to_description As String, zone_from As String, zone_to As String, zone_description_from As String, zone_description_to As String, category_from As String, category_to As String, category_description_from As String, category_description_to As String, shift_from As Integer, shift_from_description As String, shift_to As Integer, shift_to_description As String, stop_reason As String, part_from As String, part_to As String, wo_from As String, wo_to As String, exclude_stops As Integer, lstStopreasons As List(Of String), lstStopreason_groups As List(Of String), intNr_of_stop_greater_than As Integer) As String
        Dim dsReport As New DataSet
        Dim cnt1 As Integer = 0
        Dim strStatus As String = "failed"
        Dim intOldtimeout1 As Integer
        Dim strStart_date, strStop_date As String
        Try
            ' The previous timeout is saved so the Finally block can restore it even when a
            ' service call throws.
            intOldtimeout1 = objws.Timeout
            ' These default-format strings are used only for the date label; the service gets
            ' yyyy-MM-dd HH:mm:ss.
            strStart_date = start_date.ToString()
            strStop_date = stop_date.ToString()
            objws.Timeout = 180000
            dsReport = objws.get_machine_selection(StrCompany_id, StrCompany_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, "")
            convertFromLocalToDBTime(dsReport)
            Dim ds1 As DataSet = objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, "", start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_reason, usFensavo.Username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, 1, 0)
            convertFromLocalToDBTime(ds1)
            ' Runs once for every selected machine; with no machines selected, only the first call
            ' above is made.
            While cnt1 < dsReport.Tables(0).Rows.Count
                ds1 = objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, dsReport.Tables(0).Rows(cnt1)("object_no"), start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_reason, usFensavo.Username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, 0, 0)
                convertFromLocalToDBTime(ds1)
                cnt1 += 1
                ' Progress text is set only in interactive mode, showing machines done against the
                ' total.
                If bolToPdf = False Then frmClient.set_status_text(tlFensavo.Tl(1748) & " " & cnt1 & " " & tlFensavo.Tl(1069) & " " & dsReport.Tables(0).Rows.Count.ToString())
            End While
            '--- get all stop reasons ---
            ds1 = objws.get_stop_reason_list_result(StrCompany_id, StrCompany_key, "normal", stop_reason, usFensavo.Username, "report_stopreason_list")
            ' When the list is not valid, the user gets a message box in interactive mode only,
            ' and the no-data text is returned.
            If ds_is_valid(ds1) Then
                convertFromLocalToDBTime(ds1)
                '--- filter stop groups ---
                If Not lstStopreason_groups Is Nothing And Not lstStopreasons Is Nothing Then
                    Dim dv As New DataView(ds1.Tables("report_stopreason_list"))
                    Dim strStop_group As String = ""
                    If lstStopreasons.Count > 0 Then
                        ' A list holding "all" adds no condition. Otherwise values are OR-ed, e.g.
                        ' {"A","B"} gives (stop_reason = 'A' or stop_reason = 'B' ), because
                        ' Remove(Length - 3) cuts the trailing "or " but leaves the space before
                        ' it.
                        If Not lstStopreasons.Contains("all") Then
                            strStop_group &= "("
                            For Each sStopreason As String In lstStopreasons
                                strStop_group &= "stop_reason = '" & If(sStopreason, "").Replace("'", "''") & "' or "
                            Next
                            If strStop_group.Length > 0 Then strStop_group = strStop_group.Remove(strStop_group.Length - 3)
                            strStop_group &= ")"
                        End If
                    End If
                    If lstStopreason_groups.Count > 0 Then
                        If Not lstStopreason_groups.Contains("all") Then
                            ' The group condition is joined to the reason condition with and, so a
                            ' row must match both when both lists are restricted.
                            If strStop_group.Length > 0 Then strStop_group &= " and "
                            strStop_group &= "("
                            For Each sStop_group As String In lstStopreason_groups
                                strStop_group &= "stop_group = '" & If(sStop_group, "").Replace("'", "''") & "' or "
                            Next
                            If strStop_group.Length > 0 Then strStop_group = strStop_group.Remove(strStop_group.Length - 3)
                            strStop_group &= ")"
                        End If
                    End If

                    ' A value of 0 turns the minimum-stops filter off.
                    If intNr_of_stop_greater_than <> 0 Then
                        '--- exclude machines with less than x stops ---
                        ' 1. group all machines with total stops greater than x
                        Dim dtTable As DataTable = dv.ToTable()
                        Dim dictMachineID_TotalStops As New Dictionary(Of String, Integer)
                        For Each dtrRow As DataRow In dtTable.Rows
                            ' Sums nr_of_stops per machine_id; e.g. two rows for one machine with
                            ' 3 and 4 stops total 7.
                            If dictMachineID_TotalStops.ContainsKey(dtrRow("machine_id")) Then
                                dictMachineID_TotalStops(dtrRow("machine_id")) += dtrRow("nr_of_stops")
                            Else
                                dictMachineID_TotalStops.Add(dtrRow("machine_id"), dtrRow("nr_of_stops"))
                            End If
                        Next
                        Dim strMachine_filter As String = ""
                        strMachine_filter &= "("
                        For Each kvpMachine As KeyValuePair(Of String, Integer) In dictMachineID_TotalStops
                            ' The comparison is strictly greater: with a limit of 7, a machine
                            ' totalling 7 is left out while one totalling 8 is kept.
                            If kvpMachine.Value > intNr_of_stop_greater_than Then
                                strMachine_filter &= "machine_id = '" & If(kvpMachine.Key, "").Replace("'", "''") & "' or "
                            End If
                        Next
                        ' A length of 1 means only the opening "(" is there, i.e. no machine
                        ' passed the limit.
                        If strMachine_filter.Length > 1 Then
                            strMachine_filter = strMachine_filter.Remove(strMachine_filter.Length - 3)
                        End If
                        If strStop_group.Length > 0 Then strStop_group &= " and "
                        If strMachine_filter.Length > 1 Then
                            strMachine_filter &= ")"
                            strStop_group &= strMachine_filter
                        Else
                            ' -1 = 1 is never true, so when no machine passes the limit the filter
                            ' keeps no rows and the no-data text is returned below.
                            strStop_group &= " -1 = 1"
                        End If
                        ' 2. filter out all machines with total stop less than x
                        '--- end of exclude machines with less than x stops ---
                    End If

                    ' An empty expression leaves the view unfiltered, e.g. when both lists hold
                    ' "all" and the minimum is 0.
                    dv.RowFilter = strStop_group
                    '--- Refresh data to report ---
                    ds1.Tables.Remove("report_stopreason_list")
                    ds1.Tables.Add(dv.ToTable)
                End If
                If ds1.Tables("report_stopreason_list").Rows.Count > 0 Then
                    Dim report_stop_list As New fensavo_report_stop_list_2
                    report_stop_list.lblCompany.Text = StrCompany_name
                    ' With no custom title, the translated stop-list text becomes the title; with
                    ' a custom title, that title leads and the stop-list text moves to the extra
                    ' line.
                    If strReport_title = "" Then
                        report_stop_list.lblTitle.Text = tlFensavo.Tl(559)
                        report_stop_list.lblTitle_extra.Text = ""
                    Else
                        report_stop_list.lblTitle.Text = strReport_title
                        report_stop_list.lblTitle_extra.Text = tlFensavo.Tl(559) ' "Stopplista"
                    End If
                    report_stop_list.lblCreated_date.Text = Now().ToString("yyyy-MM-dd HH:mm:ss")
                    report_stop_list.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date & " - " & strStop_date
                    report_stop_list.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                    report_stop_list.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_description_from & " - " & zone_description_to
                    report_stop_list.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_description_from & " - " & category_description_to
                    report_stop_list.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description
                    report_stop_list.lblShift.Text = tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description
                    report_stop_list.lblParts.Text = tlFensavo.Tl(604) & ": " & part_from & " - " & part_to
                    report_stop_list.lblWo.Text = tlFensavo.Tl(2832) & ": " & wo_from & " - " & wo_to
                    report_stop_list.lblExclude_stops.Text = tlFensavo.Tl(4234) & " " & exclude_stops & "s"

                    report_stop_list.lblFrom.Text = tlFensavo.Tl(77)
                    report_stop_list.lblTom.Text = tlFensavo.Tl(78)
                    report_stop_list.lblStopp_time.Text = tlFensavo.Tl(217)
                    report_stop_list.lblStop_description.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(19)
                    report_stop_list.lblPart_no.Text = tlFensavo.Tl(393)
                    report_stop_list.lblMachine.Text = tlFensavo.Tl(1) & ": "
                    report_stop_list.lblSum.Text = tlFensavo.Tl(459)
                    report_stop_list.DataSource = ds1
                    If bolToPdf Then
                        ' Inserts a directory separator between path and name unless one side
                        ' already has it, and forces the .pdf extension; e.g. path C:\out and name
                        ' stops give C:\out\stops.pdf.
                        If strFile_path.EndsWith(Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(Path.DirectorySeparatorChar) = False Then strFile_path &= Path.DirectorySeparatorChar
                        If strFile_name.EndsWith(".pdf") = False Then strFile_name &= ".pdf"
                        ' The document is built before export, and the report is disposed once the
                        ' file is written.
                        report_stop_list.CreateDocument()
                        report_stop_list.ExportToPdf(strFile_path & strFile_name)
                        report_stop_list.Dispose()
                    Else
                        ' In interactive mode the report opens in a ribbon preview window and is
                        ' not disposed here.
                        Dim report_tool As New ReportPrintTool(report_stop_list, False)
                        report_tool.ShowRibbonPreview(UserLookAndFeel.Default)
                    End If
                    strStatus = "ok"
                Else
                    strStatus = tlFensavo.Tl(1662)
                End If
            Else
                If bolToPdf = False Then MsgBox(tlFensavo.Tl(475), , tlFensavo.Tl(34))
                strStatus = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in stopreasons_stop_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - stopreasons_stop_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' Any exception yields a translated error status instead of propagating, and the
            ' Finally below still restores the timeout.
            strStatus = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            objws.Timeout = intOldtimeout1
        End Try
        Return strStatus
    End Function
    ''' <summary>
    ''' Fetches machine efficiency per interval for the selected ranges, grouped by
    ''' intGrouping_criteria, and draws it as a percentage chart in a graph form. A valid answer
    ''' with no rows in object_transaction_hour returns the no-data text, and no form is shown.
    ''' </summary>
    Public Function machine_eff_per_24_report(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String, zone_from_description As String, zone_to As String, zone_to_description As String, machine_from As String, machine_from_description As String, machine_to As String, machine_to_description As String, shift_from As String, shift_from_description As String, shift_to As String, shift_to_description As String, start_date As Date, stop_date As Date, intGrouping_criteria As Integer, strGrouping_criteria_description As String) As String
        Dim intTimeout As Integer
        Dim dsReport As DataSet
        Dim strSubTitle, strStatus, strTitle As String
        strStatus = "failed"
        strTitle = ""
        Try
            intTimeout = objws.Timeout
            Dim strStart_date As String = start_date.ToString()
            Dim strStop_date As String = stop_date.ToString()
            objws.Timeout = 180000
            dsReport = objws.fensavo_report_machine_eff_per_interval(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), intGrouping_criteria)
            If ds_is_valid(dsReport) Then
                convertFromLocalToDBTime(dsReport)
                If dsReport.Tables("object_transaction_hour").Rows.Count > 0 Then
                    strSubTitle = tlFensavo.Tl(487) & " " & vbNewLine &
                        tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbNewLine &
                        tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & vbNewLine &
                        tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & vbNewLine &
                        tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & vbNewLine &
                        tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & vbNewLine &
                        tlFensavo.Tl(3194) & ": " & strGrouping_criteria_description
                    Dim new_frmReports_graph As New frmReports_graph
                    ' Criteria 1 to 5 each pick a translated chart title; any other value leaves
                    ' the title empty, while the service call still receives that value.
                    Select Case intGrouping_criteria
                        Case 1 ' group by hour
                            strTitle = tlFensavo.Tl(242)
                        Case 2 ' group by day
                            strTitle = tlFensavo.Tl(3196)
                        Case 3 ' group by week
                            strTitle = tlFensavo.Tl(3197)
                        Case 4
                            strTitle = tlFensavo.Tl(3198)
                        Case 5
                            strTitle = tlFensavo.Tl(3199)
                    End Select
                    chart_default(new_frmReports_graph.chReports, strSubTitle, strTitle, "%", 0, 0)
                    update_statistics_machine_eff_24_hour(new_frmReports_graph.chReports, dsReport)
                    new_frmReports_graph.lblReports_graph.Text = tlFensavo.Tl(489) '"Maskinutnyttjande"
                    ' In PDF mode the form only holds the chart: it is printed and then disposed,
                    ' even if printing throws. Otherwise the form is shown non-modally and stays
                    ' open after this function returns.
                    If bolToPdf Then
                        Try
                            print_chart_to_pdf(new_frmReports_graph.chReports, strFile_name, False, strFile_path)
                        Finally
                            new_frmReports_graph.Dispose()
                        End Try
                    Else
                        new_frmReports_graph.Show()
                    End If
                    strStatus = "ok"
                Else
                    strStatus = tlFensavo.Tl(1662)
                End If
            Else
                strStatus = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in machine_eff_per24_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - machine_eff_per24_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            strStatus = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            objws.Timeout = intTimeout
        End Try
        Return strStatus
    End Function
    ''' <summary>
    ''' Builds the machine analysis graph: the subtitle lists the chosen ranges, and
    ''' machine_analysis fills the chart with the filters passed through. Unlike the other reports,
    ''' it neither changes the service timeout nor checks for empty data, so it returns "ok"
    ''' whenever no exception occurs.
    ''' </summary>
    Public Function machine_analys_report(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String, zone_from_description As String, zone_to As String, zone_to_description As String, machine_id_from As String, machine_id_from_description As String, machine_id_to As String, machine_id_to_description As String, shift_from As String, shift_from_description As String, shift_to As String, shift_to_description As String, start_date As Date, stop_date As Date, bolShow_description As Boolean, bolOrder_by_description As Boolean, group_by_group As Boolean) As String
        Dim strSubTitle As String
        Dim strStatus As String = "failed"
        Try
            Dim strStart_date As String = start_date.ToString()
            Dim strStop_date As String = stop_date.ToString()
            strSubTitle = tlFensavo.Tl(662) & vbNewLine &
                    tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbNewLine &
                    tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & vbNewLine &
                    tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & vbNewLine &
                    tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & vbNewLine &
                    tlFensavo.Tl(1) & ": " & machine_id_from_description & " - " & machine_id_to_description & vbNewLine &
                    tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description
            Dim new_frmReports_graph As New frmReports_graph
            chart_default(new_frmReports_graph.chReports, strSubTitle, "", "", 0, 0)
            ' The incoming ordering flag is replaced, so rows are ordered by description exactly
            ' when descriptions are shown.
            bolOrder_by_description = bolShow_description
            machine_analysis(new_frmReports_graph.chReports, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, bolShow_description, bolOrder_by_description)
            new_frmReports_graph.lblReports_graph.Text = tlFensavo.Tl(489) '"Maskinutnyttjande"
            ' As in machine_eff_per_24_report, PDF mode prints and then disposes the form;
            ' otherwise the form stays open.
            If bolToPdf Then
                Try
                    print_chart_to_pdf(new_frmReports_graph.chReports, strFile_name, False, strFile_path)
                Finally
                    new_frmReports_graph.Dispose()
                End Try
            Else
                new_frmReports_graph.Show()
            End If
            strStatus = "ok"
        Catch ex As Exception
            ' The message is logged on its own line, then the error is recorded as a breadcrumb
            ' and sent to Bugsnag.
            logg("Errors occurred in machine_analys_report, message : " & vbNewLine & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strStatus = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - machine_analys_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return strStatus
    End Function

End Module
