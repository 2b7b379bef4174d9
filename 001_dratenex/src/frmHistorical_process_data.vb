' Shows a historical process-data dataset both as a read-only grid and as a chart with one pane
' per process. The dataset comes in through the historical_process_data property, and Load binds
' its "NewDataTable" table to the grid and formats the columns. Switching to the second tab reads
' decimal precision from the web service, applies the selected saved layout and then calls
' draw_grid_in_chart. That method groups grid rows by process_name into chart series, limit-line
' series and ucMinMaxDisplay controls. A range-control change only sets a flag, and a timer then
' recomputes the statistics for the visible time window. Per-process Y ranges entered by the user
' are kept in dictionaries and applied again on every redraw, and grid and chart layouts are saved
' and loaded as XML through the web service.
Imports System.IO

Public Class frmHistorical_process_data
    Private dsHistorical_process_data As DataSet
    Private datLast_click_event As DateTime
    ''' <summary>
    ''' The path is made of the current working directory, a "user_files" subfolder, and the
    ''' StrCompany_id and strApp_user values joined by underscores. It is built once, when the form
    ''' instance is created.
    ''' </summary>
    Private strSettings_file_name As String = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & StrCompany_id & "_" & strApp_user & "_historical_process_data.xml"
    Private dlgLoading_data As DevExpress.Utils.WaitDialogForm
    ''' <summary>
    ''' Keyed by process_name. draw_grid_in_chart fills it, and the panel, the timer recalculation
    ''' and the click handler all read it. Its controls are disposed and the dictionary is cleared
    ''' at the start of each redraw.
    ''' </summary>
    Private dictMin_max_current_controls As New Dictionary(Of String, ucMinMaxDisplay)
    ''' <summary>
    ''' Number of decimals per parameter name, read from the machine master data. The first value
    ''' seen for a name is kept.
    ''' </summary>
    Private dictPrecision As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Set by the range-control event and cleared by the timer tick, so a burst of range changes
    ''' leads to a single recalculation.
    ''' </summary>
    Private bolRange_updated As Boolean = False
    Private datLast_time_tooltip_displayed As DateTime = Date.Now
    ''' <summary>
    ''' datMax_time and datMin_time cache the whole X range after a redraw. The mouse-over tooltip
    ''' maps pixel positions onto this span.
    ''' </summary>
    Private datMax_time As DateTime
    Private datMin_time As DateTime
    ''' <summary>
    ''' get_color cycles through these six colours, so the seventh process gets Blue again.
    ''' </summary>
    Private palette() As Drawing.Color = New Drawing.Color() {Drawing.Color.Blue, Drawing.Color.YellowGreen, Drawing.Color.Red, Drawing.Color.Green, Drawing.Color.Orange, Drawing.Color.Black}
    Private strMachine_id As String
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' User-chosen Y limits per series name, with X holding the minimum and Y the maximum. PointF
    ''' stores them as Single, so values with many significant digits are rounded.
    ''' </summary>
    Private dictMin_max_settings As New Dictionary(Of String, PointF)
    ''' <summary>
    ''' Minimum and maximum of each series inside the visible X window. update_min_max_components
    ''' fills it and the zoom button reads it.
    ''' </summary>
    Private dictZoom_stats As New Dictionary(Of String, PointF)
    ''' <summary>
    ''' Y whole range of each series as the chart computed it at the last redraw. The reset button
    ''' uses it to go back to the automatic scale.
    ''' </summary>
    Private dictReset_stats As New Dictionary(Of String, PointF)
    ''' <summary>
    ''' True while load_settings writes into the spin editors, so their change handler does not
    ''' store those values as a user choice.
    ''' </summary>
    Private loading_settings As Boolean
    Private intLayoutID As Integer
    Private min_range As Object
    Private max_range As Object
    ''' <summary>
    ''' Lets only the first draw select the full range in the range control. Later redraws keep the
    ''' window the user picked.
    ''' </summary>
    Private bolFirst_time As Boolean = True
#Region "Properties"

    Public Property machine_id As String
        Set(value As String)
            Me.strMachine_id = value
        End Set
        Get
            Return Me.strMachine_id
        End Get
    End Property


    ''' <summary>
    ''' Setting this reloads the layout list from the web service and passes the id on for
    ''' selection, so a caller should set machine_id and the dataset before it if the layout is to
    ''' match.
    ''' </summary>
    Public Property layoutID As Integer
        Set(value As Integer)
            intLayoutID = value
            load_layouts(intLayoutID)
        End Set
        Get
            Return intLayoutID
        End Get
    End Property
    Public Property historical_process_data As DataSet
        Set(value As DataSet)
            ' When the dataset fails ds_is_valid, a message is shown and the form is closed.
            ' Execution still continues to the assignment below, so the value is stored either
            ' way.
            If Not ds_is_valid(value) Then
                MsgBox(tlFensavo.Tl(2143) & ".", MsgBoxStyle.Critical, tlFensavo.Tl(555))
                logg("frmHistorical_process_data - historical_process_data no data was found in the selected interval.")
                Me.Close()
            End If
            Me.dsHistorical_process_data = value
        End Set
        Get
            Return Me.dsHistorical_process_data
        End Get
    End Property
