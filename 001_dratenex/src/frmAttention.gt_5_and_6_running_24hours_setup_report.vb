' Fills the attention form's slide content from web service data sets: two side-by-side hourly
' charts with status panels for a pair of machines, one stacked chart with a series per returned
' row, and an in-memory list of setup report entries. In both chart routines a range word in the
' slide content picks which block of 24 consecutive columns is plotted, and element labels are cut
' from each column name. Each routine catches its own errors and logs them with logg instead of
' raising them, so a slide keeps whatever was drawn before the failure.
Imports dotnetCHARTING.WinForms

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#End Region

#Region " Controls "

#End Region

#Region " Functions and procedures "

    ''' <summary>
    ''' Expects Slide_content split on colons into two machine ids followed by one range word per
    ''' chart. Row 0 of the production data set feeds the first chart and row 1 the second, so a
    ''' data set with fewer than two rows stops in the outer Catch after the first chart is filled.
    ''' </summary>
    Private Sub load_GT_machine_5_and_6(ByVal company_id As String, ByVal company_key As String, slide As Attention_slide_show)

        Dim arrSplit() As String
        Dim strMachine_id As String
        Dim first_index, start_index, last_index As Integer
        Dim ch_1, ch_2 As dotnetCHARTING.WinForms.Chart
        Dim sericol As New SeriesCollection
        Dim sericol_2 As New SeriesCollection
        Dim ds As New DataSet
        Dim ds_gt56 As New DataSet
        Dim strBreak As String
        Dim yAxis_1 As New dotnetCHARTING.WinForms.Axis
        Dim yAxis_2 As New dotnetCHARTING.WinForms.Axis
        Dim strImagePath As String = System.IO.Directory.GetCurrentDirectory() & "\images\"
        Dim i As Integer = 0

        Try
            ' Parts 0 and 2 are read here. With fewer than three parts, the index error lands in
            ' the Catch below and nothing is drawn.
            arrSplit = divide(slide.Slide_content, ":")
            strMachine_id = arrSplit(0)
            strBreak = arrSplit(2)
            ' Only stop, run and qty select a range of 24 columns: 1 to 24, 25 to 48 or 49 to 72.
            ' Any other word is treated as an invalid slide.
            Select Case strBreak
                Case "stop"
                    first_index = 1
                    start_index = 1
                    last_index = 24
                Case "run"
                    first_index = 25
                    start_index = 25
                    last_index = 48
                Case "qty"
                    first_index = 49
                    start_index = 49
                    last_index = 72
                Case Else
                    Throw New Exception("Invalid range in slide content.")
            End Select
        Catch ex As Exception
            ' A bad slide is logged here and the charts are left as they are.
            logg("Invalid parameters, couldnt show slide [load_GT_machine_5_and_6].", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Exit Sub
        End Try

        Try

            'Handling the production chart
            ds = objws.fensavo_get_GT_machine_5_and_6(company_id, company_key)
            export_ds(ds, 10, True)

            ch_1 = chart_running_24_hours_machine_5
            ch_1.Type = ChartType.Combo
            ch_1.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            ch_1.XAxis.TickLabelMode = TickLabelMode.Angled
            ch_1.XAxis.TickLabelAngle = 45

            yAxis_1.NumberPercision = 1
            ch_1.YAxis = yAxis_1
            setup_chart_running_24_hours(ch_1, "Produktionsuppföljning rundbläster", tlFensavo.Tl(242), "Antal minuter i aktiv produktion", 0, 0)

            Dim ser As New Series
            ' One element is made per column of the chosen range.
            For index = first_index To last_index
                Dim ele As New Element
                ' The label is the two characters at offset 17 of the column name, so every column
                ' in the range needs a name at least 19 characters long.
                ele.Name = ds.Tables(0).Columns(index).ColumnName.Substring(17, 2)
                ele.Color = arrLight_colors(1)
                ' A DBNull cell counts as 0. The value is divided by 60 and CInt rounds halves to
                ' even, so 150 gives 2.5 and then 2, while 210 gives 3.5 and then 4.
                ele.YValue = CInt(IIf(IsDBNull(ds.Tables(0).Rows(0).Item(index)), 0, ds.Tables(0).Rows(0).Item(index)) / 60)
                ser.Elements.Add(ele)
            Next
            first_index = start_index
            sericol.Add(ser)
            ch_1.SeriesCollection.Add(sericol)

            ' The second chart reads part 1 and range word part 3. With fewer than four parts this
            ' throws into the outer Catch after the first chart already has its series.
            strMachine_id = arrSplit(1)
            strBreak = arrSplit(3)
            ' Unlike the first choice there is no Case Else, so an unrecognised word keeps the
            ' range already chosen for the first chart.
            Select Case strBreak
                Case "stop"
                    first_index = 1
                    start_index = 1
                    last_index = 24
                Case "run"
                    first_index = 25
                    start_index = 25
                    last_index = 48
                Case "qty"
                    first_index = 49
                    start_index = 49
                    last_index = 72
            End Select


            ch_2 = chart_running_24_hours_machine_6
            ch_2.Type = ChartType.Combo
            ch_2.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            ch_2.XAxis.TickLabelMode = TickLabelMode.Angled
            ch_2.XAxis.TickLabelAngle = 45

            yAxis_2.NumberPercision = 1
            ch_2.YAxis = yAxis_2
            ' Only the second chart caps its y axis at 60.
            ch_2.YAxis.Maximum = 60
            setup_chart_running_24_hours(ch_2, "Produktionsuppföljning bandbläster", tlFensavo.Tl(242), "Antal minuter i aktiv produktion", 0, 0)

            Dim ser_2 As New Series
            ' Reads row 1 of the same production data set, so both charts come from a single web
            ' service call.
            For index = first_index To last_index
                Dim ele As New Element
                ele.Name = ds.Tables(0).Columns(index).ColumnName.Substring(17, 2)
                ele.Color = arrLight_colors(2)
                If Not IsDBNull(ds.Tables(0).Rows(1).Item(index)) Then
                    ' Unlike the first chart, the quotient is not rounded, so 150 shows as 2.5.
                    ele.YValue = ds.Tables(0).Rows(1).Item(index) / 60
                Else
                    ele.YValue = 0
                End If
                ' Zero-valued elements hide their value label, so empty columns carry no text.
                If ele.YValue = 0 Then
                    ele.ShowValue = False
                Else
                    ele.ShowValue = True
                End If
                ser_2.Elements.Add(ele)
            Next
            first_index = start_index
            sericol_2.Add(ser_2)
            ch_2.SeriesCollection.Add(sericol_2)

            'Handling the information
            ds_gt56 = objws.fensavo_get_GT_machine_5_and_6_info(StrCompany_id, StrCompany_key)
            ' The info data set must be valid and hold exactly two rows. Otherwise the thrown
            ' message is logged by the outer Catch, the legend and title styling below is skipped,
            ' and the charts are refreshed without it.
            If ds_is_valid(ds_gt56) Then
                If ds_gt56.Tables(0).Rows.Count = 2 Then

                    While i < ds_gt56.Tables(0).Rows.Count
                        ' Each row is matched to a panel by machine_id against two accepted values
                        ' per panel. A row matching neither leaves both panels untouched.
                        If ds_gt56.Tables(0).Rows(i).Item("machine_id") = "10" Or ds_gt56.Tables(0).Rows(i).Item("machine_id") = "100" Then
                            ' A DBNull status_color falls back to "Green" before
                            ' choose_chart_color turns it into the panel colour.
                            gpbMachine_5_status.BackColor = choose_chart_color(IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("status_color")), "Green", ds_gt56.Tables(0).Rows(i).Item("status_color")))
                            ' The previous image is disposed only after the new one is assigned.
                            ' This way the PictureBox never holds a disposed image, and repeated
                            ' loads do not leave earlier images undisposed.
                            Dim oldImage_5 As Image = pbMachine_5.Image
                            pbMachine_5.Image = Image.FromFile(strImagePath & "machine_10.jpg")
                            If oldImage_5 IsNot Nothing Then oldImage_5.Dispose()

                            ' A DBNull value shows as "-" in the label.
                            lblGT56_Calc_stat_value_1_machine_5.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_1")), "-", ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_1"))
                            lblGT56_Calc_stat_value_2_machine_5.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_2")), "-", ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_2"))
                            lblGT56_Calc_stat_value_3_machine_5.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_3")), "-", ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_3"))
                            lblMachine_5_description.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("object_description")), "-", ds_gt56.Tables(0).Rows(i).Item("object_description"))
                        End If
                        If ds_gt56.Tables(0).Rows(i).Item("machine_id") = "6" Or ds_gt56.Tables(0).Rows(i).Item("machine_id") = "110" Then
                            gpbMachine_6_status.BackColor = choose_chart_color(IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("status_color")), "Green", ds_gt56.Tables(0).Rows(i).Item("status_color")))
                            Dim oldImage_6 As Image = pbMachine_6.Image
                            pbMachine_6.Image = Image.FromFile(strImagePath & "machine_6.jpg")
                            If oldImage_6 IsNot Nothing Then oldImage_6.Dispose()

                            ' The second panel fills only two statistical values and the
                            ' description.
                            lblGT56_Calc_stat_value_1_machine_6.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_1")), "-", ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_1"))
                            lblGT56_Calc_stat_value_2_machine_6.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_2")), "-", ds_gt56.Tables(0).Rows(i).Item("calculated_statistical_value_2"))
                            lblMachine_6_description.Text = IIf(IsDBNull(ds_gt56.Tables(0).Rows(i).Item("object_description")), "-", ds_gt56.Tables(0).Rows(i).Item("object_description"))
                        End If
                        i += 1
                    End While

                Else
                    Throw New Exception("Invalid response from webserver, check log for further details.")
                End If
            Else
                Throw New Exception("No records found!")
            End If

            ' The legend shows icon, value and name and wraps its labels. Element smart labels do
            ' not wrap and are cut at 10 characters, while legend labels are never truncated.
            ch_1.LegendBox.Template = "%icon%value%name"
            ch_1.LegendBox.LabelStyle.Font = New Font("Arial", 10, FontStyle.Bold)
            ch_1.LegendBox.LabelStyle.AutoWrap = True
            ch_1.DefaultSeries.DefaultElement.SmartLabel.AutoWrap = False
            ch_1.DefaultSeries.DefaultElement.SmartLabel.Truncation.Length = 10
            ch_1.LegendBox.LabelStyle.Truncation.Length = 0
            ch_1.LegendBox.LabelStyle.Truncation.Mode = TruncationMode.NotTruncated

            ch_2.LegendBox.Template = "%icon%value%name"
            ch_2.LegendBox.LabelStyle.Font = New Font("Arial", 10, FontStyle.Bold)
            ch_2.LegendBox.LabelStyle.AutoWrap = True
            ch_2.DefaultSeries.DefaultElement.SmartLabel.AutoWrap = False
            ch_2.DefaultSeries.DefaultElement.SmartLabel.Truncation.Length = 10
            ch_2.LegendBox.LabelStyle.Truncation.Length = 0
            ch_2.LegendBox.LabelStyle.Truncation.Mode = TruncationMode.NotTruncated

            ch_1.TitleBox.Label.Font = GT_CHART_HEADER_FONT
            ch_2.TitleBox.Label.Font = GT_CHART_HEADER_FONT

        Catch ee As Exception
            logg("Errors occurred in load_GT_machine_5_and_6, message : " & ee.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Both charts are refreshed outside the Try, so any series added before a failure are
        ' still drawn. The Nothing checks cover a failure before a chart variable was assigned.
        If ch_1 IsNot Nothing Then ch_1.RefreshChart()
        If ch_2 IsNot Nothing Then ch_2.RefreshChart()

    End Sub

    ''' <summary>
    ''' Draws one series per row of the statistical data set in chRunning_24hours. Part 1 of
    ''' Slide_content gives the range word and part 0 the machine id sent to the web service; type
    ''' is passed through unchanged.
    ''' </summary>
    Private Sub load_running_24hours_data(ByVal type As String, slide As Attention_slide_show)

        Dim StrSQL As String
        Dim arrSplit() As String
        Dim first_index, start_index, last_index As Integer
        Dim strBreak, strType As String
        Dim strMachine_id As String = ""
        Dim sericol As New SeriesCollection
        Dim ds As New DataSet
        Dim ch As dotnetCHARTING.WinForms.Chart
        Dim yAxis As New dotnetCHARTING.WinForms.Axis
        Dim i As Integer = 0
        Dim t As Integer = 0
        Dim chart_color_index As Integer
        Dim y As Integer = 0
        Dim strTable As String = ""

        Try

            arrSplit = divide(slide.Slide_content, ":")
            strType = arrSplit(1)
            strMachine_id = arrSplit(0)
            'CONTENT => strMachine_id
            Select Case strType
                Case "stop"
                    first_index = 1
                    start_index = 1
                    last_index = 24
                Case "run"
                    first_index = 25
                    start_index = 25
                    last_index = 48
                Case "qty"
                    first_index = 49
                    start_index = 49
                    last_index = 72
            End Select

            chart_color()
            fill_light_colors()
            ch = chRunning_24hours
            ch.Type = ChartType.Combo
            ch.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
            ch.XAxis.TickLabelMode = TickLabelMode.Angled
            ch.XAxis.TickLabelAngle = 45
            yAxis.NumberPercision = 1
            ch.YAxis = yAxis
            setup_chart_running_24_hours(ch, slide.Heading, tlFensavo.Tl(242), tlFensavo.Tl(921), 0, 0)
            ch.Visible = True

            Dim ser_production As New Series
            Dim ser_setup As New Series

            ser_production.Name = tlFensavo.Tl(217)
            ser_production.DefaultElement.Color = System.Drawing.Color.Red

            ser_setup.Name = tlFensavo.Tl(574)
            ser_setup.DefaultElement.Color = System.Drawing.Color.Green

            strTable = "attention"
            ds = objws.fensavo_get_statistical_data(StrCompany_id, StrCompany_key, strTable, type, strMachine_id)

            ' Each row becomes its own series, named from the value in column 0.
            While i < ds.Tables(0).Rows.Count
                Dim ser_machine As New Series

                ser_machine.Name = ds.Tables(0).Rows(i).Item(0)

                ' The colour index is advanced before use and wraps after 12. Rows therefore take
                ' colours 1 to 12, then 0, 1 and so on, so the 13th row gets index 0.
                chart_color_index += 1
                If chart_color_index > 12 Then
                    chart_color_index = 0
                End If
                ser_machine.DefaultElement.Color = arrLight_colors(chart_color_index)

                While first_index <= last_index
                    Dim ele As New Element
                    ele.Name = ds.Tables(0).Columns(first_index).ColumnName.Substring(17, 2)
                    ele.YValue = ds.Tables(0).Rows(i).Item(first_index)
                    ser_machine.Elements.Add(ele)
                    first_index += 1
                End While
                ' The reset is needed because the inner While moved first_index past last_index.
                ' Without it, every row after the first would get no elements.
                first_index = start_index
                sericol.Add(ser_machine)
                i += 1
            End While
            ' Series are added and the chart is refreshed only after every row is read. An error
            ' in any row skips both and leaves the chart's previous drawing.
            ch.SeriesCollection.Add(sericol)

            ch.RefreshChart()

        Catch ee As Exception
            logg("Errors occurred in load_running_24hours_data, message: " & ee.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds alSetup_report with one Attention_overview per row of the setup data set. DBNull
    ''' fields are filled with "---", 1 or 0, and the routine derives run cycles, planned cycles and
    ''' a margin in hours before the next setup.
    ''' </summary>
    Private Sub load_setup_report(ByVal strType As String, ByVal strCriteria As String)
        Dim StrSQL As String
        Dim ds As New DataSet
        Dim i, total_seconds As Integer
        Dim TotSeconds As Double = 0
        Dim progress As String = "0"
        Dim Avg_qty As Double = 0

        ' This call is outside the Try, so an exception from it reaches the caller.
        configure_slide_for_company(StrCompany_id)
        Try
            ds = objws.fensavo_attention_get_setup_data_v2_3_0(StrCompany_id, StrCompany_key, strType, strCriteria, False)

            ' The list is cleared only after the web service call returns, so a throwing call
            ' leaves the previous report in place.
            alSetup_report.Clear()

            While i < ds.Tables(0).Rows.Count
                Dim aoo_overview As New Attention_overview

                aoo_overview.Machine = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("machine_id")), "---", ds.Tables(0).Rows(i).Item("machine_id"))
                aoo_overview.NextPartNo = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("next_part_no")), "---", ds.Tables(0).Rows(i).Item("next_part_no"))
                ' DBNull cavities default to 1, which keeps the later divisions by cavities
                ' defined.
                aoo_overview.Cavities = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("insatser")), 1, ds.Tables(0).Rows(i).Item("insatser"))
                aoo_overview.Card_no = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("card_no")), "---", ds.Tables(0).Rows(i).Item("card_no"))

                ' A remaining-hours value that cannot be assigned is set to 0 without stopping the
                ' row.
                Try
                    aoo_overview.Order_remaining_hours = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("order_rem_hours")), 0, ds.Tables(0).Rows(i).Item("order_rem_hours"))
                Catch exception_convert_rem_hours As Exception
                    aoo_overview.Order_remaining_hours = 0
                End Try

                ' An error anywhere in this block is logged for the row alone. The entry is still
                ' added below, with whatever fields were set before the error.
                Try
                    aoo_overview.Part = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("part_no")), "---", ds.Tables(0).Rows(i).Item("part_no"))
                    aoo_overview.Cavities = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("insatser")), 1, ds.Tables(0).Rows(i).Item("insatser"))
                    aoo_overview.Cavity_reduction = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("cavity_reduction")), 0, ds.Tables(0).Rows(i).Item("cavity_reduction"))

                    aoo_overview.ProducedQty = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("card_good_qty")), 0, ds.Tables(0).Rows(i).Item("card_good_qty"))
                    aoo_overview.PlannedQty = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("work_order_qty")), 0, ds.Tables(0).Rows(i).Item("work_order_qty"))

                    ' Run cycles are produced quantity over cavities when both are positive, so
                    ' 120 produced with 4 cavities gives 30. Zero or negative values give 0.
                    If aoo_overview.ProducedQty <> 0 Then

                        If aoo_overview.ProducedQty > 0 And aoo_overview.Cavities > 0 Then
                            aoo_overview.RunCycles = aoo_overview.ProducedQty / aoo_overview.Cavities
                        Else
                            aoo_overview.RunCycles = 0
                        End If

                    Else
                        aoo_overview.RunCycles = 0
                    End If

                    aoo_overview.EndTime = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("order_finished")), "#1900-01-01#", ds.Tables(0).Rows(i).Item("order_finished"))

                    ' A finish time earlier than now is replaced with Now, so EndTime is never
                    ' earlier than the current time.
                    If aoo_overview.EndTime < Now Then
                        aoo_overview.EndTime = Now
                    End If
                    aoo_overview.Next_card_no = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("next_card_no")), "---", ds.Tables(0).Rows(i).Item("next_card_no"))

                    If aoo_overview.Next_card_no <> "---" Then
                        aoo_overview.NextOrderStart = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("next_order_planned_start_time")), #1900-01-01#, ds.Tables(0).Rows(i).Item("next_order_planned_start_time"))
                    Else
                        aoo_overview.NextOrderStart = "#1900-01-01#"
                    End If

                    ' Planned cycles are the work order quantity over cavities, rounded to two
                    ' decimals, so 100 over 3 gives 33.33. Zero cavities gives 0.
                    If aoo_overview.Cavities <> 0 Then
                        Avg_qty = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("work_order_qty")), 0, ds.Tables(0).Rows(i).Item("work_order_qty"))
                        aoo_overview.PlannedCycles = Math.Round(Avg_qty / aoo_overview.Cavities, 2)
                    Else
                        aoo_overview.PlannedCycles = 0
                    End If

                    aoo_overview.PlannedQty = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("work_order_qty")), 0, ds.Tables(0).Rows(i).Item("work_order_qty"))
                    ' A missing planned start makes NextSetup equal to Now, so a margin measured
                    ' from now comes out as 0.
                    aoo_overview.NextSetup = IIf(IsDBNull(ds.Tables(0).Rows(i).Item("next_order_planned_start_time")), Now, ds.Tables(0).Rows(i).Item("next_order_planned_start_time"))

                    ' With a known next order start, the margin is the whole hours from EndTime,
                    ' already no earlier than now, to the next setup. An EndTime of 08:00 and a
                    ' setup at 14:00 give 6.
                    If aoo_overview.NextOrderStart <> #1900-01-01# Then
                        If aoo_overview.EndTime <> #1900-01-01# Then
                            aoo_overview.Margin = DateDiff(DateInterval.Hour, aoo_overview.EndTime, aoo_overview.NextSetup)
                        Else
                            aoo_overview.Margin = 0
                        End If
                    Else
                        ' Without a next order start, the margin runs from the current time to
                        ' NextSetup instead.
                        If aoo_overview.NextSetup <> #1900-01-01# Then
                            aoo_overview.Margin = DateDiff(DateInterval.Hour, Now, aoo_overview.NextSetup)
                        Else
                            aoo_overview.Margin = 0
                        End If
                        If aoo_overview.Margin = 0 And aoo_overview.NextOrderStart <> #1900-01-01# Then
                            aoo_overview.Margin = DateDiff(DateInterval.Hour, Now, aoo_overview.NextOrderStart)
                        End If
                    End If

                Catch ex_row As Exception
                    logg("Errors occurred in load_CYRIBEX_setup_report, message : " & ex_row.Message & vbCrLf & ex_row.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                ' The entry is added outside the row's Try, so a row that hit an error still
                ' appears in the report, partly filled.
                alSetup_report.Add(aoo_overview)
                i += 1
            End While

        Catch ex As Exception
            logg("Errors occurred in load_CYRIBEX_setup_report, message : " & ex.Message & vbCrLf & "Progress = " & progress.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

#End Region

End Class
