' Shows a stop-time report for one machine, department, zone or category as a pie chart. The
' constructor stores the filter, computes the start and stop dates and then the title, which needs
' those dates. It then starts a background worker that fetches run-time and stop-reason datasets
' from the web service. When the worker completes, a synthetic run-time row is added, all times
' are converted from seconds to hours, and availability is computed. The pie chart is drawn only
' for the first chart type, from a pivot grid that groups rows by stop group or stop reason.
Imports System.ComponentModel
Imports dratenex.modShared
Imports DevExpress.XtraCharts

Public Class ucClient_report_viewer

    Public Enum TimeInterval As Integer
        Today = 0
        This_week = 1
        Previous_week = 2
        This_month = 3
        Previous_month = 4
        Last_24h = 5
        Last_7d = 6
        Last_30d = 7
        Last_60d = 8
        Last_90d = 9
        Last_365d = 10
    End Enum
    Public Enum ChartType As Integer
        PieChart1 = 0
        PieChart2 = 1
    End Enum
    Public Enum AreaType As Integer
        Machine = 0
        Department = 1
        Zone = 2
        Category = 3
    End Enum

    ''' <summary>
    ''' Only the id/description pair matching area_type is expected to be filled; the title
    ''' concatenates all four pairs, so the unused ones should be empty.
    ''' </summary>
    Private strMachine_id As String, strMachine_description As String, strDepartment As String, strDepartment_description As String, strZone As String, strZone_description As String, strCategory As String, strCategory_description As String
    Private time_interval As TimeInterval
    Private day_break_time As DateTime
    Private week_start_day As Integer
    Private stop_group As Boolean, availability As Double
    Private dteStart_date As Date, dteStop_date As Date
    Private dsStop_reasons As DataSet, dsRun_time As DataSet, dvStop_reason As DataView
    ''' <summary>
    ''' chart_type stays PieChart1 unless a stop code is passed to the constructor.
    ''' </summary>
    Private strStop_code As String = Nothing, chart_type As ChartType = ChartType.PieChart1, area_type As AreaType, title As String = ""

    Public Sub New(areaType As AreaType, machine_id As String, machine_desc As String, department As String, department_desc As String, zone As String, zone_desc As String, category As String, category_desc As String, time_interval As TimeInterval, day_break_time As DateTime, week_start_day As Integer, stop_group As Boolean, stop_code As String)

        ' This call is required by the designer.
        InitializeComponent()
        strMachine_id = machine_id
        strMachine_description = machine_desc
        strDepartment = department
        strDepartment_description = department_desc
        strZone = zone
        strZone_description = zone_desc

        strCategory = category
        strCategory_description = category_desc

        Me.time_interval = time_interval
        Me.day_break_time = day_break_time
        Me.week_start_day = week_start_day
        Me.stop_group = stop_group
        Me.area_type = areaType
        Me.strStop_code = stop_code

        ' Comparing a String with Nothing in VB treats Nothing as "", so both a Nothing and an
        ' empty stop code keep PieChart1.
        If strStop_code <> Nothing Then
            chart_type = ChartType.PieChart2
        End If
        ' load_time_interval must run before load_title, because the title prints dteStart_date
        ' and dteStop_date.
        load_time_interval()
        load_title()
        scStop_time.Panel2Collapsed = True
        ' RunWorkerAsync throws if the worker is already running, hence the IsBusy guard.
        If Not bgwLoad_data.IsBusy Then
            bgwLoad_data.RunWorkerAsync()
        End If

    End Sub
    Private Sub load_title()
        title = tlFensavo.Tl(451) & " "
        If stop_group Then
            title &= tlFensavo.Tl(1568) & " "
        Else
            title &= tlFensavo.Tl(168) & " "
        End If
        ' Fixed-length intervals get a literal suffix such as "24h"; the calendar intervals use
        ' translated text.
        Select Case time_interval
            Case TimeInterval.Today
                title &= tlFensavo.Tl(447)
            Case TimeInterval.This_week
                title &= tlFensavo.Tl(2135)
            Case TimeInterval.Previous_week
                title &= tlFensavo.Tl(2136)
            Case TimeInterval.This_month
                title &= tlFensavo.Tl(2137)
            Case TimeInterval.Previous_month
                title &= tlFensavo.Tl(2138)
            Case TimeInterval.Last_24h
                title &= "24h"
            Case TimeInterval.Last_7d
                title &= "7d"
            Case TimeInterval.Last_30d
                title &= "30d"
            Case TimeInterval.Last_60d
                title &= "60d"
            Case TimeInterval.Last_90d
                title &= "90d"
            Case TimeInterval.Last_365d
                title &= "365d"
        End Select
        title &= vbCrLf
        ' Second line of the title shows the exact window, formatted like the strings sent to the
        ' web service.
        title &= "(" & dteStart_date.ToString("yyyy-MM-dd HH:mm:ss") & " - " & dteStop_date.ToString("yyyy-MM-dd HH:mm:ss") & ")" & vbCrLf
        ' With only the machine pair set, e.g. id "M1" and description "Press", this line becomes
        ' "M1 - Press".
        title &= strMachine_id & strDepartment & strZone & strCategory & " - " & strMachine_description & strDepartment_description & strZone_description & strCategory_description
    End Sub
    ''' <summary>
    ''' Sets dteStart_date and dteStop_date from time_interval. Today and the week intervals start
    ''' at the day_break_time clock time, the month intervals at midnight on the 1st, and the
    ''' rolling intervals at a fixed span back from Now.
    ''' </summary>
    Private Sub load_time_interval()
        Select Case time_interval
            Case TimeInterval.Today
                dteStart_date = New Date(Now.Year, Now.Month, Now.Day, day_break_time.Hour, day_break_time.Minute, day_break_time.Second)
                dteStop_date = Now
                ' If the day break has not yet happened today, the current production day started
                ' yesterday: with a break at 06:00 and Now at 03:00, the start becomes yesterday
                ' 06:00.
                If dteStart_date > Now Then
                    dteStart_date = dteStart_date.AddDays(-1)
                End If
            Case TimeInterval.This_week
                dteStart_date = New Date(Now.Year, Now.Month, Now.Day, day_break_time.Hour, day_break_time.Minute, day_break_time.Second)
                dteStop_date = Now
                If dteStart_date > Now Then
                    dteStart_date = dteStart_date.AddDays(-1)
                End If
                ' Weekday with Sunday as the first day returns 1 for Sunday through 7 for
                ' Saturday.
                Dim dayofweek As Integer = Weekday(dteStart_date, FirstDayOfWeek.Sunday)
                Dim adddays As Integer = 0
                ' adddays moves back to Monday and then forward by week_start_day, so 0 means
                ' weeks start on Monday. Example: on a Wednesday (4) with week_start_day 0 the
                ' result is -2, the previous Monday; with week_start_day 3 it is +1.
                Select Case dayofweek
                    Case 1 '  sunday
                        adddays = -6 + week_start_day
                    Case 2 '  monday
                        adddays = 0 + week_start_day
                    Case 3 '  tuesday
                        adddays = -1 + week_start_day
                    Case 4 '  wednesday
                        adddays = -2 + week_start_day
                    Case 5 '  thursday
                        adddays = -3 + week_start_day
                    Case 6 '  friday
                        adddays = -4 + week_start_day
                    Case 7 '  saturday
                        adddays = -5 + week_start_day
                End Select
                ' A positive offset would land in the future, so a week is subtracted: the +1
                ' above becomes -6, the previous Thursday.
                If adddays > 0 Then
                    adddays -= 7
                End If
                dteStart_date = dteStart_date.AddDays(adddays)
            Case TimeInterval.Previous_week
                dteStart_date = New Date(Now.Year, Now.Month, Now.Day, day_break_time.Hour, day_break_time.Minute, day_break_time.Second)
                dteStop_date = Now
                If dteStart_date > Now Then
                    dteStart_date = dteStart_date.AddDays(-1)
                End If
                Dim dayofweek As Integer = Weekday(dteStart_date, FirstDayOfWeek.Sunday)
                Dim adddays As Integer = 0
                Select Case dayofweek
                    Case 1 '  sunday
                        adddays = -6 + week_start_day
                    Case 2 '  monday
                        adddays = 0 + week_start_day
                    Case 3 '  tuesday
                        adddays = -1 + week_start_day
                    Case 4 '  wednesday
                        adddays = -2 + week_start_day
                    Case 5 '  thursday
                        adddays = -3 + week_start_day
                    Case 6 '  friday
                        adddays = -4 + week_start_day
                    Case 7 '  saturday
                        adddays = -5 + week_start_day
                End Select
                If adddays > 0 Then
                    adddays -= 7
                End If
                ' The previous week ends where the current week starts and begins seven days
                ' earlier, both at the day-break time.
                dteStop_date = dteStart_date.AddDays(adddays)
                dteStart_date = dteStart_date.AddDays(adddays - 7)
            Case TimeInterval.This_month
                dteStart_date = New Date(Now.Year, Now.Month, 1, 0, 0, 0, 0)
                dteStop_date = Now
            Case TimeInterval.Previous_month
                ' The previous month runs from midnight on the 1st of last month to midnight on
                ' the 1st of this month.
                dteStop_date = New Date(Now.Year, Now.Month, 1, 0, 0, 0, 0)
                dteStart_date = dteStop_date.AddMonths(-1)
            Case TimeInterval.Last_24h
                dteStop_date = Now
                dteStart_date = dteStop_date.AddHours(-24)
            Case TimeInterval.Last_7d
                dteStop_date = Now
                dteStart_date = dteStop_date.AddDays(-7)
            Case TimeInterval.Last_30d
                dteStop_date = Now
                dteStart_date = dteStop_date.AddDays(-30)
            Case TimeInterval.Last_60d
                dteStop_date = Now
                dteStart_date = dteStop_date.AddDays(-60)
            Case TimeInterval.Last_90d
                dteStop_date = Now
                dteStart_date = dteStop_date.AddDays(-90)
            Case TimeInterval.Last_365d
                dteStop_date = Now
                dteStart_date = dteStop_date.AddDays(-365)

        End Select
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Only the variable matching area_type is assigned; the others stay
    ''' Nothing and are passed that way to the web service.
    ''' </summary>
    Private Sub bgwLoad_data_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Dim machine_id As String, department As String, category, zone As String
        Select Case area_type
            Case AreaType.Machine
                machine_id = strMachine_id
            Case AreaType.Department
                department = strDepartment
            Case AreaType.Category
                category = strCategory
            Case AreaType.Zone
                zone = strZone
        End Select

        ' Each call has its own Try, so a failed run-time query still lets the stop reasons load;
        ' a failed call is only logged and leaves its dataset Nothing.
        Try
            dsRun_time = objws.fensavo_get_statistics_run_time_stop_time(StrCompany_id, StrCompany_key, machine_id, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), department, zone, category)
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - bgwLoad_data_DoWork - run_time" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            dsStop_reasons = objws.fensavo_get_statistics_stop_reasons_by_stop_group(StrCompany_id, StrCompany_key, machine_id, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), department, zone, category, stop_group, strStop_code)
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - bgwLoad_data_DoWork - stop_reason" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Runs after DoWork finishes. Nothing is drawn unless the stop-reason dataset has at least one
    ''' table.
    ''' </summary>
    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If dsStop_reasons IsNot Nothing AndAlso dsStop_reasons.Tables.Count > 0 Then
                If dsRun_time IsNot Nothing AndAlso dsRun_time.Tables.Count > 0 Then
                    'create a fake stop reason
                    Dim drStop_time_fixer As DataRow = dsStop_reasons.Tables(0).NewRow
                    drStop_time_fixer("stop_group") = "R"
                    drStop_time_fixer("stop_group_description") = tlFensavo.Tl(187)
                    drStop_time_fixer("stop_reason") = "R"
                    drStop_time_fixer("stop_description") = tlFensavo.Tl(187)
                    drStop_time_fixer("stop_reason_color") = "Green"
                    drStop_time_fixer("stop_group_color") = "Green"
                    ' Run time is taken from the first row of the first run-time table.
                    drStop_time_fixer("stop_time") = dsRun_time.Tables(0).Rows(0).Item("run_time")
                    dsStop_reasons.Tables(0).Rows.Add(drStop_time_fixer)
                End If
                ' The service values are seconds: 5400 becomes 1.5 after dividing by 3600 and
                ' rounding to two decimals. This includes the "R" row added above.
                For Each drStop_reason As DataRow In dsStop_reasons.Tables(0).Rows
                    'change stop_time to hours
                    drStop_reason("stop_time") = Math.Round(drStop_reason("stop_time") / 3600, 2)
                Next
                ' The DataView wraps the converted table; load_availability_level and
                ' load_pie_chart both read from it afterwards.
                dvStop_reason = New DataView(dsStop_reasons.Tables(0))
                load_availability_level()
                Select Case chart_type
                    Case ChartType.PieChart1
                        load_pie_chart()
                End Select

            End If
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - bgwLoad_data_RunWorkerCompleted" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Any row whose stop_reason is "R" counts as run time and every other row as stop time, using
    ''' the hours already rounded. Example: 6 h run and 2 h stops give 100 * 6 / 8 = 75. The
    ''' calculation runs only when ds_is_valid accepts dsRun_time.
    ''' </summary>
    Private Sub load_availability_level()
        Try
            If ds_is_valid(dsRun_time) = True Then
                Dim run_time As Double = 0, stop_time As Double = 0
                For Each drStop_reason As DataRow In dsStop_reasons.Tables(0).Rows
                    If drStop_reason("stop_reason") = "R" Then
                        run_time += drStop_reason("stop_time")
                    Else
                        stop_time += drStop_reason("stop_time")
                    End If
                Next
                ' When both totals are zero, availability keeps its previous value, which is 0 on
                ' the first load.
                If run_time + stop_time <> 0 Then
                    availability = (100 * run_time) / (run_time + stop_time)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - load_availability_level" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Field names depend on stop_group, so the same code charts either stop groups or individual
    ''' stop reasons with their own descriptions and colors.
    ''' </summary>
    Private Sub load_pie_chart()
        Try
            Dim stop_time_field_name As String = "stop_time"
            Dim group_view_field_name As String
            Dim stop_view_field_name As String
            Dim stop_description_field_name As String
            Dim stop_color_field_name As String
            If stop_group Then
                group_view_field_name = "group_view_order_statistics"
                stop_view_field_name = "stop_group"
                stop_description_field_name = "stop_group_description"
                stop_color_field_name = "stop_group_color"
            Else
                group_view_field_name = "stop_view_order_statistics"
                stop_view_field_name = "stop_reason"
                stop_description_field_name = "stop_description"
                stop_color_field_name = "stop_reason_color"
            End If
            ' The pivot grid gets a copy of the view's table. Binding the chart to the pivot grid
            ' turns each row-area combination into a pie point whose argument is the row values
            ' joined by " | ".
            pgStop_grid.DataSource = dvStop_reason.ToTable
            pgStop_grid.RetrieveFields()

            ccStop_chart.DataSource = pgStop_grid
            ccStop_chart.SeriesTemplate.ChangeView(ViewType.Pie)

            'add title and legend
            ccStop_chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            ccStop_chart.SelectionMode = ElementSelectionMode.Single
            ccStop_chart.SeriesSelectionMode = SeriesSelectionMode.Point

            Dim title As New DevExpress.XtraCharts.ChartTitle()
            title.Text = Me.title
            ccStop_chart.Titles.Add(title)

            ' The row-area order (view order, code, description) sets both slice order and
            ' argument layout; the color lookup and the legend formatting below depend on that
            ' layout.
            pgStop_grid.Fields(group_view_field_name).Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            pgStop_grid.Fields(stop_view_field_name).Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            pgStop_grid.Fields(stop_description_field_name).Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            pgStop_grid.Fields(stop_time_field_name).Area = DevExpress.XtraPivotGrid.PivotArea.DataArea


            ' Legend title shows availability rounded to a whole percent.
            ccStop_chart.Legend.Title.Text = tlFensavo.Tl(1549) & ": " & Math.Round(availability, 0) & "%"
            ccStop_chart.Legend.Title.Visible = True
            Dim color_index As Integer = 0
            For Each series As Series In ccStop_chart.Series
                CType(series.View, PieSeriesView).Titles.Clear()
                For Each point As SeriesPoint In series.Points
                    Dim stop_name As String = point.Argument
                    ' The AreaIndex of the code field picks the code segment out of the joined
                    ' argument; index 1 with the row order above.
                    stop_name = Split(stop_name, " | ")(pgStop_grid.Fields(stop_view_field_name).AreaIndex)
                    'get stop color
                    Dim stop_color As String
                    For Each drStop_reason As DataRow In dvStop_reason.ToTable.Rows
                        If drStop_reason(stop_view_field_name) = stop_name Then
                            ' A DBNull color in the data row is treated as "automatic".
                            stop_color = IIf(IsDBNull(drStop_reason(stop_color_field_name)), "automatic", drStop_reason(stop_color_field_name))
                            Exit For
                        End If
                    Next
                    If String.IsNullOrEmpty(stop_color) Then
                        stop_color = "automatic"
                    End If
                    ' Any other value is read as a .NET color name, e.g. "Green" for the run-time
                    ' row.
                    If stop_color.ToLower.Trim <> "automatic" Then
                        point.Color = Color.FromName(stop_color)
                    Else
                        ' Automatic colors cycle through arrColor indices 0 to 19, restarting at 0
                        ' after the twentieth.
                        If color_index = 20 Then
                            color_index = 0
                        End If
                        point.Color = arrColor(color_index)
                        color_index += 1
                    End If
                Next
                ' The value is appended to the argument, giving order | code | description |
                ' value, which CustomDrawSeriesPoint splits again.
                series.LegendTextPattern = "{A} | {V}"
            Next
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - load_circle_diagram" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub ccChart_CustomDrawSeriesPoint(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles ccStop_chart.CustomDrawSeriesPoint
        Try
            Select Case chart_type
                Case ChartType.PieChart1
                    'tlb format
                    Dim legendtext = e.LegendText
                    Dim arr As String() = Split(legendtext, " | ")
                    ' Example: "1 | R | description | 6.5" becomes "R : description, 6.5". Using
                    ' the last element keeps the value even if the argument has more segments.
                    legendtext = Trim(arr(1)) & " : " & Trim(arr(2)) & ", " & arr(arr.Length - 1)
                    e.LegendText = legendtext
                    ' Slice labels are cleared, so the values are shown only in the legend.
                    e.LabelText = ""
            End Select
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - ccChart_CustomDrawSeriesPoint" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub ccStop_chart_SelectedItemsChanged(sender As Object, e As SelectedItemsChangedEventArgs) Handles ccStop_chart.SelectedItemsChanged
        Try
            Select Case chart_type
                Case ChartType.PieChart1, ChartType.PieChart2
            End Select
        Catch ex As Exception
            logg("Exception in ucClient_report_viewer - ccStop_chart_SelectedItemsChanged" & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
