' Draws a stop-reason bar chart, handles two toolbar buttons that switch the form's tabs, and
' loads statistics for a part's orders into parallel arrays. show_devexpress_pareto_chart throws
' away the shared chart control on every call and builds a new one, with one bar series per data
' row and optionally an extra runtime row. Both menu handlers clear the same mode flags and
' restart the form's timers before selecting a tab. load_stat_order reads index 1 of the r_
' selection arrays and fills the stat_order arrays in two stages, calling fill_stat_order after
' each stage.
Imports dotnetCHARTING.WinForms
Imports System.Runtime.InteropServices
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Win
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports System.Threading
Imports DevExpress.XtraCharts
Imports System.Net.Mail
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global level variables"
    ''' <summary>
    ''' Is disposed and replaced by a new ChartControl on each call to show_devexpress_pareto_chart,
    ''' so any reference to it held from before that call points at a disposed control.
    ''' </summary>
    Public chStop_reason_pareto_chart As DevExpress.XtraCharts.ChartControl

    Dim bolStopreason_by_group_show As Boolean

    Private bolPallet As Boolean

    Private bolEnter_scrap As Boolean
    Private bolScrap_history As Boolean

    Private bolHistory As Boolean
    Dim AlActivities_control As ArrayList
#End Region


    ''' <summary>
    ''' The stat_order arrays are parallel and share one index. Slot 0 is filled from the first
    ''' result row plus form-level totals. Slots 1 and up are filled from the later result rows. The
    ''' arrays must already be sized to hold every row index, because nothing here resizes them.
    ''' </summary>
    Private stat_order_p_order_no() As String
    Private stat_order_work_order_no() As String
    Private stat_order_machine_id() As String
    Private stat_order_part_no() As String
    Private stat_order_part_desc() As String
    Private stat_order_work_order_qty() As Double
    Private stat_order_insatser() As Double
    Private stat_order_cav_red() As Double
    Private stat_order_real_c_time() As Double
    Private stat_order_cycles() As Double
    Private stat_order_stop_time() As Double
    Private stat_order_run_time() As Double
    Private stat_order_start_time() As Date
    Private stat_order_run_quantity() As Double
    Private stat_order_remaining_quantity() As Double
    Private stat_order_scrap_quantity() As Double
    Private stat_order_plan_c_time() As Double
    Private stat_order_op_number() As Integer
    Private stat_order_card_no() As Integer
    Private stat_order_time_per_piece() As Double
    Private stat_order_real_time_per_piece() As Double


    ''' <summary>
    ''' Only index 1 of these selection arrays is read here, and that index is also used for
    ''' r_cardno.
    ''' </summary>
    Private r_part_no() As String
    Private r_start_date() As String
    Private r_op_number() As Integer

    Friend WithEvents machine_list_menu As System.Windows.Forms.ToolStripButton
    Friend WithEvents back_to_main_tab As System.Windows.Forms.Timer

    Private Sub show_devexpress_pareto_chart(ByVal objParent As Object, ByVal ds As DataSet, ByVal size As Size, ByVal location As Point, ByVal strHeader As String, Optional ByVal dblRuntime As Double = 0)
        Try
            Dim strLegend_name As String
            Dim dblTime As Double
            Dim myrow As DataRow
            Dim a_val As Integer = 0

            ' Appends an extra green row to the caller's own table, so the caller's DataSet is
            ' changed and the row is also drawn as a bar.
            If dblRuntime > 0 Then
                myrow = ds.Tables(0).NewRow
                myrow("stop_description") = tlFensavo.Tl(187)
                myrow("stop_time") = dblRuntime
                myrow("stop_reason_color") = "Green"
                ds.Tables(0).Rows.Add(myrow)
            End If

            ' The old chart is disposed before a new one is created, because the new control is
            ' added to objParent below.
            chStop_reason_pareto_chart.Dispose()
            Me.chStop_reason_pareto_chart = New ChartControl

            ' Each row gets its own one-point series instead of sharing a single series, so every
            ' bar can have its own color.
            For Each row As DataRow In ds.Tables(0).Rows
                Dim ChartSeries1 As New DevExpress.XtraCharts.Series("Test", DevExpress.XtraCharts.ViewType.Bar)

                If row.Table.Columns.Contains("stop_description") Then
                    ' If a column is missing, strLegend_name and dblTime keep the values from the
                    ' previous row, because they are declared outside the loop.
                    strLegend_name = Trim(row("stop_description").ToString)
                End If
                If row.Table.Columns.Contains("stop_time") Then
                    ' stop_time is divided by 3600 and rounded to two decimals. For example, 5400
                    ' gives 1.5 and 100 gives 0.03.
                    dblTime = Math.Round(row("stop_time") / 3600, 2)
                End If

                ChartSeries1.Points.Add(New SeriesPoint(strLegend_name, {dblTime}))

                If row.Table.Columns.Contains("stop_reason_color") Then
                    ' When the color is "automatic" (in any letter case), the colors cycle through
                    ' arrColor. a_val is raised before it is used, so the indexes run from 1 to
                    ' 29. The 1st automatic bar gets arrColor(1) and the 29th gets arrColor(29).
                    ' Then a_val resets to 0, so the 30th gets arrColor(1) again. A trimmed "no
                    ' stop reason" description is always yellow and does not move the cycle
                    ' forward.
                    If LCase(row("stop_reason_color")) = "automatic" Then
                        If Trim(row("stop_description")) = "no stop reason" Then
                            ChartSeries1.View.Color = Color.Yellow
                        Else
                            a_val += 1
                            ChartSeries1.View.Color = arrColor(a_val)
                            If a_val = 29 Then a_val = 0
                        End If
                    Else
                        ' Any other color value is turned into a color by choose_chart_color.
                        ChartSeries1.View.Color = choose_chart_color(row("stop_reason_color"))

                    End If
                End If

                ' A bar width of 1 together with a bar distance of 0 makes the one-point series
                ' sit flush next to each other.
                CType(ChartSeries1.View, BarSeriesView).BarWidth = 1
                chStop_reason_pareto_chart.Series.Add(ChartSeries1)
                CType(ChartSeries1.View, SideBySideBarSeriesView).BarDistance = 0
            Next
            chStop_reason_pareto_chart.Parent = objParent
            chStop_reason_pareto_chart.Size = size
            chStop_reason_pareto_chart.Location = location
            chStop_reason_pareto_chart.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

            chStop_reason_pareto_chart.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom

            chStop_reason_pareto_chart.BringToFront()
            chStop_reason_pareto_chart.Refresh()

            Dim chartTitle As New ChartTitle()
            chartTitle.Text = strHeader
            chartTitle.WordWrap = True
            ' Borrows its font family from the header label of the chStop_reason chart, so that
            ' control must already exist.
            chartTitle.Font = New Font(chStop_reason.DefaultTitleBox.HeaderLabel.Font.FontFamily, 12, FontStyle.Bold)

            chStop_reason_pareto_chart.Titles.Clear()
            chStop_reason_pareto_chart.Titles.Add(chartTitle)

            objParent.controls.add(chStop_reason_pareto_chart)
            chStop_reason_pareto_chart.Visible = True

            ' Lets the message loop paint the new chart before control returns.
            Application.DoEvents()

        Catch ex As Exception
            ' Any failure is only logged, so a part-built chart may stay on screen.
            logg("Errors occurred in show_devexpress_pareto_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub activities_menu_Click(sender As Object, e As System.EventArgs) Handles activities_menu.Click
        bolPallet = False

        bolEnter_scrap = False
        bolScrap_history = False

        bolHistory = False


        ' Turning a WinForms Timer off and then on again restarts its interval, so the countdowns
        ' for back_to_main_tab and tmrControl start again from this click.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False
        tmrControl.Enabled = True


        bolStopreason_by_group_show = False
        ' Hides the twelve controls at positions 84 to 95 in AlActivities_control.
        For a_val = 84 To 95

            AlActivities_control(a_val).Visible = False
        Next

        ' Each scope button is enabled only when the matching department, zone or category string
        ' is not empty.
        If strDepartment <> "" Then
            btnAct_dep.Enabled = True
        Else
            btnAct_dep.Enabled = False
        End If
        If strZone <> "" Then
            btnAct_zone.Enabled = True
        Else
            btnAct_zone.Enabled = False
        End If
        If strCategory <> "" Then
            btnAct_cat.Enabled = True
        Else
            btnAct_cat.Enabled = False
        End If


        tabeTouch.SelectTab(tabpActivities)

    End Sub


    Private Sub machine_list_menu_Click(sender As Object, e As System.EventArgs) Handles machine_list_menu.Click
        bolPallet = False

        bolEnter_scrap = False
        bolScrap_history = False

        bolHistory = False
        Try
            ' The Finally block below applies the timer and flag states again, so
            ' tmrUpdate_overview ends up stopped and the other two timers end up restarted even if
            ' selecting the tab throws.
            back_to_main_tab.Enabled = False
            bolPallet = False
            bolEnter_scrap = False
            bolScrap_history = False

            bolHistory = False


            back_to_main_tab.Enabled = False

            back_to_main_tab.Enabled = True
            tabeTouch.SelectTab(tabpMachine_list)
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            tmrUpdate_overview.Enabled = False

            bolStopreason_by_group_show = False
        Catch ex As Exception
            logg("Exception occurred in machine_list_menu, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            tmrUpdate_overview.Enabled = False

            bolStopreason_by_group_show = False
            back_to_main_tab.Enabled = True
        End Try
    End Sub


    Private Sub load_stat_order()
        Dim objDs As New DataSet
        Dim part_no As String
        Dim op_number As Integer
        Dim work_order_no As String
        Dim ipos As Integer
        Dim rowno As Integer
        Dim dblNoScrap As Double
        Try
            ' Does nothing when no part has been selected. r_op_number, r_cardno and r_start_date
            ' must also hold entries at index 1.
            If r_part_no Is Nothing Then Exit Sub
            part_no = r_part_no(1)
            op_number = r_op_number(1)
            work_order_no = r_cardno(1)

            ' When BolProxy is set, objws is replaced before the service calls are made.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            objDs = objws.fensavo_get_part_history_3_0_D(StrCompany_id, StrCompany_key, part_no, op_number, work_order_no, strMachine_id)
            ipos = 0
            ' For the first row, a DBNull field becomes -1. Because of this, a missing
            ' produced_qty or work_order_qty still flows into the remaining-quantity subtraction
            ' below.
            stat_order_machine_id(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("machine_id")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("machine_id"))
            stat_order_work_order_no(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("work_order_no")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("work_order_no"))
            stat_order_part_no(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("part_no")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("part_no"))
            stat_order_op_number(ipos) = op_number

            stat_order_part_desc(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("part_description")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("part_description"))

            stat_order_work_order_qty(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("work_order_qty")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("work_order_qty"))

            stat_order_run_quantity(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("produced_qty")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("produced_qty"))
            stat_order_remaining_quantity(ipos) = stat_order_work_order_qty(ipos) - stat_order_run_quantity(ipos)

            stat_order_cycles(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("cycles")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("cycles"))
            ' Run time divided by produced quantity, rounded to two decimals. For example, 3600
            ' and 1200 give 3. A null run_time counts as 1.
            stat_order_time_per_piece(ipos) = Math.Round(IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("run_time")) = True, 1, objDs.Tables("object_part_details_view").Rows(ipos)("run_time")) / stat_order_run_quantity(ipos), 2)

            stat_order_real_time_per_piece(ipos) = Math.Round(IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("real_time_per_piece")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("real_time_per_piece")), 2)

            stat_order_insatser(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("insatser")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("insatser"))

            ' The scrap count for slot 0 comes from the _2_5 service call using the selected card
            ' number, while the history rows below use fensavo_get_number_of_scraps.
            dblNoScrap = objws.fensavo_get_number_of_scraps_2_5(StrCompany_id, StrCompany_key, r_cardno(1))

            stat_order_scrap_quantity(ipos) = dblNoScrap
            stat_order_plan_c_time(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("plan_cycle_time")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("plan_cycle_time"))

            ' Slot 0 takes its run time, stop time and real cycle time from form-level totals, not
            ' from the result row.
            stat_order_run_time(ipos) = intTotal_run_time
            stat_order_stop_time(ipos) = intTotal_stop_time
            stat_order_real_c_time(ipos) = dblReal_cycle

            ' Keeps the first 16 characters of the start date string.
            stat_order_start_time(ipos) = Strings.Left(r_start_date(1), 16)

            ' Shows the current order on its own before the history rows are loaded.
            fill_stat_order(1)
            ipos = 1
            If Not (objDs Is Nothing) Then
                rowno = objDs.Tables("object_part_details_view").Rows.Count

                ' The loop indexes rows by ipos and not by drwCurr. Since ipos starts at 1 and the
                ' loop exits once ipos passes rowno - 1, rows 1 to rowno - 1 are handled and row 0
                ' is skipped. These reads have no DBNull guard except for p_order.
                For Each drwCurr As DataRow In objDs.Tables("object_part_details_view").Rows
                    If ipos > rowno - 1 Then Exit For

                    stat_order_p_order_no(ipos) = IIf(IsDBNull(objDs.Tables("object_part_details_view").Rows(ipos)("p_order")) = True, -1, objDs.Tables("object_part_details_view").Rows(ipos)("p_order"))
                    stat_order_work_order_no(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("work_order_no")
                    stat_order_machine_id(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("machine_id")
                    stat_order_part_no(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("part_no")
                    stat_order_part_desc(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("part_description")
                    stat_order_work_order_qty(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("work_order_qty")
                    stat_order_insatser(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("insatser")
                    stat_order_cav_red(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("cavity_reduction")
                    stat_order_cycles(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("cycles")
                    stat_order_stop_time(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("stop_time")
                    stat_order_run_time(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("run_time")
                    stat_order_start_time(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("start_time")
                    Dim dblRun_q As Double
                    dblRun_q = objDs.Tables("object_part_details_view").Rows(ipos)("produced_qty")
                    stat_order_run_quantity(ipos) = dblRun_q
                    ' The real cycle time here is run_time divided by produced quantity, with no
                    ' zero check on produced_qty.
                    stat_order_real_c_time(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("run_time") / dblRun_q

                    stat_order_remaining_quantity(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("work_order_qty") - dblRun_q
                    stat_order_card_no(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("card_no")

                    dblNoScrap = objws.fensavo_get_number_of_scraps(StrCompany_id, StrCompany_key, stat_order_card_no(ipos))

                    stat_order_scrap_quantity(ipos) = dblNoScrap
                    stat_order_plan_c_time(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("plan_cycle_time")

                    ' Per-piece times are set only when cycles is not zero. Otherwise they are set
                    ' to -1.
                    If objDs.Tables("object_part_details_view").Rows(ipos)("cycles") <> 0 Then
                        stat_order_time_per_piece(ipos) = Math.Round(objDs.Tables("object_part_details_view").Rows(ipos)("run_time") / (objDs.Tables("object_part_details_view").Rows(ipos)("cycles")), 2)
                    Else
                        stat_order_time_per_piece(ipos) = -1
                    End If


                    If objDs.Tables("object_part_details_view").Rows(ipos)("cycles") <> 0 Then
                        stat_order_real_time_per_piece(ipos) = Math.Round(objDs.Tables("object_part_details_view").Rows(ipos)("real_time_per_piece"), 2)
                    Else
                        stat_order_real_time_per_piece(ipos) = -1
                    End If

                    ' A zero insatser is stored as 1, which overwrites the raw value that was
                    ' assigned above.
                    If objDs.Tables("object_part_details_view").Rows(ipos)("insatser") <> 0 Then
                        stat_order_insatser(ipos) = objDs.Tables("object_part_details_view").Rows(ipos)("insatser")
                    Else
                        stat_order_insatser(ipos) = 1
                    End If

                    ipos = ipos + 1

                Next

                Dim icounter As Integer
                ' Passes at most 3 to fill_stat_order. For example, 5 rows give 3 and 2 rows give
                ' 2.
                If rowno >= 3 Then
                    icounter = 3
                Else
                    icounter = rowno
                End If
                fill_stat_order(icounter)

            End If


        Catch ex As Exception

            ' Any error, such as a missing table, a null field or an array that is too small,
            ' stops loading and is only logged. Slots filled before the error keep their values.
            logg("Error load_stat_order(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

End Class
