' Handles the overview page's refresh and machine highlight, an on-screen keypad for entering a
' cavity count, the save that checks that count and starts the selected planned work order, and
' the scrap save. The overview timer reloads the list before it reapplies the highlight, so
' choose_machine_overview works on fresh data. The digit buttons only edit txtCavities.
' btnCavities_save reads it, sets intCavity, and then either switches to another tab or calls
' start_work_order followed by after_start_work_order, depending on which special functions are
' active. btnScrap_save_Click reads lstScrap_reason and scrap_qty, sends the scrap by one of
' several routes, and then updates counters and labels. Both save handlers share back_to_main_tab
' and switch it back on in their Finally blocks.
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.Web
Imports System.Environment
Imports DevExpress.XtraEditors
Imports System.Math
Imports DevExpress.XtraPdfViewer.Localization
Imports System.Net.Mail
Imports MQTTnet
Imports MQTTnet.Server
Imports System.Windows
Imports Message = System.Windows.Forms.Message
Imports System.Security.Cryptography
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    '------------------------------------------------------- overview OPC page --------------------------------------------------------------
    Private Sub choose_machine_overview()
        'Marks the chosen machine with green color in overview OPC screen
        bolChoose = True
        ' bolChoose is set before the Try, so it stays True even if the search or the colouring
        ' throws.
        Try

            ' If AlOverview is empty, the loop body never runs and intChoose keeps whatever value
            ' it had before.
            For d = 0 To AlOverview.Count - 1
                ' A match exits at once, so intChoose keeps the matching index. Each entry checked
                ' before the match resets intChoose to -1, which remains if no entry matches.
                If AlOverview.Item(d).Machine_id = strMachine_id Then
                    intChoose = d
                    Exit For
                Else
                    intChoose = -1
                End If
            Next

            ' a is the AlOverview index shown on the current button, starting from the first entry
            ' on the visible page.
            Dim a As Integer
            a = intShow_first
            ' Controls 96 to 107 are the twelve visible machine buttons. Button b shows entry
            ' intShow_first + (b - 96). For example, with intShow_first = 12 and intChoose = 15,
            ' button 99 turns green and the other eleven turn silver.
            For b = 96 To 107
                If a = intChoose Then
                    ' Refresh and DoEvents repaint the green button at once instead of waiting for
                    ' the loop to finish.
                    AlOverview_control.Item(b).backcolor = Color.Green
                    AlOverview_control.Item(b).refresh()
                    Application.DoEvents()
                    ' Both branches assign the same value, so intChoose ends up equal to the
                    ' matched index whatever the page offset.
                    If intShow_first = 0 Then
                        intChoose = a
                    Else
                        intChoose = a
                    End If
                    bolChoose = True
                Else
                    ' Every button that is not the chosen one is reset to silver, which clears the
                    ' highlight left by a previous tick.
                    AlOverview_control.Item(b).backcolor = Color.Silver
                End If
                a = a + 1
            Next b
        Catch ex As Exception
            ' Errors are only logged. Buttons already recoloured keep their new colour, and the
            ' rest keep their old one.
            logg("Error choose_machine_overview, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    '-------------------------------- UPDATE OVERVIEW STATUSES AND SF65 ------------------------
    Private Sub tmrUpdate_overview_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_overview.Tick
        ' Nothing happens until the application has finished starting, so the timer cannot reload
        ' before the form's state is ready.
        If Not bolApp_started Then Exit Sub
        ' Work is done only while the overview tab is visible. On other tabs the tick does
        ' nothing.
        If tabeTouch.SelectedTab.Name = "tabpOverview" Then
            ' The timer is off during the reload so a further tick cannot start a second reload,
            ' for example while DoEvents in choose_machine_overview processes pending messages.
            tmrUpdate_overview.Enabled = False
            ' The reload runs first so that the highlight is reapplied to the freshly loaded list
            ' and buttons.
            load_overview(1, strDepartment)
            choose_machine_overview()
            tmrUpdate_overview.Enabled = True
        End If
    End Sub

    '-------------------------------- KEY BUTTONS 0 - 9 FOR CAVITIES ENTERY ------------------------
    Private Sub btnCavities_7_Click(sender As Object, e As EventArgs) Handles btnCavities_7.Click
        ' A selected range is replaced by the digit. With no selection, the digit is appended at
        ' the end of the text, not at the caret. Example: "123" with "2" selected (start 1, length
        ' 1) becomes "13", then "173".
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            ' The end position is derived only to recover the selection length for Remove. Remove
            ' works on the current text before Text is reassigned, because reassigning Text clears
            ' the selection.
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "7")
        Else
            txtCavities.Text = txtCavities.Text & "7"
        End If
    End Sub

    ''' <summary>
    ''' Same replace-or-append logic as the "7" key, with the digit "8". All ten digit handlers
    ''' differ only in the character inserted.
    ''' </summary>
    Private Sub btnCavities_8_Click(sender As Object, e As EventArgs) Handles btnCavities_8.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "8")
        Else
            txtCavities.Text = txtCavities.Text & "8"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "4".
    ''' </summary>
    Private Sub btnCavities_4_Click(sender As Object, e As EventArgs) Handles btnCavities_4.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "4")
        Else
            txtCavities.Text = txtCavities.Text & "4"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "9".
    ''' </summary>
    Private Sub btnCavities_9_Click(sender As Object, e As EventArgs) Handles btnCavities_9.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "9")
        Else
            txtCavities.Text = txtCavities.Text & "9"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "5".
    ''' </summary>
    Private Sub btnCavities_5_Click(sender As Object, e As EventArgs) Handles btnCavities_5.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "5")
        Else
            txtCavities.Text = txtCavities.Text & "5"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "6".
    ''' </summary>
    Private Sub btnCavities_6_Click(sender As Object, e As EventArgs) Handles btnCavities_6.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "6")
        Else
            txtCavities.Text = txtCavities.Text & "6"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "1".
    ''' </summary>
    Private Sub btnCavities_1_Click(sender As Object, e As EventArgs) Handles btnCavities_1.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "1")
        Else
            txtCavities.Text = txtCavities.Text & "1"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "2".
    ''' </summary>
    Private Sub btnCavities_2_Click(sender As Object, e As EventArgs) Handles btnCavities_2.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "2")
        Else
            txtCavities.Text = txtCavities.Text & "2"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "3".
    ''' </summary>
    Private Sub btnCavities_3_Click(sender As Object, e As EventArgs) Handles btnCavities_3.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "3")
        Else
            txtCavities.Text = txtCavities.Text & "3"
        End If
    End Sub

    ''' <summary>
    ''' Replace-or-append as for "7", with the digit "0". Leading zeros can be typed, but the save
    ''' check rejects them.
    ''' </summary>
    Private Sub btnCavities_0_Click(sender As Object, e As EventArgs) Handles btnCavities_0.Click
        If Len(txtCavities.SelectedText) > 0 Then
            Dim startPosition As Integer = 0
            Dim endPosition As Integer = 0
            'Get the start/end positions for removal
            startPosition = txtCavities.SelectionStart
            endPosition = txtCavities.SelectionStart + txtCavities.SelectionLength
            'Remove selected text from text box
            txtCavities.Text = txtCavities.Text.Remove(startPosition, endPosition - startPosition)
            'Insert new text to replace removed text
            txtCavities.Text = txtCavities.Text.Insert(startPosition, "0")
        Else
            txtCavities.Text = txtCavities.Text & "0"
        End If
    End Sub

    ''' <summary>
    ''' Clears the whole entry, regardless of any selection.
    ''' </summary>
    Private Sub btnCavities_c_Click(sender As Object, e As EventArgs) Handles btnCavities_c.Click
        txtCavities.Text = ""
    End Sub

    Private Sub btnCavities_cancel_Click(sender As Object, e As EventArgs) Handles btnCavities_cancel.Click
        txtCavities.Text = ""
        ' Turning clear_selectio off and on again restarts its interval from zero, so it fires a
        ' full interval after the cancel.
        show_tab(False)
        clear_selectio.Enabled = False
        clear_selectio.Enabled = True

    End Sub

    Private Sub btnCavities_save_Click(sender As Object, e As EventArgs) Handles btnCavities_save.Click
        ' stop_reason_prev_op carries the start result back from start_work_order. It starts as
        ' "OK" and is then checked for "CANCELLED", "error", "Aborted" and "SF142".
        Dim stop_reason_prev_op As String
        Dim bolSaved As Boolean

        ' bolSaved decides whether the plain start path at the ElseIf bolSaved branch runs, when
        ' special function 6 is not active.
        stop_reason_prev_op = "OK"
        bolSaved = False
        Try

            ' The button is disabled so a second press cannot start the order twice. Every Exit
            ' Sub inside the Try re-enables it, because Exit Sub skips the final enable after End
            ' Try.
            btnCavities_save.Enabled = False
            If IsNumeric(txtCavities.Text) Then
                ' The round trip through CInt accepts only plain whole numbers. "5" passes, while
                ' "05", "2.5" and "5.0" fail because CStr(CInt(...)) gives "5", "2" and "5". A
                ' value too large for Integer throws, which is caught and logged.
                If CDbl(txtCavities.Text) >= 0 And txtCavities.Text = CStr(CInt(txtCavities.Text)) Then
                    ' The range accepted here is 0 to intMax_cavities inclusive.
                    If CDbl(txtCavities.Text) <= intMax_cavities Then
                        intCavity = CInt(txtCavities.Text)
                        If bolStart_order_stop_reason Then
                            ' A start is blocked when no stop reason is set ("-") and the machine
                            ' status is "S". The user is warned and no order is started.
                            If strCurrent_stop_reason = "-" And m_status = "S" Then
                                MsgBox(tlFensavo.Tl(1016), vbExclamation + vbOKOnly, tlFensavo.Tl(611) & " " & tlFensavo.Tl(586))
                                btnCavities_save.Enabled = True
                                Exit Sub
                            End If
                        Else
                            bolSaved = True
                        End If

                        ' Because AndAlso stops evaluation, start_work_order_by_card_no is called
                        ' only when SF7 is active and bolSF7 is set. The SF7 path ends on the SF7
                        ' tab and never reaches start_work_order below.
                        If special_function7_status = "active" And bolSF7 AndAlso start_work_order_by_card_no(Detail_order.Card_no) Then
                            ' The card number is cleared after a successful start, so a repeated
                            ' save does not start the same card again.
                            Detail_order.Card_no = ""

                            ' If a prepare code is set, it becomes the current stop reason and is
                            ' sent to the service. The prepare status is switched on or off
                            ' according to first-piece control. The settings are then saved to the
                            ' machine file so the state survives a restart.
                            If Len(strPrepare_code) > 0 Then
                                strCurrent_stop_reason = strPrepare_code
                                send_stop_reason_webservice(strCurrent_stop_reason, tlFensavo.Tl(6169))
                                last_stop_reason.Text = strPrepare_text
                                If bolFirst_piece_control Then
                                    update_prepare_status("on", "btnCavities_save")
                                    strPrepare_description = strPrepare_text
                                    strNew_prepare_code = ""
                                Else
                                    update_prepare_status("off", "btnCavities_save")
                                End If
                                save_ini_to_machine_file()
                            End If

                            load_runnings_order_SF7()
                            tabeTouch.SelectTab(tabpSF7)
                            txtSF7.Text = ""
                            txtSF7.Focus()
                            btnCavities_save.Enabled = True
                            Exit Sub
                        ElseIf special_function184_status = "active" And strSF184_card_no <> "" Then
                            start_sf184_work_order(strSF184_card_no)
                            btnCavities_save.Enabled = True
                            Exit Sub
                        ElseIf intLocations >= 2 Then
                            load_locations()
                            enable_locations()
                            ' first_planned_order + selected_planned - 1 maps the 1-based row on
                            ' the visible page to the array index. For example,
                            ' first_planned_order 10 with row 3 gives p_porder(12).
                            lblStart_order_location.Text = tlFensavo.Tl(1017) & ": " & p_porder(first_planned_order + selected_planned - 1)
                            tabeTouch.SelectTab(tabpStart_order_location)
                            btnCavities_save.Enabled = True
                            Exit Sub
                        Else
                            ' No special route applied, so the plain start path below is taken.
                            bolSaved = True
                        End If

                        ' SF6 starts the order with the planned unit quantity from the service,
                        ' rather than with the quantity 1 used on the plain path.
                        If special_function6_status = "active" Then

                            'Ask for qty to start
                            Dim dblAmount_to_start As Double = 0
                            Dim startstring As String = ""
                            ' The proxy client replaces objws when bolProxy is set, before the
                            ' planned quantity is requested.
                            If bolProxy Then objws = webservicelocal_proxy()
                            dblAmount_to_start = objws.fensavo_get_unit_qty_planned_order(StrCompany_id, StrCompany_key, p_cardno(first_planned_order + selected_planned - 1))

                            ' When the service returns 0, the user is sent to the SF6 meter tab to
                            ' enter a quantity. Nothing is started here.
                            If dblAmount_to_start = 0 Then
                                txtSF6_meter.Text = ""
                                tabeTouch.SelectTab(tabpSF6)
                                txtSF6_meter.Focus()
                                start_torder.Enabled = True
                                btnCavities_save.Enabled = True
                                Exit Sub
                            End If

                            'start the work order just like the orginal code, start last in order to set right start-date and time
                            If special_function194_status = "active" Then check_SF194_warning(first_planned_order + selected_planned - 1)
                            ' After the call, startstring is checked. "CANCELLED" stops quietly,
                            ' and any value starting with "error" skips the follow-up steps.
                            start_work_order(startstring, 0, True, dblAmount_to_start)
                            If startstring = "CANCELLED" Then
                                btnCavities_save.Enabled = True
                                Exit Sub
                            End If

                            If Not Mid(startstring, 1, 5) = "error" Then
                                If after_start_work_order() Then
                                    clear_selectio.Enabled = True
                                    show_tab(False)
                                End If
                            End If


                            ' The timers and the save button are re-enabled whether or not the
                            ' start succeeded.
                            start_torder.Enabled = True
                            clear_selectio.Enabled = True
                            btnCavities_save.Enabled = True


                        ElseIf bolSaved Then

                            'start the work order just like the orginal code, start last in order to set right start-date and time
                            If special_function194_status = "active" Then check_SF194_warning(first_planned_order + selected_planned - 1)
                            ' The plain start uses a quantity of 1. The result comes back in
                            ' stop_reason_prev_op.
                            start_work_order(stop_reason_prev_op, 0, True, 1)
                            If stop_reason_prev_op = "CANCELLED" Then
                                ' On cancel, the save button is re-enabled and the tab is hidden
                                ' before leaving, because Exit Sub skips the final enable.
                                If btnCavities_save.Enabled = False Then btnCavities_save.Enabled = True
                                show_tab(False)
                                Exit Sub
                            End If

                            ' Success means the result does not start with "error" or "Aborted"
                            ' and is not exactly "SF142".
                            If Not Mid(stop_reason_prev_op, 1, 5) = "error" And Not Mid(stop_reason_prev_op, 1, 7) = "Aborted" And Not stop_reason_prev_op = "SF142" Then

                                If after_start_work_order() Then
                                    clear_selectio.Enabled = True
                                    ' With first-piece control on, the current tab stays;
                                    ' otherwise the order tab is shown.
                                    If bolFirst_piece_control Then
                                    Else
                                        tabeTouch.SelectTab(tabpOrder)
                                    End If
                                End If
                                ' The operation card is printed for strCard_no_started_order only
                                ' when automatic printing is on, after the start has succeeded.
                                If bolAutomatic_print_op_card Then
                                    print_op_card(strCard_no_started_order, "", "", "", "", 0, "")
                                End If

                                ' The entry is cleared only after a successful start. On failure,
                                ' the typed value stays for another try.
                                txtCavities.Text = ""


                            ElseIf Not stop_reason_prev_op = "Aborted" And Not stop_reason_prev_op = "SF142" Then
                                ' This message shows for "error..." results and for any longer
                                ' text starting with "Aborted", such as "Aborted by user", since
                                ' only the exact values "Aborted" and "SF142" are silent. The
                                ' failure is also logged.
                                MsgBox(tlFensavo.Tl(1197) & " - Start work order - " & tlFensavo.Tl(1023) & " " & tlFensavo.Tl(1022) & stop_reason_prev_op, vbOKOnly + vbExclamation, tlFensavo.Tl(1189))
                                logg("Problem uppstod med webservice 'Start work order' - " & stop_reason_prev_op, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End If
                        End If
                    Else
                        ' Reached when the number is a valid whole number above intMax_cavities.
                        MsgBox(tlFensavo.Tl(1198) & " " & intMax_cavities & "!", vbExclamation + vbOKOnly, tlFensavo.Tl(646))
                    End If
                Else
                    ' Reached for negative values and for text that is not a plain whole number,
                    ' such as "2.5" or "05".
                    MsgBox(tlFensavo.Tl(1199) & " (1-" & intMax_cavities & ")!", vbExclamation + vbOKOnly, tlFensavo.Tl(646))
                End If
            Else
                MsgBox(tlFensavo.Tl(1199) & " (1-" & intMax_cavities & ")!", vbExclamation + vbOKOnly, tlFensavo.Tl(646))
            End If

        Catch ex As Exception
            ' Any exception, including CInt overflow or a failed service call, is only logged. The
            ' save button is then re-enabled after the Try.
            logg("Errors occurred in btnCavities_save.click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' back_to_main_tab is switched back on for every path, including each Exit Sub.
            back_to_main_tab.Enabled = True
        End Try

        btnCavities_save.Enabled = True

    End Sub


    ''' <summary>
    ''' Settings 1 and 2 both show the menu and 0 hides it. Any other value leaves visibility as it
    ''' was.
    ''' </summary>
    Private Sub show_scrap_good()
        'Show scrap_menu
        If intEnter_scrap = 0 Then
            scrap_menu.Visible = False
        ElseIf intEnter_scrap = 1 Then
            scrap_menu.Visible = True
        ElseIf intEnter_scrap = 2 Then
            scrap_menu.Visible = True
        End If

        'Show good_qty menu
        If intEnter_good = 0 Then
            other_menu_good_qty.Visible = False
        ElseIf intEnter_good = 1 Then
            other_menu_good_qty.Visible = True
        ElseIf intEnter_good = 2 Then
            other_menu_good_qty.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Saves one scrap entry for the selected reason and quantity. A reason flagged for text goes
    ''' to the stop-text tab instead of sending. After the send, counters or labels are updated, and
    ''' optional special-function steps follow.
    ''' </summary>
    Private Sub btnScrap_save_Click(sender As Object, e As EventArgs) Handles btnScrap_save.Click
        Dim dbledit_qty_scrap As Double
        Dim bolSend As Boolean
        Dim strscrap_reason As String
        Dim answer As Integer
        Dim strSend_date As String

        ' back_to_main_tab stays off during the save, and the Finally block turns it back on
        ' unless the stop-text tab is shown.
        back_to_main_tab.Enabled = False

        ' Every Exit Sub inside this Try runs the Finally block but skips the timer restart and
        ' the SF123 reset after End Try.
        Try

            ' check_sf115 runs first, before the card fallback and the validations that follow.
            check_sf115()
            ' If no scrap card has been set, the last selected card number is used. An empty last
            ' selection leaves scrap_card as Nothing.
            If scrap_card Is Nothing And strLast_card_no_selected <> "" Then scrap_card = strLast_card_no_selected
            ' Both a reason and a non-empty quantity are required. Either missing shows a message
            ' and sends nothing.
            If lstScrap_reason.SelectedIndex = -1 Then
                MsgBox(tlFensavo.Tl(613) & "!", vbExclamation + vbOKOnly, tlFensavo.Tl(65))
                Exit Sub
            ElseIf scrap_qty.Text = "" Then
                MsgBox(tlFensavo.Tl(864) & " !", vbExclamation + vbOKOnly, tlFensavo.Tl(65))
                Exit Sub
            Else

                'SF228 - Special function to verify that there is enought scrap before inserting edit quantities
                If Val(scrap_qty.Text) < 0 Then
                    If special_function228_status = "active" Then
                        Dim strSF228 As String
                        strSF228 = objws.fensavo_verify_sf228_scrap(StrCompany_id, StrCompany_key, scrap_card, Val(scrap_qty.Text))
                        ' The reply is split on ";". Field 0 must equal "OK", ignoring case.
                        ' Otherwise field 1 chooses which three-second message is shown, and
                        ' nothing is sent.
                        If UCase(divide(strSF228, ";")(0)) <> "OK" Then
                            If divide(strSF228, ";")(1) = "Not enough scrap" Then
                                show_three_second_message(tlFensavo.Tl(5105), ParentForm, New System.Drawing.Point(400, 200), 3)
                            Else
                                show_three_second_message(tlFensavo.Tl(5106), ParentForm, New System.Drawing.Point(400, 200), 3)
                            End If
                            Exit Sub
                        End If
                    End If
                End If

                If special_function245_status = "active" Then
                    ' The work-order record is created only when a planned order is selected. A
                    ' failure is logged but does not stop the save.
                    If selected_planned <> 0 Then
                        If SF245_create_wo_record_if_needed(strLast_card_no_selected, strMachine_id) Then
                            'OK
                        Else
                            logg("btnScrap_save_click, Could not create wo-record for card_no [" & strLast_card_no_selected & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    End If
                End If

                ' Val turns non-numeric text into 0, and a zero quantity skips sending altogether.
                ' Val("12abc") gives 12, so trailing text is ignored.
                If lstScrap_reason.SelectedIndex > -1 And Not Val(scrap_qty.Text) = 0 Then
                    bolScrap_new = True
                    ' scrap_code and scrap_text_flag are read at SelectedIndex + 1, so list row 0
                    ' matches element 1.
                    strscrap_reason = scrap_code(lstScrap_reason.SelectedIndex + 1)
                    dblEdit_qty_scrap = Val(scrap_qty.Text)
                    ' The send time is shifted back by intTime_diff seconds. With intTime_diff =
                    ' 3600, a save at 10:00 is stamped 09:00.
                    strSend_date = date_to_string(DateAdd(DateInterval.Second, -intTime_diff, Now))
                    ' A reason that needs text sends nothing here. The stop-text tab is opened
                    ' with its scrap captions and an empty, focused text box. back_to_main_tab
                    ' stays off because Finally skips it on that tab.
                    If scrap_text_flag(lstScrap_reason.SelectedIndex + 1) Then
                        back_to_main_tab.Enabled = False
                        bolText = False
                        bolScrap_prev_op = False
                        lblStop_text.Text = tlFensavo.Tl(739)
                        gpbStop_text.Text = tlFensavo.Tl(366) & " " & tlFensavo.Tl(65)
                        txtStop_reason_text.Text = ""
                        tabeTouch.SelectTab(tabpStop_text)
                        txtStop_reason_text.Focus()
                    Else
                        If special_function56_status = "active" Then
                            ' Replace swaps a decimal comma for a point. For example, 2.5
                            ' formatted as "2,5" under a comma locale is sent as "2.5".
                            bolSend = objws.fensavo_scrap_by_p_order_3_0(StrCompany_id, StrCompany_key, strMachine_id, p_order_no, Replace(dblEdit_qty_scrap, ",", "."), strscrap_reason, StrEmployee)
                        ElseIf special_function97_status = "active" Then
                            ' For SF97, a non-empty result is shown to the user and counts as
                            ' sent. An empty result leaves bolSend False.
                            StrMessage = make_sf97_scrap(strscrap_reason, dblEdit_qty_scrap, "")
                            If Not StrMessage = "" Then
                                MsgBox(StrMessage, vbInformation, "Fensavo - eTouch")
                                bolSend = True
                            End If
                        Else
                            ' The SF99 card, when one is selected, overrides scrap_card, and the
                            ' SF99 selection is then cleared.
                            If special_function99_status = "active" And strSF99_selected_card <> "" Then
                                scrap_card = strSF99_selected_card
                                clear_sf99_variables()
                            End If
                            ' With SF123, the quantity is converted to the order's unit by
                            ' dividing by the factor. For example, 100 with factor 4 sends 25. A
                            ' zero factor skips the conversion.
                            If special_function123_status = "active" And bolSF123_scrap_selected = True And Not dblSF123_last_selected_recalc_factor = 0 Then
                                dblEdit_qty_scrap = dblEdit_qty_scrap / dblSF123_last_selected_recalc_factor
                                scrap_card = strLast_card_no_selected
                            End If

                            '----- SF108 - Special function to scrap along with parent orders  -------
                            bolSend = send_scrap_reason_WS(scrap_card, strscrap_reason, Replace(dblEdit_qty_scrap, ",", "."),
                                                           strSend_date, "", "", False, strLast_wo_selected, strLast_op_selected, strLast_ManufactOrderLineNo, "", "btnScrap_save_click")

                        End If
                        ' The send result and the values that decide the counter update below are
                        ' logged.
                        logg("frmeTouch.vb, btnScrap_save_click : bolSend = " & bolSend.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")

                        If bolSend Then
                            logg("frmeTouch.vb, btnScrap_save_click : selected_running = [" & selected_running.ToString() & "], intChoose_running_orders = [" & intChoose_running_orders.ToString() & "] ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            ' The counter or the labels are updated only when the first running
                            ' order is the one selected.
                            If selected_running = 1 Or intChoose_running_orders = 1 Then
                                logg("frmeTouch.vb, btnScrap_save_click : special_function8_status = [" & special_function8_status.ToString() & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                If special_function8_status = "active" Then
                                    answer = MsgBox(tlFensavo.Tl(1190), vbYesNo, tlFensavo.Tl(65))
                                    logg("frmeTouch.vb, btnScrap_save_click : intAnswer = " & IIf(answer = 6, "Yes", "No"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    ' A reply of 6 is Yes. The scrap, converted to machine cycles,
                                    ' is added to the stored count. Round uses banker's rounding,
                                    ' so 10 scrap with factor 4 gives 2.5 and adds 2.
                                    If answer = 6 Then
                                        logg("frmeTouch.vb, btnScrap_save_click before assigning dblFull_D0_count_prev : dblFull_D0_count_prev = " & dblFull_D0_count_prev.ToString() & ", scrap_quantity = " & dblEdit_qty_scrap.ToString() & ", dblCycle_recalc_factor = " & dblCycle_recalc_factor.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                        dblFull_D0_count_prev += (Round(dblEdit_qty_scrap / dblCycle_recalc_factor, 0))
                                        dblFull_D0_count_prev_temp = dblFull_D0_count_prev
                                        ' The new count is written to the database right after it
                                        ' is changed in memory.
                                        save_full_D0_count_to_db()
                                        logg("frmeTouch.vb, btnScrap_save_click after assigning dblFull_D0_count_prev : dblFull_D0_count_prev = " & dblFull_D0_count_prev.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    End If
                                Else
                                    ' Without SF8, the scrap and good-quantity labels are
                                    ' refreshed from the current totals, and the machine manual
                                    ' quantity is set to the good quantity.
                                    Lbl_order_scrap.Text = SF58_format(dblTotal_scrap_qty, False)
                                    dblMachine_manual_qty = dblGood_qty
                                    lbl_prod_qty_order.Text = alternative_unit_recalc_factor_adjusted_qty(dblGood_qty, False)
                                    lblScrap_good_qty.Text = lbl_prod_qty_order.Text
                                End If
                            End If
                            ' After a successful send, the quantity and reason are cleared. So at
                            ' the history check below, SelectedIndex is -1 and scrap_text_flag(0)
                            ' is read.
                            scrap_qty.Text = ""
                            lstScrap_reason.SelectedIndex = -1
                        Else
                            ' The generic failure message is shown when SF124 is not set.
                            ' Otherwise a fixed message says the order is not started on the
                            ' previous operation.
                            If special_function124_status = "" Then
                                MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), vbExclamation + vbOKOnly, tlFensavo.Tl(65))
                            Else
                                MsgBox("Kassationsregistrering misslyckades. Order är inte startad på föregående operation.", vbInformation + vbOKOnly, "Fensavo - eTouch")
                            End If
                        End If
                    End If
                End If
            End If

            'Open Special function 53 scrap by part structure if activated, and send parameters
            If special_function53_status = "active" Then
                ' The scrap-by-structure dialog opens only for ERP connection type "1". It gets
                ' the last selected card and the scrap quantity as its multiplier, which is 0 if
                ' no scrap was sent in this call.
                If strErp_connection_type = "1" Then
                    Dim frmScrap_structure As New frmScrap_by_part_structure
                    frmScrap_structure.Card_no = strLast_card_no_selected
                    frmScrap_structure.Connection_type = strErp_connection_type
                    frmScrap_structure.Scrap_multiplier = dblEdit_qty_scrap
                    frmScrap_structure.Machine_id = strMachine_id
                    frmScrap_structure.ShowDialog()
                    ' A form shown with ShowDialog is not disposed on close, so it is disposed
                    ' here.
                    frmScrap_structure.Dispose()
                Else
                    MsgBox(tlFensavo.Tl(1641) & "53 " & tlFensavo.Tl(1642) & tlFensavo.Tl(1643) & ".", vbExclamation, "eTouch")
                End If
            End If

            If special_function99_status = "active" Then
                ' With SF99, a work-order record is created if needed. Any result other than "OK"
                ' is only logged.
                If create_wo_record_if_needed(sf99_selected_row, strMachine_id) <> "OK" Then
                    logg("Failed starting/stopping order when reporting good_qty ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If

            ' With SF72, the tab is hidden after every save attempt that gets this far.
            If special_function72_status = "active" Then
                show_tab(False)
            End If

            ' History reload is skipped when the reason needs text, because that path is still
            ' waiting for input on the stop-text tab.
            If bolReload_history And Not scrap_text_flag(lstScrap_reason.SelectedIndex + 1) Then
                ' The event passes the card just scrapped, and the order view is then shown again.
                ' The flag is cleared so the reload happens once.
                RaiseEvent Historical_orders_reload_needed(scrap_card)
                other_menu_show_order_Click(Nothing, Nothing)
                bolReload_history = False
                Application.DoEvents()
            End If

        Catch ex As Exception
            ' Any exception is logged and reported to the user as a failed scrap registration.
            logg("Errors occurred in btnScrap_save, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), vbExclamation + vbOKOnly, tlFensavo.Tl(65))
        Finally
            ' back_to_main_tab is switched back on unless the stop-text tab is open, because that
            ' tab still needs the user's text.
            If tabeTouch.SelectedTab IsNot tabpStop_text Then back_to_main_tab.Enabled = True
        End Try

        ' Turning tmrControl off and on restarts its interval from zero.
        tmrControl.Enabled = False
        tmrControl.Enabled = True

        'SF123 scrap multiple orders
        strSF123_card = ""
        bolSF123_scrap_selected = False
    End Sub


End Class
