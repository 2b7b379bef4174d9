' Draws a per-hour Gantt view of one machine's run and stop periods, with a side column of cycle
' counts against targets and short markers for single cycles. The bgwLoadAllData worker fetches
' three datasets (chart rows, hourly cycles and cycle timestamps), either for the last
' iNumber_of_hours hours or for the strStart_time to strEnd_time interval. When it completes,
' display_data draws them on the UI thread. display_chart must run before
' calculateAndDisplayMilestones, because it clears the chart and creates one series per hour group
' named after belongs_to_date_hour, and the milestone code finds those series by name. The
' displayData flag is shared by the worker and the drawing code, and DoWork skips its downloads
' while a draw is in progress. Clicking a stop bar finds its row in dsChartData again and then
' either opens a stop-reason form or raises codeStop.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Public Class ucGraphical_history_by_hour
    Private strMachine_id As String = ""
    Private strMachine_description As String = ""
    ''' <summary>
    ''' Zero or less switches loading to interval mode. The start_time and end_time setters reset it
    ''' to 0, so number_of_hours must be set after them to get hours mode.
    ''' </summary>
    Private iNumber_of_hours As Integer = 3
    Private dsChartData As New DataSet
    ''' <summary>
    ''' Filled by DoWork and read on the UI thread by calculateAndDisplayCycles. It stays Nothing
    ''' until a cycles call returns code 0, and a failed call leaves the previous value in place.
    ''' </summary>
    Private dsCycles_data As DataSet
    ''' <summary>
    ''' Filled by DoWork and read by calculateAndDisplayMilestones, which does nothing while it is
    ''' Nothing or has no tables.
    ''' </summary>
    Private dsMilestone_data As DataSet
    ''' <summary>
    ''' Held as "yyyy-MM-dd HH:mm:ss" text. The interval queries send it as it is, and
    ''' calculateAndDisplayMilestones parses it back with that exact format.
    ''' </summary>
    Private strStart_time As String
    Private strEnd_time As String
    ''' <summary>
    ''' Only DoWork clears it, once an interval's end lies more than an hour in the past. No shown
    ''' code sets it back to True, and once it is False the timer turns itself off on its next tick.
    ''' </summary>
    Private bolPeriodic_update_needed As Boolean = True
    ''' <summary>
    ''' Maps a column name of the chart data to the number passed to tlFensavo.Tl for that tooltip
    ''' line. populate_tooltip_dictionary only adds missing keys, so calling it on every redraw adds
    ''' nothing twice.
    ''' </summary>
    Private dictTool_tip As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' The Load handler assigns it to the chart and registers OnToolTipControllerBeforeShow for its
    ''' BeforeShow event.
    ''' </summary>
    Public WithEvents objTtc As New DevExpress.Utils.ToolTipController()
    ''' <summary>
    ''' While these two stay at 4 and 6 together, display_chart derives the bar width from the
    ''' series count. Any other pair is applied to each Gantt view directly.
    ''' </summary>
    Private iMinor_ticks As Integer = 4
    Private iBar_width As Integer = 6
    Private colBackground_color As Color
    Private colText_color As Color
    ''' <summary>
    ''' Multiplier used by calculateLabelTextSize: font size = label height × 0.5 / 2.2, before
    ''' clamping.
    ''' </summary>
    Private dblText_scale_factor As Double = 0.5
    ''' <summary>
    ''' Reused between draws. calculateAndDisplayCycles only appends labels when more hours are
    ''' needed, and keeps each cycle-count label and its hour label at the same index.
    ''' </summary>
    Private lstCycleLabels As New List(Of LabelControl)
    Private lstTimeLabels As New List(Of LabelControl)
    ''' <summary>
    ''' Raised with the clicked stop's number in place of opening the stop-reason form, when StrApp
    ''' holds the second value tested in openCodeStopReasonWindow.
    ''' </summary>
    Public Event codeStop(machine_id As String, stop_no As Integer)
    ''' <summary>
    ''' True while display_data is drawing. DoWork and RunWorkerCompleted check it so that they skip
    ''' downloading and redrawing during a draw.
    ''' </summary>
    Private displayData As Boolean = False


    ' PUBLIC PROPERTIES
    Public Property Background_color As Color
        Get
            Return Me.colBackground_color
        End Get
        Set(value As Color)
            Try
                colBackground_color = value
                ' Applies the color to the control and the chart together. display_chart also
                ' reads it back to decide how the diagram pane is painted.
                Me.BackColor = colBackground_color
                Me.chChart.BackColor = colBackground_color
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - Background_color, message : " & ex.Message)
            End Try
        End Set
    End Property
    Public Property text_color As Color
        Get
            Return Me.colText_color
        End Get
        Set(value As Color)
            Try
                colText_color = value
                ' Only labels that already exist are recolored. calculateAndDisplayCycles sets
                ' their ForeColor again on every draw (red or green for counts, black or white for
                ' hours), which replaces this color.
                For Each objLabel As LabelControl In lstCycleLabels
                    objLabel.ForeColor = colText_color
                Next
                For Each objLabel As LabelControl In lstTimeLabels
                    objLabel.ForeColor = colText_color
                Next
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - text_color, message : " & ex.Message)
            End Try
        End Set
    End Property
    Public Property minor_ticks As Integer
        Get
            Return iMinor_ticks
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property
    Public Property bar_width As Integer
        Get
            Return iBar_width
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property
    Public Property start_time As Date
        Get
            ' Falls back to the current time when no valid start is stored. The formatted text is
            ' converted back to Date, so fractions of a second are dropped.
            Return Format(IIf(IsDate(strStart_time), CDate(strStart_time), Now()), "yyyy-MM-dd HH:mm:ss")
        End Get
        Set(value As Date)
            Try
                strStart_time = Format(value, "yyyy-MM-dd HH:mm:ss")
                ' Setting either bound switches the control to interval mode for the next load.
                iNumber_of_hours = 0
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - start_time, message : " & ex.Message)
            End Try
        End Set
    End Property
    Public Property end_time As Date
        Get
            Return Format(IIf(IsDate(strEnd_time), CDate(strEnd_time), Now()), "yyyy-MM-dd HH:mm:ss")
        End Get
        Set(value As Date)
            Try
                strEnd_time = Format(value, "yyyy-MM-dd HH:mm:ss")
                iNumber_of_hours = 0
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - end_time, message : " & ex.Message)
            End Try
        End Set
    End Property
    Public Property data_source As DataSet
        Get
            Return dsChartData
        End Get
        Set(ByVal value As DataSet)
            Try
                dsChartData = value
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - data_source, message : " & ex.Message)
            End Try
        End Set
    End Property
    Public Property machine_description As String
        Get
            Return strMachine_description
        End Get
        Set(value As String)
            strMachine_description = value
        End Set
    End Property
    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property number_of_hours As Integer
        Get
            Return iNumber_of_hours
        End Get
        Set(value As Integer)
            ' A positive value selects the last-N-hours queries in DoWork and is used directly as
            ' the hour count in calculateAndDisplayMilestones.
            iNumber_of_hours = value
        End Set
    End Property

    ' PRIVATE FUNCTIONS AND SUBROUTINES
    Private Sub fix_start_and_end_times(ByRef dsData_source As DataSet)
        ' Widens every bar to whole minutes. A start with seconds moves back to second 0 and an
        ' end with seconds moves forward to second 59, so 08:15:42–08:20:05 becomes
        ' 08:15:00–08:20:59. A start that lands exactly on midnight gets one second added, so
        ' 00:00:30 becomes 00:00:01. Values already on second 0 are left alone. Rows are changed
        ' in place, and openCodeStopReasonWindow and chChart_CustomDrawSeriesPoint find rows by
        ' comparing against these adjusted values.
        Try
            For Each row As DataRow In dsData_source.Tables(0).Rows
                If DatePart(DateInterval.Second, row("modified_start_time")) > 0 Then
                    row("modified_start_time") = DateAdd(DateInterval.Second, -1 * DatePart(DateInterval.Second, row("modified_start_time")), row("modified_start_time"))
                    ' Characters 11 to 18 of the value's text are read as the time of day. The
                    ' test therefore expects the text to begin with a ten-character date followed
                    ' by a space.
                    If row("modified_start_time").ToString.Substring(11, 8) = "00:00:00" Then
                        row("modified_start_time") = DateAdd(DateInterval.Second, 1, row("modified_start_time"))
                    End If
                End If
                If DatePart(DateInterval.Second, row("modified_end_time")) > 0 Then
                    ' Adding 59 minus the seconds lands on second 59 of the same minute; for
                    ' example, second 5 plus 54 gives 59.
                    row("modified_end_time") = DateAdd(DateInterval.Second, 59 - DatePart(DateInterval.Second, row("modified_end_time")), row("modified_end_time"))
                End If
            Next
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - fix_start_and_end_times, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each key is a column name of the chart table. display_chart adds a tooltip line only for
    ''' columns listed here, and follows the table's column order, not the order of the dictionary.
    ''' </summary>
    Private Sub populate_tooltip_dictionary()
        Try
            If Not dictTool_tip.ContainsKey("stop_time") Then
                dictTool_tip.Add("stop_time", 217)
            End If
            If Not dictTool_tip.ContainsKey("run_time") Then
                dictTool_tip.Add("run_time", 951)
            End If
            If Not dictTool_tip.ContainsKey("stop_reason") Then
                dictTool_tip.Add("stop_reason", 168)
            End If
            If Not dictTool_tip.ContainsKey("stop_description") Then
                dictTool_tip.Add("stop_description", 3595)
            End If
            If Not dictTool_tip.ContainsKey("start_time") Then
                dictTool_tip.Add("start_time", 51)
            End If
            If Not dictTool_tip.ContainsKey("end_time") Then
                dictTool_tip.Add("end_time", 53)
            End If
            If Not dictTool_tip.ContainsKey("stop") Then
                dictTool_tip.Add("stop", 421)
            End If
            If Not dictTool_tip.ContainsKey("stop_reason_color") Then
                dictTool_tip.Add("stop_reason_color", 3596)
            End If
            If Not dictTool_tip.ContainsKey("calendar_time") Then
                dictTool_tip.Add("calendar_time", 1256)
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - populate_tooltip_dictionary, message : " & ex.Message)
        End Try
    End Sub
    Public Sub load_and_display_data()
        Try
            ' A request made while a download is still running is dropped, not queued, so rapid
            ' clicks or timer ticks lead to a single load.
            If Not bgwLoadAllData.IsBusy Then
                bgwLoadAllData.RunWorkerAsync()
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - load_and_display_data, message : " & ex.Message)
        End Try
    End Sub
    Private Sub display_data()
        ' Called from RunWorkerCompleted. Invoke re-enters this method on the UI thread, because
        ' the drawing touches chart and panel controls.
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.display_data())
        Else
            Try
                ' The flag is set before drawing and cleared in Finally, so an exception in any
                ' step still lets later downloads run.
                displayData = True
                ' The order matters: display_chart rebuilds the series that
                ' calculateAndDisplayMilestones then looks up by name.
                display_chart()
                calculateAndDisplayCycles()
                calculateAndDisplayMilestones()
            Catch ex As Exception
                modShared.logg("Errors occurred in ucGraphical_history_by_hour - display_data , message : " & ex.Message)
            Finally
                displayData = False
            End Try
        End If
    End Sub
    Private Sub display_chart()
        Dim iCounter As Integer
        Dim strPrevious_date_hour As String
        Dim iColor_counter As Integer = 0
        Dim strToolTip As String = ""
        Dim iTooltip_key As Integer = 0

        Try
            If modShared.StrCompany_id = "1001" Then
                Button1.Visible = True
            Else
                Button1.Visible = False
            End If


            ' Series are cleared before the validity check, so an invalid dataset leaves an empty
            ' chart.
            chChart.Series.Clear()
            chChart.AutoLayout = False

            populate_tooltip_dictionary()


            If Not ds_is_valid(dsChartData) Then
                Exit Sub
            End If
            ' Both steps change dsChartData's rows in place before any point is built. The point
            ' values and the later row lookups by start and end time therefore see the same
            ' adjusted times.
            convertFromLocalToDBTime(dsChartData)

            fix_start_and_end_times(dsChartData)

            ' The upper bound is Rows.Count + 1, which gives Rows.Count + 2 slots. At most one
            ' series per row is needed, so the index cannot run past the end. Unused slots keep
            ' their "series_N" name and are still added to the chart as empty series.
            Dim srs(dsChartData.Tables(0).Rows.Count + 1) As Series


            ' seed the main series array with several new series, one each for an argument.
            For iCounter = 0 To srs.GetUpperBound(0)
                Dim sBasicSeries As Series = New Series("series_" & iCounter.ToString, ViewType.SideBySideGantt)
                sBasicSeries.ValueScaleType = ScaleType.DateTime
                sBasicSeries.ArgumentScaleType = ScaleType.Qualitative
                srs(iCounter) = sBasicSeries.Clone
            Next iCounter


            iCounter = 0
            ' Seeding from row 0 puts the first row into srs(0) without advancing the counter.
            ' This read needs the table to have at least one row.
            strPrevious_date_hour = IIf(IsDBNull(dsChartData.Tables(0).Rows(0).Item("belongs_to_date_hour")), "", dsChartData.Tables(0).Rows(0).Item("belongs_to_date_hour"))

            ' Rows must arrive grouped by belongs_to_date_hour. The counter advances whenever the
            ' value differs from the previous row's, so an hour group that appears again later
            ' gets a second series with the same name.
            For Each dr As DataRow In dsChartData.Tables(0).Rows
                ' The argument is the hour-group text. The two values are the bar's start and end
                ' on the DateTime value axis.
                Dim spLote As New SeriesPoint(dr("belongs_to_date_hour").ToString, New Date() {dr("modified_start_time"), dr("modified_end_time")})

                strToolTip = ""
                ' Builds one "label:value" line for each column found in dictTool_tip, each ending
                ' with CRLF.
                For Each col As DataColumn In dr.Table.Columns
                    If dictTool_tip.ContainsKey(col.ColumnName) Then
                        iTooltip_key = 0
                        dictTool_tip.TryGetValue(col.ColumnName, iTooltip_key)

                        If col.ColumnName = "calendar_time" Then
                            ' calendar_time shows tlFensavo.Tl(2996) only for a trimmed value of
                            ' "1". Anything else, DBNull included, shows tlFensavo.Tl(2997).
                            strToolTip += tlFensavo.Tl(iTooltip_key) + ":" + IIf(Trim(dr.Item(col.ColumnName).ToString) = "1", tlFensavo.Tl(2996), tlFensavo.Tl(2997)) & vbCrLf
                        Else
                            strToolTip += tlFensavo.Tl(iTooltip_key) & ":" & Trim(dr.Item(col.ColumnName).ToString) & vbCrLf
                        End If

                    End If
                Next col

                ' The tag holds the tooltip text as a String. chChart_CustomDrawSeriesPoint treats
                ' any point whose tag starts with tlFensavo.Tl(2228) & ": " as a milestone, so run
                ' and stop tooltips must not start with that text.
                spLote.Tag = strToolTip

                ' Run rows are green. Stop rows whose stop_reason_color is "AUTOMATIC" (in any
                ' letter case) take an entry of modShared.arrColor. Every other stop gets
                ' choose_chart_color applied to its color text.
                If dr.Item("run_time") > 0 Then
                    spLote.Color = Drawing.Color.Green
                Else
                    If UCase(dr("stop_reason_color")) = "AUTOMATIC" And dr.Item("run_time") = 0 Then
                        spLote.Color = modShared.arrColor(iColor_counter)
                        ' The counter advances only while the chosen color is green, red or
                        ' yellow, and it wraps from 29 back to 0. It is local and starts at 0 each
                        ' draw, and it never moves past a usable entry. As a result, every
                        ' automatic stop in one draw gets the first arrColor entry that is not
                        ' green, red or yellow.
                        Do While spLote.Color = Drawing.Color.Green Or spLote.Color = Drawing.Color.Red Or spLote.Color = Drawing.Color.Yellow
                            iColor_counter += 1
                            If iColor_counter = 30 Then
                                iColor_counter = 0
                            End If
                            spLote.Color = modShared.arrColor(iColor_counter)
                        Loop
                    Else
                        spLote.Color = choose_chart_color(dr.Item("stop_reason_color"))
                    End If
                End If


                ' For example, rows with hour groups A, A, B, B, C go to srs(0), srs(0), srs(1),
                ' srs(1) and srs(2).
                If strPrevious_date_hour = dr.Item("belongs_to_date_hour").ToString Then
                    srs(iCounter).Points.Add(spLote)
                Else
                    iCounter += 1
                    srs(iCounter).Points.Add(spLote)
                    strPrevious_date_hour = dr.Item("belongs_to_date_hour").ToString
                End If
                ' The series is renamed to the row's hour group. calculateAndDisplayMilestones,
                ' find_min_series and find_max_series all rely on this name.
                srs(iCounter).Name = dr.Item("belongs_to_date_hour")
            Next dr

            'Create the series that will be used to populate the chart
            For Each asr As Series In srs
                If Not (IsNothing(asr)) Then
                    Me.chChart.Series.Add(asr)
                End If
            Next asr

            For Each asr As Series In chChart.Series

                ' Each Gantt series is set to show two range labels per bar. The pattern is
                ' blanked here, and chChart_CustomDrawSeriesPoint supplies the visible text for
                ' each point.
                If Not asr.Label Is Nothing Then
                    Dim rbl As RangeBarSeriesLabel = CType(asr.Label, RangeBarSeriesLabel)
                    Dim rsv As BarSeriesView = CType(asr.View, BarSeriesView)
                    rbl.Kind = RangeBarLabelKind.TwoLabels
                    asr.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
                    rbl.TextColor = Drawing.Color.White
                    rbl.BackColor = Drawing.Color.Transparent
                    rbl.Border.Visibility = DevExpress.Utils.DefaultBoolean.False
                    rbl.Border.Color = Drawing.Color.Black
                    asr.Label.TextPattern = ""
                Else
                    modShared.logg("label is nothing")
                End If

            Next

            Me.chChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

            Dim chGanttyDiagram As GanttDiagram = Me.chChart.Diagram

            ' A Color that was never set equals Nothing (Color.Empty). Only a set color turns
            ' interlacing off and paints the pane with that color.
            If Background_color <> Nothing Then
                With CType(chGanttyDiagram, XYDiagram2D)
                    .AxisY.Interlaced = False
                    .DefaultPane.BackColor = Background_color
                End With
            Else
                chGanttyDiagram.AxisY.Interlaced = True
            End If

            chGanttyDiagram.AxisY.DateTimeScaleOptions.GridSpacing = 10

            With CType(Me.chChart.Diagram, XYDiagram)
                With .AxisY
                    If text_color <> Nothing Then
                        CType(.Label, AxisLabel).TextColor = text_color
                    End If
                    ' GridSpacing is assigned twice here and the later value wins. The result is
                    ' major grid lines every 15 minutes, aligned to the minute.
                    .DateTimeScaleOptions.GridOffset = 0
                    .DateTimeScaleOptions.GridSpacing = 1

                    .DateTimeScaleOptions.AutoGrid = True
                    .DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Minute
                    .DateTimeScaleOptions.GridSpacing = 15
                    .WholeRange.AutoSideMargins = False
                    .WholeRange.SideMarginsValue = 1000

                    With .Tickmarks
                        .CrossAxis = True
                        .Visible = True
                        .MinorVisible = True
                        .Thickness = 2
                    End With
                    .GridLines.Color = Drawing.Color.White
                    .GridLines.LineStyle.DashStyle = DashStyle.Solid
                    .GridLines.Visible = True
                    .GridLines.MinorColor = Drawing.Color.White
                    .GridLines.MinorLineStyle.DashStyle = DashStyle.Dash
                    .GridLines.MinorVisible = True
                End With

                With .AxisX
                    If text_color <> Nothing Then
                        CType(.Label, AxisLabel).TextColor = text_color
                    End If
                    .Label.Visible = False
                    .WholeRange.Auto = False
                    .WholeRange.AutoSideMargins = False
                    .WholeRange.SideMarginsValue = 0.5
                    ' Both X ranges come from the numeric form of the series names; see
                    ' find_min_series.
                    .WholeRange.MinValue = find_min_series()
                    .WholeRange.MaxValue = find_max_series()
                    .NumericScaleOptions.ScaleMode = ScaleMode.Automatic
                    .NumericScaleOptions.GridSpacing = 1
                    .NumericScaleOptions.GridOffset = 0
                    .NumericScaleOptions.AutoGrid = False
                    .VisualRange.Auto = False
                    .VisualRange.MinValue = find_min_series()
                    .VisualRange.MaxValue = find_max_series()

                    With .Tickmarks
                        .Visible = False
                    End With


                End With
            End With

            For Each srsBase As DevExpress.XtraCharts.Series In srs

                If Not IsNothing(srsBase) Then
                    Dim ganttView As SideBySideGanttSeriesView = CType(srsBase.View, SideBySideGanttSeriesView)
                    ' With the default pair, the width is 0.8 times the number of array slots. For
                    ' example, 10 rows give 12 slots and a BarWidth of 9.6.
                    If iMinor_ticks = 4 AndAlso iBar_width = 6 Then
                        ganttView.BarWidth = CType(srs.Length, Double) * 0.8
                    Else
                        ganttView.AxisX.MinorCount = iMinor_ticks
                        ganttView.BarWidth = iBar_width
                    End If

                End If
            Next srsBase

        Catch ue As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - display_chart, message: " & ue.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sums cycles and green-limit targets per date and hour. It then lays out tlpGraph_panel as a
    ''' 10-pixel top row, one percentage row per hour and a 30-pixel bottom row, with the chart
    ''' spanning all rows. Each hour row gets an hour label in column 0 and a "cycles/target" label
    ''' in the last column. Nothing changes when dsCycles_data is Nothing or has no tables.
    ''' </summary>
    Private Sub calculateAndDisplayCycles()
        Try
            If Not dsCycles_data Is Nothing AndAlso dsCycles_data.Tables.Count > 0 Then
                Dim dictCycles As New Dictionary(Of String, cycleCounter)
                Dim sortListDates As New SortedList

                For Each dr As DataRow In dsCycles_data.Tables(0).Rows
                    Dim strTrans_time As Date = dr.Item("trans_time")
                    ' DBNull counts as 0 in both sums, so an hour that has only nulls still gets a
                    ' row showing 0/0.
                    Dim dblCycles As Double = IIf(IsDBNull(dr.Item("cycles")), 0, dr.Item("cycles"))
                    Dim dblTarget_qty As Double = IIf(IsDBNull(dr.Item("target_qty_oee_green_limit")), 0, dr.Item("target_qty_oee_green_limit"))

                    ' The key is the date and a two-digit hour, e.g. "20240107_09". Rows with the
                    ' same date and hour are summed. Label rows follow the string order of these
                    ' keys in sortListDates, which is their time order.
                    Dim strDate_hour As String = strTrans_time.ToString("yyyyMMdd_HH")
                    ' Two-digit hour text used as the row label; for example, hour 9 gives "09".
                    Dim strTime As String = IIf(strTrans_time.Hour < 10, "0" & strTrans_time.Hour.ToString, strTrans_time.Hour.ToString)

                    If dictCycles.ContainsKey(strDate_hour) Then
                        dictCycles(strDate_hour).cycles += dblCycles
                        dictCycles(strDate_hour).target_qty += dblTarget_qty
                    Else
                        Dim cyc As New cycleCounter
                        cyc.hour = strTime
                        cyc.date_hour = strDate_hour
                        cyc.cycles = dblCycles
                        cyc.target_qty = dblTarget_qty
                        sortListDates.Add(strDate_hour, strDate_hour)
                        dictCycles.Add(strDate_hour, cyc)
                    End If
                Next
                If dictCycles.Count > 0 Then

                    ' For example, 3 hours give a RowCount of 5: row 0 is the top gap, rows 1 to 3
                    ' hold the hours and row 4 is the bottom gap.
                    tlpGraph_panel.RowCount = dictCycles.Count + 2
                    tlpGraph_panel.SetRowSpan(chChart, tlpGraph_panel.RowCount)
                    If lstCycleLabels.Count < dictCycles.Count Then
                        ' The loop bound is inclusive, so each list grows to dictCycles.Count + 1
                        ' labels, one more than the hour rows use.
                        For iCounter As Integer = lstCycleLabels.Count To dictCycles.Count
                            lstCycleLabels.Add(New LabelControl)
                            lstCycleLabels(iCounter).Dock = DockStyle.Fill
                            lstCycleLabels(iCounter).AutoSizeMode = LabelAutoSizeMode.None
                            lstCycleLabels(iCounter).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

                        Next
                    End If
                    If lstTimeLabels.Count < dictCycles.Count Then
                        For iCounter As Integer = lstTimeLabels.Count To dictCycles.Count
                            lstTimeLabels.Add(New LabelControl)
                            lstTimeLabels(iCounter).Dock = DockStyle.Fill
                            lstTimeLabels(iCounter).AutoSizeMode = LabelAutoSizeMode.None
                            lstTimeLabels(iCounter).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

                        Next
                    End If

                    tlpGraph_panel.RowStyles(0).SizeType = SizeType.Absolute
                    tlpGraph_panel.RowStyles(0).Height = 10

                    ' Each hour row gets 100 / (RowCount − 1) percent; with 3 hours that is 100 /
                    ' 4, or 25 each.
                    For iCounter As Integer = 1 To tlpGraph_panel.RowCount - 2
                        ' RowStyles can be shorter than RowCount, so any missing style is appended
                        ' before it is indexed.
                        If tlpGraph_panel.RowStyles.Count <= iCounter Then
                            tlpGraph_panel.RowStyles.Add(New RowStyle)
                        End If

                        tlpGraph_panel.RowStyles(iCounter).SizeType = SizeType.Percent
                        tlpGraph_panel.RowStyles(iCounter).Height = 100 / (tlpGraph_panel.RowCount - 1)

                        If Not tlpGraph_panel.Contains(lstCycleLabels(iCounter - 1)) Then
                            tlpGraph_panel.Controls.Add(lstCycleLabels(iCounter - 1))
                        End If
                        tlpGraph_panel.SetRow(lstCycleLabels(iCounter - 1), iCounter)
                        tlpGraph_panel.SetColumn(lstCycleLabels(iCounter - 1), tlpGraph_panel.ColumnCount - 1)
                        ' The text is the summed cycles over the target rounded to whole units.
                        ' For example, 40 cycles against 44.6 gives "40/45". The label is red when
                        ' the rounded target exceeds the cycles and green otherwise, so 45 > 40
                        ' shows red.
                        lstCycleLabels(iCounter - 1).Text = dictCycles.Item(CStr(sortListDates.GetKey(iCounter - 1))).cycles & "/" & Math.Round(dictCycles.Item(CStr(sortListDates.GetKey(iCounter - 1))).target_qty, 0)
                        If Math.Round(dictCycles.Item(CStr(sortListDates.GetKey(iCounter - 1))).target_qty, 0) > dictCycles.Item(CStr(sortListDates.GetKey(iCounter - 1))).cycles Then
                            lstCycleLabels(iCounter - 1).ForeColor = Drawing.Color.Red
                        Else
                            lstCycleLabels(iCounter - 1).ForeColor = Drawing.Color.Green
                        End If

                        If Not tlpGraph_panel.Contains(lstTimeLabels(iCounter - 1)) Then
                            tlpGraph_panel.Controls.Add(lstTimeLabels(iCounter - 1))
                        End If
                        tlpGraph_panel.SetRow(lstTimeLabels(iCounter - 1), iCounter)
                        tlpGraph_panel.SetColumn(lstTimeLabels(iCounter - 1), 0)

                        ' If user selected black as background color, then time label font should be white
                        If Me.Background_color = Drawing.Color.Black Then
                            lstTimeLabels(iCounter - 1).ForeColor = Drawing.Color.White
                        Else
                            lstTimeLabels(iCounter - 1).ForeColor = Drawing.Color.Black
                        End If
                        lstTimeLabels(iCounter - 1).Text = dictCycles.Item(CStr(sortListDates.GetKey(iCounter - 1))).hour

                    Next

                    ' Adding bottom row for better splitting
                    If tlpGraph_panel.RowStyles.Count < tlpGraph_panel.RowCount Then
                        tlpGraph_panel.RowStyles.Add(New RowStyle)
                    End If
                    tlpGraph_panel.RowStyles(tlpGraph_panel.RowCount - 1).SizeType = SizeType.Absolute
                    tlpGraph_panel.RowStyles(tlpGraph_panel.RowCount - 1).Height = 30
                    ' Any control already sitting in a bottom corner cell has its text cleared.
                    ' The cast assumes that such a control is a LabelControl.
                    Dim objControlInBottomLeft As Control = tlpGraph_panel.GetControlFromPosition(0, tlpGraph_panel.RowCount - 1)
                    If Not objControlInBottomLeft Is Nothing Then
                        CType(objControlInBottomLeft, LabelControl).Text = ""
                    End If
                    Dim objControlInBottomRight As Control = tlpGraph_panel.GetControlFromPosition(tlpGraph_panel.ColumnCount - 1, tlpGraph_panel.RowCount - 1)
                    If Not objControlInBottomRight Is Nothing Then
                        CType(objControlInBottomRight, LabelControl).Text = ""
                    End If


                    ' Recomputes label fonts from the labels' current heights.
                    calculateLabelTextSize()
                Else

                    ' When the table has no rows, the cycle-count labels are blanked while the
                    ' hour labels keep their previous text.
                    If lstCycleLabels.Count > 0 Then
                        For iCounter As Integer = 0 To lstCycleLabels.Count - 1
                            lstCycleLabels(iCounter).Text = ""
                        Next
                    End If

                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - calculateAndDisplayCycles, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one short green bar per recorded cycle to the series of that cycle's hour, but only
    ''' when cycles are sparse enough to be seen. The count it needs is the number of hours covered,
    ''' taken from iNumber_of_hours or worked out from the interval.
    ''' </summary>
    Private Sub calculateAndDisplayMilestones()
        Try
            Dim numHours As Double = iNumber_of_hours
            If iNumber_of_hours <= 0 Then
                Dim start_time As DateTime
                Dim end_time As DateTime
                Dim tsTotalTime As TimeSpan
                DateTime.TryParseExact(strStart_time, "yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, start_time)
                DateTime.TryParseExact(IIf(CDate(strEnd_time) > CDate(Now.ToString("yyyy-MM-dd HH:mm:ss")), Now.ToString("yyyy-MM-dd HH:mm:ss"), strEnd_time), "yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, end_time)
                tsTotalTime = end_time.Subtract(start_time)
                ' In interval mode the count is the whole hours plus one for any leftover minutes,
                ' with the end clamped to now. For example, 08:00–10:30 gives 2 + 1 = 3, while
                ' 08:00–10:00:30 gives 2 because seconds are ignored. A value that does not parse
                ' leaves the default DateTime.
                numHours = Math.Floor(tsTotalTime.TotalHours) + IIf(tsTotalTime.Minutes > 0, 1, 0)
            End If
            Dim strDate_hour As String = ""
            If Not dsMilestone_data Is Nothing AndAlso dsMilestone_data.Tables.Count > 0 Then
                For Each dr As DataRow In dsMilestone_data.Tables(0).Rows
                    ' Each row has its own Try, so one bad row is logged and the rest are still
                    ' drawn.
                    Try
                        Dim trans_time As Date = dr.Item("trans_time")
                        Dim dblCycles As Integer = dr.Item("cycles")

                        ' Each marker is a 30-second bar on a fixed day at hour 0, built only from
                        ' the cycle's minute and second, so every hour shares one minute-of-hour
                        ' scale. The bar ends at the cycle time.
                        Dim end_time As Date = New Date(2999, 1, 1, 0, trans_time.Minute, trans_time.Second)
                        Dim start_time As Date = end_time.AddSeconds(-30)
                        ' If the 30 seconds would reach back past the start of the hour, the bar
                        ' moves to 00:59:29–00:59:59. For example, a cycle at minute 0, second 10
                        ' is drawn at the end of the hour.
                        If end_time.Hour <> start_time.Hour Then
                            start_time = New Date(2999, 1, 1, 0, 59, 29)
                            end_time = start_time.AddSeconds(30)
                        End If
                        If start_time.Hour <> 0 Then
                            start_time = New Date(2999, 1, 1, 0, 0, 1)
                            end_time = start_time.AddSeconds(30)
                        End If

                        ' Built as a two-digit day, "_" and a two-digit hour, and it must equal a
                        ' series name created by display_chart. A cycle whose hour has no series
                        ' is not drawn.
                        strDate_hour = trans_time.Day.ToString("00") & "_" & trans_time.Hour.ToString("00")
                        If numHours > 0 Then
                            ' Markers are drawn only when there are fewer than 30 cycle rows per
                            ' hour on average. For example, 90 rows over 3 hours gives exactly 30,
                            ' so none are drawn. When numHours is zero or less, no marker is
                            ' drawn.
                            If dsMilestone_data.Tables(0).Rows.Count / numHours < 30 Then
                                Dim spCycle As New SeriesPoint(strDate_hour, New Date() {start_time, end_time})
                                ' The number after this prefix becomes the bar's label.
                                spCycle.Tag = tlFensavo.Tl(2228) & ": " & dblCycles.ToString
                                spCycle.Color = Drawing.Color.Green
                                ' look for series in the chart, whose name is the same as the one whose date we´re looking for
                                For Each asr As Series In chChart.Series
                                    If asr.Name = strDate_hour Then
                                        asr.Points.Add(spCycle)
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    Catch ex As Exception
                        modShared.logg("Exception occured in ucGraphical_history_by_hour - calculateAndDisplayMilestones, loop, message: " & ex.Message)
                    End Try
                Next
            End If
        Catch ex As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - calculateAndDisplayMilestones, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sizes each label's font from its height as height × 0.5 / 2.2, clamped to 8–12 points.
    ''' Heights of 30, 50 and 60 give 6.8 (raised to 8), about 11.4, and 13.6 (lowered to 12). A new
    ''' Font object is created for every label on every call.
    ''' </summary>
    Public Sub calculateLabelTextSize()
        Try
            Dim dblMinFontSize As Single = 8
            Dim dblMaxFontSize As Single = 12
            Dim dblFontSize As Single
            ' CalculateFont - dynamically calculate the best size for a font
            For Each objLbl As LabelControl In lstCycleLabels
                dblFontSize = objLbl.Height * dblText_scale_factor / 2.2
                If dblFontSize <= dblMinFontSize Then
                    dblFontSize = dblMinFontSize
                End If
                If dblFontSize >= dblMaxFontSize Then
                    dblFontSize = dblMaxFontSize
                End If
                objLbl.Font = New Drawing.Font(objLbl.Font.FontFamily, dblFontSize, FontStyle.Regular)
            Next
            For Each objLbl As LabelControl In lstTimeLabels
                dblFontSize = objLbl.Height * dblText_scale_factor / 2.2
                If dblFontSize <= dblMinFontSize Then
                    dblFontSize = dblMinFontSize
                End If
                If dblFontSize >= dblMaxFontSize Then
                    dblFontSize = dblMaxFontSize
                End If
                objLbl.Font = New Drawing.Font(objLbl.Font.FontFamily, dblFontSize, FontStyle.Regular)
            Next
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - calculateLabelTextSize, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Colors the tooltip only for points whose Tag is a DataRowView, using that row's "UnitPrice"
    ''' column: blue above 25 and green otherwise. Any other point returns without changes.
    ''' </summary>
    Private Sub OnToolTipControllerBeforeShow(sender As Object, e As DevExpress.Utils.ToolTipControllerShowEventArgs)
        Try


            Dim objSeriesPoint As SeriesPoint = TryCast(e.SelectedObject, SeriesPoint)

            If objSeriesPoint Is Nothing Then
                Return
            End If

            Dim drvRow As System.Data.DataRowView = TryCast(objSeriesPoint.Tag, DataRowView)
            If drvRow Is Nothing Then
                Return
            End If

            If Convert.ToDouble(drvRow("UnitPrice")) > 25 Then
                e.Appearance.BackColor = Drawing.Color.Blue
            Else
                e.Appearance.BackColor = Drawing.Color.Green
            End If

        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - OnToolTipControllerBeforeShow, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the distinct belongs_to_hour values in the first table. Any failure, such as a
    ''' missing table or column, is logged and gives 0.
    ''' </summary>
    Private Function get_number_of_series_in_ds(ByRef ds As DataSet) As Integer
        Try
            get_number_of_series_in_ds = ds.Tables(0).DefaultView.ToTable(True, "belongs_to_hour").Rows.Count
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - get_number_of_series_in_ds, message : " & ex.Message)
            GoTo Get_series_number_by_code
        End Try
        Exit Function

Get_series_number_by_code:
        get_number_of_series_in_ds = 0
    End Function

    ''' <summary>
    ''' Finds the smallest series name that is numeric once underscores are removed; for example,
    ''' "07_09" reads as 709. "series_N" names are skipped because their letters remain. Returns
    ''' 9999 when no name qualifies and 0 on an exception.
    ''' </summary>
    Private Function find_min_series() As Integer
        Dim iMin_series = 9999
        Try
            For Each sr As Series In chChart.Series
                If IsNumeric(sr.Name.ToString.Replace("_", "")) AndAlso CInt(sr.Name.ToString.Replace("_", "")) < iMin_series Then
                    iMin_series = CInt(sr.Name.ToString.Replace("_", ""))
                End If
            Next
        Catch ex As Exception
            Return 0
        End Try
        Return iMin_series
    End Function

    ''' <summary>
    ''' Counterpart of find_min_series: returns the largest such number, 0 when no name qualifies
    ''' and 23 on an exception.
    ''' </summary>
    Private Function find_max_series() As Integer
        Dim iMax_series = 0
        Try
            For Each sr As Series In chChart.Series
                If IsNumeric(sr.Name.ToString.Replace("_", "")) AndAlso CInt(sr.Name.ToString.Replace("_", "")) > iMax_series Then
                    iMax_series = CInt(sr.Name.ToString.Replace("_", ""))
                End If
            Next
        Catch ex As Exception
            Return 23
        End Try
        Return iMax_series
    End Function

    ' EVENTS
    Private Sub ucGraphical_history_by_hour_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' Wires the tooltip controller before the first load and fills in company id and key defaults
    ''' when they are empty. It then applies the chart colors and starts the first background load.
    ''' </summary>
    Private Sub ucGraphical_history_by_hour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.chChart.ToolTipController = objTtc
            Me.chChart.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.True
            Me.objTtc.AddClientControl(chChart, New DXSample.ChartControlToolTipHelper(chChart))
            AddHandler Me.objTtc.BeforeShow, New DevExpress.Utils.ToolTipControllerBeforeShowEventHandler(AddressOf Me.OnToolTipControllerBeforeShow)

            If modShared.StrCompany_id = "" Then
                modShared.StrCompany_id = "1001"
            End If
            If modShared.StrCompany_key = "" Then
                modShared.StrCompany_key = "YOUR_COMPANY_KEY"
            End If

            Me.chChart.Dock = DockStyle.Fill

            chart_color()

            load_and_display_data()

        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - ucGraphical_history_by_hour_Load, message : " & ex.Message)
        End Try
    End Sub

    Private Sub chChart_BoundDataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chChart.BoundDataChanged

    End Sub

    ''' <summary>
    ''' The stop-reason handling runs first and may show a modal form. The reload starts only after
    ''' it returns, which includes waiting for that form to close.
    ''' </summary>
    Private Sub chChart_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chChart.Click
        Try
            openCodeStopReasonWindow(sender, e)
            load_and_display_data()
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - chChart_Click, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Does nothing when machine_id is empty or the click misses every point. The hit point's
    ''' argument and its start and end values are compared with dsChartData rows; these adjusted
    ''' times are the values the point was built from, so an exact match is possible. The first
    ''' match ends the search, and a stop number is taken only when that row has run_time 0 and
    ''' calendar_time 1.
    ''' </summary>
    Private Sub openCodeStopReasonWindow(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If machine_id <> "" Then
                Dim spSeriesPoint As SeriesPoint = chChart.CalcHitInfo(e.X, e.Y).SeriesPoint
                If spSeriesPoint IsNot Nothing Then
                    Dim str_arg As String = "Argument: " & spSeriesPoint.Argument.ToString
                    Dim strToolTip As String = "Value(s): " & spSeriesPoint.Values(0).ToString

                    If Not spSeriesPoint.ToolTipHint Is Nothing Then
                        str_arg = spSeriesPoint.ToolTipHint
                    End If
                    If spSeriesPoint.Values.Length > 1 Then
                        For iCounter As Integer = 1 To spSeriesPoint.Values.Length - 1
                            strToolTip = strToolTip & ", " & spSeriesPoint.Values(iCounter).ToString
                        Next
                    End If
                    Dim start_time As Date = spSeriesPoint.DateTimeValues(0)
                    Dim end_time As Date = spSeriesPoint.DateTimeValues(1)



                    Dim strDate_hour As String = spSeriesPoint.Argument
                    Dim iStop_id As Integer = 0
                    Dim ds As New DataSet
                    For Each dr As DataRow In dsChartData.Tables(0).Rows
                        If dr("belongs_to_date_hour") = strDate_hour AndAlso dr("modified_start_time") = start_time AndAlso dr("modified_end_time") = end_time Then
                            If dr("run_time") = 0 AndAlso dr("calendar_time") = 1 Then
                                iStop_id = dr("stop")

                                ' Builds a one-row copy of the matching row in a table with the
                                ' same columns. It then widens mintime and maxtime to cover every
                                ' row that shares the stop number, since one stop can be split
                                ' across several hour rows. For example, rows 08:50–09:00 and
                                ' 09:00–09:10 give a mintime of 08:50 and a maxtime of 09:10.
                                ds.Tables.Add(dsChartData.Tables(0).Clone)
                                ds.Tables(0).ImportRow(dr)
                                Dim dtmStopStartTime As Date = dr("start_time")
                                Dim dtmStopEndTime As Date = dr("end_time")
                                For Each drStop As DataRow In dsChartData.Tables(0).Rows
                                    If drStop("stop") = iStop_id Then
                                        If dtmStopStartTime > drStop("start_time") Then
                                            dtmStopStartTime = drStop("start_time")
                                        End If
                                        If dtmStopEndTime < drStop("end_time") Then
                                            dtmStopEndTime = drStop("end_time")
                                        End If
                                    End If
                                Next
                                ds.Tables(0).Columns.Add("mintime", GetType(DateTime))
                                ds.Tables(0).Columns.Add("maxtime", GetType(DateTime))
                                ds.Tables(0).Columns.Add("selected", GetType(Integer))
                                ds.Tables(0).Columns.Add("start_stop_time", GetType(Integer))
                                ds.Tables(0).Rows(0).Item("mintime") = dtmStopStartTime
                                ds.Tables(0).Rows(0).Item("maxtime") = dtmStopEndTime
                                ds.Tables(0).Rows(0).Item("selected") = 1
                                ds.Tables(0).Rows(0).Item("start_stop_time") = 0
                            End If
                            Exit For
                        End If
                    Next


                    ' A stop number of 0 is treated as no stop found.
                    If iStop_id <> 0 Then
                        ' StrApp decides the action. One value opens a borderless 1024×800 modal
                        ' form hosting ucStopReason at this control's Location, and the other
                        ' raises codeStop. Any other value does nothing. ds.Copy gives the form
                        ' its own copy of the one-row table.
                        If StrApp = "dratenex" Then

                            Dim frmEmpty_user_control_form As New frmEmpty_user_control_form
                            Dim ucc As New ucStopReason
                            ucc.initialization(ucStopReason.enmStopReasonApplication.Client, machine_id, usFensavo.Username, ucStopReason.enmStopReasonFunction.codeSpecificStop, iStop_id, ds.Copy)
                            frmEmpty_user_control_form.Text = ""
                            frmEmpty_user_control_form.ControlBox = False
                            frmEmpty_user_control_form.Size = New Drawing.Point(1024, 800)
                            frmEmpty_user_control_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                            frmEmpty_user_control_form.Location = Me.Location
                            ucc.Dock = DockStyle.Fill
                            frmEmpty_user_control_form.Controls.Add(ucc)

                            frmEmpty_user_control_form.ShowDialog()
                            frmEmpty_user_control_form.Dispose()
                        ElseIf StrApp = "fensavo_etouch" Then
                            RaiseEvent codeStop(machine_id, iStop_id)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - openCodeStopReasonWindow, message : " & ex.Message)
        End Try
    End Sub

    Private Sub chChart_CustomDrawCrosshair(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawCrosshairEventArgs) Handles chChart.CustomDrawCrosshair

    End Sub

    ''' <summary>
    ''' When periodic updates are no longer needed, the timer is disabled, but this tick still
    ''' performs one last load.
    ''' </summary>
    Private Sub tmrUpdate_graph_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdate_graph.Tick
        Try
            If Not bolPeriodic_update_needed Then
                tmrUpdate_graph.Enabled = False
            End If
            load_and_display_data()
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only for company ids "1001" and "1002": W opens the chart wizard on the chart, and S saves
    ''' the chart layout to user_files\time_distribution.xml under the current working directory.
    ''' </summary>
    Private Sub chChart_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chChart.KeyDown
        Try
            If modShared.StrCompany_id = "1001" Or modShared.StrCompany_id = "1002" Then
                If e.KeyCode = Windows.Forms.Keys.W Then
                    Dim objChartWizard As DevExpress.XtraCharts.Wizard.ChartWizard = New DevExpress.XtraCharts.Wizard.ChartWizard(Me.chChart)
                    objChartWizard.ShowDialog()
                End If

                If e.KeyCode = Windows.Forms.Keys.S Then
                    Me.chChart.SaveToFile(System.IO.Directory.GetCurrentDirectory() & "\user_files\time_distribution.xml")
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - chChart_KeyDown, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs for every point drawn and chooses its label. Cycle markers show their count, stop bars
    ''' may show the stop description, and everything else stays blank. For a non-marker point, the
    ''' row is found by a linear scan of dsChartData, matched on hour group and the adjusted start
    ''' and end times.
    ''' </summary>
    Private Sub chChart_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles chChart.CustomDrawSeriesPoint
        Try
            e.LabelText = ""

            Dim start_time As Date = e.SeriesPoint.DateTimeValues(0)
            Dim end_time As Date = e.SeriesPoint.DateTimeValues(1)
            Dim strDate_hour As String = e.SeriesPoint.Argument
            Dim strTag As String = e.SeriesPoint.Tag
            Dim ds As New DataSet

            If strTag.StartsWith(tlFensavo.Tl(2228) & ": ") Then

                ' The count is the text after the prefix and ": ", converted implicitly to
                ' Integer.
                Dim cycles As Integer = strTag.Remove(0, (tlFensavo.Tl(2228).Length + ": ".Length))

                e.LabelText = cycles.ToString
            Else

                If Not dsChartData Is Nothing AndAlso dsChartData.Tables.Count > 0 Then
                    For Each dr As DataRow In dsChartData.Tables(0).Rows
                        If dr("belongs_to_date_hour") = strDate_hour AndAlso dr("modified_start_time") = start_time AndAlso dr("modified_end_time") = end_time Then
                            ' The description is shown only for rows with run_time not above 0,
                            ' calendar_time not 0 and stop_time of at least 120. Every other
                            ' matching row gets an empty label.
                            If dr("run_time") > 0 OrElse dr("calendar_time") = 0 OrElse dr("stop_time") < 120 Then
                                e.LabelText = ""
                            Else
                                e.LabelText = Trim(dr("stop_description"))
                            End If
                            Exit For
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - chChart_CustomDrawSeriesPoint, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both Resize and SizeChanged and recomputes label fonts from the current label
    ''' heights.
    ''' </summary>
    Private Sub ucGraphical_history_by_hour_Resize(sender As Object, e As EventArgs) Handles Me.Resize, Me.SizeChanged
        Try
            calculateLabelTextSize()

        Catch ex As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - ucGraphical_history_by_hour_Resize, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread and fills dsChartData, dsCycles_data and dsMilestone_data in three
    ''' separate Try blocks, so a failed download does not stop the others. In hours mode each query
    ''' covers now minus iNumber_of_hours up to now. In interval mode it covers strStart_time to
    ''' strEnd_time, with the end clamped to the current time. The whole body is skipped while
    ''' displayData is True.
    ''' </summary>
    Private Sub bgwLoadAllData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadAllData.DoWork
        ' If dataShowing Is running, then no more datachart handlers are needed!
        If Not displayData Then
            Try
                ' ------------------ Downloading Chart Data ---------------------
                If iNumber_of_hours > 0 Then
                    ' get last X hours data 
                    dsChartData = objws.fensavo_get_graphical_history_data(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, iNumber_of_hours)
                Else
                    ' if not, get data between start time and end time
                    Dim bjsCall As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_graphical_history_data_interval)
                    Dim brdReturn As New FensavoReturnData
                    bjsCall.AddValue("machine_id", strMachine_id)
                    bjsCall.AddValue("start_time", strStart_time)
                    bjsCall.AddValue("end_time", IIf(CDate(strEnd_time) > Now, Now.ToString("yyyy-MM-dd HH:mm:ss"), strEnd_time))
                    brdReturn = bjsCall.Execute()
                    dsChartData = brdReturn.GetReturnValue
                    ' Disable periodic updates if the end time is more than an hour in the past
                    If end_time < DateAdd(DateInterval.Hour, -1, Now) Then bolPeriodic_update_needed = False
                End If

                'now check validity of data
                If Not dsChartData Is Nothing AndAlso dsChartData.Tables.Count > 0 AndAlso dsChartData.Tables(0).Rows.Count > 0 Then
                    ' Validity is only logged; the dataset is kept either way and handed to
                    ' drawing.
                    modShared.logg("dsChartData Is valid")
                Else
                    modShared.logg("dsChartData Is not valid")
                End If
            Catch ex As Exception
                modShared.logg("Exception occured in ucGraphical_history_by_hour - bgwLoadAllData_DoWork, downloading chart data, message: " & ex.Message)
            End Try

            Try
                ' ------------------ Downloading Cycles Data ---------------------
                Dim bjsCall As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machine_cycles_per_hour)
                Dim brdReturn As New FensavoReturnData
                bjsCall.AddValue("machine_id", strMachine_id)
                If iNumber_of_hours > 0 Then
                    ' get last X hours data
                    bjsCall.AddValue("start_time", Format(Now.AddHours(-iNumber_of_hours), "yyyy-MM-dd HH:mm:ss"))
                    bjsCall.AddValue("end_time", Format(Now, "yyyy-MM-dd HH:mm:ss"))
                Else
                    ' if not, get data between start time and end time
                    bjsCall.AddValue("start_time", strStart_time)
                    bjsCall.AddValue("end_time", Format(CDate(IIf(CDate(strEnd_time) > Now, Now, strEnd_time)), "yyyy-MM-dd HH:mm:ss"))
                End If
                brdReturn = bjsCall.Execute()
                ' Unlike the chart data, the cycles dataset is replaced only when call_code is 0.
                ' A failed call keeps the previous load's data on screen.
                If brdReturn.call_code = 0 Then
                    dsCycles_data = brdReturn.GetReturnValue
                Else
                    modShared.logg("Call to get_machine_cycles_per_hour faile, message : " & brdReturn.call_message)
                End If

                'now check validity of data
                If Not dsCycles_data Is Nothing AndAlso dsCycles_data.Tables.Count > 0 AndAlso dsCycles_data.Tables(0).Rows.Count > 0 Then
                    modShared.logg("dsCycles_data Is valid")
                Else
                    modShared.logg("dsCycles_data Is not valid")
                End If
            Catch ex As Exception
                modShared.logg("Exception occured in ucGraphical_history_by_hour - bgwLoadAllData_DoWork, downloading cycles data, message: " & ex.Message)
            End Try
            Try
                ' ------------------ Downloading Milestone Data ---------------------
                If iNumber_of_hours > 0 Then
                    ' get last X hours data
                    dsMilestone_data = objws.fensavo_get_machine_cycle_timestamps(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, Format(Now.AddHours(-iNumber_of_hours), "yyyy-MM-dd HH:mm:ss"), Format(Now, "yyyy-MM-dd HH:mm:ss"))
                Else
                    ' if not, get data between start time and end time
                    dsMilestone_data = objws.fensavo_get_machine_cycle_timestamps(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, strStart_time, IIf(CDate(strEnd_time) > CDate(Now.ToString("yyyy-MM-dd HH:mm:ss")), Now.ToString("yyyy-MM-dd HH:mm:ss"), strEnd_time))
                End If

                'now check validity of data
                If Not dsMilestone_data Is Nothing AndAlso dsMilestone_data.Tables.Count > 0 AndAlso dsMilestone_data.Tables(0).Rows.Count > 0 Then
                    modShared.logg("dsMilestone_data Is valid")
                Else
                    modShared.logg("dsMilestone_data Is not valid")
                End If
            Catch ex As Exception
                modShared.logg("Exception occured in ucGraphical_history_by_hour - bgwLoadAllData_DoWork, downloading milestone data, message: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' If a draw is still running when the download finishes, this completion draws nothing.
    ''' </summary>
    Private Sub bgwLoadAllData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadAllData.RunWorkerCompleted
        Try
            If Not displayData Then
                display_data()
            End If
        Catch ex As Exception
            modShared.logg("Exception occured in ucGraphical_history_by_hour - bgwLoadAllData_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Per-hour accumulator used inside calculateAndDisplayCycles. hour holds the two-digit label
    ''' text, date_hour the grouping key, and cycles and target_qty hold the running sums.
    ''' </summary>
    Private Class cycleCounter
        Public hour As String
        Public date_hour As String
        Public cycles As Double
        Public target_qty As Double
    End Class

    ''' <summary>
    ''' Reapplies the Y-axis grid settings from display_chart. It then fixes both the whole and
    ''' visual Y range to a span from zero to one hour, given as TimeSpan values.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            With CType(chChart.Diagram, XYDiagram).AxisY
                .DateTimeScaleOptions.GridOffset = 0
                .DateTimeScaleOptions.GridSpacing = 1
                .DateTimeScaleOptions.AutoGrid = True
                .DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Minute
                .DateTimeScaleOptions.GridSpacing = 15
                With .Tickmarks
                    .CrossAxis = True
                    .Visible = True
                    .MinorVisible = True
                    .Thickness = 2
                End With
                .GridLines.Color = Drawing.Color.White
                .GridLines.LineStyle.DashStyle = DashStyle.Solid
                .GridLines.Visible = True
                .GridLines.MinorColor = Drawing.Color.White
                .GridLines.MinorLineStyle.DashStyle = DashStyle.Dash
                .GridLines.MinorVisible = True

                .WholeRange.AutoSideMargins = False
                .WholeRange.SideMarginsValue = 1000
                .WholeRange.MinValue = New TimeSpan(0, 0, 0)
                .WholeRange.MaxValue = New TimeSpan(1, 0, 0)
                .VisualRange.MinValue = New TimeSpan(0, 0, 0)
                .VisualRange.MaxValue = New TimeSpan(1, 0, 0)

            End With
        Catch ex As Exception
            modShared.logg("Errors occurred in ucGraphical_history_by_hour - Button1_Click, message : " & ex.Message)
        End Try

    End Sub
End Class
