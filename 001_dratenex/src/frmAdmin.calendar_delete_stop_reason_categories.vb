Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnSecurity_site_web_update_Click(sender As Object, e As EventArgs) Handles btnSecurity_site_web_update.Click
        Try
            If cmbSecurity_site_web_page_name.Text <> "" And IsNumeric(txtSecurity_site_web_sec_level.Text) = True Then
                save_security_per_site_web(False)
                empty_security_per_site_web()
                load_security_per_site_web()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(240))
            End If

        Catch ex As Exception
            logg("Error btnSecurity_site_web_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_site_web_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSecurity_site_web_edit_Click(sender As Object, e As EventArgs) Handles btnSecurity_site_web_edit.Click
        Dim drTmp As DataGridViewRow = dgvSecurity_site_web.CurrentRow
        Dim StrTmp As String
        Dim intTmp As Integer
        Dim intLoop As Integer
        Dim intCount As Integer = 0

        Try
            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(240))
            Else
                If Not IsDBNull(drTmp.Cells("page_name").Value) Then
                    StrTmp = drTmp.Cells("page_name").Value
                    intCount = cmbSecurity_site_web_page_name.Items.Count
                    If intCount > 0 Then
                        For intLoop = 0 To intCount - 1
                            Dim StrTmp2 As String = cmbSecurity_site_web_page_name.Items(intLoop).ToString()

                            intTmp = InStr(StrTmp2, ":") - 1
                            If Trim(Strings.Left(StrTmp2, intTmp)) = StrTmp Then
                                cmbSecurity_site_web_page_name.SelectedIndex = intLoop
                                Exit For
                            End If
                        Next
                    End If

                End If

                If Not IsDBNull(drTmp.Cells("security_level").Value) Then
                    txtSecurity_site_web_sec_level.Text = Trim(drTmp.Cells("security_level").Value)
                End If

                If Not IsDBNull(drTmp.Cells("notes").Value) Then
                    txtSecurity_site_web_note.Text = Trim(drTmp.Cells("notes").Value)
                End If

                intRecord_no = drTmp.Cells("record_no").Value

                dgvSecurity_site_web.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnSecurity_site_web_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(240))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_site_web_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSecurity_site_web_delete_Click(sender As Object, e As EventArgs) Handles btnSecurity_site_web_delete.Click
        Dim drTmp As DataGridViewRow = dgvSecurity_site_web.CurrentRow
        Dim StrSQL As String = ""

        Try
            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(240))
            Else
                intRecord_no = drTmp.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(240)) = vbOK Then
                    StrSQL = "delete from object_page_security where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                    End If
                End If

                empty_security_per_site_web()
                load_security_per_site_web()
            End If
        Catch ex As Exception
            logg("Error btnSecurity_site_web_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_site_web_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSecurity_site_web_save_Click(sender As Object, e As EventArgs) Handles btnSecurity_site_web_save.Click
        Try
            If cmbSecurity_site_web_page_name.Text <> "" And IsNumeric(txtSecurity_site_web_sec_level.Text) = True Then
                save_security_per_site_web(True)
                empty_security_per_site_web()
                load_security_per_site_web()
            Else
                MsgBox(tlFensavo.Tl(547), MsgBoxStyle.OkOnly, tlFensavo.Tl(240))
            End If

        Catch ex As Exception
            logg("Error btnSecurity_per_site_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSecurity_per_site_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSecurity_site_web_cancel_Click(sender As Object, e As EventArgs) Handles btnSecurity_site_web_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnCalendar_delete_all_Click(sender As Object, e As EventArgs) Handles btnCalendar_delete_all.Click
        Dim drTmp As DataGridViewRow = dgvCalendar_delete.CurrentRow
        Dim StrSQL As String = ""
        Dim intCalendar_id As Integer

        Try

            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Else

                intCalendar_id = drTmp.Cells("calendar_id").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = vbOK Then
                    StrSQL = "delete from object_calendar_schedule where calendar_id = " & intCalendar_id & " and company_id = '" & StrCompany_id & "'"

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If

                empty_calendar_delete()
                load_calendar_delete()

            End If
        Catch ex As Exception
            logg("Error btnCalendar_delete_all_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_delete_all_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    Private Sub tsmiCalendar_delete_Click(sender As Object, e As EventArgs) Handles tsmiCalendar_delete.Click
        load_calendar_delete()
        tabAdmin.SelectTab(tabpCalendar_delete)
    End Sub

    Private Sub empty_calendar_delete()
        dtpCalendar_delete_from_date.Text = Now
        dtpCalendar_delete_to_date.Text = Now
        cmbCalendar_delete_calendar_list.SelectedIndex = -1
    End Sub

    Private Sub load_calendar_delete()
        Dim dsTmp As DataSet
        Dim intLoop As Integer = 0

        Try
            dsTmp = objws.fensavo_get_created_calendars(StrCompany_id, StrCompany_key)
            If Not dsTmp Is Nothing Then
                convertFromLocalToDBTime(dsTmp)
                dgvCalendar_delete.DataSource = dsTmp.Tables(0)
                dgvCalendar_delete.Columns("calendar_id").HeaderText = tlFensavo.Tl(255)
                dgvCalendar_delete.Columns("calendar_description").HeaderText = tlFensavo.Tl(19)
                dgvCalendar_delete.Columns("from_date").HeaderText = tlFensavo.Tl(77) & " " & tlFensavo.Tl(41)
                dgvCalendar_delete.Columns("to_date").HeaderText = tlFensavo.Tl(78) & " " & tlFensavo.Tl(41)
                dgvCalendar_delete.CurrentCell = Nothing
                dgvCalendar_delete.Focus()
                intRecord_no = -1

                cmbCalendar_delete_calendar_list.Items.Clear()
                For Each drTmp As DataRow In dsTmp.Tables("object_calendar_schedule_view").Rows
                    cmbCalendar_delete_calendar_list.Items.Add(dsTmp.Tables("object_calendar_schedule_view").Rows(intLoop).Item("calendar_id") & " : " & dsTmp.Tables("object_calendar_schedule_view").Rows(intLoop).Item("calendar_description"))
                    intLoop += 1
                Next
            End If
        Catch ex As Exception
            logg("Error load_calendar_delete, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_calendar_delete", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    Private Sub btnCalendar_delete_part_Click(sender As Object, e As EventArgs) Handles btnCalendar_delete_part.Click
        Dim drTmp As DataGridViewRow = dgvCalendar_delete.CurrentRow
        Dim StrSQL As String = ""

        Try
            Dim StrTmp As String = cmbCalendar_delete_calendar_list.Text
            Dim intTmp As Integer
            Dim dtFrom_date As Date
            Dim dtTo_date As Date

            If StrTmp <> "" AndAlso InStr(StrTmp, ":") > 0 Then
                intTmp = InStr(StrTmp, ":") - 1
                Dim intCalendar_id As Integer = Trim(Strings.Left(StrTmp, intTmp))

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = vbOK Then

                    dtFrom_date = dtpCalendar_delete_from_date.Value
                    dtTo_date = dtpCalendar_delete_to_date.Value

                    StrSQL = "delete from object_calendar_schedule where calendar_id = " & intCalendar_id & " and company_id = '" & StrCompany_id & "' and date between '" & dtFrom_date.ToString("yyyy-MM-dd") & "' and '" & dtTo_date.ToString("yyyy-MM-dd") & "'"

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If

                empty_calendar_delete()
                load_calendar_delete()
            Else
                MsgBox(tlFensavo.Tl(577), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_delete_part_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_delete_part_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    Private Sub btnCalendar_delete_cancel_Click(sender As Object, e As EventArgs) Handles btnCalendar_delete_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub load_stopreason_categories()
        Dim dsTmp As DataSet

        Try
            dsTmp = objws.fensavo_get_stop_reason_category_list(StrCompany_id, StrCompany_key)
            If Not dsTmp Is Nothing Then
                dgvStopreason_category.DataSource = dsTmp.Tables(0)
                dgvStopreason_category.Columns("record_no").Visible = False
                dgvStopreason_category.Columns("company_id").Visible = False
                dgvStopreason_category.Columns("stop_category").HeaderText = tlFensavo.Tl(654)
                dgvStopreason_category.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvStopreason_category.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvStopreason_category.CurrentCell = Nothing
                dgvStopreason_category.Focus()
                intRecord_no = -1

            End If
        Catch ex As Exception
            logg("Error load_stopreason_category, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_stopreason_category", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    Private Sub empty_stopreason_category()
        txtStopreason_category_category.Text = ""
        txtStopreason_category_description.Text = ""
        txtStopreason_category_notes.Text = ""
    End Sub

    Private Sub save_stopreason_category(create_new As Boolean)
        Dim StrStop_category As String
        Dim StrDescription As String
        Dim StrNote As String
        Dim StrSQL As String = ""
        Dim StrResult As String = ""

        Try
            StrDescription = txtStopreason_category_description.Text.Replace("'", "''")
            StrNote = txtStopreason_category_notes.Text.Replace("'", "''")
            StrStop_category = txtStopreason_category_category.Text.Replace("'", "''")

            If create_new = True Then
                StrSQL = "insert into object_stop_reason_categories (company_id, stop_category, description, notes) values ('" & StrCompany_id & "', '" & StrStop_category & "', '" & StrDescription & "', '" & StrNote & "')"
            Else
                StrSQL = "update object_stop_reason_categories SET " _
                    & " stop_category = '" & StrStop_category & "', " _
                    & "description = '" & StrDescription & "', " _
                    & "notes = '" & StrNote & "' " _
                    & "WHERE record_no = " & intRecord_no
            End If

            StrResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL)
            If StrResult <> "OK" Then
                error_number(StrResult)
            End If

        Catch ex As Exception
            logg("Error save_stopreason_category, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_stopreason_category", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub btnStopreason_category_update_Click(sender As Object, e As EventArgs) Handles btnStopreason_category_update.Click
        Try
            If txtStopreason_category_category.Text <> "" And txtStopreason_category_description.Text <> "" Then
                save_stopreason_category(False)
                empty_stopreason_category()
                load_stopreason_categories()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            End If

        Catch ex As Exception
            logg("Error btnStopreason_category_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_category_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnStopreason_category_edit_Click(sender As Object, e As EventArgs) Handles btnStopreason_category_edit.Click
        Dim drTmp As DataGridViewRow = dgvStopreason_category.CurrentRow

        Try
            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            Else
                empty_stopreason_category()
                If Not IsDBNull(drTmp.Cells("description").Value) Then
                    txtStopreason_category_description.Text = Trim(drTmp.Cells("description").Value)
                End If

                If Not IsDBNull(drTmp.Cells("notes").Value) Then
                    txtStopreason_category_notes.Text = Trim(drTmp.Cells("notes").Value)
                End If

                If Not IsDBNull(drTmp.Cells("stop_category").Value) Then
                    txtStopreason_category_category.Text = Trim(drTmp.Cells("stop_category").Value)
                End If

                intRecord_no = drTmp.Cells("record_no").Value
                dgvStopreason_category.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnStopreason_category_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_category_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnStopreason_category_delete_Click(sender As Object, e As EventArgs) Handles btnStopreason_category_delete.Click
        Dim drTmp As DataGridViewRow = dgvStopreason_category.CurrentRow
        Dim StrSQL As String = ""

        Try
            If IsNothing(drTmp) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            Else
                intRecord_no = drTmp.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(654)) = vbOK Then
                    StrSQL = "delete from object_stop_reason_categories where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(654))
                    End If
                End If

                empty_stopreason_category()
                load_stopreason_categories()
            End If
        Catch ex As Exception
            logg("Error btnStopreason_category_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_category_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnStopreason_category_save_Click(sender As Object, e As EventArgs) Handles btnStopreason_category_save.Click
        Try
            If txtStopreason_category_description.Text <> "" And txtStopreason_category_category.Text <> "" Then

                save_stopreason_category(True)
                empty_stopreason_category()
                load_stopreason_categories()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(654))
            End If
        Catch ex As Exception
            logg("Error btnStopreason_category_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_category_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnStopreason_category_cancel_Click(sender As Object, e As EventArgs) Handles btnStopreason_category_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiBasic_stop_reasons_category_Click(sender As Object, e As EventArgs) Handles tsmiBasic_stop_reasons_category.Click
        empty_stopreason_category()
        load_stopreason_categories()
        tabAdmin.SelectTab(tabpStopreason_categories)
    End Sub

    Private Sub btnAttention_text_update_Click(sender As Object, e As EventArgs) Handles btnAttention_text_update.Click
        Try
            If txtAttention_text_text_id.Text <> "" And txtAttention_text_name.Text <> "" Then
                save_attention_text(False)
                empty_attention_text()
                load_attention_text()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If

        Catch ex As Exception
            logg("Error btnAttention_text_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
