' Runs the batch tab of the touch form, where the operator enters a batch number, quantity and
' supplier through on-screen keys and then saves or cancels. batch_menu_Click works out which
' running order the batch belongs to and stores it in intBatch_running, a 1-based index into
' r_cardno and the r_batch_ arrays. It may hand control to a special-function form instead, and
' otherwise fills the current-batch labels and selects tabpBatch. btnBatch_save_Click uses the
' same index, may first validate the batch with the web service, then restarts the order with the
' new batch or only records the batch on it. Save and cancel both leave through show_tab and
' restart tmrControl, which the menu handler stopped.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    'Declares for data card and data card selection

    Dim strFokus As String ' om en av textboxarna utan knapp fokuserad på skärmen
    ''' <summary>
    ''' Compared with "active" in btnBatch_save_Click; only then is the typed batch number validated
    ''' by the web service before anything is stored.
    ''' </summary>
    Dim special_function108_status As String
    ''' <summary>
    ''' Compared with "active" in batch_menu_Click, where it sends the batch button to the trace
    ''' form instead of the batch tab.
    ''' </summary>
    Dim special_function247_status As String
    ''' <summary>
    ''' Keys of the batch tab's on-screen keyboard; the shift handler rewrites the text of each one
    ''' to switch between lower and upper case.
    ''' </summary>
    Dim colButton_batch As Collection
    ''' <summary>
    ''' 1-based index of the running order whose batch is shown and saved; it indexes r_cardno,
    ''' r_porder and the r_batch_ arrays, and row intBatch_running - 1 of dsOrders. It is not reset
    ''' between calls.
    ''' </summary>
    Dim intBatch_running As Integer
    ''' <summary>
    ''' Batch quantity per running order, indexed like r_batch_no; the save path writes it back
    ''' after updating the server.
    ''' </summary>
    Dim r_batch_qty() As Double
    Dim r_batch_supplier() As String
    ''' <summary>
    ''' Rest quantity per running order, kept as text and shown as it stands in lblBatch_rest_qty.
    ''' </summary>
    Dim r_batch_rest_qty() As String

    Private Sub btnBatch_shift_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles btnBatch_shift.Click
        ' The Q key acts as the case indicator: while it reads "Q" every key is lowered, otherwise
        ' every key is raised, so repeated presses toggle the case.
        If btnBatch_q.Text = "Q" Then
            For Each button In colButton_batch
                button.Text = LCase(button.Text)
            Next
        Else
            For Each button In colButton_batch
                button.Text = UCase(button.Text)
            Next
        End If
    End Sub

    Private Sub btnBatch_clear_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles btnBatch_clear.Click
        ' strFokus names the text box the keyboard last wrote to, and only that box is emptied;
        ' any other value resets strFokus to empty so no box stays targeted.
        Select Case strFokus
            Case "Batch no"
                txtBatch_batch_no.Text = ""
            Case "Batch qty"
                txtBatch_batch_qty.Text = ""
            Case "Batch supplier"
                txtBatch_batch_supplier.Text = ""

            Case Else
                strFokus = ""
        End Select
    End Sub

    Private Sub batch_menu_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles batch_menu.Click
        ' Clears the other screen modes so the shared tab logic does not treat the batch screen as
        ' pallet, scrap, history or good entry.
        bolPallet = False
        bolScrap_history = False
        bolHistory = False ' Tell show_tab_changed to show running orders screen in the good colums and not the history
        bolReg_scrap_manuell = False
        bolEnter_scrap = False
        bolEnter_good = False
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        ' tmrControl stays stopped while the batch tab is open; save and cancel switch it on
        ' again.
        tmrControl.Enabled = False
        bolStopreason_by_group_show = False

        'If special_function 278 is active, show sf 278.
        Try
            ' Special function 278 takes over the batch button completely; any error while
            ' checking it is swallowed and the normal flow continues.
            If special_function278_status = "active" Then
                show_sf_278_form(False)
                Exit Sub
            End If
        Catch ex As Exception


        End Try

        Try
            Try
                'Special function 247 starts the trace functionality from the batch button.
                If special_function247_status = "active" Then
                    ' Trace needs both a selected card and a work order; without either, a
                    ' three-second message is shown and nothing opens.
                    If strLast_card_no_selected = "" Or strLast_wo_selected = "" Then
                        show_three_second_message(tlFensavo.Tl(3808), ParentForm, Nothing, 3)
                        Exit Sub
                    End If
                    show_sf247_form(strLast_card_no_selected, strLast_wo_selected, "TRACE")
                    Exit Sub
                End If
            Catch ex As Exception
                logg("batch_menu_Click : Errors occurred when trying to handle SF247, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            ' r_cardno is Nothing when no batch card is connected to the machine, so the user is
            ' warned and the tab does not open.
            If r_cardno Is Nothing Then
                MsgBox(tlFensavo.Tl(580) & " " & LCase(tlFensavo.Tl(452)), MsgBoxStyle.Exclamation, StrApp)
                Exit Sub ' Inget batchkort kopplat till maskinen.
            End If

            ' read running order-cards
            read_running_orders(0, False)

            ' må vara ett kort per maskin
            If bolMulti_orders = False Then ' Machine don't work with multi orders
                ' The order index is resolved in sequence and later checks win. Single-order
                ' machines use order 1, selected_running 1 or 2 maps straight across, a choice
                ' from the running-order menu overrides that, and a card array with upper bound 1
                ' forces order 1. Example: multi orders on, selected_running 2,
                ' bolChoose_running_orders True with intChoose_running_orders 3 and more than one
                ' card gives 3.
                selected_running = 1
                intBatch_running = 1
            End If
            ' Read orders from todays_running_cards
            If selected_running = 1 Then
                intBatch_running = 1
            End If

            If selected_running = 2 Then
                intBatch_running = 2
            End If

            If bolChoose_running_orders = True Then ' Choosen from running order card menu
                intBatch_running = intChoose_running_orders
            End If

            If UBound(r_cardno) = 1 Then
                intBatch_running = 1
                selected_running = 1
            End If

            ' Because the field is not reset, with no match it keeps the value from an earlier
            ' call; it is below 1 only before any order has been resolved.
            If intBatch_running < 1 Then
                MsgBox(tlFensavo.Tl(5956), MsgBoxStyle.Exclamation, tlFensavo.Tl(944)) '"Kommande eller restorder finns ej i listan!",MsgBoxStyle.Exclamation, Tl(944)
                Exit Sub
            End If

            ' Special function 244 replaces the batch tab with a scanning form, but only after an
            ' order index exists.
            If special_function244_status = "active" Then
                show_sf_244_scanning_form()
                Exit Sub
            End If

            If Not IsNothing(r_cardno) Then ' BATCH CARD ON MACHINE
                ' With special function 17 the operator is first asked whether the current roll is
                ' finished. Yes marks the batch empty on the server; No subtracts the quantity
                ' consumed on this order's p_order from the batch.
                If special_function17_status = "active" Then
                    If Not IsNothing(r_batch_no(intBatch_running)) And Trim(r_batch_no(intBatch_running)) <> "" Then
                        Dim intAnswer As MsgBoxResult = MsgBox("Är nuvarande rulle " & r_batch_no(intBatch_running).ToString & " slut?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Är rullen slut")

                        ' With a proxy configured, the web service object is recreated before it
                        ' is called.
                        If BolProxy = True Then
                            objws = webservicelocal_proxy()
                        End If

                        If intAnswer = MsgBoxResult.Yes Then
                            If UCase(objws.fensavo_set_batch_empty_3_0_S(StrCompany_id, StrCompany_key, r_batch_no(intBatch_running).ToString)) = "OK" Then
                                'Set batch to Empty
                            Else
                                MsgBox("Kunde ej sätta batch " & r_batch_no(intBatch_running).ToString & " till att vara tom." & vbNewLine & "Se webservicelogg för ytterligare information.", , "Kunde ej uppdatera batch.")
                            End If
                        Else
                            Dim consumed_qty As Double = 0
                            If Not IsNothing(r_cardno(intBatch_running)) And Not IsNothing(r_porder(intBatch_running)) Then
                                ' dsOrders rows are 0-based while the arrays are 1-based, so order
                                ' 2 reads its p_order from row 1.
                                consumed_qty = objws.fensavo_get_consumed_qty_by_p_order(StrCompany_id, StrCompany_key, r_cardno(intBatch_running), dsOrders.Tables(0).Rows(intBatch_running - 1)("p_order").ToString)

                                If UCase(objws.fensavo_subtract_from_batch_3_0_S(StrCompany_id, StrCompany_key, r_batch_no(intBatch_running).ToString, consumed_qty)) = "OK" Then
                                    'ok do nothing
                                Else
                                    MsgBox("Kunde inte minska batchen " & r_batch_no(intBatch_running).ToString & " med förbrukat antal, kontrollera ws-logg för ytterligare information.", MsgBoxStyle.Exclamation, "Kunde inte minska batch med förbrukat antal.")
                                End If
                            Else
                                MsgBox("Inget körningsnummer (p_order_no) kunde hittas, kan inte rapportera batch förbrukning.", MsgBoxStyle.Critical, "Kan inte rapportera batch-förbrukning.")
                            End If
                        End If
                    End If
                End If

                ' Running orders are read again so the labels show the server's values after any
                ' consumption report above.
                If (selected_running > 0 Or intChoose_running_orders > 0) And intBatch_running > 0 Then

                    read_running_orders(0, False)

                    ''' Enable or not tabpage for batch change ? ''''''''''''
                    txtBatch_batch_no.Text = ""
                    txtBatch_batch_qty.Text = ""
                    txtBatch_batch_supplier.Text = ""

                    ' An empty batch number means the order has no batch yet, so the labels show
                    ' their captions only.
                    If r_batch_no(intBatch_running) <> "" Then
                        lblBatch_no.Text = tlFensavo.Tl(1243) & ": " & r_batch_no(intBatch_running)
                        lblBatch_qty.Text = tlFensavo.Tl(1244) & ": " & CStr(r_batch_qty(intBatch_running))
                        lblBatch_lev.Text = tlFensavo.Tl(781) & ": " & r_batch_supplier(intBatch_running)
                        lblBatch_rest_qty.Text = tlFensavo.Tl(1245) & ": " & r_batch_rest_qty(intBatch_running)
                    Else
                        lblBatch_no.Text = ""
                        lblBatch_no.Text = tlFensavo.Tl(1243) & ": "
                        lblBatch_qty.Text = tlFensavo.Tl(1244) & ": "
                        lblBatch_lev.Text = tlFensavo.Tl(781) & ": "
                        lblBatch_rest_qty.Text = tlFensavo.Tl(1245) & ": "
                    End If

                    tabeTouch.SelectTab(tabpBatch)
                    txtBatch_batch_no.Focus()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in batch_menu.click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


        ' Stops tmrUpdate_overview on every path that reaches the end, including errors caught
        ' above, but not after the early Exit Sub returns.
        tmrUpdate_overview.Enabled = False

    End Sub

    Private Sub btnBatch_save_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles btnBatch_save.Click
        Dim bolNewBatch As Boolean
        Dim bolNewBatchStart As Boolean = True
        ' The button stays disabled while the save runs, so a second press cannot start another
        ' save; each exit path enables it again.
        btnBatch_save.Enabled = False

        Try
            'Check there is a empty batch on the machine and if that batch is valid.
            If special_function108_status = "active" Then
                Dim strSplit(2) As String
                Dim strValidated As String
                ' The validation reply is split at ":" and only its first part, a status code, is
                ' used. Codes 1 to 4, 99 and any unlisted code each show a warning, enable the
                ' button again and stop the save.
                strSplit = divide(objws.fensavo_validate_batch_16_1_32(StrCompany_id, StrCompany_key, txtBatch_batch_no.Text, r_cardno(1), strErp_connection_type), ":")
                strValidated = strSplit(0)
                ' What is a valid batch0=not valid, 1=Not in use, 2=In use, 3=Not avaiable, 4=Wrong order no, 5=Batch not found, 99=Unknown return code from fensavo_get_batch_information_3_0_S
                Select Case strValidated
                    Case "0" 'not valid
                    Case "1" 'Not in use

                        big_warning(tlFensavo.Tl(1402), True)
                        btnBatch_save.Enabled = True
                        Exit Sub

                    Case "2" 'In use
                        big_warning(tlFensavo.Tl(2884), True) ' Valt batch finns redan i maskinen, välj ett annat batch.
                        btnBatch_save.Enabled = True
                        Exit Sub


                    Case "3" 'Not avaiable
                        big_warning(tlFensavo.Tl(2885), True) ' Valt batch är ej tillgängligt, välj ett annat batch.
                        btnBatch_save.Enabled = True
                        Exit Sub
                    Case "4" 'Wrong order no
                        big_warning(tlFensavo.Tl(2885), True) ' Valt batch är ej tillgängligt, välj ett annat batch.
                        btnBatch_save.Enabled = True
                        Exit Sub
                    Case "99"
                        big_warning(tlFensavo.Tl(4001), True) ' Valt batch är inte en existerande batch.
                        btnBatch_save.Enabled = True
                        Exit Sub
                    Case Else
                        big_warning(tlFensavo.Tl(2886) & ", " & tlFensavo.Tl(2887), True)
                        btnBatch_save.Enabled = True
                        Exit Sub
                End Select
            End If

            ' All three fields must be filled and the quantity must be numeric; otherwise the
            ' warning below is shown and nothing is saved.
            If txtBatch_batch_no.Text <> "" And txtBatch_batch_supplier.Text <> "" And txtBatch_batch_qty.Text <> "" And IsNumeric(txtBatch_batch_qty.Text) Then
                'Batch change, save it.

                Dim strBatch_no As String = txtBatch_batch_no.Text
                ' Dashes become slashes before the comparison and storage below, so "A-1" is
                ' stored and compared as "A/1".
                strBatch_no = Replace(strBatch_no, "-", "/")
                Dim strBatch_supplier As String = txtBatch_batch_supplier.Text
                Dim dblBatch_qty As Double = txtBatch_batch_qty.Text
                ' An order without a batch only records the new one. The same number as the
                ' current batch asks for confirmation, where OK restarts the order and Cancel
                ' stops without saving. A different number is treated as a new batch and restarts
                ' the order.
                If r_batch_no(intBatch_running) = "" Then
                    bolNewBatch = False
                Else
                    If strBatch_no = r_batch_no(intBatch_running) Then

                        If MsgBox(tlFensavo.Tl(1246) & ", " & tlFensavo.Tl(1247) & "?", MsgBoxStyle.OkCancel, tlFensavo.Tl(944)) = MsgBoxResult.Ok Then
                            bolNewBatch = True
                            bolNewBatchStart = True
                        Else

                            bolNewBatchStart = False
                        End If
                    Else
                        bolNewBatch = True

                    End If
                End If
                If bolNewBatchStart = True Then
                    If bolNewBatch = True Then
                        ' restart_order replies with text. "OK" means the order was restarted, so
                        ' the running-order and card-total screens are rebuilt from fresh data.
                        ' Any reply whose first five characters are not "error" also sends the new
                        ' quantity as the machine's remaining batch quantity.
                        Dim sqty_next_cot As String = restart_order(strBatch_no, dblBatch_qty, strBatch_supplier, intBatch_running)
                        If sqty_next_cot = "OK" Then
                            read_running_orders(0, False)

                            empty_running_orders_list_screen()
                            fill_running_order_screen()
                            empty_card_total_screen()
                            load_card_total(Nothing)
                            fill_card_total()
                        End If

                        If Mid(sqty_next_cot, 1, 5) <> "error" Then
                            If BolProxy = True Then
                                objws = webservicelocal_proxy()
                            End If

                            objws.fensavo_update_remaining_batch_qty(StrCompany_id, StrCompany_key, strMachine_id, dblBatch_qty)
                        End If
                    Else

                        ' Records the batch on the server for the order's card, then copies the
                        ' number, quantity and supplier into the local arrays so the tab shows
                        ' them without reading again.
                        Try


                            If BolProxy = True Then
                                objws = webservicelocal_proxy()
                                objws = webservicelocal_proxy()
                            End If

                            If IsNothing(r_cardno(intBatch_running)) And Not IsNothing(r_cardno(intBatch_running)) Then
                                objws.fensavo_update_work_order_batch(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(intBatch_running + 1), strBatch_no, dblBatch_qty, strBatch_supplier)
                                r_batch_no(intBatch_running + 1) = strBatch_no
                                r_batch_qty(intBatch_running + 1) = dblBatch_qty
                                r_batch_supplier(intBatch_running + 1) = strBatch_supplier
                            Else
                                ' A nonzero selected_running replaces the index here. For example,
                                ' order 3 chosen in the menu with selected_running 1 writes to
                                ' order 1.
                                If selected_running <> 0 Then
                                    intBatch_running = selected_running
                                End If
                                objws.fensavo_update_work_order_batch(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(intBatch_running), strBatch_no, dblBatch_qty, strBatch_supplier)
                                r_batch_no(intBatch_running) = strBatch_no
                                r_batch_qty(intBatch_running) = dblBatch_qty
                                r_batch_supplier(intBatch_running) = strBatch_supplier
                            End If

                            objws.fensavo_update_remaining_batch_qty(StrCompany_id, StrCompany_key, strMachine_id, dblBatch_qty)

                        Catch ex As Exception
                            ' Errors here are only logged, and the flow still returns to the main
                            ' tab below.
                            logg("Error btnBatch_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try
                    End If

                    ' Leaves the batch tab and starts tmrControl again, which batch_menu_Click
                    ' stopped.
                    show_tab(False)
                    tmrControl.Enabled = False
                    tmrControl.Enabled = True
                End If
            Else
                MsgBox(tlFensavo.Tl(1248) & " " & tlFensavo.Tl(1249) & ", " & tlFensavo.Tl(1244) & " & " & tlFensavo.Tl(781) & "!",
                       MsgBoxStyle.Exclamation, tlFensavo.Tl(3751))
            End If
        Catch ex As Exception
            logg("Errors occurred in btnBatch_save_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        btnBatch_save.Enabled = True
    End Sub 'frmetouch.btnBatch_save_Click

    ''' <summary>
    ''' Leaves without saving and starts tmrControl again, the same way save does.
    ''' </summary>
    Private Sub btnBatch_cancel_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles btnBatch_cancel.Click
        show_tab(False) ' No Batch change
        tmrControl.Enabled = False
        tmrControl.Enabled = True
    End Sub

End Class
