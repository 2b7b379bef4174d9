' Handles editing of stop reasons and their free text on a touch form. Clicking one of the
' fourteen history row images turns the row number plus the current scroll offset into an index
' into the parallel stop_reason_hst arrays, and change_stop_reason fills the detail labels from
' that row. An on-screen keyboard writes into txtStop_reason_text, and a shift toggle relabels the
' letter keys, since each key inserts its own caption. last_stop_reason_Click opens the same text
' tab for the ongoing stop. The save button uses bolText to choose the stop or scrap save, then
' uses the history, scrap and SUO flags to decide which list to reload and which tab to show. The
' row, last-stop and save handlers disable back_to_main_tab while they work and re-enable it in
' Finally.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Machine of the history row chosen for editing, finally taken from stop_reason_hst_machine at
    ''' the offset-adjusted index.
    ''' </summary>
    Dim strMachine_stop_note_selected As String

    ''' <summary>
    ''' One-based position of the edited row in the full history arrays: the clicked row number plus
    ''' intShow_first_stop_history.
    ''' </summary>
    Dim intEdited_stop_history_no As Integer
    ''' <summary>
    ''' Holds the edited row's stop number from stop_reason_stop, converted to text on assignment.
    ''' </summary>
    Dim strLast_selected_stop_stop_code As String
    ''' <summary>
    ''' Index of the first row shown in the scrap and stop history lists; the save handler keeps
    ''' these across reloads so each list returns to the same place.
    ''' </summary>
    Dim intShow_first_scrap_history As Integer
    Dim intShow_first_stop_history As Integer

    Dim bolStop_text_no As Boolean
    Dim bolHistory_list As Boolean
    ''' <summary>
    ''' Only its Count is read here, when change_stop_reason logs an error.
    ''' </summary>
    Dim AlStop_reason_history_control As ArrayList
    ''' <summary>
    ''' When this equals "active", a failed save shows an information message instead of the usual
    ''' warning.
    ''' </summary>
    Dim special_function124_status As String

