' Fills a grid with tool-consumption rows from a DataSet, sends the user back to an earlier tab,
' opens an operation report, and draws a chart of run and stop times. The grid method builds
' columns from the first table's recognised column names, then copies each row, optionally
' skipping rows with an empty tool_1. The chart path runs in order: it sets up the chart, fetches
' data from the web service, adds the series, adds the labels, and then shows a modal dialog.
' strLast_tab_page_visited is the shared state that focus_previous_tab reads. The handlers catch
' exceptions and log them through logg.
Imports dratenex.modShared
Imports System.Windows.Forms
#Region "ANY"
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Name of the tab page to return to. Nothing or an empty string compares equal to "" in VB, so
    ''' either value makes focus_previous_tab fall back to tabpOrder.
    ''' </summary>
    Dim strLast_tab_page_visited As String

#Region "CONSUMPTION OF MACHINING ELEMENTS"
    ''' <summary>
    ''' Rebuilds dgvShow_info from ds.Tables(0). When bolShowOnlyUsed is True, rows whose tool_1 is
    ''' DBNull or empty are left out. Any exception stops the fill, is logged, and leaves whatever
    ''' rows were already added.
    ''' </summary>
    Public Sub show_data_grid_info_consumption_tool(ByVal ds As DataSet, ByVal strHeader As String, Optional ByVal bolShowOnlyUsed As Boolean = False)
        Dim i As Integer = 0
        ' Set before the Try so the font applies even if the data fill fails.
        dgvShow_info.Font = lblShow_info_header.Font

        Try
            lblShow_info_header.Text = strHeader
            ' Rows are cleared before columns, so nothing from a previous dataset stays behind
            ' before the new column set is built.
            dgvShow_info.RowCount = 0
            dgvShow_info.Columns.Clear()
            ' Only the twelve names below get a grid column, and any other column in the table is
            ' ignored. The three tool_x/y/z headers share one translated text and differ only by
            ' their _x, _y or _z suffix.
            While i < ds.Tables(0).Columns.Count
                Select Case ds.Tables(0).Columns(i).ColumnName
                    Case "part_no"
                        dgvShow_info.Columns.Add("part_no", tlFensavo.Tl(107))
                    Case "position"
                        dgvShow_info.Columns.Add("position", tlFensavo.Tl(846))
                    Case "comp_no"
                        dgvShow_info.Columns.Add("comp_no", tlFensavo.Tl(1341))
                    Case "base_holder"
                        dgvShow_info.Columns.Add("base_holder", tlFensavo.Tl(1337))
                    Case "steel_holder"
                        dgvShow_info.Columns.Add("steel_holder", tlFensavo.Tl(1339))
                    Case "tool_1"
                        dgvShow_info.Columns.Add("tool_1", tlFensavo.Tl(777))
                    Case "notes"
                        dgvShow_info.Columns.Add("notes", tlFensavo.Tl(638))
                    Case "tool_x"
                        dgvShow_info.Columns.Add("tool_x", tlFensavo.Tl(704) & "_x")
                    Case "tool_y"
                        dgvShow_info.Columns.Add("tool_y", tlFensavo.Tl(704) & "_y")
                    Case "tool_z"
                        dgvShow_info.Columns.Add("tool_z", tlFensavo.Tl(704) & "_z")
                    Case "interval"
                        dgvShow_info.Columns.Add("interval", tlFensavo.Tl(1338))
                    Case "ctc"
                        dgvShow_info.Columns.Add("ctc", tlFensavo.Tl(1455))
                End Select
                i += 1
            End While
            i = 0
            ' Every cell below reads its source column by name. If the table lacks any of the
            ' twelve columns, the access throws and the catch ends the fill early.
            While i < ds.Tables(0).Rows.Count
                If Not bolShowOnlyUsed Then
                    ' With no filtering, each source row adds exactly one grid row, so grid row i
                    ' always matches table row i.
                    dgvShow_info.Rows.Add()
                    dgvShow_info.Rows(i).Cells("part_no").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("part_no")), "", ds.Tables(0).Rows(i)("part_no"))
                    dgvShow_info.Rows(i).Cells("position").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("position")), "", ds.Tables(0).Rows(i)("position"))
                    dgvShow_info.Rows(i).Cells("comp_no").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("comp_no")), "", ds.Tables(0).Rows(i)("comp_no"))
                    dgvShow_info.Rows(i).Cells("base_holder").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("base_holder")), "", ds.Tables(0).Rows(i)("base_holder"))
                    dgvShow_info.Rows(i).Cells("steel_holder").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("steel_holder")), "", ds.Tables(0).Rows(i)("steel_holder"))
                    dgvShow_info.Rows(i).Cells("tool_1").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_1")), "", ds.Tables(0).Rows(i)("tool_1"))
                    dgvShow_info.Rows(i).Cells("notes").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("notes")), "", ds.Tables(0).Rows(i)("notes"))
                    dgvShow_info.Rows(i).Cells("tool_x").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_x")), "", ds.Tables(0).Rows(i)("tool_x"))
                    dgvShow_info.Rows(i).Cells("tool_y").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_y")), "", ds.Tables(0).Rows(i)("tool_y"))
                    dgvShow_info.Rows(i).Cells("tool_z").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_z")), "", ds.Tables(0).Rows(i)("tool_z"))
                    dgvShow_info.Rows(i).Cells("interval").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("interval")), "", ds.Tables(0).Rows(i)("interval"))
                    dgvShow_info.Rows(i).Cells("ctc").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("ctc")), "", ds.Tables(0).Rows(i)("ctc"))
                ElseIf CStr(IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_1")), "", ds.Tables(0).Rows(i)("tool_1"))) <> "" Then 'POSSIAMO NASCONDERE QUESTO CHECK, SONO SENZA MACCHINA
                    dgvShow_info.Rows.Add()
                    ' Once rows are skipped, grid indexes fall behind table indexes, so the newest
                    ' grid row is used instead of i. For example, if source tool_1 values are "",
                    ' "T5" and "T7", the result is grid rows 0 and 1, taken from source rows 1 and
                    ' 2.
                    Dim r As DataGridViewRow = dgvShow_info.Rows(dgvShow_info.Rows.Count - 1)
                    r.Cells("part_no").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("part_no")), "", ds.Tables(0).Rows(i)("part_no"))
                    r.Cells("position").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("position")), "", ds.Tables(0).Rows(i)("position"))
                    r.Cells("comp_no").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("comp_no")), "", ds.Tables(0).Rows(i)("comp_no"))
                    r.Cells("base_holder").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("base_holder")), "", ds.Tables(0).Rows(i)("base_holder"))
                    r.Cells("steel_holder").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("steel_holder")), "", ds.Tables(0).Rows(i)("steel_holder"))
                    r.Cells("tool_1").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_1")), "", ds.Tables(0).Rows(i)("tool_1"))
                    r.Cells("notes").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("notes")), "", ds.Tables(0).Rows(i)("notes"))
                    r.Cells("tool_x").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_x")), "", ds.Tables(0).Rows(i)("tool_x"))
                    r.Cells("tool_y").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_y")), "", ds.Tables(0).Rows(i)("tool_y"))
                    r.Cells("tool_z").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("tool_z")), "", ds.Tables(0).Rows(i)("tool_z"))
                    r.Cells("interval").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("interval")), "", ds.Tables(0).Rows(i)("interval"))
                    r.Cells("ctc").Value = IIf(IsDBNull(ds.Tables(0).Rows(i)("ctc")), "", ds.Tables(0).Rows(i)("ctc"))
                End If

                i += 1
            End While
        Catch ex As Exception
            ' The error is logged and not rethrown, so the resize and refresh below still run on a
            ' partly filled grid.
            logg("errors occurred in show_data_grid_info, message : " & ex.Message)
        End Try
        dgvShow_info.AutoResizeColumns()
        dgvShow_info.AutoResizeRows()
        dgvShow_info.Refresh()
    End Sub
    Private Sub btnShow_info_cancel_Click(sender As Object, e As EventArgs) Handles btnShow_info_cancel.Click
        focus_previous_tab()
    End Sub
    ''' <summary>
    ''' Reselects the remembered tab by name. If no page has that name, SelectTab throws, and the
    ''' exception is logged.
    ''' </summary>
    Private Sub focus_previous_tab()
        Try
            Dim bolHasValue As Boolean = strLast_tab_page_visited <> ""
            If bolHasValue = True Then
                tabeTouch.SelectTab(strLast_tab_page_visited)
            Else
                tabeTouch.SelectTab(tabpOrder)
            End If
        Catch ex As Exception
            logg("errors occurred in focus_previous_tab, message : " & ex.Message)
        End Try
    End Sub

    Private Sub print_menu_consumption_tool_report_Click(sender As Object, e As EventArgs) Handles print_menu_consumption_tool_report.Click
        Try
            ' Passes the element at index 1 of r_cardno and r_op_number to the analysis.
            consumption_tool_analysis(r_cardno(1), r_op_number(1))
        Catch ex As Exception
            logg("errrors occurred in print_menu_consumption_tool_report_Click, message : " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub print_menu_show_operation_click(sender As Object, e As EventArgs) Handles print_menu_show_operation.Click
        Try
            ' Without a selected work order, shows a message and returns before any report is
            ' built.
            If strLast_wo_selected = "" Then
                MsgBox(tlFensavo.Tl(441))
                Exit Sub
            End If
            Try
                ' The report is created from the named layout plus an XML parameter string.
                ' CreateReport must run before show_report opens it over this form.
                Dim objreport As clsReports = generate_report_from_xml("op_card_analysis", generate_report_op_card_analysis_xml(strLast_wo_selected, strLast_op_selected))
                objreport.CreateReport()
                objreport.show_report(Me)
            Catch ex As Exception
                logg("errrors occurred in print_menu_show_operation_click, message : " & ex.Message)
            End Try
        Catch ex As Exception
            logg("errrors occurred in print_menu_show_operation_click, message : " & ex.Message)
        End Try
    End Sub

    Private Function generate_report_op_card_analysis_xml(ByVal work_order As String, ByVal op_number As String) As String
        Try
            Dim x As New Dictionary(Of String, String)
            Dim xmlstr As String

            ' For example, work_order "W1" with op_number "10" gives "<Root>
            ' <txtWork_order_no>W1</txtWork_order_no> <txtOp_number>10</txtOp_number> </Root>".
            xmlstr = ("<Root> " & _
                            "<txtWork_order_no>" & _
                            work_order & _
                            "</txtWork_order_no> " & _
                            "<txtOp_number>" & _
                            op_number & _
                            "</txtOp_number> </Root>").ToString
            Return xmlstr
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached only when building the string threw, after its message was shown.
        Return Nothing
    End Function


    ''' <summary>
    ''' Only choice 1 is handled, and any other value returns without showing anything.
    ''' </summary>
    Public Sub time_axis_analysis_report_eTouch(ByVal choice As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal object_id As String, ByVal object_description As String, ByVal days As Integer)
        Dim objReports_graph As New frmReports_graph
        Dim start_days As String = start_date
        Dim stop_days As String = stop_date
        ' The timeout is in milliseconds, so 180000 is three minutes. It is set on the current
        ' objws instance, which the next line replaces when BolProxy is True.
        objws.Timeout = 180000
        If BolProxy = True Then objws = webservicelocal_proxy()
        Dim strTitle_chart As String
        Select Case choice
            Case 1
                strTitle_chart = tlFensavo.Tl(485) & " " & tlFensavo.Tl(2) & " " & object_description & " " & tlFensavo.Tl(77) & " " & start_days & " - " & tlFensavo.Tl(78) & " " & stop_days
                chart_default(objReports_graph.chReports, strTitle_chart, "  ", "  ")
                ' The chart type and time-scale axis are configured before any series is added.
                time_axis_analysis_standard_eTouch(objReports_graph.chReports)
                Dim ds As DataSet = objws.fensavo_report_time_axis_analysis_new(StrCompany_id, StrCompany_key, object_id, start_days, stop_days)
                update_time_axis_analysis_eTouch(objReports_graph.chReports, ds, object_id)
                ' Passes days + 1 to the label routine, so a value of 7 sends 8.
                time_axis_analysis_labels_eTouch(objReports_graph.chReports, start_days, days + 1)
                objReports_graph.lblReports_graph.Text = tlFensavo.Tl(489)
                ' ShowDialog blocks until the user closes the chart, and only then is the form
                ' disposed.
                objReports_graph.ShowDialog()
                objReports_graph.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Sets up a horizontal combo chart with a time-scaled X axis, a tick interval of 4, labels
    ''' angled at 45 degrees, and no legend.
    ''' </summary>
    Public Sub time_axis_analysis_standard_eTouch(ByVal the_chart As dotnetCHARTING.WinForms.Chart)
        the_chart.Type = dotnetCHARTING.WinForms.ChartType.ComboHorizontal
        the_chart.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.None
        the_chart.XAxis.ClearValues = True
        the_chart.XAxis.Interval = 4
        the_chart.XAxis.TickLabelMode = dotnetCHARTING.WinForms.TickLabelMode.Angled
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.XAxis.Scale = dotnetCHARTING.WinForms.Scale.Time
        the_chart.LegendBox.Visible = False
    End Sub

    ''' <summary>
    ''' Sets up a vertical combo chart on a normal scale, with smart scale breaks on both axes,
    ''' wrapped angled X labels, and no legend.
    ''' </summary>
    Public Sub eTouch_process_values_analysis(ByVal the_chart As dotnetCHARTING.WinForms.Chart)
        the_chart.Type = dotnetCHARTING.WinForms.ChartType.Combo
        the_chart.XAxis.SmartScaleBreak = True
        the_chart.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.None
        the_chart.XAxis.TickLabelMode = dotnetCHARTING.WinForms.TickLabelMode.Angled
        the_chart.XAxis.DefaultTick.Label.AutoWrap = True
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.XAxis.Scale = dotnetCHARTING.WinForms.Scale.Normal
        the_chart.YAxis.SmartScaleBreak = True
        the_chart.LegendBox.Visible = False
        the_chart.DefaultTitleBox.Position = dotnetCHARTING.WinForms.TitleBoxPosition.FullWithLegend
    End Sub
    ''' <summary>
    ''' Turns each row of the report_time_axis_analysis table into a one-element series. Rows with
    ''' status "R" use tot_run_time and are drawn green; rows with status "S" use tot_stop_time and
    ''' are drawn red. Rows with any other status add nothing. Every element is named with
    ''' machine_description.
    ''' </summary>
    Public Sub update_time_axis_analysis_eTouch(ByVal the_chart As dotnetCHARTING.WinForms.Chart, ByVal Report As DataSet, ByVal machine_description As String)
        Dim i As Integer = 0
        Dim inserted_items As String = 0
        Dim etList As New dotnetCHARTING.WinForms.SeriesCollection
        Try
            the_chart.XAxis.ClearValues = True
            For Each row As DataRow In Report.Tables("report_time_axis_analysis").Rows
                Dim ser As New dotnetCHARTING.WinForms.Series
                Dim el As New dotnetCHARTING.WinForms.Element
                el.Name = machine_description
                ' The row is read by index i, which advances in step with the For Each loop over
                ' the same table.
                If Report.Tables("report_time_axis_analysis").Rows(i)("status") = "R" Then
                    ' Seconds are converted to hours. For example, a tot_run_time of 5400 gives
                    ' 5400 / 3600 = 1.5.
                    el.YValue = Report.Tables("report_time_axis_analysis").Rows(i)("tot_run_time") / 3600
                    el.Color = Drawing.Color.Green
                    ser.Elements.Add(el)
                    etList.Add(ser)
                ElseIf Report.Tables("report_time_axis_analysis").Rows(i)("status") = "S" Then
                    el.YValue = Report.Tables("report_time_axis_analysis").Rows(i)("tot_stop_time") / 3600
                    el.Color = Drawing.Color.Red
                    ser.Elements.Add(el)
                    etList.Add(ser)
                End If

                i += 1
            Next
            ' Upper loop bound, stored as a String and converted back by the For loop. With no
            ' matching rows, this is -1 and the loop below adds nothing.
            inserted_items = etList.Count - 1
            ' Series are collected first and added only here, so an exception while reading rows
            ' leaves the chart without any of them.
            For i = 0 To inserted_items
                the_chart.SeriesCollection.Add(etList(i))
            Next
            ' The chart is redrawn once, after all series are in place.
            the_chart.RefreshChart()
        Catch ex As Exception
            logg("Error update_time_axis_analysis, " & ex.Message)
        End Try

    End Sub

End Class
#End Region
