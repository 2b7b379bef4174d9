' Fills four chart controls on the form with a rolling 24-hour production view for one company.
' The data comes from objws: one dataset of per-machine tables and a second dataset of statistical
' values. The type_order string is split on semicolons, and each of its first four parts picks
' which block of 24 columns (stop, run or qty) feeds one chart, in the order machine_5, machine_6,
' machine_1_to_4 and machine_7_to_9. Each chart gets one series per table row (only the first row
' for the machine_5 chart), and the last three also get a computed Total series. Each chart also
' gets an extra legend box showing one large figure summed from the statistical values. All setup
' runs in one Try that only logs failures, and the charts are refreshed afterwards unless the
' company id is not one of the two handled ones.
Imports dotnetCHARTING.WinForms

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The company_id decides both which statistical values are requested and which machine ids
    ''' feed each legend figure. Only "5066" and "1001" produce charts. type_order must split into
    ''' at least four parts, because indexes 0 to 3 are read.
    ''' </summary>
    Private Sub load_gt_tabular_info_overview(ByVal company_id As String, ByVal company_key As String, ByVal slide As Attention_slide_show, ByVal type_order As String)
        Dim chart_1 As New dotnetCHARTING.WinForms.Chart
        Dim chart_series_1 As New dotnetCHARTING.WinForms.SeriesCollection
        Dim chart_yaxis_1 As New dotnetCHARTING.WinForms.Axis
        Dim chart_legendbox_1 As New dotnetCHARTING.WinForms.LegendBox
        Dim chart_legendentry_1 As New dotnetCHARTING.WinForms.LegendEntry
        Dim chart_2 As New dotnetCHARTING.WinForms.Chart
        Dim chart_series_2 As New dotnetCHARTING.WinForms.SeriesCollection
        Dim chart_yaxis_2 As New dotnetCHARTING.WinForms.Axis
        Dim chart_legendentry_2 As New dotnetCHARTING.WinForms.LegendEntry
        Dim chart_3 As New dotnetCHARTING.WinForms.Chart
        Dim chart_series_3 As New dotnetCHARTING.WinForms.SeriesCollection
        Dim chart_yaxis_3 As New dotnetCHARTING.WinForms.Axis
        Dim chart_legendentry_3 As New dotnetCHARTING.WinForms.LegendEntry
        Dim chart_4 As New dotnetCHARTING.WinForms.Chart
        Dim chart_series_4 As New dotnetCHARTING.WinForms.SeriesCollection
        Dim chart_yaxis_4 As New dotnetCHARTING.WinForms.Axis
        Dim chart_legendentry_4 As New dotnetCHARTING.WinForms.LegendEntry
        Dim ds As New DataSet
        ' Shared row index for every chart's series loop; it must be back at 0 before each chart,
        ' which the resets after each loop ensure.
        Dim i As Integer = 0
        Dim arr_order As String()
        ' start_row and stop_row are the inclusive column indexes read for one chart. end_row
        ' keeps the start value so start_row can be restored before the next table row.
        Dim start_row As Integer
        Dim stop_row As Integer
        Dim end_row As Integer

        Dim ds_stat_values As New DataSet
        ' arr_order(0) to arr_order(3) select the column block for charts 1 to 4 in that order.
        arr_order = divide(type_order, ";")
        ' The chart variables point at the form's controls before the Try, so the Refresh calls
        ' after it reach the real charts even when setup fails partway.
        chart_1 = chartGT_tabular_diagrams_machine_5
        chart_2 = chartGT_tabular_diagrams_machine_6
        chart_3 = chartGT_tabular_diagrams_machines_1_to_4
        chart_4 = chartGT_tabular_diagrams_machine_7_to_9
        Try
            ' The returned dataset is expected to hold the tables machine_5, machine_6,
            ' machine_1_to_4, machine_7_to_9 and machine_info, all looked up by name below.
            ds = objws.fensavo_get_GT_tabular_diagrams(company_id, company_key)
            If company_id = "5066" Then
                ' The third argument is one string of quoted, comma-separated machine ids. These
                ' lists hold the ids that the legend sums later look up for each company.
                ds_stat_values = objws.fensavo_get_stat_values(company_id, company_key, "'1','2','3','4','5','6','7','8','9', '10', '11'")
            ElseIf company_id = "1001" Then
                ds_stat_values = objws.fensavo_get_stat_values(company_id, company_key, "'100','110','10','20','M1','M101','M102','M103','5401','B200'")
            Else
                ' Exit Sub leaves the method entirely, so for any other company the four charts
                ' are neither filled nor refreshed.
                Exit Sub
            End If

            ' Maps the order keyword to a 24-column block: "stop" gives columns 1 to 24, "run" 25
            ' to 48 and "qty" 49 to 72. For example, "run" makes the loop below read columns 25
            ' through 48. An unmatched keyword leaves the ranges as they were; for this first
            ' chart that means the Integer defaults of 0.
            Select Case arr_order(0)
                Case "stop"
                    start_row = 1
                    end_row = 1
                    stop_row = 24
                Case "run"
                    start_row = 25
                    end_row = 25
                    stop_row = 48
                Case "qty"
                    start_row = 49
                    end_row = 49
                    stop_row = 72
            End Select
            chart_1 = chartGT_tabular_diagrams_machine_5
            ' Each chart is set up as a combo chart with a stacked Y scale and staggered X labels
            ' at 45 degrees so that 24 column labels fit.
            chart_1.Type = ChartType.Combo
            chart_1.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            chart_1.XAxis.TickLabelMode = TickLabelMode.Staggered
            chart_1.XAxis.TickLabelAngle = 45
            chart_yaxis_1.NumberPercision = 1
            chart_1.YAxis = chart_yaxis_1
            ' setup_chart_running_24_hours receives the chart, its title, the text from
            ' tlFensavo.Tl(242) and the Y-axis caption.
            setup_chart_running_24_hours(chart_1, "Produktionsuppföljning packmaskin", tlFensavo.Tl(242), "Antal packade kartonger", 0, 0)

            Dim series1 As New dotnetCHARTING.WinForms.Series
            ' i is still 0 here, so the packing-machine chart shows only the first row of
            ' machine_5 as a single series.
            series1.Name = get_machine_description(ds.Tables("machine_5").Rows(i)("machine_id"), ds.Tables("machine_info"))
            For k As Integer = start_row To stop_row
                Dim newElement As New dotnetCHARTING.WinForms.Element
                newElement.Color = arrLight_colors(0)
                ' The two characters at zero-based positions 17 and 18 of the column name become
                ' the X label. A column name shorter than 19 characters throws, and the outer
                ' Catch then abandons all remaining setup.
                newElement.Name = ds.Tables("machine_5").Columns(k).ColumnName.Substring(17, 2)
                newElement.YValue = ds.Tables("machine_5").Rows(0).Item(k)
                ' Zero-valued columns are still drawn but without a value label.
                If newElement.YValue = 0 Then
                    newElement.ShowValue = False
                Else
                    newElement.ShowValue = True
                End If
                series1.Elements.Add(newElement)
            Next
            ' Restores start_row from end_row. The For loop counts with k, so start_row holds the
            ' same value before every row.
            start_row = end_row
            Select Case arr_order(1)
                Case "stop"
                    start_row = 1
                    end_row = 1
                    stop_row = 24
                Case "run"
                    start_row = 25
                    end_row = 25
                    stop_row = 48
                Case "qty"
                    start_row = 49
                    end_row = 49
                    stop_row = 72
            End Select
            chart_2 = chartGT_tabular_diagrams_machine_6
            chart_2.Type = ChartType.Combo
            chart_2.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            chart_2.XAxis.TickLabelMode = TickLabelMode.Staggered
            chart_2.XAxis.TickLabelAngle = 45
            chart_yaxis_2.NumberPercision = 1
            chart_2.YAxis = chart_yaxis_2
            setup_chart_running_24_hours(chart_2, "Produktionsuppföljning bläster", tlFensavo.Tl(242), "Antal minuter i aktiv produktion", 0, 0)


            ' One series per row of machine_6, each named through get_machine_description with
            ' that row's machine_id and the machine_info table.
            While i < ds.Tables("machine_6").Rows.Count
                Dim series2 As New dotnetCHARTING.WinForms.Series
                series2.Name = get_machine_description(ds.Tables("machine_6").Rows(i)("machine_id"), ds.Tables("machine_info"))
                For k As Integer = start_row To stop_row

                    Dim newElement As New dotnetCHARTING.WinForms.Element
                    ' The colour is picked by row index, so arrLight_colors needs at least as many
                    ' entries as the table has rows.
                    newElement.Color = arrLight_colors(i)
                    newElement.Name = ds.Tables("machine_6").Columns(k).ColumnName.Substring(17, 2)
                    ' Divides the column value by 60 and rounds with CInt, which rounds halves to
                    ' even. For example, 150 / 60 = 2.5 gives 2, and 210 / 60 = 3.5 gives 4.
                    newElement.YValue = CInt(ds.Tables("machine_6").Rows(i).Item(k) / 60)
                    If newElement.YValue = 0 Then
                        newElement.ShowValue = False
                    Else
                        newElement.ShowValue = True
                    End If
                    series2.Elements.Add(newElement)
                Next
                chart_series_2.Add(series2)
                start_row = end_row
                i += 1
            End While
            ' Resets the shared row index so the next chart's loop starts at row 0.
            i = 0

            For Each chart_element As dotnetCHARTING.WinForms.Series In chart_series_2

                ' Clears secondary smart-label alignment both on each series' default element and
                ' on every element already added.
                chart_element.DefaultElement.SmartLabel.AlignmentSecondary.Clear()
                For Each e As dotnetCHARTING.WinForms.Element In chart_element.Elements
                    e.SmartLabel.AlignmentSecondary.Clear()
                Next

            Next

            ' Total is computed after all machine series are in the collection and before it is
            ' added itself, so it covers exactly the machine rows.
            Dim series_total_2 As dotnetCHARTING.WinForms.Series = chart_series_2.Calculate("Total")
            ' StackedColumnFullAmount shows the total of each stacked column. The marker is turned
            ' off, and the label is set top-right in a bold font.
            series_total_2.Type = SeriesType.StackedColumnFullAmount
            series_total_2.DefaultElement.Marker.Type = ElementMarkerType.None 'STACKED NO MARKER
            series_total_2.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
            series_total_2.DefaultElement.SmartLabel.Font = New Font("Arial Black", 10, FontStyle.Bold)
            chart_series_2.Add(series_total_2)

            Select Case arr_order(2)
                Case "stop"
                    start_row = 1
                    end_row = 1
                    stop_row = 24
                Case "run"
                    start_row = 25
                    end_row = 25
                    stop_row = 48
                Case "qty"
                    start_row = 49
                    end_row = 49
                    stop_row = 72
            End Select
            chart_3 = chartGT_tabular_diagrams_machines_1_to_4
            chart_3.Type = ChartType.Combo
            chart_3.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            chart_3.XAxis.TickLabelMode = TickLabelMode.Staggered
            chart_3.XAxis.TickLabelAngle = 45
            chart_yaxis_3.NumberPercision = 1
            chart_3.YAxis = chart_yaxis_3
            setup_chart_running_24_hours(chart_3, "Produktionsuppföljning bearbetning", tlFensavo.Tl(242), "Antal detaljer", 0, 0)
            ' machine_1_to_4 may be missing from the dataset. In that case no machine series is
            ' added and the chart receives only the Total series built from an empty collection.
            If Not IsNothing(ds.Tables("machine_1_to_4")) Then
                While i < ds.Tables("machine_1_to_4").Rows.Count
                    Dim series3 As New dotnetCHARTING.WinForms.Series
                    series3.Name = get_machine_description(ds.Tables("machine_1_to_4").Rows(i)("machine_id"), ds.Tables("machine_info"))
                    For k As Integer = start_row To stop_row
                        Dim newElement As New dotnetCHARTING.WinForms.Element
                        ' Rows whose machine_id is "11" or "B200" are drawn in WhiteSmoke instead
                        ' of their palette colour. Or evaluates both comparisons.
                        If ds.Tables("machine_1_to_4").Rows(i)("machine_id") = "11" Or ds.Tables("machine_1_to_4").Rows(i)("machine_id") = "B200" Then
                            newElement.Color = Color.WhiteSmoke
                        Else
                            newElement.Color = arrLight_colors(i)
                        End If
                        newElement.Name = ds.Tables("machine_1_to_4").Columns(k).ColumnName.Substring(17, 2)
                        newElement.YValue = ds.Tables("machine_1_to_4").Rows(i).Item(k)
                        If newElement.YValue = 0 Then
                            newElement.ShowValue = False
                        Else
                            newElement.ShowValue = True
                        End If
                        series3.Elements.Add(newElement)
                    Next
                    chart_series_3.Add(series3)
                    start_row = end_row
                    i += 1
                End While
            End If
            ' Reset so the machine_7_to_9 loop starts at row 0.
            i = 0
            For Each chart_element As dotnetCHARTING.WinForms.Series In chart_series_3

                chart_element.DefaultElement.SmartLabel.AlignmentSecondary.Clear()
                For Each e As dotnetCHARTING.WinForms.Element In chart_element.Elements
                    e.SmartLabel.AlignmentSecondary.Clear()
                Next

            Next
            Dim series_total_3 As dotnetCHARTING.WinForms.Series = chart_series_3.Calculate("Total")
            series_total_3.Type = SeriesType.StackedColumnFullAmount
            series_total_3.DefaultElement.Marker.Type = ElementMarkerType.None 'STACKED NO MARKER
            series_total_3.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
            series_total_3.DefaultElement.SmartLabel.Font = New Font("Arial Black", 10, FontStyle.Bold)
            chart_series_3.Add(series_total_3)

            Select Case arr_order(3)
                Case "stop"
                    start_row = 1
                    end_row = 1
                    stop_row = 24
                Case "run"
                    start_row = 25
                    end_row = 25
                    stop_row = 48
                Case "qty"
                    start_row = 49
                    end_row = 49
                    stop_row = 72
            End Select
            chart_4 = chartGT_tabular_diagrams_machine_7_to_9
            chart_4.Type = ChartType.Combo
            chart_4.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            chart_4.XAxis.TickLabelMode = TickLabelMode.Staggered
            chart_4.XAxis.TickLabelAngle = 45
            chart_yaxis_4.NumberPercision = 1
            ' The pallet chart's Y axis is capped at 10.
            chart_yaxis_4.Maximum = 10
            chart_4.YAxis = chart_yaxis_4
            setup_chart_running_24_hours(chart_4, "Produktionsuppföljning trumling / blästring", tlFensavo.Tl(242), "Antal pallar", 0, 0)
            ' This table has no Nothing check. If machine_7_to_9 is missing, the access throws and
            ' the outer Catch skips everything after this point, including attaching series to
            ' charts 1 to 3.
            While i < ds.Tables("machine_7_to_9").Rows.Count
                Dim series4 As New dotnetCHARTING.WinForms.Series
                series4.Name = get_machine_description(ds.Tables("machine_7_to_9").Rows(i)("machine_id"), ds.Tables("machine_info"))
                For k As Integer = start_row To stop_row
                    Dim newElement As New dotnetCHARTING.WinForms.Element
                    newElement.Color = arrLight_colors(i)
                    newElement.Name = ds.Tables("machine_7_to_9").Columns(k).ColumnName.Substring(17, 2)
                    newElement.YValue = ds.Tables("machine_7_to_9").Rows(i).Item(k)
                    If newElement.YValue = 0 Then
                        newElement.ShowValue = False
                    Else
                        newElement.ShowValue = True
                    End If
                    series4.Elements.Add(newElement)
                Next
                chart_series_4.Add(series4)
                start_row = end_row
                i += 1
            End While
            i = 0
            ' Any error while clearing label alignment here is swallowed, so the Total series and
            ' the legend boxes are still built.
            Try
                For Each chart_series_element As dotnetCHARTING.WinForms.Series In chart_series_4

                    chart_series_element.DefaultElement.SmartLabel.AlignmentSecondary.Clear()
                    For Each e As dotnetCHARTING.WinForms.Element In chart_series_element.Elements
                        e.SmartLabel.AlignmentSecondary.Clear()
                    Next

                Next
            Catch ex As Exception
            End Try
            Dim series_total_4 As dotnetCHARTING.WinForms.Series = chart_series_4.Calculate("Total")
            series_total_4.Type = SeriesType.StackedColumnFullAmount
            series_total_4.DefaultElement.Marker.Type = ElementMarkerType.None 'STACKED NO MARKER
            series_total_4.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
            series_total_4.DefaultElement.SmartLabel.Font = New Font("Arial Black", 10, FontStyle.Bold)
            chart_series_4.Add(series_total_4)

            ' Chart 4 gets its series here, while charts 1 to 3 are attached near the end of the
            ' Try.
            chart_4.SeriesCollection.Add(chart_series_4)

            chart_1.LegendBox.Template = "%icon%value%name"
            setup_legendbox_GT(chart_1)
            Dim produktion_extra_legendbox_1 As New dotnetCHARTING.WinForms.LegendBox()
            Dim produktion_legendentry_1 As New dotnetCHARTING.WinForms.LegendEntry
            ' A String buffer shared by legends 1 and 2. Numeric results assigned to it become
            ' text.
            Dim legend_entry_value As String = ""

            ' Starts as an empty entry collection; one large-value entry is added to it below.
            Dim legendEntries_1 As New dotnetCHARTING.WinForms.LegendEntryCollection(New dotnetCHARTING.WinForms.LegendEntry() {})
            produktion_extra_legendbox_1.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
            ' Each extra legend box has a bold header and template "%value", so only the entry's
            ' number is shown, in a 36-point font.
            produktion_extra_legendbox_1.Header.Label.Text = "Produktion sen 10:00"
            produktion_extra_legendbox_1.Template = "%value"

            produktion_legendentry_1.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
            produktion_legendentry_1.Visible = True
            ' For 5066 the figure is machine 5's calculated_statistical_value_3, used as returned.
            ' For other companies it is machine 100's value rounded to a whole number. A
            ' non-numeric value shows "0".
            If company_id = "5066" Then
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "5", "calculated_statistical_value_3")) Then
                    legend_entry_value = get_ds_value(ds_stat_values, 0, "machine_id", "5", "calculated_statistical_value_3")
                Else
                    legend_entry_value = "0"
                End If
            Else
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_3")) Then
                    ' For example, 41.6 rounds to 42 and is stored as "42".
                    legend_entry_value = Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_3")), 0)
                Else
                    legend_entry_value = "0"
                End If
            End If


            produktion_legendentry_1.Value = legend_entry_value
            produktion_legendentry_1.LabelStyle.Alignment = StringAlignment.Center
            legendEntries_1.Add(produktion_legendentry_1)
            produktion_extra_legendbox_1.ExtraEntries.Add(legendEntries_1)
            chart_1.ExtraLegendBoxes.Add(produktion_extra_legendbox_1)

            Dim produktion_extra_legendbox_2 As New dotnetCHARTING.WinForms.LegendBox()
            Dim produktion_legendentry_2 As New dotnetCHARTING.WinForms.LegendEntry
            Dim legendEntries_2 As New dotnetCHARTING.WinForms.LegendEntryCollection(New dotnetCHARTING.WinForms.LegendEntry() {})
            setup_legendbox_GT(chart_2)
            produktion_extra_legendbox_2.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
            produktion_extra_legendbox_2.Header.Label.Text = "Produktion sen 10:00"
            produktion_extra_legendbox_2.Template = "%value"

            produktion_legendentry_2.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
            produktion_legendentry_2.Visible = True
            If company_id = "5066" Then
                ' For 5066 the blasting figure is machine 6's calculated_statistical_value_2 plus
                ' machine 10's, each rounded to a whole number. A non-numeric value counts as 0.
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "6", "calculated_statistical_value_2")) Then
                    legend_entry_value = Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "6", "calculated_statistical_value_2")), 0)
                Else
                    legend_entry_value = "0"
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_2")) Then
                    ' With a String on the left, += converts the text to a number, adds, and
                    ' stores the sum back as text. For example, "4" plus 3 gives "7".
                    legend_entry_value += Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_2")), 0)
                Else
                    legend_entry_value += CDbl("0")
                End If
            Else
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_2")) Then
                    ' For 1001 the figure is machine 110 plus machine 100, each rounded, with 100
                    ' counted as 0 when it is not numeric. When 110 itself is not numeric the
                    ' result is "0" and 100 is not added. For example, 12.4 and 7.5 give 12 + 8 =
                    ' 20, and a B200 value of 3.2 then makes it 23.
                    legend_entry_value = Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_2")), 0) + If(IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_2")), Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_2")), 0), 0)
                Else
                    legend_entry_value = "0"
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "B200", "calculated_statistical_value_2")) Then
                    legend_entry_value += Math.Round(CDbl(get_ds_value(ds_stat_values, 0, "machine_id", "B200", "calculated_statistical_value_2")), 0)
                Else
                    legend_entry_value += CDbl("0")
                End If
            End If

            produktion_legendentry_2.Value = legend_entry_value
            legendEntries_2.Add(produktion_legendentry_2)
            produktion_extra_legendbox_2.ExtraEntries.Add(legendEntries_2)
            chart_2.ExtraLegendBoxes.Add(produktion_extra_legendbox_2)

            Dim produktion_extra_legendbox_3 As New dotnetCHARTING.WinForms.LegendBox()
            Dim produktion_legendentry5_3 As New dotnetCHARTING.WinForms.LegendEntry
            Dim produktion_legendentry6_3 As New dotnetCHARTING.WinForms.LegendEntry
            Dim produktion_legendentry7_3 As New dotnetCHARTING.WinForms.LegendEntry
            Dim produktion_legendentry8_3 As New dotnetCHARTING.WinForms.LegendEntry
            Dim produktion_legendentry_3 As New dotnetCHARTING.WinForms.LegendEntry
            Dim legendEntries_3 As New dotnetCHARTING.WinForms.LegendEntryCollection(New dotnetCHARTING.WinForms.LegendEntry() {})
            ' A Double accumulator for the machining figure; each machine's value is converted
            ' from what get_ds_value returns and added.
            Dim legend_entry_value_3 As Double = 0
            setup_legendbox_GT(chart_3)
            produktion_extra_legendbox_3.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
            produktion_extra_legendbox_3.Header.Label.Text = "Produktion sen 10:00"

            produktion_legendentry_2.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
            produktion_extra_legendbox_3.Template = "%value"
            If company_id = "5066" Then
                ' For 5066 the figure sums calculated_statistical_value_3 of machines 1, 2, 3, 4
                ' and 11 without rounding.
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "1", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "1", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "2", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "2", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "3", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "3", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "4", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "4", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "11", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "11", "calculated_statistical_value_3")
                End If

                produktion_legendentry_3.Value = legend_entry_value_3
            Else
                ' For 1001 it sums calculated_statistical_value_3 of machines 100, 110, 10 and 20,
                ' and the total is rounded to a whole number when assigned.
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_3")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "20", "calculated_statistical_value_1")) Then
                    legend_entry_value_3 += get_ds_value(ds_stat_values, 0, "machine_id", "20", "calculated_statistical_value_3")
                End If
                produktion_legendentry_3.Value = Math.Round(legend_entry_value_3, 0)
            End If

            produktion_legendentry_3.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
            legendEntries_3.Add(produktion_legendentry_3)

            produktion_extra_legendbox_3.ExtraEntries.Add(legendEntries_3)
            chart_3.ExtraLegendBoxes.Add(produktion_extra_legendbox_3)

            Dim produktion_extra_legendbox_4 As New dotnetCHARTING.WinForms.LegendBox()
            Dim produktion_legendentry_4 As New dotnetCHARTING.WinForms.LegendEntry
            Dim legendEntries_4 As New dotnetCHARTING.WinForms.LegendEntryCollection(New dotnetCHARTING.WinForms.LegendEntry() {})
            ' A Double accumulator for the pallet figure, rounded to two decimals when shown.
            Dim legend_entry_value_4 As Double = 0
            setup_legendbox_GT(chart_4)
            produktion_extra_legendbox_4.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
            produktion_extra_legendbox_4.Header.Label.Text = "Produktion sen 10:00"
            produktion_extra_legendbox_4.Template = "%value"


            produktion_legendentry_4.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
            produktion_legendentry_4.Visible = True

            ' For 5066 the figure sums calculated_statistical_value_2 of machines 7, 8 and 9; for
            ' 1001 it sums machines 100, 110 and 10.
            If company_id = "5066" Then
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "7", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "7", "calculated_statistical_value_2")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "8", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "8", "calculated_statistical_value_2")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "9", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "9", "calculated_statistical_value_2")
                End If

            Else
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "100", "calculated_statistical_value_2")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "110", "calculated_statistical_value_2")
                End If
                If IsNumeric(get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_1")) Then
                    legend_entry_value_4 += get_ds_value(ds_stat_values, 0, "machine_id", "10", "calculated_statistical_value_2")
                End If
            End If
            ' Rounds to two decimals, so 1.234 + 2.5 = 3.734 is shown as 3.73.
            produktion_legendentry_4.Value = Math.Round(legend_entry_value_4, 2)
            legendEntries_4.Add(produktion_legendentry_4)
            produktion_extra_legendbox_4.ExtraEntries.Add(legendEntries_4)
            chart_4.ExtraLegendBoxes.Add(produktion_extra_legendbox_4)

            ' series1 was built at the start but is only attached here, so an exception anywhere
            ' earlier leaves chart 1 without its series.
            chart_series_1.Add(series1)
            chart_1.SeriesCollection.Add(chart_series_1)
            chart_2.SeriesCollection.Add(chart_series_2)
            chart_3.SeriesCollection.Add(chart_series_3)
            ' Sets every main legend to show icon, value and name. chart_1's template was already
            ' set once before setup_legendbox_GT was called.
            chart_1.LegendBox.Template = "%icon%value%name"
            chart_2.LegendBox.Template = "%icon%value%name"
            chart_3.LegendBox.Template = "%icon%value%name"
            chart_4.LegendBox.Template = "%icon%value%name"
            ' GT_CHART_HEADER_FONT is used for both titles and legend headers on all four charts.
            chart_1.TitleBox.Label.Font = GT_CHART_HEADER_FONT
            chart_2.TitleBox.Label.Font = GT_CHART_HEADER_FONT
            chart_3.TitleBox.Label.Font = GT_CHART_HEADER_FONT
            chart_4.TitleBox.Label.Font = GT_CHART_HEADER_FONT
            chart_1.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
            ' The legend header takes the legend box's own background colour, so the header does
            ' not stand out as a separate band.
            chart_1.LegendBox.Header.Background.Color = chart_1.LegendBox.Background.Color
            ' vbCrLf breaks the legend header into two lines.
            chart_1.LegendBox.Header.Label.Text = "Dygnsproduktion " & vbCrLf & "rullande 24 timmar"
            chart_2.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
            chart_2.LegendBox.Header.Background.Color = chart_2.LegendBox.Background.Color
            chart_2.LegendBox.Header.Label.Text = "Dygnsproduktion " & vbCrLf & "rullande 24 timmar"
            chart_3.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
            chart_3.LegendBox.Header.Background.Color = chart_3.LegendBox.Background.Color
            chart_3.LegendBox.Header.Label.Text = "Dygnsproduktion " & vbCrLf & "rullande 24 timmar"
            chart_4.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
            chart_4.LegendBox.Header.Label.Text = "Dygnsproduktion " & vbCrLf & "rullande 24 timmar"
            chart_4.LegendBox.Header.Background.Color = chart_4.LegendBox.Background.Color

        Catch ex As Exception
            ' The exception is only logged and not rethrown, so the caller cannot tell that the
            ' charts were left partly built.
            logg("Errors occurred in load_gt_tabular_info_overview, message : " + ex.Message)
        End Try
        ' The refresh runs outside the Try, so charts are redrawn after both success and a logged
        ' failure.
        chart_1.Refresh()
        chart_2.Refresh()
        chart_3.Refresh()
        chart_4.Refresh()
        ' DoEvents handles pending window messages so the refreshed charts paint before the method
        ' returns.
        Application.DoEvents()

    End Sub

End Class
