' Builds the pallet flag tab of the touch form and runs its on-screen keypad. load_pallet_flag can
' first show a confirmation dialog. It then lays the tab out by which special functions are
' active, fills in the produced quantity from a counter difference and sets the number of copies.
' The clear, digit and minus button handlers edit whichever text box strFokus names, so strFokus
' must hold one of the exact strings in their Select Case lists before keypad input has any
' effect. An unknown strFokus value is reset to an empty string.
Imports Microsoft.Office.Interop
Imports Newtonsoft.Json.Linq
Imports dratenex.modShared
Imports DevExpress.DataAccess.DataFederation
Imports DevExpress.Charts.Model
Imports System.Data.SqlClient
Imports DevExpress.Mvvm.Native
Imports DevExpress.XtraEditors


Partial Public Class frmetouch
    Inherits XtraForm

#Region "Technical_flag"

    ''' <summary>
    ''' Sets bolPallet_print_aborted so the caller can tell whether the SF202 dialog was cancelled.
    ''' Errors are logged, not thrown, and each Try block swallows its own exception so later setup
    ''' still runs.
    ''' </summary>
    Private Sub load_pallet_flag()
        ' Step marker written into the error logs, so a logged failure shows the last step
        ' reached.
        Dim strProgress As String = ""

        Try

            ' Reset on every load; only the SF202 cancel path sets it back to True.
            bolPallet_print_aborted = False

            If special_function202_status = "active" Then
                ' Shown modally; its status property is read after it closes and before Dispose.
                Dim frmSF202 As New frmSF202(strLast_card_no_selected, strLast_wo_selected, strLast_op_selected, p_order_no, strMachine_id)
                frmSF202.ShowDialog()

                ' Any status other than "OK" cancels. The tab is hidden, the abort flag is raised,
                ' and Exit Sub leaves before the copies logic and its Finally below, so
                ' txtNoOfCopies keeps its current text.
                If frmSF202.status <> "OK" Then
                    frmSF202.Dispose()

                    show_tab(False)
                    bolPallet_print_aborted = True
                    Exit Sub
                Else
                    frmSF202.Dispose()
                End If
            End If
            strProgress = "2"
            If special_function13_status = "active" Then

                ' SF 13 layout: the header gets an "SF 13:" prefix, good quantity is hidden, and
                ' produced quantity and copies are moved into the freed space.
                lblPallet_flag_head.Text = "SF 13:" & tlFensavo.Tl(1349)
                btnPallet_flag_print.Text = tlFensavo.Tl(426)
                lblPallet_flag_prod_qty.Visible = False
                lblPallet_flag_good_qty.Visible = False
                txtPallet_flag_good_qty.Visible = False

                txtPallet_flag_prod_qty.Location = New Point(238, 121)
                lblPallet_flag_prod_qty.Location = New Point(WM_SETREDRAW, 128)
                txtPallet_flag_prod_qty.Visible = True
                lblPallet_flag_prod_qty.Visible = True

                txtNoOfCopies.Location = New Point(238, 16)
                lblNoOfCopies.Location = New Point(WM_SETREDRAW, 16)
                ' Copies are shown only when SF285 is not set; otherwise they keep whatever
                ' visibility they already had.
                If special_function285_status = "" Then
                    txtNoOfCopies.Visible = True
                    lblNoOfCopies.Visible = True
                End If
                strProgress = "4"

                ' Tab order for the SF 13 layout: copies, scrap, produced, then machine
                ' responsible.
                txtNoOfCopies.TabIndex = 1
                txtPallet_flag_scrap_qty.TabIndex = 2
                txtPallet_flag_prod_qty.TabIndex = 3
                txtPallet_flag_good_machine_responsible.TabIndex = 4
            Else
                strProgress = "3"
                lblPallet_flag_head.Text = tlFensavo.Tl(1349)
                ' The print button caption depends on bolMelletro_special_pallflagga; both texts
                ' come from the tlFensavo lookup by number.
                If bolMelletro_special_pallflagga = False Then
                    btnPallet_flag_print.Text = tlFensavo.Tl(988)
                Else
                    btnPallet_flag_print.Text = tlFensavo.Tl(426)
                End If

                strProgress = "4"
                btnPallet_flag_reprint.Visible = True
                ' These fields are only made visible here, never hidden. If SF139 or SF285 is set,
                ' they keep the visibility left by an earlier load or by the SF 13 branch.
                If special_function139_status = "" And special_function285_status = "" Then
                    lblPallet_flag_prod_qty.Visible = True
                    txtPallet_flag_prod_qty.Visible = True
                End If
                strProgress = "5"
                If special_function285_status = "" Then
                    lblPallet_flag_good_qty.Visible = True
                    txtPallet_flag_good_qty.Visible = True
                End If

                ' In this layout the copies field is hidden, though SF280 below can still write a
                ' value into it.
                txtNoOfCopies.Visible = False
                lblNoOfCopies.Visible = False
            End If
            strProgress = "6"
            update_pallet_flag_header()
            logg("After update_pallet_flag_header [load_pallet_flag]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strProgress = "7"
            ' With SF150 active the machine-responsible field keeps its current text instead of
            ' the stored value.
            If special_function150_status <> "active" Then
                txtPallet_flag_good_machine_responsible.Text = strPallet_flag_good_machine_resp
            End If

            strProgress = "8"
            ' Quantities are blanked before the calculation, so a failed calculation leaves empty
            ' fields rather than the previous pallet's values.
            txtPallet_flag_good_qty.Text = ""
            txtPallet_flag_prod_qty.Text = ""
            txtPallet_flag_scrap_qty.Text = ""
            strProgress = "9"
            Try
                ' Produced quantity is the counter growth since the baseline, scaled and rounded.
                ' Example: count 1250, previous 1000 and factor 0.5 give 125. Math.Round on a
                ' Double rounds halves to even, so 2.5 becomes 2.
                txtPallet_flag_prod_qty.Text = (Math.Round((dblFull_D0_count - dblFull_D0_count_prev) * dblCycle_recalc_factor)).ToString
                strProgress = "10"
                ' Only the temp field receives the current count; dblFull_D0_count_prev, the
                ' baseline used above, is not changed in this method.
                dblFull_D0_count_prev_temp = dblFull_D0_count
                strProgress = "11"
            Catch ex As Exception
                ' Logged and ignored so the outer block and the copies setup still run.
                logg("Error load_pallet_flag(), " & ex.Message & vbNewLine & "strProgress = " & strProgress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            strProgress = "12"

        Catch ex As Exception
            ' Logged with the step marker; execution falls through to the copies setup below.
            logg("Errors occurred in frmeTouch, load_pallet_flag, message : " & ex.Message & vbNewLine & strProgress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        strProgress = "13"
        ' SF 13 defaults to one copy; SF280 below can still overwrite it.
        If special_function13_status = "active" Then
            txtNoOfCopies.Text = "1"
        End If

        Try
            If special_function280_status = "active" Then
                strProgress = "15"
                Dim ds_copys As New DataSet
                ' The copy count for the last selected part number is fetched from the web
                ' service.
                ds_copys = objws.fensavo_SF280_get_number_of_copies(StrCompany_id, StrCompany_key, strLast_part_no_selected)
                strProgress = "16"
                If ds_is_valid(ds_copys) = True Then
                    strProgress = "17"
                    ' Reads the first cell of the first table. A non-numeric value is replaced by
                    ' 1, and IsNumeric is also False for DBNull. IIf evaluates both branches
                    ' before choosing.
                    txtNoOfCopies.Text = IIf(IsNumeric(ds_copys.Tables(0).Rows(0).Item(0)) = False, 1, ds_copys.Tables(0).Rows(0).Item(0)).ToString
                    strProgress = "18"
                    Try
                        ' A second guard in its own Try: if the text is still not numeric, this is
                        ' logged and the text is replaced by "1".
                        If IsNumeric(txtNoOfCopies.Text) = False Then
                            logg("load:pallet_flag : 24 Condition not numeric = True", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            txtNoOfCopies.Text = "1"
                        End If
                    Catch ex As Exception
                        txtNoOfCopies.Text = "1"
                    End Try


                    logg("load:pallet_flag : 25", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    strProgress = "19"
                Else
                    strProgress = "20"
                    ' When ds_is_valid rejects the service result, one copy is used.
                    txtNoOfCopies.Text = "1"
                End If


            End If
            strProgress = "22"
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, load_pallet_flag (2), message : " & ex.Message & vbNewLine & strProgress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs even after an exception in this block, so on this path the copies field is
            ' never left empty.
            If txtNoOfCopies.Text = "" Then txtNoOfCopies.Text = "1"
        End Try



    End Sub
    ''' <summary>
    ''' Clears only the field named by strFokus, including the _2 and _3 quantity fields.
    ''' </summary>
    Private Sub btnPallet_flag_clear_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_clear.Click
        Select Case strFokus
            Case "Pallet flag prod_qty"
                txtPallet_flag_prod_qty.Text = ""
            Case "Pallet flag prod_qty_2"
                txtPallet_flag_prod_qty_2.Text = ""
            Case "Pallet flag prod_qty_3"
                txtPallet_flag_prod_qty_3.Text = ""
            Case "Pallet flag good_qty"
                txtPallet_flag_good_qty.Text = ""
            Case "Pallet flag good_qty_2"
                txtPallet_flag_good_qty_2.Text = ""
            Case "Pallet flag good_qty_3"
                txtPallet_flag_good_qty_3.Text = ""
            Case "Pallet flag scrap qty"
                txtPallet_flag_scrap_qty.Text = ""
            Case "Pallet flag scrap qty_2"
                txtPallet_flag_scrap_qty_2.Text = ""
            Case "Pallet flag scrap qty_3"
                txtPallet_flag_scrap_qty_3.Text = ""
            Case "Pallet flag good machine"
                txtPallet_flag_good_machine_responsible.Text = ""
            Case "No of copys"
                txtNoOfCopies.Text = ""
            Case Else
                ' An unrecognised focus is reset to "", so keypad presses do nothing until a field
                ' sets it again.
                strFokus = ""
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves the digit and dot buttons. sender.text is late-bound and inserts the
    ''' pressed button's caption, so each button's Text must be the character it should type.
    ''' </summary>
    Private Sub btnPallet_flag_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_0.Click, btnPallet_flag_1.Click, btnPallet_flag_2.Click,
        btnPallet_flag_3.Click, btnPallet_flag_4.Click, btnPallet_flag_5.Click, btnPallet_flag_6.Click, btnPallet_flag_7.Click, btnPallet_flag_8.Click,
        btnPallet_flag_9.Click, btnPallet_flag_dot.Click
        Try
            Select Case strFokus
                Case "Pallet flag prod_qty"
                    ' With a selection, the selected span is replaced by the caption. Example:
                    ' "1234" with SelectionStart 1 and SelectionLength 2 becomes "14" after Remove
                    ' and "174" after inserting "7".
                    If Len(txtPallet_flag_prod_qty.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_prod_qty.SelectionStart
                        nCaretPos1 = txtPallet_flag_prod_qty.SelectionStart + txtPallet_flag_prod_qty.SelectionLength
                        txtPallet_flag_prod_qty.Text = txtPallet_flag_prod_qty.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_prod_qty.Text = txtPallet_flag_prod_qty.Text.Insert(nCaretPos, sender.text)
                    Else

                        ' With no selection the character is appended at the end, not at the caret
                        ' position.
                        txtPallet_flag_prod_qty.Text = txtPallet_flag_prod_qty.Text & sender.text

                    End If
                ' The remaining cases repeat the same replace-or-append logic for each field
                ' strFokus can name.
                Case "Pallet flag prod_qty_2"
                    If Len(txtPallet_flag_prod_qty_2.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_prod_qty_2.SelectionStart
                        nCaretPos1 = txtPallet_flag_prod_qty_2.SelectionStart + txtPallet_flag_prod_qty_2.SelectionLength
                        txtPallet_flag_prod_qty_2.Text = txtPallet_flag_prod_qty_2.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_prod_qty_2.Text = txtPallet_flag_prod_qty_2.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_prod_qty_2.Text = txtPallet_flag_prod_qty_2.Text & sender.text

                    End If
                Case "Pallet flag prod_qty_3"
                    If Len(txtPallet_flag_prod_qty_3.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_prod_qty_3.SelectionStart
                        nCaretPos1 = txtPallet_flag_prod_qty_3.SelectionStart + txtPallet_flag_prod_qty_3.SelectionLength
                        txtPallet_flag_prod_qty_3.Text = txtPallet_flag_prod_qty_3.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_prod_qty_3.Text = txtPallet_flag_prod_qty_3.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_prod_qty_3.Text = txtPallet_flag_prod_qty_3.Text & sender.text

                    End If

                Case "Pallet flag good_qty"
                    If Len(txtPallet_flag_good_qty.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_good_qty.SelectionStart
                        nCaretPos1 = txtPallet_flag_good_qty.SelectionStart + txtPallet_flag_good_qty.SelectionLength
                        txtPallet_flag_good_qty.Text = txtPallet_flag_good_qty.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_good_qty.Text = txtPallet_flag_good_qty.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_good_qty.Text = txtPallet_flag_good_qty.Text & sender.text

                    End If
                Case "Pallet flag good_qty_2"
                    If Len(txtPallet_flag_good_qty_2.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_good_qty_2.SelectionStart
                        nCaretPos1 = txtPallet_flag_good_qty_2.SelectionStart + txtPallet_flag_good_qty_2.SelectionLength
                        txtPallet_flag_good_qty_2.Text = txtPallet_flag_good_qty_2.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_good_qty_2.Text = txtPallet_flag_good_qty_2.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_good_qty_2.Text = txtPallet_flag_good_qty_2.Text & sender.text

                    End If
                Case "Pallet flag good_qty_3"
                    If Len(txtPallet_flag_good_qty_3.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_good_qty_3.SelectionStart
                        nCaretPos1 = txtPallet_flag_good_qty_3.SelectionStart + txtPallet_flag_good_qty_3.SelectionLength
                        txtPallet_flag_good_qty_3.Text = txtPallet_flag_good_qty_3.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_good_qty_3.Text = txtPallet_flag_good_qty_3.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_good_qty_3.Text = txtPallet_flag_good_qty_3.Text & sender.text

                    End If
                Case "Pallet flag scrap qty"
                    If Len(txtPallet_flag_scrap_qty.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_scrap_qty.SelectionStart
                        nCaretPos1 = txtPallet_flag_scrap_qty.SelectionStart + txtPallet_flag_scrap_qty.SelectionLength
                        txtPallet_flag_scrap_qty.Text = txtPallet_flag_scrap_qty.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_scrap_qty.Text = txtPallet_flag_scrap_qty.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_scrap_qty.Text = txtPallet_flag_scrap_qty.Text & sender.text

                    End If
                Case "Pallet flag scrap qty_2"
                    If Len(txtPallet_flag_scrap_qty_2.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_scrap_qty_2.SelectionStart
                        nCaretPos1 = txtPallet_flag_scrap_qty_2.SelectionStart + txtPallet_flag_scrap_qty_2.SelectionLength
                        txtPallet_flag_scrap_qty_2.Text = txtPallet_flag_scrap_qty_2.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_scrap_qty_2.Text = txtPallet_flag_scrap_qty_2.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_scrap_qty_2.Text = txtPallet_flag_scrap_qty_2.Text & sender.text

                    End If
                Case "Pallet flag scrap qty_3"
                    If Len(txtPallet_flag_scrap_qty_3.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_scrap_qty_3.SelectionStart
                        nCaretPos1 = txtPallet_flag_scrap_qty_3.SelectionStart + txtPallet_flag_scrap_qty_3.SelectionLength
                        txtPallet_flag_scrap_qty_3.Text = txtPallet_flag_scrap_qty_3.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_scrap_qty_3.Text = txtPallet_flag_scrap_qty_3.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_scrap_qty_3.Text = txtPallet_flag_scrap_qty_3.Text & sender.text

                    End If

                Case "Pallet flag good machine"
                    If Len(txtPallet_flag_good_machine_responsible.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtPallet_flag_good_machine_responsible.SelectionStart
                        nCaretPos1 = txtPallet_flag_good_machine_responsible.SelectionStart + txtPallet_flag_good_machine_responsible.SelectionLength
                        txtPallet_flag_good_machine_responsible.Text = txtPallet_flag_good_machine_responsible.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtPallet_flag_good_machine_responsible.Text = txtPallet_flag_good_machine_responsible.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtPallet_flag_good_machine_responsible.Text = txtPallet_flag_good_machine_responsible.Text & sender.text

                    End If
                Case "No of copys"
                    If Len(txtNoOfCopies.SelectedText) > 0 Then
                        Dim nCaretPos As Integer = 0
                        Dim nCaretPos1 As Integer = 0
                        nCaretPos = txtNoOfCopies.SelectionStart
                        nCaretPos1 = txtNoOfCopies.SelectionStart + txtNoOfCopies.SelectionLength
                        txtNoOfCopies.Text = txtNoOfCopies.Text.Remove(nCaretPos, nCaretPos1 - nCaretPos)
                        txtNoOfCopies.Text = txtNoOfCopies.Text.Insert(nCaretPos, sender.text)
                    Else

                        txtNoOfCopies.Text = txtNoOfCopies.Text & sender.text

                    End If

                Case Else
                    strFokus = ""
            End Select
        Catch ex As Exception
            ' Any exception is logged and that key press is dropped.
            logg("Error btnPallet_flag_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Prefixes a minus sign to the focused field. Each press adds another one, so "5" becomes "-5"
    ''' and then "--5".
    ''' </summary>
    Private Sub btnPallet_flag_minus_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_minus.Click
        Select Case strFokus
            Case "Pallet flag prod_qty"

                txtPallet_flag_prod_qty.Text = "-" & txtPallet_flag_prod_qty.Text
            Case "Pallet flag good_qty"
                txtPallet_flag_good_qty.Text = "-" & txtPallet_flag_good_qty.Text
            Case "Pallet flag scrap qty"
                txtPallet_flag_scrap_qty.Text = "-" & txtPallet_flag_scrap_qty.Text
            Case "Pallet flag good machine"
                txtPallet_flag_good_machine_responsible.Text = "-" & txtPallet_flag_good_machine_responsible.Text
            Case "No of copys"

                txtNoOfCopies.Text = "-" & txtNoOfCopies.Text

            ' Only the five fields above accept a minus. The _2 and _3 fields fall through to here
            ' and clear strFokus, which also stops further keypad input to them until focus is set
            ' again.
            Case Else
                strFokus = ""
        End Select
    End Sub

#End Region

End Class
