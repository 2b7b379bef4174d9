' Drives several touch panels of the eTouch form: picking one of eight running-order buttons, an
' on-screen keyboard that builds an employee number in txtEmployee, and a set of toggle buttons
' that choose locations for starting an order. The employee OK handler checks the typed number
' through verify_employee_eTouch and then routes to a panel chosen by mode flags (bolEnter_good,
' bolEnter_scrap, bolPallet and others) that are set elsewhere before the keyboard is shown.
' Running_orders_Click records the chosen row in intChoose_running_orders and selected_running,
' and the scrap branch of the OK handler later reads these to look up the previous-operation card
' number. The menu actions reset the machine cycle time through the web service and clear the
' start file behind an optional company password.
Imports System.Net.Http
Imports System.Security.Permissions
Imports Newtonsoft.Json
Imports System.Web.Services.Protocols
Imports dratenex.modShared.fensavoTypeDefs
Imports dratenex.TouchScreenButtons
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraCharts

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the trimmed employee number only while it is copied into the pallet responsible field,
    ''' and is cleared again right after.
    ''' </summary>
    Private strSF150_signature As String
    ''' <summary>
    ''' When True, a valid employee on OK signs the pallet flag instead of following the normal mode
    ''' routing, and the flag is reset after signing.
    ''' </summary>
    Private bolSet_SF150 As Boolean '990154

    ''' <summary>
    ''' Card number reported with quantity 1 when OK is pressed in manual-machine mode.
    ''' </summary>
    Private strManual_machine_card_no As String

    ''' <summary>
    ''' Indices 0 to 7 are the selectable running-order buttons, and indices 8 to 15 are the paired
    ''' controls whose text shows whether a row holds an order.
    ''' </summary>
    Private AlRunning_orders_control As ArrayList

    ''' <summary>
    ''' The status strings are compared with "active", except special_function239_status, where only
    ''' the empty string turns on the employee check.
    ''' </summary>
    Private special_function120_status As String
    Private special_function150_status As String
    Private special_function239_status As String
    ''' <summary>
    ''' Letter buttons whose case the shift key toggles; it is filled by add_colButton_employee, so
    ''' shift has no effect on any button that is not added there.
    ''' </summary>
    Private colButton_employee As Collection

    Private Sub Running_orders_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim int_btn, i, store_control As Integer
        Try
            bolChoose_running_orders = False

            ' The row number comes from the last character of the button name. A name not ending
            ' in a digit leaves int_btn at 0, so every button turns white and
            ' bolChoose_running_orders stays False.
            If IsNumeric(Strings.Right(sender.name, 1)) Then
                int_btn = Strings.Right(sender.name, 1)
                selected_running = int_btn '990392 currently køre ordre valgt
            End If
            store_control = 0
            ' store_control runs 0 to 7 alongside i from 1 to 8. For example, a click on a button
            ' ending in "3" highlights index 2 and checks the text of index 10.
            For i = 1 To 8 'Step 1
                ' Clicking a row whose paired text is empty clears every highlight, so no order
                ' counts as chosen.
                If (i = int_btn And AlRunning_orders_control(store_control + 8).text <> "") Then
                    '888108 button color selected green
                    AlRunning_orders_control(store_control).backcolor = Color.Green

                    '888108 change to global bc clickedsub ändrades markerad advance machine.
                    intChoose_running_orders = i
                    strLast_part_no_selected = r_part_no(intChoose_running_orders)
                    strLast_card_no_selected = r_cardno(intChoose_running_orders)
                    ' A database null in the last-op column counts as not being the last
                    ' operation.
                    bolLast_last_op_selected = IIf(IsDBNull(r_last_op(intChoose_running_orders)), False, r_last_op(intChoose_running_orders))
                    bolChoose_running_orders = True
                Else
                    '888108 other buttons not selected white
                    AlRunning_orders_control(store_control).backcolor = Color.WhiteSmoke
                End If
                store_control += 1
            Next i 'buttons
        Catch ee As Exception
            logg("Error Running_orders_Click, " & ee.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the letters (including aa, ae and oo) are added; the digit buttons keep their text when
    ''' shift is pressed.
    ''' </summary>
    Private Sub add_colButton_employee()

        colButton_employee.Add(Me.btnEmployee_a, Nothing)
        colButton_employee.Add(Me.btnEmployee_b, Nothing)
        colButton_employee.Add(Me.btnEmployee_c, Nothing)
        colButton_employee.Add(Me.btnEmployee_d, Nothing)
        colButton_employee.Add(Me.btnEmployee_e, Nothing)
        colButton_employee.Add(Me.btnEmployee_f, Nothing)
        colButton_employee.Add(Me.btnEmployee_g, Nothing)
        colButton_employee.Add(Me.btnEmployee_h, Nothing)
        colButton_employee.Add(Me.btnEmployee_i, Nothing)
        colButton_employee.Add(Me.btnEmployee_j, Nothing)
        colButton_employee.Add(Me.btnEmployee_k, Nothing)
        colButton_employee.Add(Me.btnEmployee_l, Nothing)
        colButton_employee.Add(Me.btnEmployee_m, Nothing)
        colButton_employee.Add(Me.btnEmployee_n, Nothing)
        colButton_employee.Add(Me.btnEmployee_o, Nothing)
        colButton_employee.Add(Me.btnEmployee_p, Nothing)
        colButton_employee.Add(Me.btnEmployee_q, Nothing)
        colButton_employee.Add(Me.btnEmployee_r, Nothing)
        colButton_employee.Add(Me.btnEmployee_s, Nothing)
        colButton_employee.Add(Me.btnEmployee_t, Nothing)
        colButton_employee.Add(Me.btnEmployee_u, Nothing)
        colButton_employee.Add(Me.btnEmployee_v, Nothing)
        colButton_employee.Add(Me.btnEmployee_w, Nothing)
        colButton_employee.Add(Me.btnEmployee_x, Nothing)
        colButton_employee.Add(Me.btnEmployee_y, Nothing)
        colButton_employee.Add(Me.btnEmployee_z, Nothing)
        colButton_employee.Add(Me.btnEmployee_aa, Nothing)
        colButton_employee.Add(Me.btnEmployee_ae, Nothing)
        colButton_employee.Add(Me.btnEmployee_oo, Nothing)

    End Sub

    Private Sub btnEmployee_shift_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_shift.Click
        ' The text of the Q button shows the current case: "Q" means uppercase, so everything
        ' switches to lowercase, and anything else switches back to uppercase.
        If btnEmployee_q.Text = "Q" Then
            For Each itm In colButton_employee
                itm.Text = LCase(itm.Text)
            Next itm
        Else
            For Each itm In colButton_employee
                itm.Text = UCase(itm.Text)
            Next itm
        End If
    End Sub

    Private Sub btnEmployee_space_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_space.Click

        txtEmployee.Text = txtEmployee.Text & " "

    End Sub

    Private Sub btnEmployee_backspace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_backspace.Click

        Dim s As String

        s = txtEmployee.Text
        Dim sLen As Integer = Len(s)
        ' Backspace on an empty field does nothing, which stops Mid from getting a length of -1.
        If sLen > 0 Then
            txtEmployee.Text = Mid(s, 1, sLen - 1)
        End If

    End Sub

    Private Sub employee_letter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_a.Click, btnEmployee_aa.Click, btnEmployee_ae.Click, btnEmployee_b.Click,
                                                                                                   btnEmployee_c.Click, btnEmployee_d.Click, btnEmployee_e.Click, btnEmployee_f.Click,
                                                                                                   btnEmployee_g.Click, btnEmployee_h.Click, btnEmployee_i.Click, btnEmployee_j.Click,
                                                                                                   btnEmployee_k.Click, btnEmployee_l.Click, btnEmployee_m.Click, btnEmployee_n.Click,
                                                                                                   btnEmployee_o.Click, btnEmployee_oo.Click, btnEmployee_p.Click, btnEmployee_q.Click,
                                                                                                   btnEmployee_r.Click, btnEmployee_s.Click, btnEmployee_t.Click, btnEmployee_u.Click,
                                                                                                   btnEmployee_v.Click, btnEmployee_w.Click, btnEmployee_x.Click, btnEmployee_y.Click,
                                                                                                   btnEmployee_z.Click, btnEmployee_0.Click, btnEmployee_1.Click, btnEmployee_2.Click,
                                                                                                   btnEmployee_3.Click, btnEmployee_4.Click, btnEmployee_5.Click, btnEmployee_6.Click,
                                                                                                   btnEmployee_7.Click, btnEmployee_8.Click, btnEmployee_9.Click

        Try
            ' The button's current caption is appended, so the shift state decides the case, and
            ' the digit buttons share this handler.
            txtEmployee.Text = txtEmployee.Text & sender.Text
        Catch ee As Exception
            logg("Error employee_letter_click, " & ee.Message)
        End Try


    End Sub

    Private Sub btnEmployee_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_delete.Click
        txtEmployee.Text = ""
    End Sub

    Private Sub btnEmployee_ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_ok.Click


        Dim strTitle As String = ""
        Dim ds As New Data.DataSet

        ' The web service object is rebuilt through the local proxy before any call when a proxy
        ' is configured.
        If BolProxy Then objws = webservicelocal_proxy()

        Dim bolvalid_emp As Boolean
        Dim prev_op_card_no As String = ""
        Dim is_numeric_prev_op_card_no As Boolean
        Dim result As FensavoReturnData

        Try

            ' Starts as valid, so when special_function239_status is not empty the check is
            ' skipped and any typed number is accepted.
            bolvalid_emp = True

            Try

                If special_function239_status = "" Then

                    strSF150_signature = ""

                    'just verify that input employee number is valid
                    'no further actions from this procedure
                    'if operator_on functionality is used.
                    '2022-03-04

                    result = verify_employee_eTouch(strMachine_id, Trim(txtEmployee.Text))

                    ds = result.GetReturnValue()

                    ' Only the is_valid_employee flag of the first row is read, and an unusable
                    ' result set counts as invalid.
                    If (ds_is_valid(ds)) Then
                        bolvalid_emp = get_safe_boolean(result.GetReturnValue().Tables(0).Rows(0)("is_valid_employee"))
                    Else
                        bolvalid_emp = False
                    End If

                    If bolvalid_emp Then

                        ' This is the first SF150 path: a verified employee signs the pallet flag,
                        ' the pallet tab opens and the handler exits before the mode routing.
                        If (special_function150_status = "active") And bolSet_SF150 Then
                            strSF150_signature = Trim(txtEmployee.Text)

                            If bolSet_SF150 Then
                                txtPallet_flag_good_machine_responsible.Text = strSF150_signature
                                txtPallet_flag_good_machine_responsible.Refresh()

                                tabeTouch.SelectTab(tabpPallet)
                                Application.DoEvents()
                                strSF150_signature = ""
                                bolSet_SF150 = False
                                Exit Sub

                            End If
                        Else
                            strSF150_signature = ""
                        End If

                    Else

                        bolvalid_emp = False

                    End If

                End If

            Catch ex As Exception
                ' Any failure during verification, including a web service error, rejects the
                ' employee.
                bolvalid_emp = False
            End Try


            ' This is the second SF150 path, reached mainly when verification was skipped. It
            ' signs with the typed number, or rejects it while leaving bolSet_SF150 set so the
            ' operator can try again.
            If special_function150_status = "active" Then

                If bolSet_SF150 Then

                    If (bolvalid_emp) Then

                        strSF150_signature = Trim(txtEmployee.Text)
                        txtPallet_flag_good_machine_responsible.Text = strSF150_signature
                        txtPallet_flag_good_machine_responsible.Refresh()

                        tabeTouch.SelectTab(tabpPallet)
                        Application.DoEvents()
                        strSF150_signature = ""
                        bolSet_SF150 = False
                        Exit Sub

                    End If

                End If

                If bolSet_SF150 And (Not bolvalid_emp) Then
                    MsgBox(tlFensavo.Tl(730), vbExclamation, StrApp)
                    Exit Sub
                End If

            End If

            ' StrEmployee changes only for an accepted number; after a rejection it keeps the
            ' previous operator.
            If bolvalid_emp Then StrEmployee = txtEmployee.Text

            ' SF120 takes priority over every mode flag unless the quantity entry was started from
            ' the menu. It hands the employee to the SF120 button and leaves this panel.
            If special_function120_status = "active" And Not bolSF120_qty_from_menu Then

                If (bolvalid_emp) Then

                    strSF120_employee = StrEmployee
                    tsbtnSF120.PerformClick()
                    show_tab(False)

                    Exit Sub
                End If

            End If


            If bolvalid_emp Then

                ' The mode flags are tested in a fixed order, and only the first one that is True
                ' is acted on.
                If bolEnter_good Then

                    txtGood_qty_number.Text = ""
                    tabeTouch.SelectTab(tabpGood_qty)

                ElseIf bolEnter_scrap Then

                    ' The card number is taken from the row chosen in the running-order panel if
                    ' there is one, and otherwise from selected_running. Index 0 leaves it empty.
                    If bolChoose_running_orders Then
                        If intChoose_running_orders > 0 Then
                            prev_op_card_no = r_prev_op_card_no(intChoose_running_orders)
                        End If
                    Else
                        If selected_running > 0 Then
                            prev_op_card_no = r_prev_op_card_no(selected_running)
                        End If

                    End If

                    ' Examples: "" and "0" hide the second save button and give the main one full
                    ' height (194), while "1234" shows it and shrinks the main button to 94.
                    If IsNumeric(prev_op_card_no) Then
                        If prev_op_card_no > 0 Then
                            is_numeric_prev_op_card_no = True
                        Else
                            is_numeric_prev_op_card_no = False
                        End If
                    Else
                        is_numeric_prev_op_card_no = False
                    End If

                    If prev_op_card_no <> "" And is_numeric_prev_op_card_no Then
                        btnScrap_save.Height = 94
                        btnScrap_save.Width = 113
                        btnScrap_save_prev_op_card_no.Visible = True
                    Else
                        btnScrap_save.Height = 194
                        btnScrap_save.Width = 113
                        btnScrap_save_prev_op_card_no.Visible = False
                    End If

                    tabeTouch.SelectTab(tabpReport_scrap)
                    ' Clears any earlier reason and quantity so a new scrap report starts empty.
                    lstScrap_reason.SelectedIndex = -1
                    scrap_qty.Text = ""

                ElseIf bolReg_scrap_manuell Then

                    tabeTouch.SelectTab(tabpReg_manuell_setup_time)
                    txtReg_manuell_setup_time.Text = ""
                    txtReg_manuell_setup_time.Focus()

                ElseIf (bolManual_machine_emp = True) Then

                    ' The manual-machine mode books one good piece straight away without opening
                    ' another tab.
                    report_good_qty(strManual_machine_card_no, 1, "", "btnEmployee_ok_click")

                ElseIf bolPallet Then

                    load_pallet_flag()
                    btnPallet_flag_print.Enabled = True
                    tabeTouch.SelectTab(tabpPallet)
                    txtPallet_flag_scrap_qty.Focus()

                End If

            Else

                ' The message title follows the mode; for the manual-machine and pallet modes it
                ' stays empty.
                If bolEnter_good Then
                    strTitle = tlFensavo.Tl(581)
                ElseIf bolEnter_scrap Then
                    strTitle = tlFensavo.Tl(65)
                ElseIf bolReg_scrap_manuell Then
                    strTitle = tlFensavo.Tl(1204)
                End If

                ' ERP connection type "1" adds an extra hint to the rejection, type "5" shows
                ' nothing, and all other types show the plain message.
                If (strErp_connection_type = "1") Then
                    MsgBox(tlFensavo.Tl(730) & vbCrLf & "(" & tlFensavo.Tl(1494) & ")", vbInformation, strTitle) '990538 15/10/2021
                ElseIf (strErp_connection_type = "5") Then
                    'LeanStep (ingen kontroll på operatörsnumret ännu)
                Else
                    MsgBox(tlFensavo.Tl(730), vbInformation, strTitle) '990445
                End If

            End If

        Catch ex As Exception
            logg("Errors occurred in btnEmployee_ok_click, message : " & ex.Message)
        End Try

        ' This refresh runs after a caught exception as well, but not after any of the early Exit
        ' Sub paths.
        tabeTouch.Refresh()
        Application.DoEvents()

    End Sub

    Private Sub btnEmployee_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmployee_cancel.Click

        show_tab(0)
        Exit Sub

    End Sub

    Private Sub other_menu_reset_cycle_Click(sender As Object, e As EventArgs) Handles other_menu_reset_cycle.Click

        Dim response As String

        ' The mode flags are cleared before the call, so they are reset even when the reset fails.
        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        bolStopreason_by_group_show = False

        If BolProxy Then objws = webservicelocal_proxy()

        Try
            response = objws.fensavo_reset_cycle_time(StrCompany_id, StrCompany_key, strMachine_id)
            ' Only the exact reply "OK" counts as success; any other text shows the failure
            ' message.
            If response = "OK" Then
                MsgBox(tlFensavo.Tl(1205) & " " & tlFensavo.Tl(1206), vbInformation, tlFensavo.Tl(948))
            Else
                MsgBox(tlFensavo.Tl(929) & " " & tlFensavo.Tl(1207) & "!", vbExclamation, tlFensavo.Tl(948))
            End If

        Catch ex As Exception
            logg("Error other_menu_reset_cycle_Click, " & ex.Message)
        End Try

        ' Turning tmrControl off and back on restarts its cycle after the reset.
        tmrControl.Enabled = False

        tmrControl.Enabled = True

    End Sub

    Private Sub btnDelete_start_ini_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete_start_ini.Click

        Try

            ' Any exception is swallowed, so a failed check or clear gives no message and no log
            ' entry.
            If verify_clear_startfile_password() Then
                clear_start_ini()
            Else
                show_three_second_message(tlFensavo.Tl(5873), ParentForm)
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns True with no prompt when the company has no clear_startfile_password (null or
    ''' blank). Otherwise it asks for one on the keyboard form and compares both values after
    ''' trimming.
    ''' </summary>
    Public Function verify_clear_startfile_password() As Boolean

        Dim ds As New Data.DataSet
        Dim input_password As String = ""

        Try

            ' Company settings come from the buffered company call and are read from the first row
            ' only.
            ds = objws.fensavo_get_company_buffered(StrCompany_id, StrCompany_key, True)

            If ds_is_valid(ds) AndAlso Trim(IIf(IsDBNull(ds.Tables(0).Rows(0)("clear_startfile_password")), "", ds.Tables(0).Rows(0)("clear_startfile_password"))) = "" Then
                Return True
            Else

                Dim frmKeyboard As New frmKeyboard

                frmKeyboard.show_input_form(input_password, "tabpInput_long_text", tlFensavo, , , 50, "Fensavo - eTouch", tlFensavo.Tl(5874))

                ' An unusable company result set after the prompt falls through to the final
                ' False.
                If ds_is_valid(ds) Then
                    If Trim(IIf(IsDBNull(ds.Tables(0).Rows(0)("clear_startfile_password")), "", ds.Tables(0).Rows(0)("clear_startfile_password"))) = Trim(input_password) Then
                        Return True
                    Else
                        Return False
                    End If
                End If

            End If

        Catch ex As Exception
            ' Errors are logged and the function returns False, so the start file is kept.
            logg("Exception occurred in verify_clear_startfile_password, message : " & ex.Message)
        End Try

        Return False

    End Function

    Private Sub btnStart_order_location_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart_order_location_cancel.Click

        ' Resets the list of chosen locations shown to the operator and leaves start-by-part mode.
        lblStart_order_choosen_locations.Text = tlFensavo.Tl(957) & ": "
        bolStart_by_part = False

        show_tab(0)

    End Sub

    Private Sub btnStart_order_location_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart_order_location1.Click, btnStart_order_location2.Click, btnStart_order_location3.Click,
                                                                                                          btnStart_order_location4.Click, btnStart_order_location5.Click, btnStart_order_location6.Click,
                                                                                                          btnStart_order_location7.Click, btnStart_order_location8.Click, btnStart_order_location9.Click,
                                                                                                          btnStart_order_location10.Click, btnStart_order_location11.Click, btnStart_order_location12.Click,
                                                                                                          btnStart_order_location13.Click, btnStart_order_location14.Click, btnStart_order_location15.Click

        Dim index As Integer = 0
        Try
            Dim store_i As Integer
            ' The chosen list is rebuilt from scratch on each click from the colours of all
            ' intLocations buttons.
            For store_i = 0 To intLocations - 1 'Step 1
                taken_locations(store_i) = 0
            Next
            ' -1 means no location is chosen. After the loops it holds the index of the last
            ' filled slot, which is the count minus one.
            intTaken_locations = -1
            lblStart_order_choosen_locations.Text = tlFensavo.Tl(957) & ": "


            ' Green marks a chosen location, so the clicked button flips state first and then the
            ' scan picks up the new set.
            If sender.BackColor = Color.Green Then
                sender.BackColor = Color.Transparent
                For i = 0 To intLocations - 1 'Step 1
                    If AlLocations(i).BackColor = Color.Green Then
                        ' Example: with buttons 2 and 5 green, slots 0 and 1 get their texts,
                        ' intTaken_locations ends at 1, and the label reads ": 2, 5, " with its
                        ' trailing comma.
                        taken_locations(index) = AlLocations(i).text
                        lblStart_order_choosen_locations.Text = lblStart_order_choosen_locations.Text & AlLocations(i).text & ", "
                        intTaken_locations = intTaken_locations + 1
                        index = index + 1
                    End If
                Next i
            Else
                sender.BackColor = Color.Green
                For i = 0 To intLocations - 1 'Step 1
                    If AlLocations(i).BackColor = Color.Green Then
                        taken_locations(index) = AlLocations(i).text
                        lblStart_order_choosen_locations.Text = lblStart_order_choosen_locations.Text & AlLocations(i).text & ", "
                        intTaken_locations = intTaken_locations + 1
                        index = index + 1
                    End If
                Next i
            End If

        Catch ee As Exception
            logg("Error btnStart_order_location_Click, " & ee.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Clears only the setup-time entry; the tab and the mode flags stay as they are.
    ''' </summary>
    Private Sub btnReg_manuell_setup_time_clear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReg_manuell_setup_time_clear.Click
        txtReg_manuell_setup_time.Text = ""
    End Sub

End Class
