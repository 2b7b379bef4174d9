' Handles the machine-stopped, card-printing, clock and navigation parts of the touch form.
' Accepting a stop marks the ongoing stop for editing and sends the stop reason through the web
' service. If no reason is recorded and the machine is not running, it also opens a stop-reason
' page and slows the machine-status poll to two minutes. The card print buttons queue print
' commands through the web service, raise the stored card counter and save it with
' save_ini_to_machine_file. show_tab is the shared return path to the start page, and
' back_to_main_tab, btnAccept and accept_stop all call it. tmrClock shows the wall time, or, while
' special function 50 is active, an offset clock and a 120-second countdown from the last cycle.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
    ''' <summary>
    ''' When True, the "Order" case in show_tab opens the running-orders tab instead of the order
    ''' tab, just as an active special function 213 does.
    ''' </summary>
    Public bolBack_to_running_orders As Boolean
    ''' <summary>
    ''' One-shot flag read by show_tab: with special function 3 active, the first call forces
    ''' strShow_tab to "Order" and clears this flag, so later calls keep whatever strShow_tab holds.
    ''' </summary>
    Public bolSF3_first_load As Boolean
    ''' <summary>
    ''' While True, back_to_main_tab_Tick skips Me.Activate, so focus is not taken back from the
    ''' form this flag tracks.
    ''' </summary>
    Public bolSF67_form_is_showing As Boolean

#End Region

