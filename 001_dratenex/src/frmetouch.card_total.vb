' Shows the order summary for the running card on the touch form. load_card_total takes the card's
' status and work-order tables, either from the web service or from a DataSet passed in. It copies
' scrap, good quantity, target, consumed-time percentage, run and stop time and cycle counts into
' form fields. fill_card_total reads those fields, along with the planned quantities, speeds and
' per-order arrays, and sets the quantity, remaining-time, finish-time, cycle, utilisation and
' cavity labels and both progress bars. load_card_total has to run first, because fill_card_total
' only reads what it stored. The special_function…_status fields switch between display rules and
' are only read in this code.
Imports System.Deployment.Application
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports Bugsnag
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing
Imports DevExpress.DataProcessing
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports Newtonsoft
Imports Newtonsoft.Json.Linq
Imports MQTTnet
Imports MQTTnet.Client
Imports MQTTnet.Client.Options
Imports MQTTnet.Extensions.ManagedClient

Imports System.Xml.Serialization


Imports NCalc
Imports OpcLabs.EasyOpc.DataAccess

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Semicolon-separated data used when special function 256 is active. Field 0 must be "OK" for
    ''' fields 1 to 3 to be used: normal speed, over-optimized speed, and a colour whose "|"
    ''' characters are shown as spaces.
    ''' </summary>
    Public strSF256_data As String

    ''' <summary>
    ''' Speed values that fill_card_total shows in the planned and real cycle labels, after rounding
    ''' to two decimals.
    ''' </summary>
    Dim dblreal_speed As Double
    Dim dblPlanned_speed As Double
    ''' <summary>
    ''' Filled from the OPC_cycle_time column, but only when the work-order table has that column.
    ''' </summary>
    Dim dblOPC_cycle_time As Double
    ''' <summary>
    ''' True only when the web service fetch and the read of work-order row 0 both succeeded in the
    ''' last load_card_total call.
    ''' </summary>
    Dim bolStatus_update_WS As Boolean

    ''' <summary>
    ''' Each status is compared against the literal "active"; any other value, including an empty
    ''' one, selects the default display.
    ''' </summary>
    Dim special_function57_status As String
    Dim special_function84_status As String
    Dim special_function146_status As String
    Dim special_function256_status As String
    Dim special_function268_status As String
    Dim special_function412_status As String

    Dim stop_time As DateTime

    ''' <summary>
    ''' Set by load_card_total from row 0 of the work-order table. A DBNull value becomes 0.
    ''' </summary>
    Dim dblTotal_scrap_qty As Double
    Dim intCurrent_target_qty As Integer

    ''' <summary>
    ''' Per-order arrays. The code always reads element 1, which is the first running order.
    ''' </summary>
    Dim r_planned_setup_time() As Double
    Dim r_capacity_factor() As Double
    Dim r_concurrent_orders() As Integer
    Dim r_insatser() As Integer
    Dim r_cavity_reduction() As Integer
    Dim r_locations() As Integer
    Public r_other_info_20() As String

    Dim dblPlanned_time_per_piece As Double
    Dim dblReal_time_per_piece As Double

    ''' <summary>
    ''' fill_card_total uses these two fields only when the finish time is in the future and the
    ''' rounded remaining quantity is above zero. Otherwise both labels show "--".
    ''' </summary>
    Dim dblRem_time_order As Double
    Dim dtOrder_finished As DateTime

    ''' <summary>
    ''' Fills the running-order fields from the work-order table. With no card numbers it only
    ''' clears them. A failed fetch sets bolStatus_update_WS to False; the second block still runs
    ''' on whatever tables were obtained and logs any error.
    ''' </summary>
    Private Sub load_card_total(Optional ByVal dsTables As System.Data.DataSet = Nothing)
        ' -- Loads the totals for the selected card and sets progress bar
        Dim intLoop1 As Integer = 0
        ' Replaced by the web service result. Index 0 holds the real time per piece and index 1
        ' the planned time.
        Dim dblTime_per_piece(2) As Double


        Dim dt_running_order As New DataTable
        Dim dtstatus_table As New DataTable
        Dim locations As String

        If Not IsNothing(r_cardno) Then
            Try

                ' Joins the location of every running order that shares the first card number,
                ' separated by commas. For example, orders 1 and 3 on the same card with locations
                ' 4 and 7 give "4,7,".
                For i = 1 To intRunningorders
                    If r_cardno(1) = r_cardno(i) Then
                        locations = locations & r_locations(i) & ","
                    End If
                Next


                ' Drops the trailing comma. With no running orders the string is empty, the length
                ' becomes -1 and Mid throws; the empty Catch stops that from ending the load.
                locations = Mid(locations, 1, Len(locations) - 1)
            Catch ex As Exception

            End Try


            ' Try and load from web service. If it fails, flip to offline

            Try

                ' When the proxy flag is set, objws is replaced with the proxy client before any
                ' service call.
                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If


                ' A DataSet from the caller skips the fetch. Both paths expect tables named
                ' object_status and object_work_order.
                If IsNothing(dsTables) Then

                    dsTables = objws.fensavo_get_card_summary_running_order_eTouch_16_1_10(StrCompany_id, StrCompany_key, r_cardno(1), strMachine_id)

                    dtstatus_table = dsTables.Tables("object_status")

                    dt_running_order = dsTables.Tables("object_work_order")

                Else


                    dtstatus_table = dsTables.Tables("object_status")
                    dt_running_order = dsTables.Tables("object_work_order")

                End If

                Dim str_individ_plan As String
                ' A non-numeric card number becomes 0.
                If IsNumeric(r_cardno(1)) Then
                    str_individ_plan = r_cardno(1)
                Else
                    str_individ_plan = 0
                End If

                ' Only cycle method 4 fetches per-piece times. Both are rounded to two decimals
                ' and are compared later when the real cycle label is coloured.
                If strCycle_calculate_method = 4 Then
                    dblTime_per_piece = objws.fensavo_get_time_per_piece(StrCompany_id, StrCompany_key, r_cardno(1))
                    dblPlanned_time_per_piece = Math.Round(dblTime_per_piece(1), 2)
                    dblReal_time_per_piece = Math.Round(dblTime_per_piece(0), 2)
                End If


                ' DBNull values become 0. With no work-order rows, Rows(0) throws, which jumps to
                ' the Catch and marks the load as failed.
                dblTotal_scrap_qty = IIf(IsDBNull(dt_running_order.Rows(0).Item("card_scrap_qty")), 0, dt_running_order.Rows(0).Item("card_scrap_qty"))
                dblGood_qty = IIf(IsDBNull(dt_running_order.Rows(0).Item("prod_qty")), 0, dt_running_order.Rows(0).Item("prod_qty"))
                intCurrent_target_qty = IIf(IsDBNull(dt_running_order.Rows(0).Item("current_target_qty")), 0, dt_running_order.Rows(0).Item("current_target_qty"))
                intConsumed_time_percentage = IIf(IsDBNull(dt_running_order.Rows(0).Item("consumed_time_percentage")), 0, dt_running_order.Rows(0).Item("consumed_time_percentage"))

                ' Negative percentages are clamped to 0, so the time progress bar never starts
                ' below zero.
                If intConsumed_time_percentage < 0 Then
                    intConsumed_time_percentage = 0
                End If

                bolStatus_update_WS = True

            Catch ex As Exception
                bolStatus_update_WS = False
            End Try


            Try


                ' dtstatus_table starts as a new empty table, so it is Nothing only when the
                ' DataSet has no object_status table. A missing work-order table makes Rows throw,
                ' and the error is logged below.
                If Not IsNothing(dtstatus_table) Then

                    Dim rowcount As Integer = dt_running_order.Rows.Count

                    ' The variables are cleared before being refilled, so a table with no rows
                    ' leaves all totals empty.
                    empty_running_order_variables()
                    If rowcount > 0 Then

                        If dt_running_order.Columns.Contains("OPC_cycle_time") Then
                            dblOPC_cycle_time = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("OPC_cycle_time")), 0, dt_running_order.Rows(intLoop1).Item("OPC_cycle_time"))
                        End If

                        intTotal_run_time = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("run_time")), 0, dt_running_order.Rows(intLoop1).Item("run_time"))
                        intTotal_stop_time = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("stop_time")), 0, dt_running_order.Rows(intLoop1).Item("stop_time"))
                        intTotal_cycles = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("cycles")), 0, dt_running_order.Rows(intLoop1).Item("cycles"))
                        ' Cycles are scaled by the recalculation factor. For example, 1200 counted
                        ' cycles with a factor of 0.5 give 600.
                        intTotal_cycles = (intTotal_cycles * dblCycle_recalc_factor)
                        If IsDBNull(dt_running_order.Rows(intLoop1).Item("prod_qty")) = False Then
                            intTotal_prod_order = dt_running_order.Rows(intLoop1).Item("prod_qty")
                        Else
                            intTotal_prod_order = 0
                        End If

                    End If

                    ' The machine quantity comes from the row's prod_qty. The manual quantity and
                    ' the card total use the good quantity from the first block.
                    dblMachine_qty = intTotal_prod_order

                    dblMachine_manual_qty = dblGood_qty
                    dblManual_qty = dblGood_qty
                    strCard_total = dblGood_qty

                    ' The real cycle is run time divided by cycles, for example 3600 / 600 = 6.
                    ' When special function 84 is active, the OPC cycle time column is used
                    ' directly instead. Zero cycles give 0, which avoids dividing by zero.
                    If intTotal_cycles <> 0 Then
                        If special_function84_status = "active" Then
                            dblReal_cycle = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("OPC_cycle_time")), 0, dt_running_order.Rows(intLoop1).Item("OPC_cycle_time"))
                        Else
                            dblReal_cycle = intTotal_run_time / intTotal_cycles
                        End If

                    Else
                        dblReal_cycle = 0

                    End If

                    ' Same rule for today's order values, which are not set in this method.
                    If intToday_order_cycles > 0 Then

                        If special_function84_status = "active" Then
                            dblReal_order_cycle = IIf(IsDBNull(dt_running_order.Rows(intLoop1).Item("OPC_cycle_time")), 0, dt_running_order.Rows(intLoop1).Item("OPC_cycle_time"))
                        Else
                            dblReal_order_cycle = intToday_order_run_time / intToday_order_cycles
                        End If
                    Else
                        dblReal_order_cycle = 0
                    End If

                End If

            Catch ex As Exception
                logg("Error load_card_total(), " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Else
            empty_running_order_variables()
        End If

    End Sub
    ''' <summary>
    ''' Turns the fields set by load_card_total into label text, colours and progress bar values.
    ''' lastProcessed records the last stage reached so the error log shows where it failed. The
    ''' status image is shown only when every stage completes.
    ''' </summary>
    Private Sub fill_card_total()
        Dim dblPlan_quantity As Double
        Dim dblGood_quantity As Double
        Dim dblProg As Double
        Dim dblRem_time As Double

        Dim intPercentage As Integer
        Dim strPercentage As String
        Dim progress_progA As String
        Dim progress_progB As String
        Dim strHTML_B As String
        Dim dblPrinted_good_quantity As Double
        Dim dblProduced_good_quantity As Double
        Dim strValue_used As String
        Dim strValue_remained As String
        Dim progress_splitA() As String
        Dim progress_splitB() As String

        Dim dblRunning_concurrent_orders As Double
        Dim dblPer_Order_capacity_percentage As Double

        Dim dblRemaining_time_percentage As Double
        Dim dblrecalc_remaining_percentage As Double
        Dim htmlstring_removed As String
        Dim bold_string As String
        Dim dblProduced_plan_percentage As Double
        Dim dblTotal_concurrent_percentage As Double
        Dim strTotal_concurrent_percentage As String
        Dim strRecalc_remaining_percentage_string As String

        Dim operatorActivity As Boolean

        Dim lastProcessed As String = ""
        Dim V2completed As Boolean = False

        Try

            lastProcessed = "1"

            If Not IsNothing(r_cardno) Then

                dblGood_quantity = dblGood_qty

                lastProcessed = "2"



                ' Company id 5092 shows whole numbers in both modes. Other companies show one
                ' decimal when special function 179 is active; otherwise the quantity goes through
                ' alternative_unit_recalc_factor_adjusted_qty and is rounded to a whole number.
                ' lblprod_qty is parsed back from the order label's text.
                If StrCompany_id = "5092" Then
                    lbl_prod_qty_order.Text = IIf(special_function179_status = "active", Math.Round(dblGood_quantity, 0), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dblGood_quantity, False), 0))
                    lblprod_qty.Text = Math.Round(CDbl(lbl_prod_qty_order.Text), 0)
                    Lbl_order_scrap.Text = IIf(special_function179_status = "active", Math.Round(dblTotal_scrap_qty, 0), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dblTotal_scrap_qty, False), 0))
                Else
                    lbl_prod_qty_order.Text = IIf(special_function179_status = "active", Math.Round(dblGood_quantity, 1), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dblGood_quantity, False), 0))
                    lblprod_qty.Text = IIf(special_function179_status = "active", Math.Round(CDbl(lbl_prod_qty_order.Text), 1), Math.Round(CDbl(lbl_prod_qty_order.Text), 0))
                    Lbl_order_scrap.Text = IIf(special_function179_status = "active", Math.Round(dblTotal_scrap_qty, 1), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dblTotal_scrap_qty, False), 0))

                End If


                ' Remaining hours are computed only with more than one location: (plan − good) ×
                ' order cycle seconds / 3600. For example, (1000 − 400) × 6 / 3600 = 1.0.
                ' Otherwise dblRem_time stays 0 and the labels show "--".
                If intLocations > 1 Then
                    dblRem_time = ((r_planqty(1) - dblGood_quantity) * dblReal_order_cycle) / 3600
                End If

                ' Special function 146 hides the value, special function 57 shows minutes, and the
                ' default shows hours: whole hours above 100, one decimal otherwise.
                If dblRem_time > 0 Then
                    If special_function146_status = "active" Then
                        lbl_rem_time_order.Text = "----"
                    ElseIf special_function57_status = "active" Then

                        lbl_rem_time_order.Text = Math.Round(dblRem_time * 60, 0)

                    Else

                        If dblRem_time > 100 Then
                            lbl_rem_time_order.Text = Math.Round(dblRem_time, 0)
                        Else
                            lbl_rem_time_order.Text = Math.Round(dblRem_time, 1)
                        End If

                    End If
                Else
                    lbl_rem_time_order.Text = "--"
                    lbl_calc_order_ready.Text = "--"
                End If

                lastProcessed = "3"

                ' Whatever the block above wrote, this block sets both labels again from the
                ' stored remaining time and finish time.
                If IsNumeric(dblRem_time_order) And IsDate(dtOrder_finished) And dtOrder_finished > Now And Math.Round(r_planqty(1) - dblGood_quantity, 0) > 0 Then
                    If special_function146_status = "active" Then
                        lbl_rem_time_order.Text = "----"
                    ElseIf special_function57_status = "active" Then
                        lbl_rem_time_order.Text = Math.Round(dblRem_time_order * 60, 0)
                    Else
                        lbl_rem_time_order.Text = Math.Round(dblRem_time_order, 2)
                    End If

                    If special_function146_status = "active" Then
                        lbl_calc_order_ready.Text = "-----"
                    Else
                        lbl_calc_order_ready.Text = Format(dtOrder_finished, "MM-dd HH:mm")
                    End If

                Else
                    lbl_rem_time_order.Text = "--"
                    lbl_calc_order_ready.Text = "--"

                End If

                lastProcessed = "4"

                ' A finish time that has already passed clears the ready label, even when the
                ' block above showed it.
                If IsDate(dtOrder_finished) And dtOrder_finished <> "#12:00:00 AM#" Then
                    If dtOrder_finished < Now Then
                        lbl_calc_order_ready.Text = "--"
                    End If
                End If

                ' When special function 146 is active, both cycle labels show dashes instead of
                ' values.
                If special_function146_status <> "active" Then

                    ' For company id 5054, values pass through zt_eTouch_speed_format, which drops
                    ' decimals above 99.
                    If StrCompany_id = "5054" Then
                        lblPlan_ctime.Text = zt_eTouch_speed_format(Math.Round(dblPlanned_speed, 2).ToString)
                        lbl_real_cycle.Text = zt_eTouch_speed_format(Math.Round(dblreal_speed, 2).ToString)
                    Else
                        lblPlan_ctime.Text = Math.Round(dblPlanned_speed, 2)
                        lbl_real_cycle.Text = Math.Round(dblreal_speed, 2)
                    End If

                    ' With special function 268, both speeds are multiplied by the first order's
                    ' numeric, positive other_info_20 value; for example, 12.5 × 2 = 25. Without
                    ' such a value, zero speeds show dashes.
                    If special_function268_status = "active" Then

                        'meaningless, without planned for future enhancements, if planned insats is needed
                        If Not IsNothing(r_other_info_20) AndAlso IsNumeric(r_other_info_20(1)) AndAlso r_other_info_20(1) > 0 Then
                            If StrCompany_id = "5054" Then
                                lblPlan_ctime.Text = zt_eTouch_speed_format(Math.Round(dblPlanned_speed * r_other_info_20(1), 2).ToString)
                                lbl_real_cycle.Text = zt_eTouch_speed_format(Math.Round(dblreal_speed * r_other_info_20(1), 2).ToString)
                            Else
                                lblPlan_ctime.Text = Math.Round(dblPlanned_speed * r_other_info_20(1), 2)
                                lbl_real_cycle.Text = Math.Round(dblreal_speed * r_other_info_20(1), 2)
                            End If
                        Else
                            If dblreal_speed <> 0 Then

                                If StrCompany_id = "5054" Then
                                    lbl_real_cycle.Text = zt_eTouch_speed_format(Math.Round(dblreal_speed, 2).ToString)
                                Else
                                    lbl_real_cycle.Text = Math.Round(dblreal_speed, 2)
                                End If


                            Else
                                lbl_real_cycle.Text = "----"
                            End If
                            If dblPlanned_speed <> 0 Then

                                If StrCompany_id = "5054" Then
                                    lblPlan_ctime.Text = zt_eTouch_speed_format(Math.Round(dblPlanned_speed, 2).ToString)
                                Else
                                    lblPlan_ctime.Text = Math.Round(dblPlanned_speed, 2)
                                End If

                            Else
                                lblPlan_ctime.Text = "---"
                            End If

                        End If

                    End If


                    ' Special function 412 scales the planned value by cavities / (cavities −
                    ' reduction). For example, 10 × 8 / 6 = 13.33. If the planned value is not
                    ' positive or there are no inserts, the real cycle label shows dashes.
                    If special_function412_status = "active" Then
                        logg("SF412 : lblPlan_ctime.Text [" & lblPlan_ctime.Text & "], r_insatser(1) [" & r_insatser(1).ToString & "], r_cavity_reduction(1) [" & r_cavity_reduction(1).ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        If r_insatser.Length > 1 AndAlso IsNumeric(lblPlan_ctime.Text) AndAlso lblPlan_ctime.Text > 0 AndAlso r_insatser(1) > 0 Then
                            If StrCompany_id = "5054" Then
                                lblPlan_ctime.Text = zt_eTouch_speed_format(Math.Round(lblPlan_ctime.Text * (r_insatser(1) / (r_insatser(1) - r_cavity_reduction(1))), 2).ToString)
                            Else
                                lblPlan_ctime.Text = Math.Round(lblPlan_ctime.Text * (r_insatser(1) / (r_insatser(1) - r_cavity_reduction(1))), 2)
                            End If
                        Else
                            lbl_real_cycle.Text = "----"
                        End If
                    Else
                        logg("SF412 : Not active.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If


                Else
                    lbl_real_cycle.Text = "----"
                    lblPlan_ctime.Text = "---"
                End If

                lastProcessed = "5"

                ' A zero or infinite real cycle is shown as "--".
                If lbl_real_cycle.Text = "0" Or lbl_real_cycle.Text = "INF" Then
                    lbl_real_cycle.Text = "--"
                End If


                ' Utilisation is run time / (run + stop) × 100; for example, 3000 and 1000 give
                ' 75. It is written only while special function 323 is empty. A zero total shows
                ' "-", which avoids dividing by zero.
                If intTotal_run_time + intTotal_stop_time = 0 Then
                    lbl_m_order.Text = "-"
                Else
                    If special_function323_status = "" Then
                        lbl_m_order.Text = Math.Round((intTotal_run_time / (intTotal_run_time + intTotal_stop_time)) * 100, 0)
                    End If
                End If

                If special_function256_status = "active" Then

                    Dim normal_speed As String = ""
                    Dim over_optimized_speed As String = ""
                    Dim colour As String = ""

                    Dim strSF256_values As String()

                    ' Field 0 must equal "OK". Any other value shows dashes and no colour.
                    strSF256_values = divide(strSF256_data, ";")

                    If strSF256_values(0) = "OK" Then
                        normal_speed = strSF256_values(1)
                        over_optimized_speed = strSF256_values(2)
                        colour = strSF256_values(3).Replace("|", " ")

                    Else
                        normal_speed = "-"
                        over_optimized_speed = "-"
                        colour = ""
                    End If

                    ' The first argument is True only while special function 256 is active. When
                    ' it is not active, the call is made with False and empty values.
                    set_SF256_value(True, normal_speed, over_optimized_speed, colour)

                Else
                    set_SF256_value(False, "", "", "")
                End If

            End If


            lastProcessed = "6"

            ' Both values are computed only when their first-order entry is non-zero. A zero
            ' capacity factor is skipped, which avoids dividing by zero. For example, a planned
            ' cycle of 10 × a plan of 600 / a factor of 2 gives 3000.
            If Not IsNothing(r_concurrent_orders) Then
                If r_concurrent_orders(1) <> 0 Then
                    dblRunning_concurrent_orders = intTotal_stop_time + intTotal_run_time
                End If
            End If

            If Not IsNothing(r_capacity_factor) Then
                If r_capacity_factor(1) <> 0 Then
                    dblPer_Order_capacity_percentage = (r_planned_ctime(1) * r_planqty(1)) / r_capacity_factor(1)
                End If
            End If

            intPercentage = intConsumed_time_percentage

            ' Update variables
            lastProcessed = "7"

            Dim dblSetup_time As Double

            ' The setup time stays 0 when the array has not been filled.
            If Not IsNothing(r_planned_setup_time) Then
                dblSetup_time = r_planned_setup_time(1)
            End If


            gpbOrder_used_time.Text = tlFensavo.Tl(600) + " " + intPercentage.ToString + "%"

            Try
                If r_planqty IsNot Nothing Then
                    ' Progress is adjusted good quantity / plan × 100; for example, 450 / 900
                    ' gives 50. A result of 0 / 0 is NaN and becomes 0. A positive quantity over a
                    ' zero plan gives infinity, which is clamped to 100 below.
                    dblProg = (alternative_unit_recalc_factor_adjusted_qty(dblGood_quantity, False) / r_planqty(1)) * 100
                    If Double.IsNaN(dblProg) Then dblProg = 0
                Else
                    dblProg = 0
                End If
            Catch ex As Exception
                dblProg = 0
            End Try

            lastProcessed = "8"

            ' Both bars turn red when time used runs ahead of quantity produced, and green
            ' otherwise.
            If intPercentage > dblProg Then
                time_progress_bar.ForeColor = Color.Firebrick
                quantity_progress_bar.ForeColor = Color.Firebrick
            Else
                time_progress_bar.ForeColor = Color.Green
                quantity_progress_bar.ForeColor = Color.Green
            End If

            ' The time bar is clamped to 0 to 100.
            If intPercentage >= 100 Then
                time_progress_bar.Value = 100
            Else
                If intPercentage < 0 Then
                    time_progress_bar.Value = 0
                Else
                    time_progress_bar.Value = intPercentage
                End If
            End If

            ' The caption uses the unclamped percentage, so it can read above 100 while the bar
            ' stops at 100.
            strPercentage = Math.Round(dblProg, 0)

            gpbOrder_prod_no_procent.Text = tlFensavo.Tl(2709) + " " + strPercentage + " %"

            If dblProg > 100 Then
                dblProg = 100
            End If

            If dblProg < 0 Then
                dblProg = 0
            End If

            quantity_progress_bar.Value = Math.Round(dblProg)

            lastProcessed = "9"

            ' With a cavity reduction, the label shows active over total cavities, for example
            ' "6/8". Otherwise it shows the insert count, or "-" when there is no insert data.
            If Not IsNothing(r_cavity_reduction) AndAlso Not IsNothing(r_insatser) AndAlso r_cavity_reduction(1) > 0 Then
                lblcvt.Text = (r_insatser(1) - r_cavity_reduction(1)) & "/" & r_insatser(1).ToString
            ElseIf Not IsNothing(r_insatser) Then
                lblcvt.Text = r_insatser(1)
            Else
                lblcvt.Text = "-"
            End If

            lastProcessed = "10"

            ' Methods 2 and 3 colour the label green when the real value exceeds the planned one,
            ' and method 1 does the reverse. Method 4 compares the per-piece times, with the real
            ' time scaled by the planned unit time factor. Labels showing dashes are not numeric,
            ' so they turn gray.
            If strCycle_calculate_method = "2" Or strCycle_calculate_method = "3" Then
                If IsNumeric(lblPlan_ctime.Text) And IsNumeric(lbl_real_cycle.Text) Then
                    If CDbl(lblPlan_ctime.Text) < CDbl(lbl_real_cycle.Text) Then
                        lbl_real_cycle.ForeColor = Color.Green
                    Else
                        lbl_real_cycle.ForeColor = Color.Red
                    End If
                Else
                    lbl_real_cycle.ForeColor = Color.Gray
                End If
            Else
                If strCycle_calculate_method = "1" Then
                    If IsNumeric(lblPlan_ctime.Text) And IsNumeric(lbl_real_cycle.Text) Then
                        If CDbl(lblPlan_ctime.Text) < CDbl(lbl_real_cycle.Text) Then
                            lbl_real_cycle.ForeColor = Color.Red
                        Else
                            lbl_real_cycle.ForeColor = Color.Green
                        End If
                    Else
                        lbl_real_cycle.ForeColor = Color.Gray
                    End If
                End If
                If strCycle_calculate_method = "4" Then
                    If dblPlanned_time_per_piece > dblReal_time_per_piece * dblPlanned_unit_time_recalc_factor Then
                        lbl_real_cycle.ForeColor = Color.Green
                    Else
                        lbl_real_cycle.ForeColor = Color.Red
                    End If
                End If
            End If

            lastProcessed = "11"

            ' Runs last, so its changes apply on top of everything set above.
            special_function_modify_GUI()

            V2completed = True

        Catch ex As Exception
            logg("Error fill_card_total(), " & ex.ToString & vbCrLf & "Progress : " & lastProcessed, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Finally
            ' The image is visible only when every stage finished without an exception.
            If V2completed = True Then
                machine_status_image.Visible = True
            Else
                machine_status_image.Visible = False
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Builds the file path in the current working directory and checks that the file exists. Any
    ''' error is logged with its message.
    ''' </summary>
    Private Sub read_custom_web_ini_file()
        Try
            Dim file_path As String = Directory.GetCurrentDirectory() & "\fensavo_custom_web_ini.txt"
            If File.Exists(file_path) = True Then
            End If
        Catch ex As Exception
            logg("Errors occurred in read_custom_web_ini_file, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' For company id 5054, a numeric value whose CInt result is above 99 is returned as a whole
    ''' number. For example, "123.46" gives "123" and "99.6" gives "100", while "45.25" is returned
    ''' unchanged. Callers in this code only use it when the company id is 5054.
    ''' </summary>
    Private Function zt_eTouch_speed_format(ByVal value As String) As String
        Try

            If StrCompany_id = "5054" Then
                If IsNumeric(value) AndAlso CInt(value) > 99 Then
                    Return CInt(value).ToString()
                Else
                    Return value
                End If
            End If
        Catch ex As Exception
            logg("Exception in zt_eTouch_speed_format, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Function
End Class
