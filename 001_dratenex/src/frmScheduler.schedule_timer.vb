' Runs one full scheduling pass per timer tick: it logs and clears the shared activity store,
' refreshes company keys and the server time difference, then runs the report, internal activity,
' termination and shift overhand cycles in that order. The timer stays off for the whole pass and
' is turned back on in Finally, so even a failed pass schedules the next one.
Imports System.ComponentModel

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    Private Sub tmrSchedule_timer_Tick(sender As Object, e As EventArgs) Handles tmrSchedule_timer.Tick
        Me.tmrSchedule_timer.Enabled = False
        Me.DebugLog("tmrSchedule_timer.Tick - begin", "")

        Try
            ' Logging before ClearDouble records the store's state from the previous pass.
            modShared.logg(Internal_activity_local_storage.Instance.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Internal_activity_local_storage.Instance.ClearDouble()

            ' These lookups run before any cycle on every pass.
            get_internal_activity_company_key_id()

            get_report_company_key_id()

            get_time_difference_from_server()

            Me.DebugLog("tmrScheduler.tmrSchedule_timer_Tick, searching for reports to run.", "")

            Me.lblProgress_message.Text = "Fetching schedule list"
            Me.report_cycle()

            Me.DebugLog("tmrScheduler.tmrSchedule_timer_Tick, searching for internal activities.", "internal_activity")

            Me.internal_activity_cycle()

            Me.DebugLog("tmrScheduler.tmrSchedule_timer_Tick, searching for internal activities to terminate.", "internal_activity")

            Me.internal_activity_termination_cycle()

            Me.DebugLog("tmrScheduler.tmrSchedule_timer_Tick, searching for shift overhands", "")

            Me.shift_overhand_cycle()

            Me.lblProgress_message.Text = "Waiting..."
            ' With an interval of 60000 ms at 10:00:00, this shows 10:01:00.
            Me.lblTime_remaining.Text = "Time intervall (ms): " + Me.intTimer_intervall.ToString + "  Next run: " + Now.AddMilliseconds(Me.intTimer_intervall).ToString


        Catch ex As Exception
            ' An exception ends the pass, so any cycles after the failing one are skipped until
            ' the next tick.
            modShared.logg("tmrSchedule_timer_Tick exception, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - tmrSchedule_timer_Tick", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        Finally
            Me.tmrSchedule_timer.Enabled = True
        End Try

        Me.DebugLog("tmrSchedule_timer.Tick - end", "")
    End Sub
End Class
