' Drives the running-orders tab of the touch form, plus several unrelated buttons and the
' machine-overview click. Opening the tab clears selections and row colours, blanks the grid held
' in AlRunning_orders_control, and refills it from the parallel r_* arrays, which are read from
' index 1. The grid layout is fixed: controls 0–7 are the eight row panels, and each following
' block of eight holds one column for those rows, from order number through operation number.
' get_running_orders_totals fills the quantity arrays from the web service, and stopping an order
' ends by rereading the running orders. Clicking a machine in the overview colours its row and
' calls switch_machine for the chosen entry.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub close_SF231_dashboard(Optional bolHide_only As Boolean = True)


    End Sub


    Private Sub open_sf231_dashboard()

    End Sub


    Private Sub create_dashboard()


    End Sub


    Private Sub update_dashboard_location_and_size()

    End Sub

    Private Sub dashboard_loaded()

    End Sub


    Private Sub picShow_all_running_orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picShow_all_running_orders.Click
        Try
            ' Both selections are cleared so that no planned or running order stays marked when
            ' the full list opens.
            selected_planned = 0
            selected_running = 0

            po_panel1.BackColor = Color.WhiteSmoke
            po_Panel2.BackColor = Color.WhiteSmoke
            po_Panel3.BackColor = Color.WhiteSmoke
            po_Panel4.BackColor = Color.WhiteSmoke
            po_panel5.BackColor = Color.WhiteSmoke

            ro_Panel1.BackColor = Color.WhiteSmoke
            ro_panel2.BackColor = Color.WhiteSmoke


            ' The back button is locked while the grid is rebuilt, and the Finally block unlocks
            ' it even if an exception is raised on the way.
            back_to_main_tab.Enabled = False

            ' The grid is blanked before filling, because fill_all_running_orders writes only as
            ' many rows as there are orders and would otherwise leave stale text in the unused
            ' rows.
            empty_show_all_running_orders()

            fill_all_running_orders()

            initialize_running_orders_list(True)
            ' Pending messages are processed so the refilled grid can paint before the tab is
            ' switched.
            Application.DoEvents()

            tabeTouch.SelectTab(tabpRunning_orders)
            clear_selectio.Enabled = False
            clear_selectio.Enabled = True
        Catch ex As Exception
            logg("Errors occurred in picShow_all_running_orders_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub add_all_running_orders_controls()

    End Sub


    Private Sub empty_show_all_running_orders()
        ' With no controls registered there is nothing to clear; otherwise indexes 0 to 87 are
        ' assumed to exist.
        If AlRunning_orders_control.Count = 0 Then
            Exit Sub
        End If
        logg("**empty_show_all_running_orders entered ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try

            ' Resets the chosen-row state, with -1 meaning no row is chosen.
            intChoose_running_orders = -1
            bolChoose_running_orders = False


            ' Indexes 0–7 are the row panels, so only their background is reset; the ten blocks
            ' after them hold text.
            For i = 0 To 7
                AlRunning_orders_control(i).BackColor = Color.WhiteSmoke
            Next

            ' Blocks 8–87 are blanked in the same column order that fill_all_running_orders writes
            ' them: order, part, plan, run, scrap, remaining, order quantity, scrap total,
            ' locations and operation.
            For i = 8 To 15
                AlRunning_orders_control(i).text = ""
            Next

            For i = 16 To 23
                AlRunning_orders_control(i).text = ""
            Next

            For i = 24 To 31
                AlRunning_orders_control(i).text = ""
            Next

            For i = 32 To 39
                AlRunning_orders_control(i).text = ""
            Next

            For i = 40 To 47
                AlRunning_orders_control(i).text = ""
            Next

            For i = 48 To 55
                AlRunning_orders_control(i).text = ""
            Next

            For i = 56 To 63
                AlRunning_orders_control(i).text = ""
            Next

            For i = 64 To 71
                AlRunning_orders_control(i).text = ""
            Next

            For i = 72 To 79
                AlRunning_orders_control(i).text = ""
            Next

            For i = 80 To 87
                AlRunning_orders_control(i).text = ""
            Next

        Catch ex As Exception
            logg("Error empty_show_all_running_orders(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The exit is logged from Finally, so it appears whether or not the clearing failed.
            logg("*** Empty_show_all_running_orders exited", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    Public Sub fill_all_running_orders()
        Dim i_startonscreen, ia As Integer
        ' Each column starts at element 1 of its r_* array; element 0 is never shown.
        Dim iz As Integer = 1
        Try
            If AlRunning_orders_control.Count = 0 Then
                Exit Sub
            End If
            logg("** fill_all_running_orders entered ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' This turns the number of orders into the count of empty rows. Example: r_porder of
            ' length 4 holds orders 1–3, so 8-3 gives 5 empty rows, and each column loop runs from
            ' its first index to that index plus 2.
            If IsNothing(r_porder) Then
                i_startonscreen = 0
            Else
                i_startonscreen = r_porder.Length - 1
            End If
            ' Eight or more orders fill every row, and only orders 1–8 are shown. A Nothing array
            ' counts as 0, giving 8 empty rows, so no column loop runs and every row panel is
            ' hidden.
            If i_startonscreen < 8 Then
                i_startonscreen = 8 - i_startonscreen
            Else
                i_startonscreen = 0
            End If

            ia = iz
            ' Each loop's upper bound is shortened by the empty-row count, so no array element
            ' past the last order is read.
            For i = 8 To 15 - i_startonscreen
                AlRunning_orders_control(i).text = r_porder(ia)
                ia += 1
            Next

            ia = iz
            For i = 16 To 23 - i_startonscreen
                ' The part cell shows the part number and description on two lines.
                AlRunning_orders_control(i).text = r_part_no(ia) & vbCrLf & r_part_description(ia)
                ia += 1
            Next

            ia = iz
            For i = 24 To 31 - i_startonscreen
                AlRunning_orders_control(i).text = r_planqty(ia)
                ia += 1
            Next

            ia = iz
            For i = 32 To 39 - i_startonscreen
                AlRunning_orders_control(i).text = r_runqty(ia)
                ia += 1
            Next

            ia = iz
            For i = 40 To 47 - i_startonscreen
                AlRunning_orders_control(i).text = r_scrapqty(ia)
                ia += 1
            Next

            ia = iz
            For i = 48 To 55 - i_startonscreen
                AlRunning_orders_control(i).text = r_remainingqty(ia)
                ia += 1
            Next

            ia = iz
            For i = 56 To 63 - i_startonscreen
                AlRunning_orders_control(i).text = r_prod_order(ia)
                ia += 1
            Next

            ia = iz
            For i = 64 To 71 - i_startonscreen
                AlRunning_orders_control(i).text = r_b_scrapqty(ia)
                ia += 1
            Next

            ia = iz
            For i = 72 To 79 - i_startonscreen
                AlRunning_orders_control(i).text = r_locations(ia)
                ia += 1
            Next

            ia = iz
            For i = 80 To 87 - i_startonscreen
                AlRunning_orders_control(i).text = r_op_number(ia)
                ia += 1
            Next

            ' Row panels are shown only for rows that received data. With 3 orders, panels 0–2 are
            ' visible and panels 3–7 are hidden.
            For i = 0 To 7
                If AlRunning_orders_control.Count > i Then
                    If i < (8 - i_startonscreen) Then
                        AlRunning_orders_control(i).visible = True
                    Else
                        AlRunning_orders_control(i).visible = False
                    End If
                End If
            Next
        Catch ex As Exception

        Finally
            logg("** fill_all_running_orders exited ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub get_running_orders_totals()
        Dim results As DataSet
        Dim results2 As DataSet
        Dim j As Integer
        Dim i_rows As Integer
        Dim d_temp_goodqty As Double
        Dim str_locations As String
        Try
            ' Orders are indexed 1 to j, matching the 1-based arrays used by the grid.
            j = r_porder.Length - 1
            ' With the proxy on, the service object is replaced by the proxy-configured one before
            ' any calls are made.
            If BolProxy Then
                objws = webservicelocal_proxy()
                objws = webservicelocal_proxy()
            End If
            For i = 1 To j
                str_locations = ""
                Try
                    ' Collects the locations of every running order that shares this card number.
                    ' Example: cards A, B, A at locations L1, L2, L3 give "L1,L3" for order 1.
                    For ii = 1 To intRunningorders
                        If r_cardno(i) = r_cardno(ii) Then
                            str_locations &= (r_locations(ii) & ",")
                        End If
                    Next
                    ' Drops the trailing comma. If nothing matched, the length -1 makes Mid throw;
                    ' the inner Catch then leaves str_locations empty and the loop continues.
                    str_locations = Mid(str_locations, 1, Len(str_locations) - 1)
                Catch ex As Exception

                End Try

                ' The order quantity comes from the first row of erp_data_view2, or is set to 0
                ' when there is no row.
                results = objws.fensavo_get_card_summary_3_0_A(StrCompany_id, StrCompany_key, r_cardno(i), str_locations)
                If Not IsNothing(results) Then
                    i_rows = results.Tables("erp_data_view2").Rows.Count()
                Else
                    i_rows = 0
                End If
                If i_rows > 0 Then
                    r_prod_order(i) = CDbl(results.Tables("erp_data_view2").Rows(0).Item("prod_qty"))
                Else
                    r_prod_order(i) = 0
                End If

                ' Scrap and good totals for the card come from the first row of
                ' object_scrap_transaction. Database nulls become 0.
                results2 = objws.fensavo_get_scrap_good_summary_ds(StrCompany_id, StrCompany_key, r_cardno(i))
                If Not IsNothing(results2) Then
                    i_rows = results2.Tables("object_scrap_transaction").Rows.Count()
                Else
                    i_rows = 0
                End If

                If i_rows > 0 Then
                    If Not IsDBNull(results2.Tables("object_scrap_transaction").Rows(0).Item("tot_scrap_qty")) Then
                        r_b_scrapqty(i) = results2.Tables("object_scrap_transaction").Rows(0).Item("tot_scrap_qty")
                    Else
                        r_b_scrapqty(i) = 0
                    End If

                    If Not IsDBNull(results2.Tables("object_scrap_transaction").Rows(0).Item("tot_good_qty")) Then
                        d_temp_goodqty = CDbl(results2.Tables("object_scrap_transaction").Rows(0).Item("tot_good_qty"))
                    Else
                        d_temp_goodqty = 0
                    End If
                End If

                ' Only setting 3 replaces the order quantity with the total good quantity;
                ' settings 1 and 2 keep the card-summary quantity.
                Select Case intOrder_qty_calc
                    Case 1
                        'keep value
                    Case 2
                        'keep value
                    Case 3
                        r_prod_order(i) = d_temp_goodqty
                End Select
                ' Reset so that an order with no scrap/good rows does not inherit the previous
                ' order's good quantity under setting 3.
                d_temp_goodqty = 0
            Next
        Catch ex As Exception
            logg("Error get_running_orders_totals(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    Private Sub btnRunning_orders_stop_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunning_orders_stop_order.Click
        Dim stopped_stop_ok As Boolean
        Try
            ' A stop needs a selected running order; without one, a message is shown for three
            ' seconds. Because this exit is inside Try, the Finally block still clears the
            ' selection and rereads the orders.
            If selected_running = 0 Then
                show_three_second_message(tlFensavo.Tl(4399), ParentForm, New Point(), 3)
                Exit Sub
            End If
            ' When special function 131 is active, the operator must confirm. Answering No exits
            ' through the same Finally.
            If special_function131_status = "active" Then
                Select Case MsgBox(tlFensavo.Tl(2940), MsgBoxStyle.YesNo + vbQuestion, "Fensavo - eTouch")
                    Case vbYes
                    Case vbNo
                        Exit Sub
                End Select
            End If
            ' The button stays disabled until the end of the method, to block repeated stops while
            ' one is in progress.
            btnRunning_orders_stop_order.Enabled = False
            ' Turning the timer off and on restarts its interval from now.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            back_to_main_tab.Enabled = False
            clear_selectio.Enabled = False

            ' A single marked row is checked first. The result of stop_work_order is then passed
            ' to after_stop_work_order, so both steps run in this order.
            Call verify_single_row_marked(Me, ucRunning_orders, "", False)
            stopped_stop_ok = stop_work_order(False)
            after_stop_work_order(stopped_stop_ok, False)
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(1376) & "btnRunning_orders_stop_order_Click" & tlFensavo.Tl(1377) & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
            clear_selection()
            ' Runs on success, error and early exit alike, so the list always reflects the state
            ' after the attempt.
            read_running_orders(0, True)
        End Try

        btnRunning_orders_stop_order.Enabled = True

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached elsewhere. It blanks
    ''' the grid before leaving the tab.
    ''' </summary>
    Private Sub btnRunning_orders_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        empty_show_all_running_orders()
        show_tab(False)


    End Sub
    Private Sub btnStopreason_group_history_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopreason_group_history.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        Try
            btnStop_reason_edit_text.Enabled = True

            ' Puts the stop-reason screen into history-edit mode and clears the other edit modes.
            ' Since this flag is set just here, the following If shows the description labels.
            bolStop_reason_history_edit = True
            bolUpdateUncodedStopWithText = False
            bolEdit_ongoing_stop = False
            bolHistory = True
            If bolStop_reason_history_edit Then
                lblStop_reason_desc_start.Visible = True
                lblStop_reason_desc_stopp.Visible = True
                lblStop_reason_desc_time.Visible = True
                lblStop_reason_description.Visible = True
                lblStop_reason_description_caption.Visible = True
            Else
                lblStop_reason_desc_start.Visible = False
                lblStop_reason_desc_stopp.Visible = False
                lblStop_reason_desc_time.Visible = False
                lblStop_reason_description.Visible = False
                lblStop_reason_description_caption.Visible = False

            End If
            ' Special function 92 adds a fourth part to the heading. Both headings are built from
            ' translated texts.
            If special_function92_status = "active" Then
                lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & LCase(tlFensavo.Tl(612)) & " - " & tlFensavo.Tl(1600) & " / " & tlFensavo.Tl(1255)
            Else
                lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & LCase(tlFensavo.Tl(612)) & " - " & tlFensavo.Tl(1600)
            End If
            lblStop_reason_history.Refresh()
            ' The history is cleared before it is reloaded without an alternative interval, and
            ' only then is the tab shown.
            empty_stop_reason_history()
            reload_stop_reason_history(stop_reason_history_alternative_interval.none, False)
            tabeTouch.SelectTab(tabpStop_reason_history)
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_group_history_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnProxy_settings_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProxy_settings_save.Click

        ' IsNumeric also accepts decimals and values beyond Integer range. CInt rounds the former,
        ' and the latter are treated as not a valid number.
        If IsNumeric(txtProxy_settings_port.Text) = True AndAlso CDbl(txtProxy_settings_port.Text) >= Integer.MinValue AndAlso CDbl(txtProxy_settings_port.Text) <= Integer.MaxValue Then
            StrProxy_user = txtProxy_settings_user.Text
            StrProxy_password = txtProxy_settings_password.Text
            StrProxy_domain = txtProxy_settings_domain.Text
            StrProxy_IP_address = txtProxy_settings_IP_address.Text
            ' The port is converted through Double, so that "8080.6" is accepted and rounded to
            ' 8081.
            IntProxy_port = CInt(CDbl(txtProxy_settings_port.Text))
            If cbxProxy_settings_expect100continue.Checked = True Then
                BolExpect100Continue = True
            Else
                BolExpect100Continue = False
            End If
            If cbxProxy_settings_on_off.Checked Then
                BolProxy = True
            Else
                BolProxy = False
            End If
            ' save_proxy is called only after every field and flag above has been assigned.
            Call save_proxy()
        Else
            ' An invalid port rejects the whole save, and no proxy setting is changed.
            MsgBox("Port must be a number!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Proxy")
        End If

    End Sub

    Private Sub bgwFirst_piece_information_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwFirst_piece_information.DoWork

    End Sub

    Private Sub bgwFirst_piece_information_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwFirst_piece_information.RunWorkerCompleted
        Try
            ' dblCurrent_setup_calendar_duration is in seconds and dblPlanned_setup is in hours.
            ' Special function 117 shows formatted times in seconds. Example: 1.5 h planned and
            ' 3600 s used give 5400-3600 = 1800 s remaining.
            If special_function117_status = "active" Then
                lblEnter_first_p_remaining_setup.Text = time_format_stop_reason(CInt((Math.Round(dblPlanned_setup, 2) * 3600) - (Math.Round(dblCurrent_setup_calendar_duration, 2))), True)
                lblEnter_first_p_used_setup.Text = time_format_stop_reason(CInt(Math.Round(dblCurrent_setup_calendar_duration, 2)), True)
                lblEnter_first_p_plan_setup.Text = time_format_stop_reason(CInt(dblPlanned_setup * 3600), True)
            Else
                ' Without special function 117, values are shown as hours with two decimals. The
                ' same example gives 1.5 planned, 1 used and 0.5 remaining.
                lblEnter_first_p_remaining_setup.Text = Math.Round(dblPlanned_setup, 2) - Math.Round(dblCurrent_setup_calendar_duration / 3600, 2)
                lblEnter_first_p_used_setup.Text = Math.Round(dblCurrent_setup_calendar_duration / 3600, 2)
                lblEnter_first_p_plan_setup.Text = Math.Round(dblPlanned_setup, 2)
            End If
            ' Special function 57 is checked last, so it overrides both formats above with whole
            ' minutes. The example becomes 90 planned, 60 used and 30 remaining.
            If special_function57_status = "active" Then
                lblEnter_first_p_remaining_setup.Text = Math.Round((Math.Round(dblPlanned_setup * 60, 0) - Math.Round(dblCurrent_setup_calendar_duration / 60, 0)), 0)
                lblEnter_first_p_used_setup.Text = Math.Round(dblCurrent_setup_calendar_duration / 60, 0)
                lblEnter_first_p_plan_setup.Text = Math.Round(dblPlanned_setup * 60, 0)
            End If
            ' Green means time is left; equal or exceeded setup shows maroon.
            If dblPlanned_setup * 3600 > dblCurrent_setup_calendar_duration Then
                lblEnter_first_p_remaining_setup.ForeColor = Color.Green
            Else
                lblEnter_first_p_remaining_setup.ForeColor = Color.Maroon
            End If
            ' This test uses dblRemaining_setup, not the values just calculated; the form is
            ' brought to the front when it is negative and prepare status is on.
            If dblRemaining_setup < 0 And strPrepare_status = "on" Then

                Me.Activate()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, bgwFirst_piece_information, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' A separate Try block lets the activity-block check run even if updating the setup
        ' display failed.
        Try
            Dim ds_activity_block As New DataSet
            ds_activity_block = objws.fensavo_internal_activity_block_first_piece(StrCompany_id, StrCompany_key, strMachine_id)
            ' When the machine has a blocking internal activity, the button shows a translated
            ' caption followed by the first row's description; otherwise the button is hidden.
            If ds_is_valid(ds_activity_block) Then
                btnIA_blocking_first_piece_approval.Visible = True
                btnIA_blocking_first_piece_approval.Text = tlFensavo.Tl(6481) & vbNewLine & ds_activity_block.Tables(0).Rows(0).Item("description")

            Else
                btnIA_blocking_first_piece_approval.Visible = False
            End If
        Catch ex As Exception
            logg("btnFirst_piece_control_ready : Exception occurred when performing check for internal activity-block, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnDownload_new_version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload_new_version.Click
        Try
            logg("btnDownload_new_version_Click, getting new loader ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The call is logged before and after, so a failure between the two log lines points
            ' to the loader download.
            Call Loader.get_new_version_loader()
            logg("btnDownload_new_version_Click, done getting new loader ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Errors occurred in btnDownload_new_version_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub Overview_Click(sender As Object, e As EventArgs) Handles dep_ov_panel1.Click, lblStop_time1.Click, lblC_time1.Click, imgStatus1.Click, imgC_time1.Click, lblStop_reason1.Click, lblMachine_percent1.Click, percent_bar1.Click, lblMachine1.Click,
        dep_ov_panel12.Click, lblStop_time12.Click, lblC_time12.Click, imgStatus12.Click, imgC_time12.Click, lblStop_reason12.Click, lblMachine_percent12.Click, percent_bar12.Click, lblMachine12.Click,
        dep_ov_panel11.Click, lblStop_time11.Click, lblC_time11.Click, imgStatus11.Click, imgC_time11.Click, lblStop_reason11.Click, lblMachine_percent11.Click, percent_bar11.Click, lblMachine11.Click,
        dep_ov_panel10.Click, lblStop_time10.Click, lblC_time10.Click, imgStatus10.Click, imgC_time10.Click, lblStop_reason10.Click, lblMachine_percent10.Click, percent_bar10.Click, lblMachine10.Click,
        dep_ov_panel9.Click, lblStop_time9.Click, lblC_time9.Click, imgStatus9.Click, imgC_time9.Click, lblStop_reason9.Click, lblMachine_percent9.Click, percent_bar9.Click, lblMachine9.Click,
        dep_ov_panel8.Click, lblStop_time8.Click, lblC_time8.Click, imgStatus8.Click, imgC_time8.Click, lblStop_reason8.Click, lblMachine_percent8.Click, percent_bar8.Click, lblMachine8.Click,
        dep_ov_panel7.Click, lblStop_time7.Click, lblC_time7.Click, imgStatus7.Click, imgC_time7.Click, lblStop_reason7.Click, lblMachine_percent7.Click, percent_bar7.Click, lblMachine7.Click,
        dep_ov_panel6.Click, lblStop_time6.Click, lblC_time6.Click, imgStatus6.Click, imgC_time6.Click, lblStop_reason6.Click, lblMachine_percent6.Click, percent_bar6.Click, lblMachine6.Click,
        dep_ov_panel5.Click, lblStop_time5.Click, lblC_time5.Click, imgStatus5.Click, imgC_time5.Click, lblStop_reason5.Click, lblMachine_percent5.Click, percent_bar5.Click, lblMachine5.Click,
        dep_ov_panel4.Click, lblStop_time4.Click, lblC_time4.Click, imgStatus4.Click, imgC_time4.Click, lblStop_reason4.Click, lblMachine_percent4.Click, percent_bar4.Click, lblMachine4.Click,
        dep_ov_panel3.Click, lblStop_time3.Click, lblC_time3.Click, imgStatus3.Click, imgC_time3.Click, lblStop_reason3.Click, lblMachine_percent3.Click, percent_bar3.Click, lblMachine3.Click,
        dep_ov_panel2.Click, lblStop_time2.Click, lblC_time2.Click, imgStatus2.Click, imgC_time2.Click, lblStop_reason2.Click, lblMachine_percent2.Click, percent_bar2.Click, lblMachine2.Click,
        tlpOverview_row_11.Click, tlpOverview_row_10.Click, tlpOverview_row_9.Click, tlpOverview_row_8.Click, tlpOverview_row_7.Click, tlpOverview_row_6.Click,
        tlpOverview_row_5.Click, tlpOverview_row_4.Click, tlpOverview_row_3.Click, tlpOverview_row_2.Click, tlpOverview_row_1.Click, tlpOverview_row_12.Click
        Dim intI, intIndex As Integer
        Dim intLoop As Integer = 0
        Try
            Dim time_1 As Date = Now
            strPlannedOrderSorting = ""
            bolChoose = False
            ' The row number is taken from the control's name. "lblMachine12" gives 12, while
            ' "lblMachine5" ends in "e5", which is not numeric, so the last character gives 5;
            ' "tlpOverview_row_1" gives 1 the same way.
            If IsNumeric(Strings.Right(sender.name, 2)) Then
                intI = Strings.Right(sender.name, 2)
            Else
                intI = Strings.Right(sender.name, 1)
            End If

            ' Counts the overview rows with no entry. Example: 5 entries leave 7 missing, so only
            ' controls 96–100 are coloured.
            Dim i_AlOverview As Integer = AlOverview.Count
            If i_AlOverview < 12 Then
                i_AlOverview = 12 - i_AlOverview
            Else
                i_AlOverview = 0
            End If

            ' The clicked row turns green and the rest silver. A click on a row past the last
            ' entry leaves bolChoose False, so no machine is switched.
            For intIndex = 96 To 107 - i_AlOverview
                Cursor = Cursors.WaitCursor 'Wait...
                If intLoop = intI - 1 Then
                    AlOverview_control(intIndex).backcolor = Color.Green
                    ' With intShow_first at 0, both branches give the same index; otherwise the
                    ' position is offset by the first entry shown.
                    If intShow_first = 0 Then
                        intChoose = intLoop
                    Else
                        intChoose = intShow_first + intLoop
                    End If
                    bolChoose = True
                Else
                    AlOverview_control(intIndex).backcolor = Color.Silver
                End If
                intLoop = intLoop + 1
            Next 'CYCLE Overview controls
            ' While special function 71 is active and the selection is not yet approved, only the
            ' clicked control is remembered. The exit skips the tab change below, though Finally
            ' still restores the cursor.
            If special_function68_status = "active" And Not bolSF68_select_ok Then
                ctrlSf68 = sender
                Cursor = Cursors.Default
                Exit Sub
            Else
                ' The approval is used up here, so the next click needs approval again.
                bolSF68_select_ok = False
            End If
            If bolChoose Then

                strLast_part_no_selected = ""
                strLast_card_no_selected = ""
                bolLast_last_op_selected = False
                strSF99_selected_card = ""
                Dim strRow_machine_id As String
                ' Special function 36 finds the machine id by description through the web service;
                ' otherwise the id is read from the overview entry.
                If special_function36_status = "active" Then 'Alternative way of selecting machine
                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    strRow_machine_id = objws.fensavo_get_machine_id_from_description(StrCompany_id, StrCompany_key, AlOverview(intChoose).Machine_description)
                Else
                    strRow_machine_id = AlOverview(intChoose).Machine_id

                End If
                ' The label is set from strMachine_id before switch_machine runs.
                lblMachineTopLeft.Text = strMachine_id
                Call switch_machine(strRow_machine_id)

                gpbOrder_running_torder.Text = tlFensavo.Tl(1195)

            End If 'bolchoose
        Catch ex As Exception
            logg("Error overview_controls_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Cursor = Cursors.Default
            Refresh()
            Application.DoEvents()
        End Try

        ' Special function 3 opens the order tab directly, with the back button locked during the
        ' switch. Otherwise show_tab(False) decides the tab.
        If special_function3_status = "active" Then
            back_to_main_tab.Enabled = False
            tabeTouch.SelectTab(tabpOrder)
            back_to_main_tab.Enabled = True
        Else
            show_tab(False)
        End If
        Dim time_2 As Date = Now

    End Sub

End Class
