' Computes the footer figures of a DevExpress machine stop report through custom summary events.
' The cellStop_reason_sum summary is the only handler here that reads rows. Its reset zeroes the
' shared class fields, and each row change adds that row's stop time, run time, stop counts and
' downtime to them. The other summary cells handle only reset and get-result, so they compute
' their means and percentages from those shared totals. Time results come back either as an
' hours*100+minutes integer or as an hh:mm string.
Imports DevExpress.XtraReports.UI

Public Class fensavo_report_production_machine_mtbf

    ''' <summary>
    ''' Running totals shared by all the summary handlers. stop_time_h and stop_time_m hold the
    ''' summed hour and minute parts before the minutes are carried into hours.
    ''' </summary>
    Dim stop_time_h As Integer = 0
    Dim stop_time_m As Integer = 0
    Dim stop_time_seconds As Integer = 0
    Dim performance_loss_stop_time_seconds As Integer = 0
    Dim run_time_seconds As Int64 = 0
    Dim run_time_h As Integer = 0
    Dim run_time_m As Integer = 0
    Dim nr_of_stops As Integer = 0
    ''' <summary>
    ''' Output hours and minutes of the derived cells. Each pair is zeroed by its cell's reset
    ''' handler and then added to in its get-result handler.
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

    ''' <summary>
    ''' Zeroes the shared totals at the start of each summary range. The other cells read these
    ''' totals but never reset them.
    ''' </summary>
    Private Sub stop_time_sum_reset(sender As Object, e As EventArgs) Handles cellStop_reason_sum.SummaryReset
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

    ''' <summary>
    ''' Adds the current row into the shared totals that every other get-result handler reads.
    ''' </summary>
    Private Sub stop_time_sum_row_changed(sender As Object, e As EventArgs) Handles cellStop_reason_sum.SummaryRowChanged

        ' stop_time_hh_mm must be text of the form hours:minutes. Hours and minutes are summed
        ' separately, so the minutes can exceed 59 until stop_time_get_sum carries them.
        stop_time_h += Convert.ToInt16(Split(GetCurrentColumnValue("stop_time_hh_mm"), ":")(0))
        stop_time_m += Convert.ToInt16(Split(GetCurrentColumnValue("stop_time_hh_mm"), ":")(1))
        ' A DBNull column counts as zero. IIf evaluates both branches, but both only read the same
        ' column.
        mdt_time_seconds += IIf(IsDBNull(GetCurrentColumnValue("mdt_time_seconds")), 0, GetCurrentColumnValue("mdt_time_seconds"))
        stop_time_seconds += IIf(IsDBNull(GetCurrentColumnValue("stop_time_seconds")), 0, GetCurrentColumnValue("stop_time_seconds"))
        run_time_seconds += IIf(IsDBNull(GetCurrentColumnValue("run_time_seconds")), 0, GetCurrentColumnValue("run_time_seconds"))
        nr_of_stops += IIf(IsDBNull(GetCurrentColumnValue("stop_qty")), 0, GetCurrentColumnValue("stop_qty"))
        mdt_qty += IIf(IsDBNull(GetCurrentColumnValue("mdt_qty")), 0, GetCurrentColumnValue("mdt_qty"))
        mtbf_qty += IIf(IsDBNull(GetCurrentColumnValue("mtbf_qty")), 0, GetCurrentColumnValue("mtbf_qty"))
        performance_loss_stop_time_seconds += IIf(IsDBNull(GetCurrentColumnValue("performance_loss_stop_time")), 0, GetCurrentColumnValue("performance_loss_stop_time"))
    End Sub
    Private Sub stop_time_get_sum(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellStop_reason_sum.SummaryGetResult
        ' Carries whole hours out of the minutes, so 2 h 75 m becomes 3 h 15 m. Total minutes stay
        ' the same, so the mean-stop cell gets the same figure either way.
        stop_time_h += Math.Floor(stop_time_m / 60)
        stop_time_m = stop_time_m Mod 60
        ' Packs the result as hours*100+minutes, so 3 h 15 m gives 315.
        e.Result = stop_time_h * 100 + stop_time_m
        e.Handled = True
    End Sub

    Private Sub mtd_sum_reset(sender As Object, e As EventArgs) Handles cellMst_sum.SummaryReset
        mst_h = 0
        mst_m = 0
    End Sub

    Private Sub mtd_get_sum(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMst_sum.SummaryGetResult
        ' Mean stop time in minutes is total stop minutes divided by the stop count, or 0 with no
        ' stops. For example, 150 minutes over 4 stops gives 37.5, which is 0 hours.
        mst_h += Math.Floor(IIf(nr_of_stops <> 0, ((stop_time_h * 60 + stop_time_m) / nr_of_stops), 0) / 60)
        ' The fraction is dropped: 37.5 Mod 60 floors to 37, so the cell shows 00:37.
        mst_m += Math.Floor(IIf(nr_of_stops <> 0, ((stop_time_h * 60 + stop_time_m) / nr_of_stops), 0) Mod 60)
        ' Single-digit values get a leading zero. Hours of three or more digits are shown
        ' unpadded.
        e.Result = "" & IIf(mst_h.ToString().Length <= 1, "0" & mst_h, mst_h) & ":" & IIf(mst_m.ToString().Length <= 1, "0" & mst_m, mst_m)
        e.Handled = True
    End Sub

    Private Sub mtbf_sum_reset(sender As Object, e As EventArgs) Handles cellMtbs_sum.SummaryReset
        mtbs_h = 0
        mtbs_m = 0
    End Sub

    Private Sub mtbf_get_sum(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMtbs_sum.SummaryGetResult
        ' Run time is split over one more interval than there are stops. For example, 36000 s with
        ' 3 stops gives 9000 s, which is 2 hours.
        mtbs_h += Math.Floor(IIf(nr_of_stops + 1 <> 0, (run_time_seconds / (nr_of_stops + 1)), 0) / 3600)
        ' Division binds tighter than Mod, so 9000/60 = 150, and 150 Mod 60 = 30, giving 02:30.
        mtbs_m += Math.Floor(IIf(nr_of_stops + 1 <> 0, (run_time_seconds / (nr_of_stops + 1)), 0) / 60 Mod 60)
        e.Result = "" & IIf(mtbs_h.ToString().Length <= 1, "0" & mtbs_h, mtbs_h) & ":" & IIf(mtbs_m.ToString().Length <= 1, "0" & mtbs_m, mtbs_m)
        e.Handled = True
    End Sub

    Private Sub XrTableCell6_SummaryRowChanged(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles XrTableCell6.SummaryGetResult
        ' Shows the whole run time as hh:mm without dividing it. For example, 7500 s gives 2 hours
        ' and 125 Mod 60 = 5 minutes, so 02:05.
        Dim mean_time_between_stops_h As Integer = Math.Floor(run_time_seconds / 3600)
        Dim mean_time_between_stops_m As Integer = Math.Floor(run_time_seconds / 60 Mod 60)
        e.Result = "" & IIf(mean_time_between_stops_h.ToString().Length <= 1, "0" & mean_time_between_stops_h, mean_time_between_stops_h) & ":" & IIf(mean_time_between_stops_m.ToString().Length <= 1, "0" & mean_time_between_stops_m, mean_time_between_stops_m)
        e.Handled = True
    End Sub

    Private Sub XrLabel3_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles XrLabel3.SummaryGetResult
        ' Percentage of run plus stop time covered by run time plus performance-loss time. For
        ' example, run 3000, loss 600 and stop 1000 give 3600/4000*100 = 90. An empty group gives
        ' 0.
        e.Result = IIf(run_time_seconds + stop_time_seconds <> 0, (((run_time_seconds + performance_loss_stop_time_seconds) / (run_time_seconds + stop_time_seconds)) * 100), 0)
        e.Handled = True
    End Sub

    Private Sub celMTBF_sum_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles celMTBF_sum.SummaryGetResult
        ' Uses the same split as the stop-interval cell but divides by mtbf_qty+1. For example,
        ' 7200 s with mtbf_qty 1 gives 3600 s, shown as 01:00.
        mtbf_h += Math.Floor(IIf(mtbf_qty + 1 <> 0, (run_time_seconds / (mtbf_qty + 1)), 0) / 3600)
        mtbf_m += Math.Floor(IIf(mtbf_qty + 1 <> 0, (run_time_seconds / (mtbf_qty + 1)), 0) / 60 Mod 60)
        e.Result = "" & IIf(mtbf_h.ToString().Length <= 1, "0" & mtbf_h, mtbf_h) & ":" & IIf(mtbf_m.ToString().Length <= 1, "0" & mtbf_m, mtbf_m)
        e.Handled = True
    End Sub

    Private Sub celMDT_sum_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles cellMDT_sum.SummaryGetResult
        ' Mean downtime in minutes is mdt_time_seconds/60 divided by mdt_qty, or 0 when mdt_qty is
        ' 0. For example, 5400 s over 3 gives 30 minutes, shown as 00:30.
        mdt_h += Math.Floor(IIf(mdt_qty <> 0, ((mdt_time_seconds / 60) / mdt_qty), 0) / 60)
        mdt_m += Math.Floor(IIf(mdt_qty <> 0, ((mdt_time_seconds / 60) / mdt_qty), 0) Mod 60)
        e.Result = "" & IIf(mdt_h.ToString().Length <= 1, "0" & mdt_h, mdt_h) & ":" & IIf(mdt_m.ToString().Length <= 1, "0" & mdt_m, mdt_m)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Clears the hours and minutes that celMTBF_sum_SummaryGetResult adds to.
    ''' </summary>
    Private Sub celMTBF_sum_SummaryReset(sender As Object, e As EventArgs) Handles celMTBF_sum.SummaryReset
        mtbf_h = 0
        mtbf_m = 0
    End Sub

    ''' <summary>
    ''' Clears the hours and minutes that celMDT_sum_SummaryGetResult adds to.
    ''' </summary>
    Private Sub cellMDT_sum_SummaryReset(sender As Object, e As EventArgs) Handles cellMDT_sum.SummaryReset
        mdt_h = 0
        mdt_m = 0
    End Sub

End Class
