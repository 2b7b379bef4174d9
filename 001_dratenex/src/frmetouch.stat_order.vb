' Fills, clears and registers a bank of labels and group boxes showing per-order statistics for up
' to three posts, and switches the form to the overview tab. add_stat_order_controls must run
' before the other two, because fill_stat_order and empty_stat_order address AlStat_order_control
' only by fixed positions, where each kind of value takes three neighbouring slots for posts 0, 1
' and 2. fill_stat_order reads the shared stat_order_* arrays into those slots and derives
' utilisation, speed, quality and their product for the gauges drawn by
' statistics_machine_update_chart. empty_stat_order blanks the slots, resets the first three
' elements of the arrays and hides every gauge. overview_menu_Click resets view flags, restarts
' timers, loads the overview and applies the default grouping.
Imports System.Math
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.UA
Imports NCalc
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Microsoft.Office.Interop.Excel
Imports Bugsnag
Imports DevExpress.XtraCharts

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the stat_order_* values for posts 0 to 2 into their slots, then draws gauges for the
    ''' first number_of_posts posts and shows one group box per post after the first.
    ''' </summary>
    Private Sub fill_stat_order(ByVal number_of_posts As Integer)
        Dim index As Integer
        ' Maps each slot back to its post: within every block of three slots felma runs 0, 1, 2,
        ' so it is reset before each block.
        Dim felma As Integer = 0
        Dim v As Double

        Try

            ' Slots 0 to 2 line up with post indices 0 to 2, so the loop index reads the array
            ' directly here.
            For index = 0 To 2
                AlStat_order_control(index).text = stat_order_work_order_no(index)
            Next
            For index = 3 To 5
                AlStat_order_control(index).text = stat_order_part_no(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 6 To 8
                AlStat_order_control(index).text = stat_order_part_desc(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 9 To 11
                AlStat_order_control(index).text = stat_order_work_order_qty(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 12 To 14
                AlStat_order_control(index).text = stat_order_run_quantity(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 15 To 17
                AlStat_order_control(index).text = stat_order_remaining_quantity(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 18 To 20
                AlStat_order_control(index).text = stat_order_scrap_quantity(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 21 To 23
                ' Rounded to two decimals before the Double is turned into label text.
                AlStat_order_control(index).text = Math.Round(stat_order_plan_c_time(felma), 2)
                felma = felma + 1
            Next
            felma = 0
            For index = 24 To 26
                AlStat_order_control(index).text = Math.Round(stat_order_real_time_per_piece(felma), 2)
                felma = felma + 1
            Next
            felma = 0
            For index = 27 To 29
                Dim scrap_percent As Double
                ' Scrap share of all produced parts, scrap / (run + scrap) * 100. With run 95 and
                ' scrap 5 that is 5 / 100 * 100 = 5 %. When the run quantity is 0 the label shows
                ' 0 %.
                If stat_order_run_quantity(felma) <> 0 Then
                    scrap_percent = (stat_order_scrap_quantity(felma) / (stat_order_run_quantity(felma) + stat_order_scrap_quantity(felma))) * 100
                Else
                    scrap_percent = 0
                End If

                AlStat_order_control(index).text = Math.Round(scrap_percent, 2) & " %"
                felma = felma + 1
            Next
            felma = 0
            For index = 30 To 32
                ' Keeps the first 16 characters of the date text, which in a format such as
                ' yyyy-MM-dd HH:mm:ss leaves date, hours and minutes.
                AlStat_order_control(index).text = Strings.Left(stat_order_start_time(felma).ToString, 16)
                felma = felma + 1
            Next
            felma = 0
            For index = 33 To 35
                ' Post 0 shows dtOrder_finished, or "---" when it is not a date. Every other post
                ' gets an estimated end: start plus stop and run seconds, so a start of 08:00 with
                ' 3000 s run and 600 s stop gives 09:00.
                If felma = 0 Then
                    If IsDate(dtOrder_finished) = True Then
                        AlStat_order_control(index).text = dtOrder_finished.ToString.Substring(0, 16)
                    Else
                        AlStat_order_control(index).text = "---"
                    End If
                Else
                    Dim seconds As Double = stat_order_stop_time(felma) + stat_order_run_time(felma)
                    Dim stopdate As DateTime = DateAdd(DateInterval.Second, seconds, stat_order_start_time(felma))
                    AlStat_order_control(index).text = Strings.Left(stopdate, 16)
                End If
                felma = felma + 1
            Next
            felma = 0
            For index = 36 To 38
                ' Utilisation is run time over total time: run 3200 and stop 800 give 3200 / 4000
                ' * 100 = 80 %.
                Dim use_procent As Double = Math.Round((stat_order_run_time(felma) / (stat_order_run_time(felma) + stat_order_stop_time(felma))) * 100, 2)
                AlStat_order_control(index).text = use_procent & " %"
                felma = felma + 1
            Next
            felma = 0
            For index = 39 To 41
                ' Speed compares planned with real cycle time: planned 30 and real 40 give 30 / 40
                ' * 100 = 75 %.
                Dim speed As Double = Math.Round(stat_order_plan_c_time(felma) / stat_order_real_c_time(felma) * 100, 2)
                AlStat_order_control(index).text = speed & " %"
                felma = felma + 1
            Next
            felma = 0
            For index = 42 To 44
                ' Quality is good parts over run quantity: run 100 and scrap 5 give 95 / 100 * 100
                ' = 95 %. The denominator here is the run quantity alone, not run plus scrap as in
                ' the scrap share.
                Dim quality As Double = Math.Round((stat_order_run_quantity(felma) - stat_order_scrap_quantity(felma)) / stat_order_run_quantity(felma) * 100, 2)
                AlStat_order_control(index).text = quality & " %"
                felma = felma + 1
            Next
            felma = 0
            ' Slots 45 to 47 hold the group boxes and are set further down. Slots 48 to 50 get the
            ' real time per piece without rounding.
            For index = 48 To 50
                AlStat_order_control(index).text = stat_order_real_time_per_piece(felma)
                felma = felma + 1
            Next
            felma = 0
            For index = 51 To 53
                AlStat_order_control(index).text = stat_order_insatser(felma)
                felma = felma + 1
            Next
            ' Post 0's utilisation gauge. Its caption is the machine description when special
            ' function 36 is "active" and the machine id otherwise. Every gauge call passes the
            ' same 105 and 135.
            v = Math.Round((stat_order_run_time(0) / (stat_order_run_time(0) + stat_order_stop_time(0))) * 100, 2)

            statistics_machine_update_chart(chStat_machine_today, v, IIf(special_function36_status = "active", strMachine_description, strMachine_id), 105, 135)

            ' The second gauge for post 0 is the product of utilisation, speed and quality. With
            ' 0.8, 0.75 and 0.95 that gives 0.57, shown as 57.
            Dim long_v As Double = (stat_order_run_time(0) / (stat_order_run_time(0) + stat_order_stop_time(0)))
            Dim plan_real_time As Double = stat_order_plan_c_time(0) / stat_order_real_c_time(0)
            Dim real_quality As Double = (stat_order_run_quantity(0) - stat_order_scrap_quantity(0)) / stat_order_run_quantity(0)
            v = Math.Round(long_v * plan_real_time * real_quality * 100, 2)

            statistics_machine_update_chart(chStat_machine_TAK, v, IIf(special_function36_status = "active", strMachine_description, strMachine_id), 105, 135)
            chStat_machine_today.Visible = True
            chStat_machine_TAK.Visible = True

            ' Post 1 gets its gauges only when at least two posts are reported. Its utilisation
            ' gauge is captioned with stat_order_machine_id(1), while its product gauge uses
            ' strMachine_id.
            If number_of_posts > 1 Then
                v = Math.Round((stat_order_run_time(1) / (stat_order_run_time(1) + stat_order_stop_time(1))) * 100, 2)

                statistics_machine_update_chart(chStat_machine_today2, v, stat_order_machine_id(1), 105, 135)
                chStat_machine_today2.Visible = True

                v = Int(Val(stat_order_run_time(1)) / (Val(stat_order_run_time(1)) + Val(stat_order_stop_time(1))) * Val(stat_order_run_quantity(1)) / (Val(stat_order_run_time(1)) / Val(stat_order_plan_c_time(1))) * 100)
                long_v = (stat_order_run_time(1) / (stat_order_run_time(1) + stat_order_stop_time(1)))
                plan_real_time = stat_order_plan_c_time(1) / stat_order_real_c_time(1)
                real_quality = (stat_order_run_quantity(1) - stat_order_scrap_quantity(1)) / stat_order_run_quantity(1)
                v = Math.Round(long_v * plan_real_time * real_quality * 100, 2)

                statistics_machine_update_chart(chStat_machine_TAK2, v, strMachine_id, 105, 135)
                chStat_machine_TAK2.Visible = True
            End If
            ' Same two gauges for post 2, drawn only when three posts are reported.
            If number_of_posts > 2 Then
                v = Math.Round((stat_order_run_time(2) / (stat_order_run_time(2) + stat_order_stop_time(2))) * 100, 2)

                statistics_machine_update_chart(chStat_machine_today3, v, stat_order_machine_id(2), 105, 135)
                chStat_machine_today3.Visible = True

                v = Int(Val(stat_order_run_time(2)) / (Val(stat_order_run_time(2)) + Val(stat_order_stop_time(2))) * Val(stat_order_run_quantity(2)) / (Val(stat_order_run_time(2)) / Val(stat_order_plan_c_time(2))) * 100)
                long_v = (stat_order_run_time(2) / (stat_order_run_time(2) + stat_order_stop_time(2)))
                plan_real_time = stat_order_plan_c_time(2) / stat_order_real_c_time(2)
                real_quality = (stat_order_run_quantity(2) - stat_order_scrap_quantity(2)) / stat_order_run_quantity(2)
                v = Math.Round(long_v * plan_real_time * real_quality * 100, 2)

                statistics_machine_update_chart(chStat_machine_TAK3, v, strMachine_id, 105, 135)
                chStat_machine_TAK3.Visible = True
            End If
            ' Post 0's group box is shown only when that post has a positive run quantity.
            If stat_order_run_quantity(0) <= 0 Then
                AlStat_order_control(45).visible = False
            Else
                AlStat_order_control(45).visible = True
            End If
            ' One group box per extra post, from slot 46 on. With three posts slots 46 and 47 are
            ' shown; with one post the loop body never runs. They are only made visible here, and
            ' empty_stat_order hides them again.
            felma = 46
            For index = 1 To number_of_posts - 1
                AlStat_order_control(felma).visible = True
                felma = felma + 1
            Next
        Catch ex As Exception
            ' Any exception ends the remaining updates and is only logged. Slots and gauges after
            ' the failing step keep their earlier text and visibility.
            logg("Error fill_stat_order(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the statistics view to its blank state before new data is loaded, so stale values
    ''' from a previous order are not shown.
    ''' </summary>
    Private Sub empty_stat_order()
        Dim index As Integer
        Try
            ' Hides group boxes 45 to 47 so that fill_stat_order decides again which posts appear.
            For index = 45 To 47
                AlStat_order_control(index).visible = False
            Next
            ' Only slots 0 to 44 get empty text. Slots 48 to 53 keep their last text until
            ' fill_stat_order writes them.
            For index = 0 To 2
                AlStat_order_control(index).text = ""
            Next
            For index = 3 To 5
                AlStat_order_control(index).text = ""
            Next
            For index = 6 To 8
                AlStat_order_control(index).text = ""
            Next
            For index = 9 To 11
                AlStat_order_control(index).text = ""
            Next
            For index = 12 To 14
                AlStat_order_control(index).text = ""
            Next
            For index = 15 To 17
                AlStat_order_control(index).text = ""
            Next
            For index = 18 To 20
                AlStat_order_control(index).text = ""
            Next
            For index = 21 To 23
                AlStat_order_control(index).text = ""
            Next
            For index = 24 To 26
                AlStat_order_control(index).text = ""
            Next
            For index = 27 To 29
                AlStat_order_control(index).text = ""
            Next
            For index = 30 To 32
                AlStat_order_control(index).text = ""
            Next
            For index = 33 To 35
                AlStat_order_control(index).text = ""
            Next
            For index = 36 To 38
                AlStat_order_control(index).text = ""
            Next
            For index = 39 To 41
                AlStat_order_control(index).text = ""
            Next
            For index = 42 To 44
                AlStat_order_control(index).text = ""
            Next
            ' Array.Clear resets elements 0 to 2 of each array to their type's default value.
            ' Several arrays cleared here are never read by fill_stat_order in this class.
            Array.Clear(stat_order_work_order_no, 0, 3)
            Array.Clear(stat_order_p_order_no, 0, 3)
            Array.Clear(stat_order_part_no, 0, 3)
            Array.Clear(stat_order_part_desc, 0, 3)
            Array.Clear(stat_order_work_order_qty, 0, 3)
            Array.Clear(stat_order_insatser, 0, 3)
            Array.Clear(stat_order_cav_red, 0, 3)
            Array.Clear(stat_order_real_c_time, 0, 3)
            Array.Clear(stat_order_cycles, 0, 3)
            Array.Clear(stat_order_stop_time, 0, 3)
            Array.Clear(stat_order_run_time, 0, 3)
            Array.Clear(stat_order_start_time, 0, 3)
            Array.Clear(stat_order_run_quantity, 0, 3)
            Array.Clear(stat_order_remaining_quantity, 0, 3)
            Array.Clear(stat_order_scrap_quantity, 0, 3)
            Array.Clear(stat_order_plan_c_time, 0, 3)
            Array.Clear(stat_order_op_number, 0, 3)
            Array.Clear(stat_order_card_no, 0, 3)
            ' All six gauges are hidden; fill_stat_order is what makes them visible again.
            chStat_machine_today.Visible = False
            chStat_machine_today2.Visible = False
            chStat_machine_today3.Visible = False
            chStat_machine_TAK.Visible = False
            chStat_machine_TAK2.Visible = False
            chStat_machine_TAK3.Visible = False
        Catch ex As Exception
            logg("Error empty_stat_order(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The order of the Add calls fixes every index used by fill_stat_order and empty_stat_order,
    ''' so adding, removing or reordering a control shifts all later slots. Add appends, so a second
    ''' call leaves the first set at 0 to 53 and puts duplicates after them.
    ''' </summary>
    Private Sub add_stat_order_controls()
        Try

            AlStat_order_control.Add(lblStat_order_orderno)
            AlStat_order_control.Add(lblStat_order_orderno2)
            AlStat_order_control.Add(lblStat_order_orderno3)
            AlStat_order_control.Add(lblStat_part_no)
            AlStat_order_control.Add(lblStat_part_no2)
            AlStat_order_control.Add(lblStat_part_no3)
            AlStat_order_control.Add(lblStat_part_desc)
            AlStat_order_control.Add(lblStat_part_desc2)
            AlStat_order_control.Add(lblStat_part_desc3)
            AlStat_order_control.Add(lblStat_planned_quantity)
            AlStat_order_control.Add(lblStat_planned_quantity2)
            AlStat_order_control.Add(lblStat_planned_quantity3)
            AlStat_order_control.Add(lblStat_run_quantity)
            AlStat_order_control.Add(lblStat_run_quantity2)
            AlStat_order_control.Add(lblStat_run_quantity3)
            AlStat_order_control.Add(lblStat_remaining_quantity)
            AlStat_order_control.Add(lblStat_remaining_quantity2)
            AlStat_order_control.Add(lblStat_remaining_quantity3)
            AlStat_order_control.Add(lblStat_scrap_quantity)
            AlStat_order_control.Add(lblStat_scrap_quantity2)
            AlStat_order_control.Add(lblStat_scrap_quantity3)
            AlStat_order_control.Add(lblStat_time_per_piece)
            AlStat_order_control.Add(lblStat_time_per_piece2)
            AlStat_order_control.Add(lblStat_time_per_piece3)
            AlStat_order_control.Add(lblStat_plan_c_time)
            AlStat_order_control.Add(lblStat_plan_c_time2)
            AlStat_order_control.Add(lblStat_plan_c_time3)
            AlStat_order_control.Add(lblStat_scrap_quantity_procent)
            AlStat_order_control.Add(lblStat_scrap_quantity_procent2)
            AlStat_order_control.Add(lblStat_scrap_quantity_procent3)
            AlStat_order_control.Add(lblStat_start_date)
            AlStat_order_control.Add(lblStat_start_date2)
            AlStat_order_control.Add(lblStat_start_date3)
            AlStat_order_control.Add(lblStat_stop_date)
            AlStat_order_control.Add(lblStat_stop_date2)
            AlStat_order_control.Add(lblStat_stop_date3)
            AlStat_order_control.Add(lblStat_machine_use)
            AlStat_order_control.Add(lblStat_machine_use2)
            AlStat_order_control.Add(lblStat_machine_use3)
            AlStat_order_control.Add(lblStat_speed)
            AlStat_order_control.Add(lblStat_speed2)
            AlStat_order_control.Add(lblStat_speed3)
            AlStat_order_control.Add(lblStat_quality)
            AlStat_order_control.Add(lblStat_quality2)
            AlStat_order_control.Add(lblStat_quality3)
            ' Slots 45 to 47 are the per-post group boxes, whose visibility alone is switched.
            AlStat_order_control.Add(gpbStat)
            AlStat_order_control.Add(gpbStat2)
            AlStat_order_control.Add(gpbStat3)
            ' Slots 48 to 53 come after the group boxes: real time per piece, then cavities, three
            ' slots each.
            AlStat_order_control.Add(lblReal_time_per_piece)
            AlStat_order_control.Add(lblReal_time_per_piece2)
            AlStat_order_control.Add(lblReal_time_per_piece3)
            AlStat_order_control.Add(lblStat_cavities)
            AlStat_order_control.Add(lblStat_cavities2)
            AlStat_order_control.Add(lblStat_cavities3)
        Catch ex As Exception
            logg("Error add_stat_order_controls(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves any pallet, scrap-entry, scrap-history or history mode and opens the overview tab
    ''' with the default grouping.
    ''' </summary>
    Private Sub overview_menu_Click(sender As Object, e As EventArgs) Handles overview_menu.Click
        Dim index As Integer

        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        ' Switching Enabled off and then on makes a Windows Forms timer count its full interval
        ' again from this click; the same is done for tmrControl.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False
        tmrControl.Enabled = True
        bolStopreason_by_group_show = False
        ' Hides the overview controls in slots 96 to 107, which are not part of the normal
        ' overview.
        For index = 96 To 107
            AlOverview_control(index).Visible = False
        Next
        ' Each grouping button is enabled only when the machine has a non-empty department, zone
        ' or category to group by.
        If strDepartment <> "" Then btnOverview_dep.Enabled = True Else btnOverview_dep.Enabled = False
        If strZone <> "" Then btnOverview_zone.Enabled = True Else btnOverview_zone.Enabled = False
        If strCategory <> "" Then btnOverview_cat.Enabled = True Else btnOverview_cat.Enabled = False
        ' The overview is first loaded by department. A zone or category default then regroups it
        ' through the matching button handler below.
        load_overview(1, strDepartment)
        choose_machine_overview()

        tabeTouch.SelectTab(tabpOverview)
        ' Automatic overview refresh runs only when special function 3 is "active". Otherwise the
        ' timer is stopped, so the overview stays as loaded.
        If special_function3_status = "active" Then
            tmrUpdate_overview.Enabled = False
            tmrUpdate_overview.Enabled = True
        Else
            tmrUpdate_overview.Enabled = False
        End If
        ' Both sides go through UCase, so the setting matches in any letter case. Any other value,
        ' including an empty one, keeps department grouping. The title joins translated text 3,
        ' the lower-cased grouping word and the matching description.
        Select Case UCase(strDefaultGroupBy)
            Case UCase("ZON") 'Visa zoner
                btnOverview_zone_Click(Me, Nothing)
                lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(331)) & " - " & strZone_desc

            Case UCase("KATEGORI") 'Visa kategorier
                btnOverview_cat_Click(Me, Nothing)
                lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(782)) & " - " & strCategory_desc

            Case Else
                lblOverview.Text = tlFensavo.Tl(3) & " " & LCase(tlFensavo.Tl(2)) & " - " & strDepartment_desc

        End Select
    End Sub
End Class
