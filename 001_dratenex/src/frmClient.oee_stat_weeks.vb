' Six toolbar handlers build weekly OEE charts covering 10, 20 or 30 complete weeks that end the
' day before the current week. Three handlers report on the chosen machine and three on the chosen
' department. Each one checks the selection and the security level, then stops the overview timers
' and computes the date range from this_week_start_date(0). It fetches a DataSet from the objws
' web service, passes it through convertFromLocalToDBTime, and hands it to chart_default and
' OEE_week_department, which draw on the shared chStop_reason chart before the statistics tab is
' selected. The handlers share form state, including bolChoose, usClient's chosen machine and
' department, and StrMessage and BolNetwork, which decide the final lblMessage text.
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' All six handlers reuse this one chart. Each handler hides it, has chart_default and
    ''' OEE_week_department rebuild it, and calls RefreshChart before showing it again, so a new
    ''' report replaces whatever was drawn before.
    ''' </summary>
    Friend WithEvents chStop_reason As dotnetCHARTING.WinForms.Chart

    Private report As clsReports


#Region "report OEE stop_reason"

    ''' <summary>
    ''' Shows the weekly OEE chart of the chosen machine for the 10 complete weeks before the
    ''' current week, using fensavo_report_oee_per_week_2_6_K. The 20- and 30-week machine handlers
    ''' differ only in the day offset, the week count and the label text.
    ''' </summary>
    Public Sub tsbtnMachine_OEE_10w_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_OEE_stat_10w.Click
        ' intSecurity stays -1 when bolCheck_security is False, so the Usertype test below then
        ' passes for any user type of -1 or higher. The same value is printed as the required
        ' level in the refusal dialog.
        Dim intSecurity As Integer = -1
        Try
            ' VB's Or evaluates both sides. The report runs when bolChoose is True or
            ' Chosen_machine_id is non-empty. bolChoose is cleared further down, so a later click
            ' passes only through Chosen_machine_id.
            If bolChoose = True Or usClient.Chosen_machine_id <> "" Then
                ' StrSite is a shared field read by check_security, and it keeps this value after
                ' the handler returns.
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    ' DoEvents lets the label repaint with text 470 before the web-service call
                    ' below blocks the UI thread.
                    Application.DoEvents()

                    ' Both overview timers and bolUpdate_machine_list are switched off here.
                    ' Nothing in this file turns them back on, so the periodic overview stays
                    ' stopped while the report is shown.
                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    ' Both charts are hidden during the rebuild, but only chStop_reason is made
                    ' visible again. chStat_stop_reason_machine therefore stays hidden after the
                    ' report appears.
                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    ' The range ends on the day before this_week_start_date(0), so the current,
                    ' incomplete week is left out.
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    ' ToShortDateString gives the date part in the current culture's short format.
                    ' The time is then replaced, and CDate parses the result back with the same
                    ' culture.
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    ' Going back 69 days from the last day, and starting that day at midnight,
                    ' gives 70 whole days, which is 10 weeks. Example: if the week starts on day
                    ' 100, the end is day 99 at 23:59:59 and the start is day 30 at 00:00:00.
                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -69, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    ' The start time is replaced with 00:00:00 the same way the end time was, so
                    ' the range begins at midnight of its first day.
                    dtReport_date_start = CDate(strReport_date_start)
                    ' The service receives the dates in the fixed yyyy-MM-dd HH:mm:ss pattern, not
                    ' in the culture format used for the title. The chosen department is sent
                    ' along with the machine id, which fills two adjacent arguments.
                    Dim ds1 As DataSet = objws.fensavo_report_oee_per_week_2_6_K(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)

                    ' This call runs before the title and chart are built, so chart_default and
                    ' OEE_week_department see the dataset as this call leaves it.
                    convertFromLocalToDBTime(ds1)
                    ' strReport_date_end is reused to hold the chart title: text 870, the
                    ' culture-formatted range, then text 1 with the machine id.
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id
                    ' chart_default prepares the chart with this title, text 129 and the % string.
                    ' It must run before OEE_week_department adds the data.
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The temporary table name is built per user from usClient.Username. The last
                    ' argument is the week count: 10 here, 20 and 30 in the other handlers. The
                    ' dates are passed as culture-formatted strings, unlike in the service call.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 10)
                    ' RefreshChart redraws the chart after its data has been added and before it
                    ' is made visible.
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    ' Text 866 appears in both 10-week handlers, while the 20- and 30-week
                    ' handlers use 867 and 868.
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(866) & " " & usClient.Chosen_machine_description
                    ' The widths are set only when at least two column styles exist, which keeps
                    ' both indexes in range.
                    If TableLayoutPanel2.ColumnStyles.Count >= 2 Then
                        TableLayoutPanel2.ColumnStyles(0).Width = 95
                        TableLayoutPanel2.ColumnStyles(1).Width = 5
                    End If
                    ' create_overview_menu("Statistics") runs last, after the chart is shown and
                    ' the tab is selected.
                    create_overview_menu("Statistics")
                Else
                    ' The refusal dialog shows the required level next to the user's Usertype.
                    ' Nothing is fetched and the chart is left as it was.
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                ' This dialog appears when bolChoose is False and no machine id is set. Timers,
                ' charts and the tab are left untouched.
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            ' This block also runs after both refusal messages, but not after an exception; in
            ' that case the Catch block clears the label. StrMessage takes precedence,
            ' and text 469 appears only when BolNetwork is False and StrMessage is empty.
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            ' Failures are logged, reported to Bugsnag and shown to the user in a dialog.
            logg("Error tsbtnOEE_10w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnOEE_10w_Click")
            bugsnagClient.Notify(ex)
            lblMessage.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Department version of the 10-week report. It requires a chosen department, calls
    ''' fensavo_report_oee_department_per_week and titles the chart with the department description.
    ''' </summary>
    Public Sub tsbtnDepartment_OEE_stat_10w_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_OEE_stat_10w.Click
        ' intSecurity starts at -1 here as well, so an unchecked site lets any user type of -1 or
        ' higher through.
        Dim intSecurity As Integer = -1
        Try
            ' Only the department is tested here; bolChoose is not, although it is still cleared
            ' below. Chosen_machine_id is sent to the service as it stands, even when it is empty.
            If usClient.Chosen_department <> "" Then
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    ' The range matches the 10-week machine report: it ends the day before the
                    ' week start and runs back 69 more days, 70 days in all.
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -69, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    dtReport_date_start = CDate(strReport_date_start)
                    ' The department service is called with the same argument list as the machine
                    ' service, including the machine id twice.
                    Dim ds1 As DataSet = objws.fensavo_report_oee_department_per_week(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)
                    convertFromLocalToDBTime(ds1)
                    ' The title uses text 2 and the department description, where the machine
                    ' title uses text 1 and the machine id.
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(2) & " " & usClient.Chosen_department_description
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The table name is the same per-user string the machine reports use, so all
                    ' six reports of one user pass the same name.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 10)
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(866) & " " & usClient.Chosen_department_description
                    ' As in the machine handlers, the two column widths are set only when at least
                    ' two styles exist.
                    If TableLayoutPanel2.ColumnStyles.Count >= 2 Then
                        TableLayoutPanel2.ColumnStyles(0).Width = 95
                        TableLayoutPanel2.ColumnStyles(1).Width = 5
                    End If
                    create_overview_menu("Statistics")
                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            ' This message logic runs after the report or after either refusal dialog, but is
            ' skipped when an exception is caught.
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            ' Unlike the 10-week machine handler, this Catch neither clears lblMessage nor shows a
            ' dialog. If the failure comes after the label was set, it keeps text 470, and the
            ' user sees no message box.
            logg("Error tsbtnDepartment_OEE_stat_10w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnDepartment_OEE_stat_10w_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler builds the machine report over 20 complete weeks. Its flow matches the 10-week
    ''' machine handler, but its Catch only logs the error and notifies Bugsnag: lblMessage is left
    ''' as it was and no dialog is shown.
    ''' </summary>
    Public Sub tsbtnMachine_OEE_20w_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_OEE_stat_20w.Click
        Dim intSecurity As Integer = -1
        Try
            ' This is the same machine guard as the 10-week handler: bolChoose or a non-empty
            ' machine id lets the report run.
            If bolChoose = True Or usClient.Chosen_machine_id <> "" Then
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    ' Going back 139 days, plus the end day itself, gives 140 days, which is 20
                    ' weeks. Example: if the week starts on day 200, the end is day 199 at
                    ' 23:59:59 and the start is day 60 at 00:00:00.
                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -139, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    dtReport_date_start = CDate(strReport_date_start)
                    Dim ds1 As DataSet = objws.fensavo_report_oee_per_week_2_6_K(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)

                    convertFromLocalToDBTime(ds1)
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The week count 20 must stay in step with the -139 day offset above, since
                    ' both describe the same span.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 20)
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    ' Text 867 appears in both 20-week handlers.
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(867) & " " & usClient.Chosen_machine_description
                    ' The column widths are applied the same way as in the 10-week machine
                    ' handler.
                    If TableLayoutPanel2.ColumnStyles.Count >= 2 Then
                        TableLayoutPanel2.ColumnStyles(0).Width = 95
                        TableLayoutPanel2.ColumnStyles(1).Width = 5
                    End If
                    create_overview_menu("Statistics")
                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error tsbtnOEE_20w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnOEE_20w_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' This handler builds the department report over 20 weeks with the same range as the 20-week
    ''' machine handler. It leaves TableLayoutPanel2's column widths unchanged, and its Catch only
    ''' logs the error and notifies Bugsnag.
    ''' </summary>
    Public Sub tsbtnDepartment_OEE_stat_20w_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_OEE_stat_20w.Click
        Dim intSecurity As Integer = -1
        Try
            ' This handler requires only a chosen department; bolChoose is not consulted.
            If usClient.Chosen_department <> "" Then
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    ' This is the same 140-day range as the 20-week machine report.
                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -139, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    dtReport_date_start = CDate(strReport_date_start)
                    Dim ds1 As DataSet = objws.fensavo_report_oee_department_per_week(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)
                    convertFromLocalToDBTime(ds1)
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(2) & " " & usClient.Chosen_department_description
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The week count 20 matches the -139 day offset above.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 20)
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(867) & " " & usClient.Chosen_department_description
                    ' There is no column-width step here, so the layout keeps whatever widths an
                    ' earlier report or the designer left.
                    create_overview_menu("Statistics")
                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error tsbtnDepartment_OEE_stat_20w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnDepartment_OEE_stat_20w_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler builds the machine report over 30 complete weeks with the same flow as the
    ''' other machine handlers. Its Catch only logs the error and notifies Bugsnag, leaving
    ''' lblMessage as it was.
    ''' </summary>
    Public Sub tsbtnMachine_OEE_30w_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_OEE_stat_30w.Click
        Dim intSecurity As Integer = -1
        Try
            If bolChoose = True Or usClient.Chosen_machine_id <> "" Then
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    ' Going back 209 days, plus the end day itself, gives 210 days, which is 30
                    ' weeks. Example: if the week starts on day 300, the end is day 299 at
                    ' 23:59:59 and the start is day 90 at 00:00:00.
                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -209, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    dtReport_date_start = CDate(strReport_date_start)
                    Dim ds1 As DataSet = objws.fensavo_report_oee_per_week_2_6_K(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)

                    convertFromLocalToDBTime(ds1)
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The week count 30 must stay in step with the -209 day offset above.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 30)
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    ' Text 868 appears in both 30-week handlers.
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(868) & " " & usClient.Chosen_machine_description
                    If TableLayoutPanel2.ColumnStyles.Count >= 2 Then
                        TableLayoutPanel2.ColumnStyles(0).Width = 95
                        TableLayoutPanel2.ColumnStyles(1).Width = 5
                    End If
                    create_overview_menu("Statistics")
                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            ' As in the other handlers, StrMessage wins here. Text 469 is shown only when
            ' BolNetwork is False and StrMessage is empty.
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error tsbtnOEE_30w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnOEE_30w_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' This handler builds the department report over 30 weeks. Like the 20-week department
    ''' handler, it skips the column widths, and its Catch only logs the error and notifies Bugsnag.
    ''' </summary>
    Public Sub tsbtnDepartment_OEE_stat_30w_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_OEE_stat_30w.Click
        Dim intSecurity As Integer = -1
        Try
            If usClient.Chosen_department <> "" Then
                StrSite = "Statistics OEE report"
                If bolCheck_security Then intSecurity = check_security(StrSite)
                If usClient.Usertype >= intSecurity Then

                    gpbOverview_variant1.Visible = False
                    tmrOverview_variant1.Enabled = False

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    tmrUpdate_overview.Enabled = False
                    bolUpdate_machine_list = False
                    bolChoose = False

                    chStop_reason.Visible = False
                    chStat_stop_reason_machine.Visible = False

                    Dim strReport_date_end As String
                    Dim dtReport_date_end As Date = this_week_start_date(0)
                    dtReport_date_end = DateAdd(DateInterval.Day, -1, dtReport_date_end)
                    strReport_date_end = dtReport_date_end.ToShortDateString & " 23:59:59"
                    dtReport_date_end = CDate(strReport_date_end)

                    ' This is the same 210-day range as the 30-week machine report.
                    Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -209, dtReport_date_end)
                    Dim strReport_date_start As String = dtReport_date_start.ToShortDateString & " 00:00:00"
                    dtReport_date_start = CDate(strReport_date_start)
                    ' The department service is called with the machine id twice, the same way the
                    ' other department handlers call it.
                    Dim ds1 As DataSet = objws.fensavo_report_oee_department_per_week(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)
                    convertFromLocalToDBTime(ds1)
                    strReport_date_end = tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & tlFensavo.Tl(2) & " " & usClient.Chosen_department_description
                    chart_default(chStop_reason, strReport_date_end, tlFensavo.Tl(129), "%", 0, 0)

                    ' The week count 30 matches the -209 day offset above.
                    OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, 30)
                    chStop_reason.RefreshChart()
                    chStop_reason.Visible = True
                    tabClient.SelectTab(tabpStatistics_stop_reason)
                    lblStat_stop_reason.Text = tlFensavo.Tl(870) & " -" & tlFensavo.Tl(868) & " " & usClient.Chosen_department_description
                    ' The column widths are left unchanged here, as in the 20-week department
                    ' handler.
                    create_overview_menu("Statistics")
                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
            End If
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error tsbtnDepartment_OEE_stat_30w_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnDepartment_OEE_stat_30w_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

End Class
