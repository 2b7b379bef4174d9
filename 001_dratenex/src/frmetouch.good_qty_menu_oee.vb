' Handles the good-quantity menu command and the OEE chart buttons on the main form. A
' good-quantity click first validates the tab, the selected row, the selection check and, when
' enabled, card cancellation. It then hands over to report_qty_menu, which may ask which unit to
' report in and then opens show_good_qty, either for the planned-order row (special functions 214
' or 99) or for the current selection. Each OEE period button computes a window of whole weeks
' that ends on the day before the date returned by this_week_start_date(0). It fetches per-week
' OEE data from the web service and redraws chOEE. Every handler disables back_to_main_tab while
' it works and re-enables it in a Finally block, so an error or early exit cannot leave navigation
' locked.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Web.HttpUtility

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports Microsoft.Office.Interop
Imports DevExpress.XtraExport
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Utils.Win
Imports System.Math
Imports DevExpress.Pdf

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Row taken from the planned-orders grid when special function 214 is active; it is also
    ''' copied into sf99_selected_row so that later code reading the SF99 row sees the same order.
    ''' </summary>
    Dim sf214_selected_row As DataRow

    ''' <summary>
    ''' Compared with "active" in report_qty_menu to decide whether the unit-choice dialog is shown;
    ''' any other value, including empty, skips the dialog.
    ''' </summary>
    Dim special_function116_status As String
    ''' <summary>
    ''' Compared with "active" in report_qty_menu; when active, the planned-order row is taken
    ''' before the special function 99 branch is considered.
    ''' </summary>
    Dim special_function214_status As String

    'PPTT_OEE_CHART

