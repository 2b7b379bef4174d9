' Shows machine run and stop periods over a time window as a side-by-side Gantt chart, with one
' series for each table in the loaded DataSet. A BackgroundWorker fetches the data through a JSON
' web-service call in bgwData_loader_DoWork. RunWorkerCompleted then calls load_chart on the UI
' thread, which converts the times once and builds every bar. For each bar it adds a row to
' tblPoint_reference and stores that row's id in the point's Tag, which tooltips, mouse clicks and
' the stop-reason window use to look the bar up. Zoom reset, refresh, back, forward and
' new-interval requests arrive as shared events from ucGraphical_history_by_machine. They are
' attached on Load and detached on Disposed, and every reload goes through queue_chart_update so
' that only one fetch runs at a time.
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraCharts.Designer.Native

Public Class ucGraphical_history_by_machine_detail
    ''' <summary>
    ''' Groups a machine id, a time span and a stop number describing one chart bar.
    ''' </summary>
    Public Structure series_point_info
        Public machine_id As String
        Public start_time As DateTime
        Public end_time As DateTime
        Public stop_no As Integer
    End Structure


#Region "Class variables"

    ''' <summary>
    ''' Raised instead of opening the stop window when StrApp is "fensavo_etouch".
    ''' </summary>
    Public Event codeStop(ByVal machine_id As String, ByVal stop_no As Integer) 'Raise event to dalmerio

    ''' <summary>
    ''' Sent to the web service as machine_string; set by the constructor or by the machine_list
    ''' property.
    ''' </summary>
    Dim strMachine_list As String = ""
    Dim strMachine_description As String = ""

    ''' <summary>
    ''' Reset to 0 whenever start_time or end_time is assigned.
    ''' </summary>
    Dim iNumber_of_hours As Integer = 3
    Dim dsData_source As New DataSet
    Dim strStart_time As String
    Dim strEnd_time As String
    ''' <summary>
    ''' When False, the next reload tick turns tmrReload off.
    ''' </summary>
    Dim bolPeriodic_update_needed As Boolean = True
    ''' <summary>
    ''' Maps each data column name that may appear in a tooltip to the text key passed to
    ''' tlFensavo.Tl for its label; filled by populate_tooltip_dictionary.
    ''' </summary>
    Dim dictTool_tip As New Dictionary(Of String, Integer)
    Public WithEvents objTtc As ToolTipController
    ''' <summary>
    ''' The window that is actually queried and navigated; the start_time and end_time properties
    ''' use the separate string fields instead.
    ''' </summary>
    Dim dtStart_time As DateTime
    Dim dtEnd_time As DateTime
    ''' <summary>
    ''' Holds one row per chart point, keyed by an auto-increment id that is stored in
    ''' SeriesPoint.Tag; rebuilt on every load_chart.
    ''' </summary>
    Dim tblPoint_reference As New DataTable
    Public Event evtStopreason_selected(ByVal dr As DataRow)
    Public Event evtZoomLevel_is_default(ByVal bolZoom_level As Boolean)
    ''' <summary>
    ''' These events are Shared, so handlers attached through any instance receive them whichever
    ''' instance raises them.
    ''' </summary>
    Public Shared Event evtNew_interval_set(ByVal dtStart_date As DateTime, ByVal dtEnd_time As DateTime)
    Public Shared Event evtNew_header_set(ByVal strHeader As String)

    Dim bolSupertips As Boolean = False
    ''' <summary>
    ''' Supplies the image shown in the title of the supertip.
    ''' </summary>
    Dim resources As System.ComponentModel.ComponentResourceManager =
            New System.ComponentModel.ComponentResourceManager(GetType(ucGraphical_history_by_machine_detail))

    Public Property supertips As Boolean
        Get
            Return bolSupertips
        End Get

        Set(value As Boolean)
            bolSupertips = value
        End Set
    End Property


    ''' <summary>
    ''' Length of the current window in minutes, recomputed by each navigate call.
    ''' </summary>
    Private intInterval_minutes As Integer = 0
    ''' <summary>
    ''' True while a fetch is in progress; load_chart waits until it is cleared.
    ''' </summary>
    Dim bolDS_loading As Boolean = False
    ''' <summary>
    ''' Makes convertFromLocalToDBTime run only once per DataSet; cleared whenever data_source is
    ''' assigned.
    ''' </summary>
    Dim bolDS_converted As Boolean = False
    ''' <summary>
    ''' Set when a reload is requested while a fetch is running; RunWorkerCompleted then starts
    ''' another fetch.
    ''' </summary>
    Dim bolReload_pending As Boolean = False
#End Region

#Region "Class properties"
    Property start_time As DateTime
        Get
            ' Falls back to Now when no valid start string has been set. The formatted string is
            ' converted back to DateTime on return, which drops fractional seconds.
            Return Format(IIf(IsDate(strStart_time), CDate(strStart_time), Now), "yyyy-MM-dd HH:mm:ss")
        End Get
        Set(value As DateTime)
            strStart_time = Format(value, "yyyy-MM-dd HH:mm:ss")
            ' Assigning an explicit time turns off the hour-count window.
            iNumber_of_hours = 0
        End Set
    End Property

    Property end_time As DateTime
        Get
            Return Format(IIf(IsDate(strEnd_time), CDate(strEnd_time), Now), "yyyy-MM-dd HH:mm:ss")
        End Get
        Set(value As DateTime)
            strEnd_time = Format(value, "yyyy-MM-dd HH:mm:ss")
            iNumber_of_hours = 0
        End Set
    End Property

    Property data_source As DataSet
        Get
            Return dsData_source
        End Get
        Set(value As DataSet)
            dsData_source = value
            ' A newly assigned DataSet has not been converted yet, so load_chart will convert it
            ' once.
            bolDS_converted = False
        End Set
    End Property

    Public Property machine_list As String
        Get
            Return strMachine_list
        End Get
        Set(value As String)
            strMachine_list = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Adds each key only if it is missing, so the method can run on every fetch without raising
    ''' duplicate-key errors.
    ''' </summary>
    Private Sub populate_tooltip_dictionary()
        Try
            If Not dictTool_tip.ContainsKey("stop_time_formatted") Then dictTool_tip.Add("stop_time_formatted", 217)
            If Not dictTool_tip.ContainsKey("run_time_formatted") Then dictTool_tip.Add("run_time_formatted", 951)
            If Not dictTool_tip.ContainsKey("stop_reason") Then dictTool_tip.Add("stop_reason", 168)
            If Not dictTool_tip.ContainsKey("stop_description") Then dictTool_tip.Add("stop_description", 2890)
            If Not dictTool_tip.ContainsKey("start_time") Then dictTool_tip.Add("start_time", 51)
            If Not dictTool_tip.ContainsKey("end_time") Then dictTool_tip.Add("end_time", 53)
            If Not dictTool_tip.ContainsKey("calendar_time") Then dictTool_tip.Add("calendar_time", 1256)
            If Not dictTool_tip.ContainsKey("work_order_no") Then dictTool_tip.Add("work_order_no", 309)
            If Not dictTool_tip.ContainsKey("part_no") Then dictTool_tip.Add("part_no", 1594)
            If Not dictTool_tip.ContainsKey("employee") Then dictTool_tip.Add("employee", 578)
        Catch ex As Exception
            logg("Errors occurred in populate_tooltip_dictionary, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds all series from dsData_source. Each table becomes one Gantt series and each row
    ''' becomes one bar, with a colour and a tooltip text stored in the reference table.
    ''' </summary>
    Public Sub load_chart()
        Dim count_series As Integer = 0
        Dim color_position As Integer = 0
        Dim strTool_tip As String = ""
        Dim intKey As Integer = 0
        Dim bolStopped As Boolean

        Try
            'Wait until data_source is loaded 
            While bolDS_loading = True
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            End While
            chChart.Series.Clear()

            If Not bolDS_converted Then
                Call convertFromLocalToDBTime(dsData_source)
                bolDS_converted = True
            End If

            ' Sized to the number of tables; with no tables the upper bound is -1 and the array is
            ' empty.
            Dim arrseries(dsData_source.Tables.Count - 1) As Series
            Call create_reference_table()
            ' create_reference_table recreates the id column with seed 0, so ids restart at 0 on
            ' each load; clear_reference_table then drops the rows left from the previous load.
            Call clear_reference_table() 'Setup table used to fetch tooltip data

            count_series = 0
            For Each dt As DataTable In dsData_source.Tables
                count_series = count_series + 1
                Dim s1 As Series = New Series("series_" & dt.TableName, ViewType.SideBySideGantt)

                'Setup row content
                For Each row As DataRow In dt.Rows
                    ' The argument is machine_id, so bars for the same machine share one row on
                    ' the qualitative X axis; the two values give the bar's start and end.
                    Dim p As New SeriesPoint(row("machine_id"), New Object() {CDate(row("start_time")), CDate(row("end_time"))})

                    ' The tooltip is built by walking the columns in table order and keeping only
                    ' those found in dictTool_tip.
                    strTool_tip = ""
                    For Each dc As DataColumn In row.Table.Columns
                        If dictTool_tip.ContainsKey(dc.ColumnName) Then
                            intKey = 0
                            dictTool_tip.TryGetValue(dc.ColumnName, intKey)

                            ' calendar_time holds a flag: "1" selects one label key and any other
                            ' value selects the other.
                            If dc.ColumnName = "calendar_time" Then
                                strTool_tip += tlFensavo.Tl(intKey) + ":" +
                                    IIf(Trim(row(dc.ColumnName).ToString) = "1", tlFensavo.Tl(2996), tlFensavo.Tl(2997)) & vbCrLf
                            Else
                                'We have data with no stop-time such as R494 and R811 - in this case, we want to assume time 
                                'is counted as RUN-time
                                bolStopped = False

                                'If no stop time is available and the stop-reason is active, set run_time as default
                                If row("stop_time") = "0" Then bolStopped = True

                                ' Rows whose stop_time equals "0" leave the stop fields out of the
                                ' tooltip; all other rows leave the run fields out instead.
                                If bolStopped Then
                                    If dc.ColumnName <> "stop_time" AndAlso dc.ColumnName <> "stop_time_formatted" AndAlso dc.ColumnName <> "stop_reason" AndAlso dc.ColumnName <> "stop_description" Then
                                        strTool_tip += tlFensavo.Tl(intKey) & ":" & Trim(row(dc.ColumnName).ToString) & vbCrLf
                                    End If
                                ElseIf dc.ColumnName <> "run_time" AndAlso dc.ColumnName <> "run_time_formatted" Then
                                    strTool_tip += tlFensavo.Tl(intKey) & ":" & Trim(row(dc.ColumnName).ToString) & vbCrLf
                                End If

                            End If
                        End If
                    Next

                    ' Tag receives the reference-row id, or -1 if adding the row failed; the hover
                    ' and click handlers use it as the lookup key.
                    p.Tag = Me.add_point_row(row, strTool_tip)

                    'Check if we have a running status now. If so, color Green 
                    If row("run_time") > 0 Then
                        ' Any positive run_time draws the bar green, whatever the stop reason.
                        p.Color = Color.Green
                    Else

                        ' AUTOMATIC stop reasons take a palette colour and skip green, red and
                        ' yellow, which mark other states. color_position wraps at 30 and only
                        ' advances while skipping, so consecutive automatic stops share a colour.
                        If UCase(row("stop_reason_color")) = "AUTOMATIC" And row("run_time") = 0 Then
                            p.Color = arrColor(color_position)

                            'Be sure to get new color choice which is not already mapped to other STOP-reasons
                            While p.Color = Color.Green Or p.Color = Color.Red Or p.Color = Color.Yellow
                                color_position += 1
                                If color_position = 30 Then color_position = 0
                                p.Color = arrColor(color_position)
                            End While
                        Else
                            ' Every other stop reason maps its colour name through
                            ' choose_chart_color.
                            p.Color = choose_chart_color(row("stop_reason_color"))
                        End If
                    End If

                    s1.ArgumentScaleType = ScaleType.Qualitative
                    s1.ValueScaleType = ScaleType.DateTime
                    s1.Points.Add(p)
                Next


                ' count_series - 1 is the array index of the current table.
                arrseries(count_series - 1) = s1
            Next

            chChart.Series.Clear()
            chChart.Series.AddRange(arrseries)
            chChart.Legend.Visibility = DefaultBoolean.False
            chChart.Dock = DockStyle.Fill
            chChart.Legend.Visibility = DefaultBoolean.False

            For Each s As Series In arrseries
                If Not IsNothing(s) Then
                    Dim gsv As DevExpress.XtraCharts.SideBySideGanttSeriesView = s.View
                    gsv.AxisX.MinorCount = 4
                    ' Bar width grows with the number of series; for example, 3 tables give 0.8 *
                    ' 3 = 2.4.
                    gsv.BarWidth = 0.8 * arrseries.Length
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in load_chart, message : " & ex.Message)
        Finally
            ' Runs even when loading failed, so the control always repaints.
            Me.Refresh()
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Not bound by a Handles clause. When invoked, it fills in a default company id and key if
    ''' they are empty, creates a tooltip controller, sets up colours and starts a fetch.
    ''' </summary>
    Private Sub ucGraphical_history_by_hour_Load(sender As Object, e As EventArgs)
        If StrCompany_id = "" Then StrCompany_id = "1001"
        If StrCompany_key = "" Then StrCompany_key = "simc"

        objTtc = New ToolTipController()
        chChart.Dock = DockStyle.Fill
        Call chart_color()

        'Load graphics
        If Not bgwData_loader.IsBusy Then bgwData_loader.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Enables X-axis scrolling and Y-axis zooming by keyboard, mouse wheel and touch; any failure
    ''' is ignored.
    ''' </summary>
    Private Sub setup_chart_properties()
        Try
            Dim d As XYDiagram = CType(chChart.Diagram, XYDiagram)
            d.EnableAxisXScrolling = True
            d.EnableAxisYZooming = True

            'Zooming setup
            d.ZoomingOptions.UseKeyboard = True
            d.ZoomingOptions.UseKeyboardWithMouse = True
            d.ZoomingOptions.UseMouseWheel = True
            d.ZoomingOptions.UseTouchDevice = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each tick republishes the window running from dtStart_time to the current time through the
    ''' shared evtNew_interval_set.
    ''' </summary>
    Private Sub tmrReload_Tick(sender As Object, e As EventArgs) Handles tmrReload.Tick
        Try

            If Not bolPeriodic_update_needed Then
                tmrReload.Enabled = False
            End If

            RaiseEvent evtNew_interval_set(dtStart_time, Now) 'Update header time-interval 
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine, message : " & ex.Message)
        End Try

    End Sub

    Private Sub ucGraphical_history_by_machine_detail_Load(sender As Object, e As EventArgs) Handles Me.Load
        chChart.ToolTipEnabled = DefaultBoolean.False

        ' Kept hidden until the first load completes; RunWorkerCompleted makes it visible.
        Me.chChart.Visible = False

        ' Subscribes to the shared events of the parent view; the matching RemoveHandler calls in
        ' Disposed stop a disposed control from being reached through them.
        AddHandler ucGraphical_history_by_machine.evtReset_zoom, AddressOf reset_zoom
        AddHandler ucGraphical_history_by_machine.evtRefresh_data, AddressOf queue_chart_update
        AddHandler ucGraphical_history_by_machine.evtForward, AddressOf navigate_forward
        AddHandler ucGraphical_history_by_machine.evtBack, AddressOf navigate_back
        AddHandler ucGraphical_history_by_machine.evtNew_interval, AddressOf new_interval

        tmrReload.Enabled = True
        Me.Controls.Add(chChart)
        Call setup_chart_properties()

        'Load graphics
        If Not bgwData_loader.IsBusy Then bgwData_loader.RunWorkerAsync()
    End Sub

    Private Sub ucGraphical_history_by_machine_detail_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        RemoveHandler ucGraphical_history_by_machine.evtReset_zoom, AddressOf reset_zoom
        RemoveHandler ucGraphical_history_by_machine.evtRefresh_data, AddressOf queue_chart_update
        RemoveHandler ucGraphical_history_by_machine.evtForward, AddressOf navigate_forward
        RemoveHandler ucGraphical_history_by_machine.evtBack, AddressOf navigate_back
        RemoveHandler ucGraphical_history_by_machine.evtNew_interval, AddressOf new_interval
    End Sub

    ''' <summary>
    ''' While a fetch is running, it requests cancellation and flags a rerun for RunWorkerCompleted.
    ''' DoWork does not check CancellationPending, so the running fetch finishes and the rerun
    ''' follows it. Otherwise it marks loading and starts the worker.
    ''' </summary>
    Private Sub queue_chart_update()
        Try

            If bgwData_loader.IsBusy Then
                bolReload_pending = True
                bgwData_loader.CancelAsync()
            Else
                bolDS_loading = True
                bgwData_loader.RunWorkerAsync()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies each axis's whole range into its visual range, then reports that the zoom is back at
    ''' its default.
    ''' </summary>
    Private Sub reset_zoom()
        Try
            Dim d As XYDiagram = chChart.Diagram

            d.AxisX.VisualRange.MinValue = d.AxisX.WholeRange.MinValue
            d.AxisX.VisualRange.MaxValue = d.AxisX.WholeRange.MaxValue

            d.AxisY.VisualRange.MinValue = d.AxisY.WholeRange.MinValue
            d.AxisY.VisualRange.MaxValue = d.AxisY.WholeRange.MaxValue

            RaiseEvent evtZoomLevel_is_default(True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the interval picker modally, preset with the current window, and reads its chosen from
    ''' and to times after it closes. The chart reloads unless this control was disposed during the
    ''' dialog.
    ''' </summary>
    Private Sub new_interval()
        Dim objSelect_interval As New ucGraphical_history_by_machine_new_interval(dtStart_time, dtEnd_time)
        Try

            Dim frmGraphical_history_by_machine_new_interval As New frmEmpty_user_control_form With {.Size = objSelect_interval.MaximumSize}

            ' Fixes the form size to the picker control's MaximumSize.
            frmGraphical_history_by_machine_new_interval.MaximumSize = frmGraphical_history_by_machine_new_interval.Size
            frmGraphical_history_by_machine_new_interval.MinimumSize = frmGraphical_history_by_machine_new_interval.Size

            frmGraphical_history_by_machine_new_interval.Text = ""
            frmGraphical_history_by_machine_new_interval.ControlBox = False

            frmGraphical_history_by_machine_new_interval.Controls.Add(objSelect_interval)
            frmGraphical_history_by_machine_new_interval.ShowDialog()

            dtStart_time = objSelect_interval.pdtFrom_time
            dtEnd_time = objSelect_interval.pdtTo_time

            frmGraphical_history_by_machine_new_interval.Dispose()

            'Load graphics
            If Not IsDisposed Then queue_chart_update()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the window back by its own length: 08:00 to 11:00 spans 180 minutes and becomes 05:00
    ''' to 08:00. Only evtNew_interval_set is raised here; no reload starts.
    ''' </summary>
    Private Sub navigate_back()
        Try
            intInterval_minutes = Math.Abs(DateDiff(DateInterval.Minute, dtStart_time, dtEnd_time))

            dtStart_time = DateAdd(DateInterval.Minute, intInterval_minutes * -1, dtStart_time)
            dtEnd_time = DateAdd(DateInterval.Minute, intInterval_minutes * -1, dtEnd_time)

            RaiseEvent evtNew_interval_set(dtStart_time, dtEnd_time)
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail, navigate_forward, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the window forward by its own length: 08:00 to 11:00 becomes 11:00 to 14:00. As with
    ''' navigate_back, only the event is raised.
    ''' </summary>
    Private Sub navigate_forward()
        Try
            intInterval_minutes = Math.Abs(DateDiff(DateInterval.Minute, dtStart_time, dtEnd_time))

            dtStart_time = DateAdd(DateInterval.Minute, intInterval_minutes, dtStart_time)
            dtEnd_time = DateAdd(DateInterval.Minute, intInterval_minutes, dtEnd_time)

            RaiseEvent evtNew_interval_set(dtStart_time, dtEnd_time)
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail, navigate_forward, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the machine list and the initial window before the Load handler starts the first fetch.
    ''' </summary>
    Public Sub New(ByVal strMachines_shown As String, ByVal dtStartTime As DateTime, ByVal dtEndTime As DateTime)
        InitializeComponent()

        strMachine_list = strMachines_shown
        dtStart_time = dtStartTime
        dtEnd_time = dtEndTime

        objTtc = New ToolTipController()

    End Sub

    Private Sub create_reference_table()
        Try
            ' Rebuilt by load_chart on the UI thread, which reads it for tooltips and clicks; rows
            ' are cleared separately by clear_reference_table.
            tblPoint_reference.Columns.Clear()

            ' Seed 0 with step 1 gives ids 0, 1, 2 and so on in the order rows are added.
            Dim ai As New DataColumn("id", System.Type.GetType("System.Int32"))
            ai.AutoIncrement = True
            ai.AutoIncrementStep = 1
            ai.AutoIncrementSeed = 0
            tblPoint_reference.Columns.Add(ai)

            Dim stop_no As New DataColumn("stop", System.Type.GetType("System.Int32"))
            tblPoint_reference.Columns.Add(stop_no)

            Dim machine_id As New DataColumn("machine_id", System.Type.GetType("System.String"))
            tblPoint_reference.Columns.Add(machine_id)

            Dim info As New DataColumn("info", System.Type.GetType("System.String"))
            tblPoint_reference.Columns.Add(info)

            Dim status As New DataColumn("status", System.Type.GetType("System.String"))
            tblPoint_reference.Columns.Add(status)

            Dim start_time As New DataColumn("start_time", GetType(DateTime))
            tblPoint_reference.Columns.Add(start_time)

            Dim end_time As New DataColumn("end_time", GetType(DateTime))
            tblPoint_reference.Columns.Add(end_time)

            Dim machine_id_real As New DataColumn("machine_id_real", System.Type.GetType("System.String"))
            tblPoint_reference.Columns.Add(machine_id_real)

            Dim stop_time As New DataColumn("stop_time", System.Type.GetType("System.Int32"))
            tblPoint_reference.Columns.Add(stop_time)

        Catch ex As Exception
            logg("Errors occurred in create_reference_table, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the fields that the tooltip and click handlers need into tblPoint_reference and
    ''' returns the generated id. Status is "R" when run_time is greater than 0 and "S" otherwise.
    ''' Any error, such as a missing column, is logged and -1 is returned.
    ''' </summary>
    Public Function add_point_row(ByRef point_data_row As DataRow, ByVal strInfo As String) As Integer
        Try
            Dim dr As DataRow = tblPoint_reference.NewRow
            dr("stop") = get_safe_string(point_data_row("stop"))
            dr("machine_id") = get_safe_string(point_data_row("machine_id"))
            dr("info") = get_safe_string(strInfo)
            dr("status") = IIf(point_data_row("run_time") > 0, "R", "S")
            dr("start_time") = point_data_row("start_time")
            dr("end_time") = point_data_row("end_time")
            dr("machine_id_real") = point_data_row("machine_id_real")
            dr("stop_time") = point_data_row("stop_time")
            tblPoint_reference.Rows.Add(dr)

            Return dr("id")
        Catch ex As Exception
            logg("Errors occurred in add_point_row, message : " & ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Returns False if clearing threw and True otherwise.
    ''' </summary>
    Public Function clear_reference_table() As Boolean
        Try
            tblPoint_reference.Rows.Clear()
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_machine_detail, clear_reference_table, message : " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Looks up the row with a DataTable filter on id. When no row matches, indexing the empty
    ''' result throws, which is logged, and "" is returned.
    ''' </summary>
    Public Function get_point_tool_tip(iRef As Integer) As String
        Dim strToolTip As String = ""
        Dim dr As DataRow
        Try
            dr = tblPoint_reference.Select("id = " & iRef.ToString)(0)

            If Not dr Is Nothing Then
                strToolTip = dr("info")
            Else
                Return ""
            End If

            Return strToolTip
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine, get_point_tool_tip, message : " & ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Same lookup as get_point_tool_tip. An unmatched id throws inside the Try and ends in
    ''' Nothing.
    ''' </summary>
    Public Function get_info_row(iRef As Integer) As DataRow
        Try
            Dim dr As DataRow = tblPoint_reference.Select("id = " & iRef.ToString)(0)

            If Not dr Is Nothing Then
                Return dr
            Else
                Return Nothing
            End If

        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail, get_info_row, message : " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' For a press on a series bar, raises evtStopreason_selected with that bar's reference row.
    ''' </summary>
    Private Sub chChart_MouseDown(sender As Object, e As MouseEventArgs) Handles chChart.MouseDown
        Try
            Dim hitInfo As ChartHitInfo = chChart.CalcHitInfo(e.X, e.Y)
            If hitInfo.HitTest = ChartHitTest.Series Then
                Dim point As SeriesPoint = hitInfo.SeriesPoint
                Dim dr As DataRow = get_info_row(point.Tag)
                If Not dr Is Nothing Then
                    RaiseEvent evtStopreason_selected(dr)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the stored tooltip text for the hovered point, either as a plain hint or, when
    ''' supertips is True, as a SuperToolTip with a titled header. Moving off every point hides the
    ''' hint.
    ''' </summary>
    Private Sub chChart_ObjectHotTracked(sender As Object, e As HotTrackEventArgs) Handles chChart.ObjectHotTracked
        Dim sp As New SeriesPoint
        Try
            sp = TryCast(e.AdditionalObject, SeriesPoint)

            If sp IsNot Nothing Then
                ' Clears the chart's own hint so that only the controller's tooltip appears.
                sp.ToolTipHint = ""
                Dim strTool_tip As String = get_point_tool_tip(sp.Tag)

                If Not bolSupertips Then
                    objTtc.ShowHint(New ToolTipControlInfo(sp, strTool_tip))
                Else 'Enables superTip 

                    Dim sTip As New SuperToolTip()

                    Dim tiTool_tip As New ToolTipTitleItem()
                    Dim t As New ToolTipItem With {.Text = strTool_tip}
                    t.Font = New System.Drawing.Font(t.Font.FontFamily, 10, System.Drawing.FontStyle.Regular)
                    t.Appearance.TextOptions.WordWrap = WordWrap.Wrap
                    t.AllowHtmlText = DefaultBoolean.True

                    tiTool_tip.Text = tlFensavo.Tl(2487)
                    tiTool_tip.AllowHtmlText = DefaultBoolean.True
                    tiTool_tip.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
                    tiTool_tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 16, System.Drawing.FontStyle.Regular)
                    tiTool_tip.Appearance.BackColor = Color.WhiteSmoke
                    tiTool_tip.Appearance.TextOptions.WordWrap = WordWrap.Wrap

                    sTip.Items.Add(tiTool_tip)
                    sTip.Items.Add(t)

                    sTip.FixedTooltipWidth = False
                    sTip.MaxWidth = 1000

                    ' The supertip is placed at the mouse position rather than anchored to the
                    ' point.
                    Dim ci As New ToolTipControllerShowEventArgs
                    ci.SuperTip = sTip
                    ci.ToolTipType = ToolTipType.SuperTip

                    objTtc.ShowHint(ci, Control.MousePosition)

                    objTtc.ShowShadow = True
                End If
            Else
                If objTtc IsNot Nothing Then objTtc.HideHint()
            End If

        Catch ex As Exception

            logg("Errors occurred in chChart_ObjectHotTracked, message : " & ex.Message)
        End Try
    End Sub

    Private Sub objTtc_CalcSize(sender As Object, e As ToolTipControllerCalcSizeEventArgs) Handles objTtc.CalcSize

    End Sub

    ''' <summary>
    ''' Reports the default zoom only when both axes' visual ranges equal their whole ranges.
    ''' </summary>
    Private Sub chChart_Zoom(sender As Object, e As ChartZoomEventArgs) Handles chChart.Zoom
        Try
            Dim d As XYDiagram = chChart.Diagram
            If d.AxisX.VisualRange.MaxValue <> d.AxisX.WholeRange.MaxValue _
                Or d.AxisX.VisualRange.MinValue <> d.AxisX.WholeRange.MinValue _
                Or d.AxisY.VisualRange.MaxValue <> d.AxisY.WholeRange.MaxValue _
                Or d.AxisY.VisualRange.MinValue <> d.AxisY.WholeRange.MinValue Then
                RaiseEvent evtZoomLevel_is_default(False)
            Else
                RaiseEvent evtZoomLevel_is_default(True)
            End If

        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail, chChart_Zoom, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It shows the loading header, fetches the data and replaces
    ''' dsData_source through data_source, which clears the conversion flag. The web-service timeout
    ''' is raised for this call and restored in Finally.
    ''' </summary>
    Private Sub bgwData_loader_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwData_loader.DoWork
        Dim iTimeout As Integer = objws.Timeout

        Try

            RaiseEvent evtNew_header_set(tlFensavo.Tl(1817))
            bolDS_loading = True

            Call populate_tooltip_dictionary()

            objws.Timeout = 200000
            Dim jsData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_graphical_history_data_for_machines)
            Dim rv As New FensavoReturnData

            jsData.AddValue("debug", True)
            jsData.AddValue("machine_string", strMachine_list)
            jsData.AddValue("start_time", Format(dtStart_time, "yyyy-MM-dd HH:mm:ss"))
            ' The end time is capped at Now, so a window that ends in the future is only queried
            ' up to the present.
            jsData.AddValue("end_time", Format(IIf(dtEnd_time > Now, Now, dtEnd_time), "yyyy-MM-dd HH:mm:ss"))
            rv = jsData.Execute()
            ' Assigned before call_code is checked, so a failed call still replaces the current
            ' data.
            data_source = rv.GetReturnValue

            If rv.call_code <> 0 Then
                logg("ucGraphical_history_machine_detail bgwData_loader.DoWork : Failed to fetch graph-data, message : " & rv.call_message)
            End If

            logg("ucGraphical_history_machine_detail, ds_is_valid(dsData_source) = " & IIf(ds_is_valid(dsData_source), "TRUE", "FALSE"))

            If ds_is_valid(dsData_source) Then
                Call export_ds(dsData_source, 10)
            End If

        Catch ex As Exception
            logg("Errors occurred in bgwData_loader_DoWork, message : " & ex.Message)
        Finally
            objws.Timeout = iTimeout
        End Try
    End Sub

    ''' <summary>
    ''' Clears bolDS_loading before calling load_chart, whose wait loop would otherwise never end on
    ''' this thread. It then sets the header, draws the chart and shows it.
    ''' </summary>
    Private Sub bgwData_loader_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwData_loader.RunWorkerCompleted
        Dim strProgress As String = ""
        Try
            bolDS_loading = False

            strProgress = "1"
            RaiseEvent evtNew_header_set(tlFensavo.Tl(5235) & " - " & Format(dtStart_time, "yyyy-MM-dd HH:mm:ss") & " --> " & Format(dtEnd_time, "yyyy-MM-dd HH:mm:ss"))

            strProgress = "2"
            load_chart()
            strProgress = "3"
            chChart.Visible = True
            strProgress = "4"
        Catch ex As Exception
            logg("Exception occurred in bgwData_loader_RunWorkerCompleted, message : " & ex.Message & vbCrLf & "Progress : [" & strProgress & "]")
        End Try

        ' Sits outside the Try, so a pending reload starts even when drawing failed.
        If bolReload_pending Then
            bolReload_pending = False
            queue_chart_update()
        End If

    End Sub

