' Builds five reports (a production report in several units, a setup follow-up chart, a tool
' consumption chart, a weekly OEE chart and a KPI chart) from datasets fetched through the
' module-level objws service. Each function saves objws.Timeout, raises it, fetches data, checks
' it with ds_is_valid where it does, and runs convertFromLocalToDBTime before anything binds to
' it. It then fills either a DevExpress XtraReport or the chart on a new frmReports_graph. The
' shared flag bolToPdf picks export to strFile_path plus strFile_name, or display on screen. Each
' returns "ok", text from tlFensavo.Tl for no data or for an error, and restores the timeout in
' Finally.
Imports OfficeOpenXml
Imports System.IO
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports OfficeOpenXml.DataValidation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraCharts
Imports excel = Microsoft.Office.Interop.Excel
Imports DevExpress.XtraScheduler
Imports System.Linq
Imports DevExpress.Utils
Imports System.Drawing
Imports sys_file = System.IO.File
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraDialogs.Native
Imports System.ComponentModel
Imports Bugsnag

Partial Module modReport

#Region "Department reports"

    ''' <summary>
    ''' Needs two service calls in order: the insert call must answer "OK" before the report call
    ''' runs, because the second call passes only the user, shift, sort order, dates and title, not
    ''' the department, category, zone, machine or tool ranges.
    ''' </summary>
    Function production_report_different_unit(ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String, ByVal department_to_description As String,
                                ByVal category_from As String, ByVal category_from_description As String, ByVal category_to As String, ByVal category_to_description As String,
                                ByVal zone_from As String, ByVal zone_from_description As String, ByVal zone_to As String, ByVal zone_to_description As String,
                                ByVal machine_id_from As String, ByVal machine_id_from_description As String, ByVal machine_id_to As String, ByVal machine_id_to_description As String,
                                ByVal start_date As Date, ByVal stop_date As Date,
                                ByVal shift_start As String, ByVal shift_end As String,
                                ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal strSort_order As String, ByVal bolSuppress_negative_values As Boolean) As String
        ' Still "failed" on return when the insert call answers anything other than "OK", because
        ' that case neither logs nor sets other text.
        Dim str_return As String = "failed"
        Dim ds_production_report_different_unit As DataSet
        Dim report_title As String = "'285', '110'"
        ' Defaults for most companies: scrap reason column hidden, scrap percent shown, good
        ' percent hidden. The company check further down flips all three.
        Dim bolShow_scrap_reason_285 As Boolean = False
        Dim bolShow_scrap_percent As Boolean = True
        Dim bolShow_good_percent As Boolean = False
        ' Read before Try so the Finally block can always put the caller's timeout back, even when
        ' the service call throws.
        Dim old_timeout As Integer = objws.Timeout
        Try

            Dim start_date_string As String = start_date.ToString
            Dim stop_date_string As String = stop_date.ToString

            ' Clamps the window end to the current time. The clamped value is what both service
            ' calls receive and what lblDate prints.
            If stop_date > Now Then
                stop_date = Now
            End If
            Dim interval As Integer = DateDiff(DateInterval.Second, start_date, stop_date)

            ' 600000 is more than three times the 180000 the chart reports in this module use,
            ' giving both chained service calls room to finish.
            objws.Timeout = 600000

            ' Both calls get the same "yyyy-MM-dd HH:mm:ss" formatting of the same two dates, so
            ' the report call reads back exactly the window the insert call stored.
            Dim str_ret_val = objws.fensavo_report_TAK_data_insert_20_0_18(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to,
                                          machine_id_from, machine_id_to,
                                          start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                          usFensavo.Username, shift_start, shift_end, tool_id_from, tool_id_to, "isnull(machine_id, '-')", 0, 10, "", "")

            ' Only the exact string "OK" continues. Any other reply skips the report and the
            ' no-data branch alike.
            If str_ret_val = "OK" Then

                ' Reads what the preceding insert stored, matched on the same user name, shifts
                ' and dates.
                ds_production_report_different_unit = objws.fensavo_report_production_report_different_units_20_0_26(StrCompany_id, StrCompany_key,
                                                        usFensavo.Username,
                                                        shift_start, shift_end, strSort_order,
                                                        start_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                        stop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                        report_title)
                ' When the dataset fails the check, the function logs and returns the Tl(1662)
                ' text instead of opening an empty report.
                If ds_is_valid(ds_production_report_different_unit) Then
                    convertFromLocalToDBTime(ds_production_report_different_unit)

                    ' Adds a column whose DefaultValue ADO.NET writes into every row of the first
                    ' table, existing rows included. The report can then read the suppress flag
                    ' per row; other tables in the set do not get it.
                    Dim fld_suppress_negative_values = New DataColumn("suppress_negative_values", GetType(Boolean))
                    fld_suppress_negative_values.DefaultValue = bolSuppress_negative_values
                    ds_production_report_different_unit.Tables(0).Columns.Add(fld_suppress_negative_values)

                    Dim report As New fensavo_production_report_different_units
                    ' Prints the dates as sent to the service, so a stop date in the future shows
                    ' as the time of the run.
                    report.lblDate.Text = tlFensavo.Tl(41) + ": " & start_date.ToString("yyyy-MM-dd HH:mm:ss") + " - " & stop_date.ToString("yyyy-MM-dd HH:mm:ss")
                    report.lblMachine.Text = tlFensavo.Tl(1) & ": " & machine_id_from & " - " & machine_id_to

                    ' Binds the whole DataSet, including the added column, before the visibility
                    ' updates below run.
                    report.DataSource = ds_production_report_different_unit

                    ' Only show scrap reason 285 for selected companies and the test company
                    If real_or_test(StrCompany_id) = "5072" Or StrCompany_id = "1001" Or StrCompany_id = "T5072" Then
                        bolShow_scrap_reason_285 = True
                        bolShow_scrap_percent = False
                        bolShow_good_percent = True
                    End If

                    ' Each flag is assigned before its update call, so every update call sees the
                    ' value chosen above.
                    report.bolShow_scrap_reason_285 = bolShow_scrap_reason_285
                    report.update_stop_reason_285_visibility()

                    report.bolShow_scrap_percent = bolShow_scrap_percent
                    report.update_scrap_percent_visibility()

                    report.bolShow_good_percent = bolShow_good_percent
                    report.update_good_percent_visibility()
                    ' strReport_title is module-level. When empty, the default text is the main
                    ' title. Otherwise the custom title takes the main label and the default moves
                    ' to the extra line.
                    If strReport_title = "" Then
                        report.lblTitle.Text = tlFensavo.Tl(2689)
                        report.lblTitle_extra.Text = ""
                    Else
                        report.lblTitle.Text = strReport_title
                        report.lblTitle_extra.Text = tlFensavo.Tl(2689)
                    End If
                    report.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from & " - " & category_to
                    report.lblCompany.Text = StrCompany_name
                    report.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    report.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from & " - " & department_to
                    report.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from & " - " & zone_to
                    report.lblShift.Text = tlFensavo.Tl(197) & ": " & shift_start & " - " & shift_end
                    ' IIf evaluates both Tl calls and then returns the one matching the flag.
                    report.lblSuppress_negative_values.Text = tlFensavo.Tl(6137) & ": " & IIf(bolSuppress_negative_values, tlFensavo.Tl(4907), tlFensavo.Tl(4908))

                    report.XrApproved_amount_alt_unit_2.Text = tlFensavo.Tl(2734) & " 2"
                    report.XrApproved_amount_std_unit.Text = tlFensavo.Tl(2656)
                    report.XrScrap_qty_scrap_reason_std_unit.Text = tlFensavo.Tl(2656)
                    report.XrScrap_qty_scrap_reason_alt_unit_2.Text = tlFensavo.Tl(2734) & " 2"
                    report.XrMachine_id.Text = tlFensavo.Tl(1738)
                    report.XrProd_amount_gross_alt_unit_2.Text = tlFensavo.Tl(2734) & " 2"
                    report.XrProd_amount_gross_std_unit.Text = tlFensavo.Tl(2656)

                    report.lblRuntime.Text = tlFensavo.Tl(4910)
                    report.XrRun_hours.Text = tlFensavo.Tl(6073)
                    report.cellRuntime_without_order.Text = tlFensavo.Tl(6074)
                    report.XrScrap_alt_unit_2.Text = tlFensavo.Tl(2734) & " 2"
                    report.XrScrap_std_unit.Text = tlFensavo.Tl(2656)
                    report.cellScrap_percent.Text = tlFensavo.Tl(65) & " %"
                    report.XrGood_plus_scrap_reason_alt_unit_2.Text = tlFensavo.Tl(2734) & " 2"
                    report.XrGood_plus_scrap_reason_std_unit.Text = tlFensavo.Tl(2656)
                    report.XrStop_hours.Text = tlFensavo.Tl(2735)
                    report.lblApproved.Text = tlFensavo.Tl(2714)
                    report.lblScrap.Text = tlFensavo.Tl(3475)
                    ' Both subtitles reuse report_title with its quotes removed, so they always
                    ' match the list sent to the service.
                    report.lblScrap_plus_good_qty.Text = tlFensavo.Tl(3476) & ": " & report_title.Replace("'", "")
                    report.lblScrap_qty_scrap_reason.Text = tlFensavo.Tl(2712) & ": " & report_title.Replace("'", "")
                    report.lblProd_amount.Text = tlFensavo.Tl(2715)
                    report.XrSummaryCell.Text = tlFensavo.Tl(726) & " :"
                    ' strFile_path and strFile_name are shared module fields and are changed in
                    ' place, so a later call sees the adjusted values. The checks stop the
                    ' separator and extension being added twice. For example, "C:\out" and "rep"
                    ' become "C:\out\" and "rep.pdf".
                    If bolToPdf Then
                        If Not strFile_path.EndsWith(Path.DirectorySeparatorChar) And Not strFile_name.StartsWith(Path.DirectorySeparatorChar) Then
                            strFile_path += Path.DirectorySeparatorChar
                        End If
                        ' The check is case-sensitive, so a name ending in ".PDF" gets ".pdf"
                        ' appended as well.
                        If Not strFile_name.EndsWith(".pdf") Then
                            strFile_name += ".pdf"
                        End If
                        ' Pages must be generated before ExportToPdf. The report is disposed only
                        ' on this path, once the file is written.
                        report.CreateDocument()
                        report.ExportToPdf(strFile_path + strFile_name)
                        report.Dispose()
                    Else
                        ' The preview tool takes the report and shows it without blocking, so "ok"
                        ' is set while the preview is still open.
                        Dim tool As ReportPrintTool = New ReportPrintTool(report)
                        tool.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
                    End If
                    str_return = "ok"
                Else
                    ' Logged only when the insert call succeeded but the report call returned
                    ' nothing usable.
                    logg("modReport - production_report_different_unit: Unable to generate report. No return data.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    str_return = tlFensavo.Tl(1662)
                End If
            End If

        Catch ex As Exception
            ' Any exception from either service call or from building the report ends here. The
            ' error is logged, a breadcrumb is left and it is sent to Bugsnag before the combined
            ' error text is returned.
            logg("Errors occurred in production_report_different_unit, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            str_return = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - production_report_different_unit", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        Finally
            ' Runs on every path, including the early "failed" return.
            objws.Timeout = old_timeout
        End Try

        Return str_return
    End Function

    ''' <summary>
    ''' Dates arrive as strings and go unchanged to the service and into the heading. The heading
    ''' uses the description parameters, while the service gets the ids. planned_setup_time is
    ''' passed only to setup_follow_up_2_6_E.
    ''' </summary>
    Function setup_follow_up_report(ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String, ByVal department_to_description As String,
                                   ByVal category_from As String, ByVal category_from_description As String, ByVal category_to As String, ByVal category_to_description As String,
                                   ByVal zone_from As String, ByVal zone_from_description As String, ByVal zone_to As String, ByVal zone_to_description As String,
                                   ByVal machine_id_from As String, ByVal machine_id_from_description As String, ByVal machine_id_to As String, ByVal machine_id_to_description As String,
                                   ByVal start_date As String, ByVal stop_date As String, ByVal planned_setup_time As Boolean) As String
        Dim str_return As String = "failed"
        Dim old_timeout As Integer
        Dim ds_setup_follow_up As DataSet
        Dim report_heading As String
        Try
            old_timeout = objws.Timeout
            ' Raised to 180000 for the single service call and restored in Finally.
            objws.Timeout = 180000

            ds_setup_follow_up = objws.fensavo_report_follow_up_setup_per_week_2_6_I(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, usFensavo.Username)
            If ds_is_valid(ds_setup_follow_up) Then
                convertFromLocalToDBTime(ds_setup_follow_up)

                ' Six lines joined with vbCrLf: title, period, then department, zone, category and
                ' machine ranges, in that order.
                report_heading = tlFensavo.Tl(834) & vbCrLf &
                  tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbCrLf &
                  tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & vbCrLf &
                  tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & vbCrLf &
                  tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & vbCrLf &
                  tlFensavo.Tl(1) & ": " & machine_id_from_description & " - " & machine_id_to_description
                Dim followup_frm As New frmReports_graph
                ' chart_default must run first with the heading and empty axis titles;
                ' setup_follow_up_2_6_E then fills that same chart from the dataset.
                chart_default(followup_frm.chReports, report_heading, "", "", 0, 0)
                setup_follow_up_2_6_E(followup_frm.chReports, ds_setup_follow_up, start_date, stop_date, planned_setup_time)
                followup_frm.lblReports_graph.Text = tlFensavo.Tl(489)

                If bolToPdf Then
                    ' The inner Finally disposes the form even when PDF output throws. The
                    ' exception still reaches the outer Catch and becomes the error text.
                    Try
                        print_chart_to_pdf(followup_frm.chReports, strFile_name, False, strFile_path)
                    Finally
                        followup_frm.Dispose()
                    End Try
                Else
                    ' On screen the form is shown modelessly and is not disposed here.
                    followup_frm.Show()
                End If

                str_return = "ok"
            Else
                ' Unlike the production report, the no-data case is not logged.
                str_return = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in setup_follow_up_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            str_return = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - setup_follow_up_report", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = old_timeout
        End Try

        Return str_return
    End Function


