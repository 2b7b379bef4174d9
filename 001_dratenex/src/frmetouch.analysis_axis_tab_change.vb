' Fills analysis charts and reacts to tab changes on the eTouch form. One chart routine plots
' measurement columns from a report table as two capped series per column, split by whether a
' row's p_order matches the first row's, and stacks further columns in their own chart areas.
' Another routine lays date and hour labels along a time axis. The tab handler runs per-tab setup
' when the selected tab changes, builds the SF336 and SF270 controls on demand for the alternative
' start page, and then resizes the pallet quantity boxes. The force-refresh and warning helpers
' drive the same tab control, and the warning helper's tab switch in turn raises the tab handler.
Imports System.IO.Stream
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Resources
Imports System.Data
Imports dotnetCHARTING.WinForms
Imports dotnetCHARTING.XMLSchema
Imports System.Drawing.Drawing2D
Imports dotnetCHARTING.Mapping.Drawing
Imports DevExpress.XtraEditors
Imports Bugsnag

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created on the first visit to the alternative start page while SF336 is active and reused
    ''' afterwards, so its event handlers are attached only once.
    ''' </summary>
    Dim objSF336 As ucSF336
    ''' <summary>
    ''' Cleared each time the stop reason group tab is opened.
    ''' </summary>
    Private bolForce_text_flag_for_stopreason As Boolean
    ''' <summary>
    ''' Set to the alternative start page name when that tab is opened with SF336 active.
    ''' </summary>
    Public default_page As String
    ''' <summary>
    ''' Name of the tab most recently selected; the flash timer check in the tab handler reads it
    ''' right after it is set.
    ''' </summary>
    Dim strTab_selected As String
    ''' <summary>
    ''' Planned orders; the SF99 tab reads them from the database only when ds_is_valid rejects this
    ''' set.
    ''' </summary>
    Public dsP_order As DataSet
    ''' <summary>
    ''' Each of these enables its tab behaviour only when it holds the text "active".
    ''' </summary>
    Dim special_function336_status As String
    Dim special_function340_status As String
    Dim special_function345_status As String

    ''' <summary>
    ''' Plots series_description(0), then entries 2, 4 and so on, each as two series against
    ''' trans_time. Rows whose p_order equals the first row's go to the series labelled strorder1,
    ''' and all others go to strorder2. The first pair goes in the main area and each later pair
    ''' gets its own ChartArea, so odd indices are never plotted. Any exception is logged and leaves
    ''' whatever was already added on the chart.
    ''' </summary>
    Public Sub update_process_values_100_100_analysis_axis_eTouch(ByVal the_chart As Chart, ByVal Report As DataSet, ByVal series_description() As String, _
                                                                  ByVal strorder1 As String, ByVal strorder2 As String)
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim temp_element As Element
        Dim toolbar_temp As New SeriesCollection
        ' Counts every row, kept or dropped, so ticks follow row position rather than plotted
        ' points.
        Dim date_pos As Integer = 0
        ' Holds the first row's p_order, not a date, and is the key that splits rows between the
        ' two series in every area.
        Dim last_date As String = ""

        the_chart.XAxis.TimeInterval = TimeInterval.Second
        the_chart.XAxis.Clear()
        the_chart.XAxis.Label.Text = ""

        CType(the_chart.DefaultElement.SmartLabel, dotnetCHARTING.WinForms.Label).AutoWrap = True
        the_chart.DateGrouping = TimeInterval.Day
        the_chart.Title = " "

        Try
            ' Create two new series
            Dim new_series1 As New Series

            Dim new_series1_count As Integer = 0
            Dim new_series2_count As Integer = 0

            Dim new_series2 As New Series

            the_chart.XAxis.TimeScaleLabels.Mode = TimeScaleLabelMode.DateTimes
            the_chart.LegendBox.Visible = False

            new_series1.Name = "mätpunkter, " + series_description(0) + ", TO:" + strorder1
            new_series2.Name = "mätpunkter, " + series_description(0) + ", TO:" + strorder2
            the_chart.Title = series_description(i)
            ' Throws on an empty table; the Catch below logs it before anything has been plotted.
            last_date = Report.Tables(0).Rows(0).Item("p_order")
            ' j mirrors the position of row and is used to index Rows(j) instead of row.
            For Each row As DataRow In Report.Tables(0).Rows
                temp_element = New Element()
                ' The column named by the description is read; a missing column, or a null value
                ' that cannot convert to a number, throws and ends the method.
                temp_element.YValue = Report.Tables(0).Rows(j).Item(series_description(i))
                temp_element.XDateTime = Report.Tables(0).Rows(j).Item("trans_time")
                temp_element.Name = Report.Tables(0).Rows(j).Item("trans_time")
                ' A labelled tick is added on rows 0, 15, 30 and so on; with 40 rows that gives
                ' ticks at rows 0, 15 and 30.
                If date_pos Mod 15 = 0 Then
                    Dim axistick_temp As New AxisTick()
                    axistick_temp.Value = Report.Tables(0).Rows(j).Item("trans_time")
                    axistick_temp.Label.Text = axistick_temp.Value.ToString
                    the_chart.XAxis.ExtraTicks.Add(axistick_temp)
                End If
                ' The cycle number is the position of the point inside its own series.
                temp_element.ToolTip = "Y:" & temp_element.YValue & vbNewLine & "X:" & temp_element.XDateTime.ToString & vbNewLine & "Cykel " & If(last_date = CStr(Report.Tables(0).Rows(j).Item("p_order")), new_series1_count, new_series2_count) + 1 & " i serien."
                date_pos = date_pos + 1
                ' Example: rows with p_order A, A, B, A put the first, second and fourth rows in
                ' series 1 and the third in series 2, and their tooltips show cycles 1, 2, 1 and
                ' 3.
                If last_date = Report.Tables(0).Rows(j).Item("p_order") Then
                    ' The check runs before the increment, so counts 0 through 99 pass and a
                    ' series holds at most 100 points. Later rows are dropped but still advance
                    ' date_pos.
                    If new_series1_count < 100 Then
                        new_series1.AddElements(temp_element)
                        new_series1_count = new_series1_count + 1
                    End If
                Else
                    If new_series2_count < 100 Then
                        new_series2.AddElements(temp_element)
                        new_series2_count = new_series2_count + 1
                    End If
                End If
                j = j + 1
            Next
            ' Add two new series to the SeriesCollection
            the_chart.SeriesCollection.Add(new_series1)
            the_chart.SeriesCollection.Add(new_series2)
            the_chart.RefreshChart()

            ' Loop throug all the old series going down the chart
            Dim odd_even As Integer = 0
            Dim odd_even2 As Integer = 0

            ' Extra areas are built only when the array has at least four entries. With UBound 5
            ' areas are made for entries 2 and 4, with UBound 3 one area for entry 2, and with
            ' UBound 2 entry 0 is plotted alone.
            If UBound(series_description) > 2 Then
                ' i is still 0 here because the first pass never changed it, and the loop steps it
                ' by two before use. With UBound 4 the loop reaches i = 4, the last entry.
                While i < UBound(series_description) - 1
                    Dim new_series1b As New Series
                    Dim new_series2b As New Series
                    Dim tempbox_local As New LegendBox
                    ' Each area gets a clone of the main legend box rather than sharing the main
                    ' one.
                    tempbox_local = CType(the_chart.LegendBox.Clone, LegendBox)
                    ' Point counts restart per area, so each description gets its own cap of 100
                    ' points per series.
                    odd_even = 0
                    odd_even2 = 0

                    i = i + 2
                    new_series1b.Name = "mätpunkter, " + series_description(i) + ", TO:" + strorder1
                    new_series2b.Name = "mätpunkter, " + series_description(i) + ", TO:" + strorder2

                    Dim new_area As New ChartArea

                    ' Both counters restart because every area reads the table again from its
                    ' first row.
                    date_pos = 0
                    j = 0
                    For Each row As DataRow In Report.Tables(0).Rows
                        Dim new_element As New Element()

                        new_element.YValue = Report.Tables(0).Rows(j).Item(series_description(i))
                        new_element.XDateTime = Report.Tables(0).Rows(j).Item("trans_time")
                        If date_pos Mod 15 = 0 Then
                            Dim axistick_temp As New AxisTick()
                            axistick_temp.Value = Report.Tables(0).Rows(j).Item("trans_time")
                            axistick_temp.Label.Text = axistick_temp.Value.ToString
                        End If
                        ' Uses the per-area counts, so cycle numbers restart at 1 in each area.
                        new_element.ToolTip = "Y:" & new_element.YValue & vbNewLine & "X:" & new_element.XDateTime.ToString & vbNewLine & "Cykel " & If(last_date = CStr(Report.Tables(0).Rows(j).Item("p_order")), odd_even, odd_even2) + 1 & " i serien."
                        date_pos = date_pos + 1
                        If last_date = Report.Tables(0).Rows(j).Item("p_order") Then
                            If odd_even < 100 Then
                                new_series1b.AddElements(new_element)
                                odd_even = odd_even + 1
                            End If
                        Else
                            If odd_even2 < 100 Then
                                new_series2b.AddElements(new_element)
                                odd_even2 = odd_even2 + 1
                            End If
                        End If
                        j = j + 1
                    Next
                    new_area.Title = series_description(i)
                    new_area.LegendBox = tempbox_local
                    new_area.SeriesCollection.Add(new_series1b)
                    new_area.SeriesCollection.Add(new_series2b)

                    new_area.TitleBox.Position = TitleBoxPosition.FullTopCentered
                    ' Areas are appended in the order of the descriptions they plot.
                    the_chart.ExtraChartAreas.Add(new_area)
                End While
            End If

            ' Styling is applied only after all areas exist, and the chart is then refreshed a
            ' second time to show it.
            the_chart.Use3D = False
            the_chart.XAxis.ClusterColumns = False
            the_chart.DefaultSeries.DefaultElement.Transparency = 0
            the_chart.DefaultSeries.Line.Width = 1
            the_chart.DefaultSeries.Line.DashStyle = DashStyle.Solid
            the_chart.DefaultSeries.Type = SeriesType.Spline
            the_chart.RefreshChart()

        Catch ex As Exception
            ' Only the message is logged and the exception is not rethrown, so the caller sees a
            ' normal return.
            logg("Errors occurred in update_process_values_100_100_analysis_axis_eTouch message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one labelled extra tick every 4 positions from 0 through days * 24, and labels each
    ''' with a date and an hour of 00, 04, 08, 12, 16 or 20. Example: days = 1 gives 7 ticks, from
    ''' the start date at 00:00 up to 20:00, then the next day at 00:00 for position 24. days = 0
    ''' gives a single tick and a negative value gives none. An unparseable start_date throws from
    ''' the conversion and, with no Try here, reaches the caller.
    ''' </summary>
    Public Sub time_axis_analysis_labels_eTouch(ByVal the_chart As Chart, ByVal start_date As String, ByVal days As Integer)
        Dim temp_date As Date
        Dim temp_date2 As Date
        Dim temp_date3 As Date
        Dim hours As Integer
        Dim extraticks As Integer

        Dim hour_string As String
        ' Hour shown on the label; it steps by 4 along with the position and goes back to 0 at
        ' each day boundary.
        Dim date_quarter As Integer = 0

        ' Kept unchanged as the base that every day offset is added to.
        temp_date3 = CType(start_date, Date)
        ' Date printed on the labels until the first day boundary.
        temp_date = CType(start_date, Date)

        hours = days * 24
        extraticks = 0
        While extraticks <= hours
            ' Each boundary adds its own multiple of days to start_date rather than to the
            ' previous label, and resets the hour to 00. Offsets 24 through 168 are checked one
            ' by one, and later whole days by a general check.
            If extraticks = 24 Then
                temp_date2 = DateAdd(DateInterval.Day, 1, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            If extraticks = 24 * 2 Then
                temp_date2 = DateAdd(DateInterval.Day, 2, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If


            If extraticks = 24 * 3 Then
                temp_date2 = DateAdd(DateInterval.Day, 3, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            If extraticks = 24 * 4 Then
                temp_date2 = DateAdd(DateInterval.Day, 4, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            If extraticks = 24 * 5 Then
                temp_date2 = DateAdd(DateInterval.Day, 5, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            If extraticks = 24 * 6 Then
                temp_date2 = DateAdd(DateInterval.Day, 6, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            If extraticks = 24 * 7 Then
                temp_date2 = DateAdd(DateInterval.Day, 7, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If

            ' Covers day 8 onward; for example extraticks 192 adds 192 \ 24 = 8 days. Offsets up
            ' to 168 fail the first test and are left to the checks above.
            If extraticks > 24 * 7 And extraticks Mod 24 = 0 Then
                temp_date2 = DateAdd(DateInterval.Day, extraticks \ 24, temp_date3)
                temp_date = CType(temp_date2.ToString, Date)
                date_quarter = 0
            End If
            ' Pads single digits so the labels read 00:00, 04:00 and 08:00, while 12, 16 and 20
            ' need no padding.
            If date_quarter < 10 Then
                hour_string = "0" & date_quarter.ToString & ":00"
            Else
                hour_string = date_quarter.ToString & ":00"
            End If
            Dim axistick_temp As AxisTick
            ' The tick value is the hour offset itself, and the label text carries the date.
            axistick_temp = New AxisTick(extraticks)
            axistick_temp.Label.Text = CStr(temp_date) & " " & hour_string
            the_chart.XAxis.ExtraTicks.Add(axistick_temp)
            date_quarter = date_quarter + 4
            ' The step must divide 24 so that positions land exactly on the day boundaries checked
            ' above; with a step of 5, the boundary at 24 would be skipped.
            extraticks = extraticks + 4 ' 4 for quarters
        End While
        the_chart.RefreshChart()
    End Sub

    ''' <summary>
    ''' Runs once per tab change. It records the tab, stops the warning flash when another tab is
    ''' chosen, and does the setup for the newly selected tab. It then shows a slide on the info
    ''' page and lays out the pallet quantity boxes whichever tab was chosen.
    ''' </summary>
    Private Sub tabeTouch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabeTouch.SelectedIndexChanged
        ' Any exception ends the handler and is logged, which also skips the pallet layout step below.
        Try
            strTab_selected = ""
            strTab_selected = tabeTouch.SelectedTab.Name

            ' The flash timer is switched off on any tab other than tabpWarning, and nothing in
            ' this handler switches it back on.
            If strTab_selected <> "tabpWarning" And tmrFlash_warning.Enabled = True Then
                tmrFlash_warning.Enabled = False
            End If
            Select Case tabeTouch.SelectedTab.Name
                Case "tabpStart_order_by_parts"
                    If special_function345_status = "active" Then
                        txtStart_order_by_parts_quantity.Text = 1
                    End If
                Case "tabpStart_order_location"
                    btnStart_order_location_ok.Enabled = True
                Case "tabpPallet"
                    ' When SF285 and SF340 are both active, both run and SF340's suggested
                    ' quantity is the one left in the box.
                    If special_function285_status = "active" Then
                        txtPallet_flag_prod_qty.Text = get_sf285_suggested_qty(strLast_part_no_selected)
                        txtPallet_flag_prod_qty.Focus()
                    End If

                    If special_function340_status = "active" Then
                        txtPallet_flag_prod_qty.Text = get_sf340_suggested_qty(strLast_card_no_selected)
                        txtPallet_flag_prod_qty.Focus()
                    End If
                Case "tabpMan_at_machine"
                    If special_function281_status = "active" Then
                        setup_SF281_buttons(False)
                    Else
                        setup_SF281_buttons(True)
                    End If
                Case "tabpRunning_orders"
                    ' Running orders sets this flag and the order tab clears it.
                    bolBack_to_running_orders = True
                    clear_selection()
                Case "tabpStop_text"
                    txtStop_reason_text.Focus()
                Case "tabpOrder"
                    bolBack_to_running_orders = False
                    update_planned_and_running_orders()
                    reset_planned_order_sorting_timer()
                    ' Opening the order tab clears the attention marker that Case Else sets.
                    strEtouch_wants_attention = ""
                    clear_selection()
                    clear_last_selected()
                    reposition_ucSF238()
                Case "tabpHistorical_orders"
                    clear_selection()
                    clear_last_selected()
                Case "tabpSF99_planned_orders"
                    ' The database read happens only when the held set is not valid, but the
                    ' reload button's handler is called on every visit, with no sender.
                    If ds_is_valid(dsP_order) = False Then
                        read_planned_orders(True, False)
                    End If
                    btnSF99_reload_planned_orders_Click(Nothing, Nothing)

                Case "tabpEmployee"
                    set_employee()
                    eTouch_force_refresh()
                Case "tabpReport_scrap"
                    lblReport_scrap_wo.Text = ""
                    assign_scrap_info()
                    lstScrap_reason.Focus()
                ' Listed with no action so that this tab does not reach Case Else and is not
                ' recorded as wanting attention.
                Case "tabpCavities"

                Case "tabpGood_qty"
                    txtGood_qty_number.Text = ""
                Case "tabpStop_reason_history"
                    If bolSUO Then
                        btnHide_short_stops.Visible = False
                        bolShow_short_stops = True
                        set_show_short_stop_backgroundcolor()
                    Else
                        btnHide_short_stops.Visible = True
                    End If
                Case "tabpSettings"
                    ' Shows the web service URL between two translated texts.
                    lblWS_status.Text = tlFensavo.Tl(5286) & " : " & vbNewLine & objws.Url & vbNewLine & tlFensavo.Tl(5287)
                Case "tabpStopreason_group"
                    bolForce_text_flag_for_stopreason = False
                Case "tabpAlternative_startpage"

                    ' The control is built and wired only on the first visit; later visits only
                    ' show it again, so its handlers are attached once.
                    If special_function336_status = "active" Then
                        default_page = "tabpAlternative_startpage"
                        tsbtnSF336.Visible = True
                        tsbtnSF336_sep.Visible = True
                        If Not IsNothing(objSF336) Then
                            objSF336.Visible = True
                        Else
                            objSF336 = New ucSF336()
                            ' Form events are forwarded to the new control, and the control's
                            ' external events are routed back to handlers on the form.
                            AddHandler evteTouch_stopreason_text_changed, AddressOf objSF336.eTouch_stop_text_changed
                            AddHandler evteTouch_shiftcode_updated, AddressOf objSF336.eTouch_shiftcode_updated
                            AddHandler evtEtouch_machine_status_updated, AddressOf objSF336.eTouch_machine_status_changed
                            AddHandler evtEtouch_running_orders_updated, AddressOf objSF336.running_orders_changed
                            AddHandler evteTouch_parameters_loaded, AddressOf objSF336.eTouch_parameters_changed
                            AddHandler objSF336.extevteTouch_end_order, AddressOf external_end_order
                            AddHandler objSF336.extevteTouch_start_order_by_part, AddressOf external_start_order_by_part
                            AddHandler objSF336.extevteTouch_selection_performed, AddressOf external_selection_performed
                            AddHandler objSF336.extevteTouch_code_stopreason_external, AddressOf external_code_stopreason

                            tabpAlternative_startpage.Controls.Add(objSF336)
                            objSF336.Size = New System.Drawing.Size(807, 665)
                            objSF336.Location = New System.Drawing.Point(0, 0)
                            objSF336.Dock = System.Windows.Forms.DockStyle.Fill
                            objSF336.Visible = True
                            read_parameters_from_db()
                        End If
                    End If

                    ' Unlike SF336, SF270 reloads its SQL values and is refreshed on every visit,
                    ' and an existing control is only pointed at the current machine_id.
                    If special_function270_status = "active" Then
                        If Not IsNothing(objSF270) Then
                            objSF270.shown_machine_id = machine_id
                        Else
                            objSF270 = New ucSF270(7, machine_id)
                            AddHandler objSF270.evtCode_stop_externally, AddressOf code_stop_externally
                            tabpAlternative_startpage.Controls.Add(objSF270)


                            objSF270.Location = New System.Drawing.Point(0, 0)
                            objSF270.Dock = System.Windows.Forms.DockStyle.Fill
                            objSF270.shown_machine_id = machine_id
                        End If
                        objSF270.LoadSqlValues()
                        objSF270.Refresh()
                        objSF270.Visible = True
                        objSF270.pbStatus_image.Refresh()
                    End If

                    ' Lets pending paint and layout messages for the new controls run before the
                    ' handler continues.
                    Application.DoEvents()
                Case Else
                    ' Reached only by tabs without their own Case, including tabpInfo_page, which
                    ' is also handled after the Select.
                    strEtouch_wants_attention = tabeTouch.SelectedTab.Name
                    ' With SF270 switched off, moving to such a tab disposes its control and drops
                    ' the reference, so a new one is built if the status is later active.
                    If special_function270_status = "" Then
                        If Not IsNothing(objSF270) Then
                            If Not objSF270.IsDisposed Then
                                objSF270.Dispose()
                            End If
                            objSF270 = Nothing
                        End If
                    End If


            End Select
            If tabeTouch.SelectedTab.Name = "tabpInfo_page" Then
                show_slide()
            End If

            ' Runs on every tab change, not only for the pallet tab. With SF109 active,
            ' r_insatser(1) chooses 1, 2 or 3 visible boxes per quantity at width 85, and any
            ' other value leaves the layout as it was. Without SF109, each quantity gets one box
            ' 240 wide and the extra boxes are hidden.
            If special_function109_status = "active" Then
                Select Case r_insatser(1)
                    Case 1
                        txtPallet_flag_prod_qty.Size = New Point(85, 35)
                        txtPallet_flag_prod_qty_2.Visible = False
                        txtPallet_flag_prod_qty_3.Visible = False

                        txtPallet_flag_good_qty.Size = New Point(85, 35)
                        txtPallet_flag_good_qty_2.Visible = False
                        txtPallet_flag_good_qty_3.Visible = False

                        txtPallet_flag_scrap_qty.Size = New Point(85, 35)
                        txtPallet_flag_scrap_qty_2.Visible = False
                        txtPallet_flag_scrap_qty_3.Visible = False

                    Case 2
                        txtPallet_flag_prod_qty.Size = New Point(85, 35)
                        txtPallet_flag_scrap_qty.Size = New Point(85, 35)
                        txtPallet_flag_good_qty.Size = New Point(85, 35)

                        txtPallet_flag_prod_qty_2.Visible = True
                        txtPallet_flag_good_qty_2.Visible = True
                        txtPallet_flag_scrap_qty_2.Visible = True

                        txtPallet_flag_good_qty_3.Visible = False
                        txtPallet_flag_scrap_qty_3.Visible = False
                        txtPallet_flag_prod_qty_3.Visible = False
                    Case 3
                        txtPallet_flag_prod_qty.Size = New Point(85, 35)
                        txtPallet_flag_scrap_qty.Size = New Point(85, 35)
                        txtPallet_flag_good_qty.Size = New Point(85, 35)

                        txtPallet_flag_prod_qty_2.Visible = True
                        txtPallet_flag_prod_qty_3.Visible = True

                        txtPallet_flag_good_qty_2.Visible = True
                        txtPallet_flag_good_qty_3.Visible = True

                        txtPallet_flag_scrap_qty_2.Visible = True
                        txtPallet_flag_scrap_qty_3.Visible = True

                    Case Else

                End Select
            Else
                txtPallet_flag_prod_qty.Size = New Point(240, 35)
                txtPallet_flag_prod_qty_2.Visible = False
                txtPallet_flag_prod_qty_3.Visible = False

                txtPallet_flag_good_qty.Size = New Point(240, 35)
                txtPallet_flag_good_qty_2.Visible = False
                txtPallet_flag_good_qty_3.Visible = False

                txtPallet_flag_scrap_qty.Size = New Point(240, 35)
                txtPallet_flag_scrap_qty_2.Visible = False
                txtPallet_flag_scrap_qty_3.Visible = False

            End If

        Catch ex As Exception
            logg("Errors occurred in tabeTouch_SelectedIndexChanged, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Shrinks the tab control by one pixel and then restores it, letting messages run after each
    ''' step, so its contents lay out again while the final width is unchanged.
    ''' </summary>
    Private Sub eTouch_force_refresh()
        Try
            tabeTouch.Size = New Point(tabeTouch.Size.Width - 1, tabeTouch.Size.Height)
            Application.DoEvents()
            tabeTouch.Size = New Point(tabeTouch.Size.Width + 1, tabeTouch.Size.Height)
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in eTouch_force_refresh, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Switches to the warning tab only from the order or overview tabs and does nothing on any
    ''' other tab. The tab change raises tabeTouch_SelectedIndexChanged, which leaves the flash
    ''' timer running because the new tab is tabpWarning.
    ''' </summary>
    Private Sub show_warning()
        Try
            Select Case tabeTouch.SelectedTab.Name
                Case "tabpOrder"
                    tabeTouch.SelectTab(tabpWarning)

                Case "tabpOverview"
                    tabeTouch.SelectTab(tabpWarning)

                Case Else

            End Select
        Catch ex As Exception
            logg("errors occurred in tabeTouch_SelectedIndexChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtConsumption_tool_manuell_tool_desc_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