#End Region

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Starts the click-debounce clock, so a chart selection within the first 200 ms is ignored
        ' by Chart_ObjectSelected.
        datLast_click_event = Date.Now


    End Sub

    Private Sub format_columns()
        Try

            ' Hides the internal columns. Load calls this after format_grid, so the "G" format set
            ' here replaces the time_stamp format that format_grid assigned.
            dgvHistorical_process_data_view.Columns("numeric_id").Visible = False
            dgvHistorical_process_data_view.Columns("quality").Visible = False
            dgvHistorical_process_data_view.Columns("fensavo_trans_time").Visible = False
            dgvHistorical_process_data_view.Columns("fensavo_porder").Visible = False
            dgvHistorical_process_data_view.Columns("fensavo_pid").Visible = False

            dgvHistorical_process_data_view.Columns("time_stamp").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            dgvHistorical_process_data_view.Columns("time_stamp").DisplayFormat.FormatString = "G"
        Catch ex As Exception
            logg("Exception in frmHistorical_process-data - format_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the process master data for strMachine_id and records the decimals for each
    ''' parameter_name. When no_of_decimals is DBNull the default is 2. Rows without a name are
    ''' skipped, and a name already in the dictionary keeps its first value, so repeated tab
    ''' switches do not change it.
    ''' </summary>
    Private Sub getPrecision()
        Try

            Dim ds As DataSet = objws.fensavo_get_machine_process_master_data(StrCompany_id, StrCompany_key, strMachine_id)

            Dim strParameter As String = ""
            Dim intDecimals As Integer = 2

            If ds_is_valid(ds) Then
                For Each drRow As DataRow In ds.Tables(0).Rows

                    If Not IsDBNull(drRow("parameter_name")) Then
                        strParameter = drRow("parameter_name")
                        If Not IsDBNull(drRow("no_of_decimals")) Then
                            intDecimals = CInt(drRow("no_of_decimals"))
                        Else
                            intDecimals = 2
                        End If


                        If Not dictPrecision.ContainsKey(strParameter) Then
                            dictPrecision.Add(strParameter, intDecimals)
                        End If


                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - getPrecision, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnChart_wizard_Click(sender As Object, e As EventArgs) Handles btnChart_wizard.Click
        Try
            ' Opens the chart wizard on the live chart, so whatever it changes applies directly to
            ' the chart shown in the form.
            Dim frmWizard As New DevExpress.XtraCharts.Wizard.ChartWizard(grfHistorical_process_data_graph)

            frmWizard.ShowDialog()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnChart_wizard_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub translate_table()
        Try
            If Not dgvHistorical_process_data_view Is Nothing Then
                For intCounter As Integer = 0 To dgvHistorical_process_data_view.Columns.Count - 1
                    ' Each column caption becomes the translation of its field name, and the field
                    ' name itself stays unchanged for lookups.
                    dgvHistorical_process_data_view.Columns(intCounter).Caption = tlTable.translate(dgvHistorical_process_data_view.Columns(intCounter).FieldName)
                Next

            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - translate_table, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExport_chart_Click(sender As Object, e As EventArgs) Handles btnExport_chart.Click
        Try
            Dim dialogfile As New SaveFileDialog()
            With dialogfile
                .AddExtension = True
                .DefaultExt = "pdf"
                .Filter = "PDF|*.pdf"
                .Title = "Please Select a File"
                .InitialDirectory = "C:"
            End With
            If dialogfile.ShowDialog = DialogResult.OK Then
                ' The legend is hidden only for the export and then put back to its earlier state.
                ' Stretch mode makes the chart fill the PDF page.
                Dim old_state As DevExpress.Utils.DefaultBoolean = grfHistorical_process_data_graph.Legend.Visibility
                grfHistorical_process_data_graph.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
                grfHistorical_process_data_graph.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
                grfHistorical_process_data_graph.ExportToPdf(dialogfile.FileName.ToString)
                grfHistorical_process_data_graph.Legend.Visibility = old_state
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnExport_chart_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub draw_grid_in_chart()
        Try
            ' The layout list is reloaded here on every redraw, and the selection stays on the
            ' chosen layout.
            load_layouts(If(cbxLayouts.SelectedItem Is Nothing, intLayoutID, CType(cbxLayouts.SelectedItem, ReportViewerLayout).ID))

            ' Does nothing unless the process_name, fensavo_trans_time and process_value columns
            ' all exist, because every row is read through those names. The DevExpress `And`
            ' evaluates all three checks.
            If Not dgvHistorical_process_data_view.Columns("process_name") Is Nothing And Not dgvHistorical_process_data_view.Columns("fensavo_trans_time") Is Nothing And Not dgvHistorical_process_data_view.Columns("process_value") Is Nothing Then
                'https://www.devexpress.com/Support/Center/Question/Details/T461404
                Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)
                If Not xyDiagram Is Nothing Then
                    ' Removes the panes and secondary axes from the previous draw, so repeated
                    ' redraws do not pile up extra panes.
                    xyDiagram.Panes.Clear()
                    xyDiagram.SecondaryAxesY.Clear()
                End If

                grfHistorical_process_data_graph.Series.Clear()
                ' The old min/max controls are disposed before the dictionary is cleared, since
                ' each redraw creates new ones.
                For Each oldDisplay As ucMinMaxDisplay In dictMin_max_current_controls.Values
                    oldDisplay.Dispose()
                Next
                dictMin_max_current_controls.Clear()

                Dim dataRow As DataRowView
                Dim seriesDic As New Dictionary(Of String, DevExpress.XtraCharts.Series)
                Dim seriesDicMinLine As New Dictionary(Of String, DevExpress.XtraCharts.Series)
                Dim seriesDicMaxLine As New Dictionary(Of String, DevExpress.XtraCharts.Series)

                Dim doubValue As Double
                Dim colorCounter As Integer = 0
                Dim intSeriesCounter As Integer = 0

                ' Walks the view rows in their current order, so grid filtering and sorting decide
                ' which points reach the chart. The first row of a process creates its series,
                ' display and limit series, and later rows of the same process only add points.
                ' With rows A, B, A, series A gets two points coloured Blue and series B gets one
                ' point coloured YellowGreen.
                For i As Integer = 0 To dgvHistorical_process_data_view.RowCount - 1
                    dataRow = dgvHistorical_process_data_view.GetRow(i)
                    If Not dataRow Is Nothing Then
                        Dim installation As String = dataRow("process_name")
                        Try
                            Dim bolInsert As Boolean = True
                            Try
                                ' A value that StringToDouble cannot convert drops the whole row.
                                ' If every row of a process fails, no series or display is created
                                ' for that process.
                                doubValue = StringToDouble(dataRow("process_value"))
                            Catch
                                bolInsert = False
                            End Try

                            If bolInsert Then
                                ' Path for a process seen before: add the point, feed the min/max
                                ' display, and add limit points where the limit is not DBNull. The
                                ' Continue For skips the creation code below.
                                If seriesDic.ContainsKey(installation) Then
                                    seriesDic(installation).Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), doubValue))
                                    dictMin_max_current_controls(installation).add_value(doubValue)
                                    If seriesDic(installation).Visible = False Then
                                        seriesDic(installation).Visible = True
                                        intSeriesCounter += 1
                                    End If

                                    Try
                                        ' DBNull is mapped to Nothing so that rows without a lower
                                        ' limit add no point. The limit line then has gaps only
                                        ' where data is missing, not zero values.
                                        If IIf(IsDBNull(dataRow("lower_limit")), Nothing, dataRow("lower_limit")) IsNot Nothing Then
                                            If seriesDicMinLine.ContainsKey(installation) Then
                                                seriesDicMinLine(installation).Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), dataRow("lower_limit")))
                                            End If
                                        End If

                                        If IIf(IsDBNull(dataRow("upper_limit")), Nothing, dataRow("upper_limit")) IsNot Nothing Then
                                            If seriesDicMaxLine.ContainsKey(installation) Then
                                                seriesDicMaxLine(installation).Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), dataRow("upper_limit")))
                                            End If
                                        End If
                                    Catch ex As Exception
                                        logg("Error in frmHistorical_process_data - draw_grid_in_chart, adding limits 1, message: " & ex.Message & ", series: " & installation)
                                    End Try
                                    Continue For
                                End If


                                intSeriesCounter += 1

                                ' First row of a new process: its series is named after the
                                ' process, and that name becomes the key used later by the combo
                                ' box, the settings dictionaries and
                                ' grfHistorical_process_data_graph.Series(name).
                                Dim series As New DevExpress.XtraCharts.Series(installation, DevExpress.XtraCharts.ViewType.SwiftPlot)

                                Dim minMaxDisplay As New ucMinMaxDisplay(installation)
                                minMaxDisplay.mode = minMaxDisplay.average_mode
                                minMaxDisplay.add_value(doubValue)


                                Try
                                    ' A process that is missing from dictPrecision makes the
                                    ' indexer throw, and the display then falls back to 2
                                    ' decimals.
                                    minMaxDisplay.precision = dictPrecision(minMaxDisplay.process_name)
                                Catch ex As Exception
                                    minMaxDisplay.precision = 2
                                End Try

                                series.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
                                series.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
                                series.Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), doubValue))

                                series.CrosshairLabelPattern = "{S} : {V}"

                                ' colorCounter increases only when a new process series is
                                ' created, so colours follow the order in which processes first
                                ' appear in the rows.
                                series.View.Color = get_color(colorCounter)
                                colorCounter += 1
                                minMaxDisplay.color_tag = series.View.Color
                                seriesDic.Add(installation, series)
                                ' Clicking a display selects that process in the settings combo
                                ' box and loads its Y limits through min_max_clicked.
                                AddHandler minMaxDisplay.Clicked, AddressOf min_max_clicked

                                dictMin_max_current_controls.Add(installation, minMaxDisplay)
                                Try
                                    ' The lower and upper limit series are named with "_limit_low"
                                    ' and "_limit_high" suffixes and drawn in gray. They also get
                                    ' entries in dictReset_stats and dictZoom_stats under those
                                    ' names.
                                    Dim lowerLimitSerie As New DevExpress.XtraCharts.Series(installation & "_limit_low", DevExpress.XtraCharts.ViewType.SwiftPlot)
                                    lowerLimitSerie.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
                                    lowerLimitSerie.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
                                    If IIf(IsDBNull(dataRow("lower_limit")), Nothing, dataRow("lower_limit")) IsNot Nothing Then
                                        lowerLimitSerie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), dataRow("lower_limit")))
                                    End If

                                    lowerLimitSerie.CrosshairLabelPattern = "{S} : {V}"
                                    lowerLimitSerie.View.Color = Drawing.Color.Gray
                                    seriesDicMinLine.Add(installation, lowerLimitSerie)

                                    Dim upperLimitSerie As New DevExpress.XtraCharts.Series(installation & "_limit_high", DevExpress.XtraCharts.ViewType.SwiftPlot)
                                    upperLimitSerie.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
                                    upperLimitSerie.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
                                    If IIf(IsDBNull(dataRow("upper_limit")), Nothing, dataRow("upper_limit")) IsNot Nothing Then
                                        upperLimitSerie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(dataRow("fensavo_trans_time"), dataRow("upper_limit")))
                                    End If
                                    upperLimitSerie.CrosshairLabelPattern = "{S} : {V}"
                                    upperLimitSerie.View.Color = Drawing.Color.Gray
                                    seriesDicMaxLine.Add(installation, upperLimitSerie)
                                Catch ex As Exception
                                    logg("Error in frmHistorical_process_data - draw_grid_in_chart, adding limits 2, message: " & ex.Message & ", series: " & installation)
                                End Try

                            End If
                        Catch ex As Exception
                            logg("Error in frmHistorical_process_data - draw_grid_in_chart, adding data, message: " & ex.Message & ", series: " & installation)
                        End Try

                    End If
                Next

                cmbProcess_value.Properties.Items.Clear()

                ' Each process gets its own pane named after it. Its limit series share that pane
                ' and its Y axis, so the limits are drawn on the same scale as the values.
                For Each kvp As KeyValuePair(Of String, DevExpress.XtraCharts.Series) In seriesDic
                    Dim serie As DevExpress.XtraCharts.Series = kvp.Value
                    grfHistorical_process_data_graph.Series.Add(serie)
                    Dim diagram As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram
                    Dim pane As New DevExpress.XtraCharts.XYDiagramPane(kvp.Key)
                    diagram.Panes.Add(pane)
                    Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                    secondaryView.Pane = pane
                    secondaryView.AxisY.GridLines.Visible = False

                    DirectCast(diagram.AxisY, DevExpress.XtraCharts.Axis2D).GridLines.Visible = False
                    DirectCast(diagram.AxisY, DevExpress.XtraCharts.Axis2D).GridLines.MinorVisible = False
                    secondaryView.AxisX.GridLines.Visible = False

                    DirectCast(diagram.AxisX, DevExpress.XtraCharts.Axis2D).GridLines.Visible = False
                    DirectCast(diagram.AxisX, DevExpress.XtraCharts.Axis2D).GridLines.MinorVisible = False

                    ' A separate Y axis is added only when there are at least two processes. A
                    ' single series stays on the primary Y axis.
                    If seriesDic.Count > 1 Then
                        add_secondary_axis(serie)
                    End If
                    Try
                        Dim serieMin As New DevExpress.XtraCharts.Series
                        Dim serieMax As New DevExpress.XtraCharts.Series

                        If seriesDicMinLine.ContainsKey(kvp.Key) Then
                            serieMin = seriesDicMinLine(kvp.Key)
                        End If
                        If seriesDicMaxLine.ContainsKey(kvp.Key) Then
                            serieMax = seriesDicMaxLine(kvp.Key)
                        End If

                        ' serieMin and serieMax start as new empty series, so these branches also
                        ' run for a process that has no limit series in the dictionaries.
                        If Not serieMin Is Nothing Then
                            Dim secondaryViewMin As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serieMin.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                            secondaryViewMin.Pane = pane
                            secondaryViewMin.AxisY = secondaryView.AxisY

                            grfHistorical_process_data_graph.Series.Add(serieMin)
                        End If
                        If Not serieMax Is Nothing Then
                            Dim secondaryViewMax As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serieMax.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                            secondaryViewMax.Pane = pane
                            secondaryViewMax.AxisY = secondaryView.AxisY
                            grfHistorical_process_data_graph.Series.Add(serieMax)
                        End If

                    Catch ex As Exception
                        logg("Error in frmHistorical_process_data - draw_grid_in_chart, adding limits 3, message: " & ex.Message)
                    End Try

                    ' Combo box items follow the dictionary order, which is the order in which
                    ' processes first appear. Selecting index 0 below loads the first process's
                    ' settings.
                    cmbProcess_value.Properties.Items.Add(kvp.Key)
                Next

                If Me.cmbProcess_value.Properties.Items.Count > 0 Then
                    Me.cmbProcess_value.SelectedIndex = 0
                End If

                Dim xyD As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram
                If Not xyD Is Nothing Then
                    ' Each series has its own pane, so the default pane would only be an empty
                    ' strip.
                    xyD.DefaultPane.Visible = False
                End If
                set_xaxis_datetime_format()
                ' With several processes the panes are given pixel heights and the primary Y axis
                ' is hidden, because each pane uses its own secondary axis. The range control is
                ' shown in both branches.
                If seriesDic.Count > 1 Then
                    calculate_axis_pane()
                    hide_yaxis()
                    show_range_control(True)
                Else
                    show_range_control(True)
                End If
                If bolFirst_time Then
                    rcRange_control.SelectAll()
                    bolFirst_time = False
                End If
                ' The crosshair header shows month, day and time to the millisecond. The axis
                ' labels only go down to minutes.
                grfHistorical_process_data_graph.CrosshairOptions.GroupHeaderPattern = "{A:MM-dd HH:mm:ss.fff}"
                Me.display_min_max_components()
                ' The timer starts only after the displays exist, so a tick cannot recalculate
                ' before there is anything to fill.
                Me.timRecalculate_average.Start()
                Me.update_max_min_time()

                ' The whole X range is read after all points are added. rcRange_control_mouse_over
                ' uses it to turn a pixel into a time.
                Dim xyDiagramMax_min_time As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram
                If Not xyDiagramMax_min_time Is Nothing Then
                    datMax_time = xyDiagramMax_min_time.AxisX.WholeRange.MaxValue
                    datMin_time = xyDiagramMax_min_time.AxisX.WholeRange.MinValue

                End If


                ' This loop covers every series, limit series included. It first records each
                ' series' automatic Y range for the reset button, then applies any saved user
                ' limits. Example: automatic range 10..50 and saved limits 5..40 give a whole
                ' range widened to 5..50 and a visible range of 5..40.
                For Each serie As DevExpress.XtraCharts.Series In grfHistorical_process_data_graph.Series
                    Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                    If dictReset_stats.ContainsKey(serie.Name) Then
                        dictReset_stats(serie.Name) = New PointF(secondaryView.AxisY.WholeRange.MinValue, secondaryView.AxisY.WholeRange.MaxValue)

                    Else
                        dictReset_stats.Add(serie.Name, New PointF(secondaryView.AxisY.WholeRange.MinValue, secondaryView.AxisY.WholeRange.MaxValue))
                    End If

                    If dictMin_max_settings.ContainsKey(serie.Name) Then

                        If dictMin_max_settings(serie.Name).X < secondaryView.AxisY.WholeRange.MinValue Then
                            secondaryView.AxisY.WholeRange.SetMinMaxValues(dictMin_max_settings(serie.Name).X, secondaryView.AxisY.WholeRange.MaxValue)

                        End If
                        If dictMin_max_settings(serie.Name).Y > secondaryView.AxisY.WholeRange.MaxValue Then
                            secondaryView.AxisY.WholeRange.SetMinMaxValues(secondaryView.AxisY.WholeRange.MinValue, dictMin_max_settings(serie.Name).Y)
                        End If
                        secondaryView.AxisY.VisualRange.MinValue = dictMin_max_settings(serie.Name).X
                        secondaryView.AxisY.VisualRange.MaxValue = dictMin_max_settings(serie.Name).Y
                    End If
                Next
                ' Refreshes the spin editors for the selected process, now that the axes carry
                ' their final ranges.
                load_settings()

            End If

        Catch ex As Exception
            MsgBox("Unable to draw graph. See log for details.", MsgBoxStyle.Critical, "Error drawing graph")
            logg("Error in frmHistorical_process_data - draw_grid_in_chart, message: " & ex.Message)
        End Try

    End Sub

    Private Sub show_range_control(ByVal bolShow As Boolean)
        Try

            If bolShow Then
                rcRange_control.Visible = True
                ' Places the chart 2 pixels below the range control. The height line after the If
                ' then makes the chart fill the rest of the split panel.
                grfHistorical_process_data_graph.Top = rcRange_control.Top + rcRange_control.Height + 2
            Else
                rcRange_control.Visible = False
                grfHistorical_process_data_graph.Top = rcRange_control.Top
                grfHistorical_process_data_graph.Height += rcRange_control.Height
            End If

            grfHistorical_process_data_graph.Height = scSplit_panel.Height - 1 - grfHistorical_process_data_graph.Top
            grfHistorical_process_data_graph.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - show_range_control, message: " & ex.Message)
        End Try
    End Sub

    Private Sub rcRange_Control_Changed(sender As Object, e As DevExpress.XtraEditors.RangeControlRangeEventArgs) Handles rcRange_control.RangeChanged
        Try

            Dim dateMax As DateTime = e.Range.Maximum
            Dim datemin As DateTime = e.Range.Minimum
            ' Milliseconds are appended as three digits. 5 ms therefore shows as ".005".
            lblStart_time_date.Text = datemin.ToString & "." & datemin.Millisecond.ToString("000")
            lblStop_time_date.Text = dateMax.ToString & "." & dateMax.Millisecond.ToString("000")
            ' Only the labels and the flag are updated here. The heavier statistics pass runs from
            ' timRecalculate_average_Tick.
            bolRange_updated = True
        Catch ex As Exception
            logg("Error in rcRange_Control_Changed, Message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes statistics for the visible X window. Every display is reset first, then every
    ''' point of every series whose time lies inside the window is counted. Only series whose name
    ''' matches a display feed that display; limit series feed none but still get zoom statistics.
    ''' When no point falls inside the window, minValue and maxValue keep their start values
    ''' Double.MaxValue and Double.MinValue.
    ''' </summary>
    Private Sub update_min_max_components()

        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram

            If Not xyDiagram Is Nothing Then

                For Each myKVP In dictMin_max_current_controls
                    myKVP.Value.reset()
                Next

                Dim dateMax As DateTime = xyDiagram.AxisX.VisualRange.MaxValue
                Dim dateMin As DateTime = xyDiagram.AxisX.VisualRange.MinValue

                For Each serie As DevExpress.XtraCharts.Series In grfHistorical_process_data_graph.Series
                    Dim minValue As Double = Double.MaxValue
                    Dim maxValue As Double = Double.MinValue
                    For Each value As DevExpress.XtraCharts.SeriesPoint In serie.Points
                        ' Both ends are inclusive, so a point that sits exactly on the window edge
                        ' is counted.
                        If value.DateTimeArgument <= dateMax And value.DateTimeArgument >= dateMin Then

                            If dictMin_max_current_controls.ContainsKey(serie.Name) Then
                                dictMin_max_current_controls(serie.Name).add_value(value.Values(0))
                            End If

                            If value.Values(0) < minValue Then
                                minValue = value.Values(0)
                            End If
                            If value.Values(0) > maxValue Then
                                maxValue = value.Values(0)
                            End If

                        End If
                    Next

                    If dictZoom_stats.ContainsKey(serie.Name) Then
                        dictZoom_stats(serie.Name) = New PointF(minValue, maxValue)
                    Else
                        dictZoom_stats.Add(serie.Name, New PointF(minValue, maxValue))
                    End If
                Next

            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - update_min_max_components, message: " & ex.Message)
        End Try
    End Sub

    Private Sub display_min_max_components()
        Try
            pnlCurrent_value_panel.Controls.Clear()
            pnlCurrent_value_panel.RowStyles.Clear()

            For Each kvp As KeyValuePair(Of String, ucMinMaxDisplay) In dictMin_max_current_controls

                ' Adds a display only while another 106-pixel row still fits above the chart's
                ' bottom edge. Example: panel top 20 and chart bottom 400 give checks of 126, 232
                ' and 338, so three displays are shown and the fourth (444) is left out. Each row
                ' is 100 pixels and the panel height is set to match.
                If pnlCurrent_value_panel.Controls.Count * 106 + pnlCurrent_value_panel.Top + 106 < grfHistorical_process_data_graph.Bottom Then
                    pnlCurrent_value_panel.Controls.Add(dictMin_max_current_controls(kvp.Key))
                    pnlCurrent_value_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
                    pnlCurrent_value_panel.Height = pnlCurrent_value_panel.Controls.Count * 100
                End If

            Next

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - display_min_max_components, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stacks the visible series on one vertical span. Each visible series gets its own hidden
    ''' secondary axis whose range is stretched by 1.5 times its data span, scaled by how many
    ''' series come before and after it. The series therefore lie on top of each other instead of
    ''' overlapping. Any existing secondary axes are removed first.
    ''' </summary>
    Private Sub adjust_y_axis()
        Try

            Dim gg As DevExpress.XtraCharts.Series() = grfHistorical_process_data_graph.Series.ToArray

            ' Declared as Object, so the increments and comparisons below are late-bound numeric
            ' operations.
            Dim intCounter As Object = 0

            For intSerie_counter As Integer = 0 To gg.Length - 1
                If gg(intSerie_counter).Visible Then
                    intCounter += 1
                End If
            Next

            If intCounter > 0 Then
                Dim maxValue As Double
                Dim minValue As Double
                Dim delta As Double
                Dim doubCounter As Double = 0

                Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)

                xyDiagram.SecondaryAxesY.Clear()

                For inserie_counter As Integer = 0 To gg.Length - 1
                    If gg(inserie_counter).Visible Then
                        maxValue = Double.MinValue
                        minValue = Double.MaxValue
                        Dim series As DevExpress.XtraCharts.Series = gg(inserie_counter)

                        If series.Points.Count <> 0 Then
                            For intCounterDates As Integer = 0 To series.Points.Count - 1
                                Dim doubValue As Double = series.Points(intCounterDates).Values(0)
                                If doubValue > maxValue Then
                                    maxValue = doubValue
                                End If
                                If doubValue < minValue Then
                                    minValue = doubValue
                                End If
                            Next

                            ' Flat series: a series that is all zero gets ±0.001, and any other
                            ' flat value gets ±10% of itself. Example: 5 becomes 4.5..5.5. For -5
                            ' the result is max -5.5 and min -4.5, which is an inverted range that
                            ' the proposal check below sends to automatic scaling.
                            If maxValue = minValue Then
                                If maxValue = 0 Then
                                    ' since an error occurs when min=max, we set min and max +0.001 for zero value series
                                    maxValue += 0.001
                                    minValue -= 0.001
                                Else
                                    ' since an error occurs when min=max, we set min and max +10% for distance from zero
                                    maxValue += 0.1 * maxValue
                                    minValue -= 0.1 * minValue
                                End If
                            End If

                            delta = maxValue - minValue

                            delta = Math.Abs(delta)

                            If delta = 0 Then
                                delta = 1
                                'In the case of horizontal lines
                            End If

                            If Not xyDiagram Is Nothing Then
                                Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                                If Not secondaryView Is Nothing Then

                                    If Not minValue = Double.MinValue And Not maxValue = Double.MaxValue Then
                                        Dim axisextra As New DevExpress.XtraCharts.SwiftPlotDiagramSecondaryAxisY
                                        xyDiagram.SecondaryAxesY.Add(axisextra)

                                        secondaryView.AxisY = axisextra
                                        axisextra.WholeRange.Auto = False
                                        ' k is doubCounter, the number of series already placed,
                                        ' and n is intCounter. Example: two series, each 0..10,
                                        ' delta 10. The first (k=0) gets 0-15 = -15 up to 10, so
                                        ' its data sits in the upper part. The second (k=1) gets 0
                                        ' up to 10+15 = 25, so its data sits in the lower part.
                                        Dim proposal_max As Double = maxValue + Math.Abs(delta * 1.5) * doubCounter
                                        Dim proposal_min As Double = minValue - (Math.Abs(delta * 1.5) * (intCounter - 1 - doubCounter))

                                        ' An inverted or empty proposal falls back to automatic
                                        ' ranges, so the axis is never given a minimum at or above
                                        ' its maximum.
                                        If proposal_max > proposal_min Then

                                            axisextra.WholeRange.Auto = False
                                            axisextra.VisualRange.AutoSideMargins = False

                                            axisextra.VisualRange.Auto = False
                                            axisextra.WholeRange.MaxValue = proposal_max
                                            axisextra.WholeRange.MinValue = proposal_min

                                            axisextra.VisualRange.MaxValue = proposal_max
                                            axisextra.VisualRange.MinValue = proposal_min
                                            axisextra.VisualRange.SideMarginsValue = 0

                                        Else
                                            axisextra.WholeRange.Auto = True
                                            axisextra.VisualRange.Auto = True
                                            axisextra.VisualRange.AutoSideMargins = True
                                        End If
                                        axisextra.Visibility = DevExpress.Utils.DefaultBoolean.False
                                        doubCounter += 1
                                    End If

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
    ''' Repeats the min/max and delta work of adjust_y_axis and clears the secondary axes, but
    ''' assigns no axis ranges. The only other lasting change is the crosshair label pattern of each
    ''' visible series.
    ''' </summary>
    Private Sub adjust_y_axis_livedata()
        Try

            Dim gg As DevExpress.XtraCharts.Series() = grfHistorical_process_data_graph.Series.ToArray

            Dim intCounter As Object = 0

            For intSerie_counter As Integer = 0 To gg.Length - 1
                If gg(intSerie_counter).Visible Then
                    intCounter += 1
                End If
            Next

            If intCounter > 0 Then
                Dim maxValue As Double
                Dim minValue As Double
                Dim delta As Double

                Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)

                xyDiagram.SecondaryAxesY.Clear()

                For inserie_counter As Integer = 0 To gg.Length - 1
                    If gg(inserie_counter).Visible Then
                        maxValue = Double.MinValue
                        minValue = Double.MaxValue
                        Dim series As DevExpress.XtraCharts.Series = gg(inserie_counter)
                        series.CrosshairLabelPattern = "{s}: {V}"
                        If series.Points.Count <> 0 Then
                            For intCounterDates As Integer = 0 To series.Points.Count - 1
                                Dim doubValue As Double = series.Points(intCounterDates).Values(0)
                                If doubValue > maxValue Then
                                    maxValue = doubValue
                                End If
                                If doubValue < minValue Then
                                    minValue = doubValue
                                End If
                            Next
                            If maxValue = minValue Then
                                If maxValue = 0 Then
                                    ' since an error occurs when min=max, we set min and max +0.001 for zero value series
                                    maxValue += 0.001
                                    minValue -= 0.001
                                Else
                                    ' since an error occurs when min=max, we set min and max +10% for distance from zero
                                    maxValue += 0.1 * maxValue
                                    minValue -= 0.1 * minValue
                                End If
                            End If

                            delta = maxValue - minValue

                            delta = Math.Abs(delta)

                            If delta = 0 Then
                                delta = 1
                                'In the case of horizontal lines
                            End If

                        End If
                    End If

                Next
            End If


        Catch ex As Exception
            logg("Exception in adjust_y_axis: " & ex.Message)
        End Try
    End Sub
    Private Sub calculate_axis_pane()
        Try
            ' Skipped while the form is minimized, because the chart height would not give usable
            ' pane sizes.
            If Not Me.WindowState = FormWindowState.Minimized Then
                Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram
                xyDiagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.False

                Dim intNofPanes As Integer = xyDiagram.Panes.Count
                If intNofPanes > 0 Then

                    Dim total_height As Integer = grfHistorical_process_data_graph.Height
                    Dim spacing As Integer = 50
                    ' Shares the chart height among the panes after setting aside 50 pixels for
                    ' the X-axis labels. Example: height 600 and 3 panes give (600-1-50)/3 = 183,
                    ' and the last pane gets 233. VB's "/" produces a Double that is rounded when
                    ' stored in the Integer.
                    Dim pane_height As Integer = (total_height - (intNofPanes - 2) - spacing) / intNofPanes
                    For Each pane As DevExpress.XtraCharts.XYDiagramPane In xyDiagram.Panes

                        pane.SizeMode = DevExpress.XtraCharts.PaneSizeMode.UseSizeInPixels
                        pane.SizeInPixels = pane_height
                        If Not xyDiagram.AxisX Is Nothing Then
                            xyDiagram.AxisX.SetVisibilityInPane(False, pane)
                        End If

                    Next

                    If xyDiagram.Panes.Count > 0 Then
                        ' Only the bottom pane shows the X axis and gets the extra spacing, so the
                        ' time labels appear once, under the lowest series.
                        xyDiagram.Panes(xyDiagram.Panes.Count - 1).SizeInPixels = pane_height + spacing

                        If xyDiagram.AxisX.GetVisibilityInPane(xyDiagram.Panes(xyDiagram.Panes.Count - 1)) = False Then
                            xyDiagram.AxisX.SetVisibilityInPane(True, xyDiagram.Panes(xyDiagram.Panes.Count - 1))
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in frmLivedata - calculate_bottom_pane, message: " & ex.Message)
        End Try
    End Sub
    Private Sub add_regression_line(ByVal serie As DevExpress.XtraCharts.Series)
        Try
            ' Adds a crosshair-free dash-dot crimson regression indicator to the series view.
            ' toggle_regression_line decides when to call this.
            Dim regLine As New DevExpress.XtraCharts.RegressionLine(DevExpress.XtraCharts.ValueLevel.Open)

            Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
            If Not secondaryView Is Nothing Then

                secondaryView.Indicators.Add(regLine)
                regLine.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
                regLine.LineStyle.Thickness = 2
                regLine.Color = Drawing.Color.Crimson

            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - add_regression_line, message: " & ex.Message)
        End Try
    End Sub

    Private Sub hide_yaxis()
        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)
            If Not xyDiagram Is Nothing Then
                xyDiagram.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.False
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - hide_yaxis, message: " & ex.Message)
        End Try
    End Sub

    Private Sub set_xaxis_datetime_format()
        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)
            If Not xyDiagram Is Nothing Then
                xyDiagram.AxisX.DateTimeScaleOptions.GridAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Minute
                xyDiagram.AxisX.Label.TextPattern = "{A:MM-dd HH:mm}"
                xyDiagram.AxisX.Label.Angle = 90
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - set_xaxis_datetime_format, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a series onto a new auto-ranged secondary Y axis that does not force zero into view,
    ''' so each process scales to its own values.
    ''' </summary>
    Private Sub add_secondary_axis(ByVal serie As DevExpress.XtraCharts.Series)
        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)
            If Not xyDiagram Is Nothing Then
                Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)

                If Not secondaryView Is Nothing Then
                    Dim axisextra As New DevExpress.XtraCharts.SwiftPlotDiagramSecondaryAxisY
                    xyDiagram.SecondaryAxesY.Add(axisextra)

                    axisextra.WholeRange.AlwaysShowZeroLevel = False
                    secondaryView.AxisY = axisextra
                    axisextra.WholeRange.Auto = True
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - add_secondary_axis, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as add_secondary_axis, except that the new axis is hidden and zero is not excluded from
    ''' its automatic range.
    ''' </summary>
    Private Sub add_secondary_axis_pane(ByVal serie As DevExpress.XtraCharts.Series)
        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = TryCast(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram)

            If Not xyDiagram Is Nothing Then

                Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)

                If Not secondaryView Is Nothing Then
                    Dim axisextra As New DevExpress.XtraCharts.SwiftPlotDiagramSecondaryAxisY
                    xyDiagram.SecondaryAxesY.Add(axisextra)
                    secondaryView.AxisY = axisextra
                    axisextra.WholeRange.Auto = True
                    axisextra.Visibility = DevExpress.Utils.DefaultBoolean.False
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - add_secondary_axis, message: " & ex.Message)
        End Try
    End Sub

    Private Sub SwitchTab(ByVal sender As Object, ByVal e As EventArgs) Handles tabpGrid_Graph.SelectedIndexChanged
        Try


            ' Index 1 is the second tab. Each time it is selected, precision is refreshed and the
            ' layout is applied, and apply_layout always redraws the chart.
            If tabpGrid_Graph.SelectedIndex = 1 Then
                dlgLoading_data = New DevExpress.Utils.WaitDialogForm("Loading Components...")
                getPrecision()

                apply_layout()

                dlgLoading_data.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - SwitchTab, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ExportGridButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport_grid.Click
        Try

            Dim dialogfile As New SaveFileDialog()
            With dialogfile
                .AddExtension = True
                .DefaultExt = "pdf"
                .Filter = "PDF(*.pdf) | *.pdf|Excel 2007 (*.xlsx) | *.xlsx|Excel (*.xls)| *.xls"
                .Title = "Please Select a File"
                .InitialDirectory = "C:"
            End With
            If dialogfile.ShowDialog = DialogResult.OK Then
                ' The ".xls" test cannot match a ".xlsx" name, so the order of these branches
                ' picks the right exporter. A name with none of these endings writes no file.
                If dialogfile.FileName.EndsWith(".pdf") Then
                    dgcHistorical_process_data_grid.ExportToPdf(dialogfile.FileName.ToString)
                ElseIf dialogfile.FileName.EndsWith(".xls") Then
                    dgcHistorical_process_data_grid.ExportToXls(dialogfile.FileName.ToString)
                ElseIf dialogfile.FileName.EndsWith(".xlsx") Then
                    dgcHistorical_process_data_grid.ExportToXlsx(dialogfile.FileName.ToString)
                End If


            End If

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - ExportGridButton_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmHistorical_process_data_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If Not dlgLoading_data Is Nothing Then
                dlgLoading_data.Close()
            End If

        Catch ex As Exception
            logg("Error in frmHistorical_process_data_Closing, Message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmHistorical_process_data_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The chart wizard button is made visible only for these two company id values.
            If StrCompany_id = "1001" Or StrCompany_id = "5068" Then
                btnChart_wizard.Visible = True
            End If

            Try
                If Not String.IsNullOrEmpty(usFensavo.skin) Then
                    DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)

                End If

                ' Forces the grid to create its view before the data source and the column
                ' formatting below are applied.
                dgcHistorical_process_data_grid.ForceInitialize()
            Catch ex As Exception
                logg("Error in frmHistorical_process_data.Load, message: " & ex.Message)
            End Try
            If Not dsHistorical_process_data Is Nothing Then
                dgcHistorical_process_data_grid.DataSource = dsHistorical_process_data.Tables("NewDataTable")
            Else
                MsgBox("Data is nothing")
            End If
            format_grid()

            translate()
            translate_table()
            format_columns()
            dgvHistorical_process_data_view.OptionsMenu.ShowConditionalFormattingItem = True
            ' The layout handler is attached to the grid but kept hidden. Layouts are chosen
            ' through cbxLayouts instead.
            lhLayout_handler = New Layout_Handler(dgcHistorical_process_data_grid)


            lhLayout_handler.Show_Layout = False

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - Load, message: " & ex.Message)
        End Try

    End Sub

    Private Sub format_grid()
        Try
            Dim colFormat As DevExpress.XtraGrid.Columns.GridColumn = dgvHistorical_process_data_view.Columns("fensavo_trans_time")
            If colFormat IsNot Nothing Then
                With colFormat
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    .DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss.fff"
                End With
            End If

            colFormat = dgvHistorical_process_data_view.Columns("time_stamp")
            If colFormat IsNot Nothing Then
                With colFormat
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    .DisplayFormat.FormatString = "yyyy-MM-dd hh:mm:ss.fff"
                End With
            End If

            colFormat = dgvHistorical_process_data_view.Columns("process_value")
            If colFormat IsNot Nothing Then
                With colFormat
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                End With
            End If

            ' Column widths are fitted from the first 5 rows only, which keeps fitting fast for
            ' large datasets.
            dgvHistorical_process_data_view.BestFitMaxRowCount = 5
            dgvHistorical_process_data_view.BestFitColumns()
            dgvHistorical_process_data_view.OptionsBehavior.Editable = False

            dgcHistorical_process_data_grid.EmbeddedNavigator.Buttons.Append.Visible = False
            dgcHistorical_process_data_grid.EmbeddedNavigator.Buttons.Remove.Visible = False
            create_unbound_column()

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - format_grid, message: " & ex.Message)
        End Try

    End Sub
    Private Sub create_unbound_column()
        With dgvHistorical_process_data_view
            ' The check on the existing column keeps repeated calls from adding a second copy. Its
            ' values come from load_unbound_column_data through the CustomUnboundColumnData event.
            If .Columns("unbound_inside_boundries") Is Nothing Then
                Dim colUnbound = New DevExpress.XtraGrid.Columns.GridColumn()
                colUnbound.UnboundType = DevExpress.Data.UnboundColumnType.Object
                colUnbound.Caption = "unbound_inside_boundries"
                colUnbound.FieldName = "unbound_inside_boundries"
                colUnbound.Name = "unbound_inside_boundries"
                With colUnbound
                    .OptionsColumn.AllowEdit = False
                    .Visible = True
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
                    .DisplayFormat.FormatString = "G"

                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    .OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                End With
                .Columns.Add(colUnbound)
            End If
        End With
    End Sub
    Private Sub load_unbound_column_data(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles dgvHistorical_process_data_view.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                Dim dataRow As DataRowView = e.Row

                ' True when the value lies inside both limits, and a DBNull limit counts as
                ' satisfied. Example: lower 10, upper 20 and value 25 give False, while value 15
                ' with no upper limit gives True. The comparisons are late-bound on the cell
                ' objects.
                If e.Column.FieldName = "unbound_inside_boundries" Then

                    Dim inside_lower As Boolean
                    If IsDBNull(dataRow("lower_limit")) Then
                        inside_lower = True
                    Else
                        inside_lower = dataRow("lower_limit") <= dataRow("process_value")
                    End If

                    Dim inside_upper As Boolean
                    If IsDBNull(dataRow("upper_limit")) Then
                        inside_upper = True
                    Else
                        inside_upper = dataRow("upper_limit") >= dataRow("process_value")

                    End If

                    e.Value = inside_lower And inside_upper
                Else
                    'Return false if some other column is created
                    e.Value = False
                End If

            End If
        Catch ex As Exception

            logg("Error in ucStop_reason - load_unbound_column_data, message: " & ex.Message)


        End Try


    End Sub
    Private Sub translate()
        Try
            btnProcess_details_grid_cancel.Text = tlFensavo.Tl(484)
            btnCancel_chart.Text = tlFensavo.Tl(484)
            tabpGraph.Text = tlFensavo.Tl(461)
            tabpGrid.Text = tlFensavo.Tl(1802)
            btnExport_grid.Text = tlFensavo.Tl(1801)
            btnExport_chart.Text = tlFensavo.Tl(1801)
            btnChart_wizard.Text = tlFensavo.Tl(1803) & " " & tlFensavo.Tl(461)
            btnAdjust_zoom.Text = tlFensavo.Tl(4304)
            btnReset_range.Text = tlFensavo.Tl(4305)
            Text = tlFensavo.Tl(1658) 'translate historical process data,  Processloggning
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - translate, message: " & ex.Message)
        End Try


    End Sub

    Private Sub toggle_regression_line(ByVal serie As DevExpress.XtraCharts.Series)
        Try
            Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(serie.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
            If Not secondaryView Is Nothing Then

                ' Toggle: if the series has any indicators, all of them are removed, back to front
                ' so the indexes stay valid. Otherwise one regression line is added.
                If secondaryView.Indicators.Count > 0 Then

                    For i As Integer = secondaryView.Indicators.Count - 1 To 0 Step -1
                        secondaryView.Indicators.RemoveAt(i)
                    Next
                Else
                    add_regression_line(serie)
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - toggle_regression_line, message: " & ex.Message)
        End Try
    End Sub

    Private Sub Chart_ObjectSelected(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.HotTrackEventArgs) Handles grfHistorical_process_data_graph.ObjectSelected
        'http://www.devexpress.com/Support/Center/Question/Details/Q451481
        Try
            ' Ignores selections within 200 ms of the last toggle. Example: two events 150 ms
            ' apart toggle only once. The timestamp moves only when a series was actually toggled.
            If Date.Now > datLast_click_event.AddMilliseconds(200) Then

                If Not e.Object Is Nothing Then

                    Dim oSender As Object = e.Object
                    Dim series As DevExpress.XtraCharts.Series = TryCast(oSender, DevExpress.XtraCharts.Series)

                    If Not series Is Nothing Then
                        toggle_regression_line(series)


                        datLast_click_event = Date.Now
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - Chart_ObjectSelected, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnProcess_details_grid_cancel_Click(sender As Object, e As EventArgs) Handles btnProcess_details_grid_cancel.Click, btnCancel_chart.Click

        Try
            ' Handles both cancel buttons, one on each tab.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in frmHistorical_process_data - btnProcess_details_grid_cancel_Click, message : " & ex.Message)

        End Try
    End Sub

    Private Sub timRecalculate_average_Tick(sender As Object, e As EventArgs) Handles timRecalculate_average.Tick
        'This timer checks if the range in grfHistorical_process_data_graph is updated and fires update_min_max_components when a update is found
        Try
            If bolRange_updated Then
                ' The timer is stopped while the recalculation runs, so ticks cannot overlap it.
                ' The flag is cleared afterwards, so a range change arriving during the work is
                ' also cleared.
                timRecalculate_average.Stop()
                update_min_max_components()
                timRecalculate_average.Start()
                bolRange_updated = False
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - timRecalculate_average_Tick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub update_max_min_time()
        Try
            Dim xyDiagram As DevExpress.XtraCharts.SwiftPlotDiagram = grfHistorical_process_data_graph.Diagram
            If Not xyDiagram Is Nothing Then
                ' Fills the start and stop labels from the chart's visible X range in the same
                ' form the range-control event uses.
                Dim dateMax As DateTime = xyDiagram.AxisX.VisualRange.MaxValue
                Dim datemin As DateTime = xyDiagram.AxisX.VisualRange.MinValue
                lblStart_time_date.Text = datemin.ToString & "." & datemin.Millisecond.ToString("000")
                lblStop_time_date.Text = dateMax.ToString & "." & dateMax.Millisecond.ToString("000")
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - update_max_min_time, message: " & ex.Message)
        End Try
    End Sub

    Private Sub rcRange_control_mouse_over(sender As Object, e As MouseEventArgs) Handles rcRange_control.MouseMove
        'Find the time for the current position
        Try
            ' Limited to one tooltip update per 50 ms of mouse movement.
            If datLast_time_tooltip_displayed.AddMilliseconds(50) < Date.Now Then

                If Not CType(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram) Is Nothing Then
                    ' Maps the mouse position linearly onto the cached time span. Example: width
                    ' 400, x 100, min 10:00 and max 12:00 give a fraction of 0.25 and a time of
                    ' 10:30.
                    Dim x_ref As Double = e.X / rcRange_control.Width

                    Dim tickPerPixel As Double = x_ref
                    Dim doubMax_ticks As Double = datMax_time.Ticks
                    Dim doubMin_ticks As Double = datMin_time.Ticks
                    Dim mouseValue As DateTime = New DateTime(CLng(doubMin_ticks + (doubMax_ticks - doubMin_ticks) * tickPerPixel))
                    ToolTip1.Show(mouseValue.ToString & "." & mouseValue.Millisecond.ToString("000"), rcRange_control, e.X + 10, e.Y + 10)
                    datLast_time_tooltip_displayed = Date.Now
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - rcRange_control_mouse_over, message: " & ex.Message)
        End Try
    End Sub


    Private Sub rcRange_control_mouse_leave(ByVal sender As Object, ByVal e As EventArgs) Handles rcRange_control.MouseLeave
        Try

            ToolTip1.Hide(rcRange_control)
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - rcRange_control_mouse_leave, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmHistorical_process_data_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        ' Runs on every paint, so the display panel is cleared and refilled whenever the form
        ' repaints.
        display_min_max_components()
    End Sub

    Private Function get_color(ByVal index As Integer) As Drawing.Color

        Try

            Dim intColorIndex As Integer = (-1)
            ' VB Mod keeps the sign of the index: 7 gives 1, which is YellowGreen, and -1 gives
            ' -1, which fails the range check and returns Gray.
            intColorIndex = index Mod (palette.Length)
            If intColorIndex >= 0 And intColorIndex < palette.Length Then
                Return palette(intColorIndex)
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - get_color, message: " & ex.Message)
        End Try
        Return Drawing.Color.Gray
    End Function

    Private Sub gvGrid_view_ShowCustomization(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvHistorical_process_data_view.ShowCustomizationForm
        Try
            ' Sorts the list of hidden columns in the customization form alphabetically.
            DirectCast(dgvHistorical_process_data_view.CustomizationForm, DevExpress.XtraEditors.Customization.CustomizationFormBase).ActiveListBox.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - gvGrid_view_ShowCustomization, message: " & ex.Message)
        End Try
    End Sub

    Private Sub grfHistorical_process_data_graph_Click(sender As Object, e As EventArgs) Handles grfHistorical_process_data_graph.Click
        Try
            Dim frm As New frmProcess_data_live_settings(Nothing, "NAAAME", "White", "", True, True, False)
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - grfHistorical_process_data_graph_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        ' Shows or hides the settings side panel of the split container.
        If scSplit_panel.Panel1Collapsed = True Then
            scSplit_panel.Panel1Collapsed = False
        Else
            scSplit_panel.Panel1Collapsed = True
        End If
    End Sub
#Region "Pop up click settings"
    Private Sub min_max_clicked(strProcess As String)
        Try

            cmbProcess_value.SelectedItem = strProcess
            ' The selection change also fires SelectedIndexChanged, which calls load_settings as
            ' well. The explicit call here also covers the case where the process was already
            ' selected.
            load_settings()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - min_max_clicked, message: " & ex.Message)

        End Try
    End Sub
    Private Sub load_settings()
        Try
            ' The flag keeps seMinMax_value_EditValueChanged from saving the values written below
            ' as a user choice. The handler still applies them to the axis.
            loading_settings = True
            If cmbProcess_value.SelectedIndex >= 0 Then
                Dim strProcess As String = cmbProcess_value.SelectedItem
                ' Saved user limits win. Otherwise the editors show the series' current Y whole
                ' range.
                If dictMin_max_settings.ContainsKey(strProcess) Then
                    seMin_value.Value = dictMin_max_settings(strProcess).X
                    seMax_value.Value = dictMin_max_settings(strProcess).Y


                Else
                    Dim series As DevExpress.XtraCharts.Series = grfHistorical_process_data_graph.Series(strProcess)
                    Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                    If series.Name = strProcess Then

                        seMin_value.Value = secondaryView.AxisY.WholeRange.MinValue
                        seMax_value.Value = secondaryView.AxisY.WholeRange.MaxValue
                    End If
                End If


            End If
            loading_settings = False
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - load_settings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each of the two editors, so setting the minimum and then the maximum applies an
    ''' intermediate range in between. The whole range is widened only when needed, so the visible
    ''' range can always be set inside it. Example: whole range 0..100 and max set to 120 give a
    ''' whole range of 0..120 and a visible maximum of 120.
    ''' </summary>
    Private Sub seMinMax_value_EditValueChanged(sender As Object, e As EventArgs) Handles seMax_value.EditValueChanged, seMin_value.EditValueChanged
        Try
            If cmbProcess_value.SelectedIndex >= 0 Then
                Dim strProcess As String = cmbProcess_value.SelectedItem

                If Not loading_settings Then
                    If dictMin_max_settings.ContainsKey(strProcess) Then
                        dictMin_max_settings(strProcess) = New PointF(Convert.ToSingle(seMin_value.Value), Convert.ToSingle(seMax_value.Value))
                    Else
                        dictMin_max_settings.Add(strProcess, New PointF(Convert.ToSingle(seMin_value.Value), Convert.ToSingle(seMax_value.Value)))
                    End If
                End If

                Dim series As DevExpress.XtraCharts.Series = grfHistorical_process_data_graph.Series(strProcess)

                Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
                If series.Name = strProcess Then
                    If seMin_value.Value < secondaryView.AxisY.WholeRange.MinValue Then
                        secondaryView.AxisY.WholeRange.SetMinMaxValues(seMin_value.Value, secondaryView.AxisY.WholeRange.MaxValue)
                    End If
                    If seMax_value.Value > secondaryView.AxisY.WholeRange.MaxValue Then
                        secondaryView.AxisY.WholeRange.SetMinMaxValues(secondaryView.AxisY.WholeRange.MinValue, seMax_value.Value)
                    End If
                    secondaryView.AxisY.VisualRange.MinValue = seMin_value.Value
                    secondaryView.AxisY.VisualRange.MaxValue = seMax_value.Value
                End If
            End If




        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - seMinMax_value_EditValueChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cmbProcess_value_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbProcess_value.SelectedIndexChanged
        Try
            load_settings()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - cmbProcess_value_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReset_range_Click(sender As Object, e As EventArgs) Handles btnReset_range.Click
        Try
            Dim strProcess As String = cmbProcess_value.SelectedItem
            Dim series As DevExpress.XtraCharts.Series = grfHistorical_process_data_graph.Series(strProcess)

            Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
            If series.Name = strProcess Then
                If dictReset_stats.ContainsKey(strProcess) Then
                    ' Writing into the editors fires their change handler, which stores these
                    ' values in dictMin_max_settings and applies them to the axis. A reset
                    ' therefore also replaces the saved user limits.
                    seMin_value.Value = dictReset_stats(strProcess).X
                    seMax_value.Value = dictReset_stats(strProcess).Y


                End If
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnReset_range_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdjust_zoom_Click(sender As Object, e As EventArgs) Handles btnAdjust_zoom.Click
        Try

            Dim strProcess As String = cmbProcess_value.SelectedItem
            Dim series As DevExpress.XtraCharts.Series = grfHistorical_process_data_graph.Series(strProcess)

            Dim secondaryView As DevExpress.XtraCharts.SwiftPlotSeriesView = CType(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView)
            If series.Name = strProcess Then
                If dictZoom_stats.ContainsKey(strProcess) Then
                    ' Uses the minimum and maximum of the visible time window from the last
                    ' update_min_max_components run. As with reset, the editors save and apply the
                    ' values.
                    seMin_value.Value = dictZoom_stats(strProcess).X
                    seMax_value.Value = dictZoom_stats(strProcess).Y
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnAdjust_zoom_Click, message: " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub btnSave_layout_Click(sender As Object, e As EventArgs) Handles btnSave_layout.Click
        Try
            Dim frmSaveLayout As New frmReportViewerLayoutCreator

            frmSaveLayout.ShowDialog()

            ' The creator dialog leaves rvlLayout as Nothing when nothing was created. The layout
            ' is tagged "process_log", which load_layouts queries for, so it appears in this
            ' form's list.
            If Not frmSaveLayout.rvlLayout Is Nothing Then
                Dim rvlLayout As ReportViewerLayout = frmSaveLayout.rvlLayout

                rvlLayout.Data_Source = "process_log"

                store_xml_in_layout(rvlLayout)

                If Not rvlLayout.save(False) Then
                    MsgBox("Unable to save layout. See logg for more information.", MsgBoxStyle.Exclamation, "Layout")
                End If


            End If
            frmSaveLayout.Dispose()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnSave_layout_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Serializes the grid view layout and the whole chart into the layout's two XML strings. Each
    ''' part is caught separately, so a chart failure still keeps the grid XML.
    ''' </summary>
    Private Sub store_xml_in_layout(ByRef layout As ReportViewerLayout)


        Try
            Dim stream As New MemoryStream()
            Dim streamreader As StreamReader

            dgvHistorical_process_data_view.SaveLayoutToStream(stream)
            stream.Position = 0
            streamreader = New StreamReader(stream)
            layout.GridXmlLayout = streamreader.ReadToEnd()

            streamreader.Close()
            stream.Close()
            streamreader.Dispose()
            stream.Dispose()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - store_xml_in_layout, error when reading stream for grid xml. Exception: " & ex.Message)
        End Try
        Try
            Dim stream_pivot_chart As New MemoryStream()
            Dim streamreader_pivot_chart As StreamReader

            stream_pivot_chart.Seek(0, SeekOrigin.Begin)

            grfHistorical_process_data_graph.SaveToStream(stream_pivot_chart)
            stream_pivot_chart.Position = 0

            streamreader_pivot_chart = New StreamReader(stream_pivot_chart)
            layout.ChartXmlLayout = streamreader_pivot_chart.ReadToEnd()

            streamreader_pivot_chart.Close()
            stream_pivot_chart.Close()
            streamreader_pivot_chart.Dispose()
            stream_pivot_chart.Dispose()

        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - store_xml_in_layout, error when reading stream for pivot chart xml. Exception: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoad_layout_Click(sender As Object, e As EventArgs) Handles btnLoad_layout.Click
        Try
            apply_layout()
        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - btnLoad_layout_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub apply_layout()
        Try
            If Not cbxLayouts.SelectedItem Is Nothing Then
                Dim rvlLayout As ReportViewerLayout = cbxLayouts.SelectedItem

                If rvlLayout.ID > 0 Then
                    ' The current X window is read before the saved chart is loaded, because
                    ' loading replaces the chart's state.
                    min_range = CType(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram).AxisX.VisualRange.MinValue
                    max_range = CType(grfHistorical_process_data_graph.Diagram, DevExpress.XtraCharts.SwiftPlotDiagram).AxisX.VisualRange.MaxValue

                    ' Keeps columns that are missing from the saved XML, such as the unbound limit
                    ' column, instead of dropping them.
                    dgvHistorical_process_data_view.OptionsLayout.Columns.RemoveOldColumns = False

                    dgvHistorical_process_data_view.RestoreLayoutFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvlLayout.GridXmlLayout)))

                    grfHistorical_process_data_graph.LoadFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvlLayout.ChartXmlLayout)))
                End If
            End If
            ' Runs for every selection, including the -1 default entry. Loading a chart layout
            ' brings back the saved series, so a redraw is needed to rebuild the series from the
            ' current grid data.
            draw_grid_in_chart()


        Catch ex As Exception
            logg("Exception in frmHistorical_process_data - apply_layout, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_layout_Click(sender As Object, e As EventArgs) Handles btnUpdate_layout.Click
        Try
            If Not cbxLayouts.SelectedItem Is Nothing Then
                Dim rvlLayout As ReportViewerLayout = cbxLayouts.SelectedItem

                ' The -1 entry is the built-in default layout and cannot be overwritten. After a
                ' successful save the list is reloaded with this layout's id.
                If Not rvlLayout.ID = -1 Then

                    store_xml_in_layout(rvlLayout)

                    If rvlLayout.save(False) Then
                        load_layouts(rvlLayout.ID)

                        MsgBox(tlFensavo.Tl(3222), vbInformation, tlFensavo.Tl(3222)) 'The layout is overwritten
                    Else
                        MsgBox(tlFensavo.Tl(3216) & "." & tlFensavo.Tl(3213) & ".", vbInformation, tlFensavo.Tl(2062)) 'An error occurred when overwriting the layout. Contact administrator
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3217) & ".", vbInformation, tlFensavo.Tl(2062)) 'You can not overwrite the standard layout
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmReport_viewer - btnUpdate_layout_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_layouts(Optional ByVal intLayout_id As Integer = -1)
        Try

            Dim ds As DataSet = objws.fensavo_load_all_report_layout(StrCompany_id, StrCompany_key, "process_log")

            cbxLayouts.Items.Clear()
            ' The list always starts with the -1 default entry. Stored layouts with DBNull XML get
            ' empty strings, and apply_layout reads those strings without checking them.
            cbxLayouts.Items.Add(New ReportViewerLayout(-1))
            If ds_is_valid(ds) Then
                Dim rvlLayout As ReportViewerLayout
                For Each drRow As DataRow In ds.Tables(0).Rows
                    rvlLayout = New ReportViewerLayout(drRow("record_no"), drRow("name"), drRow("data_source"))
                    rvlLayout.GridXmlLayout = IIf(IsDBNull(drRow("xml1")), "", drRow("xml1"))
                    rvlLayout.ChartXmlLayout = IIf(IsDBNull(drRow("xml2")), "", drRow("xml2"))
                    cbxLayouts.Items.Add(rvlLayout)
                Next

            End If

            ' With -1 or no argument the default entry is selected. Otherwise the id itself is
            ' passed to SelectedItem.
            If intLayout_id = -1 Then
                cbxLayouts.SelectedIndex = 0
            Else
                cbxLayouts.SelectedItem = intLayout_id
            End If

        Catch ex As Exception
            logg("Exception in frmReport_viewer - load_layouts, message: " & ex.Message)

        End Try
    End Sub
End Class
