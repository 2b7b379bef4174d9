' Builds pivot-grid report viewers and a multi-machine time-axis chart from data sets returned by
' the shared web service proxy objws. Each pivot function follows the same path: it raises
' objws.Timeout, fetches one DataSet with the caller's from/to filters, and gates on ds_is_valid.
' It then converts the times with convertFromLocalToDBTime, collects the filter descriptions into
' a header dictionary, and hands everything to frmReport_viewer. The module-level flags bolToPdf
' and bolShowModal choose between exporting to strFile_path/strFile_name, showing the viewer
' modally or showing it modelessly, and strReport_title can override the viewer's title.
' time_axis_analysis_report instead fetches a sorted machine list, queries each machine in turn
' and adds series to a frmReports_graph chart, then lays hour labels along its X axis. Every
' function returns "ok", the Tl(1662) text when no data came back, or a combined error text, and
' restores the original timeout in Finally.
Imports dotnetCHARTING.WinForms
Partial Module modReport
    ''' <summary>
    ''' Produces the scrap pivot report, optionally merged with good-quantity rows. The scrap rows
    ''' come from one service call. When bolShow_good_qty is set, two more calls run, and each
    ''' non-zero good quantity is appended to the same table as a pseudo scrap reason. The pivot
    ''' viewer can then show good and scrap quantities side by side. The returned string is "ok"
    ''' once the viewer has been exported or shown.
    ''' </summary>
    Private Function scrap_pivot_graph_report(ByVal strDepartment_from As String, ByVal strDepartment_description_from As String, ByVal strDepartment_to As String, ByVal strDepartment_description_to As String, ByVal strCategory_from As String, ByVal strCategory_description_from As String, ByVal strCategory_to As String, ByVal strCategory_description_to As String, ByVal strZone_from As String,
                                   ByVal strZone_description_from As String, ByVal strZone_to As String, ByVal strZone_description_to As String, ByVal strMachine_from As String, ByVal strMachine_description_from As String, ByVal strMachine_to As String, ByVal strMachine_description_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_description_from As String, ByVal strTool_id_to As String,
                                   ByVal strTool_description_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_description_from As String, ByVal strScrap_reason_to As String, ByVal strScrap_description_to As String, ByVal strPart_from As String, ByVal strPart_description_from As String, ByVal strPart_to As String, ByVal strPart_description_to As String, ByVal layoutId As Integer, ByVal intFrom_shift As Integer, ByVal intTo_shift As Integer, ByVal bolShow_good_qty As Boolean) As String
        Dim objFrmReport_viewer As frmReport_viewer
        ' Starts as "failed" so that every path which never reaches an explicit assignment still
        ' reports failure.
        scrap_pivot_graph_report = "failed"
        Dim ds_scrap As DataSet
        Dim QtySetParam As New Dictionary(Of String, String)
        Dim intOrigTimeout As Integer
        Try
            ' setup params
            intOrigTimeout = objws.Timeout
            ' The proxy timeout is in milliseconds, so 600000 allows ten minutes for these large
            ' queries. The old value was saved just above and is put back in Finally, because
            ' objws is shared and later calls must not inherit the long timeout.
            objws.Timeout = 600000
            ds_scrap = objws.fensavo_report_scrap_pivot_graph_16_1_35(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, intFrom_shift, intTo_shift)
            ' Without a valid data set no viewer is built and the caller gets the Tl(1662) text
            ' instead of "ok".
            If ds_is_valid(ds_scrap) = True Then
                If bolShow_good_qty = True Then
                    ' This insert must run before the good-quantity fetch below, which receives
                    ' only the company credentials and the username and no filters of its own.
                    ' Unlike the scrap query, it is given the module-level dates
                    ' dteStart_date/dteStop_date, formatted to a fixed pattern, rather than the
                    ' strStart_date/strStop_date parameter strings. Its result lands in the
                    ' function result, but that value is replaced later by "ok" or by the error
                    ' text.
                    scrap_pivot_graph_report = objws.fensavo_report_TAK_data_insert_20_0_18(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), usFensavo.Username, intFrom_shift, intTo_shift, strTool_id_from, strTool_id_to, "machine_id", 0, 6, strPart_from, strPart_to)
                    Dim dsGood_qty As DataSet = objws.fensavo_report_scrap_pivot_graph_good_qty(StrCompany_id, StrCompany_key, usFensavo.Username)
                    ' A Nothing result or one with no tables simply adds no good rows, and the
                    ' scrap report still goes ahead.
                    If Not dsGood_qty Is Nothing AndAlso dsGood_qty.Tables.Count > 0 Then
                        For Each row As DataRow In dsGood_qty.Tables(0).Rows
                            If Not IsDBNull(row.Item("good_qty")) AndAlso row.Item("good_qty") <> 0 Then
                                ' NewRow takes the scrap table's schema, so each good row carries
                                ' the same columns as the scrap rows. The copies below rename the
                                ' source columns where they differ, for example department_id to
                                ' department, zone_id to zone and category_id to category.
                                Dim dr_good_scrap_row As DataRow = ds_scrap.Tables(0).NewRow()
                                dr_good_scrap_row.Item("company_id") = row.Item("company_id")
                                dr_good_scrap_row.Item("trans_time") = row.Item("trans_time")
                                dr_good_scrap_row.Item("card_no") = row.Item("card_no")
                                dr_good_scrap_row.Item("p_order") = row.Item("p_order")
                                dr_good_scrap_row.Item("machine_id") = row.Item("machine_id")
                                dr_good_scrap_row.Item("machine_description") = row.Item("machine_description")
                                dr_good_scrap_row.Item("department") = row.Item("department_id")
                                dr_good_scrap_row.Item("department_description") = row.Item("department_description")
                                dr_good_scrap_row.Item("zone") = row.Item("zone_id")
                                dr_good_scrap_row.Item("zone_description") = row.Item("zone_description")
                                dr_good_scrap_row.Item("category") = row.Item("category_id")
                                dr_good_scrap_row.Item("category_description") = row.Item("category_description")
                                dr_good_scrap_row.Item("shift") = row.Item("shift")
                                dr_good_scrap_row.Item("part_no") = row.Item("part_no")
                                dr_good_scrap_row.Item("tool_id") = row.Item("tool_id")
                                ' The good quantities go into the scrap quantity columns,
                                ' including both alternative units, so that the pivot totals them
                                ' in the same value fields as real scrap.
                                dr_good_scrap_row.Item("scrap_qty") = row.Item("good_qty")
                                dr_good_scrap_row.Item("scrap_qty_alt_unit") = row.Item("good_qty_alt_unit")
                                dr_good_scrap_row.Item("scrap_qty_alt_unit2") = row.Item("good_qty_alt_unit_2")
                                ' Mark good quantity rows green
                                dr_good_scrap_row.Item("scrap_reason_color") = "green"
                                ' The reason code "-1" gives good quantity its own reason bucket
                                ' in the pivot, separate from every real scrap reason. Its caption
                                ' is the translated Tl(2709) text.
                                dr_good_scrap_row.Item("scrap_reason") = "-1"
                                dr_good_scrap_row.Item("scrap_description") = tlFensavo.Tl(2709)
                                ds_scrap.Tables(0).Rows.Add(dr_good_scrap_row)
                            End If
                        Next
                    End If
                End If
                ' Runs after the merge, so the appended good rows are converted together with the
                ' scrap rows.
                convertFromLocalToDBTime(ds_scrap)
                ' Each removal is guarded by Contains because DataColumnCollection.Remove throws
                ' when the column is absent. The department, zone and category code columns are
                ' dropped here even though the good rows filled them, leaving only their
                ' description columns for the viewer.
                If ds_scrap.Tables(0).Columns.Contains("record_no") = True Then
                    ds_scrap.Tables(0).Columns.Remove("record_no")
                End If
                If ds_scrap.Tables(0).Columns.Contains("company_id") = True Then
                    ds_scrap.Tables(0).Columns.Remove("company_id")
                End If
                If ds_scrap.Tables(0).Columns.Contains("zone") = True Then
                    ds_scrap.Tables(0).Columns.Remove("zone")
                End If
                If ds_scrap.Tables(0).Columns.Contains("category") = True Then
                    ds_scrap.Tables(0).Columns.Remove("category")
                End If
                If ds_scrap.Tables(0).Columns.Contains("department") = True Then
                    ds_scrap.Tables(0).Columns.Remove("department")
                End If
                ' Each header entry is a "From " or "Tom " prefix plus a translated label, mapped
                ' to the text shown for that filter. Dictionary.Add throws on a duplicate key,
                ' which would end in the Catch block, so every prefix and label pair must be
                ' distinct. Part and date show the raw codes or date strings, because no
                ' descriptions are passed for them.
                QtySetParam.Add("From " + tlFensavo.Tl(2), strDepartment_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(2), strDepartment_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(332), strCategory_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(332), strCategory_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(331), strZone_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(331), strZone_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(1), strMachine_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(1), strMachine_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(41), strStart_date)
                QtySetParam.Add("Tom " + tlFensavo.Tl(41), strStop_date)
                QtySetParam.Add("From " + tlFensavo.Tl(704), strTool_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(704), strTool_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(2607), strScrap_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(2607), strScrap_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(604), strPart_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(604), strPart_to)
                ' The first argument names the report, and the data set and layoutId are passed
                ' straight through; Tl(3600) is the viewer's default title.
                objFrmReport_viewer = New frmReport_viewer("scrap_pivot_graph", QtySetParam, ds_scrap, layoutId, tlFensavo.Tl(3600), False, Nothing, -1, "", True)
                ' An empty module-level strReport_title keeps the default title passed to the
                ' constructor.
                If strReport_title <> "" Then
                    objFrmReport_viewer.forced_title = strReport_title
                End If
                ' Export mode writes every output to strFile_path joined to strFile_name with a
                ' backslash and then disposes the form at once. Modal mode disposes the form after
                ' the dialog closes. Modeless mode leaves the open form alive, so it is not
                ' disposed here.
                If bolToPdf = True Then
                    objFrmReport_viewer.export_all(strFile_path + "\" + strFile_name)
                    objFrmReport_viewer.Dispose()
                Else
                    If bolShowModal = True Then
                        objFrmReport_viewer.ShowDialog()
                        objFrmReport_viewer.Dispose()
                    Else
                        objFrmReport_viewer.Show()
                    End If
                End If
                ' Reached after any of the three output modes; an exception in export or show
                ' skips it and the Catch text is returned instead.
                scrap_pivot_graph_report = "ok"
            Else
                scrap_pivot_graph_report = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' Failures are logged, recorded as a breadcrumb and sent through bugsnagClient. The
            ' caller receives the joined Tl(1663) and Tl(1354) texts rather than the exception.
            logg("Errors occurred in setup_time_deviation_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            scrap_pivot_graph_report = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - setup_time_deviation_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Finally runs on success, on no data and on exception alike, so the shared proxy
            ' always gets its original timeout back.
            objws.Timeout = intOrigTimeout
        End Try
    End Function
    ''' <summary>
    ''' Builds the history-per-day pivot report with the same fetch, convert, header and show
    ''' pipeline as the scrap report, filtered by department, category, zone, machine, shift and
    ''' date. Nothing is merged into the data set and no columns are removed.
    ''' </summary>
    Private Function history_per_day_pivot_graph_report(ByVal strDepartment_from As String, ByVal strDepartment_description_from As String, ByVal strDepartment_to As String, ByVal strDepartment_description_to As String, ByVal strCategory_from As String, ByVal strCategory_description_from As String, ByVal strCategory_to As String, ByVal strCategory_description_to As String, ByVal strZone_from As String,
                                   ByVal strZone_description_from As String, ByVal strZone_to As String, ByVal strZone_description_to As String, ByVal strMachine_from As String, ByVal strMachine_description_from As String, ByVal strMachine_to As String, ByVal strMachine_description_to As String, ByVal strShift_from As String, ByVal strShift_description_from As String, ByVal strShift_to As String, ByVal strShift_description_to As String, ByVal strStart_date As String,
                                   ByVal strStop_date As String, ByVal layoutId As Integer) As String
        Dim objFrmReport_viewer As frmReport_viewer
        history_per_day_pivot_graph_report = "failed"
        Dim ds_history_per_day As DataSet
        Dim QtySetParam As New Dictionary(Of String, String)
        Dim intOrigTimeout As Integer
        Try
            ' setup params
            intOrigTimeout = objws.Timeout
            ' Ten minutes in milliseconds, restored from intOrigTimeout in Finally.
            objws.Timeout = 600000
            ' The service takes its filters in a different order from this function's parameters:
            ' machine comes before shift, and zone comes last after the dates. Any new argument
            ' has to be placed by the service's order, not by the order of the parameters.
            ds_history_per_day = objws.fensavo_report_history_per_day_pivot_graph(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strZone_from, strZone_to)
            If ds_is_valid(ds_history_per_day) = True Then
                ' Converted before it reaches the viewer, exactly as in the scrap report.
                convertFromLocalToDBTime(ds_history_per_day)
                QtySetParam.Add("From " + tlFensavo.Tl(2), strDepartment_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(2), strDepartment_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(332), strCategory_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(332), strCategory_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(331), strZone_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(331), strZone_description_to)
                ' The shift header shows the shift codes strShift_from/strShift_to, not the shift
                ' descriptions this function also receives.
                QtySetParam.Add("From " + tlFensavo.Tl(197), strShift_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(197), strShift_to)
                QtySetParam.Add("From " + tlFensavo.Tl(1), strMachine_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(1), strMachine_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(41), strStart_date)
                QtySetParam.Add("Tom " + tlFensavo.Tl(41), strStop_date)
                ' Tl(435) is the default title, replaced below when strReport_title is set.
                objFrmReport_viewer = New frmReport_viewer("history_per_day_pivot_graph", QtySetParam, ds_history_per_day, layoutId, tlFensavo.Tl(435), False, Nothing, -1, "", True)
                If strReport_title <> "" Then
                    objFrmReport_viewer.forced_title = strReport_title
                End If
                ' Same three output modes and disposal rules as the scrap report.
                If bolToPdf = True Then
                    objFrmReport_viewer.export_all(strFile_path + "\" + strFile_name)
                    objFrmReport_viewer.Dispose()
                Else
                    If bolShowModal = True Then
                        objFrmReport_viewer.ShowDialog()
                        objFrmReport_viewer.Dispose()
                    Else
                        objFrmReport_viewer.Show()
                    End If
                End If
                ' Success is reported only after the viewer has been exported or shown.
                history_per_day_pivot_graph_report = "ok"
            Else
                ' An invalid data set yields the Tl(1662) text and no viewer.
                history_per_day_pivot_graph_report = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' The exception is logged, breadcrumbed and reported, and the caller gets the joined
            ' error texts.
            logg("Errors occurred in history_per_day_pivot_graph_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            history_per_day_pivot_graph_report = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - history_per_day_pivot_graph_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Restores the shared proxy's timeout on every path.
            objws.Timeout = intOrigTimeout
        End Try
    End Function
    ''' <summary>
    ''' Builds the history pivot report by work order, filtered by department, category, zone,
    ''' machine, tool and date. It follows the same pipeline as the per-day report, except that tool
    ''' replaces shift.
    ''' </summary>
    Private Function history_work_order_pivot_graph_report(ByVal strDepartment_from As String, ByVal strDepartment_description_from As String, ByVal strDepartment_to As String, ByVal strDepartment_description_to As String, ByVal strCategory_from As String, ByVal strCategory_description_from As String, ByVal strCategory_to As String, ByVal strCategory_description_to As String, ByVal strZone_from As String,
                                   ByVal strZone_description_from As String, ByVal strZone_to As String, ByVal strZone_description_to As String, ByVal strMachine_from As String, ByVal strMachine_description_from As String, ByVal strMachine_to As String, ByVal strMachine_description_to As String, ByVal strTool_from As String, ByVal strTool_description_from As String, ByVal strTool_to As String, ByVal strTool_description_to As String, ByVal strStart_date As String,
                                   ByVal strStop_date As String, ByVal layoutId As Integer) As String
        Dim objFrmReport_viewer As frmReport_viewer
        history_work_order_pivot_graph_report = "failed"
        Dim ds_history_work_order As DataSet
        Dim QtySetParam As New Dictionary(Of String, String)
        Dim intOrigTimeout As Integer
        Try
            ' setup params
            intOrigTimeout = objws.Timeout
            ' Ten-minute timeout, undone in Finally.
            objws.Timeout = 600000
            ' As in the per-day call, zone goes last after the dates, and the tool range sits
            ' where the per-day call takes the shift range.
            ds_history_work_order = objws.fensavo_report_history_work_order_pivot_graph(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strTool_from, strTool_to, strStart_date, strStop_date, strZone_from, strZone_to)
            If ds_is_valid(ds_history_work_order) = True Then
                ' Times are converted before display, as in the other pivot reports.
                convertFromLocalToDBTime(ds_history_work_order)
                QtySetParam.Add("From " + tlFensavo.Tl(2), strDepartment_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(2), strDepartment_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(332), strCategory_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(332), strCategory_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(331), strZone_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(331), strZone_description_to)
                ' Tool uses its descriptions in the header, with the same "From "/"Tom " keys as
                ' the scrap report.
                QtySetParam.Add("From " + tlFensavo.Tl(704), strTool_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(704), strTool_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(1), strMachine_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(1), strMachine_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(41), strStart_date)
                QtySetParam.Add("Tom " + tlFensavo.Tl(41), strStop_date)
                ' Tl(3716) is the default title for this viewer.
                objFrmReport_viewer = New frmReport_viewer("history_work_order_pivot_graph", QtySetParam, ds_history_work_order, layoutId, tlFensavo.Tl(3716), False, Nothing, -1, "", True)
                If strReport_title <> "" Then
                    objFrmReport_viewer.forced_title = strReport_title
                End If
                ' Same export, modal and modeless handling; only the modeless viewer outlives this
                ' call.
                If bolToPdf = True Then
                    objFrmReport_viewer.export_all(strFile_path + "\" + strFile_name)
                    objFrmReport_viewer.Dispose()
                Else
                    If bolShowModal = True Then
                        objFrmReport_viewer.ShowDialog()
                        objFrmReport_viewer.Dispose()
                    Else
                        objFrmReport_viewer.Show()
                    End If
                End If
                ' Reached only after the output step succeeds.
                history_work_order_pivot_graph_report = "ok"
            Else
                history_work_order_pivot_graph_report = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' Logs, breadcrumbs and reports the exception, then returns the joined Tl(1663) and
            ' Tl(1354) texts.
            logg("Errors occurred in history_per_day_pivot_graph_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            history_work_order_pivot_graph_report = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - history_per_day_pivot_graph_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Puts the original timeout back whatever happened above.
            objws.Timeout = intOrigTimeout
        End Try
    End Function
    ''' <summary>
    ''' Builds the history scrap pivot report with the widest filter set among the pivot reports:
    ''' department, category, zone, machine, shift, tool, part and date. Part has only codes and no
    ''' descriptions, so the header shows those codes.
    ''' </summary>
    Private Function history_scrap_pivot_graph_report(ByVal strDepartment_from As String, ByVal strDepartment_description_from As String, ByVal strDepartment_to As String, ByVal strDepartment_description_to As String, ByVal strCategory_from As String, ByVal strCategory_description_from As String, ByVal strCategory_to As String, ByVal strCategory_description_to As String, ByVal strZone_from As String,
                                   ByVal strZone_description_from As String, ByVal strZone_to As String, ByVal strZone_description_to As String, ByVal strMachine_from As String, ByVal strMachine_description_from As String, ByVal strMachine_to As String, ByVal strMachine_description_to As String, ByVal strShift_from As String, ByVal strShift_description_from As String, ByVal strShift_to As String, ByVal strShift_description_to As String, ByVal strTool_from As String, ByVal strTool_description_from As String, ByVal strTool_to As String, ByVal strTool_description_to As String, ByVal strPart_from As String,
                                   ByVal strPart_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal layoutId As Integer) As String
        Dim objFrmReport_viewer As frmReport_viewer
        history_scrap_pivot_graph_report = "failed"
        Dim ds_history_scrap As DataSet
        Dim QtySetParam As New Dictionary(Of String, String)
        Dim intOrigTimeout As Integer
        Try
            ' setup params
            intOrigTimeout = objws.Timeout
            ' Ten-minute timeout for the query, restored in Finally.
            objws.Timeout = 600000
            ' The argument order here is machine, shift, tool, part, then the dates, and zone
            ' comes last. This differs from the parameter order above.
            ds_history_scrap = objws.fensavo_report_history_scrap_pivot_graph(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strTool_from, strTool_to, strPart_from, strPart_to,
                                                                               strStart_date, strStop_date, strZone_from, strZone_to)
            If ds_is_valid(ds_history_scrap) = True Then
                ' Times are converted before they reach the viewer.
                convertFromLocalToDBTime(ds_history_scrap)
                QtySetParam.Add("From " + tlFensavo.Tl(2), strDepartment_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(2), strDepartment_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(332), strCategory_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(332), strCategory_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(331), strZone_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(331), strZone_description_to)
                ' Unlike the per-day report, the shift header here shows descriptions.
                QtySetParam.Add("From " + tlFensavo.Tl(197), strShift_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(197), strShift_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(704), strTool_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(704), strTool_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(1), strMachine_description_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(1), strMachine_description_to)
                QtySetParam.Add("From " + tlFensavo.Tl(41), strStart_date)
                QtySetParam.Add("Tom " + tlFensavo.Tl(41), strStop_date)
                ' Part is shown by code, because this function has no part description parameters.
                QtySetParam.Add("From " + tlFensavo.Tl(604), strPart_from)
                QtySetParam.Add("Tom " + tlFensavo.Tl(604), strPart_to)
                ' Tl(3720) is the default title, which a non-empty strReport_title overrides.
                objFrmReport_viewer = New frmReport_viewer("history_scrap_pivot_graph", QtySetParam, ds_history_scrap, layoutId, tlFensavo.Tl(3720), False, Nothing, -1, "", True)
                If strReport_title <> "" Then
                    objFrmReport_viewer.forced_title = strReport_title
                End If
                ' Same output modes as the other pivot reports.
                If bolToPdf = True Then
                    objFrmReport_viewer.export_all(strFile_path + "\" + strFile_name)
                    objFrmReport_viewer.Dispose()
                Else
                    If bolShowModal = True Then
                        objFrmReport_viewer.ShowDialog()
                        objFrmReport_viewer.Dispose()
                    Else
                        objFrmReport_viewer.Show()
                    End If
                End If
                ' Marks success only after output.
                history_scrap_pivot_graph_report = "ok"
            Else
                history_scrap_pivot_graph_report = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' The error path logs, breadcrumbs, reports and returns the joined texts.
            logg("Errors occurred in history_per_day_pivot_graph_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            history_scrap_pivot_graph_report = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - history_per_day_pivot_graph_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Always restores the proxy timeout.
            objws.Timeout = intOrigTimeout
        End Try
    End Function
    ''' <summary>
    ''' Draws one chart series per machine over a start/stop window and returns "ok" only when at
    ''' least one machine had data. It first fetches the machines in strSort_order, then calls the
    ''' time-axis service once per machine and adds each result with update_time_axis_analysis.
    ''' Finally it labels the X axis with 1-hour or 4-hour spacing. The frmReports_graph form is
    ''' created up front and is disposed in Finally unless the result is "ok".
    ''' </summary>
    Function time_axis_analysis_report(ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String, ByVal department_to_description As String, ByVal category_from As String, ByVal category_from_description As String, ByVal category_to As String, ByVal category_to_description As String,
    ByVal zone_from As String, ByVal zone_from_description As String, ByVal zone_to As String, ByVal zone_to_description As String, ByVal machine_from As String, ByVal machine_from_description As String, ByVal machine_to As String, ByVal machine_to_description As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal days As Integer, ByVal strSort_order As String, ByVal bolShow_description As Boolean) As String
        Dim strStart_date As String
        Dim strStop_date As String
        Dim grh_qty_list As frmReports_graph = New frmReports_graph
        Dim ds_list As DataSet
        Dim iCount As Integer
        Dim intOrigTimeout As Integer
        Dim i As Integer
        Dim strTitle As String
        time_axis_analysis_report = "failed"
        Dim bolData_exist As Boolean = False
        Dim ds_machines_sorted As DataSet
        Dim machine_list() As String
        Dim machine_description_list() As String
        Dim iInterval As Integer
        Try
            intOrigTimeout = objws.Timeout
            ' Use a 4 hour interval when the span is longer than 48 hours
            If DateDiff(DateInterval.Hour, start_date, stop_date) > 48 Then
                iInterval = 4
            Else
                iInterval = 1
            End If
            ' Fixed-pattern strings are what the service calls and the label routines receive; the
            ' Date values themselves are only used for the title text.
            strStart_date = start_date.ToString("yyyy-MM-dd HH:mm:ss")
            strStop_date = stop_date.ToString("yyyy-MM-dd HH:mm:ss")
            ' Three minutes in milliseconds, applied to the machine fetch and to every per-machine
            ' call in the loop.
            objws.Timeout = 180000
            ' Start get machines
            ds_machines_sorted = objws.fensavo_get_sorted_machines(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, strSort_order)
            If ds_is_valid(ds_machines_sorted) Then
                convertFromLocalToDBTime(ds_machines_sorted)
                ' The table is read by the name "object_machines", so the service result must
                ' contain a table of that name.
                iCount = ds_machines_sorted.Tables("object_machines").Rows.Count
                ' The arrays are sized to the row count; for example, 5 rows gives indexes 0 to 4.
                ' The machine codes and descriptions share an index, so position i in one array
                ' matches position i in the other.
                ReDim machine_list(iCount - 1)
                ReDim machine_description_list(iCount - 1)
                ' The loop variable is unused; the rows are read through i, which starts at the
                ' Integer default of 0 and counts up once per row.
                For Each row As DataRow In ds_machines_sorted.Tables("object_machines").Rows
                    machine_list(i) = ds_machines_sorted.Tables("object_machines").Rows(i).Item("object_no")
                    machine_description_list(i) = ds_machines_sorted.Tables("object_machines").Rows(i).Item("object_description")
                    i = i + 1
                Next
                ' The title is built in lines joined by vbCrLf: report name, date range,
                ' department, zone, category and machine. The Date values are turned to text by
                ' ordinary string conversion here, not by the fixed pattern used above.
                strTitle = tlFensavo.Tl(485) + vbCrLf + tlFensavo.Tl(41) + ": " + start_date + " - " + stop_date + vbCrLf + tlFensavo.Tl(2) + ": " + department_from_description + " - " + department_to_description + vbCrLf + tlFensavo.Tl(331) + ": " + zone_from_description + " - " + zone_to_description + vbCrLf + tlFensavo.Tl(332) + ": " + category_from_description + " - " + category_to_description + vbCrLf + tlFensavo.Tl(1) + ": " + machine_from_description + " - " + machine_to_description
                ' setup default .net chart control
                chart_default(grh_qty_list.chReports, strTitle, "  ", "  ", 0, 0)
                ' setup the chart
                time_axis_analysis_standard(grh_qty_list.chReports, iInterval)
                ' Start fetch data for each machine
                For i = 0 To iCount - 1
                    ds_list = objws.fensavo_report_time_axis_analysis_15_2_15(StrCompany_id, StrCompany_key, machine_list(i), strStart_date, strStop_date, strSort_order)
                    If ds_is_valid(ds_list) Then
                        convertFromLocalToDBTime(ds_list)
                        ' Once any machine returns data, the flag stays True for the rest of the
                        ' loop and decides below whether the chart is shown at all.
                        bolData_exist = True
                    End If
                    ' Update serie only if we have data to show
                    If bolData_exist AndAlso ds_is_valid(ds_list) Then
                        ' The series name is the machine description when bolShow_description is
                        ' set, otherwise the machine code. IIf evaluates both arguments, so both
                        ' arrays must hold index i, which they do because both were sized from the
                        ' same count.
                        update_time_axis_analysis(grh_qty_list.chReports, ds_list, IIf(bolShow_description, machine_description_list(i), machine_list(i)))
                    End If
                Next
                ' Only show chart if we have data to show
                If bolData_exist Then
                    ' The two label routines match the interval chosen above. Both receive days +
                    ' 1, so that the tick range reaches the end of the last day.
                    If iInterval = 1 Then
                        time_axis_analysis_2_days_labels(grh_qty_list.chReports, strStart_date, days + 1)
                    Else
                        time_axis_analysis_labels(grh_qty_list.chReports, strStart_date, days + 1)
                    End If
                    ' PDF mode prints the chart and disposes the form right away; otherwise the
                    ' form is labelled with Tl(489) and left open as a modeless window.
                    If bolToPdf = True Then
                        print_chart_to_pdf(grh_qty_list.chReports, strFile_name, False, strFile_path)
                        grh_qty_list.Dispose()
                    Else
                        grh_qty_list.lblReports_graph.Text = tlFensavo.Tl(489)
                        grh_qty_list.Show()
                    End If
                    time_axis_analysis_report = "ok"
                Else
                    ' No machine returned data, so nothing is shown and Finally disposes the
                    ' unused form.
                    time_axis_analysis_report = tlFensavo.Tl(1662)
                End If
            Else
                time_axis_analysis_report = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in time_axis_analysis_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            time_axis_analysis_report = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - time_axis_analysis_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intOrigTimeout
            ' Any result other than "ok" disposes the form, covering no machines, no data and
            ' exceptions. An "ok" result leaves it alone, because the PDF branch has already
            ' disposed it and the shown window must stay open.
            If time_axis_analysis_report <> "ok" Then
                grh_qty_list.Dispose()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Adds extra X-axis ticks every 4 units, from 0 up to days*24 inclusive, each labelled with a
    ''' date and an hour text. For example, days = 2 gives ticks at 0, 4, ... 48, which is 13 ticks.
    ''' Tick 0 shows the start date with "00:00", tick 24 the next day with "00:00", and tick 48 the
    ''' start date plus two with "00:00".
    ''' </summary>
    Public Sub time_axis_analysis_labels(ByVal the_chart As Chart, ByVal start_date As String, ByVal days As Integer)
        Dim iMinutes As Integer
        ' Add custom labels
        Dim iCount As Integer
        Dim dteActual_date As Date
        Dim dteNext_date As Date
        Dim strActual_date As Date
        ' iMinutes holds the hour number printed in the label. It steps by 4 per tick and goes
        ' back to 0 at each day change.
        iMinutes = 0
        ' Both dates are parsed from the same string. strActual_date keeps the start as the fixed
        ' base for DateAdd, while dteActual_date is the date shown on the current tick.
        strActual_date = CType(start_date, Date)
        dteActual_date = CType(start_date, Date)
        Dim strActual_info As String
        ' With a step of 4 from 0, the counter lands exactly on 24, 48, 72 and so on, so the
        ' day-change tests below can compare for equality.
        For iCount = 0 To days * 24 Step 4
            ' Each day change adds a whole number of days to the fixed start. For example, at 24
            ' it shows the start plus 1 day, and at 48 the start plus 2.
            If iCount = 24 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 1, strActual_date)
                ' The new date goes through ToString and back into a Date, which only changes the
                ' value's type and leaves the date itself as DateAdd computed it.
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            ' Day changes are written out for each multiple of 24 from 24 through 168.
            If iCount = 48 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 2, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            If iCount = 72 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 3, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            If iCount = 96 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 4, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            If iCount = 120 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 5, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            If iCount = 144 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 6, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            If iCount = 168 Then
                ' Reached 24 hours next day
                dteNext_date = DateAdd(DateInterval.Day, 7, strActual_date)
                dteActual_date = CType(dteNext_date.ToString, Date)
                iMinutes = 0
            End If
            ' The hour is zero-padded to two digits: 0, 4 and 8 become "00:00", "04:00" and
            ' "08:00", while 12 becomes "12:00".
            If iMinutes < 10 Then
                strActual_info = "0" + iMinutes.ToString + ":00"
            Else
                strActual_info = iMinutes.ToString + ":00"
            End If
            ' Each tick is placed at axis value iCount, so positions step by 4 while the label
            ' carries the date and hour text.
            Dim tick As AxisTick = New AxisTick(iCount)
            tick.Label.Text = dteActual_date + " " + strActual_info
            ' Ticks are added to ExtraTicks, so they appear on the axis alongside its own ticks.
            the_chart.XAxis.ExtraTicks.Add(tick)
            iMinutes = iMinutes + 4
        Next
        ' RefreshChart is called once after all ticks are added so that the new labels are drawn.
        the_chart.RefreshChart()
    End Sub
End Module
