' Applies report-specific chart colouring, and then an optional forced title, to each chart item
' of the report viewer form. For every item in lstPivots, the report name strName selects a case.
' A case may do nothing, may hand the work to ColorizeHistoryPerDayGraph or change_chart_color, or
' may colour the chart itself. The self-colouring cases take each point argument or series name
' and cut out the segment of the pivot field that sits in the row or column area of pgGrid. They
' then find the first row of dsDatasource.Tables(0) with that value and use its colour column, or
' the next entry of arrColor when that column says "automatic". One rotation counter runs across
' all items and cases, and some steps write chosen colours back into the data rows and fill
' dictSeriesSum, so later lookups see their results.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.Export
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports System.Dynamic
Imports Newtonsoft.Json
Imports System.Collections
Partial Public Class frmReport_viewer
    Inherits XtraForm

    ''' <summary>
    ''' Colours the charts of every item in lstPivots according to the report's strName, then applies
    ''' strForced_title when it is set. The rotation index c is shared by all items, so automatic
    ''' colours continue from one chart to the next instead of restarting. Any exception not caught
    ''' inside a case stops the remaining items and is logged below.
    ''' </summary>
    Private Sub forced_chart_layout()

        ' c indexes arrColor. Each use first resets 20 to 0, then reads, then adds one, so only
        ' indexes 0 to 19 are ever read. Example: with c = 19 the code reads arrColor(19) and
        ' leaves c at 20; the next use resets c to 0 and reads arrColor(0).
        Dim c As Integer = 0
        Dim itmcontain As New Dictionary(Of String, String)

        Try
            ' Each item is coloured and then titled before the next one starts. strName is not
            ' changed inside the loop, so every item goes through the same case.
            For Each itm As clsReport_viewer_item In lstPivots
                Select Case strName
                    ' Visual Basic cases don't fall through, so an empty case like this one
                    ' matches the name and does nothing; its items only get the title step below.
                    Case "day_analysis_2"
                    Case "time_distribution_department_graph_2"
                        ' The palette lists 21 named colours. Once it is selected, the chart takes
                        ' series colours from it in this order unless a series or point gets its
                        ' own colour below.
                        Dim pal As New DevExpress.XtraCharts.Palette("StopreasonPalette")
                        pal.Add(New PaletteEntry(Color.Black))
                        pal.Add(New PaletteEntry(Color.Gray))
                        pal.Add(New PaletteEntry(Color.LightGray))
                        pal.Add(New PaletteEntry(Color.DarkBlue))
                        pal.Add(New PaletteEntry(Color.Blue))
                        pal.Add(New PaletteEntry(Color.LightBlue))
                        pal.Add(New PaletteEntry(Color.DarkGreen))
                        pal.Add(New PaletteEntry(Color.Green))
                        pal.Add(New PaletteEntry(Color.LightGreen))
                        pal.Add(New PaletteEntry(Color.Lavender))
                        pal.Add(New PaletteEntry(Color.Purple))
                        pal.Add(New PaletteEntry(Color.Pink))
                        pal.Add(New PaletteEntry(Color.DarkRed))
                        pal.Add(New PaletteEntry(Color.Red))
                        pal.Add(New PaletteEntry(Color.Orange))
                        pal.Add(New PaletteEntry(Color.DarkOrange))
                        pal.Add(New PaletteEntry(Color.Yellow))
                        pal.Add(New PaletteEntry(Color.LightYellow))
                        pal.Add(New PaletteEntry(Color.Brown))
                        pal.Add(New PaletteEntry(Color.Beige))
                        pal.Add(New PaletteEntry(Color.White))
                        ' The palette is stored in itm.ccChart's repository under a fixed name and
                        ' is then chosen by that name.
                        itm.ccChart.PaletteRepository.Add("StopreasonPalette", pal)
                        itm.ccChart.PaletteName = "StopreasonPalette"
                        itm.ccChart.Legend.Visibility = DefaultBoolean.True
                        ' dictSeriesSum is emptied for each item, so after the loop it holds the
                        ' argument totals of the last item that reached this case.
                        dictSeriesSum.Clear()
                        ' itmscount is read once, before the series loop. count then rises by one
                        ' per series, so the test count <= itmscount further down holds for each
                        ' series the loop visits.
                        Dim itmscount As Integer = ccPivotChart.Series.Count
                        Dim count As Integer = 0

                        ' Colours are applied to ccPivotChart's series, while the palette above
                        ' went to itm.ccChart. For each item the same ccPivotChart series are
                        ' walked again, and c keeps advancing.
                        For Each series In ccPivotChart.Series
                            count += 1
                            ' arrcolor_serie is created per series, so it only stops the same
                            ' value from being coloured twice within one series' row scan.
                            Dim arrcolor_serie As New List(Of String)
                            ' GetViewType maps the series view object to its ViewType value, so
                            ' the test below can branch on the kind of chart.
                            Dim serieview = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(series.View)
                            ' Pie, side-by-side stacked bar and stacked line views are coloured
                            ' point by point and then skip the series colouring. Every other view
                            ' gets one colour for the whole series.
                            If serieview = ViewType.Pie Or serieview = ViewType.SideBySideStackedBar Or serieview = ViewType.StackedLine Then
                                Try
                                    ' The cast only succeeds for pie views. For the two stacked
                                    ' views it throws, and the empty Catch lets their points still
                                    ' be coloured.
                                    CType(series.View, PieSeriesView).Titles.Clear()
                                Catch ex As Exception
                                End Try
                                For Each point In series.Points
                                    ' Points whose argument equals the text from tlFensavo.Tl(187)
                                    ' are always green. They skip the colour lookup and are not
                                    ' added to dictSeriesSum.
                                    If point.Argument = tlFensavo.Tl(187) Then
                                        point.Color = Color.Green
                                        Continue For
                                    End If
                                    ' These defaults apply when none of the four fields below is
                                    ' in the row area; the whole argument is then matched against
                                    ' stop_description.
                                    Dim chart_argument As String = point.Argument
                                    Dim filter_field As String = "stop_description"
                                    Dim color_field As String = "stop_reason_color"
                                    If pgGrid.Fields("stop_reason").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                                        filter_field = "stop_reason"
                                        color_field = "stop_reason_color"
                                    ElseIf pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                                        filter_field = "stop_description"
                                        color_field = "stop_reason_color"
                                    ElseIf pgGrid.Fields("stop_group_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_group_description").AreaIndex)
                                        filter_field = "stop_group_description"
                                        color_field = "stop_group_color"
                                    ElseIf pgGrid.Fields("stop_group_code").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_group_code").AreaIndex)
                                        filter_field = "stop_group_code"
                                        color_field = "stop_group_color"
                                    End If
                                    ' Reset to Nothing for each point, so a point with no matching
                                    ' row falls through to "automatic".
                                    Dim color_command As String = Nothing
                                    ' The scan stops at the first row whose filter field equals
                                    ' the argument, so when several rows share a value, the
                                    ' earliest row's colour wins. A DBNull colour cell counts as
                                    ' "automatic".
                                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                                        If Not IsDBNull(row(filter_field)) AndAlso row(filter_field) = chart_argument Then
                                            color_command = IIf(IsDBNull(row(color_field)), "automatic", row(color_field))
                                            Exit For
                                        End If
                                    Next
                                    ' An empty colour cell is treated like "automatic". The check
                                    ' ignores case and surrounding spaces, so " Automatic " also
                                    ' matches.
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() <> "automatic" Then
                                        ' Any other text is taken as a colour name through
                                        ' Color.FromName.
                                        point.Color = Color.FromName(color_command)
                                    Else
                                        ' Automatic points take the next rotation colour. Because
                                        ' c is shared, two automatic points with the same argument
                                        ' in different series can get different colours.
                                        If c = 20 Then c = 0
                                        point.Color = arrColor(c)
                                        c += 1
                                    End If
                                    Try
                                        ' Totals are kept per cut-down argument across all series.
                                        ' The first point seen fixes the stored colour, and every
                                        ' later point with that argument only adds its values.
                                        ' Example: "Belt" points of 3 and 4.5 in two series give a
                                        ' dValue of 7.5.
                                        If count <= itmscount Then
                                            If Not dictSeriesSum.ContainsKey(chart_argument) Then
                                                dictSeriesSum.Add(chart_argument, New clsSeriesPoint(chart_argument, 0, point.Color))
                                            End If
                                            For Each PointValue In point.Values
                                                ' NaN values are left out of the total. Any
                                                ' exception in this block is swallowed, so a failed
                                                ' sum never stops the colouring.
                                                If Not Double.IsNaN(PointValue) Then
                                                    dictSeriesSum.Item(chart_argument).dValue += PointValue
                                                End If
                                            Next
                                        End If
                                    Catch ex As Exception
                                    End Try
                                    ' Both settings belong to the series and are written again for
                                    ' each of its points with the same values.
                                    series.LegendTextPattern = "{V} | {A}"
                                    series.ShowInLegend = False
                                Next
                                ' Continue For skips the series-level colouring below for these
                                ' views.
                                Continue For
                            End If
                            ' For other views the series name carries the column-area field values
                            ' joined by " | ", so the same segment cut is done against ColumnArea,
                            ' trying stop_description before stop_reason here. If none of the four
                            ' fields is in the column area, the whole name is compared with
                            ' stop_description.
                            Dim strArgumentValue As String = series.Name
                            Dim strFilterField As String = "stop_description"
                            Dim strColorField As String = "stop_reason_color"
                            ' serie_name keeps the full name for the legend text, separate from
                            ' the cut value used for the colour lookup.
                            Dim serie_name As String = series.Name
                            If pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strArgumentValue = Split(strArgumentValue, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                                strFilterField = "stop_description"
                                strColorField = "stop_reason_color"
                            ElseIf pgGrid.Fields("stop_reason").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strArgumentValue = Split(strArgumentValue, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                                strFilterField = "stop_reason"
                                strColorField = "stop_reason_color"
                            ElseIf pgGrid.Fields("stop_group_description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strArgumentValue = Split(strArgumentValue, " | ")(pgGrid.Fields("stop_group_description").AreaIndex)
                                strFilterField = "stop_group_description"
                                strColorField = "stop_group_color"
                            ElseIf pgGrid.Fields("stop_group_code").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strArgumentValue = Split(strArgumentValue, " | ")(pgGrid.Fields("stop_group_code").AreaIndex)
                                strFilterField = "stop_group_code"
                                strColorField = "stop_group_color"
                            End If
                            ' When a view-order field sits in the column area, its segment is
                            ' dropped from the legend text. Example: for the name "3 | Belt
                            ' broken" with view_order_statistics at AreaIndex 0, "3" is skipped,
                            ' "Belt broken | " is added, and the trailing three-character " | " is
                            ' removed, giving "Belt broken".
                            If pgGrid.Fields("view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Or pgGrid.Fields("stop_group_view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                Dim series_name_Array = Split(serie_name, " | ")
                                Dim ii As Integer = 0 : serie_name = ""
                                For Each narr In series_name_Array
                                    If Not (pgGrid.Fields("view_order_statistics").AreaIndex = ii Or pgGrid.Fields("stop_group_view_order_statistics").AreaIndex = ii) Then serie_name &= narr & " | "
                                    ii += 1
                                Next
                                If serie_name.EndsWith(" | ") Then
                                    serie_name = serie_name.Remove(serie_name.Length - 3)
                                End If
                                series.LegendText = serie_name
                            End If

                            ' Only the first row that matches the cut value colours the series;
                            ' arrcolor_serie then blocks later matching rows.
                            For Each row As DataRow In dsDatasource.Tables(0).Rows
                                If Not IsDBNull(row(strFilterField)) AndAlso strArgumentValue = row(strFilterField) And Not arrcolor_serie.Contains(strArgumentValue) Then
                                    arrcolor_serie.Add(strArgumentValue)
                                    Dim color_command As String = IIf(IsDBNull(row(strColorField)), "automatic", row(strColorField))
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    ' An automatic colour is written back into the data row as the
                                    ' rotation colour's name. Later scans of dsDatasource, for
                                    ' this item or a later one, then find a fixed name instead of
                                    ' "automatic".
                                    If color_command.ToLower.Trim() = "automatic" Then
                                        If c = 20 Then c = 0
                                        row(strColorField) = arrColor(c).Name
                                        c += 1
                                    End If
                                    ' Color.FromName gives a colour with alpha 0 for a name it
                                    ' doesn't know. The loop then takes rotation colours until it
                                    ' finds one with non-zero alpha.
                                    Dim acolor As Color = Color.FromName(row(strColorField))
                                    While acolor.A = 0
                                        If c = 20 Then c = 0
                                        acolor = arrColor(c)
                                        c += 1
                                    End While
                                    ' Setting the view colour colours the whole series and
                                    ' overrides the palette for it.
                                    series.View.Color = acolor
                                End If

                            Next
                        Next
                    ' availability_per_week_report_2, sql_pivot_graph and tak_material_pivot_graph
                    ' are empty cases in the same way, so their items only get the title step.
                    Case "availability_per_week_report_2"
                    ' This uses the same palette as the stop-time case, but with scrap fields.
                    ' Unlike that case, there is no title clearing, no legend pattern and no
                    ' totals in dictSeriesSum.
                    Case "scrap_pivot_graph"
                        Dim pal As New DevExpress.XtraCharts.Palette("StopreasonPalette")
                        pal.Add(New PaletteEntry(Color.Black))
                        pal.Add(New PaletteEntry(Color.Gray))
                        pal.Add(New PaletteEntry(Color.LightGray))
                        pal.Add(New PaletteEntry(Color.DarkBlue))
                        pal.Add(New PaletteEntry(Color.Blue))
                        pal.Add(New PaletteEntry(Color.LightBlue))
                        pal.Add(New PaletteEntry(Color.DarkGreen))
                        pal.Add(New PaletteEntry(Color.Green))
                        pal.Add(New PaletteEntry(Color.LightGreen))
                        pal.Add(New PaletteEntry(Color.Lavender))
                        pal.Add(New PaletteEntry(Color.Purple))
                        pal.Add(New PaletteEntry(Color.Pink))
                        pal.Add(New PaletteEntry(Color.DarkRed))
                        pal.Add(New PaletteEntry(Color.Red))
                        pal.Add(New PaletteEntry(Color.Orange))
                        pal.Add(New PaletteEntry(Color.DarkOrange))
                        pal.Add(New PaletteEntry(Color.Yellow))
                        pal.Add(New PaletteEntry(Color.LightYellow))
                        pal.Add(New PaletteEntry(Color.Brown))
                        pal.Add(New PaletteEntry(Color.Beige))
                        pal.Add(New PaletteEntry(Color.White))
                        itm.ccChart.PaletteRepository.Add("StopreasonPalette", pal)
                        itm.ccChart.PaletteName = "StopreasonPalette"
                        ' Series again come from ccPivotChart, while the palette is placed on
                        ' itm.ccChart.
                        For Each series In ccPivotChart.Series
                            Dim arrcolor_serie As New List(Of String)
                            Dim serieview = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(series.View)
                            If serieview = ViewType.Pie Or serieview = ViewType.SideBySideStackedBar Or serieview = ViewType.StackedLine Then
                                For Each point In series.Points
                                    If point.Argument = tlFensavo.Tl(187) Then
                                        point.Color = Color.Green
                                        Continue For
                                    End If
                                    Dim chart_argument As String = point.Argument
                                    ' Only scrap_reason and scrap_description are tried, and both
                                    ' are coloured from scrap_reason_color. With neither in the
                                    ' row area, the whole argument is matched against
                                    ' scrap_description.
                                    Dim filter_field As String = "scrap_description"
                                    Dim color_field As String = "scrap_reason_color"
                                    If pgGrid.Fields("scrap_reason").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("scrap_reason").AreaIndex)
                                        filter_field = "scrap_reason"
                                        color_field = "scrap_reason_color"
                                    ElseIf pgGrid.Fields("scrap_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("scrap_description").AreaIndex)
                                        filter_field = "scrap_description"
                                        color_field = "scrap_reason_color"
                                    End If
                                    Dim color_command As String = Nothing
                                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                                        If Not IsDBNull(row(filter_field)) AndAlso row(filter_field) = chart_argument Then
                                            color_command = IIf(IsDBNull(row(color_field)), "automatic", row(color_field))
                                            Exit For
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() <> "automatic" Then
                                        point.Color = Color.FromName(color_command)
                                    Else
                                        If c = 20 Then c = 0
                                        point.Color = arrColor(c)
                                        c += 1
                                    End If
                                Next
                                Continue For
                            End If
                            ' Here the cut value replaces serie_name itself, and no legend text is
                            ' changed.
                            Dim serie_name As String = series.Name
                            Dim strFilterField As String = "scrap_description"
                            Dim strColorField As String = "scrap_reason_color"

                            If pgGrid.Fields("scrap_description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                serie_name = Split(serie_name, " | ")(pgGrid.Fields("scrap_description").AreaIndex)
                                strFilterField = "scrap_description"
                                strColorField = "scrap_reason_color"
                            ElseIf pgGrid.Fields("scrap_reason").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                serie_name = Split(serie_name, " | ")(pgGrid.Fields("scrap_reason").AreaIndex)
                                strFilterField = "scrap_reason"
                                strColorField = "scrap_reason_color"
                            End If

                            For Each row As DataRow In dsDatasource.Tables(0).Rows
                                ' The Try sits inside the row loop. A row that throws is logged
                                ' with leading spaces, and the scan goes on with the next row
                                ' instead of ending the item.
                                Try
                                    ' IIf evaluates both branches, so Equals runs only as the
                                    ' third argument; on a DBNull cell IIf still returns False, so
                                    ' such rows are skipped.
                                    If IIf(IsDBNull(row(strFilterField)), False, serie_name.Equals(row(strFilterField))) And Not arrcolor_serie.Contains(serie_name) Then
                                        arrcolor_serie.Add(serie_name)
                                        Dim color_command As String = IIf(IsDBNull(row(strColorField)), "automatic", row(strColorField))
                                        If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                        If color_command.ToLower.Trim() = "automatic" Then
                                            If c = 20 Then c = 0
                                            row(strColorField) = arrColor(c).Name
                                            c += 1
                                        End If
                                        Dim acolor As Color = Color.FromName(row(strColorField))
                                        While acolor.A = 0
                                            If c = 20 Then c = 0
                                            acolor = arrColor(c)
                                            c += 1
                                        End While
                                        series.View.Color = acolor
                                    End If
                                Catch ex As Exception
                                    logg("   " & ex.Message)
                                End Try
                            Next
                        Next
                    Case "sql_pivot_graph"
                    Case "history_per_day_pivot_graph"
                        ' History-per-day charts are coloured entirely by
                        ' ColorizeHistoryPerDayGraph, which receives the item.
                        ColorizeHistoryPerDayGraph(itm)
                    Case "tak_material_pivot_graph"
                    Case "stop_reason_analysis"
                        ' The palette starts empty and only collects the colours given to series
                        ' below. It is attached at the end only if it gained an entry.
                        Dim pal As New DevExpress.XtraCharts.Palette("StopreasonPalette")
                        pal.Clear()
                        ' arrcolor_serie is declared outside the series loop here. A name coloured
                        ' for one series is not coloured again for a later series of the same
                        ' chart, and that later series keeps its current colour.
                        Dim arrcolor_serie As New List(Of String)
                        ' Unlike the other cases, this one walks itm.ccChart's own series and
                        ' reads areas from itm.pgGrid, but takes the AreaIndex from the form's
                        ' pgGrid.
                        For Each series In itm.ccChart.Series
                            Dim coverted As Boolean = False
                            Dim serieview = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(series.View)
                            If serieview = ViewType.Pie Or serieview = ViewType.SideBySideStackedBar Or serieview = ViewType.StackedLine Then
                                ' coverted is True when view_order_statistics and stop_description
                                ' are both in the row area and view_order_statistics comes first.
                                ' Arguments then start with the order value, which is cut off
                                ' below. And evaluates all three tests.
                                coverted = itm.pgGrid.Fields("view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea And itm.pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea And pgGrid.Fields("view_order_statistics").AreaIndex = 0
                                If coverted Then
                                    For Each itmv As PivotChartDataSourceRowItem In CType(itm.ccChart.DataSource, IEnumerable)
                                        Dim itmrs As String = itmv.Argument
                                        Try
                                            itmrs = Split(itmrs, " | ", 2)(1)
                                        Catch ex As Exception
                                            itmrs = itmv.Argument
                                        End Try
                                    Next
                                End If
                                For Each point In series.Points
                                    Dim point_argument As String = point.Argument
                                    If coverted AndAlso InStr(point_argument, " | ") > 0 Then point_argument = Split(point_argument, " | ", 2)(1)
                                    Dim color_command As String = Nothing
                                    ' Points here are always matched against stop_description and
                                    ' coloured from stop_reason_color, whichever fields are in the
                                    ' row area.
                                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                                        ' A point whose argument equals the text from
                                        ' tlFensavo.Tl(3953) is never matched against a row.
                                        If tlFensavo.Tl(3953) <> point.Argument Then
                                            If Not IsDBNull(row("stop_description")) AndAlso row("stop_description") = point_argument Then
                                                color_command = IIf(IsDBNull(row("stop_reason_color")), "automatic", row("stop_reason_color"))
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() <> "automatic" Then
                                        point.Color = Color.FromName(color_command)
                                    Else
                                        If c = 20 Then c = 0
                                        point.Color = arrColor(c)
                                        c += 1
                                    End If
                                Next
                                Continue For
                            End If
                            ' For views coloured per series, coverted is worked out again from the
                            ' column area, using the same three conditions.
                            coverted = itm.pgGrid.Fields("view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea And itm.pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea And pgGrid.Fields("view_order_statistics").AreaIndex = 0
                            ' The full name is captured before the row loop because series.Name is
                            ' overwritten inside it. Cutting from the captured name each time
                            ' keeps later rows from stripping a second segment.
                            Dim series_full_name As String = series.Name
                            For Each row As DataRow In dsDatasource.Tables(0).Rows
                                Dim serie_name As String = series_full_name
                                If coverted Then
                                    ' A name without " | " makes the Split index throw. The Catch
                                    ' then turns coverted off for the remaining rows of this
                                    ' series and keeps the full name.
                                    Try
                                        serie_name = Split(series_full_name, " | ", 2)(1)
                                    Catch ex As Exception
                                        coverted = False
                                        serie_name = series_full_name
                                    End Try
                                End If
                                ' The series is renamed to the cut name on every row, so whenever
                                ' the table has rows, it no longer carries the order prefix after
                                ' the loop, even if no row matched.
                                series.Name = serie_name
                                If Not IsDBNull(row("stop_description")) AndAlso serie_name = row("stop_description") And Not arrcolor_serie.Contains(serie_name) Then
                                    arrcolor_serie.Add(serie_name)
                                    Dim color_command As String = IIf(IsDBNull(row("stop_reason_color")), "automatic", row("stop_reason_color"))
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    ' This rotation steps over index 4: whenever adding one lands
                                    ' c on 4, c moves on to 5. arrColor(4) is read here only when
                                    ' c already held 4 on entering this case from earlier
                                    ' colouring.
                                    If color_command.ToLower.Trim() = "automatic" Then
                                        If c = 20 Then c = 0
                                        row("stop_reason_color") = arrColor(c).Name
                                        c += 1
                                        If c = 4 Then c += 1
                                    End If
                                    ' The same alpha check as in the other cases follows, and it
                                    ' also steps over index 4.
                                    Dim acolor As Color = Color.FromName(row("stop_reason_color"))
                                    While acolor.A = 0
                                        If c = 20 Then c = 0
                                        acolor = arrColor(c)
                                        c += 1
                                        If c = 4 Then c += 1
                                    End While
                                    ' Each colour given to a series is also added to the palette,
                                    ' in series order, so the palette mirrors the colours chosen.
                                    pal.Add(New PaletteEntry(acolor))
                                    series.View.Color = acolor
                                End If
                            Next
                        Next
                        ' When no series matched a row, pal stays empty and the chart keeps its
                        ' current palette.
                        If pal.Count > 0 Then
                            itm.ccChart.PaletteRepository.Add("StopreasonPalette", pal)
                            itm.ccChart.PaletteName = "StopreasonPalette"

                        End If

                    Case "machine_stop_pivot_graph"
                        ' This uses the same fixed palette as the stop-time and scrap cases.
                        ' Lookups use stop_color, rather than stop_reason_color, for both reason
                        ' and description.
                        Dim pal As New DevExpress.XtraCharts.Palette("StopreasonPalette")
                        pal.Add(New PaletteEntry(Color.Black))
                        pal.Add(New PaletteEntry(Color.Gray))
                        pal.Add(New PaletteEntry(Color.LightGray))
                        pal.Add(New PaletteEntry(Color.DarkBlue))
                        pal.Add(New PaletteEntry(Color.Blue))
                        pal.Add(New PaletteEntry(Color.LightBlue))
                        pal.Add(New PaletteEntry(Color.DarkGreen))
                        pal.Add(New PaletteEntry(Color.Green))
                        pal.Add(New PaletteEntry(Color.LightGreen))
                        pal.Add(New PaletteEntry(Color.Lavender))
                        pal.Add(New PaletteEntry(Color.Purple))
                        pal.Add(New PaletteEntry(Color.Pink))
                        pal.Add(New PaletteEntry(Color.DarkRed))
                        pal.Add(New PaletteEntry(Color.Red))
                        pal.Add(New PaletteEntry(Color.Orange))
                        pal.Add(New PaletteEntry(Color.DarkOrange))
                        pal.Add(New PaletteEntry(Color.Yellow))
                        pal.Add(New PaletteEntry(Color.LightYellow))
                        pal.Add(New PaletteEntry(Color.Brown))
                        pal.Add(New PaletteEntry(Color.Beige))
                        pal.Add(New PaletteEntry(Color.White))

                        itm.ccChart.PaletteRepository.Add("StopreasonPalette", pal)
                        itm.ccChart.PaletteName = "StopreasonPalette"
                        For Each series In ccPivotChart.Series
                            Dim arrcolor_serie As New List(Of String)
                            Dim serieview = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(series.View)
                            If serieview = ViewType.Pie Or serieview = ViewType.SideBySideStackedBar Or serieview = ViewType.StackedLine Then
                                For Each point In series.Points
                                    If point.Argument = tlFensavo.Tl(187) Then
                                        point.Color = Color.Green
                                        Continue For
                                    End If
                                    Dim chart_argument As String = point.Argument
                                    Dim filter_field As String = "stop_description"
                                    Dim color_field As String = "stop_color"
                                    If pgGrid.Fields("stop_reason").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                                        filter_field = "stop_reason"
                                        color_field = "stop_color"
                                    ElseIf pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        chart_argument = Split(chart_argument, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                                        filter_field = "stop_description"
                                        color_field = "stop_color"
                                    End If
                                    Dim color_command As String = Nothing
                                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                                        If Not IsDBNull(row(filter_field)) AndAlso row(filter_field) = chart_argument Then
                                            color_command = IIf(IsDBNull(row(color_field)), "automatic", row(color_field))
                                            Exit For
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() <> "automatic" Then
                                        point.Color = Color.FromName(color_command)
                                    Else
                                        If c = 20 Then c = 0
                                        point.Color = arrColor(c)
                                        c += 1
                                    End If
                                Next
                                Continue For
                            End If
                            Dim serie_name As String = series.Name
                            Dim strFilterField As String = "stop_description"
                            Dim strColorField As String = "stop_color"

                            If pgGrid.Fields("stop_description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                serie_name = Split(serie_name, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                                strFilterField = "stop_description"
                                strColorField = "stop_color"
                            ElseIf pgGrid.Fields("stop_reason").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                serie_name = Split(serie_name, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                                strFilterField = "stop_reason"
                                strColorField = "stop_color"
                            End If

                            ' As in the scrap case, the cut value replaces serie_name, and a row
                            ' that throws is logged and skipped without ending the item.
                            For Each row As DataRow In dsDatasource.Tables(0).Rows
                                Try
                                    If IIf(IsDBNull(row(strFilterField)), False, serie_name.Equals(row(strFilterField))) And Not arrcolor_serie.Contains(serie_name) Then
                                        arrcolor_serie.Add(serie_name)
                                        Dim color_command As String = IIf(IsDBNull(row(strColorField)), "automatic", row(strColorField))
                                        If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                        If color_command.ToLower.Trim() = "automatic" Then
                                            If c = 20 Then c = 0
                                            row(strColorField) = arrColor(c).Name
                                            c += 1
                                        End If
                                        Dim acolor As Color = Color.FromName(row(strColorField))
                                        While acolor.A = 0
                                            If c = 20 Then c = 0
                                            acolor = arrColor(c)
                                            c += 1
                                        End While
                                        series.View.Color = acolor
                                    End If
                                Catch ex As Exception
                                    logg("   " & ex.Message)
                                End Try
                            Next
                        Next
                    ' Only the row area decides the lookup pair here: scrap_reason wins over
                    ' scrap_description, and with neither field in the row area the defaults stay.
                    ' The colouring itself is done by change_chart_color.
                    Case "history_scrap_pivot_graph"
                        Dim strFilterField = "scrap_description"
                        Dim strColorField As String = "scrap_reason_color"

                        If pgGrid.Fields("scrap_reason").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                            strFilterField = "scrap_reason"
                            strColorField = "scrap_reason_color"
                        ElseIf pgGrid.Fields("scrap_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                            strFilterField = "scrap_description"
                            strColorField = "scrap_reason_color"
                        End If

                        change_chart_color(itm, strFilterField, strColorField)
                    Case "performance_deviation_pivot_graph"
                        ' This case uses its own palette name, DeviationPalette, with the same 21
                        ' colours.
                        Dim palname As String = "DeviationPalette"
                        Dim pal As New DevExpress.XtraCharts.Palette(palname)
                        pal.Add(New PaletteEntry(Color.Black))
                        pal.Add(New PaletteEntry(Color.Gray))
                        pal.Add(New PaletteEntry(Color.LightGray))
                        pal.Add(New PaletteEntry(Color.DarkBlue))
                        pal.Add(New PaletteEntry(Color.Blue))
                        pal.Add(New PaletteEntry(Color.LightBlue))
                        pal.Add(New PaletteEntry(Color.DarkGreen))
                        pal.Add(New PaletteEntry(Color.Green))
                        pal.Add(New PaletteEntry(Color.LightGreen))
                        pal.Add(New PaletteEntry(Color.Lavender))
                        pal.Add(New PaletteEntry(Color.Purple))
                        pal.Add(New PaletteEntry(Color.Pink))
                        pal.Add(New PaletteEntry(Color.DarkRed))
                        pal.Add(New PaletteEntry(Color.Red))
                        pal.Add(New PaletteEntry(Color.Orange))
                        pal.Add(New PaletteEntry(Color.DarkOrange))
                        pal.Add(New PaletteEntry(Color.Yellow))
                        pal.Add(New PaletteEntry(Color.LightYellow))
                        pal.Add(New PaletteEntry(Color.Brown))
                        pal.Add(New PaletteEntry(Color.Beige))
                        pal.Add(New PaletteEntry(Color.White))

                        itm.ccChart.PaletteRepository.Add(palname, pal)
                        itm.ccChart.PaletteName = palname
                        For Each series In ccPivotChart.Series
                            Dim arrcolor_serie As New List(Of String)
                            Dim serieview = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(series.View)
                            If serieview = ViewType.Pie Or serieview = ViewType.SideBySideStackedBar Or serieview = ViewType.StackedLine Then
                                Try
                                    CType(series.View, PieSeriesView).Titles.Clear()
                                Catch ex As Exception
                                End Try
                                For Each point In series.Points
                                    If point.Argument = tlFensavo.Tl(187) Then
                                        point.Color = Color.Green
                                        Continue For
                                    End If
                                    Dim chart_argument As String = point.Argument
                                    Dim filter_field As String = "performance_deviation_code"
                                    Dim color_field As String = "performance_deviation_color"
                                    ' The two group fields are coloured from
                                    ' performance_deviation_group_color. The order of the tests
                                    ' decides which field wins when several are in the row area.
                                    If pgGrid.Fields("performance_deviation_code").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        filter_field = "performance_deviation_code"
                                        color_field = "performance_deviation_color"
                                    ElseIf pgGrid.Fields("description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        filter_field = "description"
                                        color_field = "performance_deviation_color"
                                    ElseIf pgGrid.Fields("group_id").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        filter_field = "group_id"
                                        color_field = "performance_deviation_group_color"
                                    ElseIf pgGrid.Fields("group_description").Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then
                                        filter_field = "group_description"
                                        color_field = "performance_deviation_group_color"
                                    End If
                                    ' The split runs after the field is chosen, using that field's
                                    ' AreaIndex. When none of the fields is in the row area, the
                                    ' argument is kept whole.
                                    If pgGrid.Fields(filter_field).Area = DevExpress.XtraPivotGrid.PivotArea.RowArea Then chart_argument = Split(chart_argument, " | ")(pgGrid.Fields(filter_field).AreaIndex)
                                    Dim color_command As String = Nothing
                                    For Each row As DataRow In dsDatasource.Tables(0).Rows
                                        If Not IsDBNull(row(filter_field)) AndAlso row(filter_field) = chart_argument Then
                                            color_command = IIf(IsDBNull(row(color_field)), "automatic", row(color_field))
                                            Exit For
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() <> "automatic" Then
                                        point.Color = Color.FromName(color_command)
                                    Else
                                        If c = 20 Then c = 0
                                        point.Color = arrColor(c)
                                        c += 1
                                    End If
                                    ' Only the legend pattern is set here; ShowInLegend is left as
                                    ' it was.
                                    series.LegendTextPattern = "{V} | {A}"
                                Next
                                Continue For
                            End If
                            Dim serie_name As String = series.Name
                            Dim strFilterField As String = "performance_deviation_code"
                            Dim strColorField As String = "performance_deviation_color"
                            ' legend_name starts as the full series name and is used only for the
                            ' legend text, while serie_name becomes the cut value for the colour
                            ' lookup.
                            Dim legend_name As String = series.Name

                            If pgGrid.Fields("performance_deviation_code").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strFilterField = "performance_deviation_code"
                                strColorField = "performance_deviation_color"
                            ElseIf pgGrid.Fields("description").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strFilterField = "description"
                                strColorField = "performance_deviation_color"
                            ElseIf pgGrid.Fields("group_id").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strFilterField = "group_id"
                                strColorField = "performance_deviation_group_color"
                            ElseIf pgGrid.Fields("stop_group_code").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                strFilterField = "group_description"
                                strColorField = "performance_deviation_group_color"
                            End If
                            ' The cut uses the AreaIndex of whichever field was chosen, including
                            ' the default performance_deviation_code when no test above matched.
                            serie_name = Split(serie_name, " | ")(pgGrid.Fields(strFilterField).AreaIndex)
                            ' The legend text drops the segments at the AreaIndex of
                            ' view_order_statistics or group_view_order_statistics, using the same
                            ' walk as in the stop-time case.
                            If pgGrid.Fields("view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Or pgGrid.Fields("group_view_order_statistics").Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea Then
                                Dim series_name_Array = Split(legend_name, " | ")
                                Dim ii As Integer = 0 : legend_name = ""
                                For Each narr In series_name_Array
                                    If Not (pgGrid.Fields("view_order_statistics").AreaIndex = ii Or pgGrid.Fields("group_view_order_statistics").AreaIndex = ii) Then legend_name &= narr & " | "
                                    ii += 1
                                Next
                                If legend_name.EndsWith(" | ") Then
                                    legend_name = legend_name.Remove(legend_name.Length - 3)
                                End If
                                series.LegendText = legend_name
                            End If
                            ' As in the stop-time case, the first matching row sets the series
                            ' colour and writes any rotation colour name back into the row.
                            For Each row As DataRow In dsDatasource.Tables(0).Rows
                                If Not IsDBNull(row(strFilterField)) AndAlso serie_name = row(strFilterField) And Not arrcolor_serie.Contains(serie_name) Then
                                    arrcolor_serie.Add(serie_name)
                                    Dim color_command As String = IIf(IsDBNull(row(strColorField)), "automatic", row(strColorField))
                                    If String.IsNullOrEmpty(color_command) Then color_command = "automatic"
                                    If color_command.ToLower.Trim() = "automatic" Then
                                        If c = 20 Then c = 0
                                        row(strColorField) = arrColor(c).Name
                                        c += 1
                                    End If
                                    Dim acolor As Color = Color.FromName(row(strColorField))
                                    While acolor.A = 0
                                        If c = 20 Then c = 0
                                        acolor = arrColor(c)
                                        c += 1
                                    End While
                                    series.View.Color = acolor
                                End If
                            Next
                        Next
                    Case "KPI graph"
                        ' KPI charts are matched on SeriesName and coloured from company_color by
                        ' change_chart_color; the pivot layout isn't consulted.
                        Dim strFilterField As String = "SeriesName"
                        Dim strColorField As String = "company_color"

                        change_chart_color(itm, strFilterField, strColorField)

                End Select


                'chart title forcing:
                If strForced_title <> "" Then
                    ' An existing first title keeps its formatting and only gets new text. The
                    ' cast treats that first title as a ChartTitle.
                    If itm.ccChart.Titles.Count > 0 Then
                        CType(itm.ccChart.Titles(0), ChartTitle).Text = strForced_title
                    Else
                        ' Clear runs on an empty collection here, so the new title ends up as the
                        ' only one.
                        itm.ccChart.Titles.Clear()

                        Dim chtitle As ChartTitle = New ChartTitle

                        ' A new title is built from strForced_title. It wraps onto at most two lines,
                        ' centred at the top.
                        chtitle.Text = strForced_title
                        chtitle.WordWrap = True
                        chtitle.MaxLineCount = 2
                        chtitle.Alignment = StringAlignment.Center
                        chtitle.Dock = ChartTitleDockStyle.Top
                        chtitle.EnableAntialiasing = DefaultBoolean.True
                        itm.ccChart.Titles.Add(chtitle)
                    End If
                End If
            Next
        Catch ex As Exception
            ' The message is logged with the method name and nothing is rethrown to the caller.
            ' Items processed before the failure keep their changes.
            logg("Exception in frmReport_viewer - forced_chart_layout, message: " & ex.Message)
        End Try
    End Sub

End Class
