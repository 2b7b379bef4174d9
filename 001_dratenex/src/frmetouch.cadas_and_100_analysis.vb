' Draws process-value time series into dotnetCHARTING charts and runs a comparison of two order
' runs for the form. A button click first lets the user pick process values and then an earlier
' run, both in frmKeyboard grids. It then asks the shared web service client objws for the
' analysis data and passes the result to eTouch_100_100_analysis_chart, which fills and shows a
' frmReports_graph. The two series builders walk a DataSet row by row: the first named column goes
' into the chart's own area, every second further name into an extra chart area, and every
' fifteenth row gets an extra X tick. The eTouch builder also reads limits from a second table to
' set the Y range and red limit markers, and the background worker keeps the shared
' intConsumed_time_percentage from going below zero.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Web.Services.Protocols

Partial Public Class frmetouch
    Inherits XtraForm

    ''' <summary>
    ''' Fills the_chart from Report.Tables(0), one point per row, with the Y value from the column
    ''' named in series_description and the time from trans_time. Only indices 0, 2, 4 … are drawn,
    ''' so with five names (UBound 4) the columns at 0, 2 and 4 are charted and 1 and 3 are skipped.
    ''' Index 0 goes to the chart's main area, and each later one goes to a new extra chart area
    ''' that shares the chart's legend box.
    ''' </summary>
    Sub update_process_values_running_order_cadas(ByRef the_chart As dotnetCHARTING.WinForms.Chart, ByVal Report As DataSet, ByVal series_description As String(), ByVal strOrder1 As String)

        Dim upperbound As Integer
        Dim upperboundi As Integer

        upperbound = 0
        upperboundi = 0

        ' Holds only the main series, and is added to the chart once, after that series is filled.
        Dim series_collection As New dotnetCHARTING.WinForms.SeriesCollection


        ' Any exception, such as a null or non-numeric cell, ends the drawing and leaves
        ' the chart as built so far. The error is logged.
        Try

            'default chart settings, bro!
            chart_default(the_chart, the_chart.Title)

            the_chart.TitleBox.Position = dotnetCHARTING.WinForms.TitleBoxPosition.FullWithLegendTop
            the_chart.TitleBox.Background.Color = Color.WhiteSmoke
            ' Legend entries show icon, element count and name, so each series' legend line
            ' carries its number of points.
            the_chart.DefaultLegendBox.Template = "%Icon%Elementcount%Name"
            the_chart.DefaultTitleBox.Label.Font = New Font(the_chart.DefaultLegendBox.LabelStyle.Font.FontFamily, 20,
            FontStyle.Bold)

            ' upperbound steps by two at the end of the loop, so an array with one or two names
            ' yields just the main series.
            While upperbound <= UBound(series_description)

                If upperbound = 0 Then


                    'Value 1, cadas
                    Dim Series As New dotnetCHARTING.WinForms.Series
                    Series.Name = tlFensavo.Tl(1672) & ", " & series_description(0) & " " & LCase(tlFensavo.Tl(586)) & ": " & strOrder1

                    Dim e As DataRow

                    ' The loop variable is not read; rows are fetched by the counter upperboundi,
                    ' which starts at 0 and advances once per pass, so both walk the same rows in
                    ' order.
                    For Each e In Report.Tables(0).Rows


                        Dim E1 As New dotnetCHARTING.WinForms.Element

                        E1.YValue = CType(Report.Tables(0).Rows(upperboundi)(series_description(upperbound)), Double)
                        E1.XDateTime = CType(Report.Tables(0).Rows(upperboundi)("trans_time"), Date)
                        ' The tooltip shows the value, the time and the zero-based row counter
                        ' between two translated texts.
                        E1.ToolTip = series_description(upperbound) & ": " & E1.YValue & vbCrLf & tlFensavo.Tl(27) & ": " & E1.XDateTime.ToString & vbCrLf & tlFensavo.Tl(1305) & " " & upperboundi & " " & tlFensavo.Tl(1671)


                        ' An extra labelled X tick goes on rows 0, 15, 30 …, so a 40-row table
                        ' gets ticks at rows 0, 15 and 30.
                        If upperboundi Mod 15 = 0 Then
                            Dim Tick1 As New dotnetCHARTING.WinForms.AxisTick(E1.XDateTime)
                            Tick1.Label.Text = E1.XDateTime.ToString
                            Tick1.Label.AutoWrap = True
                            the_chart.XAxis.ExtraTicks.Add(Tick1)
                        End If


                        Series.AddElements(E1)
                        upperboundi = upperboundi + 1

                    Next

                    ' The main series reaches the chart through a collection, while later series
                    ' are added straight to their own chart area below.
                    series_collection.Add(Series)

                    'finally, add series to chart.
                    the_chart.SeriesCollection.Add(series_collection)


                Else


                    'add additional charts. standard revision and rom.
                    Dim ChartArea1 As New dotnetCHARTING.WinForms.ChartArea
                    Dim Series As New dotnetCHARTING.WinForms.Series
                    Dim series_collectioni As New dotnetCHARTING.WinForms.SeriesCollection
                    Dim legendb_01 As New dotnetCHARTING.WinForms.LegendBox


                    ' The LegendBox created above is replaced by the chart's own legend box, so
                    ' every extra area reports into the same legend.
                    legendb_01 = the_chart.LegendBox


                    ChartArea1.LegendBox = legendb_01
                    ChartArea1.Title = ""


                    Series.Name = tlFensavo.Tl(1672) & ", " & series_description(upperbound) & " " & LCase(tlFensavo.Tl(586)) & ": " & strOrder1

                    'Add res - max
                    Dim e2 As DataRow
                    ' Reset so each extra series starts again at the first row of the same table.
                    upperboundi = 0

                    For Each e2 In Report.Tables(0).Rows


                        Dim E1 As New dotnetCHARTING.WinForms.Element

                        E1.YValue = CType(Report.Tables(0).Rows(upperboundi)(series_description(upperbound)), Double)
                        E1.XDateTime = CType(Report.Tables(0).Rows(upperboundi)("trans_time"), Date)
                        E1.ToolTip = series_description(upperbound) & ": " & E1.YValue & vbCrLf & tlFensavo.Tl(27) & ": " & E1.XDateTime.ToString & vbCrLf & tlFensavo.Tl(1305) & " " & upperboundi & " " & tlFensavo.Tl(1671)


                        Series.AddElements(E1)
                        If upperboundi Mod 15 = 0 Then
                            Dim Tick1 As New dotnetCHARTING.WinForms.AxisTick(E1.XDateTime)
                            Tick1.Label.Text = E1.XDateTime.ToString
                            Tick1.Label.AutoWrap = True
                            the_chart.XAxis.ExtraTicks.Add(Tick1)
                        End If

                        upperboundi = upperboundi + 1

                    Next

                    ChartArea1.SeriesCollection.Add(Series)
                    ' Each charted name after the first adds one more chart area to the_chart.
                    the_chart.ExtraChartAreas.Add(ChartArea1)

                End If


                upperbound = upperbound + 2
            End While

            ' Chart-wide defaults are set once after the loop, and RefreshChart then redraws with
            ' every series and area added above.
            the_chart.Use3D = False
            the_chart.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Normal
            the_chart.XAxis.ClusterColumns = False
            the_chart.DefaultSeries.DefaultElement.Transparency = 20
            the_chart.DefaultSeries.Line.Width = 1
            the_chart.DefaultSeries.Line.DashStyle = Drawing2D.DashStyle.Solid
            the_chart.DefaultSeries.Type = dotnetCHARTING.WinForms.SeriesType.Scatter
            the_chart.XAxis.Label.Text = ""
            the_chart.YAxis.Label.Text = "Processvärde"
            the_chart.RefreshChart()


        Catch ex As Exception
            logg("Errors occurred in update_process_values_running_order_cadas, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Draws like update_process_values_running_order_cadas, with these differences: the main
    ''' series reads process_value instead of the first named column, and times come from
    ''' fensavo_trans_time. The Y axis range and two red limit markers come from the limits in
    ''' Report.Tables(1). bolMinimal_info strips labels, legend and extra ticks for a compact view.
    ''' Tooltips count rows down from the row total instead of up.
    ''' </summary>
    Sub eTouch_update_process_values_running_order_cadas(ByRef the_chart As dotnetCHARTING.WinForms.Chart, ByVal Report As DataSet, ByVal series_description As String(), ByVal strOrder1 As String, Optional bolMinimal_info As Boolean = False)

        Dim upperbound As Integer
        Dim upperboundi As Integer

        upperbound = 0
        upperboundi = 0

        Dim series_collection As New dotnetCHARTING.WinForms.SeriesCollection
        Dim series_min As New dotnetCHARTING.WinForms.Series
        Dim series_max As New dotnetCHARTING.WinForms.Series
        ' Limits for charts 1 to 4; any limit not found in Tables(1) stays 0.
        Dim dblmin1 As Double
        Dim dblmin2 As Double
        Dim dblmin3 As Double
        Dim dblmin4 As Double
        Dim dblmax1 As Double
        Dim dblmax2 As Double
        Dim dblmax3 As Double
        Dim dblmax4 As Double
        ' The limit pair chosen for the_chart; both stay 0 when the chart name matches no case,
        ' which puts both markers at zero.
        Dim dblval1_max As Double = 0
        Dim dblval1_min As Double = 0
        Dim amrmin As New dotnetCHARTING.WinForms.AxisMarker
        Dim amrmax As New dotnetCHARTING.WinForms.AxisMarker

        Try
            'get min and max values
            If Report.Tables.Count > 1 Then
                If Report.Tables(1).Rows.Count > 0 Then
                    upperboundi = 0

                    'min and max

                    Do While upperboundi < Report.Tables(1).Rows.Count
                        ' Each Tables(1) row is matched on tablename against the Graph1 to Graph4
                        ' min and max names for the current strMachine_id; rows for other machines
                        ' or names fall through. If a name occurs twice, the later row wins.
                        Select Case Report.Tables(1).Rows(upperboundi).Item("tablename")
                            Case "Graph1_min_" & strMachine_id
                                ' A DBNull value reads as 0; any other value is converted to
                                ' Double on assignment, and a non-numeric one raises an exception
                                ' that ends in the Catch.
                                dblmin1 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph2_min_" & strMachine_id
                                dblmin2 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph3_min_" & strMachine_id
                                dblmin3 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph4_min_" & strMachine_id
                                dblmin4 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph1_max_" & strMachine_id
                                dblmax1 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph2_max_" & strMachine_id
                                dblmax2 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph3_max_" & strMachine_id
                                dblmax3 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                            Case "Graph4_max_" & strMachine_id
                                dblmax4 = IIf(IsDBNull(Report.Tables(1).Rows(upperboundi).Item("value")), 0, Report.Tables(1).Rows(upperboundi).Item("value"))
                        End Select

                        upperboundi = upperboundi + 1
                    Loop


                End If
            End If


            'special markers
            amrmin.Line.Color = Color.Red
            ' Both limit markers share one style, red and width 2, and differ only in their value.
            amrmin.Line.Width = 2
            amrmax.Line.Color = Color.Red
            amrmax.Line.Width = 2

            the_chart.YAxis.ScaleBreakStyle = dotnetCHARTING.WinForms.ScaleBreakStyle.DoubleLine
            the_chart.XAxis.ScaleBreakStyle = dotnetCHARTING.WinForms.ScaleBreakStyle.DoubleLine


            ' Only the four named charts get a range and limits; the chart's name picks which of
            ' the four limit pairs is used.
            Select Case the_chart.name
                Case "chProcess_values_chart_1"
                    ' The label decides whether the axis range is set, and the max is set only
                    ' above the min. The range itself comes from the Tables(1) limits.
                    If IsNumeric(lblProcess_values_chart_1_info_max_value.Text) AndAlso dblmax1 > dblmin1 Then
                        ' The axis runs from 80% of the min to 120% of the max, so limits 50 and
                        ' 100 give an axis from 40 to 120. For a negative min the margin still
                        ' widens the axis: -10 gives -12.
                        the_chart.YAxis.Maximum = dblmax1 + Math.Abs(dblmax1) * 0.2
                    End If

                    ' The minimum is set whenever its label is numeric, without the max > min
                    ' test, so a min limit of 0 gives an axis minimum of 0.
                    If IsNumeric(lblProcess_values_chart_1_info_min_value.Text) Then
                        the_chart.YAxis.Minimum = dblmin1 - Math.Abs(dblmin1) * 0.2
                    End If
                    ' Kept for the markers placed after the Select.
                    dblval1_min = dblmin1
                    dblval1_max = dblmax1

                Case "chProcess_values_chart_2"
                    If IsNumeric(lblProcess_values_chart_2_info_max_value.Text) AndAlso dblmax2 > dblmin2 Then
                        the_chart.YAxis.Maximum = dblmax2 + Math.Abs(dblmax2) * 0.2
                    End If

                    If IsNumeric(lblProcess_values_chart_2_info_min_value.Text) Then
                        the_chart.YAxis.Minimum = dblmin2 - Math.Abs(dblmin2) * 0.2
                    End If
                    dblval1_min = dblmin2
                    dblval1_max = dblmax2

                Case "chProcess_values_chart_3"
                    If IsNumeric(lblProcess_values_chart_3_info_max_value.Text) AndAlso dblmax3 > dblmin3 Then
                        the_chart.YAxis.Maximum = dblmax3 + Math.Abs(dblmax3) * 0.2
                    End If

                    If IsNumeric(lblProcess_values_chart_3_info_min_value.Text) Then
                        the_chart.YAxis.Minimum = dblmin3 - Math.Abs(dblmin3) * 0.2
                    End If
                    dblval1_min = dblmin3
                    dblval1_max = dblmax3


                Case "chProcess_values_chart_4"
                    If IsNumeric(lblProcess_values_chart_4_info_max_value.Text) AndAlso dblmax4 > dblmin4 Then
                        the_chart.YAxis.Maximum = dblmax4 + Math.Abs(dblmax4) * 0.2
                    End If

                    If IsNumeric(lblProcess_values_chart_4_info_min_value.Text) Then
                        the_chart.YAxis.Minimum = dblmin4 - Math.Abs(dblmin4) * 0.2
                    End If
                    dblval1_min = dblmin4
                    dblval1_max = dblmax4

            End Select

            ' Old markers are cleared first, so a repeated call on the same chart shows only the
            ' current pair rather than piling up lines.
            the_chart.YAxis.Markers.Clear()

            amrmax.Value = dblval1_max
            the_chart.YAxis.Markers.Add(amrmax)
            amrmin.Value = dblval1_min
            the_chart.YAxis.Markers.Add(amrmin)

            the_chart.Refresh()

            'upperboundi for cadas/gauge chart labels
            upperboundi = 0


            'default chart settings, bro!
            chart_default(the_chart, the_chart.Title)

            the_chart.TitleBox.Position = dotnetCHARTING.WinForms.TitleBoxPosition.FullWithLegendTop
            the_chart.TitleBox.Background.Color = Color.WhiteSmoke
            the_chart.DefaultLegendBox.Template = "%Icon%Elementcount%Name"
            the_chart.DefaultTitleBox.Label.Font = New Font(the_chart.DefaultLegendBox.LabelStyle.Font.FontFamily, 20,
            FontStyle.Bold)

            ' Row total used to count rows down in tooltips: with 100 rows, the first point shows
            ' 100 and the last shows 1.
            Dim intUbound As Integer = Report.Tables(0).Rows.Count

            While upperbound <= UBound(series_description)


                If upperbound = 0 Then

                    'Value 1, cadas
                    Dim Series As New dotnetCHARTING.WinForms.Series
                    Series.Name = tlFensavo.Tl(1672) & ", " & series_description(0) & " " & LCase(tlFensavo.Tl(586)) & ": " & strOrder1


                    Dim e As DataRow

                    For Each e In Report.Tables(0).Rows


                        Dim E1 As New dotnetCHARTING.WinForms.Element
                        E1.Marker.Type = 12
                        E1.Color = Color.Black

                        ' The main series reads process_value whatever series_description(0)
                        ' names; series_description(0) only appears in its name and tooltip.
                        E1.YValue = CType(Report.Tables(0).Rows(upperboundi)("process_value"), Double)

                        E1.XDateTime = CType(Report.Tables(0).Rows(upperboundi)("fensavo_trans_time"), Date)
                        E1.ToolTip = series_description(upperbound) & ": " & E1.YValue & vbCrLf & tlFensavo.Tl(27) & ": " & E1.XDateTime.ToString & vbCrLf & tlFensavo.Tl(1305) & " " & intUbound - upperboundi & " " & tlFensavo.Tl(1671)


                        If upperboundi Mod 15 = 0 Then
                            Dim Tick1 As New dotnetCHARTING.WinForms.AxisTick(E1.XDateTime)
                            Tick1.Label.Text = E1.XDateTime.ToString
                            Tick1.Label.AutoWrap = True
                            the_chart.XAxis.ExtraTicks.Add(Tick1)
                        End If


                        Series.AddElements(E1)
                        upperboundi = upperboundi + 1

                    Next

                    ' An empty Tables(0) gives an empty series, which is then not added, so the
                    ' main area holds no series.
                    If Series.Elements.Count > 0 Then
                        series_collection.Add(Series)


                        'finally, add series to chart.
                        the_chart.SeriesCollection.Add(series_collection)
                    End If

                Else
                    'add additional charts. standard revision and rom.
                    Dim ChartArea1 As New dotnetCHARTING.WinForms.ChartArea
                    Dim Series As New dotnetCHARTING.WinForms.Series
                    Dim series_collectioni As New dotnetCHARTING.WinForms.SeriesCollection
                    Dim legendb_01 As New dotnetCHARTING.WinForms.LegendBox


                    legendb_01 = the_chart.LegendBox


                    ChartArea1.LegendBox = legendb_01
                    ChartArea1.Title = ""


                    Series.Name = tlFensavo.Tl(1672) & ", " & series_description(upperbound) & " " & LCase(tlFensavo.Tl(586)) & ": " & strOrder1

                    'Add res - max
                    Dim e2 As DataRow
                    upperboundi = 0

                    For Each e2 In Report.Tables(0).Rows


                        Dim E1 As New dotnetCHARTING.WinForms.Element

                        ' Extra areas read the column named by series_description(upperbound),
                        ' unlike the main series.
                        E1.YValue = CType(Report.Tables(0).Rows(upperboundi)(series_description(upperbound)), Double)
                        E1.XDateTime = CType(Report.Tables(0).Rows(upperboundi)("fensavo_trans_time"), Date)
                        E1.ToolTip = series_description(upperbound) & ": " & E1.YValue & vbCrLf & tlFensavo.Tl(27) & ": " & E1.XDateTime.ToString & vbCrLf & tlFensavo.Tl(1305) & " " & intUbound - upperboundi & " " & tlFensavo.Tl(1671)

                        Series.AddElements(E1)

                        If upperboundi Mod 15 = 0 Then
                            Dim Tick1 As New dotnetCHARTING.WinForms.AxisTick(E1.XDateTime)
                            Tick1.Label.Text = E1.XDateTime.ToString
                            Tick1.Label.AutoWrap = True
                            the_chart.XAxis.ExtraTicks.Add(Tick1)
                        End If

                        upperboundi = upperboundi + 1

                    Next


                    ' Extra areas are added even when Tables(0) has no rows, so they can be empty.
                    ChartArea1.SeriesCollection.Add(Series)
                    the_chart.ExtraChartAreas.Add(ChartArea1)


                End If


                upperbound = upperbound + 2
            End While


            the_chart.Use3D = False
            the_chart.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Normal
            the_chart.XAxis.ClusterColumns = False
            the_chart.DefaultSeries.DefaultElement.Transparency = 20
            the_chart.DefaultSeries.Line.Width = 1
            the_chart.DefaultSeries.Line.DashStyle = Drawing2D.DashStyle.Solid
            the_chart.DefaultSeries.Type = dotnetCHARTING.WinForms.SeriesType.Scatter
            the_chart.XAxis.Label.Text = ""
            the_chart.YAxis.Label.Text = tlFensavo.Tl(1659)


            ' Minimal mode runs after the settings above, so it overrides their labels and legend;
            ' clearing ExtraTicks removes every tick added in the loop, while the titles stay
            ' visible.
            If bolMinimal_info = True Then
                the_chart.XAxis.Label.Text = ""
                the_chart.YAxis.Label.Text = ""
                the_chart.LegendBox.Visible = False
                the_chart.DefaultLegendBox.Template = ""
                the_chart.DefaultLegendBox.Visible = False
                the_chart.XAxis.ExtraTicks.Clear()
                the_chart.DefaultTitleBox.Visible = True
                the_chart.TitleBox.Visible = True
            End If

            the_chart.RefreshChart()

        Catch ex As Exception
            logg("Errors occurred in eTouch_update_process_values_running_order_cadas, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Handles the three analysis buttons. The pressed button fixes the order label and p_order
    ''' value to compare. The user then picks process values and an earlier run, and the service's
    ''' analysis result is charted. Any exception is logged and leaves no chart.
    ''' </summary>
    Private Sub fensavo_100_100_analysis(sender As Object, e As EventArgs) Handles btn100_analysis_3.Click, btn100_analysis_2.Click, btn100_analysis_1.Click

        Dim frmi As New frmKeyboard

        Dim arlHeader_name = New ArrayList
        Dim arlField_name = New ArrayList

        Dim strReport As String = ""
        Dim strstatus1 As String = ""
        Dim strOrder2 As String = ""
        Dim strP_order_no As String = ""
        Dim strOrder1 As String = ""

        Dim dsObject_list As New DataSet
        Dim dsprevious_run_tool As New DataSet


        Try

            ' When a proxy is in use, objws is rebuilt before the service calls below.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim strstatus_array As String()
            Dim strheader1 As String

            ' The sender's name is read late-bound and chooses the status label and p_order value;
            ' buttons 2 and 3 use positions 1 and 2 of stat_order_p_order_no.
            Select Case sender.name

                Case "btn100_analysis_1"
                    strstatus1 = lblStat_order_orderno.Text
                    strP_order_no = p_order_no
                Case "btn100_analysis_2"
                    strstatus1 = lblStat_order_orderno2.Text
                    strP_order_no = stat_order_p_order_no(1)
                Case "btn100_analysis_3"
                    strstatus1 = lblStat_order_orderno3.Text
                    strP_order_no = stat_order_p_order_no(2)
                Case "btn100_analysis_historical_order"
                    If Not IsNothing(dgvStatistics_historical_orders.SelectedRows(0)) Then
                        strstatus1 = dgvStatistics_historical_orders.SelectedRows(0).Cells("work_order_no").Value
                        strP_order_no = ""
                    Else
                        MsgBox("Order måste väljas!")
                    End If

            End Select


            ' Lists the machine's process values for the first choice grid.
            dsObject_list = objws.fensavo_get_process_values(StrCompany_id, StrCompany_key, strMachine_id)

            arlField_name.Add("process_value")
            arlField_name.Add("mapped_name")
            arlHeader_name.Add("process_value")

            ' The grid shows process_value and mapped_name under a process_value header; the
            ' selection is read back from strReport and passed through divide with ":" to give
            ' strstatus_array.
            frmi.show_input_form(strReport, "tabpInput_choose_multiple_by_grid", tlFensavo, , , 200, "Fensavo - eTouch",
                                 tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(1659)), 0, 0, dsObject_list,
                                 , arlField_name, arlHeader_name)

            strstatus_array = divide(strReport, ":")

            ' Cleared so the second grid gets its own field and header lists.
            arlField_name.Clear()
            arlHeader_name.Clear()

            ' The timeout is raised on the shared objws before the two service calls that follow
            ' and stays at this value for later calls.
            objws.Timeout = 30000


            ' Earlier runs for this p_order. Tables(1) must hold a row, or the selection_type
            ' lookup below throws and the click ends in the log.
            dsprevious_run_tool = objws.fensavo_get_previously_run_order_by_tool(StrCompany_id, StrCompany_key,
                           strP_order_no, 0)

            'ongoing order
            arlHeader_name.Add("part_no")
            arlHeader_name.Add("machine_id")


            arlHeader_name.Add("start_time")
            arlHeader_name.Add("end_time")
            arlHeader_name.Add("work_order_no")
            arlHeader_name.Add("p_order_cycles")

            arlField_name.Add("p_order")
            arlField_name.Add("work_order_no")

            Dim frmi1 As New frmKeyboard
            strheader1 = ""

            ' The grid header is chosen by selection_type; any other value leaves the header
            ' empty.
            If dsprevious_run_tool.Tables(1).Rows(0).Item("selection_type") = "tool_id" Then
                strheader1 = "Välj orderkörning att jämföra med, för detta verktyg"
            ElseIf dsprevious_run_tool.Tables(1).Rows(0).Item("selection_type") = "part_no" Then
                strheader1 = "Välj orderkörning att jämföra med, för denna artikel"
            End If


            frmi1.show_input_form(strReport, "tabpInput_choose_by_grid", tlFensavo, , , 200, "Välj orderkörning",
                                 strheader1, 0, 0, dsprevious_run_tool, , arlField_name, arlHeader_name)

            ' An empty or blank choice ends the click without an analysis.
            If Len(Trim(strReport)) > 0 Then

                ' The chosen run gives two parts: the first is sent to the service as the
                ' comparison order, and the second is shown in the chart header.
                Dim the_order = divide(strReport, ":")
                strOrder1 = the_order(0)
                strOrder2 = the_order(1)

                ' Sends objProc_value's process table, the current p_order, the chosen run and the
                ' chosen fields to the analysis call, and reuses dsObject_list for the result.
                dsObject_list = objws.fensavo_100_100_analysis(StrCompany_id, StrCompany_key, strMachine_id, objProc_value.ProcessDataTable, strP_order_no, strOrder1, strstatus_array)


                ' The chart gets the pressed button's status label as its first order and the
                ' second part of the choice as its second.
                eTouch_100_100_analysis_chart(dsObject_list, strstatus_array, strstatus1, strOrder2)
            End If


        Catch ex As Exception
            logg("Errors occurred in fensavo_100_100_analysis, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds and shows a new frmReports_graph window for a comparison result; nothing is shown
    ''' when strFields(0) is empty.
    ''' </summary>
    Sub eTouch_100_100_analysis_chart(ByVal ds As DataSet, ByVal strFields() As String, ByVal strOrder1 As String, ByVal strOrder2 As String)

        Dim strheader As String

        Dim frm As New frmReports_graph


        If strFields(0) <> "" Then
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strheader = tlFensavo.Tl(1661)


            ' Defaults are applied first, then the X axis is switched to a time scale so points
            ' sit at their times. eTouch_process_values_analysis and the axis update then run on
            ' the prepared chart, in that order, before the window opens.
            chart_default_process_analysis(frm.chReports, strheader, "Tid", "Processvärde", 0, 0)
            frm.chReports.LegendBox.Header.Label.Text = ""
            frm.chReports.LegendBox.Background.Color = Color.WhiteSmoke
            frm.chReports.TitleBox.Background.Color = Color.WhiteSmoke
            frm.chReports.TitleBox.Position = dotnetCHARTING.WinForms.TitleBoxPosition.FullWithLegendTop
            frm.chReports.XAxis.Scale = dotnetCHARTING.WinForms.Scale.Time


            eTouch_process_values_analysis(frm.chReports)
            update_process_values_100_100_analysis_axis_eTouch(frm.chReports, ds, strFields, strOrder1, strOrder2)
            ' The window label names both orders, so it matches the two values passed to the axis
            ' update.
            frm.lblReports_graph.Text = "100/100 " & tlFensavo.Tl(1660) & " order [" & strOrder1 & "]" & " " & "och order [" & strOrder2 & "]"
            frm.Show()

        End If

    End Sub


    ''' <summary>
    ''' Runs on the BackgroundWorker thread. Apart from the proxy reset, it only adjusts the shared
    ''' intConsumed_time_percentage field: with no r_cardno it is forced to 0, and a negative value
    ''' is raised to 0, so readers see at least 0.
    ''' </summary>
    Private Sub bgwUpdate_consumed_time_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdate_consumed_time.DoWork

        Try

            If bolbgwLogging Then
                logg("***bgwUpdate_consumed_time_DoWork, doWork, start")
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            'if r_cardno = ""
            'then we don't want any remaining_time_percentage info.
            If IsNothing(r_cardno) Then
                intConsumed_time_percentage = 0
            End If

            '0 av oklar anledning
            If intConsumed_time_percentage < 0 Then
                intConsumed_time_percentage = 0
            End If

        Catch ex As Exception
            logg("Error occurred in bgwUpdate_remaining_time_DoWork trying to run ws-function GetRemainingTimePercentage, message : " & ex.Message)
        End Try

        ' The done message is logged even after an exception, because it sits outside the Try.
        If bolbgwLogging Then
            logg("***bgwUpdate_consumed_time_DoWork, doWork, done")
        End If


    End Sub


End Class
