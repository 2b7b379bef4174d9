''' <summary>
''' Adds up stop and run figures from a DevExpress report's rows and turns them into group
''' summaries. Only the SummaryRowChanged handler of cellStop_reason_sum adds row values to the
''' shared fields. The SummaryGetResult handlers of the other cells read those totals, so they
''' depend on cellStop_reason_sum having seen the same rows without being reset in between. Each
''' cell's SummaryReset zeroes its own fields. Results come out as "hh:mm" text, an hhmm number or a
''' percentage.
''' </summary>
Public Class fensavo_report_production_report_machine_statistics2

    ''' <summary>
    ''' Hours and minutes are added up separately, so minutes can pass 59 until the carry in
    ''' cellStop_reason_sum_SummaryGetResult.
    ''' </summary>
    Dim stop_time_h As Integer = 0
    Dim stop_time_m As Integer = 0
    Dim stop_time_seconds As Integer = 0
    Dim run_time_seconds As Long = 0
    Dim performance_loss_stop_time_seconds As Long = 0


    Dim run_time_h As Integer = 0
    Dim run_time_m As Integer = 0
    Dim nr_of_stops As Integer = 0
    ''' <summary>
    ''' These hold shown results and are built with +=, so each must be zeroed by its cell's
    ''' SummaryReset or values from earlier groups stay in.
    ''' </summary>
    Dim mdt_h As Integer = 0
    Dim mdt_m As Integer = 0
    Dim mtbf_h As Integer = 0
    Dim mtbf_m As Integer = 0
    Dim mdt_time_seconds As Integer = 0
    Dim mst_h As Integer = 0
    Dim mst_m As Integer = 0
    Dim mtbs_h As Integer = 0
    Dim mtbs_m As Integer = 0
    Dim mdt_qty As Integer = 0
    Dim mtbf_qty As Integer = 0


    Private Sub cellStop_reason_sum_SummaryReset(sender As Object, e As EventArgs) Handles cellStop_reason_sum.SummaryReset
        stop_time_h = 0
        stop_time_m = 0
        stop_time_seconds = 0
        run_time_seconds = 0
        performance_loss_stop_time_seconds = 0
        run_time_h = 0
        run_time_m = 0
        nr_of_stops = 0
        mdt_qty = 0
        mtbf_qty = 0
        mdt_time_seconds = 0
    End Sub

    Private Sub cellStop_reason_sum_SummaryRowChanged(sender As Object, e As EventArgs) Handles cellStop_reason_sum.SummaryRowChanged
        ' The "hh:mm" text is split on the colon; part 0 adds to the hours and part 1 to the
        ' minutes.
        stop_time_h += Convert.ToInt16(Split(Me.GetCurrentColumnValue("stop_time_hh_mm"), ":")(0))
        stop_time_m += Convert.ToInt16(Split(Me.GetCurrentColumnValue("stop_time_hh_mm"), ":")(1))
        ' A DBNull column adds zero, so rows with missing values still count.
        mdt_time_seconds += IIf(IsDBNull(Me.GetCurrentColumnValue("mdt_time_seconds")), 0, Me.GetCurrentColumnValue("mdt_time_seconds"))
        stop_time_seconds += IIf(IsDBNull(Me.GetCurrentColumnValue("stop_time_seconds")), 0, Me.GetCurrentColumnValue("stop_time_seconds"))
        run_time_seconds += IIf(IsDBNull(Me.GetCurrentColumnValue("run_time_seconds")), 0, Me.GetCurrentColumnValue("run_time_seconds"))
        nr_of_stops += IIf(IsDBNull(Me.GetCurrentColumnValue("stop_qty")), 0, Me.GetCurrentColumnValue("stop_qty"))
        mdt_qty += IIf(IsDBNull(Me.GetCurrentColumnValue("mdt_qty")), 0, Me.GetCurrentColumnValue("mdt_qty"))
        mtbf_qty += IIf(IsDBNull(Me.GetCurrentColumnValue("mtbf_qty")), 0, Me.GetCurrentColumnValue("mtbf_qty"))
        performance_loss_stop_time_seconds += IIf(IsDBNull(Me.GetCurrentColumnValue("performance_loss_stop_time_seconds")), 0, Me.GetCurrentColumnValue("performance_loss_stop_time_seconds"))

    End Sub

    Private Sub cellStop_reason_sum_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellStop_reason_sum.SummaryGetResult

        ' The carry keeps hours*60+minutes the same, so mst_get_sum gets the same total whether it
        ' runs before or after this. Example: 3 h and 135 min gives h=5, m=15.
        stop_time_h += Math.Floor(stop_time_m / 60)
        stop_time_m = stop_time_m Mod 60
        ' The time is returned as a number in hhmm form, so 5 h 15 min gives 515.
        e.Result = stop_time_h * 100 + stop_time_m
        e.Handled = True

    End Sub

    Private Sub mst_sum_reset(sender As Object, e As EventArgs) Handles cellMst_sum.SummaryReset
        mst_h = 0
        mst_m = 0
    End Sub

    Private Sub mst_get_sum(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMst_sum.SummaryGetResult

        ' Mean stop minutes is total stop minutes divided by the number of stops. Example: 315 min
        ' over 4 stops is 78.75, which gives h=1 and Floor(18.75)=18, shown as "01:18". With no
        ' stops the result is "00:00".
        mst_h += Math.Floor(IIf(nr_of_stops <> 0, (stop_time_h * 60 + stop_time_m) / nr_of_stops, 0) / 60)
        mst_m += Math.Floor(IIf(nr_of_stops <> 0, (stop_time_h * 60 + stop_time_m) / nr_of_stops, 0) Mod 60)


        ' Values of one digit get a leading zero, and larger hour counts print as they are.
        e.Result = IIf(mst_h.ToString.Length <= 1, "0" & mst_h, mst_h) & ":" & IIf(mst_m.ToString.Length <= 1, "0" & mst_m, mst_m)
        e.Handled = True
    End Sub

    Private Sub mtbs_sum_reset(sender As Object, e As EventArgs) Handles cellMtbs_sum.SummaryReset
        mtbs_h = 0
        mtbs_m = 0
    End Sub

    Private Sub mtbs_get_sum(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMtbs_sum.SummaryGetResult

        ' Run seconds are divided by one more than the number of stops. Example: 7200 s with 3
        ' stops is 1800 s, which gives 0 h and 30 min, shown as "00:30".
        mtbs_h += Math.Floor(IIf(nr_of_stops + 1 <> 0, run_time_seconds / (nr_of_stops + 1), 0) / 3600)
        mtbs_m += Math.Floor((IIf(nr_of_stops + 1 <> 0, run_time_seconds / (nr_of_stops + 1), 0) / 60) Mod 60)

        e.Result = IIf(mtbs_h.ToString.Length <= 1, "0" & mtbs_h, mtbs_h) & ":" & IIf(mtbs_m.ToString.Length <= 1, "0" & mtbs_m, mtbs_m)
        e.Handled = True
    End Sub

    Private Sub XrTableCell6_SummaryRowChanged(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles XrTableCell6.SummaryGetResult
        ' Example: 5430 s gives h=Floor(1.508)=1 and m=Floor(90.5 Mod 60)=30, shown as "01:30".
        Dim h As Integer = Math.Floor(run_time_seconds / 3600)
        Dim m As Integer = Math.Floor((run_time_seconds / 60) Mod 60)
        e.Result = IIf(h.ToString.Length <= 1, "0" & h, h) & ":" & IIf(m.ToString.Length <= 1, "0" & m, m)
        e.Handled = True
    End Sub

    Private Sub XrLabel3_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles XrLabel3.SummaryGetResult
        ' Example: run 3000 s, stop 1000 s and performance loss 200 s give 3200/4000*100=80. If
        ' run plus stop is zero, the result is 0.
        e.Result = IIf(run_time_seconds + stop_time_seconds <> 0, (run_time_seconds + performance_loss_stop_time_seconds) / (run_time_seconds + stop_time_seconds) * 100, 0)
        e.Handled = True
    End Sub

    Private Sub celMTBF_sum_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles celMTBF_sum.SummaryGetResult
        ' Same steps as mtbs_get_sum, but divided by mtbf_qty+1 instead of the stop count.
        mtbf_h += Math.Floor(IIf(mtbf_qty + 1 <> 0, run_time_seconds / (mtbf_qty + 1), 0) / 3600)
        mtbf_m += Math.Floor((IIf(mtbf_qty + 1 <> 0, run_time_seconds / (mtbf_qty + 1), 0) / 60) Mod 60)

        e.Result = IIf(mtbf_h.ToString.Length <= 1, "0" & mtbf_h, mtbf_h) & ":" & IIf(mtbf_m.ToString.Length <= 1, "0" & mtbf_m, mtbf_m)
        e.Handled = True
    End Sub

    Private Sub celMDT_sum_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMDT_sum.SummaryGetResult
        ' Mean minutes is mdt seconds/60/mdt_qty. Example: 5400 s over 2 gives 45 min, shown as
        ' "00:45". A zero count gives "00:00".
        mdt_h += Math.Floor(IIf(mdt_qty <> 0, ((mdt_time_seconds / 60) / mdt_qty), 0) / 60)
        mdt_m += Math.Floor(IIf(mdt_qty <> 0, ((mdt_time_seconds / 60) / mdt_qty), 0) Mod 60)

        e.Result = IIf(mdt_h.ToString.Length <= 1, "0" & mdt_h, mdt_h) & ":" & IIf(mdt_m.ToString.Length <= 1, "0" & mdt_m, mdt_m)
        e.Handled = True
    End Sub

    Private Sub celMTBF_sum_SummaryReset(sender As Object, e As EventArgs) Handles celMTBF_sum.SummaryReset
        mtbf_h = 0
        mtbf_m = 0
    End Sub

    Private Sub cellMDT_sum_SummaryReset(sender As Object, e As EventArgs) Handles cellMDT_sum.SummaryReset
        mdt_h = 0
        mdt_m = 0
    End Sub
End Class
