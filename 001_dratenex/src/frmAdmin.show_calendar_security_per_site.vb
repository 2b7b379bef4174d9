Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub empty_calendar()
        cmbCalendar_create_calendar_template.SelectedIndex = -1
        cmbCalendar_create_calendar.SelectedIndex = -1
        dtpCalendar_create_to_date.Text = Now()
        dtpCalendar_create_from_date.Text = Now()
    End Sub
    Private Sub btnShow_calendar_edit_Click(sender As Object, e As EventArgs) Handles btnShow_calendar_edit.Click
        Dim row As DataGridViewRow = dgvShow_calendar.CurrentRow
        Dim intCalendar_id As Integer
        Dim strDescription As String = ""
        Dim dtmCalendar_date As Date
        Dim intDay_type As Integer
        Dim strDay_type_description As String = ""

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
                Exit Sub
            End If

            intDatagrid_row = row.Index

            intRecord_no = row.Cells("record_no").Value

            If Not (IsDBNull(row.Cells("calendar_id").Value)) Then
                intCalendar_id = row.Cells("calendar_id").Value
            End If
            If Not (IsDBNull(row.Cells("calendar_description").Value)) Then
                strDescription = row.Cells("calendar_description").Value
            End If

            If Not (IsDBNull(row.Cells("date").Value)) Then
                dtmCalendar_date = row.Cells("date").Value
            End If

            If Not (IsDBNull(row.Cells("day_type").Value)) Then

                intDay_type = row.Cells("day_type").Value

                ' -- Find row for day_type
                For i As Integer = 0 To arrDaytype.Length - 1
                    If intDay_type = arrDaytype(i) Then
                        cmbShow_calendar_daytype.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If

            If Not (IsDBNull(row.Cells("day_type_description").Value)) Then
                strDay_type_description = row.Cells("day_type_description").Value
            End If

            lblShow_calendar_description.Text = strDescription & " " & dtmCalendar_date

        Catch ex As Exception
            logg("Error btnShow_calendar_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnShow_calendar_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnShow_calendar_cancel_Click(sender As Object, e As EventArgs) Handles btnShow_calendar_cancel.Click
        tabAdmin.SelectTab(tabpCalendar)
    End Sub

    Private Sub btnShow_calendar_update_daytype_Click(sender As Object, e As EventArgs) Handles btnShow_calendar_update_daytype.Click
        Dim row As DataGridViewRow = dgvShow_calendar.CurrentRow
        Dim intCalendar_id As Integer
        Dim strDaytype As String = ""
        Dim intDayytype As Integer
        Dim strSql As String = ""

        Try
            If Not (IsDBNull(row.Cells("calendar_id").Value)) Then
                intCalendar_id = row.Cells("calendar_id").Value
            End If

            strDaytype = cmbShow_calendar_daytype.Text

            If strDaytype <> "" Then
                Dim intPos As Integer = InStr(strDaytype, ":") - 1
                intDayytype = Trim(Strings.Left(strDaytype, intPos))
                strSql = "update object_calendar_schedule set day_type=" & intDayytype & " where company_id='" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no
                If BolProxy Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql) <> "OK" Then
                    MsgBox(tlFensavo.Tl(318), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                End If
                Call load_show_calendar(intCalendar_id)
                Call load_daytype_list()
                lblShow_calendar_description.Text = ""
                If intDatagrid_row > 0 Then
                    dgvShow_calendar.CurrentCell = dgvShow_calendar(2, intDatagrid_row)
                    intDatagrid_row = -1
                End If
            End If

        Catch ex As Exception
            logg("Error , btnShow_calendar_update_daytype_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnShow_calendar_update_daytype_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub btnSecurity_per_site_cancel_Click(sender As Object, e As EventArgs) Handles btnSecurity_per_site_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiBasic_security_per_site_Click(sender As Object, e As EventArgs) Handles tsmiBasic_security_per_site.Click
        Try

            Call empty_security_per_site()
            Call load_security_per_site_list()
            tabAdmin.SelectTab(tabpSecurity_site)


            lblSecurity_per_site_head.Text = tlFensavo.Tl(5138)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub load_security_per_site_list()
        Dim ds_security_per_site As DataSet
        Dim ds_page_name As DataSet
        Dim intRow As Integer = 0
        Dim temp_value As Integer

        Try

            If BolProxy Then objws = webservicelocal_proxy()
            ds_security_per_site = objws.dratenex_security_per_site(StrCompany_id, StrCompany_key)

            If Not ds_security_per_site Is Nothing Then
                dgvSecurity_per_site.DataSource = ds_security_per_site.Tables(0)
                dgvSecurity_per_site.Columns("record_no").Visible = False
                dgvSecurity_per_site.Columns("page_name").HeaderText = tlFensavo.Tl(238) ' "Sidnamn"
                dgvSecurity_per_site.Columns("security_level").HeaderText = tlFensavo.Tl(239) ' "Behörighet"
                dgvSecurity_per_site.Columns("notes").HeaderText = tlFensavo.Tl(115) ' "Anteckningar"
                dgvSecurity_per_site.CurrentCell = Nothing
                btnSecurity_per_site_cancel.Focus()
                intRecord_no = -1
                cmbSecurity_per_site_page_name.Items.Clear()

                If BolProxy Then objws = webservicelocal_proxy()
                ds_page_name = objws.dratenex_security_page_name(StrCompany_id, StrCompany_key)

                For Each row As DataRow In ds_page_name.Tables("object_client_page_name").Rows
                    temp_value = ds_page_name.Tables("object_client_page_name").Rows(intRow)("description")
                    cmbSecurity_per_site_page_name.Items.Add(ds_page_name.Tables("object_client_page_name").Rows(intRow)("code") & " : " & tlFensavo.Tl(temp_value))
                    intRow = intRow + 1
                Next

            End If

        Catch ex As Exception

            logg("Error load_security_per_site_list, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_security_per_site_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnSecurity_per_site_update_Click(sender As Object, e As EventArgs) Handles btnSecurity_per_site_update.Click

        Try
            If cmbSecurity_per_site_page_name.Text <> "" And IsNumeric(txtSecurity_per_site_security_level.Text) Then

                Call save_security_per_site(False)

                Call empty_security_per_site()

                Call load_security_per_site_list()


            Else
                MsgBox(tlFensavo.Tl(547), MsgBoxStyle.OkOnly, tlFensavo.Tl(240)) 'Fyll i fälten 'Sidnamn' och 'Behörighet', 'Säkerhet per sida'
            End If
        Catch ex As Exception

            logg("Error btnSecurity_per_site_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_per_site_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub save_security_per_site(create_new As Boolean)
        Dim strPage As String
        Dim strNotes As String
        Dim strSql_cmd As String = ""
        Dim strReply As String = ""
        Dim strPagename As String
        Dim intPos As Integer
        Dim intLevel As Integer


        Try
            intLevel = CInt(txtSecurity_per_site_security_level.Text)
            If intLevel > 0 And intLevel < 10 Then

                strPagename = cmbSecurity_per_site_page_name.Text
                intPos = InStr(strPagename, ":") - 1
                strPage = Trim(Strings.Left(strPagename, intPos))
                strNotes = txtSecurity_per_site_notes.Text

                If create_new Then
                    strSql_cmd = "insert into object_client_page_security (company_id, page_name, security_level, notes) values ('" &
                                   Replace(StrCompany_id, "'", "''") & "', '" & Replace(strPage, "'", "''") & "', " &
                                   intLevel & ", '" & Replace(strNotes, "'", "''") & "')"
                Else
                    strSql_cmd = "update object_client_page_security SET page_name = '" & Replace(strPage, "'", "''") & "', security_level = " &
                                       intLevel & ", notes = '" & Replace(strNotes, "'", "''") & "' WHERE record_no = " & intRecord_no
                End If
                If BolProxy Then objws = webservicelocal_proxy()
                strReply = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql_cmd)
                If strReply <> "OK" Then
                    error_number(strReply)
                Else
                    Call load_security()
                End If
            Else
                MsgBox(tlFensavo.Tl(318), MsgBoxStyle.Exclamation, tlFensavo.Tl(240)) ' "Fel i inmatade fält!", "Säkerhet per sida"
            End If
        Catch ex As Exception
            logg("Error save_security_per_site, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_security_per_site", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub empty_security_per_site()
        txtSecurity_per_site_notes.Text = ""
        txtSecurity_per_site_security_level.Text = ""
        cmbSecurity_per_site_page_name.SelectedIndex = -1
    End Sub

    Private Sub btnSecurity_per_site_edit_Click(sender As Object, e As EventArgs) Handles btnSecurity_per_site_edit.Click
        Dim row As DataGridViewRow = dgvSecurity_per_site.CurrentRow
        Dim description As String
        Dim pagenamelength As Integer = 0
        Dim intStartpos As Integer


        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
                Exit Sub
            End If

            If Not (IsDBNull(row.Cells("page_name").Value)) Then
                description = row.Cells("page_name").Value
                pagenamelength = cmbSecurity_per_site_page_name.Items.Count
                If pagenamelength > 0 Then
                    For i As Integer = 0 To pagenamelength - 1
                        Dim strItem As String = cmbSecurity_per_site_page_name.Items.Item(i).ToString
                        intStartpos = InStr(strItem, ":") - 1
                        If Trim(Strings.Left(strItem, intStartpos)) = description Then
                            cmbSecurity_per_site_page_name.SelectedIndex = i
                            Exit For
                        End If
                    Next
                End If
            End If
            If Not (IsDBNull(row.Cells("security_level").Value)) Then
                txtSecurity_per_site_security_level.Text = row.Cells("security_level").Value
            End If
            If Not (IsDBNull(row.Cells("notes").Value)) Then
                txtSecurity_per_site_notes.Text = row.Cells("notes").Value
            End If

            intRecord_no = row.Cells("record_no").Value

            dgvSecurity_per_site.CurrentCell = Nothing

        Catch ex As Exception

            logg("Error btnSecurity_per_site_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_per_site_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnSecurity_per_site_delete_Click(sender As Object, e As EventArgs) Handles btnSecurity_per_site_delete.Click
        Dim row As DataGridViewRow = dgvSecurity_per_site.CurrentRow
        Dim strSql_cmd As String = ""
        Dim strReply As String = ""

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(240)) 'Inget är valt 'Säkerhet per sida'
                Exit Sub
            End If

            intRecord_no = row.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(240)) = MsgBoxResult.Ok Then 'Radera?, 'Säkerhet per sida'
                strSql_cmd = "delete from object_client_page_security where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no


                If BolProxy Then objws = webservicelocal_proxy()
                strReply = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql_cmd)
                If strReply <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                Else
                    Call load_security()
                End If
            End If

            Call empty_security_per_site()

            Call load_security_per_site_list()


        Catch ex As Exception
            logg("Error btnSecurity_per_site_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_per_site_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnSecurity_per_site_save_Click(sender As Object, e As EventArgs) Handles btnSecurity_per_site_save.Click

        Try
            If cmbSecurity_per_site_page_name.Text <> "" And IsNumeric(txtSecurity_per_site_security_level.Text) Then
                Call save_security_per_site(True)

                Call empty_security_per_site()

                Call load_security_per_site_list()

            Else
                MsgBox(tlFensavo.Tl(547), MsgBoxStyle.OkOnly, tlFensavo.Tl(240)) 'Fyll i fälten 'Sidnamn' och 'Behörighet', 'Säkerhet per sida'
            End If

        Catch ex As Exception
            logg("Error btnSecurity_per_site_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_per_site_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiBasic_users_Click(sender As Object, e As EventArgs) Handles tsmiBasic_users.Click

        empty_users()
        load_users()

        tabAdmin.SelectTab(tabpUser)

    End Sub
    Private Sub empty_users()
        txtIP_whitelist.Text = ""
        txtValid_until.Text = ""
        txtPush_notice_key.Text = ""
        chkDeny_systemmessages.CheckState = CheckState.Unchecked
        cbWidget_template.SelectedIndex = -1
        cbOnly_IA.CheckState = CheckState.Unchecked
        btnSet_user_password.Enabled = False
        cbxUser_dashboard_only.Checked = False
        txtUser_direct_phone.Text = ""
        txtUser_email.Text = ""
        txtUser_first_name.Text = ""
        txtUser_last_name.Text = ""
        txtUser_mobile.Text = ""
        txtUser_security.Text = ""
        txtUser_signature.Text = ""
        txtUser_username.Text = ""
        txtUser_employee.Text = ""
        txtUser_order_remaining_time.Text = ""
        cmbUser_category.SelectedIndex = -1
        cmbUser_department.SelectedIndex = -1
        cmbUser_language.SelectedIndex = -1
        cmbUser_site.SelectedIndex = -1
        cmbUser_zone.SelectedIndex = -1
        cmbUser_machine_priority.SelectedIndex = -1
        cmbUser_show_cavities.SelectedIndex = -1
        cmbUser_overview.SelectedIndex = -1
        cbxUser_my_machines_direct.Checked = False
        cbxUser_system_messages.Checked = False
        cbxUser_show_cavity_reduction.Checked = False
        cbxUser_show_quality.Checked = False
        cbxUser_show_ee.Checked = False
        cbxUser_show_warning.Checked = False
        cbxUser_consumption_mail.Checked = False
        cbxUser_show_warning_order_ready.Checked = False
        cbxUser_show_warning_uncoded_stops.Checked = False
        cmbUser_overview_info.SelectedIndex = -1
        cmbUser_view_order_overview.SelectedIndex = -1
        cmbUser_machine_priority.SelectedIndex = -1
        cmbUser_show_overview_type.SelectedIndex = -1
        cmbUser_show_cavities.SelectedIndex = -1
        cmbUser_overview.SelectedIndex = -1
        cmbUser_overview_info.SelectedIndex = -1
        cbxShow_warning_internal_activity.Checked = False
        cbxShow_alarm_in_client.Checked = False
        txtUser_domainuser.Text = ""
        cbxActive_user.CheckState = CheckState.Checked
        cbxUser_show_tool_menu_in_client.Checked = False
        txtEmployee_pin_code.Text = ""
        chkAdmin_user_web_only_machine_interface.CheckState = CheckState.Unchecked
        chkAdmin_user_web_webuser.CheckState = CheckState.Unchecked
        cbResource_planning.Checked = False
        cbWidget_template.SelectedIndex = -1
    End Sub

End Class