#Region "menu_clicks"
    '   _______     ____  _  _______  ______  _   _ 
    '  / ____\ \   / /  \/  |  __ \|  ____|| \ | |
    ' | |     \ \_/ /| \  / | |__) | |__   |  \| |
    ' | |      \   / | |\/| |  ___/|  __|  | . ` |
    ' | |____   | |  | |  | | |    | |____| |\  |
    '  \_____|  |_|  |_|  |_|_|    |______|_| \_|
    Public Sub good_qty_menu_Click(sender As Object, e As EventArgs) Handles other_menu_good_qty.Click, good_qty_menu.Click
        ' Exit Sub inside this Try still runs the Finally block, so every early return below
        ' re-enables back_to_main_tab.
        Try
            ' When reporting is not allowed from the current tab, the tab name is logged and
            ' nothing else happens, not even a message to the user.
            If verify_eTouch_quantity_reporting() = False Then
                logg("frmeTouch - good_qty_menu_Click, can not report good qty from tab: " + tabeTouch.SelectedTab.Name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Exit Sub
            End If

            If tabeTouch.SelectedTab.Name = tabpHistorical_orders.Name Then
                ' On the historical tab exactly the marked-row check must pass; a False result
                ' stops the command silently at this level.
                If verify_single_row_marked(Me, ucHistorical_orders, "", False) = False Then
                    Exit Sub
                End If
            End If

            If tabeTouch.SelectedTab.Name = tabpRunning_orders.Name Then
                If verify_single_row_marked(Me, ucRunning_orders, "", False) = False Then
                    Exit Sub
                End If

                ' Assigning 0 when row 0 is already focused changes nothing, so focus is moved to
                ' row 1 and back to make row 0 newly focused and rerun any focus-change handling
                ' for it.
                If ucRunning_orders.gvGrid_view.FocusedRowHandle = 0 Then
                    ucRunning_orders.gvGrid_view.FocusedRowHandle = 1
                    ucRunning_orders.gvGrid_view.FocusedRowHandle = 0
                End If
            End If

            ' Cleared so that an employee from an earlier report cannot carry over into this one.
            StrEmployee = ""

            ' Navigation back is blocked while the report runs, and toggling tmrControl off and on
            ' restarts its interval so it does not fire mid-dialog on the old schedule.
            back_to_main_tab.Enabled = False
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            ' A failed selection check shows a translated message and stops before any flag below
            ' is changed.
            If quantity_report_selection_check() = False Then
                MsgBox(tlFensavo.Tl(3744), MsgBoxStyle.Information, StrApp)
                Exit Sub
            End If

            ' The history reload flag is set on every click, True only for the historical tab with
            ' a non-empty scrap_card, so a True from an earlier report never lingers.
            If tabeTouch.SelectedTab.Name = "tabpHistorical_orders" And scrap_card <> "" Then
                bolReload_history = True
            Else
                bolReload_history = False
            End If

            ' With special function 162 active, the last selected card is checked; a non-empty
            ' message means it cannot be reported, so the message is shown and the command ends.
            If special_function162_status = "active" Then
                Dim cancellation_message As String = check_cancellationstatus_of_card(strLast_card_no_selected)
                If cancellation_message <> "" Then
                    MsgBox(cancellation_message, MsgBoxStyle.Information, StrApp)
                    Exit Sub
                End If
            End If

            ' All remaining work, including the optional unit choice and opening the quantity
            ' entry, happens in report_qty_menu.
            report_qty_menu()
        Catch ex As Exception
            logg("Exceptino in frmEtouch - good_qty_menu, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Works in two Try blocks. The first handles the unit choice and the planned-order routing,
    ''' and any exception there shows the no-selection message and returns. The second restarts the
    ''' timer and opens show_good_qty for the running or historical selection. The SF214 and SF99
    ''' branches exit after their own show_good_qty call, so they never reach the second block.
    ''' </summary>
    Private Sub report_qty_menu()
        ' The selection check is repeated here because this method reads and changes selection
        ' state independently of its caller.
        Try
            If quantity_report_selection_check() = False Then
                MsgBox(tlFensavo.Tl(3744), MsgBoxStyle.Information, StrApp)
                Exit Sub
            End If

            ' Cleared so a scrap quantity from a previous entry is not displayed with the new
            ' report.
            lblScrap_good_qty.Text = ""

            ' Marks that the quantity report was started from the menu rather than another path.
            bolSF120_qty_from_menu = True

            ' The Using block disposes the dialog at End Using, including when Exit Sub leaves
            ' early on an empty result.
            If special_function116_status = "active" Then
                Using sf116 As New frmSF116

                ' Called before the dialog's options are filled, since both options are built from
                ' strSF116_unit and strAlternate_unit.
                check_sf116()

                sf116.message = tlFensavo.Tl(172) + " " + LCase(tlFensavo.Tl(2286))
                sf116.option1_text = strSF116_unit
                sf116.option_1_return_value = strSF116_unit
                sf116.option2_text = strAlternate_unit
                sf116.option_2_return_value = strAlternate_unit

                sf116.ShowDialog()
                ' An empty result means neither unit was chosen, so the whole report is abandoned.
                If sf116.result = "" Then
                    Exit Sub
                End If

                'option 2 alt_unit_multiply
                If sf116.result = sf116.option1_text Then
                    bolSF116_use_alternate_recalc_factor = False
                    If Trim(strAlternate_qty_report_heading) <> "" Then
                        lblGood_qty_number.Text = strAlternate_qty_report_heading
                    Else
                        lblGood_qty_number.Text = tlFensavo.Tl(494) + " " + LCase(tlFensavo.Tl(1282))
                    End If

                Else
                    lblGood_qty_number.Text = tlFensavo.Tl(494) + " " + LCase(tlFensavo.Tl(574)) + " (" + strAlternate_unit + ")"
                    bolSF116_use_alternate_recalc_factor = True
                End If

                End Using
            End If

            ' Because this is followed by ElseIf, special function 214 takes precedence when both
            ' 214 and 99 are active.
            If special_function214_status = "active" Then
                sf214_selected_row = ucPlanned_orders.get_selected_row()

                sf99_selected_row = sf214_selected_row

                ' The SF99 variable is tested because it now holds the same row; Nothing means no
                ' planned order is selected.
                If IsNothing(sf99_selected_row) Then
                    MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If

                ' The card number is stored both as the last selected card and as scrap_card
                ' before show_good_qty runs, and scrap_card is set again afterwards from the row,
                ' so it ends as that card even if show_good_qty changed it.
                strLast_card_no_selected = sf214_selected_row.Item("card_no")
                scrap_card = strLast_card_no_selected
                show_good_qty()
                scrap_card = sf214_selected_row.Item("card_no")
                ' Returning here skips the special function 245 check and the timer restart in the
                ' second Try block.
                Exit Sub

            ElseIf special_function99_status = "active" Then
                ' Same routing as SF214, but the row is kept only in the SF99 variables.
                sf99_selected_row = ucPlanned_orders.get_selected_row()

                If IsNothing(sf99_selected_row) Then
                    MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If
                '26-8-2021 do not reload after menu buttons (good qty, stop times) are used
                Dim selected_background_color As Color

                ' GetSelectedRows(0) is the first selected row handle; with no selected rows the
                ' index fails and the Catch below shows the no-selection message.
                selected_background_color = ucPlanned_orders.gvGrid_view.GetViewInfo().GetGridCellInfo(ucPlanned_orders.gvGrid_view.GetSelectedRows(0), ucPlanned_orders.gvGrid_view.VisibleColumns(0)).Appearance.BackColor

                If IsNothing(sf99_selected_row) Then
                    MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If
                '14-04-2020
                strSF99_selected_card = sf99_selected_row.Item("card_no")
                strLast_card_no_selected = strSF99_selected_card
                scrap_card = strSF99_selected_card
                txtGood_qty_number.Text = ""
                show_good_qty()
                scrap_card = strSF99_selected_card
                Exit Sub

            Else
                ' With neither special function active, the SF99 row is cleared so a row from an
                ' earlier call cannot be used for this report.
                sf99_selected_row = Nothing
            End If
        Catch ex As Exception
            ' Any exception in the routing block is shown as the same message used for a missing
            ' selection.
            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        End Try

        Try
            ' Only when special function 245 is empty: a report is refused when no running order
            ' is selected, scrap_card is "0" and a planned order is selected, e.g.
            ' selected_running 0, scrap_card "0", selected_planned 3 gives the message.
            If special_function245_status = "" Then
                If selected_running = 0 And scrap_card = "0" AndAlso selected_planned <> 0 Then
                    MsgBox(tlFensavo.Tl(3718), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If
            End If

            back_to_main_tab.Enabled = False
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            ' Reset so the quantity entry does not open in stop-reason-by-group mode.
            bolStopreason_by_group_show = False

            show_good_qty()
        Catch ex As Exception
            logg("Errors occurred in report_qty_menu, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Switches to the OEE tab in a static state: the pallet, scrap and history flags are cleared,
    ''' the stop-reason chart is hidden, and both tmrControl and tmrUpdate_overview are stopped, so
    ''' nothing refreshes until a period button is pressed.
    ''' </summary>
    Private Sub statistics_menu_OEE_10_week_Click(sender As Object, e As EventArgs) Handles statistics_menu_OEE_10_week.Click
        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False

        chStop_reason.Visible = False


        ' The disable is followed at once by an enable, so the button ends enabled.
        back_to_main_tab.Enabled = False

        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False

        bolStopreason_by_group_show = False

        tabeTouch.SelectTab(tabpOEE)

        tmrUpdate_overview.Enabled = False

    End Sub
#End Region
    '+-----------------+
    '|  _____   _____  |
    '| / ____| / ____| |
    '|| |  __ | |      |
    '|| | |_ || |      |
    '|| |__| || |____  |
    '| \_____| \_____| |
    '|                 |
    '|     OEE         |
    '+-----------------+
    Private Sub btnOEE_5w_Click(sender As Object, e As EventArgs) Handles btnOEE_5w.Click
        ' Window is 35 days: the end day D is the day before this_week_start_date(0), taken at
        ' 23:59:59, and the start is D minus 34 days at 00:00:00, i.e. five full weeks.
        Try
            Dim today_end, weeks_ago_start, chart_heading As String

            back_to_main_tab.Enabled = False
            chOEE.Visible = False
            Dim today_end_date = this_week_start_date(0)
            today_end_date = DateAdd(DateInterval.Day, -1, today_end_date)
            ' This takes the culture-formatted short date as the date part. CDate then parses the
            ' result with the same culture.
            today_end = today_end_date.ToShortDateString + " 23:59:59"
            ' The string round trip replaces the time of day, so the end moment includes all of
            ' day D up to 23:59:59.
            today_end_date = CDate(today_end)

            Dim weeks_ago_start_date = DateAdd(DateInterval.Day, -34, today_end_date)

            weeks_ago_start = weeks_ago_start_date.ToShortDateString + " 00:00:00"
            ' Same round trip for the start, forcing midnight so the first day is counted in full.
            weeks_ago_start_date = CDate(weeks_ago_start)

            ' With BolProxy set, objws is replaced by the proxy-configured client before the call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' The timeout is in milliseconds, so 180000 is 180 seconds; the 30- and 50-week
            ' buttons use 360000.
            objws.Timeout = 180000 ' 180 second for 10w can be a (3 minutes) second wait
            logg("*** Explicitly setting ws-timeout to 180 seconds in btnOEE_5w.Click for webservice calling fensavo_report_oee_per_week ... ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            Dim result = objws.fensavo_report_oee_per_week(StrCompany_id, StrCompany_key, StrApp, strDepartment, strMachine_id, strMachine_id, weeks_ago_start_date, today_end_date, "etouch")

            ' The heading shows the actual start and end moments in the current culture's default
            ' format, with the machine description on the third line.
            chart_heading = tlFensavo.Tl(987) + vbCrLf + weeks_ago_start_date.ToString + " - " + today_end_date.ToString + vbCrLf + tlFensavo.Tl(1) + " " + strMachine_description

            ' chOEE is reset with the heading and a percent axis before any weekly series is
            ' added.
            chart_default(chOEE, chart_heading, tlFensavo.Tl(129), "%", 0, 0)
            Dim temp_table_OEE = "tmp_report_oee_per_period_" + StrCompany_id + "_" + strMachine_id
            ' The week count passed last matches the window length, here 5 for the 35-day span;
            ' the period bounds are passed as strings.
            OEE_week_department(result.Tables(0).TableName, chOEE, result, weeks_ago_start_date.ToString, today_end_date.ToString, 5)

            ' The chart was hidden at the start and is shown again only after it is fully
            ' refreshed with the new data.
            chOEE.RefreshChart()
            chOEE.Visible = True
            lblOEE.Text = tlFensavo.Tl(987) + " -5 " + tlFensavo.Tl(986)
        Catch ex As Exception
            logg("Error btnOEE_5w_Click(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the 5-week button with a 70-day window: start is D minus 69 days, giving ten
    ''' full weeks.
    ''' </summary>
    Private Sub btnOEE_10w_Click(sender As Object, e As EventArgs) Handles btnOEE_10w.Click
        Try
            Dim today_end, weeks_ago_start, chart_heading As String

            back_to_main_tab.Enabled = False
            chOEE.Visible = False
            Dim today_end_date = this_week_start_date(0)
            today_end_date = DateAdd(DateInterval.Day, -1, today_end_date)
            today_end = today_end_date.ToShortDateString + " 23:59:59"
            today_end_date = CDate(today_end)

            Dim weeks_ago_start_date = DateAdd(DateInterval.Day, -69, today_end_date)

            weeks_ago_start = weeks_ago_start_date.ToShortDateString + " 00:00:00"
            weeks_ago_start_date = CDate(weeks_ago_start)

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            objws.Timeout = 180000 ' (3 minutes) second wait
            logg("*** Explicitly setting ws-timeout to 180 seconds in btnOEE_10w.click for webservice calling fensavo_report_oee_per_week ... ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The call is timed and its duration in seconds is logged; Abs keeps the logged value
            ' non-negative even if the clock moves backwards during the call.
            Dim cStart As DateTime = Now
            Dim result = objws.fensavo_report_oee_per_week(StrCompany_id, StrCompany_key, StrApp, strDepartment, strMachine_id, strMachine_id, weeks_ago_start_date, today_end_date, "etouch")
            Dim cStop As DateTime = Now
            logg("*** Finished calling ws fensavo_report_oee_per_week (10w) after " & CStr(Abs(DateDiff(DateInterval.Second, cStart, cStop))), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            chart_heading = tlFensavo.Tl(987) + vbCrLf + weeks_ago_start_date.ToString + " - " + today_end_date.ToString + vbCrLf + tlFensavo.Tl(1) + " " + strMachine_description

            chart_default(chOEE, chart_heading, tlFensavo.Tl(129), "%", 0, 0)
            OEE_week_department(result.Tables(0).TableName, chOEE, result, weeks_ago_start_date.ToString, today_end_date.ToString, 10)

            chOEE.RefreshChart()
            chOEE.Visible = True
            lblOEE.Text = tlFensavo.Tl(987) + " -10 " + tlFensavo.Tl(986)
        Catch ex As Exception
            logg("Error btnOEE_10w_Click(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Same flow with a 140-day window: start is D minus 139 days, giving twenty full weeks.
    ''' </summary>
    Private Sub btnOEE_20w_Click(sender As Object, e As EventArgs) Handles btnOEE_20w.Click
        Try
            Dim today_end, weeks_ago_start, chart_heading As String


            back_to_main_tab.Enabled = False
            chOEE.Visible = False
            Dim today_end_date = this_week_start_date(0)
            today_end_date = DateAdd(DateInterval.Day, -1, today_end_date)
            today_end = today_end_date.ToShortDateString + " 23:59:59"
            today_end_date = CDate(today_end)

            Dim weeks_ago_start_date = DateAdd(DateInterval.Day, -139, today_end_date)

            weeks_ago_start = weeks_ago_start_date.ToShortDateString + " 00:00:00"
            weeks_ago_start_date = CDate(weeks_ago_start)

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            objws.Timeout = 180000 ' (3 minutes) second wait
            logg("*** Explicitly setting ws-timeout to 180 seconds in btnOEE_20w.click for webservice calling fensavo_report_oee_per_week ... ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Dim cStart As DateTime = Now
            Dim result = objws.fensavo_report_oee_per_week(StrCompany_id, StrCompany_key, StrApp, strDepartment, strMachine_id, strMachine_id, weeks_ago_start_date, today_end_date, "etouch")
            Dim cStop As DateTime = Now
            logg("*** Finished calling ws fensavo_report_oee_per_week (20w) after " & CStr(Abs(DateDiff(DateInterval.Second, cStart, cStop))), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            chart_heading = tlFensavo.Tl(987) + vbCrLf + weeks_ago_start_date.ToString + " - " + today_end_date.ToString + vbCrLf + tlFensavo.Tl(1) + " " + strMachine_description

            chart_default(chOEE, chart_heading, tlFensavo.Tl(129), "%", 0, 0)
            OEE_week_department(result.Tables(0).TableName, chOEE, result, weeks_ago_start_date.ToString, today_end_date.ToString, 20)

            chOEE.RefreshChart()
            chOEE.Visible = True
            lblOEE.Text = tlFensavo.Tl(987) + " -20 " + tlFensavo.Tl(986)
        Catch ex As Exception
            logg("Error btnOEE_20w_Click(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Same flow with a 210-day window: start is D minus 209 days, giving thirty weeks, and a
    ''' 360-second timeout.
    ''' </summary>
    Private Sub btnOEE_30w_Click(sender As Object, e As EventArgs) Handles btnOEE_30w.Click
        Try
            Dim today_end, weeks_ago_start, chart_heading As String

            back_to_main_tab.Enabled = False
            chOEE.Visible = False
            Dim today_end_date = this_week_start_date(0)
            today_end_date = DateAdd(DateInterval.Day, -1, today_end_date)
            today_end = today_end_date.ToShortDateString + " 23:59:59"
            today_end_date = CDate(today_end)

            Dim weeks_ago_start_date = DateAdd(DateInterval.Day, -209, today_end_date)

            weeks_ago_start = weeks_ago_start_date.ToShortDateString + " 00:00:00"
            weeks_ago_start_date = CDate(weeks_ago_start)

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            objws.Timeout = 360000 ' (6 minutes) second wait
            logg("*** Explicitly setting ws-timeout to 360 seconds in btnOEE_30w.click for webservice calling fensavo_report_oee_per_week ... ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Dim cStart As DateTime = Now
            Dim result = objws.fensavo_report_oee_per_week(StrCompany_id, StrCompany_key, StrApp, strDepartment, strMachine_id, strMachine_id, weeks_ago_start_date, today_end_date, "etouch")
            Dim cStop As DateTime = Now
            logg("*** Finished calling ws fensavo_report_oee_per_week (30w) after " & CStr(Abs(DateDiff(DateInterval.Second, cStart, cStop))), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            chart_heading = tlFensavo.Tl(987) + vbCrLf + weeks_ago_start_date.ToString + " - " + today_end_date.ToString + vbCrLf + tlFensavo.Tl(1) + " " + strMachine_description

            chart_default(chOEE, chart_heading, tlFensavo.Tl(129), "%", 0, 0)
            OEE_week_department(result.Tables(0).TableName, chOEE, result, weeks_ago_start_date.ToString, today_end_date.ToString, 30)

            chOEE.RefreshChart()
            chOEE.Visible = True
            lblOEE.Text = tlFensavo.Tl(987) + " -30 " + tlFensavo.Tl(986)
        Catch ex As Exception
            logg("Error btnOEE_30w_Click(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Same flow with a 350-day window: start is D minus 349 days, giving fifty weeks, and a
    ''' 360-second timeout.
    ''' </summary>
    Private Sub btnOEE_50w_Click(sender As Object, e As EventArgs) Handles btnOEE_50w.Click
        Try
            Dim today_end, weeks_ago_start, chart_heading As String

            back_to_main_tab.Enabled = False
            chOEE.Visible = False
            Dim today_end_date = this_week_start_date(0)
            today_end_date = DateAdd(DateInterval.Day, -1, today_end_date)
            today_end = today_end_date.ToShortDateString + " 23:59:59"
            today_end_date = CDate(today_end)

            Dim weeks_ago_start_date = DateAdd(DateInterval.Day, -349, today_end_date)

            weeks_ago_start = weeks_ago_start_date.ToShortDateString + " 00:00:00"
            weeks_ago_start_date = CDate(weeks_ago_start)

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            objws.Timeout = 360000 ' (6 minutes) second wait
            logg("*** Explicitly setting ws-timeout to 360 seconds in btnOEE_50w.click for webservice calling fensavo_report_oee_per_week ... ***", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Dim cStart As DateTime = Now
            Dim result = objws.fensavo_report_oee_per_week(StrCompany_id, StrCompany_key, StrApp, strDepartment, strMachine_id, strMachine_id, weeks_ago_start_date, today_end_date, "etouch")
            Dim cStop As DateTime = Now
            logg("*** Finished calling ws fensavo_report_oee_per_week (50w) after " & CStr(Abs(DateDiff(DateInterval.Second, cStart, cStop))), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            chart_heading = tlFensavo.Tl(987) + vbCrLf + weeks_ago_start_date.ToString + " - " + today_end_date.ToString + vbCrLf + tlFensavo.Tl(1) + " " + strMachine_description

            chart_default(chOEE, chart_heading, tlFensavo.Tl(129), "%", 0, 0)
            OEE_week_department(result.Tables(0).TableName, chOEE, result, weeks_ago_start_date.ToString, today_end_date.ToString, 50)

            chOEE.RefreshChart()
            chOEE.Visible = True
            lblOEE.Text = tlFensavo.Tl(987) + " -50 " + tlFensavo.Tl(986)
        Catch ex As Exception
            logg("Error btnOEE_50w_Click(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' The chart is hidden and enlarged to 1000 by 600 only while the landscape print runs, then
    ''' shown again at its on-screen size of 824 by 437.
    ''' </summary>
    Private Sub btnOEE_print_Click(sender As Object, e As EventArgs) Handles btnOEE_print.Click
        chOEE.Hide()
        chOEE.Height = 600
        chOEE.Width = 1000


        pdChart_TAK.DefaultPageSettings.Landscape = True
        pdChart_TAK.Print()
        chOEE.Show()
        chOEE.Height = 437
        chOEE.Width = 824

    End Sub
End Class