#Region "history"
    'history
    Dim bolScrap_new As Boolean
    ''' <summary>
    ''' True when the text tab was opened for a stop text, so the save button calls save_stop_text;
    ''' otherwise save_scrap_text runs.
    ''' </summary>
    Dim bolText As Boolean
    ''' <summary>
    ''' Parallel arrays: one history row has the same index in each, and the row handlers read them
    ''' at intEdited_stop_history_no minus one.
    ''' </summary>
    Dim stop_reason_hst_machine() As String
    Dim stop_reason_hst_start() As DateTime
    Dim stop_reason_hst_stopp() As DateTime
    Dim stop_reason_hst_time() As Double
    Dim stop_reason_hst_stop_reason() As String
    Dim stop_reason_stop() As Integer
    Dim stop_reason_stop_code() As String
    ''' <summary>
    ''' Zero-based history row last passed to change_stop_reason.
    ''' </summary>
    Dim intStop_number As Integer

#End Region

#Region "Stop reasons"
    ''' <summary>
    ''' Shift state of the on-screen keyboard; "AAA" means upper case, and any other value,
    ''' including the initial Nothing, means lower case.
    ''' </summary>
    Dim char_shift As String
#End Region

#Region "Controls"
#End Region

#Region "Stop reason history"
    ''' <summary>
    ''' Each of the fourteen row images maps by control name to a row number k from 1 to 14; the
    ''' name and text are read late-bound at runtime.
    ''' </summary>
    Private Sub picStop_reason_hst_edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStop_reason_hst_edit1.Click, picStop_reason_hst_edit14.Click, picStop_reason_hst_edit13.Click, picStop_reason_hst_edit12.Click, picStop_reason_hst_edit11.Click, picStop_reason_hst_edit10.Click, picStop_reason_hst_edit9.Click, picStop_reason_hst_edit8.Click, picStop_reason_hst_edit7.Click, picStop_reason_hst_edit6.Click, picStop_reason_hst_edit5.Click, picStop_reason_hst_edit4.Click, picStop_reason_hst_edit3.Click, picStop_reason_hst_edit2.Click
        Dim k As Integer
        Dim stop_reason_change As String = ""
        ' Refuses to open the editor when no stop is selected in dsStop_reason.
        If stop_selected(dsStop_reason) = 0 Then
            MsgBox("Stopp ej valt, försök igen.", vbExclamation, "Fensavo eTouch")
            Exit Sub
        End If
        Try
            back_to_main_tab.Enabled = False
            Select Case CType(sender, Object).name
                Case "picStop_reason_hst_edit1"
                    stop_reason_change = CType(sender, Object).text
                    k = 1
                    strMachine_stop_note_selected = stop_reason_hst_machine(0)
                Case "picStop_reason_hst_edit2"
                    stop_reason_change = CType(sender, Object).text
                    k = 2
                    strMachine_stop_note_selected = stop_reason_hst_machine(1)
                Case "picStop_reason_hst_edit3"
                    stop_reason_change = CType(sender, Object).text
                    k = 3
                    strMachine_stop_note_selected = stop_reason_hst_machine(2)
                Case "picStop_reason_hst_edit4"
                    stop_reason_change = CType(sender, Object).text
                    k = 4
                    strMachine_stop_note_selected = stop_reason_hst_machine(3)
                Case "picStop_reason_hst_edit5"
                    stop_reason_change = CType(sender, Object).text
                    k = 5
                    strMachine_stop_note_selected = stop_reason_hst_machine(4)
                Case "picStop_reason_hst_edit6"
                    stop_reason_change = CType(sender, Object).text
                    k = 6
                    strMachine_stop_note_selected = stop_reason_hst_machine(5)
                Case "picStop_reason_hst_edit7"
                    stop_reason_change = CType(sender, Object).text
                    k = 7
                    strMachine_stop_note_selected = stop_reason_hst_machine(6)
                Case "picStop_reason_hst_edit8"
                    stop_reason_change = CType(sender, Object).text
                    k = 8
                    strMachine_stop_note_selected = stop_reason_hst_machine(7)
                Case "picStop_reason_hst_edit9"
                    stop_reason_change = CType(sender, Object).text
                    k = 9
                    strMachine_stop_note_selected = stop_reason_hst_machine(8)
                Case "picStop_reason_hst_edit10"
                    stop_reason_change = CType(sender, Object).text
                    k = 10
                    strMachine_stop_note_selected = stop_reason_hst_machine(9)
                Case "picStop_reason_hst_edit11"
                    stop_reason_change = CType(sender, Object).text
                    k = 11
                    strMachine_stop_note_selected = stop_reason_hst_machine(10)
                Case "picStop_reason_hst_edit12"
                    stop_reason_change = CType(sender, Object).text
                    k = 12
                    strMachine_stop_note_selected = stop_reason_hst_machine(11)
                Case "picStop_reason_hst_edit13"
                    stop_reason_change = CType(sender, Object).text
                    k = 13
                    strMachine_stop_note_selected = stop_reason_hst_machine(12)
                Case "picStop_reason_hst_edit14"
                    stop_reason_change = CType(sender, Object).text
                    k = 14
                    strMachine_stop_note_selected = stop_reason_hst_machine(13)
            End Select

            bolStop_send = True
            bolStop_text_no = True
            bolStop_reason_history_edit = True

            back_to_main_tab.Enabled = False

            ' Converts the visible row to its position in the full history. Example: k = 3 with
            ' intShow_first_stop_history = 10 gives 13, so index 12 of each array is used; this
            ' replaces the machine set in the Select Case.
            intEdited_stop_history_no = k + intShow_first_stop_history
            strMachine_stop_note_selected = stop_reason_hst_machine(intEdited_stop_history_no - 1)
            strLast_selected_stop_stop_code = stop_reason_stop(intEdited_stop_history_no - 1)

            ' If the row is the stop the web service reports as current, has a code other than
            ' "-", and the machine is not running, only an information message is shown and the
            ' editor is not opened.
            If stop_reason_stop(intEdited_stop_history_no - 1) = objws.fensavo_get_current_stop_no(StrCompany_id, StrCompany_key, strMachine_id) And stop_reason_stop_code(intEdited_stop_history_no - 1) <> "-" And Not bolMachine_running = True Then
                MsgBox(tlFensavo.Tl(1686), MsgBoxStyle.Information, StrApp)
            Else
                ' The row number passed here is zero-based.
                change_stop_reason(stop_reason_change, intEdited_stop_history_no - 1)
                back_to_main_tab.Enabled = True
            End If

        Catch ex As Exception
            logg("Error lblStop_reason_hst_stop_reason_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Re-enables the back control on every path, including the message branch and errors.
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' stop_reason_number is the zero-based row of the stop reason history arrays;
    ''' intStop_number keeps it.
    ''' </summary>
    Private Sub change_stop_reason(ByVal stop_reason_change As String, ByVal stop_reason_number As Integer)
        Dim iStep As Integer = 0
        Try


            ' Only a result of 1 fills the detail labels; any other result hides them. The labels
            ' are made visible only during a history edit; otherwise they keep their current
            ' visibility, though their text is still updated.
            If stop_selected(dsStop_reason) = 1 Then 'eller så är stopp valt
                If bolStop_reason_history_edit = True Then
                    lblStop_reason_desc_start.Visible = True
                    lblStop_reason_desc_stopp.Visible = True
                    lblStop_reason_desc_time.Visible = True
                    lblStop_reason_description.Visible = True
                    lblStop_reason_description_caption.Visible = True
                End If

                bolStop_send = True
                intStop_number = stop_reason_number
                ' Start, stop and duration all come from the same row of the parallel arrays; the
                ' Double duration becomes text through string concatenation.
                lblStop_reason_desc_start.Text = tlFensavo.Tl(1015) & ": " & stop_reason_hst_start(stop_reason_number)
                lblStop_reason_desc_stopp.Text = tlFensavo.Tl(1072) & ": " & stop_reason_hst_stopp(stop_reason_number)
                lblStop_reason_desc_time.Text = tlFensavo.Tl(27) & ": " & stop_reason_hst_time(stop_reason_number)
                lblStop_reason_description.Text = stop_reason_hst_stop_reason(stop_reason_number)
                lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & tlFensavo.Tl(269) & " " & tlFensavo.Tl(423) & " - " & stop_reason_hst_machine(stop_reason_number)
                ' Lets the form repaint the new label texts before the list below is built.
                Application.DoEvents()
            Else
                ' Each label is hidden and repainted at once, so the change shows before the list
                ' is loaded.
                lblStop_reason_desc_start.Visible = False
                lblStop_reason_desc_start.Refresh()
                lblStop_reason_desc_stopp.Visible = False
                lblStop_reason_desc_stopp.Refresh()
                lblStop_reason_desc_time.Visible = False
                lblStop_reason_desc_time.Refresh()
                lblStop_reason_description.Visible = False
                lblStop_reason_description.Refresh()
                lblStop_reason_description_caption.Visible = False
                lblStop_reason_description_caption.Refresh()
                Application.DoEvents()

            End If
            ' Runs in both branches and loads the list for the row's machine.
            show_stop_reason_list_on_tab(stop_reason_hst_machine(stop_reason_number))
            ' iStep stays 0 unless the whole method ran, so the logged value tells whether the
            ' failure came before this point.
            iStep = 9
        Catch ex As Exception
            logg("Errors occurred in change_stop_reason, message : " & ex.Message & vbCrLf _
                 & "stop_reason_change:" & stop_reason_change & ", stop_reason_number:" & stop_reason_number & ", AlStop_reason_history_control.count:" & AlStop_reason_history_control.Count & ", intShow_first_stop_history:" & intShow_first_stop_history.ToString & ", intStop_number:" & intStop_number.ToString & ", tlFensavo.tl.Lenght:" & tlFensavo.strTl.Length.ToString & ", iStep:" & iStep.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

#Region "eTouch"

    ''' <summary>
    ''' Shows the tab control if it is hidden, then switches to the settings tab.
    ''' </summary>
    Private Sub picLogga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLogga.Click
        If Not tabeTouch.Visible Then
            tabeTouch.Visible = True
        End If
        tabeTouch.SelectTab(tabpSettings)
    End Sub