#Region "Events"
    ''' <summary>
    ''' Opens the stop-reason handling for the clicked bar, then redraws the chart from the data
    ''' already held.
    ''' </summary>
    Private Sub chChart_Click(sender As Object, e As EventArgs) Handles chChart.Click
        Try
            openCodeStopReasonWindow(sender, e)
            load_chart()
        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail - chChart_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For a bar with a nonzero stop number, builds a DataSet describing that stop and hands it on
    ''' according to StrApp. A click that misses every bar shows a short message instead.
    ''' </summary>
    Private Sub openCodeStopReasonWindow(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            'Isolate current series point ( = balk in our case)
            Dim hitInfo As ChartHitInfo = chChart.CalcHitInfo(e.X, e.Y)
            Dim objPoint As SeriesPoint

            objPoint = hitInfo.SeriesPoint

            If objPoint IsNot Nothing Then
                Dim objInfoRow As DataRow = get_info_row(objPoint.Tag)
                Dim dtStart_time As DateTime = CDate(objInfoRow("start_time"))
                Dim dtEnd_time As DateTime = CDate(objInfoRow("end_time"))
                Dim iStop_no As Integer = objInfoRow("stop")
                Dim strMachine_id As String = objInfoRow("machine_id_real")
                Dim dsReportData As New DataSet

                'Setup series data table
                If objInfoRow("stop_time") > 0 Then
                    ' Clones the schema of the first data table and imports the reference row into
                    ' it. When stop_time is not positive, dsReportData stays empty.
                    dsReportData.Tables.Add(dsData_source.Tables(0).Clone())
                    dsReportData.Tables(0).ImportRow(objInfoRow)

                    Dim minTime As DateTime = CDate(dtStart_time)
                    Dim maxTime As DateTime = CDate(dtEnd_time)

                    'Add extra fields needed to find the employee_list datasets from REASON_REPORTED table
                    dsReportData.Tables(0).Columns.Add("mintime", GetType(DateTime))
                    dsReportData.Tables(0).Columns.Add("maxtime", GetType(DateTime))
                    dsReportData.Tables(0).Columns.Add("selected", GetType(Integer))
                    dsReportData.Tables(0).Columns.Add("start_stop_time", GetType(Integer))
                    ' mintime and maxtime are set to the bar's own start and end.
                    dsReportData.Tables(0).Rows(0)("mintime") = minTime
                    dsReportData.Tables(0).Rows(0)("maxtime") = maxTime
                    dsReportData.Tables(0).Rows(0)("selected") = 1 'We always flag only 1 row as selected 
                    dsReportData.Tables(0).Rows(0)("start_stop_time") = 0
                End If


                ' Stop number 0 opens nothing.
                If iStop_no <> 0 Then

                    ' Depending on StrApp, it either opens ucStopReason in a borderless modal form
                    ' at this control's location and reloads when the form closes, or raises
                    ' codeStop for the host to handle.
                    If StrApp = "dratenex" Then
                        Dim objStopReasonWindow As New frmEmpty_user_control_form
                        Dim objMainWindow As New ucStopReason
                        objMainWindow.initialization(ucStopReason.enmStopReasonApplication.Client, strMachine_id, usFensavo.Username, ucStopReason.enmStopReasonFunction.codeSpecificStop, iStop_no, dsReportData.Copy())
                        objStopReasonWindow.Text = ""
                        objStopReasonWindow.ControlBox = False
                        objStopReasonWindow.Size = New Point(1024, 800)
                        objStopReasonWindow.FormBorderStyle = FormBorderStyle.None
                        objStopReasonWindow.Location = Me.Location
                        objMainWindow.Dock = DockStyle.Fill
                        objStopReasonWindow.Controls.Add(objMainWindow)
                        objStopReasonWindow.ShowDialog()
                        queue_chart_update()
                    ElseIf StrApp = "fensavo_etouch" Then
                        RaiseEvent codeStop(strMachine_id, iStop_no)
                    End If
                End If
            Else
                ' Reached when the click was not on a series point.
                show_three_second_message(tlFensavo.Tl(6038), Me.ParentForm)
            End If

        Catch ex As Exception
            logg("Errors occurred in ucGraphical_history_by_machine_detail - openCodeStopReasonWindow, message : " & ex.Message)
        End Try
    End Sub

#End Region


End Class
