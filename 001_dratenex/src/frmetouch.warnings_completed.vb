' Decides, each time the warnings background worker finishes, which single warning or page the
' touch form shows, and returns to the home page when a warning no longer applies. The completion
' handler walks a fixed priority chain of checks. The first check that fires fills the warning
' controls or opens its own page, records a key in strWarning, and usually ends the pass.
' strWarning carries over between passes: later passes read it to know which warning is on screen
' and to clear only that one. A toolbar handler also opens the activity list form with a settings
' file built from the company and machine ids.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports dratenex.sf30
Imports dratenex.modShared

Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports dratenex.ToolInventory
Imports System.Security.Cryptography

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Background workers"

    ''' <summary>
    ''' Runs after each bgwWarnings pass, so controls are touched directly. The order of the blocks
    ''' is the order of priority. Each block that shows something exits, so a later check runs only
    ''' when every earlier one stayed silent. Blocks in their own Try ignore or log an error and
    ''' carry on with the next block.
    ''' </summary>
    Private Sub bgwWarnings_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwWarnings.RunWorkerCompleted

        If bolbgwLogging Then logg("***bgwWarnings_RunWorkerCompleted, start")

        Dim strProgress As String = ""
        ' Resets the button to a 72-point font on every pass, so a size set by an earlier warning
        ' does not carry over. The old font is disposed only when it is not the parent's font
        ' object. With no parent, the old font is left alone.
        Dim fOld As Font = btnWarning.Font
        Dim f72 As New Font(btnWarning.Font.FontFamily, 72)
        btnWarning.Font = f72
        If btnWarning.Parent IsNot Nothing AndAlso fOld IsNot btnWarning.Parent.Font Then fOld.Dispose()

        ' While the countdown is non-zero, each pass only counts it down and skips all checks. For
        ' example, 3 skips three passes. A negative value is forced to zero after the decrement,
        ' so it skips exactly one pass.
        If iSwitch_machine_countdown <> 0 Then
            iSwitch_machine_countdown -= 1
            If iSwitch_machine_countdown < 0 Then iSwitch_machine_countdown = 0
            logg("Skipping warningsroutine since we just switched machines ... " & "(iSwitch_machine_countdown [" & iSwitch_machine_countdown.ToString & "] )")
            Exit Sub
        End If

        Try
            ' While preparation is on and another tab is open, the first-piece page is forced
            ' unless SF292_value holds it back. When SF292 is active and not yet updated,
            ' sf292_prevents_first_piece(False) is called before SF292_value is read. Errors here
            ' are ignored.
            If strPrepare_status = "on" AndAlso Not tabeTouch.SelectedTab.Name = "tabpFirst_piece" Then
                If special_function292_status = "active" Then
                    If Not (objSF292_state.SF292_status_updated) Then
                        sf292_prevents_first_piece(False)
                    End If
                End If


                If objSF292_state.SF292_value = False Then
                    tabeTouch.SelectTab(tabpFirst_piece)
                End If
                ' Exits even when SF292 keeps the tab from switching, so no other warning is
                ' raised in this pass.
                Exit Sub
            End If

        Catch ex As Exception
        End Try

        Try
            '20180717
            If bolShow_SF174_warning Then
                ' The key stored here is "SF274_orange". Any test for this warning must compare
                ' against that exact text. This warning is not gated by show_warning_if_allowed.
                strWarning = "SF274_orange"
                lblWarning_head.Text = tlFensavo.Tl(5672)
                btnWarning.Font = New Font(btnWarning.Font.FontFamily, 60)
                btnWarning.Text = tlFensavo.Tl(5671)
                btnWarning.BackColor = Color.Orange
                tabeTouch.SelectTab(tabpWarning)
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        '191216
        Try
            ' Sets the default red colours, which later branches may overwrite. If the warning
            ' page is open while intShift is 0, the page is closed, flashing is stopped and the
            ' pass ends.
            btnWarning.BackColor = Color.Firebrick
            btnWarning.ForeColor = Color.Black
            If tabeTouch.SelectedTab.Name = "tabpWarning" And intShift = 0 Then
                show_tab(False)
                bolFlash_warning = False
                Exit Sub
            End If
        Catch ex As Exception

            logg("Errors occurred in bgwWarnings_RunWorkerCompleted, resetting tabpage to its original state" & ", message : " & ex.Message, , , )
        End Try

        '200903
        '200201 SF330_attendance
        If special_function330_status = "active" Then
            logg("bgwWarnings_RunWorkerCompleted : bolSF330_warning [" & bolSF330_warning.ToString _
                & "], intshift [" & intShift.ToString _
                & "]")
            ' SF330 shows only when show_warning_if_allowed accepts the current tab, and it
            ' refreshes the machine status through get_machine_status_WS(True) before exiting.
            ' When the flag drops, only the "SF330" key is cleared here.
            If bolSF330_warning Then
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    strWarning = "SF330"
                    lblWarning_head.Text = tlFensavo.Tl(6450)
                    btnWarning.Text = tlFensavo.Tl(6449)
                    tabeTouch.SelectTab(tabpWarning)
                    update_machine_status(get_machine_status_WS(True))
                    Exit Sub
                End If
            Else
                If strWarning = "SF330" Then
                    strWarning = ""
                End If
            End If
        End If

        strProgress = "Prio 0, SF244"
        '130215
        If special_function244_status = "active" Then
            ' SF244 uses its configurable colour colSF244_color and keeps the 72-point font.
            If bolSF244_show_warning Then
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    strWarning = "SF244"
                    lblWarning_head.Text = tlFensavo.Tl(756)
                    btnWarning.Text = tlFensavo.Tl(5356)

                    btnWarning.BackColor = colSF244_color
                    tabeTouch.SelectTab(tabpWarning)
                    Exit Sub
                End If
            End If

        End If

        '191007
        If ((special_function232_status = "active" AndAlso bolSF232_show_warning) Or _
            (special_function233_status = "active" AndAlso bolSF233_show_warning) Or _
            (special_function234_status = "active" AndAlso bolSF234_show_warning) Or _
            (special_function235_status = "active" AndAlso bolSF235_show_warning) Or _
            (special_function236_status = "active" AndAlso bolSF236_show_warning)) Then
            ' The five flags SF232 to SF236 share one warning. Each active one adds to the count,
            ' and strWarning keeps the key of the last match in that order. Example: with SF232
            ' and SF235 active, strWarning ends as "SF235", add_to_warning is 2, and the text is
            ' Tl(5152) with "[]" replaced by 2. With one active, Tl(5151) is shown.
            If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                ' Cleared first; the outer condition guarantees that at least one branch below
                ' sets it again.
                strWarning = ""
                Dim add_to_warning As Integer = 0
                If (bolSF232_show_warning = True) AndAlso (special_function232_status = "active") Then
                    strWarning = "SF232"
                    add_to_warning += 1
                End If
                If (bolSF233_show_warning = True) AndAlso (special_function233_status = "active") Then
                    strWarning = "SF233"
                    add_to_warning += 1
                End If
                If (bolSF234_show_warning = True) AndAlso (special_function234_status = "active") Then
                    strWarning = "SF234"
                    add_to_warning += 1
                End If
                If (bolSF235_show_warning = True) AndAlso (special_function235_status = "active") Then
                    strWarning = "SF235"
                    add_to_warning += 1
                End If
                If (bolSF236_show_warning = True) AndAlso (special_function236_status = "active") Then
                    strWarning = "SF236"
                    add_to_warning += 1
                End If
                lblWarning_head.Text = tlFensavo.Tl(756)
                btnWarning.Font = New Font(btnWarning.Font.FontFamily, 60)
                btnWarning.Text = IIf(add_to_warning = 1, _
                                      tlFensavo.Tl(5151), _
                                      tlFensavo.Tl(5152).ToString.Replace("[]", add_to_warning)) _
                                      & vbNewLine
                btnWarning.BackColor = Color.Lavender
                tabeTouch.SelectTab(tabpWarning)
                Exit Sub
            End If
        End If

        ' SF218 and SF219 use the same singular and plural texts. For example, a count of 4 gives
        ' Tl(5028) with "[]" as "4". They differ in the counter read and the second line. SF218 is
        ' checked first, so when both are active and allowed, only SF218 shows.
        If special_function218_status = "active" Then
            If intUncoded_performance_24h_shift <> 0 Then
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    strWarning = "SF218"
                    lblWarning_head.Text = tlFensavo.Tl(756)
                    btnWarning.Font = New Font(btnWarning.Font.FontFamily, 60)
                    btnWarning.Text = IIf(intUncoded_performance_24h_shift = 1, _
                                          tlFensavo.Tl(5029), _
                                          tlFensavo.Tl(5028).ToString.Replace("[]", intUncoded_performance_24h_shift.ToString)) _
                                          & vbNewLine _
                                          & tlFensavo.Tl(1368)
                    btnWarning.BackColor = Color.Cyan
                    tabeTouch.SelectTab(tabpWarning)
                    Exit Sub
                End If
            End If
        End If
        If special_function219_status = "active" Then
            If intUncoded_performance_24h <> 0 Then
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    strWarning = "SF219"
                    lblWarning_head.Text = tlFensavo.Tl(756)
                    btnWarning.Font = New Font(btnWarning.Font.FontFamily, 60)
                    btnWarning.Text = IIf(intUncoded_performance_24h = 1, _
                                          tlFensavo.Tl(5029), _
                                          tlFensavo.Tl(5028).ToString.Replace("[]", intUncoded_performance_24h.ToString)) _
                                          & vbNewLine _
                                          & tlFensavo.Tl(3685)
                    btnWarning.BackColor = Color.Cyan
                    tabeTouch.SelectTab(tabpWarning)
                    Exit Sub
                End If
            End If
        End If

        '150813
        '160901 Added bolMachine_running statement

        If special_function14_status = "active" AndAlso strSF14_warning <> "" Then
            ' strSF14_warning is used as both the heading and the button text; an empty string
            ' means no warning.
            If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                strWarning = "SF14"
                lblWarning_head.Text = strSF14_warning
                btnWarning.Text = strSF14_warning
                btnWarning.BackColor = Color.OrangeRed
                tabeTouch.SelectTab(tabpWarning)
                Exit Sub
            End If
        End If


        strProgress = "Prio 0"
        '191002
        If special_function177_status = "active" AndAlso intShift = "999" Then
            ' intShift is compared with the text "999", which Visual Basic converts to a number,
            ' so this fires when intShift equals 999.
            If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                strWarning = "SF177"
                lblWarning_head.Text = tlFensavo.Tl(4048)
                btnWarning.Text = tlFensavo.Tl(4048)
                btnWarning.BackColor = Color.LightGreen
                tabeTouch.SelectTab(tabpWarning)
                Exit Sub
            End If
        End If

        '160408
        Try
            '160827
            '160824
            If special_function166_status = "active" And _
                special_function171_status = "active" AndAlso intSF171_number_of_materials > 1 Then
                ' Takes over the screen without asking show_warning_if_allowed. Every earlier
                ' branch that set 60 points also exited, so the size here is still 72, and taking
                ' 20 off gives 52 points.
                btnWarning.Font = New Font(btnWarning.Font.FontFamily, btnWarning.Font.Size - 20)
                btnWarning.BackColor = Color.Firebrick
                btnWarning.ForeColor = Color.Black
                btnWarning.Text = tlFensavo.Tl(3993)
                lblWarning_head.Text = tlFensavo.Tl(3994)
                tabeTouch.SelectTab(tabpWarning)
                strWarning = "SF171"
                Exit Sub

            End If


        Catch ex As Exception
            logg("Errors occurred in bgwWarnings_RunWorkerCompleted, message : " & ex.Message, , , )
        End Try

        '160210
        Try
            ' Clears any key except "SF119", so the SF119 block further down can still see its
            ' warning is showing and close it once the machine runs again.
            If strWarning <> "SF119" Then strWarning = ""
            If special_function173_status = "active" AndAlso bolSF173 Then
                btnWarning.BackColor = Color.Yellow
                btnWarning.ForeColor = Color.Black
                lblWarning_head.Text = tlFensavo.Tl(3997)
                ' Three lines joined by CR LF: Tl(1003), Tl(389) in lower case, and the stop
                ' duration. The duration is rounded by CInt to the nearest integer, halves to
                ' even, before time_format_stop_reason formats it.
                btnWarning.Text = tlFensavo.Tl(1003) & Chr(13) & Chr(10) & LCase(tlFensavo.Tl(389)) & Chr(13) & Chr(10) & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration), False)

                tabeTouch.SelectTab(tabpWarning)
                strWarning = "SF173"
                Exit Sub
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwWarnings_RunWorkerCompleted, message : " & ex.Message, , , )
        End Try


        ' strProgress is set before each step in this block so the Catch below can log where it
        ' failed. The values set before this Try are overwritten by the first step here.
        Try
            '130414
            'If this is active, ignore other warnings and reminders. User has to click the button on the homepage to remove it.
            strProgress = "checked_setup_status"
            ' Same preparation rule as at the top, but without the tab test. It covers the case
            ' where the first-piece page is already open, and still ends the pass.
            If strPrepare_status = "on" Then
                If special_function292_status = "active" Then
                    If Not (objSF292_state.SF292_status_updated) Then
                        sf292_prevents_first_piece(False)
                    End If
                End If
                If objSF292_state.SF292_value = False Then
                    tabeTouch.SelectTab(tabpFirst_piece)
                End If
                Exit Sub
            End If

            strProgress = "machine_stopped"
            ' A stop with no reason yet ("-"), an order code and a positive duration triggers
            ' machine_stopped(). The pass then continues, so later warnings can still show.
            If bolMachine_running = False And strCurrent_stop_reason = "-" _
                            And Len(strOrt_code) > 0 _
                            And dblCurrent_stop_calendar_duration > 0 Then
                machine_stopped()
            End If

            ' SF133 shows while any machine or line alarm is unacknowledged. Once both counters
            ' are zero and "SF133" is the recorded key, it clears the key, restores red and leaves
            ' through show_tab(False).
            If special_function133_status = "active" Then
                strProgress = "SF133"
                'show warning if there is new errors. If alarms are acked, remove warning
                If iUnacknowledged_alarms_machine > 0 Or iUnacknowledged_alarms_line > 0 Then
                    strProgress = "SF133:1"
                    btnWarning.BackColor = Color.Yellow
                    btnWarning.ForeColor = Color.Black
                    btnWarning.Text = tlFensavo.Tl(3114)
                    lblWarning_head.Text = tlFensavo.Tl(3114)
                    tabeTouch.SelectTab(tabpWarning)
                    strWarning = "SF133"
                    Exit Sub
                ElseIf strWarning = "SF133" Then
                    strProgress = "SF133:2"
                    strWarning = ""
                    btnWarning.BackColor = Color.Firebrick
                    btnWarning.ForeColor = Color.Black
                    show_tab(False)
                    Exit Sub
                End If

            End If


            '140905 If there is no man at the machine, show a warning
            strProgress = "Prio 10"


            ' Needs SF18, SF40 and the SF40 flag, fires only when m_order is 0, and is displayed
            ' through show_warning() rather than by selecting the tab.
            If special_function18_status = "active" And special_function40_status = "active" And bolSF40_show_warning Then
                If m_order = 0 Then
                    If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                        strWarning = "no_man_at_machine"
                        lblWarning_head.Text = tlFensavo.Tl(1531)
                        btnWarning.BackColor = Color.LightBlue
                        btnWarning.ForeColor = Color.Black
                        btnWarning.Text = tlFensavo.Tl(1531)
                        show_warning()
                        Exit Sub
                    End If
                End If


            End If


            strProgress = "Prio 20"
            ' Shown only while the machine is stopped with a positive duration and the dataset
            ' passes ds_is_valid; its times go through convertFromLocalToDBTime first. When the
            ' machine runs again with "SF119" recorded, the dataset is dropped and the page closed
            ' without exiting.
            If bolMachine_running = False And special_function119_status = "active" And dblCurrent_stop_calendar_duration > 0 Then
                If ds_is_valid(dsSF119_machine_stopped) Then
                    convertFromLocalToDBTime(dsSF119_machine_stopped)
                    show_sf119_warning(dsSF119_machine_stopped)
                    Exit Sub
                End If
            ElseIf bolMachine_running = True And strWarning = "SF119" Then
                dsSF119_machine_stopped = Nothing
                strWarning = ""
                show_tab(False)
            End If

            strProgress = "Prio 30"
            '130318
            '130219
            If special_function136_status = "active" Then
                ' -1 does nothing, 0 closes the page only if "SF136" is recorded, and 1 shows the
                ' orange SF136 warning and exits. Any other value has no effect.
                Select Case iSF136_friend_in_setup

                    Case -1
                    Case 0
                        If strWarning = "SF136" And special_function136_status = "active" Then
                            show_tab(False)
                        End If
                    Case 1
                        strWarning = "SF136"
                        lblWarning_head.Text = tlFensavo.Tl(756)
                        btnWarning.Text = tlFensavo.Tl(3028)
                        btnWarning.BackColor = Color.Orange
                        tabeTouch.SelectTab(tabpWarning)
                        Exit Sub

                End Select

            End If

            strProgress = "Prio 40"
            '180406

            If iIA_to_perform > 0 Then
                ' The caption gets the pending count in brackets; for example, 3 gives Tl(4333)
                ' followed by "(3)". With zero or less, the plain caption is restored even when
                ' the button is hidden.
                If tsbtnInternal_activities.Visible Then tsbtnInternal_activities.Text = tlFensavo.Tl(4333) & _
                        IIf(iIA_to_perform > 0, "(" & iIA_to_perform.ToString & ")", "")
            Else
                tsbtnInternal_activities.Text = tlFensavo.Tl(4333)
            End If

            ' The warning reads iIa_warning_count, the toolbar reads iIA_to_perform, and the
            ' closing check at the end reads iInternal_activities_count; these are three separate
            ' counters.
            If iIa_warning_count > 0 Then
                strWarning = "internal_activities"
                lblWarning_head.Text = tlFensavo.Tl(898)
                btnWarning.Text = tlFensavo.Tl(574) & " : " & (iIa_warning_count) & vbNewLine & tlFensavo.Tl(6496)
                btnWarning.BackColor = Color.Orange
                btnWarning.ForeColor = Color.Black
                tabeTouch.SelectTab(tabpWarning)
                Exit Sub
            End If

            ' -1 is only logged here and does not stop the chain.
            If iInternal_activities_count = -1 Then
                logg("Executing webservice fensavo_get_number_of_internal_activities_by_criteria" & _
                    " from tmrControl resulted in errors, check ws-log for further details.")
            End If

            strProgress = "Prio 50"
            If bolWarning_uncoded_stops Then
                ' With 1 uncoded stop the text is Tl(3466), " 1 ", Tl(3470); with 5 it is
                ' Tl(1346), " 5 ", Tl(3471). The tab is selected only if another is open, and
                ' Refresh paints the new text at once.
                If intNumber_of_uncoded_stops24h_by_settings > 0 Then
                    lblWarning_head.Text = tlFensavo.Tl(1003)
                    btnWarning.Text = IIf(intNumber_of_uncoded_stops24h_by_settings = 1, tlFensavo.Tl(3466), tlFensavo.Tl(1346)) _
                                        & " " & intNumber_of_uncoded_stops24h_by_settings.ToString & " " & _
                                        IIf(intNumber_of_uncoded_stops24h_by_settings = 1, tlFensavo.Tl(3470), tlFensavo.Tl(3471))
                    strWarning = "Stop"
                    bolFlash_warning = False
                    If tabeTouch.SelectedTab.Name <> "tabpWarning" Then
                        tabeTouch.SelectTab(tabpWarning)
                    End If
                    btnWarning.Refresh()
                    Exit Sub
                End If
            End If


            '130408 Working with EDM machines

            strProgress = "Prio 60"
            If special_function156_status = "active" AndAlso Not IsNothing(r_cardno) Then
                ' And does not short-circuit, so r_batch_no(1) and show_warning_if_allowed are
                ' evaluated even when the earlier terms are false.
                If bolBatch And bolMachine_running And r_batch_no(1) = "" And show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    lblWarning_head.Text = tlFensavo.Tl(1249) & " " & tlFensavo.Tl(1155) ' "before order is started."
                    strWarning = "Batch"
                    btnWarning.Text = tlFensavo.Tl(756) & "!"
                    tabeTouch.SelectTab(tabpWarning)
                    Exit Sub

                End If

            End If

            strProgress = "Prio 70"
            ' Runs only when SF141 has an empty status. The calendar warning needs no order and a
            ' shift other than 0 or 999. It does not exit, and its key "Calender" must be matched
            ' with that spelling.
            If special_function141_status = "" Then
                If bolNo_order_calendar_time = True And show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    If IsNothing(r_cardno) And intShift > 0 And intShift <> 999 Then
                        lblWarning_head.Text = tlFensavo.Tl(1256)
                        btnWarning.Text = tlFensavo.Tl(1345) 'Request order'
                        strWarning = "Calender"
                        tabeTouch.SelectTab(tabpWarning)

                    End If
                End If
                If strWarning = "Calender" And Not IsNothing(r_cardno) Then
                    show_tab(False)
                    strWarning = ""
                End If
                ' With intShift 0 or 999, the page is closed and the key cleared on every pass,
                ' whichever warning it held.
                If intShift = 0 Or intShift = 999 Then
                    show_tab(False)
                    strWarning = ""
                End If
            End If

            strProgress = "Prio 80"
            If special_function141_status = "" Then
                ' A running machine with no order opens its own page and records the current time
                ' as stop_time for display. Once an order is loaded, or the machine stops, while
                ' that page is open, show_tab(False) leaves it.
                If IsNothing(r_cardno) And bolMachine_running And show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    tabeTouch.SelectTab(tabpMachine_running_no_order)
                    btnAccept.Text = tlFensavo.Tl(1258) & Chr(13) & Chr(10) & tlFensavo.Tl(1259)

                    stop_time = Now
                    lblMachine_stop_time_no_order.Text = stop_time
                    Exit Sub
                End If

                If bolMachine_running And Not IsNothing(r_cardno) And tabeTouch.SelectedTab.Name = "tabpMachine_running_no_order" Then
                    show_tab(False)
                ElseIf bolMachine_running = False And tabeTouch.SelectedTab.Name = "tabpMachine_running_no_order" Then
                    show_tab(False)
                End If

            End If

            '131127, Warn users before selecting $$ or #, unless it is a numerical product
            If tabeTouch.SelectedTab.Name <> "tabpFirst_piece" And strPrepare_status = "on" And show_warning_if_allowed(tabeTouch.SelectedTab) Then
                first_first_piece_control()
            End If

            strProgress = "Prio 90"
            If bolWarn_consumption_tool_change Then
                ' The key is recorded even when show_warning_if_allowed refuses the tab, and the
                ' pass always ends here while the flag is set.
                strWarning = "consumption_tool_change"
                lblWarning_head.Text = tlFensavo.Tl(1451) 'current consumption is higher than max'
                btnWarning.Text = tlFensavo.Tl(1449) 'Check setup and measure the yellow tool(s)' 'Check manually and change tool(s) ...
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    tabeTouch.SelectTab(tabpWarning)
                End If
                Exit Sub
            End If

            strProgress = "Prio 100"
            '121001
            ''161122 Boolean used to set order as completed for companies executing production without planning. The code could be
            'executed multiple times, generating multiple orders in error log.
            If special_function30_status = "active" Then
                If Not IsNothing(r_planqty) Then
                    ' The order counts as done when the produced quantity on the label reaches the
                    ' planned quantity after SF58_format, or when bolSF30_order_done_Status is
                    ' set. For example, 120 produced against a plan of 120 fires. A label text
                    ' that CDbl cannot convert raises an error that the Catch below logs.
                    If CDbl(lbl_prod_qty_order.Text) >= SF58_format(r_planqty(1), False) Or (bolSF30_order_done_Status = True) Then
                        If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                            strWarning = "order_done"

                            lblWarning_head.Text = tlFensavo.Tl(1490)
                            btnWarning.Text = tlFensavo.Tl(1490) & vbNewLine & tlFensavo.Tl(1491)
                            btnWarning.BackColor = colSF30_background_color
                            tabeTouch.SelectTab(tabpWarning)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '121108
            strProgress = "SF52"
            If special_function52_status = "active" Then
                ' Synchronises the clock once more than 60 minutes have passed since
                ' dtLast_clock_synch. The timestamp is updated only after update_system_time
                ' returns.
                If DateDiff(DateInterval.Minute, dtLast_clock_synch, Now) > 60 Then
                    update_system_time("[Scheduled]")
                    dtLast_clock_synch = Now
                End If

            End If

            ' While the machine runs, tab index 8 is left through show_tab(False).
            If bolMachine_running And tabeTouch.SelectedIndex = 8 Then show_tab(False)

        Catch ex As Exception
            logg("Errors occurred in bgwWarnings, routine RunWorkerCompleted, progress [" & strProgress & "], message : " & ex.Message, , , )
        End Try


        '211025

        Try
            '160408
            strProgress = "homepage_check"

            ' Reached only when no earlier block exited. These checks close pages whose cause is
            ' gone: uncoded stops back to zero, no internal activities, the consumption flag off,
            ' a real stop reason set, or a warning page with no key.
            If tabeTouch.SelectedTab.Name = "tabpWarning" And strWarning = "Stop" Then
                '160428
                If intNumber_of_uncoded_stops24h_by_settings = 0 Then
                    show_tab(False)
                End If
            End If

            '180615
            strProgress = "homepage_check_1"

            If tabeTouch.SelectedTab.Name = "tabpWarning" And strWarning = "internal_activities" And iInternal_activities_count = 0 Then
                show_tab(False)
            End If

            strProgress = "homepage_check_2"
            If strWarning = "consumption_tool_change" And bolWarn_consumption_tool_change = False Then show_tab(False)
            strProgress = "homepage_check_3"
            ' A reason of "-" counts as none, the same marker tested before machine_stopped()
            ' above.
            If tabeTouch.SelectedTab.Name = "tabpMachine_stopped" And strCurrent_stop_reason <> "" And strCurrent_stop_reason <> "-" Then
                show_tab(False)
            End If
            strProgress = "homepage_check_4"
            ' strWarning was cleared earlier in the pass, and nothing later set it again, so an
            ' open warning page whose check no longer fires is closed here.
            If tabeTouch.SelectedTab.Name = "tabpWarning" And strWarning = "" Then
                show_tab(False)
            End If


        Catch ex As Exception
            logg("bgwWarnings_RunWorkerCompleted : " &
                "Failed to check if homepage should be selected, message : " & ex.Message _
                & vbCrLf & "StrProgress : " & strProgress)
        End Try

        If bolbgwLogging Then logg("***bgwWarnings_RunWorkerCompleted, stop")
    End Sub
    Private Sub tsbtnActivity_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnActivity_list.Click
        Try
            ' A new form is created on every click and stored in frmActivity_list, then shown
            ' without blocking. For example, company "A" and machine "M1" give
            ' "activity_list_A_M1.ini". Errors are only logged.
            frmActivity_list = New frmActivity_list_dx
            frmActivity_list.alternative_standard_settings_file = "activity_list_" & StrCompany_id & "_" & strMachine_id & ".ini"
            frmActivity_list.Show()
        Catch ex As Exception
            logg("Errors occurred in tsbtnActivity_list_click, message : " & ex.Message)

        End Try
    End Sub
#End Region

End Class
