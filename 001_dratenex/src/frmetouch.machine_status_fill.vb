' Keeps the machine status panel of the touch form up to date. get_machine_status_TCP asks the
' collector over TCP for a semicolon-separated status record, unpacks it into the form-level
' fields below and derives today_ME and today_TAK from it. fill_machine_status reads those fields
' and the special_function*_status flags and turns them into label texts, colours and a chart
' value. empty_machine_status_variables and empty_machine_status reset the fields and labels.
' get_stop_text separately fetches a stop reason text from the web service and sets stop_text_flag
' to "update" or "insert".
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Net
Imports System.Data.DataTableExtensions
Imports System.Math
Imports Newtonsoft.Json
Imports Advantech.Adam
Imports dotnetCHARTING
Imports DevExpress.DataAccess.Json
Imports DevExpress.Security
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraRichEdit.Layout
Imports OpcLabs
Imports OpcLabs.EasyOpc

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblprod_qty As System.Windows.Forms.Label

    ''' <summary>
    ''' Percentages that fill_machine_status multiplies when SF188 or SF276 is active, e.g. 90, 80
    ''' and 50 give 0.9 * 0.8 * 0.5 * 100 = 36.
    ''' </summary>
    Public dblT_shift, dblA_shift, dblK_shift As Double
    Public intCurrent_shift_cycles As Integer
    ''' <summary>
    ''' Added to intCurrent_shift_cycles for p_today when SF293 is active.
    ''' </summary>
    Dim intCurrent_shift_counter2 As Integer
    ''' <summary>
    ''' A value of -1 makes fill_machine_status chart today_TAK instead of this value.
    ''' </summary>
    Public intSF158_value As Integer
    Public strFirst_signed_in_employee As String
    ''' <summary>
    ''' Text placed before the bracketed time in last_stop_reason during a stop that has a reason
    ''' code.
    ''' </summary>
    Dim strCurrent_stop_reason_description As String
    ''' <summary>
    ''' When above zero, the time shown is this value minus the elapsed stop time. A positive
    ''' intManually_set_stopreason_countdown_time replaces it.
    ''' </summary>
    Dim intStop_countdown_time As Integer
    ''' <summary>
    ''' When True, empty_machine_status leaves last_stop_reason untouched.
    ''' </summary>
    Dim bolBlock_stopreason_label_update As Boolean
    ''' <summary>
    ''' When True, fill_machine_status does not rewrite the stop reason labels during a coded stop.
    ''' </summary>
    Dim bolDont_update_stop_reason As Boolean
    ''' <summary>
    ''' Chooses which stop number get_stop_text sends: the parameter when True,
    ''' intLast_known_stop_stopnumber otherwise.
    ''' </summary>
    Dim bolStop_reason_history_edit As Boolean
    ''' <summary>
    ''' Elapsed time of the current stop, converted with CInt before formatting.
    ''' </summary>
    Dim dblCurrent_stop_calendar_duration As Double
    ''' <summary>
    ''' Set True after a TCP reply other than "error". Set False on "error" or on any exception.
    ''' </summary>
    Dim bolStatus_update_TCP As Boolean

    Dim intNumber_of_uncoded_stops24h_by_settings As Integer

    ''' <summary>
    ''' Filled from fields 6 to 8 of the TCP status reply.
    ''' </summary>
    Dim intRunning_dep As Integer
    Dim intStop_without_dep As Integer
    Dim intStop_with_dep As Integer

    'special function status variables
    Dim special_function8_status As String
    ''' <summary>
    ''' Code compares these flags against "active" and, in places, against the empty string.
    ''' </summary>
    Dim special_function11_status As String
    Dim special_function59_status As String
    Dim special_function96_status As String
    Dim special_function158_status As String
    Dim special_function179_status As String
    Dim special_function188_status As String
    Dim special_function276_status As String
    Dim special_function293_status As String
    Dim special_function320_status As String

    Dim intCurrent_counter As Integer
    Dim intBlock_status As Integer

    ''' <summary>
    ''' Status code from field 0 of the TCP reply. fill_machine_status treats "R" as running and "S"
    ''' as stopped.
    ''' </summary>
    Dim bolMachine_running As Boolean, stop_text_flag As String
    Dim m_status As String
    Dim intRun_time_today As Integer
    Dim intStop_time_today As Integer
    Dim intCalendar_stop_time_today As Integer
    ''' <summary>
    ''' "-" marks a stop without a reason code, which is drawn yellow instead of firebrick.
    ''' </summary>
    Dim strCurrent_stop_reason As String
    Dim intCurrent_stop_number As Integer
    Dim intLast_known_stop_stopnumber As Integer
    Dim intToday_order_cycles As Integer
    Dim intToday_order_run_time As Integer
    Dim today_ME As Double
    Dim today_TAK As Double
    Dim dblP_today As Double
    Dim dblP_today_own_qty As Double
    ''' <summary>
    ''' Only index 1 is read here, as the current order's planned quantity.
    ''' </summary>
    Dim r_planqty() As Double
    ''' <summary>
    ''' Index 1 is the divisor for expected cycles in the today_TAK formula.
    ''' </summary>
    Dim r_planned_ctime() As Double

    ''' <summary>
    ''' intRun_time_today, today_ME and today_TAK are not reset and keep their last values.
    ''' </summary>
    Private Sub empty_machine_status_variables()
        m_status = ""
        dblP_today = 0
        dblP_today_own_qty = 0
        intToday_order_cycles = 0
        intToday_order_run_time = 0
        intStop_time_today = 0
        intCalendar_stop_time_today = 0
        strStop_today = ""
        strCurrent_stop_reason = ""
        intCurrent_stop_number = 0
    End Sub

    Private Sub empty_machine_status()
        Try
            ' The "---" placeholder is written only while running, and only when the label is not
            ' blocked.
            If Not bolBlock_stopreason_label_update Then
                If bolMachine_running Then
                    last_stop_reason.Text = "---"
                End If
            End If
            If Not special_function8_status = "active" Then
                lbl_stop_today.Text = ""
            End If

            ' p_today is cleared only when all three flags are empty strings. Any other value, not
            ' just "active", keeps the text.
            If special_function188_status = "" AndAlso special_function8_status = "" AndAlso special_function320_status = "" Then
                p_today.Text = ""
            End If
            ' With SF8 active, p_today is cleared only when there is no production order array.
            If special_function8_status = "active" Then
                If IsNothing(r_porder) Then
                    p_today.Text = ""
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmetouch.vb, empty_machine_status, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Labels are filled inside the Try. The status colours, chart and priority image are set after
    ''' it, so they are still updated when the label part fails.
    ''' </summary>
    Private Sub fill_machine_status()
        machine_status_image.Visible = True
        Try
            Dim dbgood_qty As Double = dblGood_qty
            ' Company 5092 always rounds to whole units. Others show one decimal when SF179 is
            ' active.
            If StrCompany_id = "5092" Then

                ' IIf evaluates both arguments, so alternative_unit_recalc_factor_adjusted_qty
                ' runs even when SF179 is active.
                lbl_prod_qty_order.Text = IIf(special_function179_status = "active", Math.Round(dbgood_qty, 0), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False), 0))
            Else
                lbl_prod_qty_order.Text = IIf(special_function179_status = "active", Math.Round(dbgood_qty, 1), Math.Round(alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False), 0))
            End If

            ' lbl_stop_today shows the remaining quantity: planned minus adjusted good quantity.
            ' For example, 500 - 123.4 = 376.6 is shown as 377 when rounded to zero decimals.
            If Not special_function8_status = "active" Then
                If special_function188_status = "" AndAlso special_function320_status <> "active" Then
                    p_today.Text = CStr(dblP_today)
                End If
                If Not IsNothing(r_cardno) Then
                    If StrCompany_id = "5092" Then
                        lbl_stop_today.Text = IIf(special_function179_status = "active", Math.Round((r_planqty(1) - alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False)), 0), Math.Round((r_planqty(1) - alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False)), 0))
                    Else
                        lbl_stop_today.Text = IIf(special_function179_status = "active", Math.Round((r_planqty(1) - alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False)), 1), Math.Round((r_planqty(1) - alternative_unit_recalc_factor_adjusted_qty(dbgood_qty, False)), 0))
                    End If

                Else
                    lbl_stop_today.Text = "-"
                End If
            End If

            ' SF11 overrides any p_today value set above with the order's own quantity.
            If special_function11_status = "active" Then
                p_today.Text = CStr(dblP_today_own_qty)
            End If

            If special_function160_status = "active" Then
                ' UBound > 0 guarantees index 1 exists before it is passed on.
                If Not IsNothing(r_cardno) AndAlso UBound(r_cardno) > 0 Then
                    update_SF160_qty_on_pallet_flag(r_cardno(1), False)
                End If
            End If

            ' For a stop without a code, text 3997 is shown with the elapsed stop time.
            If strCurrent_stop_reason = "-" Then
                If m_status = "S" Then
                    last_stop_reason.Text = tlFensavo.Tl(3997) & " - [" & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration), False) & "]" 'at stop
                Else
                    last_stop_reason.Text = "---"
                End If
                last_stop_reason.ForeColor = Color.Black
            End If
            If strCurrent_stop_reason <> "-" And (m_status = "S") Then
                If Not bolDont_update_stop_reason Then
                    If intManually_set_stopreason_countdown_time > 0 Then
                        intStop_countdown_time = intManually_set_stopreason_countdown_time
                    End If

                    ' Example: a countdown of 600 with 150 elapsed formats 450, so the shown time
                    ' counts down as the stop goes on.
                    If intStop_countdown_time > 0 Then
                        ' The text is compared first so Refresh, which forces a repaint, only
                        ' happens when the text actually changes.
                        If Not last_stop_reason.Text = strCurrent_stop_reason_description & " - [" & time_format_stop_reason(CInt(intStop_countdown_time - dblCurrent_stop_calendar_duration), False) & "]" Then
                            last_stop_reason.Text = strCurrent_stop_reason_description & " - [" & time_format_stop_reason(CInt(intStop_countdown_time - dblCurrent_stop_calendar_duration), False) & "]"
                            last_stop_reason.Refresh()
                        End If
                    Else
                        If Not last_stop_reason.Text = strCurrent_stop_reason_description & " - [" & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration), False) & "]" Then
                            last_stop_reason.Text = Trim(strCurrent_stop_reason_description) & " - [" & time_format_stop_reason(CInt(dblCurrent_stop_calendar_duration), False) & "]"
                        End If
                    End If

                    lblFirst_piece_chosen_setup_code.Text = tlFensavo.Tl(423) & ": " & strCurrent_stop_reason_description
                End If
            ElseIf m_status = "R" Then
                last_stop_reason.Text = "---"
            End If

            lblSuo.Text = intNumber_of_uncoded_stops24h_by_settings.ToString
            ' Processes pending window messages so the label changes paint before the rest of the
            ' method runs.
            Application.DoEvents()
        Catch ex As Exception
            logg("Error fill_machine_status(), " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Hiding the image signals that the status could not be shown.
            machine_status_image.Visible = False
        End Try

        If m_status = "R" Then
            m_status_sign.BackColor = Color.Green
            btnEnter_first_p_machine_status.BackColor = Color.Green
            bolMachine_running = True
            last_stop_reason.Text = "---"
            If bolManual_machine Then
                btnManual_machine_run_time.BackColor = Color.Green
                btnManual_machine_stop_time.BackColor = SystemColors.Control
            End If
        End If

        ' A stopped machine shows yellow while the stop is uncoded and firebrick once a reason is
        ' set.
        If m_status = "S" Then
            If strCurrent_stop_reason = "-" Then
                m_status_sign.BackColor = Color.Yellow
                btnEnter_first_p_machine_status.BackColor = Color.Yellow
            Else
                m_status_sign.BackColor = Color.Firebrick
                btnEnter_first_p_machine_status.BackColor = Color.Firebrick
            End If
            bolMachine_running = False
            If bolManual_machine Then
                btnManual_machine_run_time.BackColor = SystemColors.Control
                btnManual_machine_stop_time.BackColor = Color.Red
            End If
        End If

        gbpMachine_id.Text = strMachine_id
        gpbEnter_first_piece_machine_id.Text = strMachine_id
        Dim intReadValue As Integer = 0
        Dim strReadText As String = ""
        ' Chart value: with SF158 the value is intSF158_value unless it is -1, and the first
        ' signed-in employee becomes the chart text.
        If special_function158_status = "active" Then
            intReadValue = IIf(Not intSF158_value = -1, intSF158_value, today_TAK)
            strReadText = strFirst_signed_in_employee

            gpbOrder_TAK_today.Text = tlFensavo.Tl(3733)
        Else
            intReadValue = CInt(today_TAK)
        End If
        ' SF188 or SF276 replace the chart value with the T*A*K product. The title and shift cycle
        ' count are only written when SF276 is empty.
        If special_function188_status = "active" Or special_function276_status = "active" Then
            intReadValue = CInt(((dblT_shift / 100) * (dblA_shift / 100) * (dblK_shift / 100)) * 100)
            If special_function276_status = "" Then
                gpbOrder_TAK_today.Text = tlFensavo.Tl(4374)
                If special_function293_status = "active" Then
                    p_today.Text = CStr(intCurrent_shift_cycles + intCurrent_shift_counter2)
                Else
                    p_today.Text = CStr(intCurrent_shift_cycles)
                End If
            End If
        End If


        Try
            If special_function320_status = "active" Then
                ' Both labels must parse, e.g. "120" and "5" give 125. Otherwise p_today keeps its
                ' earlier text.
                If IsNumeric(lblprod_qty.Text) AndAlso IsNumeric(Lbl_order_scrap.Text) Then
                    p_today.Text = CStr(CDbl(lblprod_qty.Text) + CDbl(Lbl_order_scrap.Text))
                End If
            End If
        Catch ex As Exception
            logg("Failed assigning p_today.text correctly for SF320. Message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Chart text falls back to the machine description when SF96 is active, and to the machine
        ' id otherwise.
        strReadText = IIf(strReadText = "", IIf(special_function96_status = "active", strMachine_description, strMachine_id), strReadText)
        statistics_machine_update_chart(chMachine_today_tak_report, CInt(intReadValue), strReadText, 90, 134)
        ' The priority image is cleared whenever SF59 is not active.
        If special_function59_status = "active" Then
            update_machine_priority_image()
        Else
            lblMachineTopLeft.Image = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Sends "status;&lt;machine id&gt;;" to the collector through TCPServer.TCPStatus. The reply
    ''' is either "error" or a semicolon-separated list read by position.
    ''' </summary>
    Private Sub get_machine_status_TCP()
        Try
            Dim strText As String = "status" & ";" & strMachine_id & ";"
            Dim strHostuName As String = Dns.GetHostName()
            Dim objIPHost As IPHostEntry = Dns.GetHostEntry(strHostuName)
            Dim strIP_local As String = objIPHost.AddressList.GetValue(0).ToString
            Dim total_value_returned_by_TCP As String = TCPServer.TCPStatus(strIP_fensavo_collector, strText)
            If Not total_value_returned_by_TCP = "error" Then
                bolStatus_update_TCP = True
                Dim str_array() As String = divide(total_value_returned_by_TCP, ";")

                ' Fields 0 to 12 are read by position. A reply with fewer fields throws inside the
                ' Try, which logs it and clears bolStatus_update_TCP, while fields already
                ' assigned keep their new values.
                If UBound(str_array) > 0 Then
                    m_status = str_array(0)
                    dblP_today = CDbl(str_array(1))
                    intRun_time_today = CInt(str_array(2))
                    intStop_time_today = CInt(str_array(3))
                    strStop_today = str_array(4)
                    strCurrent_stop_reason = str_array(5)
                    intRunning_dep = CInt(str_array(6))
                    intStop_without_dep = CInt(str_array(7))
                    intStop_with_dep = CInt(str_array(8))
                    intToday_order_run_time = CInt(str_array(9))
                    intToday_order_cycles = CInt(str_array(10))
                    intCurrent_counter = CInt(str_array(11))
                    intBlock_status = CInt(str_array(12))

                    ' ME is run / (run + stop) * 100, truncated: 3000 run and 1000 stop give 75.
                    ' TAK scales that fraction by dblP_today over expected cycles (run / planned
                    ' cycle time). With 250 produced and cycle time 10, expected is 300, so 0.75 *
                    ' 250 / 300 * 100 = 62.5, truncated to 62.
                    If Val(intRun_time_today) > 0 Then
                        today_ME = Int(Val(intRun_time_today) / (Val(intRun_time_today) + Val(intStop_time_today)) * 100)
                        today_TAK = Int(Val(intRun_time_today) / (Val(intRun_time_today) + Val(intStop_time_today)) * Val(dblP_today) / (Val(intRun_time_today) / Val(r_planned_ctime(1))) * 100)
                    Else
                        today_ME = 0
                        today_TAK = 0
                    End If
                End If
            Else
                ' An "error" reply zeroes both key figures so the chart does not show stale
                ' values.
                today_ME = 0
                today_TAK = 0
                bolStatus_update_TCP = False
            End If

        Catch ex As Exception
            logg("Error get_machine_status_TCP(), " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bolStatus_update_TCP = False
        End Try
    End Sub

    Private Sub get_stop_text(ByVal stop_number As Integer, ByVal stop_reason As String)
        Dim str_stop_text As String = ""

        Try
            ' In proxy mode the web service object is rebuilt before each call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            If Not bolStop_reason_history_edit Then
                str_stop_text = objws.fensavo_get_stop_reason_text(StrCompany_id, StrCompany_key, strMachine_id, CStr(intLast_known_stop_stopnumber), stop_reason)
            Else
                str_stop_text = objws.fensavo_get_stop_reason_text(StrCompany_id, StrCompany_key, strMachine_id, CStr(stop_number), stop_reason)
            End If
            ' Only the first five characters are checked, so any reply starting with "error"
            ' counts as a failure.
            If Mid(str_stop_text, 1, 5) = "error" Then
                logg("Error getting machine status, " & str_stop_text, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                machine_status_image.Visible = False
            End If
        Catch ex As Exception
            logg("Error get_stop_text(), " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Marking the text as "error" stops the text box and flag from being changed below.
            str_stop_text = "error"
        End Try
        ' On success the text box takes the reply and stop_text_flag becomes "update".
        If Not Mid(str_stop_text, 1, 5) = "error" Then
            txtStop_reason_text.Text = str_stop_text
            stop_text_flag = "update"
        End If
        ' The "@none" reply becomes an empty box, and stop_text_flag switches to "insert" instead
        ' of "update".
        If txtStop_reason_text.Text = "@none" Then
            txtStop_reason_text.Text = ""
            stop_text_flag = "insert"
        End If
    End Sub

End Class
