' Keeps the process values tab of frmetouch in step with the good quantity count shown on that
' tab. When the good quantity label's text changes, the TextChanged handler uses the new count,
' iLast_known_prod_qty_order and r_porder(1) to decide whether to refresh the tab and its
' statistics or to blank it. recalc_process_info_values fetches one row of per-chart statistics
' through objws and writes max, min, average, upper bound, lower bound, cp and cpk for charts 1 to
' 4 into labels, rounding numeric values to two decimals and showing "---" for nulls.
' clear_process_values_info empties the order and statistic labels and forces a repaint. The three
' working methods each catch their own exceptions and pass them to logg, so no failure here
' reaches the caller.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.Images
Imports DevExpress.XtraReports
Imports DevExpress.Pdf
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports BL = DevExpress.XtraScheduler.Localization
Imports System.Net.Sockets
Imports System.Net.Http
Imports System.Media
Imports OpcLabs.EasyOpc.UA


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Empty handler: clicking the good quantity label does nothing, and everything tied to this
    ''' label happens in its TextChanged handler below.
    ''' </summary>
    Private Sub lblProcess_values_good_qty_value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProcess_values_good_qty_value.Click

    End Sub
    ''' <summary>
    ''' Fires on every change of the good quantity label's text, including the reset to "" made by
    ''' clear_process_values_info. Four nested checks must all pass before anything happens: the
    ''' application is started, special function 65 is "active", the text is numeric, and the
    ''' process values tab is the one on screen.
    ''' </summary>
    Private Sub lblProcess_values_good_qty_value_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProcess_values_good_qty_value.TextChanged
        ' Until bolApp_started is True every text change is ignored, so values set to this label
        ' while it is False never trigger a refresh or a clear.
        If bolApp_started = True Then
            Try
                ' special_function65_status must equal the string "active"; any other value,
                ' including Nothing, which compares as an empty string, turns the whole handler
                ' off.
                If special_function65_status = "active" Then
                    ' IsNumeric guards the CDbl and CType conversions below, so blank or
                    ' non-numeric text such as "" or "---" skips all work instead of throwing.
                    If IsNumeric(lblProcess_values_good_qty_value.Text) Then
                        ' The tab is matched by its Name string, so renaming tabpProcess_values in
                        ' the designer would stop both the refresh and the clearing from ever
                        ' running.
                        If tabeTouch.SelectedTab.Name = "tabpProcess_values" Then
                            '   --- here the process values info needs to be recalculated data needs to be refreshed.
                            If CDbl(lblProcess_values_good_qty_value.Text) > 0 And iLast_known_prod_qty_order <> CType(lblProcess_values_good_qty_value.Text, Double) Then
                                ' A refresh runs only for a positive count that differs from
                                ' iLast_known_prod_qty_order. For example, text "120" with a last
                                ' known 118 refreshes, text "118" with 118 does nothing, and text
                                ' "0" never refreshes here and moves on to the clearing check.
                                ' update_process_values_tab runs first, then
                                ' recalc_process_info_values rewrites the statistic labels from a
                                ' fresh query.
                                update_process_values_tab()
                                recalc_process_info_values()
                            End If
                            '   --- here the process values info can be cleared since no active order.
                            If CDbl(lblProcess_values_good_qty_value.Text) = 0 And r_porder(1) = "" Then
                                ' This branch handles a count of 0 with an empty r_porder(1),
                                ' meaning no active order. It blanks the panel through
                                ' clear_process_values_info instead of fetching new values.
                                ' Because "And" does not short-circuit, r_porder(1) is read even
                                ' when the count is nonzero, so a short r_porder array throws into
                                ' the Catch below.
                                clear_process_values_info()
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                ' An exception thrown anywhere in the checks, such as a failed conversion, or one
                ' escaping the called routines, is logged with this handler's name and swallowed,
                ' so the form keeps running.
                logg("Errors occurred in lblProcess_values_good_qty_value_TextChanged" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Queries the current process statistics for this machine and copies them into 28 labels, four
    ''' charts by seven measures. Only row 0 of table 0 is read, and any further rows are ignored.
    ''' Each label gets the same two steps: first the raw column value, or "---" for DBNull, then,
    ''' if that text is numeric, the value rounded to two decimals.
    ''' </summary>
    Private Sub recalc_process_info_values()
        ' The new DataSet is replaced at once by what the call on the next line returns, so its
        ' own contents are never read.
        Dim dsP As New DataSet
        Try
            ' The query is keyed by StrCompany_id, StrCompany_key and strMachine_id. Every column
            ' read below, max_graph1 through cpk_graph4, must exist in the returned table: a
            ' missing one throws and jumps to the Catch, leaving the labels already written
            ' updated and the rest unchanged.
            dsP = objws.fensavo_get_current_process_info_values_3_0_R(StrCompany_id, StrCompany_key, strMachine_id) 'MACHINE_ID 
            ' When ds_is_valid rejects the result, no statistic label is touched and
            ' update_process_value_heading is called instead.
            If ds_is_valid(dsP) = True Then
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_max_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("max_graph1")), "---", dsP.Tables(0).Rows(0)("max_graph1"))
                ' IIf evaluates both of its arguments and returns Object, which becomes text on
                ' assignment. A null gives "---", which fails IsNumeric and stays as it is. A
                ' numeric value such as 12.3456 is parsed back and rounded to "12.35". Both
                ' conversions use the current culture, so the decimal separator shown follows the
                ' machine's settings.
                If IsNumeric(lblProcess_values_chart_1_info_max_value.Text) Then lblProcess_values_chart_1_info_max_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_max_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_max_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("max_graph2")), "---", dsP.Tables(0).Rows(0)("max_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_max_value.Text) Then lblProcess_values_chart_2_info_max_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_max_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_max_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("max_graph3")), "---", dsP.Tables(0).Rows(0)("max_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_max_value.Text) Then lblProcess_values_chart_3_info_max_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_max_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_max_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("max_graph4")), "---", dsP.Tables(0).Rows(0)("max_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_max_value.Text) Then lblProcess_values_chart_4_info_max_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_max_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_min_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("min_graph1")), "---", dsP.Tables(0).Rows(0)("min_graph1"))
                ' Minimums follow the same pattern as the maximums. Each label depends only on its
                ' own column, so a null for one chart shows "---" there without affecting the
                ' other charts.
                If IsNumeric(lblProcess_values_chart_1_info_min_value.Text) Then lblProcess_values_chart_1_info_min_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_min_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_min_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("min_graph2")), "---", dsP.Tables(0).Rows(0)("min_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_min_value.Text) Then lblProcess_values_chart_2_info_min_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_min_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_min_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("min_graph3")), "---", dsP.Tables(0).Rows(0)("min_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_min_value.Text) Then lblProcess_values_chart_3_info_min_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_min_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_min_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("min_graph4")), "---", dsP.Tables(0).Rows(0)("min_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_min_value.Text) Then lblProcess_values_chart_4_info_min_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_min_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_average_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("average_graph1")), "---", dsP.Tables(0).Rows(0)("average_graph1"))
                ' Averages are displayed as returned and only rounded. Nothing in this method
                ' computes them from raw measurements.
                If IsNumeric(lblProcess_values_chart_1_info_average_value.Text) Then lblProcess_values_chart_1_info_average_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_average_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_average_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("average_graph2")), "---", dsP.Tables(0).Rows(0)("average_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_average_value.Text) Then lblProcess_values_chart_2_info_average_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_average_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_average_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("average_graph3")), "---", dsP.Tables(0).Rows(0)("average_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_average_value.Text) Then lblProcess_values_chart_3_info_average_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_average_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_average_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("average_graph4")), "---", dsP.Tables(0).Rows(0)("average_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_average_value.Text) Then lblProcess_values_chart_4_info_average_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_average_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_upper_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("upper_bound_graph1")), "---", dsP.Tables(0).Rows(0)("upper_bound_graph1"))
                ' Upper and lower bounds are taken from the same row as every other statistic, so
                ' the bounds and the values checked against them always come from one query.
                If IsNumeric(lblProcess_values_chart_1_info_upper_bound_value.Text) Then lblProcess_values_chart_1_info_upper_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_upper_bound_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_upper_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("upper_bound_graph2")), "---", dsP.Tables(0).Rows(0)("upper_bound_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_upper_bound_value.Text) Then lblProcess_values_chart_2_info_upper_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_upper_bound_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_upper_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("upper_bound_graph3")), "---", dsP.Tables(0).Rows(0)("upper_bound_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_upper_bound_value.Text) Then lblProcess_values_chart_3_info_upper_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_upper_bound_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_upper_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("upper_bound_graph4")), "---", dsP.Tables(0).Rows(0)("upper_bound_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_upper_bound_value.Text) Then lblProcess_values_chart_4_info_upper_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_upper_bound_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_lower_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("lower_bound_graph1")), "---", dsP.Tables(0).Rows(0)("lower_bound_graph1"))
                If IsNumeric(lblProcess_values_chart_1_info_lower_bound_value.Text) Then lblProcess_values_chart_1_info_lower_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_lower_bound_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_lower_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("lower_bound_graph2")), "---", dsP.Tables(0).Rows(0)("lower_bound_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_lower_bound_value.Text) Then lblProcess_values_chart_2_info_lower_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_lower_bound_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_lower_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("lower_bound_graph3")), "---", dsP.Tables(0).Rows(0)("lower_bound_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_lower_bound_value.Text) Then lblProcess_values_chart_3_info_lower_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_lower_bound_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_lower_bound_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("lower_bound_graph4")), "---", dsP.Tables(0).Rows(0)("lower_bound_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_lower_bound_value.Text) Then lblProcess_values_chart_4_info_lower_bound_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_lower_bound_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_cp_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cp_graph1")), "---", dsP.Tables(0).Rows(0)("cp_graph1"))
                ' cp and cpk are shown as returned and rounded like the rest. For example, a cp of
                ' 1.3333 appears as "1.33", and a null cpk appears as "---".
                If IsNumeric(lblProcess_values_chart_1_info_cp_value.Text) Then lblProcess_values_chart_1_info_cp_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_cp_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_cp_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cp_graph2")), "---", dsP.Tables(0).Rows(0)("cp_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_cp_value.Text) Then lblProcess_values_chart_2_info_cp_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_cp_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_cp_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cp_graph3")), "---", dsP.Tables(0).Rows(0)("cp_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_cp_value.Text) Then lblProcess_values_chart_3_info_cp_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_cp_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_cp_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cp_graph4")), "---", dsP.Tables(0).Rows(0)("cp_graph4"))
                If IsNumeric(lblProcess_values_chart_4_info_cp_value.Text) Then lblProcess_values_chart_4_info_cp_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_cp_value.Text), 2).ToString
                '   --- chart 1 recalc values here
                lblProcess_values_chart_1_info_cpk_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cpk_graph1")), "---", dsP.Tables(0).Rows(0)("cpk_graph1"))
                If IsNumeric(lblProcess_values_chart_1_info_cpk_value.Text) Then lblProcess_values_chart_1_info_cpk_value.Text = Math.Round(CDbl(lblProcess_values_chart_1_info_cpk_value.Text), 2).ToString
                '   --- chart 2 recalc values here
                lblProcess_values_chart_2_info_cpk_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cpk_graph2")), "---", dsP.Tables(0).Rows(0)("cpk_graph2"))
                If IsNumeric(lblProcess_values_chart_2_info_cpk_value.Text) Then lblProcess_values_chart_2_info_cpk_value.Text = Math.Round(CDbl(lblProcess_values_chart_2_info_cpk_value.Text), 2).ToString
                '   --- chart 3 recalc values here
                lblProcess_values_chart_3_info_cpk_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cpk_graph3")), "---", dsP.Tables(0).Rows(0)("cpk_graph3"))
                If IsNumeric(lblProcess_values_chart_3_info_cpk_value.Text) Then lblProcess_values_chart_3_info_cpk_value.Text = Math.Round(CDbl(lblProcess_values_chart_3_info_cpk_value.Text), 2).ToString
                '   --- chart 4 recalc values here
                lblProcess_values_chart_4_info_cpk_value.Text = IIf(IsDBNull(dsP.Tables(0).Rows(0)("cpk_graph4")), "---", dsP.Tables(0).Rows(0)("cpk_graph4"))
                ' Reaching this point means all 28 labels were rewritten from the same row, so the
                ' panel shows one consistent set of statistics.
                If IsNumeric(lblProcess_values_chart_4_info_cpk_value.Text) Then lblProcess_values_chart_4_info_cpk_value.Text = Math.Round(CDbl(lblProcess_values_chart_4_info_cpk_value.Text), 2).ToString
            Else
                ' On this path the statistic labels keep whatever they showed before, and only the
                ' heading routine runs.
                update_process_value_heading()
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed. Labels written before the failure are not
            ' rolled back, so a partial update stays on screen.
            logg("Errors occurred in recalc_process_info_values" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Blanks the order info labels and all 28 statistic labels, then repaints. The TextChanged
    ''' handler calls it when the count is 0 and r_porder(1) is empty. Labels are set to "" rather
    ''' than "---", so a cleared panel looks different from one whose data came back null.
    ''' </summary>
    Private Sub clear_process_values_info()
        'this sub should clear all the process values tab data.
        'and allow new data to come in
        Try

            ' Part number and description are cleared along with the order figures, so the tab
            ' shows no part while no order is active.
            lblProcess_values_part_no_value.Text = ""
            lblProcess_values_part_description_value.Text = ""
            ' Setting this label raises its TextChanged event before the next line runs. The empty
            ' text fails IsNumeric there, so the handler returns without calling back into this
            ' method.
            lblProcess_values_good_qty_value.Text = "" ' order info 
            lblProcess_values_remaining_qty_value.Text = "" ' order info 
            lblProcess_values_rem_time_value.Text = "" ' order info 
            lblProcess_values_calc_order_ready_value.Text = "" ' order info 
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_max_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_max_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_max_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_max_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_min_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_min_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_min_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_min_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_average_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_average_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_average_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_average_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_upper_bound_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_upper_bound_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_upper_bound_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_upper_bound_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_lower_bound_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_lower_bound_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_lower_bound_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_lower_bound_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_cp_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_cp_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_cp_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_cp_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_cpk_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_cpk_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_cpk_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_cpk_value.Text = ""

            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_upper_bound_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_upper_bound_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_upper_bound_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_upper_bound_value.Text = ""
            '   --- chart 1 recalc values here
            lblProcess_values_chart_1_info_lower_bound_value.Text = ""
            '   --- chart 2 recalc values here
            lblProcess_values_chart_2_info_lower_bound_value.Text = ""
            '   --- chart 3 recalc values here
            lblProcess_values_chart_3_info_lower_bound_value.Text = ""
            '   --- chart 4 recalc values here
            lblProcess_values_chart_4_info_lower_bound_value.Text = ""

        Catch ex As Exception
            ' If a failure happens midway, labels before it are blank and later ones keep their
            ' old values. The exception is logged, not rethrown.
            logg("Errors occurred in clear_process_values_info" & ", message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs whether or not clearing failed: Refresh repaints the form at once, and
            ' Application.DoEvents processes queued window messages, so other event handlers may
            ' run before this method returns to its caller.
            Refresh()
            Application.DoEvents()
        End Try

    End Sub


End Class
