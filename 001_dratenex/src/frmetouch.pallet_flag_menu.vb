' Prepares the pallet-flag tab of the eTouch form when the pallet-flag menu item is clicked. It
' also holds a helper that reads the configured number of copies and an older loader for the
' pallet-flag quantity. The click handler tests a chain of special-function status strings in a
' fixed order. Some of them (367, 247, 99, and 90 when a running order is selected) take over the
' flow and exit early. Otherwise the handler works out which order or pallet is meant from the
' running or planned selection or the last selected card, calls load_pallet_flag, may fill
' suggested quantities from the web service, then switches to the pallet tab and sets which fields
' are visible and focused. State is shared through form fields and module globals such as
' selected_running, strLast_card_no_selected and intPallet_no.
Imports DevExpress.XtraGrid
Imports dratenex.modStart
Imports dratenex.modShared
Imports MQTTnet
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraCharts
Imports NCalc

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checked right after load_pallet_flag returns; when True the handler stops before quantities
    ''' are suggested, the pallet tab is selected or fields are focused.
    ''' </summary>
    Public bolPallet_print_aborted As Boolean 'bolPallet_print_aborted We use this to keep track if the "pick pallet_flag qty"-form was aborted
    ''' <summary>
    ''' Filled from the selected planned-order row in the SF99 branch and passed with the work order
    ''' to update_pallet_flag_header.
    ''' </summary>
    Dim strSF99_selected_part As String
    Dim strSF99_selected_part_description As String


    ''' <summary>
    ''' Each status field is compared with "active", and for 139 and 285 also with "", so a value
    ''' other than those two matches neither test.
    ''' </summary>
    Dim special_function13_status As String
    Dim special_function19_status As String
    Dim special_function71_status As String
    Dim special_function90_status As String
    Dim special_function139_status As String
    Dim special_function195_status As String
    Dim special_function199_status As String
    Dim special_function210_status As String
    Dim special_function285_status As String
    Dim special_function308_status As String
    Dim special_function313_status As String
    Dim special_function367_status As String
    ''' <summary>
    ''' Set True only for company 5059 when fensavo_get_next_pg returns something other than "999"
    ''' or empty; it is set together with the print button caption and the copies field.
    ''' </summary>
    Dim bolMelletro_special_pallflagga As Boolean


    Private Sub print_menu_pallet_flag_Click(sender As Object, e As EventArgs) Handles print_menu_pallet_flag.Click
        Dim strNoOfPallets As String = ""
        Dim strNext_pg As String = ""
        Dim strSF71() As String
        Dim strSF71_return As String
        ' Overwritten with a step marker as the handler advances; both logg calls append it, so a
        ' logged failure shows the last step reached. It does not affect the flow.
        Dim progress As String = ""

        Try
            ' When SF367 is active, its own handler does the whole job; this exit comes before the
            ' outer Try, so the Finally that re-enables the buttons does not run on this path.
            If special_function367_status = "active" Then
                tsmiSF367_pallet_flag_Click(Nothing, Nothing)
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            ' Disabled while the tab is prepared; it is re-enabled once the selection check
            ' passes, and by the Finally on every exit from this Try.
            btnPallet_flag_print.Enabled = False
            Try
                If special_function247_status = "active" Then 'Skriv ut Leverransadress med etikett för transportmärkning TOS11720
                    ' SF247 needs both a card and a work order; if either is empty, a three-second
                    ' message is shown. Otherwise the SF247 form opens in print mode and the
                    ' pallet tab is never prepared.
                    If strLast_card_no_selected = "" Or strLast_wo_selected = "" Then
                        show_three_second_message(tlFensavo.Tl(3808), Me.ParentForm, Nothing, 3)
                        Exit Sub
                    End If
                    show_sf247_form(strLast_card_no_selected, strLast_wo_selected, "PRINT")
                    Exit Sub
                End If
            Catch
            End Try


            Try
                ' The active tab sets bolPrint_pallet_flag_from_historical_order. On the
                ' historical tab, exactly one marked row is required, and its values replace the
                ' last-selected globals.
                If tabeTouch.SelectedTab.Name = "tabpOrder" Then  ' OP OR HISTORICAL ORDER
                    bolPrint_pallet_flag_from_historical_order = False 'TOS23830
                ElseIf tabeTouch.SelectedTab.Name = "tabpHistorical_orders" Then
                    If tabeTouch.SelectedTab.Name = tabpHistorical_orders.Name Then


                        If verify_single_row_marked(Me, ucHistorical_orders, "", False) = False Then
                            Exit Sub
                        Else
                            Try
                                ' Any failure reading the row is swallowed, so the earlier
                                ' last-selected values stay in place.
                                Dim row As DataRow = ucHistorical_orders.get_selected_rows()(0) 'a break will be done if no value to put in var
                                strLast_card_no_selected = row("card_no")
                                strLast_op_selected = row("op_number")
                                strLast_wo_selected = row("work_order_no")
                                ' A DBNull p_order is stored as -1; for example, a row with no
                                ' p_order gives intLast_p_order_selected = -1.
                                intLast_p_order_selected = IIf(IsDBNull(row("p_order")), -1, row("p_order"))
                            Catch
                            End Try
                        End If
                    End If
                    bolPrint_pallet_flag_from_historical_order = True 'TOS23830
                End If

                progress = "1"

                ' If the selection check fails, an information box is shown and the handler exits;
                ' the Finally still re-enables the print button.
                If quantity_report_selection_check() Then
                Else
                    MsgBox(tlFensavo.Tl(3744), MsgBoxStyle.Information, StrApp)
                    Exit Sub
                End If

                btnPallet_flag_print.Enabled = True


                ' Reset on each entry; it becomes True again only in the SF150 branch further
                ' down, when no signature exists yet.
                bolSet_SF150 = False
                progress = "2"

                ' SF139 shows only the good quantity and machine-responsible fields, hides scrap,
                ' copies and produced quantity, and clears them. When SF139 is inactive and SF285
                ' is active, scrap visibility is left as it was.
                If special_function139_status = "active" Then
                    lblPallet_flag_head.Text = tlFensavo.Tl(1349) 'Number of good products 
                    lblPallet_flag_scrap_qty.Visible = False
                    txtPallet_flag_scrap_qty.Visible = False
                    lblPallet_flag_good_qty.Visible = True
                    txtPallet_flag_good_qty.Visible = True
                    txtPallet_flag_good_qty.Text = ""
                    lblPallet_flag_machine_responsible.Visible = True
                    txtPallet_flag_good_machine_responsible.Visible = True
                    lblNoOfCopies.Visible = False
                    txtNoOfCopies.Visible = False
                    lblPallet_flag_prod_qty.Visible = False
                    txtPallet_flag_prod_qty.Visible = False
                    txtPallet_flag_good_machine_responsible.Text = ""
                    txtPallet_flag_prod_qty.Text = ""
                    txtPallet_flag_scrap_qty.Text = ""
                    txtPallet_flag_good_qty.Text = ""
                    txtPallet_flag_prod_qty.Text = ""
                    txtPallet_flag_good_qty.Focus()
                    txtPallet_flag_good_qty.Text = ""
                ElseIf special_function285_status = "" Then
                    lblPallet_flag_scrap_qty.Visible = True
                    txtPallet_flag_scrap_qty.Visible = True
                End If

                progress = "3"


                ' SF99 works from the planned-order grid. It copies the row's card, work order,
                ' part and description, updates the header and jumps to the pallet tab, then exits
                ' without calling load_pallet_flag or any later step.
                If special_function99_status = "active" Then
                    progress = "4"
                    lblPallet_flag_head.Text = tlFensavo.Tl(1349)

                    Dim row = ucPlanned_orders.get_selected_row()

                    progress = "5"
                    If IsNothing(row) Then
                        MsgBox(tlFensavo.Tl(2570), vbExclamation, "Fensavo - eTouch") ' Choose a blank line in order to create a new pallet or left click a pallet in order to edit it.
                        Exit Sub
                    End If
                    progress = "6"
                    strSF99_selected_card = row("card_no")
                    ' A non-empty message from check_cancellationstatus_of_card blocks the pallet
                    ' flag, and the handler exits.
                    If special_function162_status = "active" Then
                        ' Kontrollerar om ordern någon gång varit suspenderad/cancelled
                        Dim strSF162_errmsg As String = check_cancellationstatus_of_card(strSF99_selected_card)
                        If strSF162_errmsg <> "" Then
                            MsgBox(strSF162_errmsg, MsgBoxStyle.Information, StrApp)
                            Exit Sub
                        End If
                    End If
                    progress = "7"
                    strSF99_selected_wo = row("work_order_no")
                    strSF99_selected_part = row("part_no")
                    strSF99_selected_part_description = row("part_description")
                    progress = "8"
                    strDocument_card_no = strSF99_selected_card
                    btnPallet_flag_print.Enabled = True
                    txtPallet_flag_prod_qty.Focus()
                    progress = "9"
                    update_pallet_flag_header(strSF99_selected_wo, strSF99_selected_part, strSF99_selected_part_description)
                    progress = "10"
                    ' op_number is copied only when the grid's table has that column; otherwise
                    ' strLast_op_selected keeps its earlier value.
                    If row.Table.Columns.Contains("op_number") Then
                        strLast_op_selected = row("op_number")
                    End If
                    tabeTouch.SelectTab(tabpPallet)
                    progress = "11"
                    If special_function139_status = "active" Then
                        txtPallet_flag_good_qty.Focus()
                    End If
                    Exit Sub
                End If


                progress = "12"


                ' SF90 with a selected running order whose card slot is set opens frmSF90 modally
                ' with that order's data, after the SF162 check, and then exits.
                If special_function90_status = "active" Then
                    progress = "13"
                    If selected_running <> 0 AndAlso Not IsNothing(r_cardno(selected_running)) Then

                        progress = "14"


                        Dim frmsf90 As New frmSF90
                        ' The SF308 status is passed as a Boolean so frmSF90 gets True only for
                        ' "active".
                        frmsf90.sf308_active = IIf(special_function308_status = "active", True, False)
                        frmsf90.pallet_flag_no = intPallet_flag
                        frmsf90.pallet_flag_printer = strPallet_flag_printer
                        frmsf90.part_no = r_part_no(selected_running)
                        frmsf90.part_description = r_part_description(selected_running)
                        frmsf90.p_order = r_porder(selected_running)
                        frmsf90.card_no = r_cardno(selected_running)
                        frmsf90.machine_id = strMachine_id
                        frmsf90.work_order_no = r_porder(selected_running)
                        If special_function162_status = "active" Then
                            ' Kontrollerar om ordern någon gång varit suspenderad/cancelled
                            Dim strSF162_errmsg As String = check_cancellationstatus_of_card(r_cardno(selected_running))
                            If strSF162_errmsg <> "" Then
                                MsgBox(strSF162_errmsg, MsgBoxStyle.Information, StrApp)
                                Exit Sub
                            End If
                        End If

                        frmsf90.ShowDialog()
                        Exit Sub

                    Else
                        ' With no usable running order and SF245 inactive, the order tab asks for
                        ' a line, and the historical tab shows a six-second message; both exit.
                        ' With SF245 active, the handler falls through to the normal path.
                        If special_function245_status = "" Then ' Kan inte välja lämplig rad från andra fliken, pop-up helt enkelt.
                            If tabeTouch.SelectedTab.Name = "tabpOrder" Then
                                MsgBox(tlFensavo.Tl(1156), MsgBoxStyle.Exclamation, "Fensavo - eTouch") 'Select a line that requires a supply of substances            
                                Exit Sub
                            ElseIf tabeTouch.SelectedTab.Name = "tabpHistorical_orders" Then
                                If special_function90_status = "active" Then
                                    show_three_second_message(tlFensavo.Tl(5355), Me.ParentForm, Nothing, 6) 'Pallflagg gäller inte för historiskt utskrift
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                End If


                progress = "15"


                ' SF71 text is fetched for running slot 1, not the selected slot, and split on
                ' ";". For example "A;B;C" gives three labelled lines. Fewer than three parts
                ' throw, and the outer Catch logs the error with progress 16.
                If special_function71_status = "active" Then
                    progress = "16"
                    strSF71_return = objws.fensavo_get_sf71_text(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1))
                    strSF71 = divide(strSF71_return, ";")
                    strSF71_return = tlFensavo.Tl(1181) & " " & LCase(tlFensavo.Tl(581)) & " : " & strSF71(0) & vbCrLf  'Information
                    strSF71_return += tlFensavo.Tl(574) & " " & tlFensavo.Tl(1804) & " : " & strSF71(1) & vbCrLf
                    strSF71_return += tlFensavo.Tl(1805) & " : " & strSF71(2) & vbCrLf
                    txtSF71.Text = strSF71_return
                    gbpSF71.Visible = True
                Else
                    gbpSF71.Visible = False
                End If

                progress = "17"


                ' The service object is replaced before the web calls below when the proxy is in
                ' use.
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                progress = "18"


                If btnPallet_flag_print.Enabled = False Then
                    btnPallet_flag_print.Enabled = True
                End If


                progress = "19"

                ' A forced running-order choice overrides whatever slot was selected.
                If bolChoose_running_orders Then
                    selected_running = intChoose_running_orders
                End If

                progress = "20"

                ' With nothing selected at all, a missing r_next_card_no array aborts with a
                ' message and show_tab(False). An array whose upper bound is 1 with a non-empty
                ' slot 1 means there is exactly one running order, which is picked automatically.
                If selected_running = 0 And selected_planned = 0 And strLast_card_no_selected = "" Then
                    If IsNothing(r_next_card_no) Then
                        MsgBox(tlFensavo.Tl(3146) & ", " & tlFensavo.Tl(3147), MsgBoxStyle.Exclamation, "Fensavo - eTouch") ' There is no running/planned orders to log on to, select a planned order and try again or contact support.
                        show_tab(False)
                        Exit Sub
                    ElseIf UBound(r_next_card_no) = 1 AndAlso r_next_card_no(1) <> "" Then
                        selected_running = 1
                    End If
                End If


                progress = "21"
                If special_function90_status <> "active" Then
                    If StrCompany_id = "5059" Then
                        ' This is a string comparison, not a numeric one, so an empty slot ("" is
                        ' less than "0") skips the next-pg lookup.
                        If r_next_card_no(selected_running) > "0" Then
                            strNext_pg = objws.fensavo_get_next_pg(StrCompany_id, StrCompany_key, r_cardno(selected_running))
                            ' The 999-value for specific company should be retuned if this is not the last pallet of the order, otherwise no value should be returned.
                            If strNext_pg <> "999" And strNext_pg <> "" Then
                                ' The not-last-pallet case changes the print button caption and
                                ' shows the copies field preset to 1.
                                bolMelletro_special_pallflagga = True
                                btnPallet_flag_print.Text = tlFensavo.Tl(426)
                                txtNoOfCopies.Visible = True
                                txtNoOfCopies.Text = "1"
                                lblNoOfCopies.Visible = True
                            Else
                                txtNoOfCopies.Visible = False
                                txtNoOfCopies.Text = ""
                                btnPallet_flag_print.Text = tlFensavo.Tl(988)
                                bolMelletro_special_pallflagga = False
                            End If
                        End If
                    ElseIf special_function285_status = "" Then
                        txtPallet_flag_good_machine_responsible.Visible = True
                        lblPallet_flag_machine_responsible.Visible = True
                    End If

                End If

                progress = "22"
                ' Switches the form into pallet mode: the other entry modes are cleared, the
                ' back-to-main tab is locked until the Finally, and tmrControl is toggled off and
                ' on.
                bolPallet = True
                bolScrap_history = False
                bolHistory = False
                bolReg_scrap_manuell = False
                bolEnter_scrap = False
                bolEnter_good = False
                intPallet_no = 0
                back_to_main_tab.Enabled = False
                tmrControl.Enabled = False
                tmrControl.Enabled = True
                bolStopreason_by_group_show = False
                progress = "23"


                ' Single-order mode always uses running slot 1.
                If bolMulti_orders = False Then
                    selected_running = 1
                End If

                progress = "24"

                If selected_running = 1 Then ' v 2.0.0.13
                    intPallet_no = 1
                End If
                If selected_running = 2 Then ' v 2.0.0.13
                    intPallet_no = 2
                End If

                ' Any positive slot becomes the pallet number and is stored as the chosen running
                ' order, so the two checks above give the same result. For example,
                ' selected_running 3 gives intPallet_no 3.
                If selected_running > 0 Then ' v 2.0.0.13
                    intChoose_running_orders = selected_running
                    intPallet_no = selected_running
                End If


                ' A forced choice wins over the slot derived above.
                If bolChoose_running_orders Then
                    intPallet_no = intChoose_running_orders
                End If


                progress = "25"
                ' With no pallet number and no last card, the selected planned line is used. If
                ' none is selected either, only a warning is shown, and the block at 348 is then
                ' skipped.
                If intPallet_no = 0 And strLast_card_no_selected = "" Then

                    If (selected_planned = 0) Then
                        MsgBox(tlFensavo.Tl(3681) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628)) ' Can not create a pallet without a running order ?
                    Else
                        intPallet_no = selected_planned
                    End If
                End If

                progress = "26"
                ' Pallet loading runs only when a pallet number or a last-selected card exists.
                If intPallet_no > 0 Or strLast_card_no_selected <> "" Then
                    progress = "26_1"

                    If special_function162_status = "active" Then
                        progress = "26_2"
                        ' The cancellation check uses the last card, or the last part number when
                        ' no card is set.
                        Dim strSF162_errmsg As String = check_cancellationstatus_of_card(IIf(strLast_card_no_selected = "", strLast_part_no_selected, strLast_card_no_selected)) ' Kontrollerar om ordern någon gång varit suspenderad/cancelled
                        progress = "26_3"
                        If strSF162_errmsg <> "" Then
                            MsgBox(strSF162_errmsg, MsgBoxStyle.Information, StrApp)
                            Exit Sub
                        End If
                        progress = "26_4"
                    End If

                    progress = "26_5"
                    Try
                        ' Errors from load_pallet_flag are logged with the "(1)" marker and
                        ' progress 26_5, and the handler carries on.
                        load_pallet_flag()
                    Catch ex As Exception
                        logg("errors occurred in print_menu_pallet_flag (1), message : " & ex.Message & vbCrLf & "Progress : " & progress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try

                    progress = "26_6"
                    If bolPallet_print_aborted Then
                        Exit Sub
                    End If
                    progress = "26_7"
                    btnPallet_flag_print.Enabled = True
                    progress = "26_8"
                    ' If both SF19 and SF199 are active, the SF199 value wins because it is
                    ' fetched last. Both calls use r_part_no at selected_running.
                    If special_function199_status = "active" Or special_function19_status = "active" Then
                        progress = "26_9"
                        If special_function19_status = "active" Then
                            strNoOfPallets = objws.fensavo_get_suggested_pallet_qty_Monitor(r_part_no(selected_running))
                        End If

                        progress = "26_10"
                        If special_function199_status = "active" Then
                            strNoOfPallets = objws.fensavo_get_SF199_suggested_qty(StrCompany_id, StrCompany_key, r_part_no(selected_running), "")
                        End If

                        progress = "26_11"
                        ' A non-numeric reply throws, and the outer Catch logs it, so nothing
                        ' after this point runs.
                        If IsNumeric(strNoOfPallets) = False Then
                            progress = "26_12"
                            Throw New Exception("Errors occurred when calling fensavo_get_suggested_pallet_qty_Monitor from print_menu_pallet_flag_Click, check ws-log for more information.")
                        Else
                            progress = "26_13"
                            ' A negative suggestion is clamped; for example "-5" becomes "0", and
                            ' the same value fills both the produced and good quantity fields.
                            If CInt(strNoOfPallets) < 0 Then strNoOfPallets = 0 ' Don't go into overprodcuction
                        End If

                        progress = "26_14"
                        txtPallet_flag_prod_qty.Text = strNoOfPallets

                        progress = "26_15"
                        txtPallet_flag_good_qty.Text = strNoOfPallets
                        progress = "26_16"
                        progress = "26_17"
                    End If


                    progress = "26_18"
                    tabeTouch.SelectTab(tabpPallet)
                    progress = "26_19"
                    ' With SF13 active and SF139 inactive, focus goes to scrap first; later focus
                    ' calls in the handler can move it again.
                    If special_function13_status = "active" And special_function139_status = "" Then
                        progress = "26_20"
                        txtPallet_flag_scrap_qty.Focus() ' Scrap quantity = 0
                        progress = "26_21"
                    End If
                    StrEmployee = ""
                End If

                progress = "27"
                ' Focus is set several times below (SF13, SF210, SF313), and the last applicable
                ' call decides where the cursor ends.
                If special_function285_status = "active" Then
                    txtPallet_flag_prod_qty.Visible = True
                    txtPallet_flag_prod_qty.Focus()
                Else
                    txtPallet_flag_good_qty.Focus()
                End If


                ' The overview timer is switched off here and is not switched back on in this
                ' handler.
                tmrUpdate_overview.Enabled = False

                progress = "28"

                ' SF150 without a stored signature sends the user to the employee tab with
                ' bolSet_SF150 set, so a signature is taken first. With a signature, the
                ' machine-responsible field stays locked; without SF150, it is editable.
                If special_function150_status = "active" And strSF150_signature = "" Then
                    txtPallet_flag_good_machine_responsible.Enabled = False
                    txtEmployee.Text = ""
                    bolSet_SF150 = True
                    tabeTouch.SelectTab("tabpEmployee")
                ElseIf special_function150_status = "active" And strSF150_signature <> "" Then
                    txtPallet_flag_good_machine_responsible.Enabled = False
                Else
                    txtPallet_flag_good_machine_responsible.Enabled = True
                End If


                ' Without SF150, any previous machine-responsible entry is cleared so it is not
                ' reused on the next pallet.
                If special_function150_status <> "active" Then
                    strPallet_flag_good_machine_resp = ""
                    txtPallet_flag_good_machine_responsible.Text = ""
                    txtPallet_flag_good_machine_responsible.Refresh()
                End If


                progress = "29"
                If special_function13_status = "active" Then
                    txtNoOfCopies.Focus()
                End If


                ' SF195 prefills the good quantity from dblSF195_quantity.
                If special_function195_status = "active" Then
                    txtPallet_flag_good_qty.Text = dblSF195_quantity
                End If

                ' SF178 prefills the machine-responsible field from get_SF178_employee_no.
                If special_function178_status = "active" Then
                    txtPallet_flag_good_machine_responsible.Text = get_SF178_employee_no()
                End If

                ' SF210 applies only to company 5087. A "-1" from the helper means the copy count
                ' could not be read, so a message is shown and 4 copies are used.
                If special_function210_status = "active" And StrCompany_id = "5087" Then
                    Dim strNoOfCopies As String = get_SF210_configured_no_of_copies()
                    If strNoOfCopies = "-1" Then
                        MsgBox(tlFensavo.Tl(6686), MsgBoxStyle.Exclamation) 'Kontakta support, ingen väg kan läsas från multitable för utskrift av bilagor.
                        strNoOfCopies = "4"
                    End If
                    txtNoOfCopies.Text = strNoOfCopies
                    txtPallet_flag_prod_qty.Focus()
                End If

                ' SF313 runs last, so its visibility and label changes override those made
                ' earlier. Scrap is preset to 1 and the produced quantity is hidden.
                If special_function313_status = "active" Then 'TOS 13930
                    lblPallet_flag_scrap_qty.Visible = True
                    txtPallet_flag_scrap_qty.Visible = True
                    lblPallet_flag_good_qty.Visible = True
                    txtPallet_flag_good_qty.Visible = True

                    txtPallet_flag_scrap_qty.Text = "1"
                    txtPallet_flag_prod_qty.Visible = False
                    lblPallet_flag_prod_qty.Visible = False
                    txtPallet_flag_good_qty.Focus()
                    lblPallet_flag_scrap_qty.Text = tlFensavo.Tl(6262) 'Unit to be tapped 
                    lblPallet_flag_good_qty.Text = tlFensavo.Tl(5027) ' Unit put up 

                End If

            Catch ex As Exception
                ' Any exception in the preparation steps is logged with the last progress marker,
                ' and the remaining steps are skipped.
                logg("errors occurred in print_menu_pallet_flag, message : " & ex.Message & vbCrLf & "Progress : " & progress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try


        Catch

        Finally
            ' Runs on every exit from this Try, including the early Exit Sub calls, so the print
            ' button and the back-to-main tab never stay locked.
            btnPallet_flag_print.Enabled = True
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' A numeric multitable value is returned as it is, for example "3". An empty value or an
    ''' exception gives "-1", and any other text, for example "abc", gives "1".
    ''' </summary>
    Private Function get_SF210_configured_no_of_copies() As String
        Try
            Dim s As String
            s = get_multitable_value("SF210", "number_of_copies")
            If IsNumeric(s) Then
                Return s
            Else
                If s = "" Then
                    Return "-1"
                End If
            End If
        Catch ex As Exception
            Return "-1"
        End Try

        Return "1"
    End Function


    ''' <summary>
    ''' Clears the quantity fields with scrap set to "0", then fills the produced quantity with the
    ''' service's pallet-flag quantity for this machine, rounded to a whole number. On error it only
    ''' logs, leaving the cleared values.
    ''' </summary>
    Private Sub load_pallet_flag_old()
        Dim dblQty As Double
        txtPallet_flag_good_qty.Text = ""
        txtPallet_flag_prod_qty.Text = ""
        txtPallet_flag_scrap_qty.Text = "0"

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            dblQty = objws.fensavo_get_pallet_flag_qty(StrCompany_id, StrCompany_key, strMachine_id)
            txtPallet_flag_prod_qty.Text = System.Math.Round(dblQty)
        Catch ex As Exception
            logg("Error load_pallet_flag(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
