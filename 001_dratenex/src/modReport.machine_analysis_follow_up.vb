' Builds report charts on a dotnetCHARTING WinForms chart from data fetched through the shared
' objws service and through FensavoJsonSendData calls. machine_analysis fetches run time, the stop
' reason list, stop times per reason, total stop time and per-machine green limits. It turns each
' into a Series, collects them in a SeriesCollection and adds them to the chart only at the end.
' The three follow-up functions differ only in how they select objects and which service methods
' they call: each fetches a stop-time DataSet and a production string, passes both to
' update_follow_up_report and returns its result. Each routine raises objws.Timeout to 180000 for
' its calls and restores the saved value afterwards.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Data.SqlClient
Imports System.Threading
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports dratenex.NC_TOOLS
Imports DevExpress.Printing
Imports DevExpress.XtraCharts
Imports dotnetCHARTING
Imports dotnetCHARTING.WinForms
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet

Partial Module modReport
''' <summary>
''' Fills the_chart with a combo chart. The series are run time per machine, one series per stop
''' reason that has matching rows, an optional total stop series, and a marker series for each
''' machine's bar_green_limit on its own right axis. Every filter is passed as an inclusive from/to
''' pair. bolShow_description picks whether elements are labelled by description or by machine id or
''' object number. bolOrder_by_description sets the sort order of the fetched rows.
''' </summary>
Public Sub machine_analysis(ByVal the_chart As dotnetCHARTING.WinForms.Chart, department_from As String, department_to As String, category_from As String, category_to As String, zone_from As String, zone_to As String, machine_id_from As String, machine_id_to As String, shift_from As String, shift_to As String, start_date As DateTime, stop_date As DateTime, bolShow_description As Boolean, bolOrder_by_description As Boolean)
    Dim qsort As New dotnetCHARTING.WinForms.SeriesCollection
    Dim c, ii As Integer
    Dim result As DataSet
    Dim jj, q, total_columns, ss, ww, yy As Integer
    Dim zz As Boolean = False
    Dim ds_get_stop_list As DataSet
    Dim row, row_run, row_stop As DataRow
    Dim all_stop_reasons(), stop_description() As String
    Dim translated_stop_description As String()
    Dim total_numbers, t, xx As Integer
    Dim rr As Integer = 0
    Dim saved_timeout As Integer
    Dim run_series, stop_series As dotnetCHARTING.WinForms.Series
    Dim element As dotnetCHARTING.WinForms.Element
    Dim ds_get_run, ds_get_stop As DataSet
    Dim dObject_no As Double
    Dim chart_serie As dotnetCHARTING.WinForms.Series
    Dim dsGet_object As DataSet
    Dim machine_serie As dotnetCHARTING.WinForms.Series
    Dim obtain_object_machine As dotnetCHARTING.WinForms.Element
    Dim limit_left As Integer = 0
    Dim zz_rr As Integer
    Dim dtResult_table As DataTable
    Dim ReturnData As FensavoReturnData

    ' The timeout is saved first so the Finally block can put back the shared objws value, even
    ' when the method exits early or throws.
    Try
        saved_timeout = objws.Timeout
        chart_color()
        objws.Timeout = 180000
        'obtain run time
        the_chart.Type = dotnetCHARTING.WinForms.ChartType.Combo
        the_chart.XAxis.TickLabelMode = dotnetCHARTING.WinForms.TickLabelMode.Angled
        the_chart.XAxis.TickLabelAngle = 45
        ' A fresh axis replaces the chart's default Y axis so values show with two decimals and
        ' the scale fits the data range.
        Dim yaxis As New dotnetCHARTING.WinForms.Axis
        yaxis.NumberPercision = 2
        the_chart.YAxis = yaxis
        the_chart.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Range
        run_series = New dotnetCHARTING.WinForms.Series
        run_series.Name = tlFensavo.Tl(951)
        run_series.DefaultElement.Color = Color.Green

        ' Run-time request: status "R" selects run time. The request carries the same filters as
        ' the status "S" request built further down for the total stop series.
        Dim jsonDataSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_machine_analysis_run_stop_time)
        jsonDataSend.AddValue("machine_from", machine_id_from)
        jsonDataSend.AddValue("machine_to", machine_id_to)
        jsonDataSend.AddValue("department_from", department_from)
        jsonDataSend.AddValue("department_to", department_to)
        jsonDataSend.AddValue("category_from", category_from)
        jsonDataSend.AddValue("category_to", category_to)
        jsonDataSend.AddValue("zone_from", zone_from)
        jsonDataSend.AddValue("zone_to", zone_to)
        jsonDataSend.AddValue("start_date", start_date)
        jsonDataSend.AddValue("stop_date", stop_date)
        jsonDataSend.AddValue("shift_from", shift_from)
        jsonDataSend.AddValue("shift_to", shift_to)
        jsonDataSend.AddValue("status", "R")
        jsonDataSend.AddValue("order_by_description", bolOrder_by_description)
        ReturnData = jsonDataSend.Execute()
        ' A non-zero call_code is logged and leaves ds_get_run as Nothing. The run series then
        ' stays empty but is still added below.
        If ReturnData.call_code = 0 Then
            ds_get_run = ReturnData.GetReturnValue
        Else
            logg("modReport - machine_analysis, get_report_machine_analysis_run_stop_time, run time call_code: " & ReturnData.call_code & ", call_message: " & ReturnData.call_message)
            ds_get_run = Nothing
        End If

        If Not ds_get_run Is Nothing Then
            convertFromLocalToDBTime(ds_get_run)
            ' Rows are read by index c, not through row_run. c is still at its default of 0 here,
            ' so it walks the rows in step with the loop.
            For Each row_run In ds_get_run.Tables("report_machine_analysis_all_machine").Rows
                element = New dotnetCHARTING.WinForms.Element
            element.Name = IIf(bolShow_description, ds_get_run.Tables("report_machine_analysis_all_machine").Rows(c).Item("object_description"), ds_get_run.Tables("report_machine_analysis_all_machine").Rows(c).Item("machine_id"))
            element.YValue = ds_get_run.Tables("report_machine_analysis_all_machine").Rows(c).Item("run_time")
            run_series.Elements.Add(element)
                c += 1
            Next
        End If

            ' The run series is always the first entry in qsort, so q, the count of collected
            ' series, starts at 1.
            qsort.Add(run_series)
        q = 1

        ' The stop reason list supplies the reason codes, descriptions and colours that decide
        ' which stop series are built and in what order.
        ds_get_stop_list = objws.fensavo_get_stop_reason_list_translated_view_order_stat_3_0_D(StrCompany_id, StrCompany_key, usFensavo.Lang_code, usFensavo.System_language)
            convertFromLocalToDBTime(ds_get_stop_list)
            Dim lang_code As String
            ' When the user's language differs from the system language, the translated view table
            ' for that language is read; otherwise the untranslated reason table is read.
            If usFensavo.Lang_code <> usFensavo.System_language Then
                lang_code = "stop_reasons_view_" & usFensavo.Lang_code
            Else
                lang_code = "object_stop_reasons"
            End If

            ' The three arrays are sized to the row count and filled in parallel by index. For
            ' example, 5 reasons give indexes 0 to 4, and t becomes 4.
            total_numbers = ds_get_stop_list.Tables(lang_code).Rows.Count
            ReDim all_stop_reasons(total_numbers - 1)
            ReDim stop_description(total_numbers - 1)
            ReDim translated_stop_description(total_numbers - 1)
            c = 0
            If Not ds_get_stop_list Is Nothing Then
                For Each row In ds_get_stop_list.Tables(lang_code).Rows
                    ' Without a translation the translated slot holds "-", which the series naming
                    ' below treats as no translation.
                    If usFensavo.Lang_code <> usFensavo.System_language Then
                        stop_description(c) = Trim(ds_get_stop_list.Tables(lang_code).Rows(c).Item("stop_description"))
                        translated_stop_description(c) = Trim(ds_get_stop_list.Tables(lang_code).Rows(c).Item("translated"))
                    Else
                        stop_description(c) = Trim(ds_get_stop_list.Tables(lang_code).Rows(c).Item("stop_description"))
                        translated_stop_description(c) = "-"
                    End If
                all_stop_reasons(c) = ds_get_stop_list.Tables(lang_code).Rows(c).Item("stop_code")
                c += 1
            Next
            End If

        ' t is the last reason index, so the loop below visits every stop reason once.
        t = UBound(all_stop_reasons)

        Dim ds_get_object_stop_time As DataSet
        ' Requests stop time per machine and reason. The dates go as "yyyy-MM-dd HH:mm:ss"
        ' strings, and order_by_machine_id is the inverse of bolOrder_by_description.
        Dim SendDataSetting As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_machine_analysis)
        Dim GetData As New FensavoReturnData
        SendDataSetting.AddValue("department_from", department_from)
        SendDataSetting.AddValue("department_to", department_to)
        SendDataSetting.AddValue("category_from", category_from)
        SendDataSetting.AddValue("category_to", category_to)
        SendDataSetting.AddValue("zone_from", zone_from)
        SendDataSetting.AddValue("zone_to", zone_to)
        SendDataSetting.AddValue("machine_id_from", machine_id_from)
        SendDataSetting.AddValue("machine_id_to", machine_id_to)
        SendDataSetting.AddValue("shift_from", shift_from)
        SendDataSetting.AddValue("shift_to", shift_to)
        SendDataSetting.AddValue("start_date", start_date.ToString("yyyy-MM-dd HH:mm:ss"))
        SendDataSetting.AddValue("stop_date", stop_date.ToString("yyyy-MM-dd HH:mm:ss"))
        SendDataSetting.AddValue("order_by_machine_id", IIf(bolOrder_by_description, False, True))
        GetData = SendDataSetting.Execute

        If GetData.call_code = 0 Then
            ds_get_object_stop_time = GetData.GetReturnValue
        Else
            logg("Failed fetching report data, FensavoJsonFunctions.Functions.report_machine_analysis, message : " & GetData.call_message)
        End If

            ' If the data is not valid, the Else branch logs, shows a message box unless bolToPdf
            ' is set, and exits. No series reach the chart because they are only added at the end.
            If ds_is_valid(ds_get_object_stop_time) Then
                convertFromLocalToDBTime(ds_get_object_stop_time)
                Dim dvTemp As New DataView
                ' One DataView is reused, and its RowFilter is reset for each reason to pick that
                ' reason's rows.
                dvTemp.Table = ds_get_object_stop_time.Tables("report_machine_analysis")
                For b = 0 To t
                    Dim strStop_reason As String = all_stop_reasons(b)
                    Dim strStop_description As String = stop_description(b)
                    machine_serie = New dotnetCHARTING.WinForms.Series
                    ' Single quotes are doubled, as DataView filter expressions require, so codes
                    ' or descriptions that contain an apostrophe still match.
                    dvTemp.RowFilter = "stop_reason = '" & Replace(strStop_reason, "'", "''") & "' and stop_description = '" & Replace(strStop_description, "'", "''") & "'"
                    dtResult_table = dvTemp.ToTable
                    If (dtResult_table.Rows.Count >= 0) Then
                        ' The series takes the translated description when one exists; otherwise
                        ' it takes the original description.
                        If usFensavo.Lang_code <> usFensavo.System_language Then
                            If translated_stop_description(b) = "-" Then
                                machine_serie.Name = stop_description(b)
                            Else
                                machine_serie.Name = translated_stop_description(b)
                            End If
                        Else
                            machine_serie.Name = stop_description(b)
                        End If
                        ' The colour is read from row b of the first table, which pairs it with
                        ' the reason by position. Reasons beyond that table's row count keep the
                        ' library's default colour.
                        If (b < ds_get_stop_list.Tables(0).Rows.Count) Then
                            If Not IsDBNull(ds_get_stop_list.Tables(0).Rows(b).Item("stop_reason_color")) Then
                                Select Case UCase(ds_get_stop_list.Tables(0).Rows(b).Item("stop_reason_color"))
                                    ' "AUTOMATIC" takes the next colour from arrColor in turn. rr
                                    ' runs 0 to 29 and resets to 0 on reaching 30, so the 31st
                                    ' automatic reason reuses arrColor(0).
                                    Case "AUTOMATIC"
                                        If rr = 30 Then
                                            rr = 0
                                        End If
                                        machine_serie.DefaultElement.Color = arrColor(rr)
                                        rr += 1
                                    Case Else
                                        ' Any other value is passed to choose_chart_color to map
                                        ' the stored colour name to a Color.
                                        machine_serie.DefaultElement.Color = choose_chart_color(ds_get_stop_list.Tables(0).Rows(b).Item("stop_reason_color"))
                                End Select
                            Else
                                ' A null colour falls back to arrColor(limit_left).
                                machine_serie.DefaultElement.Color = arrColor(limit_left)
                            End If
                        End If
                        ' limit_left advances for every reason, whatever colour path was taken,
                        ' and wraps at 29. So the fallback index equals b mod 29; for example, b =
                        ' 30 gives arrColor(1).
                        limit_left += 1
                        If limit_left = 29 Then
                            limit_left = 0
                        End If
                        xx = dtResult_table.Rows.Count
                        ' A reason code of "-" sets zz, which suppresses the separate total stop
                        ' series further down.
                        If all_stop_reasons(b) = "-" Then
                            zz = True
                        End If
                        ' Only reasons with at least one matching row get a series, and only those
                        ' advance q.
                        If xx > 0 Then
                            c = 0
                            For Each row In dtResult_table.Rows
                                ' Rows whose stop_time is null or zero add no element, so a
                                ' machine without that reason leaves no bar in this series.
                                If Not IsDBNull(row.Item("stop_time")) Then
                                    If Not row.Item("stop_time") = 0 Then
                                        obtain_object_machine = New dotnetCHARTING.WinForms.Element
                                    obtain_object_machine.Name = IIf(bolShow_description, row.Item("object_description"), row.Item("machine_id"))
                                    obtain_object_machine.YValue = row.Item("stop_time")
                                    machine_serie.Elements.Add(obtain_object_machine)
                                End If
                            End If

                            c += 1
                            Next
                            qsort.Add(machine_serie)
                        q += 1
                    End If
                    End If
                Next
            Else
            logg("modReport - machine_analysis: failed to load fensavo_report_machine_analysis_16_1_77")
            If Not bolToPdf Then
                MsgBox("Misslyckades med att skapa rapporten. Kontrollera loggen för ytterligare information")
            End If
            Exit Sub
            End If
            ' The total stop series is built only when no reason code is "-".
            If zz = False Then
                stop_series = New dotnetCHARTING.WinForms.Series
                stop_series.Name = tlFensavo.Tl(669)
                stop_series.DefaultElement.Color = Color.Red

            Dim SendDataSetting1 As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_machine_analysis_run_stop_time)
            Dim GetData1 As FensavoReturnData

            SendDataSetting1.AddValue("machine_from", machine_id_from)
            SendDataSetting1.AddValue("machine_to", machine_id_to)
            SendDataSetting1.AddValue("department_from", department_from)
            SendDataSetting1.AddValue("department_to", department_to)
            SendDataSetting1.AddValue("category_from", category_from)
            SendDataSetting1.AddValue("category_to", category_to)
            SendDataSetting1.AddValue("zone_from", zone_from)
            SendDataSetting1.AddValue("zone_to", zone_to)
            SendDataSetting1.AddValue("start_date", start_date)
            SendDataSetting1.AddValue("stop_date", stop_date)
            SendDataSetting1.AddValue("shift_from", shift_from)
            SendDataSetting1.AddValue("shift_to", shift_to)
            SendDataSetting1.AddValue("status", "S")
            SendDataSetting1.AddValue("order_by_description", bolOrder_by_description)

            GetData1 = SendDataSetting1.Execute

            ' As with the run request, a failed call is logged and leaves an empty red series that
            ' is still added.
            If GetData1.call_code = 0 Then
                ds_get_stop = GetData1.GetReturnValue
            Else
                logg("modReport - machine_analysis, get_report_machine_analysis_run_stop_time, stop_time call_code: " & GetData1.call_code & ", call_message: " & GetData1.call_message)
                ds_get_stop = Nothing
            End If

            If Not ds_get_stop Is Nothing Then
                convertFromLocalToDBTime(ds_get_stop)
                c = 0
                ' Stop rows come from the "report_machine_analysis" table, while the run rows came
                ' from "report_machine_analysis_all_machine".
                For Each row_stop In ds_get_stop.Tables("report_machine_analysis").Rows
                    element = New dotnetCHARTING.WinForms.Element
                    element.Name = IIf(bolShow_description, ds_get_stop.Tables("report_machine_analysis").Rows(c).Item("object_description"), ds_get_stop.Tables("report_machine_analysis").Rows(c).Item("machine_id"))
                ' Here a null stop_time becomes 0 instead of being skipped, so every returned
                ' machine keeps an element in the total series.
                If Not IsDBNull(ds_get_stop.Tables("report_machine_analysis").Rows(c).Item("stop_time")) Then
                    element.YValue = ds_get_stop.Tables("report_machine_analysis").Rows(c).Item("stop_time")
                Else
                    element.YValue = 0
                End If

                stop_series.Elements.Add(element)
                    c += 1
                Next
            End If

                qsort.Add(stop_series)
                q += 1
            End If

            Dim ds_get_object_list As DataSet
            ' The marker series hides its own legend entry. The extra legend box built below shows
            ' a matching white square instead.
            machine_serie = New dotnetCHARTING.WinForms.Series
            machine_serie.Name = tlFensavo.Tl(729) & " " & tlFensavo.Tl(221)
            machine_serie.Type = dotnetCHARTING.WinForms.SeriesType.Marker
            machine_serie.LegendEntry.Visible = False
        ' The machine list uses the same department, category, zone and machine ranges, ordered by
        ' the same inverted description flag.
        ds_get_object_list = objws.fensavo_get_machine_list_dep_3_0_N(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, IIf(bolOrder_by_description, False, True))
            convertFromLocalToDBTime(ds_get_object_list)
            total_columns = ds_get_object_list.Tables("object_machines").Rows.Count
            c = 0

            For Each row In ds_get_object_list.Tables("object_machines").Rows
                obtain_object_machine = New dotnetCHARTING.WinForms.Element
            obtain_object_machine.Name = IIf(bolShow_description, ds_get_object_list.Tables("object_machines").Rows(c).Item("object_description"), ds_get_object_list.Tables("object_machines").Rows(c).Item("object_no"))
            obtain_object_machine.Marker.Size = 15
            obtain_object_machine.Marker.Color = Color.White
            obtain_object_machine.Marker.Type = dotnetCHARTING.WinForms.ElementMarkerType.Square
            ' A null bar_green_limit is treated as 0, so such machines get no marker through the
            ' check below.
            dObject_no = IIf(IsDBNull(ds_get_object_list.Tables("object_machines").Rows(c).Item("bar_green_limit")), 0, ds_get_object_list.Tables("object_machines").Rows(c).Item("bar_green_limit"))
            obtain_object_machine.YValue = dObject_no
            If dObject_no > 0 Then
                'check if bar_green_limit = 0, dont generate else add
                machine_serie.Elements.Add(obtain_object_machine)
            End If
            c += 1
            Next
            qsort.Add(machine_serie)
            q += 1

            ' Series go to the chart in collection order: run, then each reason, then total stop,
            ' then markers. With 3 matching reasons and no "-" code, q is 1 + 3 + 1 + 1 = 6.
            For c = 0 To q - 1
                the_chart.SeriesCollection.Add(qsort(c))
            Next

            ' The last series is always the marker series. It gets its own right-hand axis from 0
            ' to 100, so the limits are not drawn against the time scale.
            qsort(q - 1).YAxis = New dotnetCHARTING.WinForms.Axis("")
            qsort(q - 1).YAxis.Orientation = dotnetCHARTING.WinForms.Orientation.Right
            qsort(q - 1).YAxis.Minimum = 0
            qsort(q - 1).YAxis.Maximum = 100
            qsort(q - 1).YAxis.Scale = dotnetCHARTING.WinForms.Scale.Normal
            ' The extra legend box carries only the white square entry named like the marker
            ' series, placed on the right.
            Dim box As New dotnetCHARTING.WinForms.LegendBox
            box.Template = "%Icon%Name"
            Dim marker As dotnetCHARTING.WinForms.LegendEntry
            marker = New dotnetCHARTING.WinForms.LegendEntry(tlFensavo.Tl(729) & " " & tlFensavo.Tl(221), tlFensavo.Tl(729) & " " & tlFensavo.Tl(221))
            marker.Marker.Type = dotnetCHARTING.WinForms.ElementMarkerType.Square
            marker.Marker.Size = 10
            marker.SeriesType = dotnetCHARTING.WinForms.SeriesType.Marker
            marker.Marker.Color = Color.White
            box.ExtraEntries.Add(marker)
            box.Orientation = dotnetCHARTING.WinForms.Orientation.Right

            the_chart.ExtraLegendBoxes.Add(box)
            the_chart.RefreshChart()

        Catch ex As Exception
        ' The error is logged together with any inner exception message, a breadcrumb is left and
        ' Bugsnag is notified. Chart settings made before the failure stay on the chart.
        logg("Errors occurred in machine_analysis, message: " & vbNewLine & ex.Message & vbNewLine & If(ex.InnerException Is Nothing, "", ex.InnerException.Message))
        LeaveBreadCrumbs("Errors occurred modReport - machine_analysis")
        bugsnagClient.Notify(ex)
    Finally
        ' This runs on normal completion, on the early Exit Sub and after a caught exception.
        objws.Timeout = saved_timeout
    End Try

End Sub

''' <summary>
''' Follow-up report for the single object selected by choice and object_id. It returns
''' update_follow_up_report's result, or False when an exception is caught before it runs.
''' </summary>
Public Function follow_up_report_machine(the_chart As dotnetCHARTING.WinForms.Chart, choice As Integer, start_date As DateTime, stop_date As DateTime, object_id As String, object_description As String, stop_reason_group As Boolean, no_prod As Boolean, prod_name As String, no_prod_name As String, scrap_name As String, variation_name As String, run_time As Boolean, run_time_name As String, prod_time As Boolean) As Boolean
    Dim x As Boolean
    Dim x_str As String
    Dim ds_report As DataSet

    Dim saved_timeout As Integer
    saved_timeout = objws.Timeout()
    Try
        Dim bol_no_prod As Boolean
        Dim output As String
        bol_no_prod = no_prod

        ' Column name handed to update_follow_up_report: the group description column when
        ' stop_reason_group is set, otherwise the individual stop description column.
        Dim data_stop_desc As String
        'dont remove, needed code
        If stop_reason_group Then
            data_stop_desc = "stop_reason_group_description"
        Else
            data_stop_desc = "stop_description"
        End If
        start_date.ToString()
        stop_date.ToString()

        objws.Timeout = 180000
        ' The stop-time DataSet and the production, no-production, scrap and run string are
        ' fetched one after the other under the raised timeout.
        ds_report = objws.fensavo_report_follow_up_stop_time_2_3_D(StrCompany_id, StrCompany_key, choice, object_id, start_date, stop_date, stop_reason_group)
        x_str = objws.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B(StrCompany_id, StrCompany_key, choice, object_id, start_date, stop_date, no_prod, run_time)
        ' Only the DataSet is converted; x_str is passed on unchanged.
        convertFromLocalToDBTime(ds_report)
        x = update_follow_up_report(the_chart, x_str, ds_report, bol_no_prod, data_stop_desc, prod_name, no_prod_name, scrap_name, variation_name, run_time, run_time_name, prod_time)

    Catch ex As Exception
        logg("Errors occurred in modReport, follow_up_report_machine, message : " & ex.Message)
        LeaveBreadCrumbs("Errors occurred modReport - follow_up_report_machine")
        bugsnagClient.Notify(ex)
    Finally
        objws.Timeout = saved_timeout
    End Try
    Return x
End Function

''' <summary>
''' Follow-up report over department, category, zone and machine ranges. Its service calls pass
''' DateTime values directly.
''' </summary>
Public Function follow_up_report(the_chart As dotnetCHARTING.WinForms.Chart, department_from As String, department_to As String, category_from As String, category_to As String, zone_from As String, zone_to As String, machine_id_from As String, machine_id_to As String, start_date As DateTime, stop_date As DateTime, stop_reason_group As Boolean, no_prod As Boolean, prod_name As String, no_prod_name As String, scrap_name As String, variation_name As String, run_time As Boolean, run_time_name As String, prod_time As Boolean) As Boolean
    'Parameters no_prod = generate report with no_prod data
    Dim saved_timeout As Integer
    saved_timeout = objws.Timeout()
    Dim ds_report As DataSet
    Dim bol_no_prod As Boolean
    Dim x As Boolean
    Dim x_str As String
    Dim output As String
    bol_no_prod = no_prod
    Dim data_stop_desc As String

    'dont remove, needed code
    If stop_reason_group Then
        data_stop_desc = "stop_reason_group_description"
    Else
        data_stop_desc = "stop_description"
    End If
    start_date.ToString()
    stop_date.ToString()

    objws.Timeout = 180000
    ' There is no Catch here. An exception from either service call propagates to the caller after
    ' Finally restores the timeout, and the conversion and chart update below are skipped.
    Try
        ds_report = objws.fensavo_report_follow_up_stop_time_3_0_C(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group)
        x_str = objws.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod, run_time)
    Finally
        objws.Timeout = saved_timeout
    End Try

    ' Conversion and charting run outside the Try, so their exceptions also reach the caller.
    convertFromLocalToDBTime(ds_report)
    x = update_follow_up_report(the_chart, x_str, ds_report, bol_no_prod, data_stop_desc, prod_name, no_prod_name, scrap_name, variation_name, run_time, run_time_name, prod_time)

    Return x
End Function


''' <summary>
''' Same range-based follow-up report, limited also to the from_shift to to_shift range. The dates
''' go as "yyyy-MM-dd HH:mm:ss" strings.
''' </summary>
Public Function follow_up_report_3_0_N(the_chart As dotnetCHARTING.WinForms.Chart, department_from As String, department_to As String, category_from As String, category_to As String, zone_from As String, zone_to As String, machine_id_from As String, machine_id_to As String, start_date As DateTime, stop_date As DateTime, stop_reason_group As Boolean, no_prod As Boolean, prod_name As String, no_prod_name As String, scrap_name As String, variation_name As String, run_time As Boolean, run_time_name As String, prod_time As Boolean, from_shift As String, to_shift As String) As Boolean
    'Parameters no_prod = generate report with no_prod data
    Dim saved_timeout As Integer
    saved_timeout = objws.Timeout()
    Dim ds_report, ds_no_prod As DataSet
    Dim bol_no_prod As Boolean
    Dim x As Boolean
    Dim x_str As String
    Dim output As String
    bol_no_prod = no_prod
    Dim data_stop_desc As String
    If stop_reason_group Then
        data_stop_desc = "stop_reason_group_description"
    Else
        data_stop_desc = "stop_description"
    End If
    start_date.ToString()
    stop_date.ToString()

    objws.Timeout = 180000
    Try
        ' The DataSet is converted right after it arrives, before the production string is
        ' fetched.
        ds_report = objws.fensavo_report_follow_up_stop_time_15_2_15(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_reason_group, from_shift, to_shift)
        convertFromLocalToDBTime(ds_report)
        x_str = objws.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15(StrCompany_id, StrCompany_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), no_prod, run_time, from_shift, to_shift)
    Catch ex As Exception
        logg("Errors occurred in follow_up_report_3_0_N, message : " & ex.Message)
        LeaveBreadCrumbs("Errors occurred modReport - follow_up_report_3_0_N")
        bugsnagClient.Notify(ex)
    Finally
        objws.Timeout = saved_timeout
    End Try
    ' This runs after the Try in every case, so after a caught failure it receives Nothing for any
    ' value the service calls did not assign.
    x = update_follow_up_report(the_chart, x_str, ds_report, bol_no_prod, data_stop_desc, prod_name, no_prod_name, scrap_name, variation_name, run_time, run_time_name, prod_time)

    Return x
End Function

End Module
