' Shows live process values for one machine as a DevExpress line chart, with one stacked pane and
' one private Y axis per process, next to a grid of ucMinMaxDisplay tiles. On load, settings come
' from per-company-and-machine files or, for a dashboard object, from a packed layout string. A
' background worker then fetches the process list, and when it finishes a start timer launches a
' one-second poll. Each poll runs a second worker that asks objws for the checked processes; its
' completion handler appends points, trims those older than the time span and slides the X range.
' A five-second timer refits the Y ranges and accepted-limit strips, and settings-form events
' change selection, colors and layout.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc
Public Class frmProcess_data_live
    Dim dtProcess_data_table As DataTable
    ''' <summary>
    ''' Latest poll result. bolData_loader writes it on its worker thread and add_to_series reads it
    ''' on the UI thread after the worker completes. It is Nothing when nothing is checked or the
    ''' call failed.
    ''' </summary>
    Dim dsTemporary_subscription_data As DataSet
    Dim objws As New Service1()
    ''' <summary>
    ''' Nine colors handed out round-robin by get_color; index 9 wraps back to Blue.
    ''' </summary>
    Dim palette() As Color = {Color.Blue, Color.YellowGreen, Color.Red, Color.Green, Color.Orange,
        Color.DarkCyan, Color.LimeGreen, Color.Purple, Color.Black}
    Dim bolColored As Boolean = False
    ''' <summary>
    ''' One min/max tile per series name. create_series creates them and they stay here until the
    ''' form closes, even after their series is removed.
    ''' </summary>
    Dim dictMin_max_current_controls As Dictionary(Of String, ucMinMaxDisplay) = New Dictionary(Of String, ucMinMaxDisplay)
    Dim dictShow_parameter As New Dictionary(Of String, Boolean)
    ''' <summary>
    ''' Decimal places per process address; create_series falls back to 2 for names not listed here.
    ''' </summary>
    Dim dictDecimals As New Dictionary(Of String, Integer)
    Dim dictTool_tip As New Dictionary(Of String, DevExpress.Utils.ToolTipController)
    ''' <summary>
    ''' Every known process with its checked flag. The checked ones are what each poll requests and
    ''' what save_settings stores.
    ''' </summary>
    Public lstProcess_list As New List(Of ProcessListItem)
    ''' <summary>
    ''' Scratch table reused by the single-value add_values overload. Its columns are rebuilt on
    ''' every call because the value column is named after the series.
    ''' </summary>
    Dim dtConvert_add_values As New DataTable
    Dim rwConvert_add_values_row As DataRow
    Dim srsTemp_add_value_series As Series
    Dim srsNew_series() As SeriesPoint
    ''' <summary>
    ''' Milliseconds between polls, applied to timAdd_series when tmrStartform fires.
    ''' </summary>
    Dim intChart_update_rate As Integer = 1000
    Dim dictId_dictionary As New Dictionary(Of String, String)
    ''' <summary>
    ''' Set once the first series passes 50 points, so add_values forces adjust_y_axis only once for
    ''' all series together.
    ''' </summary>
    Dim bolAdjusted As Boolean = False
    ''' <summary>
    ''' Window width in seconds, derived from intTime_span_minutes by update_time_span and used both
    ''' for trimming points and for the X range.
    ''' </summary>
    Dim intTime_span_seconds As Integer
    Dim intTime_span_minutes As Integer
    ''' <summary>
    ''' Settings files go under user_files/live_data below the working directory, one file per
    ''' setting, named company_machine_setting.cnf.
    ''' </summary>
    Dim strFile_path As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "user_files" & System.IO.Path.DirectorySeparatorChar & "live_data"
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
    ''' Process addresses chosen last time; get_process_names checks the list items whose name
    ''' appears in this array.
    ''' </summary>
    Dim strSelected_processes() As String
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
    Dim strName As String = ""
    Dim strDescription As String
    Dim strType As String
    Dim strLayout As String
    ''' <summary>
    ''' Separates the ten fields of the dashboard layout string that save_settings builds and
    ''' load_settings splits.
    ''' </summary>
    Dim separator_settings As String = ":;:"
    ''' <summary>
    ''' Ends each manual-limit entry inside layout field 5; separator_kvp2 sits between the key and
    ''' its PointF text.
    ''' </summary>
    Dim separator_kvp As String = ":-:"
    Dim separator_kvp2 As String = ";-;"
    Dim bolShow_accepted_limits As Boolean = True
    Dim bolShow_current_value As Boolean = False
    Dim bolShow_y_axis As Boolean = False
    Dim intMax_y_axis_interval_seconds As Integer = 30
    ''' <summary>
    ''' Raw limits table from the FensavoJsonSendData request, refreshed by load_acceptable_values
    ''' on load and on each chart click in edit mode.
    ''' </summary>
    Public dsAccepted_limits As DataSet
    ''' <summary>
    ''' Limits from the service per process address: X holds the upper and Y the lower limit, and
    ''' (0,0) means none.
    ''' </summary>
    Dim dictAccepted_values As Dictionary(Of String, System.Drawing.PointF) = New Dictionary(Of String, System.Drawing.PointF)
    ''' <summary>
    ''' User-set limits in the same form, X upper and Y lower. adjust_y_axis prefers them over the
    ''' service limits whenever X differs from Y.
    ''' </summary>
    Public dictAccepted_manual_values As Dictionary(Of String, System.Drawing.PointF) = New Dictionary(Of String, Drawing.PointF)
    Public object_id As Integer
    Dim strBackground_color As String = "White"
    Dim strStrip_color As String = "LightBlue"
    ''' <summary>
    ''' True while the settings form is open, so a chart click brings it forward instead of showing
    ''' it again.
    ''' </summary>
    Public bolSetting_exist As Boolean = False
    Dim bolEdit_mode As Boolean
    ''' <summary>
    ''' False only when a dashboard row names another owner; such a user cannot open the settings
    ''' form.
    ''' </summary>
    Dim bolCreator As Boolean = True
    Friend WithEvents frmSettings As frmProcess_data_live_settings
    Public Event form_closing()
    ''' <summary>
    ''' Count of panes added by create_series. It is used as the index of the pane for the next new
    ''' series, so it has to shrink whenever a pane is removed.
    ''' </summary>
    Dim number_of_series As Integer = 0
    ''' <summary>
    ''' Next palette index for series created with color Automatic. It only grows, so a series that
    ''' is removed and added again gets a new color.
    ''' </summary>
    Dim intColor_counter As Integer = 0

    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the orientation redraws at once: rotation, pane direction, pane sizes and label
    ''' angle all follow.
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
    ''' Value is in minutes. The setter recomputes intTime_span_seconds, which the next poll uses
    ''' for trimming and for the X window.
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

    ''' <summary>
    ''' The setter shows or hides the tile panel and resizes the chart to match.
    ''' </summary>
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

    ''' <summary>
    ''' A dashboard row switches the form into dashboard mode, where settings live in the row's
    ''' layout_1 text instead of in files. Company, key and machine come from the arguments. When
    ''' company or key is empty they come from the command line instead, in that order. translate
    ''' builds the title from the machine id, so it runs after both.
    ''' </summary>
    Public Sub New(ByVal company As String, ByVal key As String, Optional ByVal machine As String = "", Optional mdi As Boolean = False, Optional edit_mode As Boolean = True,
                  Optional ByVal row As DataRow = Nothing, Optional ByVal user As String = "")

        ' This call is required by the designer.
        InitializeComponent()
        bolMdi = mdi
        bolEdit_mode = edit_mode
        If row IsNot Nothing Then
            Try
                bolDashboard = True
                ' A failure reading any column is swallowed. The fields read so far keep their
                ' values, the later ones keep their defaults, and bolDashboard is already True.
                strOwner = IIf(IsDBNull(row.Item("username")), "", row.Item("username"))
                object_id = IIf(IsDBNull(row.Item("record_no")), "", row.Item("record_no"))
                strName = IIf(IsDBNull(row.Item("name")), "", row.Item("name"))
                strDescription = IIf(IsDBNull(row.Item("description")), "", row.Item("description"))
                strType = IIf(IsDBNull(row.Item("object_type")), "", row.Item("object_type"))
                strLayout = IIf(IsDBNull(row.Item("layout_1")), "", row.Item("layout_1"))
                ' The user owns the object only when the given user name equals the row's
                ' username; the default empty user matches only an empty owner.
                bolCreator = user = strOwner
            Catch ex As Exception

            End Try
        End If

        ' And evaluates both sides; if either value is empty, control goes to the command-line
        ' branch.
        If company <> "" And key <> "" Then
            strCompany_id = company
            strCompany_key = key
            strMachine_id = machine
        ElseIf My.Application.CommandLineArgs.Count >= 2 Then
            strCompany_id = My.Application.CommandLineArgs(0).ToString
            strCompany_key = My.Application.CommandLineArgs(1).ToString
            If My.Application.CommandLineArgs.Count >= 3 Then
                strMachine_id = My.Application.CommandLineArgs(2).ToString
            Else
                strMachine_id = ""
            End If
        Else
            Me.Close()
        End If
        translate()
        Text = strForm_title

    End Sub

    ''' <summary>
    ''' Maps any index onto the palette with Mod: index 10 with nine colors gives 1, YellowGreen. VB
    ''' Mod keeps the sign of the dividend, so a negative index yields a negative remainder and
    ''' falls through to Gray.
    ''' </summary>
    Private Function get_color(index As Integer) As Color
        Dim col_index As Integer = -1
        Dim returnval As Color
        col_index = index Mod (palette.Length)
        If col_index >= 0 And col_index < palette.Length Then
            returnval = palette(col_index)
        Else
            returnval = Color.Gray
        End If
        Return returnval
    End Function

    ''' <summary>
    ''' The title is the dashboard name when one was given. Otherwise it is the machine id, prefixed
    ''' with two translated texts unless the form is an MDI child.
    ''' </summary>
    Private Sub translate()
        If strName = "" Then
            If bolMdi = False Then strForm_title = tlFensavo.Tl(3538) + " " + tlFensavo.Tl(1) + " "
            strForm_title += strMachine_id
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
    ''' Runs on the bgwLoad_settings worker thread. For each non-empty process_address from objws it
    ''' records decimals and adds a list item, checked when the address is in strSelected_processes.
    ''' It seeds zero limits only for addresses not yet known, so limits loaded earlier by
    ''' load_settings survive. Exceptions are logged, and whatever was already added stays.
    ''' </summary>
    Private Sub get_process_names()
        Try
            dictShow_parameter = New Dictionary(Of String, Boolean)
            Dim ds As DataSet = objws.fensavo_get_process_values_address(strCompany_id, strCompany_key, strMachine_id)
            If ds IsNot Nothing Then
                Dim tmp_process_name As String
                dtProcess_data_table = ds.Tables(0)
                ' The loop reads Rows, which keeps the table's stored order; this sort applies
                ' only to the DefaultView.
                dtProcess_data_table.DefaultView.Sort = "process_address ASC"
                Dim tmp_decimals As Integer
                For Each row As DataRow In dtProcess_data_table.Rows
                    tmp_process_name = row("process_address").ToString()
                    If Not IsDBNull(tmp_process_name) AndAlso String.IsNullOrEmpty(tmp_process_name) = False Then
                        If Not dictShow_parameter.ContainsKey(tmp_process_name) Then
                            dictShow_parameter.Add(tmp_process_name, True)
                        End If

                        Try
                            ' A missing or non-convertible no_of_decimals column falls back to two
                            ' decimals.
                            tmp_decimals = row("no_of_decimals")
                        Catch ex As Exception
                            tmp_decimals = 2
                        End Try

                        ' For a duplicate address the first decimals value wins, but a list item
                        ' is still added for every row.
                        If Not dictDecimals.ContainsKey(tmp_process_name) Then
                            dictDecimals.Add(tmp_process_name, tmp_decimals)
                        End If

                        Dim bolValue As Boolean = False
                        If Me.strSelected_processes IsNot Nothing Then
                            For Each strprc In strSelected_processes
                                If tmp_process_name = strprc Then
                                    logg("Found match for " & tmp_process_name)
                                    bolValue = True
                                    Exit For
                                End If
                            Next
                        End If
                        lstProcess_list.Add(New ProcessListItem(tmp_process_name, bolValue))
                        If Not dictAccepted_manual_values.ContainsKey(tmp_process_name) Then
                            dictAccepted_manual_values.Add(tmp_process_name, New PointF(0, 0))
                        End If
                        If Not dictAccepted_values.ContainsKey(tmp_process_name) Then
                            dictAccepted_values.Add(tmp_process_name, New PointF(0, 0))
                        End If
                    End If
                Next
            End If
            Return
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - get_process_names, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread from bwData_loader_RunWorkerCompleted, which calls BeginInit first;
    ''' the Finally here ends it. Each row's value is stamped with the local current time rather
    ''' than its own date, appended through add_values and fed to its tile. The row dates only show
    ''' whether at least one value arrived, which is the condition for sliding the X window to the
    ''' range from now minus the span up to now.
    ''' </summary>
    Private Sub add_to_series()
        Try
            Dim max_last_value_date As DateTime = DateTime.MinValue
            Dim tmp_process_name As String
            Dim tmp_last_process_value As Double
            Dim tmp_last_date As DateTime
            Dim tmp_color As String
            If dsTemporary_subscription_data Is Nothing Then Return
            If dsTemporary_subscription_data.Tables.Count < 1 Then Return
            tmp_color = "Automatic"
            For Each row As DataRow In dsTemporary_subscription_data.Tables(0).Rows
                tmp_process_name = row.Item("process_address")
                ' Date.Parse throws on a null or unparseable date, and the Catch then skips the
                ' rest of the batch.
                tmp_last_date = Date.Parse(row.Item("last_process_value_date"))
                Dim sLastproc = ""
                ' Commas become dots and the text is parsed with the invariant culture, so 12,5 is
                ' read as 12.5. A null value leaves an empty string, which fails to parse and
                ' marks the tile with notify_error.
                If IsDBNull(row.Item("last_process_value")) = False Then sLastproc = row.Item("last_process_value").ToString().Replace(",", ".")
                ' Without a color column every row is drawn with Automatic; with one, a null entry
                ' also means Automatic.
                If (row.Table.Columns.Contains("color")) Then
                    If Not (IsDBNull(row.Item("color"))) Then
                        tmp_color = row.Item("color")
                    Else
                        tmp_color = "Automatic"
                    End If
                End If
                If Double.TryParse(sLastproc, Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture, tmp_last_process_value) Then
                    add_values(tmp_process_name, DateAndTime.Now, tmp_last_process_value, tmp_color)
                    If tmp_last_date.ToLocalTime > max_last_value_date Then
                        max_last_value_date = tmp_last_date.ToLocalTime
                    End If
                    If (dictMin_max_current_controls(tmp_process_name) IsNot Nothing) Then
                        dictMin_max_current_controls(tmp_process_name).add_value(tmp_last_process_value)
                    End If
                Else
                    If dictMin_max_current_controls.ContainsKey(tmp_process_name) AndAlso dictMin_max_current_controls(tmp_process_name) IsNot Nothing Then
                        dictMin_max_current_controls(tmp_process_name).notify_error()
                    End If
                End If
            Next

            'required when using Date on x-axis
            'if not, the x-axis will eventually have a data range
            'where the min value is later than the max value
            Dim xydiagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
            If xydiagram IsNot Nothing Then
                If xydiagram.AxisX.DateTimeScaleOptions.MeasureUnit = DateTimeMeasureUnit.Millisecond OrElse xydiagram.AxisX.DateTimeScaleOptions.ScaleMode = ScaleMode.Continuous Then
                    If max_last_value_date > DateTime.MinValue Then
                        ' Example: with a 5-minute span the axis shows the last 300 seconds ending
                        ' now, so the chart scrolls even when no point is newer.
                        xydiagram.AxisX.WholeRange.SetMinMaxValues(DateTime.Now().AddSeconds(-intTime_span_seconds), DateAndTime.Now)
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in timAdd_series, message: " & ex.Message)
        Finally
            chartLivedata.EndInit()
        End Try
    End Sub
    ''' <summary>
    ''' Hides the primary Y axis and turns off its auto range, since every series gets its own
    ''' secondary Y axis in create_series and adjust_y_axis. It ends with toggle_horizontal so that
    ''' rotation and pane sizes match the loaded orientation.
    ''' </summary>
    Private Sub initialize_Chart()
        Dim xydiagram As XYDiagram = CType(chartLivedata.Diagram, XYDiagram)
        If xydiagram IsNot Nothing Then
            xydiagram.AxisX.DateTimeScaleOptions.ScaleMode = ScaleMode.Continuous
            xydiagram.AxisX.DateTimeScaleOptions.GridAlignment = DateTimeGridAlignment.Second
            xydiagram.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.False
            xydiagram.AxisY.WholeRange.Auto = False
            xydiagram.DefaultPane.BackColor = Drawing.Color.FromName(strBackground_color)
            xydiagram.DefaultPane.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid

            toggle_horizontal()

        End If
        ' The crosshair shows one common label for all series, without axis labels or lines, and
        ' only highlights points; tooltips end up enabled.
        chartLivedata.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
        chartLivedata.CrosshairOptions.CrosshairLabelMode = CrosshairLabelMode.ShowCommonForAllSeries
        chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.False
        chartLivedata.SeriesSorting = DevExpress.XtraCharts.SortingMode.Descending
        chartLivedata.RuntimeHitTesting = True
        chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.True
        chartLivedata.CrosshairOptions.ShowArgumentLabels = False
        chartLivedata.CrosshairOptions.ShowValueLabels = False
        chartLivedata.CrosshairOptions.HighlightPoints = True
        chartLivedata.CrosshairOptions.ShowValueLine = False
        chartLivedata.CrosshairOptions.ShowArgumentLine = False
        ToolTipController.ShowBeak = True
    End Sub

    ''' <summary>
    ''' Counts the points older than now minus the span. This relies on points being in ascending
    ''' time order, which holds because each poll appends at the current time. One old point is kept
    ''' so the line still reaches the left edge: 10 points with 4 older than the window remove the
    ''' first 3. If every point is old, all of them go. A name not in the chart is caught and
    ''' logged.
    ''' </summary>
    Private Sub remove_last(ByVal strSerie_name As String)
        'remove all points older than the time span
        Try
            'remove a few points from the current range, if there are enough points available.
            Dim s As Series = chartLivedata.Series(strSerie_name)
            Dim max_datetime As DateTime = DateAndTime.Now - New TimeSpan(0, 0, 0, intTime_span_seconds)
            Dim minIndex As Integer = 0
            For Each point As SeriesPoint In s.Points
                If point.DateTimeArgument < max_datetime Then
                    minIndex = minIndex + 1
                End If
            Next
            If minIndex < s.Points.Count Then minIndex = minIndex - 1
            If minIndex > 0 Then s.Points.RemoveRange(0, minIndex)
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - remove_last, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies remove_last to each series in the chart.
    ''' </summary>
    Private Sub remove_all_last()
        For Each serie As Series In chartLivedata.Series
            remove_last(serie.Name)
        Next
    End Sub
    ''' <summary>
    ''' Example: 5 minutes gives 300 seconds, and zero or negative minutes fall back to 30 seconds.
    ''' A product too large for Integer raises OverflowException, which is logged while the old
    ''' seconds value stays.
    ''' </summary>
    Private Sub update_time_span()
        Try
            intTime_span_seconds = intTime_span_minutes * 60
            If (intTime_span_seconds <= 0) Then intTime_span_seconds = 30
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - update_time_span, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Takes a table with a Date column and a column named after the series. A series not yet in
    ''' the chart is created with all rows, and then the panes are resized. An existing series is
    ''' first trimmed to the window and then gets the rows as new points. The first time any series
    ''' passes 50 points the Y axes are fitted once; after that, timAdjust_y_axis keeps them
    ''' current.
    ''' </summary>
    Sub add_values(ByVal strSerie_name As String, ByVal tblValues As DataTable, color As String)
        Try
            srsTemp_add_value_series = chartLivedata.Series(strSerie_name)
            ' With an empty table this makes a zero-length array, so nothing is appended.
            ReDim srsNew_series(0 To tblValues.Rows.Count - 1)
            If (srsTemp_add_value_series Is Nothing) Then
                create_series(strSerie_name, tblValues, color)
                calculate_axis_pane()
            Else
                remove_last(strSerie_name)
                For intPoint = 0 To srsNew_series.Length - 1 Step 1
                    srsNew_series(intPoint) = New SeriesPoint(tblValues.Rows(intPoint)("Date"), New Object() {tblValues.Rows(intPoint)(strSerie_name)})
                Next intPoint
                AddPoints(chartLivedata.Series(strSerie_name), srsNew_series)
                If Not bolAdjusted Then
                    If (srsTemp_add_value_series.Points.Count > 50) Then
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
    ''' Splits the chart height evenly among the panes, using the width instead when the chart is
    ''' rotated, and reserves 50 pixels. The X axis is hidden in every pane and then shown only in
    ''' the last pane when horizontal, or in the first when rotated. That pane also gets the 50
    ''' reserved pixels for its labels.
    ''' </summary>
    Private Sub calculate_axis_pane()
        Try
            Dim xydiagram As XYDiagram = CType(chartLivedata.Diagram, XYDiagram)
            xydiagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True
            Dim amount As Integer = xydiagram.Panes.Count
            Dim totalHeight As Integer = 0
            If bolHorizontal Then
                totalHeight = chartLivedata.Height
            Else
                totalHeight = chartLivedata.Width
            End If
            Dim reservedHeight As Integer = 50
            ' Example: height 600 with 3 panes gives (600 - 1 - 50) / 3 = 183 pixels, and the pane
            ' with the axis gets 233. With no panes, division by zero gives infinity; its
            ' conversion to Integer throws, and the Catch logs it.
            Dim pixelsPerWholePane As Integer = (totalHeight - (amount - 2) - reservedHeight) / amount
            For Each pane As XYDiagramPane In xydiagram.Panes
                pane.SizeMode = PaneSizeMode.UseSizeInPixels
                pane.SizeInPixels = pixelsPerWholePane
                If Not xydiagram.AxisX Is Nothing Then
                    xydiagram.AxisX.SetVisibilityInPane(False, pane)
                End If
            Next
            If xydiagram.Panes.Count > 0 Then
                If bolHorizontal Then
                    xydiagram.Panes.Item(xydiagram.Panes.Count - 1).SizeInPixels = pixelsPerWholePane + reservedHeight
                    If Not xydiagram.AxisX.GetVisibilityInPane(xydiagram.Panes.Item(xydiagram.Panes.Count - 1)) Then
                        xydiagram.AxisX.SetVisibilityInPane(True, xydiagram.Panes.Item(xydiagram.Panes.Count - 1))
                    End If
                Else
                    xydiagram.Panes.Item(0).SizeInPixels = pixelsPerWholePane + reservedHeight
                    If Not xydiagram.AxisX.GetVisibilityInPane(xydiagram.Panes.Item(0)) Then
                        xydiagram.AxisX.SetVisibilityInPane(True, xydiagram.Panes.Item(0))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in frmProcess_data_live - calculate_bottom_pane, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Wraps one value into the shared one-row table so that the table overload handles creation,
    ''' trimming and appending. A failure while building the table closes and disposes the form.
    ''' Failures inside the table overload are logged there and never reach this Catch.
    ''' </summary>
    Sub add_values(ByVal strSerie_name As String, ByVal datTime_stamp As Date, ByVal dblValue As Double, color As String)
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
            logg("Exception in frmProcess_data_live - add_values, message: " & ex.Message)
            Me.Close()
            Me.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Only line views accept new points; a series with any other view is left unchanged, with no
    ''' error.
    ''' </summary>
    Private Sub AddPoints(series As Series, pointsToUpdate() As SeriesPoint)
        If (TypeOf series.View Is LineSeriesView) Then
            series.Points.AddRange(pointsToUpdate)
        End If
    End Sub
    ''' <summary>
    ''' Does nothing if the name already exists. It builds the series and its tile and picks the
    ''' color, with Automatic taking the next palette entry. It seeds both from the table and gives
    ''' the series its own hidden secondary Y axis and its own pane. Finally it inserts the series
    ''' in name order and rebuilds the tile grid.
    ''' </summary>
    Private Sub create_series(ByVal strSerie_name As String, ByVal tblValues As DataTable, color As String)
        Try
            If (chartLivedata.Series(strSerie_name) Is Nothing) Then
                Dim series As New Series(strSerie_name, ViewType.Line)
                Dim ucComponent As New ucMinMaxDisplay(strSerie_name)
                ucComponent.in_livedata = True
                ucComponent.Dock = DockStyle.Fill
                ucComponent.show_current_value = bolShow_current_value
                AddHandler ucComponent.Clicked, AddressOf Min_max_component_clicked
                If (dictDecimals.ContainsKey(strSerie_name)) Then
                    ucComponent.precision = dictDecimals(strSerie_name)
                Else
                    ucComponent.precision = 2
                End If
                ' Color.FromName keeps an unknown name such as Automatic as the color's Name, and
                ' the check below relies on that.
                Dim tmp_color As Drawing.Color = Drawing.Color.FromName(color)
                If tmp_color.Name = "Automatic" Then
                    tmp_color = calculate_color()
                End If
                ucComponent.color_tag = tmp_color
                series.View.Color = tmp_color
                ' Indexer assignment adds or replaces, so a series created again after removal
                ' gets a fresh tile under the same key.
                dictMin_max_current_controls.Item(strSerie_name) = ucComponent
                ucComponent.reset()
                If Not tblValues Is Nothing Then
                    For intRow = 0 To tblValues.Rows.Count - 1 Step 1
                        series.Points.Add(New SeriesPoint(tblValues.Rows(intRow).Item("Date"), New Object() {tblValues.Rows(intRow).Item(strSerie_name)}))
                        dictMin_max_current_controls.Item(strSerie_name).add_value(tblValues.Rows(intRow).Item(strSerie_name))
                    Next intRow
                End If
                series.ArgumentScaleType = ScaleType.DateTime
                series.ValueScaleType = ScaleType.Numerical
                series.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.True
                Dim xydiagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
                If xydiagram IsNot Nothing Then
                    Dim lineView As LineSeriesView = CType(series.View, LineSeriesView)
                    If lineView IsNot Nothing Then
                        Dim right_axisY As New SecondaryAxisY
                        xydiagram.SecondaryAxesY.Add(right_axisY)
                        lineView.AxisY = right_axisY
                        lineView.AxisX = xydiagram.AxisX
                        right_axisY.WholeRange.Auto = False

                        right_axisY.Visibility = DevExpress.Utils.DefaultBoolean.False
                        lineView.LineStyle.Thickness = 1

                        ' The pane is named after the series so that selected_graph_updated_2 can
                        ' remove it by name. It is picked by index number_of_series, which assumes
                        ' the panes and the counter stay in step.
                        xydiagram.Panes.Add(New XYDiagramPane(strSerie_name))
                        lineView.Pane = xydiagram.Panes(number_of_series)
                        xydiagram.Panes(number_of_series).BackColor = Drawing.Color.FromName(strBackground_color)
                        number_of_series += 1
                        xydiagram.PaneDistance = 1
                        If bolHorizontal Then
                            xydiagram.PaneLayoutDirection = PaneLayoutDirection.Vertical
                        Else
                            xydiagram.PaneLayoutDirection = PaneLayoutDirection.Horizontal
                        End If
                        ' Series live only in their own panes, so the default pane is hidden.
                        xydiagram.DefaultPane.Visible = False

                    End If
                End If
                series.Visible = True
                Dim lineview_1 As LineSeriesView = CType(series.View, LineSeriesView)
                If lineview_1 IsNot Nothing Then
                    lineview_1.LineStyle.Thickness = 1
                End If
                ' Keeps series sorted by name. With A and C present, adding B finds C greater at
                ' index 1 and inserts there, giving A, B, C. A name greater than all others is
                ' appended on the last pass.
                If chartLivedata.Series.Count = 0 Then
                    chartLivedata.Series.Add(series)
                Else
                    For intLoop = 0 To chartLivedata.Series.Count - 1 Step 1
                        If chartLivedata.Series(intLoop).Name > series.Name Then
                            chartLivedata.Series.Insert(intLoop, series)
                            Exit For
                        ElseIf intLoop = chartLivedata.Series.Count - 1 Then
                            chartLivedata.Series.Add(series)
                        End If
                    Next intLoop
                End If
                display_min_max_components()
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - create_series, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Largest number of whole rows that fit: 200 pixels at 60 per row gives 3, and a height under
    ''' one row gives 0.
    ''' </summary>
    Private Function calculate_rows(ByVal rowHeight As Integer, ByVal totalHeight As Integer) As Integer
        Try
            Dim returnval As Integer = 0
            While (returnval + 1) * rowHeight <= totalHeight
                returnval = returnval + 1
            End While
            Return returnval
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - calculate_rows, message: " & ex.Message)
        End Try
        Return -1
    End Function
    ''' <summary>
    ''' Ceiling of cells over rows, clamped to 1 through 5. For 7 tiles over 3 rows, 7 \ 3 gives 2,
    ''' plus 1 for the remainder, so 3. Zero rows gives 0 columns.
    ''' </summary>
    Private Function calculate_columns(ByVal rows As Integer, ByVal totalCells As Integer) As Integer
        Try
            Dim returnVal As Integer = 0
            If rows = 0 Then
                returnVal = 0
            Else
                returnVal = totalCells \ rows
                If totalCells Mod rows <> 0 Then returnVal += 1
                If returnVal < 1 Then returnVal = 1
                If returnVal > 5 Then returnVal = 5
            End If
            Return returnVal
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - calculate_columns, message: " & ex.Message)
        End Try
        Return -1
    End Function
    ''' <summary>
    ''' Lays out the tiles of visible series column by column. It uses as many fixed 60-pixel rows
    ''' as fit the panel height less 6, then as many 140-pixel columns as needed, up to five. A
    ''' filler row and column at 100 percent follow them. update_legend runs last, so its width for
    ''' the tile column replaces the one set here.
    ''' </summary>
    Private Sub display_min_max_components()
        Try
            Dim component_count As Integer = 0
            Dim rowHeight As Integer = 60
            Dim columnWidth As Integer = 140
            Dim splitterWidth As Integer = 6
            Dim totalHeight As Integer = tblpGraph_min_max.Height - splitterWidth
            pnlCurrent_value_panel.Controls.Clear()
            pnlCurrent_value_panel.RowStyles.Clear()
            pnlCurrent_value_panel.ColumnStyles.Clear()
            For Each serie As Series In chartLivedata.Series
                If serie.Visible Then component_count += 1
            Next
            Dim rowCount As Integer = calculate_rows(rowHeight, totalHeight)
            Dim columnCount As Integer = calculate_columns(rowCount, component_count)
            ' The extra row and column are the percentage fillers added after the fixed styles.
            pnlCurrent_value_panel.ColumnCount = columnCount + 1
            pnlCurrent_value_panel.RowCount = rowCount + 1

            For intLoop As Integer = 0 To rowCount - 1
                pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Absolute, rowHeight))
            Next
            pnlCurrent_value_panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

            For intLoop As Integer = 0 To columnCount - 1
                pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, columnWidth))
            Next
            pnlCurrent_value_panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))

            Dim currentSerie As Series
            Dim intcol As Integer = 0
            Dim introw As Integer = 0
            For Each currentSerie In chartLivedata.Series
                If (currentSerie.Visible) Then
                    If (dictMin_max_current_controls.ContainsKey(currentSerie.Name)) Then
                        ' Placement runs down a column first; after rowCount tiles it moves on to
                        ' the next column.
                        pnlCurrent_value_panel.Controls.Add(dictMin_max_current_controls.Item(currentSerie.Name), intcol, introw)
                        introw = introw + 1
                        If (introw >= rowCount) Then
                            introw = 0
                            intcol = intcol + 1
                        End If
                    End If
                End If
            Next
            ' Example: 3 tile columns give (140 + 6) * 3 = 438 pixels.
            tblpGraph_min_max.ColumnStyles(1).Width = (columnWidth + splitterWidth) * (pnlCurrent_value_panel.ColumnCount - 1)
            update_legend()

        Catch ex As Exception
            logg("Exception in frmProcess_data_live - display_min_max_components, message: " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Gives the visible series consecutive palette colors in chart order and copies each color to
    ''' the matching tile; hidden series don't use up an index.
    ''' </summary>
    Private Sub recalculate_color()
        Try
            Dim i As Integer = 0
            Dim serie_name As String = ""
            Dim col As Drawing.Color = Drawing.Color.Gray
            For intLoop As Integer = 0 To chartLivedata.Series.Count - 1
                If chartLivedata.Series(intLoop).Visible Then
                    serie_name = chartLivedata.Series(intLoop).Name
                    col = get_color(i)
                    chartLivedata.Series(intLoop).View.Color = col
                    dictMin_max_current_controls(serie_name).color_tag = col
                    i = i + 1
                End If

            Next
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - recalculate_color, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the next palette color and advances the shared counter, so the Nth Automatic series
    ''' gets palette entry N Mod 9.
    ''' </summary>
    Private Function calculate_color() As Drawing.Color
        Try
            Dim returnvalue As Drawing.Color = Drawing.Color.Gray
            returnvalue = get_color(intColor_counter)
            intColor_counter += 1
            Return returnvalue
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - recalculate_color, message: " & ex.Message)
        End Try
        Return New Drawing.Color
    End Function
    ''' <summary>
    ''' Runs only when there is a machine id. It sends the FensavoJsonSendData request for addresses
    ''' and limits and makes sure both limit dictionaries hold every parameter_name. It stores upper
    ''' as X and lower as Y when both are numeric, and (0,0) otherwise. Manual values already
    ''' present are never changed here.
    ''' </summary>
    Private Sub load_acceptable_values()
        Try
            If strMachine_id <> "" Then
                Dim bs_settings_for_process_values_address_and_limits As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_process_value_adress_and_limits)
                Dim b As FensavoReturnData = New FensavoReturnData()
                bs_settings_for_process_values_address_and_limits.AddValue("machine_id", strMachine_id)
                b = bs_settings_for_process_values_address_and_limits.Execute()
                dsAccepted_limits = b.GetReturnValue()
                If Not dsAccepted_limits Is Nothing Then
                    For Each rwAccepted_limits As DataRow In dsAccepted_limits.Tables(0).Rows
                        If Not dictAccepted_values.ContainsKey(rwAccepted_limits("parameter_name")) Then
                            dictAccepted_values.Add(rwAccepted_limits("parameter_name"), New PointF(0, 0))
                        End If
                        If Not dictAccepted_manual_values.ContainsKey(rwAccepted_limits("parameter_name")) Then
                            dictAccepted_manual_values.Add(rwAccepted_limits("parameter_name"), New PointF(0, 0))
                        End If

                        ' And evaluates every operand, so IsNumeric still runs on null cells; both
                        ' limits must be numeric for the pair to be stored.
                        If (Not IsDBNull(rwAccepted_limits("upper_limit")) And IsNumeric(rwAccepted_limits("upper_limit"))) And (Not IsDBNull(rwAccepted_limits("lower_limit")) And IsNumeric(rwAccepted_limits("lower_limit"))) Then
                            dictAccepted_values(rwAccepted_limits("parameter_name")) = New PointF(rwAccepted_limits("upper_limit"), rwAccepted_limits("lower_limit"))
                        Else
                            dictAccepted_values(rwAccepted_limits("parameter_name")) = New PointF(0, 0)
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - load_acceptable_values: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds all secondary Y axes from scratch: the collection is cleared, then each visible
    ''' series with points gets a new axis whose range covers its data and its accepted limits.
    ''' Despite their names, minVisible ends up as the highest point and maxVisible as the lowest.
    ''' Hidden series and series without points get no new axis. Any exception ends the whole pass
    ''' through the Catch.
    ''' </summary>
    Private Sub adjust_y_axis()
        Try
            Dim array_series() As Series = chartLivedata.Series.ToArray()
            Dim amount_visible As Object = 0
            For i As Integer = 0 To array_series.Length - 1 Step 1
                If array_series(i).Visible Then amount_visible += 1
            Next
            If amount_visible > 0 Then
                Dim minOverall As Double = 0
                Dim maxPercentage As Double
                Dim xydiagram As XYDiagram = TryCast(chartLivedata.Diagram, XYDiagram)
                xydiagram.SecondaryAxesY.Clear()
                For i As Integer = 0 To array_series.Length - 1
                    If array_series(i).Visible Then
                        Dim minVisible As Double = Double.MinValue
                        Dim maxVisible As Double = Double.MaxValue
                        Dim AccMinValue As Double = 0
                        Dim AccMaxValue As Double = 0
                        With array_series(i)
                            .CrosshairLabelPattern = "{s}: {V}"
                            If .Points.Count = 0 Then
                                Continue For
                            End If
                            For j As Integer = 0 To .Points.Count - 1
                                Dim currentValue As Double = .Points.Item(j).Values(0)
                                If currentValue > minVisible Then
                                    minVisible = currentValue
                                End If
                                If currentValue < maxVisible Then
                                    maxVisible = currentValue
                                End If
                            Next
                            If bolShow_accepted_limits Then
                                ' Limits are keyed by the part after the first dot, so series
                                ' A.B.C looks up B.C. A name without a dot has no element 1 and
                                ' throws.
                                Dim processAddresss As String = Split(array_series(i).Name, ".", 2)(1)
                                If dictAccepted_manual_values.ContainsKey(processAddresss) And dictAccepted_values.ContainsKey(processAddresss) Then
                                    ' Manual limits win when their X and Y differ; failing that,
                                    ' the service limits are used. If neither applies, both limits
                                    ' equal the highest point, which adds no strip.
                                    If dictAccepted_manual_values.Item(processAddresss).X <> dictAccepted_manual_values.Item(processAddresss).Y Then
                                        AccMaxValue = dictAccepted_manual_values.Item(processAddresss).X
                                        AccMinValue = dictAccepted_manual_values.Item(processAddresss).Y
                                    ElseIf dictAccepted_values.Item(processAddresss).X <> dictAccepted_values.Item(processAddresss).Y Then
                                        AccMaxValue = dictAccepted_values.Item(processAddresss).X
                                        AccMinValue = dictAccepted_values.Item(processAddresss).Y
                                    Else
                                        AccMaxValue = minVisible
                                        AccMinValue = minVisible
                                    End If

                                Else
                                    AccMaxValue = minVisible
                                    AccMinValue = minVisible
                                End If
                                ' Widens the range to include the limits: data from 40 to 60 with
                                ' limits 20 and 80 gives an axis from 20 to 80.
                                If minVisible < AccMaxValue Then minVisible = AccMaxValue
                                If maxVisible > AccMinValue Then maxVisible = AccMinValue
                            End If
                            ' A flat series is padded by 10 percent each way, so all points at 50
                            ' give 45 to 55, and at zero 0.001 is used instead. For flat negative
                            ' data such as -50, the padding puts -55 on top and -45 below. Upper
                            ' is then no longer greater than lower, so the auto-range branch below
                            ' is taken.
                            If minVisible = maxVisible Then
                                If minVisible = 0 Then
                                    minVisible = minVisible + 0.001
                                    maxVisible = maxVisible - 0.001
                                Else
                                    minVisible = minVisible + 0.1 * minVisible
                                    maxVisible = maxVisible - 0.1 * maxVisible
                                End If

                            End If
                            maxPercentage = minVisible - maxVisible
                            maxPercentage = Math.Abs(maxPercentage)
                            If maxPercentage = 0 Then maxPercentage = 1
                            Dim axisY = maxPercentage * 0.25
                            If Not xydiagram Is Nothing Then
                                Dim lineView_1 As LineSeriesView = CType(array_series(i).View, LineSeriesView)
                                If lineView_1 IsNot Nothing AndAlso (maxVisible <> Double.MinValue And minVisible <> Double.MaxValue) Then
                                    Dim right_axisY As New SecondaryAxisY()
                                    xydiagram.SecondaryAxesY.Add(right_axisY)
                                    lineView_1.AxisY = right_axisY
                                    right_axisY.WholeRange.Auto = False
                                    ' Two strips cover the accepted band: an opaque white one,
                                    ' then the strip color at half alpha with a max/min label. For
                                    ' example, limits 80 and 20 show a band from 20 to 80 labelled
                                    ' max: 80 and min: 20.
                                    If bolShow_accepted_limits And AccMinValue <> AccMaxValue Then
                                        right_axisY.Strips.Add(New DevExpress.XtraCharts.Strip("White_strip", AccMinValue, AccMaxValue))
                                        right_axisY.Strips.Item(0).Visible = True
                                        right_axisY.Strips.Item(0).Color = Drawing.Color.FromName("White")
                                        right_axisY.Strips.Add(New DevExpress.XtraCharts.Strip("Colored_strip", AccMinValue, AccMaxValue))
                                        right_axisY.Strips.Item(1).Visible = True
                                        right_axisY.Strips.Item(1).Color = Drawing.Color.FromArgb(128, Drawing.Color.FromName(strStrip_color))
                                        right_axisY.Strips.Item(1).AxisLabelText = "max: " & AccMaxValue & vbCrLf & "min: " & AccMinValue
                                        right_axisY.Strips.Item(1).ShowAxisLabel = True
                                    End If
                                    Dim upperLimit As Double = minVisible
                                    Dim lowerLimit As Double = maxVisible
                                    upperLimit = minVisible
                                    lowerLimit = maxVisible
                                    ' The whole and visual ranges are pinned from lowest to
                                    ' highest with no side margins, so the band and the data fill
                                    ' the pane exactly.
                                    If upperLimit > lowerLimit Then
                                        right_axisY.WholeRange.Auto = False
                                        right_axisY.VisualRange.AutoSideMargins = False
                                        right_axisY.VisualRange.Auto = False
                                        right_axisY.WholeRange.MaxValue = upperLimit
                                        right_axisY.WholeRange.MinValue = lowerLimit
                                        right_axisY.VisualRange.MaxValue = upperLimit
                                        right_axisY.VisualRange.MinValue = lowerLimit

                                        right_axisY.VisualRange.SideMarginsValue = 0
                                    Else
                                        'Something has gone wrong with the calculation, just auto calculate
                                        right_axisY.WholeRange.Auto = True
                                        right_axisY.VisualRange.Auto = True
                                        right_axisY.VisualRange.AutoSideMargins = True
                                    End If
                                    ' Y axes stay hidden unless the show_y_axis setting is on.
                                    right_axisY.Visibility = If(bolShow_y_axis, DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)
                                    minOverall = minOverall + 1

                                End If
                            End If
                        End With
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in adjust_y_axis: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each tick leaves the timer at 5000 ms and refits all Y axes to the current points and
    ''' limits.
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
    ''' Order matters here. Settings come first because the limits, span and chart setup read them,
    ''' and initialize_Chart applies the loaded orientation. The process list is fetched on
    ''' bgwLoad_settings, whose completion starts polling through tmrStartform.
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
            logg("Errors occured in frmProcess_data_live_Load, message : " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Outside a dashboard each setting has its own file. If a file can't be read, the setting
    ''' keeps its current value, except the time span (1 minute), background (White) and strip color
    ''' (LightBlue). Text that doesn't parse falls back to that setting's default. In dashboard mode
    ''' the same values come from the layout string, in the field order written by save_settings.
    ''' </summary>
    Private Sub load_settings()
        If Not bolDashboard Then
            'load from file
            Try
                Dim totString As String

                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span)
                    If Not totString Is Nothing Then
                        If Not Integer.TryParse(totString, intTime_span_minutes) Then
                            intTime_span_minutes = 1
                        End If

                    End If
                Catch ex As Exception
                    intTime_span_minutes = 1
                End Try

                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_selected_processes)
                Catch ex As Exception
                    totString = Nothing
                End Try

                If Not totString Is Nothing Then
                    ' Addresses are joined by Path.PathSeparator, the platform path-list
                    ' separator, as save_settings writes them.
                    strSelected_processes = Split(totString, System.IO.Path.PathSeparator)
                End If

                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_splitter_distance)
                Catch ex As Exception
                    totString = Nothing
                End Try
                If Not totString Is Nothing Then
                    If Not Integer.TryParse(totString, intSplitter_show_distance) Then
                        intSplitter_show_distance = 250
                    End If
                End If

                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_horizontal_vertical_chart)
                Catch ex As Exception
                    totString = Nothing
                End Try
                If Not totString Is Nothing Then
                    If Not Boolean.TryParse(totString, bolHorizontal) Then
                        bolHorizontal = True
                    End If
                End If

                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_hide_legend_chart)
                Catch ex As Exception
                    totString = Nothing
                End Try
                If Not totString Is Nothing Then
                    If Not Boolean.TryParse(totString, bolShow_legend) Then
                        bolShow_legend = True
                    End If
                End If

                ' The manual limits are stored as JSON. When the file is readable and not null,
                ' its contents replace the whole dictionary; a bad file is ignored.
                If My.Computer.FileSystem.FileExists(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual) Then
                    Dim FS As New FileStream(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual, FileMode.Open)
                    Try
                        Dim SR As New StreamReader(FS)
                        Dim tmp_dict As Dictionary(Of String, PointF) = JsonConvert.DeserializeObject(Of Dictionary(Of String, PointF))(SR.ReadToEnd())
                        If tmp_dict IsNot Nothing Then dictAccepted_manual_values = tmp_dict
                    Catch ex As Exception

                    Finally
                        FS.Close()
                    End Try
                End If
                Try
                    ' The file text is used as a color name as is.
                    strBackground_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_background_color)
                    CType(chartLivedata.Diagram, XYDiagram).DefaultPane.BackColor = Drawing.Color.FromName(strBackground_color)
                Catch ex As Exception
                    strBackground_color = "White"
                End Try
                Try
                    strStrip_color = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_strip_color)
                Catch ex As Exception
                    strStrip_color = "LightBlue"
                End Try


                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_current_value)
                Catch ex As Exception
                    totString = Nothing
                End Try

                If Not totString Is Nothing Then
                    If Not Boolean.TryParse(totString, bolShow_current_value) Then
                        bolShow_current_value = False
                    End If
                End If
                Try
                    totString = My.Computer.FileSystem.ReadAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_y_axis)
                Catch ex As Exception
                    totString = Nothing
                End Try

                If Not totString Is Nothing Then
                    If Not Boolean.TryParse(totString, bolShow_y_axis) Then
                        bolShow_y_axis = False
                    End If
                End If

            Catch ex As Exception
                'use default values
                intTime_span_minutes = 1
                intSplitter_show_distance = 250
                logg("Exception in frmProcess_data_live - load_settings, load from file: " & ex.Message)
            End Try
        Else
            'load from database
            Try
                If Me.strLayout IsNot Nothing And Me.strLayout <> "" Then
                    ' Fields: 0 processes, 1 minutes, 2 splitter distance, 3 horizontal, 4 legend,
                    ' 5 manual limits, 6 background, 7 strip color, 8 show current value, 9 show Y
                    ' axis. Numbers and booleans convert implicitly from their text.
                    Dim arrlayout() As String = Split(strLayout, separator_settings)
                    If arrlayout.Length >= 8 Then
                        strSelected_processes = Split(arrlayout(0), System.IO.Path.PathSeparator)
                        intTime_span_minutes = arrlayout(1)
                        intSplitter_show_distance = arrlayout(2)
                        bolHorizontal = arrlayout(3)
                        bolShow_legend = arrlayout(4)
                        For Each kvp In Split(arrlayout(5), separator_kvp)
                            If kvp <> "" Then
                                Dim arrkvp() As String = Split(kvp, separator_kvp2)
                                ' Keys already present keep their values, so a later
                                ' restore_settings call does not replace limits already in memory.
                                If Not dictAccepted_manual_values.ContainsKey(arrkvp(0)) Then
                                    ' A value is stored as PointF.ToString, for example "{X=1.5,
                                    ' Y=2}". Removing braces, letters and "=" leaves "1.5, 2",
                                    ' which is split at the comma and space into upper 1.5 and lower 2.
                                    Dim arrValue() As String = Split(System.Text.RegularExpressions.Regex.Replace(arrkvp(1), "[\{\}a-zA-Z=]", ""), ", ")
                                    dictAccepted_manual_values.Add(arrkvp(0), New PointF(Convert.ToDouble(arrValue(0)), Convert.ToDouble(arrValue(1))))
                                End If
                            End If
                        Next

                        strBackground_color = arrlayout(6)
                        strStrip_color = arrlayout(7)
                        bolShow_current_value = arrlayout(8)
                        bolShow_y_axis = arrlayout(9)
                    End If
                End If
            Catch ex As Exception
                logg("Exception in frmProcess_data_live - load_settings, load from database: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' When the user closes a dashboard object outside edit mode, it is minimized instead of
    ''' closed. Any other close of a standalone form writes the time span file. The other
    ''' FormClosing handler also runs for the same event.
    ''' </summary>
    Private Sub frmProcess_data_live_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            If e.CloseReason = CloseReason.UserClosing And bolEdit_mode = False And bolDashboard Then
                e.Cancel = True
                DirectCast(sender, frmProcess_data_live).WindowState = FormWindowState.Minimized
                Return
            ElseIf Not bolDashboard Then
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)

            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live_Closing: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The loader starts only when idle, so slow calls to objws skip polls instead of overlapping.
    ''' </summary>
    Private Sub timAdd_series_Tick(sender As Object, e As EventArgs) Handles timAdd_series.Tick
        timAdd_series.Enabled = False
        If Not bwData_loader.IsBusy Then
            bwData_loader.RunWorkerAsync()
        End If
        timAdd_series.Enabled = True
    End Sub

    ''' <summary>
    ''' The default file name is the current date and time with colons removed, plus the title. Only
    ''' names ending in .pdf or .png are exported, and PDF output is stretched to the page.
    ''' </summary>
    Public Sub export_chart()
        Try
            Dim diaExportSaveFile As New SaveFileDialog
            diaExportSaveFile.AddExtension = True
            diaExportSaveFile.DefaultExt = "pdf"
            diaExportSaveFile.Filter = "PDF(*.pdf) | *.pdf|PNG(*.png) | *.png"
            diaExportSaveFile.Title = strSave_as
            diaExportSaveFile.InitialDirectory = "C:"
            diaExportSaveFile.FileName = Replace(DateAndTime.Now.ToString, ":", "") & " " & strForm_title
            If diaExportSaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                If diaExportSaveFile.FileName.EndsWith(".pdf") Then
                    chartLivedata.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
                    chartLivedata.ExportToPdf(diaExportSaveFile.FileName.ToString())
                ElseIf diaExportSaveFile.FileName.EndsWith(".png") Then
                    chartLivedata.ExportToImage(diaExportSaveFile.FileName.ToString(), Imaging.ImageFormat.Png)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - export_chart, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-lays out the tiles on each resize, because the row count depends on the panel height.
    ''' </summary>
    Private Sub frmProcess_data_live_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        display_min_max_components()
    End Sub
    ''' <summary>
    ''' Resets min and max on every tile, including tiles whose series has been removed.
    ''' </summary>
    Public Sub reset_min_max()
        Try
            For Each entry As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
                entry.Value.reset_min_max()
            Next
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - reset_min_max, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One-shot: it disables itself and then starts the one-second poll, which happens only after
    ''' the process list has loaded.
    ''' </summary>
    Private Sub TmrStartform_Tick(sender As Object, e As EventArgs) Handles tmrStartform.Tick
        tmrStartform.Enabled = False
        timAdd_series.Interval = intChart_update_rate
        timAdd_series.Start()

    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It collects the checked names from lstProcess_list and fetches
    ''' their latest values from objws into the shared field. If nothing is checked or the call
    ''' fails, the field is left Nothing, which add_to_series treats as nothing to add.
    ''' </summary>
    Private Sub bwData_loader_DoWork(sender As Object, e As DoWorkEventArgs) Handles bwData_loader.DoWork
        Try
            Dim lstActive_process_list As List(Of String)
            lstActive_process_list = New List(Of String)
            For Each proc_itm As ProcessListItem In lstProcess_list
                If proc_itm.bolChecked Then
                    lstActive_process_list.Add(proc_itm.strName)
                End If
            Next

            If lstActive_process_list.Count <> 0 Then
                dsTemporary_subscription_data = (objws.fensavo_get_opc_process_values_15_2_89(strCompany_id, strCompany_key, lstActive_process_list.ToArray()))
            Else
                dsTemporary_subscription_data = Nothing
            End If
        Catch ex As Exception
            dsTemporary_subscription_data = Nothing
            logg("Exception in frmProcess_data_live - bwData_loader_DoWork, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Back on the UI thread, BeginInit here pairs with EndInit in add_to_series' Finally. If a
    ''' close was deferred while the worker ran, the form is closed now instead, which reruns the
    ''' closing handlers with the worker idle.
    ''' </summary>
    Private Sub bwData_loader_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bwData_loader.RunWorkerCompleted
        Try
            If (Not bolExit_pending) Then
                Dim currentTime As DateTime = DateAndTime.Now
                chartLivedata.BeginInit()
                add_to_series()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            logg("Exception in frmProcess_data_live - bwData_loader_RunWorkerCompleted, message: " + ex.Message)
        Finally
            ' timAdd_series is re-enabled in every case, so polling resumes after an exception.
            timAdd_series.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Applies when the user closes in edit mode or outside a dashboard. Timers stop, and if a load
    ''' is in flight the close is cancelled; bolExit_pending then makes the completion handler close
    ''' the form later. A dashboard object in view mode skips this, so its timers keep running while
    ''' minimized.
    ''' </summary>
    Private Sub frmProcess_data_live_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            logg("Closing down application.")
            If e.CloseReason = CloseReason.UserClosing AndAlso (bolEdit_mode OrElse Not bolDashboard) Then
                logg("frmProcess_data_live - FormClosing disable all timers.")
                timAdd_series.Enabled = False
                timAdjust_y_axis.Interval = 5
                timAdjust_y_axis.Enabled = False
                timPrint_buffers.Enabled = False
                If bwData_loader.IsBusy Then
                    e.Cancel = True
                    bolExit_pending = True
                Else
                    logg("frmProcess_data_live - FormClosing No Backgroundworkers are active. Closing.")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - FormClosing, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles a visible series' line between 1 and 3 pixels to highlight it.
    ''' </summary>
    Private Sub Min_max_component_clicked(ByVal process_address As String)
        Try
            Dim serie As Series = chartLivedata.Series(process_address)
            If serie IsNot Nothing Then

                Dim lineView As LineSeriesView = CType(serie.View, LineSeriesView)
                If serie.Visible Then
                    If lineView.LineStyle.Thickness = 3 Then
                        lineView.LineStyle.Thickness = 1
                    Else
                        lineView.LineStyle.Thickness = 3
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in Min_max_component_clicked, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Horizontal means unrotated panes stacked vertically, with X labels at 90 degrees. Otherwise
    ''' the diagram is rotated and the panes sit side by side with level labels. Pane sizes are
    ''' recomputed because the dimension being split changes.
    ''' </summary>
    Private Sub toggle_horizontal()
        Try
            Dim xydiagram As XYDiagram = CType(chartLivedata.Diagram, XYDiagram)
            If xydiagram IsNot Nothing Then
                xydiagram.Rotated = Not bolHorizontal
                If bolHorizontal Then
                    xydiagram.PaneLayoutDirection = PaneLayoutDirection.Vertical
                Else
                    xydiagram.PaneLayoutDirection = PaneLayoutDirection.Horizontal
                End If
                calculate_axis_pane()


                xydiagram.AxisX.Label.Angle = IIf(bolHorizontal, 90, 0)
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - toggle_horizontal, message: " + ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Loads the process list off the UI thread, so lstProcess_list is filled before polling
    ''' starts.
    ''' </summary>
    Private Sub bgwLoad_settings_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_settings.DoWork
        Try
            get_process_names()
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - bgwLoad_settings_DoWork, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Polling starts only after the process list is complete, through tmrStartform.
    ''' </summary>
    Private Sub bgwLoad_settings_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_settings.RunWorkerCompleted
        Try
            tmrStartform.Enabled = True
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - bgwLoad_settings_RunWorkerCompleted, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the owner in edit mode gets the settings form. The limits are reloaded first; the form
    ''' is shown once and brought forward on later clicks.
    ''' </summary>
    Private Sub ChartControl_Click(sender As Object, e As EventArgs) Handles chartLivedata.Click
        Try
            If bolEdit_mode And bolCreator Then
                load_acceptable_values()
                If Not bolSetting_exist Then
                    bolSetting_exist = True
                    frmSettings.Show(Me)
                End If
                frmSettings.Select()
            End If
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - ChartControl_Click, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when everything was written. A standalone form writes one file per setting
    ''' under strFile_path, creating the folder first. A dashboard object packs the same values into
    ''' the ten-field layout string and sends it with the objws update call. Any exception is logged
    ''' and gives False.
    ''' </summary>
    Public Function save_settings() As Boolean
        Dim returnvalue As Boolean = False
        If Not bolDashboard Then
            'save to file
            Try
                Dim totString As String = ""
                For Each PAR As ProcessListItem In lstProcess_list
                    If PAR.bolChecked Then
                        totString += PAR.strName & System.IO.Path.PathSeparator
                    End If
                Next
                ' Drops the trailing separator; with nothing checked, the file is empty.
                If totString.Length > 0 Then
                    totString = totString.Substring(0, totString.Length - 1)
                End If
                If My.Computer.FileSystem.DirectoryExists(strFile_path) = False Then
                    System.IO.Directory.CreateDirectory(strFile_path)
                End If
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_time_span, intTime_span_minutes.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_selected_processes, totString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_splitter_distance, intSplitter_show_distance.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_horizontal_vertical_chart, bolHorizontal.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_hide_legend_chart, bolShow_legend.ToString, False)
                ' FileMode.Create truncates any old JSON before the dictionary is written.
                Dim FS As New FileStream(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_dict_accepted_manual, FileMode.Create)
                Try
                    Dim SW As New StreamWriter(FS)
                    SW.Write(JsonConvert.SerializeObject(dictAccepted_manual_values))
                    SW.Flush()
                Catch ex As Exception
                    logg("Exception in frmProcess_data_live - save_settings, could not serialize dictionary, message: " & ex.Message)
                End Try
                FS.Close()
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_background_color, strBackground_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_strip_color, strStrip_color, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_current_value, bolShow_current_value.ToString, False)
                My.Computer.FileSystem.WriteAllText(strFile_path & "/" & strCompany_id & "_" & strMachine_id & "_" & strFile_name_show_y_axis, bolShow_y_axis.ToString, False)
                returnvalue = True
            Catch ex As Exception
                logg("Exception in frmProcess_data_live - save_settings, save to file, message: " & ex.Message)

            End Try
        Else
            'save to database
            Try
                Dim totString As String = ""
                For Each PAR As ProcessListItem In lstProcess_list
                    If PAR.bolChecked Then
                        totString += PAR.strName & System.IO.Path.PathSeparator
                    End If
                Next
                ' The process field keeps its trailing separator here, so loading yields a final
                ' empty entry, which matches no process.
                totString = totString & separator_settings
                totString = totString & intTime_span_minutes.ToString() & separator_settings
                totString = totString & intSplitter_show_distance.ToString() & separator_settings
                totString = totString & bolHorizontal.ToString & separator_settings
                totString = totString & bolShow_legend.ToString & separator_settings
                For Each kvp In dictAccepted_manual_values
                    ' Each entry is the key, then ;-;, then the PointF text such as {X=80, Y=20},
                    ' then :-:. load_settings strips the braces and letters to read it back.
                    totString = totString & kvp.Key & separator_kvp2 & kvp.Value.ToString() & separator_kvp
                Next
                totString = totString & separator_settings
                totString = totString & strBackground_color & separator_settings
                totString = totString & strStrip_color & separator_settings
                totString = totString & bolShow_current_value.ToString & separator_settings
                totString = totString & bolShow_y_axis.ToString
                objws.fensavo_update_dashboard_objects_20_0_24(strCompany_id, strCompany_key, strOwner, object_id, strName, strDescription, strType, -1, -1,
                                                                strMachine_id, totString, "", -1, False, "", 0.0, "", False, "", "", -1, -1, "", "", False, "")
                returnvalue = True
            Catch ex As Exception
                logg("Exception in frmProcess_data_live - save_settings, save to database, message: " & ex.Message)
            End Try
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' Reloads the saved settings and reapplies orientation, span, legend and Y axes. The process
    ''' selection is read, but the checked flags in lstProcess_list stay as they are.
    ''' </summary>
    Public Sub restore_settings()
        load_settings()
        toggle_horizontal()
        update_time_span()
        update_legend()
        adjust_y_axis()
    End Sub

    ''' <summary>
    ''' Gives the chart the width up to the tile panel, and also the panel's width when the tiles
    ''' are hidden. Example: chart at x 0 and panel at x 600, 300 wide. Shown, the chart is 600 and
    ''' the tile column 305; hidden, the chart is 900 and the column 0.
    ''' </summary>
    Private Sub update_legend()
        Try
            Dim remainWidth As Integer = pnlCurrent_value_panel.Location.X - chartLivedata.Location.X
            Dim panelWidth As Integer = pnlCurrent_value_panel.Width + 5
            If Not bolShow_legend Then
                remainWidth = remainWidth + pnlCurrent_value_panel.Width
                panelWidth = 0
            End If
            pnlCurrent_value_panel.Visible = bolShow_legend
            tblpGraph_min_max.ColumnStyles(1).Width = panelWidth
            chartLivedata.Width = remainWidth

        Catch ex As Exception
            logg("Exception in frmProcess_data_live - ChartControl_Click, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The settings form sends names without the machine prefix, so machine M and name p match the
    ''' process M.p. Unchecking removes the series and its same-named pane, then decrements
    ''' number_of_series to keep pane indexes aligned. Checking only sets the flag; the series
    ''' appears once the next poll returns data for it.
    ''' </summary>
    Private Sub selected_graph_updated_2(ByVal name As String, ByVal checked As Boolean) Handles frmSettings.selected_rows_changed_2
        Try
            For Each item As ProcessListItem In lstProcess_list
                If item.strName = strMachine_id & "." & name Then
                    item.bolChecked = checked
                    If Not checked And chartLivedata.Series(strMachine_id & "." & name) IsNot Nothing Then
                        chartLivedata.Series.Remove(chartLivedata.Series(strMachine_id & "." & name))
                        CType(chartLivedata.Diagram, XYDiagram).Panes.Remove(CType(chartLivedata.Diagram, XYDiagram).Panes(strMachine_id & "." & name))
                        number_of_series -= 1
                        calculate_axis_pane()
                    End If
                    Exit For

                End If
            Next
            adjust_y_axis()
            display_min_max_components()

        Catch ex As Exception
            logg("Exception in frmProcess_data_live - selected_graph_updated_2, message: " + ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Automatic leaves the background as it is; any other name is applied to the default pane and
    ''' to every series pane.
    ''' </summary>
    Private Sub selected_background_color_changed(ByVal color As String) Handles frmSettings.background_color_changed
        If color <> "Automatic" Then
            strBackground_color = color
            If CType(chartLivedata.Diagram, XYDiagram) IsNot Nothing Then
                CType(chartLivedata.Diagram, XYDiagram).DefaultPane.BackColor = Drawing.Color.FromName(strBackground_color)
                For Each pane As XYDiagramPane In CType(chartLivedata.Diagram, XYDiagram).Panes
                    pane.BackColor = Drawing.Color.FromName(strBackground_color)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Strips are built in adjust_y_axis, so the axes are rebuilt to show the new color.
    ''' </summary>
    Private Sub selected_strip_color_changed(ByVal color As String) Handles frmSettings.strip_color_changed
        If color <> "Automatic" Then
            strStrip_color = color
            adjust_y_axis()
        End If
    End Sub
    ''' <summary>
    ''' Closes an open settings form and tells listeners through form_closing.
    ''' </summary>
    Private Sub Process_data_live_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            If Not frmSettings Is Nothing AndAlso frmSettings.IsHandleCreated Then
                frmSettings.Close()
            End If
            RaiseEvent form_closing()
        Catch ex As Exception
            logg("Exception in frmProcess_data_live - Process_data_live_Closing, message: " + ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Only addresses already known are updated; the axes pick up the new limits on the next
    ''' adjust_y_axis.
    ''' </summary>
    Private Sub manual_min_max_changed(ByVal name As String, value As PointF) Handles frmSettings.manual_min_max_changed
        If dictAccepted_manual_values.ContainsKey(name) Then
            dictAccepted_manual_values(name) = value
        End If
    End Sub

    ''' <summary>
    ''' Clearing bolSetting_exist lets the next chart click show the settings form again; a failed
    ''' save shows a translated warning.
    ''' </summary>
    Private Sub frmSettings_save_settings() Handles frmSettings.save_settings
        bolSetting_exist = False
        If save_settings() = False Then MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(3534))
    End Sub
    Private Sub frmSettings_save_restore_settings() Handles frmSettings.restore_settings
        bolSetting_exist = False
        restore_settings()
    End Sub

    ''' <summary>
    ''' New tiles read bolShow_current_value in create_series; existing ones are updated here.
    ''' </summary>
    Private Sub set_min_max_display_value(ByVal current As Boolean) Handles frmSettings.set_min_max_current
        bolShow_current_value = current
        update_min_max_show_current_value()

    End Sub

    Private Sub update_min_max_show_current_value()
        For Each item As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls
            item.Value.show_current_value = bolShow_current_value
        Next
    End Sub

    Private Sub update_horizontal_settings(ByVal value As Boolean) Handles frmSettings.set_horizontal
        bolHorizontal = value
        toggle_horizontal()
    End Sub

    ''' <summary>
    ''' Handles the form's Resize event, since pane sizes depend on the chart size.
    ''' </summary>
    Private Sub chartLivedata_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        calculate_axis_pane()
    End Sub

    ''' <summary>
    ''' The Y axes are recreated with the new visibility.
    ''' </summary>
    Private Sub set_show_y_axis(ByVal value As Boolean) Handles frmSettings.set_show_y_axis
        bolShow_y_axis = value
        adjust_y_axis()
    End Sub

    ''' <summary>
    ''' Double-click toggles between normal and maximized; a minimized window is left alone.
    ''' </summary>
    Private Sub chartLivedata_DoubleClick(sender As Object, e As EventArgs) Handles chartLivedata.DoubleClick
        If Me.WindowState = FormWindowState.Maximized Then Me.WindowState = FormWindowState.Normal : Return
        If Me.WindowState = FormWindowState.Normal Then Me.WindowState = FormWindowState.Maximized : Return
    End Sub
End Class
