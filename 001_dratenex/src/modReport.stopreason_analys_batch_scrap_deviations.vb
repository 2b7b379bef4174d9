' Builds four kinds of production reports, namely stop-reason analysis, weekly batch scrap
' differences, deviation statistics and setup time per tool, each from a dataset returned by the
' shared web service object objws. Each function follows the same path: it widens the service
' timeout where needed, calls one report method, checks the dataset, converts its times, and
' builds a translated heading from the filter descriptions. It then hands the data to a chart form
' or a report viewer. Shared state that is read but never set here (bolToPdf, bolShowModal,
' strFile_name, strFile_path, strReport_title) decides whether the result is exported to file or
' shown. Each function returns a status string for the caller, either "ok", an empty string or a
' translated message.
Imports Fensavo.Functions
Imports dratenex.modShared
Imports Bugsnag
Imports DevExpress.XtraPivotGrid
Imports Newtonsoft.Json
Imports System.Threading
Imports DevExpress.XtraPrinting
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports Microsoft.VisualBasic.PowerPacks

Partial Module modReport

    ''' <summary>
    ''' Draws the stop-reason chart in a frmReports_graph form. On success the response stays an
    ''' empty string rather than "ok", so callers can only treat a non-empty result as a message. A
    ''' dataset with no rows, or one that fails ds_is_valid, returns the same translated "no data"
    ''' text.
    ''' </summary>
    Public Function stopreason_analys(ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As DateTime, ByVal stop_date As DateTime, ByVal dep_from As String, ByVal dep_to As String, ByVal dep_description_from As String, ByVal dep_description_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal zone_description_from As String, ByVal zone_description_to As String, ByVal category_from As String, ByVal category_to As String, ByVal category_description_from As String, ByVal category_description_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal machine_description_from As String, ByVal machine_description_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal shift_description_from As String, ByVal shift_description_to As String, ByVal type_of_date As Integer) As String

        'OBS! type_of_date is established in the filter, that is the user have the choice of populating the graph on a daili weekly or monthly basis.
        Dim time_out As Integer
        Dim start_date_string, stop_date_string As String
        Dim response, heading_string As String
        Dim rapport_ds As DataSet

        heading_string = ""
        response = ""
        Try
            ' The current timeout is saved before it is raised, so the Finally block can restore
            ' it for later calls on the same shared service object whether or not this call fails.
            time_out = objws.Timeout
            ' These strings use the current culture's default date format and appear only in the
            ' heading, while the service receives the fixed "yyyy-MM-dd HH:mm:ss" format.
            start_date_string = start_date.ToString()
            stop_date_string = stop_date.ToString()
            'OM tiden har gått ut. sätt om timeout
            objws.Timeout = 5 * 60 * 1000 '5 minuter
            ' type_of_date is passed through unchanged, so the server decides how rows are grouped
            ' into days, weeks or months.
            rapport_ds = objws.fensavo_report_stopreason_analys_15_2_15(StrCompany_id, StrCompany_key, username, user_language, system_language, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date)
            If ds_is_valid(rapport_ds) Then
                convertFromLocalToDBTime(rapport_ds)
                If rapport_ds.Tables("report_stopreason_analys").Rows.Count > 0 Then
                    ' Each heading line pairs a translated label with the from–to descriptions,
                    ' not the codes, so the chart title shows readable filter ranges.
                    heading_string = tlFensavo.Tl(1369) & " " & tlFensavo.Tl(3586) & " " & vbNewLine & tlFensavo.Tl(41) & ": " & start_date_string & " - " & stop_date_string & vbNewLine & tlFensavo.Tl(2) & ": " & dep_description_from & " - " & dep_description_to & vbNewLine & tlFensavo.Tl(332) & ": " & category_description_from & " - " & category_description_to & vbNewLine & tlFensavo.Tl(331) & ": " & zone_description_from & " - " & zone_description_to & vbNewLine & tlFensavo.Tl(1) & ": " & machine_description_from & " - " & machine_description_to & vbNewLine & tlFensavo.Tl(245) & ": " & shift_description_from & " - " & shift_description_to


                    Dim frm_report As New frmReports_graph
                    frm_report.BolStopreason_analys = True
                    frm_report.btnReport_graph_grid.Visible = True
                    frm_report.btnReport_graph_list.Visible = True
                    frm_report.StrUsername = username
                    frm_report.StrHeading = heading_string
                    frm_report.StrXaxis_text = ""
                    frm_report.StrYaxis_text = ""
                    frm_report.StrStart_date = start_date
                    frm_report.StrStop_date = stop_date
                    frm_report.IntType_of_date = type_of_date
                    'format the chart for a vertical bar, where it is possible to group different bars on a same axis (date in this case)
                    chart_default(frm_report.chReports, heading_string)
                    chart_color()
                    update_statistics_stop_reason_analys(username, frm_report.chReports, type_of_date, rapport_ds, start_date, stop_date)
                    frm_report.lblReports_graph.Text = tlFensavo.Tl(489)
                    ' For PDF export the form is never shown; the Finally block disposes it even
                    ' if printing throws, and any error then reaches the outer Catch.
                    If bolToPdf Then
                        Try
                            print_chart_to_pdf(frm_report.chReports, strFile_name, False, strFile_path)
                        Finally
                            frm_report.Dispose()
                        End Try
                    Else
                        frm_report.Show()
                    End If
                Else
                    response = tlFensavo.Tl(1662)
                End If
            Else
                response = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' Errors are logged locally, added as a breadcrumb and sent to Bugsnag. The caller
            ' gets a generic translated error text instead of the exception.
            logg("Errors occurred in stopreason_analys, message : " & ex.Message, Nothing)
            response = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)

            LeaveBreadCrumbs("Errors occurred frmClient - stopreason_analys", BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)

        Finally
            objws.Timeout = time_out
        End Try

        Return response

    End Function

    ' stopreason analys
    Public Function stopreason_analys_2(ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As DateTime, ByVal stop_date As DateTime, ByVal dep_from As String, ByVal dep_to As String, ByVal dep_description_from As String, ByVal dep_description_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal zone_description_from As String, ByVal zone_description_to As String, ByVal category_from As String, ByVal category_to As String, ByVal category_description_from As String, ByVal category_description_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal machine_description_from As String, ByVal machine_description_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal shift_description_from As String, ByVal shift_description_to As String, ByVal type_of_date As Integer, ByVal layoutId As Integer, ByVal from_availability_level As Integer, to_availability_level As Integer, lstStopreasons As List(Of String), lstStopreason_groups As List(Of String)) As String

        'OBS! type_of_date is established in the filter, that is the user have the choice of populating the graph on a daili weekly or monthly basis.
        Dim time_out As Integer
        Dim start_date_string, stop_date_string As String
        Dim response, heading_string As String
        Dim rapport_ds As DataSet
        Dim headings As New Dictionary(Of String, String)

        heading_string = ""
        response = ""
        Try
            time_out = objws.Timeout
            start_date_string = start_date.ToString()
            stop_date_string = stop_date.ToString()
            'OM tiden har gått ut. sätt om timeout
            objws.Timeout = 5 * 60 * 1000 '5 minuter
            ' Unlike the older version, this service call also takes an availability level range.
            ' The stop reason and group lists are applied on the client afterwards, not sent to
            ' the server.
            rapport_ds = objws.fensavo_report_stopreason_analys_20_0_23(StrCompany_id, StrCompany_key, username, user_language, system_language, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level)
            If ds_is_valid(rapport_ds) Then
                convertFromLocalToDBTime(rapport_ds)


                ' Keyed by the period value in type_of_date_date, this dictionary collects the raw
                ' stop_time sum of every row in that period.
                Dim tmpDictionary As New Dictionary(Of String, Double)

                For Each row As DataRow In rapport_ds.Tables("report_stopreason_analys").Rows
                    If tmpDictionary.ContainsKey(row.Item("type_of_date_date")) Then
                        ' The sum is taken before the row is converted on the next line, so totals
                        ' are built from the raw seconds and not from rounded hours.
                        tmpDictionary(row.Item("type_of_date_date")) += row.Item("stop_time")
                    Else
                        tmpDictionary.Add(row.Item("type_of_date_date"), row.Item("stop_time"))
                    End If

                    ' Each row is converted from seconds to hours with two decimals. For example,
                    ' 5400 and 1800 seconds in the same week become 1.5 and 0.5, and the total row
                    ' for that week becomes 7200 / 3600 = 2.0.
                    row("stop_time") = Math.Round(row("stop_time") / 3600, 2)

                Next
                ' Appends one synthetic row per period with stop_reason "total" and color
                ' "automatic". These rows are added after the loop above, so they are never summed
                ' into themselves.
                For Each kvp As KeyValuePair(Of String, Double) In tmpDictionary

                    Dim rowToAdd As DataRow = rapport_ds.Tables("report_stopreason_analys").NewRow()
                    rowToAdd("type_of_date_date") = kvp.Key
                    rowToAdd("stop_time") = Math.Round(kvp.Value / 3600, 2) '3600 ska användas för att hitta antal timmar
                    rowToAdd("stop_description") = tlFensavo.Tl(3953)
                    ' The total row sets no stop_group_code, and its reason is "total". A reason
                    ' filter therefore drops these rows unless "total" is in the list, and a group
                    ' filter drops them unless a group matches its empty code.
                    rowToAdd("stop_reason") = "total"
                    rowToAdd("stop_reason_color") = "automatic"
                    rapport_ds.Tables("report_stopreason_analys").Rows.Add(rowToAdd)
                Next
                Dim dvu As DataView = New DataView(rapport_ds.Tables("report_stopreason_analys"))
                Dim whereString As String = ""
                ' An empty list, or any list containing "all", adds no reason condition. An empty
                ' whereString in the end means RowFilter keeps every row.
                If lstStopreasons.Count > 0 AndAlso Not lstStopreasons.Contains("all") Then

                    whereString += "("
                    For Each actSelectedStopreason In lstStopreasons
                        ' Doubling single quotes escapes them inside the DataView filter
                        ' expression, so a code such as O'Neil becomes 'O''Neil' and does not end
                        ' the literal early.
                        whereString += "stop_reason = '" & Replace(actSelectedStopreason, "'", "''") & "' or "
                    Next
                    If whereString.Length > 0 Then
                        ' Removes the trailing "or " from the last condition. For example,
                        ' "stop_reason = 'A' or stop_reason = 'B' or " becomes "stop_reason = 'A'
                        ' or stop_reason = 'B' ", which is then closed with ")".
                        whereString = whereString.Remove(whereString.Length - 3)
                    End If
                    whereString += ")"
                End If

                If lstStopreason_groups.Count > 0 AndAlso Not lstStopreason_groups.Contains("all") Then

                    ' When both lists filter, the two bracketed OR-groups are joined with AND, so
                    ' a row must match one chosen reason and also one chosen group.
                    If whereString.Length > 0 Then
                        whereString += " and "
                    End If
                    whereString += "("
                    For Each actSelectedStopreasonGroup In lstStopreason_groups
                        whereString += "stop_group_code = '" & Replace(actSelectedStopreasonGroup, "'", "''") & "' or "
                    Next
                    If whereString.Length > 0 Then
                        whereString = whereString.Remove(whereString.Length - 3)
                    End If
                    whereString += ")"
                End If
                ' Setting RowFilter runs the expression over the table. The original table is then
                ' replaced by the filtered copy from ToTable, so the viewer receives only the
                ' matching rows.
                dvu.RowFilter = whereString
                rapport_ds.Tables.Remove("report_stopreason_analys")
                rapport_ds.Tables.Add(dvu.ToTable)

                ' The empty check runs after filtering, so a selection that excludes every row
                ' returns the "no data" text even when the service did return rows.
                If rapport_ds.Tables(0).Rows.Count > 0 Then


                    headings.Add("From department", dep_description_from)
                    headings.Add("To department", dep_description_to)
                    headings.Add("From category", category_description_from)
                    headings.Add("To category", category_description_to)
                    headings.Add("From zone", zone_description_from)
                    headings.Add("To zone", zone_description_to)
                    headings.Add("From machine", machine_description_from)
                    headings.Add("To machine", machine_description_to)
                    headings.Add("From shift", shift_description_from)
                    headings.Add("To shift", shift_description_to)
                    headings.Add("From date", start_date.ToString("yyyy-MM-dd HH:mm:ss"))
                    headings.Add("To date", stop_date.ToString("yyyy-MM-dd HH:mm:ss"))
                    ' The keys use fixed English text for the viewer. Values 1, 2 and 3 map to
                    ' Day, Week and Month, and any other type_of_date adds no grouping entry.
                    Select Case type_of_date
                        Case 1
                            headings.Add("Group by time", "Day")
                        Case 2
                            headings.Add("Group by time", "Week")
                        Case 3
                            headings.Add("Group by time", "Month")
                    End Select

                    ' The report name "stop_reason_analysis" and layoutId are passed to the viewer
                    ' along with the headings and the filtered dataset.
                    Dim rwOfModule As New frmReport_viewer("stop_reason_analysis", headings, rapport_ds, layoutId, tlFensavo.Tl(1369))
                    rwOfModule.DataTitle = tlFensavo.Tl(1369)

                    ' An empty strReport_title keeps the viewer's own title; any other value
                    ' overrides it.
                    If strReport_title <> "" Then
                        rwOfModule.forced_title = strReport_title
                    End If
                    ' PDF export writes to strFile_path joined with strFile_name by a backslash. A
                    ' modal run waits in ShowDialog and disposes afterwards, while a modeless Show
                    ' leaves the form open and undisposed.
                    If bolToPdf Then

                        rwOfModule.export_all(strFile_path & "\" & strFile_name)

                        rwOfModule.Dispose()
                    ElseIf bolShowModal Then
                        rwOfModule.ShowDialog()
                        rwOfModule.Dispose()
                    Else
                        rwOfModule.Show()
                    End If
                    response = "ok"
                Else
                    response = tlFensavo.Tl(1662)
                End If
            Else
                response = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in stopreason_analys, message : " & ex.Message, Nothing)
            response = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)

            LeaveBreadCrumbs("Errors occurred frmClient - stopreason_analys", BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)

        Finally
            objws.Timeout = time_out
        End Try

        Return response

    End Function


    ' batch scrap differences
    Public Function batch_scrap_differences_per_week(ByVal machine_id_from As String, ByVal machine_from_description As String, ByVal machine_id_to As String, ByVal machine_to_description As String, ByVal part_from As String, ByVal part_to As String, ByVal start_date As DateTime, ByVal stop_date As DateTime) As String

        Dim rapport_ds As DataSet
        Dim response As String = "failed"
        Dim heading_string As String

        ' The timeout is saved and raised to six minutes before the Try. The Finally block still
        ' restores it after any failure in the report call.
        Dim time_out As Integer = CInt(objws.Timeout)
        'sätt upp en timeout för klienten
        objws.Timeout = 6 * 60 * 1000
        Try
            'skapa dataset med all information i
            rapport_ds = objws.fensavo_report_scrap_difference_per_week_15_2_15(StrCompany_id, StrCompany_key, machine_id_from, machine_id_to, part_from, part_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"))

            'kolla datasetets tables
            If ds_is_valid(rapport_ds) Then

                'convertera alla tider från local time till db time
                convertFromLocalToDBTime(rapport_ds)
                ' Dates are joined directly into the string, so they use the current culture's
                ' default format. Part numbers appear as raw codes because no descriptions are
                ' passed in for them.
                heading_string = tlFensavo.Tl(1410) & " " & tlFensavo.Tl(1541) & " " & tlFensavo.Tl(461) & vbNewLine & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbNewLine & tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & vbNewLine & tlFensavo.Tl(393) & ": " & part_from & " - " & part_to

                'det finns rader så dags att köra
                Dim frm_report As New frmReports_graph
                chart_color()
                ' The two extra arguments are translated axis titles for this chart.
                chart_default(frm_report.chReports, heading_string, tlFensavo.Tl(129), tlFensavo.Tl(574)) 'This report do not contain any secondary axis posts
                batch_scrap_differences_per_week_graph(frm_report.chReports, rapport_ds)
                'uppdatera texten när färdig med att uppdatera chart
                frm_report.lblReports_graph.Text = tlFensavo.Tl(489)
                ' This report only opens the form on screen; it does not check bolToPdf.
                frm_report.Show()
                response = "ok"


            Else
                response = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in batch_scrap_differences_per_week, message : " & ex.Message, Nothing)
            response = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)

            LeaveBreadCrumbs("Errors occurred frmClient - batch_scrap_differences_per_week", BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)

        Finally
            objws.Timeout = time_out
        End Try


        Return response
    End Function

    ''' <summary>
    ''' Charts deviation statistics for department, category, zone, machine, shift, part and date
    ''' ranges, then either prints the chart to PDF or shows it. The parameter order for shifts is
    ''' shift_from, shift_from_description, shift_to_description, shift_to, which differs from the
    ''' other ranges.
    ''' </summary>
    Public Function deviations_report(ByVal department_from As String, ByVal department_description_from As String, ByVal department_to As String, ByVal department_description_to As String, ByVal category_from As String, ByVal category_description_from As String, ByVal category_to As String, ByVal category_description_to As String, ByVal zone_from As String, ByVal zone_description_from As String, ByVal zone_to As String, ByVal zone_description_to As String, ByVal machine_from As String, ByVal machine_description_from As String, ByVal machine_to As String, ByVal machine_description_to As String, ByVal shift_from As String, ByVal shift_from_description As String, ByVal shift_to_description As String, ByVal shift_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As DateTime, ByVal stop_date As DateTime) As String
        Dim heading_string As String
        Dim time_out As Integer
        Dim rapport_ds As DataSet
        Dim response As String = "failed"
        Try
            time_out = objws.Timeout
            'OM tiden har gått ut. sätt om timeout
            objws.Timeout = 3 * 60 * 1000 '3 minuter

            ' The shift codes are converted with CInt, so a non-numeric or empty shift value
            ' throws here and the Catch returns the translated error text.
            rapport_ds = objws.fensavo_report_deviation_statistics_15_2_15(StrCompany_id, StrCompany_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, CInt(shift_from), CInt(shift_to), part_no_from, part_no_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"))
            If ds_is_valid(rapport_ds) Then
                convertFromLocalToDBTime(rapport_ds)
                heading_string = tlFensavo.Tl(1415) & vbNewLine & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbNewLine & tlFensavo.Tl(2) & ": " & department_description_from & " - " & department_description_to & vbNewLine & tlFensavo.Tl(331) & ": " & zone_description_from & " - " & zone_description_to & vbNewLine & tlFensavo.Tl(332) & ": " & category_description_from & " - " & category_description_to & vbNewLine & tlFensavo.Tl(1) & ": " & machine_description_from & " - " & machine_description_to & vbNewLine & tlFensavo.Tl(245) & ":" & shift_from_description & " - " & shift_to_description & vbNewLine & tlFensavo.Tl(393) & ": " & part_no_from & " - " & part_no_to
                Dim frm_report As New frmReports_graph
                chart_color()
                chart_default(frm_report.chReports, heading_string)
                update_statistics_deviations(frm_report.chReports, rapport_ds)
                frm_report.lblReports_graph.Text = tlFensavo.Tl(489)

                ' Response is set to "ok" before printing. If print_chart_to_pdf throws, the outer
                ' Catch replaces it with the error text after the form is disposed.
                response = "ok"
                If bolToPdf Then
                    Try
                        print_chart_to_pdf(frm_report.chReports, strFile_name, False, strFile_path)
                    Finally
                        frm_report.Dispose()
                    End Try
                Else
                    frm_report.Show()
                End If
            Else
                response = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in deviations_report, message : " & ex.Message, Nothing)

            response = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)

            LeaveBreadCrumbs("Errors occurred frmClient - deviations_report", BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)

        Finally
            objws.Timeout = time_out
        End Try

        Return response

    End Function

    ' set-up-time.
    Public Function setup_time_per_tool(ByVal choice As Integer, ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String, ByVal department_to_description As String, ByVal category_from As String, ByVal category_from_description As String, ByVal category_to As String, ByVal category_to_description As String, ByVal zone_from As String, ByVal zone_from_description As String, ByVal zone_to As String, ByVal zone_to_description As String, ByVal machine_from As String, ByVal machine_from_description As String, ByVal machine_to As String, ByVal machine_to_description As String, ByVal shift_from As String, ByVal shift_from_description As String, ByVal shift_to As String, ByVal shift_to_description As String, ByVal stop_reason_from As String, ByVal stop_reason_from_description As String, ByVal stop_reason_to As String, ByVal stop_reason_to_description As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal setup_type_from As String, ByVal setup_type_from_description As String, ByVal setup_type_to As String, ByVal setup_type_to_description As String, ByVal start_date As DateTime, ByVal stop_date As DateTime, ByVal variants As String) As String
        Dim rapport_ds As DataSet
        Dim response As String = "failed"
        Try
            If choice <> 1 Then
                ' The user name comes from usFensavo instead of a parameter, and the literal
                ' "graf" is passed to the report method. This call leaves the service timeout
                ' unchanged.
                rapport_ds = objws.fensavo_report_setup_utilization_degree_15_2_15(StrCompany_id, StrCompany_key, usFensavo.Username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, "graf")
                ' The check is only for Nothing rather than ds_is_valid, so a dataset with empty
                ' tables still goes on to the chart.
                If rapport_ds IsNot Nothing Then
                    convertFromLocalToDBTime(rapport_ds)
                    Dim heading_string As String
                    Dim frm_report As New frmReports_graph
                    heading_string = tlFensavo.Tl(1507) & vbNewLine & tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbNewLine & tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & vbNewLine & tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & vbNewLine & tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & vbNewLine & tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description & vbNewLine & tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description & vbNewLine & tlFensavo.Tl(704) & ": " & tool_id_from & " - " & tool_id_to & vbNewLine & tlFensavo.Tl(1442) & ": " & setup_type_from_description & " - " & setup_type_to_description
                    chart_default(frm_report.chReports, heading_string, tlFensavo.Tl(129), tlFensavo.Tl(242))
                    chart_color()
                    setup_time_per_tool_graf(frm_report.chReports, rapport_ds)
                    frm_report.lblReports_graph.Text = tlFensavo.Tl(489)

                    If bolToPdf Then
                        Try
                            print_chart_to_pdf(frm_report.chReports, strFile_name, False, strFile_path)
                        Finally
                            frm_report.Dispose()
                        End Try
                    Else
                        frm_report.Show()
                    End If
                    response = "ok"
                Else
                    ' The "no data" message box appears only in interactive runs, so a PDF batch
                    ' run is not blocked waiting for a dialog.
                    If bolToPdf = False Then
                        MsgBox(tlFensavo.Tl(475), , tlFensavo.Tl(68) & " " & tlFensavo.Tl(841))
                    End If
                    response = tlFensavo.Tl(1662)
                End If
            End If
        Catch ex As Exception
            ' This function only logs errors. Unlike the other reports, it adds no breadcrumb and
            ' sends nothing to Bugsnag.
            logg("Error setup_time_per_tool, " & ex.Message, Nothing)
            response = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        End Try

        Return response
    End Function

End Module
