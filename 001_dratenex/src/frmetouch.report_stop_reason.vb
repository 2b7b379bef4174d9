' Lets the operator report stop reasons on the touch form: the menu, abort and cancel handlers,
' the save handler that applies a chosen stop code, and lookups over the stop-code arrays. The
' save handler reads the list selection and takes one of three paths. Stops picked from history
' are sent in a batch through the web service, a first-piece setup code is reported, or the
' ongoing stop is reported through a JSON call. When the code needs text, it then routes to the
' stop-text tab. The gen_stop_code, gen_stop_text_flag, gen_stop_description and
' gen_opc_action_link arrays are read by the same index, so they must stay aligned. Shared form
' flags such as bolStop_reason_history_edit, bolEdit_ongoing_stop and bolSUO, set elsewhere on the
' form, decide which branch each handler takes.
Imports System.Net
Imports System.Data.SqlClient
Imports dratenex.dratenex
Imports System.ServiceProcess
Imports Advantech.Adam
Imports Microsoft.Office.Interop
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting.Native
Imports dotnetCHARTING
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.Utils.Extensions
Imports System.Drawing.Printing
Imports Dorvario
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.Configuration
Imports OpcLabs.EasyOpc.UA.Extensions
Imports OpcLabs.EasyOpc.UA.Forms
Imports NCalc
Imports Newtonsoft.Json
Imports Google.Apis.Drive.v3.Data
Imports System.Configuration.ConfigurationManager
Imports DevExpress.XtraRichEdit

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears the pallet, scrap, history and group-view flags so that no other mode is treated as
    ''' active, then shows the SF1 tab with the overview timer stopped.
    ''' </summary>
    Private Sub SF1_menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SF1_menu.Click
        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        bolStopreason_by_group_show = False
        ' Turning a Windows Forms timer off and on restarts its interval, so this delays the
        ' automatic return to the main tab rather than cancelling it.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tabeTouch.SelectTab(TabpSF1)
        tmrUpdate_overview.Enabled = False
        ' Restarting tmrControl gives its next tick a full interval from this click.
        tmrControl.Enabled = False
        tmrControl.Enabled = True
    End Sub
    ''' <summary>
    ''' Abort on the scrap screen empties the quantity box before leaving through show_tab(False).
    ''' </summary>
    Private Sub btnScrap_abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScrap_abort.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        scrap_qty.Text = ""
        show_tab(False)
        tmrControl.Enabled = False
        tmrControl.Enabled = True
    End Sub
    ''' <summary>
    ''' Builds a semicolon-terminated pair for the web service; for example "S12" and "jam" become
    ''' "S12;jam;". Failures are logged, not rethrown.
    ''' </summary>
    Private Sub report_new_stop_reason(ByVal strNew_stop_reason As String, ByVal strText As String)
        Try
            send_stop_note_webservice(strNew_stop_reason & ";" & strText & ";")
        Catch exR As Exception
            logg("Errors occurred in report_new_stop_reason, message : " & exR.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Applies the selected stop code. For stops chosen from history it writes the code into every
    ''' selected dataset row and updates them on the server. In first-piece mode it reports a setup
    ''' code. Otherwise it reports the ongoing stop. A code flagged for text sends the user to the
    ''' stop-text tab and exits early; every other path ends with the status refresh at the bottom.
    ''' </summary>
    Private Sub btnStopreason_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopreason_save.Click
        Dim strStop_code As String = ""
        Dim strStopp_time As String
        ' Taken before any row changes, this count is later subtracted from
        ' intNumber_of_uncoded_stops24h_by_settings to decide whether uncoded stops remain; for
        ' example 5 uncoded and 2 selected leaves 3, so the history tab stays.
        Dim intSelected_stop_reasons As Integer = stop_selected(dsStop_reason)
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        Try
            ' intStop_number indexes the stop_reason_stop, stop_reason_stop_code and
            ' stop_reason_hst_start arrays used further down.
            intStop_number = get_first_selected_stop_reason_in_ds(dsStop_reason)
            ' The result can be "No selection", which the guard below rejects along with an empty
            ' list selection.
            strStop_code = get_stop_code_by_selection(lstSelect_stop_reason)
            logg("frmetouch - btnStopreason_save_click, strStop_code: " & strStop_code, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Only when an ongoing stop is being coded: the unblock message is sent when SF135 is
            ' active, and the countdown minutes are either chosen in a modal dialog or reset to 0.
            If bolEdit_ongoing_stop Then
                If special_function135_status = "active" Then
                    'Send unblock-message to remove extended unavailability
                    send_unblock_message()
                End If
                If check_manual_countdown_of_stopreason(strStop_code) Then
                    Dim frmCount As New frmSet_stopreason_countdown
                    ' ShowDialog blocks until the dialog closes, so res_minutes is read only after
                    ' the user has chosen.
                    frmCount.ShowDialog()
                    intManually_set_stopreason_countdown_time = frmCount.res_minutes
                Else
                    'No manual selection of time
                    intManually_set_stopreason_countdown_time = 0
                End If
            End If

            ' Without a selected item or a resolved code, the handler skips all reporting and
            ' shows message 615 instead.
            If lstSelect_stop_reason.SelectedIndex > -1 And strStop_code <> "No selection" Then
                ' The list index is mapped through getStopCodeActiveIndex into the gen arrays; a
                ' non-empty external command stored for that code is started as a separate
                ' process.
                If gen_external_command(getStopCodeActiveIndex(gen_stop_code_active, lstSelect_stop_reason.SelectedIndex)) <> "" Then
                    run_external_program_as_process(gen_external_command(getStopCodeActiveIndex(gen_stop_code_active, lstSelect_stop_reason.SelectedIndex)))
                End If

                strLast_selected_stop_reason = strStop_code

                bolUpdateUncodedStopWithText = False
                ' bolStop_send mirrors the history-edit flag: true sends the batch update of
                ' history rows, false goes to the first-piece or ongoing-stop path.
                If bolStop_reason_history_edit Then
                    bolStop_send = True
                Else
                    bolStop_send = False
                End If

                logg("btnStopreason_save_Click was clicked, bolStop_send = " & bolStop_send.ToString & ", bolStop_reason_history_edit = " & bolStop_reason_history_edit.ToString & " bolHistory = " & bolHistory.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                If bolStop_send Then
                    Try
                        ' Set before the web call so the stop-text step at the end uses the stored
                        ' uncoded-stop number and code instead of the current stop.
                        bolUpdateUncodedStopWithText = True
                        Dim localIP As String = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList.GetValue(0).ToString()

                        ' With a proxy configured, objws is replaced by the proxy client before
                        ' any web-service call in this block.
                        If BolProxy Then
                            objws = webservicelocal_proxy()
                        End If
                        ' Rows whose "selected" column is "1" receive the new code; a DBNull value
                        ' is treated as 0, so those rows are left unchanged. The whole dataset is
                        ' sent afterwards.
                        For Each rw As DataRow In dsStop_reason.Tables(0).Rows
                            If IIf(IsDBNull(rw.Item("selected")), 0, rw.Item("selected")) = "1" Then
                                rw.Item("stop_reason") = strStop_code
                            End If
                        Next

                        ' Copy gives dsStop_reason_text its own snapshot, so later edits to
                        ' dsStop_reason do not reach it; the text-flag branch further down assigns
                        ' the same object instead.
                        dsStop_reason_text = dsStop_reason.Copy
                        Dim strResult As String
                        ' The two calls differ only in the last argument: with SF130 active a
                        ' non-empty delimiter string is passed, otherwise an empty one.
                        If special_function130_status = "active" Then
                            'Skicka meddelanden med delimiter enligt jobspec (lagras i artikelnummerfält)
                            strResult = objws.fensavo_update_stop_and_stop_note_3_0_S_2(StrCompany_id, StrCompany_key, dsStop_reason, strLast_selected_stop_reason, "¤¤¤")
                        Else
                            strResult = objws.fensavo_update_stop_and_stop_note_3_0_S_2(StrCompany_id, StrCompany_key, dsStop_reason, strLast_selected_stop_reason, "")
                        End If

                        update_machine_status(get_machine_status_WS(True))
                        ' Keeps the chosen code and the edited stop's number for the stop-text
                        ' step; the number is also stored as a string so the SUO branch can test
                        ' it with IsNumeric.
                        strStopReasonUncodedStopWithText = gen_stop_code(getStopCodeActiveIndex(gen_stop_code_active, lstSelect_stop_reason.SelectedIndex))

                        intStopUncodedStopWithText = stop_reason_stop(intStop_number)
                        strOldStopReasonUncodedStopWithText = stop_reason_stop(intStop_number)
                        ' The reply is compared case-insensitively with "OK"; any other reply
                        ' shows message 2224 and keeps the history tab open.
                        If UCase(strResult) = "OK" Then
                            If Trim(strStopp_time) = "-" Then
                                bolHistory = False

                                ' Resets the history caption, lets the label repaint through
                                ' DoEvents, then reloads the 24-hour history and repaints the
                                ' panel from the dataset.
                                lblStop_reason_history.Text = tlFensavo.Tl(1003) & tlFensavo.Tl(1368)
                                Application.DoEvents()
                                empty_stop_reason_history()
                                get_stop_reason24(False, False, stop_reason_history_alternative_interval.none)
                                paint_panel_background_from_ds()

                                'Show only if there exists pending stops 
                                If intNumber_of_uncoded_stops24h_by_settings - intSelected_stop_reasons > 0 Or stop_selected(dsStop_reason) > 0 Then
                                    ' For example 4 uncoded stops with 4 selected gives 0; if
                                    ' nothing is still selected either, the tab is left through
                                    ' show_tab(False).
                                    tabeTouch.SelectTab(tabpStop_reason_history)
                                Else
                                    show_tab(False)
                                End If
                            Else
                                ' The caption test matches the text set in the branch above;
                                ' together with the tab-name checks it reloads the history only
                                ' when the user is still on the plain history view and not on the
                                ' tool-list or stop-text tab.
                                If lblStop_reason_history.Text = tlFensavo.Tl(1003) & tlFensavo.Tl(1368) And bolHistory = False And tabeTouch.SelectedTab.Name <> "tabpConsumption_tool_list" And tabeTouch.SelectedTab.Name <> "tabpStop_text" Then
                                    empty_stop_reason_history()
                                    get_extended_stop_reason_history(True, stop_reason_history_alternative_interval.none)

                                    If intNumber_of_uncoded_stops24h_by_settings - intSelected_stop_reasons > 0 Then
                                        'Show only if there are new uncoded stops
                                        tabeTouch.SelectTab(tabpStop_reason_history)
                                    Else
                                        show_tab(False)
                                    End If

                                    Application.DoEvents()
                                    bolStop_reason_history_edit = False
                                Else
                                    ' Otherwise the caption is rebuilt from translations 614, 612
                                    ' and 1600, and the tab stays open while uncoded stops remain
                                    ' or history editing is still on.
                                    lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & LCase(tlFensavo.Tl(612)) & " - " & tlFensavo.Tl(1600)
                                    empty_stop_reason_history()
                                    get_extended_stop_reason_history(True, stop_reason_history_alternative_interval.none)

                                    If intNumber_of_uncoded_stops24h_by_settings - intSelected_stop_reasons > 0 Or bolStop_reason_history_edit Then
                                        tabeTouch.SelectTab(tabpStop_reason_history)
                                    Else
                                        show_tab(False)
                                    End If
                                    Application.DoEvents()
                                End If
                            End If
                            'activate the hyperlink on DGV_stop_Reason_history
                            navigate_stop_reason_history(False, False, False, False)

                            ' The cutoff is now minus 24 hours; for example, at 14:00 any stop
                            ' starting after 14:00 the previous day counts as recent and triggers
                            ' the server-side uncoded-stop update.
                            Dim time24hrsago As DateTime = DateAdd(DateInterval.Hour, -24, Now)
                            If (UBound(stop_reason_hst_start) > 0) Then
                                If strStopp_time = "-" And stop_reason_hst_start(intStop_number) > time24hrsago Then
                                    'Update latest stop in history
                                    update_stops_object_status()
                                End If
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(2224), vbExclamation, "Fensavo eTouch")
                            tabeTouch.SelectTab(tabpStop_reason_history)
                        End If
                    Catch ex As Exception
                        ' Errors on this path are only logged; execution continues to the
                        ' stop-text routing below.
                        logg("Error changing stop reason(btnSave_Click()), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try
                Else
                    ' A prepare status of "on" means first-piece setup: the selected item becomes
                    ' the prepare code unless the SF292 state blocks it, and the first-piece tab
                    ' opens.
                    If strPrepare_status = "on" Then
                        'First Piece setup mode, always use default stop text
                        If special_function292_status = "active" Then
                            sf292_prevents_first_piece(True)
                        End If

                        If Not objSF292_state.SF292_value Then
                            'Show First piece setup control
                            strPrepare_description = lstSelect_stop_reason.Text
                            ' setup_code is indexed directly by the list position, unlike the gen
                            ' arrays, which go through getStopCodeActiveIndex.
                            strNew_prepare_code = setup_code(lstSelect_stop_reason.SelectedIndex)
                            strCurrent_stop_reason = strNew_prepare_code
                            lblFirst_piece_chosen_setup_code.Text = tlFensavo.Tl(423) & ": " & strPrepare_description
                            send_stop_reason_webservice(strNew_prepare_code, tlFensavo.Tl(6166))
                            tabeTouch.SelectTab(tabpFirst_piece)
                        End If
                    Else
                        If lstSelect_stop_reason.SelectedIndex <> -1 Then
                            If bolEdit_ongoing_stop Then
                                strCurrent_stop_reason = strStop_code
                            End If
                            ' check_text_flag returns "yes" by default, so an item whose code is
                            ' not found, or cannot be read, skips the immediate report here and
                            ' hands its dataset to the text step.
                            If check_text_flag(lstSelect_stop_reason.SelectedItem) <> "yes" Then
                                If bolEdit_ongoing_stop Then
                                    logg("frmetouch - btnStopreason_save, stop_code: " & strStop_code, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                    ' The machine id is sent as both machine_id and username. A
                                    ' non-zero call_code shows the server's translated message, or
                                    ' the generic text 7007 when none is given, for three seconds.
                                    Dim response = New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_stop_reason)
                                    response.AddValue("machine_id", strMachine_id)
                                    response.AddValue("username", strMachine_id)
                                    response.AddValue("stop_reason", strStop_code)
                                    Dim JsonReturnData As FensavoReturnData = response.Execute()

                                    If JsonReturnData.call_code <> 0 Then
                                        If JsonReturnData.call_message_translation <> 0 Then
                                            show_three_second_message(tlFensavo.Tl(JsonReturnData.call_message_translation), Me.ParentForm(), New Point(), 3)
                                        Else
                                            show_three_second_message(tlFensavo.Tl(7007), Me.ParentForm(), New Point(), 3)
                                        End If
                                    End If

                                    If special_function163_status = "active" Then
                                        run_sf163(strStop_code)
                                    End If
                                End If
                                ' History rows that are still selected are also sent, with an
                                ' empty delimiter; a non-OK reply is only logged. Clearing
                                ' bolUpdate_stop_reason_in_ds keeps the same stops from being sent
                                ' again.
                                If stop_selected(dsStop_reason) > 0 Then
                                    If UCase(objws.fensavo_update_stop_and_stop_note_3_0_S_2(StrCompany_id, StrCompany_key, dsStop_reason, strLast_selected_stop_reason, "")) <> "OK" Then
                                        logg("Failed updating stop(s) in btnStopreason_save, check ws log for further info.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    End If

                                    'Update machine status to test later
                                    update_machine_status(get_machine_status_WS(False))
                                    'Reset so same stops not gets updated again
                                    bolUpdate_stop_reason_in_ds = False
                                End If
                            Else
                                ' Unlike the Copy above, this makes dsStop_reason_text refer to
                                ' the same dataset, so later changes to dsStop_reason are visible
                                ' through it.
                                dsStop_reason_text = dsStop_reason
                            End If
                            ' A forced stop reason turns the status sign Firebrick; nothing in
                            ' this handler sets it back.
                            If objws.fensavo_stop_reason_is_forced(StrCompany_id, StrCompany_key, strStop_code) = True Then
                                m_status_sign.BackColor = Color.Firebrick
                            End If

                            ' With no rows left selected the tab is closed through show_tab(True);
                            ' otherwise SF46 exposes the split button for the remaining rows.
                            If stop_selected(dsStop_reason) = 0 Then
                                show_tab(True)
                            Else
                                If special_function46_status = "active" Then
                                    btnStop_reason_history_split_stop_reason.Visible = True
                                End If
                            End If
                            ' After the ongoing stop is coded: refresh the last-stop display,
                            ' leave the tab, set the label-block flag and start the timer paired
                            ' with it.
                            If bolEdit_ongoing_stop Then
                                last_stop_reason.Refresh()
                                show_tab(False)
                                Application.DoEvents()
                                bolBlock_stopreason_label_update = True
                                tmrBlock_stopreason_label_update.Enabled = True
                            End If
                        End If
                    End If
                End If

                ' Decides whether the stop needs text. Group mode uses the list item's flag or the
                ' forced-text flag; otherwise the flag comes from gen_stop_text_flag at the mapped
                ' index. Exit Sub ends the whole handler: the Finally still runs, but the
                ' selection reset, the SUO handling and the final refresh after the outer Try are
                ' skipped.
                Try
                    If bolStopreason_by_group = True Then
                        'Added check for alert when stop reason is chosen from last stop reason and stop reason by group is activated
                        If check_text_flag(lstSelect_stop_reason.SelectedItem) = "yes" Or bolForce_text_flag_for_stopreason = True Then
                            back_to_main_tab.Enabled = False
                            Dim intCurrent_number As Integer
                            Dim strCurrent_code As String
                            ' bolStop_text_no takes the number and code from the history arrays,
                            ' checking each index against its UBound; an index out of range leaves
                            ' 0 and Nothing. Otherwise the current-stop values are used, but only
                            ' while an ongoing stop is being edited.
                            If bolStop_text_no Then
                                If Not IsNothing(stop_reason_stop) Then
                                    If intStop_number <= UBound(stop_reason_stop) Then
                                        intCurrent_number = stop_reason_stop(intStop_number)
                                    End If
                                    If intStop_number <= UBound(stop_reason_stop_code) Then
                                        strCurrent_code = stop_reason_stop_code(intStop_number)
                                    End If
                                End If
                            Else
                                If bolEdit_ongoing_stop Then
                                    intCurrent_number = intCurrent_stop_number
                                    strCurrent_code = strCurrent_stop_reason
                                End If
                            End If

                            If bolSUO = True Then
                                ' Overrides with the values saved after the batch update when they
                                ' are usable; for example "57" passes IsNumeric and becomes 57,
                                ' while an empty saved code keeps the earlier one.
                                intCurrent_number = IIf(IsNumeric(strOldStopReasonUncodedStopWithText), strOldStopReasonUncodedStopWithText, intCurrent_number)
                                strCurrent_code = IIf(strStopReasonUncodedStopWithText <> "", strStopReasonUncodedStopWithText, strCurrent_code)
                            End If
                            get_stop_text(intCurrent_number, strCurrent_code)
                            bolText = True
                            lblStop_text.Text = tlFensavo.Tl(1202)
                            gpbStop_text.Text = tlFensavo.Tl(1203)
                            If check_text_flag(lstSelect_stop_reason.SelectedItem) = "yes" Or bolForce_text_flag_for_stopreason Then
                                tabeTouch.SelectTab(tabpStop_text)
                            End If
                            ' Gives the text box focus so typing can start at once before the
                            ' handler exits.
                            txtStop_reason_text.Focus()
                            Exit Sub
                        End If
                    Else
                        If gen_stop_text_flag(getStopCodeActiveIndex(gen_stop_code_active, lstSelect_stop_reason.SelectedIndex)) = "yes" Then
                            back_to_main_tab.Enabled = False
                            Dim intCurrent_number As Integer
                            Dim strCurrent_code As String
                            If bolStop_text_no Then
                                If bolUpdateUncodedStopWithText Then
                                    intCurrent_number = intStopUncodedStopWithText
                                    strCurrent_code = strStopReasonUncodedStopWithText
                                End If
                            Else
                                intCurrent_number = intCurrent_stop_number
                                strCurrent_code = strCurrent_stop_reason
                            End If

                            get_stop_text(intCurrent_number, strCurrent_code)
                            bolText = True
                            lblStop_text.Text = tlFensavo.Tl(1202)
                            gpbStop_text.Text = tlFensavo.Tl(1203)
                            tabeTouch.SelectTab(tabpStop_text)
                            txtStop_reason_text.Focus()
                            Exit Sub
                        End If
                    End If
                Catch ex2 As Exception
                Finally
                    ' Runs on both Exit Sub paths above, so the return timer is switched back on
                    ' even while the user is on the stop-text tab.
                    back_to_main_tab.Enabled = True
                End Try
            Else
                MsgBox(tlFensavo.Tl(615) & "!", vbExclamation, tlFensavo.Tl(423))
            End If
            ' Clearing the selection means the next visit to the list starts with nothing chosen.
            lstSelect_stop_reason.SelectedIndex = -1
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            If strForce_stop_enabled = "yes" Then
                bolShowbtnOrder_function = False
            End If
            If bolSUO = True Then
                ' Uses the count taken before the save; for example 3 uncoded and 1 selected
                ' leaves 2, so the list is reloaded and shown, while 1 and 1 leaves 0 and the tab
                ' closes.
                If intNumber_of_uncoded_stops24h_by_settings - intSelected_stop_reasons <= 0 Then
                    show_tab(False)
                Else
                    reload_uncoded_stops(stop_reason_history_alternative_interval.none)
                    tabeTouch.SelectTab(tabpStop_reason_history)
                End If
            End If
        Catch ex2 As Exception
            ' Outer failures are logged and shown as message 5963; the refresh below still runs
            ' because it sits after End Try.
            logg("Errors occurred in btnStopreason_save, message : " & ex2.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(5963), vbOKOnly Or vbCritical, StrApp)
        End Try

        ' Runs on every path that does not exit early. When SF270 asked for it, the tick handler
        ' is called directly once and the flag is cleared so it does not repeat.
        RaiseEvent Activitylist_reload_needed()
        fill_machine_status()
        paint_panel_background_from_ds()
        update_machine_status(get_machine_status_WS(False))
        If bolSF270_back_to_main_tab = True Then
            back_to_main_tab_Tick(Nothing, Nothing)
            bolSF270_back_to_main_tab = False
        End If

    End Sub

    ''' <summary>
    ''' Looks up the OPC action linked to the stop code; an empty action name means there is nothing
    ''' to offer. On Yes, the record number is sent as an Integer to the OPC write call, and a
    ''' non-OK reply shows message 3877. Errors are logged only.
    ''' </summary>
    Public Sub run_sf163(ByVal strStop_code As String)
        ' Dim with upper bound 3 gives four slots; the lookup fills slots 0 to 2 and its returned
        ' array replaces this one.
        Dim strOpc_action_description(3) As String

        Try
            strOpc_action_description = get_opc_action_desc_from_stop_reason(strStop_code)
            If strOpc_action_description(0) <> "" Then
                If MsgBox(tlFensavo.Tl(3875) & vbCrLf _
                                          & strOpc_action_description(0) & vbCrLf _
                                          & strOpc_action_description(1) & vbCrLf _
                                          & vbCrLf & tlFensavo.Tl(3876), vbQuestion + vbYesNo, StrApp) = vbYes Then
                    logg("User answered Yes when asked about performing OPC-action for stopreason [" & strStop_code & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    If UCase(objws.fensavo_write_opc_action_sequence(StrCompany_id, StrCompany_key, strMachine_id, CInt(strOpc_action_description(2)))) <> "OK" Then
                        MsgBox(tlFensavo.Tl(3877), vbOKOnly, StrApp)
                    End If
                Else
                    logg("User answered No when asked about performin OPC-action for stopreason [" & strStop_code & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    'DO nothing
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in run_SF163, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns name, description and record number of the OPC action linked to a stop code. DBNull
    ''' fields become "", "" and "-1". The result is Nothing when the code is unknown, the dataset
    ''' fails ds_is_valid, or an exception occurs.
    ''' </summary>
    Public Function get_opc_action_desc_from_stop_reason(ByVal strStop_reason As String) As String()
        Dim I, intSelect_stop_reason_index As Integer
        Dim strOpc_action(3) As String
        Dim bolFound_code As Boolean = False
        Dim ds As New DataSet
        intSelect_stop_reason_index = 0
        Try
            'Loop over list of stops
            For Each strKPI In gen_stop_code
                If strKPI = strStop_reason Then
                    bolFound_code = True
                    Exit For
                End If

                intSelect_stop_reason_index += 1
            Next

            'If bolFound_code, get data from WS
            If bolFound_code Then
                ' Only the first row of the returned dataset is read.
                ds = objws.fensavo_get_specific_opc_action(StrCompany_id, StrCompany_key, gen_opc_action_link(intSelect_stop_reason_index))
                If ds_is_valid(ds) Then
                    strOpc_action(0) = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("action_name")), "", ds.Tables(0).Rows(0).Item("action_name"))
                    strOpc_action(1) = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("action_description")), "", ds.Tables(0).Rows(0).Item("action_description"))
                    strOpc_action(2) = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("record_no")), "-1", ds.Tables(0).Rows(0).Item("record_no"))
                    Return strOpc_action
                End If
            Else
                Return Nothing
            End If
        Catch ex As Exception
            logg("Errors occurred in get_opc_action_from_stop_reason, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The code is taken as the list item's text from character index 50 to the end, trimmed, then
    ''' searched for in gen_stop_code to return that index's text flag. A string shorter than 50
    ''' characters throws; the exception is logged and the default "yes" is returned, as it is for
    ''' an unknown code.
    ''' </summary>
    Public Function check_text_flag(ByVal stop_reason As String) As String
        Dim I As Integer = 0
        Dim strCode As String
        Dim strResult As String = "yes"
        Try
            strCode = Trim(stop_reason.Substring(50, Len(stop_reason) - 50))
            While I <= UBound(gen_stop_code)
                If gen_stop_code(I) = strCode Then
                    strResult = gen_stop_text_flag(I)
                    Exit While
                End If
                I = I + 1
            End While
        Catch ex As Exception
            logg("Errors occurred in frmetouch.frm, check_text_flag, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return strResult
    End Function
    ''' <summary>
    ''' Matches trimmed descriptions exactly and returns the trimmed code from the same index; the
    ''' first match wins on duplicates, and "" is returned when nothing matches.
    ''' </summary>
    Public Function get_stop_code_by_description(ByVal strStop_code_text As String) As String
        Dim intIndex As Integer = 0
        Dim strResult As String = ""
        'gen_stop_description
        While intIndex <= UBound(gen_stop_description)
            If Trim(strStop_code_text) = Trim(gen_stop_description(intIndex)) Then
                strResult = Trim(gen_stop_code(intIndex))
                Exit While
            End If
            intIndex = intIndex + 1
        End While
        Return strResult
    End Function
    ''' <summary>
    ''' Asks the server to update uncoded stops for this machine; a False result and any exception
    ''' are both logged only.
    ''' </summary>
    Private Sub update_stops_object_status()
        Try
            Dim bolResult As Boolean
            bolResult = objws.fensavo_update_uncoded_stops_16_1_15(StrCompany_id, StrCompany_key, strMachine_id)
            If bolResult = False Then
                logg("Failed updating uncoded stops in update_stops_object_status for machine " & strMachine_id, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in update_stops_object_status when invoking fensavo_update_uncoded_stops, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Aborting while editing history returns to the history view, or to the group screen in group
    ''' mode, refreshed for the last selected machine and with its selection cleared. Otherwise it
    ''' goes to the group screen only when that screen was the origin. The stop description labels
    ''' are hidden in every case.
    ''' </summary>
    Private Sub btnStopreason_abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopreason_abort.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        If bolStop_reason_history_edit = True Then
            If bolStopreason_by_group = False Then
                lblStop_reason_history.Text = tlFensavo.Tl(1201)
                tabeTouch.SelectTab(tabpStop_reason_history)
                Application.DoEvents()
                ' Re-enables the history grid's hyperlinks after the tab switch has been painted.
                navigate_stop_reason_history(False, False, False, False)
            Else
                update_stopreason_group_screen(strLast_stop_reason_machine_selected)
                lstStopreason_group.SelectedIndex = -1
                tabeTouch.SelectTab(tabpStopreason_group)
            End If

        Else
            If bolStopreason_by_group_show Then
                update_stopreason_group_screen(strLast_stop_reason_machine_selected)
                lstStopreason_group.SelectedIndex = -1
                tabeTouch.SelectTab(tabpStopreason_group)
            Else
                show_tab(False)
            End If

        End If

        lblStop_reason_desc_start.Visible = False
        lblStop_reason_desc_stopp.Visible = False
        lblStop_reason_desc_time.Visible = False
        lblStop_reason_description.Visible = False
        lblStop_reason_description_caption.Visible = False
        'next activity
        tmrControl.Enabled = False
        tmrControl.Enabled = True
    End Sub

    ''' <summary>
    ''' Cancelling first-piece control puts the form back into ongoing-stop mode, turns prepare
    ''' status off, clears first-piece data and saves it to the machine file before reopening stop
    ''' selection.
    ''' </summary>
    Private Sub btnFirst_piece_control_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst_piece_control_cancel.Click
        tmrControl.Enabled = False
        tmrControl.Enabled = True
        bolStop_reason_history_edit = False
        ' With history edit off and this flag on, the next save from the opened screen takes the
        ' ongoing-stop branch of btnStopreason_save_Click.
        bolEdit_ongoing_stop = True
        bolSUO = False
        If special_function212_status = "active" Then
            'Activated menu item)
            bolSF212_show_menuitem = True

            ' With SF212 active the menu item flag is set and the server is told the SF212 status
            ' is True.
            objws.fensavo_set_SF212_status(StrCompany_id, StrCompany_key, strMachine_id, True)
        Else
            bolSF212_show_menuitem = False
        End If
        bolFirst_piece_control_ready = False
        update_prepare_status("off", "btnFirst_piece_control_cancel_Click")
        empty_first_piece_information()
        save_ini_to_machine_file()

        ' The group screen is used only in group mode while the machine is stopped; otherwise the
        ' plain list opens with caption 614 and the machine id.
        If bolStopreason_by_group = True And bolMachine_running = False Then

            update_stopreason_group_screen("")
            tabeTouch.SelectTab(tabpStopreason_group)
        Else
            update_stop_reasons_list_screen()
            lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & strMachine_id
            tabeTouch.SelectTab(tabpReport_stop_reason)
        End If
    End Sub

    ''' <summary>
    ''' Removes the character before the caret; for example "abcd" with the caret at 2 becomes "acd"
    ''' with the caret at 1. With the caret at 0, Substring gets length -1 and throws, and the empty
    ''' Catch leaves the text unchanged.
    ''' </summary>
    Private Sub btnStop_text_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop_text_delete.Click
        Try
            Dim intSave_SelStart As Integer = 0
            If Len(txtStop_reason_text.Text) > 0 Then
                intSave_SelStart = txtStop_reason_text.SelectionStart
                txtStop_reason_text.Text = txtStop_reason_text.Text.Substring(0, txtStop_reason_text.SelectionStart - 1) & txtStop_reason_text.Text.Substring(txtStop_reason_text.SelectionStart, Len(txtStop_reason_text.Text) - txtStop_reason_text.SelectionStart)
                txtStop_reason_text.Focus()
                txtStop_reason_text.SelectionStart = intSave_SelStart - 1
                txtStop_reason_text.SelectionLength = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
