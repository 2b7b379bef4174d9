Imports dratenex.admin
Imports dratenex.admin.administration
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function save_stopreason(ByVal create_new As Boolean) As Boolean

        Dim strSQLstring As String = ""
        Dim strResult As String = ""
        Dim strStop_reason As String
        Dim strStop_description As String
        Dim strNotes As String
        Dim strForce_stop As String
        Dim strCategory As String
        Dim strTrigger_ort As String
        Dim strStop_code_type As String
        Dim strDisable_force_stop As String
        Dim intStop_code_reuse_time As Integer
        Dim intScrap_percentage As Integer
        Dim strReset_stop_code As String
        Dim strProduction_time As String
        Dim strPart_unique As String
        Dim strGroup_id As String
        Dim intCode_order As Integer
        Dim strStop_text_flag As String
        Dim strStop_reason_category As String
        Dim strOrder_time As String
        Dim strMail_reason_to As String
        Dim blSetup_time As Boolean
        Dim blLogbook As Boolean
        Dim strLogbook_category As String
        Dim blInclude_in_mdt As Boolean
        Dim blInlcude_in_mtbf As Boolean
        Dim blShow_consumption_tool_list As Boolean
        Dim strCount_on_force_stop As String
        Dim blDisable_cycle_count As Boolean
        Dim blEnable_cycle_count As Boolean
        Dim blActive As Boolean
        Dim strStolLight_color As String
        Dim strText_color As String
        Dim strStop_help_text As String
        Dim strPager_message_group As String
        Dim strPager_message_id As String
        Dim strPager_message_text As String
        Dim blAuto_scrap_code_enabled As Boolean
        Dim strAuto_scrap_code As String
        Dim intAvailibility_level As Integer
        Dim intView_order_statistics As Integer
        Dim strStop_duration As String
        Dim strMax_time_before_reset_ASR As String
        Dim strRemove_stop_reason_at_reset As String
        Dim strExternalCommand As String
        Dim intCountdownTime As Integer
        Dim blSet_reason_to_whole_line As Boolean
        Dim strSetup_up_time As String
        Dim strSetup_down_time As String
        Dim intOPC_action_record_link As Integer
        Dim strReset_code As String
        Dim strReset_event As String
        Dim intStopreason_image1_no As Integer
        Dim intStopreason_image2_no As Integer
        Dim dtReset_time As Date
        Dim strStop_reason_at_reset As String

        Dim intPosition As Integer
        Dim strTemp1 As String
        Dim blCancel_setup As Boolean = False
        Dim strReference As String
        Dim blPerformance_loss As Boolean
        Dim strMachine_id As String = ""
        Dim strMachines_condition_link As String = ""

        Dim bl_result_condition As Boolean = False
        Try

            'AL-10235
            If cbxStopreason_disable_forced_stop.CheckState = Windows.Forms.CheckState.Checked AndAlso cbxStopreason_forced_stop.CheckState = Windows.Forms.CheckState.Checked Then
                show_three_second_message(tlFensavo.Tl(6339), Me.ParentForm)
                Return False
            End If
            'Make sure the stop reason is set to active
            If create_new = True Then
                cbxStopreason_active.CheckState = CheckState.Checked
            End If


            ' save machine conditions. Condition no is already set when selecting a stopreason to edit

            strMachines_condition_link = txtAdmin_stopreasons_machines_condition_link.Text
            If ccbeAdmin_stopreasons_machine_multi.Text = "" Then
                If MsgBox(tlFensavo.Tl(6053), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, tlFensavo.Tl(2927) & "?") = MsgBoxResult.No Then
                    Return (False)
                End If
            End If
            Dim dsConditions As DataSet = getMulti_conditions(ccbeAdmin_stopreasons_machine_multi)
            If strMachines_condition_link = "" Or strMachines_condition_link = "-1" Or create_new Then
                strMachines_condition_link = objwsAdmin.fensavo_create_conditions(StrCompany_id, StrCompany_key, "stopreason_machine_condition_link", dsConditions)
                If strMachines_condition_link = "-1" AndAlso ccbeAdmin_stopreasons_machine_multi.Text <> "" Then
                    show_three_second_message(tlFensavo.Tl(4995), Me)
                Else
                    bl_result_condition = True

                End If
            Else
                If Not objwsAdmin.fensavo_update_conditions(StrCompany_id, StrCompany_key, strMachines_condition_link, dsConditions) Then
                    show_three_second_message(tlFensavo.Tl(4995), Me)
                Else
                    bl_result_condition = True
                End If
            End If

        Catch ex As Exception
            logg("Exception frmAdmin trying to get machine_condition_link, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - machine_condition_link")
            bugsnagClient.Notify(ex)
        End Try

        If bl_result_condition = False Then
            MsgBox(tlFensavo.Tl(5988), MsgBoxStyle.Critical, StrApp)
            Return False
        End If

        Try
            'Start with collecting the data
            strStop_description = Replace(txtStopreason_description.Text, "'", "''")
            strNotes = Replace(txtStopreason_note.Text, "'", "''")
            intScrap_percentage = txtStopreason_scrap_percentage.Text
            strStop_reason = Replace(txtStopreason_stopreason.Text, "'", "''")
            intStop_code_reuse_time = txtStopreason_stop_code_reuse_time.Text
            strStop_help_text = Replace(txtStopreason_stop_help_text.Text, "'", "''")
            strStop_code_type = Replace(cmbStopreason_code_type.Text, "'", "''")
            intCode_order = txtStopreason_vieworder.Text

            If Not cmbStop_reason_message_group.SelectedItem Is Nothing Then
                strMail_reason_to = Replace(TryCast(cmbStop_reason_message_group.SelectedItem, TextToValue).value, "'", "''")
            End If
            strMail_reason_to = IIf(strMail_reason_to = "<none>", "", strMail_reason_to)
            blCancel_setup = chkCancel_setup.Checked
            'get the groupid
            strCategory = cmbStopreason_group.Text
            If strCategory <> "" Then
                intPosition = InStr(strCategory, ":")
                strTemp1 = Strings.Left(strCategory, intPosition - 1)
                strGroup_id = Replace(Trim(strTemp1), "'", "''")
            Else
                strGroup_id = ""
            End If
            'get the stop_reason_category
            strCategory = cmbStop_reason_category.Text
            If strCategory <> "" And strCategory <> "All" Then
                intPosition = InStr(strCategory, ":")
                strTemp1 = Strings.Left(strCategory, intPosition - 1)
                strStop_reason_category = Replace(Trim(strTemp1), "'", "''")
            Else
                strStop_reason_category = "All"
            End If
            'checkboxes

            Dim strStop_statistics_group As String = cmbStopreason_stop_statistic_group.Text

            'disable_force_stop
            If cbxStopreason_disable_forced_stop.Checked Then
                strDisable_force_stop = "yes"
            Else
                strDisable_force_stop = "no"
            End If
            'forced_stop
            If cbxStopreason_forced_stop.Checked Then
                strForce_stop = "yes"
            Else
                strForce_stop = "no"
            End If
            'part_unique
            If cbxStopreason_part_unique.Checked Then
                strPart_unique = "yes"
            Else
                strPart_unique = "no"
            End If
            'production time
            If cbxStopreason_prod_time.Checked Then
                strProduction_time = "yes"
            Else
                strProduction_time = "no"
            End If
            'reset_stop_code
            If cbxStopreason_reset_stop_code.Checked Then
                strReset_stop_code = "yes"
            Else
                strReset_stop_code = "no"
            End If
            'trigger_ort
            If cbxStopreason_trigger_ort.Checked Then
                strTrigger_ort = "yes"
            Else
                strTrigger_ort = "no"
            End If
            'stop_text_flag
            If cbxStopreason_stop_text_flag.Checked Then
                strStop_text_flag = "yes"
            Else
                strStop_text_flag = "no"
            End If
            'order_time
            If cbxStopreason_order_time.Checked Then
                strOrder_time = "yes"
            Else
                strOrder_time = "no"
            End If
            'setup_time
            If cbxStopreason_setup_time.Checked Then
                blSetup_time = True
            Else
                blSetup_time = False
            End If
            'log_book
            If cbxStopreason_log_book.Checked Then
                blLogbook = True
            Else
                blLogbook = False
            End If
            'include_in_mdt
            If cbxStopreason_include_in_mdt.Checked Then
                blInclude_in_mdt = True
            Else
                blInclude_in_mdt = False
            End If
            'include_in_mtbf
            If cbxStopreason_include_in_mtbf.Checked Then
                blInlcude_in_mtbf = True
            Else
                blInlcude_in_mtbf = False
            End If

            'log_book_category
            strCategory = cmbStopreason_log_book_category.Text
            If strCategory <> "" Then
                intPosition = InStr(strCategory, ":")
                strTemp1 = Strings.Left(strCategory, intPosition - 1)
                strLogbook_category = Replace(Trim(strTemp1), "'", "''")
            Else
                strLogbook_category = ""
            End If

            'show_consumption_tool_list
            If cbxStopreason_consumption_tool_list.Checked Then
                blShow_consumption_tool_list = True
            Else
                blShow_consumption_tool_list = False
            End If
            'count_on_force_stop
            If cbxStopreason_count_on_force_stop.Checked Then
                strCount_on_force_stop = "yes"
            Else
                strCount_on_force_stop = "no"
            End If
            'set_reason_to_whole_line
            blSet_reason_to_whole_line = cbxSet_reason_to_whole_line.Checked

            'disable_cycle_count
            If cbxStopreason_disable_cycle_count.Checked Then
                blDisable_cycle_count = True
            Else
                blDisable_cycle_count = False
            End If
            'enable_cycle_count
            If cbxStopreason_enable_cycle_count.Checked Then
                blEnable_cycle_count = True
            Else
                blEnable_cycle_count = False
            End If
            'active
            If cbxStopreason_active.Checked Then
                blActive = True
            Else
                blActive = False
            End If
            'color
            strStolLight_color = get_KPI_color(cmbStopreason_color)
            If strStolLight_color = "" Or strStolLight_color = tlFensavo.Tl(1167) Then strStolLight_color = "Automatic"
            strStolLight_color = Replace(strStolLight_color, "'", "''")
            'text color
            strText_color = get_KPI_color(cmbStop_text_color)
            If strText_color = "" Or strText_color = tlFensavo.Tl(1167) Then strText_color = "Automatic"
            strText_color = Replace(strText_color, "'", "''")

            'Message_group
            strPager_message_group = Replace(get_value_in_combobox(cmbStopreason_pager_group_message), "'", "''")

            'Message_id
            strPager_message_id = Replace(get_value_in_combobox(cmbStopreason_pager_id_message), "'", "''")

            'Message
            strPager_message_text = Replace(txtStopreason_pager_message_text.Text, "'", "''")
            'auto scrap code enabled
            blAuto_scrap_code_enabled = cbxStopreason_auto_scrap_code_enabled.Checked
            'auto scrap code
            strAuto_scrap_code = Replace(get_value_in_combobox(cmbStopreason_auto_scrap_code), "'", "''")
            'Availibilty level
            strTemp1 = get_value_in_combobox(cmbStopreason_availibility_level)
            If IsNumeric(strTemp1) Then
                intAvailibility_level = CInt(strTemp1)
            Else
                intAvailibility_level = 0
            End If

            If IsNumeric(txtStopreason_view_order_statistics.Text) Then
                intView_order_statistics = txtStopreason_view_order_statistics.Text
            Else
                intView_order_statistics = 0
            End If
            'stop_duration
            If IsNumeric(txtStopreason_stop_max_duration_seconds.Text) Then
                strStop_duration = Trim(txtStopreason_stop_max_duration_seconds.Text)
            Else
                strStop_duration = "0"
            End If

            If IsNumeric(txtMax_time_before_reset_ASR.Text) Then
                strMax_time_before_reset_ASR = Trim(txtMax_time_before_reset_ASR.Text)
            Else
                strMax_time_before_reset_ASR = "0"
            End If

            'remove_stop_reason_at_reset
            If chkRemove_stop_reason_on_reset_value.CheckState = CheckState.Checked Then
                strRemove_stop_reason_at_reset = 1
            Else
                strRemove_stop_reason_at_reset = 0
            End If


            'external_command
            strExternalCommand = Replace(txtExternal_command.Text, "'", "''")
            'countdown_time
            If Not Integer.TryParse(txtCountdown_time_seconds.Text, intCountdownTime) Then
                intCountdownTime = 0
            End If
            'setup_down_time
            strSetup_down_time = cxSetup_down_time.Checked
            'setup_up_time
            strSetup_up_time = cxSetup_up_time.Checked
            'opc_action_record_link
            Try
                intOPC_action_record_link = CType(cmbStopreason_opc_actions.SelectedItem, TextToID).ID
            Catch ex As Exception
                intOPC_action_record_link = -1
            End Try
            'reset_code

            Try
                If Not cmbStopreason_reset_code.SelectedItem Is Nothing Then
                    strReset_code = CType(cmbStopreason_reset_code.SelectedItem, TextToID).ID
                Else
                    strReset_code = ""
                End If
            Catch ex As Exception
                strReset_code = ""
            End Try

            'reset_event
            Try
                If Not cmbStopreason_reset_event.SelectedItem Is Nothing Then
                    strReset_event = CType(cmbStopreason_reset_event.SelectedItem, TextToID).ID
                Else
                    strReset_event = ""
                End If
            Catch ex As Exception
                strReset_event = ""
            End Try
            'stopreason_image1_no
            Try
                intStopreason_image1_no = CType(cmbStop_image1.SelectedItem, TextToID).ID
            Catch
                intStopreason_image1_no = -1
            End Try
            'stopreason_image2_no
            Try
                intStopreason_image2_no = CType(cmbStop_image2.SelectedItem, TextToID).ID
            Catch
                intStopreason_image2_no = -1
            End Try
            'reset_time
            Try
                dtReset_time = CDate("1900-01-01 " & dtpStopreason_reset_time.Value.TimeOfDay.ToString)
            Catch
                dtReset_time = CDate("1900-01-01 00:00:00")
            End Try
            'at_reset
            Try
                strStop_reason_at_reset = Replace(CType(cmbStopreason_at_reset.SelectedItem, TextToValue).value, "'", "''")
            Catch
                strStop_reason_at_reset = "-"
            End Try

            Try
                strStop_statistics_group = Replace(CType(cmbStopreason_stop_statistic_group.SelectedItem, TextToValue).value, "'", "''")
            Catch ex As Exception
                strStop_statistics_group = ""
            End Try

            strReference = txtCode_reference.Text.Trim.Replace("'", "''")
            If cbxPerformance_loss.Checked Then
                blPerformance_loss = True
            Else
                blPerformance_loss = False
            End If
            If cmbStop_reason_machine_id.SelectedIndex > 0 Then
                strMachine_id = Replace(CType(cmbStop_reason_machine_id.SelectedItem, TextToValue).value, "'", "''")
            Else
                strMachine_id = ""
            End If

            If create_new Then
                strSQLstring = "insert into object_stop_reasons (company_id, stop_code, stop_description, notes, force_stop, code_type, trigger_ort, disable_force_stop, stop_code_reuse_time, scrap_percentage, reset_stop_code, production_time, part_unique, group_id, code_order, stop_text_flag, order_time, category, mail_reason_to, setup_time, log_book, log_book_category, include_in_mdt, include_in_mtbf, show_consumption_tool_list, count_on_force_stop, disable_cycle_count, enable_cycle_count, active, stop_reason_color, stop_help_text, pager_group_message, pager_id_message, pager_message_text, auto_scrap_code_enabled, auto_scrap_code, availibility_level, view_order_statistics, max_asr_stop_duration_seconds, max_stop_duration_seconds, remove_stop_reason_on_reset, countdown_time_seconds, external_command, set_reason_to_whole_line, setup_up_time, setup_down_time, opc_action_record_link, reset_code, reset_event, reset_time, stop_text_color, stop_image1, stop_image2, stop_reason_at_reset, cancel_setup, stop_statistic_group, code_reference, performance_loss, stop_reason_machine_id, machines_condition_link ) " & vbCrLf _
                        & "values (N'" & StrCompany_id & "', N'" & strStop_reason & "', N'" & strStop_description & "', N'" & strNotes & "', N'" & strForce_stop & "', N'" & strStop_code_type & "', N'" & strTrigger_ort & "', N'" & strDisable_force_stop & "', " & intStop_code_reuse_time & ", " & intScrap_percentage & ", N'" & strReset_stop_code & "', N'" & strProduction_time & "', N'" & strPart_unique & "', N'" & strGroup_id & "', " & intCode_order & " , N'" & strStop_text_flag & "', N'" & strOrder_time & "', N'" & strStop_reason_category & "', N'" & strMail_reason_to & "', N'" & blSetup_time & "', N'" & blLogbook & "', N'" & strLogbook_category & "', N'" & blInclude_in_mdt & "', N'" & blInlcude_in_mtbf & "', N'" & blShow_consumption_tool_list & "', N'" & strCount_on_force_stop & "', N'" & blDisable_cycle_count & "', N'" & blEnable_cycle_count & "', N'" & blActive & "', N'" & strStolLight_color & "', N'" & strStop_help_text & "', N'" & strPager_message_group & "', N'" & strPager_message_id & "', N'" & strPager_message_text & "', N'" & blAuto_scrap_code_enabled & "', N'" & strAuto_scrap_code & "', " & intAvailibility_level & ", " & intView_order_statistics & ", " & strMax_time_before_reset_ASR & ", " & strStop_duration & ", " & strRemove_stop_reason_at_reset & ", " & intCountdownTime.ToString & ", N'" & strExternalCommand & "', " & IIf(blSet_reason_to_whole_line, "1", "0") & ", N'" & strSetup_up_time.ToString & "', N'" & strSetup_down_time.ToString & "', " & intOPC_action_record_link.ToString & ", N'" & strReset_code & "', '" & strReset_event & "', '" & dtReset_time.ToString & "', N'" & strText_color & "', " & intStopreason_image1_no & ", " & intStopreason_image2_no & ", N'" & strStop_reason_at_reset & "', " & IIf(blCancel_setup, "1", "0") & ", N'" & strStop_statistics_group & "', '" & strReference & "', '" & blPerformance_loss & "', '" & strMachine_id & "', " & strMachines_condition_link & ")"

            Else
                strSQLstring = vbCrLf _
                & " UPDATE om " _
                & vbCrLf & " set om.automatic_stop_reason = '" & strStop_reason & "' " _
                & vbCrLf & ", om.automatic_stop_reason_morder_zero = case when (select stop_code from object_stop_reasons where record_no = " & intRecord_no.ToString & " And company_id = '" & StrCompany_id & "') = om.automatic_stop_reason_morder_zero then '" & strStop_reason & "' else om.automatic_stop_reason_morder_zero end" _
                & vbCrLf & " from object_machines om " _
                & vbCrLf & " where company_id = '" & StrCompany_id & "' and " _
                & vbCrLf & " automatic_stop_reason = (select stop_code from object_stop_reasons where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no.ToString & ") "

                strSQLstring = strSQLstring & "update object_stop_reasons SET " _
                        & " stop_code = N'" & strStop_reason & "', stop_description = N'" & strStop_description & "', notes = N'" & strNotes & "', force_stop = '" & strForce_stop & "', code_type = '" & strStop_code_type & "', trigger_ort = '" & strTrigger_ort & "', disable_force_stop = '" & strDisable_force_stop & "', stop_code_reuse_time = " & intStop_code_reuse_time & ", scrap_percentage = " & intScrap_percentage & ", reset_stop_code = '" & strReset_stop_code & "', production_time = '" & strProduction_time & "', part_unique = '" & strPart_unique & "', group_id = '" & strGroup_id & "', code_order = " & intCode_order & ", stop_text_flag = '" & strStop_text_flag & "', order_time = '" & strOrder_time & "', category = N'" & strStop_reason_category & "', mail_reason_to = '" & strMail_reason_to & "', setup_time = '" & blSetup_time & "', log_book = '" & blLogbook & "', log_book_category = '" & strLogbook_category & "', include_in_mdt = '" & blInclude_in_mdt & "', include_in_mtbf = '" & blInlcude_in_mtbf & "', show_consumption_tool_list = '" & blShow_consumption_tool_list & "', count_on_force_stop = '" & strCount_on_force_stop & "', disable_cycle_count = '" & blDisable_cycle_count & "', enable_cycle_count = '" & blEnable_cycle_count & "', active = '" & blActive & "', stop_reason_color = '" & strStolLight_color & "', stop_help_text = N'" & strStop_help_text & "', pager_group_message = N'" & strPager_message_group & "', pager_id_message = N'" & strPager_message_id & "', pager_message_text = N'" & strPager_message_text & "', auto_scrap_code_enabled = '" & blAuto_scrap_code_enabled & "', auto_scrap_code = '" & strAuto_scrap_code & "', availibility_level = " & intAvailibility_level & ", view_order_statistics = " & intView_order_statistics & ", Max_asr_stop_duration_seconds =" & strMax_time_before_reset_ASR & ", max_stop_duration_seconds =" & strStop_duration & ", remove_stop_reason_on_reset = " & strRemove_stop_reason_at_reset & ", countdown_time_seconds = " & intCountdownTime.ToString & ", external_command = N'" & strExternalCommand & "', set_reason_to_whole_line = " & IIf(blSet_reason_to_whole_line, "1", "0") & ", setup_up_time = '" & strSetup_up_time.ToString & "', setup_down_time = '" & strSetup_down_time.ToString & "', opc_action_record_link = " & intOPC_action_record_link.ToString & ", reset_code = N'" & strReset_code & "', reset_event = '" & strReset_event & "', reset_time = '" & dtReset_time.ToString & "', stop_text_color = '" & strText_color & "', stop_image1 = " & intStopreason_image1_no & ", stop_image2 = " & intStopreason_image2_no & ", stop_reason_at_reset = '" & strStop_reason_at_reset & "', cancel_setup = " & IIf(blCancel_setup, "1", "0") & ", stop_statistic_group = '" & strStop_statistics_group & "', code_reference = '" & strReference & "', performance_loss = '" & blPerformance_loss & "', stop_reason_machine_id = '" & strMachine_id & "', machines_condition_link = " & strMachines_condition_link & " WHERE record_no = " & intRecord_no

            End If
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQLstring)
            If strResult <> "OK" Then
                error_number(strResult)
            ElseIf Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateStopReasons ") Then
                logg("frmAdmin, UpdateStopReasons, failed creating event indicating stopreasons_parameter-update for machine [" & modShared.strMachine_id & "]")
            End If

            DataManager.loadData(clsData.enmDataType.StopReason, True)
            DataManager.loadData(clsData.enmDataType.Machine, True)


        Catch ex As Exception
            logg("Error save_stopreason, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_stopreason")
            bugsnagClient.Notify(ex)
        End Try
        Return (strResult = "OK")
    End Function
    Private Sub tsmiBasic_stop_reasons_Click(sender As Object, e As EventArgs) Handles tsmiBasic_stop_reasons.Click
        empty_stopreason()
        load_stopreason_selection()
        load_stop_reason_grid()
        tabAdmin.SelectTab(Me.tabpStopreason)
    End Sub

End Class
