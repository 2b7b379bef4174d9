Imports DevExpress.XtraEditors
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnAttention_text_edit_Click(sender As Object, e As EventArgs) Handles btnAttention_text_edit.Click
        Dim drdgv As DataGridViewRow = dgvAttention_text.CurrentRow
        Try
            If IsNothing(drdgv) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                empty_attention_text()
                If Not (IsDBNull(drdgv.Cells("description").Value)) Then
                    txtAttention_text_description.Text = Trim(drdgv.Cells("description").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("name").Value)) Then
                    txtAttention_text_name.Text = Trim(drdgv.Cells("name").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("text_id").Value)) Then
                    txtAttention_text_text_id.Text = Trim(drdgv.Cells("text_id").Value)
                End If
                intRecord_no = drdgv.Cells("record_no").Value
                dgvAttention_text.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_delete_Click(sender As Object, e As EventArgs) Handles btnAttention_text_delete.Click
        Dim drdgv As DataGridViewRow = dgvAttention_text.CurrentRow
        Dim s_string As String = ""
        Try
            If IsNothing(drdgv) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                intRecord_no = drdgv.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    s_string = "delete from object_attention_fixed_text where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, s_string) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If
                End If
                empty_attention_text()
                load_attention_text()
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_save_Click(sender As Object, e As EventArgs) Handles btnAttention_text_save.Click
        Try
            If txtAttention_text_text_id.Text <> "" And txtAttention_text_name.Text <> "" Then
                save_attention_text(True)
                empty_attention_text()
                load_attention_text()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_cancel_Click(sender As Object, e As EventArgs) Handles btnAttention_text_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnAttention_text_content_update_Click(sender As Object, e As EventArgs) Handles btnAttention_text_content_update.Click
        Try
            If cmbAttention_text_content_text_id.Text <> "" Then
                save_attention_text_content(False)
                empty_attention_text_content()
                load_attention_text_content()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_content_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_content_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_content_edit_Click(sender As Object, e As EventArgs) Handles btnAttention_text_content_edit.Click
        Dim drdgv As DataGridViewRow = dgvAttention_text_content.CurrentRow
        Dim s As String = ""
        Try
            If IsNothing(drdgv) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                empty_attention_text_content()
                If Not (IsDBNull(drdgv.Cells("text_id").Value)) Then
                    s = drdgv.Cells("text_id").Value
                    choose_value_in_combobox(cmbAttention_text_content_text_id, s)
                End If
                If Not (IsDBNull(drdgv.Cells("text1").Value)) Then
                    txtAttention_text_content_text_1.Text = Trim(drdgv.Cells("text1").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("text2").Value)) Then
                    txtAttention_text_content_text_2.Text = Trim(drdgv.Cells("text2").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("text3").Value)) Then
                    txtAttention_text_content_text_3.Text = Trim(drdgv.Cells("text3").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("text4").Value)) Then
                    txtAttention_text_content_text_4.Text = Trim(drdgv.Cells("text4").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("text5").Value)) Then
                    txtAttention_text_content_text_5.Text = Trim(drdgv.Cells("text5").Value)
                End If
                If Not (IsDBNull(drdgv.Cells("start_date").Value)) Then
                    s = Trim(drdgv.Cells("start_date").Value.ToString)
                    dtpAttention_text_content_text_start_date.Text = Strings.Left(s, 10)
                    dtpAttention_text_content_text_start_time.Text = Strings.Right(s, 8)
                End If
                If Not (IsDBNull(drdgv.Cells("stop_date").Value)) Then
                    s = Trim(drdgv.Cells("stop_date").Value.ToString)
                    dtpAttention_text_content_text_stop_date.Text = Strings.Left(s, 10)
                    dtpAttention_text_content_text_stop_time.Text = Strings.Right(s, 8)
                End If
                intRecord_no = drdgv.Cells("record_no").Value
                dgvAttention_text_content.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_content_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_content_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_content_delete_Click(sender As Object, e As EventArgs) Handles btnAttention_text_content_delete.Click
        Dim drdgv As DataGridViewRow = dgvAttention_text_content.CurrentRow
        Dim s_string As String = ""
        Try
            If IsNothing(drdgv) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                intRecord_no = drdgv.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    s_string = "delete from object_attention_fixed_text_content where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, s_string) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If
                End If
                empty_attention_text_content()
                load_attention_text_content()
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_content_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_content_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_content_save_Click(sender As Object, e As EventArgs) Handles btnAttention_text_content_save.Click
        Try
            If cmbAttention_text_content_text_id.Text <> "" Then
                save_attention_text_content(True)
                empty_attention_text_content()
                load_attention_text_content()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_text_content_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_text_content_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_text_content_cancel_Click(sender As Object, e As EventArgs) Handles btnAttention_text_content_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


    Private Sub empty_attention_text()
        txtAttention_text_text_id.Text = ""
        txtAttention_text_description.Text = ""
        txtAttention_text_name.Text = ""
    End Sub

    Private Sub load_attention_text()
        Dim i_count As Integer = 0
        Try
            Dim dsAttention_text_list As System.Data.DataSet = objws.fensavo_get_attention_text_list(StrCompany_id, StrCompany_key)
            If dsAttention_text_list IsNot Nothing Then
                dgvAttention_text.DataSource = dsAttention_text_list.Tables(0)
                dgvAttention_text.Columns("record_no").Visible = False
                dgvAttention_text.Columns("company_id").Visible = False
                dgvAttention_text.Columns("text_id").HeaderText = tlFensavo.Tl(364)
                dgvAttention_text.Columns("name").HeaderText = tlFensavo.Tl(37)
                dgvAttention_text.Columns("description").HeaderText = tlFensavo.Tl(19)
                cmbAttention_text_content_text_id.Items.Clear()
                For Each dr As DataRow In dsAttention_text_list.Tables("object_attention_fixed_text").Rows
                    cmbAttention_text_content_text_id.Items.Add(dsAttention_text_list.Tables("object_attention_fixed_text").Rows(i_count)("text_id") & " : " & dsAttention_text_list.Tables("object_attention_fixed_text").Rows(i_count)("name"))
                    i_count += 1
                Next
                dgvAttention_text.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_attention_text, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_text", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_attention_text(ByVal create_new As Boolean)
        Dim s As String = ""
        Dim xreturn As String = ""
        Try
            Dim x_text_id As String = txtAttention_text_text_id.Text.Replace("'", "''")
            Dim x_description As String = txtAttention_text_description.Text.Replace("'", "''")
            Dim x_name As String = txtAttention_text_name.Text.Replace("'", "''")
            If create_new Then
                s = "insert into object_attention_fixed_text (company_id, text_id, description, name) values ('" & StrCompany_id & "', '" & x_text_id & "', '" & x_description & "', '" & x_name & "')"
            Else
                s = "update object_attention_fixed_text SET text_id = '" & x_text_id & "', description = '" & x_description & "', name = '" & x_name & "' WHERE record_no = " & intRecord_no
            End If
            xreturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, s)
            If xreturn <> "OK" Then
                error_number(xreturn)
            End If
        Catch ex As Exception
            logg("Error save_attention_text, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_text", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_attention_text_content()
        txtAttention_text_content_text_1.Text = ""
        txtAttention_text_content_text_2.Text = ""
        txtAttention_text_content_text_3.Text = ""
        txtAttention_text_content_text_4.Text = ""
        txtAttention_text_content_text_5.Text = ""
        dtpAttention_text_content_text_stop_date.Text = Now
        dtpAttention_text_content_text_start_date.Text = Now
        dtpAttention_text_content_text_stop_time.Text = "23:59:59"
        dtpAttention_text_content_text_start_time.Text = "00:00:00"
    End Sub

    Private Sub load_attention_text_content()
        Try
            Dim dsAttention_text_content_list As System.Data.DataSet = objws.fensavo_get_attention_text_content_list(StrCompany_id, StrCompany_key)
            If dsAttention_text_content_list IsNot Nothing Then
                dgvAttention_text_content.DataSource = dsAttention_text_content_list.Tables(0)
                dgvAttention_text_content.Columns("record_no").Visible = False
                dgvAttention_text_content.Columns("company_id").Visible = False
                dgvAttention_text_content.Columns("text_id").HeaderText = tlFensavo.Tl(364)
                dgvAttention_text_content.Columns("text1").HeaderText = tlFensavo.Tl(366) & " 1"
                dgvAttention_text_content.Columns("text2").HeaderText = tlFensavo.Tl(366) & " 2"
                dgvAttention_text_content.Columns("text3").HeaderText = tlFensavo.Tl(366) & " 3"
                dgvAttention_text_content.Columns("text4").HeaderText = tlFensavo.Tl(366) & " 4"
                dgvAttention_text_content.Columns("text5").HeaderText = tlFensavo.Tl(366) & " 5"
                dgvAttention_text_content.Columns("start_date").HeaderText = tlFensavo.Tl(457)
                dgvAttention_text_content.Columns("stop_date").HeaderText = tlFensavo.Tl(458)
                dgvAttention_text_content.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_attention_text_content, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_text_content", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_attention_text_content(ByVal create_new As Boolean)
        Dim s As String = ""
        Dim xreturn As String = ""
        Try
            Dim x_text_id As Integer = get_value_in_combobox(cmbAttention_text_content_text_id)
            Dim x_text1 As String = txtAttention_text_content_text_1.Text.Replace("'", "''")
            Dim x_text2 As String = txtAttention_text_content_text_2.Text.Replace("'", "''")
            Dim x_text3 As String = txtAttention_text_content_text_3.Text.Replace("'", "''")
            Dim x_text4 As String = txtAttention_text_content_text_4.Text.Replace("'", "''")
            Dim x_text5 As String = txtAttention_text_content_text_5.Text.Replace("'", "''")
            Dim x_start_date As Date = Strings.Left(dtpAttention_text_content_text_start_date.Text, 10) & " " & Strings.Right(dtpAttention_text_content_text_start_time.Text, 8)
            Dim x_stop_date As Date = Strings.Left(dtpAttention_text_content_text_stop_date.Text, 10) & " " & Strings.Right(dtpAttention_text_content_text_stop_time.Text, 8)
            If create_new Then
                s = "insert into object_attention_fixed_text_content (company_id, text_id, text1, text2, text3, text4, text5, start_date, stop_date) values ('" & StrCompany_id & "', " & x_text_id & ",'" & x_text1 & "','" & x_text2 & "','" & x_text3 & "','" & x_text4 & "','" & x_text5 & "','" & x_start_date & "','" & x_stop_date & "')"
            Else
                s = "update object_attention_fixed_text_content set text1 = '" & x_text1 & "', text2 = '" & x_text2 & "', text3 = '" & x_text3 & "', text4 = '" & x_text4 & "', text5 = '" & x_text5 & "', start_date = '" & x_start_date & "', stop_date = '" & x_stop_date & "', text_id = " & x_text_id & " where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If
            xreturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, s)
            If xreturn <> "OK" Then
                error_number(xreturn)
            End If
        Catch ex As Exception
            logg("Error save_attention_text_content, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_text_content", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Throw
        End Try
    End Sub

    Private Sub load_log_book_category()
        Try
            Dim ds_log_book_category_list As System.Data.DataSet = objws.fensavo_get_log_book_category(StrCompany_id, StrCompany_key)
            If ds_log_book_category_list IsNot Nothing Then
                dgvLog_book_category.DataSource = ds_log_book_category_list.Tables(0)
                dgvLog_book_category.Columns("record_no").Visible = False
                dgvLog_book_category.Columns("company_id").Visible = False
                dgvLog_book_category.Columns("code").HeaderText = tlFensavo.Tl(332)
                dgvLog_book_category.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvLog_book_category.Columns("note").HeaderText = tlFensavo.Tl(115)
                dgvLog_book_category.Columns("location_mandatory").HeaderText = tlFensavo.Tl(744)
                dgvLog_book_category.CurrentCell = Nothing
                dgvLog_book_category.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_log_book_category, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_log_book_category", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_log_book_category()
        txtLog_book_category_category.Text = ""
        txtLog_book_category_description.Text = ""
        txtLog_book_category_note.Text = ""
        cbxLog_book_category_location_mandatory.Checked = False
    End Sub

    Private Sub save_log_book_category(ByVal create_new As Boolean)
        Dim s As String = ""
        Dim xreturn As String = ""
        Try
            Dim x_category As String = txtLog_book_category_category.Text.Replace("'", "''")
            Dim x_note As String = txtLog_book_category_note.Text.Replace("'", "''")
            Dim x_description As String = txtLog_book_category_description.Text.Replace("'", "''")
            Dim x_location_mandatory As Boolean
            If cbxLog_book_category_location_mandatory.Checked Then
                x_location_mandatory = True
            Else
                x_location_mandatory = False
            End If
            If create_new Then
                s = "insert into object_log_book_category (company_id, code, description, note, location_mandatory) values ('" & StrCompany_id & "', '" & x_category & "', '" & x_description & "', '" & x_note & "', '" & x_location_mandatory & "')"
            Else
                s = "update object_log_book_category SET  code = '" & x_category & "', description = '" & x_description & "', note = '" & x_note & "', location_mandatory = '" & x_location_mandatory & "' WHERE record_no = " & intRecord_no
            End If
            xreturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, s)
            If xreturn <> "OK" Then
                error_number(xreturn)
            End If
        Catch ex As Exception
            logg("Error save_log_book_category, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_log_book_category", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
