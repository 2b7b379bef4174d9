Imports System
Imports System.Math
Imports System.Array
Imports System.Data
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.Services
Imports System.Threading
Imports System.EventArgs
Imports System.Object

Imports dotnetCHARTING.WinForms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Services


Imports OpcLabs.BaseLib
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.Components
Imports System.Xml.Serialization
Imports OpcLabs.EasyOpc.Threading
Imports System.Threading.Timer
Imports System.ComponentModel
Imports OpcLabs.BaseLib.InteropTypes.DataAccess
Imports DevExpress.XtraCharts
Imports System.Globalization.CultureInfo
Imports DevExpress.Utils.Drawing
Imports System.Reflection.Emit
Imports OAuthSupportLibary
Imports dratenex.FensavoOutlookSynchronizer.SynchronizeOutlook

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Main Form Code"


#Region "eTouch Scrap notes "

    Private Function save_scrap_text() As Boolean
        Dim bolSend As Boolean = False
        Dim bolGood_qty As Boolean = False
        Dim strCurrent_card_no As String = ""
        Dim strPrev_op_card_no As String
        Dim strScrap_code As String
        Dim dblScrap_qty As Double
        Dim strScrap_text As String
        Dim dtStop_change_time As Date
        Dim strStop_change_time As String
        Dim strGarronex_previous_machine As String = ""

        Try

            strScrap_text = txtStop_reason_text.Text
            strCurrent_card_no = scrap_card

            If bolScrap_new Then
                ' New scrap text

                dtStop_change_time = DateAdd("s", -intTime_diff, Now())
                strStop_change_time = dtStop_change_time.ToString("yyyy-MM-dd HH:mm:ss")

                strScrap_code = scrap_code(lstScrap_reason.SelectedIndex + 1)
                dblScrap_qty = Val(scrap_qty.Text)

                If bolScrap_prev_op Then
                    ' Special Function 108
                    ' Scrap on previous operation, send scrap to previous machine and send good qty to following machine.
                    ' Get previous cardnumber, its running, therefore intChoose_running_orders
                    ' Use selected_running (obsolete now ??)
                    If selected_running > 0 Or intChoose_running_orders > 0 Then
                        ' There is a running order and it's selected

                        If selected_running > 0 Then
                            ' This function is obsolete ?...
                            strPrev_op_card_no = r_prev_op_card_no(selected_running)
                        Else
                            strPrev_op_card_no = r_prev_op_card_no(intChoose_running_orders)
                        End If
                    End If

                    If special_function56_status = "active" Then
                        bolSend = objws.fensavo_scrap_by_p_order_3_0(StrCompany_id, StrCompany_key, strMachine_id, p_order_no, dblScrap_qty, strScrap_code, StrEmployee)
                    Else
                        If special_function97_status = "active" Then
                            ' Prepare for console_command 97, which will check for scrap-text
                            StrMessage = make_sf97_scrap(strScrap_code,
                                                         dblScrap_qty,
                                                         strScrap_text)

                            If StrMessage <> "" Then
                                MsgBox(StrMessage, MsgBoxStyle.Information, "Fensavo - eTouch")
                                bolSend = True
                            End If
                        Else

                            ' Get previous machine by checking given card_no
                            strGarronex_previous_machine = objws.fensavo_get_machine_id_from_card_no(StrCompany_id, StrCompany_key, strCurrent_card_no, strErp_connection_type)

                            logg("save_scrap_text : Found previous machine from card_no : " + strCurrent_card_no.ToString + ", connection_type :" + strErp_connection_type.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")


                            ' Is special Pridelin handling active?
                            If Not bolGarronex_special Then
                                ' No, making regular scrap report
                                ' Send scrap info to found machine
                                bolSend = send_scrap_reason_WS(strCurrent_card_no, strScrap_code, dblScrap_qty, strStop_change_time, strScrap_text, strGarronex_previous_machine, True, "", "", "", "", "save_scrap_text")
                            Else

                                ' No regular handling, sending hardcoded info
                                bolSend = send_scrap_reason_WS(strGarronex_special_card_no, strScrap_code, dblScrap_qty, strStop_change_time, strScrap_text & vbNewLine + "--- Scrap reported by next operation (skipped PG. 60), card_no : " + strCurrent_card_no + " from machine : " + strMachine_id, strGarronex_special_machine_id, True, "", "", "", "", "save_scrap_text")
                                bolGarronex_special = False
                            End If
                        End If
                    End If

                    ' Report +qty on machine cardnumber
                    Dim dblNewQty As Double = -dblScrap_qty

                    bolGood_qty = send_good_qty_WS(strCurrent_card_no, dblNewQty, strStop_change_time, "", strGarronex_previous_machine, False, "", "", "", "")
                Else

                    ' Handle scrap
                    ' Special Function 56
                    If special_function56_status = "active" Then
                        bolSend = objws.fensavo_scrap_by_p_order_3_0(StrCompany_id, StrCompany_key, strMachine_id, p_order_no, dblScrap_qty, strScrap_code, StrEmployee)

                        ' Special Function 97
                    Else
                        If special_function97_status = "active" Then
                            ' Prepare for console_command 97, which will check for scrap-text
                            StrMessage = make_sf97_scrap(strScrap_code,
                                                         dblScrap_qty,
                                                         strScrap_text)

                            If StrMessage <> "" Then
                                MsgBox(StrMessage, MsgBoxStyle.Information, "Fensavo - eTouch")
                                bolSend = True
                            End If

                        Else
                            ' Special Function 99 must check if this new scrap_text is associated with a running order for this machine.
                            If special_function99_status = "active" And strSF99_selected_card <> "" Then
                                strCurrent_card_no = strSF99_selected_card
                                ' Signal that sf99_card has been used.
                                clear_sf99_variables()
                            End If

                            ' Special Function 114, special function to replace card_no with card_no given from console_command
                            If special_function114_status = "active" And strSF114_selected_card <> "" Then
                                strCurrent_card_no = strSF114_selected_card
                                ' Signal that sf114_card has been used.
                                strSF114_selected_card = ""
                            End If

                            If special_function123_status = "active" And dblSF123_last_selected_recalc_factor <> 0.0 Then
                                ' Special Function 123
                                ' Special function to handle unit and factor settings

                                ' Recalc scrap qty with currently selected factor
                                dblScrap_qty = dblScrap_qty / dblSF123_last_selected_recalc_factor

                                ' Replace card_no with card_no used in the order container
                                strCurrent_card_no = strLast_card_no_selected

                                strSF123_card = ""

                                ' Reset button selection flag
                                bolSF123_scrap_selected = False
                            End If

                            ' Send scrap info
                            bolSend = send_scrap_reason_WS(strCurrent_card_no, strScrap_code, dblScrap_qty, strStop_change_time, strScrap_text, "", False, strLast_wo_selected, strLast_op_selected, strLast_ManufactOrderLineNo, "", "save_scrap_text")
                        End If
                    End If

                End If

                logg("frmeTouch.vb, btnScrap_save_text : bolSend = " & bolSend.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                If bolSend Then
                    If (selected_running = 1 Or intChoose_running_orders = 1) Then

                        logg("frmeTouch.vb, btnScrap_save_text : special_function8_status = " & special_function8_status.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                        ' No matter what happens, the scrap is reported
                        ' Should not scrap reflect on the operator's total for the rest of the period
                        '-----------------
                        If special_function8_status = "active" Then
                            ' ask question
                            Dim intAnswer As Integer = MsgBox(tlFensavo.Tl(1190), 4, tlFensavo.Tl(65))
                            logg("frmeTouch.vb, btnScrap_save_text : intAnswer = " & IIf(intAnswer = 6, "Yes", "No"), Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            If intAnswer = 6 Then
                                logg("frmeTouch.vb, btnScrap_save_text : Entered EMPTY codesection, not doing anything ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                ' This codesection is "emptied", and questions whether scrap should or should not reflect on the rest of the operators period.
                                ' Four cases
                                ' fp = true,   ep = true    if_index = 4        Leave things as is
                                ' fp = false,  ep = true    if_index = 3        Substract scrap from dblTotal_prober and show new total on btnScrap
                                ' fp = true,   ep = false   if_index = 2        Substract scrap from dblTotal_all_positions and show new total on btnScrap
                                ' fp = false,  ep = false   if_index = 1        Leave things as is
                            End If
                        Else
                            ' Not scrap-timeline, just adjust displayed scrap by scrap_reported
                            If Not bolScrap_prev_op Then
                                ' 20140619 Added Call to FormatNUmber to show decimals for scrap
                                If StrCompany_id = "5092" Then
                                    Lbl_order_scrap.Text = IIf(special_function179_status = "active",
                                                    Round(dblTotal_scrap_qty, 0),
                                                     alternative_unit_recalc_factor_adjusted_qty(dblTotal_scrap_qty, False))
                                Else
                                    Lbl_order_scrap.Text = IIf(special_function179_status = "active",
                                                    Round(dblTotal_scrap_qty, 1),
                                                     alternative_unit_recalc_factor_adjusted_qty(dblTotal_scrap_qty, False))
                                End If

                                ' man count?
                                If intOrder_qty_calc = 2 Then
                                    ' Do manual count
                                    dblMachine_manual_qty -= dblScrap_qty

                                    lbl_prod_qty_order.Text = dblGood_qty.ToString
                                    lblScrap_good_qty.Text = lbl_prod_qty_order.Text
                                End If

                            Else
                                ' Use "prev_op-procedure", calc total_good_qty
                                ' Use manual count?

                                dblManual_qty = dblGood_qty
                                dblMachine_manual_qty = intTotal_prod_order - dblTotal_scrap_qty + dblGood_qty
                                lblScrap_good_qty.Text = lbl_prod_qty_order.Text
                                strCard_total = dblGood_qty.ToString()
                                lbl_prod_qty_order.Text = alternative_unit_recalc_factor_adjusted_qty(lbl_prod_qty_order.Text, False)
                            End If
                        End If

                    End If
                    save_scrap_text = True

                Else
                    save_scrap_text = False
                End If
            Else
                ' Update current scrap note
                Dim strscrap_note_no As Integer = scrap_hst_record_no(intScrap_number)
                objws.Timeout = 10000

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                If Strings.Left(objws.fensavo_update_scrap_note_3_0_S(StrCompany_id, StrCompany_key, strscrap_note_no, strScrap_text, "eTouch"), 5) = "error" Then
                    save_scrap_text = False
                    Exit Function
                Else
                    save_scrap_text = True
                End If
            End If

        Catch ex As Exception
            logg("error save_scrap_note, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            save_scrap_text = False
        End Try

    End Function

#End Region

#Region " Stop texts "

    Private Function save_current_stop_reason_text(ByVal strText As String) As Boolean

        save_current_stop_reason_text = False
        Try

            ' OBSOLETE ??

            If strLast_selected_stop_reason = "" Then
                strLast_selected_stop_reason = strCurrent_stop_reason
            End If

            ' Suggest we create a new_stop_reason with ""text from textbox"
            report_new_stop_reason(strLast_selected_stop_reason, txtStop_reason_text.Text)

            ' Then run special function 163 for the stop reason.
            If special_function163_status = "active" Then
                run_sf163(strLast_selected_stop_reason)
            End If
            save_current_stop_reason_text = True

        Catch ex As Exception
            logg("Errors occurred in save_current_stop_reason_text, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Function
    Private Sub send_unblock_message()

        ' They want a send when edit in HST is activated.
        Try
            If TCPServer.UDPSend(strIP_fensavo_collector, strMachine_id + ";UNBLOCK") = False Then
                MsgBox(tlFensavo.Tl(3025), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            End If
        Catch ex As Exception
            logg("Errors occurred in send_unblock_message, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(3025), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
        End Try
    End Sub

#End Region

    Private Function save_stop_text() As Boolean
        Dim blnStatus As Boolean = True
        Dim intTimeout_temp As Integer
        Dim strSql As String

        intTimeout_temp = objws.Timeout
        strSql = ""

        objws.Timeout = 10000

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        If bolEdit_ongoing_stop Then
            blnStatus = save_current_stop_reason_text(txtStop_reason_text.Text)

            ' Call report_stop_reason with given username and machineid
            Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_stop_reason)
            send_data.AddValue("machine_id", strMachine_id)
            send_data.AddValue("username", strMachine_id)
            send_data.AddValue("stop_reason", strLast_selected_stop_reason)
            Dim return_data As FensavoReturnData = send_data.Execute()
            If return_data.call_code <> 0 Then
                logg("save_stop_text : Failed saving stopreason-text, returncode was [" + CStr(return_data.call_code) + "], message : " + return_data.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                blnStatus = False
            End If

            objws.Timeout = intTimeout_temp
            bolEdit_ongoing_stop = False
            save_stop_text = blnStatus
        Else
            If stop_selected(dsStop_reason_text) = 0 Then
                dsStop_reason_text = dsStop_reason
            End If

            Try

                If stop_selected(dsStop_reason_text) = 0 And bolEdit_ongoing_stop Then
                    strSql = "insert into object_stop_notes (company_id, machine_id, trans_time, stop, note, stop_code) "
                    strSql += "select '" & StrCompany_id & "', '" & strMachine_id & "', '" & strStop_reason_time & "', NULL, '" & Replace(txtStop_reason_text.Text, "'", "''") & "', '" & Replace(strLast_selected_stop_reason, "'", "''") & "'"
                    strStop_reason_time = ""

                    If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strSql)) <> "OK" Then
                        MsgBox(tlFensavo.Tl(2197) & vbCrLf & tlFensavo.Tl(318), MsgBoxStyle.Critical, "Fensavo - eTouch")
                    End If

                End If

                If stop_selected(dsStop_reason_text) > 0 And bolEdit_ongoing_stop = False Then

                    objws.Timeout = 240000
                    objws.fensavo_update_stop_and_stop_note_3_0_S_2(StrCompany_id, StrCompany_key, dsStop_reason_text, strLast_selected_stop_reason, txtStop_reason_text.Text)

                    update_machine_status(get_machine_status_WS(False))
                    bolUpdate_stop_reason_in_ds = False
                End If

            Catch ex As Exception
                logg("Errors occurred in save_stop_text, Failed setting text to stopreason, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                blnStatus = False
            End Try

            objws.Timeout = intTimeout_temp
            dsStop_reason_text = Nothing
            paint_panel_background_from_ds()
            bolStop_text_no = False
            save_stop_text = blnStatus
        End If
    End Function

    Private Sub btnStop_text_abort_Click(sender As Object, e As EventArgs) Handles btnStop_text_abort.Click
        txtStop_reason_text.Text = ""
        bolStop_text_no = False

        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

        If special_function163_status = "active" Then
            run_sf163(strLast_selected_stop_reason)
        End If

        If bolScrap_history Then
            tabeTouch.SelectTab(tabpScrap_history)
        ElseIf bolHistory Or bolStop_reason_history_edit Then
            tabeTouch.SelectTab(tabpStop_reason_history)
        ElseIf bolStop_reason_history_edit Or stop_selected(dsStop_reason) > 0 Then
            tabeTouch.SelectTab(tabpStop_reason_history)
            If special_function46_status = "active" Then
                btnStop_reason_history_split_stop_reason.Visible = True
                btnStop_reason_history_split_stop_reason.Enabled = True
            Else
                btnStop_reason_history_split_stop_reason.Visible = False
                btnStop_reason_history_split_stop_reason.Enabled = False
            End If
        Else
            show_tab(False)
        End If

    End Sub

#Region "eTouch Scrap Tab"

    Private Sub btn_negative_Click(sender As Object, e As EventArgs) Handles btn_negative.Click
        scrap_qty.Text = scrap_qty.Text & "-"
    End Sub

#End Region

#Region "Statistics Tab"

    Private Sub btnStat_stop_reason_order_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason_order.Click

        Dim ds As DataSet
        Dim strCurrent_card_no As String
        Dim dblRunning_time As Double = 0
        Dim strCurrent_p_order As String
        Dim strTitle As String = ""
        Dim strCurrent_op As String = ""

        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

        chStop_reason.Visible = False

        If Not IsNothing(r_cardno) Then

            strCurrent_card_no = r_cardno(1)
            strCurrent_op = r_op_number(1)
            strCurrent_p_order = r_porder(1)

            Try

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                ' Show scrap-reasons
                If strStop_reason_statistics_content = "scrap statistics" Then
                    ' Retrieve scrap reasons by card_no
                    ds = objws.fensavo_get_scrap_statistics_by_card_no(StrCompany_id, StrCompany_key, strCurrent_card_no)

                    strTitle = tlFensavo.Tl(3931) & strCurrent_p_order & " " & IIf(special_function80_status = "active", "(" & LCase(tlFensavo.Tl(80)) & ")", "(" & LCase(tlFensavo.Tl(574)) & ")")

                    ' Handle Pareto content selected
                    If Not bolStat_stop_reason_pareto Then
                        chStop_reason.DefaultElement.SmartLabel.Padding = 10
                        modChart.chart_default(chStop_reason, strTitle, "", "", 0, 0)
                        ' Fix for y axis label symbol fault
                        chStop_reason.XAxis.TickLabelMode = TickLabelMode.Normal

                        ' Set the color
                        modChart.chart_color()

                        modChart.update_statistics_scrap(chStop_reason, ds)

                        chStop_reason.Visible = True
                    Else
                        show_devexpress_pareto_chart(tabpStatistics_stop_reason, ds, chStop_reason.Size, chStop_reason.Location, strTitle, 0)
                    End If
                Else
                    ' Retrieve stop reasons by active order card_no and machine.
                    ds = objws.fensavo_get_stat_order_stop_reason_3_0_N(StrCompany_id, StrCompany_key, strMachine_id, strCurrent_card_no, 0)

                    dblRunning_time = intTotal_run_time

                    ' Handle Pareto content selected
                    If Not bolStat_stop_reason_pareto Then
                        modChart.chart_default(chStop_reason, tlFensavo.Tl(1) & " " & strMachine_id & ", " & tlFensavo.Tl(456) & " " & tlFensavo.Tl(1256) & " " & tlFensavo.Tl(24) & strCurrent_p_order, "", "", 824, 437)

                        ' Set the color
                        modChart.chart_color()

                        ' Pass false to bolex_reason
                        ' Pass false to bolCollection_period
                        ' the query sets object_stop_reason_history2 in from_clause
                        modChart.update_statistics_stop_reason_2_6_A(chStop_reason, ds, False, "object_stop_reason_history2", dblRunning_time, False, Nothing, special_function193_status)

                        chStop_reason.Visible = True
                    Else
                        show_devexpress_pareto_chart(tabpStatistics_stop_reason, ds, chStop_reason.Size, chStop_reason.Location, strTitle, dblRunning_time)
                    End If
                End If

            Catch ex As Exception
                logg("Error " & "btnStat_stop_reason_order_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

        End If
    End Sub

    Private Sub btnStat_stop_reason2_Click(sender As Object, e As EventArgs) Handles btnStat_stop_reason1.Click, btnStat_stop_reason2.Click, btnStat_stop_reason3.Click
        Dim dblRunning_time As Double = 0
        Dim strCurrent_p_order As String
        Dim strCurrent_card_no As String
        Dim ds As DataSet
        Dim strCurrent_machine_id As String

        chStop_reason.Visible = False

        ' Set runtime and ponumber
        If sender.name = "btnStat_stop_reason2" Then
            dblRunning_time = stat_order_run_time(1)
            strCurrent_p_order = lblStat_order_orderno2.Text
            strCurrent_card_no = stat_order_card_no(1)
            strCurrent_machine_id = stat_order_machine_id(1)
        ElseIf sender.name = "btnStat_stop_reason3" Then
            dblRunning_time = stat_order_run_time(2)
            strCurrent_p_order = lblStat_order_orderno3.Text
            strCurrent_card_no = stat_order_card_no(2)
            strCurrent_machine_id = stat_order_machine_id(2)
        ElseIf sender.name = "btnStat_stop_reason1" Then
            dblRunning_time = stat_order_run_time(0)
            strCurrent_p_order = lblStat_order_orderno.Text
            strCurrent_card_no = r_cardno(1)
            strCurrent_machine_id = strMachine_id
        End If

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Retrieve reasons
            ds = objws.fensavo_get_stat_order_stop_reason_3_0_N(StrCompany_id, StrCompany_key, strCurrent_machine_id, strCurrent_card_no, 0)

            modChart.chart_default(chStop_reason, tlFensavo.Tl(1) & " " & strCurrent_machine_id & ", " & tlFensavo.Tl(456) & " " & tlFensavo.Tl(24) & strCurrent_p_order, "", "", 0, 0)

            ' Pass false to bolex_reason
            ' Pass false to bolCollection_period
            ' the query adds object_stop_reason_history2 in from_clause
            modChart.update_statistics_stop_reason(chStop_reason, ds, False, "object_stop_reason_history2", dblRunning_time)

            ' Show the statistic tab
            tabeTouch.SelectTab(tabpStatistics_stop_reason)
            chStop_reason.Visible = True

        Catch ex As Exception
            logg("Error " & "btnStat_stop_reason2_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

#End Region

#Region "Note Tab"

    Private Sub picStop_note_edit_Click(sender As Object, e As EventArgs) Handles picStop_note_edit_no1.Click, picStop_note_edit_no2.Click, picStop_note_edit_no3.Click, picStop_note_edit_no4.Click, picStop_note_edit_no5.Click, picStop_note_edit_no6.Click, picStop_note_edit_no7.Click, picStop_note_edit_no8.Click,
        picStop_note_edit_no9.Click, picStop_note_edit_no10.Click, picStop_note_edit_no11.Click, picStop_note_edit_no12.Click, picStop_note_edit_no13.Click, picStop_note_edit_no14.Click,
        picStop_note_edit1.Click, picStop_note_edit2.Click, picStop_note_edit3.Click, picStop_note_edit4.Click, picStop_note_edit5.Click, picStop_note_edit6.Click, picStop_note_edit7.Click, picStop_note_edit8.Click,
        picStop_note_edit9.Click, picStop_note_edit10.Click, picStop_note_edit11.Click, picStop_note_edit12.Click, picStop_note_edit13.Click, picStop_note_edit14.Click
        bolStop_reason_history_edit = True
    End Sub

    Private Sub change_stop_note(ByVal stop_reason As Integer)
        ' New function 2008 05 16
        ' Ask what the descriptive text of this stop should be
        ' Start by fetching the "id" no (number in relation to current machine) for the HST-record the user select

        Dim strReturn_text As String
        Try
            intStop_number = stop_reason

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Do call to get stop-reason-text
            If strMachine_stop_note_selected <> "" Then
                ' Use selected machine_id
                strReturn_text = objws.fensavo_get_stop_reason_text(StrCompany_id, StrCompany_key, strMachine_stop_note_selected, stop_reason_stop(intStop_number), stop_reason_stop_code(intStop_number))
            Else
                ' Use current machine
                strReturn_text = objws.fensavo_get_stop_reason_text(StrCompany_id, StrCompany_key, strMachine_id, stop_reason_stop(intStop_number), stop_reason_stop_code(intStop_number))
            End If

            If stop_selected(dsStop_reason) > 1 Then
                strReturn_text = ""
            End If

            If Mid(strReturn_text, 1, 5) <> "error" And strReturn_text <> "@none" Then
                ' Set text in textbox

                strReturn_text = strReturn_text.Replace(vbLf, System.Environment.NewLine)
                txtStop_reason_text.Text = strReturn_text

                ' Send message to webserver to update reason
                stop_text_flag = "update"
            ElseIf strReturn_text = "@none" Then
                ' If "@none"
                txtStop_reason_text.Text = ""

                ' Send message to webserver to insert reason
                stop_text_flag = "insert"
            End If

            Application.DoEvents()

            bolText = True
            lblStop_text.Text = tlFensavo.Tl(505)
            gpbStop_text.Text = tlFensavo.Tl(366) & " " & tlFensavo.Tl(423)

            tabeTouch.SelectTab(tabpStop_text)

        Catch ex As Exception
            logg("Error " & "change_stop_note(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnScrap_up_Click(sender As Object, e As EventArgs) Handles btnScrap_up.Click
        Dim strSelected As Integer
        Dim intAntal As Integer
        ' Which position in the listbox is selected
        strSelected = lstScrap_reason.SelectedIndex
        ' How may listbox items were returned
        intAntal = lstScrap_reason.Items.Count

        ' If items were returned
        If intAntal <> 0 Then
            ' No one selected
            If strSelected = -1 Then
                lstScrap_reason.SelectedIndex = 0
                Exit Sub
            ElseIf strSelected <= intAntal - 1 And strSelected > 0 Then
                ' Item one, don't do anything
                lstScrap_reason.SelectedIndex = strSelected - 1
            End If
        End If
    End Sub

    Private Sub btnScrap_down_Click(sender As Object, e As EventArgs) Handles btnScrap_down.Click
        Dim strSelected As Integer
        Dim intAntal As Integer
        ' Which position in the listbox is selected
        strSelected = lstScrap_reason.SelectedIndex
        ' How may listbox items were returned
        intAntal = lstScrap_reason.Items.Count

        ' If items were returned

        If intAntal <> 0 Then
            ' No one selected
            If strSelected = -1 Then
                lstScrap_reason.SelectedIndex = 0
                Exit Sub
            ElseIf strSelected < intAntal - 1 Then
                ' Last item, don't do anything
                lstScrap_reason.SelectedIndex = strSelected + 1
            End If
        End If
    End Sub

    Private Sub notes_menu_Click(sender As Object, e As EventArgs) Handles notes_menu.Click
        Dim strNote As String
        Dim ds As DataSet

        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        bolStopreason_by_group_show = False

        ' Specify machine_id to check
        ' This machine_id is only used to get notes and has nothing to do with current machine name.

        Try
            ds = objws.fensavo_get_specified_machine(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds) Then
                strNote = IIf(IsDBNull(ds.Tables(0).Rows(0)("machine_note5")), "", ds.Tables(0).Rows(0)("machine_note5"))
            End If
        Catch ex As Exception
            strNote = ""
            logg("Error notes_menu_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        End Try

        ' Set the note in the textbox
        txtNote.Text = strNote

        tabeTouch.SelectTab(tabpNote)
        tmrUpdate_overview.Enabled = False
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False

    End Sub

    Private Sub note_letter_Click(sender As Object, e As EventArgs) Handles btnNote_j.Click, btnNote_k.Click, btnNote_l.Click, btnNote_m.Click, btnNote_n.Click,
        btnNote_o.Click, btnNote_p.Click, btnNote_q.Click, btnNote_r.Click, btnNote_s.Click, btnNote_t.Click, btnNote_u.Click, btnNote_v.Click, btnNote_x.Click, btnNote_y.Click, btnNote_z.Click,
        btnNote_a.Click, btnNote_b.Click, btnNote_c.Click, btnNote_d.Click, btnNote_e.Click, btnNote_f.Click, btnNote_g.Click, btnNote_h.Click, btnNote_i.Click, btnNote_w.Click,
        btnNote_0.Click, btnNote_1.Click, btnNote_2.Click, btnNote_3.Click, btnNote_4.Click, btnNote_5.Click, btnNote_6.Click, btnNote_7.Click, btnNote_8.Click, btnNote_9.Click, btnNote_aa.Click, btnNote_ae.Click, btnNote_oo.Click, btnNote_comma.Click, btnNote_point.Click

        Try
            txtNote.Text = txtNote.Text & sender.Text

        Catch ex As Exception
            logg("Error Note_letter_click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnNote_delete_Click(sender As Object, e As EventArgs) Handles btnNote_delete.Click

        back_to_main_tab.Enabled = False
        txtNote.Text = ""

        Try
            objws.fensavo_update_machine_note(StrCompany_id, StrCompany_key, strMachine_id, "", 5, 5)
        Catch ex As Exception
            logg("Exception in frmEtouch - btnNote_save_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub btnNote_save_Click(sender As Object, e As EventArgs) Handles btnNote_save.Click
        Dim objParent As Control
        back_to_main_tab.Enabled = False

        Try
            If objws.fensavo_update_machine_note(StrCompany_id, StrCompany_key, strMachine_id, txtNote.Text, 5, 5) Then
                objParent = Me.Parent
                show_three_second_message(tlFensavo.Tl(6437), objParent, Nothing, 3)
                Me.Parent = objParent
            Else
                objParent = Me.Parent
                show_three_second_message(tlFensavo.Tl(6438), objParent, Nothing, 3)
                Me.Parent = objParent

            End If

        Catch ex As Exception
            logg("Exception in frmEtouch - btnNote_save_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try

        If txtNote.Text <> "" Then
            notes_menu.Text = tlFensavo.Tl(638)
        Else
            notes_menu.Text = ""
        End If

        tmrControl.Enabled = True

    End Sub

#End Region

#End Region

End Class
