' Suggests how many rolls to scrap for special function 17 and lets an operator report that scrap,
' scrap after the oven and re-plasted rolls from a touch keypad. On load, figures from the web
' service are turned into a shown formula and a suggested roll count. The digit and C buttons edit
' whichever text box strEntered_text names, and the box click or focus handlers change that name.
' The report button first updates the running batch once per dialog, using bolBatch_updated, and
' then sends the scrap. The closing buttons set the shared bolAbort_scrap_report flag before
' disposing the form.
Option Explicit On
Public Class frmSuggestedScrap_SF17

    ''' <summary>
    ''' Runs however the form closes, including after the Dispose calls in the cancel and Button1
    ''' handlers.
    ''' </summary>
    Private Sub frmSuggestedScrap_SF17_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A dialog closed by its window button is shown again, so its next report updates the batch.
        bolBatch_updated = False

    End Sub
    ''' <summary>
    ''' Names the text box that the keypad digits and the C key act on. Its value must match one of
    ''' the Select Case labels exactly, or key presses are ignored. It starts on the suggested scrap
    ''' box, so the keypad works before any box is touched.
    ''' </summary>
    Public strEntered_text As String = "txtSuggested_scrap_qty"
    ''' <summary>
    ''' Set once the running batch has been marked empty or reduced, so repeated report clicks in
    ''' the same dialog do not ask the question or change the batch again.
    ''' </summary>
    Private bolBatch_updated As Boolean = False
    ''' <summary>
    ''' Builds a readable formula and a suggested scrap count in whole rolls. Any failure, such as a
    ''' missing card number or a non-numeric field, is only logged, and the text boxes keep their
    ''' designer values.
    ''' </summary>
    Private Sub frmSuggestedScrap_SF17_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim running_card_no, running_p_order_no As String
        Dim strFormula_parts(3) As String

        Dim dblSuggested_scrap_qty As Double = 0
        Dim strSuggested_scrap_qty As String
        strSuggested_scrap_qty = ""

        Me.Text = "EB rapportering"

        ' With a proxy configured, the shared objws is replaced by a proxied client before any
        ' service call.
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try

            ' The formula is looked up by strSF17_card_no, while the production order comes from
            ' the main eTouch form, so both must be set.
            If IsNothing(strSF17_card_no) Then
                Throw New Exception("No running card_no, can't calculate suggested scrap.")
            End If

            running_p_order_no = frmetouch.get_running_p_order_no()


            ' The returned array replaces the local one. Indexes 0, 1, 3 and 4 are read below, and
            ' index 2 is never used.
            strFormula_parts = objws.fensavo_get_formula_explanation_SF17(StrCompany_id, StrCompany_key, strSF17_card_no, running_p_order_no)

            ' The string fields are multiplied and subtracted directly, which relies on Visual
            ' Basic converting numeric strings implicitly. Only the displayed first figure is
            ' rounded; the calculation below uses the raw value.
            Me.txtSuggested_scrap_qty_formula.Text = "Avrullat i meter från tryckt maskinrulle : " & Math.Round(Convert.ToDouble(strFormula_parts(0)), 0) & " meter." & vbNewLine
            Me.txtSuggested_scrap_qty_formula.Text += "Antalet tillverkade konsumentrullar : " & strFormula_parts(1) & " * " & strFormula_parts(3) & "=>" & Math.Round((strFormula_parts(1) * strFormula_parts(3)), 2) & " meter." & vbNewLine
            Me.txtSuggested_scrap_qty_formula.Text += "Antalet tidigare kasserade meter : " & strFormula_parts(4) * strFormula_parts(3) & vbNewLine
            ' Shows the same expression as the calculation below, so any change to one must be
            ' copied to the other.
            Me.txtSuggested_scrap_qty_formula.Text += "Föreslagen kassation (rullar) i maskinen :(" & Math.Round(Convert.ToDouble(strFormula_parts(0)), 0) & "-" & Math.Round((strFormula_parts(1) * strFormula_parts(3)), 2) & " - " & strFormula_parts(3) * strFormula_parts(4) & ")/" & strFormula_parts(3) & " = " & Math.Ceiling((strFormula_parts(0) - Math.Round((strFormula_parts(1) * strFormula_parts(3)), 2) - strFormula_parts(4) * strFormula_parts(3)) / strFormula_parts(3)) & " rullar." & vbNewLine
            Me.txtSuggested_scrap_qty_formula.Text += "Är detta korrekt? Kontrollera! " & vbNewLine
            Me.txtSuggested_scrap_qty_formula.Text += vbNewLine & "Vid eventuell negativt beräknad kassation föreslås 0."

            ' Suggested rolls are (unrolled length - produced rolls × length per roll - earlier
            ' scrapped rolls × length per roll) / length per roll, rounded up. For example, 1010,
            ' 40, 20 and 5 give (1010 - 800 - 100) / 20 = 5.5, which becomes 6.
            dblSuggested_scrap_qty = Math.Ceiling((strFormula_parts(0) - Math.Round((strFormula_parts(1) * strFormula_parts(3)), 2) - strFormula_parts(4) * strFormula_parts(3)) / strFormula_parts(3))
            ' A zero or negative result is shown as "0", as the last formula line tells the
            ' operator.
            If dblSuggested_scrap_qty > 0 Then
                Me.txtSuggested_scrap_qty.Text = dblSuggested_scrap_qty
            Else
                Me.txtSuggested_scrap_qty.Text = "0"
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSuggestedScrap_SF17_Load, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all ten digit buttons and appends the caption of the button pressed, so a
    ''' caption must be exactly the digit it enters. Text is only appended, so the keypad cannot
    ''' enter a minus sign or a decimal point.
    ''' </summary>
    Private Sub btnSuggested_scrap_key_0_Click(sender As System.Object, e As System.EventArgs) Handles btnSuggested_scrap_key_0.Click, btnSuggested_scrap_key_1.Click, btnSuggested_scrap_key_2.Click, btnSuggested_scrap_key_3.Click,
        btnSuggested_scrap_key_4.Click, btnSuggested_scrap_key_5.Click, btnSuggested_scrap_key_6.Click, btnSuggested_scrap_key_7.Click,
        btnSuggested_scrap_key_8.Click, btnSuggested_scrap_key_9.Click
        Select Case Me.strEntered_text
            Case "txtScrap_qty_after_oven"
                txtScrap_qty_after_oven.Text += sender.text
            Case "txtSuggested_scrap_qty"
                txtSuggested_scrap_qty.Text += sender.text
            Case "txtRe_plasted_rolls"
                txtRe_plasted_rolls.Text += sender.text
        End Select

    End Sub

    ''' <summary>
    ''' Works as a backspace: it removes the last character of the selected box, and the length
    ''' check keeps an empty box from throwing.
    ''' </summary>
    Private Sub btnSuggested_scrap_key_C_Click(sender As System.Object, e As System.EventArgs) Handles btnSuggested_scrap_key_C.Click

        Select Case Me.strEntered_text
            Case "txtScrap_qty_after_oven"
                If Len(txtScrap_qty_after_oven.Text) > 0 Then
                    txtScrap_qty_after_oven.Text = txtScrap_qty_after_oven.Text.Substring(0, Len(txtScrap_qty_after_oven.Text) - 1)
                End If

            Case "txtSuggested_scrap_qty"
                If Len(txtSuggested_scrap_qty.Text) > 0 Then
                    txtSuggested_scrap_qty.Text = txtSuggested_scrap_qty.Text.Substring(0, Len(txtSuggested_scrap_qty.Text) - 1)
                End If

            Case "txtRe_plasted_rolls"
                If Len(txtRe_plasted_rolls.Text) > 0 Then
                    txtRe_plasted_rolls.Text = txtRe_plasted_rolls.Text.Substring(0, Len(txtRe_plasted_rolls.Text) - 1)
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Updates the running batch at most once, checks and confirms the quantity, and reports the
    ''' scrap. Failures are routed to specific messages in the Catch block by their exception text.
    ''' </summary>
    Private Sub btnReport_scrap_Click(sender As System.Object, e As System.EventArgs) Handles btnReport_scrap.Click
        Dim running_card_no As String = ""
        Dim running_p_order_no As String = ""
        Dim running_batch As String = ""

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try
            running_batch = frmetouch.get_running_batch()


            Dim oneD, running_qty As Double
            running_card_no = frmetouch.get_running_card_no()
            running_p_order_no = frmetouch.get_running_p_order_no()

            ' The batch update happens only when batch, card and order are all known. Otherwise
            ' each missing one is shown to the operator, and reporting continues, so the scrap may
            ' go in with a blank batch ID.
            If running_batch <> "" And running_card_no <> "" And running_p_order_no <> "" Then
                If Not bolBatch_updated Then
                ' A Yes marks the whole batch empty. A No subtracts only what this order has used
                ' so far.
                If MsgBox("Är nuvarande rulle " & running_batch & " slut?", vbQuestion + vbYesNo + vbMsgBoxSetForeground, "Är rullen slut") = vbYes Then
                    ' A failed empty-marking is shown here but does not stop the scrap report.
                    If UCase(objws.fensavo_set_batch_empty_3_0_S(StrCompany_id, StrCompany_key, running_batch)) <> "OK" Then
                        MsgBox("Kunde ej sätta batch " & frmetouch.get_running_batch() & " till att vara tom." & vbNewLine & "Se webservicelogg för ytterligare information.", MsgBoxStyle.OkOnly, "Kunde ej uppdatera batch.")
                    End If
                Else
                    running_qty = objws.fensavo_get_consumed_qty_by_p_order(StrCompany_id, StrCompany_key, running_card_no, running_p_order_no)
                    If UCase(objws.fensavo_subtract_from_batch_3_0_S(StrCompany_id, StrCompany_key, running_batch, running_qty)) <> "OK" Then
                        ' This text is matched exactly in the Catch block to choose its message.
                        Throw New Exception("Couldn't subtract from batch.")
                    End If
                End If
                ' Reached after either branch completes without throwing. A later click in the
                ' same dialog then goes straight to the quantity checks.
                bolBatch_updated = True
                End If
            Else
                If running_batch = "" Then
                    MsgBox("Nu körande batch kunde ej hittas, blankt batchID används.", MsgBoxStyle.Critical, "Fensavo eTouch")
                End If
                If running_card_no = "" Then
                    MsgBox("Aktuellt kortnummer kunde ej hittas, kontakta Evrovo, och rapportera detta.", MsgBoxStyle.Critical, "Fensavo eTouch")
                End If
                If running_p_order_no = "" Then
                    MsgBox("Aktuellt p_order-nummer kunde ej hittas, kontakta Evrovo, och rapportera detta.", MsgBoxStyle.Critical, "Fensavo eTouch")
                End If
            End If

            If IsNumeric(txtSuggested_scrap_qty.Text) Then
                ' Negative numbers are reset to "0", and the "0" check below then closes the
                ' dialog without reporting.
                If CDbl(txtSuggested_scrap_qty.Text) < 0 Then
                    txtSuggested_scrap_qty.Text = "0"
                End If
                oneD = CInt(txtSuggested_scrap_qty.Text)
            Else
                ' This text is also matched exactly in the Catch block.
                Throw New Exception("No numeric entered for scrap, reporting aborted.")
            End If
            ' A quantity of zero closes the dialog without any scrap call. The batch update above
            ' has already run by this point.
            If txtSuggested_scrap_qty.Text = "0" Then
                Me.Dispose()
                Me.Close()
                Exit Sub
            End If

            ' Index 0 is used as the base quantity and index 1 as the allowed scrap percentage.
            Dim dblScrapInfo() As Double = objws.fensavo_get_scrap_info_SF17(StrCompany_id, StrCompany_key, strSF17_card_no)

            ' For example, 6 rolls against a base of 200 is 3 %. With a limit of 2 that needs
            ' confirmation, and a No leaves the dialog open with nothing reported.
            If CDbl(txtSuggested_scrap_qty.Text) / dblScrapInfo(0) * 100 > dblScrapInfo(1) Then
                If MsgBox("Angiven kassation " & txtSuggested_scrap_qty.Text & ", överskrider angiven procentuell gräns för kassation (" & dblScrapInfo(1) & "%), är detta ok?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            ' The running batch, which may be blank, is passed alongside the SF17 card number.
            Dim strResult As String = objws.fensavo_report_scrap_SF17(StrCompany_id, StrCompany_key, strSF17_card_no, CDbl(txtSuggested_scrap_qty.Text), running_batch)
            Dim fSuccessful_report As New frmThree_second_message

            fSuccessful_report.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            fSuccessful_report.text_align = "middlecenter"
            fSuccessful_report.Size = New Point(285, 100)
            fSuccessful_report.parent_control = Me

            ' The result is compared without regard to case. Only on success is the box cleared
            ' and the short message delay used.
            If UCase(strResult) = "OK" Then
                fSuccessful_report.message = "Kassation av " & CInt(txtSuggested_scrap_qty.Text).ToString() & " st gjord."
                fSuccessful_report.delay = 1500
                txtSuggested_scrap_qty.Text = ""
            Else
                fSuccessful_report.message = "Kassation misslyckades, kontrollera kasserat antal och försök igen."
                fSuccessful_report.delay = 5000
                fSuccessful_report.flash = True

            End If

            ' The message dialog is modal, so its Font and form are disposed only after it closes.
            fSuccessful_report.ShowDialog()
            fSuccessful_report.Font.Dispose()
            fSuccessful_report.Dispose()

            ' The exception is thrown after the failure dialog, so the operator sees both that
            ' message and the generic one in the Catch block.
            If UCase(strResult) <> "OK" Then
                Throw New Exception("Couldn't report scrap via special function 17, check ws-log for further details.")
            End If

        Catch ex As Exception
            logg("Errors occurred in btnReport_scrap_Click, message : " & ex.Message)

            If ex.Message = "No numeric entered for scrap, reporting aborted." Then
                MsgBox("Ej numeriskt värde angivet för kassation, rapportering avbruten.", MsgBoxStyle.Exclamation, "Fensavo eTouch")
            Else
                If ex.Message = "Couldn't subtract from batch." Then
                    MsgBox("Kunde ej minska batchens aktuella antal, se ws-logg för ytterligare information.", MsgBoxStyle.Critical, "Fensavo eTouch")
                Else
                    MsgBox("Fel inträffade vid rapportering. Rapporteringen har inte registrerats." & vbNewLine & "Kontrollera webservice-loggen för ytterligare information." & vbNewLine & vbNewLine & "Meddelande från webservice : " & ex.Message)
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Tells the calling code the scrap report was aborted. Button1 does the same with the flag
    ''' cleared.
    ''' </summary>
    Private Sub btnSuggested_scrap_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnSuggested_scrap_cancel.Click
        bolAbort_scrap_report = True
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub txtRe_plasted_rolls_GotFocus(sender As Object, e As EventArgs) Handles txtRe_plasted_rolls.GotFocus
        strEntered_text = "txtRe_plasted_rolls"
    End Sub

    Private Sub txtRe_plasted_rolls_TextChanged(sender As Object, e As EventArgs) Handles txtRe_plasted_rolls.TextChanged

    End Sub

    Private Sub txtScrap_qty_after_oven_Click(sender As Object, e As EventArgs) Handles txtScrap_qty_after_oven.Click
        strEntered_text = "txtScrap_qty_after_oven"
    End Sub

    Private Sub txtScrap_qty_after_oven_TextChanged(sender As Object, e As EventArgs) Handles txtScrap_qty_after_oven.TextChanged

    End Sub

    Private Sub txtSuggested_scrap_qty_Click(sender As Object, e As EventArgs) Handles txtSuggested_scrap_qty.Click
        strEntered_text = "txtSuggested_scrap_qty"
    End Sub

    Private Sub txtSuggested_scrap_qty_TextChanged(sender As Object, e As EventArgs) Handles txtSuggested_scrap_qty.TextChanged

    End Sub

    ''' <summary>
    ''' Reports scrap counted after the oven against the running card. Reason and note text come
    ''' from multitable values under fixed keys.
    ''' </summary>
    Private Sub btnScrap_qty_after_oven_Click(sender As Object, e As EventArgs) Handles btnScrap_qty_after_oven.Click
        Dim strCard_no As String = ""
        Dim strScrap_reason As String = ""
        Dim strScrap_text As String = ""
        Dim dblScrap_qty As Double = 0

        Try
            strCard_no = frmetouch.get_running_card_no()
            strScrap_reason = get_multitable_value("SF17", "SF17")
            strScrap_text = get_multitable_value("SF17_scrap_text", "SF17_scrap_text")
            ' A non-numeric entry becomes 0 here, but the checks below exit with a message before
            ' that value is used.
            dblScrap_qty = If(IsNumeric(txtScrap_qty_after_oven.Text) = False, 0, CDbl(txtScrap_qty_after_oven.Text))

            If strCard_no = "" Then
                MsgBox("Kunde inte hitta någon nu körande order i eTouch!" & vbNewLine & "Rapportering kan ej göras.")
                Exit Sub
            End If
            If IsNumeric(txtScrap_qty_after_oven.Text) = False Then
                MsgBox("Angivet antal ej numeriskt.", MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            If dblScrap_qty = 0 Then
                MsgBox("Antal måste vara större än 0.", MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If

            ' The time is sent as text in year-month-day format. The last three arguments are
            ' passed as fixed values.
            Dim strResult As String = objws.fensavo_receive_scrap_15_2_161(StrCompany_id, StrCompany_key, strMachine_id, Format(Now(), "yyyy-MM-dd HH:mm:ss"), strCard_no, strScrap_reason, dblScrap_qty, strScrap_text, StrEmployee, Nothing, False, True)
            Dim fSuccessful_report As New frmThree_second_message

            fSuccessful_report.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            fSuccessful_report.text_align = "middlecenter"
            fSuccessful_report.Size = New Point(285, 100)
            fSuccessful_report.parent_control = Me

            ' A failure result only shows the flashing message; unlike the main report, nothing is
            ' thrown, and the parameters are still logged below.
            If UCase(strResult) = "OK" Then
                fSuccessful_report.message = "Kassation av " & CInt(dblScrap_qty).ToString & " st efter ugn gjord."
                fSuccessful_report.delay = 1500
                txtScrap_qty_after_oven.Text = ""
            Else
                fSuccessful_report.message = "Kassation misslyckades, kontrollera kasserat antal och försök igen."
                fSuccessful_report.delay = 5000
                fSuccessful_report.flash = True
            End If

            fSuccessful_report.ShowDialog()
            fSuccessful_report.Font.Dispose()
            fSuccessful_report.Dispose()

            ' The company key is written as *** so it does not appear in the log. This line runs
            ' only after the message dialog has closed.
            logg("[SF17] : fensavo_receive_scrap_15_2_161 called via button btnScrap_qty_after_oven, using these parameters : StrCompany_id : [" & StrCompany_id.ToString() & "]" & _
                                        ", StrCompany_key : [***]" & _
                                        ", strMachine_id : [" & strMachine_id.ToString() & "]" & _
                                        ", Format(Now(), SWEDISH_DATEFORMAT_STRING) : [" & Format(Now(), "yyyy-MM-dd HH:mm:ss").ToString() & "]" & _
                                        ", strCard_no : [" & strCard_no.ToString() & "]" & _
                                        ", strScrap_reason : [" & strScrap_reason.ToString() & "]" & _
                                        ", dblScrap_qty : [" & dblScrap_qty.ToString() & "]" & _
                                        ", strScrap_text : [" & strScrap_text & "]" & _
                                        ", StrEmployee : [" & StrEmployee.ToString() & "]" & _
                                        ", Nothing, False, True")

        Catch ex As Exception
            logg("Errors occurred in frmSuggestedScrap_SF17, btnScrap_qty_after_oven, message : " & ex.Message)
            MsgBox("Fel inträffade vid rapportering av kassation efter ugn." & vbNewLine & "Kontrollera webservice-loggen för ytterligare information." & vbNewLine & vbNewLine & "Meddelande : " & ex.Message, MsgBoxStyle.Critical, StrApp)
        End Try
    End Sub

    ''' <summary>
    ''' Reports re-plasted rolls through the good-quantity call with the count negated. For example,
    ''' entering 3 sends -3 against the running card.
    ''' </summary>
    Private Sub btnRe_plasted_rolls_Click(sender As Object, e As EventArgs) Handles btnRe_plasted_rolls.Click
        Dim strCard_no, strGood_note As String
        Dim dblQty As Double
        strCard_no = ""
        strGood_note = ""
        Try
            ' Decimal input passes this check. The sent quantity keeps its decimals, while the
            ' message rounds it with CInt.
            If IsNumeric(txtRe_plasted_rolls.Text) = False Then
                MsgBox("Antal plastade rullar är ej numeriskt.", MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            strCard_no = frmetouch.get_running_card_no()
            If strCard_no = "" Then
                MsgBox("Kunde inte hitta nu körande order i eTouch, kan inte rapportera antal.", MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            dblQty = CDbl(txtRe_plasted_rolls.Text)
            strGood_note = get_multitable_value("SF17_good_text", "SF17_good_text")

            Dim strResult As String = objws.fensavo_receive_good_qty_15_2_161(StrCompany_id, StrCompany_key, strMachine_id, Format(Now(), "yyyy-MM-dd HH:mm:ss"), strCard_no, (-1 * dblQty), StrEmployee, strGood_note, True)
            Dim fSuccessful_report As New frmThree_second_message

            fSuccessful_report.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            fSuccessful_report.text_align = "middlecenter"
            fSuccessful_report.Size = New Point(285, 100)
            fSuccessful_report.parent_control = Me

            If UCase(strResult) = "OK" Then
                ' Picks the singular or plural Swedish form for exactly one roll versus any other
                ' count.
                fSuccessful_report.message = "Rapportering av " & CInt(dblQty).ToString & " plastad" & IIf(dblQty = 1, "", "e") & " rull" & IIf(dblQty = 1, "e", "ar") & " gjord."
                fSuccessful_report.delay = 1500
                txtRe_plasted_rolls.Text = ""
            Else
                fSuccessful_report.message = "Rapportering misslyckades, kontrollera rapporterat antal och försök igen."
                fSuccessful_report.delay = 5000
                fSuccessful_report.flash = True
            End If

            fSuccessful_report.ShowDialog()
            fSuccessful_report.Font.Dispose()
            fSuccessful_report.Dispose()

            logg("[SF17] : fensavo_receive_good_qty_15_2_161 called via button btnRe_plasted_rolls_Click, using these parameters : StrCompany_id : [" & StrCompany_id.ToString() & "]" & _
                                        ", StrCompany_key : [***]" & _
                                        ", strMachine_id : [" & strMachine_id.ToString() & "]" & _
                                        ", Format(Now(), SWEDISH_DATEFORMAT_STRING) : [" & Format(Now(), "yyyy-MM-dd HH:mm:ss").ToString() & "]" & _
                                        ", strCard_no : [" & strCard_no.ToString() & "]" & _
                                        ", dblGood_qty : [" & dblQty.ToString() & "]" & _
                                        ", StrEmployee : [" & StrEmployee.ToString() & "]" & _
                                        ", strGood_note : [" & strGood_note & "]" & _
                                        ", True")

        Catch ex As Exception
            ' Errors here are only logged, with no message box, so the operator sees nothing if
            ' the call throws.
            logg("Errors occurred in frmSuggestedScrap_SF17, btnRe_plasted_rolls_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the dialog with bolAbort_scrap_report cleared, so the caller does not treat the
    ''' report as aborted.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        bolAbort_scrap_report = False
        Me.Dispose()
        Me.Close()
    End Sub


End Class