#End Region

    ''' <summary>
    ''' The default return is "failure", not "failed" as in the other functions. The heading comes
    ''' from the first row of the named table, not from the parameters.
    ''' </summary>
    Function consumption_tool_analysis(ByVal work_order_no As String, ByVal op_number As Integer) As String
        Dim str_return As String = "failure"
        Dim old_timeout As Integer
        Dim report_heading As String
        Dim ds_consumption_tool_analysis As DataSet
        Dim strWork_order_no As String
        Dim strPart_no As String
        Dim strPart_description As String
        Try
            old_timeout = objws.Timeout
            objws.Timeout = 180000

            ds_consumption_tool_analysis = objws.fensavo_report_consumption_tool_analysis_3_0_A(StrCompany_id, StrCompany_key, work_order_no, op_number)

            If ds_is_valid(ds_consumption_tool_analysis) Then
                convertFromLocalToDBTime(ds_consumption_tool_analysis)

                'Chart code for visualize datas model data
                If ds_consumption_tool_analysis.Tables("report_consumption_tool_analysis").Rows.Count > 0 Then
                    ' Assigned straight from the row objects, so a DBNull in any of the three
                    ' columns throws InvalidCastException and ends in Catch.
                    strWork_order_no = ds_consumption_tool_analysis.Tables("report_consumption_tool_analysis").Rows(0)("work_order_no")
                    strPart_no = ds_consumption_tool_analysis.Tables("report_consumption_tool_analysis").Rows(0)("part_no")
                    strPart_description = ds_consumption_tool_analysis.Tables("report_consumption_tool_analysis").Rows(0)("part_description")

                    report_heading = tlFensavo.Tl(24) & " : " & strWork_order_no & vbCrLf &
                                     tlFensavo.Tl(604) & " " & strPart_no & ", " & strPart_description
                    Dim frmGraph As New frmReports_graph
                    ' The axis titles are the literal column names "prod_qty" and "position", not
                    ' Tl texts.
                    chart_default(frmGraph.chReports, report_heading, "prod_qty", "position", 0, 0)
                    consumption_tool_graph(frmGraph.chReports, ds_consumption_tool_analysis)
                    frmGraph.lblReports_graph.Text = tlFensavo.Tl(489)

                    If bolToPdf Then
                        ' The form is disposed even if PDF output fails. The screen path below
                        ' leaves it open and undisposed.
                        Try
                            print_chart_to_pdf(frmGraph.chReports, strFile_name, False, strFile_path)
                        Finally
                            frmGraph.Dispose()
                        End Try
                    Else
                        frmGraph.Show()
                    End If
                End If

                str_return = "ok"
            Else
                str_return = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in consumption_tool_analysis, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Uses a different second text (Tl(1664)) and a ". " separator, unlike the ", " and
            ' Tl(1354) of the other functions.
            str_return = tlFensavo.Tl(1663) + ". " + tlFensavo.Tl(1664)
            LeaveBreadCrumbs("Errors occurred modReport - consumption_tool_analysis", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = old_timeout
        End Try

        Return str_return
    End Function

    ''' <summary>
    ''' Same shape as setup_follow_up_report, but with the OEE service call and an OEE chart filler,
    ''' whose first argument is a per-user name: user "user1" gives
    ''' "tmp_report_oee_per_period_user1".
    ''' </summary>
    Function OEE_week_department_report(ByVal start_date As String, ByVal stop_date As String,
                            ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String, ByVal department_to_description As String,
                            ByVal category_from As String, ByVal category_from_description As String, ByVal category_to As String, ByVal category_to_description As String,
                            ByVal zone_from As String, ByVal zone_from_description As String, ByVal zone_to As String, ByVal zone_to_description As String,
                            ByVal machine_id_from As String, ByVal machine_from_description As String, ByVal machine_id_to As String, ByVal machine_id_to_description As String) As String
        Dim str_return As String = "failed"
        Dim old_timeout As Integer
        Dim report_heading As String
        Dim ds_OEE_per_period As DataSet
        Try
            old_timeout = objws.Timeout
            ' The caller's timeout was captured just above and is restored in Finally.
            objws.Timeout = 180000
            ds_OEE_per_period = objws.fensavo_report_oee_per_week_department_zone_category_2_6_K(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, usFensavo.Username)

            If ds_is_valid(ds_OEE_per_period) Then
                convertFromLocalToDBTime(ds_OEE_per_period)

                report_heading = tlFensavo.Tl(858) & vbCrLf &
                  tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date & vbCrLf &
                  tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description & vbCrLf &
                  tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description & vbCrLf &
                  tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description & vbCrLf &
                  tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_id_to_description
                Dim frmGraph As New frmReports_graph
                ' The x axis gets Tl(129) and the y axis the literal "%".
                chart_default(frmGraph.chReports, report_heading, tlFensavo.Tl(129), "%", 0, 0)
                ' Gets the same string dates that went to the service.
                OEE_week_department("tmp_report_oee_per_period_" & usFensavo.Username, frmGraph.chReports, ds_OEE_per_period, start_date, stop_date, 0)
                frmGraph.lblReports_graph.Text = tlFensavo.Tl(489)

                If bolToPdf Then
                    Try
                        print_chart_to_pdf(frmGraph.chReports, strFile_name, False, strFile_path)
                    Finally
                        frmGraph.Dispose()
                    End Try
                Else
                    frmGraph.Show()
                End If

                str_return = "ok"
            Else
                str_return = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in OEE_week_department_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            str_return = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - OEE_week_department_report", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = old_timeout
        End Try

        Return str_return
    End Function


    ''' <summary>
    ''' Two data paths share one form. With mother, KPI_chart_mother draws the chart itself and
    ''' reports success. Otherwise the dataset is fetched here and drawn by KPI_chart. The form is
    ''' disposed in Finally on every path.
    ''' </summary>
    Function report_KPI_chart(ByVal heading As String, ByVal KPI_id As String, ByVal KPI_description As String,
                              ByVal x_axis As String, ByVal y_axis As String, ByVal sValue_text As String, ByVal sTarget_text As String,
                              ByVal min_y As Double, ByVal max_y As Double,
                              ByVal target_color As String, ByVal trend_color As String, ByVal value_color As String, ByVal show_value As Integer,
                              ByVal KPI_date As Date, ByVal form_head As String, ByVal decimals As Integer,
                              ByVal has_target As Boolean, ByVal target_type As String, ByVal mother As Boolean,
                              ByVal get_average_from_mother As Boolean, ByVal mother_heading As String) As String
        Dim str_return As String = "failed"
        Dim old_timeout As Integer
        Dim report_heading As String
        Dim report_graph_heading As String
        Dim ds_KPI As DataSet
        ' Starts True, and only the mother path can set it False, so the other path always counts
        ' as created.
        Dim bolChartCreated As Boolean = True
        ' Starts as Nothing so Finally can tell whether a form exists to dispose.
        Dim KPI_frm As frmReports_graph = Nothing
        Try
            old_timeout = objws.Timeout
            objws.Timeout = 180000

            ' Joined with single spaces, for example "Heading K1 Output" from heading "Heading",
            ' id "K1" and description "Output".
            report_heading = heading + " " + KPI_id + " " + KPI_description
            ' Used only on the non-mother path, where it is passed to KPI_chart.
            report_graph_heading = mother_heading

            KPI_frm = New frmReports_graph
            ' Runs before the branch, so both paths draw into a chart that already has the heading
            ' and axis titles.
            chart_default(KPI_frm.chReports, report_heading, x_axis, y_axis, 0, 0)

            If mother Then
                bolChartCreated = KPI_chart_mother(KPI_frm.chReports, KPI_date, KPI_id, sValue_text, sTarget_text, min_y, max_y, target_color, trend_color, value_color, show_value, decimals, has_target, target_type)
            Else
                ' Not passed through ds_is_valid: the dataset goes straight to time conversion and
                ' KPI_chart, and any failure there lands in Catch.
                ds_KPI = objws.fensavo_report_KPI_2_6_B(StrCompany_id, StrCompany_key, KPI_id, KPI_date)
                convertFromLocalToDBTime(ds_KPI)
                KPI_chart(KPI_frm.chReports, KPI_date, KPI_id, ds_KPI, sValue_text, sTarget_text,
                        min_y, max_y, target_color, trend_color, value_color, show_value, decimals, has_target, target_type, get_average_from_mother, report_graph_heading)
            End If

            If bolChartCreated Then
                ' The grid button is shown only when a chart was produced.
                KPI_frm.lblReports_graph.Text = form_head
                KPI_frm.btnReport_graph_grid.Visible = True
                If mother Then
                    ' The mother path also stores the date and KPI code on the form.
                    KPI_frm.BolMother = True
                    KPI_frm.DteDate = KPI_date
                    KPI_frm.StrKPI_code = KPI_id
                End If

                If bolToPdf Then
                    ' No inner Try here, because the outer Finally disposes the form after
                    ' printing.
                    print_chart_to_pdf(KPI_frm.chReports, strFile_name, False, strFile_path)
                Else
                    ' ShowDialog blocks until the form closes, so the Dispose in Finally runs after
                    ' the user is done. The other reports use Show and do not dispose the form.
                    KPI_frm.ShowDialog()
                End If

                str_return = "ok"

            Else
                ' Reached only when KPI_chart_mother returns False.
                str_return = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in report_KPI_chart, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            str_return = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - report_KPI_chart", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = old_timeout
            ' Disposes on success, on no data and after an exception, once the dialog has closed.
            If KPI_frm IsNot Nothing Then
                KPI_frm.Dispose()
            End If
        End Try

        Return str_return
    End Function

    ''' <summary>
    ''' Sets the two module-level counters back to their starting values: column 2 and row 6.
    ''' </summary>
    Private Sub reset_process_row_column_counters()
        new_process_value_column = 2
        new_process_value_row = 6
    End Sub

End Module
