' Colours the stop-reason chart from colour columns in the form's dataset, and restores a saved
' chart layout. The two colouring methods walk each series of ccPivotChart and match the pivot
' label against a key column of dsDatasource.Tables(0), then read that row's colour column. For
' view types treated as pie charts every point gets its own colour; for other view types the whole
' series gets one. Rows whose colour is null or "automatic" take the next entry of arrColor
' through a counter that wraps at 20, and in the series branch the chosen name is written back
' into the row. apply_chart_layout loads the layout XML of the entry selected in cbxLayouts and
' binds the chart either to a pivot grid or to the first dataset table.
Imports System.Data.SqlClient
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data.PivotGrid
Imports System.IO
Imports Newtonsoft
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports System.Text
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Spreadsheet
Imports System.Windows.Forms
Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Which key and colour column are used depends on which stop field sits in the pivot row area
    ''' (pie views) or column area (other views). Any exception ends the whole pass and is only
    ''' logged, so points coloured before it keep their colours.
    ''' </summary>
    Private Sub ColorizeHistoryPerDayGraph(report_item As clsReport_viewer_item)
        Dim point As DevExpress.XtraCharts.SeriesPoint
        Dim specificColor As String
        Dim rwSource As DataRow
        ' Index of the next automatic colour in arrColor. It is shared by all series and points of
        ' one call, so automatic colours carry on across series instead of restarting at 0.
        Dim x_2 As Integer = 0
        Dim argumentValues As List(Of String)
        Dim arguments As Dictionary(Of String, String)
        arguments = New Dictionary(Of String, String)

        Try
            ' Twenty-one fixed colours. The palette is registered only if at least one point or
            ' series was coloured below.
            Dim myPalette As New DevExpress.XtraCharts.Palette("StopreasonPalette")
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Black))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Gray))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightGray))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkBlue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Blue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightBlue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkGreen))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Green))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightGreen))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Lavender))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Purple))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Pink))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkRed))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Red))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Orange))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkOrange))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Yellow))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightYellow))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Brown))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Beige))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.White))
            Dim pal_assigned As Boolean = False
            For Each serie As DevExpress.XtraCharts.Series In ccPivotChart.Series
                argumentValues = New List(Of String)
                Dim viewtype As DevExpress.XtraCharts.ViewType = SeriesViewFactory.GetViewType(serie.View)
                ' View types with these enum values are coloured point by point; every other view
                ' type gets a single colour per series.
                Dim bolPiechart As Boolean = (viewtype = 5) Or (viewtype = 50) Or (viewtype = 10)
                Dim strArg_serie As String
                If bolPiechart Then
                    Try
                        ' The cast throws if the view is not a PieSeriesView, and the empty Catch
                        ' lets colouring go on.
                        DirectCast(serie.View, DevExpress.XtraCharts.PieSeriesView).Titles.Clear()
                    Catch ex As Exception

                    End Try
                    For Each point In serie.Points
                        strArg_serie = point.Argument
                        ' A point whose argument equals tlFensavo.Tl(187) is always green and does
                        ' not use up an automatic colour.
                        If point.Argument = tlFensavo.Tl(187) Then
                            point.Color = System.Drawing.Color.Green
                            Continue For
                        End If
                        Dim sortfield As String = "stop_description"
                        Dim colorfield As String = "stop_reason_color"
                        If pgGrid.Fields("stop_reason").Area = PivotArea.RowArea Then
                            strArg_serie = Split(strArg_serie, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                            sortfield = "stop_reason"
                            colorfield = "stop_reason_color"
                        ElseIf pgGrid.Fields("stop_description").Area = PivotArea.RowArea Then
                            strArg_serie = Split(strArg_serie, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                            sortfield = "stop_description"
                            colorfield = "stop_reason_color"
                        ElseIf pgGrid.Fields("stop_group_description").Area = PivotArea.RowArea Then
                            strArg_serie = Split(strArg_serie, " | ")(pgGrid.Fields("stop_group_description").AreaIndex)
                            sortfield = "stop_group_description"
                            colorfield = "stop_group_color"
                        ElseIf pgGrid.Fields("stop_group_code").Area = PivotArea.RowArea Then
                            strArg_serie = Split(strArg_serie, " | ")(pgGrid.Fields("stop_group_code").AreaIndex)
                            sortfield = "stop_group_code"
                            colorfield = "stop_group_color"
                        End If
                        specificColor = ""
                        ' The first row whose key equals the label decides. A null colour cell
                        ' becomes "automatic", and no match leaves the string empty, which is
                        ' handled just below.
                        For Each rwSource In dsDatasource.Tables(0).Rows
                            If Not IsDBNull(rwSource.Item(sortfield)) Then
                                If rwSource.Item(sortfield) = strArg_serie Then
                                    specificColor = IIf(IsDBNull(rwSource.Item(colorfield)), "automatic", rwSource.Item(colorfield))
                                    Exit For
                                End If
                            End If
                        Next
                        If String.IsNullOrEmpty(specificColor) Then
                            specificColor = "automatic"
                        End If
                        Dim c As Color
                        If specificColor.ToLower.Trim <> "automatic" Then
                            c = System.Drawing.Color.FromName(specificColor)
                        Else
                            ' Wrapping at 20 means only arrColor(0) to arrColor(19) are used; for
                            ' example, the 21st automatic point in one call reuses arrColor(0).
                            If x_2 = 20 Then
                                x_2 = 0
                            End If
                            c = arrColor(x_2)
                            x_2 = x_2 + 1
                        End If
                        ' Color.FromName gives alpha 0 for an unknown name, and Transparent also
                        ' has alpha 0. Either way the next arrColor entry is taken, which advances
                        ' the shared counter.
                        While c.A = 0
                            If x_2 = 20 Then x_2 = 0
                            c = arrColor(x_2)
                            x_2 = x_2 + 1
                        End While
                        point.Color = c
                        pal_assigned = True
                        ' Legend entries show the value and then the argument.
                        serie.LegendTextPattern = "{V} | {A}"
                    Next
                Else
                    ' For other views the series name carries the column-area values joined by " |
                    ' ", and the same split picks the key. Here stop_description is tested first,
                    ' and only placement in the column area counts.
                    Dim val As String = serie.Name
                    Dim sortfield As String = "stop_description"
                    Dim colorfield As String = "stop_reason_color"
                    Dim point_pos As String = serie.Name
                    If pgGrid.Fields("stop_description").Area = PivotArea.ColumnArea Then
                        val = Split(val, " | ")(pgGrid.Fields("stop_description").AreaIndex)
                        sortfield = "stop_description"
                        colorfield = "stop_reason_color"
                    ElseIf pgGrid.Fields("stop_reason").Area = PivotArea.ColumnArea Then
                        val = Split(val, " | ")(pgGrid.Fields("stop_reason").AreaIndex)
                        sortfield = "stop_reason"
                        colorfield = "stop_reason_color"
                    ElseIf pgGrid.Fields("stop_group_description").Area = PivotArea.ColumnArea Then
                        val = Split(val, " | ")(pgGrid.Fields("stop_group_description").AreaIndex)
                        sortfield = "stop_group_description"
                        colorfield = "stop_group_color"
                    ElseIf pgGrid.Fields("stop_group_code").Area = PivotArea.ColumnArea Then
                        val = Split(val, " | ")(pgGrid.Fields("stop_group_code").AreaIndex)
                        sortfield = "stop_group_code"
                        colorfield = "stop_group_color"
                    End If
                    ' argumentValues is reset for each series, so only the first row matching val
                    ' sets the series colour. Later matching rows leave strArgValue empty and are
                    ' skipped.
                    For Each rwSource In dsDatasource.Tables(0).Rows
                        Dim strArgValue As String = ""
                        If Not IsDBNull(rwSource.Item(sortfield)) Then
                            If val = rwSource.Item(sortfield) Then
                                If Not argumentValues.Contains(val) Then
                                    argumentValues.Add(val)
                                    strArgValue = IIf(IsDBNull(rwSource.Item(colorfield)), "automatic", rwSource.Item(colorfield))
                                End If
                            End If
                        End If
                        If strArgValue <> "" Then
                            If String.IsNullOrEmpty(strArgValue) Then
                                strArgValue = "automatic"
                            End If
                            ' The automatic colour's name is stored in the row's colour cell.
                            ' Later lookups on that row, in this call or a later one, then see a
                            ' named colour instead of "automatic".
                            If strArgValue.ToLower.Trim = "automatic" Then
                                If x_2 = 20 Then
                                    x_2 = 0
                                End If
                                rwSource.Item(colorfield) = arrColor(x_2).Name
                                strArgValue = arrColor(x_2).Name
                                x_2 = x_2 + 1
                            End If
                            ' A name that is not a known colour gives alpha 0, and the loop
                            ' below then takes the colour from arrColor.
                            Dim c As Color = Color.FromName(strArgValue)
                            While c.A = 0
                                If x_2 = 20 Then x_2 = 0
                                c = arrColor(x_2)
                                x_2 = x_2 + 1
                            End While

                            ' The colour is set on the whole series view, so all points of the
                            ' series share it.
                            serie.View.Color = c
                            pal_assigned = True
                        End If
                    Next
                End If
            Next
            If pal_assigned Then
                ' The palette goes to report_item.ccChart, while the series coloured above are
                ' those of ccPivotChart.
                report_item.ccChart.PaletteRepository.Add("StopreasonPalette", myPalette)
                report_item.ccChart.PaletteName = "StopreasonPalette"
            End If
        Catch ex As Exception
            ' Only the exception message is logged.
            logg("Exception in frmReport_viewer - ColorizeHistoryPerDayGraph, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Works like ColorizeHistoryPerDayGraph, but the caller names the key and colour columns.
    ''' sort_field must therefore be a pgGrid field placed in the area whose values form the labels,
    ''' and both names must be columns of dsDatasource.Tables(0).
    ''' </summary>
    Private Sub change_chart_color(report_item As clsReport_viewer_item, sort_field As String, color_field As String)
        Try

            Dim x_2 As Integer = 0
            Dim specificColor As String
            Dim rwSource As DataRow
            Dim point As DevExpress.XtraCharts.SeriesPoint
            Dim argumentValues As List(Of String)
            Dim myPalette As New DevExpress.XtraCharts.Palette("StopreasonPalette")
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Black))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Gray))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightGray))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkBlue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Blue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightBlue))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkGreen))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Green))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightGreen))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Lavender))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Purple))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Pink))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkRed))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Red))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Orange))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.DarkOrange))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Yellow))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.LightYellow))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Brown))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.Beige))
            myPalette.Add(New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.White))

            ' The palette is registered before any colouring, whether or not anything gets
            ' coloured. A failure later in the loop still leaves StopreasonPalette as the chart's
            ' palette.
            report_item.ccChart.PaletteRepository.Add("StopreasonPalette", myPalette)
            report_item.ccChart.PaletteName = "StopreasonPalette"

            For Each serie As DevExpress.XtraCharts.Series In ccPivotChart.Series
                argumentValues = New List(Of String)
                Dim viewtype As DevExpress.XtraCharts.ViewType = SeriesViewFactory.GetViewType(serie.View)
                Dim bolPiechart As Boolean = (viewtype = 5) Or (viewtype = 50) Or (viewtype = 10)
                If bolPiechart Then
                    ' For pie points an explicit colour name is applied directly with
                    ' Color.FromName, without the alpha-0 fallback used in the series branch, so
                    ' the point gets whatever FromName returns for that name.
                    For Each point In serie.Points
                        Dim strArg_serie = point.Argument
                        If point.Argument = tlFensavo.Tl(187) Then
                            point.Color = System.Drawing.Color.Green
                            Continue For
                        End If

                        ' The label part at sort_field's AreaIndex is used whichever area the
                        ' field is in.
                        strArg_serie = Split(strArg_serie, " | ")(pgGrid.Fields(sort_field).AreaIndex)
                        specificColor = ""
                        For Each rwSource In dsDatasource.Tables(0).Rows
                            If Not IsDBNull(rwSource.Item(sort_field)) AndAlso rwSource.Item(sort_field) = strArg_serie Then
                                specificColor = IIf(IsDBNull(rwSource.Item(color_field)), "automatic", rwSource.Item(color_field))
                                Exit For
                            End If
                        Next
                        If String.IsNullOrEmpty(specificColor) Then
                            specificColor = "automatic"
                        End If
                        If specificColor.ToLower.Trim <> "automatic" Then
                            point.Color = System.Drawing.Color.FromName(specificColor)
                        Else
                            If x_2 = 20 Then
                                x_2 = 0
                            End If
                            point.Color = arrColor(x_2)
                            x_2 = x_2 + 1
                        End If
                    Next
                Else
                    Dim val As String = serie.Name
                    val = Split(val, " | ")(pgGrid.Fields(sort_field).AreaIndex)
                    For Each rwSource In dsDatasource.Tables(0).Rows
                        ' Each row has its own Try, so a failing row is logged with its message
                        ' and the loop goes on to the next row.
                        Try
                            ' String.Equals(Object) is true only when the cell holds a String with
                            ' the same value, and null cells count as no match. argumentValues
                            ' limits colouring to the first matching row of each series.
                            If IIf(IsDBNull(rwSource.Item(sort_field)), False, val.Equals(rwSource.Item(sort_field))) And Not argumentValues.Contains(val) Then
                                argumentValues.Add(val)
                                specificColor = IIf(IsDBNull(rwSource.Item(color_field)), "automatic", rwSource.Item(color_field))
                                If String.IsNullOrEmpty(specificColor) Then
                                    specificColor = "automatic"
                                End If
                                If specificColor.ToLower.Trim = "automatic" Then
                                    If x_2 = 20 Then
                                        x_2 = 0
                                    End If
                                    rwSource.Item(color_field) = arrColor(x_2).Name
                                    x_2 = x_2 + 1
                                End If
                                ' The colour is read back from the row, which for automatic
                                ' entries now holds the arrColor name just written.
                                Dim c As Color = Color.FromName(rwSource.Item(color_field))
                                While c.A = 0
                                    If x_2 = 20 Then x_2 = 0
                                    c = arrColor(x_2)
                                    x_2 = x_2 + 1
                                End While
                                serie.View.Color = c
                            End If
                        Catch ex As Exception
                            logg("   " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try
                    Next
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmReport_viewer - change_chart_color, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens when no layout is selected. A pivot graph with no saved XML gets
    ''' apply_standard_chart_layout, and a pivot graph with XML loads it into the chart of the
    ''' selected pivot. In every other case the form's ccChart is used.
    ''' </summary>
    Private Sub apply_chart_layout()
        Try
            If Not cbxLayouts.SelectedItem Is Nothing Then
                Dim rvl As ReportViewerLayout = CType(cbxLayouts.SelectedItem, ReportViewerLayout)
                If Not rvl Is Nothing Then
                    If String.IsNullOrEmpty(rvl.ChartXmlLayout) AndAlso bolPivot_graph Then
                        apply_standard_chart_layout()
                    ElseIf bolPivot_graph Then
                        ' The XML string is turned into UTF-8 bytes for LoadFromStream. The chart
                        ' is then bound again to its pivot grid and refreshed, because loading the
                        ' layout comes before the data binding. intSelected_graph must be a valid
                        ' index into lstPivots, or the exception is logged.
                        If Not String.IsNullOrEmpty(rvl.ChartXmlLayout) Then lstPivots(intSelected_graph).ccChart.LoadFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvl.ChartXmlLayout)))
                        lstPivots(intSelected_graph).ccChart.DataSource = lstPivots(intSelected_graph).pgGrid
                        lstPivots(intSelected_graph).ccChart.RefreshData()
                    Else
                        ' With no saved XML, ccChart keeps its current layout and is only rebound
                        ' to the first table, provided the dataset exists and has at least one
                        ' table.
                        If Not String.IsNullOrEmpty(rvl.ChartXmlLayout) Then ccChart.LoadFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvl.ChartXmlLayout)))
                        If Not dsDatasource Is Nothing Then
                            If dsDatasource.Tables.Count > 0 Then
                                ccChart.DataSource = dsDatasource.Tables(0)
                                ccChart.RefreshData()
                            End If
                        End If
                    End If
                End If
            End If
        Catch e As Exception
            ' Errors from loading the layout or rebinding are logged by message only, and the
            ' chart is left in whatever state it had reached.
            logg("Exception in frmReport_viewer - apply_chart_layout, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
