' Builds the stop reason statistics view of frmetouch when one of seven period buttons is clicked.
' A single handler picks a time window from the clicked button's name. Depending on
' strStop_reason_statistics_content, it fetches stop reasons, deviations or scrap for the current
' machine from the objws web service and builds a localized title. It then works out the machine's
' run time for that window, either from get_run_time or, when the historical-shift path ran, from
' a separate run-time dataset. Finally it draws the result into chStop_reason, or in pareto mode
' hands stop reason data to a separate pareto chart, and re-enables the back button in every case.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Web.Services.Protocols
Imports DevExpress.XtraScheduler
Imports System.Drawing
Imports DevExpress.Highlighting
Imports dratenex.fensavo_main
Imports DevExpress.XtraEditors
Imports dotnetCHARTING.WinForms
Imports Font = System.Drawing.Font
Imports Bugsnag

Partial Public Class frmetouch
    Inherits XtraForm

    ''' <summary>
    ''' One handler serves all seven period buttons. The Select Case below matches on the sender's
    ''' Name property, so renaming a button without updating its Case string means that button
    ''' fetches nothing and sets no title.
    ''' </summary>
    Private Sub stop_reasons_chart_selection(sender As Object, e As EventArgs) Handles _
btnStat_stop_reason_24h.Click, btnStat_stop_reason_7d.Click, btnStat_stop_reason_30.Click, btnStat_stop_reason_60.Click, btnStat_stop_reason_90.Click, btnStat_stop_reason_365.Click, btnStat_stop_reason_today.Click

        ' Holds stop reason data. It stays Nothing unless the "stop reason" content mode ran a
        ' fetch, which the drawing step at the end checks before use.
        Dim objdataset As DataSet
        ' Run-time dataset for the historical-shift path. It is only filled when special function
        ' 49 is active on the 60, 90 or 365 day stop reason branches.
        Dim objdataset_historical_shifts_run_time As New DataSet
        ' Shared by the deviation and the scrap content modes. Only one of the two is fetched per
        ' click, chosen by strStop_reason_statistics_content.
        Dim objds_deviations As DataSet

        ' Machine run time for the selected window. It is passed to the stop reason chart updaters
        ' or the pareto chart, and with special function 193 active it is converted to whole units
        ' of one sixtieth.
        Dim dblnum_2 As Double = 0.0

        Dim strTitle As String = ""
        ' Start of the window as a "yyyy-MM-dd HH:mm:ss" string. It is used both in the web
        ' service calls and in the get_run_time call after the Select, so every branch must set it
        ' before fetching.
        Dim start_perio As String = ""

        ' Local flag, separate from the special_function49_status string. It becomes True only
        ' when a stop reason branch took the historical-shift path, and it then decides where the
        ' run time comes from.
        Dim bolSpecialFunction49_status As Boolean = False 'if active
        ' Disabled for the whole fetch-and-draw sequence. The Finally block re-enables it even
        ' when a call fails.
        back_to_main_tab.Enabled = False

        ' Hidden up front and only shown again at the end of the Try. If anything throws, the
        ' chart stays hidden.
        chStop_reason.Visible = False

        Try

            ' A pareto chart left over from an earlier click would otherwise cover the same area,
            ' because the pareto chart is placed at chStop_reason's size and location.
            If chStop_reason_pareto_chart.Visible Then
                chStop_reason_pareto_chart.Visible = False

            End If

            ' When BolProxy is set, objws is replaced before any web service call in this method,
            ' so every fetch below goes through the proxy.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If


            Select Case sender.name

                Case "btnStat_stop_reason_today"

                    ' "Today" starts at get_today_start rather than a fixed offset from now. This
                    ' start also drives the run-time calculation after the Select.
                    start_perio = Format(get_today_start, "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then
                        ' The "today" stop reason call takes only a start time; the other periods
                        ' pass both a start and an end.
                        objdataset = objws.fensavo_get_statistics_stop_reason_today_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, bolStat_stop_reason_pareto)

                        strTitle = tlFensavo.Tl(451) & " " & LCase(tlFensavo.Tl(423)) & " " & tlFensavo.Tl(1256) & " " & strMachine_description & " " & get_today_start.ToString & " --- " & Date.Now.ToString

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then

                        ' The "today" deviation variant takes no time arguments, unlike the
                        ' day-offset variant used by the other buttons.
                        objds_deviations = objws.fensavo_get_deviation_statistics_today(StrCompany_id, StrCompany_key, strMachine_id)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(447) & " (" & Strings.Left(Date.Now, 16) & ")")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                        ' The scrap window here runs from Date.Today, that is midnight, to now.
                        ' The run time below still uses start_perio from get_today_start, so the
                        ' two windows are not necessarily the same.
                        objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, Date.Today, Date.Now, -1, bolStat_stop_reason_pareto)
                        ' The suffix in parentheses depends on whether special function 80 is
                        ' active. Every scrap title below repeats this choice.
                        strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & Date.Today.ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")


                    End If

                Case "btnStat_stop_reason_24h"

                    ' Twenty-four hours back from now. For example, a click at 14:30 gives a start
                    ' of 14:30 the previous day, formatted as "yyyy-MM-dd HH:mm:ss".
                    start_perio = Format(DateAdd(DateInterval.Hour, -24, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then
                        objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                        ' Strings.Left(Date.Now, 16) keeps the first 16 characters of the current
                        ' culture's default date-time string. The longer periods cut it to 10
                        ' characters instead.
                        strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(448) & " (" & CDate(start_perio).ToString & " - " & Strings.Left(Date.Now, 16) & ") " & strMachine_description

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                        ' The deviation service takes a day offset instead of dates. The 24-hour
                        ' button passes -1, and the longer periods pass -7, -30, -60, -90 and
                        ' -365.
                        objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -1)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(813) & " (" & start_perio & " - " & Strings.Left(Date.Now, 16) & ")")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                        ' start_perio is a formatted string here while the end is Date.Now. The -1
                        ' argument is the value every non-historical scrap call passes.
                        objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                        strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                    End If

                Case "btnStat_stop_reason_7d"

                    start_perio = Format(DateAdd(DateInterval.Day, -7, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then
                        objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                        strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(449) & " (" & CDate(start_perio).ToString & " - " & Date.Now.ToString & ") " & strMachine_description

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                        objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -7)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " =  " & tlFensavo.Tl(449) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ")")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                        objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                        strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                    End If

                Case "btnStat_stop_reason_30"

                    start_perio = Format(DateAdd(DateInterval.Day, -30, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then
                        objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                        strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(450) & " (" & CDate(start_perio).ToString & " - " & Date.Now.ToString & ") " & strMachine_description

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                        objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -30)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(450) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ") ")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                        objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                        strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                    End If

                Case "btnStat_stop_reason_60"


                    start_perio = Format(DateAdd(DateInterval.Day, -60, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then

                        ' With special function 49 active, the 60, 90 and 365 day buttons ignore
                        ' start_perio for the stop reason fetch and request a historical shift
                        ' instead. The integer passed is 0 here, 2 for 90 days and 1 for 365 days,
                        ' and each branch passes the same number to both historical calls.
                        If special_function49_status = "active" Then
                            bolSpecialFunction49_status = True
                            ' Table 1 of this dataset must have at least one row, because the
                            ' title reads start_time and end_time from its first row. An empty
                            ' table throws and ends up in the Catch.
                            objdataset = objws.fensavo_get_statistics_stop_reason_historical_shift_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, 0, bolStat_stop_reason_pareto)
                            objdataset_historical_shifts_run_time = objws.fensavo_get_run_time_historical_shifts(StrCompany_id, StrCompany_key, 0, strMachine_id)
                            ' Both tables are converted with convertFromLocalToDBTime before the
                            ' title reads them, so the title shows the converted times.
                            convertFromLocalToDBTime(objdataset.Tables(0))
                            convertFromLocalToDBTime(objdataset.Tables(1))
                            strTitle = (tlFensavo.Tl(451) & " " & LCase(tlFensavo.Tl(423)) & " " & LCase(tlFensavo.Tl(197)) & " (" & objdataset.Tables(1).Rows(0)("start_time") & " - " & objdataset.Tables(1).Rows(0)("end_time") & ") " & strMachine_description)

                        Else

                            objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                            strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(673) & " (" & CDate(start_perio).ToString & " - " & Date.Now.ToString & ") " & strMachine_description

                        End If

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then

                        ' The special-function branch passes a day offset of 0 instead of -60.
                        ' Both branches build the same title text.
                        If special_function49_status <> "active" Then
                            objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -60)
                            strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " =  " & tlFensavo.Tl(673) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ") ")

                        Else
                            objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, 0)
                            strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " =  " & tlFensavo.Tl(673) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ") ")

                        End If


                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then

                        If special_function49_status <> "active" Then

                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                            strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                        Else

                            ' With special function 49 active, the scrap call passes 0 instead of
                            ' -1, as the 60 day historical stop reason call does. The title then
                            ' takes its period from the first row of the result.
                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, 0, bolStat_stop_reason_pareto)
                            ' The title is only built when ds_is_valid accepts the dataset.
                            ' Otherwise strTitle keeps its empty initial value, and the chart is
                            ' drawn without a title.
                            If ds_is_valid(objds_deviations) Then
                                strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & objds_deviations.Tables(0).Rows(0).Item("start_time").ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & objds_deviations.Tables(0).Rows(0).Item("end_time").ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                            End If
                        End If

                    End If

                Case "btnStat_stop_reason_90"

                    start_perio = Format(DateAdd(DateInterval.Day, -90, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then

                        If special_function49_status = "active" Then
                            bolSpecialFunction49_status = True
                            ' Here the historical calls pass 2, and the conversion runs before the
                            ' run-time fetch instead of after it as in the 60 day branch. The two
                            ' steps do not depend on each other.
                            objdataset = objws.fensavo_get_statistics_stop_reason_historical_shift_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, 2, bolStat_stop_reason_pareto)
                            convertFromLocalToDBTime(objdataset.Tables(0))
                            convertFromLocalToDBTime(objdataset.Tables(1))

                            objdataset_historical_shifts_run_time = objws.fensavo_get_run_time_historical_shifts(StrCompany_id, StrCompany_key, 2, strMachine_id)
                            ' The title embeds " -2 ", matching the integer passed to both
                            ' historical calls in this branch.
                            strTitle = (tlFensavo.Tl(451) & " " & LCase(tlFensavo.Tl(423)) & " -2 " & LCase(tlFensavo.Tl(197)) & " (" & objdataset.Tables(1).Rows(0)("start_time") & " - " & objdataset.Tables(1).Rows(0)("end_time") & ") " & strMachine_description)

                        Else
                            objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                            strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(674) & " (" & CDate(start_perio).ToString & " - " & Date.Now.ToString & ") " & strMachine_description

                        End If

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                        ' Deviation statistics have no special function 49 branch for 90 or 365
                        ' days; only the 60 day button has one.
                        objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -90)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(674) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ") ")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then

                        If special_function49_status <> "active" Then
                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                            strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")


                        Else

                            ' Historical scrap variant for 90 days. It passes 2, matching the stop
                            ' reason historical call above.
                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, 2, bolStat_stop_reason_pareto)
                            If ds_is_valid(objds_deviations) Then
                                strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & objds_deviations.Tables(0).Rows(0).Item("start_time").ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & objds_deviations.Tables(0).Rows(0).Item("end_time").ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")

                            End If

                        End If

                    End If


                Case "btnStat_stop_reason_365"


                    start_perio = Format(DateAdd(DateInterval.Day, -365, Date.Now), "yyyy-MM-dd HH:mm:ss")

                    If strStop_reason_statistics_content = "stop reason" Then

                        If special_function49_status = "active" Then
                            bolSpecialFunction49_status = True
                            ' The 365 day historical path passes 1, and its title embeds " -1 ".
                            objdataset = objws.fensavo_get_statistics_stop_reason_historical_shift_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, 1, bolStat_stop_reason_pareto)
                            convertFromLocalToDBTime(objdataset.Tables(0))
                            convertFromLocalToDBTime(objdataset.Tables(1))

                            objdataset_historical_shifts_run_time = objws.fensavo_get_run_time_historical_shifts(StrCompany_id, StrCompany_key, 1, strMachine_id)
                            strTitle = (tlFensavo.Tl(451) & " " & LCase(tlFensavo.Tl(423)) & " -1 " & LCase(tlFensavo.Tl(197)) & " (" & objdataset.Tables(1).Rows(0)("start_time") & " - " & objdataset.Tables(1).Rows(0)("end_time") & ") " & strMachine_description)

                        Else
                            objdataset = objws.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Format(Date.Now, "yyyy-MM-dd HH:mm:ss"), bolStat_stop_reason_pareto)
                            strTitle = tlFensavo.Tl(451) & " " & tlFensavo.Tl(423) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(675) & " (" & CDate(start_perio).ToString & " - " & Date.Now.ToString & ") " & strMachine_description

                        End If

                    ElseIf strStop_reason_statistics_content = "deviation statistics" Then
                        objds_deviations = objws.fensavo_get_deviation_statistics_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, -365)
                        strTitle = (tlFensavo.Tl(1416) & LCase(tlFensavo.Tl(76)) & " " & LCase(tlFensavo.Tl(1)) & " " & strMachine_id & ", " & strMachine_description & "   " & tlFensavo.Tl(1338) & " = " & tlFensavo.Tl(675) & " (" & start_perio & " - " & Strings.Left(Date.Now, 10) & ") ")

                    ElseIf strStop_reason_statistics_content = "scrap statistics" Then
                        If special_function49_status <> "active" Then

                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, -1, bolStat_stop_reason_pareto)
                            strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & start_perio & " " & LCase(tlFensavo.Tl(1072)) & " " & Date.Now.ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")


                        Else

                            ' Historical scrap variant for 365 days. It passes 1, matching the
                            ' stop reason historical call above.
                            objds_deviations = objws.fensavo_get_scrap_statistics_by_date_16_1_27(StrCompany_id, StrCompany_key, strMachine_id, start_perio, Date.Now, 1, bolStat_stop_reason_pareto)
                            If ds_is_valid(objds_deviations) Then
                                strTitle = (tlFensavo.Tl(2165) & strMachine_id & " " & LCase(tlFensavo.Tl(1015)) & " " & objds_deviations.Tables(0).Rows(0).Item("start_time").ToString & " " & LCase(tlFensavo.Tl(1072)) & " " & objds_deviations.Tables(0).Rows(0).Item("end_time").ToString) & IIf(special_function80_status = "active", " (" & LCase(tlFensavo.Tl(80)) & ")", " (" & LCase(tlFensavo.Tl(574)) & ")")


                            End If
                        End If

                    End If


            End Select

            ' The run-time source follows the local flag, not the content mode. Deviation and
            ' scrap views always take the False branch, even with special function 49 active.
            Select Case bolSpecialFunction49_status
                Case False
                    ' Run time over start_perio to now, read a moment after the data fetch.
                    dblnum_2 = get_run_time(1, strMachine_id, start_perio, Date.Now)

                    If special_function193_status = "active" Then
                        ' Divides by 60 and rounds with CInt, which rounds halves to the nearest
                        ' even number. For example, 150 gives 2.5 and becomes 2, while 210 gives
                        ' 3.5 and becomes 4. Zero stays 0.
                        dblnum_2 = CInt(IIf(dblnum_2 = 0.0, 0, (dblnum_2 / 60.0)))
                    End If

                Case True
                    If ds_is_valid(objdataset_historical_shifts_run_time) Then
                        ' Takes run_time from the first row of table 0 of the historical run-time
                        ' dataset.
                        dblnum_2 = objdataset_historical_shifts_run_time.Tables(0).Rows(0).Item("run_time")
                        If special_function193_status = "active" Then
                            dblnum_2 = CInt(IIf(dblnum_2 = 0.0, 0, (dblnum_2 / 60.0)))
                        End If

                    Else
                        ' When the run-time dataset fails ds_is_valid, the chart updaters receive
                        ' a run time of 0.
                        dblnum_2 = 0.0
                    End If
            End Select

            ' The data must be present and the content mode must match. And evaluates both
            ' conditions, which is harmless here since both are simple checks. If the content mode
            ' matches none of the three strings, nothing is fetched or drawn, and the visibility
            ' step below still runs.
            If Not IsNothing(objdataset) And strStop_reason_statistics_content = "stop reason" Then
                If Not bolStat_stop_reason_pareto Then

                    Dim shiftDurationPerShift As Double

                    shiftDurationPerShift = objdataset.Tables("object_stop_reason_history").Rows.Count

                    ' Stop reason titles get an extra prefix made of Tl(1) and the machine id. The
                    ' deviation and scrap titles already contain the machine id and are passed
                    ' unchanged.
                    chart_default(chStop_reason, tlFensavo.Tl(1) & " " & strMachine_id & ", " & strTitle, "", "", 0, 0)


                    chart_color()

                    ' "Today" uses its own updater, which takes two fewer arguments. Both updaters
                    ' read the "object_stop_reason_history" table and receive the run time and the
                    ' special function 193 status.
                    If sender.name <> "btnStat_stop_reason_today" Then

                        update_statistics_stop_reason_2_6_A(chStop_reason, objdataset, Nothing, "object_stop_reason_history", dblnum_2, Nothing, Nothing, special_function193_status)
                    Else
                        update_statistics_stop_reason_today_2_6_A(chStop_reason, objdataset, Nothing, "object_stop_reason_history", dblnum_2, special_function193_status)

                    End If
                Else
                    ' Pareto mode draws the stop reason data in a separate chart on the statistics
                    ' tab, sized and placed exactly like chStop_reason so it takes its spot.
                    show_devexpress_pareto_chart(tabpStatistics_stop_reason, objdataset, chStop_reason.Size, chStop_reason.Location, strTitle, dblnum_2)

                End If

            ElseIf Not IsNothing(objds_deviations) And strStop_reason_statistics_content = "deviation statistics" Then
                ' Deviation and scrap data are only drawn in non-pareto mode. In pareto mode this
                ' method draws nothing for them, and chStop_reason stays hidden.
                If Not bolStat_stop_reason_pareto Then
                    Dim shiftDurationPerShift As Double

                    shiftDurationPerShift = objds_deviations.Tables(0).Rows.Count

                    chart_default(chStop_reason, strTitle, "", "", 0, 0)
                    ' Deviation and scrap charts set the X-axis tick label mode to the enum's zero
                    ' value. Stop reason charts do not set it in this method.
                    chStop_reason.XAxis.TickLabelMode = CType(0, TickLabelMode)

                    chart_color()
                    update_statistics_deviations(chStop_reason, objds_deviations)
                End If
            ElseIf Not IsNothing(objds_deviations) And strStop_reason_statistics_content = "scrap statistics" Then
                If Not bolStat_stop_reason_pareto Then
                    Dim shiftDurationPerShift As Double

                    shiftDurationPerShift = objds_deviations.Tables(0).Rows.Count
                    ' Label padding is only adjusted for the scrap chart.
                    chStop_reason.DefaultElement.SmartLabel.Padding = 10

                    chart_default(chStop_reason, strTitle, "", "", 0, 0)
                    chStop_reason.XAxis.TickLabelMode = CType(0, TickLabelMode)

                    chart_color()
                    update_statistics_scrap(chStop_reason, objds_deviations)
                End If
            End If

            ' In pareto mode chStop_reason is kept hidden so the pareto chart, which sits in the
            ' same place, is the one visible.
            If Not bolStat_stop_reason_pareto Then
                chStop_reason.Visible = True
            Else
                chStop_reason.Visible = False
            End If

        Catch ex As Exception
            ' Every failure, whether a web service error, a missing row or a failed conversion, is
            ' logged with the same message prefix whichever of the seven buttons was clicked.
            ' Nothing is rethrown.
            logg("Error btnStat_stop_reason_today_Click(), " & ex.Message)
        Finally
            ' Runs on success and on failure, so the back button is never left disabled by an
            ' error during the fetch or the drawing.
            back_to_main_tab.Enabled = True
        End Try

    End Sub

End Class
