' Shows live process values as a multi-pane line chart, with one pane, line series, hidden y-axis
' and side-panel display per selected process, all kept in name order. Load reads settings and
' limits, then a background worker loads the selectable processes, and its completion starts
' tmrStartform, which starts the polling timer timAdd_series. Each tick runs bwData_loader off the
' UI thread to fetch values for visible items; its completion plots them on the UI thread through
' add_to_series and add_values, trimming points older than the time window. adjust_y_axis rebuilds
' each y-axis range and its limit bands, and save_settings persists settings to files or to the
' dashboard service.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraCharts

Public Class frmLivedata2
    ''' <summary>
    ''' Takes the company id and key from the arguments when both are non-empty, otherwise from the
    ''' first two command-line arguments, with an optional third as machine id; when neither source
    ''' has them, the form closes itself. A non-Nothing row switches the form into dashboard mode
    ''' and supplies the owner, record id, name, description, type and the layout string that
    ''' load_settings parses later.
    ''' </summary>
    Public Sub New(company As String, key As String, Optional machine As String = "", Optional mdi As Boolean = False, Optional edit_mode As Boolean = True, Optional row As DataRow = Nothing, Optional user As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bolMdi = mdi
        bolEdit_mode = edit_mode
        ' Any exception while reading the row is swallowed, so fields after the failing column
        ' keep their defaults; bolDashboard is set first and stays True either way.
        If Not row Is Nothing Then
            Try
                bolDashboard = True
                strOwner = IIf(IsDBNull(row("username")), "", row("username"))
                object_id = IIf(IsDBNull(row("record_no")), "", row("record_no"))
                strName = IIf(IsDBNull(row("name")), "", row("name"))
                strDescription = IIf(IsDBNull(row("description")), "", row("description"))
                strType = IIf(IsDBNull(row("object_type")), "", row("object_type"))
                strLayout = IIf(IsDBNull(row("layout_1")), "", row("layout_1"))
                ' object_owner returns this flag; it is True only when the passed user equals the
                ' row's username, and outside dashboard mode it keeps its field default of True.
                bolCreator = user = strOwner
                ' In dashboard mode the form is not a top-level window, so it can be placed inside
                ' another container.
                Me.TopLevel = False
            Catch ex As Exception

            End Try
        End If


        If company <> "" And key <> "" Then
            strCompany_id = company
            strCompany_key = key
            strMachine_id = machine
        ElseIf My.Application.CommandLineArgs.Count >= 2 Then
            ''Get company id and company key from startup
            strCompany_id = My.Application.CommandLineArgs(0).ToString
            strCompany_key = My.Application.CommandLineArgs(1).ToString
            If My.Application.CommandLineArgs.Count >= 3 Then
                strMachine_id = My.Application.CommandLineArgs(2).ToString
            Else
                strMachine_id = ""
            End If
        Else
            ''Incorrect startup parameters. Close the program.
            Me.Close()
        End If
        ' translate runs after the machine id is set, because the default title ends with that id.
        translate()
        Me.Text = strForm_title
    End Sub
    Dim objws As New Service1
    ''' <summary>
    ''' Nine colors cycled by get_color, so the tenth automatic series reuses the first color.
    ''' </summary>
    Dim palette As Drawing.Color() = {Drawing.Color.Blue, Drawing.Color.YellowGreen, Drawing.Color.Red, Drawing.Color.Green, Drawing.Color.Orange, Drawing.Color.DarkCyan, Drawing.Color.LimeGreen, Drawing.Color.Purple, Drawing.Color.Black}
    Dim bolColored As Boolean = False
    ''' <summary>
    ''' One side-panel display per series, keyed by series name; create_series fills it and
    ''' add_to_series feeds each new value to the matching entry.
    ''' </summary>
    Dim dictMin_max_current_controls As New Dictionary(Of String, ucMinMaxDisplay)
    Dim dictTool_tip As New Dictionary(Of String, DevExpress.Utils.ToolTipController)
    ''' <summary>
    ''' Maps a running index onto the palette with Mod: index 10 gives 10 Mod 9 = 1, YellowGreen. A
    ''' negative index gives a negative remainder in Visual Basic, e.g. -1 Mod 9 = -1, which fails
    ''' the range check and returns Gray.
    ''' </summary>
    Private Function get_color(index As Integer) As Drawing.Color
        Dim intIndex As Integer = -1
        ''Select the color in the palette from the index.
        intIndex = index Mod palette.Length
        If intIndex >= 0 And intIndex < palette.Length Then
            Return palette(intIndex)
        Else
            Return Drawing.Color.Gray
        End If
    End Function

    ''' <summary>
    ''' Builds the window title. A dashboard object shows its stored name; otherwise the title is
    ''' two translated texts (only outside MDI) followed by the machine id. The remaining UI strings
    ''' are fixed Swedish texts.
    ''' </summary>
    Private Sub translate()
        If strName = "" Then
            If Not bolMdi Then
                strForm_title = tlFensavo.Tl(3538) & " " & tlFensavo.Tl(1) & " "
            End If
            strForm_title &= strMachine_id
        Else
            strForm_title = strName
        End If

        strLoad_data = "Laddar data"
        strPlease_wait = "Var god vänta"
        strMinute = "minut"
        strMinutes = "minuter"
        strSave_as = "Spara som"

    End Sub

    ''' <summary>
    ''' Selectable processes returned by the web service. The default view is sorted by address, but
    ''' the loop below walks Rows, which stay in stored order.
    ''' </summary>
    Private dtProcess_data_table As DataTable
    ''' <summary>
    ''' Runs on the bgwLoad_settings worker thread. For each row with a non-empty address it
    ''' registers a clsLivedata_item keyed by process name, marked visible when its address is in
    ''' strSelected_processes, which load_settings fills earlier in Load. It also seeds both limit
    ''' dictionaries, keyed by address, with (0,0), which adjust_y_axis reads as no limit because X
    ''' equals Y.
    ''' </summary>
    Private Sub get_process_names()
        Try
            ''Load all processes that can be selected for livedata - graph.
            Dim dsTemp As DataSet
            dsTemp = objws.fensavo_get_process_values_address(strCompany_id, strCompany_key, strMachine_id)
            If Not dsTemp Is Nothing Then
                dtProcess_data_table = dsTemp.Tables(0)
                dtProcess_data_table.DefaultView.Sort = "process_address ASC"
                Dim strProcess As String
                Dim intDecimals As Integer
                Dim strProcess_name As String
                Dim intRecord_no As Integer
                For Each row As DataRow In dtProcess_data_table.Rows
                    strProcess = IIf(IsDBNull(row("process_address")), "", row("process_address"))
                    If Not IsDBNull(strProcess) AndAlso Not String.IsNullOrEmpty(strProcess) Then
                        strProcess_name = IIf(IsDBNull(row("process_name")), "", row("process_name"))
                        intRecord_no = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                        ' A missing or non-numeric no_of_decimals column falls back to two
                        ' decimals.
                        Try
                            intDecimals = row("no_of_decimals")
                        Catch ex As Exception
                            intDecimals = 2
                        End Try
                        Dim bolVisible As Boolean = False
                        If Not strSelected_processes Is Nothing Then
                            For Each x As String In strSelected_processes
                                If strProcess = x Then
                                    bolVisible = True
                                    Exit For
                                End If
                            Next
                        End If

                        ' When two rows share a process name only the first is kept; entries from
                        ' an earlier call are never replaced.
                        If Not dictLivedata_items.ContainsKey(strProcess_name) Then
                            dictLivedata_items.Add(strProcess_name, New clsLivedata_item(strProcess, strProcess_name, intRecord_no, intDecimals, bolVisible))
                        End If
                        If Not dictAccepted_manual_values.ContainsKey(strProcess) Then
                            dictAccepted_manual_values.Add(strProcess, New PointF(0, 0))
                        End If
                        If Not dictAccepted_values.ContainsKey(strProcess) Then
                            dictAccepted_values.Add(strProcess, New PointF(0, 0))
                        End If
                    End If

                Next
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - get_process_names, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Scratch table reused by the single-value add_values overload; its columns are rebuilt on
    ''' every call because the value column is named after the series.
    ''' </summary>
    Dim dtConvert_add_values As New DataTable
    Dim rwConvert_add_values_row As DataRow
    Dim srsTemp_add_value_series As Series
    Dim srsNew_series() As SeriesPoint
    ''' <summary>
    ''' Polling interval in milliseconds for timAdd_series, applied when tmrStartform fires.
    ''' </summary>
    Dim intChart_update_rate As Integer = 1000
    Dim dictId_dictionary As New Dictionary(Of String, String)
    ''' <summary>
    ''' Set once any series passes 50 points and triggers the first adjust_y_axis from add_values;
    ''' later refits come from the y-axis timer and the settings handlers.
    ''' </summary>
    Dim bolAdjusted As Boolean = False
    ''' <summary>
    ''' Chart window in seconds, derived from intTime_span_minutes by update_time_span.
    ''' </summary>
    Dim intTime_span_seconds As Integer
    Dim intTime_span_minutes As Integer
    ''' <summary>
    ''' Runs on the UI thread from bwData_loader_RunWorkerCompleted, which has already called
    ''' chartLivedata.BeginInit; the Finally here calls the matching EndInit even when nothing is
    ''' plotted. Each row whose value parses becomes one point stamped with the local clock time,
    ''' not the row's own timestamp; the row timestamp only decides whether the x window is moved.
    ''' </summary>
    Private Sub add_to_series()
        Try
            Dim datLast_value_date As Date = Date.MinValue
            Dim strSerie_name As String
            Dim strProcess_address As String
            If dsTemporary_subscription_data Is Nothing Then Exit Sub
            If dsTemporary_subscription_data.Tables.Count < 1 Then Exit Sub
            ' Holds the row's color column when present; without that column every row stays
            ' Automatic, which create_series replaces with a palette color.
            Dim color As String = "Automatic"
            For Each row2 As DataRow In dsTemporary_subscription_data.Tables(0).Rows
                strProcess_address = row2("process_address")
                strSerie_name = row2("process_name")
                Dim datStamp As Date = If(IsDBNull(row2("last_process_value_date")), Date.MinValue, Date.Parse(row2("last_process_value_date")))
                Dim str_value As String = ""
                If Not IsDBNull(row2("last_process_value")) Then
                    ' Values are normalised before parsing with the invariant culture: "12,5"
                    ' becomes "12.5" and parses as 12.5; booleans map to 1 and 0, so "True" plots
                    ' as 1.
                    str_value = row2("last_process_value").ToString.Replace(",", ".")
                    If str_value.ToLower = "true" Then
                        str_value = "1"
                    ElseIf str_value.ToLower = "false" Then
                        str_value = "0"
                    End If
                End If
                If row2.Table.Columns.Contains("color") Then
                    If Not IsDBNull(row2("color")) Then
                        color = row2("color")
                    Else
                        color = "Automatic"
                    End If
                End If

                Dim d As Double
                If Double.TryParse(str_value, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then
                    ' A known process name names the series by that name; an unknown one names it
                    ' by its address. The same key then selects the side-panel display.
                    If dictLivedata_items.ContainsKey(strSerie_name) Then
                        add_values(dictLivedata_items(strSerie_name).strProcess_name, Now, d, color)
                        ' Keeps the latest local timestamp among rows that parsed; it stays
                        ' MinValue when no such row carried a date.
                        If Date.Compare(datStamp.ToLocalTime, datLast_value_date) > 0 Then
                            datLast_value_date = datStamp.ToLocalTime
                        End If

                        If Not dictMin_max_current_controls(dictLivedata_items(strSerie_name).strProcess_name) Is Nothing Then
                            dictMin_max_current_controls(dictLivedata_items(strSerie_name).strProcess_name).add_value((d))
                        End If
                    Else
                        add_values(strProcess_address, Now, d, color)
                        If Date.Compare(datStamp.ToLocalTime, datLast_value_date) > 0 Then
                            datLast_value_date = datStamp.ToLocalTime
                        End If
                        If Not dictMin_max_current_controls(strProcess_address) Is Nothing Then
                            dictMin_max_current_controls(strProcess_address).add_value((d))
                        End If
                    End If
                Else
                    ' A value that does not parse as a number plots nothing. It marks the panel
                    ' of that series as in error.
                    Dim strPanel_key As String = If(dictLivedata_items.ContainsKey(strSerie_name), dictLivedata_items(strSerie_name).strProcess_name, strProcess_address)
                    If dictMin_max_current_controls.ContainsKey(strPanel_key) Then
                        If Not dictMin_max_current_controls(strPanel_key) Is Nothing Then
                            dictMin_max_current_controls(strPanel_key).notify_error()
                        End If
                    End If
                End If
            Next
            Dim diagram As XYDiagram = TryCast(Me.chartLivedata.Diagram, XYDiagram)
            If Not diagram Is Nothing Then
                ' In continuous scale mode the x range is pinned to the last intTime_span_seconds
                ' ending now, e.g. now minus 60 s to now for a one-minute span, but only when at
                ' least one row had a real timestamp.
                If diagram.AxisX.DateTimeScaleOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Millisecond OrElse diagram.AxisX.DateTimeScaleOptions.ScaleMode = DevExpress.XtraCharts.ScaleMode.Continuous Then
                    If Date.Compare(datLast_value_date, Date.MinValue) > 0 Then
                        diagram.AxisX.WholeRange.SetMinMaxValues(Date.Now.AddSeconds(-intTime_span_seconds), Now)
                    End If
                End If

            End If

        Catch ex As Exception
            logg("Exception in timAdd_series, message: " & ex.Message)
        Finally
            Me.chartLivedata.EndInit()
        End Try
    End Sub
    ''' <summary>
    ''' Called from Load after load_settings, so the stored background color and orientation are
    ''' applied here. The primary y-axis is hidden and fixed because each series gets its own
    ''' secondary y-axis in create_series and adjust_y_axis.
    ''' </summary>
    Private Sub initialize_Chart()
        Dim diagram As XYDiagram = CType(Me.chartLivedata.Diagram, XYDiagram)
        If Not diagram Is Nothing Then
            diagram.AxisX.DateTimeScaleOptions.ScaleMode = DevExpress.XtraCharts.ScaleMode.Continuous
            diagram.AxisX.DateTimeScaleOptions.GridAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Second

            diagram.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.False
            diagram.AxisY.WholeRange.Auto = False
            diagram.DefaultPane.BackColor = Color.FromName(strBackground_color)
            diagram.DefaultPane.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid
            ' Applies rotation and pane layout for the current orientation and sizes the panes.
            toggle_horizontal()
        End If

        chartLivedata.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        chartLivedata.CrosshairOptions.CrosshairLabelMode = CrosshairLabelMode.ShowForNearestSeries

        chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.False
        ' Crosshair covers only the nearest series, with argument and value lines and labels off,
        ' so hovering highlights the point on that series alone.
        chartLivedata.SeriesSorting = SortingMode.Descending

        chartLivedata.RuntimeHitTesting = True
        Me.chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.True


        Me.chartLivedata.CrosshairOptions.ShowArgumentLabels = False
        Me.chartLivedata.CrosshairOptions.ShowValueLabels = False
        Me.chartLivedata.CrosshairOptions.HighlightPoints = True
        Me.chartLivedata.CrosshairOptions.ShowValueLine = False
        Me.chartLivedata.CrosshairOptions.ShowArgumentLine = False
        Me.ToolTipController.ShowBeak = True
    End Sub
    ''' <summary>
    ''' Trims old points from the start of the series, which assumes points are in time order since
    ''' removal starts at index 0. If only some points are older than the window, one fewer is
    ''' removed so the newest old point stays and the line still reaches the left edge: 10 points
    ''' with 4 old removes 3. If every point is old, all are removed.
    ''' </summary>
    Private Sub remove_last(strSerie_name As String)
        Try
            Dim srs As Series = chartLivedata.Series(strSerie_name)
            Dim datMin_time As DateTime = Date.Now - New TimeSpan(0, 0, 0, intTime_span_seconds)
            Dim intCounter As Integer = 0

            For Each pt As SeriesPoint In srs.Points
                If Date.Compare(pt.DateTimeArgument, datMin_time) < 0 Then
                    intCounter += 1
                End If
            Next

            If intCounter < srs.Points.Count Then
                intCounter -= 1
            End If

            If intCounter > 0 Then
                srs.Points.RemoveRange(0, intCounter)
            End If

        Catch ex As Exception
            logg("Exception in frmLivedata - remove_last, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the time-window trim to each series in the chart.
    ''' </summary>
    Private Sub remove_all_last()

        For Each srs As Series In chartLivedata.Series

            remove_last(srs.Name)

        Next
    End Sub
    ''' <summary>
    ''' Converts the minute setting into seconds and picks the x grid: five minutes or more aligns
    ''' to minutes, less to seconds. Example: 10 minutes gives 600 s with a minute grid; 0 minutes
    ''' gives the seconds grid and then a 30 s window through the fallback below.
    ''' </summary>
    Sub update_time_span()
        Try
            intTime_span_seconds = intTime_span_minutes * 60
            ''Set the grid alignment depending on the time span.
            Dim diagram As XYDiagram = DirectCast(chartLivedata.Diagram, XYDiagram)
            If Not diagram Is Nothing Then
                If intTime_span_minutes >= 5 Then
                    diagram.AxisX.DateTimeScaleOptions.GridAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Minute
                Else
                    diagram.AxisX.DateTimeScaleOptions.GridAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Second
                End If
            End If
            ''If time span is set to zero. Set it to 30 seconds.
            If intTime_span_seconds <= 0 Then
                intTime_span_seconds = 30
            End If
        Catch ex As Exception
            logg("Exception in frmData_live - update_time_span, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Plots the rows of tblValues, which must have a Date column and a column named after the
    ''' series. A series that does not exist yet is built with its pane by create_series and the
    ''' panes are resized; an existing one is first trimmed to the window and then extended. Only
    ''' the first series to pass 50 points triggers an immediate y-axis fit, since bolAdjusted is
    ''' shared by all series.
    ''' </summary>
    Public Sub add_values(strSerie_name As String, tblValues As DataTable, color As String)
        Try
            ''Retrieve the existing series.
            srsTemp_add_value_series = chartLivedata.Series(strSerie_name)
            ' Sized to the row count; an empty table gives a zero-length array and adds no points.
            ReDim srsNew_series(tblValues.Rows.Count - 1) ''Reset the new series.
            If srsTemp_add_value_series Is Nothing Then
                create_series(strSerie_name, tblValues, color)
                calculate_axis_pane()
            Else
                ''Remove all existing values that should no longer be visible.

                remove_last(strSerie_name)
                For intRow_counter As Integer = 0 To srsNew_series.Length - 1

                    srsNew_series(intRow_counter) = New SeriesPoint(tblValues.Rows(intRow_counter)("Date"), New Object() {tblValues.Rows(intRow_counter)(strSerie_name)})


                Next
                AddPoints(chartLivedata.Series(strSerie_name), srsNew_series)
                If bolAdjusted = False Then
                    If srsTemp_add_value_series.Points.Count > 50 Then
                        adjust_y_axis()
                        bolAdjusted = True
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in add_values, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the chart length among the panes and gives 50 px extra to the pane that shows the
    ''' x-axis: the last pane when horizontal, the first when rotated. Example: height 600 with 4
    ''' panes gives (600 - 2 - 50) / 4 = 137 px each, and the axis pane gets 187 px. Nothing is
    ''' changed while the form is minimized.
    ''' </summary>
    Private Sub calculate_axis_pane()
        Try
            If Me.WindowState <> FormWindowState.Minimized Then
                Dim diagram As XYDiagram = CType(chartLivedata.Diagram, XYDiagram)
                diagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

                Dim intCount As Integer = diagram.Panes.Count
                If intCount > 0 Then
                    Dim intAvailable_height As Integer
                    If bolHorizontal Then
                        intAvailable_height = chartLivedata.Height
                    Else
                        intAvailable_height = chartLivedata.Width
                    End If
                    Dim intDefault_pane_height As Integer = 50

                    Dim intPane_height As Integer = CInt((intAvailable_height - (intCount - 2) - intDefault_pane_height) / intCount)

                    ' Hides the x-axis in every pane first, so it ends up shown only in the one
                    ' pane chosen below.
                    For Each pane As XYDiagramPane In diagram.Panes
                        pane.SizeMode = PaneSizeMode.UseSizeInPixels
                        pane.SizeInPixels = intPane_height
                        If Not diagram.AxisX Is Nothing Then
                            diagram.AxisX.SetVisibilityInPane(False, pane)
                        End If
                    Next
                    If diagram.Panes.Count > 0 Then
                        If bolHorizontal Then
                            diagram.Panes(diagram.Panes.Count - 1).SizeInPixels = intPane_height + intDefault_pane_height
                            If Not diagram.AxisX.GetVisibilityInPane(diagram.Panes(diagram.Panes.Count - 1)) Then
                                diagram.AxisX.SetVisibilityInPane(True, diagram.Panes(diagram.Panes.Count - 1))
                            End If

                        Else
                            diagram.Panes(0).SizeInPixels = intPane_height + intDefault_pane_height
                            If Not diagram.AxisX.GetVisibilityInPane(diagram.Panes(0)) Then
                                diagram.AxisX.SetVisibilityInPane(True, diagram.Panes(0))
                            End If
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Error in frmLivedata - calculate_bottom_pane, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Wraps one value in the shared scratch table and forwards it to the table overload. Because
    ''' the table is shared, calls must come from the UI thread one at a time. Any failure here
    ''' logs, then closes and disposes the whole form.
    ''' </summary>
    Public Sub add_values(strSerie_name As String, datTime_stamp As DateTime, dblValue As Double, color As String)
        Try

            dtConvert_add_values.Clear()
            dtConvert_add_values.Columns.Clear()
            dtConvert_add_values.Columns.Add("Date", System.Type.GetType("System.DateTime"))
            dtConvert_add_values.Columns.Add(strSerie_name, System.Type.GetType("System.Double"))
            rwConvert_add_values_row = dtConvert_add_values.NewRow
            rwConvert_add_values_row("Date") = datTime_stamp
            rwConvert_add_values_row(strSerie_name) = dblValue
            dtConvert_add_values.Rows.Add(rwConvert_add_values_row)
            add_values(strSerie_name, dtConvert_add_values, color)
        Catch ex As Exception
            logg("Exception in frmLivedata - add_values, message: " & ex.Message)
            Me.Close()
            Me.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' Adds points only to line views; a series with any other view type gets no new points.
    ''' </summary>
    Private Sub AddPoints(ByVal series As Series, ByVal pointsToUpdate() As SeriesPoint)
        If TypeOf series.View Is LineSeriesView Then
            series.Points.AddRange(pointsToUpdate)
        End If
    End Sub
    ''' <summary>
    ''' Builds a new line series with its own side-panel display, hidden secondary y-axis and pane,
    ''' inserting both pane and series in name order so panes and the side panel line up. Does
    ''' nothing when a series of that name exists. Increments number_of_series per pane, which the
    ''' pane insertion and display_min_max_components rely on.
    ''' </summary>
    Private Sub create_series(strSerie_name As String, tblValues As DataTable, color As String)


        Try
            If chartLivedata.Series(strSerie_name) Is Nothing Then
                ''Create the new series.
                Dim sr As New Series(strSerie_name, DevExpress.XtraCharts.ViewType.Line)


                ''Create a new ucMin_max_display control.
                Dim ctrMin_max_control As New ucMinMaxDisplay(strSerie_name)
                ctrMin_max_control.in_livedata = True
                ctrMin_max_control.Dock = DockStyle.Fill
                ctrMin_max_control.show_current_value = bolShow_current_value
                ' Clicking the display raises Clicked with its name, which
                ' Min_max_component_clicked uses to find the series of that name.
                AddHandler ctrMin_max_control.Clicked, AddressOf Min_max_component_clicked
                ' Decimals come from the process item when the series is named by a known process
                ' name, otherwise two.
                If dictLivedata_items.ContainsKey(strSerie_name) Then
                    ctrMin_max_control.precision = dictLivedata_items(strSerie_name).intDecimals
                Else
                    ctrMin_max_control.precision = 2
                End If

                Dim color_temp As Drawing.Color
                ' Automatic is not a known color name, so FromName keeps it as the Name and the
                ' check takes the next palette color instead; calculate_color advances a form-wide
                ' counter each time.
                color_temp = Drawing.Color.FromName(color)
                If color_temp.Name = "Automatic" Then
                    color_temp = calculate_color()
                End If
                ctrMin_max_control.color_tag = color_temp

                sr.View.Color = color_temp
                dictMin_max_current_controls(strSerie_name) = ctrMin_max_control
                ctrMin_max_control.reset()

                ' Initial points are also fed to the display so its min, max and current value
                ' start from them.
                If Not tblValues Is Nothing Then
                    ''Add to the values to the new series.
                    For intRow As Integer = 0 To tblValues.Rows.Count - 1
                        sr.Points.Add(New SeriesPoint(tblValues.Rows(intRow)("Date"), New Object() {tblValues.Rows(intRow)(strSerie_name)}))
                        dictMin_max_current_controls(strSerie_name).add_value(CDbl(tblValues.Rows(intRow)(strSerie_name)))
                    Next

                End If

                sr.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
                sr.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
                sr.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.True
                ''Create a Secondary pane system.
                Dim diagram As XYDiagram = TryCast(Me.chartLivedata.Diagram, XYDiagram)
                If Not diagram Is Nothing Then

                    ''assign a series to a pane
                    Dim viewLf As LineSeriesView = CType(sr.View, LineSeriesView)
                    If Not viewLf Is Nothing Then
                        Dim secondaryAxisY1 As DevExpress.XtraCharts.SecondaryAxisY = New DevExpress.XtraCharts.SecondaryAxisY()
                        diagram.SecondaryAxesY.Add(secondaryAxisY1)
                        viewLf.AxisY = secondaryAxisY1
                        viewLf.AxisX = diagram.AxisX
                        secondaryAxisY1.WholeRange.Auto = False
                        secondaryAxisY1.Visibility = DevExpress.Utils.DefaultBoolean.False
                        viewLf.LineStyle.Thickness = 1
                        ''Add the series alphabetically.
                        Dim intIndex As Integer = -1

                        ' Finds the first pane whose name sorts after the new one: with panes A
                        ' and C, a new B gets index 1 and is inserted between them. Without such a
                        ' pane it is appended and addressed at index number_of_series, which
                        ' assumes that counter equals the pane count.
                        For Each pane As DevExpress.XtraCharts.XYDiagramPane In diagram.Panes

                            If pane.Name > strSerie_name Then
                                intIndex = diagram.Panes.IndexOf(pane)
                                Exit For
                            End If
                        Next
                        If intIndex = -1 Then
                            diagram.Panes.Add(New XYDiagramPane(strSerie_name))
                            intIndex = number_of_series
                        Else
                            diagram.Panes.Insert(intIndex, New XYDiagramPane(strSerie_name))
                        End If
                        viewLf.Pane = diagram.Panes(intIndex)
                        diagram.Panes(intIndex).BackColor = Drawing.Color.FromName(strBackground_color)
                        number_of_series += 1
                        diagram.PaneDistance = 1
                        ' Panes stack vertically in horizontal mode and side by side when the
                        ' chart is rotated, matching toggle_horizontal.
                        If bolHorizontal Then
                            diagram.PaneLayoutDirection = PaneLayoutDirection.Vertical
                        Else
                            diagram.PaneLayoutDirection = PaneLayoutDirection.Horizontal

                        End If
                        ' The default pane stays hidden; every series lives in its own named pane.
                        diagram.DefaultPane.Visible = False

                    End If

                End If
                ''Series visibility is set here to have the final say on this property.
                If Not True Then
                    sr.Visible = False
                Else
                    sr.Visible = True
                    Dim viewLf As LineSeriesView = CType(sr.View, LineSeriesView)
                    If Not viewLf Is Nothing Then
                        viewLf.LineStyle.Thickness = 1
                    End If
                End If
                ''Insert the new series alphabetically.
                If chartLivedata.Series.Count = 0 Then
                    chartLivedata.Series.Add(sr)
                Else
                    ' The series goes in before the first existing series whose name sorts after
                    ' it, or at the end, keeping the collection in the same order as the panes.
                    For intLoop As Integer = 0 To chartLivedata.Series.Count - 1
                        If chartLivedata.Series(intLoop).Name > sr.Name Then
                            chartLivedata.Series.Insert(intLoop, sr)
                            Exit For
                        ElseIf intLoop = chartLivedata.Series.Count - 1 Then
                            chartLivedata.Series.Add(sr)
                        End If

                    Next
                End If

                ' Rebuilds the side panel so the new display appears in its sorted row.
                display_min_max_components()
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - create_series, message: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Count of series panes added by create_series and removed by selected_graph_updated_2; used
    ''' as the append index for panes and as the side-panel row count.
    ''' </summary>
    Private number_of_series As Integer


    ''' <summary>
    ''' Counts how many rows of rowHeight fit into totalHeight: height 60 in 200 gives 3, since 3 ×
    ''' 60 = 180 fits and 240 does not. Returns -1 only when an exception was caught.
    ''' </summary>
    Private Function calculate_rows(rowHeight As Integer, totalHeight As Integer) As Integer
        Try
            Dim rows As Integer = 0
            While (rows + 1) * rowHeight <= totalHeight
                rows += 1
            End While
            Return rows
        Catch ex As Exception
            logg("Exception in frmLivedata - calculate_rows, message: " & ex.Message)
        End Try
        Return -1 ''Signals an error.
    End Function

    ''' <summary>
    ''' Ceiling of totalCells / rows, clamped to 1 through 5: 7 cells in 3 rows gives 2 plus 1 for
    ''' the remainder, so 3; 20 cells in 2 rows gives 10, clamped to 5. Zero rows returns 0.
    ''' </summary>
    Private Function calculate_columns(rows As Integer, totalCells As Integer) As Integer
        Try
            Dim columns As Integer = 0
            If rows = 0 Then
                columns = 0
            Else
                columns = totalCells \ rows
                If totalCells Mod rows <> 0 Then
                    columns += 1
                End If
                If columns < 1 Then
                    columns = 1
                End If
                If columns > 5 Then
                    columns = 5
                End If
            End If
            Return columns
        Catch ex As Exception
            logg("Exception in frmLivedata - calculate_columns, message: " & ex.Message)
        End Try
        Return -1 ''Signals an error.
    End Function
    ''' <summary>
    ''' Set by display_min_max_components when the displays overflow the panel height, and cleared
    ''' by update_legend after it has added the scroll-bar offset once.
    ''' </summary>
    Private scroll_visible As Boolean = False
    ''' <summary>
    ''' Rebuilds the side panel as one column with a 60 px row per series plus a filling last row,
    ''' then places the display of each visible series in chart series order, one per row. Runs
    ''' after a series is created, on form size change and after selection changes; it ends with
    ''' update_legend, whose column width replaces the one set here.
    ''' </summary>
    Private Sub display_min_max_components()

        Dim intMin_row_height As Integer = 60
        Dim intMin_column_width As Integer = 140
        Dim intScroll_bar_width As Integer = 6
        Dim intAvailable_height As Integer = Me.tblpGraph_min_max.Height - intScroll_bar_width
        ''Calculate how many rows and columns are needed in the grid.
        Dim intMax_components As Integer = number_of_series
        pnlCurrent_value_panel.Controls.Clear()
        pnlCurrent_value_panel.RowStyles.Clear()
        pnlCurrent_value_panel.ColumnStyles.Clear()
        Dim intRows As Integer = number_of_series
        Dim intColumns As Integer = 0
        Dim intCounter As Integer = 0
        pnlCurrent_value_panel.AutoScroll = True
        ' Example: 5 series need 300 px; with a container height of 306 the available 300 px is
        ' not exceeded, so no scroll offset is flagged.
        If intRows * intMin_row_height > intAvailable_height Then
            scroll_visible = True
        Else
            scroll_visible = False
        End If
        pnlCurrent_value_panel.ColumnCount = 1
        pnlCurrent_value_panel.RowCount = intRows + 1
        For intRowId As Integer = 0 To intRows - 1
            pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Absolute, intMin_row_height))
        Next
        pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        ' intColumns is 0 here, so no fixed columns are added and only the 100 % column remains.
        For intColId As Integer = 0 To intColumns - 1

            pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, intMin_column_width))
        Next
        pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        Dim intColumn As Integer = 0
        Dim intRow As Integer = 0
        ''Add all the live_data_components to the panel
        For Each srs As Series In chartLivedata.Series
            If srs.Visible AndAlso dictMin_max_current_controls.ContainsKey(srs.Name) Then
                pnlCurrent_value_panel.Controls.Add(dictMin_max_current_controls(srs.Name), intColumn, intRow)
                intRow += 1
            End If
        Next
        tblpGraph_min_max.ColumnStyles.Item(1).Width = intMin_column_width + intScroll_bar_width
        update_legend()
    End Sub
    ''' <summary>
    ''' Recolors visible series in collection order from the palette, starting again at the first
    ''' color and skipping hidden series, and passes each color to the matching display.
    ''' </summary>
    Private Sub recalculate_color()

        Try
            Dim intColor_counter As Integer = 0
            Dim strProcess_name As String = ""
            Dim color As Drawing.Color = Drawing.Color.Gray
            For intLoop As Integer = 0 To chartLivedata.Series.Count - 1
                If chartLivedata.Series(intLoop).Visible Then
                    strProcess_name = chartLivedata.Series(intLoop).Name
                    color = get_color(intColor_counter)
                    chartLivedata.Series(intLoop).View.Color = color
                    dictMin_max_current_controls(strProcess_name).color_tag = color
                    intColor_counter += 1
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmLivedata - recalculate_color, message: " & ex.Message)
        End Try

    End Sub
    Dim intColor_counter As Integer = 0
    ''' <summary>
    ''' Hands out the next palette color and advances the form-wide counter, so automatic colors
    ''' follow creation order.
    ''' </summary>
    Private Function calculate_color() As Drawing.Color
        Try
            Dim color As Drawing.Color = Drawing.Color.Gray
            color = get_color(intColor_counter)
            intColor_counter += 1
            Return color
        Catch ex As Exception
            logg("Exception in frmLivedata - recalculate_color, message: " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Fetches database limits per parameter for the current machine through the JSON service; an
    ''' empty machine id skips the call. Each parameter gets entries in both limit dictionaries, and
    ''' a pair is stored as X = upper, Y = lower only when both values are present and numeric;
    ''' otherwise (0,0), which adjust_y_axis reads as no limit.
    ''' </summary>
    Private Sub load_acceptable_values()
        Try ''Load maximum and minimum values.
            If Not strMachine_id = "" Then
                Dim objSend_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_process_value_adress_and_limits)
                Dim objReceive_data As New FensavoReturnData

                objSend_data.AddValue("machine_id", strMachine_id)
                objReceive_data = objSend_data.Execute()
                dsAccepted_limits = objReceive_data.GetReturnValue

                If Not dsAccepted_limits Is Nothing Then
                    For Each row2 As DataRow In dsAccepted_limits.Tables(0).Rows
                        ''Create a dictionary key for all process values.
                        If Not dictAccepted_values.ContainsKey(row2("parameter_name")) Then dictAccepted_values.Add(row2("parameter_name"), New PointF(0, 0))
                        If Not dictAccepted_manual_values.ContainsKey(row2("parameter_name")) Then dictAccepted_manual_values.Add(row2("parameter_name"), New PointF(0, 0))
                        If Not IsDBNull(row2("upper_limit")) And IsNumeric(row2("upper_limit")) And Not IsDBNull(row2("lower_limit")) And IsNumeric(row2("lower_limit")) Then
                            ''Only update the current values if the values in the database is valid.
                            dictAccepted_values(row2("parameter_name")) = New PointF(row2("upper_limit"), row2("lower_limit"))
                        Else
                            ''Otherwise set the current values to 0,0 - This is done to avoid any error dialogs.
                            dictAccepted_values(row2("parameter_name")) = New PointF(0, 0)
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - load_acceptable_values: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears all secondary y-axes and rebuilds one per visible series with points, fitting it to
    ''' the data and, when limits are shown, widening it to include them. Manual limits win over
    ''' database limits, each used only when X differs from Y; otherwise upper and lower both equal
    ''' the data maximum and no band is drawn. Example: data 10 to 20 with manual (25, 5) gives
    ''' range 5 to 25, labelled max: 25, min: 5.
    ''' </summary>
    Private Sub adjust_y_axis()
        Try
            Dim all_series As Series() = chartLivedata.Series.ToArray
            Dim show_y_axis As Integer = 0
            For intLoop As Integer = 0 To all_series.Length - 1
                If all_series(intLoop).Visible Then
                    show_y_axis += 1
                End If
            Next
            If show_y_axis > 0 Then

                Dim dblMax_value As Double
                Dim dblMin_value As Double
                Dim y_axis_value As Double
                Dim dblAll_max As Double = 0
                Dim upper_limit, lower_limit As Double
                Dim axis_y As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
                axis_y.SecondaryAxesY.Clear()
                For intSerie_loop = 0 To all_series.Length - 1
                    If all_series(intSerie_loop).Visible Then
                        dblMax_value = Double.MinValue
                        dblMin_value = Double.MaxValue
                        upper_limit = 0
                        lower_limit = 0
                        Dim ts As Series = all_series(intSerie_loop)
                        ts.CrosshairLabelPattern = "{s}: {V}"
                        If Not ts.Points.Count = 0 Then

                            For intLoop = 0 To ts.Points.Count - 1
                                ' Only the first value of each point is read; max and min start at
                                ' the opposite extremes so the first value sets both.
                                Dim dblValue As Double = ts.Points(intLoop).Values(0)
                                If dblValue > dblMax_value Then dblMax_value = dblValue
                                If dblValue < dblMin_value Then dblMin_value = dblValue
                            Next
                            Dim strSerie_name As String = all_series(intSerie_loop).Name
                            ' Both limit dictionaries are looked up by the series name.
                            If bolShow_accepted_limits Then
                                ''Add limits and data to y_axis max / min values. 
                                If dictAccepted_manual_values.ContainsKey(strSerie_name) And dictAccepted_values.ContainsKey(strSerie_name) Then
                                    If Not dictAccepted_manual_values(strSerie_name).X = dictAccepted_manual_values(strSerie_name).Y Then
                                        ''A manually set max and min value exist.
                                        upper_limit = dictAccepted_manual_values(strSerie_name).X
                                        lower_limit = dictAccepted_manual_values(strSerie_name).Y

                                    ElseIf Not dictAccepted_values(strSerie_name).X = dictAccepted_values(strSerie_name).Y Then
                                        ''A database defined max and min value exist.
                                        upper_limit = dictAccepted_values(strSerie_name).X
                                        lower_limit = dictAccepted_values(strSerie_name).Y
                                    Else

                                        ''No max and min values exist, use the max value from the data.
                                        upper_limit = dblMax_value
                                        lower_limit = dblMax_value
                                    End If
                                Else
                                    ''No record of current values exist, use the max value from the data.
                                    upper_limit = dblMax_value
                                    lower_limit = dblMax_value
                                End If
                                If dblMax_value < upper_limit Then
                                    dblMax_value = upper_limit
                                End If
                                If dblMin_value > lower_limit Then
                                    dblMin_value = lower_limit
                                End If

                            End If

                            ''Widen the y-axis range when the max and min values are equal.
                            If dblMax_value = dblMin_value Then
                                ' A flat series is widened by 10 % each way, so 50 gives 45 to 55,
                                ' and zero gets ±0.001. For a negative constant such as -50 the
                                ' shift gives max -55 and min -45, so the ranged branch below is
                                ' skipped and the axis ranges automatically.
                                If dblMax_value = 0 Then
                                    dblMax_value += 0.001
                                    dblMin_value -= 0.001
                                Else
                                    dblMax_value += (0.1 * dblMax_value)
                                    dblMin_value -= (0.1 * dblMin_value)
                                End If
                            End If
                            y_axis_value = dblMax_value - dblMin_value
                            y_axis_value = Math.Abs(y_axis_value)
                            If y_axis_value = 0 Then y_axis_value = 1
                            Dim intInterval As Double = y_axis_value * 0.25

                            If Not axis_y Is Nothing Then
                                Dim viewLf As LineSeriesView = CType(ts.View, LineSeriesView)
                                If Not viewLf Is Nothing AndAlso Not dblMin_value = Double.MinValue And Not dblMax_value = Double.MaxValue Then
                                    Dim secondaryAxisY1 As New SecondaryAxisY
                                    axis_y.SecondaryAxesY.Add(secondaryAxisY1)
                                    viewLf.AxisY = secondaryAxisY1
                                    secondaryAxisY1.WholeRange.Auto = False
                                    ' Three strips: an opaque white band under a half-transparent
                                    ' band in strStrip_color between the limits, so the tint
                                    ' always sits on white, and an invisible strip across the
                                    ' whole range that only carries the max/min axis label,
                                    ' rounded to the process's decimals.
                                    If bolShow_accepted_limits And Not upper_limit = lower_limit Then
                                        ''Display limit interval and values in the y-axis.
                                        ''Add a strip that symbolizes the span from upper_limit to lower_limit.
                                        secondaryAxisY1.Strips.Add(New Strip("White_strip", lower_limit, upper_limit))
                                        secondaryAxisY1.Strips(0).Visible = True
                                        secondaryAxisY1.Strips(0).Color = Drawing.Color.FromName("White")
                                        secondaryAxisY1.Strips.Add(New Strip("Colored_strip", lower_limit, upper_limit))
                                        secondaryAxisY1.Strips(1).Visible = True
                                        secondaryAxisY1.Strips(1).Color = Drawing.Color.FromArgb(128, Drawing.Color.FromName(strStrip_color))

                                        Dim intDecimals As Integer
                                        Try
                                            intDecimals = dictLivedata_items(strSerie_name).intDecimals
                                        Catch ex As Exception
                                            intDecimals = 2
                                        End Try
                                        secondaryAxisY1.Strips.Add(New Strip("label_strip", dblMin_value, dblMax_value))
                                        secondaryAxisY1.Strips(2).Visible = True
                                        secondaryAxisY1.Strips(2).Color = Drawing.Color.FromArgb(0, Drawing.Color.White)
                                        secondaryAxisY1.Strips(2).AxisLabelText = "max: " & Math.Round(upper_limit, intDecimals).ToString & vbCrLf & "min: " & Math.Round(lower_limit, intDecimals).ToString
                                        secondaryAxisY1.Strips(2).ShowAxisLabel = True
                                    End If
                                    Dim intUpper_limit As Double = dblMax_value
                                    Dim intLower_limit As Double = dblMin_value
                                    ' A real span pins both the whole and the visual range exactly
                                    ' to min and max with no side margins; otherwise the axis
                                    ' falls back to automatic ranging.
                                    If intUpper_limit > intLower_limit Then
                                        secondaryAxisY1.WholeRange.Auto = False
                                        secondaryAxisY1.VisualRange.AutoSideMargins = False
                                        secondaryAxisY1.VisualRange.Auto = False
                                        secondaryAxisY1.WholeRange.MaxValue = intUpper_limit
                                        secondaryAxisY1.WholeRange.MinValue = intLower_limit
                                        secondaryAxisY1.VisualRange.MaxValue = intUpper_limit
                                        secondaryAxisY1.VisualRange.MinValue = intLower_limit
                                        secondaryAxisY1.VisualRange.SideMarginsValue = 0
                                    Else
                                        secondaryAxisY1.WholeRange.Auto = True
                                        secondaryAxisY1.VisualRange.Auto = True
                                        secondaryAxisY1.VisualRange.AutoSideMargins = True
                                    End If
                                    ' Axis visibility follows the show-y-axis setting; the fitted
                                    ' ranges apply whether or not the axis is shown.
                                    secondaryAxisY1.Visibility = If(bolShow_y_axis, DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)
                                    dblAll_max += 1
                                End If
                            End If
                        End If
                    End If
                Next

            End If
        Catch ex As Exception
            logg("Exception in adjust_y_axis: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The final assignment leaves the interval at 5000 ms after every tick, so y-axes are refitted
    ''' about every five seconds from the points currently in the chart.
    ''' </summary>
    Private Sub timAdjust_y_axis_Tick(sender As Object, e As EventArgs) Handles timAdjust_y_axis.Tick
        If timAdjust_y_axis.Interval < intMax_y_axis_interval_seconds Then
            timAdjust_y_axis.Interval += 5000
        Else
            timAdjust_y_axis.Interval = intMax_y_axis_interval_seconds * 1000
        End If
        timAdjust_y_axis.Interval = 5000
        adjust_y_axis()
    End Sub

    ''' <summary>
    ''' load_settings must run first: update_time_span converts the loaded span, initialize_Chart
    ''' applies the loaded colors and orientation, and load_acceptable_values needs the machine id.
    ''' Process names load on a background worker, whose completion starts the chain that begins
    ''' polling.
    ''' </summary>
    Private Sub frmProcess_data_live_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            load_settings()
            load_acceptable_values()
            update_time_span()
            initialize_Chart()
            timAdjust_y_axis.Enabled = True
            timAdjust_y_axis.Interval = 5000

            If Not bgwLoad_settings.IsBusy Then bgwLoad_settings.RunWorkerAsync()
        Catch ex As Exception
            logg("Errors occured in frmProcess_data_live_Load, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Outside dashboard mode, reads each setting from its own file named company_machine_setting
    ''' under strFile_path; a missing or unreadable file keeps the current value, and unparsable
    ''' content falls back to a fixed default. In dashboard mode, parses the layout string from the
    ''' constructor's row instead, in the format save_settings writes.
    ''' </summary>
    Private Sub load_settings()


        If Not bolDashboard Then
            Try
                Dim strFile_content As String
                Dim intTemp As Integer
                ''Load the time span. If the file is missing set the time span to 1 minute.
                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span)
                    If Not strFile_content Is Nothing Then
                        ' Assigning through Time_span also runs update_time_span; content that is
                        ' not an integer gives one minute.
                        If Not Integer.TryParse(strFile_content, Time_span) Then
                            Time_span = 1
                        End If
                    End If
                Catch ex As Exception
                    Time_span = 1
                End Try

                ''Load which processes that was shown last time.
                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_selected_processes)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try

                ' The list holds process addresses joined by Path.PathSeparator, as save_settings
                ' writes them; get_process_names matches addresses against it.
                If Not strFile_content Is Nothing Then
                    ''Add the selected processes in an array.
                    strSelected_processes = Split(strFile_content, Path.PathSeparator)

                End If

                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_splitter_distance)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try

                If Not strFile_content Is Nothing Then
                    If Not Integer.TryParse(strFile_content, intSplitter_show_distance) Then
                        intSplitter_show_distance = 250
                    End If
                End If

                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_horizontal_vertical_chart)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try

                If Not strFile_content Is Nothing Then
                    If Not Boolean.TryParse(strFile_content, bolHorizontal) Then
                        bolHorizontal = True
                    End If
                End If

                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_hide_legend_chart)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try
                If Not strFile_content Is Nothing Then
                    If Not Boolean.TryParse(strFile_content, bolShow_legend) Then
                        bolShow_legend = True
                    End If
                End If

                ' Each line is key;-;upper;-;lower in invariant culture, as save_settings writes
                ' with round-trip format; lines without exactly three parts are skipped. The
                ' loaded dictionary replaces the current one only if the whole file parses; a
                ' parse error keeps the old dictionary and is not logged.
                If My.Computer.FileSystem.FileExists(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual) Then

                    Dim fs As New IO.FileStream(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual, IO.FileMode.Open)

                    Try
                        Dim reader As New IO.StreamReader(fs)
                        Dim dictLoaded As New Dictionary(Of String, PointF)
                        Dim strLine As String = reader.ReadLine()
                        While Not strLine Is Nothing
                            Dim strParts As String() = Split(strLine, separator_kvp2)
                            If strParts.Length = 3 Then
                                dictLoaded(strParts(0)) = New PointF(Single.Parse(strParts(1), CultureInfo.InvariantCulture), Single.Parse(strParts(2), CultureInfo.InvariantCulture))
                            End If
                            strLine = reader.ReadLine()
                        End While

                        dictAccepted_manual_values = dictLoaded
                    Catch ex As Exception
                    Finally
                        fs.Close()
                    End Try

                End If

                ' An unreadable background color file falls back to White; a readable one is also
                ' applied to the default pane at once.
                Try
                    strBackground_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_background_color)
                    CType(chartLivedata.Diagram, XYDiagram).DefaultPane.BackColor = Color.FromName(strBackground_color)
                Catch ex As Exception
                    strBackground_color = "White"
                End Try
                Try
                    strStrip_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_strip_color)

                Catch ex As Exception
                    strStrip_color = "LightBlue"
                End Try

                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_current_value)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try
                If Not strFile_content Is Nothing Then
                    If Not Boolean.TryParse(strFile_content, bolShow_current_value) Then
                        bolShow_current_value = False
                    End If
                End If

                Try
                    strFile_content = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_y_axis)
                Catch ex As Exception
                    strFile_content = Nothing
                End Try
                If Not strFile_content Is Nothing Then
                    If Not Boolean.TryParse(strFile_content, bolShow_y_axis) Then
                        bolShow_y_axis = False
                    End If
                End If
            Catch ex As Exception
                intTime_span_minutes = 1
                intSplitter_show_distance = 250
                logg("Exception in frmLivedata - load_settings, load from file: " & ex.Message)

            End Try
        Else
            Try
                ' Layout items split on separator_settings: 0 selected addresses, 1 minutes, 2
                ' splitter distance, 3 horizontal, 4 legend, 5 manual limits, 6 background, 7
                ' strip color, 8 show current value, 9 show y-axis. Values convert implicitly, so
                ' a bad item throws and the catch logs and stops, keeping what was already
                ' assigned.
                If Not strLayout Is Nothing And strLayout <> "" Then
                    Dim strLayout_items As String() = Split(strLayout, separator_settings)
                    Dim strMid As String
                    If strLayout_items.Length >= 8 Then
                        strSelected_processes = Split(strLayout_items(0), Path.PathSeparator)
                        ' Set directly, without update_time_span; Load and restore_settings call
                        ' that afterwards.
                        intTime_span_minutes = strLayout_items(1)
                        intSplitter_show_distance = strLayout_items(2)
                        bolHorizontal = strLayout_items(3)
                        bolShow_legend = strLayout_items(4)
                        ''Add the previously set accepted values.
                        Dim strLayout_items2 As String() = Split(strLayout_items(5), separator_kvp)

                        For i = 0 To strLayout_items2.Length - 1
                            Dim strItem As String = strLayout_items2(i)
                            If strItem <> "" Then
                                Dim strSubItems As String() = Split(strItem, separator_kvp2)

                                ' Each value is PointF.ToString output. Stripping braces,
                                ' letters and "=" leaves the two numbers: "{X=25, Y=5}"
                                ' becomes "25, 5", giving upper 25 and lower 5. Keys already
                                ' in the dictionary are overwritten.
                                strMid = Regex.Replace(strSubItems(1), "[\{\}a-zA-Z=]", "")
                                Dim strSubItems2() = Split(strMid, ", ")
                                dictAccepted_manual_values(strSubItems(0)) = New PointF(Convert.ToDouble(strSubItems2(0)), Convert.ToDouble(strSubItems2(1)))

                            End If

                        Next

                        strBackground_color = strLayout_items(6)
                        strStrip_color = strLayout_items(7)
                        bolShow_current_value = strLayout_items(8)
                        bolShow_y_axis = strLayout_items(9)
                    End If
                End If
            Catch ex As Exception
                logg("Exception in frmLivedata - load_settings, load from database: " & ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' A dashboard object in view mode is minimized instead of closed when the user closes it. A
    ''' non-dashboard form writes only its time span on close; the other settings are written by
    ''' save_settings.
    ''' </summary>
    Private Sub frmProcess_data_live_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If e.CloseReason = CloseReason.UserClosing And bolEdit_mode = False And bolDashboard Then
                e.Cancel = True
                CType(sender, frmLivedata2).WindowState = FormWindowState.Minimized
            ElseIf Not bolDashboard Then
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_Closing: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Starts at most one fetch per tick; the IsBusy check prevents overlapping runs, so a slow
    ''' service call simply skips ticks. The completion handler also re-enables this timer.
    ''' </summary>
    Private Sub timAdd_series_Tick(sender As Object, e As EventArgs) Handles timAdd_series.Tick
        timAdd_series.Enabled = False
        If Not bwData_loader.IsBusy Then
            bwData_loader.RunWorkerAsync()
        End If
        timAdd_series.Enabled = True
    End Sub
    ''' <summary>
    ''' Offers PDF or PNG and names the file after the current time with colons removed plus the
    ''' window title. The format is chosen from the chosen file name's ending, and PDF export
    ''' stretches the chart to the page.
    ''' </summary>
    Public Sub export_chart()
        Try
            Dim dialog As New SaveFileDialog()
            dialog.AddExtension = True
            dialog.DefaultExt = "pdf"
            dialog.Filter = "PDF(*.pdf) | *.pdf|PNG(*.png) | *.png"
            dialog.Title = strSave_as
            dialog.InitialDirectory = "C:"
            dialog.FileName = Replace(Now.ToString, ":", "") & " " & strForm_title

            If dialog.ShowDialog() = DialogResult.OK Then
                If dialog.FileName.EndsWith(".pdf") Then
                    chartLivedata.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
                    chartLivedata.ExportToPdf(dialog.FileName.ToString())
                ElseIf dialog.FileName.EndsWith(".png") Then
                    chartLivedata.ExportToImage(dialog.FileName.ToString(), System.Drawing.Imaging.ImageFormat.Png)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - export_chart, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmProcess_data_live_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        display_min_max_components()
    End Sub
    ''' <summary>
    ''' Resets the min and max tracking of each side-panel display.
    ''' </summary>
    Public Sub reset_min_max()
        Try
            For Each kvp As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
                kvp.Value.reset_min_max()
            Next
        Catch ex As Exception
            logg("Exception in frmLivedata - reset_min_max, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' One-shot timer enabled after process names load; it starts polling at intChart_update_rate.
    ''' </summary>
    Private Sub TmrStartform_Tick(sender As Object, e As EventArgs) Handles tmrStartform.Tick
        tmrStartform.Enabled = False
        timAdd_series.Interval = intChart_update_rate
        timAdd_series.Start()
    End Sub
    ''' <summary>
    ''' Result of the last fetch, written on the worker thread and read by add_to_series on the UI
    ''' thread after completion.
    ''' </summary>
    Private dsTemporary_subscription_data As DataSet
    ''' <summary>
    ''' Runs off the UI thread. Collects the record numbers of visible items and asks the web
    ''' service for their current values; with nothing visible, or on any error, the result is
    ''' Nothing and add_to_series plots nothing.
    ''' </summary>
    Private Sub bwData_loader_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwData_loader.DoWork
        Try
            Dim intArray_ids As New List(Of Integer)
            For Each kvp As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                If kvp.Value.bolVisible Then

                    intArray_ids.Add(kvp.Value.intRecord_no)
                End If
            Next
            If intArray_ids.Count <> 0 Then
                dsTemporary_subscription_data = objws.fensavo_get_opc_process_values_16_1_17(strCompany_id, strCompany_key, intArray_ids.ToArray)
            Else
                dsTemporary_subscription_data = Nothing
            End If
        Catch ex As Exception
            dsTemporary_subscription_data = Nothing
            logg("Exception in frmLivedata - bwData_loader_DoWork, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Plots the fetched data between BeginInit here and EndInit in add_to_series. If a close was
    ''' requested while the fetch ran, closes the form now instead of plotting.
    ''' </summary>
    Private Sub bwData_loader_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwData_loader.RunWorkerCompleted
        Try
            If Not bolExit_pending Then
                Dim dt_date As DateTime = Now
                Me.chartLivedata.BeginInit()
                add_to_series()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - bwData_loader_RunWorkerCompleted, message: " & ex.Message)

        Finally
            timAdd_series.Enabled = True
        End Try


    End Sub
    ''' <summary>
    ''' When the user closes a form that is not a view-mode dashboard object, stops all timers; if a
    ''' fetch is still running, the close is cancelled and bolExit_pending makes
    ''' bwData_loader_RunWorkerCompleted call Close again once it finishes.
    ''' </summary>
    Private Sub frmProcess_data_live_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            logg("Closing down application.")
            If e.CloseReason = CloseReason.UserClosing And Not (bolEdit_mode = False And bolDashboard) Then
                logg("frmLivedata - FormClosing disable all timers.")
                timAdd_series.Enabled = False
                timAdjust_y_axis.Interval = 5
                timAdjust_y_axis.Enabled = False
                timPrint_buffers.Enabled = False
                If bwData_loader.IsBusy Then
                    e.Cancel = True
                    bolExit_pending = True
                Else
                    logg("frmLivedata - FormClosing No Backgroundworkers are active. Closing.")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - FormClosing, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Toggles the line of a visible series between 1 and 3 px to highlight it; hidden or unknown
    ''' series are left alone.
    ''' </summary>
    Private Sub Min_max_component_clicked(process_address As String)
        Try
            Dim srs As Series = chartLivedata.Series(process_address)
            If Not srs Is Nothing Then
                Dim viewLf As LineSeriesView = CType(srs.View, LineSeriesView)
                If srs.Visible Then
                    If viewLf.LineStyle.Thickness = 3 Then

                        viewLf.LineStyle.Thickness = 1
                    Else
                        viewLf.LineStyle.Thickness = 3
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in Min_max_component_clicked, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rotates the diagram when not horizontal, sets pane stacking to match, resizes the panes and
    ''' turns the x labels 90 degrees in horizontal mode.
    ''' </summary>
    Private Sub toggle_horizontal()

        Try
            Dim axis_y As XYDiagram = CType(chartLivedata.Diagram, XYDiagram)
            If Not axis_y Is Nothing Then

                ''Mirror x,y-axes.
                axis_y.Rotated = Not bolHorizontal
                If bolHorizontal Then
                    axis_y.PaneLayoutDirection = PaneLayoutDirection.Vertical
                Else
                    axis_y.PaneLayoutDirection = PaneLayoutDirection.Horizontal
                End If

                calculate_axis_pane()
                axis_y.AxisX.Label.Angle = IIf(bolHorizontal, 90, 0)
            End If
        Catch ex As Exception
            logg("Exception in frmLivedata - toggle_horizontal, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the selectable processes off the UI thread; get_process_names logs its own exceptions.
    ''' </summary>
    Private Sub bgwLoad_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_settings.DoWork
        Try
            get_process_names()
        Catch ex As Exception
            logg("Exception in frmLivedata - bgwLoad_settings_DoWork, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Enables tmrStartform, so polling never begins before the process list has loaded.
    ''' </summary>
    Private Sub bgwLoad_settings_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_settings.RunWorkerCompleted
        Try
            tmrStartform.Enabled = True
        Catch ex As Exception
            logg("Exception in frmLivedata - bgwLoad_settings_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    Private Sub ChartControl_Click(sender As Object, e As EventArgs) Handles chartLivedata.Click

    End Sub
    ''' <summary>
    ''' Outside dashboard mode, saves the selected processes and layout to per-setting files; in
    ''' dashboard mode, sends one layout string to the dashboard service. Returns True only when
    ''' that path completes without an exception reaching its outer catch.
    ''' </summary>
    Public Function save_settings() As Boolean
        save_settings = False
        ''Save the selected processes and the current layout settings.
        If Not bolDashboard Then
            Try
                Dim strSelected_layouts As String = ""
                ''Loop through all visible processes and add them into the strSelected_layouts.
                For Each x As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                    If x.Value.bolVisible Then
                        strSelected_layouts &= x.Value.strProcess_address & Path.PathSeparator
                    End If
                Next

                ' Drops the trailing separator, e.g. "A;B;" becomes "A;B" on Windows, where
                ' PathSeparator is ';'.
                If strSelected_layouts.Length > 0 Then
                    strSelected_layouts = strSelected_layouts.Substring(0, strSelected_layouts.Length - 1)

                End If
                If Not My.Computer.FileSystem.DirectoryExists(strFile_path) Then

                    ''Create directory for state files
                    System.IO.Directory.CreateDirectory(strFile_path)
                End If
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_selected_processes, strSelected_layouts, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_splitter_distance, intSplitter_show_distance.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_horizontal_vertical_chart, bolHorizontal.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_hide_legend_chart, bolShow_legend.ToString, False)

                ' Written with the round-trip R format in invariant culture so load_settings reads
                ' back the same single values. A failure while writing lines is logged and the
                ' remaining files are still written.
                Dim fs As New IO.FileStream(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual, IO.FileMode.Create)
                Try
                    ''Serialize the dict_accepted_manual_values.
                    Dim writer As New IO.StreamWriter(fs)
                    For Each kvp As KeyValuePair(Of String, PointF) In dictAccepted_manual_values
                        writer.WriteLine(kvp.Key & separator_kvp2 & kvp.Value.X.ToString("R", CultureInfo.InvariantCulture) & separator_kvp2 & kvp.Value.Y.ToString("R", CultureInfo.InvariantCulture))
                    Next
                    writer.Flush()
                Catch ex As Exception
                    logg("Exception in frmLivedata - save_settings, could not serialize dictionary, message: " & ex.Message)
                End Try
                fs.Close()

                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_background_color, strBackground_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_strip_color, strStrip_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_current_value, bolShow_current_value.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_y_axis, bolShow_y_axis.ToString, False)

                ''Set the save result.
                save_settings = True
            Catch ex As Exception
                logg("Exception in frmLivedata - save_settings, save to file, message: " & ex.Message)
            End Try
        Else
            ' Builds the string load_settings parses in dashboard mode. Item 0 keeps its trailing
            ' separator; item 5 holds key;-;PointF text entries joined by :-:, e.g. {X=25, Y=5},
            ' which load_settings strips back to two numbers.
            Try
                Dim strLayout As String = ""

                ''Loop through all visible processes and add them into the layout.
                For Each x As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                    If x.Value.bolVisible Then
                        strLayout &= x.Value.strProcess_address & Path.PathSeparator
                    End If
                Next
                strLayout &= separator_settings
                strLayout &= intTime_span_minutes.ToString & separator_settings
                strLayout &= intSplitter_show_distance.ToString & separator_settings
                strLayout &= bolHorizontal.ToString & separator_settings
                strLayout &= bolShow_legend.ToString & separator_settings

                ''Save the accepted manual values.
                For Each x As KeyValuePair(Of String, PointF) In dictAccepted_manual_values
                    strLayout &= x.Key & separator_kvp2 & x.Value.ToString & separator_kvp
                Next

                strLayout &= separator_settings
                strLayout &= strBackground_color & separator_settings
                strLayout &= strStrip_color & separator_settings
                strLayout &= bolShow_current_value.ToString & separator_settings
                strLayout &= bolShow_y_axis.ToString
                ' Owner, record id, name, description and type taken from the dashboard row are
                ' sent back together with the new layout.
                objws.fensavo_update_dashboard_objects_20_0_24(strCompany_id, strCompany_key, strOwner, object_id, strName, strDescription, strType, -1, -1, strMachine_id, strLayout, "", -1, False, "", 0, "", False, "", "", -1, -1, "", "", False, "")

                ''Set the save result.
                save_settings = True
            Catch ex As Exception
                logg("Exception in frmLivedata - save_settings, save to database, message: " & ex.Message)
            End Try
        End If
    End Function
    ''' <summary>
    ''' Reloads the saved settings and reapplies orientation, time window, legend and y-axes in that
    ''' order.
    ''' </summary>
    Public Sub restore_settings()
        ''Oneliner - reset the containers to match the last saved layout.
        load_settings()
        toggle_horizontal()
        update_time_span()
        update_legend()
        adjust_y_axis()
    End Sub
    ''' <summary>
    ''' Splits the width between chart and side panel. Example: panel at x 600, chart at x 10, panel
    ''' width 150: with the legend shown the chart is 590 px wide and the panel column 155 px, or
    ''' 175 px when the scroll flag was set (then cleared); hidden, the chart grows to 740 px and
    ''' the column to 0.
    ''' </summary>
    Private Sub update_legend()
        Try
            Dim scroll_bar_offset As Integer = 0
            If scroll_visible Then
                scroll_visible = False
                scroll_bar_offset = 20
            End If
            Dim intNew_x As Integer = pnlCurrent_value_panel.Location.X - chartLivedata.Location.X
            Dim int_chart_x As Integer = pnlCurrent_value_panel.Width + 5 + scroll_bar_offset

            If Not bolShow_legend Then
                intNew_x += pnlCurrent_value_panel.Width
                int_chart_x = 0
            End If
            pnlCurrent_value_panel.Visible = bolShow_legend
            tblpGraph_min_max.ColumnStyles.Item(1).Width = int_chart_x
            chartLivedata.Width = intNew_x
        Catch ex As Exception
            logg("Exception in frmLivedata - ChartControl_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores the checked state, which bwData_loader_DoWork uses to choose what to fetch.
    ''' Unchecking removes the series and its pane at once; checking adds nothing here, since the
    ''' series is created when its first value arrives.
    ''' </summary>
    Private Sub selected_graph_updated_2(name As String, checked As Boolean) Handles frmSettings.selected_rows_changed_2
        Try
            If dictLivedata_items.ContainsKey(name) Then
                dictLivedata_items(name).bolVisible = checked
                If Not checked And Not chartLivedata.Series(name) Is Nothing Then
                    chartLivedata.Series.Remove(chartLivedata.Series(name))
                    CType(chartLivedata.Diagram, XYDiagram).Panes.Remove(CType(chartLivedata.Diagram, XYDiagram).Panes(name))
                    number_of_series -= 1
                    calculate_axis_pane()
                End If
            End If
            adjust_y_axis()
            display_min_max_components()
        Catch ex As Exception
            logg("Exception in frmLivedata - selected_graph_updated_2, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Automatic leaves the current color; any other name is stored for saving and applied to the
    ''' default pane and to each series pane.
    ''' </summary>
    Private Sub selected_background_color_changed(color As String) Handles frmSettings.background_color_changed

        If Not color = "Automatic" Then
            strBackground_color = color
            If Not CType(chartLivedata.Diagram, XYDiagram) Is Nothing Then
                CType(chartLivedata.Diagram, XYDiagram).DefaultPane.BackColor = Drawing.Color.FromName(strBackground_color)
                For Each x As DevExpress.XtraCharts.XYDiagramPane In CType(chartLivedata.Diagram, XYDiagram).Panes
                    x.BackColor = Drawing.Color.FromName(strBackground_color)
                Next
            End If

        End If

    End Sub
    ''' <summary>
    ''' Bands are built in adjust_y_axis, so it reruns to apply the new color.
    ''' </summary>
    Private Sub selected_strip_color_changed(color As String) Handles frmSettings.strip_color_changed

        If Not color = "Automatic" Then
            strStrip_color = color
            adjust_y_axis()
        End If

    End Sub

    ''' <summary>
    ''' Closes an open settings window with this form, then notifies listeners through form_closing.
    ''' </summary>
    Private Sub Process_data_live_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            If Not frmSettings Is Nothing Then
                If frmSettings.IsHandleCreated Then
                    frmSettings.Close()
                End If

            End If
            RaiseEvent form_closing()
        Catch ex As Exception
            logg("Exception in frmLivedata - Process_data_live_Closing, message: " & ex.Message)
        End Try
    End Sub
    Public Event form_closing()
    ''' <summary>
    ''' Only names already in the dictionary are updated; the value reaches the chart on the next
    ''' adjust_y_axis and is persisted by save_settings.
    ''' </summary>
    Private Sub manual_min_max_changed(name As String, value As PointF) Handles frmSettings.manual_min_max_changed
        If dictAccepted_manual_values.ContainsKey(name) Then
            dictAccepted_manual_values(name) = value
        End If
    End Sub
    ''' <summary>
    ''' Shows a translated warning when saving fails.
    ''' </summary>
    Private Sub frmSettings_save_settings() Handles frmSettings.save_settings
        bolSetting_exist = False
        If Not save_settings() Then

            MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(3534))
        End If
    End Sub
    Private Sub frmSettings_save_restore_settings() Handles frmSettings.restore_settings
        bolSetting_exist = False
        restore_settings()

    End Sub
    Private Sub set_min_max_display_value(current As Boolean) Handles frmSettings.set_min_max_current
        bolShow_current_value = current
        update_min_max_show_current_value()
    End Sub
    ''' <summary>
    ''' Pushes the show-current-value flag to each side-panel display.
    ''' </summary>
    Private Sub update_min_max_show_current_value()
        For Each x As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
            x.Value.show_current_value = bolShow_current_value
        Next
    End Sub
    Private Sub update_horizontal_settings(value As Boolean) Handles frmSettings.set_horizontal
        bolHorizontal = value
        toggle_horizontal()
    End Sub

    ''' <summary>
    ''' Recomputes pane sizes whenever the form is resized.
    ''' </summary>
    Private Sub chartLivedata_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        calculate_axis_pane()
    End Sub
    Private Sub set_show_y_axis(value As Boolean) Handles frmSettings.set_show_y_axis
        bolShow_y_axis = value
        adjust_y_axis()
    End Sub
    ''' <summary>
    ''' Double-click toggles between normal and maximized; a minimized form is left as it is.
    ''' </summary>
    Private Sub chartLivedata_DoubleClick(sender As Object, e As System.EventArgs) Handles chartLivedata.DoubleClick
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        ElseIf Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub frmLivedata_ClientSizeChanged(sender As Object, e As EventArgs) Handles Me.ClientSizeChanged

    End Sub

    Private Sub frmLivedata_MouseCaptureChanged(sender As Object, e As EventArgs) Handles Me.MouseCaptureChanged

    End Sub

    Private Sub frmLivedata_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin

    End Sub

    Private Sub frmLivedata_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout

    End Sub


    ''' <summary>
    ''' In dashboard mode, while the dashboard settings window exists, reports this form's new
    ''' bounds to it on each move or resize.
    ''' </summary>
    Private Sub frmDashboard_object_viewer_Resize(sender As Object, e As EventArgs) Handles Me.Resize, Me.Move
        Try
            If bolDashboard_settings_exist And bolDashboard Then
                frmDashboard_settings.load_location_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
            End If
        Catch ex As Exception
            logg("Exception in frmLive_data - frmDashboard_object_viewer_Resize, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the position and size chosen in the dashboard settings window.
    ''' </summary>
    Private Sub update_position(xpos As Integer, ypos As Integer, width As Integer, height As Integer) Handles frmDashboard_settings.update_position_and_size
        Me.Location = New Point(xpos, ypos)
        Me.Width = width
        Me.Height = height
    End Sub

    ''' <summary>
    ''' Keeps the dashboard settings window directly below the settings window, at the same width.
    ''' </summary>
    Private Sub settings_position_updated(posx As Integer, posy As Integer, width As Integer, height As Integer) Handles frmSettings.location_and_size_updated

        If bolDashboard_settings_exist Then
            frmDashboard_settings.Width = width
            frmDashboard_settings.Location = New Point(posx, posy + height)
        End If

    End Sub

    Private Sub dashboard_setting_closing() Handles frmDashboard_settings.FormClosed
        bolDashboard_settings_exist = False
    End Sub
    ''' <summary>
    ''' Shows the form only when its intLayer equals the requested layer.
    ''' </summary>
    Public Sub show_layer(layer As Integer)
        If intLayer = layer Then
            Me.Visible = True
        Else
            Me.Visible = False
        End If
    End Sub

    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the orientation applies it at once through toggle_horizontal.
    ''' </summary>
    Public Property Horizontal As Boolean
        Get
            Return bolHorizontal
        End Get
        Set(value As Boolean)
            bolHorizontal = value
            toggle_horizontal()
        End Set
    End Property

    ''' <summary>
    ''' Value in minutes; the setter recomputes the seconds window and the x grid.
    ''' </summary>
    Public Property Time_span As Integer
        Get
            Return intTime_span_minutes
        End Get
        Set(value As Integer)
            intTime_span_minutes = value
            update_time_span()
        End Set
    End Property

    Public Property Show_legend As Boolean
        Get
            Return bolShow_legend
        End Get
        Set(value As Boolean)
            bolShow_legend = value
            update_legend()
        End Set
    End Property

    Public ReadOnly Property object_owner As Boolean
        Get
            Return bolCreator
        End Get
    End Property

#Region "Variables"
    Friend WithEvents frmSettings As frmProcess_data_live_settings
    Friend WithEvents frmDashboard_settings As frmDashboard_object_settings
    ''' <summary>
    ''' Built from the current working directory, so the settings files follow the process's start
    ''' directory.
    ''' </summary>
    Dim strFile_path As String = System.IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & "live_data"
    ''' <summary>
    ''' Process items keyed by process name; each item's bolVisible flag decides what is fetched and
    ''' what is saved as selected.
    ''' </summary>
    Dim dictLivedata_items As New Dictionary(Of String, clsLivedata_item)

    Dim strFile_name_time_span As String = "time_span_settings.cnf"
    Dim strFile_name_selected_processes As String = "selected_processes.cnf"
    Dim strFile_name_splitter_distance As String = "splitter_distance.cnf"
    Dim strFile_name_horizontal_vertical_chart As String = "horizontal_vertical.cnf"
    Dim strFile_name_show_hide_legend_chart As String = "show_hide_legend.cnf"
    Dim strFile_name_dict_accepted_manual As String = "dict_accepted_manual.cnf"
    Dim strFile_name_strip_color As String = "strip_color.cnf"
    Dim strFile_name_background_color As String = "background_color.cnf"
    Dim strFile_name_show_current_value As String = "show_current_value.cnf"
    Dim strFile_name_show_y_axis As String = "show_y_axis.cnf"

    Dim strSelected_processes() As String
    ''' <summary>
    ''' True stacks panes vertically on an unrotated diagram; False rotates the diagram and lays
    ''' panes side by side.
    ''' </summary>
    Dim bolHorizontal As Boolean = True
    Dim strForm_title As String = ""
    Dim strLoad_data As String = ""
    Dim strPlease_wait As String = ""
    Dim strMinute As String = ""
    Dim strMinutes As String = ""
    Dim strSave_as As String = ""
    Dim strCompany_id As String = ""
    Dim strCompany_key As String = ""
    Dim strMachine_id As String = ""
    Dim bolExit_pending As Boolean = False
    Dim bolShow_legend As Boolean = False
    Dim intSplitter_hide_distance As Integer = 25
    Dim intSplitter_show_distance As Integer
    Dim bolMdi As Boolean
    Dim bolDashboard As Boolean
    Dim strOwner As String = ""
    Dim intObject_no As Integer = -1
    Public object_id As Integer
    Dim strName As String = ""
    Dim strDescription As String
    Dim strType As String
    Dim strLayout As String
    ''' <summary>
    ''' Three distinct separators for the nested layout format: settings items, entries of the
    ''' manual-limits list, and the parts inside each entry, the last also used per line in the
    ''' limits file.
    ''' </summary>
    Dim separator_settings As String = ":;:"
    Dim separator_kvp As String = ":-:"
    Dim separator_kvp2 As String = ";-;"
    Dim bolShow_accepted_limits As Boolean = True
    Dim bolShow_current_value As Boolean = False
    Dim bolShow_y_axis As Boolean = False
    Dim intMax_y_axis_interval_seconds As Integer = 30
    Public dsAccepted_limits As DataSet
    ''' <summary>
    ''' Limits as PointF with X = upper and Y = lower; equal X and Y means no limit. Database limits
    ''' live here, manual ones in dictAccepted_manual_values, which take precedence in
    ''' adjust_y_axis.
    ''' </summary>
    Dim dictAccepted_values As New Dictionary(Of String, PointF)
    Public dictAccepted_manual_values As New Dictionary(Of String, PointF)
    Dim strBackground_color As String = "White"
    Dim strStrip_color As String = "LightBlue"
    Public bolSetting_exist As Boolean = False
    Dim bolDashboard_settings_exist As Boolean = False
    Dim bolEdit_mode As Boolean
    Dim bolCreator As Boolean = True
    Public intLayer As Integer = 0
#End Region
End Class
