' Copies one machine's status snapshot from a DataSet into the form's shared fields, then
' refreshes the running-machine counts and the card totals. update_machine_status reads only the
' first row of the "object_status" table. It substitutes 0, "-", "" or False for DBNull values and
' derives a few figures, such as the 1-hour speed ratio and today's machine efficiency. While
' doing so it raises evtEtouch_machine_status_updated as soon as the status code is stored, may
' write or fetch a stop-reason countdown through objws and get_multitable_value, and raises
' evteTouch_shiftcode_updated when the shift code changes. Errors are logged with the last
' progress marker reached, and if bolRe_run_update_machine_status is True when the method ends, it
' calls itself again with fresh data from get_machine_status_WS.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Web.Script.Serialization
Imports dorvario.System_and_method_functions

Partial Public Class frmetouch
    Inherits XtraForm

#Region "Private Methods And Event Handlers"

    ''' <summary>
    ''' Expects dsMachine to hold an "object_status" table and a "running_machines" table with at
    ''' least one row and three columns. Any exception raised while reading them is caught below and
    ''' logged rather than passed to the caller. Fields not reached before an exception keep the
    ''' values from the previous pass.
    ''' </summary>
    Private Sub update_machine_status(ByVal dsMachine As DataSet)

        Dim StartDate As Date = Now()
        Dim bolPrepared As Boolean
        ' Clearing the flag first means the re-run in the Finally block happens only if the flag
        ' is set to True again during this pass.
        bolRe_run_update_machine_status = False
        ' Holds the last checkpoint reached so the error log shows roughly where the failure
        ' happened; an empty value means it failed before checkpoint "3".
        Dim strProgress As String = ""
        ' The row index stays 0 throughout, so only the first status row is ever read. The total
        ' stays 0 when the dataset is rejected, which skips the whole copy block.
        Dim iTotal_machine_status_rows, iMachine_status_row As Integer
        ' Keeps the shift code from before this pass so a change can be detected and logged with
        ' both values.
        Dim tmpShift As Integer
        Try

            'Load Current machine-status :
            iMachine_status_row = 0

            ' The row count is read only when modShared.ds_is_valid accepts the dataset. Otherwise
            ' the count stays 0 and every per-machine field below keeps its previous value.
            If modShared.ds_is_valid(dsMachine) Then
                iTotal_machine_status_rows = dsMachine.Tables("object_status").Rows.Count
            End If

            ' With special function 321 active and no status row, the cycle-time figures are
            ' zeroed rather than left over from an earlier pass.
            If special_function321_status = "active" AndAlso
               iTotal_machine_status_rows = 0 Then
                dblLast_known_cycle_time = 0
                dblLast_known_cycle_time_percent = 0
            End If

            ' Each field below falls back to a default when the column holds DBNull, so a missing
            ' value resets the field instead of keeping the old one, except where noted.
            If iTotal_machine_status_rows > 0 Then

                If special_function321_status = "active" Then
                    dblLast_known_cycle_time = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_cycle_time")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_cycle_time"))
                    ' The stored fraction is scaled to a percentage, e.g. 0.85 becomes 85; a
                    ' DBNull gives 0 * 100 = 0.
                    dblLast_known_cycle_time_percent = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_cycle_time_percent")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_cycle_time_percent")) * 100
                End If

                If special_function212_status = "active" Then
                    ' The menu item flag follows the setup_aborted column only while special
                    ' function 212 is active and is forced off otherwise.
                    bolSF212_show_menuitem = IIf(dsMachine.Tables("object_status").Rows(iMachine_status_row)("setup_aborted") = True, True, False)
                Else
                    bolSF212_show_menuitem = False
                End If

                dblT_shift = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_shift")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_shift"))
                dblA_shift = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("p_shift")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("p_shift"))
                dblK_shift = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("q_shift")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("q_shift"))
                intCurrent_shift_cycles = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_cycles")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_cycles"))
                ' The inner Try lets a dataset without the current_shift_counter2 column fall back
                ' to 0. Without it, the missing column would raise an exception and abort the rest
                ' of the update.
                Try
                    intCurrent_shift_counter2 = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_counter2")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_counter2"))
                Catch ex As Exception
                    intCurrent_shift_counter2 = 0
                End Try
                dblM_today_calendar = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_today_calendar")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_today_calendar"))
                ' This override depends on dblT_shift having been loaded a few lines above, so
                ' those reads must stay in this order.
                If special_function276_status = "active" Then
                    dblM_today_calendar = dblT_shift
                End If
                dblreal_speed = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("real_speed")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("real_speed"))
                ' dblReal_cycle is not set in this method, so with special function 84 active the
                ' speed takes whatever value that field already holds.
                If special_function84_status = "active" Then
                    dblreal_speed = dblReal_cycle
                End If

                dblPlanned_speed = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("planned_speed")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("planned_speed"))

                ' The one-hour cycle time, not real_speed, is what feeds the header's "real speed"
                ' value.
                dblCALVAVO_header_value_real_speed = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("cycle_time_1h")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("cycle_time_1h"))
                dblCALVAVO_header_value_planned_speed = dblPlanned_speed

                ' Uses the short-circuit If so the division is never evaluated when the planned
                ' speed is 0; that case yields 0. Example: 45 real against 50 planned gives (45 /
                ' 50) * 100 = 90.
                dblCALVAVO_value_time_compared_to_planned = If(dblPlanned_speed = 0, 0, (dblCALVAVO_header_value_real_speed / dblPlanned_speed) * 100)

                dblCALVAVO_time_on_order_vs_planned = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("calvavo_value")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("calvavo_value"))

                dblEE_24_hours = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_24h")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_24h"))
                dblOEE_target_machine = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_target")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_target"))
                dblQ_target_machine = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("q_target")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("q_target"))
                ' These reads test IsNumeric instead of IsDBNull, so DBNull and any non-numeric
                ' text both fall back to 0.
                dblScrap_target_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("zone_scrap_target")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("zone_scrap_target"), 0)
                dblOee_target_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_target")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_target"), 0)
                dblOee_1h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_1h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_1h"), 0)
                dblOee_8h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_8h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_8h"), 0)
                dblOee_24h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_24h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("Oee_24h"), 0)
                dblScrap_1h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_1h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_1h"), 0)
                dblScrap_8h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_8h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_8h"), 0)
                dblScrap_24h_block = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_24h")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_24h"), 0)

                ' ee_target is read a second time here with the IsNumeric guard;
                ' dblOEE_target_machine above takes the same column with a DBNull guard only.
                dblMachine_oee_target = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_target")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_target"), 0)
                dblMachine_oee_1h = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_1h_machine")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_1h_machine"), 0)
                dblMachine_oee_8h = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_8h_machine")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("oee_8h_machine"), 0)
                dblMachine_scrap_1h = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_1h_machine")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_1h_machine"), 0)
                dblMachine_scrap_8h = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_8h_machine")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_8h_machine"), 0)
                dblMachine_scrap_24h = IIf(IsNumeric(dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_24h_machine")), dsMachine.Tables("object_status").Rows(iMachine_status_row)("scrap_24h_machine"), 0)
                strStop_today = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_stops")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_stops"))
                ' "-" is the marker for "no current stop reason" that the running and stopped
                ' branches below test for.
                strCurrent_stop_reason = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_stop_reason")), "-", dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_stop_reason"))
                intCurrent_stop_number = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("stop_number")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("stop_number"))
                strCurrent_stop_reason_description = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("stop_description")), "", dsMachine.Tables("object_status").Rows(iMachine_status_row)("stop_description"))

                ' Blanks the description when the server text says there is no stop reason or when
                ' no reason code is present. Both conditions are evaluated because Or does not
                ' short-circuit.
                If strCurrent_stop_reason_description.Contains("no stop reason") Or strCurrent_stop_reason = "-" Then
                    strCurrent_stop_reason_description = ""
                End If

                strForce_stop_enabled = dsMachine.Tables("object_status").Rows(iMachine_status_row)("force_stop_enabled")

                ' The previous status is kept before m_status is overwritten so a change of state
                ' can be compared against it.
                old_m_status = m_status

                m_status = dsMachine.Tables("object_status").Rows(iMachine_status_row)("status")
                ' Handlers of this event see the new m_status and the fields read above. The
                ' countdown, shift, counters and efficiency figures below still hold their
                ' previous-pass values at this point.
                RaiseEvent evtEtouch_machine_status_updated(dsMachine)

                If m_status = "R" Then 'Machine is running

                    ' The flashing warning is cleared only when no manual countdown is pending and
                    ' no stop reason is set.
                    If intManually_set_stopreason_countdown_time = 0 And (strCurrent_stop_reason = "" Or strCurrent_stop_reason = "-") Then
                        bolFlash_warning = False
                    End If

                    'Machine is running, may need to reset stop-reason countdown :
                    If intManually_set_stopreason_countdown_time > 0 Then
                        ' When the machine restarts with a countdown pending, writes "0" back to
                        ' the multitable entry "Stopreason_countdown_" plus the machine id. The
                        ' reply is compared case-insensitively to "OK".
                        If UCase(objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key,
                                                             "Stopreason_countdown_" & strMachine_id,
                                                             "Countdown_time",
                                                             "0",
                                                             "Currently_set_countdown_time")) <> "OK" Then
                            ' A failed write is only logged; the local countdown below is still
                            ' reset to 0 either way.
                            logg("get_machine_status_ws : Failed setting countdown-time to 0 when machine started.")
                        End If
                    End If
                    intManually_set_stopreason_countdown_time = 0

                Else

                    ' While stopped with a stop reason, the stored countdown is fetched only while
                    ' the local countdown is 0. A non-zero value is therefore read once per stop
                    ' and kept until the machine runs again, while a stored 0 is fetched again on
                    ' every pass.
                    If strCurrent_stop_reason <> "-" And strCurrent_stop_reason <> "" Then
                        If intManually_set_stopreason_countdown_time = 0 Then
                            If check_manual_countdown_of_stopreason(strCurrent_stop_reason) Then
                                intManually_set_stopreason_countdown_time = get_multitable_value("Stopreason_countdown_" & strMachine_id, "Countdown_time")
                            End If
                        End If
                    End If

                End If

                ' Progress markers let the error log narrow down which read failed; "9" is used
                ' twice, so it does not tell those two sections apart.
                strProgress = "3"
                dblCurrent_setup_calendar_duration = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("calendar_setup_time_duration")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("calendar_setup_time_duration"))

                strProgress = "4"
                ' A missing prepare status is treated as "off".
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("prepare_status")) Then
                    strPrepare_status = dsMachine.Tables("object_status").Rows(iMachine_status_row)("prepare_status")
                Else
                    strPrepare_status = "off"
                End If

                strProgress = "5"
                ' With fewer than two locations, the order figures come from the status row.
                ' Otherwise they come from the first row of "run_time_and_cycles", and if that
                ' table is absent or empty the previous values are kept. The run-time column is
                ' spelled differently in the two tables.
                If intLocations < 2 Then
                    intToday_order_cycles = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_cycles")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_cycles"))
                    ' Assigning the scaled Double back to an Integer rounds half to even, e.g. 101
                    ' * 0.5 = 50.5 is stored as 50.
                    intToday_order_cycles = intToday_order_cycles * modShared.dblCycle_recalc_factor
                    intToday_order_run_time = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_run_time")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_run_time"))
                ElseIf dsMachine.Tables.Contains("run_time_and_cycles") AndAlso dsMachine.Tables("run_time_and_cycles").Rows.Count > 0 Then
                    Dim myDrRunCycles As DataRow = dsMachine.Tables("run_time_and_cycles").Rows(0)

                    If Not IsDBNull(myDrRunCycles("today_order_cycles")) Then
                        intToday_order_cycles = CInt(myDrRunCycles("today_order_cycles"))
                        intToday_order_cycles *= modShared.dblCycle_recalc_factor
                    Else
                        intToday_order_cycles = 0
                    End If

                    If Not IsDBNull(myDrRunCycles("today_order_runtime")) Then
                        intToday_order_run_time = CInt(myDrRunCycles("today_order_runtime"))
                    Else
                        intToday_order_run_time = 0
                    End If

                    ' Average cycle time is run time divided by cycles, e.g. 3600 / 120 = 30. It
                    ' is skipped when there are no cycles, so the previous value is kept; it is
                    ' only computed in the multi-location branch.
                    If intToday_order_cycles > 0 Then
                        dblToday_total_cycle_time = CDbl(intToday_order_run_time) / CDbl(intToday_order_cycles)
                    End If
                End If

                strProgress = "6"
                ' Unlike most fields, a DBNull here leaves the previous own quantity in place
                ' instead of resetting it to 0.
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("my_cycles_today")) Then
                    dblP_today_own_qty = dsMachine.Tables("object_status").Rows(iMachine_status_row)("my_cycles_today")
                    dblP_today_own_qty = Math.Round(dblP_today_own_qty * modShared.dblCycle_recalc_factor)
                End If

                strProgress = "7"
                dblP_today = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_cycles")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_cycles"))
                Try
                    dblToday_order_counter2 = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_counter2")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_order_counter2"))
                Catch ex As Exception
                    dblToday_order_counter2 = 0
                End Try
                ' Math.Round without arguments rounds half to even, e.g. 250.5 becomes 250.
                dblP_today = Math.Round(dblP_today * modShared.dblCycle_recalc_factor)
                ' With special function 293 active, the second counter is scaled by its own factor
                ' and added on. Example: 100 cycles with factor 2 gives 200; 10 on counter2 with
                ' factor 1 gives a total of 210.
                If special_function293_status = "active" Then
                    dblToday_order_counter2 = Math.Round(dblToday_order_counter2 * modShared.dblCycle2_recalc_factor)
                    dblP_today += dblToday_order_counter2
                End If

                dblObject_status_p_today = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("p_today")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("p_today"))
                intRun_time_today = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_runtime")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_runtime"))
                intStop_time_today = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_stoptime")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_stoptime"))
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_calendar_stoptime")) Then
                    intCalendar_stop_time_today = dsMachine.Tables("object_status").Rows(iMachine_status_row)("today_calendar_stoptime")
                Else
                    intCalendar_stop_time_today = 0
                End If
                intLast_known_stop_stopnumber = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_stop_stop_number")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_known_stop_stop_number"))
                strProgress = "9"

                ' The whole shift check sits in its own Try so a bad shift code or a failure in
                ' empty_stop_reason_history is logged without stopping the rest of the update.
                Try
                    tmpShift = intShift
                    If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_code")) Then
                        ' Compares the numeric shift with the trimmed column text, so the
                        ' comparison goes through VB's implicit conversion. A value that cannot be
                        ' converted lands in the Catch below.
                        If intShift <> Trim(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_code")) Then
                            intShift = dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_code")
                            ' Shift codes 0 and 999 do not clear the stop-reason history. The
                            ' shift-change event below is still raised for them.
                            If intShift <> 0 And intShift <> 999 Then
                                logg("Shift-change from shift " + tmpShift.ToString() + " to " + intShift.ToString() + ", resetting number of uncoded stops, removing warning if present.")
                                empty_stop_reason_history()
                            End If
                            RaiseEvent evteTouch_shiftcode_updated(intShift)
                        End If
                    Else
                        ' A DBNull shift code sets the shift to 0 without raising the shift-change
                        ' event.
                        intShift = 0
                    End If
                Catch ex As Exception
                    logg("Errors occurred in get_machine_status_WS, trying to call routine empty_stop_reason_history and/or get_stop_reason24h, message : " & ex.Message)
                End Try
                strProgress = "9"
                dblCurrent_stop_calendar_duration = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("calendar_stop_time_duration")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("calendar_stop_time_duration"))
                ' The pallet responsibility flag is cleared only on a change to a non-zero shift.
                ' A change to 0 leaves it as it was.
                If intShift <> tmpShift And intShift <> 0 Then
                    strPallet_flag_good_machine_resp = ""
                End If
                strProgress = "10"
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("remaining_batch_qty")) Then
                    dblRemaining_batch_qty = dsMachine.Tables("object_status").Rows(iMachine_status_row)("remaining_batch_qty")
                Else
                    dblRemaining_batch_qty = 0
                End If

                ' Machine efficiency is run time over run time plus stop time, rounded to a whole
                ' percent. Example: 420 run and 60 stop give 420 / 480 = 0.875, so 87.5, which
                ' half-to-even rounding turns into 88. bolMachine_eff_calendar swaps in calendar
                ' stop time. Because run time is positive here, the denominator cannot be 0 unless
                ' a stop time is negative.
                If Val(intRun_time_today) > 0 Then
                    today_TAK = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_today_calendar")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("ee_today_calendar"))
                    If bolMachine_eff_calendar Then
                        today_ME = Math.Round(CDbl(intRun_time_today / (intRun_time_today + intCalendar_stop_time_today)) * 100, 0)
                    Else
                        today_ME = Math.Round(CDbl(intRun_time_today / (intRun_time_today + intStop_time_today)) * 100, 0)
                    End If

                Else
                    ' With no run time today, both efficiency figures are reported as 0.
                    today_ME = 0
                    today_TAK = 0
                End If

                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_id_key")) Then
                    strLast_id_key = dsMachine.Tables("object_status").Rows(iMachine_status_row)("last_id_key")
                Else
                    strLast_id_key = ""
                End If

                strProgress = "12"
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("barcode_verified")) Then
                    BolBarcode_verified = dsMachine.Tables("object_status").Rows(iMachine_status_row)("barcode_verified")
                Else
                    BolBarcode_verified = False
                End If

                strProgress = "13"
                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("order_finished")) Then
                    dtOrder_finished = dsMachine.Tables("object_status").Rows(iMachine_status_row)("order_finished")
                Else
                    ' A missing finish time is stored as Nothing, the default value of the field's
                    ' type.
                    dtOrder_finished = Nothing
                End If

                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("order_rem_hours")) Then
                    dblRem_time_order = dsMachine.Tables("object_status").Rows(iMachine_status_row)("order_rem_hours")
                Else
                    dblRem_time_order = 0
                End If

                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("previous_stop_time")) Then
                    dtCurrent_stop_time_start = dsMachine.Tables("object_status").Rows(iMachine_status_row)("previous_stop_time")
                Else
                    dtCurrent_stop_time_start = Nothing
                End If

                If Not IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_priority")) Then
                    machine_priority = dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_priority")
                Else
                    machine_priority = ""
                End If

                ' All of the uncoded-stop counts are loaded before one of them is picked below
                ' according to the active special functions.
                iUncoded_stops_24h_machine = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h"))
                iUncoded_stops_shift24h_machine = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h"))
                iUncoded_stops_24h_line = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_line")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_line"))
                iUncoded_stops_shift24h_line = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_line")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_line"))
                iUncoded_stops_24h_department = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_stops_24h_department")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_stops_24h_department"))
                iUncoded_stops_shift24h_department = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_stops_shift24h_department")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_stops_shift24h_department"))
                iUncoded_stops_24h_zone = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_zone")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_zone"))
                iUncoded_stops_24h_category = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_category")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_24h_category"))

                iUncoded_stops_shift24h_category = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_category")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_category"))

                iUncoded_stops_shift24h_zone = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_zone")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_stops_shift24h_zone"))

                ' Special function 85 chooses 24-hour counts over shift counts, and special
                ' function 126 chooses machine counts over line counts.
                If special_function85_status = "active" Then

                    If special_function126_status = "active" Then
                        intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_24h_machine
                    Else
                        intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_24h_line
                    End If

                Else

                    If special_function126_status = "active" Then
                        intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_shift24h_machine
                    Else
                        intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_shift24h_line
                    End If

                End If

                ' The three checks below run in sequence, so the last active one wins: category
                ' (261) beats zone (260), which beats department (205). All three use the 24-hour
                ' counts, whatever special function 85 is set to.
                If special_function205_status = "active" Then
                    intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_24h_department
                End If

                If special_function260_status = "active" Then
                    intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_24h_zone
                End If

                If special_function261_status = "active" Then
                    intNumber_of_uncoded_stops24h_by_settings = iUncoded_stops_24h_category
                End If

                iUnacknowledged_alarms_machine = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("unacknowledged_alarms_machine")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("unacknowledged_alarms_machine"))
                iUnacknowledged_alarms_line = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Unacknowledged_alarms_line")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Unacknowledged_alarms_line"))

                m_order = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_order")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("m_order"))
                ' Only a value of exactly 1 in stop_reason_prod_time counts as production time.
                bolProd_time = IIf(dsMachine.Tables("object_status").Rows(iMachine_status_row)("stop_reason_prod_time") = 1, True, False)

                ' A missing shift start time falls back to the current local time.
                dtCurrent_shift_start_time = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_start_time")), Now(), dsMachine.Tables("object_status").Rows(iMachine_status_row)("current_shift_start_time"))

                intUncoded_performance_24h = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h"))
                intUncoded_performance_24h_shift = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h_shift")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h_shift"))
                intuncoded_performance_24h_line = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h_line")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("Uncoded_performance_24h_line"))
                intUncoded_performance_24h_shift_line = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_performance_24h_shift_line")), 0, dsMachine.Tables("object_status").Rows(iMachine_status_row)("uncoded_performance_24h_shift_line"))

                ' Each note-updated column drives its own warning flag, with False when the column
                ' is DBNull.
                bolSF232_show_warning = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note1_updated")), False, dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note1_updated"))
                bolSF233_show_warning = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note2_updated")), False, dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note2_updated"))
                bolSF234_show_warning = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note3_updated")), False, dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note3_updated"))
                bolSF235_show_warning = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note4_updated")), False, dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note4_updated"))
                bolSF236_show_warning = IIf(IsDBNull(dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note5_updated")), False, dsMachine.Tables("object_status").Rows(iMachine_status_row)("machine_note5_updated"))

            End If

            ' This block runs even when there is no status row. The grouping name is compared in
            ' upper case, so "zon" or "Kategori" also match, and any other value fills the
            ' department counts.
            If UCase(strDefaultGroupBy) = "ZON" Then
                ' The slots are zeroed first so that if a conversion below fails partway, the
                ' slots not yet filled hold 0 instead of older counts.
                arrZone(0) = 0
                arrZone(1) = 0
                arrZone(2) = 0
                ' The zone and category branches convert the cells with CInt directly. Only the
                ' department branch maps DBNull to 0 before converting.
                arrZone(0) = CInt(dsMachine.Tables("running_machines").Rows(0)(0))
                arrZone(1) = CInt(dsMachine.Tables("running_machines").Rows(0)(1))
                arrZone(2) = CInt(dsMachine.Tables("running_machines").Rows(0)(2))
            ElseIf UCase(strDefaultGroupBy) = "KATEGORI" Then
                arrCategory(0) = 0
                arrCategory(1) = 0
                arrCategory(2) = 0
                arrCategory(0) = CInt(dsMachine.Tables("running_machines").Rows(0)(0))
                arrCategory(1) = CInt(dsMachine.Tables("running_machines").Rows(0)(1))
                arrCategory(2) = CInt(dsMachine.Tables("running_machines").Rows(0)(2))
            Else
                arrDep(0) = 0
                arrDep(1) = 0
                arrDep(2) = 0
                arrDep(0) = CInt(IIf(IsDBNull(dsMachine.Tables("running_machines").Rows(0)(0)), 0, dsMachine.Tables("running_machines").Rows(0)(0)))
                arrDep(1) = CInt(IIf(IsDBNull(dsMachine.Tables("running_machines").Rows(0)(1)), 0, dsMachine.Tables("running_machines").Rows(0)(1)))
                arrDep(2) = CInt(IIf(IsDBNull(dsMachine.Tables("running_machines").Rows(0)(2)), 0, dsMachine.Tables("running_machines").Rows(0)(2)))
            End If

            Dim StartGrids As Date = Now()
            ' The card totals are rebuilt from the same dataset after every field above is
            ' updated, so they reflect this pass.
            load_card_total(dsMachine)
            Dim EndGrids As Date = Now()

            ' Processes pending window messages so the form can repaint before the method returns.
            Application.DoEvents()

        Catch ex As Exception
            ' The message carries the progress marker and the exception text; the exception is not
            ' passed to the caller.
            logg("Error get_machine_status_WS(), progress = " & strProgress & vbCrLf & ex.Message)
        Finally

            'If the position in the loading-sequence for the prepare-status is wrong, the dsApp might not have been fully loaded and an error might have occured, this is to catch that error.
            If bolRe_run_update_machine_status = True Then
                logg("update_machine_status : Re-running update_machine_status due to wrong prepare-status.")
                ' Calls itself with a freshly fetched dataset. Because the flag is cleared at the
                ' start of each call, this repeats only while something keeps setting it back to
                ' True during a pass.
                update_machine_status(get_machine_status_WS())
            End If

        End Try

    End Sub

#End Region

End Class
