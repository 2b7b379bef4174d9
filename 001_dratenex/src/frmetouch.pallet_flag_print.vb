' Prints a pallet flag for the order selected on a touch-screen form. One click handler checks the
' entered quantities and operator, reports good and scrap quantities, builds a semicolon-separated
' print string and saves it through a web service, retrying calls that fail. Many
' special_function*_status flags, each read as "active" or "", decide which checks run, which
' document type and string layout is used, and which of two branches does the printing; when SF13
' is active the print repeats once per copy. The handler shares form-level state with the rest of
' the class: the last selected card, work order and part, the running pallet number
' intPallet_flag, and the client objws, whose Timeout it changes and restores. With SF313 active
' the handler calls itself to print a series of labels.
Imports System.Math

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The whole print runs on the UI thread in this order: a block check, choice of document type,
    ''' hand-off for SF109, choice of card, work order and part, employee and batch checks, then
    ''' either the report-and-print branch (SF13 not active) or the per-copy branch (SF13 active),
    ''' then a shared tail that resets inputs and switches tab. Every Exit Sub inside the main Try
    ''' still passes through that Try's Finally, which enables the button again.
    ''' </summary>
    Private Sub btnPallet_flag_print_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_print.Click
        ' strTemp holds the print string that is saved and also logged on error. strTemp_3001
        ' holds the batch number found for the card; it stays Nothing unless the running-orders
        ' lookup below fills it, and Nothing concatenates as "" in every string built from it.
        Dim strCard_no, strWO, strTemp, strWarehouse_location, strTemp_3001 As String
        Dim strPart_no, strPart_desc, strProd_qty, strGood_qty, strScrap_qty As String
        Dim strReturnstring As String
        ' dblOrder_qty_prev is the quantity that is reported, checked against intMax_manual_qty
        ' and tested for being positive. In both branches it is parsed from strProd_qty.
        Dim dblOrder_qty_prev, dblGood_qty_calc, dblScrap_qty As Double
        Dim dtNow As Date
        Dim strTemp_start_time As String
        Dim dtStart_time As Date
        Dim bolEmp As Boolean
        ' The SF21 warehouse loop uses these two flags to stop: the first when a location is
        ' found, the second when the operator declines to keep searching.
        Dim bolWarehouse_ok As Boolean = False
        Dim bolMissingWarehouseLocation As Boolean = False
        ' intTry_counter is shared by the warehouse loop and both save-retry loops. The warehouse
        ' loop relies on this initial 0, and each save loop resets it before it starts.
        Dim intTry_counter As Integer = 0
        Dim strErrormessage As String = ""
        ' bolProceed decides whether the form switches back with show_tab at the end. It is
        ' cleared when SF109 is active, when an update or save reply is not the expected one, or
        ' when the responsible person is missing in the SF13 branch.
        Dim bolProceed As Boolean = True
        ' strDocumentType is a progress marker ("1" to "60", with sub-steps such as "20_3"), not
        ' the printed document type. The outer Catch writes it to the log so an exception can be
        ' placed. The type sent to the save call is strTempDoc_type.
        Dim strDocumentType As String = ""
        Dim strSF240_location As String = ""
        Dim strTempDoc_type As String = ""

        ' The timeout in force on entry is kept here so that the first branch's save loop can put
        ' it back in its Finally after raising it for each attempt.
        Dim intTemporaryTimeOut = objws.Timeout
        Dim bolContinueTrying As Boolean = True
        ' intIsSF207 changes how a save reply is judged. At 0 success is the text "OK". At 1
        ' success is a numeric reply other than -1.
        Dim intIsSF207 As Integer = 0

        ' These three are filled from the work-order row in the SF210/278/279 paths. The SF13
        ' branch passes them to the save call, so without SF210 they reach that call as Nothing.
        Dim strManufacturOrderLineNo As String
        Dim strWork_order_no As String
        Dim strDocumentID As String

        ' Disabling the button first stops a second tap from starting a run in parallel. The
        ' Finally of the main Try and the last statement of the method enable it again.
        btnPallet_flag_print.Enabled = False

        Try
            'Try to check if we have reached pallet flag print limit, based on response received from webservice, given depending on machine id.
            Dim ds_flag_limit_response As New DataSet
            ' The server decides from the machine id whether pallet-flag printing is blocked. A
            ' dataset that ds_is_valid accepts means blocked: the operator gets a three-second
            ' message and the run stops. Exceptions from this call are swallowed, so if the call
            ' fails the print goes ahead.
            ds_flag_limit_response = objws.fensavo_internal_activity_block_pallet_flag(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds_flag_limit_response) Then
                show_three_second_message(tlFensavo.Tl(5921), Me.ParentForm, Nothing, 3)
                btnPallet_flag_print.Enabled = True
                ' This exit lies outside the main Try, so that Try's Finally does not run here,
                ' and the button is enabled by hand on the line above.
                Exit Sub
            End If
        Catch ex As Exception

        End Try
        Try

            If special_function278_status = "active" Then
                ' With SF278 active a separate printout check must pass before anything else
                ' happens. On failure the message is built by putting one translated text into the
                ' "[X]" slot of another, and the run stops before any reporting.
                If check_SF278_pallet_flag_printout() = False Then
                    MsgBox(tlFensavo.Tl(5903).Replace("[X]", tlFensavo.Tl(5902)), MsgBoxStyle.Critical)
                    btnPallet_flag_print.Enabled = True
                    Exit Sub
                End If
            End If

            ' The flag that selects the numeric reply rule comes from SF279, not from a flag of
            ' its own.
            intIsSF207 = IIf(special_function279_status = "active", 1, 0)

            ' Each later IIf overwrites the result when its own condition holds, so the last true
            ' condition wins: SF402, then SF210, then the standard-view ERP case, then SF278,
            ' SF279 and SF249 in falling priority. For example, with SF249 and SF278 both active
            ' the type is "nice_label", and with none active it stays "". IIf evaluates every
            ' argument, which does no harm here because they are constants or the current value.
            strTempDoc_type = IIf(special_function249_status = "active", "pallet_flag_SF249", strTempDoc_type)
            strTempDoc_type = IIf(special_function279_status = "active", "pallet_flag_sf279", strTempDoc_type)
            strTempDoc_type = IIf(special_function278_status = "active", "nice_label", strTempDoc_type)


            ' UCase makes the ERP-name test case-insensitive, and bolUse_std_jeeves_view must also
            ' be True before "operation_card" is chosen.
            strTempDoc_type = IIf(UCase(strErp_system_used) = "JEEVES" AndAlso bolUse_std_jeeves_view, "operation_card", strTempDoc_type)
            strTempDoc_type = IIf(special_function210_status = "active", "nice_label", strTempDoc_type)

            strTempDoc_type = IIf(special_function402_status = "active", "SF402_print", strTempDoc_type)

        Catch ex As Exception

            ' An error while the document type is being chosen is only logged. The run then goes
            ' on with whatever type was set before the error.
            logg("Errors occurred in btnPallet_flag_print_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try


        Try
            btnPallet_flag_print.Enabled = False
            btnPallet_flag_print.Refresh()
            strDocumentType = "1"

            ' dblSF195_quantity is form-level. If the good-qty box does not parse, it is set to 0
            ' and the run does not fail; for example "" or "abc" both give 0. Double.TryParse
            ' follows the current culture, so the decimal separator depends on the machine
            ' settings.
            If Double.TryParse(txtPallet_flag_good_qty.Text, dblSF195_quantity) = False Then
                dblSF195_quantity = 0
            End If

            ' With SF109 active, bolProceed starts False. The closing show_tab is then skipped
            ' unless a later step sets it True, and only the save check in the SF13 branch does
            ' that.
            If special_function109_status = "active" Then

                bolProceed = False

            End If

            If special_function210_status = "active" Then
                ' Under SF210 only the focus moves to the prod-qty box. No value is read here.
                txtPallet_flag_prod_qty.Focus()

            End If

            ' bolSF109 is True only while make_SF109_pallet_print runs. If this handler is entered
            ' again during that call, it skips this block and takes the normal path instead of
            ' handing off a second time. The Exit Sub still reaches the Finally of the main Try.
            If bolSF109 = False And special_function109_status = "active" Then

                bolSF109 = True

                make_SF109_pallet_print()

                bolSF109 = False

                If btnPallet_flag_print.Enabled = False Then
                    btnPallet_flag_print.Enabled = True
                End If

                Exit Sub

            End If

            strDocumentType = "2"

            ' With SF140 active the dates must pass SF140_date_array_is_valid before anything is
            ' reported. The same dtSF140_dates is later passed to every save call.
            If special_function140_status = "active" Then


                If SF140_date_array_is_valid() = False Then
                    MsgBox(tlFensavo.Tl(3123), MsgBoxStyle.Critical, "Fensavo - eTouch")
                    If btnPallet_flag_print.Enabled = False Then
                        btnPallet_flag_print.Enabled = True
                    End If

                    Exit Sub
                End If

            End If

            ' The tab button is turned off and on again in a row, which leaves it enabled.
            back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True

            ' bolMelletro_special_pallflagga forces SF13 on for this run, which sends it into the
            ' per-copy branch below. The shared tail sets SF13 back to "" and clears the flag.
            If bolMelletro_special_pallflagga = True Then
                special_function13_status = "active"

            End If

            btnPallet_flag_print.Enabled = False
            strDocumentType = "3"


            Try
                ' Card, work order and part come from the selected history row when printing from
                ' a historical order, and from the last selected running order otherwise. Any
                ' exception while reading the row is swallowed by the empty Catch. The four
                ' strings then stay Nothing, and VB string comparisons with "" treat Nothing as
                ' equal to "".
                If bolPrint_pallet_flag_from_historical_order = True Then
                    Dim selectedRow As DataRow = CType((ucHistorical_orders.get_selected_rows()(0)), DataRow)
                    ' If no row is selected the run stops with a message before any reporting.
                    If IsNothing(selectedRow) Then
                        MsgBox(tlFensavo.Tl(2570), vbExclamation)
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub
                    End If

                    strCard_no = selectedRow("card_no")
                    strWO = selectedRow("work_order_no")
                    strPart_no = selectedRow("part_no")
                    strPart_desc = selectedRow("part_description")
                Else
                    strCard_no = strLast_card_no_selected
                    strWO = strLast_wo_selected
                    strPart_no = strLast_part_no_selected
                    strPart_desc = strLast_part_desc_selected
                End If

            Catch ex As Exception
            End Try

            strDocumentType = "4"

            ' An SF99 selection replaces whichever source was used above for all four values.
            If special_function99_status = "active" Then
                strCard_no = strSF99_selected_card
                strWO = strSF99_selected_wo
                strPart_no = strSF99_selected_part
                strPart_desc = strSF99_selected_part_description
            End If


            ' If the card is still empty, the last selected card is used.
            ' check_SF113_previous_reportings must then pass for that card, or the run stops. With
            ' no card at all the check is skipped and the run continues.
            If special_function113_status = "active" Then 'Kontrollera att SF109/155 rapporteringen redan gjorts, innan pallflagga tillåts printas.
                If strCard_no = "" Then
                    logg("btnPallet_flag_print : strTemp_card_no = " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    strCard_no = IIf(strLast_card_no_selected <> "", strLast_card_no_selected, "")
                End If

                If strCard_no <> "" Then
                    If check_SF113_previous_reportings(False, strCard_no) = False Then
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub
                    End If
                End If

            End If

            ' The sources cross over: strProd_qty reads the good-qty box and strGood_qty reads the
            ' prod-qty box. Every later check and print string uses these variables, so swapping a
            ' box changes which field it fills.
            strProd_qty = txtPallet_flag_good_qty.Text
            strGood_qty = txtPallet_flag_prod_qty.Text
            strScrap_qty = txtPallet_flag_scrap_qty.Text
            strPallet_flag_good_machine_resp = txtPallet_flag_good_machine_responsible.Text

            ' bolEmp starts True, and only the path below without SF239 can clear it. With SF285
            ' active no employee check runs and bolEmp stays True.
            bolEmp = True


            ' The employee check runs only when SF285 is "". With SF239 active it is skipped as
            ' well: strErrormessage gets a text, but bolEmp stays True.
            If special_function285_status = "" Then

                If special_function239_status = "active" Then
                    strErrormessage = tlFensavo.Tl(5325)

                Else


                    bolEmp = False

                    logg("btnPallet_flag_print : bolEmp before verify_employee inside sf285-block (SF239 NOT active): " & bolEmp.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")


                    ' The check uses the machine id and the typed responsible text. bolEmp becomes
                    ' True only when call_code is 0 and the full-name value in the first row is
                    ' not empty and, once trimmed, is not "5325". For example, a returned name of
                    ' " 5325 " counts as not found, the same as an empty name or a non-zero
                    ' call_code.
                    Dim empresp = verify_employee_eTouch(strMachine_id, txtPallet_flag_good_machine_responsible.Text)

                    If empresp.call_code = 0 Then
                        strErrormessage = get_safe_string(empresp.GetReturnValue.Tables(0).Rows(0).Item("fensavo_full_name"))

                        If strErrormessage <> "" Then

                            If Trim(strErrormessage) <> "5325" Then
                                bolEmp = True

                            Else
                                strErrormessage = tlFensavo.Tl(5325)

                            End If

                        Else
                            strErrormessage = tlFensavo.Tl(5325)

                        End If
                    Else
                        strErrormessage = tlFensavo.Tl(5325)

                    End If


                    logg("btnPallet_flag_print : bolEmp AFTER verify_employee : " & bolEmp.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                End If
            End If

            strDocumentType = "5"

            ' For company ids 5036 and 1001, the batch number of the card is looked up in the
            ' machine's running orders. The first row whose card_no matches supplies strTemp_3001,
            ' with DBNull mapped to "". For other companies strTemp_3001 stays Nothing.
            If StrCompany_id = "5036" Or StrCompany_id = "1001" Then
                strTemp_3001 = ""

                Dim ds_Running_orders As New DataSet

                ds_Running_orders = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, False)
                If ds_is_valid(ds_Running_orders) Then


                    For Each drRunningOrders As DataRow In ds_Running_orders.Tables(0).Rows
                        If drRunningOrders("card_no") = strCard_no Then
                            ' The batch later forms the label reference. For example, batch "A7"
                            ' with pallet number 3 gives "A7/3" for the good report and the print
                            ' string, and "A7-3" for the scrap report.
                            strTemp_3001 = IIf(IsDBNull(drRunningOrders("batch_no")) = True, "", drRunningOrders("batch_no"))
                            Exit For
                        End If

                    Next


                End If

                ' The question is asked at most once while the form lives. After the operator
                ' agrees to print without a batch, the form-level bolSF109_batch_answered stays
                ' True and later prints skip the question. Answering No stops this run.
                If Trim(strTemp_3001) = "" And bolSF109_batch_answered = False And special_function109_status = "active" Then

                    If MsgBox(tlFensavo.Tl(3155), vbQuestion + vbYesNo, tlFensavo.Tl(1249) & " " & tlFensavo.Tl(1155)) = MsgBoxResult.No Then
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub
                    Else
                        logg("User decided to print palletflag without batch_no entered. Card_no : " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        bolSF109_batch_answered = True
                    End If

                End If

            End If

            strDocumentType = "6"

            ' Non-numeric copies text is replaced by "1" in the box itself before check_SF211
            ' runs, so the later print calls read the same corrected value.
            If special_function211_status = "active" Then
                If IsNumeric(txtNoOfCopies.Text) = False Then
                    txtNoOfCopies.Text = "1"
                End If

                If check_SF211(strCard_no, CInt(txtNoOfCopies.Text)) = False Then
                    If btnPallet_flag_print.Enabled = False Then
                        btnPallet_flag_print.Enabled = True
                    End If

                    Exit Sub
                End If

            End If

            ' The SF240 warehouse location is looked up only when the selected operation is not
            ' the last one. It is passed only to the scrap report.
            If special_function240_status = "active" Then
                If bolLast_last_op_selected = False Then
                    strSF240_location = get_SF240_warehouselocation(StrCompany_id, strMachine_id)
                End If
            End If

            'start / stopp the order if SF245 is active.

            If special_function245_status = "active" Then
                ' SF245 works on strLast_card_no_selected and not on strCard_no, so a history or
                ' SF99 selection does not change which order it starts or stops.
                If SF245_create_wo_record_if_needed(strLast_card_no_selected, strMachine_id) = False Then
                    logg("btnPallet_flag_print : Failed starting / stopping order using SF245, when trying to print pallet flag.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    If btnPallet_flag_print.Enabled = False Then
                        btnPallet_flag_print.Enabled = True
                    End If
                    Exit Sub
                End If

            End If

            strDocumentType = "7"

            ' Two branches follow. Without SF13, the quantities are reported once and one print
            ' string is saved with retries. With SF13 active, the else part further down skips
            ' report_good_qty and the scrap report and repeats the print once per copy.
            If special_function13_status <> "active" Then 'Pallflagga 01.09 - kontrollera att rapportering är tillåten först

                ' The pending count is copied into dblFull_D0_count_prev before it is saved. The
                ' same value is then sent with fensavo_update_pallet_flag_2_5_B, so the save and
                ' the update agree.
                dblFull_D0_count_prev = dblFull_D0_count_prev_temp

                save_full_D0_count_to_db()

                strDocumentType = "8"

                ' From here on, card and part are always the last selected ones, replacing any
                ' history or SF99 choice. strWO and strPart_desc keep the choice made earlier.
                strCard_no = strLast_card_no_selected
                strPart_no = strLast_part_no_selected


                ' With no card selected, this branch does nothing more and control goes to the
                ' shared tail.
                If strCard_no <> "" Then

                    strDocumentType = "10"
                    ' Empty produced and scrap texts become "0" so that the zero test and Val
                    ' below get a number. strGood_qty is not given a default here.
                    If strProd_qty = "" Then
                        strProd_qty = "0"
                    End If

                    If strScrap_qty = "" Then
                        strScrap_qty = "0"
                    End If

                    strDocumentType = "11"

                    ' Under SF139 only one quantity box is shown, so strGood_qty takes the
                    ' produced text.
                    If special_function139_status = "active" Then 'Only one qty showed in pallet flag screen.

                        strGood_qty = strProd_qty

                    End If

                    ' Both quantities zero or empty means there is nothing to report. For example,
                    ' produced "0" with good "" stops here with a three-second message whose text
                    ' depends on SF285.
                    If (strProd_qty = "0" Or strProd_qty = "") AndAlso (strGood_qty = "" Or strGood_qty = "0") Then

                        If special_function285_status = "active" Then
                            show_three_second_message(tlFensavo.Tl(6016), Me, Nothing, 3)
                        Else
                            show_three_second_message(tlFensavo.Tl(4730), Me, Nothing, 3)
                        End If
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub

                    End If


                    strDocumentType = "12"

                    ' The ElseIf chain stops at the first check that fails, and the number in the
                    ' title, from (1) to (9), shows which one. Checks that mention SF139 are
                    ' skipped when it is active, because only one box is shown then. Each failure
                    ' also clears the form-level bolSF109_ok_to_proceed_next_print.
                    If strProd_qty = "" Then
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(1)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf strGood_qty = "" And special_function139_status = "" Then
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(2)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf strScrap_qty = "" And special_function139_status = "" Then 'Must exist a qty for scrap_qty, even if we do not want to report any scrap ...
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(3)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub


                    ElseIf IsNumeric(strProd_qty) = False Then

                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(4)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf IsNumeric(strGood_qty) = False And special_function139_status = "" Then

                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(5)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf IsNumeric(strScrap_qty) = False And special_function139_status = "" Then
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(6)")
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf Strings.Right(strProd_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(7)")
                        bolSF109_ok_to_proceed_next_print = False
                        btnPallet_flag_print.Enabled = True
                        Exit Sub

                    ElseIf Strings.Right(strGood_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(8)")
                        bolSF109_ok_to_proceed_next_print = False
                        btnPallet_flag_print.Enabled = True
                        Exit Sub

                    ElseIf Strings.Right(strScrap_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(9)")
                        bolSF109_ok_to_proceed_next_print = False
                        btnPallet_flag_print.Enabled = True
                        Exit Sub

                    ElseIf bolEmp = False And txtPallet_flag_good_machine_responsible.Enabled = True Then

                        MsgBox(tlFensavo.Tl(1251) & "!", vbOKOnly, tlFensavo.Tl(628))
                        btnPallet_flag_print.Enabled = True
                        bolSF109_ok_to_proceed_next_print = False
                        Exit Sub

                    ElseIf (StrCompany_id = "5036") And strTemp_3001 = "" Then

                        MsgBox(tlFensavo.Tl(2862), vbExclamation, "Fensavo - eTouch")
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub

                    Else

                        strDocumentType = "13"

                        ' Val reads up to the first character it cannot use, so "1,000" becomes
                        ' "1.000" and gives 1, and an empty text gives 0.
                        dblOrder_qty_prev = Val(strProd_qty.Replace(",", "."))
                        dblGood_qty_calc = Val(strGood_qty.Replace(",", "."))
                        dblScrap_qty = Val(strScrap_qty.Replace(",", "."))

                        ' When produced and scrap are both "0", the good quantity is reported
                        ' instead. For example, produced "0", good "25" and scrap "0" report 25.
                        ' The zero test above makes sure good is non-zero whenever this applies.
                        If strScrap_qty = "0" And strProd_qty = "0" Then
                            dblOrder_qty_prev = dblGood_qty_calc
                        End If

                        ' An intMax_manual_qty of 0 turns the limit off. With a limit of 500, a
                        ' produced quantity of 600 or a scrap of -600 is rejected, because Abs is
                        ' compared. The Exit Sub still reaches the Finally, so the button comes
                        ' back.
                        Try
                            'Check if supplied values is bigger than intMax_manual_qty
                            If intMax_manual_qty <> 0 Then
                                If intMax_manual_qty < Abs(dblOrder_qty_prev) Or intMax_manual_qty < Abs(dblScrap_qty) Then

                                    MsgBox(tlFensavo.Tl(5972).Replace("[x]", intMax_manual_qty.ToString), vbExclamation, "Fensavo - eTouch")
                                    Exit Sub
                                End If
                            End If
                        Catch

                        End Try

                        strDocumentType = "14"

                        ' The run continues only for a positive produced quantity, or when SF109
                        ' is active. Zero or a negative value ends in the message in the matching
                        ' Else further down.
                        If dblOrder_qty_prev > 0 Or special_function109_status = "active" Then 'Only continue, if there is a prod_qty to report.

                            ' dtNow is moved back by intTime_diff seconds; a value of 30 gives a
                            ' time 30 seconds earlier. Its fixed-format text becomes the start
                            ' time of the scrap report.
                            dtNow = DateAdd(DateInterval.Second, -intTime_diff, Now())

                            strTemp_start_time = dtNow.ToString("yyyy-MM-dd HH:mm:ss")


                            ' Under SF21 the start time comes from the monitor for the part, and
                            ' the warehouse lookup below searches from that time.
                            If special_function21_status = "active" Then
                                dtStart_time = objws.fensavo_lagerlogg_time_criteria_from_Monitor(strPart_no)
                            End If


                            ' SF192 and SF349 each check the planned reporting for the card and
                            ' quantity. A failure stops the run before anything is reported.
                            If special_function192_status = "active" Then
                                If verify_SF192_reporting(strCard_no, dblOrder_qty_prev) = False Then
                                    If btnPallet_flag_print.Enabled = False Then
                                        btnPallet_flag_print.Enabled = True
                                    End If
                                    Exit Sub
                                End If
                            End If

                            If special_function349_status = "active" Then
                                If verify_SF349_reporting(strCard_no, dblOrder_qty_prev) = False Then
                                    If btnPallet_flag_print.Enabled = False Then
                                        btnPallet_flag_print.Enabled = True
                                    End If
                                    Exit Sub
                                End If
                            End If

                            ' For connection type "5" the label request goes through
                            ' fensavo_print_pyramid_pallet_flag_via_ws first. In this branch any
                            ' non-empty reply counts as an error and stops the run before
                            ' quantities are reported. The copies argument falls back to 1 when
                            ' the box is empty.
                            If strErp_connection_type = "5" Then
                                strReturnstring = fensavo_print_pyramid_pallet_flag_via_ws(StrCompany_id, StrCompany_key, strLast_wo_selected, strLast_op_selected, strGood_qty, txtPallet_flag_good_machine_responsible.Text, IIf(txtNoOfCopies.Text = "", 1, txtNoOfCopies.Text), 2)

                                If strReturnstring <> "" Then
                                    MsgBox(tlFensavo.Tl(4449) & vbCrLf & strReturnstring, vbExclamation, StrApp)
                                    If btnPallet_flag_print.Enabled = False Then
                                        btnPallet_flag_print.Enabled = True
                                    End If

                                    Exit Sub
                                End If
                            End If

                            strDocumentType = "15"

                            If special_function355_status = "" Then

                                ' The good quantity is reported under the "batch/pallet" reference
                                ' unless SF355 is active. The pallet number used is the one before
                                ' this print's increment.
                                report_good_qty(strCard_no, dblOrder_qty_prev, strTemp_3001 & "/" & intPallet_flag.ToString, "btnPallet_flag_print")

                            End If


                            ' Scrap is sent only when it is positive, with
                            ' strPallet_flag_scrap_code and the SF240 location. Its reference uses
                            ' "-" where the good report uses "/".
                            If dblScrap_qty > 0 Then
                                send_scrap_reason_WS(strCard_no, strPallet_flag_scrap_code, dblScrap_qty.ToString, strTemp_start_time, strTemp_3001 & "-" & intPallet_flag.ToString, "", False, "", "", "", strSF240_location, "btnPallet_flag_print_click")
                            End If

                            ' The batch-unit report gets the produced quantity in two arguments,
                            ' together with the scrap, part and card.
                            report_to_object_batch_units(dblOrder_qty_prev, strPallet_flag_good_machine_resp, strTemp_3001, strTemp_3001 & "/" & intPallet_flag.ToString, dblOrder_qty_prev, dblScrap_qty, 0, strPart_no, strCard_no)

                            ' The scrap label is refreshed from dblTotal_scrap_qty. When
                            ' intOrder_qty_calc is 2, the scrap is also taken off
                            ' dblMachine_manual_qty and dblGood_qty is shown on the order label.
                            Lbl_order_scrap.Text = SF58_format(dblTotal_scrap_qty, False)

                            If intOrder_qty_calc = 2 Then
                                dblMachine_manual_qty -= dblScrap_qty
                                lbl_prod_qty_order.Text = dblGood_qty.ToString
                            End If

                            'updating the Jeeves-value in database and showing it on screen begin
                            logg("btnPallet_flag_print progress 30", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            Try

                                ' When BolProxy is set, objws is replaced by a new proxy before
                                ' the update. The replacement stays in objws for every later call
                                ' in this run.
                                If BolProxy Then
                                    objws = webservicelocal_proxy()
                                End If
                                strReturnstring = objws.fensavo_update_pallet_flag_2_5_B(StrCompany_id, StrCompany_key, strMachine_id, dblFull_D0_count_prev)

                                ' A reply other than "OK" shows a message and clears bolProceed,
                                ' but the print still goes on. An exception in the call is only
                                ' logged.
                                If strReturnstring <> "OK" Then
                                    MsgBox(tlFensavo.Tl(465) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628))
                                    bolProceed = False
                                End If

                            Catch ex As Exception
                                logg("Error report_pallet_flag, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            End Try

                            strDocumentType = "16"

                            If special_function21_status = "active" Then

                                ' Each failed lookup waits 2 seconds with Thread.Sleep on the UI
                                ' thread, so the form does not respond during the search except
                                ' for the status label, which Refresh repaints. The counter is
                                ' checked before it is increased, so the question first appears on
                                ' the 62nd failed lookup, after 61 waits of 2 seconds (122 s). Yes
                                ' starts the count again; No leaves "-" as the location and ends
                                ' the loop.
                                Do Until bolWarehouse_ok = True Or bolMissingWarehouseLocation = True

                                    'Try Find Warehouse data for pallet flag ..

                                    strWarehouse_location = objws.fensavo_get_warehouse_location_from_Monitor(strPart_no, dtStart_time)

                                    ' IsNothing catches a Nothing reply before it is compared with
                                    ' "".
                                    If IsNothing(strWarehouse_location) = False And strWarehouse_location <> "" Then
                                        bolWarehouse_ok = True

                                    Else
                                        If intTry_counter > 60 Then
                                            bolMissingWarehouseLocation = True
                                            strWarehouse_location = "-"
                                            lblPallet_flag_print_Status.Text = "Misslyckades att hitta lagerplats ..."
                                            Dim dlgAnswer = MsgBox("Lagerplats kunde inte hittas, vill du fortsätta att försöka hitta lagerplats?", vbCritical + vbYesNo + vbQuestion, "Lagerplats hittades ej - eTouch")

                                            If dlgAnswer = vbYes Then
                                                intTry_counter = 0
                                                strWarehouse_location = ""
                                                bolMissingWarehouseLocation = False
                                            End If

                                        Else
                                            lblPallet_flag_print_Status.Text = "Letar lagerplats, försök " & CStr(intTry_counter) & " ..."
                                        End If
                                        lblPallet_flag_print_Status.Refresh()
                                        Threading.Thread.Sleep(2000)
                                        intTry_counter += 1


                                    End If

                                Loop

                            End If

                            strDocumentType = "17"

                            ' This check runs after the quantities were reported above, so
                            ' stopping here leaves those reports in place. An empty work order is
                            ' allowed with SF245 active, or during an SF313 series while
                            ' SF313_counter is above 0.
                            If strWO = "" _
                                And special_function245_status = "" _
                                And SF313_counter = 0 Then
                                MsgBox(tlFensavo.Tl(3808), MsgBoxStyle.Critical, StrApp)
                                If btnPallet_flag_print.Enabled = False Then
                                    btnPallet_flag_print.Enabled = True
                                End If
                                Exit Sub
                            End If

                            strDocumentType = "18"

                            ' Under SF245, work order, part and description are read again from
                            ' the last selected order just before the string is built.
                            If special_function245_status = "active" Then
                                strWO = strLast_wo_selected
                                strPart_no = strLast_part_no_selected
                                strPart_desc = strLast_part_desc_selected
                            End If

                            ' Fields are separated by ";", empty quantities are written as "0",
                            ' the "batch/pallet" reference is wrapped in "*", and the SF21 version
                            ' adds the warehouse location at the end. Whatever reads the string
                            ' depends on this field order, so keep it.
                            If special_function21_status = "active" Then
                                strTemp = "PRINT_PALLET_FLAG;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";" & IIf(strGood_qty = "", "0", strGood_qty) & ";" & IIf(strScrap_qty = "", "0", strScrap_qty) & ";" & IIf(strProd_qty = "", "0", strProd_qty) & ";" & intPallet_flag.ToString & ";" & strWO & ";" & strPart_no & ";" & strPart_desc & ";" & StrCompany_id & ";*" & strTemp_3001 & "/" & intPallet_flag.ToString & "*;" & strPallet_flag_good_machine_resp & ";" & strWarehouse_location & ";"
                                strDocumentType = "19"
                            Else

                                strDocumentType = "20"

                                ' SF210, SF278 and SF279 need the work-order row. The client
                                ' timeout is set to 20000 ms for this one call and put back right
                                ' after it.
                                If special_function210_status = "active" Or special_function278_status = "active" Or special_function279_status = "active" Then
                                    Dim ds_work_order_info As New DataSet
                                    Dim temp_timeout = objws.Timeout
                                    objws.Timeout = 20000
                                    ds_work_order_info = objws.fensavo_get_work_order_information(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, intLast_p_order_selected)
                                    objws.Timeout = temp_timeout

                                    ' Without a valid work-order row the run stops with a message.
                                    ' Quantities already reported stay reported.
                                    If ds_is_valid(ds_work_order_info) Then

                                        ' Only the first row of the first table is read.
                                        Dim dsRow = ds_work_order_info.Tables(0).Rows(0)

                                        strDocumentType = "20_1"

                                        ' The first field names the layout: SF279 when that flag
                                        ' is active, SF210 in every other case, including SF278.
                                        If special_function279_status = "active" Then
                                            strTemp = "PRINT_PALLET_FLAG_SF279;"
                                        Else
                                            strTemp = "PRINT_PALLET_FLAG_SF210;"
                                        End If

                                        strTemp += get_safe_string(strMachine_id) & ";" & get_safe_string(strCard_no) & ";"
                                        strTemp += get_safe_string(strPallet_flag_printer) & ";"

                                        strTemp += IIf(strGood_qty = "", "0", strGood_qty) & ";"
                                        strTemp += IIf(strScrap_qty = "", "0", strScrap_qty) & ";"
                                        strTemp += IIf(strProd_qty = "", "0", strProd_qty) & ";"
                                        strTemp += intPallet_flag.ToString & ";"
                                        strTemp += strWO & ";"
                                        strTemp += get_safe_string(strPart_no) & ";"
                                        strTemp += get_safe_string(strPart_desc) & ";"
                                        strTemp += get_safe_string(StrCompany_id) & ";*"
                                        strTemp += get_safe_string(strTemp_3001) & "/" & get_safe_string(intPallet_flag) & "*;"
                                        strTemp += get_safe_string(strPallet_flag_good_machine_resp) & ";"
                                        ' The responsible person is written twice, then the last
                                        ' selected work order, then the literal placeholders
                                        ' "<Layout>" and "<totalt antal pallar>". This method
                                        ' never fills these in, so the pallet field reads, for
                                        ' example, "3 / <totalt antal pallar>".
                                        strTemp += get_safe_string(strPallet_flag_good_machine_resp) & ";"
                                        strTemp += get_safe_string(strLast_wo_selected) & ";"

                                        strTemp += "<Layout>" & ";"

                                        ' DBNull becomes "". A column missing from the table makes
                                        ' the indexer throw into the outer Catch, and the "20_x"
                                        ' markers set along the way show which group of columns
                                        ' was being read.
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("customer_name")) = True, "", dsRow("customer_name").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("customer_order_no")) = True, "", dsRow("customer_order_no").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("work_order_no")) = True, "", dsRow("work_order_no").ToString)) & ";"
                                        strTemp += get_safe_string(intPallet_flag.ToString) & " / " & "<totalt antal pallar>" & ";"
                                        strTemp += "<totalt antal pallar>" & ";"
                                        ' The current time is written in a fixed format, so it
                                        ' does not depend on culture settings.
                                        strTemp += Format(Now(), "yyyy-MM-dd HH:mm:ss").ToString & ";"

                                        strDocumentType = "20_2"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_1")) = True, "", dsRow("other_info_1").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_2")) = True, "", dsRow("other_info_2").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_3")) = True, "", dsRow("other_info_3").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_4")) = True, "", dsRow("other_info_4").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_5")) = True, "", dsRow("other_info_5").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_6")) = True, "", dsRow("other_info_6").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_7")) = True, "", dsRow("other_info_7").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_8")) = True, "", dsRow("other_info_8").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_9")) = True, "", dsRow("other_info_9").ToString)) & ";"
                                        strDocumentType = "20_3"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_10")) = True, "", dsRow("other_info_10").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_11")) = True, "", dsRow("other_info_11").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_12")) = True, "", dsRow("other_info_12").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_13")) = True, "", dsRow("other_info_13").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_14")) = True, "", dsRow("other_info_14").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_15")) = True, "", dsRow("other_info_15").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_16")) = True, "", dsRow("other_info_16").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_17")) = True, "", dsRow("other_info_17").ToString)) & ";"
                                        strDocumentType = "20_4"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_18")) = True, "", dsRow("other_info_18").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_19")) = True, "", dsRow("other_info_19").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_20")) = True, "", dsRow("other_info_20").ToString)) & ";"
                                        strDocumentType = "20_5"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info1")) = True, "", dsRow("part_info1").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info2")) = True, "", dsRow("part_info2").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info3")) = True, "", dsRow("part_info3").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info4")) = True, "", dsRow("part_info4").ToString)) & ";"
                                        strDocumentType = "20_6"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info5")) = True, "", dsRow("part_info5").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info6")) = True, "", dsRow("part_info6").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info7")) = True, "", dsRow("part_info7").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info8")) = True, "", dsRow("part_info8").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info9")) = True, "", dsRow("part_info9").ToString)) & ";"
                                        strDocumentType = "20_7"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info10")) = True, "", dsRow("part_info10").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info11")) = True, "", dsRow("part_info11").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info12")) = True, "", dsRow("part_info12").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info13")) = True, "", dsRow("part_info13").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info14")) = True, "", dsRow("part_info14").ToString)) & ";"
                                        strDocumentType = "20_8"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info15")) = True, "", dsRow("part_info15").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info16")) = True, "", dsRow("part_info16").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info17")) = True, "", dsRow("part_info17").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info18")) = True, "", dsRow("part_info18").ToString)) & ";"
                                        strDocumentType = "20_9"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info19")) = True, "", dsRow("part_info19").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info20")) = True, "", dsRow("part_info20").ToString)) & ";"
                                        strDocumentType = "20_10"

                                        ' The order line, work order and operation are kept apart
                                        ' from the string. The save call in this branch sends
                                        ' empty strings in their positions.
                                        strManufacturOrderLineNo = get_safe_string(IIf(IsDBNull(dsRow("ManufactOrderLineNo")) = True, "", dsRow("ManufactOrderLineNo").ToString))
                                        strWork_order_no = get_safe_string(IIf(IsDBNull(dsRow("work_order_no")) = True, "", dsRow("work_order_no").ToString))
                                        strDocumentID = get_safe_string(strLast_op_selected)

                                        strDocumentType = "20_11"

                                    Else
                                        MsgBox(tlFensavo.Tl(4656), MsgBoxStyle.Exclamation, StrApp)

                                        If btnPallet_flag_print.Enabled = False Then
                                            btnPallet_flag_print.Enabled = True
                                        End If

                                        Exit Sub
                                    End If

                                    strDocumentType = "21"

                                Else
                                    ' Without SF21 or the work-order flags, the plain string is
                                    ' used. It has the same field order as the SF21 version but no
                                    ' warehouse location.
                                    strDocumentType = "22"


                                    'Create an importstring for FoxPro to execute ..
                                    strTemp = "PRINT_PALLET_FLAG;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";" & IIf(strGood_qty = "", "0", strGood_qty) & ";" & IIf(strScrap_qty = "", "0", strScrap_qty) & ";" & IIf(strProd_qty = "", "0", strProd_qty) & ";" & intPallet_flag.ToString & ";" & strWO & ";" & strPart_no & ";" & strPart_desc & ";" & StrCompany_id & ";*" & strTemp_3001 & "/" & intPallet_flag.ToString & "*;" & strPallet_flag_good_machine_resp & ";"

                                    strDocumentType = "23"

                                End If
                            End If

                            ' When the ERP name is exactly "PYRAMID" (case-sensitive, unlike the
                            ' UCase test above), the whole string is replaced by a short one:
                            ' machine, printer, copies (default "1"), pallet number and
                            ' responsible text.
                            If strErp_system_used = "PYRAMID" Then
                                strTemp = "PALLET_FLAG_PYRAMID;" & strMachine_id & ";" & strPallet_flag_printer & ";" & IIf(Trim(txtNoOfCopies.Text) = "", "1", Trim(txtNoOfCopies.Text)) & ";" & intPallet_flag.ToString & ";" & txtPallet_flag_good_machine_responsible.Text
                            End If

                            ' The log entry is written before the SF249 replacement, so with SF249
                            ' active it shows the string that was replaced, not the one that was
                            ' saved.
                            logg("Print pallet flag string, " & strTemp, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            If special_function249_status = "active" Then
                                strTemp = get_sf249_pallet_flag_string(strCard_no, strWO, strLast_op_selected, strMachine_id, strProd_qty, strPallet_flag_printer, strSF249_layout, strScrap_qty)
                            End If

                            intTry_counter = 0

                            ' At most three attempts are made. Each attempt raises the timeout to
                            ' 180000 ms (3 minutes), and the Finally puts back the value from
                            ' entry. A reply that fails the rule below, or an exception, counts as
                            ' a failed attempt.
                            Do While bolContinueTrying And intTry_counter < 3

                                Try
                                    strReturnstring = ""

                                    objws.Timeout = 180000


                                    ' Company 1001 sends the values as JSON through
                                    ' FensavoJsonSendData instead. A call_code of 0 is turned into
                                    ' "OK" and anything else into "error", so the same reply rules
                                    ' apply below.
                                    If StrCompany_id <> "1001" Then
                                        strReturnstring = objws.fensavo_save_pallet_flag_20_0_15(StrCompany_id, StrCompany_key, strTemp, Now, strWO, strCard_no, StringToDouble(strProd_qty), dtSF140_dates, strErp_system_used, strMachine_id, strLast_op_selected, strPallet_flag_good_machine_resp, strPart_no, "", "", "", IIf(txtNoOfCopies.Text = "", 1, txtNoOfCopies.Text), strTempDoc_type, intIsSF207)
                                    Else
                                        Dim jsonData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.print_pallet_flag)
                                        jsonData.AddValue("card_no", strCard_no)
                                        jsonData.AddValue("good_qty", StringToDouble(strProd_qty))
                                        jsonData.AddValue("pallet_flag_good_machine_resp", strPallet_flag_good_machine_resp)
                                        jsonData.AddValue("pallet_flag_printer_no", strPallet_flag_printer)
                                        jsonData.AddValue("pallet_flag_type", "pallet_flag")
                                        jsonData.AddValue("number_of_copies", IIf(txtNoOfCopies.Text = "", 1, txtNoOfCopies.Text))
                                        jsonData.AddValue("machine_id", strMachine_id)
                                        jsonData.AddValue("document_type", strTempDoc_type)
                                        Dim returnValue = jsonData.Execute()

                                        If returnValue.call_code = 0 Then
                                            strReturnstring = "OK"
                                        Else
                                            strReturnstring = "error"
                                        End If

                                    End If

                                    ' When intIsSF207 is 0, success is "OK" in any letter case.
                                    ' When it is 1, success is a number other than -1; "17"
                                    ' succeeds, while "-1" or "x" fail. A failure clears
                                    ' bolProceed, and a later success does not set it back, so
                                    ' after any failed attempt the tab switch at the end is
                                    ' skipped.
                                    If intIsSF207 = "0" Then
                                        If UCase(strReturnstring) <> "OK" Then
                                            bolProceed = False
                                            intTry_counter += 1
                                        Else
                                            bolContinueTrying = False
                                        End If
                                    ElseIf intIsSF207 = "1" Then
                                        If IsNumeric(strReturnstring) = False Then
                                            bolProceed = False
                                            intTry_counter += 1
                                        ElseIf CInt(strReturnstring) = "-1" Then

                                            bolProceed = False
                                            intTry_counter += 1
                                        Else
                                            bolContinueTrying = False
                                        End If
                                    End If


                                Catch ex As Exception
                                    logg("Error save_pallet_flag, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    intTry_counter += 1
                                Finally
                                    objws.Timeout = intTemporaryTimeOut
                                End Try


                            Loop

                            ' If all three attempts failed, bolContinueTrying is still True, so a
                            ' message is shown and the run stops. The pallet number is not
                            ' increased, and the quantities already reported stay reported.
                            If bolContinueTrying And intTry_counter >= 3 Then
                                MsgBox(tlFensavo.Tl(5934).Replace("[x]", vbCrLf), vbCritical, StrApp)
                                If btnPallet_flag_print.Enabled = False Then
                                    btnPallet_flag_print.Enabled = True
                                End If

                                Exit Sub

                            End If

                            ' Under SF279 the numeric reply is put into the "[X]" slot of the
                            ' success message, and a reply of "-1" stops the run.
                            If special_function279_status = "active" Then

                                If strReturnstring <> "-1" Then
                                    MsgBox(tlFensavo.Tl(5940).Replace("[X]", strReturnstring), MsgBoxStyle.Information, tlFensavo.Tl(2723))
                                Else
                                    MsgBox(tlFensavo.Tl(5941), MsgBoxStyle.OkOnly, tlFensavo.Tl(2723))
                                    If btnPallet_flag_print.Enabled = False Then
                                        btnPallet_flag_print.Enabled = True
                                    End If

                                    Exit Sub
                                End If
                            End If

                            ' The number goes up only after a successful save. The server copy and
                            ' the machine ini file are updated so the next print continues from
                            ' it. The reply of the set call only decides whether a log line is
                            ' written.
                            intPallet_flag = intPallet_flag + 1

                            strDocumentType = "24"

                            If objws.fensavo_set_running_wo_pallet_flag_no(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, intPallet_flag) Then
                                logg("Set pallet_flag_no = " & intPallet_flag & " for card_no : " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End If


                            strDocumentType = "25"

                            save_ini_to_machine_file()

                            strDocumentType = "26"
                            btnPallet_flag_print.Enabled = False

                            ' When stop_reason_after_pallet_flag is set, a picking list is created
                            ' after the print. A reply other than "OK" only shows a message.
                            If stop_reason_after_pallet_flag <> "" Then
                                If BolProxy Then
                                    objws = webservicelocal_proxy()
                                End If
                                strReturnstring = objws.fensavo_create_picking_list_after_printing_pallet_flag(StrCompany_id, StrCompany_key, strMachine_name_Monitor, strMachine_id & ": " & strMachine_description, strMachine_id)

                                If UCase(strReturnstring) <> "OK" Then
                                    MsgBox("Kunde ej skapa beordring enligt kopplad artikel på maskin, se webservicelogg för ytterligare information.", MsgBoxStyle.Critical, "Fensavo eTouch")
                                End If

                            End If
                            strDocumentType = "27"
                        Else

                            ' Reached when the produced quantity is not positive and SF109 is not
                            ' active. Focus moves to the scrap box so the operator can correct the
                            ' entry.
                            strDocumentType = "28"

                            MsgBox(tlFensavo.Tl(1252) & "!", vbExclamation, tlFensavo.Tl(628))
                            txtPallet_flag_scrap_qty.Focus()
                            btnPallet_flag_print.Enabled = True

                            strDocumentType = "29"
                            If btnPallet_flag_print.Enabled = False Then
                                btnPallet_flag_print.Enabled = True
                            End If
                            Exit Sub
                        End If

                    End If


                End If

                strDocumentType = "30"

            Else
                ' SF13 branch. Under SF245 the card and part come from the last selected order.
                ' Otherwise the choice made earlier in the run stays.
                If special_function245_status = "active" Then
                    strCard_no = strLast_card_no_selected
                    strPart_no = strLast_part_no_selected
                End If


                strDocumentType = "31"

                ' With no card, this branch does nothing more and control goes to the shared tail.
                If strCard_no <> "" Then

                    If special_function58_status = "active" Then
                        strProd_qty = SF58_format(lbl_prod_qty_order.Text, True)
                    End If

                    strDocumentType = "32"

                    If special_function139_status = "" Then
                        strProd_qty = txtPallet_flag_prod_qty.Text
                    End If


                    strGood_qty = txtPallet_flag_prod_qty.Text
                    strScrap_qty = txtPallet_flag_scrap_qty.Text
                    strPallet_flag_good_machine_resp = txtPallet_flag_good_machine_responsible.Text

                    strDocumentType = "33"

                    strDocumentType = "38"

                    If special_function139_status = "active" Then 'Only one qty showed in pallet flag screen.

                        strProd_qty = strGood_qty

                    End If


                    strDocumentType = "39"

                    ' After the steps above, strProd_qty and strGood_qty both hold the prod-qty
                    ' box text. When that text is "" or "0", the good-qty box text is used as the
                    ' produced quantity.
                    If strProd_qty = "" Or strProd_qty = "0" Then
                        strProd_qty = txtPallet_flag_good_qty.Text
                    End If

                    ' When both quantities are still zero or empty, a three-second message is
                    ' shown and the run stops.
                    If (strProd_qty = "0" Or strProd_qty = "") AndAlso (strGood_qty = "" Or strGood_qty = "0") Then

                        btnPallet_flag_print.Enabled = True

                        strDocumentType = "40"

                        Dim errormessage = tlFensavo.Tl(4730)
                        show_three_second_message(errormessage, Me, Nothing, 3)
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub
                    End If

                    strDocumentType = "41"

                    ' Unlike the chain in the first branch, a failing check here shows its message
                    ' but does not exit. Control leaves the If, skips the print, and continues in
                    ' the shared tail. The numbers (11) to (19) identify the check, and the scrap
                    ' checks are skipped while SF13 is active.
                    If strProd_qty = "" Then
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(11)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf strGood_qty = "" And special_function139_status = "" Then
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(12)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf strScrap_qty = "" And special_function139_status = "" And special_function13_status <> "active" Then 'Must exist a qty for scrap_qty, even if we do not want to report any scrap ...
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(13)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf IsNumeric(strProd_qty) = False Then

                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(14)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf IsNumeric(strGood_qty) = False And special_function139_status = "" Then

                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(15)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf IsNumeric(strScrap_qty) = False And special_function139_status = "" And special_function13_status <> "active" Then 'Detta gör vi ej för vanliga pallflaggan, men på den "riktiga" streckkoden kan ju en 0:a skickas med.
                        MsgBox(tlFensavo.Tl(1077) & "!", vbOKOnly, tlFensavo.Tl(628) & "(16)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf Strings.Right(strProd_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(17)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf Strings.Right(strGood_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(18)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf Strings.Right(strScrap_qty, 1) = "-" Then

                        MsgBox(tlFensavo.Tl(1250) & "!", vbOKOnly, tlFensavo.Tl(628) & "(19)")
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf bolEmp = False Then
                        strDocumentType = "42"
                        MsgBox(tlFensavo.Tl(1251) & "!", vbOKOnly, tlFensavo.Tl(628))
                    ElseIf Len(txtPallet_flag_good_machine_responsible.Text) <= 0 And special_function139_status = "" And special_function285_status = "" Then
                        strDocumentType = "44"
                        MsgBox(tlFensavo.Tl(1299) & tlFensavo.Tl(1350), MsgBoxStyle.OkOnly, tlFensavo.Tl(628))
                        bolProceed = False
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf IsNumeric(txtNoOfCopies.Text) = False And special_function139_status = "" Then
                        strDocumentType = "45"
                        MsgBox(tlFensavo.Tl(1351) & tlFensavo.Tl(1352) & "!", MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, tlFensavo.Tl(628))
                        bolSF109_ok_to_proceed_next_print = False

                    ElseIf (StrCompany_id = "5036") And strTemp_3001 = "" Then

                        MsgBox(tlFensavo.Tl(2862), vbExclamation, "Fensavo - eTouch")
                        If btnPallet_flag_print.Enabled = False Then
                            btnPallet_flag_print.Enabled = True
                        End If
                        Exit Sub

                    Else
                        strDocumentType = "46"

                        ' As in the first branch, the comma is replaced by a dot before Val, so
                        ' "12,5" becomes 12.5.
                        dblOrder_qty_prev = Val(strProd_qty.Replace(",", "."))
                        ' The good quantity falls back to the produced quantity when it parses to
                        ' 0. For example, good "" with produced "8" gives 8.
                        dblGood_qty_calc = IIf(Val(strGood_qty.Replace(",", ".")) = 0, Val(strProd_qty.Replace(",", ".")), Val(strGood_qty.Replace(",", ".")))
                        dblScrap_qty = Val(strScrap_qty.Replace(",", "."))

                        Try
                            'Check if supplied values is bigger than intMax_manual_qty
                            If intMax_manual_qty <> 0 Then
                                ' Unlike the first branch, the limit also applies to the good
                                ' quantity.
                                If intMax_manual_qty < Abs(dblOrder_qty_prev) _
                                    Or intMax_manual_qty < Abs(dblGood_qty_calc) _
                                    Or intMax_manual_qty < Abs(dblScrap_qty) Then

                                    MsgBox(tlFensavo.Tl(5972).Replace("[x]", intMax_manual_qty.ToString), vbExclamation, "Fensavo - eTouch")
                                    Exit Sub
                                End If
                            End If
                        Catch

                        End Try

                        If dblOrder_qty_prev > 0 Or special_function13_status = "active" Then 'Only continue, if there is a prod_qty to report.
                            strDocumentType = "47"
                            ' dtNow is moved back by intTime_diff seconds as in the first branch,
                            ' but here ToString uses the current culture's format instead of the
                            ' fixed pattern.
                            dtNow = DateAdd(DateInterval.Second, -intTime_diff, Now())

                            strTemp_start_time = dtNow.ToString

                            'In this area, we will try to report "pallet flag repeated number of copies from SF211
                            For pallflag_num_of_copies_counter As Integer = 1 To txtNoOfCopies.Text

                                ' This runs on every pass, so with intOrder_qty_calc 2 the scrap
                                ' is taken off once per copy; for example, 3 copies with a scrap
                                ' of 2 reduce dblMachine_manual_qty by 6.
                                Lbl_order_scrap.Text = SF58_format(dblTotal_scrap_qty, False)

                                If intOrder_qty_calc = 2 Then
                                    dblMachine_manual_qty -= dblScrap_qty
                                End If

                                ' Here success is the reply "OK" and one copy is requested per
                                ' call. In the first branch an empty reply counts as success and
                                ' the copy count is sent at once.
                                If strErp_connection_type = "5" Then
                                    strReturnstring = fensavo_print_pyramid_pallet_flag_via_ws(StrCompany_id, StrCompany_key, strLast_wo_selected, strLast_op_selected, strGood_qty, txtPallet_flag_good_machine_responsible.Text, 1, 2)

                                    If strReturnstring <> "OK" Then
                                        MsgBox(tlFensavo.Tl(4449) & vbCrLf & strReturnstring, 0 + 48, StrApp)
                                        If btnPallet_flag_print.Enabled = False Then
                                            btnPallet_flag_print.Enabled = True
                                        End If

                                        Exit Sub
                                    End If
                                End If

                                strDocumentType = "48"

                                ' The pallet-flag update is sent on every pass. A reply other than
                                ' "OK" only shows a message, and an exception is only logged.
                                Try

                                    'Updating the Jeeves-value in database and showing it on screen begin

                                    If BolProxy Then
                                        objws = webservicelocal_proxy()
                                    End If

                                    strReturnstring = objws.fensavo_update_pallet_flag_2_5_B(StrCompany_id, StrCompany_key, strMachine_id, dblFull_D0_count_prev)

                                    If strReturnstring <> "OK" Then
                                        MsgBox(tlFensavo.Tl(465) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628))
                                    End If

                                Catch ex As Exception
                                    logg("Error report_pallet_flag, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                End Try


                                strDocumentType = "49"

                                ' The SF58 version formats the order-quantity label before adding
                                ' it. For company 5057 the copies count goes into the string,
                                ' which is why that company leaves the loop after one pass.
                                If special_function58_status = "active" Then
                                    strTemp = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";" & IIf(strGood_qty = "", "0", strGood_qty) & ";" & IIf(strScrap_qty = "", "0", strScrap_qty) & ";" & IIf(strProd_qty = "", "0", strProd_qty) & ";" & intPallet_flag.ToString & ";" & strWO & ";" & strPart_no & ";" & strPart_desc & ";" & StrCompany_id & ";*" & strTemp_3001 & "/" & intPallet_flag.ToString & "*;" & strPallet_flag_good_machine_resp & ";" & IIf(StrCompany_id = "5057", txtNoOfCopies.Text, "1") & ";" & SF58_format(lbl_prod_qty_order.Text, False) & ";"
                                Else
                                    strTemp = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";" & IIf(strGood_qty = "", "0", strGood_qty) & ";" & IIf(strScrap_qty = "", "0", strScrap_qty) & ";" & IIf(strProd_qty = "", "0", strProd_qty) & ";" & intPallet_flag.ToString & ";" & strWO & ";" & strPart_no & ";" & strPart_desc & ";" & StrCompany_id & ";*" & strTemp_3001 & "/" & intPallet_flag.ToString & "*;" & strPallet_flag_good_machine_resp & ";" & IIf(StrCompany_id = "5057", txtNoOfCopies.Text, "1") & ";" & lbl_prod_qty_order.Text & ";"
                                End If


                                strDocumentType = "50"

                                ' Only SF210 fetches the work-order row in this branch; SF278 and
                                ' SF279 on their own keep the string built above. The string also
                                ' ends with the copies text, which the first branch does not add.
                                If special_function210_status = "active" Then

                                    Dim ds_work_order_info As New DataSet
                                    Dim temp_timeout = objws.Timeout
                                    objws.Timeout = 20000
                                    ds_work_order_info = objws.fensavo_get_work_order_information(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, intLast_p_order_selected)
                                    objws.Timeout = temp_timeout

                                    strDocumentType = "51"

                                    If ds_is_valid(ds_work_order_info) Then

                                        Dim dsRow = ds_work_order_info.Tables(0).Rows(0)

                                        If special_function279_status = "active" Then
                                            strTemp = "PRINT_PALLET_FLAG_SF279;"
                                        Else
                                            strTemp = "PRINT_PALLET_FLAG_SF210;"
                                        End If
                                        strTemp += get_safe_string(strMachine_id) & ";" & get_safe_string(strCard_no) & ";" & get_safe_string(strPallet_flag_printer) & ";"
                                        strTemp += IIf(strGood_qty = "", "0", strGood_qty) & ";"
                                        strTemp += IIf(strScrap_qty = "", "0", strScrap_qty) & ";"
                                        strTemp += IIf(strProd_qty = "", "0", strProd_qty) & ";"
                                        strTemp += intPallet_flag.ToString & ";"
                                        strTemp += get_safe_string(strWO) & ";"
                                        strTemp += get_safe_string(strPart_no) & ";"
                                        strTemp += get_safe_string(strPart_desc) & ";"
                                        strTemp += get_safe_string(StrCompany_id) & ";*"
                                        strTemp += get_safe_string(strTemp_3001) & "/" & intPallet_flag.ToString & "*;"
                                        strTemp += get_safe_string(strPallet_flag_good_machine_resp) & ";"
                                        strTemp += get_safe_string(strPallet_flag_good_machine_resp) & ";"

                                        strTemp += get_safe_string(strLast_wo_selected) & ";"

                                        strTemp += "<Layout>" & ";"

                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("customer_name")) = True, "", dsRow("customer_name"))) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("customer_order_no")) = True, "", dsRow("customer_order_no").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("work_order_no")) = True, "", dsRow("work_order_no").ToString)) & ";"

                                        ' The "51_x" markers mark groups of columns, so a column
                                        ' that is missing from the table can be traced in the
                                        ' error log.
                                        strDocumentType = "51_1"

                                        strTemp += get_safe_string(intPallet_flag.ToString) & " / " & "<totalt antal pallar>" & ";"
                                        strDocumentType = "51_2"
                                        strTemp += "<totalt antal pallar>" & ";"
                                        strTemp += Format(Now(), "yyyy-MM-dd HH:mm:ss").ToString & ";"

                                        strDocumentType = "51_3"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_1")) = True, "", dsRow("other_info_1").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_2")) = True, "", dsRow("other_info_2").ToString)) & ";"
                                        strDocumentType = "51_4"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_3")) = True, "", dsRow("other_info_3").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_4")) = True, "", dsRow("other_info_4").ToString)) & ";"
                                        strDocumentType = "51_5"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_5")) = True, "", dsRow("other_info_5").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_6")) = True, "", dsRow("other_info_6").ToString)) & ";"
                                        strDocumentType = "51_6"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_7")) = True, "", dsRow("other_info_7").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_8")) = True, "", dsRow("other_info_8").ToString)) & ";"
                                        strDocumentType = "51_7"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_9")) = True, "", dsRow("other_info_9").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_10")) = True, "", dsRow("other_info_10").ToString)) & ";"
                                        strDocumentType = "51_8"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_11")) = True, "", dsRow("other_info_11").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_12")) = True, "", dsRow("other_info_12").ToString)) & ";"
                                        strDocumentType = "51_9"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_13")) = True, "", dsRow("other_info_13").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_14")) = True, "", dsRow("other_info_14").ToString)) & ";"
                                        strDocumentType = "51_10"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_15")) = True, "", dsRow("other_info_15").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_16")) = True, "", dsRow("other_info_16").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_17")) = True, "", dsRow("other_info_17").ToString)) & ";"
                                        strDocumentType = "51_11"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_18")) = True, "", dsRow("other_info_18").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_19")) = True, "", dsRow("other_info_19").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("other_info_20")) = True, "", dsRow("other_info_20").ToString)) & ";"
                                        strDocumentType = "51_12"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info1")) = True, "", dsRow("part_info1").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info2")) = True, "", dsRow("part_info2").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info3")) = True, "", dsRow("part_info3").ToString)) & ";"
                                        strDocumentType = "51_13"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info4")) = True, "", dsRow("part_info4").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info5")) = True, "", dsRow("part_info5").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info6")) = True, "", dsRow("part_info6").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info7")) = True, "", dsRow("part_info7").ToString)) & ";"
                                        strDocumentType = "51_14"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info8")) = True, "", dsRow("part_info8").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info9")) = True, "", dsRow("part_info9").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info10")) = True, "", dsRow("part_info10").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info11")) = True, "", dsRow("part_info11").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info12")) = True, "", dsRow("part_info12").ToString)) & ";"
                                        strDocumentType = "51_15"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info13")) = True, "", dsRow("part_info13").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info14")) = True, "", dsRow("part_info14").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info15")) = True, "", dsRow("part_info15").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info16")) = True, "", dsRow("part_info16").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info17")) = True, "", dsRow("part_info17").ToString)) & ";"
                                        strDocumentType = "51_15"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info18")) = True, "", dsRow("part_info18").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info19")) = True, "", dsRow("part_info19").ToString)) & ";"
                                        strTemp += get_safe_string(IIf(IsDBNull(dsRow("part_info20")) = True, "", dsRow("part_info20").ToString)) & ";"
                                        strDocumentType = "51_16"

                                        strTemp += get_safe_string(txtNoOfCopies.Text) & ";"

                                        strManufacturOrderLineNo = get_safe_string(IIf(IsDBNull(dsRow("ManufactOrderLineNo")) = True, "", dsRow("ManufactOrderLineNo").ToString))
                                        strWork_order_no = get_safe_string(IIf(IsDBNull(dsRow("work_order_no")) = True, "", dsRow("work_order_no").ToString))

                                        strDocumentType = "51_16"

                                        strDocumentID = get_safe_string(strLast_op_selected)

                                        strDocumentType = "51_17"

                                    Else
                                        MsgBox(tlFensavo.Tl(4656), MsgBoxStyle.Exclamation, StrApp)
                                        If btnPallet_flag_print.Enabled = False Then
                                            btnPallet_flag_print.Enabled = True
                                        End If
                                        Exit Sub

                                    End If

                                End If

                                strDocumentType = "52"

                                Try
                                    If BolProxy Then
                                        objws = webservicelocal_proxy()
                                    End If

                                    ' SF90 skips the save call: the server returns a record
                                    ' number, -1 means none came back, and the file is created
                                    ' with that number. In this path strReturnstring still holds
                                    ' the reply of the update call above, and that reply decides
                                    ' bolProceed below.
                                    If special_function90_status = "active" Then
                                        Dim sf90return = -1
                                        sf90return = objws.sf90_create_pallet_flag_record(StrCompany_id, StrCompany_key, strTemp)
                                        If sf90return <> -1 Then
                                            create_SF90_pallet_flag_file(sf90return, strPallet_flag_printer, False, False, False)
                                        Else
                                            logg("Failed creating SF90_pallet_flag, since record_no was not retrieved from webservice [sf90_create_pallet_flag_record].", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                        End If
                                    Else
                                        If special_function249_status = "active" Then
                                            strTemp = get_sf249_pallet_flag_string(strCard_no, strWO, strLast_op_selected, strMachine_id, strProd_qty, strPallet_flag_printer, strSF249_layout, strScrap_qty)
                                        End If
                                        ' Under SF210 only the first pass calls the save, and it
                                        ' sends the full copy count. Later passes keep the first
                                        ' pass's reply. For example, with 3 copies there is one
                                        ' save call, but the pallet number goes up three times if
                                        ' that call succeeded.
                                        If pallflag_num_of_copies_counter = 1 Or special_function210_status <> "active" Then
                                            strReturnstring = ""
                                        End If
                                        intTry_counter = 0
                                        bolContinueTrying = True
                                        ' The counter is tested before each attempt and stops
                                        ' above 3, so up to four attempts are made (counter 0 to
                                        ' 3). An exception is logged and counts as an attempt.
                                        ' With intIsSF207 at 1, a non-numeric reply is turned into
                                        ' "-1".
                                        Do Until intTry_counter > 3 OrElse bolContinueTrying = False

                                            Try
                                                If pallflag_num_of_copies_counter = 1 And special_function210_status = "active" Then
                                                    strReturnstring = objws.fensavo_save_pallet_flag_20_0_15(StrCompany_id, StrCompany_key, strTemp, Now, strWO, strCard_no, StringToDouble(strProd_qty), dtSF140_dates, strErp_system_used, strMachine_id, strLast_op_selected, strPallet_flag_good_machine_resp, strPart_no, strManufacturOrderLineNo, strWork_order_no, strDocumentID, CInt(txtNoOfCopies.Text), strTempDoc_type, intIsSF207)
                                                ElseIf special_function210_status <> "active" Then
                                                    strReturnstring = objws.fensavo_save_pallet_flag_20_0_15(StrCompany_id, StrCompany_key, strTemp, Now, strWO, strCard_no, StringToDouble(strProd_qty), dtSF140_dates, strErp_system_used, strMachine_id, strLast_op_selected, strPallet_flag_good_machine_resp, strPart_no, strManufacturOrderLineNo, strWork_order_no, strDocumentID, CInt(txtNoOfCopies.Text), strTempDoc_type, intIsSF207)

                                                End If

                                                If intIsSF207 = "0" And strReturnstring = "OK" Then
                                                    bolContinueTrying = False
                                                End If

                                                If intIsSF207 = "1" Then
                                                    If IsNumeric(strReturnstring) = False Then
                                                        strReturnstring = "-1"
                                                    ElseIf strReturnstring <> "-1" Then
                                                        bolContinueTrying = False
                                                    End If
                                                End If

                                            Catch ex As Exception
                                                logg("Errors occurred in frmeTouch.vb, btnPallet_flag_print, trying to print palletflag, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                            End Try

                                            intTry_counter += 1
                                        Loop

                                        ' With intIsSF207 at 0, a numeric reply other than "OK" is
                                        ' used as a text number. For example, "1234" shows
                                        ' tlFensavo.Tl(1234) for three seconds and stops the run.
                                        ' A non-numeric reply other than "OK" goes on to the check
                                        ' below.
                                        If intIsSF207 = "0" Then
                                            If strReturnstring <> "OK" Then
                                                If IsNumeric(strReturnstring) Then
                                                    Dim tempMessage = tlFensavo.Tl(CInt(strReturnstring))

                                                    show_three_second_message(tempMessage, Me, Nothing, 3)

                                                    If btnPallet_flag_print.Enabled = False Then
                                                        btnPallet_flag_print.Enabled = True
                                                    End If

                                                    Exit Sub
                                                End If

                                            End If
                                        ElseIf intIsSF207 = "1" Then
                                            ' With intIsSF207 at 1, a reply of "-1" or a
                                            ' non-numeric reply shows the failure message and
                                            ' stops. Any other number is shown in the "[X]" slot
                                            ' of the success message.
                                            If IsNumeric(strReturnstring) = False Then
                                                MsgBox(tlFensavo.Tl(5941), MsgBoxStyle.Information, tlFensavo.Tl(2723))
                                                If btnPallet_flag_print.Enabled = False Then
                                                    btnPallet_flag_print.Enabled = True
                                                End If

                                                Exit Sub
                                            ElseIf strReturnstring <> "-1" Then

                                                MsgBox(tlFensavo.Tl(5940).Replace("[X]", strReturnstring), MsgBoxStyle.Information, tlFensavo.Tl(2723))
                                            Else

                                                MsgBox(tlFensavo.Tl(5941), MsgBoxStyle.OkOnly, tlFensavo.Tl(2723))
                                                If btnPallet_flag_print.Enabled = False Then
                                                    btnPallet_flag_print.Enabled = True
                                                End If

                                                Exit Sub
                                            End If

                                        End If

                                    End If

                                    strDocumentType = "53"

                                    ' "OK" or any number counts as success and sets bolProceed.
                                    ' Anything else shows a message and clears it. An exception
                                    ' anywhere in this Try also clears it.
                                    If UCase(strReturnstring) = "OK" Or IsNumeric(strReturnstring) Then
                                        bolProceed = True
                                    Else

                                        MsgBox(tlFensavo.Tl(318), vbExclamation, tlFensavo.Tl(628))
                                        bolProceed = False
                                    End If

                                Catch ex As Exception
                                    logg("Error save_pallet_flag, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    bolProceed = False

                                End Try

                                strDocumentType = "54"
                                ' The pallet number goes up only when this pass succeeded. Company
                                ' 1001 also sends the number to the server, and the ini file is
                                ' saved on every pass, even after a failure.
                                If bolProceed Then intPallet_flag = intPallet_flag + 1

                                If StrCompany_id = "1001" Then
                                    If objws.fensavo_set_running_wo_pallet_flag_no(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, intPallet_flag) Then
                                        logg("Set pallet_flag_no = " & intPallet_flag & " for card_no : " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    End If
                                End If
                                save_ini_to_machine_file()


                                btnPallet_flag_print.Enabled = False

                                strDocumentType = "55"

                                If StrCompany_id = "5057" Then
                                    Exit For
                                End If

                                ' With SF249 the string already covers the copies, so the loop
                                ' stops after the first pass.
                                If special_function249_status = "active" Then
                                    'Exit the "number of copies" loop, If SF249 is active.
                                    Exit For
                                End If
                            Next


                            strDocumentType = "56"
                        Else


                            strDocumentType = "57"
                            MsgBox(tlFensavo.Tl(1252) & "!", vbExclamation, tlFensavo.Tl(628))
                            bolProceed = False
                            btnPallet_flag_print.Enabled = True
                            txtPallet_flag_prod_qty.Focus()
                        End If


                    End If

                End If

            End If


            strDocumentType = "58"
            ' The responsible box is cleared after each run unless SF109 or SF313 is active, so an
            ' SF313 series keeps the name for its next label.
            If special_function109_status = "" And special_function313_status = "" Then
                txtPallet_flag_good_machine_responsible.Text = ""
            End If

            ' Undoes the forced SF13 from the start of the run, so the next click uses the stored
            ' setting again.
            If bolMelletro_special_pallflagga Then

                special_function13_status = ""
                bolMelletro_special_pallflagga = False

            End If


            ' With SF160 active, the card in r_cardno(1) is updated when the array has an upper
            ' bound of at least 1.
            If special_function160_status = "active" Then
                If UBound(r_cardno) >= 1 Then 'R-Order aktivt, vi uppdaterar saliohistorikspecialen ..
                    update_SF160_qty_on_pallet_flag(r_cardno(1), False)
                End If
            End If
            strDocumentType = "59"

            ' When the print came from the history view, that view is asked to reload through the
            ' event, the order view is shown, and both history flags are cleared. DoEvents lets
            ' the queued UI messages run before the handler ends.
            If bolPrint_pallet_flag_from_historical_order = True Then

                RaiseEvent Historical_orders_reload_needed(strCard_no)

                other_menu_show_order_Click(Nothing, Nothing)

                bolPrint_pallet_flag_from_historical_order = False
                bolReload_history = False
                Application.DoEvents()

            Else
                ' The form switches tab only when bolProceed is still True and no SF313 series is
                ' running. During a series the block after this Try switches tab instead.
                If bolProceed Then

                    If special_function313_status = "" Then

                        show_tab(False)
                    End If
                End If

            End If

            strDocumentType = "60"

        Catch ex As Exception
            ' The log entry holds the progress marker and the print string at the time of the
            ' exception, which is where a failed run can be traced.
            logg("Errors occurred in btnPallet_flag_print, message : " & ex.Message & vbCrLf & "Progress : " & strDocumentType & vbCrLf & "strTemp :" & vbCrLf & strTemp, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' This Finally runs on every way out of the main Try, Exit Sub included, so the button
            ' is always enabled again after those exits.
            btnPallet_flag_print.Enabled = True
        End Try
        Try


            ' When the repeat function is active, the scrap-quantity box is read as the number of
            ' labels to print. The handler then calls itself until SF313_counter reaches that
            ' number. For example, "3" gives the first print plus two nested ones, and the counter
            ' goes back to 0 at the end. Any Exit Sub in the main Try leaves the method before
            ' this block runs, so the calling run sets the counter back to 0. A non-numeric box makes CInt throw,
            ' and the Catch below only logs it.
            If special_function313_status = "active" Then
                SF313_counter += 1
                If SF313_counter < CInt(txtPallet_flag_scrap_qty.Text) Then

                    ' An empty responsible text keeps the previous sf313_signature. The card is
                    ' copied into strLast_card_no_selected so that the nested run, which reads
                    ' that field, prints for the same card.
                    sf313_signature = IIf(strPallet_flag_good_machine_resp <> "", strPallet_flag_good_machine_resp, sf313_signature)
                    strLast_card_no_selected = IIf(strCard_no = "", strLast_card_no_selected, strCard_no)
                    txtPallet_flag_good_machine_responsible.Text = sf313_signature

                    btnPallet_flag_print_Click(sender, e)
                    SF313_counter = 0

                Else
                    SF313_counter = 0

                End If
                ' This runs at every level of the series after the nested call returns, so
                ' show_tab is called once per level.
                If special_function313_status = "active" Then
                    show_tab(False)
                End If
            End If

        Catch ex As Exception
            ' The log line includes the current counter and the box text, so a failed conversion
            ' of the box can be traced.
            logg("Exception occurred in btnPallet_flag_print, trying to run SF313-printout [" & SF313_counter.ToString & "] of [" & txtPallet_flag_scrap_qty.Text & "] message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

        ' The SF313 block lies outside the main Try's Finally, so the button is enabled once more
        ' after it, at every nesting level.
        btnPallet_flag_print.Enabled = True


    End Sub


End Class
