' Sets up the report viewer's charts and pivot grids, choosing settings by the report name in
' strName. Each routine works over the items in lstPivots (or ccPivotChart for number formats).
' Charts get a shared title from DataTitle plus a per-report series view, legend and axis. Grids
' either restore the XML layout stored with the entry picked in cbxLayouts or fall back to
' apply_standard_grid_layout. For one report, calculated pivot fields are added whose expressions
' refer to fields added earlier, so their order matters. Each routine catches its own exceptions
' and passes the message to logg instead of rethrowing.
Imports DevExpress.XtraCharts

Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Gives every chart in lstPivots the current title and the view for this report; report names
    ''' not listed keep whatever layout their chart already has.
    ''' </summary>
    Private Sub apply_standard_chart_layout()
        Try
            For Each chartItem As clsReport_viewer_item In lstPivots

                ' The title is replaced only when DataTitle has text; otherwise existing titles
                ' stay as they are. Clearing first means repeated calls leave one title rather
                ' than stacking copies.
                If Not String.IsNullOrEmpty(DataTitle) Then
                    ' A separate Try means a title failure is logged and the series setup for this
                    ' item, and the loop over later items, still runs.
                    Try
                        chartItem.ccChart.Titles.Clear()
                        Dim newTitle As ChartTitle = New ChartTitle()
                        newTitle.Text = DataTitle
                        newTitle.WordWrap = True
                        ' Long titles wrap, but to no more than two lines.
                        newTitle.MaxLineCount = 2
                        newTitle.Alignment = StringAlignment.Center
                        newTitle.Dock = ChartTitleDockStyle.Top
                        newTitle.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.True
                        Call chartItem.ccChart.Titles.Add(newTitle)
                    Catch ex As System.Exception
                        Call logg("Exception in frmReport_viewer - apply_standard_chart_layout, when adding title, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try
                End If

                ' strName does not change inside the loop, so every chart in lstPivots takes the
                ' same branch.
                Select Case strName

                    Case "day_analysis_2"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Bar)
                        ' Switching off automatic side margins and fixing the maximum at 100 keeps
                        ' the Y axis top at 100 whatever the data. If the diagram is not an
                        ' XYDiagram, the cast throws and the outer Catch logs it, ending the loop
                        ' for the remaining items.
                        CType(chartItem.ccChart.Diagram, XYDiagram).AxisY.WholeRange.AutoSideMargins = False
                        CType(chartItem.ccChart.Diagram, XYDiagram).AxisY.WholeRange.MaxValue = 100
                        chartItem.ccChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

                    Case "time_distribution_department_graph_2"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Pie)
                        ' Single selection in point mode lets the user pick one pie slice at a
                        ' time.
                        chartItem.ccChart.SelectionMode = ElementSelectionMode.Single
                        chartItem.ccChart.SeriesSelectionMode = SeriesSelectionMode.Point

                    Case "availability_per_week_report_2"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Bar)
                        CType(chartItem.ccChart.Diagram, XYDiagram).AxisY.WholeRange.AutoSideMargins = False
                        CType(chartItem.ccChart.Diagram, XYDiagram).AxisY.WholeRange.MaxValue = 100
                        chartItem.ccChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

                    Case "scrap_pivot_graph"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Bar)

                    ' Listed with no settings, so these charts behave like Case Else and keep
                    ' their own layout.
                    Case "history_per_day_pivot_graph"

                    Case "tak_material_pivot_graph"

                    Case "stop_reason_analysis"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Line)
                        chartItem.ccChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
                        ' Legend check boxes let the user show or hide each line series.
                        chartItem.ccChart.Legend.UseCheckBoxes = True
                    Case "performance_deviation_pivot_graph"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Pie)
                        chartItem.ccChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
                        chartItem.ccChart.SelectionMode = ElementSelectionMode.Single
                        chartItem.ccChart.SeriesSelectionMode = SeriesSelectionMode.Point

                    Case "KPI graph"
                        chartItem.ccChart.SeriesTemplate.ChangeView(DevExpress.XtraCharts.ViewType.Line)
                        ' The cast to LineSeriesView relies on ChangeView having just set a line
                        ' view on the template.
                        CType(chartItem.ccChart.SeriesTemplate.View, LineSeriesView).MarkerVisibility = DevExpress.Utils.DefaultBoolean.True
                        chartItem.ccChart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
                        chartItem.ccChart.Legend.UseCheckBoxes = True

                    Case Else
                        'no action => own layout
                End Select

            Next
        Catch ex As System.Exception
            Call logg("Exception in frmReport_viewer - apply_standard_chart_layout, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub copy_table_to_ds(ByRef ds As DataSet, tbl As DataTable)
        Try

        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets number formats on ccPivotChart's data source fields for the scrap report; the other
    ''' names listed leave the grid unchanged.
    ''' </summary>
    Private Sub forced_grid_layout_changes()
        Try
            Select Case strName
                Case "day_analysis_2"
                Case "time_distribution_department_graph_2"
                Case "scrap_pivot_graph"
                    ' An exception on any of these lines is logged and skips the format lines
                    ' after it.
                    ccPivotChart.DataSource.Fields("scrap_qty").CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ' "N" is the standard .NET numeric format with group separators, for example
                    ' 1234.5 shows as 1,234.50 under an en-US culture.
                    ccPivotChart.DataSource.Fields("scrap_qty").CellFormat.FormatString = "N"
                    ccPivotChart.DataSource.Fields("good_qty").CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ccPivotChart.DataSource.Fields("good_qty").CellFormat.FormatString = "N"
                Case "stop_reason_analysis"
                Case "tak_material_pivot_graph"

            End Select
        Catch ex As System.Exception
            Call logg("Exception in frmReport_viewer - forced_grid_layout_changes, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub before_data_handling()
        Try
            Select Case strName
                Case "day_analysis_2"
                Case "time_distribution_department_graph_2"

            End Select
        Catch ex As System.Exception
            Call logg("Exception in frmReport_viewer - before_data_handling, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Every branch selects tbpPivotGrid, so the pivot grid tab opens first whatever the report
    ''' name.
    ''' </summary>
    Private Sub select_start_tab()
        Try
            IsNothing(dsSecondary_datasource)
            Select Case strName
                Case "day_analysis_2"
                    Me.tcMain.SelectTab("tbpPivotGrid")
                Case "time_distribution_department_graph_2"
                    Me.tcMain.SelectTab("tbpPivotGrid")
                Case Else
                    Me.tcMain.SelectTab("tbpPivotGrid")
            End Select
        Catch ex As System.Exception
            Call logg("Exception in frmReport_viewer - before_data_handling, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds calculated pivot fields to each grid for tak_material_pivot_graph only. Later
    ''' expressions refer to unbound_planned_production, unbound_m, unbound_p and unbound_q by name,
    ''' so those fields are added before the fields that use them.
    ''' </summary>
    Private Sub apply_unbound_columns()
        Try
            Select Case strName


                Case "tak_material_pivot_graph"
                    For Each pivotItem As clsReport_viewer_item In lstPivots
                        If pivotItem.pgGrid.Fields("unbound_planned_production") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            ' The Object type leaves the result type to whatever the expression
                            ' evaluates to.
                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(746)

                            newField.UnboundFieldName = "unbound_planned_production"
                            newField.Visible = True

                            ' Planned production is run plus stop hours, for example 6 + 2 = 8.
                            newField.UnboundExpression = "[run_time_hours]+[stop_time_hours]"
                            pivotItem.pgGrid.Fields.Add(newField)
                        End If

                        If pivotItem.pgGrid.Fields("unbound_earned_planned") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(486) & " / " & tlFensavo.Tl(746)

                            newField.UnboundFieldName = "unbound_earned_planned"
                            newField.Visible = True

                            ' For example, earned 6 over planned 8 gives 0.75, shown as a ratio
                            ' rather than a percentage.
                            newField.UnboundExpression = "[earned_hours] / [unbound_planned_production]"
                            pivotItem.pgGrid.Fields.Add(newField)
                        End If

                        If pivotItem.pgGrid.Fields("unbound_m") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(755)
                            newField.UnboundFieldName = "unbound_m"
                            newField.Visible = True

                            ' Percentage of planned time that is running or performance-loss stop
                            ' time. Example: (6 + 1) / 8 * 100 = 87.5. When planned production is
                            ' 0 the Iif returns 0 instead of dividing.
                            newField.UnboundExpression = "Iif([unbound_planned_production] > 0, round((([run_time_hours] + [performance_loss_stop_time])/ [unbound_planned_production]) * 100, 2)  ,0)"
                            pivotItem.pgGrid.Fields.Add(newField)
                        End If

                        If pivotItem.pgGrid.Fields("unbound_p") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(1532) & "%"
                            newField.UnboundFieldName = "unbound_p"
                            newField.Visible = True

                            ' Percentage of earned plus scrap hours, less the correction value,
                            ' over run plus performance-loss stop time. Example: earned 5, scrap
                            ' 0.5, correction 0, run 6, loss 1 gives 5.5 / 7 * 100 = 78.57. A zero
                            ' denominator yields 0.
                            newField.UnboundExpression = "Iif([run_time_hours] + [performance_loss_stop_time] > 0, round((([earned_hours] + [scrap_hours] - [a_max_100_correction_value])/ ([run_time_hours] + [performance_loss_stop_time])) * 100, 2), 0)"

                            pivotItem.pgGrid.Fields.Add(newField)
                        End If

                        If pivotItem.pgGrid.Fields("unbound_q") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(1639)
                            newField.UnboundFieldName = "unbound_q"
                            newField.Visible = True

                            ' Share of earned hours in earned plus scrap. Example: 5 / (5 + 0.5) *
                            ' 100 = 90.91. Requiring earned above 0 also keeps the denominator
                            ' away from 0 when scrap is 0.
                            newField.UnboundExpression = "Iif([earned_hours] > 0, round(([earned_hours] / ([earned_hours] + [scrap_hours])) * 100, 2), 0)"

                            pivotItem.pgGrid.Fields.Add(newField)
                        End If
                        If pivotItem.pgGrid.Fields("unbound_oee") Is Nothing Then
                            Dim newField As DevExpress.XtraPivotGrid.PivotGridField = New DevExpress.XtraPivotGrid.PivotGridField()

                            newField.UnboundType = DevExpress.Data.UnboundColumnType.Object
                            newField.Name = tlFensavo.Tl(599) & "%"
                            newField.UnboundFieldName = "unbound_oee"
                            newField.Visible = True

                            ' Multiplies the three percentages as fractions and scales back to a
                            ' percentage. Example: 0.875 * 0.7857 * 0.9091 * 100 gives about 62.5.
                            ' It is 0 when run plus stop hours is 0, and the fields it uses must
                            ' already exist.
                            newField.UnboundExpression = "Iif([run_time_hours] + [stop_time_hours] = 0, 0, round(([unbound_m] / 100) * ([unbound_p] / 100) * ([unbound_q] / 100) * 100, 2))"

                            pivotItem.pgGrid.Fields.Add(newField)
                        End If
                    Next

                Case Else
                    'no action => own layout
            End Select
        Catch ex As System.Exception
            Call logg("Errors occurred in frmReport_viewer, apply_unbound_columns, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the layout entry selected in cbxLayouts to each grid; with nothing selected, the
    ''' grids are left untouched.
    ''' </summary>
    Private Sub apply_grid_layout()
        Try
            For Each gridItem As clsReport_viewer_item In lstPivots

                If Not cbxLayouts.SelectedItem Is Nothing Then
                    Dim cbxLayoutItem As ReportViewerLayout = CType(cbxLayouts.SelectedItem, ReportViewerLayout)
                    If Not cbxLayoutItem Is Nothing Then
                        ' An entry with no stored XML uses the standard layout for that grid.
                        If String.IsNullOrEmpty(cbxLayoutItem.GridXmlLayout) Then
                            Call apply_standard_grid_layout(gridItem)
                        ElseIf Not String.IsNullOrEmpty(cbxLayoutItem.GridXmlLayout) Then
                            ' Fields already in the grid that the saved XML does not mention are
                            ' kept instead of removed, so fields added at runtime stay after a
                            ' restore.
                            gridItem.pgGrid.OptionsLayout.Columns.RemoveOldColumns = False
                            ' The stored XML string is encoded as UTF-8 into a memory stream, and
                            ' the same saved layout is restored into every grid in lstPivots.
                            gridItem.pgGrid.RestoreLayoutFromStream(New System.IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(cbxLayoutItem.GridXmlLayout)))
                        End If
                    End If
                End If

            Next
        Catch ex As System.Exception
            Call logg("Exception in frmReport_viewer - apply_grid_layout, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
