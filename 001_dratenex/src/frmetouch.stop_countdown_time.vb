' Keeps the stop-reason line on the machine form current and runs several statistics actions from
' the historical-orders grid. The stop-reason text gets a " - [time]" suffix, either the elapsed
' stop time or the remaining countdown, and its TextChanged handler rewrites that suffix.
' strip_time, time_format_stop_reason and get_stop_countdown_time build the new text from the
' shared arrays gen_stop_code and gen_countdown_time_seconds, which are matched by index, and from
' strCurrent_stop_reason. The statistics buttons read the selected grid row, fetch data from objws
' (rebuilt first when BolProxy is set) and pass it to chart or keyboard-selection helpers.
Imports dotnetCHARTING
Imports System.IO
Imports Newtonsoft
Imports MQTTnet.Client
Imports MQTTnet

Imports Newtonsoft.Json
Imports System.Windows.Forms

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set to True only when a running countdown has reached zero or below; each other path through
    ''' last_stop_reason_TextChanged sets it back to False.
    ''' </summary>
    Private bolFlash_warning As Boolean
    ''' <summary>
    ''' Raised from the Finally block of last_stop_reason_TextChanged with the final stop-reason
    ''' text, so it fires even when the handler fails part way.
    ''' </summary>
    Public Event evteTouch_stopreason_text_changed As evteTouch_stopreason_text_changedEventHandler
    ''' <summary>
    ''' Matched against strPriority_code in update_machine_priority_image; an empty value clears the
    ''' priority image.
    ''' </summary>
    Dim machine_priority As String
    ''' <summary>
    ''' SF58_format scales values only while this equals "active".
    ''' </summary>
    Private special_function58_status As String

    ''' <summary>
    ''' The timer is disabled while the worker is started and enabled again on both the success and
    ''' error paths. A tick that finds the worker still busy starts nothing, so only one background
    ''' run is active at a time.
    ''' </summary>
    Private Sub tmrUpdate_consumed_time_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_consumed_time.Tick
        If bolApp_started Then
            Try
                tmrUpdate_consumed_time.Enabled = False
                If bgwUpdate_consumed_time.IsBusy = False Then
                    bgwUpdate_consumed_time.RunWorkerAsync()
                End If
                tmrUpdate_consumed_time.Enabled = True
            Catch ex As Exception
                logg("Errors occurred in tmrUpdate_consumed_time_Tick, message : " & ex.Message)
                tmrUpdate_consumed_time.Enabled = True
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Clears bolDont_update_stop_reason on the first tick after it was set. For company id "1001"
    ''' a message box also reports the reset.
    ''' </summary>
    Private Sub tmrDont_update_stop_reason_Tick(sender As Object, e As EventArgs) Handles tmrDont_update_stop_reason.Tick
        If bolApp_started Then
            If bolDont_update_stop_reason = True Then
                bolDont_update_stop_reason = False
                If StrCompany_id = "1001" Then
                    MsgBox("bolDont_update_stop_reason = False")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The text collected by the keyboard form is copied into txtSF7. DoEvents lets the focus
    ''' change take effect before ENTER is sent, so txtSF7's own Enter-key handling acts on the new
    ''' value.
    ''' </summary>
    Private Sub btnSF7_keyboard_Click(sender As Object, e As EventArgs) Handles btnSF7_keyboard.Click
        Dim KeyBoardForm As New frmKeyboard
        Dim strInput As String = ""
        Try

            KeyBoardForm.show_input_form(strInput, "tabpInput_long_text", tlFensavo, , , 10, "Fensavo - eTouch", tlFensavo.Tl(1170))
            txtSF7.Text = strInput
            txtSF7.Focus()
            Application.DoEvents()
            SendKeys.Send("{ENTER}")

        Catch ex As Exception
            logg("Errors occurred in btnSF7_keyboard_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns 0 when r_insatser is Nothing, on an exception, and when SF58 is active with a
    ''' nonzero number but r_insatser(1) is not above 0. When active with a nonzero number and
    ''' r_insatser(1) &gt; 0, it divides (or multiplies when bolInvert) and rounds to an integer
    ''' with CInt's banker's rounding: 250 with a factor of 4 gives 62.5, which becomes 62, and
    ''' inverted it gives 1000. In every other case it rounds to 2 decimals, so 3.14159 becomes
    ''' 3.14. Because And does not short-circuit, r_insatser(1) is read even when number is 0.
    ''' </summary>
    Public Function SF58_format(number As Double, Optional bolInvert As Boolean = False) As Double
        Try
            If Not IsNothing(r_insatser) Then
                If special_function58_status = "active" And number <> 0 And Not IsNothing(r_insatser(1)) Then
                    If r_insatser(1) > 0 Then
                        If bolInvert = True Then
                            Return CInt(number * r_insatser(1))
                        Else
                            Return CInt(number / r_insatser(1))
                        End If
                    End If
                Else
                    Return Math.Round(number, 2)
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in SF58_format, message : " & ex.Message)
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Setting last_stop_reason.Text inside this handler raises TextChanged again. Each write is
    ''' guarded by a comparison with the current text, so the nested call finds nothing to change
    ''' and the recursion stops. strError records how far the handler got so the log shows where an
    ''' exception occurred.
    ''' </summary>
    Private Sub last_stop_reason_TextChanged(sender As Object, e As EventArgs) Handles last_stop_reason.TextChanged
        Dim strError As String = ""
        Try
            strError = "1"
            If strCurrent_stop_reason <> "-" And Trim(last_stop_reason.Text) <> "" Then

                strError = "2"
                ' True means the stop reason has no countdown, so the suffix shows the elapsed
                ' calendar time in black.
                If show_stop_time_duration() = True Then

                    strError = "3"
                    bolFlash_warning = False

                    strError = "4"
                    ' Example: with "Tool change - [00:01:00]" and a duration of 75 seconds, the
                    ' text becomes "Tool change - [00:01:15]".
                    If Trim(strip_time(last_stop_reason.Text)) & " - [" & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration)) & "]" <> last_stop_reason.Text Then
                        last_stop_reason.Text = strip_time(last_stop_reason.Text) & " - [" & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration)) & "]"
                    End If

                    strError = "5"
                    last_stop_reason.ForeColor = Color.Black
                    last_stop_reason.Refresh()

                    strError = "6"
                    Application.DoEvents()
                    strError = "7"
                Else
                    strError = "8"
                    ' This branch covers reasons with a positive or -1 countdown and codes missing
                    ' from gen_stop_code. get_stop_countdown_time returns 0 for the last two,
                    ' which leads to the plain black branch below.
                    intStop_countdown_time = get_stop_countdown_time()

                    strError = "9"
                    If intStop_countdown_time > 0 Then

                        strError = "10"
                        ' Shows the remaining time, which becomes negative once the countdown has
                        ' passed. With a countdown of 600 and a duration of 450 the suffix is
                        ' "00:02:30", and with a duration of 700 it is "-00:01:40".
                        If Trim(last_stop_reason.Text) <> strip_time(last_stop_reason.Text) & " - [" & time_format_stop_reason(CInt(intStop_countdown_time - dblCurrent_stop_calendar_duration)) & "]" Then
                            last_stop_reason.Text = Trim(strip_time(last_stop_reason.Text)) & " - [" & time_format_stop_reason(CInt(intStop_countdown_time - dblCurrent_stop_calendar_duration)) & "]"
                        End If

                        strError = "11"
                        ' A remaining time of exactly zero already counts as expired and turns the
                        ' text red.
                        If intStop_countdown_time - dblCurrent_stop_calendar_duration > 0 Then
                            strError = "12"
                            last_stop_reason.ForeColor = Color.Black
                            bolFlash_warning = False
                        Else
                            strError = "13"
                            last_stop_reason.ForeColor = Color.Red
                            bolFlash_warning = True
                        End If
                        strError = "14"
                    Else
                        strError = "15"
                        last_stop_reason.ForeColor = Color.Black
                        bolFlash_warning = False
                    End If
                    strError = "16"
                    last_stop_reason.Refresh()
                    Application.DoEvents()
                    strError = "17"
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in last_stop_reason_TextChanged, message : " & ex.Message & vbNewLine &
                 "Progress : " & strError & vbNewLine &
                 ex.StackTrace)
        Finally

            ' The read-only label mirrors the final text and colour on every exit, including early
            ' exits and errors.
            lblRO_last_stop_reason.ForeColor = last_stop_reason.ForeColor
            lblRO_last_stop_reason.Text = last_stop_reason.Text

            RaiseEvent evteTouch_stopreason_text_changed(last_stop_reason.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Returns a manually set countdown whenever it is nonzero. Otherwise it searches gen_stop_code
    ''' for strCurrent_stop_reason and reads gen_countdown_time_seconds at the same index. Example:
    ''' with codes {"A","B","C"} and the current reason "B", index 1 is used and a stored value of
    ''' 300 returns 300. An unmatched code leaves the index one past UBound, skips the lookup and
    ''' falls out with the Integer default 0. Values of 0 or below also return 0.
    ''' </summary>
    Private Function get_stop_countdown_time() As Integer
        Dim intR_value As Integer = 0
        Try
            If Not IsNothing(gen_stop_code) Then
                If intManually_set_stopreason_countdown_time = 0 Then
                    For Each strA In gen_stop_code
                        If strA = strCurrent_stop_reason Then
                            Exit For
                        End If
                        intR_value += 1
                    Next
                    If intR_value <= UBound(gen_stop_code) Then
                        If gen_countdown_time_seconds(intR_value) > 0 Then
                            Return IIf(IsDBNull(gen_countdown_time_seconds(intR_value)), 0, gen_countdown_time_seconds(intR_value))
                        Else
                            Return 0
                        End If
                    End If
                Else
                    Return intManually_set_stopreason_countdown_time
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in get_stop_countdown_time, message : " & ex.Message & vbNewLine &
                 "UBound(gen_stop_code) : " & UBound(gen_stop_code).ToString & vbNewLine &
                 "iIndex : " & intR_value.ToString)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Returns True only when the current reason's configured countdown is negative. The local
    ''' intStop_countdown_time shadows the form-level field, so that field is not changed here. A
    ''' missing gen_stop_code or an unmatched code raises an exception, which is logged and gives
    ''' False.
    ''' </summary>
    Private Function enter_manual_countdown_time_for_stopreason() As Boolean
        Try
            Dim intStop_countdown_time As Integer
            Dim intR_value As Integer = 0
            For Each strA In gen_stop_code
                If strA = strCurrent_stop_reason Then
                    Exit For
                End If
                intR_value += 1
            Next
            If gen_countdown_time_seconds(intR_value) <> 0 Then
                intStop_countdown_time = IIf(IsDBNull(gen_countdown_time_seconds(intR_value)), 0, gen_countdown_time_seconds(intR_value))
            Else
                intStop_countdown_time = 0
            End If
            If intStop_countdown_time < 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in enter_manual_countdown_time_for_stopreason, message : " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True when the configured seconds are 0 or a negative other than -1, and also when
    ''' gen_stop_code is Nothing. It returns False for a positive value, for -1, for a code that is
    ''' not found, and on any error. The caller uses True to show elapsed time and False to try a
    ''' countdown.
    ''' </summary>
    Private Function show_stop_time_duration() As Boolean
        Dim bolIs_it_productive_time As Boolean = True
        Dim iIndex As Integer = 0
        Try
            If Not IsNothing(gen_stop_code) Then
                For Each strA In gen_stop_code
                    If strA = strCurrent_stop_reason Then
                        Exit For
                    End If
                    iIndex += 1
                Next
                If UBound(gen_stop_code) >= iIndex Then
                    If gen_countdown_time_seconds(iIndex) > 0 Then
                        bolIs_it_productive_time = False
                    ElseIf gen_countdown_time_seconds(iIndex) = -1 Then
                        bolIs_it_productive_time = False
                    Else
                        bolIs_it_productive_time = True
                    End If
                Else
                    bolIs_it_productive_time = False
                End If
            End If
        Catch ex As Exception
            bolIs_it_productive_time = False
            logg("Errors occurred in show_stop_time_duration, message : " & ex.Message & vbNewLine &
                 "iIndex : " & iIndex & ", UBound(gen_countdown_time_seconds) : " & UBound(gen_countdown_time_seconds))
        End Try
        Return bolIs_it_productive_time
    End Function

    ''' <summary>
    ''' InStr is 1-based, so Substring(iIndex + 2) starts just after "[" and the length leaves out
    ''' the closing "]". For "X - [00:01:15]", iIndex is 3, which yields "00:01:15". Without a "- ["
    ''' marker strTime stays Nothing and never equals a formatted time, so True is returned.
    ''' </summary>
    Private Function is_update_needed(dblCurrent_stop_during_calendar_time) As Boolean
        Try
            Dim strTime_part, strTime As String
            Dim iIndex As Integer
            If Len(last_stop_reason.Text) > 0 Then
                iIndex = InStr(last_stop_reason.Text, "- [", CompareMethod.Text)
                If iIndex > 0 Then
                    strTime = last_stop_reason.Text.Substring(iIndex + 2, Len(last_stop_reason.Text) - (iIndex + 3))
                End If
            End If
            strTime_part = time_format_stop_reason(dblCurrent_stop_during_calendar_time)
            If strTime_part = strTime Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            logg("Errors occurred in is_update_needed, message : " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Works the same way as is_update_needed but compares against the remaining countdown,
    ''' get_stop_countdown_time() minus the absolute calendar duration.
    ''' </summary>
    Private Function is_countdown_update_needed(intStop_time_duration As Integer, dblCurrent_stop_calendar_duration As Double) As Boolean
        Try
            Dim strTime_part, strTime As String
            Dim iIndex As Integer
            If Len(last_stop_reason.Text) > 0 Then
                iIndex = InStr(last_stop_reason.Text, "- [", CompareMethod.Text)
                If iIndex > 0 Then
                    strTime = last_stop_reason.Text.Substring(iIndex + 2, Len(last_stop_reason.Text) - (iIndex + 3))
                End If
            End If
            strTime_part = time_format_stop_reason(get_stop_countdown_time() - Math.Abs(dblCurrent_stop_calendar_duration))
            If strTime_part = strTime Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            logg("Errors occurred in is_update_needed, message : " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' The 1-based position of " - [" is used as a 0-based length, so the kept part ends with the
    ''' space before the dash and Trim removes it. "Tool change - [00:01:15]" gives "Tool change".
    ''' Only the first marker is cut off, and text without one is returned trimmed.
    ''' </summary>
    Private Function strip_time(strTmp As String) As String
        Try
            Dim iPos As Integer = InStr(strTmp, " - [", CompareMethod.Text)
            If iPos > 0 Then
                strTmp = strTmp.Substring(0, iPos)
            End If
        Catch ex As Exception
            logg("Errors occurred in function strip_time, message : " & ex.Message)
        End Try
        Return Trim(strTmp)
    End Function
    ''' <summary>
    ''' TimeSpan.ToString gives "hh:mm:ss", a "-" prefix for negative values and a "d." prefix at
    ''' 86400 seconds or more, so 90000 becomes "1.01:00:00". The HH:MM form drops the last three
    ''' characters, turning "00:01:15" into "00:01".
    ''' </summary>
    Private Function time_format_stop_reason(intSeconds As Integer, Optional bolHH_MM_format As Boolean = False) As String
        Dim tsTime_span As New TimeSpan(0, 0, intSeconds)
        If bolHH_MM_format = False Then
            Return tsTime_span.ToString
        Else
            Return tsTime_span.ToString.Substring(0, Len(tsTime_span.ToString) - 3)
        End If
    End Function
    ''' <summary>
    ''' Images are loaded on first use when strImage_company is Nothing. The loop walks
    ''' imgPriority_company and reads strPriority_code and strPriority_description at the same
    ''' index, and the first matching code wins. If no code matches, the previous image stays in
    ''' place.
    ''' </summary>
    Private Sub update_machine_priority_image()
        Dim iIndex As Integer = 0
        Try

            If IsNothing(strImage_company) Then
                load_machine_priority_image_company()
            End If

            If machine_priority <> "" Then
                For iIndex = 0 To imgPriority_company.Length - 1
                    If strPriority_code(iIndex) = machine_priority Then
                        lblMachineTopLeft.Image = imgPriority_company(iIndex)
                        lblMachineTopLeft.Tag = strPriority_description(iIndex)
                        Exit For
                    End If
                Next
            Else
                lblMachineTopLeft.Image = Nothing
            End If

            If Not IsNothing(lblMachineTopLeft.Image) Then
                lblMachineTopLeft.ImageAlign = ContentAlignment.MiddleLeft
            End If

        Catch ex As Exception
            logg("Errors occurred in lblMachineTopLeft_TextChanged, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The dialog is modal and is disposed once it closes.
    ''' </summary>
    Private Sub btnSet_ADAM_output_Click(sender As Object, e As EventArgs) Handles btnSet_ADAM_output.Click
        Dim frmADAMmodule_output As New frmSet_ADAM_output()
        frmADAMmodule_output.ShowDialog()
        frmADAMmodule_output.Dispose()
    End Sub
    ''' <summary>
    ''' back_to_main_tab is disabled while the detail form is built and re-enabled in Finally.
    ''' SelectedRows(0) throws when no row is selected, and that error is only logged. The details
    ''' form opens modeless, owned by this form.
    ''' </summary>
    Private Sub btnStat_order_historical_Click(sender As Object, e As EventArgs) Handles btnStat_order_historical.Click
        Try
            back_to_main_tab.Enabled = False
            If Not IsNothing(dgvStatistics_historical_orders.SelectedRows(0)) Then
                Dim f As System.Windows.Forms.Form = FormFactory.Create(New FensavoFacroyWorkOrderDetails(StrCompany_id, StrCompany_key, machine_id, CStr(dgvStatistics_historical_orders.SelectedRows(0).Cells("card_no").Value), False))
                logg("frmClient - loadWorkOrderMaterials form created")
                f.Show(CType(Me, IWin32Window))
            End If
        Catch ex As Exception
            logg("Errors occurred in btnStat_order_historical_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Takes card_no, work_order_no and run_time from the selected row, loads the stop-reason
    ''' statistics for that card, draws the chart and switches to the stop-reason tab. The inner Try
    ''' logs service or chart errors separately from errors reading the row.
    ''' </summary>
    Private Sub btnStat_stop_reason_historical_order_Click(sender As Object, e As EventArgs)
        Dim strCard_no As String = ""
        Dim dsStat As New DataSet
        Dim strProduct As String = ""
        Try
            Dim dblMachine_run_time As Double
            If Not IsNothing(dgvStatistics_historical_orders.SelectedRows(0).Cells("card_no")) Then
                strCard_no = dgvStatistics_historical_orders.SelectedRows(0).Cells("card_no").Value
                strProduct = dgvStatistics_historical_orders.SelectedRows(0).Cells("work_order_no").Value
                dblMachine_run_time = dgvStatistics_historical_orders.SelectedRows(0).Cells("run_time").Value
            Else
                MsgBox("Order måste väljas!")
                Exit Sub
            End If
            Try
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                dsStat = objws.fensavo_get_stat_order_stop_reason_3_0_N(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, 0)
                chart_default(chStop_reason, tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(456) & " " & tlFensavo.Tl(24) & strProduct)
                update_statistics_stop_reason(chStop_reason, dsStat, False, "object_stop_reason_history2", dblMachine_run_time)
                tabeTouch.SelectTab(tabpStatistics_stop_reason)
                chStop_reason.Visible = True
            Catch ex As Exception
                logg("Error btnStat_stop_reason_historical_order_Click(), " & ex.Message)
            End Try
        Catch ex As Exception
            logg("Errors occurred in btnStat_stop_reason_historical_order_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the handler above, this one checks the selection count before reading a row. It reads
    ''' the run time from "machine_run_time" and treats DBNull there as 0. The chart is hidden first
    ''' and shown again only after a non-Nothing dataset has been drawn, so it stays hidden after a
    ''' failure.
    ''' </summary>
    Private Sub btnStat_stop_reason_from_grid_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_from_grid.Click
        Dim dsStat As DataSet
        Dim dblMachine_run_time As Double = 0
        Dim dgvRW As DataGridViewRow
        Dim strArticle_no, strProduct, strCard_no As String

        chStop_reason.Visible = False
        If dgvStatistics_historical_orders.SelectedRows.Count > 0 Then
            dgvRW = dgvStatistics_historical_orders.SelectedRows(0)
        Else
            MsgBox(tlFensavo.Tl(1230), MsgBoxStyle.Information, "Fensavo eTouch")
            Exit Sub
        End If
        If Not IsDBNull(dgvRW.Cells("machine_run_time").Value) Then
            dblMachine_run_time = dgvRW.Cells("machine_run_time").Value
        End If
        strProduct = dgvRW.Cells("work_order_no").Value
        strCard_no = dgvRW.Cells("card_no").Value
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            dsStat = objws.fensavo_get_stat_order_stop_reason_3_0_N(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, 0)
            If Not IsNothing(dsStat) Then
                chart_default(chStop_reason, tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(456) & " " & tlFensavo.Tl(24) & strProduct)
                update_statistics_stop_reason(chStop_reason, dsStat, False, "object_stop_reason_history2", dblMachine_run_time)
                tabeTouch.SelectTab(tabpStatistics_stop_reason)
                chStop_reason.Visible = True
            Else
                MsgBox(tlFensavo.Tl(1110), MsgBoxStyle.Information, "Fensavo eTouch")
            End If
        Catch ex As Exception
            logg("Error btnStat_stop_reason2_Click(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs two selection dialogs and then the comparison. The first dialog picks one or more
    ''' process values, which come back joined by ":". The second picks a previously run order found
    ''' by the selected row's work order number. The chosen p_order and the current process data are
    ''' then sent to fensavo_100_100_analysis and charted. If the second selection is empty, nothing
    ''' is requested or drawn.
    ''' </summary>
    Private Sub btn100_analysis_from_grid_Click(sender As Object, e As EventArgs) Handles btn100_analysis_from_grid.Click
        Dim KeyBoardForm As New frmKeyboard
        Dim alVisible_columns As New ArrayList
        Dim alReturn_columns As New ArrayList
        Dim strInput As String = ""
        Dim strWork_order_no As String = ""
        Dim strPrevious_work_order_no As String = ""
        Dim strSearch_value As String = ""
        Dim strP_order As String = ""
        Dim dsProcess_values As New DataSet
        Dim dsPrevious_orders As New DataSet
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            If Not IsNothing(dgvStatistics_historical_orders.SelectedRows(0)) Then
                strWork_order_no = dgvStatistics_historical_orders.SelectedRows(0).Cells("work_order_no").Value
                strSearch_value = strWork_order_no
            Else
                MsgBox(tlFensavo.Tl(1230), MsgBoxStyle.Information, "Fensavo eTouch")
                Exit Sub
            End If
            dsProcess_values = objws.fensavo_get_process_values(StrCompany_id, StrCompany_key, strMachine_id)
            alReturn_columns.Add("process_value")
            alReturn_columns.Add("mapped_name")
            alVisible_columns.Add("process_value")
            KeyBoardForm.show_input_form(strInput, "tabpInput_choose_multiple_by_grid", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(1659)), 0, 0, dsProcess_values, "", alReturn_columns, alVisible_columns, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            Dim strProcess_values() As String = divide(strInput, ":")
            alReturn_columns.Clear()
            alVisible_columns.Clear()
            ' Sets the service timeout to 30000 before the previous-order lookup.
            objws.Timeout = 30000
            dsPrevious_orders = objws.fensavo_get_previously_run_order_by_tool(StrCompany_id, StrCompany_key, strSearch_value, 0)
            alVisible_columns.Add("part_no")
            alVisible_columns.Add("machine_id")
            alVisible_columns.Add("start_time")
            alVisible_columns.Add("end_time")
            alVisible_columns.Add("work_order_no")
            alVisible_columns.Add("p_order_cycles")
            alReturn_columns.Add("p_order")
            alReturn_columns.Add("work_order_no")
            Dim KeyBoardForm_orders As New frmKeyboard
            Dim strHeader As String = ""
            ' The first row of the second result table says whether the previous orders were
            ' matched by tool_id or by part_no, and the dialog header is picked to match. Any
            ' other value leaves the header empty.
            If dsPrevious_orders.Tables(1).Rows(0)("selection_type") = "tool_id" Then
                strHeader = tlFensavo.Tl(6607)
            ElseIf dsPrevious_orders.Tables(1).Rows(0)("selection_type") = "part_no" Then
                strHeader = tlFensavo.Tl(6608)
            End If
            KeyBoardForm_orders.show_input_form(strInput, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(6609), strHeader, 0, 0, dsPrevious_orders, "", alReturn_columns, alVisible_columns, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            If Len(Trim(strInput)) > 0 Then
                ' strInput is reused from the first dialog. The first ":" part is read as p_order
                ' and the second as work_order_no, in the order of alReturn_columns.
                Dim strSelected() As String = divide(strInput, ":")
                strP_order = strSelected(0)
                strPrevious_work_order_no = strSelected(1)
                dsProcess_values = objws.fensavo_100_100_analysis(StrCompany_id, StrCompany_key, strMachine_id, objProc_value.ProcessDataTable, p_order_no, strP_order, strProcess_values)
                eTouch_100_100_analysis_chart(dsProcess_values, strProcess_values, strWork_order_no, strPrevious_work_order_no)
            End If
        Catch ex As Exception
            logg("Errors occurred in fensavo_100_100_analysis, message : " & ex.Message)
        End Try
    End Sub
End Class
