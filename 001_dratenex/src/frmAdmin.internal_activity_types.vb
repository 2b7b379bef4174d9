Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnInternal_activity_types_update_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_types_update.Click
        Try
            If txtInternal_activity_types_code.Text <> "" And txtInternal_activity_types_description.Text <> "" And cmbInternal_activity_types_function.Text <> "" And Integer.TryParse(txtInternal_activity_types_code.Text, Nothing) Then

                save_internal_activity_types(False)
                empty_internal_actity_types()

                load_internal_activity_types()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(896))
            End If
        Catch ex As Exception
            logg("Error btnInternal_activity_types_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_types_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_types_edit_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_types_edit.Click

        Dim dr As DataGridViewRow = dgvInternal_activity_types.CurrentRow

        Try


            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(896))
            Else

                empty_internal_actity_types()

                If Not IsDBNull(dr.Cells("code").Value) Then
                    txtInternal_activity_types_code.Text = dr.Cells("code").Value
                Else
                    txtInternal_activity_types_code.Text = ""
                End If

                If Not IsDBNull(dr.Cells("description").Value) Then
                    txtInternal_activity_types_description.Text = dr.Cells("description").Value
                Else
                    txtInternal_activity_types_description.Text = ""
                End If

                If Not IsDBNull(dr.Cells("functions").Value) Then
                    cmbInternal_activity_types_function.SelectedItem = dr.Cells("functions").Value
                Else
                    cmbInternal_activity_types_function.SelectedIndex = 0
                End If

                intRecord_no = dr.Cells("record_no").Value

                dgvInternal_activity_types.CurrentCell = Nothing
            End If
        Catch ex As Exception

            logg("Error btnInternal_activity_types_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(896))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_types_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_types_delete_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_types_delete.Click

        Dim dr As DataGridViewRow = dgvInternal_activity_types.CurrentRow
        Dim sql = ""
        Dim ri As String

        Try


            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(896))
            Else

                intRecord_no = dr.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(896)) = MsgBoxResult.Ok Then 'Would you like to remove this technical alarm for this machine?

                    sql = "delete from object_internal_activity_type where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy Then objws = webservicelocal_proxy()
                    ri = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
                    If Not ri = "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(896))
                    End If


                End If

                empty_internal_actity_types()
                load_internal_activity_types()

            End If
        Catch ex As Exception
            logg("Error btnInternal_activity_types_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_types_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnInternal_activity_types_save_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_types_save.Click

        Try
            If txtInternal_activity_types_code.Text <> "" And txtInternal_activity_types_description.Text <> "" And Integer.TryParse(txtInternal_activity_types_code.Text, Nothing) Then

                save_internal_activity_types(True)
                empty_internal_actity_types()

                load_internal_activity_types()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(896))
            End If
        Catch ex As Exception

            logg("Error btnInternal_activity_types_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_types_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnInternal_activity_types_cancel_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_types_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)

    End Sub
    Private Sub tsmiInternal_activities_types_Click(sender As Object, e As EventArgs)
        'this will enable the user to select activities for this company and these activities will be used accross the system

        empty_internal_actity_types()
        load_internal_activity_types()

        tabAdmin.SelectTab(tabpInternal_activity_types)


    End Sub
    Private Sub load_internal_activity_types()


        Try

            If BolProxy Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then

                dgvInternal_activity_types.DataSource = ds.Tables(0)

                dgvInternal_activity_types.Columns("record_no").Visible = False
                dgvInternal_activity_types.Columns("company_id").Visible = False
                dgvInternal_activity_types.Columns("functions").Visible = False

                dgvInternal_activity_types.Columns("code").HeaderText = tlFensavo.Tl(897) 'code
                dgvInternal_activity_types.Columns("description").HeaderText = tlFensavo.Tl(19) 'description
                dgvInternal_activity_types.Columns("functions").HeaderText = tlFensavo.Tl(1031) 'function

                cmbInternal_activity_types_function.Items.Clear()

                cmbInternal_activity_types_function.Items.Add(New TextToValue("9", tlFensavo.Tl(2916))) 'human-to-machine interaction
                cmbInternal_activity_types_function.Items.Add(New TextToValue("1", tlFensavo.Tl(2915))) 'Alert 
                cmbInternal_activity_types_function.Items.Add(New TextToValue("2", tlFensavo.Tl(2914))) 'Machine interactions

                cmbInternal_activity_types_function.SelectedIndex = 1

                dgvInternal_activity_types.CurrentCell = Nothing

                btnInternal_activity_types_cancel.Focus()

                intRecord_no = -1

            End If
        Catch ex As Exception
            logg("Error load_internal_activity_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_internal_activity_types", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub save_internal_activity_types(ByVal create_new As Boolean)


        Dim ri As String = ""
        Dim sql As String = ""

        Try

            Dim code As Integer = txtInternal_activity_types_code.Text
            Dim description As String = txtInternal_activity_types_description.Text.Replace("'", "''")

            Dim function_type As String
            Dim selectedFunction_value As TextToValue = cmbInternal_activity_types_function.SelectedItem
            If selectedFunction_value IsNot Nothing Then
                function_type = selectedFunction_value.value
            Else
                function_type = ""
            End If

            If create_new = True Then 'insert a new record
                sql = "insert into object_internal_activity_type (company_id, code, description, functions) values ('" & StrCompany_id & "', '" & code & "', '" & description & "', '" & function_type & "')"
            Else
                sql = "update object_internal_activity_type SET code = '" & code & "', description = '" & description & "', functions = '" & function_type & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            ri = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
            If Not ri = "OK" Then
                error_number(ri)
            Else

                load_internal_activity_types()

            End If
        Catch ex As Exception

            logg("Error save_internal_activity_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_internal_activity_types", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_internal_actity_types()

        txtInternal_activity_types_code.Text = ""
        txtInternal_activity_types_description.Text = ""

    End Sub

    Private Sub tsmiInternal_activities_actions_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_actions.Click
        'this will manage and creaet actions to be executed based on the activities

        If ucInternal_activity Is Nothing Then
            ucInternal_activity = New ucInternal_activity_admin
            tabpInternal_activity.Controls.Add(ucInternal_activity)
            ucInternal_activity.Dock = DockStyle.Fill

        Else
            ucInternal_activity.reset()
        End If

        tabAdmin.SelectTab(tabpInternal_activity)


    End Sub

#Region "internal_activity_actions"

    Private Sub btnInternal_activity_actions_update_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_actions_update.Click

        Try


            If txtInternal_activity_actions_id.Text <> "" And txtInternal_activity_actions_description.Text <> "" _
                And cmbInternal_activity_actions_group.Text <> "" And cmbInternal_activity_actions_type.Text <> "" _
                And cmbInternal_activity_actions_frequency.Text <> "" And cmbInternal_activity_actions_rules.Text <> "" Then

                save_internal_activity_actions(False)
                empty_internal_activity_actions()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(900))
            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_actions_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")


            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_actions_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub
    Private Sub btnInternal_activity_actions_edit_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_actions_edit.Click

        'copy line to the text box
        Dim dr As DataGridViewRow = dgvInternal_activity_actions.CurrentRow
        Dim tmp As String

        Try

            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(900))
            Else


                empty_internal_activity_actions()


                If Not IsDBNull(dr.Cells("code").Value) Then
                    txtInternal_activity_actions_id.Text = dr.Cells("code").Value
                Else
                    txtInternal_activity_actions_id.Text = ""
                End If

                If Not IsDBNull(dr.Cells("description").Value) Then
                    txtInternal_activity_actions_description.Text = dr.Cells("description").Value
                Else
                    txtInternal_activity_actions_description.Text = ""
                End If

                If Not IsDBNull(dr.Cells("email").Value) Then
                    txtInternal_activity_actions_email.Text = dr.Cells("email").Value
                Else
                    txtInternal_activity_actions_email.Text = ""
                End If

                If Not IsDBNull(dr.Cells("sms").Value) Then
                    txtInternal_activity_actions_sms.Text = dr.Cells("sms").Value
                Else
                    txtInternal_activity_actions_sms.Text = ""
                End If

                If Not IsDBNull(dr.Cells("duration").Value) Then
                    txtInternal_activity_actions_duration.Text = dr.Cells("duration").Value
                Else
                    txtInternal_activity_actions_duration.Text = ""
                End If


                If Not IsDBNull(dr.Cells("pager_group").Value) Then

                    Dim selected_value As String = dr.Cells("pager_group").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_pager_group, selected_value)

                Else
                    cmbInternal_activity_actions_pager_group.SelectedIndex = -1
                End If

                If Not IsDBNull(dr.Cells("pager_id").Value) Then
                    Dim selected_value As String = dr.Cells("pager_id").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_pager_id, selected_value)

                Else 'The selected index cleas up the selection
                    cmbInternal_activity_actions_pager_id.SelectedIndex = -1
                End If

                If Not IsDBNull(dr.Cells("action_group").Value) Then

                    Dim selected_value As String = dr.Cells("action_group").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_group, selected_value)

                Else
                    cmbInternal_activity_actions_group.SelectedIndex = -1
                End If

                If Not IsDBNull(dr.Cells("action_type").Value) Then

                    Dim selected_value As String = dr.Cells("action_type").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_type, selected_value)


                Else

                    cmbInternal_activity_actions_type.SelectedIndex = -1

                End If

                If Not IsDBNull(dr.Cells("department").Value) Then

                    tmp = dr.Cells("department").Value
                    If Not tmp = "All" Then
                        choose_value_in_combobox(cmbInternal_activity_actions_department, tmp)
                    Else
                        cmbInternal_activity_actions_department.SelectedItem = tlFensavo.Tl(570) 'All
                    End If
                Else
                    cmbInternal_activity_actions_department.SelectedItem = tlFensavo.Tl(580)  'NS
                End If

                If Not IsDBNull(dr.Cells("category").Value) Then

                    tmp = dr.Cells("category").Value
                    If Not tmp = "All" Then
                        choose_value_in_combobox(cmbInternal_activity_actions_category, tmp)
                    Else
                        cmbInternal_activity_actions_category.SelectedItem = tlFensavo.Tl(570) 'All

                    End If

                Else

                    cmbInternal_activity_actions_category.SelectedItem = tlFensavo.Tl(580)  'NS
                End If


                If Not IsDBNull(dr.Cells("zone").Value) Then

                    tmp = dr.Cells("zone").Value
                    If Not tmp = "All" Then
                        choose_value_in_combobox(cmbInternal_activity_actions_zone, tmp)
                    Else
                        cmbInternal_activity_actions_zone.SelectedItem = tlFensavo.Tl(570) 'All

                    End If
                Else
                    cmbInternal_activity_actions_zone.SelectedItem = tlFensavo.Tl(580)  'NS
                End If

                If Not IsDBNull(dr.Cells("machine_id").Value) Then

                    tmp = dr.Cells("machine_id").Value
                    If Not tmp = "All" Then
                        choose_value_in_combobox(cmbInternal_activity_actions_machine, tmp)
                    Else
                        cmbInternal_activity_actions_machine.SelectedItem = tlFensavo.Tl(570) 'All

                    End If
                Else
                    cmbInternal_activity_actions_machine.SelectedItem = tlFensavo.Tl(580) 'NS

                End If

                If Not IsDBNull(dr.Cells("schema_id").Value) Then

                    tmp = dr.Cells("schema_id").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_schema, tmp)

                Else
                    cmbInternal_activity_actions_schema.SelectedIndex = -1
                End If

                If Not IsDBNull(dr.Cells("checklist_id").Value) Then

                    tmp = dr.Cells("checklist_id").Value
                    If tmp = "Machine" Then

                        cmbInternal_activity_actions_checklist.SelectedItem = tlFensavo.Tl(1015) & " " & tlFensavo.Tl(1)
                    ElseIf tmp = "Order" Then

                        cmbInternal_activity_actions_checklist.SelectedItem = tlFensavo.Tl(1015) & " " & tlFensavo.Tl(24)
                    ElseIf tmp = "-" Then
                        cmbInternal_activity_actions_checklist.SelectedItem = tlFensavo.Tl(580)
                    Else

                        choose_value_in_combobox(cmbInternal_activity_actions_checklist, tmp)


                    End If
                Else


                    cmbInternal_activity_actions_checklist.SelectedItem = tlFensavo.Tl(580)  'NS
                End If

                If Not IsDBNull(dr.Cells("rules").Value) Then

                    tmp = dr.Cells("rules").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_rules, tmp)


                Else

                    cmbInternal_activity_actions_rules.SelectedIndex = -1
                End If


                If Not IsDBNull(dr.Cells("frequency").Value) Then

                    tmp = dr.Cells("frequency").Value

                    choose_value_in_combobox(cmbInternal_activity_actions_frequency, tmp)


                Else

                    cmbInternal_activity_actions_frequency.SelectedIndex = -1
                End If

                If Not IsDBNull(dr.Cells("start_date").Value) Then
                    dtpInternal_activity_actions_start_date.Text = dr.Cells("start_date").Value
                Else
                    dtpInternal_activity_actions_start_date.Text = Now()
                End If

                If Not IsDBNull(dr.Cells("end_date").Value) Then
                    dtpInternal_activity_actions_end_date.Text = dr.Cells("end_date").Value
                Else
                    dtpInternal_activity_actions_end_date.Text = Now()
                End If

                intRecord_no = dr.Cells("record_no").Value

                dgvInternal_activity_actions.CurrentCell = Nothing

            End If

        Catch ex As Exception
            logg("Error btnInternal_activity_actions_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(900))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_actions_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_actions_delete_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_actions_delete.Click

        Dim dr As DataGridViewRow = dgvInternal_activity_actions.CurrentRow
        Dim sql = ""
        Dim ri As String

        Try


            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(900))
            Else

                intRecord_no = dr.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(900)) = MsgBoxResult.Ok Then 'Would you like to remove this technical alarm for this machine?

                    sql = "delete from object_internal_activity_actions where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy Then objws = webservicelocal_proxy()
                    ri = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
                    If Not ri = "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(900))
                    End If


                End If

                empty_internal_activity_actions()

            End If
        Catch ex As Exception
            logg("Error btnInternal_activity_actions_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_actions_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region


End Class
