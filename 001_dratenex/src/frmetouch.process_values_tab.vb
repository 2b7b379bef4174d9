' Runs the process values tab and the historical orders statistics of the touch form. Main screen
' labels for produced quantity, remaining quantity, remaining time and ready time are copied into
' the process values heading by TextChanged handlers. A real change in quantity can rebuild the
' charts or raise a running orders reload event. update_process_values_tab reads up to four chart
' definitions for the current machine from the web service, then fills or hides the four chart
' groups, and callers always follow it with recalc_process_info_values. The statistics handlers
' disable back_to_main_tab while they run and turn it back on in a Finally block.
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTabbedMdi
Imports Okuma.ToolDataSystem
Imports DevExpress.XtraGrid
Imports dratenex.Touch.printing
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports System.Linq
Imports dratenex.Touch.OpcController
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports DevExpress.DataAccess.Excel
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports System.Web.Services
Imports dratenex.frmetouch.Var_set
Imports DevExpress.XtraBars
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win
Imports dratenex.Touch
Imports DevExpress.Data
Imports dotnetCHARTING
Imports DevExpress.XtraReports.UI
Imports DevExpress
Imports dorvario
Imports DevExpress.XtraRichEdit
Imports System.Windows
Imports DevExpress.Utils

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a process value chart for the order selected in the historical orders grid. The
    ''' operator first picks process values in a grid dialog, then enters how many records to fetch,
    ''' with 200 as the default. The analysis result is then drawn. Every failure is logged and ends
    ''' the handler, including a record count that is not a number.
    ''' </summary>
    Private Sub btnStat_process_logg_from_grid_Click(sender As Object, e As EventArgs) Handles btnStat_process_logg_from_grid.Click
        Dim ds_from_selected_order As New DataSet
        Dim keys As New ArrayList
        Dim captions As New ArrayList
        Dim frm_num As New frmKeyboard
        Dim valid_column_values As String = ""
        Dim strPart() As String
        Dim iNo_of_records_to_return As Integer = 200
        Dim p_order_no As String = ""

        Try
            ' Disabled while the dialogs are open. The Finally block enables it again on every
            ' exit path, including the Exit Sub below when no row is selected.
            back_to_main_tab.Enabled = False

            If dgvStatistics_historical_orders.SelectedRows.Count > 0 Then
                ' The work order number of the first selected row picks the order to analyse. With
                ' no selection, a message is shown and nothing else runs.
                p_order_no = dgvStatistics_historical_orders.SelectedRows(0).Cells("work_order_no").Value
            Else
                MsgBox(tlFensavo.Tl(1230), MsgBoxStyle.Information, "Fensavo eTouch")
                Exit Sub
            End If

            ' When a proxy is in use, objws is replaced before any of the web service calls below.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' This dataset lists the process values set up for the machine; it supplies the
            ' choices shown in the grid dialog that follows.
            ds_from_selected_order = objws.fensavo_get_process_values(StrCompany_id, StrCompany_key, strMachine_id)


            ' Key columns and caption columns handed to the grid selection dialog.
            keys.Add("process_value")
            keys.Add("mapped_name")

            captions.Add("process_value")

            frm_num.show_input_form(valid_column_values, "tabpInput_choose_multiple_by_grid", tlFensavo, , , 200, "Fensavo - eTouch", tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(1659)), 0 _
                          , 0, ds_from_selected_order, , keys, captions)



            ' The chosen values are read back from valid_column_values and split on colons into
            ' strPart. This must happen before the same variable is reused for the record count
            ' prompt below.
            strPart = divide(valid_column_values, ":")

            'get no of records to return
            Dim frm_num_rec As New frmKeyboard
            ' The second prompt asks for the number of records and offers "200" as its default
            ' text.
            frm_num_rec.show_input_form(valid_column_values, "tabpInput_numeric_only", tlFensavo, , , 200, tlFensavo.Tl(4060), tlFensavo.Tl(7144), 0 _
            , 1000, Nothing, , , , "200")

            ' A non-numeric answer throws, so the Catch logs it and no chart is drawn. A numeric
            ' answer such as 150 replaces the default of 200.
            If IsNumeric(valid_column_values) = True Then
                iNo_of_records_to_return = valid_column_values
            Else
                Throw New Exception("Invalid value supplied for number of records to return.")
            End If

            ' The process data table, the selected order number, the chosen process values and the
            ' record count together decide which rows come back for the chart.
            ds_from_selected_order = objws.fensavo_running_order_cadas_analysis(StrCompany_id, StrCompany_key, strMachine_id, objProc_value.ProcessDataTable, p_order_no, strPart, iNo_of_records_to_return)

            ' Draws the returned rows for the chosen process values, labelled with the running
            ' order taken from r_porder(1).
            eTouch_running_order_cadas_analysis_chart(ds_from_selected_order, strPart, r_porder(1))
        Catch ex As Exception
            logg("Errors occurred in btnStat_process_logg_click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True

        End Try
    End Sub

    ''' <summary>
    ''' Button scroll for the statistics historical orders grid.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnStatistics_order_scroll_Click(sender As Object, e As EventArgs) Handles btnStatistics_order_scroll_left_cell.Click, btnStatistics_order_scroll_first_cell.Click, btnStatistics_order_scroll_right_cell.Click, btnStatistics_order_scroll_last_cell.Click
        back_to_main_tab.Enabled = False

        Try
            ' An empty grid has nothing to scroll. Exit Sub still passes through Finally, so
            ' back_to_main_tab is enabled again.
            If dgvStatistics_historical_orders.Rows.Count = 0 Then
                Exit Sub
            End If

            If dgvStatistics_historical_orders.SelectedRows.Count > 0 Then
                Dim row = dgvStatistics_historical_orders.SelectedRows(0)
            Else
                Dim row = dgvStatistics_historical_orders.Rows(0)
            End If

            ' The clicked button is identified by its Name. First jumps to column 2, last jumps to
            ' the final column, and left and right move one column. Stepping past either edge sets
            ' an index out of range; the empty Catch discards the resulting exception, so the
            ' click has no effect.
            Select Case sender.name.ToString
                Case "btnStatistics_order_scroll_first_cell"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex = 2
                Case "btnStatistics_order_scroll_left_cell"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex = dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex - 1
                Case "btnStatistics_order_scroll_right_cell"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex = dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex + 1
                Case "btnStatistics_order_scroll_last_cell"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingColumnIndex = dgvStatistics_historical_orders.Columns.Count - 1
            End Select

        Catch ex As Exception
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Button scroll for the statistics historical orders grid.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnStatistics_order_scroll_row(sender As Object, e As EventArgs) Handles btnStatistics_order_scroll_down_row.Click, btnStatistics_order_scroll_up_row.Click, btnStatistics_order_scroll_first_row.Click, btnStatistics_order_scroll_last_row.Click
        back_to_main_tab.Enabled = False

        Try
            ' Works like the column handler: first row is 0, last row is Rows.Count - 1, and up
            ' and down move one row. Pressing up at row 0 gives -1, and with no rows even first
            ' row is out of range. Both raise an exception that the empty Catch discards.
            Select Case sender.name.ToString
                Case "btnStatistics_order_scroll_first_row"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex = 0
                Case "btnStatistics_order_scroll_up_row"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex = dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex - 1
                Case "btnStatistics_order_scroll_down_row"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex = dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex + 1
                Case "btnStatistics_order_scroll_last_row"
                    dgvStatistics_historical_orders.FirstDisplayedScrollingRowIndex = dgvStatistics_historical_orders.Rows.Count - 1
            End Select

        Catch ex As Exception
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Opens the process values viewer modally for the last selected card on this machine, at the
    ''' same size as this form. It is disposed after the dialog closes, and any error is silently
    ''' ignored.
    ''' </summary>
    Private Sub statistics_menu_processdata_Click(sender As Object, e As EventArgs) Handles statistics_menu_processdata.Click
        Dim frm_process_value As New frmShow_process_values

        Try
            frm_process_value.card_no = strLast_card_no_selected
            frm_process_value.app_starting_me = "eTouch"
            frm_process_value.machine_id = strMachine_id
            frm_process_value.Size = Me.Size
            frm_process_value.ShowDialog()
            frm_process_value.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbtnProcess_values_Click(sender As Object, e As EventArgs) Handles tsbtnProcess_values.Click
        Try
            ' The charts are rebuilt first, then the calculated values, then the heading. The tab
            ' is selected only after that, so it shows current data when it appears.
            update_process_values_tab()
            recalc_process_info_values()
            update_process_value_heading()

            tabeTouch.SelectTab(tabpProcess_values)
        Catch ex As Exception
            logg("Errors occurred in tsbtnProcess_values_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Update the heading for the process values
    ''' </summary>
    Private Sub update_process_value_heading()
        Try
            ' Without a current part number, all six heading labels are cleared.
            If Not IsNothing(r_part_no) Then
                ' Each label is written only when its text differs, so an unchanged value raises
                ' no TextChanged event and causes no repaint. A numeric field copies the main
                ' screen label only when that label holds a number and is blank otherwise; for
                ' example "---" becomes an empty string. The ready time is copied only when it
                ' parses as a date.
                If Not lblProcess_values_part_no_value.Text = IIf(IsNothing(r_part_no), "", r_part_no(1)) Then lblProcess_values_part_no_value.Text = IIf(IsNothing(r_part_no), "", r_part_no(1))
                If Not lblProcess_values_part_description_value.Text = IIf(IsNothing(r_part_description), "", r_part_description(1)) Then lblProcess_values_part_description_value.Text = IIf(IsNothing(r_part_description), "", r_part_description(1))

                If Not lblProcess_values_good_qty_value.Text = IIf(Not IsNumeric(lbl_prod_qty_order.Text), "", lbl_prod_qty_order.Text) Then lblProcess_values_good_qty_value.Text = IIf(Not IsNumeric(lbl_prod_qty_order.Text), "", lbl_prod_qty_order.Text)
                If Not lblProcess_values_remaining_qty_value.Text = IIf(Not IsNumeric(lbl_stop_today.Text), "", lbl_stop_today.Text) Then lblProcess_values_remaining_qty_value.Text = IIf(Not IsNumeric(lbl_stop_today.Text), "", lbl_stop_today.Text)
                If Not lblProcess_values_rem_time_value.Text = IIf(Not IsNumeric(lbl_rem_time_order.Text), "", lbl_rem_time_order.Text) Then lblProcess_values_rem_time_value.Text = IIf(Not IsNumeric(lbl_rem_time_order.Text), "", lbl_rem_time_order.Text)
                If Not lblProcess_values_calc_order_ready_value.Text = IIf(Not IsDate(lbl_calc_order_ready.Text), "", lbl_calc_order_ready.Text) Then lblProcess_values_calc_order_ready_value.Text = IIf(Not IsDate(lbl_calc_order_ready.Text), "", lbl_calc_order_ready.Text)
            Else
                lblProcess_values_part_no_value.Text = ""
                lblProcess_values_part_description_value.Text = ""

                lblProcess_values_good_qty_value.Text = ""
                lblProcess_values_remaining_qty_value.Text = ""
                lblProcess_values_rem_time_value.Text = ""
                lblProcess_values_calc_order_ready_value.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in update_process_value_heading, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The following section will check if any information is different and should be updated.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl_prod_qty_order_TextChanged(sender As Object, e As EventArgs) Handles lbl_prod_qty_order.TextChanged
        ' While bolApp_started is False, text changes are ignored entirely, so even the scrap
        ' label copy below is skipped.
        If bolApp_started = False Then Exit Sub


        Try
            lblScrap_good_qty.Text = lbl_prod_qty_order.Text

            ' The heading update and chart rebuild below run only when special function 65 is
            ' active. The scrap quantity copy above runs regardless.
            If Not special_function65_status = "active" Then Exit Sub

            ' The heading copy is skipped while no quantity has been recorded yet, that is while
            ' iLast_known_prod_qty_order is 0.
            If Not iLast_known_prod_qty_order = 0 Then lblProcess_values_good_qty_value.Text = lbl_prod_qty_order.Text

            ' Charts are rebuilt only for a real new quantity; "0", "---", blank text and the last
            ' recorded value are all skipped. Example: with 40 recorded, a change to "41" stores
            ' 41 and rebuilds the charts. A later change to "---" and then back to "41" rebuilds
            ' nothing.
            If Not lbl_prod_qty_order.Text = "0" And Not lbl_prod_qty_order.Text = "---" And Not Trim(lbl_prod_qty_order.Text) = "" And Not iLast_known_prod_qty_order = lbl_prod_qty_order.Text Then
                If IsNumeric(lbl_prod_qty_order.Text) Then iLast_known_prod_qty_order = lbl_prod_qty_order.Text
                update_process_values_tab()
                recalc_process_info_values()
            End If

        Catch ex As Exception
            logg("Errors occurred in lbl_prod_qty_order_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub lbl_rem_time_order_TextChanged(sender As Object, e As EventArgs) Handles lbl_rem_time_order.TextChanged
        Try
            lblProcess_values_rem_time_value.Text = lbl_rem_time_order.Text

        Catch ex As Exception
            logg("Errors occured in lbl_rem_time_order_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub lbl_stop_today_TextChanged(sender As Object, e As EventArgs) Handles lbl_stop_today.TextChanged
        Try
            ' Copies the remaining quantity into the process values heading before deciding
            ' whether running orders need reloading.
            lblProcess_values_remaining_qty_value.Text = lbl_stop_today.Text

            'Here we reload the running orders if there is a remaining qty change on a running order
            If should_running_orders_be_reloaded(lbl_stop_today.Text) Then RaiseEvent evtRunning_orders_reload_required()

        Catch ex As Exception
            logg("Errors occurred in lbl_stop_today_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the remaining quantity text is a number that is both non-zero and
    ''' different from dblLast_read_rem_qty, and then stores that number. Example: with 12 stored,
    ''' "10" returns True and stores 10, and a repeated "10" returns False. "0" or "---" returns
    ''' False and leaves 10 stored, so a later "10" still returns False. A conversion error returns
    ''' True, so a reload happens rather than being missed.
    ''' </summary>
    Private Function should_running_orders_be_reloaded(strRem_qty As String) As Boolean
        Try
            Select Case IsNumeric(strRem_qty)
                Case False
                    should_running_orders_be_reloaded = False
                Case True
                    If Not CDbl(strRem_qty) = 0 AndAlso Not CDbl(strRem_qty) = dblLast_read_rem_qty Then
                        dblLast_read_rem_qty = CDbl(strRem_qty)
                        should_running_orders_be_reloaded = True
                    Else
                        should_running_orders_be_reloaded = False
                    End If
                Case Else
                    should_running_orders_be_reloaded = True
            End Select
        Catch ex As Exception
            should_running_orders_be_reloaded = True
        End Try
    End Function

    Private Sub lbl_calc_order_ready_DoubleClick(sender As Object, e As EventArgs) Handles lbl_calc_order_ready.DoubleClick
        Try
            ' Double-click sets both labels to "---", and their TextChanged handlers copy that
            ' into the heading. It then asks the web service to update the finished date for this
            ' machine; a False result is only logged.
            lbl_rem_time_order.Text = "---"
            lbl_calc_order_ready.Text = "---"
            If Not objws.fensavo_update_finished_date_single_machine(StrCompany_id, StrCompany_key, strMachine_id) Then
                logg("Failed updating finished-time for machine " & strMachine_id)
            End If

        Catch ex As Exception
            logg("Errors occurred in lbl_calc_order_ready_DoubleClick, message : " & ex.Message)
        End Try
    End Sub

    Private Sub lbl_calc_order_ready_TextChanged(sender As Object, e As EventArgs) Handles lbl_calc_order_ready.TextChanged
        Try
            lblProcess_values_calc_order_ready_value.Text = lbl_calc_order_ready.Text

        Catch ex As Exception
            logg("Errors occurred in lbl_calc_order_ready_TextChanged, message : " & ex.Message)
        End Try
    End Sub
    Private Sub lbl_calc_order_ready_Click(sender As Object, e As EventArgs) Handles lbl_calc_order_ready.Click
        Dim valid_column_values As String = ""
        Dim bolValue_accepted As Boolean = False


        Try
            If special_function93_status = "active" Then
                ' Runs only with special function 93 active, and keeps prompting until an answer
                ' is accepted. The keyboard shows "15" as its default text.
                Do Until bolValue_accepted = True
                    Dim frm_num As New frmKeyboard
                    frm_num.show_input_form(valid_column_values, "tabpInput_numeric_only", tlFensavo, , , 200, tlFensavo.Tl(4786), tlFensavo.Tl(4787), 0 _
                                      , 0, Nothing, , , , "15")

                    If IsNumeric(valid_column_values) = True Then
                        valid_column_values = valid_column_values.Replace(".", ",")
                        ' Only whole minutes from 1 to 15 are accepted. Values outside that range
                        ' show a message and prompt again.
                        If CInt(valid_column_values) > 15 Then
                            MsgBox(tlFensavo.Tl(4784), MsgBoxStyle.Information, "Fensavo - eTouch")
                        ElseIf CInt(valid_column_values) < 1 Then
                            MsgBox(tlFensavo.Tl(4785), MsgBoxStyle.Information, "Fensavo - eTouch")
                        ElseIf CInt(valid_column_values) >= 1 And CInt(valid_column_values) <= 15 Then
                            bolValue_accepted = True
                            ' Minutes are converted to milliseconds; for example, 5 gives 300000.
                            tmrSF93.Interval = CInt(valid_column_values) * 60000
                            ' Disabling and then enabling the timer restarts the countdown from
                            ' the new interval.
                            tmrSF93.Enabled = False
                            tmrSF93.Enabled = True
                        End If
                    ElseIf Not IsNumeric(valid_column_values) And Not valid_column_values = "" Then
                        MsgBox(tlFensavo.Tl(1456), MsgBoxStyle.Information, "Fensavo - eTouch")
                    ElseIf valid_column_values = "" Then
                        bolValue_accepted = True
                        tmrSF93.Interval = 900000
                    End If
                Loop
            End If

        Catch ex As Exception
            logg("Errors occurred in lbl_calc_order_ready_Click, message : " & ex.Message)
        End Try
    End Sub
    Private Sub lblRun_goods1_TextChanged(sender As Object, e As EventArgs) Handles lblRun_goods1.TextChanged
    End Sub
    ''' <summary>
    ''' Update the process values tab with new values.
    ''' </summary>
    Private Sub update_process_values_tab()
        Dim ds_graph_values_settings As New DataSet
        Dim arr_process_value_info(1) As String
        Dim arr_process_value_info_2(1) As String
        Dim arr_process_value_info_3(1) As String
        Dim arr_process_value_info_4(1) As String
        ' Indexes 0 to 3 hold the measured values setting for charts 1 to 4. A chart without a
        ' matching row keeps 0.
        Dim arr_measured_values(5) As Integer
        Dim i As Integer = 0

        Try
            ' A single row set holds all chart settings for the machine. Each row is recognised by
            ' its tableName, which combines the chart number with the machine id.
            ds_graph_values_settings = objws.fensavo_get_multitable_process_values(StrCompany_id, StrCompany_key, strMachine_id)

            'Update the graph values from the returned table
            If ds_is_valid(ds_graph_values_settings) Then
                ' For each of the four charts, a "GraphN_<machine>" row supplies fieldname, stored
                ' in element 0 and used to query the data, and value, stored in element 1 and used
                ' as the chart title. A "GraphN_measured_values_<machine>" row supplies the
                ' integer passed to that query. When several rows match, the last one wins.
                ' Example: for machine M7, a row "Graph2_M7" with fieldname "temp" and value
                ' "Temperature" enables chart 2 with the title "Temperature".
                Do While i < ds_graph_values_settings.Tables(0).Rows.Count

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph1_" & strMachine_id Then
                        arr_process_value_info(1) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                        arr_process_value_info(0) = ds_graph_values_settings.Tables(0).Rows(i).Item("fieldname")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph1_measured_values_" & strMachine_id Then
                        arr_measured_values(0) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph2_" & strMachine_id Then
                        arr_process_value_info_2(1) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                        arr_process_value_info_2(0) = ds_graph_values_settings.Tables(0).Rows(i).Item("fieldname")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph2_measured_values_" & strMachine_id Then
                        arr_measured_values(1) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph3_" & strMachine_id Then
                        arr_process_value_info_3(1) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                        arr_process_value_info_3(0) = ds_graph_values_settings.Tables(0).Rows(i).Item("fieldname")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph3_measured_values_" & strMachine_id Then
                        arr_measured_values(2) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph4_" & strMachine_id Then
                        arr_process_value_info_4(1) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                        arr_process_value_info_4(0) = ds_graph_values_settings.Tables(0).Rows(i).Item("fieldname")
                    End If

                    If ds_graph_values_settings.Tables(0).Rows(i).Item("tableName") = "Graph4_measured_values_" & strMachine_id Then
                        arr_measured_values(3) = ds_graph_values_settings.Tables(0).Rows(i).Item("value")
                    End If

                    i = i + 1
                Loop
            End If

            ' A chart is shown only when its fieldname was found and a part is loaded; otherwise
            ' its group box is hidden, so an invalid settings dataset hides all four charts. The
            ' data is fetched by the current card number, then drawn for the running order,
            ' analysed and given its title.
            If Not IsNothing(arr_process_value_info(0)) And Not IsNothing(r_part) Then
                gbpProcess_values_chart_1.Visible = True
                ' ds_graph_values_settings is reused here, because the settings rows are no longer
                ' needed once the loop has finished.
                ds_graph_values_settings = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), arr_process_value_info(0), arr_measured_values(0))
                eTouch_update_process_values_running_order_cadas(chProcess_values_chart_1, ds_graph_values_settings, arr_process_value_info, r_porder(1))
                eTouch_process_values_analysis(chProcess_values_chart_1)

                chProcess_values_chart_1.Title = arr_process_value_info(1)
            Else : gbpProcess_values_chart_1.Visible = False
            End If

            ' Charts 2 to 4 repeat the same steps, each with its own array and measured values
            ' index.
            If Not IsNothing(arr_process_value_info_2(0)) And Not IsNothing(r_part) Then
                gbpProcess_values_chart_2.Visible = True
                ds_graph_values_settings = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), arr_process_value_info_2(0), arr_measured_values(1))
                eTouch_update_process_values_running_order_cadas(chProcess_values_chart_2, ds_graph_values_settings, arr_process_value_info_2, r_porder(1))
                eTouch_process_values_analysis(chProcess_values_chart_2)

                chProcess_values_chart_2.Title = arr_process_value_info_2(1)
            Else : gbpProcess_values_chart_2.Visible = False
            End If

            If Not IsNothing(arr_process_value_info_3(0)) And Not IsNothing(r_part) Then
                gbpProcess_values_chart_3.Visible = True
                ds_graph_values_settings = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), arr_process_value_info_3(0), arr_measured_values(2))
                eTouch_update_process_values_running_order_cadas(chProcess_values_chart_3, ds_graph_values_settings, arr_process_value_info_3, r_porder(1))
                eTouch_process_values_analysis(chProcess_values_chart_3)

                chProcess_values_chart_3.Title = arr_process_value_info_3(1)
            Else : gbpProcess_values_chart_3.Visible = False
            End If

            If Not IsNothing(arr_process_value_info_4(0)) And Not IsNothing(r_part) Then
                gbpProcess_values_chart_4.Visible = True
                ds_graph_values_settings = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), arr_process_value_info_4(0), arr_measured_values(3))
                eTouch_update_process_values_running_order_cadas(chProcess_values_chart_4, ds_graph_values_settings, arr_process_value_info_4, r_porder(1))
                eTouch_process_values_analysis(chProcess_values_chart_4)

                chProcess_values_chart_4.Title = arr_process_value_info_4(1)
            Else : gbpProcess_values_chart_4.Visible = False
            End If

        Catch ex As Exception
            logg("Errors occurred in update_process_values_tab, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnProcess_values_settings_Click(sender As Object, e As EventArgs) Handles btnProcess_values_settings.Click
        Dim frm_Process_values_conf As New frmProcess_values_config

        Try
            frm_Process_values_conf.machine_id = strMachine_id
            ' Opens the configuration dialog for this machine modally. Charts and calculated
            ' values are rebuilt only when the dialog reports update_needed, and the dialog is
            ' disposed afterwards.
            frm_Process_values_conf.ShowDialog()

            If frm_Process_values_conf.update_needed Then
                update_process_values_tab()
                recalc_process_info_values()
            End If
            frm_Process_values_conf.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnProcess_values_settings_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub lbl_prod_qty_order_Click(sender As Object, e As EventArgs) Handles lbl_prod_qty_order.Click

    End Sub


End Class
