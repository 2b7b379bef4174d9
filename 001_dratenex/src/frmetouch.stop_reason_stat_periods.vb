' Four click handlers draw stop-reason, deviation or scrap statistics for one machine on the
' stop-reason statistics tab, for this week, last week, this month or last month. Each one
' disables back_to_main_tab and hides chStop_reason, then works out a start and stop time for its
' period. It branches on strStop_reason_statistics_content, fetches a DataSet from the objws web
' service and builds a title from tlFensavo.Tl translations. The data then goes either to the
' chStop_reason chart or, when bolStat_stop_reason_pareto is set, to a DevExpress pareto chart
' placed at the same size and location. Errors are only logged, and the Finally block always
' re-enables back_to_main_tab.
Imports System.Drawing.Color
Imports System.Data.OleDb
Imports System.Math
Imports System.Threading
Imports DevExpress.Pdf
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports dotnetCHARTING.WinForms

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When this equals "active", the scrap chart titles end with Tl(80) in brackets; otherwise
    ''' they end with Tl(574).
    ''' </summary>
    Dim special_function80_status As String
    ''' <summary>
    ''' When this equals "active", the stop-reason run time passed to the charts is divided by 60
    ''' and rounded to an Integer before use.
    ''' </summary>
    Dim special_function193_status As String


    ''' <summary>
    ''' Covers the range from this_week_start_date(0) up to the moment of the click. Unlike the
    ''' other three handlers, it calls chart_color once before branching, not inside each chart
    ''' branch.
    ''' </summary>
    Private Sub btnStat_stop_reason_this_week_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_this_week.Click
        Me.chStop_reason.Visible = False
        Dim start_datetime As DateTime = this_week_start_date(0)
        Dim stop_datetime As DateTime
        ' Formatting to a string and converting it back through implicit conversion drops the
        ' fractional seconds, so the value matches the whole-second text sent to the service.
        start_datetime = Format(start_datetime, "yyyy-MM-dd HH:mm:ss")
        stop_datetime = Now

        ' Stays disabled while data is fetched and drawn. Finally turns it back on whether drawing
        ' succeeds, fails or matches no content type.
        back_to_main_tab.Enabled = False
        Try
            ' With a proxy configured, objws is rebuilt from webservicelocal_proxy before any
            ' service call in this handler.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
                objws = webservicelocal_proxy()
            End If
            chart_color()
            Dim d193 As Double
            Dim dsDefault As DataSet
            Dim dsStatistics As DataSet
            Dim strCaption As String
            Dim strTitle As String
            Dim strDate As String
            ' Only the three exact strings "stop reason", "deviation statistics" and "scrap
            ' statistics" lead to a chart. Any other value leaves chStop_reason hidden and draws
            ' nothing.
            If strStop_reason_statistics_content = "stop reason" Then
                ' The start and stop times go to the service as "yyyy-MM-dd HH:mm:ss" text. The
                ' pareto flag is passed too, so the service can return data shaped for the pareto
                ' view.
                dsDefault = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, Format(start_datetime, "yyyy-MM-dd HH:mm:ss"), Format(stop_datetime, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                ' d193 is the run time for the same machine and range. It goes to the chart
                ' routines next to the stop-reason rows.
                d193 = get_run_time(1, strMachine_id, start_datetime, stop_datetime)
                If special_function193_status = "active" Then
                    ' CInt rounds half to even: a run time of 125 becomes 2 (125/60 = 2.08), and
                    ' 150 also becomes 2 (2.5 rounds to the even number). A zero run time stays 0.
                    d193 = CInt(IIf(d193 = 0, 0, d193 / 60))
                End If
                Dim intRows As Integer = dsDefault.Tables("object_stop_reason_history").Rows.Count
                strCaption = tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(451) & " " & tlFensavo.Tl(614) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(914) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                ' Only this chart path makes chStop_reason visible again. The pareto path leaves
                ' it hidden and uses its Size and Location to place the DevExpress chart on
                ' tabpStatistics_stop_reason.
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strCaption, "", "", 0, 0)
                    update_statistics_stop_reason_2_6_A(Me.chStop_reason, dsDefault, False, "object_stop_reason_history", d193, False, Nothing, special_function193_status)
                    Me.chStop_reason.Visible = True
                Else
                    ' In the stop-reason branches the pareto chart receives d193; the deviation
                    ' and scrap branches pass 0 instead.
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsDefault, Me.chStop_reason.Size, Me.chStop_reason.Location, strCaption, d193)
                End If
            ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                ' Keeps the first ten characters of the week start's text form and parses them
                ' back with CDate, so the time of day is dropped. The result depends on the
                ' current culture's short date format.
                strDate = Strings.Left(CStr(this_week_start_date(0)), 10)
                If strStop_reason_statistics_content = "deviation statistics" Then
                    ' Only the start date is sent here. The end of the range is not passed, so the
                    ' service decides it, while the title still shows start_datetime to
                    ' stop_datetime.
                    dsStatistics = objws.fensavo_get_deviation_statistics_from_date(StrCompany_id, StrCompany_key, strMachine_id, CDate(strDate))
                    strTitle = tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(914) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                    If bolStat_stop_reason_pareto = False Then
                        chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                        Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                        update_statistics_deviations(Me.chStop_reason, dsStatistics)
                        Me.chStop_reason.Visible = True
                    Else
                        show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                    End If
                End If
            ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                strDate = Strings.Left(CStr(this_week_start_date(0)), 10)
                ' Sends the date-only week start and Now as the range. The -1 argument is passed
                ' unchanged in every scrap request in this class.
                dsStatistics = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, CDate(strDate), Now, -1, bolStat_stop_reason_pareto)
                ' The title's end time is a fresh Now, read when the title is built, not
                ' stop_datetime. The suffix depends on special_function80_status.
                strTitle = tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_datetime.ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & Now.ToString & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    update_statistics_scrap(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            End If

        Catch ex As Exception
            ' The exception is swallowed after logging, so a failed service call or a missing
            ' "object_stop_reason_history" table leaves the chart hidden, with no message to the
            ' user.
            logg("Error btnStat_stop_reason_this_week_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Covers the seven days that end where this week starts: stop_datetime is the week start and
    ''' start_datetime lies exactly seven days earlier. The caption uses Tl(915) as the period word,
    ''' where this week uses Tl(914).
    ''' </summary>
    Private Sub btnStat_stop_reason_last_week_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_last_week.Click
        back_to_main_tab.Enabled = False
        Me.chStop_reason.Visible = False
        Try
            Dim specific_date As DateTime = this_week_start_date(0)
            Dim start_datetime As DateTime
            Dim stop_datetime As DateTime
            ' The format-and-convert round trip keeps only whole seconds, so both ends of the
            ' range are whole-second values.
            specific_date = Format(specific_date, "yyyy-MM-dd HH:mm:ss")
            stop_datetime = specific_date
            ' DateAdd moves back seven calendar days, and ToString plus implicit conversion turns
            ' the result back into a DateTime. If the week start is some moment T, the range runs
            ' from T minus 7 days to T.
            start_datetime = DateAdd(DateInterval.Day, -7, specific_date).ToString
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim d193 As Double
            Dim dsDefault As DataSet
            Dim dsStatistics As DataSet
            Dim strCaption As String
            Dim strTitle As String
            Dim strDate As String
            If strStop_reason_statistics_content = "stop reason" Then
                ' Both range ends are fixed times here, so repeated clicks within one week request
                ' the same range.
                dsDefault = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, Format(start_datetime, "yyyy-MM-dd HH:mm:ss"), Format(stop_datetime, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                d193 = get_run_time(1, strMachine_id, start_datetime, stop_datetime)
                If special_function193_status = "active" Then
                    d193 = CInt(IIf(d193 = 0, 0, d193 / 60))
                End If
                ' Unlike the other handlers, the caption is built without Tl(1). The chart path
                ' adds Tl(1) when calling chart_default, but the pareto path shows the caption
                ' without it.
                strCaption = strMachine_id & ", " & tlFensavo.Tl(451) & " " & tlFensavo.Tl(614) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(915) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                If bolStat_stop_reason_pareto = False Then
                    Dim intRows As Integer = dsDefault.Tables("object_stop_reason_history").Rows.Count
                    chart_default(Me.chStop_reason, tlFensavo.Tl(1) & " " & strCaption, "", "", 0, 0)
                    chart_color()
                    update_statistics_stop_reason_2_6_A(Me.chStop_reason, dsDefault, False, "object_stop_reason_history", d193, False, Nothing, special_function193_status)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsDefault, Me.chStop_reason.Size, Me.chStop_reason.Location, strCaption, d193)
                End If
            ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                strDate = Strings.Left(CStr(this_week_start_date(0)), 10)
                If strStop_reason_statistics_content = "deviation statistics" Then
                    ' Unlike this week's deviation request, this one sends both range ends.
                    dsStatistics = objws.fensavo_get_deviation_statistics_from_to_date(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime)
                    strTitle = tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & " " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(915) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                    If bolStat_stop_reason_pareto = False Then
                        chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                        Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                        chart_color()
                        update_statistics_deviations(Me.chStop_reason, dsStatistics)
                        Me.chStop_reason.Visible = True
                    Else
                        show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                    End If
                End If
            ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                strDate = this_week_start_date(0).ToString
                ' Sends the exact seven-day range. The title below also ends at stop_datetime, not
                ' at the current time.
                dsStatistics = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime, -1, bolStat_stop_reason_pareto)
                strTitle = tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_datetime.ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & stop_datetime.ToString & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    chart_color()
                    update_statistics_scrap(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            End If
        Catch ex As Exception
            logg("Error btnStat_stop_reason_last_week_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Covers the range from this_month_start_datetime() up to the click time. The captions use
    ''' Tl(917) as the period word.
    ''' </summary>
    Private Sub btnStat_stop_reason_this_month_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_this_month.Click
        back_to_main_tab.Enabled = False
        Me.chStop_reason.Visible = False
        Dim start_datetime As DateTime
        Dim stop_datetime As DateTime
        Dim strCaption As String = Nothing
        Try
            ' Both values are set inside Try, so a failure in this_month_start_datetime is logged
            ' like any other error and leaves the chart hidden.
            start_datetime = this_month_start_datetime()
            stop_datetime = Now

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim strTitle As String
            Dim d193 As Double
            Dim dsDefault As DataSet
            Dim dsStatistics As DataSet
            If strStop_reason_statistics_content = "stop reason" Then
                dsDefault = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, Format(start_datetime, "yyyy-MM-dd HH:mm:ss"), Format(stop_datetime, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                d193 = get_run_time(1, strMachine_id, start_datetime, stop_datetime)
                If special_function193_status = "active" Then
                    d193 = CInt(IIf(d193 = 0, 0, d193 / 60))
                End If
                ' strCaption is declared as Nothing outside Try but is only given a value in this
                ' stop-reason branch.
                strCaption = tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(451) & " " & tlFensavo.Tl(614) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(917) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                If bolStat_stop_reason_pareto = False Then
                    Dim intRows As Integer = dsDefault.Tables("object_stop_reason_history").Rows.Count
                    chart_default(Me.chStop_reason, strCaption, "", "", 0, 0)
                    chart_color()
                    update_statistics_stop_reason_2_6_A(Me.chStop_reason, dsDefault, False, "object_stop_reason_history", d193, False, Nothing, special_function193_status)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsDefault, Me.chStop_reason.Size, Me.chStop_reason.Location, strCaption, d193)
                End If
            ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                ' The same start and stop pair used for the stop-reason query is passed as
                ' DateTime values, not as formatted text.
                dsStatistics = objws.fensavo_get_deviation_statistics_from_to_date(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime)
                strTitle = tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(917) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    chart_color()
                    update_statistics_deviations(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                dsStatistics = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime, -1, bolStat_stop_reason_pareto)
                ' As in the this-week scrap title, the end time shown is a new Now, which can be
                ' slightly later than stop_datetime used in the query.
                strTitle = tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_datetime.ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & Now.ToString & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    chart_color()
                    update_statistics_scrap(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            End If
        Catch ex As Exception
            logg("Error btnStat_stop_reason_this_month_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Covers the previous calendar month, ending where the current month starts. The captions use
    ''' Tl(920) as the period word.
    ''' </summary>
    Private Sub btnStat_stop_reason_last_month_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_last_month.Click
        back_to_main_tab.Enabled = False
        Me.chStop_reason.Visible = False
        Try
            Dim start_datetime, stop_datetime As DateTime
            stop_datetime = this_month_start_datetime()
            ' stop_datetime is the current month's start. Two minutes before it is a moment inside
            ' the preceding month, and this_month_start_datetime is given that moment. The
            ' returned start therefore lies before stop_datetime, and the range ends exactly at
            ' the current month start.
            start_datetime = this_month_start_datetime(DateAdd(DateInterval.Minute, -2, stop_datetime))

            If BolProxy = True Then
                objws = webservicelocal_proxy()
                ' As in the this-week handler, a configured proxy rebuilds objws before the first
                ' service call.
                objws = webservicelocal_proxy()
            End If
            Dim strCaption As String
            Dim strTitle As String
            Dim d193 As Double
            Dim dsDefault As DataSet
            Dim dsStatistics As DataSet
            If strStop_reason_statistics_content = "stop reason" Then
                ' chart_color runs right after the fetch here, so it applies to both the chart
                ' path and the pareto path of this branch.
                dsDefault = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, Format(start_datetime, "yyyy-MM-dd HH:mm:ss"), Format(stop_datetime, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                chart_color()
                d193 = get_run_time(1, strMachine_id, start_datetime, stop_datetime)
                If special_function193_status = "active" Then
                    d193 = CInt(IIf(d193 = 0, 0, d193 / 60))
                End If
                strCaption = tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(451) & " " & tlFensavo.Tl(614) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(920) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                If bolStat_stop_reason_pareto = False Then
                    Dim intRows As Integer = dsDefault.Tables("object_stop_reason_history").Rows.Count
                    chart_default(Me.chStop_reason, strCaption, "", "", 0, 0)
                    update_statistics_stop_reason_2_6_A(Me.chStop_reason, dsDefault, False, "object_stop_reason_history", d193, False, Nothing, special_function193_status)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsDefault, Me.chStop_reason.Size, Me.chStop_reason.Location, strCaption, d193)
                End If
            ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                ' The month range is sent as DateTime values. The title repeats both ends through
                ' their default ToString form.
                dsStatistics = objws.fensavo_get_deviation_statistics_from_to_date(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime)
                strTitle = tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(920) & ", " & start_datetime.ToString & " -- " & stop_datetime.ToString
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    chart_color()
                    update_statistics_deviations(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                ' Both the query and the title use the fixed month range, so the title's end time
                ' matches the data's end time.
                dsStatistics = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_datetime, stop_datetime, -1, bolStat_stop_reason_pareto)
                strTitle = tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_datetime.ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & stop_datetime.ToString & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")
                If bolStat_stop_reason_pareto = False Then
                    chart_default(Me.chStop_reason, strTitle, "", "", 0, 0)
                    Me.chStop_reason.XAxis.TickLabelMode = TickLabelMode.Angled
                    chart_color()
                    update_statistics_scrap(Me.chStop_reason, dsStatistics)
                    Me.chStop_reason.Visible = True
                Else
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, dsStatistics, Me.chStop_reason.Size, Me.chStop_reason.Location, strTitle, 0)
                End If
            End If
        Catch ex As Exception
            ' The log entry names this handler, so errors from the four periods can be told apart
            ' in the log.
            logg("Error btnStat_stop_reason_last_month_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Re-enabling here runs after the catch as well, so the navigation tab is never left
            ' disabled by a failed month query.
            back_to_main_tab.Enabled = True
        End Try
    End Sub


End Class
