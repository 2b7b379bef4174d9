Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "internal activity actions"


    Private Sub btnInternal_activity_actions_save_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_actions_save.Click
        Try
            If txtInternal_activity_actions_id.Text <> "" And _
                txtInternal_activity_actions_description.Text <> "" And _
                cmbInternal_activity_actions_group.Text <> "" And _
                cmbInternal_activity_actions_type.Text <> "" And _
                cmbInternal_activity_actions_frequency.Text <> "" And _
                cmbInternal_activity_actions_rules.Text <> "" Then

                save_internal_activity_actions(True)
                empty_internal_activity_actions()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(900)) 'Need to insert and save data Before processing
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_actions_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_actions_save_Click", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_actions_cancel_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_actions_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub save_internal_activity_actions(create_new As Boolean)
        Dim strSQL As String = ""
        Dim strResponse As String = ""
        Try
            Dim action_category As String
            Dim intCode As Integer = CInt(txtInternal_activity_actions_id.Text)
            Dim strDescription As String = txtInternal_activity_actions_description.Text.Replace("'", "''")
            Dim strEmail As String = txtInternal_activity_actions_email.Text.Replace("'", "''")
            Dim strSMS As String = txtInternal_activity_actions_sms.Text.Replace("'", "''")
            Dim doubleDuration As Double
            Dim pager_group As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_pager_group))
            Dim pager_id As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_pager_id))
            Dim strType As String
            Dim strGroup As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_group))
            strType = sql_text(get_value_in_combobox(cmbInternal_activity_actions_type))
            If IsNumeric(txtInternal_activity_actions_duration.Text) Then
                doubleDuration = CType(txtInternal_activity_actions_duration.Text, Double)
            Else
                doubleDuration = 0
            End If
            Dim schema As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_schema))
            action_category = cmbInternal_activity_actions_checklist.Text
            Dim checklist_id As String
            If action_category = tlFensavo.Tl(1015) & " " & tlFensavo.Tl(1) Then
                checklist_id = "Machine"
            ElseIf action_category = tlFensavo.Tl(1015) & " " & tlFensavo.Tl(24) Then
                checklist_id = "Order"
            ElseIf action_category = tlFensavo.Tl(580) Then
                checklist_id = "-"
            Else
                checklist_id = sql_text(get_value_in_combobox(cmbInternal_activity_actions_checklist))
            End If
            Dim rules As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_rules))
            Dim frequency As String = sql_text(get_value_in_combobox(cmbInternal_activity_actions_frequency))

            action_category = cmbInternal_activity_actions_department.Text
            Dim department As String
            If action_category = tlFensavo.Tl(570) Or action_category = "" Then
                department = "All"
            Else
                department = sql_text(get_value_in_combobox(cmbInternal_activity_actions_department))
            End If
            action_category = cmbInternal_activity_actions_zone.Text
            Dim zone As String
            If action_category = tlFensavo.Tl(570) Or action_category = "" Then
                zone = "All"
            Else
                zone = sql_text(get_value_in_combobox(cmbInternal_activity_actions_zone))
            End If
            action_category = cmbInternal_activity_actions_category.Text
            Dim category As String
            If action_category = tlFensavo.Tl(570) Or action_category = "" Then
                category = "All"
            Else
                category = sql_text(get_value_in_combobox(cmbInternal_activity_actions_category))
            End If
            action_category = cmbInternal_activity_actions_machine.Text
            Dim machine As String
            If action_category = tlFensavo.Tl(570) Or action_category = "" Then
                machine = "All"
            Else
                machine = sql_text(get_value_in_combobox(cmbInternal_activity_actions_machine))
            End If


            Dim start_date As Date = CDate(dtpInternal_activity_actions_start_date.Text)
            Dim end_date As Date = CDate(dtpInternal_activity_actions_end_date.Text)

            If create_new Then
                strSQL = "insert into object_internal_activity_actions (" & _
                    "company_id, " & _
                    "code, " & _
                    "description, " & _
                    "email, " & _
                    "pager_id, " & _
                    "pager_group, " & _
                    "sms, " & _
                    "action_type, " & _
                    "action_group, " & _
                    "duration, " & _
                    "frequency, " & _
                    "schema_id, " & _
                    "department, " & _
                    "category, " & _
                    "zone, " & _
                    "machine_id, " & _
                    "checklist_id, " & _
                    "rules, " & _
                    "start_date, " & _
                    "end_date) " & _
                    "values " & _
                    "('" & StrCompany_id & "', " & _
                    "'" & intCode & "', " & _
                    "'" & strDescription & "', " & _
                    "'" & strEmail & "', " & _
                    "'" & pager_id & "', " & _
                    "'" & pager_group & "', " & _
                    "'" & strSMS & "', " & _
                    "'" & strType & "', " & _
                    "'" & strGroup & "', " & _
                    doubleDuration.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                    "'" & frequency & "', " & _
                    "'" & schema & "', " & _
                    "'" & department & "', " & _
                    "'" & category & "', " & _
                    "'" & zone & "', " & _
                    "'" & machine & "', " & _
                    "'" & checklist_id & "', " & _
                    "'" & rules & "', " & _
                    "'" & start_date & "', " & _
                    "'" & end_date & "')"

            Else
                strSQL = "update object_internal_activity_actions set " & _
                    "code = '" & intCode & "', " & _
                    "description = '" & strDescription & "', " & _
                    "email = '" & strEmail & "', " & _
                    "pager_id = '" & pager_id & "', " & _
                    "pager_group = '" & pager_group & "', " & _
                    "sms = '" & strSMS & "', " & _
                    "action_type = '" & strType & "', " & _
                    "action_group = '" & strGroup & "', " & _
                    "duration = " & doubleDuration.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                    "frequency = '" & frequency & "', " & _
                    "schema_id = '" & schema & "', " & _
                    "department = '" & department & "', " & _
                    "category = '" & category & "', " & _
                    "zone = '" & zone & "', " & _
                    "machine_id = '" & machine & "', " & _
                    "checklist_id = '" & checklist_id & "', " & _
                    "rules = '" & rules & "', " & _
                    "start_date = '" & start_date & "', " & _
                    "end_date = '" & end_date & "' " & _
                    "where company_id = '" & StrCompany_id & "' " & _
                    "and record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            strResponse = objws.dratenex_sysadm_3_0(StrCompany_id, _
                                                            StrCompany_key, _
                                                            usAdmin.Username, _
                                                            strSQL)
            If strResponse <> "OK" Then
                error_number(strResponse)
            End If

        Catch ex As Exception
            logg("Error save_internal_activity_actions, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_internal_activity_actions", 3, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(900))
            Throw
        End Try
    End Sub

    Private Function sql_text(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Private Sub empty_internal_activity_actions()
        txtInternal_activity_actions_description.Text = ""
        txtInternal_activity_actions_duration.Text = ""
        txtInternal_activity_actions_email.Text = ""
        txtInternal_activity_actions_id.Text = ""
        txtInternal_activity_actions_sms.Text = ""
        cmbInternal_activity_actions_pager_group.SelectedIndex = -1
        cmbInternal_activity_actions_pager_id.SelectedIndex = -1
        cmbInternal_activity_actions_group.SelectedIndex = -1
        cmbInternal_activity_actions_type.SelectedIndex = -1
        cmbInternal_activity_actions_schema.SelectedIndex = -1
        cmbInternal_activity_actions_checklist.SelectedIndex = -1
        cmbInternal_activity_actions_rules.SelectedIndex = -1
        cmbInternal_activity_actions_frequency.SelectedIndex = -1
        cmbInternal_activity_actions_department.SelectedIndex = -1
        cmbInternal_activity_actions_zone.SelectedIndex = -1
        cmbInternal_activity_actions_category.SelectedIndex = -1
        cmbInternal_activity_actions_machine.SelectedIndex = -1
        dtpInternal_activity_actions_end_date.Text = Now
        dtpInternal_activity_actions_start_date.Text = Now
    End Sub

    Private Sub cmbInternal_activity_actions_pager_group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInternal_activity_actions_pager_group.SelectedIndexChanged
        Dim idpager_group As String = get_value_in_combobox(cmbInternal_activity_actions_pager_group)
        If idpager_group <> "" Then
            get_pager_id_list(idpager_group, cmbInternal_activity_actions_pager_id)
        End If
    End Sub
#End Region

#Region "internal activity groups"

    Private Sub tsmiInternal_activities_groups_Click(sender As Object, e As EventArgs)
        empty_internal_activity_groups()
        load_internal_activity_groups()
        tabAdmin.SelectTab(tabpInternal_activity_groups)
    End Sub

    Private Sub btnInternal_activity_group_update_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_group_update.Click
        Try
            If txtInternal_activity_groups_id.Text <> "" And _
                txtInternal_activity_groups_description.Text <> "" Then

                save_internal_activity_groups(False)
                empty_internal_activity_groups()
                load_internal_activity_groups()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(904)) 'Need to insert and save data Before processing
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_groups_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_groups_update_Click", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_group_edit_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_group_edit.Click
        Dim drgvInternal_activity_groupCurrentRow As System.Windows.Forms.DataGridViewRow = dgvInternal_activity_group.CurrentRow
        Try
            If IsNothing(drgvInternal_activity_groupCurrentRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(904)) 'No row selected!
            Else
                empty_internal_activity_groups()

                If Not IsDBNull(drgvInternal_activity_groupCurrentRow.Cells("code").Value) Then
                    txtInternal_activity_groups_id.Text = CType(drgvInternal_activity_groupCurrentRow.Cells("code").Value, String)
                Else
                    txtInternal_activity_groups_id.Text = ""
                End If

                If Not IsDBNull(drgvInternal_activity_groupCurrentRow.Cells("description").Value) Then
                    txtInternal_activity_groups_description.Text = CType(drgvInternal_activity_groupCurrentRow.Cells("description").Value, String)
                Else
                    txtInternal_activity_groups_description.Text = ""
                End If

                intRecord_no = drgvInternal_activity_groupCurrentRow.Cells("record_no").Value

                dgvInternal_activity_group.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_groups_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(904))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_groups_edit_Click", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_group_delete_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_group_delete.Click
        Dim drgvInternal_activity_groupCurrentRow As System.Windows.Forms.DataGridViewRow = dgvInternal_activity_group.CurrentRow
        Dim strSql As String = ""
        Try
            If IsNothing(drgvInternal_activity_groupCurrentRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(904)) 'No row selected!
            Else
                intRecord_no = drgvInternal_activity_groupCurrentRow.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(904)) = MsgBoxResult.Ok Then 'Delete record?
                    strSql = "delete from object_internal_activity_group " & _
                        "where company_id = '" & StrCompany_id & "' " & _
                        "and record_no = " & intRecord_no

                    If BolProxy Then objws = webservicelocal_proxy()
                    If objws.dratenex_sysadm_3_0(StrCompany_id, _
                                                     StrCompany_key, _
                                                     usAdmin.Username, _
                                                     strSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(904)) 'Record could not be deleted.
                    End If
                End If
                empty_internal_activity_groups()
                load_internal_activity_groups()
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_groups_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_groups_delete_Click", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_save_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_group_save.Click
        Try
            If txtInternal_activity_groups_id.Text <> "" And _
                txtInternal_activity_groups_description.Text <> "" Then

                save_internal_activity_groups(True)
                empty_internal_activity_groups()
                load_internal_activity_groups()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(904)) 'Need to insert and save data Before processing
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_groups_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_groups_save_Click", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_cancel_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_group_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_internal_activity_groups()
        txtInternal_activity_groups_description.Text = ""
        txtInternal_activity_groups_id.Text = ""
    End Sub

    Private Sub load_internal_activity_groups()
        Try
            If BolProxy Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_internal_activity_groups(StrCompany_id, StrCompany_key)
            If Not (ds Is Nothing) Then
                dgvInternal_activity_group.DataSource = ds.Tables(0)
                dgvInternal_activity_group.Columns("record_no").Visible = False
                dgvInternal_activity_group.Columns("company_id").Visible = False
                dgvInternal_activity_group.Columns("code").HeaderText = tlFensavo.Tl(199) 'Code
                dgvInternal_activity_group.Columns("description").HeaderText = tlFensavo.Tl(19) 'Description
                dgvInternal_activity_group.CurrentCell = Nothing
                btnInternal_activity_group_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_internal_activity_groups, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_internal_activity_groups", 3, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_internal_activity_groups(create_new As Boolean)
        Dim strSQL As String = ""
        Dim strResponse As String = ""
        Try
            Dim intCode As Integer = CInt(txtInternal_activity_groups_id.Text)
            Dim strDescription As String = txtInternal_activity_groups_description.Text.Replace("'", "''")
            If create_new Then
                strSQL = "insert into object_internal_activity_group (" & _
                    "company_id, " & _
                    "code, " & _
                    "description) " & _
                    "values " & _
                    "('" & StrCompany_id & "', " & _
                    "'" & intCode & "', " & _
                    "'" & strDescription & "')"

            Else
                strSQL = "update object_internal_activity_group SET " & _
                    "code = '" & intCode & "', " & _
                    "description = '" & strDescription & "' " & _
                    "WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            strResponse = objws.dratenex_sysadm_3_0(StrCompany_id, _
                                                            StrCompany_key, _
                                                            usAdmin.Username, _
                                                            strSQL)
            If strResponse <> "OK" Then
                error_number(strResponse)
            Else
                load_internal_activity_groups()
            End If

        Catch ex As Exception
            logg("Error save_internal_activity_groups, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_internal_activity_groups", 3, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(904))
            Throw
        End Try
    End Sub