#End Region

#Region "Keyboard"
    ''' <summary>
    ''' Every key, including space and the minus button, inserts its own caption, so the inserted
    ''' letter follows the current shift state.
    ''' </summary>
    Private Sub btnClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_key_1.Click, button_key_a.Click, button_key_aa.Click, button_key_p.Click, button_key_o.Click, button_key_i.Click, button_key_u.Click, button_key_y.Click, button_key_t.Click, button_key_r.Click, button_key_e.Click, button_key_w.Click, button_key_q.Click, button_key_plus.Click, button_key_0.Click, button_key_9.Click, button_key_8.Click, button_key_7.Click, button_key_6.Click, button_key_5.Click, button_key_4.Click, button_key_3.Click, button_key_2.Click, button_key_space.Click, button_key_dot.Click, button_key_comma.Click, button_key_m.Click, button_key_n.Click, button_key_b.Click, button_key_v.Click, button_key_c.Click, button_key_x.Click, button_key_z.Click, button_key_oo.Click, button_key_l.Click, button_key_k.Click, button_key_j.Click, button_key_h.Click, button_key_g.Click, button_key_f.Click, button_key_d.Click, button_key_s.Click, button_key_ae.Click, button_key_special2.Click, button_key_special1.Click, btnStop_text_minus.Click
        Dim char_pos As Integer = 0
        ' Any error here is swallowed without logging or a message.
        Try
            ' The caret is saved first because assigning Text resets the selection.
            char_pos = txtStop_reason_text.SelectionStart()
            If txtStop_reason_text.SelectionLength > 0 Then
                ' A selection is replaced, and removing from SelectionStart keeps char_pos valid.
                ' Example: text "abcd" with start 1 and length 2 becomes "ad"; pressing x then
                ' gives "axd" with the caret at 2.
                txtStop_reason_text.Text = txtStop_reason_text.Text.Remove(txtStop_reason_text.SelectionStart, txtStop_reason_text.SelectionLength)
            End If
            txtStop_reason_text.Text = txtStop_reason_text.Text.Insert(char_pos, sender.text)
            ' Focus goes back to the text box, since clicking the key took it, before the caret is
            ' set.
            txtStop_reason_text.Focus()
            ' Moves the caret by one, which lands past the inserted text for single-character
            ' keys.
            txtStop_reason_text.SelectionStart = char_pos + 1
            txtStop_reason_text.SelectionLength = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toggles between upper and lower case by rewriting the captions of the 29 letter keys,
    ''' including ä, å and ö; digit and punctuation keys are untouched.
    ''' </summary>
    Private Sub button_key_shift_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button_key_shift.Click
        ' The lower-case branch ends with Exit Sub, so the upper-case assignments below run only
        ' when the state was not "AAA".
        If char_shift = "AAA" Then
            char_shift = "aaa"
            button_key_shift.Text = "shift"
            button_key_a.Text = "a"
            button_key_b.Text = "b"
            button_key_c.Text = "c"
            button_key_d.Text = "d"
            button_key_e.Text = "e"
            button_key_f.Text = "f"
            button_key_g.Text = "g"
            button_key_h.Text = "h"
            button_key_i.Text = "i"
            button_key_j.Text = "j"
            button_key_k.Text = "k"
            button_key_l.Text = "l"
            button_key_m.Text = "m"
            button_key_n.Text = "n"
            button_key_o.Text = "o"
            button_key_p.Text = "p"
            button_key_q.Text = "q"
            button_key_r.Text = "r"
            button_key_s.Text = "s"
            button_key_t.Text = "t"
            button_key_u.Text = "u"
            button_key_v.Text = "v"
            button_key_w.Text = "w"
            button_key_x.Text = "x"
            button_key_y.Text = "y"
            button_key_z.Text = "z"
            button_key_ae.Text = "ä"
            button_key_aa.Text = "å"
            button_key_oo.Text = "ö"
            Exit Sub
        End If

        char_shift = "AAA"
        button_key_shift.Text = "SHIFT"
        button_key_a.Text = "A"
        button_key_b.Text = "B"
        button_key_c.Text = "C"
        button_key_d.Text = "D"
        button_key_e.Text = "E"
        button_key_f.Text = "F"
        button_key_g.Text = "G"
        button_key_h.Text = "H"
        button_key_i.Text = "I"
        button_key_j.Text = "J"
        button_key_k.Text = "K"
        button_key_l.Text = "L"
        button_key_m.Text = "M"
        button_key_n.Text = "N"
        button_key_o.Text = "O"
        button_key_p.Text = "P"
        button_key_q.Text = "Q"
        button_key_r.Text = "R"
        button_key_s.Text = "S"
        button_key_t.Text = "T"
        button_key_u.Text = "U"
        button_key_v.Text = "V"
        button_key_w.Text = "W"
        button_key_x.Text = "X"
        button_key_y.Text = "Y"
        button_key_z.Text = "Z"
        button_key_ae.Text = "Ä"
        button_key_aa.Text = "Å"
        button_key_oo.Text = "Ö"
    End Sub
