Imports System.Windows.Forms

' frmClient's toolbar and menu commands (tsbtn*, tsmi*): each item calls the form, control or
' method of the tree that does its work. A family of items that differ only by period or scope is
' handled by one method; the period is read from the item's name (the part after the family's
' prefix, e.g. tsbtnMachine_eff_7d -> "7d").
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

#Region "statistics: periods"

    ''' <summary>
    ''' The part of the item's name after the prefix, e.g. ("tsbtnStop_reason_stat_",
    ''' tsbtnStop_reason_stat_30d) gives "30d".
    ''' </summary>
    Private Shared Function command_suffix(sender As Object, strPrefix As String) As String
        Dim strName As String = CType(sender, ToolStripItem).Name
        Return strName.Substring(strPrefix.Length)
    End Function

    ''' <summary>
    ''' Start and stop of a statistics period named as the menu items name it: today, shift,
    ''' previous_shift, 24h, 7d, 30d, 60d, 90d, 365d, this_week, prev_week, this_month, prev_month.
    ''' The shifts are the chosen machine's, as frmGraphical_history_per_hour reads them.
    ''' </summary>
    Private Sub get_statistics_period(strPeriod As String, ByRef dtStart As Date, ByRef dtStop As Date)
        dtStop = Now
        Select Case strPeriod
            Case "today"
                ' The day starts at the chosen machine's day break (the client's when the machine is
                ' not known): today at that time, or yesterday's before it.
                Dim dtDay_break As Date = dtDaybreak_time
                If dictMachines.ContainsKey(usClient.Chosen_machine_id) Then dtDay_break = dictMachines(usClient.Chosen_machine_id).Day_break_time
                dtStart = Today.Add(dtDay_break.TimeOfDay)
                If dtStart > dtStop Then dtStart = dtStart.AddDays(-1)
            Case "shift", "previous_shift"
                Dim dsShift As DataSet = objws.fensavo_get_shift_interval_shifts_back(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, IIf(strPeriod = "shift", 0, -1))
                dtStart = dsShift.Tables(0).Rows(0).Item("start_time")
                If dsShift.Tables(0).Rows(0).Item("end_time") < Now Then dtStop = dsShift.Tables(0).Rows(0).Item("end_time")
            Case "24h"
                dtStart = DateAdd(DateInterval.Hour, -24, dtStop)
            Case "7d", "30d", "60d", "90d", "365d"
                dtStart = DateAdd(DateInterval.Day, -CInt(Val(strPeriod)), dtStop)
            Case "this_week"
                dtStart = this_week_start_date(0)
            Case "prev_week"
                dtStop = this_week_start_date(0)
                dtStart = DateAdd(DateInterval.Day, -7, dtStop)
            Case "this_month"
                dtStart = this_month_start_datetime()
            Case "prev_month"
                dtStart = CDate(get_last_month_start_date())
                dtStop = CDate(get_last_month_end_date())
        End Select
    End Sub

    ''' <summary>
    ''' The grouping the efficiency services take (as fensavo_report_machine_eff_per_interval's
    ''' grouping criteria): 1 per hour up to a day, 2 per day up to two months, 3 per week beyond.
    ''' </summary>
    Private Shared Function eff_grouping(dtStart As Date, dtStop As Date) As Integer
        Dim dblDays As Double = (dtStop - dtStart).TotalDays
        If dblDays <= 1.5 Then Return 1
        If dblDays <= 62 Then Return 2
        Return 3
    End Function

    ''' <summary>
    ''' Shows a statistics chart on its tab: the title above the chart, the label text beside it.
    ''' </summary>
    Private Sub show_statistics_tab(tabPage As TabPage, lblHead As Label, strHead As String)
        gpbOverview_variant1.Visible = False
        tmrOverview_variant1.Enabled = False
        tmrUpdate_overview.Enabled = False
        bolUpdate_machine_list = False
        bolChoose = False
        lblHead.Text = strHead
        tabClient.SelectTab(tabPage)
    End Sub

    ''' <summary>
    ''' Stop reasons or stop reason groups of the chosen machine or department over a period, in
    ''' frmClient_report_viewer, which reads the period from the item's name.
    ''' </summary>
    Private Sub tsbtnStop_reason_stat_period_Click(sender As Object, e As EventArgs) Handles tsbtnStop_reason_stat_today.Click, tsbtnStop_reason_stat_24h.Click, tsbtnStop_reason_stat_this_week.Click, tsbtnStop_reason_stat_7d.Click, tsbtnStop_reason_stat_prev_week.Click, tsbtnStop_reason_stat_this_month.Click, tsbtnStop_reason_stat_30d.Click, tsbtnStop_reason_stat_prev_month.Click, tsbtnStop_reason_stat_60d.Click, tsbtnStop_reason_stat_90d.Click, tsbtnStop_reason_stat_365d.Click,
            tsbtnStop_reason_group_stat_today.Click, tsbtnStop_reason_group_stat_24h.Click, tsbtnStop_reason_group_stat_this_week.Click, tsbtnStop_reason_group_stat_7d.Click, tsbtnStop_reason_group_stat_prev_week.Click, tsbtnStop_reason_group_stat_this_month.Click, tsbtnStop_reason_group_stat_30d.Click, tsbtnStop_reason_group_stat_prev_month.Click, tsbtnStop_reason_group_stat_60d.Click, tsbtnStop_reason_group_stat_90d.Click, tsbtnStop_reason_group_stat_365d.Click,
            tsbtnDepartment_stop_reason_stat_today.Click, tsbtnDepartment_stop_reason_stat_24h.Click, tsbtnDepartment_stop_reason_stat_this_week.Click, tsbtnDepartment_stop_reason_stat_7d.Click, tsbtnDepartment_stop_reason_stat_prev_week.Click, tsbtnDepartment_stop_reason_stat_this_month.Click, tsbtnDepartment_stop_reason_stat_30d.Click, tsbtnDepartment_stop_reason_stat_prev_month.Click, tsbtnDepartment_stop_reason_stat_60d.Click, tsbtnDepartment_stop_reason_stat_90d.Click, tsbtnDepartment_stop_reason_stat_365d.Click,
            tsbtnDepartment_stop_reason_group_stat_today.Click, tsbtnDepartment_stop_reason_group_stat_24h.Click, tsbtnDepartment_stop_reason_group_stat_this_week.Click, tsbtnDepartment_stop_reason_group_stat_7d.Click, tsbtnDepartment_stop_reason_group_stat_prev_week.Click, tsbtnDepartment_stop_reason_group_stat_this_month.Click, tsbtnDepartment_stop_reason_group_stat_30d.Click, tsbtnDepartment_stop_reason_group_stat_prev_month.Click, tsbtnDepartment_stop_reason_group_stat_60d.Click, tsbtnDepartment_stop_reason_group_stat_90d.Click, tsbtnDepartment_stop_reason_group_stat_365d.Click
        Try
            Dim strName As String = CType(sender, ToolStripItem).Name
            Dim bolDepartment As Boolean = strName.StartsWith("tsbtnDepartment_")
            If IIf(bolDepartment, usClient.Chosen_department, usClient.Chosen_machine_id) = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim frmStop_reasons As New frmClient_report_viewer
            frmStop_reasons.strType = IIf(bolDepartment, "department", "machine")
            frmStop_reasons.bolGroup = strName.Contains("_group_")
            frmStop_reasons.strMachine = usClient.Chosen_machine_id
            frmStop_reasons.strMachine_description = usClient.Chosen_machine_description
            frmStop_reasons.strDepartment = usClient.Chosen_department
            frmStop_reasons.strDepartment_description = usClient.Chosen_department_description
            frmStop_reasons.strZone = usClient.Chosen_zone
            frmStop_reasons.strZone_description = usClient.Chosen_zone_description
            frmStop_reasons.strCategory = usClient.Chosen_category
            frmStop_reasons.strCategory_description = usClient.Chosen_category_description
            frmStop_reasons.dtDay_break_time = dtDaybreak_time
            If Not bolDepartment AndAlso dictMachines.ContainsKey(usClient.Chosen_machine_id) Then
                frmStop_reasons.dtDay_break_time = dictMachines(usClient.Chosen_machine_id).Day_break_time
                frmStop_reasons.intWeek_start_day = dictMachines(usClient.Chosen_machine_id).week_start_day
            End If
            frmStop_reasons.initzialize_form(strName)
            frmStop_reasons.Show(Me)
        Catch ex As Exception
            logg("Error tsbtnStop_reason_stat_period_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnStop_reason_stat_period_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stop reasons or stop reason groups of the chosen machine's current or previous shift,
    ''' charted on chStop_reason beside the shift's run time, with the shift services frmetouch uses
    ''' (shifts back: 0 the current shift, 1 the previous one).
    ''' </summary>
    Private Sub tsbtnStop_reason_stat_shift_Click(sender As Object, e As EventArgs) Handles tsbtnStop_reason_stat_shift.Click, tsbtnStop_reason_stat_previous_shift.Click, tsbtnStop_reason_group_stat_shift.Click, tsbtnStop_reason_group_stat_previous_shift.Click
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim strName As String = CType(sender, ToolStripItem).Name
            Dim intShifts_back As Integer = IIf(strName.EndsWith("_previous_shift"), 1, 0)
            Dim bolGroup As Boolean = strName.Contains("_group_")
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            chStop_reason.Visible = False
            chStat_stop_reason_machine.Visible = False

            Dim ds As DataSet
            If Not bolGroup Then
                ds = objws.fensavo_get_statistics_stop_reason_historical_shift_16_1_27(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, intShifts_back, False)
            ElseIf intShifts_back = 0 Then
                ds = objws.fensavo_get_statistics_stop_reason_group_shift(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id)
            Else
                ds = objws.fensavo_get_statistics_stop_reason_group_historical_shift(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, intShifts_back)
            End If
            Dim dblRun_time As Double = 0
            Dim dsRun_time As DataSet = objws.fensavo_get_run_time_historical_shifts(StrCompany_id, StrCompany_key, intShifts_back, usClient.Chosen_machine_id)
            If ds_is_valid(dsRun_time) Then dblRun_time = dsRun_time.Tables(0).Rows(0).Item("run_time")

            Dim strTitle As String = tlFensavo.Tl(451) & " " & CType(sender, ToolStripItem).Text & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id & " " & usClient.Chosen_machine_description
            chart_default(chStop_reason, strTitle, "", "", 0, 0)
            If ds_is_valid(ds) Then
                convertFromLocalToDBTime(ds)
                If bolGroup Then
                    update_statistics_stop_group(chStop_reason, ds, False, ds.Tables(0).TableName, dblRun_time)
                Else
                    update_statistics_stop_reason(chStop_reason, ds, False, "object_stop_reason_history", dblRun_time)
                End If
            End If
            chStop_reason.RefreshChart()
            chStop_reason.Visible = True
            show_statistics_tab(tabpStatistics_stop_reason, lblStat_stop_reason, strTitle.Replace(vbNewLine, " "))
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error tsbtnStop_reason_stat_shift_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnStop_reason_stat_shift_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stop reasons or stop reason groups of the chosen department over the current shift, charted
    ''' on chStop_reason beside the department's run time, read as ucClient_report_viewer reads a
    ''' department's. No service gives a department's shift, so the shift is the chosen machine's,
    ''' as get_statistics_period reads it.
    ''' </summary>
    Private Sub tsbtnDepartment_stop_reason_stat_shift_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_stop_reason_stat_shift.Click, tsbtnDepartment_stop_reason_group_stat_shift.Click
        Try
            If usClient.Chosen_department = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim bolGroup As Boolean = sender Is tsbtnDepartment_stop_reason_group_stat_shift
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            chStop_reason.Visible = False
            chStat_stop_reason_machine.Visible = False

            Dim dtStart, dtStop As Date
            get_statistics_period("shift", dtStart, dtStop)
            Dim strStart As String = dtStart.ToString("yyyy-MM-dd HH:mm:ss")
            Dim strStop As String = dtStop.ToString("yyyy-MM-dd HH:mm:ss")
            Dim ds As DataSet = objws.fensavo_get_statistics_stop_reasons_by_stop_group(StrCompany_id, StrCompany_key, Nothing, strStart, strStop, usClient.Chosen_department, Nothing, Nothing, bolGroup, Nothing)
            Dim dblRun_time As Double = 0
            Dim dsRun_time As DataSet = objws.fensavo_get_statistics_run_time_stop_time(StrCompany_id, StrCompany_key, Nothing, strStart, strStop, usClient.Chosen_department, Nothing, Nothing)
            If ds_is_valid(dsRun_time) Then dblRun_time = dsRun_time.Tables(0).Rows(0).Item("run_time")

            Dim strTitle As String = tlFensavo.Tl(451) & " " & CType(sender, ToolStripItem).Text & vbNewLine & dtStart.ToString & " - " & dtStop.ToString & vbNewLine & tlFensavo.Tl(2) & " " & usClient.Chosen_department_description
            chart_default(chStop_reason, strTitle, "", "", 0, 0)
            If ds_is_valid(ds) Then
                If bolGroup Then
                    ' The group chart names a group by group_code; this service (as the viewer reads
                    ' it) gives the code as stop_group.
                    ds.Tables(0).Columns("stop_group").ColumnName = "group_code"
                    update_statistics_stop_group(chStop_reason, ds, False, ds.Tables(0).TableName, dblRun_time)
                Else
                    update_statistics_stop_reason(chStop_reason, ds, False, ds.Tables(0).TableName, dblRun_time)
                End If
            End If
            chStop_reason.RefreshChart()
            chStop_reason.Visible = True
            show_statistics_tab(tabpStatistics_stop_reason, lblStat_stop_reason, strTitle.Replace(vbNewLine, " "))
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error tsbtnDepartment_stop_reason_stat_shift_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnDepartment_stop_reason_stat_shift_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsbtnMachine_eff_period_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_eff_today.Click, tsbtnMachine_eff_shift.Click, tsbtnMachine_eff_previous_shift.Click, tsbtnMachine_eff_24h.Click, tsbtnMachine_eff_this_week.Click, tsbtnMachine_eff_7d.Click, tsbtnMachine_eff_prev_week.Click, tsbtnMachine_eff_this_month.Click, tsbtnMachine_eff_30d.Click, tsbtnMachine_eff_prev_month.Click, tsbtnMachine_eff_60d.Click, tsbtnMachine_eff_90d.Click, tsbtnMachine_eff_365d.Click
        show_efficiency_statistics(command_suffix(sender, "tsbtnMachine_eff_"), False, CType(sender, ToolStripItem).Text)
    End Sub

    ' A department's shift is the chosen machine's, as get_statistics_period reads it.
    Private Sub tsbtnDepartment_eff_period_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_eff_today.Click, tsbtnDepartment_eff_shift.Click, tsbtnDepartment_eff_24h.Click, tsbtnDepartment_eff_this_week.Click, tsbtnDepartment_eff_7d.Click, tsbtnDepartment_eff_prev_week.Click, tsbtnDepartment_eff_this_month.Click, tsbtnDepartment_eff_30d.Click, tsbtnDepartment_eff_prev_month.Click, tsbtnDepartment_eff_60d.Click, tsbtnDepartment_eff_90d.Click, tsbtnDepartment_eff_365d.Click
        show_efficiency_statistics(command_suffix(sender, "tsbtnDepartment_eff_"), True, CType(sender, ToolStripItem).Text)
    End Sub

    ''' <summary>
    ''' Machine efficiency of the chosen machine or department over a period, charted on
    ''' chMachine_eff (object_transaction_hour, as update_statistics_machine_eff_24_hour reads it).
    ''' </summary>
    Private Sub show_efficiency_statistics(strPeriod As String, bolDepartment As Boolean, strPeriod_text As String)
        Try
            Dim strScope As String = IIf(bolDepartment, usClient.Chosen_department, usClient.Chosen_machine_id)
            If strScope = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            chMachine_eff.Visible = False

            Dim dtStart, dtStop As Date
            get_statistics_period(strPeriod, dtStart, dtStop)
            Dim strStart As String = dtStart.ToString("yyyy-MM-dd HH:mm:ss")
            Dim strStop As String = dtStop.ToString("yyyy-MM-dd HH:mm:ss")
            Dim intGrouping As Integer = eff_grouping(dtStart, dtStop)
            Dim ds As DataSet
            If bolDepartment Then
                ds = objws.fensavo_get_statistics_department_eff_15_2_37(StrCompany_id, StrCompany_key, intGrouping, usClient.Chosen_department, strStart, strStop)
            Else
                ds = objws.fensavo_get_statistics_machine_divided_new_15_2_37(StrCompany_id, StrCompany_key, intGrouping, usClient.Chosen_machine_id, strStart, strStop)
            End If
            convertFromLocalToDBTime(ds)

            Dim strDescription As String = IIf(bolDepartment, tlFensavo.Tl(2) & " " & usClient.Chosen_department_description, tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id & " " & usClient.Chosen_machine_description)
            chart_default(chMachine_eff, tlFensavo.Tl(489) & " " & strPeriod_text & vbNewLine & dtStart.ToString & " - " & dtStop.ToString & vbNewLine & strDescription, "", "%", 0, 0)
            If ds_is_valid(ds) Then update_statistics_machine_eff_24_hour(chMachine_eff, ds)
            chMachine_eff.Visible = True
            show_statistics_tab(tabpStatistics_machine_eff, lblStat_machine_eff, tlFensavo.Tl(489) & " - " & strPeriod_text & " " & strDescription)
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error show_efficiency_statistics(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - show_efficiency_statistics")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "statistics: work orders"

    ''' <summary>
    ''' Statistics of the chosen work order (usClient.Chosen_card_no) on the chosen machine; the
    ''' services take choice 0 for that order alone (as frmetouch asks for its running order) and
    ''' 1 for every order of the same part (the *_all items).
    ''' </summary>
    Private Sub tsbtnStop_reason_stat_order_Click(sender As Object, e As EventArgs) Handles tsbtnStop_reason_stat_order.Click, tsbtnStop_reason_stat_parts_order.Click, tsbtnStop_reason_stat_parts_all.Click, tsbtnStop_reason_stat_parts2_order.Click, tsbtnStop_reason_stat_parts2_all.Click, tsbtnStop_reason_group_stat_order.Click
        Try
            If usClient.Chosen_machine_id = "" Or usClient.Chosen_card_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim strName As String = CType(sender, ToolStripItem).Name
            Dim intChoice As Integer = IIf(strName.EndsWith("_all"), 1, 0)
            chStop_reason.Visible = False
            chStat_stop_reason_machine.Visible = False
            Dim ds As DataSet
            Dim strView As String = "object_stop_reason_history2"
            Dim strTitle As String = tlFensavo.Tl(451) & " " & CType(sender, ToolStripItem).Text & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id & ", " & usClient.Chosen_card_no
            chart_default(chStop_reason, strTitle, "", "", 0, 0)
            If sender Is tsbtnStop_reason_group_stat_order Then
                ds = objws.fensavo_get_stat_order_stop_reason_group(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Chosen_card_no, intChoice)
                If ds_is_valid(ds) Then update_statistics_stop_group(chStop_reason, ds, False, ds.Tables(0).TableName)
            Else
                ds = objws.fensavo_get_stat_order_stop_reason_3_0_N(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Chosen_card_no, intChoice)
                If ds_is_valid(ds) Then update_statistics_stop_reason(chStop_reason, ds, False, strView)
            End If
            chStop_reason.RefreshChart()
            chStop_reason.Visible = True
            show_statistics_tab(tabpStatistics_stop_reason, lblStat_stop_reason, strTitle.Replace(vbNewLine, " "))
        Catch ex As Exception
            logg("Error tsbtnStop_reason_stat_order_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnStop_reason_stat_order_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsbtnMachine_eff_order_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_eff_order.Click, tsbtnMachine_eff_parts_order.Click, tsbtnMachine_eff_parts2_order.Click
        Try
            If usClient.Chosen_machine_id = "" Or usClient.Chosen_card_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            chMachine_eff.Visible = False
            Dim ds As DataSet = objws.fensavo_get_stat_order_statistics_machine_eff_3_0_M(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, usClient.Chosen_card_no, 0)
            convertFromLocalToDBTime(ds)
            Dim strTitle As String = tlFensavo.Tl(489) & " " & CType(sender, ToolStripItem).Text & vbNewLine & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id & ", " & usClient.Chosen_card_no
            chart_default(chMachine_eff, strTitle, "", "%", 0, 0)
            If ds_is_valid(ds) Then update_statistics_machine_eff_24_hour(chMachine_eff, ds)
            chMachine_eff.Visible = True
            show_statistics_tab(tabpStatistics_machine_eff, lblStat_machine_eff, strTitle.Replace(vbNewLine, " "))
        Catch ex As Exception
            logg("Error tsbtnMachine_eff_order_Click(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnMachine_eff_order_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "statistics: OEE per week"

    ''' <summary>
    ''' The 5- and 50-week OEE charts; the 10-, 20- and 30-week ones have their own handlers
    ''' (frmClient.6.vb), whose flow this follows with the week count read from the item's name.
    ''' </summary>
    Private Sub tsbtnMachine_OEE_stat_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_OEE_stat_5w.Click, tsbtnMachine_OEE_stat_50w.Click
        show_OEE_statistics(CInt(Val(command_suffix(sender, "tsbtnMachine_OEE_stat_"))), False, CType(sender, ToolStripItem).Text)
    End Sub

    Private Sub tsbtnDepartment_OEE_stat_Click(sender As Object, e As EventArgs) Handles tsbtnDepartment_OEE_stat_5w.Click, tsbtnDepartment_OEE_stat_50w.Click
        show_OEE_statistics(CInt(Val(command_suffix(sender, "tsbtnDepartment_OEE_stat_"))), True, CType(sender, ToolStripItem).Text)
    End Sub

    Private Sub show_OEE_statistics(intWeeks As Integer, bolDepartment As Boolean, strWeeks_text As String)
        Dim intSecurity As Integer = -1
        Try
            If IIf(bolDepartment, usClient.Chosen_department, usClient.Chosen_machine_id) = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            StrSite = "Statistics OEE report"
            If bolCheck_security Then intSecurity = check_security(StrSite)
            If usClient.Usertype < intSecurity Then
                MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                Return
            End If
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            chStop_reason.Visible = False
            chStat_stop_reason_machine.Visible = False

            ' Whole weeks before the running one: from 00:00:00 of the first day to 23:59:59 of
            ' the day before this week's start.
            Dim dtReport_date_end As Date = DateAdd(DateInterval.Day, -1, this_week_start_date(0))
            dtReport_date_end = New Date(dtReport_date_end.Year, dtReport_date_end.Month, dtReport_date_end.Day, 23, 59, 59)
            Dim dtReport_date_start As Date = DateAdd(DateInterval.Day, -(intWeeks * 7 - 1), dtReport_date_end).Date
            Dim ds1 As DataSet
            If bolDepartment Then
                ds1 = objws.fensavo_report_oee_department_per_week(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)
            Else
                ds1 = objws.fensavo_report_oee_per_week_2_6_K(StrCompany_id, StrCompany_key, StrApp, usClient.Chosen_department, usClient.Chosen_machine_id, usClient.Chosen_machine_id, dtReport_date_start.ToString("yyyy-MM-dd HH:mm:ss"), dtReport_date_end.ToString("yyyy-MM-dd HH:mm:ss"), usClient.Username)
            End If
            convertFromLocalToDBTime(ds1)
            Dim strDescription As String = IIf(bolDepartment, tlFensavo.Tl(2) & " " & usClient.Chosen_department_description, tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id)
            chart_default(chStop_reason, tlFensavo.Tl(870) & vbNewLine & dtReport_date_start.ToString & " - " & dtReport_date_end.ToString & vbNewLine & strDescription, tlFensavo.Tl(129), "%", 0, 0)
            OEE_week_department("tmp_report_oee_per_period_" & usClient.Username, chStop_reason, ds1, dtReport_date_start.ToString, dtReport_date_end.ToString, intWeeks)
            chStop_reason.RefreshChart()
            chStop_reason.Visible = True
            show_statistics_tab(tabpStatistics_stop_reason, lblStat_stop_reason, tlFensavo.Tl(870) & " -" & strWeeks_text & " " & IIf(bolDepartment, usClient.Chosen_department_description, usClient.Chosen_machine_description))
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error show_OEE_statistics(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - show_OEE_statistics")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "work orders"

    ''' <summary>
    ''' A column of the work order last selected in the planned, running or finished list.
    ''' </summary>
    Private Function selected_work_order_value(strColumn As String) As String
        Select Case ucClient_workorders.last_selected_function
            Case ucClient_workorders.WO_type.planned_workorder
                Return CStr(get_new_or_old_workorder_value(ordertypes.planned, strColumn, Nothing, Nothing))
            Case ucClient_workorders.WO_type.running_work_order
                Return CStr(get_new_or_old_workorder_value(ordertypes.running, strColumn, Nothing, Nothing))
            Case Else
                Return CStr(get_new_or_old_workorder_value(ordertypes.finished, strColumn, Nothing, Nothing))
        End Select
    End Function

    Private Sub tsbtnWork_order_Click(sender As Object, e As EventArgs) Handles tsbtnWork_order.Click
        Try
            tabClient.SelectTab(tabpWork_order_p_r_f)
            load_work_order_lists()
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnWork_order_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a planned work order for the chosen machine in frmPlanned_order.
    ''' </summary>
    Private Sub tsbtnCreate_work_order_Click(sender As Object, e As EventArgs) Handles tsbtnCreate_work_order.Click
        Try
            frmPlanned_wo = New frmPlanned_order
            frmPlanned_wo.bolCreate = True
            frmPlanned_wo.Machine_id = usClient.Chosen_machine_id
            frmPlanned_wo.StrPlanned_machine_id = usClient.Chosen_machine_id
            frmPlanned_wo.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnCreate_work_order_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnCreate_work_order_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the selected planned work order of the chosen machine in frmPlanned_order.
    ''' </summary>
    Private Sub tsbtnEdit_work_order_Click(sender As Object, e As EventArgs) Handles tsbtnEdit_work_order.Click
        Try
            Dim strWork_order As String = CStr(get_new_or_old_workorder_value(ordertypes.planned, "work_order", Nothing, Nothing))
            If strWork_order = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            frmPlanned_wo = New frmPlanned_order
            frmPlanned_wo.bolUpdate = True
            frmPlanned_wo.StrWork_order_no = strWork_order
            frmPlanned_wo.StrPlanned_machine_id = usClient.Chosen_machine_id
            frmPlanned_wo.Machine_id = usClient.Chosen_machine_id
            frmPlanned_wo.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnEdit_work_order_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnEdit_work_order_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the selected planned work order on the chosen machine (start_work_order, as the
    ''' start-from-card module sends it), or stops the selected running one (stop_work_order).
    ''' </summary>
    Private Sub tsbtnStart_stop_work_order_Click(sender As Object, e As EventArgs) Handles tsbtnStart_work_order.Click, tsbtnStop_work_order.Click
        Try
            Dim bolStart As Boolean = sender Is tsbtnStart_work_order
            Dim strCard_no As String = CStr(get_new_or_old_workorder_value(IIf(bolStart, ordertypes.planned, ordertypes.running), "card_no", Nothing, Nothing))
            If usClient.Chosen_machine_id = "" Or strCard_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim sendData As New FensavoJsonSendData(IIf(bolStart, FensavoJsonFunctions.Functions.start_work_order, FensavoJsonFunctions.Functions.stop_work_order))
            sendData.AddValue("machine_id", usClient.Chosen_machine_id)
            sendData.AddValue("card_no", strCard_no)
            sendData.AddValue("username", usClient.Username)
            sendData.AddValue("application", StrApp)
            Dim returnData As FensavoReturnData = sendData.Execute()
            If returnData.call_code <> 0 Then
                MsgBox(returnData.call_message, MsgBoxStyle.Exclamation, CType(sender, ToolStripItem).Text)
            ElseIf bolNew_WO_component Then
                btnRefresh_orders_Click(sender, e)
            End If
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnStart_stop_work_order_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnStart_stop_work_order_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The details (materials included) of the selected work order, in the window
    ''' loadWorkOrderDetails opens.
    ''' </summary>
    Private Sub tsbtnWork_order_details_Click(sender As Object, e As EventArgs) Handles tsbtnWork_order_details.Click, tsbtnWork_order_materials.Click
        Try
            Dim strCard_no As String = selected_work_order_value("card_no")
            If strCard_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            loadWorkOrderDetails(strCard_no, usClient.Chosen_machine_id, False)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnWork_order_details_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes the selected running work order and restarts it (frmChange_and_restart_order).
    ''' </summary>
    Private Sub tsbtnWork_order_edit_run_Click(sender As Object, e As EventArgs) Handles tsbtnWork_order_edit_run.Click
        Try
            Dim strRecord_no As String = CStr(get_new_or_old_workorder_value(ordertypes.running, "record_no", Nothing, Nothing))
            If strRecord_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim frmChange As New frmChange_and_restart_order(CInt(strRecord_no))
            frmChange.ShowDialog(Me)
            If bolNew_WO_component Then btnRefresh_orders_Click(sender, e)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnWork_order_edit_run_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The planned quantity of the selected work order (frmEdit_work_order_planned_amount, by
    ''' its record_no); the lists then show it.
    ''' </summary>
    Private Sub tsbtnWork_order_edit_date_Click(sender As Object, e As EventArgs) Handles tsbtnWork_order_edit_date.Click
        Try
            Dim strRecord_no As String = selected_work_order_value("record_no")
            If strRecord_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim frmEdit As New frmEdit_work_order_planned_amount(CInt(strRecord_no))
            frmEdit.ShowDialog(Me)
            If bolNew_WO_component Then btnRefresh_orders_Click(sender, e)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnWork_order_edit_date_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order text of the selected planned work order, on its tab (ucOrder_text).
    ''' </summary>
    Private Sub tsbtnAdd_order_text_Click(sender As Object, e As EventArgs) Handles tsbtnAdd_order_text.Click
        Try
            Dim strCard_no As String = CStr(get_new_or_old_workorder_value(ordertypes.planned, "card_no", Nothing, Nothing))
            If strCard_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            ucOrder_text.load_data(strCard_no, CStr(get_new_or_old_workorder_value(ordertypes.planned, "work_order", Nothing, Nothing)), CStr(get_new_or_old_workorder_value(ordertypes.planned, "part_no", Nothing, Nothing)))
            tabClient.SelectTab(tabpPlanned_order_text)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnAdd_order_text_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnDetail_planning_Click(sender As Object, e As EventArgs) Handles tsbtnDetail_planning.Click
        Try
            Dim frmPlanning As New frmDetail_planning
            frmPlanning.Machine_id = usClient.Chosen_machine_id
            frmPlanning.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnDetail_planning_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnAdd_from_wharehouse_Click(sender As Object, e As EventArgs) Handles tsbtnAdd_from_wharehouse.Click
        Try
            Dim frmWarehouse As New frmAdd_from_warehouse
            frmWarehouse.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnAdd_from_wharehouse_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tool consumption of the selected work order (consumption_tool_analysis of modReport).
    ''' </summary>
    Private Sub tsbtnConsumption_tool_Click(sender As Object, e As EventArgs) Handles tsbtnConsumption_tool.Click
        Try
            Dim strWork_order_no As String = selected_work_order_value("work_order_no")
            If strWork_order_no = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            lblMessage.Text = consumption_tool_analysis(strWork_order_no, CInt(Val(selected_work_order_value("op_number"))))
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnConsumption_tool_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "scrap, stop reasons, cavities, shift handover"

    Private Sub tsbtnScrap_Click(sender As Object, e As EventArgs) Handles tsbtnScrap.Click
        Try
            frmNewScrap.strMachine = usClient.Chosen_machine_id
            frmNewScrap.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnScrap_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scrap with its reason, reported by hand for the chosen machine.
    ''' </summary>
    Private Sub tsbtnScrapReason_Click(sender As Object, e As EventArgs) Handles tsbtnScrapReason.Click
        Try
            Dim frmManual As New frmManual_scrap(usClient.Chosen_machine_id)
            frmManual.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnScrapReason_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnScrap_difference_batch_Click(sender As Object, e As EventArgs) Handles tsbtnScrap_difference_batch.Click
        Try
            Dim frmBatch As New frmScrap_difference_batch
            frmBatch.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnScrap_difference_batch_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The uncoded stops of the chosen machine in ucStopReason, as the client's graphical history
    ''' opens it.
    ''' </summary>
    Private Sub tsbtnStopReason_Click(sender As Object, e As EventArgs) Handles tsbtnStopReason.Click
        Try
            Dim frmStops As New frmEmpty_user_control_form
            Dim ucc As New ucStopReason
            ucc.initialization(ucStopReason.enmStopReasonApplication.Client, usClient.Chosen_machine_id, usClient.Username, ucStopReason.enmStopReasonFunction.uncodedStops, 0, Nothing)
            frmStops.Text = CType(sender, ToolStripItem).Text
            frmStops.Size = New Drawing.Point(1024, 800)
            ucc.Dock = DockStyle.Fill
            frmStops.Controls.Add(ucc)
            frmStops.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnStopReason_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnStop_reason2_update_Click(sender As Object, e As EventArgs) Handles tsbtnStop_reason2_update.Click
        Try
            Dim frmStops As New frmStop_reason_2(usClient.Chosen_machine_id, usClient.Username)
            frmStops.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnStop_reason2_update_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new stop reason for the chosen machine (frmStop_report, which refuses an empty choice
    ''' with StrMess).
    ''' </summary>
    Private Sub tsbtnStop_reason_update_Click(sender As Object, e As EventArgs) Handles tsbtnStop_reason_update.Click
        Try
            Dim frmStop As New frmStop_report
            frmStop.StrStop_report_machine_id = usClient.Chosen_machine_id
            frmStop.StrHead = CType(sender, ToolStripItem).Text
            frmStop.StrMess = tlFensavo.Tl(172) & " " & tlFensavo.Tl(4764)
            frmStop.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnStop_reason_update_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Signs the employee whose number the keyboard asks for in at the chosen machine, or out of
    ''' it where they are signed in there already, as the eTouch's employee card does; an empty
    ''' number is refused as the eTouch's employee page refuses it. The service's answer is shown
    ''' in the status bar.
    ''' </summary>
    Private Sub tsbtnLog_in_out_employee_Click(sender As Object, e As EventArgs) Handles tsbtnLog_in_out_employee.Click
        Try
            Dim strEmployee As String = ""
            Dim frmInput As New frmKeyboard
            frmInput.show_input_form(strEmployee, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, CType(sender, ToolStripItem).Text, tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(763)))
            If Trim(strEmployee) = "" Then
                MsgBox(tlFensavo.Tl(763) & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, CType(sender, ToolStripItem).Text)
                Return
            End If
            If objws.fensavo_get_employee_signed_in_Fensavo(StrCompany_id, StrCompany_key, strEmployee) = usClient.Chosen_machine_id Then
                lblMessage.Text = objws.fensavo_sign_out_employee_at_machine_3_0(StrCompany_id, StrCompany_key, strEmployee, usClient.Chosen_machine_id, "Caller : Client")
            Else
                lblMessage.Text = objws.fensavo_sign_in_employee_at_machine(StrCompany_id, StrCompany_key, strEmployee, usClient.Chosen_machine_id, "")
            End If
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnLog_in_out_employee_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cavity reduction of the chosen machine's work order in frmCavities_maintenance (as frmetouch
    ''' opens it); the history item opens it on its cavity history.
    ''' </summary>
    Private Sub tsbtnCavity_reduction_Click(sender As Object, e As EventArgs) Handles tsbtnCavity_reduction.Click, tsbtnCavity_reduction2.Click, tsbtnCavity_history.Click
        Try
            Dim frmCavities As New frmCavities_maintenance
            frmCavities.prpMachine_id = usClient.Chosen_machine_id
            frmCavities.prpCard_no = usClient.Chosen_card_no
            If sender Is tsbtnCavity_history Then AddHandler frmCavities.Shown, Sub() frmCavities.tsbtnCavity_history_Click(frmCavities, EventArgs.Empty)
            frmCavities.show_frmCavities_maintenance(usClient.Username, StrApp, usClient.Chosen_machine_id, usClient.Chosen_card_no)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnCavity_reduction_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnShiftOverhand_Click(sender As Object, e As EventArgs) Handles tsbtnShiftOverhand.Click
        Dim frmHandover As New frmEmpty_user_control_form
        Dim ucHandover As New ucAdmin_shift_handover_header
        Try
            frmHandover.Text = tlFensavo.Tl(5832)
            frmHandover.Size = New Point(1025, 701)
            frmHandover.MinimumSize = frmHandover.Size
            ucHandover.Dock = DockStyle.Fill
            frmHandover.Controls.Add(ucHandover)
            ucHandover.Visible = True
            frmHandover.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnShiftOverhand_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "internal activities, log book, KPI, documents, reports"

    ''' <summary>
    ''' The internal activities of the chosen machine, of the selected work order or the user's
    ''' own, in frmInternal_activities_chooser (client mode).
    ''' </summary>
    Private Sub tsbtnInternal_activities_Click(sender As Object, e As EventArgs) Handles tsbtnInternal_activities_machine.Click, tsbtnInternal_activities_wo.Click, tsbtnInternal_activities_own.Click
        Try
            Dim bolOwn As Boolean = sender Is tsbtnInternal_activities_own
            Dim frmActivities As New frmInternal_activities_chooser("client", IIf(bolOwn, "", usClient.Chosen_machine_id), -1)
            frmActivities.Show_others = Not bolOwn
            If sender Is tsbtnInternal_activities_wo Then frmActivities.card_no = usClient.Chosen_card_no
            frmActivities.ShowDialog(Me)
            frmActivities.Dispose()
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnInternal_activities_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnInternal_activities_add_own_Click(sender As Object, e As EventArgs) Handles tsbtnInternal_activities_add_own.Click
        Try
            Dim frmNew_activity As New frmInternal_activities_start_new(usClient.Chosen_machine_id, True, "")
            frmNew_activity.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnInternal_activities_add_own_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnInternal_activity_summary_Click(sender As Object, e As EventArgs) Handles tsbtnInternal_activity_summary.Click
        Try
            Dim frmActivity_list As New frmActivity_list_dx
            frmActivity_list.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnInternal_activity_summary_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnLog_book_Click(sender As Object, e As EventArgs) Handles tsbtnLog_book.Click, tsmiLog_book_open.Click
        Try
            Dim frmLog As New frmLog_book
            frmLog.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnLog_book_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnKPI_Click(sender As Object, e As EventArgs) Handles tsbtnKPI.Click
        Try
            If frmNew_KPI.IsDisposed Then frmNew_KPI = New frmKPI
            frmNew_KPI.Show()
            frmNew_KPI.BringToFront()
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnKPI_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The documents of the client's user (frmDocument_list reads the document type through
    ''' user_Client): the files of the user's document folder, or the chosen card's order documents.
    ''' </summary>
    Private Sub tsbtnDocument_viewer_Click(sender As Object, e As EventArgs) Handles tsbtnDocument_viewer.Click
        Try
            Dim frmDocuments As New frmDocument_list
            frmDocuments.user_Client = usClient
            frmDocuments.StrDocument_folder = usClient.Document_base_folder
            frmDocuments.StrCard_no = usClient.Chosen_card_no
            frmDocuments.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnDocument_viewer_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnArticle_query_Click(sender As Object, e As EventArgs) Handles tsbtnArticle_query.Click
        Try
            Dim frmArticle As New frmArticleQuery(usClient.Chosen_machine_id, StrCompany_id, StrCompany_key, usClient.Chosen_part_no, strLanguage, StrApp, usClient.Chosen_card_no)
            frmArticle.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnArticle_query_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnQuick_reports_Click(sender As Object, e As EventArgs) Handles tsbtnQuick_reports.Click
        Try
            Dim frmQuick As New frmQuick_reports(False, usClient.Chosen_machine_id)
            frmQuick.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnQuick_reports_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Production settings of the chosen machine or of its part (frmMachine_setting,
    ''' frmPart_setting), as frmetouch opens them.
    ''' </summary>
    Private Sub tsbtnMachine_property_settings_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_property_settings.Click
        Try
            Dim frmSettings As New frmMachine_setting(usClient.Chosen_machine_id, usClient.Chosen_part_no, usClient.Chosen_part_type_id, True)
            frmSettings.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnMachine_property_settings_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsbtnPart_property_settings_Click(sender As Object, e As EventArgs) Handles tsbtnPart_property_settings.Click
        Try
            Dim frmSettings As New frmPart_setting(usClient.Chosen_part_no, usClient.Chosen_part_type_id, True)
            frmSettings.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnPart_property_settings_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "orders, parts details, traceability, attention slide"

    ''' <summary>
    ''' The chosen machine's work orders and their batches (frmTraceability; the user's
    ''' traceability is usClient.Batch).
    ''' </summary>
    Private Sub tsbtnBatch_Click(sender As Object, e As EventArgs) Handles tsbtnBatch.Click
        Try
            Dim frmTrace As New frmTraceability
            frmTrace.bolMachine = True
            frmTrace.StrTraceability_machine_id = usClient.Chosen_machine_id
            frmTrace.StrCard_no = usClient.Chosen_card_no
            frmTrace.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnBatch_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The chosen work order card's order info (frmOrder_info), or the chosen machine's finished
    ''' orders with their produced quantities (frmShow_order).
    ''' </summary>
    Private Sub tsbtnProd_order_Click(sender As Object, e As EventArgs) Handles tsbtnProd_order.Click, tsbtnProd_order_list.Click
        Try
            If IIf(sender Is tsbtnProd_order, usClient.Chosen_card_no, usClient.Chosen_machine_id) = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            If sender Is tsbtnProd_order Then
                Dim frmInfo As New frmOrder_info
                frmInfo.card_no = CInt(usClient.Chosen_card_no)
                frmInfo.app_starting_me = StrApp
                frmInfo.Show(Me)
            Else
                Dim frmOrders As New frmShow_order
                frmOrders.StrShow_order_machine_id = usClient.Chosen_machine_id
                frmOrders.Show(Me)
            End If
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnProd_order_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The process values of the chosen machine and work order card, in frmShow_process_values'
    ''' client grid: the part chosen in the parts list; from the overview, whose rows choose a
    ''' machine only, the machine's running order (running_order, else the chosen card) for the
    ''' order analysis, and no card for the machine's values of today.
    ''' </summary>
    Private Sub tsbtnParts_details2_process_details_Click(sender As Object, e As EventArgs) Handles tsbtnParts_details2_process_details.Click, tsbtnProcess_values_analysis_order.Click, tsmiOverview_dep_process_details_machine_today.Click
        Try
            Dim strCard_no As String = usClient.Chosen_card_no
            Dim drOrder As DataRow = If(sender Is tsbtnProcess_values_analysis_order, running_order(), Nothing)
            If drOrder IsNot Nothing Then strCard_no = drOrder("card_no").ToString
            If sender Is tsmiOverview_dep_process_details_machine_today Then strCard_no = ""
            If usClient.Chosen_machine_id = "" Or (strCard_no = "" And sender IsNot tsmiOverview_dep_process_details_machine_today) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim frmProcess_values As New frmShow_process_values
            frmProcess_values.machine_id = usClient.Chosen_machine_id
            frmProcess_values.card_no = strCard_no
            frmProcess_values.app_starting_me = StrApp
            frmProcess_values.ShowDialog(Me)
            frmProcess_values.Dispose()
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnParts_details2_process_details_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scrap, or scrap as a share of the good quantity (the _percent item), of the chosen part's
    ''' machine over the parts selection's dates (modChart.scrap_chart).
    ''' </summary>
    Private Sub tsbtnParts_details2_scrap_chart_Click(sender As Object, e As EventArgs) Handles tsbtnParts_details2_scrap_chart.Click, tsbtnParts_details2_scrap_chart_percent.Click
        Try
            If usClient.Chosen_machine_id = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            Dim strResult As String = modChart.scrap_chart(usClient.Chosen_machine_id, usClient.Chosen_machine_id, "", "", "", "", "", "", "", "", dtpParts_selection_start_date.Value, dtpParts_selection_stop_date.Value, sender Is tsbtnParts_details2_scrap_chart_percent)
            If strResult <> "ok" Then lblMessage.Text = strResult
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnParts_details2_scrap_chart_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The dashboard editor: the user's dashboards, of which Show opens the chosen one (in edit
    ''' mode for its owner).
    ''' </summary>
    Private Sub tsmiDashboard_Click(sender As Object, e As EventArgs) Handles tsmiDashboard.Click
        Try
            frmDashboard_editor = New frmDashboard_edit(usClient.Username, usClient.Usertype)
            frmDashboard_editor.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiDashboard_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One attention slide, chosen among the slides (fensavo_get_mixed_slides), in
    ''' frmSlide_display's client layout, as frmetouch's slide display button chooses and opens it.
    ''' </summary>
    Private Sub tsmiAttention_slide_Click(sender As Object, e As EventArgs) Handles tsmiAttention_slide.Click
        Try
            Dim strSlide As String = ""
            Dim alFields As New ArrayList From {"slide_id", "slide_description"}
            Dim frmChoose As New frmKeyboard
            frmChoose.show_input_form(strSlide, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(172) & " " & tlFensavo.Tl(373), tlFensavo.Tl(172) & " " & tlFensavo.Tl(373), 0, 0, objwsAdmin.fensavo_get_mixed_slides(StrCompany_id, StrCompany_key), "", alFields, alFields)
            If strSlide = "" Then Return
            Dim frmSlide As New frmSlide_display
            frmSlide.slide_id = CInt(divide(strSlide, ":")(0))
            frmSlide.Header = divide(strSlide, ":")(1)
            frmSlide.app_starting_me = "Client"
            frmSlide.user = usClient.Username
            frmSlide.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiAttention_slide_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "history and transactions"

    ''' <summary>
    ''' The chosen machine's history per week or per day (one table), per hour, or its
    ''' transactions, each on its tab. A row chosen in a table narrows the next: per day shows the
    ''' days of the chosen week, per hour the hours of the chosen day, transactions the chosen hour;
    ''' transactions today show the current hour of today. With nothing chosen, per week covers
    ''' the last 365 days and per day the last 30 (the statistics periods of those names: the tree
    ''' names no history period), per hour today.
    ''' </summary>
    Private Sub tsbtnHistory_Click(sender As Object, e As EventArgs) Handles tsbtnHistory_per_week.Click, tsbtnHistory_per_day.Click, tsbtnHistory_per_hour.Click, tsbtnTransactions.Click, tsbtnTransactions_today.Click
        Try
            Dim strMachine As String = usClient.Chosen_machine_id
            If strMachine = "" Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()
            Dim strHead As String = CType(sender, ToolStripItem).Text & " : " & tlFensavo.Tl(1) & " " & strMachine & " " & usClient.Chosen_machine_description
            Dim dtStart, dtStop As Date
            If sender Is tsbtnHistory_per_week Or sender Is tsbtnHistory_per_day Then
                Dim ds As DataSet
                If sender Is tsbtnHistory_per_week Then
                    get_statistics_period("365d", dtStart, dtStop)
                    ds = objws.fensavo_get_transaction_history_per_week_3_0_2(StrCompany_id, StrCompany_key, strMachine, dtStart, dtStop)
                Else
                    get_statistics_period("30d", dtStart, dtStop)
                    ds = objws.fensavo_get_transaction_history_per_day_15_2_26(StrCompany_id, StrCompany_key, strMachine, dtStart.ToString("yyyy-MM-dd HH:mm:ss"), dtStop.ToString("yyyy-MM-dd HH:mm:ss"), ttTransaction_table_transactions_historical.get_selected_week())
                End If
                show_transaction_table(ttTransaction_table_transactions_historical, ds, tabpHistory_per_day, lblHist_per_day, strHead)
            ElseIf sender Is tsbtnHistory_per_hour Then
                Dim strDate As String = ttTransaction_table_transactions_historical.get_selected_date()
                If strDate = "" Then strDate = Today.ToString("yyyy-MM-dd HH:mm:ss")
                Dim bolManual_machine As Boolean = dictMachines.ContainsKey(strMachine) AndAlso dictMachines(strMachine).Manual_machine
                show_transaction_table(ttTransaction_table_transactions_historical_hour, objws.fensavo_get_transaction_history_per_hour_15_2_26(StrCompany_id, StrCompany_key, strMachine, strDate, bolManual_machine), tabpHist_per_hour, lblHist_per_hour, strHead)
            Else
                Dim dtDate As Date = Today
                Dim strHour As String = Now.ToString("HH")
                Dim strChosen_hour As String = ttTransaction_table_transactions_historical_hour.get_selected_date()
                If sender Is tsbtnTransactions And strChosen_hour <> "" Then
                    dtDate = CDate(strChosen_hour).Date
                    strHour = ttTransaction_table_transactions_historical_hour.get_selected_hour()
                End If
                show_transaction_table(ttTransaction_table_transactions_today, objws.fensavo_get_transaction_history_detail(StrCompany_id, StrCompany_key, strMachine, dtDate, strHour), tabpTransactions, lblTransactions, strHead)
            End If
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnHistory_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub show_transaction_table(ttTable As ucTransactionTable, ds As DataSet, tabPage As TabPage, lblHead As Label, strHead As String)
        If ds_is_valid(ds) Then convertFromLocalToDBTime(ds)
        ' An empty answer empties the table: no rows of the machine shown before stay under the
        ' new heading.
        ttTable.data_source = If(ds IsNot Nothing AndAlso ds.Tables.Count > 0, ds.Tables(0), Nothing)
        lblHead.Text = strHead
        tabClient.SelectTab(tabPage)
    End Sub

    ''' <summary>
    ''' The transaction chosen in the transactions table, on the update transaction tab, whose save
    ''' sends these fields back (btnUpdate_transactions_save_Click).
    ''' </summary>
    Private Sub tsbtnUpdate_transaction_Click(sender As Object, e As EventArgs) Handles tsbtnUpdate_transaction.Click
        Try
            Dim trChosen As Transaction = ttTransaction_table_transactions_today.get_selected_transaction()
            If trChosen.Record_nr = 0 Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(440))
                Return
            End If
            lblUpdate_transactions_record_nr.Text = trChosen.Record_nr
            lblUpdate_transactions_company_id.Text = StrCompany_id
            lblUpdate_transactions_machine.Text = trChosen.Machine_id
            lblUpdate_transactions_trans_time.Text = trChosen.Trans_time.ToString("yyyy-MM-dd HH:mm:ss")
            For i As Integer = 0 To 9
                gpbUpdate_transaction.Controls("lblUpdate_transactions_io" & i).Text = CallByName(trChosen, "io" & i, CallType.Get)
            Next
            txtUpdate_transactions_counter1.Text = trChosen.Cycle
            txtUpdate_transactions_counter2.Text = trChosen.C2
            txtUpdate_transactions_rtime.Text = trChosen.Run_time
            txtUpdate_transactions_time_stop.Text = trChosen.Stop_time
            txtUpdate_transactions_stop.Text = trChosen.Stop_nr
            txtUpdate_transactions_prod_order.Text = trChosen.P_order
            txtUpdate_transactions_response_time.Text = trChosen.ORT
            txtUpdate_transactions_shift.Text = trChosen.Shift_code
            get_stopreason_list(cmbUpdate_transactions_stop_reason)
            choose_value_in_combobox_dual_data(cmbUpdate_transactions_stop_reason, trChosen.Stop_reason, ":")
            cmbUpdate_transactions_status.Text = trChosen.Status
            tabClient.SelectTab(tabpUpdate_transaction)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnUpdate_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "tabs"

    ''' <summary>
    ''' Items that show one of the client's own tabs (the report list is fetched by bgwReports).
    ''' </summary>
    Private Sub show_tab_Click(sender As Object, e As EventArgs) Handles tsbtnOverview_dep.Click, tsbtnOverview_parts.Click, tsmiOverview_part.Click, tsbtnParts_overview2.Click, tsmiOverview_part2.Click, tsbtnParts_details2.Click, tsbtnParts_average.Click, tsmiReport_machine.Click, tsmiReport_department.Click, tsmiReport_shift.Click, tsmiReport_settings.Click, tsmiTools_download.Click, tsmiFile_login.Click, tsbtnMachine_settings.Click
        Dim tabPage As TabPage = Nothing
        If sender Is tsbtnOverview_dep Then
            tabPage = tabpOverview_department
        ElseIf sender Is tsbtnOverview_parts Or sender Is tsmiOverview_part Then
            tabPage = tabpOverview_parts
        ElseIf sender Is tsbtnParts_overview2 Or sender Is tsmiOverview_part2 Then
            tabPage = tabpParts
        ElseIf sender Is tsbtnParts_details2 Then
            tabPage = tabpParts_detail
        ElseIf sender Is tsbtnParts_average Then
            tabPage = tabpParts_average
        ElseIf sender Is tsmiReport_machine Or sender Is tsmiReport_department Or sender Is tsmiReport_shift Then
            tabPage = tabpReports
        ElseIf sender Is tsmiReport_settings Then
            tabPage = tabpReport_settings
        ElseIf sender Is tsmiTools_download Then
            tabPage = tabpDownload
        ElseIf sender Is tsmiFile_login Then
            tabPage = tabpLogin
        ElseIf sender Is tsbtnMachine_settings Then
            tabPage = tabpMachine_settings
        End If
        ' The parts overview's part list: DataManager_dataLoaded fills it once the parts are loaded.
        If tabPage Is tabpOverview_parts AndAlso Not dictDataManagerObjects.ContainsKey(cmbPart_no.Name) Then load_combo_box(cmbPart_no, clsData.enmDataType.Part)
        tabClient.SelectTab(tabPage)
    End Sub

    ''' <summary>
    ''' The GPH overview tab; bgwGPH_overview_calculate computes what it shows.
    ''' </summary>
    Private Sub tsbtnGPH_overview_Click(sender As Object, e As EventArgs) Handles tsbtnGPH_overview.Click
        tabClient.SelectTab(tabpGPHOverview)
        If Not bgwGPH_overview_calculate.IsBusy Then bgwGPH_overview_calculate.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' The machine overview grouped by department, zone or category (the user's show flags and the
    ''' overview's combo box of that data type), by the user's own machines or by priority.
    ''' </summary>
    Private Sub tsmiOverview_grouping_Click(sender As Object, e As EventArgs) Handles tsmiOverview_department.Click, tsmiOverview_zone.Click, tsmiOverview_category.Click, tsmiOverview_my_machines.Click, tsmiOverview_priority.Click
        set_grouping(command_suffix(sender, "tsmiOverview_"), cmbOverview_dep, lblOverview_combobox_dep)
        tabClient.SelectTab(tabpOverview_department)
    End Sub

    Private Sub tsmiActivities_grouping_Click(sender As Object, e As EventArgs) Handles tsmiActivities_department.Click, tsmiActivities_zone.Click, tsmiActivities_category.Click, tsmiActivities_my_machines.Click
        set_grouping(command_suffix(sender, "tsmiActivities_"), cmbActivities_department, lblActivities_department)
        tabClient.SelectTab(tabpActivities)
    End Sub

    Private Sub set_grouping(strGrouping As String, cmbGroup As ComboBox, lblGroup As Label)
        Try
            Dim dataType As clsData.enmDataType
            bolPrivate_my_machines = (strGrouping = "my_machines")
            bolPriority = (strGrouping = "priority")
            Select Case strGrouping
                Case "department"
                    usClient.Department_show = True
                    lblGroup.Text = tlFensavo.Tl(2)
                    dataType = clsData.enmDataType.Department
                Case "zone"
                    usClient.Zone_show = True
                    lblGroup.Text = tlFensavo.Tl(331)
                    dataType = clsData.enmDataType.Zone
                Case "category"
                    usClient.Category_show = True
                    lblGroup.Text = tlFensavo.Tl(332)
                    dataType = clsData.enmDataType.Category
                Case "my_machines"
                    lblGroup.Text = tlFensavo.Tl(280)
                    Return
                Case Else
                    lblGroup.Text = tlFensavo.Tl(702)
                    ' The machine priorities (code, description), as frmAdmin lists them.
                    dictDataManagerObjects.Remove(cmbGroup.Name)
                    cmbGroup.Items.Clear()
                    Dim dsPriority As DataSet = objws.fensavo_get_machine_priority(StrCompany_id, StrCompany_key)
                    If ds_is_valid(dsPriority) Then
                        For Each row As DataRow In dsPriority.Tables(0).Rows
                            cmbGroup.Items.Add(New TextToValue(row("code").ToString, row("code") & " - " & row("description")))
                        Next
                    End If
                    Return
            End Select
            load_combo_box(cmbGroup, dataType)
        Catch ex As Exception
            logg("Error occured in frmClient - set_grouping, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' DataManager_dataLoaded fills the combo box once the data of its type is loaded; with
    ''' bolNow loaded on this thread and left unselected, so that the caller chooses its value after.
    ''' </summary>
    Private Sub load_combo_box(cmbData As ComboBox, dataType As clsData.enmDataType, Optional bolNow As Boolean = False)
        dictDataManagerObjects.Remove(cmbData.Name)
        Dim datObject As New clsDataObjectContainer(cmbData.Name, clsDataObjectContainer.enmContainerType.ComboBox, dataType)
        datObject.setContainer(cmbData)
        datObject.skipSelection = bolNow
        dictDataManagerObjects.Add(cmbData.Name, datObject)
        If bolNow Then DataManager.loadSynchronusData(New clsDataDescriptor(dataType)) Else DataManager.loadData(dataType)
    End Sub

    ''' <summary>
    ''' The overview's period: 1 per day (today), 2 per shift, 3 per 24 h, 4 per calendar, the
    ''' numbers the user's overview type (usClient.Overview) and the overview table's column sets
    ''' (overview_info) take; the overview is then loaded for that period.
    ''' </summary>
    Private Sub tsmiView_o_period_Click(sender As Object, e As EventArgs) Handles tsmiView_o_per_day.Click, tsmiView_o_per_shift.Click, tsmiView_o_per_24_h.Click, tsmiView_o_calendar.Click
        Dim intOverview As Integer = Array.IndexOf(New Object() {tsmiView_o_per_day, tsmiView_o_per_shift, tsmiView_o_per_24_h, tsmiView_o_calendar}, sender) + 1
        usClient.Overview = CStr(intOverview)
        ttOverview_table.overview_info = intOverview
        tabClient.SelectTab(tabpOverview_department)
        btnRefresh_overview_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The standard overview or its variant 1 (gpbOverview_variant1 with its timer).
    ''' </summary>
    Private Sub tsmiView_o_type_Click(sender As Object, e As EventArgs) Handles tsmiView_o_type_standard.Click, tsmiView_o_type_variant1.Click
        Dim bolVariant1 As Boolean = sender Is tsmiView_o_type_variant1
        gpbOverview_variant1.Visible = bolVariant1
        tmrOverview_variant1.Enabled = bolVariant1
        tabClient.SelectTab(tabpOverview_department)
    End Sub

#End Region

#Region "menus: file, view, tools, production settings, overviews"

    Private Sub tsmiFile_exit_Click(sender As Object, e As EventArgs) Handles tsmiFile_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drops the signed-in user and shows the login tab.
    ''' </summary>
    Private Sub tsmiFile_logout_Click(sender As Object, e As EventArgs) Handles tsmiFile_logout.Click
        usClient = New User
        tabClient.SelectTab(tabpLogin)
    End Sub

    Private Sub tsmiView_site_Click(sender As Object, e As EventArgs) Handles tsmiView_site.Click
        Try
            Dim frmChoose_site As New frmSite
            frmChoose_site.strUser_site = usClient.Site
            frmChoose_site.ShowDialog(Me)
            If Not String.IsNullOrEmpty(frmChoose_site.strUser_site) Then usClient.Site = frmChoose_site.strUser_site
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiView_site_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Administration, as frmKPI opens it (security site "Administration").
    ''' </summary>
    Private Sub tsmiTools_option_Click(sender As Object, e As EventArgs) Handles tsmiTools_option.Click
        Try
            Dim intSecurity As Integer = -1
            StrSite = "Administration"
            If bolCheck_security Then intSecurity = check_security(StrSite)
            If usClient.Usertype >= intSecurity Then
                Dim new_admin As New frmAdmin
                new_admin.Show()
            Else
                MsgBox(tlFensavo.Tl(286) & " " & intSecurity & vbNewLine & tlFensavo.Tl(287) & " " & usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiTools_option_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Production settings of machines and parts and the saved points, as frmAdmin opens them.
    ''' </summary>
    Private Sub tsmiProduction_settings_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_machines.Click, tsmiProduction_settings_parts.Click, tsmiAdmin_tool_menu_saved_points.Click
        Try
            Dim frm As Form
            If sender Is tsmiProduction_settings_machines Then
                frm = New frmMachine_settings_main
            ElseIf sender Is tsmiProduction_settings_parts Then
                frm = New frmPart_settings_main
            Else
                frm = New frmProduction_settings_saved_points(usClient.Username)
            End If
            frm.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiProduction_settings_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tools and tool inserts, as frmAdmin opens them.
    ''' </summary>
    Private Sub tsmiAdmin_tool_menu_Click(sender As Object, e As EventArgs) Handles tsmiAdmin_tool_menu_tools.Click, tsmiAdmin_tool_menu_tool_insert.Click
        Try
            Dim frmTools As New frmEmpty_user_control_form
            If sender Is tsmiAdmin_tool_menu_tools Then
                Dim ucTools As New ucAdmin_tools
                ucTools.Translate()
                ucTools.Dock = DockStyle.Fill
                frmTools.Controls.Add(ucTools)
            Else
                Dim ucInserts As New ucAdmin_tool_inserts
                ucInserts.Translate()
                ucInserts.Dock = DockStyle.Fill
                frmTools.Controls.Add(ucInserts)
            End If
            frmTools.Size = New Size(Me.Size.Width, Me.Size.Height)
            frmTools.Text = tlFensavo.Tl(496)
            frmTools.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiAdmin_tool_menu_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiOverview_settings_Click(sender As Object, e As EventArgs) Handles tsmiOverview_settings.Click
        Try
            Dim frmSettings As New frmOverview_settings
            frmSettings.ShowDialog(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiOverview_settings_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new machine, finished orders, running orders or scrap overview (frmNameAndDaysInput takes
    ''' machine_overview, finished_orders_overview, running_orders_overview, scrap_overview).
    ''' </summary>
    Private Sub tsmiOverview_add_Click(sender As Object, e As EventArgs) Handles tsmiOverview_machine_add.Click, tsmiOverview_finished_orders_add.Click, tsmiOverview_running_orders_add.Click, tsmiOverview_scrap_add.Click
        Try
            Dim strKind As String = command_suffix(sender, "tsmiOverview_")
            Dim frmNew_overview As New frmNameAndDaysInput(-1, strKind.Substring(0, strKind.Length - "_add".Length) & "_overview")
            frmNew_overview.ShowDialog(Me)
            PopulateOverviews()
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiOverview_add_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new own overview or own pivot graph (ucSql_query_input, as tsmiPivotGridAdd opens it).
    ''' </summary>
    Private Sub tsmiOwn_add_Click(sender As Object, e As EventArgs) Handles tsmiAdd_own_overview.Click, tsmiOwn_pivot_graph_add.Click
        Try
            Dim frmQuery_input As New ucSql_query_input(-1, IIf(sender Is tsmiAdd_own_overview, "custom_overview", "pivot_graph"))
            frmQuery_input.ShowDialog()
            PopulateOverviews()
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiOwn_add_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "menus: history, live data, alarms, messages, calendar, improvements, ERP"

    ''' <summary>
    ''' Start and end of the chosen machine's current or previous shift, today or yesterday, read
    ''' as frmGraphical_history_per_hour reads them.
    ''' </summary>
    Private Function graphical_history_interval(strPeriod As String) As DataSet
        Select Case strPeriod
            Case "current_shift"
                Return objws.fensavo_get_shift_interval_shifts_back(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, 0)
            Case "previous_shift"
                Return objws.fensavo_get_shift_interval_shifts_back(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, -1)
            Case "today"
                Return objws.fensavo_get_day_start_and_end(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, 0)
            Case Else
                Return objws.fensavo_get_day_start_and_end(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, 1)
        End Select
    End Function

    ''' <summary>
    ''' The chosen machine's graphical history by hour (frmGraphical_history_per_hour).
    ''' </summary>
    Private Sub tsmiGraphical_history_Click(sender As Object, e As EventArgs) Handles tsmiGraphical_history_current_shift.Click, tsmiGraphical_history_previous_shift.Click, tsmiGraphical_history_today.Click, tsmiGraphical_history_yesterday.Click
        Try
            Dim strPeriod As String = command_suffix(sender, "tsmiGraphical_history_")
            Dim frmHistory_hour As New frmGraphical_history_per_hour
            Select Case strPeriod
                Case "current_shift"
                    frmHistory_hour.load_type_used = frmGraphical_history_per_hour.load_type.CURRENT_SHIFT
                Case "previous_shift"
                    frmHistory_hour.load_type_used = frmGraphical_history_per_hour.load_type.PREVIOUS_SHIFT
                Case "today"
                    frmHistory_hour.load_type_used = frmGraphical_history_per_hour.load_type.TODAY
                Case Else
                    frmHistory_hour.load_type_used = frmGraphical_history_per_hour.load_type.YESTERDAY
            End Select
            Dim dsInterval As DataSet = graphical_history_interval(strPeriod)
            Dim dtStart As Date = dsInterval.Tables(0).Rows(0).Item("start_time")
            Dim dtEnd As Date = dsInterval.Tables(0).Rows(0).Item("end_time")
            frmHistory_hour.machine = usClient.Chosen_machine_id
            frmHistory_hour.start_date = dtStart.ToString("yyyy-MM-dd HH:mm:ss")
            frmHistory_hour.end_date = dtEnd.ToString("yyyy-MM-dd HH:mm:ss")
            frmHistory_hour.hours_back = CInt(Math.Ceiling((dtEnd - dtStart).TotalHours))
            frmHistory_hour.header = CType(sender, ToolStripItem).Text & " : " & tlFensavo.Tl(1) & " " & usClient.Chosen_machine_id & ", " & frmHistory_hour.start_date & " -- " & frmHistory_hour.end_date
            frmHistory_hour.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiGraphical_history_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The graphical history of the chosen department's machines (ucGraphical_history_by_machine)
    ''' over the same intervals, read for the chosen machine.
    ''' </summary>
    Private Sub tsmiGraphical_history_machinegroup_period_Click(sender As Object, e As EventArgs) Handles tsmiGraphical_history_machinegroup_current_shift.Click, tsmiGraphical_history_machinegroup_previous_shift.Click, tsmiGraphical_history_machinegroup_today.Click, tsmiGraphical_history_machinegroup_yesterday.Click
        Try
            Dim dsInterval As DataSet = graphical_history_interval(command_suffix(sender, "tsmiGraphical_history_machinegroup_"))
            Dim lstMachines As New List(Of String)
            For Each m As Machine In dictMachines.Values
                If m.Department = usClient.Chosen_department Then lstMachines.Add(m.Machine_id)
            Next
            Dim ucHistory As New ucGraphical_history_by_machine(String.Join(",", lstMachines), dsInterval.Tables(0).Rows(0).Item("start_time"), dsInterval.Tables(0).Rows(0).Item("end_time"))
            Dim frmHistory As New frmEmpty_user_control_form
            frmHistory.Text = CType(sender, ToolStripItem).Text
            frmHistory.Size = New Point(Me.Width * 0.9, Me.Height * 0.9)
            ucHistory.Dock = DockStyle.Fill
            frmHistory.Controls.Add(ucHistory)
            frmHistory.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiGraphical_history_machinegroup_period_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiLive_data_log_Click(sender As Object, e As EventArgs) Handles tsmiLive_data_log.Click, tsmiLive_data_log_without_machine.Click
        Try
            Dim frmLive As frmLivedata
            If sender Is tsmiLive_data_log Then
                frmLive = New frmLivedata(StrCompany_id, StrCompany_key, usClient.Chosen_machine_id, False, True, Nothing, usClient.Username, False)
            Else
                frmLive = New frmLivedata(StrCompany_id, StrCompany_key)
            End If
            frmLive.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiLive_data_log_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiAlarms_Click(sender As Object, e As EventArgs) Handles tsmiAlarms.Click
        Try
            Dim frmAlarms As New frmAcknowledge_alarms
            frmAlarms.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiAlarms_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Messages, calendar adjustments and improvements: users of type 9 and above (the client's
    ''' administrator level, as its pivot menu uses it) may edit them.
    ''' </summary>
    Private Sub tsmiMessage_Click(sender As Object, e As EventArgs) Handles tsmiMessage.Click
        Try
            Dim frmMessages As New frmMessage(usClient.Usertype >= 9)
            frmMessages.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiMessage_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiCalendar_adjustment_Click(sender As Object, e As EventArgs) Handles tsmiCalendar_adjustment.Click
        Try
            Dim frmCalendar As New frmCalendar_adjustment2(usClient.Usertype >= 9)
            frmCalendar.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiCalendar_adjustment_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiImprovements_Click(sender As Object, e As EventArgs) Handles tsmiImprovements_all.Click, tsmiImprovements_machine.Click
        Try
            Dim frmImprove As New frmImprovements(usClient.Usertype < 9, IIf(sender Is tsmiImprovements_machine, usClient.Chosen_machine_id, Nothing))
            frmImprove.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiImprovements_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tsmiErp_reporting_bad_reporting_Click(sender As Object, e As EventArgs) Handles tsmiErp_reporting_bad_reporting.Click
        Try
            Dim frmBad As New frmERP_reporting_bad
            frmBad.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsmiErp_reporting_bad_reporting_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
