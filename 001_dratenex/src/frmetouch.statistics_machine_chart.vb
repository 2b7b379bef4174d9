' Redraws a passed-in chart as a single-value speedometer gauge scaled 0 to 100, with red, yellow
' and green bands bounded by the form's intYellow_limit and intGreen_limit fields. The value's
' band picks the needle colour. For the chart named chMachine_today_tak_report, the limits and the
' rounded value are also raised as an event. Any exception is logged and not rethrown.
Imports dratenex.modShared
Imports dotnetCHARTING.WinForms

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub statistics_machine_update_chart(ByRef the_chart As Chart, statistics As Double, chart_title As String, xsize As Integer, ysize As Integer)

        Try

            the_chart.Application = "YOUR_DOTNETCHARTING_LICENSE_KEY"
            ' Clearing first makes each call replace the gauge instead of stacking another series
            ' onto the chart.
            the_chart.SeriesCollection.Clear()
            the_chart.TempDirectory = "temp"
            the_chart.LegendBox.Position = LegendBoxPosition.InsideBottomRight
            the_chart.Debug = True
            the_chart.LegendBox.Visible = False
            the_chart.Type = ChartType.Gauges
            the_chart.DefaultSeries.GaugeType = GaugeType.Speedometer

            the_chart.ChartArea.Padding = 0
            the_chart.Margin = "-1"
            the_chart.ChartArea.ClearColors()
            the_chart.DefaultElement.ShowValue = True

            the_chart.DefaultSeries.GaugeBorderBox.DefaultCorner = BoxCorner.Round
            the_chart.DefaultSeries.GaugeBorderShape = GaugeBorderShape.None

            the_chart.Size = New Size(xsize, ysize)

            the_chart.Type = dotnetCHARTING.WinForms.ChartType.Gauges


            Dim limit_yellow As Integer
            Dim limit_green As Integer

            'The Gauge Series, the only special thing is setting a YAxis for the series.

            Dim aSeries As dotnetCHARTING.WinForms.Series = New dotnetCHARTING.WinForms.Series(chart_title, New dotnetCHARTING.WinForms.Element() {New dotnetCHARTING.WinForms.Element("", statistics)})
            aSeries.YAxis = New dotnetCHARTING.WinForms.Axis

            aSeries.YAxis.DefaultTick.Line.Width = 5
            aSeries.YAxis.DefaultTick.Line.Color = Color.Black
            aSeries.YAxis.DefaultTick.Line.EndCap = Drawing2D.LineCap.Triangle

            aSeries.YAxis.Maximum = 100
            limit_yellow = intYellow_limit
            limit_green = intGreen_limit
            ' Both limits are inclusive upper bounds: with limits 40 and 70, a value of 40 is red,
            ' 55 is yellow and 71 is light green.
            If statistics <= limit_yellow Then
                the_chart.Palette = {Color.Red}

            ElseIf statistics <= limit_green Then
                the_chart.Palette = {Color.Yellow}
            Else
                the_chart.Palette = {Color.LightGreen}
            End If

            ' The three markers tile the 0 to 100 axis only when limit_yellow ≤ limit_green ≤ 100.
            Dim first_marker As AxisMarker = New AxisMarker("", New dotnetCHARTING.WinForms.Background(Color.Red), 0, limit_yellow)
            Dim second_marker As AxisMarker = New AxisMarker("", New dotnetCHARTING.WinForms.Background(Color.Yellow), limit_yellow, limit_green)
            Dim third_marker As AxisMarker = New AxisMarker("", New dotnetCHARTING.WinForms.Background(Color.Green), limit_green, 100)

            aSeries.YAxis.Markers.Add(first_marker)
            aSeries.YAxis.Markers.Add(second_marker)
            aSeries.YAxis.Markers.Add(third_marker)

            the_chart.SeriesCollection.Add(aSeries)

            If the_chart.Name = "chMachine_today_tak_report" Then
                ' CInt rounds to the nearest integer, with ties going to the even one, so 72.5 is
                ' sent as 72 and 73.5 as 74.
                RaiseEvent evteTouch_OEE_value_changed(limit_yellow, limit_green, CInt(statistics))
            End If


        Catch ex As Exception
            ' The caller never sees the error.
            logg("Errors occurred in statistics_machine_update_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
