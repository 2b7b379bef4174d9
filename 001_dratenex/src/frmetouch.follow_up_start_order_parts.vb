' Builds the machine's follow-up chart for last week, this month or last month, and fills the
' start-order-by-part screen from a part lookup. Each follow-up handler works out a start and end
' time, titles the chart through chart_default and passes the same machine, stop-reason and
' production-time settings to follow_up_report_machine. To start an order,
' btnStart_order_parts_Click clears the fields and opens the tab first. The get-part handler then
' tries an exact part-number match through objws, and if that gives no single row it falls back to
' a search dialog fed by a JSON search_part call. Results go into the form's labels and the two
' form-level recalc factor fields.
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports NCalc
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Charts the seven days before the current week. The end is the day before
    ''' this_week_start_date(0) at 23:59:59, and the start is six days earlier at midnight. If the
    ''' week starts on day 10, the range runs from day 3 00:00:00 to day 9 23:59:59.
    ''' </summary>
    Private Sub btnFollow_up_last_week_Click(sender As Object, e As EventArgs) Handles btnFollow_up_last_week.Click
        Try
            ' The four period buttons stay disabled while the report is built, so a second click
            ' cannot start another build. They are enabled again after the Try block, so an
            ' exception does not leave them off.
            btnFollow_up_this_week.Enabled = False
            btnFollow_up_last_week.Enabled = False
            btnFollow_up_this_month.Enabled = False
            btnFollow_up_last_month.Enabled = False
            Me.back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
            chFollow_up.Visible = False
            Dim dtmOD As New DateTime
            Dim dtmDo As New DateTime
            dtmDo = this_week_start_date(0)
            dtmDo = DateAdd(DateInterval.Day, -1, dtmDo) ' - 1 nap az ELŐZŐ hét napja
            ' The time of day is set on the date value itself, so the current culture's date
            ' format does not matter.
            dtmDo = dtmDo.Date.Add(New TimeSpan(23, 59, 59))
            ' The start is taken from dtmDo, so it must come after the 23:59:59 adjustment.
            ' Calling .Date drops that time, giving midnight.
            dtmOD = DateAdd(DateInterval.Day, -6, dtmDo).Date

            Dim strCím As String = tlFensavo.Tl(4) & " " & tlFensavo.Tl(1209) & " " & strMachine_description & " " & dtmOD.ToString & " - " & dtmDo.ToString
            ' Only this handler passes an explicit chart size (836 x 437) and uses the axis text
            ' Tl(782); the month handlers use Tl(332) and the default size.
            chart_default(chFollow_up, strCím, tlFensavo.Tl(782), tlFensavo.Tl(633), 836, 437)
            follow_up_report_machine(chFollow_up, 1, dtmOD, dtmDo, strMachine_id, strMachine_id,
                  bolStopreason_by_group, False, tlFensavo.Tl(689) & " " & tlFensavo.Tl(1209),
                  tlFensavo.Tl(687), tlFensavo.Tl(690), tlFensavo.Tl(688) & " " & tlFensavo.Tl(206), False, "", bolProd_time)

            chFollow_up.Visible = True
        Catch ex As Exception
            logg("Errors occurred in btnFollow_up_last_week_Click, message : " & ex.Message)
        End Try
        btnFollow_up_this_week.Enabled = True
        btnFollow_up_last_week.Enabled = True
        btnFollow_up_this_month.Enabled = True
        btnFollow_up_last_month.Enabled = True
    End Sub

    ''' <summary>
    ''' Charts from midnight on the first day of the current month up to the moment of the click.
    ''' </summary>
    Private Sub btnFollow_up_this_month_Click(sender As Object, e As EventArgs) Handles btnFollow_up_this_month.Click
        Try
            btnFollow_up_this_week.Enabled = False
            btnFollow_up_last_week.Enabled = False
            btnFollow_up_this_month.Enabled = False
            btnFollow_up_last_month.Enabled = False
            Me.back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
            chFollow_up.Visible = False
            Dim dtmOD As DateTime
            Dim dtmDo As DateTime
            Dim hónap As Integer = Month(Now)
            Dim yyyymmdd As String
            ' The month is zero-padded to two digits, so March gives "03" and the start text reads
            ' "<year>-03-01 00:00:00".
            If hónap < 10 Then
                yyyymmdd = "0" & hónap
            Else
                yyyymmdd = hónap.ToString
            End If

            Dim év As Integer = Year(Now)
            ' The text is converted implicitly to a DateTime when it is assigned to dtmOD.
            dtmOD = év.ToString & "-" & yyyymmdd & "-01 00:00:00"
            ' The end is the current time, not the end of the day, so the range grows with each
            ' click during the month.
            dtmDo = Now
            Dim strCím As String = tlFensavo.Tl(4) & " " & tlFensavo.Tl(1209) & " " & strMachine_description & " " & dtmOD.ToString & " - " & dtmDo.ToString
            chart_default(chFollow_up, strCím, tlFensavo.Tl(332), tlFensavo.Tl(633))
            follow_up_report_machine(chFollow_up, 1, dtmOD, dtmDo, strMachine_id, strMachine_id,
                  bolStopreason_by_group, False, tlFensavo.Tl(689) & " " & tlFensavo.Tl(1209),
                  tlFensavo.Tl(687), tlFensavo.Tl(690), tlFensavo.Tl(688) & " " & tlFensavo.Tl(206), False, "", bolProd_time)

            chFollow_up.Visible = True
        Catch ex As Exception
            logg("Errors occurred in btnFollow_up_this_month_Click, message : " & ex.Message)
        End Try
        btnFollow_up_this_week.Enabled = True
        btnFollow_up_last_week.Enabled = True
        btnFollow_up_this_month.Enabled = True
        btnFollow_up_last_month.Enabled = True
    End Sub

    ''' <summary>
    ''' Charts the whole of the previous calendar month, from its first day at 00:00:00 to its last
    ''' day at 23:59:59.
    ''' </summary>
    Private Sub btnFollow_up_last_month_Click(sender As Object, e As EventArgs) Handles btnFollow_up_last_month.Click


        Try
            btnFollow_up_this_week.Enabled = False
            btnFollow_up_last_week.Enabled = False
            btnFollow_up_this_month.Enabled = False
            btnFollow_up_last_month.Enabled = False
            Me.back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
            chFollow_up.Visible = False
            Dim dtmOD As DateTime
            Dim dtmDo As DateTime
            ' In January this gives 0, which the next branch turns into December of the previous
            ' year.
            Dim hónap As Integer = Month(Now) - 1
            Dim yyyymmdd As String
            Dim év As Integer
            ' The year is only lowered in the January case; for every other month the previous
            ' month is in the current year, so March gives "02" with the current year.
            If hónap = 0 Then
                hónap = 12
                yyyymmdd = "12"
                év = Year(Now) - 1
            ElseIf hónap < 10 Then
                yyyymmdd = "0" & hónap
                év = Year(Now)
            Else
                yyyymmdd = hónap.ToString
                év = Year(Now)
            End If
            dtmOD = év.ToString & "-" & yyyymmdd & "-01 00:00:00"
            ' day_in_month is given the corrected month and year, so January asks for the days of
            ' December of the previous year.
            Dim Day As Integer = day_in_month(hónap, év)
            ' The day is not padded, so single-digit results are written as one character in the
            ' date text.
            dtmDo = év.ToString & "-" & yyyymmdd & "-" & Day & " 23:59:59"
            Dim strCím As String = tlFensavo.Tl(4) & " " & tlFensavo.Tl(1209) & " " & strMachine_description & " " & dtmOD.ToString & " - " & dtmDo.ToString
            chart_default(chFollow_up, strCím, tlFensavo.Tl(332), tlFensavo.Tl(633))
            follow_up_report_machine(chFollow_up, 1, dtmOD, dtmDo, strMachine_id, strMachine_id,
                  bolStopreason_by_group, False, tlFensavo.Tl(689) & " " & tlFensavo.Tl(1209),
                  tlFensavo.Tl(687), tlFensavo.Tl(690), tlFensavo.Tl(688) & " " & tlFensavo.Tl(206), False, "", bolProd_time)

            chFollow_up.Visible = True
        Catch ex As Exception
            logg("Errors occurred in btnFollow_up_last_month_Click, message : " & ex.Message)
        End Try
        btnFollow_up_this_week.Enabled = True
        btnFollow_up_last_week.Enabled = True
        btnFollow_up_this_month.Enabled = True
        btnFollow_up_last_month.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the start-order-by-part tab with empty fields and the part-number box editable.
    ''' Special function 101 changes the quantity caption and locks the per-cycle quantity box.
    ''' </summary>
    Private Sub btnStart_order_parts_Click(sender As Object, e As EventArgs) Handles btnStart_order_parts.Click
        'Def 20230101 #
        txtStart_order_by_parts_part_no.Enabled = True
        ' The fields are cleared before the tab is shown, so values from an earlier selection are
        ' not carried into a new order.
        empty_start_order_by_parts_controls()

        If special_function101_status = "active" Then
            lblStart_order_by_parts_quantity.Text = tlFensavo.Tl(2617)
            txtStart_order_by_parts_quantity_per_cycle.Enabled = False
        Else
            lblStart_order_by_parts_quantity.Text = tlFensavo.Tl(1284)
            txtStart_order_by_parts_quantity_per_cycle.Enabled = True
        End If

        Me.tabeTouch.SelectTab(Me.tabpStart_order_by_parts)
    End Sub

    ''' <summary>
    ''' Fills the start-order fields for a part in two stages. First it tries an exact match on the
    ''' typed part number, and it returns as soon as exactly one row comes back. Otherwise it opens
    ''' the search keyboard, but only when special function 5 or 28 is active. Exceptions in the
    ''' exact-match stage are swallowed, so a failed lookup goes on to the search.
    ''' </summary>
    Private Sub btnStart_order_by_parts_get_part_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_parts_get_part.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        'Def 0101#
        Try
            ' A blank or all-space part number skips the exact lookup and goes straight to the
            ' search dialog.
            If Len(Trim(txtStart_order_by_parts_part_no.Text)) > 0 Then
                Dim ds As New DataSet

                ds = objws.fensavo_get_exact_part_no_match_for_start_order_by_part(StrCompany_id, StrCompany_key, strMachine_id, Trim(txtStart_order_by_parts_part_no.Text))
                If ds_is_valid(ds) Then
                    ' Zero rows or more than one row count as no exact match and lead to the
                    ' search dialog below.
                    If ds.Tables(0).Rows.Count = 1 Then
                        Dim r = ds.Tables(0).Rows(0)
                        lblStart_order_by_parts_op_name_text.Text = get_safe_string(r("op_name"))
                        txtStart_order_by_parts_part_no.Text = get_safe_string(r("part_no"))
                        'Def 20241114 - method everywhere

                        txtStart_order_by_parts_quantity_per_cycle.Text = get_safe_string(r("quantity_per_cycle"))
                        lblStart_order_by_parts_op_no_text.Text = get_safe_string(r("op_no"))
                        lblStart_order_by_parts_planned_setup_time_text.Text = get_safe_string(r("planned_setup_time"))
                        lblStart_order_by_parts_planned_unit_time_text.Text = get_safe_string(r("planned_unit_time"))
                        lblStart_order_by_parts_planned_speed_text.Text = get_safe_string(r("planned_speed"))
                        lblStart_order_by_parts_capacity_factor_text.Text = get_safe_string(r("capacity_factor"))
                        lblStart_order_by_parts_part_description_text.Text = get_safe_string(r("part_description"))
                        ' A missing or non-numeric recalc factor becomes 1. The same default of 1
                        ' is used when the factor comes from the search result.
                        dblStart_order_by_parts_alternative_unit_recalc_factor = IIf(Not IsNumeric(r("alternative_unit_recalc_factor")), 1, r("alternative_unit_recalc_factor"))
                        dblStart_order_by_parts_alternative_unit2_recalc_factor = IIf(Not IsNumeric(r("alternative_unit2_recalc_factor")), 1, r("alternative_unit2_recalc_factor"))


                        ' After a match, focus goes to the work-order box if it is shown, and
                        ' otherwise to the quantity box.
                        If txtStart_order_by_parts_workorder.Visible = True Then
                            txtStart_order_by_parts_workorder.Focus()
                        Else
                            txtStart_order_by_parts_quantity.Focus()
                        End If

                        Try
                            ' The gold-part checkbox is only made visible for company id "1001",
                            ' but its state is set for every company.
                            If StrCompany_id = "1001" Then : chkGold_part.Visible = True : End If
                            ' If the gold_part column is missing, null or not boolean, the inner
                            ' Catch leaves the box unchecked instead of dropping to the search.
                            chkGold_part.CheckState = IIf(r("gold_part") = True, CheckState.Checked, CheckState.Unchecked)

                        Catch ex As Exception
                            chkGold_part.CheckState = CheckState.Unchecked
                        End Try

                        ' Returning here keeps the search dialog from opening after an exact
                        ' match.
                        Exit Sub
                    End If
                End If

            End If

        Catch ex As Exception


        End Try


        ' The keyboard form is declared outside the Try so the Finally can dispose it on any exit
        ' path, including the early Exit Sub after a failed service call.
        Dim f_keyboard As frmKeyboard = Nothing
        Try
            If special_function28_status = "active" Or special_function5_status = "active" Then
                Dim ds As New DataSet
                Dim strResult As String = ""
                Dim list_of_fields As New ArrayList
                Dim list_of_headers As New ArrayList
                Dim arrInput_scrap() As String
                Dim bolExit As Boolean = False
                ' In proxy mode objws is replaced with the local proxy before the search runs.
                If BolProxy = True Then : objws = webservicelocal_proxy() : End If
                ' The order of these fields sets the positions in the ":"-separated result read
                ' below: op_no is 1, capacity_factor 2, quantity_per_cycle 3, planned_speed 4,
                ' planned_unit_time 5, planned_setup_time 6, part_description 7, part_no 8,
                ' op_name 9, gold_part 12, and the recalc factors 13 and 14. Inserting a field in
                ' the middle shifts every later index.
                list_of_fields.Add("op_id")
                list_of_fields.Add("op_no")
                list_of_fields.Add("capacity_factor")
                list_of_fields.Add("quantity_per_cycle")
                list_of_fields.Add("planned_speed")
                list_of_fields.Add("planned_unit_time")
                list_of_fields.Add("planned_setup_time")
                list_of_fields.Add("part_description")
                list_of_fields.Add("part_no")
                list_of_fields.Add("op_name")
                list_of_fields.Add("tool_id")
                'Def 20240327 #
                list_of_fields.Add("yearly_quantity")
                'end def 20240327
                'Def 2031102
                list_of_fields.Add("gold_part")
                'end def
                'def 20240822 #
                list_of_fields.Add("alternative_unit_recalc_factor")
                list_of_fields.Add("alternative_unit2_recalc_factor")
                'end def 20240822

                list_of_headers.Add("op_id")
                ' list_of_headers lists the columns passed to the search dialog as headers,
                ' separate from the fields that make up the returned text.
                list_of_headers.Add("op_no")
                list_of_headers.Add("part_no")
                list_of_headers.Add("part_description")
                list_of_headers.Add("object_no")
                list_of_headers.Add("object_description")
                '20191008 #
                While Not bolExit
                    f_keyboard = New frmKeyboard

                    'def 20200103 #

                    If special_function204_status = "active" Then
                        'Def 20210420 #
                        Dim lenght As String = ""
                        ' Under special function 204, a numeric "lenght" entry in the SF204
                        ' multitable sets how many typed characters start the search; a
                        ' non-numeric entry leaves the keyboard's own setting.
                        lenght = get_multitable_value("SF204", "lenght")
                        If IsNumeric(lenght) Then
                            f_keyboard.search_at_number_of_characters = CInt(lenght)

                        End If
                        'End Def 20210420
                    End If

                    'Def 20240304 below
                    Dim bdjRequest As New FensavoJsonSendData(FensavoJsonFunctions.Functions.search_part)
                    ' The search rows are fetched for this machine on each pass. Any non-zero
                    ' call_code shows a short message and leaves without opening the dialog.
                    Dim bdjReturn As New FensavoReturnData
                    bdjRequest.AddValue("machine_id", strMachine_id)
                    bdjReturn = bdjRequest.Execute()
                    If bdjReturn.call_code <> 0 Then
                        show_three_second_message(tlFensavo.Tl(7028), Me.ParentForm)
                        Exit Sub
                    Else
                        ds = bdjReturn.GetReturnValue()
                    End If

                    ' Special function 5 wins when both flags are active; the two branches differ
                    ' only in the prompt text.
                    If special_function5_status = "active" Then
                        f_keyboard.show_input_form(strResult, "tabpInput_search", tlFensavo, , , 200, "Fensavo - eTouch", tlFensavo.Tl(415) & " " & LCase(tlFensavo.Tl(107)), , , ds, "search_field", list_of_fields, list_of_headers)
                    ElseIf special_function28_status = "active" Then
                        f_keyboard.show_input_form(strResult, "tabpInput_search", tlFensavo, , , 200, "Fensavo - eTouch", tlFensavo.Tl(1489), , , ds, "search_field", list_of_fields, list_of_headers)
                    Else
                        Exit Sub
                    End If

                    '20191008 #
                    arrInput_scrap = divide(strResult, ":")
                    ' A result with no ":" separator gives a single element and counts as nothing
                    ' picked. A picked row must supply at least 15 parts, because index 14 is
                    ' read.
                    If UBound(arrInput_scrap) > 0 Then
                        lblStart_order_by_parts_op_name_text.Text = IIf(IsNothing(arrInput_scrap(9)), "", arrInput_scrap(9))
                        txtStart_order_by_parts_part_no.Text = IIf(IsNothing(arrInput_scrap(8)), "", arrInput_scrap(8))
                        txtStart_order_by_parts_quantity_per_cycle.Text = IIf(IsNothing(arrInput_scrap(3)), "", arrInput_scrap(3))
                        lblStart_order_by_parts_op_no_text.Text = IIf(IsNothing(arrInput_scrap(1)), "", arrInput_scrap(1))
                        lblStart_order_by_parts_planned_setup_time_text.Text = IIf(IsNothing(arrInput_scrap(6)), "", arrInput_scrap(6))
                        lblStart_order_by_parts_planned_unit_time_text.Text = IIf(IsNothing(arrInput_scrap(5)), "", arrInput_scrap(5))
                        lblStart_order_by_parts_planned_speed_text.Text = IIf(IsNothing(arrInput_scrap(4)), "", arrInput_scrap(4))
                        lblStart_order_by_parts_capacity_factor_text.Text = IIf(IsNothing(arrInput_scrap(2)), "", arrInput_scrap(2))
                        lblStart_order_by_parts_part_description_text.Text = IIf(IsNothing(arrInput_scrap(7)), "", arrInput_scrap(7))
                        'def 20191105 #
                        chkGold_part.CheckState = IIf(arrInput_scrap(12), CheckState.Checked, CheckState.Unchecked)
                        ' An empty factor text becomes 1 before StringToDouble. The text at index
                        ' 12 is converted implicitly to Boolean just above, so it must read as
                        ' True or False, or the conversion raises and the outer Catch logs it.
                        dblStart_order_by_parts_alternative_unit_recalc_factor = StringToDouble(IIf(String.IsNullOrEmpty(arrInput_scrap(13)), 1, arrInput_scrap(13)))
                        dblStart_order_by_parts_alternative_unit2_recalc_factor = StringToDouble(IIf(String.IsNullOrEmpty(arrInput_scrap(14)), 1, arrInput_scrap(14)))

                        bolExit = True
                    End If
                    ' The form is disposed on every pass; the Finally also disposes it, after the
                    ' loop or on an exception.
                    f_keyboard.Dispose()
                    'def 20240327 #
                    If Not bolExit Then
                        ' When nothing was picked, the message shown depends on which special
                        ' function opened the search.
                        If special_function28_status = "active" Then
                            'def 20240429
                            MsgBox(tlFensavo.Tl(2558), vbInformation, "Fensavo - eTouch")
                        ElseIf special_function5_status = "active" Then
                            'def 2040429
                            MsgBox(tlFensavo.Tl(2559), vbInformation, "Fensavo - eTouch")
                        Else
                            MsgBox(tlFensavo.Tl(2560), vbInformation, "Fensavo - eTouch")
                        End If
                        bolExit = True
                    End If
                End While
            Else
                ' With neither special function 5 nor 28 active, there is no search fallback, and
                ' the fields keep whatever the exact lookup left.
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exceptoin occured in frmEtouch - btnStart_order_by_parts_get_part, message: " & ex.Message)
        Finally
            If f_keyboard IsNot Nothing Then f_keyboard.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Clears the texts of the start-order inputs and result labels, including the work-order and
    ''' SF180 cycle-factor boxes. It does not reset the gold-part checkbox or the two recalc factor
    ''' fields.
    ''' </summary>
    Private Sub empty_start_order_by_parts_controls()
        txtStart_order_by_parts_part_no.Text = ""
        txtStart_order_by_parts_quantity.Text = ""
        txtStart_order_by_parts_quantity_per_cycle.Text = ""
        lblStart_order_by_parts_op_no_text.Text = ""
        lblStart_order_by_parts_op_name_text.Text = ""
        lblStart_order_by_parts_planned_setup_time_text.Text = ""
        lblStart_order_by_parts_planned_unit_time_text.Text = ""
        lblStart_order_by_parts_planned_speed_text.Text = ""
        lblStart_order_by_parts_part_description_text.Text = ""
        lblStart_order_by_parts_capacity_factor_text.Text = ""
        txtStart_order_by_parts_workorder.Text = ""
        txtStart_orders_by_parts_SF180_cycle_factor.Text = ""
    End Sub

    ''' <summary>
    ''' Makes the quantity, per-cycle quantity and part-detail captions and values visible; it does
    ''' not change their text or enabled state.
    ''' </summary>
    Private Sub show_start_order_by_parts_controls()
        lblStart_order_by_parts_quantity.Visible = True
        txtStart_order_by_parts_quantity.Visible = True
        lblStart_order_by_parts_quantity_per_cycle.Visible = True
        txtStart_order_by_parts_quantity_per_cycle.Visible = True
        lblStart_order_by_parts_op_no.Visible = True
        lblStart_order_by_parts_op_no_text.Visible = True
        lblStart_order_by_parts_op_name.Visible = True
        lblStart_order_by_parts_op_name_text.Visible = True
        lblStart_order_by_parts_planned_setup_time.Visible = True
        lblStart_order_by_parts_planned_setup_time_text.Visible = True
        lblStart_order_by_parts_planned_unit_time.Visible = True
        lblStart_order_by_parts_planned_unit_time_text.Visible = True
        lblStart_order_by_parts_planned_speed.Visible = True
        lblStart_order_by_parts_planned_speed_text.Visible = True
        lblStart_order_by_parts_part_description.Visible = True
        lblStart_order_by_parts_part_description_text.Visible = True
        lblStart_order_by_parts_capacity_factor_text.Visible = True
    End Sub
End Class
