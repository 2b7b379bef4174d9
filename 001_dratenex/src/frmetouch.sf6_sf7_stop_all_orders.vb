' Handles the touch-screen panels for saving a stop reason from the function list (with optional
' picking-list entry), starting an order from a typed meter value (SF6), starting orders by
' scanned card number (SF7), and stopping every running order on the machine. Every web service
' call goes through the shared objws proxy, which is rebuilt first when BolProxy is set. The
' handlers share form-level state such as Detail_order, strCurrent_stop_reason, strPrepare_status
' and the special_functionNNN_status flags. The order-starting and stopping paths end by updating
' prepare status, saving the machine ini file and refreshing the order screens, and they disable
' timers while they work.
Imports dratenex.eltevik
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports dotnetCHARTING
Imports System.Drawing
Imports System.Windows.Forms.PowerPacks
Imports dratenex.FensavoEnums

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Sends the code selected in lstFunctions as a stop reason. When special function 21 is
    ''' active, it also asks the service for a part tied to that stop code and, if there is one,
    ''' adds a picking-list entry for it. Errors are logged, and the tab is closed either way.
    ''' </summary>
    Private Sub btnFunctions_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFunctions_save.Click
        Try
            Dim code As String
            Dim part_to_pickinglist As String
            code = get_value_in_list_box_end(lstFunctions)
            send_stop_reason_webservice(code, tlFensavo.Tl(6170))

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            If special_function21_status = "active" Then
                part_to_pickinglist = objws.fensavo_get_monitor_part_by_stop_code(StrCompany_id, StrCompany_key, code)
                If part_to_pickinglist <> "" Then
                    ' The reply is upper-cased before the test, so "ok" counts as success too. Any
                    ' other reply is raised as an exception and only reaches the log through the
                    ' Catch below.
                    If UCase(objws.fensavo_create_pickinglist_entry_Monitor(StrCompany_id, StrCompany_key, strMachine_name_Monitor, part_to_pickinglist, strMachine_id & ": " & strMachine_description)) <> "OK" Then
                        Throw New Exception("Errors occurred in webservice fensavo_create_pickinglist_entry_Monitor, check log for further details.")
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in btnFunctions_save_Click, message : " & ex.Message)
        End Try
        show_tab(False)
    End Sub
    Private Sub btnSF6_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF6_cancel.Click
        show_tab(False)
    End Sub
    Private Sub btnSF6_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF6_clear.Click
        txtSF6_meter.Text = ""
    End Sub
    ''' <summary>
    ''' Starts a work order from the meter value typed on the SF6 keypad. iProgress records the last
    ''' checkpoint reached, so a logged exception shows how far the method got.
    ''' </summary>
    Private Sub btnSF6_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF6_save.Click
        Dim works_specified As Boolean
        Dim meter As Double
        Dim strErrors As String
        Dim iProgress As Integer = 0
        Try
            ' back_to_main_tab stays off while the order starts, and the Finally block turns it
            ' back on even after Exit Try or an exception.
            back_to_main_tab.Enabled = False
            iProgress = 1
            ' The text must be numeric and at most six characters long, and its value must fall
            ' between 1 and 100000. For example, "250" passes, "0.5" fails the range check with
            ' the first message, and "1000000" fails the length check with the second message.
            If IsNumeric(txtSF6_meter.Text) And txtSF6_meter.Text.Length < 7 Then
                iProgress = 2
                meter = CDbl(txtSF6_meter.Text)
                iProgress = 3
                If meter >= 1 And meter <= 100000 Then
                    iProgress = 4

                    ' strErrors is read after the call: "CANCELLED" leaves at once without
                    ' re-enabling the start_torder or clear_selectio timers, and any text starting
                    ' with "error" skips after_start_work_order.
                    start_work_order(strErrors, 0, True, meter)

                    If strErrors = "CANCELLED" Then
                        Exit Try
                    End If

                    iProgress = 5
                    start_torder.Enabled = True

                    iProgress = 6
                    If (Mid(strErrors, 1, 5) <> "error") Then
                        iProgress = 7
                        works_specified = after_start_work_order()
                        iProgress = 8
                        If works_specified Then
                            iProgress = 9
                            clear_selectio.Enabled = True
                            iProgress = 10
                            ' The order tab is shown only when after_start_work_order reports that
                            ' work was specified. clear_selectio is re-enabled whether or not that
                            ' happens.
                            tabeTouch.SelectTab(tabpOrder)
                            iProgress = 11
                        End If
                        iProgress = 11
                    End If
                    iProgress = 12
                    clear_selectio.Enabled = True
                    iProgress = 13
                Else
                    iProgress = 14
                    MsgBox(tlFensavo.Tl(1260) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1189))
                    iProgress = 15
                End If
                iProgress = 16
            Else
                iProgress = 17
                MsgBox(tlFensavo.Tl(1261) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1189))
                iProgress = 18
            End If
            iProgress = 19

        Catch ex As Exception
            logg("btnSF6_save_Click logg : " & ex.Message & vbCrLf & "iProgress = " & iProgress)

        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' When special function 255 is active, the SF255 form replaces the SF7 card-entry tab
    ''' entirely. Otherwise the SF7 tab opens with the back, clear-selection and control timers
    ''' disabled, so nothing pulls the screen away during scanning. btnSF7_cancel_Click re-enables
    ''' all three.
    ''' </summary>
    Private Sub btnStart_order_by_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart_order_by_code.Click
        Try
            If special_function255_status = "active" Then
                show_SF255_form("")
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exception occurred in btnStart_order_by_code_Click, message : " & ex.Message)
        End Try
        Try
            back_to_main_tab.Enabled = False
            clear_selectio.Enabled = False
            tmrControl.Enabled = False
            load_runnings_order_SF7()
            tabeTouch.SelectTab(tabpSF7)
            bolSF7 = True
            txtSF7.Text = ""
            txtSF7.Focus()
        Catch ex As Exception
            logg("Exception occurred in btnStart_order_by_code_Click, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Fills dgvSF7 with the orders currently running on this machine. A failed fetch is logged and
    ''' leaves ds Nothing, so the grid keeps its old contents.
    ''' </summary>
    Sub load_runnings_order_SF7()
        Dim ds As DataSet

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Each caller that uses objws for a detail or list lookup sets the same 10000 timeout
            ' before the call.
            objws.Timeout = 10000

            ds = objws.fensavo_get_running_orders_on_machine(StrCompany_id, StrCompany_key, strMachine_id)

        Catch ex As Exception
            logg("error get_runnings_order_SF7(), " & ex.Message)
        End Try
        Try
            If Not IsNothing(ds) Then
                ' Looking the table up by name throws if the service returned no table named
                ' object_running_work_order_view. The second Catch then logs that case and the
                ' grid is left unconfigured.
                Dim nr As Integer = ds.Tables("object_running_work_order_view").Rows.Count
                dgvSF7.DataSource = ds.Tables(0)
                dgvSF7.Columns("company_id").Visible = False
                dgvSF7.Columns("record_no").Visible = False
                dgvSF7.Columns("machine_id").Visible = False
                dgvSF7.Columns("work_order_no").HeaderText = tlFensavo.Tl(586)
                dgvSF7.Columns("work_order_no").Width = 200
                dgvSF7.Columns("card_no").HeaderText = tlFensavo.Tl(848)
                dgvSF7.Columns("card_no").Width = 150
                dgvSF7.Columns("part_no").HeaderText = tlFensavo.Tl(393)
                dgvSF7.Columns("part_no").Width = 150
                dgvSF7.Columns("part_description").HeaderText = tlFensavo.Tl(19)
                dgvSF7.Columns("part_description").Width = 325
            End If

        Catch ex As Exception
            logg("error get_runnings_order_SF7(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes the state set by btnStart_order_by_code_Click, then reloads the planned and running
    ''' orders and the card total, so the main screen shows what was started on the SF7 tab.
    ''' </summary>
    Private Sub btnSF7_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF7_cancel.Click
        back_to_main_tab.Enabled = True
        clear_selectio.Enabled = True
        tmrControl.Enabled = True
        bolSF7 = False
        update_planned_and_running_orders()
        update_card_total()
        show_tab(False)
    End Sub
    ''' <summary>
    ''' Pressing Enter in txtSF7 treats the text as a card number and tries to start that order. It
    ''' is refused when the order is already running or when no planned order matches the card.
    ''' </summary>
    Private Sub txtSF7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSF7.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim strIn_Param_card_no As String = txtSF7.Text
            Dim cCard_no As String
            Dim bolOrderRunning As Boolean
            ' Numeric input is normalised through CInt, so "0042" becomes "42" and "12.6" becomes
            ' "13". Values too large for an Integer raise OverflowException, which is logged, and
            ' the card number is then kept exactly as typed.
            If IsNumeric(strIn_Param_card_no) Then
                Try
                    strIn_Param_card_no = CStr(CInt(strIn_Param_card_no))
                Catch ex As OverflowException
                    logg("error txtSF7_KeyDown(), " & ex.Message)
                End Try
            End If
            cCard_no = strIn_Param_card_no
            Try
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ' If this call throws, bolOrderRunning keeps its default False, so the code goes
                ' on to the planned-order lookup as if the order were not running.
                bolOrderRunning = objws.fensavo_check_if_order_running(StrCompany_id, StrCompany_key, cCard_no)
            Catch ex As Exception
                logg("error txtSF7_KeyDown(), " & ex.Message)
            End Try
            If Not bolOrderRunning Then
                If load_detail_order_info(cCard_no) Then
                    ' With cavity control on, the flow moves to the cavities tab, where the start
                    ' continues, and Detail_order keeps the loaded card.
                    If bolCavity_control Then
                        txtCavities.Text = ""
                        tabeTouch.SelectTab(tabpCavities)
                        Exit Sub
                    End If

                    Dim bolStop_reason_ok As Boolean = True
                    If bolStart_order_stop_reason Then
                        ' "-" is treated as having no current stop reason. When a stop reason is
                        ' required at order start, the operator is sent to the stop-reason tab
                        ' instead of starting the order.
                        If strCurrent_stop_reason = "-" Then
                            MsgBox(tlFensavo.Tl(1016), MsgBoxStyle.Exclamation, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                            lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & strMachine_id
                            tabeTouch.SelectTab(tabpReport_stop_reason)
                            Exit Sub
                        End If
                    Else
                        bolStop_reason_ok = True
                    End If
                    If bolStop_reason_ok And Detail_order.Card_no <> "" Then


                        If start_work_order_by_card_no(Detail_order.Card_no) Then
                            ' Card_no is cleared after a successful start so that the same
                            ' Detail_order cannot be started twice. The check above requires a
                            ' non-empty Card_no.
                            Detail_order.Card_no = ""
                            If special_function326_status = "active" Then
                                ' With special function 326, the prepare code comes from
                                ' get_sf_326_stop_code and replaces the one already held in
                                ' strPrepare_code.
                                strPrepare_code = get_sf_326_stop_code()
                            End If

                            ' A non-empty prepare code becomes the current stop reason.
                            ' First-piece control then decides whether prepare status is switched
                            ' on or off, and the result is saved to the machine ini file.
                            If Len(strPrepare_code) > 0 Then
                                strCurrent_stop_reason = strPrepare_code
                                send_stop_reason_webservice(strCurrent_stop_reason)
                                last_stop_reason.Text = strPrepare_text
                                If bolFirst_piece_control Then
                                    update_prepare_status("on", "txtsf7_keyDown")
                                    strPrepare_description = strPrepare_text
                                    strNew_prepare_code = ""
                                Else
                                    update_prepare_status("off", "txtsf7_keyDown")
                                End If
                                save_ini_to_machine_file()

                            End If
                            load_runnings_order_SF7()

                            txtSF7.Text = ""
                            txtSF7.Focus()

                        Else
                            txtSF7.Text = ""
                            txtSF7.Focus()
                        End If


                    End If
                Else
                    MsgBox(tlFensavo.Tl(1262) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1189))
                    Detail_order.Card_no = ""
                    txtSF7.Text = ""
                    txtSF7.Focus()
                End If
            Else
                MsgBox(tlFensavo.Tl(1019) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1189))
                txtSF7.Text = ""
                txtSF7.Focus()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Loads the first planned-order row for card_no into a new Detail_order. It returns True only
    ''' when a row is found. Any exception, including a missing result set, is logged and gives
    ''' False.
    ''' </summary>
    Private Function load_detail_order_info(ByVal card_no As String) As Boolean
        load_detail_order_info = False
        Dim ds As DataSet
        Dim tablename As String = ""
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' With no locations configured, the plain planned-order view is used. Otherwise, and
            ' always for manual machines, the location view is used.
            If intLocations = 0 Then
                tablename = "object_planned_work_order_view"
            Else
                tablename = "object_planned_work_order_location_view"
            End If

            If bolManual_machine Then
                'änderungen ONLYOFFICE Task #43652
                tablename = "object_planned_work_order_location_view"

            End If
            ' ERP connection type "1" needs the monitor machine name. Without it the lookup fails
            ' here instead of calling the service.
            If strErp_connection_type = "1" Then
                If strMachine_name_Monitor = "" Then
                    Throw New Exception("Couldn't get planned orders from ERP-system, machine_name doesn't exists. [read_planned_orders, eTouch]")
                End If
            End If
            objws.Timeout = 10000
            ' For company id "5037", details come from the cached dsP_order table filtered by card
            ' number, not from the service. If that cache is Nothing or empty, ds stays Nothing,
            ' the Rows access below throws, and the function returns False.
            If StrCompany_id = "5037" Then
                Dim dvDv As DataView
                If Not dsP_order Is Nothing Then
                    If dsP_order.Tables.Count > 0 Then
                        dvDv = New DataView(dsP_order.Tables(0))
                        ' Single quotes are doubled for the RowFilter expression, so a card "A'1"
                        ' becomes the filter card_no = 'A''1'.
                        dvDv.RowFilter = "card_no = '" & Replace(card_no, "'", "''") & "'"
                        Dim dt As DataTable = dvDv.ToTable
                        ds = New DataSet
                        ds.Tables.Add(dt)
                    End If
                End If
            Else
                ds = objws.fensavo_get_planned_work_order_details_3_1(StrCompany_id, StrCompany_key, strMachine_id, strMachine_name_Monitor, tablename, strPlannedOrderSorting, strAscDesc, strErp_connection_type, card_no)
            End If

            If ds.Tables(0).Rows.Count > 0 Then
                Detail_order = New Order
                Detail_order.Card_no = card_no
                Detail_order.Machine_id = strMachine_id
                Detail_order.Work_order_no = ds.Tables(0).Rows(0)("work_order_no")
                Detail_order.Part_no = ds.Tables(0).Rows(0)("part_no")
                Detail_order.Part_description = ds.Tables(0).Rows(0)("part_description")
                Detail_order.Plan_qty = ds.Tables(0).Rows(0)("planned_op_qty")
                Detail_order.Plan_cycle_time = ds.Tables(0).Rows(0)("plan_cycle_time")
                ' Nullable columns get fallback values: setup time 0, capacity factor 1, operation
                ' number 10 and an empty revision. Insats is always set to 1.
                If Not IsDBNull(ds.Tables(0).Rows(0)("planned_setup_time")) Then
                    Detail_order.Plan_setup_time = ds.Tables(0).Rows(0)("planned_setup_time")
                Else
                    Detail_order.Plan_setup_time = 0
                End If
                If Not IsDBNull(ds.Tables(0).Rows(0)("capacity_factor")) Then
                    Detail_order.Capacity_factor = ds.Tables(0).Rows(0)("capacity_factor")
                Else
                    Detail_order.Capacity_factor = 1
                End If

                If Not IsDBNull(ds.Tables(0).Rows(0)("op_number")) Then
                    Detail_order.Op_number = ds.Tables(0).Rows(0)("op_number")
                Else
                    Detail_order.Op_number = 10
                End If

                If Not IsDBNull(ds.Tables(0).Rows(0)("revision")) Then
                    Detail_order.Revision = ds.Tables(0).Rows(0)("revision")
                Else
                    Detail_order.Revision = ""
                End If
                Detail_order.Insats = 1
                load_detail_order_info = True
            End If

        Catch ex As Exception
            logg("error get_order_info(), " & ex.Message)
            load_detail_order_info = False
        End Try


    End Function
    ''' <summary>
    ''' One handler serves all ten digit buttons and appends the caption of the button that was
    ''' pressed to the meter text.
    ''' </summary>
    Private Sub btnSF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF6_0.Click, btnSF6_3.Click, btnSF6_2.Click, btnSF6_1.Click, btnSF6_6.Click, btnSF6_5.Click, btnSF6_4.Click, btnSF6_9.Click, btnSF6_8.Click, btnSF6_7.Click
        txtSF6_meter.Text = txtSF6_meter.Text & sender.text
    End Sub
    Private Sub btnSF6_dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSF6_dot.Click
        txtSF6_meter.Text = txtSF6_meter.Text & ","
    End Sub
    ''' <summary>
    ''' Sends the new prepare status ("on" or "off") to the service, together with a caller tag for
    ''' the server side. The verify_machine_status timer is paused for the duration. The local
    ''' strPrepare_status is updated whenever the call returns without throwing, whatever its reply
    ''' text.
    ''' </summary>
    Private Sub update_prepare_status(ByVal strIn_param_prepare_status As String, Optional strCaller As String = "")

        Dim bResult As String
        Dim strAddedToErrorlog As String = ""
        verify_machine_status.Enabled = False
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            bResult = objws.fensavo_update_prepare_status_16_1_98(StrCompany_id, StrCompany_key, strMachine_id, strIn_param_prepare_status, strCaller)
            bolRe_run_update_machine_status = True
            strPrepare_status = strIn_param_prepare_status
            ' Machine status is re-read and applied right after the update, so the screen reflects
            ' the new prepare status.
            update_machine_status(get_machine_status_WS(False))
            bolShowbtnOrder_function = False


        Catch ex As Exception
            logg("error update_prepare_status(), " & ex.Message)
            bResult = "error"
        End Try
        Try
            ' On a non-OK reply or an exception, the operator is asked whether to retry. Yes calls
            ' this method again with the same arguments, so retries repeat until success or No,
            ' and every answer is logged.
            If UCase(bResult) <> "OK" Then
                strAddedToErrorlog = "Failed updating setupstatus, user decided to "
                If MsgBox(tlFensavo.Tl(5295), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal, "Fensavo eTouch") = MsgBoxResult.Yes Then
                    strAddedToErrorlog = strAddedToErrorlog & "try again."
                    update_prepare_status(strIn_param_prepare_status, strCaller)
                Else
                    strAddedToErrorlog = strAddedToErrorlog & "not try again."
                End If
                logg("Update_prepare_status : " & strAddedToErrorlog)
            End If
        Catch ex As Exception
            logg("Errors occurred in update_prepare_status, message : " & ex.Message)
        Finally
            verify_machine_status.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Acts as a one-shot timer: it disables itself, clears the planned and running selections,
    ''' resets panel colours, restarts the planned list at its first order and redraws both lists.
    ''' It does nothing until bolApp_started is set.
    ''' </summary>
    Private Sub clear_selectio_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear_selectio.Tick
        If bolApp_started Then
            clear_selectio.Enabled = False

            Try
                selected_planned = 0
                selected_running = 0
                po_panel1.BackColor = Color.WhiteSmoke
                po_Panel2.BackColor = Color.WhiteSmoke
                po_Panel3.BackColor = Color.WhiteSmoke
                po_Panel4.BackColor = Color.WhiteSmoke
                po_panel5.BackColor = Color.WhiteSmoke
                ro_Panel1.BackColor = Color.WhiteSmoke
                ro_panel2.BackColor = Color.WhiteSmoke
                first_planned_order = 1

                empty_planned_order_screen()
                fill_planned_order_screen()
                If bolChoose_running_orders Then
                    empty_show_all_running_orders()
                    fill_all_running_orders()
                End If

            Catch ex As Exception
                logg("Exceptions occurred in clear_section_Tick, message : " & ex.Message)
            End Try


        End If
    End Sub
    ''' <summary>
    ''' Stops every running order. Special function 310 does this one order at a time through the
    ''' running-orders grid, while the normal path makes one stop-all service call.
    ''' </summary>
    Private Sub btnRunning_orders_stop_all_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunning_orders_stop_all_order.Click
        Dim bolStopped As Boolean = False

        If special_function310_status = "active" Then
            Try
                Dim i As Integer = 0
                Dim bResult As Boolean = True
                ' Each pass selects the first grid row, stops it and refreshes the grid, so the
                ' next order moves to row 0. The loop ends when the grid is empty or a single stop
                ' fails.
                While ucRunning_orders.gcGrid_control.Views(0).RowCount > 0 And bResult = True
                    intChoose_running_orders = 1
                    bolChoose_running_orders = True
                    ucRunning_orders.gvGrid_view.SelectRow(0)
                    bResult = stop_work_order(False)
                    after_stop_work_order(bResult)
                    refresh_etouch_running_order_externally()
                    Application.DoEvents()
                    i = i + 1
                End While
                ' bolStopped is False only when an exception left the loop, so the message is
                ' shown only then, not when a stop merely returned False.
                bolStopped = True
            Catch
            End Try
            If Not bolStopped Then
                MsgBox(tlFensavo.Tl(6230), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            End If
            Exit Sub
        End If

        Try
            btnRunning_orders_stop_all_order.Enabled = False
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            Dim bResult_stop_all As Boolean
            bResult_stop_all = stop_all_running_orders()
            If bResult_stop_all Then
                after_stop_work_order(bResult_stop_all, True)
                empty_show_all_running_orders()
                fill_all_running_orders()
            End If

        Catch ex As Exception
            MsgBox(tlFensavo.Tl(1376) & "btnRunning_orders_stop_all_order_Click" & tlFensavo.Tl(1377) & ex.Message)
        Finally
            ' The Finally block clears the selection and refreshes the external running-order view
            ' even after an exception. The button is then re-enabled and the tab closed.
            clear_selection()
            refresh_etouch_running_order_externally()
            Application.DoEvents()
        End Try
        btnRunning_orders_stop_all_order.Enabled = True
        show_tab(False)
    End Sub
    ''' <summary>
    ''' Asks the operator to confirm, then sends one stop_work_order JSON request with "all" set to
    ''' True for this machine. It returns True only when the service returns call code 0.
    ''' </summary>
    Private Function stop_all_running_orders() As Boolean
        Dim bResult As Boolean = False
        Dim strErrors As String = ""
        Try
            ' With special function 343 active and r_porder set, stopping all is refused with a
            ' three-second message and False is returned, before any other check.
            If special_function343_status = "active" AndAlso Not IsNothing(r_porder) Then
                show_three_second_message(tlFensavo.Tl(6502).ToString.Replace("[x]", vbCrLf).Replace("[6501]", tlFensavo.Tl(6501)), Me.ParentForm, Nothing, 3)
                stop_all_running_orders = False
                Exit Function
            End If
            If special_function165_status = "active" Then
                ' Under special function 165, missing material withdrawal for the current p_order
                ' asks for confirmation. No exits with bResult still False.
                If Not objws.fensavo_check_material_withdrawal_by_criteria(StrCompany_id, StrCompany_key, "p_order", p_order_no) Then
                    If MsgBox(tlFensavo.Tl(3889), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.No Then
                        Exit Try
                    End If
                End If
            End If
            ' r_cardno being Nothing is read as no running order, which gives a message and False.
            If Not IsNothing(r_cardno) Then
                Dim iMsgBoxAnswer As Integer
                iMsgBoxAnswer = MsgBox(tlFensavo.Tl(1263) & "?", MsgBoxStyle.OkCancel, tlFensavo.Tl(334))
                If iMsgBoxAnswer = MsgBoxResult.Ok Then
                    Dim now_time As Date
                    Dim strNowTime As String
                    ' now_time is the current local time moved back by intTime_diff seconds. For
                    ' example, 30 gives a time 30 seconds earlier.
                    now_time = DateAdd(DateInterval.Second, -intTime_diff, Now)
                    strNowTime = now_time.ToString


                    Dim bRunStopWebservice As Boolean = True
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    If special_function47_status = "active" Then
                        ' Special function 47 adds a second confirmation. Declining leaves without
                        ' calling the service.
                        bRunStopWebservice = IIf(MsgBox(tlFensavo.Tl(6065), MsgBoxStyle.Question + MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes, True, False)
                        If Not bRunStopWebservice Then
                            Exit Try
                        End If
                    End If
                    Dim fensavoRequest As New FensavoJsonSendData(FensavoJsonFunctions.Functions.stop_work_order)
                    Dim fensavoServiceReturnData As New FensavoReturnData
                    Dim dsReturnTable As New DataSet
                    fensavoRequest.AddValue("machine_id", strMachine_id)
                    ' Line breaks in the first signed-in employee name are replaced by spaces and
                    ' ":machine" is appended. For example, "emp1\r\nemp2" on M1 becomes "emp1
                    ' emp2:M1". With nobody signed in, only the machine id is sent.
                    fensavoRequest.AddValue("username", IIf(strFirst_signed_in_employee <> "", strFirst_signed_in_employee.Replace(vbCrLf, " ") & ":" & strMachine_id, strMachine_id))
                    fensavoRequest.AddValue("application", "eTouch")
                    fensavoRequest.AddValue("all", True)
                    fensavoServiceReturnData = fensavoRequest.Execute()

                    strErrors = fensavoServiceReturnData.call_message
                    If fensavoServiceReturnData.call_code <> 0 Then
                        ' An empty SF343 status gives the standard stop error plus a log line. Any
                        ' other value shows the SF343 message instead.
                        If special_function343_status = "" Then
                            MsgBox(tlFensavo.Tl(929) & ". " & tlFensavo.Tl(1025) & ". " & tlFensavo.Tl(1022) & vbCrLf & strErrors, MsgBoxStyle.Exclamation, tlFensavo.Tl(495) & " " & tlFensavo.Tl(24)) 'error_in_stop_work_order
                            logg("Problem uppstod med webservice 'Stop all work order' - " & strErrors)
                        Else
                            MsgBox(tlFensavo.Tl(6502).ToString.Replace("[x]", vbCrLf).Replace("[6501]", tlFensavo.Tl(6501)), MsgBoxStyle.Exclamation, "SF343")
                        End If
                        bResult = False
                    Else
                        bResult = True
                    End If
                Else
                    bResult = False
                End If
            Else
                MsgBox(tlFensavo.Tl(1259) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1263))
            End If

        Catch ex As Exception
            strErrors = "error " & ex.Message
            logg("Errors occurred in stop_all_running_orders, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(929) & ". " & tlFensavo.Tl(1025) & ". " & tlFensavo.Tl(1022) & vbCrLf & strErrors, MsgBoxStyle.Exclamation, tlFensavo.Tl(495) & " " & tlFensavo.Tl(24))
        End Try
        Try
            If bResult = True Then
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ' The ERP transfer flag is set only after a successful stop. A failure here is
                ' logged and does not change the returned result.
                strErrors = objws.fensavo_update_erp_transfer_flag(StrCompany_id, StrCompany_key, strMachine_id, "yes")
            End If
        Catch ex As Exception
            logg("failed update erptransferflag")
        End Try
        ' After a successful stop, the running-order panels are reset, prepare status is turned
        ' off and the machine ini file is saved.
        If bResult = True Then
            ro_Panel1.BackColor = Color.WhiteSmoke
            ro_panel2.BackColor = Color.WhiteSmoke
            update_prepare_status("off", "stop_all_running_orders")
            save_ini_to_machine_file()
        End If
        stop_all_running_orders = bResult
    End Function

End Class
