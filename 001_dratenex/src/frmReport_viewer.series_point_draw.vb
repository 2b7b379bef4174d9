' Rewrites pie-chart label and legend text on the pivot chart as each point is drawn, choosing the
' behaviour by the report name in strName. Labels and legends are handled as " | "-separated
' segments: a segment is kept or dropped according to the row-area position of certain pivot
' fields. For the department time graph, the legend's custom items are rebuilt from the totals in
' dictSeriesSum. Moving a pivot field between areas re-runs calculate_total for the stop reason
' report.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraPivotGrid
Imports System.Windows.Forms

Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds a name, a numeric value and a color for one series total. The department-graph legend
    ''' rebuild reads fields with these same names.
    ''' </summary>
    Private Class clsSeriesPoint
        Public cColor As Color
        Public dValue As Double
        Public name As String
        Public Sub New(name As String, value As String, ccolor As Color)
            Me.name = name
            ' The string is converted to Double implicitly, so non-numeric text throws here.
            dValue = value
            cColor = ccolor
        End Sub
    End Class
    Private Sub ccPivotChart_CustomDrawSeriesPoint(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles ccPivotChart.CustomDrawSeriesPoint
        Try
            Select Case strName
                Case "stop_reason_analysis"
                    For Each serie As Series In ccPivotChart.Series
                        ' Any pie series in the chart turns on the rewrite, and the rewrite
                        ' applies to the current point whichever series it belongs to.
                        Dim vt = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(serie.View)
                        If vt = ViewType.Pie Or vt = ViewType.Pie3D Then
                            ' Split with a limit of 2 keeps the rest of the text whole. If
                            ' view_order_statistics is the first row field, "A | B | C" becomes "B
                            ' | C". If stop_description is first, it becomes "A". A label with no
                            ' separator makes index 1 fail, and the Catch logs it.
                            If pgGrid.Fields("view_order_statistics").Area = PivotArea.RowArea And pgGrid.Fields("stop_description").Area = PivotArea.RowArea And pgGrid.Fields("view_order_statistics").AreaIndex = 0 Then
                                e.LabelText = Split(e.LabelText, " | ", 2)(1)
                            ElseIf pgGrid.Fields("view_order_statistics").Area = PivotArea.RowArea And pgGrid.Fields("stop_description").Area = PivotArea.RowArea And pgGrid.Fields("stop_description").AreaIndex = 0 Then
                                e.LabelText = Split(e.LabelText, " | ", 2)(0)
                            End If
                        End If
                    Next
                Case "time_distribution_department_graph_2"
                    Dim strsToRemove = New List(Of String)
                    Dim vt As DevExpress.XtraCharts.ViewType
                    ' The custom legend is cleared and rebuilt on every point draw, so it always
                    ' matches the current dictSeriesSum. Each entry reads value first, then name,
                    ' for example "5.5 | Dept".
                    If dictSeriesSum.Count > 0 Then
                        ccPivotChart.Legend.CustomItems.Clear()
                        For Each item In dictSeriesSum
                            Dim sersumclass = item.Value
                            Dim cli As New CustomLegendItem(sersumclass.name, sersumclass.name)
                            cli.MarkerColor = sersumclass.cColor
                            cli.Text = sersumclass.dValue & " | " & sersumclass.name
                            ccPivotChart.Legend.CustomItems.Add(cli)
                        Next
                    Else
                        ccPivotChart.Legend.CustomItems.Clear()
                    End If
                    For Each serie As Series In ccPivotChart.Series
                        vt = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(serie.View)
                        If vt = ViewType.Pie Or vt = ViewType.Pie3D Then
                            If pgGrid.Fields("view_order_statistics").Area = PivotArea.RowArea Or pgGrid.Fields("stop_group_view_order_statistics").Area = PivotArea.RowArea Then
                                Dim ls = e.LegendText
                                Dim lst = Split(ls, " | ")
                                Dim kounter = 0
                                ls = ""
                                Dim extra1 As Integer = 0
                                ' With the "{V} | {A}" pattern the value is the first segment, so
                                ' each field's AreaIndex points one segment further along.
                                If serie.LegendTextPattern = "{V} | {A}" Then
                                    extra1 = 1
                                End If
                                For Each item In lst
                                    ' A segment is dropped when its index, shifted by extra1,
                                    ' equals the row position of either field. For example, "12 |
                                    ' Line1 | Stop" with view_order_statistics at index 0 and
                                    ' extra1 = 1 drops "Line1".
                                    If pgGrid.Fields("view_order_statistics").AreaIndex <> kounter + extra1 And pgGrid.Fields("stop_group_view_order_statistics").AreaIndex <> kounter + extra1 Then
                                        ls &= item & " | "
                                    End If
                                    kounter += 1
                                Next
                                ' This trims the trailing separator that the loop appends. If
                                ' every segment was dropped, ls stays empty and nothing is
                                ' removed.
                                If ls.EndsWith(" | ") Then
                                    ls = ls.Remove(ls.Length - 3)
                                End If
                                e.LegendText = ""
                            End If
                        End If
                    Next
                Case "performance_deviation_pivot_graph"

                    For Each serie As Series In ccPivotChart.Series
                        Dim vt = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(serie.View)
                        If vt = ViewType.Pie Or vt = ViewType.Pie3D Then
                            If pgGrid.Fields("view_order_statistics").Area = PivotArea.RowArea Or pgGrid.Fields("group_view_order_statistics").Area = PivotArea.RowArea Then
                                Dim ls = e.LegendText
                                Dim lst = Split(ls, " | ")
                                Dim kounter = 0
                                Dim extra1 As Integer = 0
                                ls = ""
                                If serie.LegendTextPattern = "{V} | {A}" Then
                                    extra1 = 1
                                End If
                                For Each item In lst
                                    ' The same segment filter as in the department graph, with
                                    ' extra1 added to the AreaIndex instead of to the counter. The
                                    ' result is "12 | Stop" for the example above.
                                    If pgGrid.Fields("view_order_statistics").AreaIndex + extra1 <> kounter And pgGrid.Fields("group_view_order_statistics").AreaIndex + extra1 <> kounter Then
                                        ls &= item & " | "
                                    End If
                                    kounter += 1
                                Next
                                If ls.EndsWith(" | ") Then
                                    ls = ls.Remove(ls.Length - 3)
                                End If
                                e.LegendText = ls
                            End If
                        End If
                    Next
            End Select
        Catch ex As Exception
            ' Any exception in the draw handler is logged, and drawing goes on with whatever text
            ' was set before the failure.
            logg("Exception in frmReport_viewer - ccPivotChart_CustomDrawSeriesPoint, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Totals depend on where fields sit, so only the stop reason report recalculates them after a
    ''' field is moved.
    ''' </summary>
    Private Sub pgGrid_FieldAreaChanged(sender As Object, e As PivotFieldEventArgs) Handles pgGrid.FieldAreaChanged
        Select Case strName
            Case "stop_reason_analysis"
                calculate_total("", False)
        End Select
    End Sub
End Class
