' Builds a grouped hours report and passes it to a report viewer. The web service object objws
' first prepares data for the filter ranges and a SQL grouping expression. Only if that step
' answers "OK" does the function fetch a DataSet, optionally keep only the chosen machines, and
' merge rows per group_id when the grouping is not by machine. It then adds a correction column
' for the A max 100 option, fills a dictionary of header lines, and exports, shows modally or
' shows modelessly depending on flags that are not parameters. The objws timeout is raised for the
' whole run and restored in Finally.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet

Imports Bugsnag
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Module modReport

    ''' <summary>
    ''' Each filter comes as a code and a description: the codes go to the web service and the
    ''' descriptions only go into the report header. grouping_term picks one of 13 groupings, and
    ''' any other value falls back to machine grouping. Returns "ok" on success. When the insert
    ''' step fails or the fetched data is rejected, it returns the text from tlFensavo.Tl(1662).
    ''' When an exception occurs, it returns the Tl(1663) and Tl(1354) texts joined by a comma.
    ''' </summary>
    Public Function report_TAK_data_pivot_graph(department_from As String, department_from_description As String, department_to As String, department_to_description As String, category_from As String, category_from_description As String, category_to As String, category_to_description As String, zone_from As String, zone_from_description As String, zone_to As String, zone_to_description As String, machine_id_from As String, machine_id_from_description As String, machine_id_to As String, machine_id_to_description As String, start_date As Date, stop_date As Date, shift_start As String, shift_end As String, tool_id_from As String, tool_id_to As String, strSort_order As String, grouping_term As Integer, strDeviation_type As String, dblMin_deviation As Double, dblMax_deviation As Double, layoutId As Integer, intFrom_availability_level As Integer, intTo_availability_level As Integer, strFrom_availability_level As String, strTo_availability_level As String, bolA_max_100 As Boolean, lstMachines As List(Of String)) As String
        Dim strReturn As String = "failed"
        Dim intTimeOut As Integer
        Dim ht_report As New Dictionary(Of String, String)

        Try

            ' Save the current timeout value and set up a new value for this report.
            intTimeOut = objws.Timeout
            start_date.ToString()
            stop_date.ToString()

            ' A stop date in the future is clamped to the current time. The clamped value is what
            ' the service receives and what the header shows as the end date.
            If stop_date > Now Then
                stop_date = Now
            End If

            Dim int_time As Integer = DateDiff(DateInterval.Second, start_date, stop_date)

            ' Raised to 600000 for the two service calls below, which may run long for wide date
            ' ranges.
            objws.Timeout = 600000
            Dim grouping As String = ""
            ' Each branch yields a SQL expression sent as text to the insert call. Null values
            ' become '-' so they still form a group.
            If grouping_term = 1 Then
                grouping = "isnull(machine_id, '-')"
            ElseIf grouping_term = 2 Then
                grouping = "case tool_id when '' then '-' else isnull(tool_id, '-') end"
            ElseIf grouping_term = 3 Then
                grouping = "isnull(part_no, '-')"
            ElseIf grouping_term = 4 Then
                grouping = "isnull(shift, '-')"
            ElseIf grouping_term = 5 Then
                grouping = "isnull(department, '-')"
            ElseIf grouping_term = 6 Then
                grouping = "isnull(zone, '-')"
            ElseIf grouping_term = 7 Then
                grouping = "isnull(category, '-')"
            ElseIf grouping_term = 8 Then
                grouping = "isnull(employee_id, '-')"
            ElseIf grouping_term = 9 Then
                ' Pads the hour to two digits: hour 7 gives '00' + '7' = '007', and right(…, 2)
                ' keeps '07', so hours sort as text.
                grouping = "isnull(right('00' + cast(DATEPART(hour, trans_time) as varchar(2)), 2), '-')"
            ElseIf grouping_term = 10 Then
                grouping = "DATEPART(weekday, trans_time)"
            ElseIf grouping_term = 11 Then
                grouping = "isnull(right('00' + cast(DATEPART(year, trans_time) as varchar(4)), 4) + '-' + right('00' + cast(DATEPART(month, trans_time) as varchar(2)), 2) + '-' +  " & _
                            "right('00' + cast(DATEPART(day, trans_time) as varchar(2)), 2), '-')"
            ElseIf grouping_term = 12 Then
                ' Year and week number are concatenated without padding, so week 5 and week 50 of
                ' the same year differ only by the trailing digits "5" and "50". This key is not
                ' zero padded like the others.
                grouping = "convert(nvarchar, DatePart(Year, trans_time)) + convert(nvarchar, datepart(week, trans_time))"
            ElseIf grouping_term = 13 Then
                grouping = "isnull(right('00' + cast(DATEPART(year, trans_time) as varchar(4)), 4) + '-' + right('00' + cast(DATEPART(month, trans_time) as varchar(2)), 2) , '-')"
            Else
                grouping = "isnull(machine_id, '-')"
            End If
            Dim strResult As String
            ' Grouping 8 uses a separate insert call that takes no grouping expression. Every
            ' other term, including out-of-range ones, uses the general call with the grouping
            ' string.
            If grouping_term <> 8 Then
                strResult = objws.fensavo_report_TAK_data_insert_20_0_18(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), usFensavo.Username, shift_start, shift_end, tool_id_from, tool_id_to, grouping, intFrom_availability_level, intTo_availability_level, strPart_from, strPart_to)
            Else
                strResult = objws.fensavo_report_TAK_data_employee_insert_16_1_44(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), usFensavo.Username, shift_start, shift_end, tool_id_from, tool_id_to, intFrom_availability_level, intTo_availability_level, strPart_from, strPart_to)
            End If
            ' The pivot data is requested only after the insert step returns exactly "OK". Any
            ' other answer is logged and reported as a failure without building the report.
            If strResult = "OK" Then

                ' Receives grouping_term itself, not the SQL expression, along with the same
                ' company, key, user name and shift range as the insert call.
                Dim ds As DataSet = objws.fensavo_report_TAK_data_pivot_graph(StrCompany_id, StrCompany_key, usFensavo.Username, shift_start, shift_end, strSort_order, grouping_term)

                ' If this check fails, no viewer is created and the same text as a failed insert
                ' is returned.
                If ds_is_valid(ds) Then

                    convertFromLocalToDBTime(ds)

                    ' An empty list or one containing "<all>" means no machine filter. Otherwise
                    ' Clone copies only the schema, and ImportRow copies across just the rows
                    ' whose machine_id is in the list. Rows with a null or empty machine_id are
                    ' dropped. The match is case-sensitive.
                    If lstMachines.Count > 0 AndAlso lstMachines.Contains("<all>") = False Then
                        Dim dtReturn As DataTable = ds.Tables(0).Clone
                        For Each drRow As DataRow In ds.Tables(0).Rows
                            Dim strMachine_id As String = IIf(IsDBNull(drRow("machine_id")), "", drRow("machine_id"))
                            If strMachine_id <> "" AndAlso lstMachines.Contains(strMachine_id) Then
                                dtReturn.ImportRow(drRow)
                            End If
                        Next
                        ds.Tables.RemoveAt(0)
                        ds.Tables.Add(dtReturn)
                    End If

                    ' Removed only after the machine filter, which still needs this column. The
                    ' merge below therefore never sees machine_id.
                    ds.Tables(0).Columns.Remove("machine_id")
                    ' Compared against the machine expression string, so terms 1 and out-of-range
                    ' values skip merging. All other groupings collapse the per-machine rows into
                    ' one row per group_id.
                    If grouping <> "isnull(machine_id, '-')" Then
                        Dim dt_new As DataTable = ds.Tables(0).Clone()
                        Dim ht_dr As New Dictionary(Of String, DataRow)

                        For Each dr As DataRow In ds.Tables(0).Rows
                            ' A null group_id maps to the key "", so all rows without a group
                            ' merge into a single row.
                            Dim strGroup_id As String = IIf(IsDBNull(dr("group_id")), "", dr("group_id"))

                            If Not ht_dr.ContainsKey(strGroup_id) Then
                                Dim dr_new = dt_new.NewRow
                                dt_new.Rows.Add(dr_new)
                                ht_dr.Add(strGroup_id, dr_new)

                                ' The seven summed columns start at 0 so the += below accumulates
                                ' numbers rather than adding to a DBNull. Columns not listed here
                                ' or copied below stay empty in the merged row.
                                ht_dr(strGroup_id)("earned_hours") = 0
                                ht_dr(strGroup_id)("run_time_hours") = 0
                                ht_dr(strGroup_id)("stop_time_hours") = 0
                                ht_dr(strGroup_id)("non_production_hours") = 0
                                ht_dr(strGroup_id)("scrap_hours") = 0
                                ht_dr(strGroup_id)("non_scheduled_hours") = 0
                                ht_dr(strGroup_id)("performance_loss_stop_time") = 0
                            End If
                            ' group_id and group_description are overwritten by every row of the
                            ' group, so the last row read supplies the description.
                            ht_dr(strGroup_id)("group_id") = dr("group_id")
                            If dr.Table.Columns.Contains("group_description") = True Then
                                ht_dr(strGroup_id)("group_description") = dr("group_description")
                            End If


                            ' Each source value is treated as 0 when null. For example, two rows
                            ' of group "A" with run_time_hours 2 and 3 give one row with 5.
                            Dim dbl As Double
                            dbl = IIf(IsDBNull(dr("earned_hours")), 0, dr("earned_hours"))
                            ht_dr(strGroup_id)("earned_hours") += dbl
                            dbl = IIf(IsDBNull(dr("run_time_hours")), 0, dr("run_time_hours"))
                            ht_dr(strGroup_id)("run_time_hours") += dbl
                            dbl = IIf(IsDBNull(dr("stop_time_hours")), 0, dr("stop_time_hours"))
                            ht_dr(strGroup_id)("stop_time_hours") += dbl
                            dbl = IIf(IsDBNull(dr("non_production_hours")), 0, dr("non_production_hours"))
                            ht_dr(strGroup_id)("non_production_hours") += dbl
                            dbl = IIf(IsDBNull(dr("scrap_hours")), 0, dr("scrap_hours"))
                            ht_dr(strGroup_id)("scrap_hours") += dbl
                            dbl = IIf(IsDBNull(dr("non_scheduled_hours")), 0, dr("non_scheduled_hours"))
                            ht_dr(strGroup_id)("non_scheduled_hours") += dbl
                            dbl = IIf(IsDBNull(dr("performance_loss_stop_time")), 0, dr("performance_loss_stop_time"))
                            ht_dr(strGroup_id)("performance_loss_stop_time") += dbl
                        Next
                        ds.Tables.RemoveAt(0)
                        ds.Tables.Add(dt_new)
                    End If

                    ' Added to every report, even when the option is off, so the viewer can always
                    ' find the column. Its default of 0 means rows without a correction read 0.
                    Dim dcA_max_100_correction_value As New DataColumn("a_max_100_correction_value")
                    dcA_max_100_correction_value.DataType = System.Type.GetType("System.Double")
                    dcA_max_100_correction_value.DefaultValue = 0
                    dcA_max_100_correction_value.Unique = False
                    ds.Tables(0).Columns.Add(dcA_max_100_correction_value)

                    ' A max 100% deviation
                    If bolA_max_100 = True Then
                        ' The correction is the excess of earned plus scrap hours over run time
                        ' plus performance-loss time. For example, earned 8, scrap 1, run 7 and
                        ' loss 1 give 9 > 8, so the correction is 1. When there is no excess, the
                        ' default 0 remains.
                        For Each dr As DataRow In ds.Tables(0).Rows
                            Dim dblScrap As Double = IIf(IsDBNull(dr("scrap_hours")), 0, dr("scrap_hours"))
                            Dim dblEarned_hours As Double = IIf(IsDBNull(dr("earned_hours")), 0, dr("earned_hours"))
                            Dim dblRun_time As Double = IIf(IsDBNull(dr("run_time_hours")), 0, dr("run_time_hours"))
                            Dim dblPL_time As Double = IIf(IsDBNull(dr("performance_loss_stop_time")), 0, dr("performance_loss_stop_time"))
                            If dblEarned_hours + dblScrap > dblRun_time + dblPL_time Then
                                Dim dblA_max_corr = dblEarned_hours + dblScrap - (dblRun_time + dblPL_time)
                                dr("a_max_100_correction_value") = dblA_max_corr
                            End If
                        Next
                    End If

                    Dim group_by_text As String = ""
                    ' The label follows the same term numbers as the grouping expression above,
                    ' with the same fallback for unknown terms.
                    Select Case grouping_term
                        Case 1
                            group_by_text = tlFensavo.Tl(1) 'machine id
                        Case 2
                            group_by_text = tlFensavo.Tl(704) 'tool id
                        Case 3
                            group_by_text = tlFensavo.Tl(393) 'part no
                        Case 4
                            group_by_text = tlFensavo.Tl(197) 'shift
                        Case 5
                            group_by_text = tlFensavo.Tl(2) 'department
                        Case 6
                            group_by_text = tlFensavo.Tl(331) 'zone
                        Case 7
                            group_by_text = tlFensavo.Tl(332) 'category
                        Case 8
                            group_by_text = tlFensavo.Tl(578) 'operator id
                        Case 9
                            group_by_text = tlFensavo.Tl(3895) 'hours
                        Case 10
                            group_by_text = tlFensavo.Tl(3196) 'weekdays
                        Case 11
                            group_by_text = tlFensavo.Tl(1371) 'days
                        Case 12
                            group_by_text = tlFensavo.Tl(129) 'weeks
                        Case 13
                            group_by_text = tlFensavo.Tl(912) 'months
                        Case Else
                            group_by_text = tlFensavo.Tl(1)
                    End Select

                    ' Dictionary.Add throws on a duplicate key, so these label-based keys must
                    ' stay distinct, or the exception ends in the Catch block. The Date values are
                    ' stored converted to String.
                    ht_report.Add(tlFensavo.Tl(3194), group_by_text)
                    ht_report.Add("From " & tlFensavo.Tl(2), department_from_description)
                    ht_report.Add("Tom " & tlFensavo.Tl(2), department_to_description)
                    ht_report.Add("From " & tlFensavo.Tl(332), category_from_description)
                    ht_report.Add("Tom " & tlFensavo.Tl(332), category_to_description)
                    ht_report.Add("From " & tlFensavo.Tl(331), zone_from_description)
                    ht_report.Add("Tom " & tlFensavo.Tl(331), zone_to_description)

                    ht_report.Add("From " & tlFensavo.Tl(197), shift_start)
                    ht_report.Add("Tom " & tlFensavo.Tl(197), shift_end)

                    ht_report.Add("From " & tlFensavo.Tl(1), machine_id_from_description)
                    ht_report.Add("Tom " & tlFensavo.Tl(1), machine_id_to_description)

                    ht_report.Add("From " & tlFensavo.Tl(41), start_date)
                    ht_report.Add("Tom " & tlFensavo.Tl(41), stop_date)

                    ht_report.Add("From " & tlFensavo.Tl(1590), strFrom_availability_level)
                    ht_report.Add("Tom " & tlFensavo.Tl(1590), strTo_availability_level)

                    ' The report name, header dictionary, dataset and layoutId are handed to the
                    ' viewer.
                    Dim frmViewer As New frmReport_viewer("tak_material_pivot_graph", ht_report, ds, layoutId, tlFensavo.Tl(735), False, Nothing, -1, "", True)
                    frmViewer.group_by_text = group_by_text

                    If strReport_title <> "" Then
                        frmViewer.forced_title = strReport_title
                    End If

                    ' bolToPdf, strFile_path, strFile_name, bolShowModal and strReport_title are
                    ' not parameters and must be set before this call. Export and modal display
                    ' dispose the viewer themselves. The modeless viewer stays open after the
                    ' function returns and is not disposed here.
                    If bolToPdf = True Then
                        frmViewer.export_all(strFile_path & "\" & strFile_name)
                        frmViewer.Dispose()
                    Else
                        If bolShowModal = True Then
                            frmViewer.ShowDialog()
                            frmViewer.Dispose()

                        Else
                            frmViewer.Show()
                        End If
                    End If
                    strReturn = "ok"
                Else
                    strReturn = tlFensavo.Tl(1662)
                End If
            Else
                ' Reached when the insert step answers anything other than "OK".
                logg("modReport - report_TAK_material: Unable to generate report. No return data.")
                strReturn = tlFensavo.Tl(1662)

            End If
            Return strReturn

        Catch ex As Exception

            ' Any exception from the service calls, the table work or the viewer lands here. It is
            ' logged, reported to Bugsnag and turned into an error text instead of being rethrown.
            logg("Errors occurred in report_oee_data, message : " & ex.Message)

            strReturn = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)

            ' Notify bugsnag dashboard
            LeaveBreadCrumbs("Errors occurred modReport - report_oee_data", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)

        Finally


            objws.Timeout = intTimeOut

        End Try

        ' Reached only after the Catch block, and returns the error text set there.
        Return strReturn

    End Function

End Module
