' Fills a dashboard slide for three machines. A web-service call returns a dataset: its first
' table drives three status panels, and its "24Hours_data" and "machine_info" tables feed a
' stacked chart with a summed total line. The slide's content string picks which block of 24 data
' columns is plotted. setup_legendbox_GT resets the legend before an extra legend box holding a
' separately fetched sum is added. Each method catches its own errors, logs them with logg and
' carries on rather than rethrowing.
Imports System.IO
Imports System.Data.Odbc
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports dotnetCHARTING.WinForms

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region "GtMachine_789"

    ''' <summary>
    ''' Sets the chart's legend template to icon, value, name, with no wrapping and near alignment,
    ''' and cuts element labels to 10 characters. The truncation mode is set twice, and the later
    ''' SmartValueCriteria with length 0 is the one that stays. It also removes every extra legend
    ''' entry and extra legend box, so a box meant to survive must be added after this call.
    ''' </summary>
    Private Sub setup_legendbox_GT(ByRef chChart As dotnetCHARTING.WinForms.Chart)
        Try
            chChart.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
            chChart.LegendBox.Template = "%icon%value%name"
            chChart.LegendBox.LabelStyle.AutoWrap = False
            chChart.LegendBox.LabelStyle.Alignment = StringAlignment.Near
            chChart.LegendBox.LabelStyle.Truncation.Mode = TruncationMode.Both
            chChart.LegendBox.LabelStyle.Font = New Font("Arial", 10, FontStyle.Bold)
            chChart.DefaultSeries.DefaultElement.SmartLabel.AutoWrap = False
            chChart.DefaultSeries.DefaultElement.SmartLabel.Truncation.Length = 10
            chChart.LegendBox.LabelStyle.Truncation.Length = 0
            chChart.LegendBox.LabelStyle.Truncation.Mode = TruncationMode.SmartValueCriteria
            chChart.LegendBox.ExtraEntries.Clear()
            chChart.ExtraLegendBoxes.Clear()
            chChart.DefaultElement.ShowValue = True
            chChart.LegendBox.ExtraEntries.Clear()
            chChart.ExtraLegendBoxes.Clear()
        Catch ex As Exception
            logg("Errors occurred in setup_legendbox_GT, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Scans table table_index in row order and returns strSearched_col from the first row whose
    ''' col_name equals col_value. A DBNull cell gives an empty string, and so do no match and any
    ''' error, which is logged, so callers cannot tell these cases from a real empty value.
    ''' </summary>
    Private Function get_ds_value(ByRef ds As Data.DataSet, table_index As Integer, col_name As String, col_value As String, strSearched_col As String) As String
        Dim i As Integer
        Try
            While i < ds.Tables(table_index).Rows.Count
                If ds.Tables(table_index).Rows(i).Item(col_name) = col_value Then
                    get_ds_value = IIf(IsDBNull(ds.Tables(table_index).Rows(i).Item(strSearched_col)), "", ds.Tables(table_index).Rows(i).Item(strSearched_col))
                    Exit Function
                End If
                i += 1
            End While
        Catch ex As Exception
            logg("Errors occurred in get_ds_value, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        get_ds_value = ""
    End Function

    ''' <summary>
    ''' Loads the three machine panels and the rolling chart for one slide. Company 5066 uses
    ''' machine ids 7, 8 and 9, and other companies use 100, 110 and 10, which is why each panel
    ''' accepts two ids.
    ''' </summary>
    Private Sub load_tabpGT_machine_7_8_9(company_id As String, company_key As String, slide As Attention_slide_show)
        Dim DsGtMachine_789 As New DataSet
        Dim tmp_ds As New Data.DataSet
        Dim i As Integer = 0
        Dim working_folder As String = System.IO.Directory.GetCurrentDirectory & "\images\"
        With chart_running_24_hours_machine_789
            Dim yAxis As Axis = New Axis
            Dim ctmTotCollection As SeriesCollection = New SeriesCollection
            Dim c_filter As String = ""
            Dim first_index As Integer
            Dim second_index As Integer
            Dim last_index As Integer
            Try
                ' Any error while reading the parameters is logged, and the method goes on with
                ' all three indices at zero, as it does for a group not listed below.
                Dim parameters() As String = divide(slide.Slide_content, ":")
                Dim machine_group As String = parameters(1)
                Dim graph As String = parameters(0)

                ' Each group maps to 24 consecutive data columns: stop is columns 1 to 24, run is
                ' 25 to 48 and qty is 49 to 72. second_index keeps the start so the column loop
                ' can be rewound for each row.
                Select Case machine_group
                    Case "stop"
                        first_index = 1
                        second_index = 1
                        last_index = 24

                    Case "run"
                        first_index = 25
                        second_index = 25
                        last_index = 48

                    Case "qty"
                        first_index = 49
                        second_index = 49
                        last_index = 72
                End Select

            Catch ex As Exception
                logg("Invalid parameters, couldnt show slide [load_tabpGT_machine_7_8_9].", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            Try
                DsGtMachine_789 = objws.fensavo_get_GT_machine_7_8_9(company_id, company_key)

                ' Each row updates the panel for its machine id. DBNull text shows "-" and a
                ' missing status color falls back to Green. Rows with other ids are ignored, and a
                ' later row for the same panel overwrites an earlier one.
                While i < DsGtMachine_789.Tables(0).Rows.Count
                    Select Case DsGtMachine_789.Tables(0).Rows(i).Item("machine_id")
                        Case "7", "100"
                            Me.lblGT_789_machine_7_description.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("object_description")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("object_description"))
                            Me.lblMachine_789_machine_7_calc_value_1.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1"))
                            Me.lblMachine_789_machine_7_calc_value_2.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2"))
                            Me.gbpGT_machine_7_8_9_machine_7.BackColor = modChart.choose_chart_color(IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("status_color")), "Green", DsGtMachine_789.Tables(0).Rows(i).Item("status_color")))
                            ' The image is read from the images folder under the current
                            ' directory. A missing file throws, which jumps to the catch block and
                            ' leaves the chart unbuilt.
                            Me.pbGT_789_machine_7.Image = System.Drawing.Image.FromFile(working_folder & "machine_7.jpg")
                        Case "8", "110"
                            Me.lblGT_789_machine_8_description.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("object_description")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("object_description"))
                            Me.lblMachine_789_machine_8_calc_value_1.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1"))
                            Me.lblMachine_789_machine_8_calc_value_2.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2"))
                            Me.gbpGT_machine_7_8_9_machine_8.BackColor = modChart.choose_chart_color(IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("status_color")), "Green", DsGtMachine_789.Tables(0).Rows(i).Item("status_color")))
                            Me.pbGT_789_machine_8.Image = System.Drawing.Image.FromFile(working_folder & "machine_8.jpg")
                        Case "9", "10"
                            Me.lblGT_789_machine_9_description.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("object_description")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("object_description"))
                            Me.lblMachine_789_machine_9_calc_value_1.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_1"))
                            Me.lblMachine_789_machine_9_calc_value_2.Text = IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2")), "-", DsGtMachine_789.Tables(0).Rows(i).Item("calculated_statistical_value_2"))
                            Me.gbpGT_machine_7_8_9_machine_9.BackColor = modChart.choose_chart_color(IIf(IsDBNull(DsGtMachine_789.Tables(0).Rows(i).Item("status_color")), "Green", DsGtMachine_789.Tables(0).Rows(i).Item("status_color")))
                            Me.pbGT_789_machine_9.Image = System.Drawing.Image.FromFile(working_folder & "machine_9.jpg")
                    End Select
                    i += 1
                End While

                ' i is reused as the row index into the 24-hour table.
                i = 0

                .Type = ChartType.Combo
                .YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
                .XAxis.TickLabelMode = TickLabelMode.Staggered
                .XAxis.TickLabelAngle = 45
                yAxis.NumberPercision = 1
                yAxis.Maximum = 10
                .YAxis = yAxis
                modChart.setup_chart_running_24_hours(chart_running_24_hours_machine_789, "Produktionsövervakning blästring / trumling", tlFensavo.Tl(242), "Antal pallar", 0, 0)
                .TitleBox.Label.Font = GT_CHART_HEADER_FONT

                ' Builds one series per machine row from the selected columns, so with run,
                ' columns 25 to 48 become 24 elements. Element colors come from arrLight_colors by
                ' row index, so that array needs at least as many entries as there are rows.
                While i < DsGtMachine_789.Tables("24Hours_data").Rows.Count
                    Dim ctmTotSeries As New Series
                    ctmTotSeries.Name = get_machine_description(DsGtMachine_789.Tables("24Hours_data").Rows(i).Item("machine_id"), DsGtMachine_789.Tables("machine_info"))

                    While first_index <= last_index
                        Dim daveElement As New Element ''Create a new element to plot the data
                        daveElement.Color = arrLight_colors(i)
                        ' The label is the two characters starting at index 17 of the column name,
                        ' so every plotted column name must be at least 19 characters long.
                        daveElement.Name = DsGtMachine_789.Tables("24Hours_data").Columns(first_index).ColumnName.Substring(17, 2)
                        daveElement.YValue = DsGtMachine_789.Tables("24Hours_data").Rows(i).Item(first_index)

                        ' Zero-valued hours keep their slot in the stack but get no value label.
                        If daveElement.YValue = 0 Then
                            daveElement.ShowValue = False
                        Else
                            daveElement.ShowValue = True
                        End If

                        ctmTotSeries.Elements.Add(daveElement)
                        first_index += 1
                    End While

                    ctmTotCollection.Add(ctmTotSeries)
                    ' Rewinds to the group's first column for the next row.
                    first_index = second_index
                    i += 1
                End While

                ' Secondary label alignments are cleared on each element as well as on the series
                ' default, because each element carries its own SmartLabel.
                For Each ser As Series In ctmTotCollection
                    ser.DefaultElement.SmartLabel.AlignmentSecondary.Clear()
                    For Each el As Element In ser.Elements
                        el.SmartLabel.AlignmentSecondary.Clear()
                    Next
                Next

                ' Total is calculated before it is added to the collection, so it sums only the
                ' machine series, point by point. For example, values 2, 3 and 1 in one hour give
                ' 6, drawn as a diamond-marked line over the stacked bars.
                Dim totSeriesLine As Series = ctmTotCollection.Calculate("Total", Calculation.Sum)
                totSeriesLine.Type = SeriesType.Line
                totSeriesLine.DefaultElement.Marker.Type = ElementMarkerType.Diamond
                totSeriesLine.DefaultElement.SmartLabel.Alignment = LabelAlignment.Top
                totSeriesLine.DefaultElement.SmartLabel.Font = New Font("Arial Black", 10, FontStyle.Bold)
                ctmTotCollection.Add(totSeriesLine)

                .DefaultSeries.DefaultElement.SmartLabel.AutoWrap = False
                .DefaultSeries.DefaultElement.SmartLabel.Truncation.Length = 10
                .LegendBox.LabelStyle.Truncation.Length = 0
                .LegendBox.LabelStyle.Truncation.Mode = TruncationMode.SmartValueCriteria
                .LegendBox.ExtraEntries.Clear()
                .ExtraLegendBoxes.Clear()
                .DefaultElement.ShowValue = True
                ' This runs before the extra legend box is added, which it would clear, and its
                ' legend settings override any set earlier in this method.
                setup_legendbox_GT(chart_running_24_hours_machine_789)

                Dim dly2_ext_legend_box As LegendBox = New LegendBox
                Dim dly2_ext_legend_entry As LegendEntry = New LegendEntry
                Dim dly2_ext_legend_value As String = ""
                Dim dly2_ext_legend_entry_collection As LegendEntryCollection = New LegendEntryCollection
                dly2_ext_legend_box.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
                dly2_ext_legend_box.Header.Label.Text = "Produktion sen 10:00 (pall)" 'create new class for legend box
                dly2_ext_legend_box.Template = "%value"
                dly2_ext_legend_entry.LabelStyle.Font = New Font("Arial", 36, font.Style.Bold)
                dly2_ext_legend_entry.Visible = True 'create new class for legend entry
                ' c_filter is a quoted, comma-separated list of the company's three machine ids,
                ' the same ids the panels accept.
                If company_id = "5066" Then
                    c_filter = "'7','8','9'"
                Else
                    c_filter = "'100','110','10'"
                End If
                ' Takes the first cell of the first returned row, the sum of
                ' calculated_statistical_value_2 over those machines. An empty result throws into
                ' the catch below.
                dly2_ext_legend_value = objws.fensavo_get_summed_calc_value(StrCompany_id, StrCompany_key, c_filter, "calculated_statistical_value_2").Tables(0).Rows(0).Item(0)
                dly2_ext_legend_entry.Value = dly2_ext_legend_value
                dly2_ext_legend_entry.LabelStyle.Alignment = StringAlignment.Center
                dly2_ext_legend_entry_collection.Add(dly2_ext_legend_entry)
                dly2_ext_legend_box.ExtraEntries.Add(dly2_ext_legend_entry_collection)
                .ExtraLegendBoxes.Add(dly2_ext_legend_box)
                ' The series are attached only after all legend setup, and the main legend header
                ' takes the legend's own background color.
                .SeriesCollection.Add(ctmTotCollection)
                .LegendBox.Header.Label.Text = "Dygnsproduktion " & vbNewLine & "rullande 24 timmar"
                .LegendBox.Header.Background.Color = .LegendBox.Background.Color
            Catch ex As Exception
                logg("Errors occurred in load_tabpGT_machine_7_8_9, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End With
        ' Runs even when loading failed, so the chart is redrawn with whatever was set. DoEvents
        ' then processes pending window messages so the result is painted at once.
        chart_running_24_hours_machine_789.RefreshChart()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Scans machine_info in row order and returns object_description of the first row whose
    ''' object_no equals the machine id. No match, or any logged error, gives an empty string, and
    ''' the series is then unnamed.
    ''' </summary>
    Private Function get_machine_description(ByVal strMachine_id As String, ByVal tblTable As Data.DataTable) As String
        Dim i As Integer = 0
        Try
            While i < tblTable.Rows.Count
                If strMachine_id = tblTable.Rows(i).Item("object_no") Then
                    get_machine_description = tblTable.Rows(i).Item("object_description")
                    Exit Function
                End If
                i += 1
            End While
        Catch ex As Exception
            logg("Errors occurred in get_machine_description, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        get_machine_description = ""
    End Function
#End Region


#Region "Slide content"
#End Region
End Class