#End Region

    Private Sub last_stop_reason_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles last_stop_reason.Click
        Try

            ' "-" marks that there is no current stop reason, and then nothing happens.
            If Not strCurrent_stop_reason = "-" Then
                back_to_main_tab.Enabled = False
                bolStop_text_no = True
                ' Loads the existing text of the ongoing stop into the editor before the tab is
                ' shown.
                get_stop_text(intCurrent_stop_number, strCurrent_stop_reason)
                lblStop_text.Text = tlFensavo.Tl(505)
                gpbStop_text.Text = tlFensavo.Tl(366) & " " & tlFensavo.Tl(423)
                ' Routes the later save to save_stop_text.
                bolText = True
                bolEdit_ongoing_stop = True
                tabeTouch.SelectTab(tabpStop_text)
                txtStop_reason_text.Focus()
            End If

        Catch ex As Exception
            logg("Errors occurred in last_stop_reason_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(ex.Message, vbExclamation, StrApp)
        Finally
            ' Runs even after an error, which is logged and shown first.
            back_to_main_tab.Enabled = True
        End Try
    End Sub


    Private Sub btnStop_text_save_Click(sender As Object, e As EventArgs) Handles btnStop_text_save.Click
        Try
            back_to_main_tab.Enabled = False
            Dim OK As Boolean
            ' bolText, set when a stop text was opened, chooses between the stop save and the
            ' scrap save.
            If bolText Then
                OK = save_stop_text()
            Else
                OK = save_scrap_text()
            End If
            If Not OK Then
                ' Exit Sub inside Try still runs the Finally block, so the back control is
                ' re-enabled and the SF270 check runs.
                If special_function124_status = "active" Then
                    MsgBox(tlFensavo.Tl(3282), vbInformation, "Fensavo - eTouch")
                    Exit Sub
                Else
                    MsgBox(tlFensavo.Tl(929) & " " & tlFensavo.Tl(318), vbExclamation, tlFensavo.Tl(505))
                    Exit Sub
                End If
            Else
                ' After a save made from the history view, the detail labels are hidden and the
                ' stop history is cleared and reloaded.
                If bolHistory Then

                    bolHistory_list = True


                    lblStop_reason_desc_start.Visible = False
                    lblStop_reason_desc_stopp.Visible = False
                    lblStop_reason_desc_time.Visible = False
                    lblStop_reason_description.Visible = False
                    lblStop_reason_description_caption.Visible = False

                    lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & tlFensavo.Tl(612)
                    empty_stop_reason_history()
                    ' The first-row offset is kept across the reload and put back, so navigation
                    ' shows the same rows again.
                    Dim intShow_first As Integer = intShow_first_stop_history
                    reload_stop_reason_history(stop_reason_history_alternative_interval.none, False)
                    intShow_first_stop_history = intShow_first
                    navigate_stop_reason_history(False, False, False, False)
                    tabeTouch.SelectTab(tabpStop_reason_history)
                    Application.DoEvents()
                ElseIf bolScrap_new And Not bolText Then
                    If bolReload_history Then
                        RaiseEvent Historical_orders_reload_needed(scrap_card)

                        other_menu_show_order_Click(Nothing, Nothing)
                        ' Cleared so the next save does not trigger another reload.
                        bolReload_history = False
                        Application.DoEvents()
                    Else
                        tabeTouch.SelectTab(tabpReport_scrap)
                        scrap_qty.Text = ""
                        lstScrap_reason.SelectedIndex = -1

                    End If
                Else
                    ' Scrap text saved from the scrap history: the history is reloaded and its
                    ' offset restored.
                    If Not bolText Then
                        Dim intShow_first As Integer = intShow_first_scrap_history
                        get_scrap_history()
                        intShow_first_scrap_history = intShow_first
                        navigate_scrap_history(False, False, False, False)
                        tabeTouch.SelectTab(tabpScrap_history)


                    Else
                        ' Stop text edited from the stop history: the extended history is reloaded
                        ' keeping the offset. A pending bolSUO request instead reloads the uncoded
                        ' stops, and the flag is cleared so it applies only once.
                        If bolStop_reason_history_edit Then

                            Dim intShow_first As Integer = intShow_first_stop_history
                            get_extended_stop_reason_history(True, stop_reason_history_alternative_interval.none)
                            intShow_first_stop_history = intShow_first
                            If bolSUO Then
                                bolSUO = False
                                reload_uncoded_stops(stop_reason_history_alternative_interval.none)
                            Else
                                navigate_stop_reason_history(False, False, False, False)
                                tabeTouch.SelectTab(tabpStop_reason_history)

                            End If
                        Else
                            If bolSUO Then
                                bolSUO = False
                                reload_uncoded_stops(stop_reason_history_alternative_interval.none)
                            Else
                                ' With no history edit and no SUO request, the text tab is left
                                ' through show_tab.
                                show_tab(False)
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in btnStop_test_save, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
            ' If bolSF270_back_to_main_tab is set, the flag is cleared and back_to_main_tab_Tick
            ' runs directly once, after the back control has been enabled again.
            If bolSF270_back_to_main_tab Then
                bolSF270_back_to_main_tab = False
                back_to_main_tab_Tick(Nothing, Nothing)
            End If
        End Try
    End Sub

End Class