#End Region


#Region "KPI"

    Private Sub tsmiKPI_KPI_Click(sender As Object, e As EventArgs) Handles tsmiKPI_KPI.Click
        empty_KPI_KPI()
        load_KPI_KPI()
        tabAdmin.SelectTab(tabpKPI)
    End Sub
    Private Sub empty_KPI_KPI()
        txtKPI_KPI_code.Text = ""
        txtKPI_KPI_description.Text = ""
        txtKPI_KPI_notes.Text = ""
        txtKPI_KPI_target.Text = ""
        txtKPI_KPI_unit.Text = ""
        txtKPI_KPI_view_order.Text = ""
        txtKPI_KPI_max_y_value.Text = ""
        txtKPI_KPI_min_y_value.Text = ""
        txtKPI_KPI_show_value.Text = ""
        cmbKPI_KPI_target_color.SelectedIndex = -1
        cmbKPI_KPI_trend_color.SelectedIndex = -1
        cmbKPI_KPI_value_color.SelectedIndex = -1
        cmbKPI_KPI_group.SelectedIndex = -1
        cmbKPI_KPI_owner.SelectedIndex = -1
        cmbKPI_KPI_owner2.SelectedIndex = -1
        cmbKPI_KPI_A_level.SelectedIndex = -1
        cmbKPI_KPI_B_level.SelectedIndex = -1
        cmbKPI_KPI_C_level.SelectedIndex = -1
        cmbKPI_KPI_stakeholder_level.SelectedIndex = -1
        cmbKPI_KPI_process_level.SelectedIndex = -1
        cbxKPI_KPI_value_should_be.Checked = False
        cbxKPI_KPI_has_target.Checked = True
        txtKPI_KPI_formula.Text = ""
        txtKPI_KPI_formula_decimals.Text = ""
        txtKPI_KPI_value_heading_w.Text = ""
        txtKPI_KPI_value_heading_x.Text = ""
        txtKPI_KPI_value_heading_y.Text = ""
        txtKPI_KPI_value_heading_z.Text = ""
        txtKPI_KPI_document_instruction.Text = ""
        cmbKPI_KPI_formula_type.SelectedIndex = -1
        cmbKPI_KPI_target_type.SelectedIndex = -1
        txtKPI_KPI_target_limit.Text = ""
        cbxKPI_KPI_aggregate_from_daughter.Checked = False
        cbxKPI_KPI_get_average_from_mother.Checked = False
    End Sub
#End Region
End Class