#Region "Stop reason accept"
    ''' <summary>
    ''' Set in tmrClock_Tick from objTime_diff, and subtracted from Now by format_clock.
    ''' </summary>
    Private iOffset_seconds As Integer
    ''' <summary>
    ''' Only Second, Minute, Hour and Day are read, and they are summed into seconds; for example 1
    ''' day, 0 h, 2 min, 5 s gives 86400 + 120 + 5 = 86525.
    ''' </summary>
    Private objTime_diff As SYSTEMTIME
    ''' <summary>
    ''' Start point of the special function 50 countdown, which runs for 120 seconds from this time.
    ''' </summary>
    Private dtLast_cycle As Date
    Private strScrap_reason_showing As String
    Private bolAccept_stop As Boolean
    ''' <summary>
    ''' Start page key for show_tab; any value it does not list falls to the default branch (order
    ''' or running-orders tab).
    ''' </summary>
    Private strShow_tab As String
#End Region

#Region ">Special function"
    ''' <summary>
    ''' These status fields are only compared with "active".
    ''' </summary>
    Private special_function3_status As String
    Private special_function50_status As String
    Private special_function213_status As String
#End Region
#Region "Cards"
    ''' <summary>
    ''' Set True when accept_stop_Click sends the operator to a stop-reason page.
    ''' </summary>
    Private bolMachine_receipt As Boolean
#End Region

#Region "Controls"
    Friend WithEvents tabpMachine_stopped As System.Windows.Forms.TabPage
    Friend WithEvents lblMachine_stopped_total_stop_time As System.Windows.Forms.Label
    Friend WithEvents update_time_timer As System.Windows.Forms.Timer
    Friend WithEvents tabpMachine_running_no_order As System.Windows.Forms.TabPage
    Friend WithEvents picScrap As System.Windows.Forms.PictureBox
#End Region

#Region "Form functions"
    Private Sub accept_stop_Click(sender As Object, e As EventArgs) Handles btnMachine_stopped_accept_stop.Click
        'empty the stop reason history no text
        bolStop_reason_history_edit = False
        ' Marks the stop as accepted and being edited, and halts the stop-time label refresh while
        ' the operator deals with it.
        bolAccept_stop = True
        bolSUO = False
        bolEdit_ongoing_stop = True
        update_time_timer.Enabled = False
        Dim bolStop_reason_pages As Boolean = False
        ' A reason of "-" on a stopped machine means no reason is recorded yet; only in that case
        ' is a reason page opened.
        If strCurrent_stop_reason = "-" And bolMachine_running = False Then
            bolStop_reason_pages = True
            ' Disabling before changing Interval and then re-enabling restarts the status poll
            ' from zero with the two-minute period.
            verify_machine_status.Enabled = False
            verify_machine_status.Interval = 120000
            verify_machine_status.Enabled = True
            logg("accept_stop_Click was clicked, bolStop_send was set to True. Previous value = " & bolStop_send.ToString)
            lblStop_reason_desc_start.Visible = False
            lblStop_reason_desc_stopp.Visible = False
            lblStop_reason_desc_time.Visible = False
            lblStop_reason_description.Visible = False
            lblStop_reason_description_caption.Visible = False
            lblStop_reason_caption.Text = tlFensavo.Tl(614) ' No stop reason added
            ' Grouped reasons open the group screen; otherwise the flat list is filled, and its
            ' caption also shows the machine id.
            If bolStopreason_by_group = True Then
                update_stopreason_group_screen("")
                tabeTouch.SelectTab(tabpStopreason_group)
            Else
                update_stop_reasons_list_screen()
                lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & strMachine_id
                tabeTouch.SelectTab(tabpReport_stop_reason)
            End If
            bolMachine_receipt = True
        End If
        ' Sent on every click, whether or not a reason page was opened.
        send_stop_reason_webservice(strOrt_code, tlFensavo.Tl(6168))
        ' Switching Enabled off and on restarts tmrControl's countdown.
        tmrControl.Enabled = False
        tmrControl.Enabled = True
        ' The two-minute interval set above is kept while a stop reason page is open.
        If bolStop_reason_pages = False Then
        verify_machine_status.Enabled = False

        ' Sets a floor of 3000 ms: a setting of 1 gives 3000 ms, while 10 gives 10000 ms.
        If intStatus_intervall < 3 Then
            verify_machine_status.Interval = 3000
        Else
            verify_machine_status.Interval = intStatus_intervall * 1000
        End If

        verify_machine_status.Enabled = True
        End If
        ' If a reason page was selected above, the selected tab is no longer the stopped tab, so
        ' show_tab is skipped and the reason page stays open.
        If tabeTouch.SelectedTab.Name = "tabpMachine_stopped" Then
            show_tab()
        End If
    End Sub

    Private Sub update_time_timer_Tick(sender As Object, e As EventArgs) Handles update_time_timer.Tick
        If bolApp_started = True Then
            ' The duration is in seconds; above 120 seconds, whole minutes are added in brackets,
            ' so 185.4 shows "185 (seconds text) (3 (minutes text))". Zero or less shows "---".
            If dblCurrent_stop_calendar_duration > 0 Then
                lblMachine_stopped_total_stop_time.Text = CInt(dblCurrent_stop_calendar_duration) & " " & LCase(tlFensavo.Tl(927)) ' sek
                If dblCurrent_stop_calendar_duration > 120 Then
                    lblMachine_stopped_total_stop_time.Text = lblMachine_stopped_total_stop_time.Text & " (" &
                        CInt(dblCurrent_stop_calendar_duration / 60) & " " & tlFensavo.Tl(1623) & ")"
                End If
            Else
                lblMachine_stopped_total_stop_time.Text = "---"
            End If
        End If
    End Sub
    Private Sub btnGreen_card_print_Click(sender As Object, e As EventArgs) Handles btnGreen_card_print.Click
        Try
            ' A card number that is empty or only spaces counts as no selection: a three-second
            ' message is shown and nothing is printed.
            If Trim(strLast_card_no_selected) = "" Then
                show_three_second_message(tlFensavo.Tl(3314), ParentForm, Nothing, 3)
                Exit Sub
            End If

            ' Semicolons are removed from the card number before it is sent. On success a centred,
            ' non-modal confirmation in 20-point text is shown.
            If objws.fensavo_print_green_card(StrCompany_id, StrCompany_key, strMachine_id, strLast_card_no_selected.ToString.Replace(";", ""), _
                                              strDefault_green_printer) = False Then
                MsgBox(tlFensavo.Tl(1071) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(629))   ' Fel inträffade, data kan vara skadad
            Else
                Dim msg As New frmThree_second_message
                msg.StartPosition = FormStartPosition.CenterScreen
                msg.message = tlFensavo.Tl(1829)
                msg.lblMessage.Font = New System.Drawing.Font(msg.lblMessage.Font.FontFamily, 20)
                msg.lblMessage.TextAlign = ContentAlignment.MiddleCenter
                msg.header = ""
                msg.Show()
            End If
            ' After either outcome (but not after an exception), the printer choice falls back to
            ' the default, and the button caption names that printer.
            strNew_green_printer = strDefault_green_printer
            btnGreen_card_print.Text = tlFensavo.Tl(629) & " - " & strDefault_green_printer

        Catch ex As Exception
            logg("Errors occurred in btnGreen_card_print_Click, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(3761), MsgBoxStyle.Critical, "Fensavo eTouch - " & tlFensavo.Tl(3762))
        End Try

    End Sub
    ''' <summary>
    ''' Queues a green-card command through the web service and returns its result; only on success
    ''' is strGreen_card_no raised and saved to the machine file. An exception is logged and gives
    ''' False.
    ''' </summary>
    Private Function print_green_card(strCommand_string As String) As Boolean
        Dim ret_val As Boolean = False
        Try
            ret_val = objws.fensavo_save_print_command(StrCompany_id, StrCompany_key, strCommand_string, Now,
                                                        "", "PRINT_GREEN_CARD")
            If ret_val = True Then
                strGreen_card_no = strGreen_card_no + 1
                save_ini_to_machine_file()
                ret_val = True
            End If

        Catch ex As Exception
            logg("Errors occurred in print_green_card, message : " & ex.Message)
        End Try
        print_green_card = ret_val
    End Function
    Private Sub btnRed_card_print_Click(sender As Object, e As EventArgs) Handles btnRed_card_print.Click
        Try
            ' Semicolon-delimited command: a fixed tag, machine id, r_cardno(1), chosen printer,
            ' card total, red card number, then a trailing semicolon.
            Dim strCommand_string As String = "Print_red_card" & ";" & strMachine_id & ";" & r_cardno(1) & ";" & strNew_red_printer & ";" & strCard_total & ";" & strRed_card_no & ";"
            If objws.fensavo_save_print_command(StrCompany_id, StrCompany_key, strCommand_string, Now,
                                                 strRed_card_no, "PRINT_RED_CARD") = False Then
                MsgBox(tlFensavo.Tl(1071) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(630))   ' Fel inträffade, data kan vara skadad
            Else
                Dim msg As New frmThree_second_message
                msg.StartPosition = FormStartPosition.CenterScreen
                msg.message = tlFensavo.Tl(1829)
                msg.lblMessage.Font = New System.Drawing.Font(msg.lblMessage.Font.FontFamily, 20)
                msg.header = ""
                msg.Show()

                ' The red card counter is raised and saved only after the web service reports that
                ' the command was queued.
                strRed_card_no = strRed_card_no + 1
                save_ini_to_machine_file()
            End If

            ' As with the green card, the printer reverts to the default whether or not queuing
            ' succeeded.
            strNew_red_printer = strDefault_red_printer
            btnRed_card_print.Text = tlFensavo.Tl(630) & " - " & strDefault_red_printer

        Catch ex As Exception
            logg("Errors occurred in btnRed_card_print_Click, message : " & ex.Message)
            MsgBox("Fel inträffade vid utskrift av rött kort, meddelande : " & ex.Message, MsgBoxStyle.Critical,
                "Fensavo eTouch - Utskrift misslyckades")
        End Try

    End Sub

    ''' <summary>
    ''' Returns to the start page and restarts tmrControl's countdown.
    ''' </summary>
    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        show_tab()
        tmrControl.Enabled = False
        tmrControl.Enabled = True
    End Sub
    Private Sub back_to_main_tab_Tick(sender As Object, e As EventArgs) Handles back_to_main_tab.Tick
        ' The warning tab blocks the automatic return, so the warning stays in view.
        If tabeTouch.SelectedTab.Name <> "tabpWarning" Then

            Try
                ' The timer is paused during its own handler so that a slow show_tab cannot be
                ' re-entered; Finally turns it back on even after an error.
                back_to_main_tab.Enabled = False
                bolStop_text_no = False
                show_tab()
                If bolSF67_form_is_showing = False Then
                    ' Activate form when going back to main tab page
                    Me.Activate()
                End If

                If special_function88_status = "active" Then
                    show_SF88_dashboard()
                End If

            Catch ex As Exception
                logg("Errors occurred in back_to_main_tab_Tick, message : " & ex.Message)
            Finally
                back_to_main_tab.Enabled = True
            End Try
        End If
    End Sub
#End Region

#Region ">Special Function 88"
    Private Sub show_SF88_dashboard()
        Try
            ' Without r_cardno there is nothing to show, so the dashboard is hidden instead.
            If IsNothing(r_cardno) = True Then
                hide_sf88_dashboard()
                Exit Sub
            End If
            ' For this one company id the caption leaves out the added suffix.
            If StrCompany_id = "5064" Then
                gpbDashboard.Text = tlFensavo.Tl(3669)
            Else
                gpbDashboard.Text = tlFensavo.Tl(3669) & " - " & tlFensavo.Tl(245) ' Instruktion extern
            End If
            ' The dashboard takes the position and size of gpbOrder_coming_torders, covering it.
            gpbDashboard.Location = gpbOrder_coming_torders.Location
            gpbDashboard.Size = gpbOrder_coming_torders.Size
            gpbDashboard.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            gpbDashboard.Visible = True
            gpbDashboard.BringToFront()

            gbpSF88_control.Location = New System.Drawing.Point(751, 358)
            gbpSF88_control.Location = order_up.Location
            gbpSF88_control.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            ' The control group sits at order_up's position, with order_up's width and the
            ' dashboard's height.
            gbpSF88_control.Size = New Size(New Point(order_up.Size.Width, gpbDashboard.Size.Height))
            gbpSF88_control.Visible = True
            gbpSF88_control.BringToFront()

            ' start_torder stays hidden while the dashboard is shown; hide_sf88_dashboard shows it
            ' again.
            start_torder.Visible = False

        Catch ex As Exception
            logg("Errors occurred in show_SF88_dashboard, message : " & ex.Message)
        End Try
        ' Lets the form repaint the moved group boxes before returning.
        Application.DoEvents()
    End Sub
    Private Sub hide_sf88_dashboard()
        Try
            gbpSF88_control.Visible = False
            gpbDashboard.Visible = False
            gpbDashboard.SendToBack()
            start_torder.Visible = True
        Catch ex As Exception
            logg("Errors occurred in hide_sf88_dashboard, message : " & ex.Message)
        End Try
        Refresh()
        Application.DoEvents()
    End Sub
    Private Sub show_tab(Optional ByVal update_overview As Boolean = False)
        Try
            ' A call from another thread is only logged; the method still goes on.
            If tabeTouch.InvokeRequired Then
                logg("frmEtouch - show_tab, Calling show_tab from wrong thread.")
            End If

            ' The overview refresh timer is restarted on every call.
            tmrUpdate_overview.Enabled = False
            tmrUpdate_overview.Enabled = True
            If bolSF3_first_load = True Then
                If special_function3_status = "active" Then
                    strShow_tab = "Order"
                    bolSF3_first_load = False
                End If
            End If
            Select Case strShow_tab 'must be updated with table name for each location
                Case "Overview"
                    If update_overview Then
                        load_overview(1, strDepartment)
                    End If
                    tabeTouch.SelectTab(tabpOverview)
                    choose_machine_overview()
                Case "Order"
                    If (special_function213_status = "active" Or bolBack_to_running_orders = True) Then
                        tabeTouch.SelectTab(tabpRunning_orders)
                    Else
                        tabeTouch.SelectTab(tabpOrder)
                    End If
                Case "SF96"
                    tabeTouch.SelectTab("tabpInfo_page")
                Case "tabpSF99_planned_orders"
                    ' If this tab is already selected nothing happens, so it is not selected
                    ' again.
                    If tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" Then
                    Else
                        tabeTouch.SelectTab("tabpSF99_planned_orders")
                    End If
                Case "tabpSF114"
                    If tabeTouch.SelectedTab.Name = "tabpSF114" Then
                    Else
                        ' SF114 is opened through its toolbar button handler, with Nothing as both
                        ' arguments.
                        tsbtnSF114_Click(Nothing, Nothing)
                    End If
                ' Three keys share the alternative start page; if the running-no-order tab is
                ' showing, it is left in place.
                Case "SF270", "SF336", "tabpAlternative_startpage"
                    If tabeTouch.SelectedTab.Name = "tabpAlternative_start_page" Then
                    ElseIf tabeTouch.SelectedTab.Name = "tabpMachine_running_no_order" Then
                    Else
                        tabeTouch.SelectTab("tabpAlternative_startpage")
                    End If
                Case Else
                    tmrUpdate_overview.Enabled = False
                    tmrUpdate_overview.Enabled = True
                    If special_function213_status = "active" Then
                        tabeTouch.SelectTab(tabpRunning_orders)
                    Else
                        tabeTouch.SelectTab(tabpOrder)
                    End If
            End Select
        Catch ex As Exception
            logg("Exception in frmeTouch - show_tab, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrCollector_hello_Tick(sender As Object, e As EventArgs) Handles tmrCollector_hello.Tick
        tmrCollector_hello.Enabled = False
        Try
            ' RunWorkerAsync throws while the worker is still busy; that exception is logged, and
            ' the timer is re-enabled either way.
            bgwCollector_hello.RunWorkerAsync()
        Catch ex As Exception
            logg("Error tmrCollector_hello_Tick, " & ex.Message)
        End Try
        tmrCollector_hello.Enabled = True
    End Sub

    Private Sub tmrClock_Tick(sender As Object, e As EventArgs) Handles tmrClock.Tick
        If bolApp_started = True Then
            ' Character 11 of the "yyyy-MM-dd HH:mm:ss" text is the space, so the six characters "
            ' HH:mm" trimmed give "HH:mm".
            lblClock.Text = Trim(Mid(Format(Now(), "yyyy-MM-dd HH:mm:ss"), 11, 6))

            Dim iOffset As Integer = 0

            Try
                iOffset = objTime_diff.Second + objTime_diff.Minute * 60 + objTime_diff.Hour * 3600 _
                        + objTime_diff.Day * 86400

                If special_function50_status = "active" Then

                    ' Special function 50 ticks every second for its countdown; otherwise the
                    ' clock ticks every 10 seconds.
                    tmrClock.Interval = 1000
                    lblSF50.Visible = True
                    iOffset_seconds = iOffset

                    If IsNothing(objTime_diff.Second) = False Then
                        ' Remaining = 120 minus the seconds from dtLast_cycle to Now moved back by
                        ' the offset; 45 seconds elapsed gives 75, shown as "1:15", and anything
                        ' past 120 shows "0:00".
                        If 120 - DateDiff(DateInterval.Second, dtLast_cycle, DateAdd(DateInterval.Second, iOffset * (-1), Now)) < 0 Then
                            lblSF50.Text = "SC: [0:00]"
                        Else
                            lblSF50.Text = "SC: [" & formatSF50(CInt(120 - DateDiff(DateInterval.Second, dtLast_cycle, DateAdd(DateInterval.Second, -1 * iOffset, Now)))) & "] "
                            lblSF50.Refresh()
                        End If
                    Else
                        lblSF50.Text = "SC: [0:00]"
                    End If

                    ' The plain HH:mm clock is replaced by the offset-adjusted time.
                    lblClock.Text = format_clock()
                Else
                    tmrClock.Interval = 10000
                    lblSF50.Visible = False
                End If
            Catch ex As Exception
                ' On error the countdown shows "error", and the tick ends without further updates.
                If special_function50_status = "active" Then
                    lblSF50.Text = "SC: [error]"
                End If
                Return
            End Try


        End If
    End Sub


    Private Function format_clock() As String
        Dim strTime_clock As String = ""

        Try
            ' Relies on the current culture's date text putting an 8-character time at character
            ' 12, as "yyyy-MM-dd HH:mm:ss" does; an exception is logged and gives an empty string.
            strTime_clock = Mid(CType(DateAdd(DateInterval.Second, iOffset_seconds * (-1), Now), String), 12, 8) ' gives eTouch time

        Catch ex As Exception
            logg("Errors occurred in format_clock, message : " & ex.Message)
        End Try

        Return strTime_clock

    End Function

    ''' <summary>
    ''' Turns seconds into m:ss: 75 gives "1:15" and 5 gives "0:05"; only the seconds are padded, so
    ''' 600 gives "10:00".
    ''' </summary>
    Private Function formatSF50(intSeconds As Integer) As String
        Dim strMinutes As String = CType(Math.Floor(intSeconds / 60), String)
        Dim strSeconds As String = CType(intSeconds Mod 60, String)
        If Len(strSeconds) = 1 Then strSeconds = "0" & strSeconds
        Return strMinutes & ":" & strSeconds
    End Function


    Private Sub btnScrap_history_Click(sender As Object, e As EventArgs) Handles btnScrap_history.Click

        ' Stops the automatic return to the main tab while the history loads; Finally turns it
        ' back on.
        back_to_main_tab.Enabled = False

        Try
            init_show_scrap_history()
            strScrap_reason_showing = ""
            bolScrap_history = True
            empty_scrap_history()
            ' Copies the scrap picture from picScrap so the history page shows the same image.
            picScrap_history.Image = picScrap.Image
            picScrap_history.Refresh()
            Application.DoEvents()

            get_scrap_history()

        Catch ex As Exception
            logg("Errors occurred in btnScrap_history_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
        ' Selected even when loading failed, so the page can open with partial or empty data.
        tabeTouch.SelectTab(tabpScrap_history)
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Fills the scrap history headings and the cancel button with translated texts.
    ''' </summary>
    Private Sub init_show_scrap_history()
        lblScrap_hst.Text = tlFensavo.Tl(65) & " " & LCase(tlFensavo.Tl(612))
        lblScrap_history_work_order_no.Text = tlFensavo.Tl(24)
        lblScrap_history_part_no.Text = tlFensavo.Tl(604)
        lblScrap_history_time.Text = tlFensavo.Tl(27)
        lblScrap_history_reason.Text = tlFensavo.Tl(631)
        lblScrap_history_no.Text = tlFensavo.Tl(554)
        lblScrap_history_good_qty.Text = tlFensavo.Tl(581)
        lblScrap_history_employee.Text = tlFensavo.Tl(578)
        btnScrap_history_cancel.Text = tlFensavo.Tl(484)
    End Sub

#End Region
End Class
