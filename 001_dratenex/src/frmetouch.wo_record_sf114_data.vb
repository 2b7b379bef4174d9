' Extends the frmetouch form with work-order record creation, unit lookups for special functions
' 115 and 116, a background refresh trigger and the launch of the SF120 dialog. The DataRow
' overload of create_wo_record_if_needed builds semicolon-delimited strings and, when the card has
' no order yet, starts an order through objws and then stops it. It then moves end_time of the
' latest finished row for that card ten seconds past the current time through SQL.
' SF245_create_wo_record_if_needed finds the card's row in dsP_order and hands it to that overload
' unless r_cardno already lists the card. check_sf115 and check_sf116 fill the shared fields
' dblAlternate_unit_recalc_factor_MONITOR, strAlternate_unit and a per-function unit field from
' the first row of a returned DataSet. tsbtnSF120_Click picks a card, checks it through several
' service calls, and opens the dialog only once strSF120_employee has been set.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Threading
Imports System.Xml.Serialization
Imports dratenex.modShared

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "functions"
    ''' <summary>
    ''' Returns "Error" only when drRow is Nothing or an exception is caught; with a row it returns
    ''' "OK" even when the start or the end_time update fails, because those outcomes only show a
    ''' message or write to the log.
    ''' </summary>
    Public Function create_wo_record_if_needed(ByVal drRow As DataRow, ByVal strReporting_machine_id As String) As String
        'used from SF99
        Try
            ' Positional, semicolon-delimited parameter list: every field ends with ";", so the
            ' order of the appends below is the field order the start call receives.
            Dim strParams As String

            Dim strResult As String = "OK"
            Dim strResultSQL As String

            If Not IsNothing(drRow) Then
                ' The start and stop sequence runs only when this check returns False; the
                ' end_time update further down runs in both cases.
                If objws.fensavo_check_wo_existing_card(StrCompany_id, StrCompany_key, drRow("card_no"), strReporting_machine_id) = False Then
                    'start work order!!!
                    strParams = StrCompany_id & ";"
                    strParams &= StrCompany_key & ";"
                    strParams &= strReporting_machine_id & ";"
                    ' The fourth field is sent empty here, while the stop string below puts the
                    ' current time in that slot.
                    strParams &= ";"
                    strParams &= drRow("card_no") & ";"
                    strParams &= drRow("work_order_no") & ";"
                    strParams &= drRow("part_no") & ";"
                    strParams &= drRow("part_description") & ";"
                    ' The decimal point becomes a comma, so 12.5 is sent as "12,5"; the stop
                    ' string at the planned_op_qty slot sends the value unchanged.
                    strParams &= drRow("planned_op_qty").ToString.Replace(".", ",") & ";"
                    strParams &= drRow("plan_cycle_time") & ";"
                    strParams &= "1;" 'shift
                    strParams &= drRow("planned_setup_time") & ";"
                    strParams &= drRow("capacity_factor") & ";"
                    strParams &= drRow("op_number") & ";"
                    strParams &= "0;" 'sf_no
                    strParams &= drRow("revision") & ";"
                    strParams &= "0;" 'avance
                    strParams &= "1;" 'item_group
                    strParams &= "0;" 'last op
                    'future use from here down
                    strParams &= ";" 'strcc31_param1;"
                    strParams &= ";" 'strcc31_param2;"
                    strParams &= ";" 'strcc31_param3;"
                    strParams &= ";" 'strcc31_param4;"
                    strParams &= ";" 'strcc31_param5;"
                    strParams &= ";" 'strcc31_param6;"
                    strParams &= ";" 'strcc31_param7;"
                    strParams &= ";" 'strcc31_param8;"
                    strParams &= ";" 'strcc31_param9;"
                    strParams &= ";" 'strcc31_param10;"
                    strParams &= ";" 'strcc31_param11;"
                    strParams &= ";" 'strcc31_param12;"
                    strParams &= ";" 'strcc31_param13;"
                    strParams &= ";" 'strcc31_param14;"
                    strParams &= ";" 'strcc31_param15;"
                    strParams &= ";" 'strcc31_param16;"
                    strParams &= ";" 'strcc31_param17;"
                    strParams &= ";" 'strcc31_param18;"
                    strParams &= ";" 'strcc31_param19;"
                    strParams &= ";"
                    strParams &= ";"
                    strParams &= ";"
                    strParams &= ";"
                    ' A DBNull last_op counts as False; any other value is converted to Boolean.
                    Dim last_part As Boolean = IIf(IsDBNull(drRow("last_op")), False, drRow("last_op"))
                    strParams &= IIf(last_part, 1, 0) & ";"
                    Dim strResultEx As String = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strParams, strReporting_machine_id, "eTouch", False, "", False, False, True)
                    strResultSQL = modShared.handle_ws_start_order_result(strResultEx, Me)
                    ' Only an exact, case-sensitive "OK" leads to the stop call; any other result
                    ' shows the translated warning instead.
                    If strResultEx = "OK" Then
                        'stop work order
                        Dim strSavedOrder = StrCompany_id & ";"
                        strSavedOrder &= StrCompany_key & ";"
                        strSavedOrder &= strReporting_machine_id & ";"
                        ' The stop string carries the current time in yyyy-MM-dd HH:mm:ss format,
                        ' followed by the same card, order and part fields as the start string.
                        strSavedOrder &= Format(Now, "yyyy-MM-dd HH:mm:ss") & ";"
                        strSavedOrder &= drRow("card_no") & ";"
                        strSavedOrder &= drRow("work_order_no") & ";"
                        strSavedOrder &= 1 & ";" 'shift
                        strSavedOrder &= drRow("part_no") & ";"
                        strSavedOrder &= drRow("part_description") & ";"
                        strSavedOrder &= drRow("planned_op_qty") & ";"
                        strSavedOrder &= drRow("plan_cycle_time") & ";"
                        ' The stop result is compared after UCase, so "ok" also counts as success;
                        ' a failure is only logged and does not change the returned value.
                        If UCase(objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, strSavedOrder, strReporting_machine_id, "eTouch", "", False)) <> "OK" Then
                            logg("create_wo_if_needed : Could not stop order " & drRow("work_order_no") & ", card_no : " & drRow("card_no"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If

                    Else
                        MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbNewLine), vbExclamation, tlFensavo.Tl(6129))
                    End If
                End If

                ' Single quotes are doubled so that the values stay inside the SQL string
                ' literals, for example ab'c becomes ab''c.
                Dim strSQL_company_id As String = Replace(StrCompany_id, "'", "''")
                Dim strSQL_machine_id As String = Replace(strReporting_machine_id, "'", "''")
                Dim strSQL_card_no As String = Replace(drRow("card_no").ToString, "'", "''")
                ' Sets end_time to ten seconds after the current time, limited to rows of this
                ' company, machine and card.
                Dim strSQL As String = "update object_work_order set end_time = '" & Format(DateAdd(DateInterval.Second, 10, Now), "yyyy-MM-dd HH:mm:ss") & "' where company_id = '" & strSQL_company_id & "' "
                strSQL &= " and machine_id = '" & strSQL_machine_id & "' and card_no = '" & strSQL_card_no & "' "
                ' A null end_time becomes 2999-01-01, which is never earlier than the target, so
                ' null rows are left alone; at 10:00:00 the target is 10:00:10, and a row that
                ' ended at 09:59:55 is moved to 10:00:10.
                strSQL &= " and isnull(end_time, '2999-01-01') < '" & Format(DateAdd(DateInterval.Second, 10, Now), "yyyy-MM-dd HH:mm:ss") & "' "
                ' Only the row with the highest p_order among the card's rows that have an
                ' end_time is changed.
                strSQL &= " and p_order = (select max(p_order) from object_work_order where card_no = '" & strSQL_card_no & "' and end_time is not null and machine_id = '" & strSQL_machine_id & "' and company_id = '" & strSQL_company_id & "' )"
                ' The statement goes through objws.dratenex_sysadm_3_0 with strMachine_id; any
                ' reply other than "OK" is logged together with the SQL text.
                strResultSQL = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strSQL)
                If strResultSQL <> "OK" Then
                    logg("create_wo_record_if_needed : Failed updating end_time of card_no : " & drRow("card_no") & " for machine_id : " & strMachine_id & " using this SQL : " & vbNewLine & strSQL & vbNewLine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If


            Else
                MsgBox(tlFensavo.Tl(2570), vbExclamation, "Fensavo - eTouch")
                strResult = "Error"
            End If

            Return strResult


        Catch ex As Exception
            logg("Errors occurred in get_wo_start_msg, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Returns True at once when the card is already in r_cardno; otherwise returns True only when
    ''' the DataRow overload reports "OK".
    ''' </summary>
    Public Function SF245_create_wo_record_if_needed(ByVal card_no As String, ByVal strReporting_machine_id As String) As Boolean
        Try
            If Not card_no_is_running(card_no) Then
                ' With no rows in dsP_order the method reaches the final Return False without
                ' showing a message.
                If dsP_order.Tables(0).Rows.Count > 0 Then
                    Dim selected_rows() As DataRow
                    ' Only the first row that matches the card number is used.
                    selected_rows = dsP_order.Tables(0).Select("card_no='" & card_no & "'")
                    If selected_rows.Length > 0 Then
                        'return true if it was successfully started
                        Return IIf(UCase(create_wo_record_if_needed(selected_rows(0), strReporting_machine_id)) = "OK", True, False)
                    End If
                    ' Reached when no planned row matches the card; "[x]" in the translated text
                    ' is replaced by a line break.
                    modShared.show_three_second_message(tlFensavo.Tl(5444).Replace("[x]", vbNewLine), Me.ParentForm, Nothing, 5)
                    Return False
                End If
            Else
                Return True
            End If

        Catch ex As Exception
            logg("Errors occurred in SF245_create_wo_record_if_needed, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        Finally

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Exact, case-sensitive linear search of r_cardno; any exception during the loop gives False.
    ''' </summary>
    Private Function card_no_is_running(ByVal card_no As String) As Boolean
        Try
            For Each Row As String In r_cardno
                If Row = card_no Then Return True
            Next
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Integer overload: a single service call with card_no only, returning its code, or -1 when
    ''' the call throws.
    ''' </summary>
    Public Function create_wo_record_if_needed(ByVal card_no As String, ByVal strReporting_machine_id As String) As Integer
        Dim ret As Integer = -1
        ' The previous timeout is restored in Finally, so the raised value of 20000 applies to
        ' this call only, even when it throws.
        Dim temp_old_timeout As Integer = objws.Timeout
        Try
            objws.Timeout = 20000
            ret = objws.fensavo_start_stop_wo_at_machine(StrCompany_id, StrCompany_key, True, True, strReporting_machine_id, card_no, False)
            logg("create_wo_record_if_needed : Returned " & ret & " from start_stop_wo_at_machine.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Errors occurred in SF245_create_wo_record_if_needed, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ret = -1
        Finally
            objws.Timeout = temp_old_timeout
        End Try
        Return ret
    End Function

#End Region

#Region "special_functions"

    ''' <summary>
    ''' Runs only when special_function115_status is exactly "active".
    ''' </summary>
    Private Sub check_sf115()
        Try
            If special_function115_status = "active" Then
                assign_monitor_alternative_unit_recalc_factor(115)
            End If

        Catch ex As Exception
            logg("Errors occurred in check_sf115, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Under SF99 the part comes from sf99_selected_row through a separate service; otherwise it is
    ''' r_part_no at selected_running, with index 1 used when selected_running is 0.
    ''' </summary>
    Private Sub assign_monitor_alternative_unit_recalc_factor(ByVal sf_no As Integer)
        Try
            Dim ds As New DataSet
            If special_function99_status = "active" Then
                ds = objws.fensavo_get_monitor_recalc_unit(StrCompany_id, StrCompany_key, sf99_selected_row("part_no"))
            Else
                If selected_running = 0 Then
                    ds = objws.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4(StrCompany_id, StrCompany_key, r_part_no(1), strLast_card_no_selected, strMachine_id, sf_no)
                Else
                    ds = objws.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4(StrCompany_id, StrCompany_key, r_part_no(selected_running), strLast_card_no_selected, strMachine_id, sf_no)
                End If

            End If

            If ds_is_valid(ds) Then
                ' A DBNull factor falls back to 1.
                dblAlternate_unit_recalc_factor_MONITOR = IIf(IsDBNull(ds.Tables(0).Rows(0)("art_omf_alt_enhet")), 1, ds.Tables(0).Rows(0)("art_omf_alt_enhet"))
                ' Numeric unit values are treated as text ids and looked up through tlFensavo.Tl
                ' for both units; other values are used as they are.
                If IsNumeric(ds.Tables(0).Rows(0)("art_alt_enhet")) Then
                    strAlternate_unit = tlFensavo.Tl(ds.Tables(0).Rows(0)("art_alt_enhet"))


                    strSF115_unit = tlFensavo.Tl(ds.Tables(0).Rows(0)("art_enhet"))
                Else
                    strAlternate_unit = ds.Tables(0).Rows(0)("art_alt_enhet")
                    strSF115_unit = ds.Tables(0).Rows(0)("art_enhet")
                End If

            Else
                ' With no valid data the factor becomes 1 and the unit "-", while strSF115_unit
                ' keeps its earlier value; the Catch block applies the same fallback without
                ' logging.
                dblAlternate_unit_recalc_factor_MONITOR = 1
                strAlternate_unit = "-"
            End If

        Catch ex As Exception
            dblAlternate_unit_recalc_factor_MONITOR = 1
            strAlternate_unit = "-"
        End Try
    End Sub

    ''' <summary>
    ''' Same mapping as the helper above, but written inline with 116; outside SF99 it always reads
    ''' r_part_no(1), whatever selected_running holds.
    ''' </summary>
    Private Sub check_sf116()
        Try
            If special_function116_status = "active" Then
                Dim ds As New DataSet
                If special_function99_status = "active" Then

                    ds = objws.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4(StrCompany_id, StrCompany_key, sf99_selected_row("part_no"), strLast_card_no_selected, strMachine_id, 116)
                Else
                    ds = objws.fensavo_get_SF115_or_SF116_recalc_unit_20_1_4(StrCompany_id, StrCompany_key, r_part_no(1), strLast_card_no_selected, strMachine_id, 116)
                End If
                If ds_is_valid(ds) Then
                    dblAlternate_unit_recalc_factor_MONITOR = IIf(IsDBNull(ds.Tables(0).Rows(0)("art_omf_alt_enhet")), 1, ds.Tables(0).Rows(0)("art_omf_alt_enhet"))
                    If IsNumeric(ds.Tables(0).Rows(0)("art_alt_enhet")) Then
                        strAlternate_unit = tlFensavo.Tl(ds.Tables(0).Rows(0)("art_alt_enhet"))
                        strSF116_unit = tlFensavo.Tl(ds.Tables(0).Rows(0)("art_enhet"))
                    Else
                        strAlternate_unit = ds.Tables(0).Rows(0)("art_alt_enhet")
                        strSF116_unit = ds.Tables(0).Rows(0)("art_enhet")
                    End If
                Else
                    ' Fallback as for SF115; strSF116_unit keeps its earlier value.
                    dblAlternate_unit_recalc_factor_MONITOR = 1
                    strAlternate_unit = "-"
                End If


            End If

        Catch ex As Exception
            ' An exception is logged and leaves the shared fields as far as they had been set.
            logg("Errors occurred in check_sf116, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region
#Region "sync_stuff"


    Private Sub tmrSF114_Tick(sender As Object, e As EventArgs) Handles tmrSF114.Tick
    End Sub

    ''' <summary>
    ''' The IsBusy check drops calls that arrive while a run is in progress, because RunWorkerAsync
    ''' throws when the worker is already busy.
    ''' </summary>
    Private Sub update_sf114_data()
        If bolbgwLogging Then logg("****update_sf114_data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            If Not bgwSF114.IsBusy Then
                bgwSF114.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Errors occurred in update_recent_alarms, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If bolbgwLogging Then logg("****update_sf114_data done", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

    Private Sub bgwSF114_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSF114.DoWork
    End Sub

    Private Sub bgwSF114_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwSF114.RunWorkerCompleted
    End Sub

    Private Sub picSF114_refresh_running_orders_standard_Click_1(sender As Object, e As EventArgs)
        If bolbgwLogging Then logg("****picSF114_refresh_running_orders_standard_Click_1", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' Clearing this flag is the only effect of the click.
            bolSF114_hide_refresh_arrows = False
        Catch ex As Exception
            logg("Errors occurred in picSF114_refresh_running_orders_standard_Click_1, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If bolbgwLogging Then logg("****picSF114_refresh_running_orders_standard_Click_1 done", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

    Private Sub picSF114_refresh_running_orders_in_progress_Click(sender As Object, e As EventArgs)

    End Sub

#End Region
#Region "SF120"

#Region "employee"

#End Region

#End Region

    ''' <summary>
    ''' Card choice in order of priority: the SF99 card, then the selected running row, then the
    ''' selected planned order; with none of these selected it shows a message and exits.
    ''' </summary>
    Private Sub tsbtnSF120_Click(sender As Object, e As EventArgs) Handles tsbtnSF120.Click
        Dim frmSF120 As New frmSF120
        Dim dsUser As New DataSet
        Try
            ' The employee is cleared on every click, before any check.
            StrEmployee = ""
            Dim strCard_no As String
            If special_function99_status = "active" Then
                strCard_no = strSF99_selected_card
                frmSF120.order_is_running = False
            Else
                If selected_running <> 0 Then
                    strCard_no = r_cardno(selected_running)
                    frmSF120.order_is_running = True
                Else
                    If selected_planned <> 0 Then
                        ' The planned index is offset by the first visible order, so
                        ' selected_planned 2 with first_planned_order 5 reads p_cardno(6).
                        strCard_no = p_cardno(selected_planned + first_planned_order - 1)
                        frmSF120.order_is_running = False
                    Else
                        MsgBox(tlFensavo.Tl(2688), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                        Exit Sub
                    End If
                End If
            End If
            logg("tsbtnSF120 logg : strCard_no : " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")


            ' When this check returns False the card number is shown in the message and the method
            ' exits; Finally still disposes the dialog.
            If objws.fensavo_check_SF142_20_0_10(StrCompany_id, StrCompany_key, strCard_no, strMachine_id) = False Then

                MsgBox(tlFensavo.Tl(3270) & vbNewLine & "(" & strCard_no & ")", MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            End If

            frmSF120.card_no = strCard_no
            frmSF120.prev_card_no = objws.fensavo_get_prev_card_no_16_1_118(StrCompany_id, StrCompany_key, strCard_no, strMachine_id)

            ' A previous card number of "-1" or "" stops the flow before any machine lookup.
            If frmSF120.prev_card_no = "-1" Or frmSF120.prev_card_no = "" Then
                MsgBox(tlFensavo.Tl(3270), MsgBoxStyle.Information, "Fensavo - eTouch")
                frmSF120.Dispose()
                Exit Sub
            End If

            ' The machine of the previous card is looked up using strErp_connection_type.
            frmSF120.prev_machine_id = objws.fensavo_get_machine_id_from_card_no(StrCompany_id, StrCompany_key, frmSF120.prev_card_no, strErp_connection_type)
            logg("frmeTouch, calling frmSF120, prev_machine_id : " & frmSF120.prev_machine_id.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' With no SF99 work order, the work order number comes from the selected running row,
            ' or from the selected planned order when no running row is selected.
            If strSF99_selected_wo = "" Then
                If special_function99_status <> "active" And selected_running = 0 Then
                    frmSF120.wo_no = p_porder(selected_planned + first_planned_order - 1)
                Else
                    frmSF120.wo_no = r_porder(selected_running)
                End If
            Else
                frmSF120.wo_no = strSF99_selected_wo
            End If


            ' Without an employee the dialog is not shown: the employee tab opens with an empty,
            ' focused txtEmployee instead.
            If strSF120_employee = "" Then
                bolSF120_qty_from_menu = False
                txtEmployee.Text = ""
                tabeTouch.SelectTab("tabpEmployee")
                txtEmployee.Focus()
                Exit Sub
            Else
                frmSF120.scrap_reason_category = strMachine_scrap_reason_category
                frmSF120.machine_id = strMachine_id
                frmSF120.ShowDialog()
                ' Clearing the employee after the modal dialog means each later opening needs a
                ' new employee entry.
                strSF120_employee = ""
            End If


        Catch ex As Exception
            logg("Errors occurred in tsbtnSF120_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs on every path, including the early Exit Sub returns.
            frmSF120.Dispose()
        End Try
    End Sub

    Private Sub btnSF114_grid_fontsize_Click1(sender As Object, e As EventArgs)
        Dim frmKeyboard As New frmKeyboard
        Try
            Dim strNewFirstRowCapacityPctCaptureScreen As String
            ' Opens the numeric keypad with the current character_size of ucSF114_running_orders
            ' as its starting value.
            frmKeyboard.show_input_form(strNewFirstRowCapacityPctCaptureScreen, _
                                             "tabpInput_numeric_only", _
                                             tlFensavo, Nothing, Nothing, _
                                             200, _
                                             "Fensavo - eTouch", _
                                                  tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(1604)), _
                                             0, 0, Nothing, "", Nothing, Nothing, _
                                             ucSF114_running_orders.character_size, _
                                             False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ' An empty result leaves the size unchanged; non-numeric input shows a message; a
            ' numeric string is converted implicitly when it is assigned to character_size.
            If strNewFirstRowCapacityPctCaptureScreen <> "" Then
                If IsNumeric(strNewFirstRowCapacityPctCaptureScreen) Then
                    ucSF114_running_orders.character_size = strNewFirstRowCapacityPctCaptureScreen
                Else
                    MsgBox(tlFensavo.Tl(1456), vbInformation, "Fensavo - eTouch")
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub
End Class
