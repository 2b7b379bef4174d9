' Each machine's M, P, Q, OEE and T0 summaries are gathered into running sums and counts, and
' those are turned into averages for the part-level and report-level summary cells. When
' XrTableCell22 summarises to zero, that row is left out of every divisor. With part summation on,
' each part cell stores its average and clears the machine accumulators, and the report cells then
' average those part averages. Separately, the group header's sorting events fill hour totals row
' by row. They reset them per group and read them back as availability, performance, quality or
' OEE sort keys.
Imports System.Globalization
Imports DevExpress.DataAccess
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json

Partial Public Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The setter keeps the good, target and difference columns in step at row, machine-sum and
    ''' report level, so header and data cells hide or show together.
    ''' </summary>
    Public Property show_extra_information As Boolean
        Get
            Return bolShow_extra_information
        End Get
        Set(value As Boolean)
            bolShow_extra_information = value

            cellGood_qty.Visible = value
            cellSum_good_qty.Visible = value
            cellReport_good_qty.Visible = value
            cellSum_good_qty.Visible = value

            cellTarget_qty.Visible = value
            cellSum_target_qty.Visible = value
            cellReport_target_qty.Visible = value

            cellDiff_qty.Visible = value
            cellSum_diff_qty.Visible = value
            cellReport_diff_qty.Visible = value

            cellDiff_time.Visible = value
            cellSum_diff_time.Visible = value
        End Set
    End Property


    ''' <summary>
    ''' Shows or hides the T0 column at row, machine-summary and report level together.
    ''' </summary>
    Public Property showT0 As Boolean
        Get
            Return bolShowT0
        End Get
        Set(value As Boolean)
            bolShowT0 = value

            cellTO.Visible = bolShowT0
            cellT0sum_machine.Visible = bolShowT0
            cellT0_rep.Visible = bolShowT0
        End Set
    End Property

    ''' <summary>
    ''' Each machine-level summary adds its value to a running sum and increments a count. The
    ''' average cells later divide by that count minus the zero-value rows.
    ''' </summary>
    Private Sub cellMsum_machine_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles cellMsum_machine.SummaryCalculated
        m_sum += e.Value
        m_qty += 1
    End Sub


    Private Sub p_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles cellPsum_machine.SummaryCalculated
        p_sum += e.Value
        p_qty += 1
    End Sub

    Private Sub q_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles cellQsum_machine.SummaryCalculated
        q_sum += e.Value
        q_qty += 1
    End Sub

    Private Sub oee_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles cellOEEsum_machine.SummaryCalculated
        oee_sum += e.Value
        oee_qty += 1
    End Sub

    Private Sub cellT0sum_machine_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles cellT0sum_machine.SummaryCalculated
        T0_sum += e.Value
        T0_qty += 1
    End Sub

    ''' <summary>
    ''' With part summation on, the text is the mean of the stored part averages, e.g. parts
    ''' averaging 80 and 90 give "85.0". Otherwise it is m_sum over the non-zero rows: a sum of 240
    ''' over 4 rows, one of them zero, gives 240/3 = "80.0". An empty divisor prints "0.0".
    ''' </summary>
    Private Sub XrTableCell2_PrintOnPage(sender As Object, e As TextFormatEventArgs) Handles m_avg.SummaryCalculated
        If bolUse_part_summation Then
            e.Text = CDbl(IIf(M_summation_qty > 0, M_summation_total / M_summation_qty, 0)).ToString("F1", CultureInfo.InvariantCulture)
            logg("m_avg: " & e.Text, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Else
            e.Text = CDbl(IIf(m_qty - m_zero_value_rows_summation > 0, m_sum / (m_qty - m_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' The same two-mode averaging as the M cell, applied to P values.
    ''' </summary>
    Private Sub p_avg_PrintOnPage(sender As Object, e As TextFormatEventArgs) Handles p_avg.SummaryCalculated
        If bolUse_part_summation Then
            e.Text = CDbl(IIf(P_summation_qty > 0, P_summation_total / P_summation_qty, 0)).ToString("F1", CultureInfo.InvariantCulture)
            logg("p_avg: " & e.Text, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Else
            e.Text = CDbl(IIf(p_qty - p_zero_value_rows_summation > 0, p_sum / (p_qty - p_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' The same two-mode averaging as the M cell, applied to Q values.
    ''' </summary>
    Private Sub q_avg_PrintOnPage(sender As Object, e As TextFormatEventArgs) Handles q_avg.SummaryCalculated
        If bolUse_part_summation Then
            e.Text = CDbl(IIf(Q_summation_qty > 0, Q_summation_total / Q_summation_qty, 0)).ToString("F1", CultureInfo.InvariantCulture)
            logg("q_avg: " & e.Text, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Else
            e.Text = CDbl(IIf(q_qty - q_zero_value_rows_summation > 0, q_sum / (q_qty - q_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' The same two-mode averaging, applied to OEE; the log line also records the part count and
    ''' total behind the value.
    ''' </summary>
    Private Sub oee_avg_PrintOnPage(sender As Object, e As TextFormatEventArgs) Handles oee_avg.SummaryCalculated
        If bolUse_part_summation Then
            e.Text = CDbl(IIf(Oee_summation_qty > 0, Oee_summation_total / Oee_summation_qty, 0)).ToString("F1", CultureInfo.InvariantCulture)
            logg("oee_avg: " & e.Text & ", oee_summation_qty: " & Oee_summation_qty & ", oee_summation_total: " & Oee_summation_total, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Else
            e.Text = CDbl(IIf(oee_qty - oee_zero_value_rows_summation > 0, oee_sum / (oee_qty - oee_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        End If
    End Sub


    ''' <summary>
    ''' The log call runs before e.Text is replaced, so it records the incoming summary text rather
    ''' than the computed T0 average.
    ''' </summary>
    Private Sub XrTableCell1_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles T0_Avg.SummaryCalculated
        If bolUse_part_summation Then
            logg("t0_avg: " & e.Text, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            e.Text = CDbl(IIf(T0_summation_qty > 0, T0_summation_total / T0_summation_qty, 0)).ToString("F1", CultureInfo.InvariantCulture)
        Else
            e.Text = CDbl(IIf(T0_qty - t0_zero_value_rows_summation > 0, T0_sum / (T0_qty - t0_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' strSortOrder picks which ratio, in percent, becomes the group's sort key, using the totals
    ''' built in the row-changed handler. Any other value only logs "?" and leaves e.Handled false.
    ''' </summary>
    Private Sub group_header_SortingSummaryGetResult(sender As Object, e As GroupSortingSummaryGetResultEventArgs) Handles group_header.SortingSummaryGetResult
        Try
            If strSortOrder = "A" Then
                Dim ava_time As Double

                ' Availability uses calculated_run_time (run plus performance-loss stop) over
                ' planned_production (run plus stop): 6 over 8 hours gives 75.
                If planned_production > 0 Then
                    ava_time = (calculated_run_time / planned_production) * 100
                Else
                    ava_time = 0
                End If

                e.Result = ava_time
                e.Handled = True
            ElseIf strSortOrder = "P" Then
                Dim perf_time As Double

                ' Performance is (earned + scrap) over run time plus performance loss: (5 + 1) / 8
                ' gives 75.
                If run_time_plus_performance_loss > 0 Then
                    perf_time = ((earned_hours + scrap_hours) / run_time_plus_performance_loss) * 100
                Else
                    perf_time = 0
                End If

                e.Result = perf_time
                e.Handled = True
            ElseIf strSortOrder = "Q" Then
                Dim q_time As Double

                ' Quality is earned over earned plus scrap: 5 / 6 gives about 83.3.
                If earned_hours + scrap_hours > 0 Then
                    q_time = (earned_hours / (earned_hours + scrap_hours)) * 100
                Else
                    q_time = 0
                End If

                e.Result = q_time
                e.Handled = True

            ElseIf strSortOrder = "OEE" Then
                Dim oee_time As Double = 0

                ' Every denominator used below must be non-zero, otherwise the key is 0. With the
                ' numbers above, 0.75 × 0.75 × 0.833 × 100 ≈ 46.9. In 24/7 mode, availability is
                ' replaced by calculate_T0.
                If Not (earned_hours + scrap_hours = 0) And Not (planned_production = 0) And Not (run_time_plus_performance_loss = 0) Then
                    If bolOee_24_7 Then
                        oee_time = calculate_T0() * ((earned_hours + scrap_hours) / run_time_plus_performance_loss) * (earned_hours / (earned_hours + scrap_hours)) * 100
                    Else
                        oee_time = (calculated_run_time / planned_production) * ((earned_hours + scrap_hours) / run_time_plus_performance_loss) * (earned_hours / (earned_hours + scrap_hours)) * 100
                    End If
                Else
                    oee_time = 0
                End If

                e.Result = oee_time
                e.Handled = True

            Else
                logg("?", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception occured in fensavo_report_data_machine_hour_3 - group_header_SortingSummaryGetResult, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The totals are cleared at the start of each group's sorting summary, so one group's rows
    ''' never leak into the next group's key.
    ''' </summary>
    Private Sub group_header_SortingSummaryReset(sender As Object, e As EventArgs) Handles group_header.SortingSummaryReset
        run_time = 0
        stop_time = 0
        calculated_run_time = 0
        planned_production = 0
        earned_hours = 0
        scrap_hours = 0
        run_time_plus_performance_loss = 0
    End Sub

    ''' <summary>
    ''' Every row adds its hour columns, with DBNull treated as 0. A bad value is logged and skips
    ''' the rest of that row's additions, leaving the earlier sums in this row already added.
    ''' </summary>
    Private Sub group_header_SortingSummaryRowChanged(sender As Object, e As GroupSortingSummaryRowChangedEventArgs) Handles group_header.SortingSummaryRowChanged
        Try
            run_time += Convert.ToDouble(IIf(IsDBNull(e.Row("run_time_hours")), 0, e.Row("run_time_hours")))
            stop_time += Convert.ToDouble(IIf(IsDBNull(e.Row("stop_time_hours")), 0, e.Row("stop_time_hours")))
            ' calculated_run_time and run_time_plus_performance_loss receive the same amount; they
            ' differ only in which formula reads them.
            calculated_run_time += Convert.ToDouble(IIf(IsDBNull(e.Row("run_time_hours")), 0, e.Row("run_time_hours"))) + Convert.ToDouble(IIf(IsDBNull(e.Row("performance_loss_stop_time")), 0, e.Row("performance_loss_stop_time")))
            run_time_plus_performance_loss += Convert.ToDouble(IIf(IsDBNull(e.Row("run_time_hours")), 0, e.Row("run_time_hours"))) + Convert.ToDouble(IIf(IsDBNull(e.Row("performance_loss_stop_time")), 0, e.Row("performance_loss_stop_time")))
            ' Planned production counts run and stop hours, so availability never exceeds 100
            ' unless performance-loss stop time pushes calculated_run_time past it.
            planned_production += Convert.ToDouble(IIf(IsDBNull(e.Row("run_time_hours")), 0, e.Row("run_time_hours"))) + Convert.ToDouble(IIf(IsDBNull(e.Row("stop_time_hours")), 0, e.Row("stop_time_hours")))
            earned_hours += Convert.ToDouble(IIf(IsDBNull(e.Row("earned_hours")), 0, e.Row("earned_hours")))
            scrap_hours += Convert.ToDouble(IIf(IsDBNull(e.Row("scrap_hours")), 0, e.Row("scrap_hours")))
        Catch ex As Exception
            logg("Exception occured in fensavo_report_data_machine_hour_3 - group_header_SortingSummaryRowChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' T0 is a fraction, not a percent, and depends on the current group totals. It must be called
    ''' after the group's rows have been accumulated.
    ''' </summary>
    Private Function calculate_T0() As Double
        Dim T0 As Double

        ' In ta_over_to mode, T0 = (run/planned) × (earned/run). With run 6, planned 8 and earned
        ' 3, that is 0.75 × 0.5 = 0.375. A zero denominator makes that factor 0.
        If ta_over_to Then
            Dim T0_first_value As Double = 0
            Dim T0_second_value As Double = 0

            If planned_production > 0 Then
                T0_first_value = run_time / planned_production
            End If

            If run_time > 0 Then
                T0_second_value = earned_hours / run_time
            End If

            T0 = T0_first_value * T0_second_value
        Else
            ' Otherwise calculated run hours are divided by the hours available to all machines in
            ' the group. For example, 86400 report seconds × 2 machines / 3600 = 48 hours, and 12
            ' run hours give 0.25. A group missing from dictGroups_and_machines counts as one
            ' machine.
            If Not all_report_seconds = 0 Then
                Dim value_int As Integer = 1

                If dictGroups_and_machines.ContainsKey(group_id) Then
                    value_int = dictGroups_and_machines(group_id).Count
                End If

                If value_int > 0 Then
                    T0 = calculated_run_time / ((all_report_seconds * value_int) / 3600)
                Else
                    T0 = 0
                End If
            Else
                T0 = 0
            End If

        End If

        Return T0
    End Function

    ''' <summary>
    ''' This computes the part's average over non-zero rows, shows it, adds it to the report-level
    ''' part totals, and clears the machine accumulators so the next part starts from zero. The
    ''' report cell reads T0_summation_total and T0_summation_qty, so this must fire first for each
    ''' part.
    ''' </summary>
    Private Sub T0_part_summation_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles T0_part_summation_avg.SummaryCalculated
        e.Text = CDbl(IIf(T0_qty - t0_zero_value_rows_summation > 0, T0_sum / (T0_qty - t0_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        T0_summation_total += CDbl(IIf(T0_qty - t0_zero_value_rows_summation > 0, T0_sum / (T0_qty - t0_zero_value_rows_summation), 0))
        T0_summation_qty += 1

        T0_sum = 0
        T0_qty = 0

        t0_zero_value_rows_summation = 0
    End Sub

    ''' <summary>
    ''' The same part step for M: show the part average, store it for the report average, and reset
    ''' m_sum, m_qty and the zero-row count.
    ''' </summary>
    Private Sub M_part_summation_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles M_part_summation_avg.SummaryCalculated
        e.Text = CDbl(IIf(m_qty - m_zero_value_rows_summation > 0, m_sum / (m_qty - m_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        M_summation_total += CDbl(IIf(m_qty - m_zero_value_rows_summation > 0, m_sum / (m_qty - m_zero_value_rows_summation), 0))
        M_summation_qty += 1

        m_sum = 0
        m_qty = 0

        m_zero_value_rows_summation = 0
    End Sub

    ''' <summary>
    ''' The same part step for P.
    ''' </summary>
    Private Sub P_part_summation_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles P_part_summation_avg.SummaryCalculated
        e.Text = CDbl(IIf(p_qty - p_zero_value_rows_summation > 0, p_sum / (p_qty - p_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        P_summation_total += CDbl(IIf(p_qty - p_zero_value_rows_summation > 0, p_sum / (p_qty - p_zero_value_rows_summation), 0))
        P_summation_qty += 1

        p_sum = 0
        p_qty = 0

        p_zero_value_rows_summation = 0
    End Sub

    ''' <summary>
    ''' The same part step for Q.
    ''' </summary>
    Private Sub Q_part_summation_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles Q_part_summation_avg.SummaryCalculated
        e.Text = CDbl(IIf(q_qty - q_zero_value_rows_summation > 0, q_sum / (q_qty - q_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        Q_summation_total += CDbl(IIf(q_qty - q_zero_value_rows_summation > 0, q_sum / (q_qty - q_zero_value_rows_summation), 0))
        Q_summation_qty += 1

        q_sum = 0
        q_qty = 0

        q_zero_value_rows_summation = 0
    End Sub

    ''' <summary>
    ''' The same part step for OEE.
    ''' </summary>
    Private Sub Oee_part_summation_avg_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles Oee_part_summation_avg.SummaryCalculated
        e.Text = CDbl(IIf(oee_qty - oee_zero_value_rows_summation > 0, oee_sum / (oee_qty - oee_zero_value_rows_summation), 0)).ToString("F1", CultureInfo.InvariantCulture)
        Oee_summation_total += CDbl(IIf(oee_qty - oee_zero_value_rows_summation > 0, oee_sum / (oee_qty - oee_zero_value_rows_summation), 0))
        Oee_summation_qty += 1

        oee_sum = 0
        oee_qty = 0

        oee_zero_value_rows_summation = 0
    End Sub

    ''' <summary>
    ''' A zero here marks one row to exclude from all five averages. With 4 machine rows and one
    ''' zero, each metric is divided by 3 instead of 4.
    ''' </summary>
    Private Sub XrTableCell22_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrTableCell22.SummaryCalculated
        If e.Value = 0 Then
            t0_zero_value_rows_summation += 1
            m_zero_value_rows_summation += 1
            p_zero_value_rows_summation += 1
            q_zero_value_rows_summation += 1
            oee_zero_value_rows_summation += 1
        End If
    End Sub

End Class
