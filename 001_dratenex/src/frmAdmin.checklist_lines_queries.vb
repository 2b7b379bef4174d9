Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnChecklist_line_edit_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_edit.Click
        Dim row As DataGridViewRow = dgvChecklist_line.CurrentRow
        Dim strValue As String

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(939))
            Else
                empty_checklist_lines()

                If Not IsDBNull(row.Cells("checklist_id").Value) Then
                    strValue = row.Cells("checklist_id").Value
                    choose_value_in_combobox(cmbChecklist_line_checklist_id, strValue)
                Else
                    cmbChecklist_line_checklist_id.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("row_number").Value) Then
                    txtChecklist_line_rownumber.Text = row.Cells("row_number").Value
                Else
                    txtChecklist_line_rownumber.Text = ""
                End If

                If Not IsDBNull(row.Cells("query_id").Value) Then
                    strValue = row.Cells("query_id").Value
                    choose_value_in_combobox(cmbChecklist_line_query, strValue)
                Else
                    cmbChecklist_line_query.SelectedIndex = -1
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvChecklist_line.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnChecklist_line_edit_Click, " & ex.Message)

            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(939))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_line_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_line_delete_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_delete.Click
        Dim row As DataGridViewRow = dgvChecklist_line.CurrentRow
        Dim strsql As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(939))
            Else
                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(939)) = MsgBoxResult.Ok Then
                    strsql = "delete from object_checklist_lines" &
                             " where company_id = '" & StrCompany_id & "'" &
                             " and record_no = " & intRecord_no

                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, tlFensavo.Tl(939))
                    End If
                End If

                empty_checklist_lines()
                load_checklist_lines()
            End If
        Catch ex As Exception
            logg("Error btnChecklist_line_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_line_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_line_save_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_save.Click
        Try
            If cmbChecklist_line_checklist_id.Text <> "" And
               cmbChecklist_line_query.Text <> "" And
               IsNumeric(txtChecklist_line_rownumber.Text) Then

                save_checklist_lines(True)

                empty_checklist_lines()
                load_checklist_lines()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(939))
            End If
        Catch ex As Exception
            logg("Error btnChecklist_line_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_line_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_line_cancel_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_checklist_lines()
        cmbChecklist_line_query.SelectedIndex = -1
        txtChecklist_line_rownumber.Text = ""
    End Sub

    Private Sub load_checklist_lines()
        Dim objDs As DataSet, objDs_c As DataSet
        Dim i As Integer = 0

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            objDs = objws.fensavo_get_checklist_lines_checklist_id(StrCompany_id, StrCompany_key, strChecklist_line_id)


            If Not objDs Is Nothing Then
                dgvChecklist_line.DataSource = objDs.Tables(0)

                dgvChecklist_line.Columns("record_no").Visible = False
                dgvChecklist_line.Columns("checklist_id").HeaderText = tlFensavo.Tl(940)
                dgvChecklist_line.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvChecklist_line.Columns("row_number").HeaderText = tlFensavo.Tl(943)
                dgvChecklist_line.Columns("query_id").HeaderText = tlFensavo.Tl(434)
                dgvChecklist_line.Columns("question").HeaderText = tlFensavo.Tl(942)

                cmbChecklist_line_query.Items.Clear()

                objDs_c = objws.fensavo_get_checklist_queries(StrCompany_id, StrCompany_key)
                If Not objDs_c Is Nothing Then
                    For Each Row As DataRow In objDs_c.Tables("object_checklist_queries").Rows
                        cmbChecklist_line_query.Items.Add(objDs_c.Tables("object_checklist_queries").Rows(i)("code") & " : " & objDs_c.Tables("object_checklist_queries").Rows(i)("question"))
                        i += 1
                    Next
                End If

                dgvChecklist_line.CurrentCell = Nothing

                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_checklist_lines, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_checklist_lines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_checklist_lines(create_new As Boolean)
        Dim strSql As String = ""
        Dim strResult As String = ""

        Try

            Dim strChecklist_line_checklist_id As String = Replace(get_value_in_combobox(cmbChecklist_line_checklist_id), "'", "''")
            Dim intChecklist_line_rownumber As Integer = CInt(txtChecklist_line_rownumber.Text)
            Dim strChecklist_line_query As String = Replace(get_value_in_combobox(cmbChecklist_line_query), "'", "''")

            If create_new Then
                strSql = "insert into object_checklist_lines" &
                         " (company_id, checklist_id, row_number, query_id)" &
                         " values ('" & StrCompany_id & "'" &
                         ", '" & strChecklist_line_checklist_id & "'" &
                         ", " & intChecklist_line_rownumber &
                         ", '" & strChecklist_line_query & "')"
            Else
                strSql = "update object_checklist_lines" &
                         " set checklist_id = '" & strChecklist_line_checklist_id & "'" &
                         ", row_number = " & intChecklist_line_rownumber &
                         ", query_id = '" & strChecklist_line_query & "'" &
                         " where record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
            If strResult <> "OK" Then
                error_number(strResult)
            End If

        Catch ex As Exception
            logg("Error save_checklist_lines, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_checklist_lines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_checklist_queries()
        txtChecklist_query_id.Text = ""
        txtChecklist_query_question.Text = ""
        txtChecklist_query_question_note.Text = ""
    End Sub

    Private Sub load_checklist_queries()
        Dim objDs As DataSet

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            objDs = objws.fensavo_get_checklist_queries(StrCompany_id, StrCompany_key)

            If Not objDs Is Nothing Then
                dgvChecklist_query_question.DataSource = objDs.Tables(0)

                dgvChecklist_query_question.Columns("record_no").Visible = False
                dgvChecklist_query_question.Columns("company_id").Visible = False

                dgvChecklist_query_question.Columns("code").HeaderText = tlFensavo.Tl(941)
                dgvChecklist_query_question.Columns("question").HeaderText = tlFensavo.Tl(942)
                dgvChecklist_query_question.Columns("question_note").HeaderText = tlFensavo.Tl(115)

                dgvChecklist_query_question.CurrentCell = Nothing

                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_checklist_queries, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_checklist_queries")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_checklist_queries(create_new As Boolean)
        Dim strSql As String = ""
        Dim strResult As String = ""

        Try

            Dim strQuery_id As String = Replace(txtChecklist_query_id.Text, "'", "''")
            Dim strQuestion As String = Replace(txtChecklist_query_question.Text, "'", "''")
            Dim strQuestion_note As String = Replace(txtChecklist_query_question_note.Text, "'", "''")

            If create_new Then
                strSql = "insert into object_checklist_queries" &
                         " (company_id, code, question, question_note)" &
                         " values ('" & StrCompany_id & "'" &
                         ", '" & strQuery_id & "'" &
                         ", '" & strQuestion & "'" &
                         ", '" & strQuestion_note & "')"
            Else
                strSql = "update object_checklist_queries" &
                         " set code = '" & strQuery_id & "'" &
                         ", question = '" & strQuestion & "'" &
                         ", question_note = '" & strQuestion_note & "'" &
                         " where record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
            If strResult <> "OK" Then
                error_number(strResult)
            End If

        Catch ex As Exception
            logg("Error save_checklist_queries, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_checklist_queries")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_query_cancel_Click(sender As Object, e As EventArgs) Handles btnChecklist_query_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnChecklist_query_update_Click(sender As Object, e As EventArgs) Handles btnChecklist_query_update.Click
        Try
            If txtChecklist_query_id.Text <> "" And txtChecklist_query_question.Text <> "" Then


                save_checklist_queries(False)

                empty_checklist_queries()
                load_checklist_queries()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))
            End If
        Catch ex As Exception
            logg("Error btnChecklist_query_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_query_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_query_edit_Click(sender As Object, e As EventArgs) Handles btnChecklist_query_edit.Click
        Dim row As DataGridViewRow = dgvChecklist_query_question.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))
            Else
                empty_checklist_queries()

                If Not IsDBNull(row.Cells("code").Value) Then
                    txtChecklist_query_id.Text = row.Cells("code").Value
                Else
                    txtChecklist_query_id.Text = ""
                End If

                If Not IsDBNull(row.Cells("question").Value) Then
                    txtChecklist_query_question.Text = row.Cells("question").Value
                Else
                    txtChecklist_query_question.Text = ""
                End If

                If Not IsDBNull(row.Cells("question_note").Value) Then
                    txtChecklist_query_question_note.Text = row.Cells("question_note").Value
                Else
                    txtChecklist_query_question_note.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value
            End If
        Catch ex As Exception
            logg("Error btnChecklist_query_edit_Click, " & ex.Message)

            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_query_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_query_delete_Click(sender As Object, e As EventArgs) Handles btnChecklist_query_delete.Click
        Dim row As DataGridViewRow = dgvChecklist_query_question.CurrentRow
        Dim strsql As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))
            Else
                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434)) = MsgBoxResult.Ok Then
                    strsql = "delete from object_checklist_queries" &
                             " where company_id = '" & StrCompany_id & "'" &
                             " and record_no = " & intRecord_no

                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))
                    End If
                End If

                empty_checklist_queries()
                load_checklist_queries()
            End If
        Catch ex As Exception
            logg("Error btnChecklist_query_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_query_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnChecklist_query_save_Click(sender As Object, e As EventArgs) Handles btnChecklist_query_save.Click
        Try
            If txtChecklist_query_id.Text <> "" And txtChecklist_query_question.Text <> "" Then

                save_checklist_queries(True)

                empty_checklist_queries()
                load_checklist_queries()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(938) & " " & tlFensavo.Tl(434))
            End If
        Catch ex As Exception
            logg("Error btnChecklist_query_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_query_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_schema_lines_cancel_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiInternal_activities_checklist_checklist_Click(sender As Object, e As EventArgs)
        empty_checklist()
        load_checklist()

        tabAdmin.SelectTab(tabpChecklist)
    End Sub

    Private Sub tsmiInternal_activities_checklist_lines_Click(sender As Object, e As EventArgs)
        empty_checklist_lines()
        dgvChecklist_line.DataSource = Nothing

        get_checklist(cmbChecklist_line_checklist_id)

        tabAdmin.SelectTab(tabpChecklist_lines)
    End Sub

    Private Sub tsmiInternal_activities_checklist_queries_Click(sender As Object, e As EventArgs)
        empty_checklist_queries()
        load_checklist_queries()

        tabAdmin.SelectTab(tabpChecklist_queries)
    End Sub

    Private Sub cmbInternal_activity_actions_rules_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInternal_activity_actions_rules.SelectedIndexChanged
        Dim strValue As String = get_value_in_combobox(cmbInternal_activity_actions_rules)

        cmbInternal_activity_actions_frequency.Items.Clear()

        Select Case strValue
            Case "1"
                cmbInternal_activity_actions_frequency.Items.Add("4 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(1))
                cmbInternal_activity_actions_frequency.Items.Add("5 : " & tlFensavo.Tl(971))
            Case "2"
                cmbInternal_activity_actions_frequency.Items.Add("1 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(2))
                cmbInternal_activity_actions_frequency.Items.Add("2 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(331))
                cmbInternal_activity_actions_frequency.Items.Add("3 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(332))
                cmbInternal_activity_actions_frequency.Items.Add("4 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(1))
                cmbInternal_activity_actions_frequency.Items.Add("5 : " & tlFensavo.Tl(971))
            Case "3"
                cmbInternal_activity_actions_frequency.Items.Add("4 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(1))
                cmbInternal_activity_actions_frequency.Items.Add("5 : " & tlFensavo.Tl(971))
            Case "4"
                cmbInternal_activity_actions_frequency.Items.Add("4 : " & tlFensavo.Tl(1013) & " " & tlFensavo.Tl(1))
                cmbInternal_activity_actions_frequency.Items.Add("5 : " & tlFensavo.Tl(971))
        End Select

        If cmbInternal_activity_actions_checklist.Text = tlFensavo.Tl(1015) & " " & tlFensavo.Tl(1) Then choose_value_in_combobox(cmbInternal_activity_actions_frequency, "4")

    End Sub

    Private Sub tsmiInternal_activities_schema_schema_Click(sender As Object, e As EventArgs)
        empty_internal_activity_schema()
        load_internal_activity_schema()

        tabAdmin.SelectTab(tabpInternal_activity_schema)
    End Sub

    Private Sub load_internal_activity_schema()
        Dim objDs As DataSet

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            objDs = objws.fensavo_get_internal_activity_schema_head(StrCompany_id, StrCompany_key)

            If Not objDs Is Nothing Then
                dgvInternal_activity_schema.DataSource = objDs.Tables(0)

                dgvInternal_activity_schema.Columns("record_no").Visible = False
                dgvInternal_activity_schema.Columns("company_id").Visible = False
                dgvInternal_activity_schema.Columns("code").HeaderText = tlFensavo.Tl(978)
                dgvInternal_activity_schema.Columns("description").HeaderText = tlFensavo.Tl(19)

                dgvInternal_activity_schema.CurrentCell = Nothing
                btnInternal_activity_schema_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_internal_activity_shcema, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_internal_activity_shcema")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_internal_activity_schema()
        txtInternal_activity_schema_code.Text = ""
        txtInternal_activity_schema_description.Text = ""
    End Sub

    Private Sub save_internal_activity_schema(create_new As Boolean)
        Dim strSql As String = ""
        Dim strResult As String = ""

        Try
            Dim intCode As Integer = CInt(txtInternal_activity_schema_code.Text)
            Dim strDescription As String = Replace(txtInternal_activity_schema_description.Text, "'", "''")

            If create_new Then
                strSql = "insert into object_internal_activity_schema_head" &
                         " (company_id, code, description)" &
                         " values ('" & StrCompany_id & "'" &
                         ", '" & intCode & "'" &
                         ", '" & strDescription & "')"
            Else
                strSql = "update object_internal_activity_schema_head" &
                         " SET code = '" & intCode & "'" &
                         ", description = '" & strDescription & "'" &
                         " WHERE record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
            If strResult <> "OK" Then
                error_number(strResult)
            Else
                load_internal_activity_schema()
            End If
        Catch ex As Exception
            logg("Error save_internal_activity_schema, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_internal_activity_schema")
            bugsnagClient.Notify(ex)
        End Try
    End Sub


End Class
