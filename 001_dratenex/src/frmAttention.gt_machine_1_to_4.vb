' Fills five machine panels on the attention form and builds a stacked 24-hour production chart
' with a total line and a daily-sum box. load_GT_machine_1_to_4 makes two calls through objws. The
' first dataset drives the per-machine labels, pictures and panel colours, and it accumulates
' sum_24_hours. The second supplies hourly columns that become one chart series per machine. The
' sum from the first pass is only displayed once the chart is built, so the panel loop must finish
' before the extra legend box is filled, and any exception stops the work at that point, is
' logged, and is followed by a chart refresh.
Imports dotnetCHARTING.WinForms
Imports System.IO
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps each machine_id in table 0 to a panel slot numbered 0 to 4, then reads one block of 24
    ''' hourly columns per row of the second dataset's "24Hours_data" table and names series through
    ''' its "machine_info" table.
    ''' </summary>
    Private Sub load_GT_machine_1_to_4(ByVal company_id As String, ByVal company_key As String)
        Dim ds_GT_machine_1_to_4_info As New DataSet

        Dim row_counter As Integer = 0
        ' Built from the process's current working directory, not the executable's folder, so
        ' pictures load only if an images folder exists under the directory the program was
        ' started from. A missing file makes Image.FromFile throw, and the rest of the load is
        ' abandoned through the catch.
        Dim path = System.IO.Directory.GetCurrentDirectory() & "\images\"
        ' Running total of the third statistical value of every matched row, each rounded to one
        ' decimal before it is added. For example, 12.34 and 7.06 add up to 12.3 + 7.1 = 19.4. Two
        ' rows for the same machine are both counted.
        Dim sum_24_hours As Double = 0.0

        Dim chart1 As New dotnetCHARTING.WinForms.Chart()
        Dim coll1 As dotnetCHARTING.WinForms.SeriesCollection = New dotnetCHARTING.WinForms.SeriesCollection

        Dim s As dotnetCHARTING.WinForms.Series
        Dim y1 As New dotnetCHARTING.WinForms.Axis
        Dim x As Integer
        Dim y As Integer
        Dim t As Integer = 0
        Dim e As New dotnetCHARTING.WinForms.LegendEntry
        'Variables used when creating the extralegendbox to show the daily sum
        Dim lb As LegendBox
        Dim cb As Box
        Dim le As LegendEntry
        Dim c As Object
        Dim leCollection As LegendEntryCollection
        'Variables used during creation of bottom line in chart
        Dim sr As dotnetCHARTING.WinForms.Series
        ' Remembers the first hour column of the chosen block, so x can be rewound to it for every
        ' machine row.
        Dim startrow As Integer = 0 'Used when summing the hour values for each machine

        Try
            ds_GT_machine_1_to_4_info = objws.fensavo_get_GT_machine_1_to_4_info(company_id, company_key)

            If ds_is_valid(ds_GT_machine_1_to_4_info) Then
                ' Each row of table 0 is handled once, in order. If two rows map to the same slot,
                ' the later row overwrites that slot's labels, picture and colour.
                Do While row_counter < ds_GT_machine_1_to_4_info.Tables(0).Rows.Count
                    c = ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("machine_id") 'choose machine
                    ' The ids are not ordered by slot: "1" or "100" fills slot 2, while "2" or
                    ' "110" fills slot 1.
                    Select Case c
                        ' Beräkning Antal Detaljer
                        ' Grupp 2
                        ' 1 - 4
                        Case "1", "100"
                            ' A null description is shown as "-".
                            lblMachine_1_4_machine_description_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description")), "-", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description"))
                            ' The old picture is captured first and disposed only after the new
                            ' one is assigned. This way the PictureBox never holds a disposed
                            ' image, and the file kept open by the earlier Image.FromFile is
                            ' released.
                            Dim oldImage As Image = pbMachine_1_to_4_machine_2.Image
                            pbMachine_1_to_4_machine_2.Image = Image.FromFile(path & "machine_2.jpg")
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                            ' Statistical values are rounded to one decimal place for the label
                            ' text.
                            lblMachine_1_to_4_machine_2_stat_value_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1"), 1))
                            lblMachine_1_to_4_machine_2_stat_value_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2"), 1))
                            lblMachine_1_to_4_machine_2_stat_value_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            sum_24_hours += IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), 0, Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            ' A null status_color falls back to "Green" before being passed to
                            ' choose_chart_color. The result of that call becomes the panel
                            ' background.
                            tlpMachine_1_to_4_machine_2.BackColor = choose_chart_color(IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")), "Green", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")))
                        ' Id "2" or "110" uses slot 1 and machine_1.jpg.
                        Case "2", "110"
                            lblMachine_1_4_machine_description_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description")), "-", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description"))
                            Dim oldImage As Image = pbMachine_1_to_4_machine_1.Image
                            pbMachine_1_to_4_machine_1.Image = Image.FromFile(path & "machine_1.jpg")
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                            lblMachine_1_to_4_machine_1_stat_value_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1"), 1))
                            lblMachine_1_to_4_machine_1_stat_value_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2"), 1))
                            lblMachine_1_to_4_machine_1_stat_value_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            sum_24_hours += IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), 0, Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            tlpMachine_1_to_4_machine_1.BackColor = choose_chart_color(IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")), "Green", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")))
                        ' Id "3" or "10" fills slot 4, and id "4" or "20" below fills slot 3, each
                        ' with the picture of its slot number.
                        Case "3", "10"
                            lblMachine_1_4_machine_description_4.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description")), "-", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description"))
                            Dim oldImage As Image = pbMachine_1_to_4_machine_4.Image
                            pbMachine_1_to_4_machine_4.Image = Image.FromFile(path & "machine_4.jpg")
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                            lblMachine_1_to_4_machine_4_stat_value_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1"), 1))
                            lblMachine_1_to_4_machine_4_stat_value_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2"), 1))
                            lblMachine_1_to_4_machine_4_stat_value_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            sum_24_hours += IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), 0, Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            tlpMachine_1_to_4_machine_4.BackColor = choose_chart_color(IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")), "Green", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")))
                        Case "4", "20"
                            lblMachine_1_4_machine_description_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description")), "-", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description"))
                            Dim oldImage As Image = pbMachine_1_to_4_machine_3.Image
                            pbMachine_1_to_4_machine_3.Image = Image.FromFile(path & "machine_3.jpg")
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                            lblMachine_1_to_4_machine_3_stat_value_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1"), 1))
                            lblMachine_1_to_4_machine_3_stat_value_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2"), 1))
                            lblMachine_1_to_4_machine_3_stat_value_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            sum_24_hours += IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), 0, Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            tlpMachine_1_to_4_machine_3.BackColor = choose_chart_color(IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")), "Green", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")))
                        ' Slot 0 takes its picture from machine_11.jpg rather than a file named
                        ' after the slot.
                        Case "11", "B200"
                            lblMachine_1_4_machine_description_0.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description")), "-", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("object_description"))
                            Dim oldImage As Image = pbMachine_1_to_4_machine_0.Image
                            pbMachine_1_to_4_machine_0.Image = Image.FromFile(path & "machine_11.jpg")
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                            lblMachine_1_to_4_machine_0_stat_value_1.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_1"), 1))
                            lblMachine_1_to_4_machine_0_stat_value_2.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_2"), 1))
                            lblMachine_1_to_4_machine_0_stat_value_3.Text = IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), "-", Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            sum_24_hours += IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3")), 0, Math.Round(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("calculated_statistical_value_3"), 1))
                            tlpMachine_1_to_4_machine_0.BackColor = choose_chart_color(IIf(IsDBNull(ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")), "Green", ds_GT_machine_1_to_4_info.Tables(0).Rows(row_counter).Item("status_color")))
                        Case Else
                            ' Throwing here jumps straight to the catch. Panels for later rows
                            ' keep their previous contents, no chart series are built, and the
                            ' chart is still refreshed.
                            Throw New Exception("Invalid machine_id retrieved from fensavo_get_GT_machine_1_to_4_info!")
                    End Select
                    row_counter += 1
                Loop

                'Create the chart
                'Retrieve the needed data
                ds_GT_machine_1_to_4_info = objws.fensavo_get_GT_machine_1_to_4(StrCompany_id, StrCompany_key)

                ' Fixed to "qty", so only that branch of the Select below runs. "stop" and "run"
                ' would read the other two 24-column blocks of the same table.
                Dim showValue As String = "qty"

                'Set up the chart
                Select Case showValue
                    ' Hour columns lie in three blocks of 24 after column 0: 1–24, 25–48 and
                    ' 49–72. For "qty", x = 49 and y = 72, which gives exactly the 24 columns 49
                    ' through 72 inclusive.
                    Case "stop"
                        x = 1
                        startrow = 1 'Save the value for next loop
                        y = 24
                    Case "run"
                        x = 24 + 1     'Skip machineid and objectname
                        startrow = 24 + 1
                        y = 24 + 24
                    Case "qty"
                        x = 24 + 24 + 1    'Skip machineid and objectname
                        startrow = 24 + 24 + 1
                        y = 24 + 24 + 24
                End Select


                ' A combo chart with a stacked Y scale places each machine's bar for an hour on
                ' top of the previous machine's bar.
                chartRunning24_1_to_4.Type = ChartType.Combo
                chartRunning24_1_to_4.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
                chartRunning24_1_to_4.XAxis.TickLabelMode = TickLabelMode.Staggered
                chartRunning24_1_to_4.XAxis.TickLabelAngle = 45
                y1.NumberPercision = 1
                ' The replacement axis y1 formats its numbers with one decimal.
                chartRunning24_1_to_4.YAxis = y1

                setup_chart_running_24_hours(chartRunning24_1_to_4, "Produktionsuppföljning bearbetning", tlFensavo.Tl(242), "Antal detaljer", 0, 0)

                ' One series is built per row. DataTableCollection matches names without regard to
                ' case when only one table fits, so "24hours_data" and "24Hours_data" reach the
                ' same table.
                Do While t < ds_GT_machine_1_to_4_info.Tables("24hours_data").Rows.Count
                    Dim serie As New dotnetCHARTING.WinForms.Series

                    'Populate the chart
                    serie.Name = get_machine_description(ds_GT_machine_1_to_4_info.Tables("24Hours_data").Rows(t).Item("machine_id"), ds_GT_machine_1_to_4_info.Tables("machine_info"))

                    Do While x <= y

                        Dim it As New dotnetCHARTING.WinForms.Element

                        ' The colour is chosen by row index t. Every bar of one machine therefore
                        ' shares a colour, and arrLight_colors needs at least as many entries as
                        ' there are rows.
                        it.Color = arrLight_colors(t)
                        ' Characters 17 and 18 of the column name become the x-axis label. A
                        ' column name shorter than 19 characters throws and ends the load through
                        ' the catch.
                        it.Name = ds_GT_machine_1_to_4_info.Tables("24Hours_data").Columns(x).ColumnName.Substring(17, 2) 'Extract the hour from the column name
                        it.YValue = ds_GT_machine_1_to_4_info.Tables("24Hours_data").Rows(t).Item(x)
                        ' Hours with a zero value get no value label, so empty stack segments stay
                        ' unlabelled.
                        If it.YValue = 0 Then
                            it.ShowValue = False
                        Else
                            it.ShowValue = True
                        End If
                        serie.Elements.Add(it)

                        x += 1

                    Loop

                    coll1.Add(serie)
                    ' Rewinds x so the next row reads the same 24 columns. Without this, x would
                    ' already exceed y, and every row after the first would get an empty series.
                    x = startrow

                    t += 1

                Loop

                t = 0
                'Setup the coll1 object
                For Each s In coll1

                    ' Empties the secondary alignment lists of the smart labels on every machine
                    ' series, both on its default element and on each element already added. The
                    ' Total series is created after this loop, so its labels are untouched.
                    s.DefaultElement.SmartLabel.AlignmentSecondary.Clear()

                    For Each el As dotnetCHARTING.WinForms.Element In s.Elements
                        el.SmartLabel.AlignmentSecondary.Clear()
                    Next

                Next

                'Calculate the line sum
                sr = coll1.Calculate("Total", dotnetCHARTING.WinForms.Calculation.Sum)
                ' Total adds the machine series hour by hour and is drawn as a line with markers
                ' over the stacked bars, with labels above each point. For example, 3 and 5 parts
                ' in one hour give a Total point of 8.
                sr.Type = SeriesType.Line
                sr.DefaultElement.Marker.Type = ElementMarkerType.Auto
                sr.DefaultElement.SmartLabel.Alignment = dotnetCHARTING.WinForms.LabelAlignment.Top
                sr.DefaultElement.SmartLabel.Font = New Font("Arial Black", 8, FontStyle.Bold)
                ' Total joins coll1 only after Calculate has run, so it is not counted in its own
                ' sum.
                coll1.Add(sr)

                ' The machine series and the Total line reach the chart together in one
                ' collection.
                chartRunning24_1_to_4.SeriesCollection.Add(coll1)

                ' The shared legend layout comes before the extra legend box, which it would clear.
                setup_legendbox_GT(chartRunning24_1_to_4)

                'Draw the value in an extra legend box
                chartRunning24_1_to_4.ExtraLegendBoxes.Clear()
                ' Because the list was emptied just above, this box ends up as the chart's only
                ' extra legend box.
                lb = New LegendBox
                le = New LegendEntry
                leCollection = New LegendEntryCollection(New LegendEntry() {})
                lb.Header.Label.Font = New Font("Arial", 10, FontStyle.Bold)
                lb.Header.Label.Text = "Dygnsproduktion sen 10:00"
                ' The "%value" template makes the box print the entry's Value, which is
                ' sum_24_hours, in 36-point type.
                lb.Template = "%value"
                le.LabelStyle.Font = New Font("Arial", 36, FontStyle.Bold)
                le.Visible = True
                le.Value = sum_24_hours
                le.LabelStyle.Alignment = StringAlignment.Center
                leCollection.Add(le)
                lb.ExtraEntries.Add(leCollection)
                chartRunning24_1_to_4.ExtraLegendBoxes.Add(lb)

                chartRunning24_1_to_4.TitleBox.Label.Font = GT_CHART_HEADER_FONT

                chartRunning24_1_to_4.LegendBox.Header.Label.Font = GT_CHART_HEADER_FONT
                chartRunning24_1_to_4.LegendBox.Header.Label.Text = "Dygnsproduktion " & vbCrLf & "rullande 24 timmar"
                ' Matching the header background to the legend background makes the header blend
                ' into the box.
                chartRunning24_1_to_4.LegendBox.Header.Background.Color = chartRunning24_1_to_4.LegendBox.Background.Color

            Else
                ' An invalid first dataset goes to the catch, so the form is left as it was apart
                ' from the final refresh.
                Throw New Exception("No records found!")
            End If

        Catch ex As Exception
            ' Only the message is logged, and the exception is not rethrown, so the caller gets no
            ' signal that the load failed.
            logg("Errors occurred in load_GT_machine_1_to_4, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' This runs outside the Try, so the chart redraws after both success and failure. After a
        ' failure it shows whatever settings and series were applied before the error.
        chartRunning24_1_to_4.RefreshChart()

    End Sub

End Class
