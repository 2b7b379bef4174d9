' Shows live values of a machine's processes as a line chart, with one pane and one Y axis per
' series, plus a side panel holding one ucMinMaxDisplay per series. On load, settings come either
' from per-company, per-machine files or from a dashboard layout string. Limits and chart setup
' follow, and then bgwLoad_settings builds dictLivedata_items on a worker thread. When it
' completes, tmrStartform starts timAdd_series; each tick runs bwData_loader, which fetches values
' for the visible items into dsTemporary_subscription_data. RunWorkerCompleted then passes them to
' add_to_series, which appends points, trims old ones and feeds the panel controls.
' timAdjust_y_axis rebuilds every Y axis on a fixed interval, and save_settings writes the same
' settings back to files or to the dashboard record.
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Printing
Imports System.Drawing.Printing
Imports System.Linq
Imports System.IO
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class frmLivedata
    ''' <summary>
    ''' Raised from the Closing handler after any open settings form has been closed.
    ''' </summary>
    Public Event form_closing()
    ''' <summary>
    ''' Raised by to_parent, which the touch-unit "group data" button calls after sending this form
    ''' to the back.
    ''' </summary>
    Public Event return_to_owner()
    ''' <summary>
    ''' Goes into every settings file name, the window title and each data request. It is set by the
    ''' constructor arguments or by the third command-line argument.
    ''' </summary>
    Property machine_id As String = ""

    'Dictionary och datatabeller.
    Dim dtProcess_data_table As DataTable
    ''' <summary>
    ''' Written by bwData_loader on its worker thread and read by add_to_series on the UI thread
    ''' only after RunWorkerCompleted, so the two never touch it at the same time. Nothing means
    ''' there is nothing to draw this round.
    ''' </summary>
    Dim dsTemporary_subscription_data As DataSet

    'Itererar genom dessa vid adding av nya serier.
    Dim palette As Color() = New Color() {Color.Blue, Color.YellowGreen, Color.Red, Color.Green, Color.Orange, Color.DarkCyan, Color.LimeGreen, Color.Purple, Color.Black}
    Dim bolColored As Boolean = False

    ''' <summary>
    ''' Keyed by series name, which is also the pane name. add_to_series, the panel layout and
    ''' recalculate_color all look controls up by that key.
    ''' </summary>
    Dim dictMin_max_current_controls As New Dictionary(Of String, ucMinMaxDisplay)
    Dim dictTool_tip As New Dictionary(Of String, ToolTipController)

    ''' <summary>
    ''' Scratch objects reused by the single-value add_values overload. The table's columns are
    ''' rebuilt on every call, so the overload must not be re-entered while a call is in progress.
    ''' </summary>
    Dim dtConvert_add_values As New DataTable
    Dim rwConvert_add_values_row As DataRow
    Dim srsTemp_add_value_series As Series
    Dim srsNew_series() As SeriesPoint

    ''' <summary>
    ''' Milliseconds between polls; TmrStartform_Tick copies it into timAdd_series.Interval.
    ''' </summary>
    Dim intChart_update_rate As Integer = 1000

    Dim dictId_dictionary As New Dictionary(Of String, String)
    ''' <summary>
    ''' Becomes True the first time any series passes 50 points, so add_values triggers one early
    ''' adjust_y_axis before the timer takes over.
    ''' </summary>
    Dim bolAdjusted As Boolean = False

    ''' <summary>
    ''' The minutes value is the stored setting; update_time_span derives the seconds from it, and
    ''' the seconds are what trimming and the X range use.
    ''' </summary>
    Dim intTime_span_seconds As Integer
    Dim intTime_span_minutes As Integer

    'Sökvägar och filnamn.
    Dim strFile_path As String = IO.Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "live_data"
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

    ''' <summary>
    ''' Process addresses the user last had visible, split on Path.PathSeparator. get_process_names
    ''' marks an item visible only if its address appears here.
    ''' </summary>
    Dim strSelected_processes() As String
    Dim bolHorizontal As Boolean = True
    Dim strForm_title As String = ""

    Dim strLoad_data As String = ""
    Dim strPlease_wait As String = ""
    Dim strMinute As String = ""
    Dim strMinutes As String = ""
    Dim strSave_as As String = ""

    'Globala variabler för koppling mot databas.
    Dim strCompany_id As String = ""
    Dim strCompany_key As String = ""

    ''' <summary>
    ''' Set when the form is closed while a fetch is running. RunWorkerCompleted then closes the
    ''' form instead of drawing.
    ''' </summary>
    Dim bolExit_pending As Boolean = False
    Dim bolShow_legend As Boolean = False
    Dim intSplitter_hide_distance As Integer = 25
    ''' <summary>
    ''' Loaded and saved with the other settings; it falls back to 250 when the stored text is not
    ''' an integer.
    ''' </summary>
    Dim intSplitter_show_distance As Integer

    Dim bolMdi As Boolean
    Dim bolDashboard As Boolean
    Dim strOwner As String = ""
    Dim intObject_no As Integer = -1
    Dim strName As String = ""
    Dim strDescription As String
    Dim strType As String
    Dim strLayout As String
    ''' <summary>
    ''' The dashboard layout string joins fields with ":;:". Inside the manual-limit field, pairs
    ''' are joined with ":-:", and a key is joined to its values with ";-;".
    ''' </summary>
    Dim separator_settings As String = ":;:"
    Dim separator_kvp As String = ":-:"
    Dim separator_kvp2 As String = ";-;"
    Dim bolShow_accepted_limits As Boolean = True
    Dim bolShow_current_value As Boolean = False
    Dim bolShow_y_axis As Boolean = False

    Public intStandard_width As Integer 'Används för att allt inte ska ändras när man byter namn på en grupp.
    Public intStandard_height As Integer
    Public intStandard_posx As Integer
    Public intStandard_posy As Integer

    ''' <summary>
    ''' Compared against the timer interval in timAdjust_y_axis_Tick.
    ''' </summary>
    Dim intMax_y_axis_interval_seconds As Integer = 30

    ''' <summary>
    ''' X holds the upper limit and Y the lower limit. A point with X equal to Y, such as the (0,0)
    ''' placeholder, counts as "no limit" in adjust_y_axis, and manual values take precedence over
    ''' fetched ones.
    ''' </summary>
    Public dsAccepted_limits As DataSet
    Dim dictAccepted_values As New Dictionary(Of String, PointF)
    Public dictAccepted_manual_values As New Dictionary(Of String, PointF)

    ''' <summary>
    ''' Keyed by process name, so a second row with the same name is ignored. Visibility, record
    ''' numbers and decimal counts for polling and display all come from here.
    ''' </summary>
    Dim dictLivedata_items As New Dictionary(Of String, clsLivedata_item)
    Public object_id As Integer
    Dim strBackground_color As String = "White"
    Dim strStrip_color As String = "LightBlue"
    Public bolSetting_exist As Boolean = False
    Dim bolDashboard_settings_exist As Boolean = False
    Dim bolEdit_mode As Boolean
    Dim bolCreator As Boolean = True
    Public bolVisibleInLayer1 As Boolean
    Public bolVisibleInLayer2 As Boolean
    Public bolVisibleInLayer3 As Boolean
    Public bolVisibleInLayer4 As Boolean
    Public bolVisibleInLayer5 As Boolean

    ''' <summary>
    ''' When set, two extra buttons take the first two rows of the value panel.
    ''' </summary>
    Dim bolETouch As Boolean = False 'Syns endast på enheter av ett visst fabrikat.

    Friend WithEvents frmSettings As frmProcess_data_live_settings
    Friend WithEvents frmDashboard_settings As frmDashboard_object_settings
    ''' <summary>
    ''' The number of panes created by create_series and not yet removed. create_series uses it as
    ''' the index of an appended pane, so it must stay equal to the pane count.
    ''' </summary>
    Dim number_of_series As Integer = 0
    ''' <summary>
    ''' Set by display_min_max_components when the rows overflow the container, and consumed once by
    ''' update_legend to widen the panel for a scrollbar.
    ''' </summary>
    Dim scroll_visible As Boolean = False

    ''' <summary>
    ''' Setting it re-applies rotation, pane layout and pane sizes at once.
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
    ''' Setting it recomputes the window in seconds and the grid alignment. load_settings passes
    ''' this property ByRef to Int32.TryParse, so the setter runs with the parsed value.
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

    ''' <summary>
    ''' True unless the form was built from a dashboard row whose owner differs from the given user.
    ''' </summary>
    Public ReadOnly Property object_owner As Boolean
        Get
            Return bolCreator
        End Get
    End Property
    ''' <summary>
    ''' Passing a dashboard row makes this an embedded, non-top-level dashboard object; any failure
    ''' while reading the row is swallowed and leaves the later fields at their defaults.
    ''' Credentials come from the arguments only when both are non-empty. Otherwise the first two
    ''' command-line arguments supply them, with an optional third giving the machine, and with
    ''' fewer than two arguments Close is called.
    ''' </summary>
    Public Sub New(company As String, key As String, Optional machine As String = "", Optional mdi As Boolean = False, Optional edit_mode As Boolean = True,
                   Optional row As DataRow = Nothing, Optional user As String = "", Optional etouch As Boolean = False)
        MyBase.New()
        Me.InitializeComponent()
        bolMdi = mdi
        bolEdit_mode = edit_mode

        If row IsNot Nothing Then
            Try
                bolDashboard = True
                strOwner = IIf(IsDBNull(row("username")), "", row("username"))
                object_id = IIf(IsDBNull(row("record_no")), "", row("record_no"))
                strName = IIf(IsDBNull(row("name")), "", row("name"))
                strDescription = IIf(IsDBNull(row("description")), "", row("description"))
                strType = IIf(IsDBNull(row("object_type")), "", row("object_type"))
                strLayout = IIf(IsDBNull(row("layout_1")), "", row("layout_1"))
                ' Only the row path changes ownership; without a row bolCreator stays True.
                bolCreator = (user = strOwner)
                Me.TopLevel = False
            Catch ex As Exception

            End Try
        End If

        If company <> "" And key <> "" Then
            strCompany_id = company
            strCompany_key = key
            machine_id = machine
        Else
            If My.Application.CommandLineArgs.Count >= 2 Then
                strCompany_id = My.Application.CommandLineArgs(0).ToString
                strCompany_key = My.Application.CommandLineArgs(1).ToString

                If My.Application.CommandLineArgs.Count >= 3 Then
                    machine_id = My.Application.CommandLineArgs(2).ToString
                Else
                    machine_id = ""
                End If
            Else
                Me.Close()
            End If
        End If
        ' Runs after machine_id is known, because the default title ends with it.
        translate()
        Me.Text = strForm_title
        bolETouch = etouch
    End Sub

    ''' <summary>
    ''' Wraps the index so any non-negative count maps to a colour; for example, index 10 gives 10
    ''' Mod 9 = 1, which is YellowGreen. A negative index gives a negative remainder and falls
    ''' through to Gray.
    ''' </summary>
    Private Function get_color(index As Integer) As Color
        Dim intIndex As Integer = -1
        intIndex = index Mod palette.Length 'Index av färg i palette. De färgerna som används in-order.
        If intIndex >= 0 And intIndex < palette.Length Then
            Return palette(intIndex)
        Else
            Return Color.Gray
        End If
    End Function
    ''' <summary>
    ''' A dashboard object's name replaces the title outright. Otherwise a non-MDI form gets a
    ''' translated prefix and an MDI child shows only the machine id.
    ''' </summary>
    Private Sub translate()
        If strName = "" Then
            If Not bolMdi Then
                strForm_title = modShared.tlFensavo.Tl(3538) & " " & modShared.tlFensavo.Tl(1) & " " 'Fensavo realtidsdata
            End If
            strForm_title += machine_id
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
    ''' Runs on the bgwLoad_settings worker thread, after load_settings has already filled
    ''' strSelected_processes and any manual limits. The DefaultView sort applies to the view only;
    ''' the loop below walks Rows in their stored order.
    ''' </summary>
    Private Sub get_process_names()
        Try
            Dim ds As DataSet = objws.fensavo_get_process_values_address(strCompany_id, strCompany_key, machine_id)
            If ds IsNot Nothing Then
                dtProcess_data_table = ds.Tables(0)
                dtProcess_data_table.DefaultView.Sort = "process_address ASC"

                'Sätt aktuella processer som valda.
                Dim strProcess_address As String
                Dim intDecimals As Integer
                Dim strProcess_name As String
                Dim intRecord_no As Integer
                For Each row As DataRow In dtProcess_data_table.Rows
                    strProcess_address = IIf(IsDBNull(row("process_address")), "", row("process_address")) 'Primary key
                    ' Rows without an address are skipped, so they get no item and no limit
                    ' entries.
                    If Not IsDBNull(strProcess_address) AndAlso Not String.IsNullOrEmpty(strProcess_address) Then
                        strProcess_name = IIf(IsDBNull(row("process_name")), "", row("process_name"))
                        intRecord_no = IIf(IsDBNull(row("record_no")), -1, row("record_no"))

                        ' A missing or non-numeric decimal count falls back to two decimals.
                        Try
                            intDecimals = row("no_of_decimals")
                        Catch ex As Exception
                            intDecimals = 2
                        End Try

                        Dim bolVisible As Boolean = False

                        If strSelected_processes IsNot Nothing Then
                            For Each process As String In strSelected_processes
                                If strProcess_address = process Then
                                    bolVisible = True
                                    Exit For
                                End If
                            Next
                        End If

                        ' Entries are only added, never overwritten, so refetching keeps the
                        ' current visibility of items already present.
                        If Not dictLivedata_items.ContainsKey(strProcess_name) Then
                            dictLivedata_items.Add(strProcess_name, New clsLivedata_item(strProcess_address, strProcess_name, intRecord_no, intDecimals, bolVisible))
                        End If
                        ' Adds (0,0) placeholders keyed by address without replacing manual limits
                        ' already loaded from settings.
                        If Not dictAccepted_manual_values.ContainsKey(strProcess_address) Then
                            dictAccepted_manual_values.Add(strProcess_address, New PointF(0, 0))
                        End If
                        If Not dictAccepted_values.ContainsKey(strProcess_address) Then
                            dictAccepted_values.Add(strProcess_address, New PointF(0, 0))
                        End If
                    End If

                Next
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - get_process_names, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Called from RunWorkerCompleted right after BeginInit; the Finally block supplies the
    ''' matching EndInit even when this method returns early or throws. Each row's point is stamped
    ''' with the local time of arrival, not with the row's own timestamp.
    ''' </summary>
    Private Sub add_to_series()
        Try
            Dim datOldest_point As DateTime = Date.MinValue
            If dsTemporary_subscription_data Is Nothing Then Return
            If dsTemporary_subscription_data.Tables.Count < 1 Then Return
            Dim strProcess_address As String
            Dim strProcess_name As String
            Dim dblLast_process_value As Double

            Dim datTime_stamp As DateTime
            Dim strColor As String = "Automatic"

            For Each row As DataRow In dsTemporary_subscription_data.Tables(0).Rows
                strProcess_address = row("process_address")
                strProcess_name = row("process_name")
                datTime_stamp = If(IsDBNull(row("last_process_value_date")), DateTime.MinValue, DateTime.Parse(row("last_process_value_date")))

                Dim strLast_process_value As String = ""
                If Not IsDBNull(row("last_process_value")) Then
                    ' Commas become dots so the invariant-culture parse accepts both decimal
                    ' styles; for example "12,5" becomes "12.5" and parses as 12.5. Boolean values
                    ' are then mapped to 1 and 0 so they plot as steps.
                    strLast_process_value = row("last_process_value").ToString.Replace(",", ".")

                    'Boolean.
                    If strLast_process_value.ToLower = "true" Then
                        strLast_process_value = "1"
                    ElseIf strLast_process_value.ToLower = "false" Then
                        strLast_process_value = "0"
                    End If
                End If

                ' The colour is optional. When the column is absent, strColor keeps its
                ' "Automatic" start value, and create_series then picks the next palette colour.
                If row.Table.Columns.Contains("color") Then 'Fick ej med sig färgen i subscription, ändrade till process_names.
                    If Not IsDBNull(row("color")) Then
                        strColor = row("color")
                    Else
                        strColor = "Automatic"
                    End If
                End If

                ' A value that cannot be parsed adds no point. The panel is told about the error
                ' instead, under the same key that its series is drawn under.
                If Double.TryParse(strLast_process_value, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, dblLast_process_value) Then
                    ' The key is the item's name when the process is known and the raw address
                    ' otherwise; it has to match the series name used by create_series for the
                    ' panel lookup to hit.
                    If dictLivedata_items.ContainsKey(strProcess_name) Then
                        add_values(dictLivedata_items(strProcess_name).strProcess_name, Now, dblLast_process_value, strColor)

                        ' datOldest_point ends up holding the latest local timestamp seen; it only
                        ' gates the X-range update below.
                        If (datTime_stamp.ToLocalTime > datOldest_point) Then
                            datOldest_point = datTime_stamp.ToLocalTime
                        End If

                        If dictMin_max_current_controls(dictLivedata_items(strProcess_name).strProcess_name) IsNot Nothing Then
                            dictMin_max_current_controls(dictLivedata_items(strProcess_name).strProcess_name).add_value(dblLast_process_value)
                        End If
                    Else
                        add_values(strProcess_address, Now, dblLast_process_value, strColor)
                        If (datTime_stamp.ToLocalTime > datOldest_point) Then
                            datOldest_point = datTime_stamp.ToLocalTime
                        End If

                        If dictMin_max_current_controls(strProcess_address) IsNot Nothing Then
                            dictMin_max_current_controls(strProcess_address).add_value(dblLast_process_value)
                        End If
                    End If
                Else
                    ' The same name-or-address choice as above, so the error reaches the panel of
                    ' the series it belongs to.
                    Dim strPanel_key As String = If(dictLivedata_items.ContainsKey(strProcess_name), dictLivedata_items(strProcess_name).strProcess_name, strProcess_address)
                    If dictMin_max_current_controls.ContainsKey(strPanel_key) Then
                        If dictMin_max_current_controls(strPanel_key) IsNot Nothing Then
                            dictMin_max_current_controls(strPanel_key).notify_error()
                        End If
                    End If

                End If
            Next

            ' When any row had a timestamp, the X axis is pinned to the last intTime_span_seconds
            ' ending now; with a 5-minute span it shows now minus 300 s to now.
            Dim diagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
            If Not diagram Is Nothing Then
                If diagram.AxisX.DateTimeScaleOptions.MeasureUnit = DateTimeMeasureUnit.Millisecond OrElse diagram.AxisX.DateTimeScaleOptions.ScaleMode = ScaleMode.Continuous Then
                    If (datOldest_point > Date.MinValue) Then
                        diagram.AxisX.WholeRange.SetMinMaxValues(Date.Now().AddSeconds(-intTime_span_seconds), Now())
                    End If
                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception in timAdd_series, message: " & ex.Message)
        Finally
            chartLivedata.EndInit()
        End Try
    End Sub
    ''' <summary>
    ''' Called once from Load, after load_settings and update_time_span, so it applies the loaded
    ''' background colour and orientation.
    ''' </summary>
    Private Sub initialize_Chart()
        Dim diagram As XYDiagram = chartLivedata.Diagram

        If Not diagram Is Nothing Then

            diagram.AxisX.DateTimeScaleOptions.ScaleMode = ScaleMode.Continuous
            diagram.AxisX.DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Second

            'Välj om scrubar skall va på eller av. Ändå valbart.
            diagram.AxisY.Visibility = DefaultBoolean.False
            diagram.AxisY.WholeRange.Auto = False ' use static scrollbar

            'Set background color
            diagram.DefaultPane.BackColor = Color.FromName(strBackground_color)
            diagram.DefaultPane.FillStyle.FillMode = FillMode.Solid

            'Välj om grafen skall va horisontal eller vertikal.
            toggle_horizontal()
        End If

        chartLivedata.CrosshairEnabled = DefaultBoolean.True

        chartLivedata.CrosshairOptions.CrosshairLabelMode = CrosshairLabelMode.ShowForNearestSeries
        chartLivedata.ToolTipEnabled = DefaultBoolean.False
        chartLivedata.SeriesSorting = DevExpress.XtraCharts.SortingMode.Descending
        chartLivedata.RuntimeHitTesting = True

        ' Tooltips end up enabled; the earlier False assignment is overridden here.
        chartLivedata.ToolTipEnabled = DefaultBoolean.True
        chartLivedata.CrosshairOptions.ShowArgumentLabels = False
        chartLivedata.CrosshairOptions.ShowValueLabels = False
        chartLivedata.CrosshairOptions.HighlightPoints = True
        chartLivedata.CrosshairOptions.ShowValueLine = False
        chartLivedata.CrosshairOptions.ShowArgumentLine = False
        ToolTipController.ShowBeak = True
    End Sub
    ''' <summary>
    ''' Trims points older than now minus the time span, but keeps the newest of them so the line
    ''' still reaches the left edge. With a 60 s span and points at -90, -70, -30 and -10 s, two are
    ''' old, the count drops to one, and only the -90 s point goes. If every point is old, all are
    ''' removed. Removal from index 0 relies on points being appended in time order.
    ''' </summary>
    Private Sub remove_last(strSerie_name As String)
        Try
            Dim series As Series = chartLivedata.Series(strSerie_name)
            Dim datNew_first_point As Date = Date.Now() - New TimeSpan(0, 0, 0, intTime_span_seconds)
            Dim numRemoveOldSeriesCount As Integer = 0

            For Each point As SeriesPoint In series.Points
                If point.DateTimeArgument < datNew_first_point Then
                    numRemoveOldSeriesCount += 1
                End If
            Next

            If numRemoveOldSeriesCount < series.Points.Count() Then
                numRemoveOldSeriesCount -= 1
            End If

            If numRemoveOldSeriesCount > 0 Then
                series.Points.RemoveRange(0, numRemoveOldSeriesCount)
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - remove_last, message: " & ex.Message)
        End Try
    End Sub

    Private Sub remove_all_last()
        For Each srs As Series In chartLivedata.Series
            remove_last(srs.Name)
        Next
    End Sub
    ''' <summary>
    ''' Turns minutes into seconds and switches the grid to minute steps from five minutes up; for
    ''' example, 5 minutes gives 300 s and minute alignment. A zero or negative span leaves the
    ''' minutes unchanged but uses 30 seconds for trimming and the X range.
    ''' </summary>
    Private Sub update_time_span()
        Try
            intTime_span_seconds = intTime_span_minutes * 60
            Dim diagram As XYDiagram = chartLivedata.Diagram

            If Not diagram Is Nothing Then
                If intTime_span_minutes >= 5 Then

                    diagram.AxisX.DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Minute
                Else
                    diagram.AxisX.DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Second
                End If
            End If
            If intTime_span_seconds <= 0 Then intTime_span_seconds = 30
        Catch ex As Exception
            modShared.logg("Exception in frmData_live - update_time_span, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' tblValues needs a "Date" column plus a column named after the series. The first call for a
    ''' name creates the series, its pane and its panel control, then resizes all panes. Later calls
    ''' trim old points and append the new ones.
    ''' </summary>
    Public Sub add_values(strSerie_name As String, tblValues As DataTable, color As String)
        Try
            srsTemp_add_value_series = chartLivedata.Series(strSerie_name)
            ' The array has one slot per table row, so an empty table gives an empty array and
            ' appends nothing.
            ReDim srsNew_series(tblValues.Rows.Count - 1)

            If srsTemp_add_value_series Is Nothing Then
                create_series(strSerie_name, tblValues, color)

                calculate_axis_pane()
            Else
                remove_last(strSerie_name)

                For i As Integer = 0 To srsNew_series.Length - 1
                    srsNew_series(i) = New SeriesPoint(tblValues.Rows(i)("Date"), {tblValues.Rows(i)(strSerie_name)})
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
            modShared.logg("Error in add_values, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the chart's height, or its width when rotated, among the panes and shows the X axis
    ''' only on the outermost pane. With a height of 400 and four panes, (400 - 2 - 50) / 4 = 87 px
    ''' each, and the last pane gets 137. The "/" yields a Double that is rounded on assignment, so
    ''' 350 / 4 = 87.5 becomes 88.
    ''' </summary>
    Private Sub calculate_axis_pane()
        Try
            ' Skipped while minimised, when the chart has no usable size.
            If Not (Me.WindowState = FormWindowState.Minimized) Then

                Dim diagram As XYDiagram = chartLivedata.Diagram
                diagram.AxisX.Visibility = DefaultBoolean.True

                Dim totalPanes As Integer = diagram.Panes.Count
                If totalPanes > 0 Then
                    Dim availableSpace As Integer
                    If bolHorizontal Then
                        availableSpace = chartLivedata.Height
                    Else
                        availableSpace = chartLivedata.Width
                    End If
                    Dim bottomPaneSpace As Integer = 50 'Extra for bottom-axis
                    Dim heightEachPane As Integer = (availableSpace - (totalPanes - 2) - bottomPaneSpace) / totalPanes

                    For Each pane As XYDiagramPane In diagram.Panes
                        pane.SizeMode = PaneSizeMode.UseSizeInPixels
                        pane.SizeInPixels = heightEachPane
                        If Not diagram.AxisX Is Nothing Then
                            diagram.AxisX.SetVisibilityInPane(False, pane)
                        End If
                    Next

                    If diagram.Panes.Count > 0 Then
                        If bolHorizontal Then
                            ' In the horizontal layout panes stack top to bottom, so the last pane
                            ' gets the extra 50 px and carries the time axis; when rotated, the
                            ' first pane does.
                            diagram.Panes(diagram.Panes.Count - 1).SizeInPixels = heightEachPane + bottomPaneSpace 'Last pane has space for axis x.
                            If diagram.AxisX.GetVisibilityInPane(diagram.Panes(diagram.Panes.Count - 1)) = False Then
                                diagram.AxisX.SetVisibilityInPane(True, diagram.Panes(diagram.Panes.Count - 1))
                            End If
                        Else
                            diagram.Panes(0).SizeInPixels = heightEachPane + bottomPaneSpace 'First pane has space for axis x.
                            If diagram.AxisX.GetVisibilityInPane(diagram.Panes(0)) = False Then
                                diagram.AxisX.SetVisibilityInPane(True, diagram.Panes(0))
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Error in frmLivedata - calculate_bottom_pane, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Wraps one value in the shared scratch table and hands it to the table overload. That
    ''' overload logs its own errors, so only a failure while building the table reaches this Catch,
    ''' which closes and disposes the form.
    ''' </summary>
    Public Sub add_values(strSerie_name As String, datTime_stamp As DateTime, dblValue As Double, color As String)
        Try
            dtConvert_add_values.Clear()
            dtConvert_add_values.Columns.Clear()
            dtConvert_add_values.Columns.Add("Date", Type.GetType("System.DateTime"))
            dtConvert_add_values.Columns.Add(strSerie_name, Type.GetType("System.Double"))
            rwConvert_add_values_row = dtConvert_add_values.NewRow()
            rwConvert_add_values_row("Date") = datTime_stamp
            rwConvert_add_values_row(strSerie_name) = dblValue
            dtConvert_add_values.Rows.Add(rwConvert_add_values_row)

            add_values(strSerie_name, dtConvert_add_values, color)

        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - add_values, message: " & ex.Message)
            Me.Close()
            Me.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Only line views receive points; create_series always builds a Line view, so its series pass
    ''' this check.
    ''' </summary>
    Private Sub AddPoints(ByVal series As Series, ByVal pointsToUpdate() As SeriesPoint)
        If TypeOf series.View Is LineSeriesView Then
            series.Points.AddRange(pointsToUpdate)
        End If
    End Sub
    ''' <summary>
    ''' Creates the series, its panel control, a secondary axis and a pane with the same name. Both
    ''' the pane list and the series collection are kept in name order, so series order and pane
    ''' order match.
    ''' </summary>
    Private Sub create_series(strSerie_name As String, tblValues As DataTable, color As String)
        Try
            ' If keyname is used before (with different value, metal value, ..)
            If chartLivedata.Series(strSerie_name) Is Nothing Then
                Dim srs As New Series(strSerie_name, ViewType.Line)

                ' The control is stored under the series name before any values are fed to it,
                ' because the loop below adds values through the dictionary.
                Dim min_max_control As New ucMinMaxDisplay(strSerie_name)
                min_max_control.in_livedata = True
                min_max_control.Dock = DockStyle.Fill
                min_max_control.show_current_value = bolShow_current_value
                AddHandler min_max_control.Clicked, AddressOf Min_max_component_clicked

                'Get decimals for the correct process.
                If dictLivedata_items.ContainsKey(strSerie_name) Then
                    min_max_control.precision = dictLivedata_items(strSerie_name).intDecimals
                Else
                    min_max_control.precision = 2
                End If

                ' Color.FromName keeps an unknown name such as "Automatic" as the colour's Name,
                ' which is what the next check relies on.
                Dim clrColor As Color = System.Drawing.Color.FromName(color)

                If clrColor.Name = "Automatic" Then
                    clrColor = calculate_color()
                End If

                min_max_control.color_tag = clrColor
                srs.View.Color = clrColor

                dictMin_max_current_controls(strSerie_name) = min_max_control

                min_max_control.reset()
                If tblValues IsNot Nothing Then
                    For i = 0 To tblValues.Rows.Count - 1
                        srs.Points.Add(New SeriesPoint(tblValues.Rows(i)("Date"), New Object() {tblValues.Rows(i)(strSerie_name)}))
                        dictMin_max_current_controls(strSerie_name).add_value(tblValues.Rows(i)(strSerie_name))
                    Next
                End If
                srs.ArgumentScaleType = ScaleType.DateTime
                srs.ValueScaleType = ScaleType.Numerical
                srs.ToolTipEnabled = DefaultBoolean.True

                Dim diagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)

                If Not diagram Is Nothing Then
                    Dim view As LineSeriesView = srs.View

                    If Not view Is Nothing Then
                        ' A provisional hidden axis; adjust_y_axis later clears all secondary axes
                        ' and builds new ones with real ranges.
                        Dim axis As New SecondaryAxisY()

                        diagram.SecondaryAxesY.Add(axis)


                        view.AxisY = axis
                        view.AxisX = diagram.AxisX
                        axis.WholeRange.Auto = False

                        axis.Visibility = DefaultBoolean.False

                        view.LineStyle.Thickness = 1

                        ' Finds the first pane whose name sorts after the new one, comparing with
                        ' VB's string ">". With panes "A" and "C", a new "B" is inserted at index
                        ' 1. If none sorts after it, the pane is appended and its index is taken
                        ' from number_of_series.
                        Dim numAddPosition As Integer = -1
                        For Each myPane As XYDiagramPane In diagram.Panes
                            'A pane e.g "Tryck"
                            If myPane.Name > strSerie_name Then
                                numAddPosition = diagram.Panes.IndexOf(myPane)
                                Exit For
                            End If
                        Next

                        If numAddPosition = -1 Then
                            diagram.Panes.Add(New XYDiagramPane(strSerie_name))
                            numAddPosition = number_of_series
                        Else
                            diagram.Panes.Insert(numAddPosition, New XYDiagramPane(strSerie_name))
                        End If

                        view.Pane = diagram.Panes(numAddPosition)
                        diagram.Panes(numAddPosition).BackColor = System.Drawing.Color.FromName(strBackground_color)

                        number_of_series += 1
                        diagram.PaneDistance = 1

                        If bolHorizontal Then
                            diagram.PaneLayoutDirection = PaneLayoutDirection.Vertical
                        Else
                            diagram.PaneLayoutDirection = PaneLayoutDirection.Horizontal
                        End If
                        diagram.DefaultPane.Visible = False
                    End If
                End If

                Dim bolVisible = True
                If Not bolVisible Then 'Hide series.
                    srs.Visible = False
                Else
                    srs.Visible = True
                    Dim knvView As LineSeriesView = srs.View
                    If knvView IsNot Nothing Then
                        knvView.LineStyle.Thickness = 1
                    End If
                End If

                ' Inserts before the first series with a greater name, or appends when none is
                ' greater, so the collection stays sorted the same way as the panes.
                If chartLivedata.Series.Count = 0 Then
                    chartLivedata.Series.Add(srs)
                Else
                    For i As Integer = 0 To chartLivedata.Series.Count - 1
                        If (chartLivedata.Series(i).Name > srs.Name) Then
                            chartLivedata.Series.Insert(i, srs)
                            Exit For
                        End If

                        If i = chartLivedata.Series.Count - 1 Then
                            chartLivedata.Series.Add(srs)
                        End If
                    Next
                End If

                display_min_max_components()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - create_series, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Counts how many rows of rowHeight fit in totalHeight; for example, a height of 60 in 200
    ''' gives 3. It returns -1 only if an exception is logged.
    ''' </summary>
    Private Function calculate_rows(rowHeight As Integer, totalHeight As Integer) As Integer

        Try
            ' Beräkna antalet rader som ryms
            Dim rows As Integer = 0
            While (rows + 1) * rowHeight <= totalHeight
                rows += 1
            End While

            Return rows
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - calculate_rows, message: " & ex.Message)
        End Try
        Return -1

    End Function
    ''' <summary>
    ''' Ceiling division clamped to 1 through 5. For example, 7 cells over 2 rows gives 3 remainder
    ''' 1, so 4; 12 over 2 gives 6, capped at 5. Zero rows gives 0.
    ''' </summary>
    Private Function calculate_columns(rows As Integer, totalCells As Integer) As Integer
        Try
            ' Beräkna antalet kolumner baserat på totalt antal celler och antal rader
            Dim columns As Integer = 0

            If rows = 0 Then
                columns = 0
            Else
                columns = totalCells \ rows
                If totalCells Mod rows <> 0 Then
                    columns += 1
                End If

                If columns < 1 Then columns = 1
                If columns > 5 Then columns = 5
            End If

            Return columns
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - calculate_columns, message: " & ex.Message)
        End Try
        Return -1

    End Function
    ''' <summary>
    ''' Rebuilds the value panel from scratch: one 60 px row per series, plus two for touch units,
    ''' then a filler row. It also records whether the rows overflow the container, which
    ''' update_legend reads.
    ''' </summary>
    Private Sub display_min_max_components()

        Dim rowHeight As Integer = 60    ' Höjd för varje kontroll
        Dim colWidth As Integer = 140     ' Bredd för varje kontroll
        Dim margin As Integer = 6       ' Tillåten marginal
        Dim totalHeight As Integer = tblpGraph_min_max.Height - margin  ' Totala höjden av behållaren
        pnlCurrent_value_panel.Controls.Clear()
        pnlCurrent_value_panel.RowStyles.Clear()
        pnlCurrent_value_panel.ColumnStyles.Clear()

        Dim totalCells As Integer = number_of_series
        If bolETouch Then totalCells += 2 'Two special buttons on touch units.

        Dim rows As Integer = totalCells
        Dim columns As Integer = 0
        pnlCurrent_value_panel.AutoScroll = True

        ' With a 300 px container the usable height is 294, so five rows (300 px) already set
        ' scroll_visible.
        If rows * rowHeight > totalHeight Then
            scroll_visible = True
        Else
            scroll_visible = False
        End If

        pnlCurrent_value_panel.ColumnCount = 1
        pnlCurrent_value_panel.RowCount = rows + 1

        'Set the row styles
        For i As Integer = 0 To rows - 1
            pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Absolute, rowHeight))
        Next

        pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        'Set the column styles
        For j As Integer = 0 To columns - 1
            pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, colWidth))
        Next
        pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))

        'Lägg till kontrollerna i TableLayoutPanel
        Dim row As Integer = 0
        Dim col As Integer = 0

        If bolETouch Then
            col += 2
            add_etouch_buttons()
        End If

        ' TableLayoutPanel's Controls.Add takes column then row, so every control goes into column
        ' 0 and the variable named col is the row index. It starts at 2 on touch units, below the
        ' two buttons, and controls appear in series-name order.
        For Each srs As Series In chartLivedata.Series
            ' Only visible objects are shown.
            If srs.Visible And dictMin_max_current_controls.ContainsKey(srs.Name) Then
                pnlCurrent_value_panel.Controls.Add(dictMin_max_current_controls(srs.Name), row, col)
                col += 1
            End If
        Next


        ' update_legend, called next, sets the same column width again from the panel's state.
        tblpGraph_min_max.ColumnStyles(1).Width = colWidth + margin
        update_legend()

    End Sub
    ''' <summary>
    ''' Recolours visible series with consecutive palette entries in series order, so hidden series
    ''' leave no gaps, and keeps each panel control's colour tag in step.
    ''' </summary>
    Private Sub recalculate_color()
        Try
            Dim intIndex As Integer = 0
            Dim strSerie_name As String = ""
            Dim clrColor As Color = Color.Gray
            For i = 0 To chartLivedata.Series.Count - 1
                'Kom ihåg att nulla intColor_counter om man tar bort grafer.
                If chartLivedata.Series(i).Visible Then
                    strSerie_name = chartLivedata.Series(i).Name
                    clrColor = get_color(intIndex)
                    chartLivedata.Series(i).View.Color = clrColor
                    dictMin_max_current_controls(strSerie_name).color_tag = clrColor
                    intIndex += 1
                End If

            Next
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - recalculate_color, message: " & ex.Message)
        End Try

    End Sub

    Private intColor_counter As Integer = 0
    ''' <summary>
    ''' Each automatically coloured series takes the next palette entry. The counter only ever
    ''' increases, so the fourth such series gets Green and the tenth wraps to Blue.
    ''' </summary>
    Private Function calculate_color() As Color
        Try
            Dim clrColor As Color = Color.Gray

            clrColor = get_color(intColor_counter)
            intColor_counter += 1
            Return clrColor

        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - recalculate_color, message: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Fetches fetched limits for the machine and ensures both limit dictionaries have an entry for
    ''' every parameter_name. Upper goes to X and lower to Y. When either limit is missing or not
    ''' numeric, the entry resets to (0,0), meaning no limit. adjust_y_axis looks these up by series
    ''' name.
    ''' </summary>
    Private Sub load_acceptable_values()
        Try
            If machine_id <> "" Then
                Dim obj As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_process_value_adress_and_limits)
                Dim ds As New FensavoReturnData
                obj.AddValue("machine_id", machine_id)
                ds = obj.Execute()

                dsAccepted_limits = ds.GetReturnValue

                If dsAccepted_limits IsNot Nothing Then
                    For Each row As DataRow In dsAccepted_limits.Tables(0).Rows
                        If Not dictAccepted_values.ContainsKey(row("parameter_name")) Then
                            dictAccepted_values.Add(row("parameter_name"), New PointF(0, 0))
                        End If

                        If Not dictAccepted_manual_values.ContainsKey(row("parameter_name")) Then
                            dictAccepted_manual_values.Add(row("parameter_name"), New PointF(0, 0))
                        End If

                        If Not IsDBNull(row("upper_limit")) And IsNumeric(row("upper_limit")) And Not IsDBNull(row("lower_limit")) And IsNumeric(row("lower_limit")) Then
                            dictAccepted_values(row("parameter_name")) = New PointF(row("upper_limit"), row("lower_limit"))
                        Else
                            dictAccepted_values(row("parameter_name")) = New PointF(0, 0)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - load_acceptable_values: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Throws away every secondary axis and builds one per visible series with data, so it must run
    ''' after any change to points, limits, strip colour or axis visibility. The range spans the
    ''' series' values, widened to include the chosen limit band.
    ''' </summary>
    Private Sub adjust_y_axis()
        Try
            Dim seriesArray As Series() = chartLivedata.Series.ToArray()
            Dim total_visible = 0
            For i As Integer = 0 To seriesArray.Length - 1
                If seriesArray(i).Visible Then total_visible += 1
            Next
            If total_visible > 0 Then
                Dim maxValue, minValue, defaultRange As Double
                Dim forward_pointer As Double = 0.0
                Dim diagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
                diagram.SecondaryAxesY.Clear()

                For seriesIndex As Integer = 0 To seriesArray.Length - 1
                    If seriesArray(seriesIndex).Visible Then
                        maxValue = Double.MinValue
                        minValue = Double.MaxValue
                        Dim minButtom As Double = 0D
                        Dim maxButtom As Double = 0D
                        Dim srs As Series = seriesArray(seriesIndex)
                        srs.CrosshairLabelPattern = "{s}: {V}"
                        If srs.Points.Count <> 0 Then
                            For index As Integer = 0 To srs.Points.Count - 1
                                Dim d As Double = srs.Points(index).Values(0)
                                If d > maxValue Then maxValue = d
                                If d < minValue Then minValue = d
                            Next
                            Dim strSerie_name As String = seriesArray(seriesIndex).Name
                            If bolShow_accepted_limits Then
                                ' Manual limits win when they differ; otherwise fetched limits are
                                ' used; otherwise both bounds equal maxValue, which suppresses the
                                ' strips. With values 40–60 and limits 80/20, the axis becomes
                                ' 20–80 with a band from 20 to 80.
                                If dictAccepted_manual_values.ContainsKey(strSerie_name) And dictAccepted_values.ContainsKey(strSerie_name) Then
                                    If dictAccepted_manual_values(strSerie_name).X <> dictAccepted_manual_values(strSerie_name).Y Then
                                        maxButtom = dictAccepted_manual_values(strSerie_name).X
                                        minButtom = dictAccepted_manual_values(strSerie_name).Y
                                    ElseIf dictAccepted_values(strSerie_name).X <> dictAccepted_values(strSerie_name).Y Then
                                        maxButtom = dictAccepted_values(strSerie_name).X
                                        minButtom = dictAccepted_values(strSerie_name).Y
                                    Else
                                        maxButtom = maxValue
                                        minButtom = maxValue
                                    End If
                                Else
                                    maxButtom = maxValue
                                    minButtom = maxValue
                                End If

                                If maxValue < maxButtom Then maxValue = maxButtom 'I fall accepted limits är utanför maximum aktuellt värde.
                                If minValue > minButtom Then minValue = minButtom 'I fall accepted limits är utanför minimum aktuellt värde.
                            End If

                            ' A flat series is widened so the axis has height: 50 becomes 45–55,
                            ' and 0 becomes ±0.001. For a flat negative value such as -10, max
                            ' becomes -11 and min -9, which sends it to the auto-range branch
                            ' below.
                            If maxValue = minValue Then
                                If maxValue = 0 Then
                                    maxValue += 0.001
                                    minValue -= 0.001
                                Else
                                    maxValue += (0.1 * maxValue)
                                    minValue -= (0.1 * minValue)
                                End If
                            End If

                            defaultRange = maxValue - minValue
                            defaultRange = Math.Abs(defaultRange)
                            If defaultRange = 0 Then defaultRange = 1
                            Dim strip_adjustment = defaultRange * 0.25

                            If Not diagram Is Nothing Then
                                Dim view As LineSeriesView = srs.View

                                If Not view Is Nothing Then
                                    If Not minValue = Double.MinValue And Not maxValue = Double.MaxValue Then
                                        Dim axis As New SecondaryAxisY()

                                        diagram.SecondaryAxesY.Add(axis)

                                        view.AxisY = axis

                                        axis.WholeRange.Auto = False

                                        ' The band is drawn twice: an opaque white strip, then the
                                        ' chosen colour at alpha 128 over it. A third, fully
                                        ' transparent strip covering the whole range exists only
                                        ' to carry the "max/min" axis label, rounded to the item's
                                        ' decimals or to 2.
                                        If bolShow_accepted_limits And maxButtom <> minButtom Then
                                            axis.Strips.Add(New Strip("White_strip", minButtom, maxButtom))
                                            axis.Strips(0).Visible = True
                                            axis.Strips(0).Color = Color.FromName("White")


                                            'Colored strip.
                                            axis.Strips.Add(New Strip("Colored_strip", minButtom, maxButtom))
                                            axis.Strips(1).Visible = True
                                            axis.Strips(1).Color = Color.FromArgb(128, Color.FromName(strStrip_color))

                                            'Add strip_text
                                            Dim intDecimals As Integer
                                            Try
                                                intDecimals = dictLivedata_items(strSerie_name).intDecimals
                                            Catch ex As Exception
                                                intDecimals = 2
                                            End Try
                                            axis.Strips.Add(New Strip("label_strip", minValue, maxValue))
                                            axis.Strips(2).Visible = True
                                            axis.Strips(2).Color = Color.FromArgb(0, Color.White)
                                            axis.Strips(2).AxisLabelText = "max: " & Math.Round(maxButtom, intDecimals).ToString & vbCrLf & "min: " & Math.Round(minButtom, intDecimals).ToString
                                            axis.Strips(2).ShowAxisLabel = True
                                        End If

                                        Dim tempYRangeEndValue As Double = maxValue
                                        Dim tempYRangeStartValue As Double = minValue

                                        ' Fixed ranges with no side margins when max exceeds min;
                                        ' otherwise the chart's automatic ranges.
                                        If tempYRangeEndValue > tempYRangeStartValue Then
                                            axis.WholeRange.Auto = False
                                            axis.VisualRange.AutoSideMargins = False
                                            axis.VisualRange.Auto = False
                                            axis.WholeRange.MaxValue = tempYRangeEndValue
                                            axis.WholeRange.MinValue = tempYRangeStartValue
                                            axis.VisualRange.MaxValue = tempYRangeEndValue
                                            axis.VisualRange.MinValue = tempYRangeStartValue
                                            axis.VisualRange.SideMarginsValue = 0
                                        Else
                                            axis.WholeRange.Auto = True
                                            axis.VisualRange.Auto = True
                                            axis.VisualRange.AutoSideMargins = True
                                        End If

                                        axis.Visibility = If(bolShow_y_axis, DefaultBoolean.True, DefaultBoolean.False)

                                        forward_pointer += 1
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            modShared.logg("Exception in adjust_y_axis: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Whichever branch runs, the last assignment sets the interval to 5000 ms, so the rescale
    ''' repeats every five seconds.
    ''' </summary>
    Private Sub timAdjust_y_axis_Tick(sender As Object, e As EventArgs) Handles timAdjust_y_axis.Tick
        If timAdjust_y_axis.Interval < intMax_y_axis_interval_seconds Then
            timAdjust_y_axis.Interval += 5000
        Else
            timAdjust_y_axis.Interval = intMax_y_axis_interval_seconds * 1000
        End If
        timAdjust_y_axis.Interval = (5000)

        adjust_y_axis()
    End Sub

    ''' <summary>
    ''' Settings are read first so orientation, colours and span exist before initialize_Chart uses
    ''' them. update_time_span is needed because the dashboard path sets the minutes field directly,
    ''' bypassing the property. Polling starts only after bgwLoad_settings has built the item list.
    ''' </summary>
    Private Sub frmProcess_data_live_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            load_settings()
            load_acceptable_values()
            update_time_span()
            initialize_Chart()

            timAdjust_y_axis.Enabled = True
            timAdjust_y_axis.Interval = 5000

            If Not bgwLoad_settings.IsBusy Then
                bgwLoad_settings.RunWorkerAsync()
            End If
        Catch ex As Exception
            modShared.logg("Errors occured in frmProcess_data_live_Load, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The file branch reads one file per setting, and a missing or unreadable file leaves that
    ''' setting at its fallback. The dashboard branch parses strLayout, which save_settings wrote.
    ''' Fields 0 to 9 are selected processes, minutes, splitter distance, horizontal, legend, manual
    ''' limits, background colour, strip colour, show current value and show Y axis.
    ''' </summary>
    Private Sub load_settings()

        Dim dat As String 'För att spara värden
        Dim int As Integer 'För att kolla om tryParse går vägen.

        If Not bolDashboard Then 'Från fil, annars från databas.
            Try
                ' Ladda ner inställningar för rtd om det finns.
                Try 'Laddar tidsintervallet.
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_time_span)
                    If dat IsNot Nothing Then
                        If Not Int32.TryParse(dat, Time_span) Then
                            Time_span = 1
                        End If
                    End If
                Catch ex As Exception
                    Time_span = 1
                End Try

                Try 'Laddar vilka processer som användaren senast tittade på.
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_selected_processes)
                Catch ex As Exception
                    dat = Nothing
                End Try
                If dat IsNot Nothing Then
                    strSelected_processes = Strings.Split(dat, Path.PathSeparator)
                End If

                Try 'Laddar inställningar för splittersplit distance.
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_splitter_distance)
                Catch ex As Exception
                    dat = Nothing
                End Try

                If dat IsNot Nothing Then
                    If Not Int32.TryParse(dat, intSplitter_show_distance) Then
                        intSplitter_show_distance = 250
                    End If

                End If

                Try 'Laddar inställningar för om grafen är horisontal eller vertikal.
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_horizontal_vertical_chart)
                Catch ex As Exception
                    dat = Nothing
                End Try

                If dat IsNot Nothing Then

                    If Not Boolean.TryParse(dat, bolHorizontal) Then
                        bolHorizontal = True
                    End If
                End If

                Try 'Laddar inställningar för legend och graph window.
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_hide_legend_chart)
                Catch ex As Exception
                    dat = Nothing
                End Try

                If dat IsNot Nothing Then
                    If Not Boolean.TryParse(dat, bolShow_legend) Then
                        bolShow_legend = True
                    End If
                End If

                'load dictionary here.
                If My.Computer.FileSystem.FileExists(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_dict_accepted_manual) Then
                    Try
                        Dim dictLoaded As New Dictionary(Of String, PointF)
                        Dim strManual_values As String = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_dict_accepted_manual)
                        For Each strKeyValuePair As String In Strings.Split(strManual_values, separator_kvp)
                            Dim arrKVPPair As String() = Strings.Split(strKeyValuePair, separator_kvp2)
                            If arrKVPPair.Length = 3 Then
                                dictLoaded(arrKVPPair(0)) = New PointF(Single.Parse(arrKVPPair(1), Globalization.CultureInfo.InvariantCulture), Single.Parse(arrKVPPair(2), Globalization.CultureInfo.InvariantCulture))
                            End If
                        Next
                        dictAccepted_manual_values = dictLoaded
                    Catch ex As Exception
                    End Try
                End If

                Try
                    ' The colour name is applied to the default pane at once; a missing file falls
                    ' back to White.
                    strBackground_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_background_color)
                    Dim diagram As XYDiagram = chartLivedata.Diagram
                    diagram.DefaultPane.BackColor = Color.FromName(strBackground_color)

                Catch ex As Exception
                    strBackground_color = "White"
                End Try

                Try
                    strStrip_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_strip_color)
                Catch ex As Exception
                    strStrip_color = "LightBlue"
                End Try

                Try
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_current_value)
                Catch ex As Exception
                    dat = Nothing
                End Try

                If dat IsNot Nothing Then

                    If Not Boolean.TryParse(dat, bolShow_current_value) Then
                        bolShow_current_value = False
                    End If
                End If

                Try
                    dat = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_y_axis)
                Catch ex As Exception
                    dat = Nothing
                End Try

                If dat IsNot Nothing Then

                    If Not Boolean.TryParse(dat, bolShow_y_axis) Then
                        bolShow_y_axis = False
                    End If
                End If

            Catch ex As Exception
                intTime_span_minutes = 1
                intSplitter_show_distance = 250
                modShared.logg("Exception in frmLivedata - load_settings, load from file: " & ex.Message)
            End Try
        Else
            Try
                If strLayout IsNot Nothing And strLayout <> "" Then
                    Dim arrProperty() As String = Strings.Split(strLayout, separator_settings)
                    ' VB's implicit conversions turn the text fields into numbers and Booleans,
                    ' such as "True" into True. Only eight fields are checked for, so a layout
                    ' holding eight or nine fields throws when reading field 8 or 9, which ends in
                    ' the Catch with the earlier fields already applied.
                    If arrProperty.Length >= 8 Then
                        strSelected_processes = Strings.Split(arrProperty(0), Path.PathSeparator)
                        intTime_span_minutes = arrProperty(1)
                        intSplitter_show_distance = arrProperty(2)
                        bolHorizontal = arrProperty(3)
                        bolShow_legend = arrProperty(4)

                        Dim arrKVPManual As String() = Strings.Split(arrProperty(5), separator_kvp)

                        For index As Integer = 0 To arrKVPManual.Length - 1
                            Dim strKeyValuePair As String = arrKVPManual(index)
                            If strKeyValuePair <> "" Then
                                Dim arrKVPPair As String() = Strings.Split(strKeyValuePair, separator_kvp2)
                                ' As in the file branch, keys already in the dictionary are
                                ' overwritten here.
                                ' Values are stored as PointF text, for example "{X=80,
                                ' Y=20}". Braces, letters and '=' are stripped, and the rest
                                ' is split on the comma into "80" and " 20".
                                Dim strValues As String() = Strings.Split(Regex.Replace(arrKVPPair(1), "[\{\}a-zA-Z=]", ""), ",")
                                dictAccepted_manual_values(arrKVPPair(0)) = New PointF(Convert.ToDouble(strValues(0), Globalization.CultureInfo.InvariantCulture), Convert.ToDouble(strValues(1), Globalization.CultureInfo.InvariantCulture))
                            End If
                        Next

                        strBackground_color = arrProperty(6)
                        strStrip_color = arrProperty(7)
                        bolShow_current_value = arrProperty(8)
                        bolShow_y_axis = arrProperty(9)
                    End If
                End If

            Catch ex As Exception
                modShared.logg("Exception in frmLivedata - load_settings, load from database: " & ex.Message)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' On a non-edit dashboard object, a user close becomes a minimise. Any other close of a
    ''' standalone form writes the time span file, which does not create the directory first.
    ''' </summary>
    Private Sub frmProcess_data_live_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If e.CloseReason = CloseReason.UserClosing And Not bolEdit_mode And bolDashboard Then
                e.Cancel = True
                DirectCast(sender, frmLivedata).WindowState = FormWindowState.Minimized
            Else
                If Not bolDashboard Then
                    My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmProcess_data_live_Closing: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Skips the tick's fetch while one is still running, so fetches never overlap.
    ''' </summary>
    Private Sub timAdd_series_Tick(sender As Object, e As EventArgs) Handles timAdd_series.Tick
        timAdd_series.Enabled = False
        If Not bwData_loader.IsBusy Then
            bwData_loader.RunWorkerAsync()
        End If
        timAdd_series.Enabled = True
    End Sub
    ''' <summary>
    ''' The suggested file name is the current time without colons plus the title. The chosen
    ''' extension decides the export: PDF is stretched to the page, while PNG saves the chart image.
    ''' Any other extension exports nothing.
    ''' </summary>
    Public Sub export_chart()
        Try
            Dim dlgSave As SaveFileDialog = New SaveFileDialog()
            dlgSave.AddExtension = True
            dlgSave.DefaultExt = "pdf"
            dlgSave.Filter = "PDF(*.pdf) | *.pdf|PNG(*.png) | *.png"
            dlgSave.Title = strSave_as
            dlgSave.InitialDirectory = "C:"
            dlgSave.FileName = Replace(Now.ToString, ":", "") & " " & strForm_title
            Dim dlgResult As DialogResult = dlgSave.ShowDialog()

            If dlgResult = System.Windows.Forms.DialogResult.OK Then
                If dlgSave.FileName.EndsWith(".pdf") Then
                    chartLivedata.OptionsPrint.SizeMode = PrintSizeMode.Stretch
                    chartLivedata.ExportToPdf(dlgSave.FileName.ToString)
                ElseIf dlgSave.FileName.EndsWith(".png") Then
                    Me.chartLivedata.ExportToImage(dlgSave.FileName.ToString, Imaging.ImageFormat.Png)
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - export_chart, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the value panel so its overflow check uses the new height.
    ''' </summary>
    Private Sub frmProcess_data_live_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        display_min_max_components()
    End Sub
    Public Sub reset_min_max()
        Try
            For Each kvp As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
                kvp.Value.reset_min_max()
            Next
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - reset_min_max, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' A one-shot kick-off: it disables itself, then starts polling at intChart_update_rate.
    ''' </summary>
    Private Sub TmrStartform_Tick(sender As Object, e As EventArgs) Handles tmrStartform.Tick
        tmrStartform.Enabled = False
        timAdd_series.Interval = intChart_update_rate
        timAdd_series.Start()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It requests values only for visible items' record numbers and
    ''' leaves the result in dsTemporary_subscription_data; with no visible items it sets Nothing,
    ''' so add_to_series returns straight away.
    ''' </summary>
    Private Sub bwData_loader_DoWork(sender As Object, e As DoWorkEventArgs) Handles bwData_loader.DoWork
        Try
            Dim list_ids As New List(Of Integer)
            For Each kvp As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                If kvp.Value.bolVisible Then
                    list_ids.Add(kvp.Value.intRecord_no)
                End If
            Next

            If list_ids.Count <> 0 Then
                dsTemporary_subscription_data = objws.fensavo_get_opc_process_values_16_1_17(strCompany_id, strCompany_key, list_ids.ToArray())
            Else
                dsTemporary_subscription_data = Nothing
            End If
        Catch ex As Exception
            dsTemporary_subscription_data = Nothing
            modShared.logg("Exception in frmLivedata - bwData_loader_DoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' BeginInit here is paired with the EndInit in add_to_series' Finally. When a close is
    ''' pending, calling Close again reruns FormClosing, which now finds the worker idle and lets
    ''' the form close.
    ''' </summary>
    Private Sub bwData_loader_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bwData_loader.RunWorkerCompleted
        Try
            If Not bolExit_pending Then
                Dim test As DateTime = Now
                Me.chartLivedata.BeginInit()
                add_to_series()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - bwData_loader_RunWorkerCompleted, message: " & ex.Message)
        Finally
            timAdd_series.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Only a user close that is not turned into a minimize stops the timers. If a fetch is still
    ''' running, the close is cancelled and
    ''' repeated from RunWorkerCompleted.
    ''' </summary>
    Private Sub frmProcess_data_live_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            modShared.logg("Closing down application.")
            If e.CloseReason = CloseReason.UserClosing AndAlso Not (Not bolEdit_mode And bolDashboard) Then
                modShared.logg("frmLivedata - FormClosing disable all timers.")
                'Disable all timers otherwise they will try and start another backgroundworker and possible erase data from the file.
                timAdd_series.Enabled = False
                timAdjust_y_axis.Interval = 5
                timAdjust_y_axis.Enabled = False
                timPrint_buffers.Enabled = False

                If bwData_loader.IsBusy Then
                    e.Cancel = True
                    bolExit_pending = True
                Else
                    modShared.logg("frmLivedata - FormClosing No Backgroundworkers are active. Closing.")
                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - FormClosing, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the line between widths 1 and 3 to highlight a series; the argument is used as a
    ''' series name, and hidden series are left unchanged.
    ''' </summary>
    Private Sub Min_max_component_clicked(process_address As String)
        Dim srs As Series
        Try

            srs = chartLivedata.Series(process_address)
            If Not srs Is Nothing Then
                Dim LineSeriesView As LineSeriesView = srs.View
                If srs.Visible = True Then
                    If LineSeriesView.LineStyle.Thickness = 3 Then
                        LineSeriesView.LineStyle.Thickness = 1
                    Else
                        LineSeriesView.LineStyle.Thickness = 3
                    End If
                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception in Min_max_component_clicked, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rotating the diagram swaps which side holds the time axis, so pane sizes are recalculated. X
    ''' labels are upright (90°) in the horizontal layout and flat when rotated.
    ''' </summary>
    Private Sub toggle_horizontal()
        Try

            Dim diagram As XYDiagram = chartLivedata.Diagram
            If Not diagram Is Nothing Then
                diagram.Rotated = Not bolHorizontal

                If bolHorizontal Then
                    diagram.PaneLayoutDirection = PaneLayoutDirection.Vertical
                Else
                    diagram.PaneLayoutDirection = PaneLayoutDirection.Horizontal
                End If

                calculate_axis_pane()
                diagram.AxisX.Label.Angle = IIf(bolHorizontal, 90, 0)
            End If

        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - toggle_horizontal, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_settings_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_settings.DoWork
        Try
            get_process_names()
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - bgwLoad_settings_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the one-shot timer that begins polling, even when loading the names failed.
    ''' </summary>
    Private Sub bgwLoad_settings_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_settings.RunWorkerCompleted

        Try
            tmrStartform.Enabled = True
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - bgwLoad_settings_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On dashboards, the first click opens the positioning form; the flag prevents a second one.
    ''' In edit mode, the creator's click reloads limits and opens the settings form once, handing
    ''' it the form's own item dictionary object rather than a copy. Later clicks only bring the
    ''' existing settings form forward.
    ''' </summary>
    Private Sub ChartControl_Click(sender As System.Object, e As System.EventArgs) Handles chartLivedata.Click

        Try
            If (bolDashboard And Not bolDashboard_settings_exist) Then
                Dim strHeader As String = modShared.tlFensavo.Tl(2653) & " - " & machine_id 'live_data
                frmDashboard_settings = New frmDashboard_object_settings(Me, False, strHeader)
                frmDashboard_settings.load_location_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
                frmDashboard_settings.Show(Me)
                bolDashboard_settings_exist = True
            End If

            If bolEdit_mode And bolCreator Then
                load_acceptable_values()
                If Not bolSetting_exist Then
                    frmSettings = New frmProcess_data_live_settings(Me, strForm_title, strBackground_color, strStrip_color, bolShow_current_value, bolShow_y_axis, bolETouch)
                    frmSettings.bolHorizontal = bolHorizontal
                    frmSettings.dsAccepted_limits = dsAccepted_limits
                    frmSettings.time_span = Time_span
                    frmSettings.dictLivedata_items = dictLivedata_items
                    bolSetting_exist = True
                    frmSettings.Show(Me)
                End If
                frmSettings.Select()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - ChartControl_Click, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the same fields load_settings reads and returns True once all of them are written. A
    ''' failure while serialising the manual limits is logged without clearing that result.
    ''' </summary>
    Public Function save_settings() As Boolean
        Dim bolSaved As Boolean = False
        If Not bolDashboard Then
            Try
                Dim processes As String = ""
                For Each kvp As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                    If kvp.Value.bolVisible Then
                        processes += kvp.Value.strProcess_address & Path.PathSeparator
                    End If
                Next

                ' Drops the trailing separator; the dashboard branch keeps it, and its trailing
                ' empty element matches no address on load.
                If processes.Length > 0 Then processes = processes.Substring(0, processes.Length - 1)

                If Not My.Computer.FileSystem.DirectoryExists(strFile_path) Then IO.Directory.CreateDirectory(strFile_path)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_selected_processes, processes, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_splitter_distance, intSplitter_show_distance.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_horizontal_vertical_chart, bolHorizontal.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_hide_legend_chart, bolShow_legend.ToString, False)

                Try
                    Dim strManual_values As String = ""
                    For Each kvp As KeyValuePair(Of String, PointF) In dictAccepted_manual_values
                        ' Invariant culture keeps the decimal point as ".", matching the invariant
                        ' Single.Parse in load_settings; for example, P1 with (80, 20) becomes
                        ' "P1;-;80;-;20:-:".
                        strManual_values += kvp.Key & separator_kvp2 & kvp.Value.X.ToString(Globalization.CultureInfo.InvariantCulture) & separator_kvp2 & kvp.Value.Y.ToString(Globalization.CultureInfo.InvariantCulture) & separator_kvp
                    Next
                    My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_dict_accepted_manual, strManual_values, False)
                Catch ex As Exception
                    modShared.logg("Exception in frmLivedata - save_settings, could not serialize dictionary, message: " & ex.Message)
                End Try

                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_background_color, strBackground_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_strip_color, strStrip_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_current_value, bolShow_current_value.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & machine_id & "_" & strFile_name_show_y_axis, bolShow_y_axis.ToString, False)


                bolSaved = True
            Catch ex As Exception
                modShared.logg("Exception in frmLivedata - save_settings, save to file, message: " & ex.Message)
            End Try
        Else

            Try
                Dim processes As String = ""
                For Each kvp As KeyValuePair(Of String, clsLivedata_item) In dictLivedata_items
                    If kvp.Value.bolVisible Then
                        processes += kvp.Value.strProcess_address & Path.PathSeparator
                    End If
                Next

                ' Field order must match the indexes load_settings reads, and Booleans are written
                ' as "True"/"False" for the implicit conversion back.
                processes += separator_settings
                processes += intTime_span_minutes.ToString & separator_settings
                processes += intSplitter_show_distance.ToString & separator_settings
                processes += bolHorizontal.ToString & separator_settings
                processes += bolShow_legend.ToString & separator_settings
                For Each kvp As KeyValuePair(Of String, PointF) In dictAccepted_manual_values
                    ' The "{X=.., Y=..}" form, in invariant culture, is what load_settings strips with
                    ' its regex.
                    processes += kvp.Key & separator_kvp2 & "{X=" & kvp.Value.X.ToString(Globalization.CultureInfo.InvariantCulture) & ", Y=" & kvp.Value.Y.ToString(Globalization.CultureInfo.InvariantCulture) & "}" & separator_kvp
                Next
                processes += separator_settings
                processes += strBackground_color & separator_settings
                processes += strStrip_color & separator_settings
                processes += bolShow_current_value.ToString & separator_settings
                processes += bolShow_y_axis.ToString

                objws.fensavo_update_dashboard_objects_20_0_24(strCompany_id, strCompany_key, strOwner, object_id, strName, strDescription,
                                                                strType, -1, -1, machine_id, processes, "", -1, False, "", Nothing, "", False,
                                                                "", "", -1, -1, "", "", False, "")

                bolSaved = True


            Catch ex As Exception
                modShared.logg("Exception in frmLivedata - save_settings, save to database, message: " & ex.Message)
            End Try


        End If
        Return bolSaved
    End Function
    ''' <summary>
    ''' Re-reads the stored settings and reapplies orientation, span, legend and axes; the chart's
    ''' series and items are left as they are.
    ''' </summary>
    Public Sub restore_settings()
        load_settings()

        toggle_horizontal()
        update_time_span()
        update_legend()
        adjust_y_axis()
    End Sub
    ''' <summary>
    ''' Sizes the chart to end where the value panel starts, and shows or collapses the panel. With
    ''' the panel at x 600, the chart at 10 and a panel width of 150, the chart is 590 wide and the
    ''' column 155, or 175 with a scrollbar. Hiding the legend makes the chart 740 wide with a
    ''' zero-width column.
    ''' </summary>
    Private Sub update_legend()
        Try
            Dim dchAddedWidth As Integer = 0
            ' The flag is consumed here, so the extra 20 px applies only until the next panel
            ' rebuild sets it again.
            If scroll_visible Then
                scroll_visible = False
                dchAddedWidth = 20
            End If
            Dim chartLocationX As Integer = pnlCurrent_value_panel.Location.X - chartLivedata.Location.X
            Dim panelWidth As Integer = pnlCurrent_value_panel.Width + 5 + dchAddedWidth

            If Not bolShow_legend Then
                chartLocationX += pnlCurrent_value_panel.Width
                panelWidth = 0
            End If

            pnlCurrent_value_panel.Visible = bolShow_legend
            tblpGraph_min_max.ColumnStyles(1).Width = panelWidth
            chartLivedata.Width = chartLocationX
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - ChartControl_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unchecking removes the series and its same-named pane and decrements number_of_series,
    ''' keeping it equal to the pane count. Checking only marks the item visible; the next fetch
    ''' includes its record number, and add_values then creates the series.
    ''' </summary>
    Private Sub selected_graph_updated_2(name As String, checked As Boolean) Handles frmSettings.selected_rows_changed_2
        Try
            If Me.dictLivedata_items.ContainsKey(name) Then
                dictLivedata_items(name).bolVisible = checked

                If checked = False And Me.chartLivedata.Series(name) IsNot Nothing Then
                    Me.chartLivedata.Series.Remove(Me.chartLivedata.Series(name))
                    CType(Me.chartLivedata.Diagram, XYDiagram).Panes.Remove(CType(Me.chartLivedata.Diagram, XYDiagram).Panes(name))
                    number_of_series -= 1
                    calculate_axis_pane()
                End If

            End If
            adjust_y_axis()
            display_min_max_components()
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - selected_graph_updated_2, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' "Automatic" is ignored here because it is also a palette entry in the settings form. Other
    ''' names recolour the default pane and every series pane.
    ''' </summary>
    Private Sub selected_background_color_changed(color As String) Handles frmSettings.background_color_changed
        If color <> "Automatic" Then 'Viktigt kolla automatic här, är också en färg i vektorn.
            strBackground_color = color
            If Not CType(chartLivedata.Diagram, XYDiagram) Is Nothing Then
                CType(chartLivedata.Diagram, XYDiagram).DefaultPane.BackColor = System.Drawing.Color.FromName(strBackground_color)


                For Each pane As XYDiagramPane In CType(chartLivedata.Diagram, XYDiagram).Panes
                    pane.BackColor = System.Drawing.Color.FromName(strBackground_color)
                Next
            End If
        End If

    End Sub
    ''' <summary>
    ''' The strips are rebuilt in adjust_y_axis, which is what applies the new colour.
    ''' </summary>
    Private Sub selected_strip_color_changed(color As String) Handles frmSettings.strip_color_changed
        If color <> "Automatic" Then
            strStrip_color = color
            adjust_y_axis()
        End If

    End Sub

    ''' <summary>
    ''' Closes an open settings form before announcing the close; IsHandleCreated avoids closing one
    ''' whose window was never created.
    ''' </summary>
    Private Sub Process_data_live_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            If Not frmSettings Is Nothing Then
                If frmSettings.IsHandleCreated Then
                    frmSettings.Close()
                End If
            End If
            RaiseEvent form_closing()
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - Process_data_live_Closing, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only keys already known from the item list or limits are updated. The change shows at the
    ''' next adjust_y_axis, which the timer runs within five seconds.
    ''' </summary>
    Private Sub manual_min_max_changed(name As String, value As PointF) Handles frmSettings.manual_min_max_changed
        If dictAccepted_manual_values.ContainsKey(name) Then
            dictAccepted_manual_values(name) = value
        End If
    End Sub
    ''' <summary>
    ''' Clearing the flag lets the next chart click create a fresh settings form; a failed save is
    ''' reported to the user.
    ''' </summary>
    Private Sub frmSettings_save_settings() Handles frmSettings.save_settings
        bolSetting_exist = False


        If Not save_settings() Then
            MsgBox(modShared.tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, modShared.tlFensavo.Tl(3534)) 'Alla ändringar har ej sparats med rätt vyer.
        End If

    End Sub
    Private Sub frmSettings_save_restore_settings() Handles frmSettings.restore_settings
        bolSetting_exist = False

        restore_settings()
    End Sub
    ''' <summary>
    ''' Pushes the choice to every panel control, including those of hidden series.
    ''' </summary>
    Private Sub set_min_max_display_value(current As Boolean) Handles frmSettings.set_min_max_current
        bolShow_current_value = current
        update_min_max_show_current_value()
    End Sub
    Private Sub update_min_max_show_current_value()
        For Each kvp As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
            kvp.Value.show_current_value = bolShow_current_value
        Next
    End Sub
    ''' <summary>
    ''' Sets the field and reapplies the layout, the same effect as the Horizontal property.
    ''' </summary>
    Private Sub update_horizontal_settings(value As Boolean) Handles frmSettings.set_horizontal
        bolHorizontal = value
        toggle_horizontal()
    End Sub
    ''' <summary>
    ''' Despite its name, this handles the form's Resize; pane sizes follow the new chart size.
    ''' </summary>
    Private Sub chartLivedata_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        calculate_axis_pane()
    End Sub
    Private Sub set_show_y_axis(value As Boolean) Handles frmSettings.set_show_y_axis
        bolShow_y_axis = value
        adjust_y_axis()
    End Sub

    ''' <summary>
    ''' Nothing converts to 0, which is FormWindowState.Normal, so a double click toggles between
    ''' normal and maximised and does nothing while minimised.
    ''' </summary>
    Private Sub chartLivedata_DoubleClick(sender As Object, e As EventArgs) Handles chartLivedata.DoubleClick
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            If Me.WindowState = Nothing Then
                Me.WindowState = FormWindowState.Maximized
            End If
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
    ''' Keeps the dashboard positioning form aligned with this form whenever it moves or resizes.
    ''' </summary>
    Private Sub frmDashboard_object_viewer_Resize(sender As Object, e As EventArgs) Handles Me.Resize, Me.Move
        Try
            If bolDashboard_settings_exist And bolDashboard Then
                frmDashboard_settings.load_location_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmLive_data - frmDashboard_object_viewer_Resize, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The positioning form drives this form's bounds, and the Resize/Move handler then echoes them
    ''' back to it.
    ''' </summary>
    Private Sub update_position(xpos As Integer, ypos As Integer, width As Integer, height As Integer) Handles frmDashboard_settings.update_position_and_size
        Me.Location = New Point(xpos, ypos)
        Me.Width = width
        Me.Height = height
    End Sub
    ''' <summary>
    ''' Places the dashboard form directly below the settings form, at the same width.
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
    ''' A layer number outside 1 to 5 hides the form, since bolVisible stays False.
    ''' </summary>
    Public Sub show_layer(layer As Integer)
        Try
            Dim bolVisible As Boolean = False
            Select Case layer
                Case 1
                    bolVisible = bolVisibleInLayer1
                Case 2
                    bolVisible = bolVisibleInLayer2
                Case 3
                    bolVisible = bolVisibleInLayer3
                Case 4
                    bolVisible = bolVisibleInLayer4
                Case 5
                    bolVisible = bolVisibleInLayer5
            End Select

            If bolVisible Then
                MyBase.Show()
            Else
                MyBase.Hide()
            End If
        Catch ex As Exception
            modShared.logg("exception in frmLivedata - show_layer, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The buttons go to column 0, rows 0 and 1, matching the two rows display_min_max_components
    ''' reserves before the series controls.
    ''' </summary>
    Private Sub add_etouch_buttons()
        Dim button_group_datas As New DevExpress.XtraEditors.SimpleButton
        button_group_datas.Dock = DockStyle.Fill
        button_group_datas.Text = tlFensavo.Tl(4460) 'Gruppdata
        AddHandler button_group_datas.Click, AddressOf to_parent


        Dim button_close As New DevExpress.XtraEditors.SimpleButton
        button_close.Dock = DockStyle.Fill
        button_close.Text = tlFensavo.Tl(792) 'Stäng
        AddHandler button_close.Click, AddressOf close_form

        pnlCurrent_value_panel.Controls.Add(button_group_datas, 0, 0)
        pnlCurrent_value_panel.Controls.Add(button_close, 0, 1)
    End Sub

    Private Sub close_form()
        Me.Close()
    End Sub
    Private Sub to_parent()
        Try
            'Formen skickas till parent tillsammans med alla andra viktiga värden.
            Me.SendToBack()
            RaiseEvent return_to_owner()
        Catch ex As Exception
            modShared.logg("Exception in frmLivedata - to_parent, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only stores the flags; show_layer applies them when a layer is chosen.
    ''' </summary>
    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean)
        Try
            Me.bolVisibleInLayer1 = layer1
            Me.bolVisibleInLayer2 = layer2
            Me.bolVisibleInLayer3 = layer3
            Me.bolVisibleInLayer4 = layer4
            Me.bolVisibleInLayer5 = layer5
        Catch ex As Exception
            modShared.logg("exception occured in frmDashboard_object_viewer - updateObject, message: " & ex.Message)
        End Try

    End Sub
End Class
