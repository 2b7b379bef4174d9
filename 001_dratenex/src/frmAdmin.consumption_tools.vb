Imports dratenex.eltevik
Imports dratenex.modShared

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub get_consumption_position(machine_id As String)

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim ds_position As DataSet = objws.fensavo_get_machine_position(StrCompany_id, StrCompany_key, machine_id)
            Dim i As Integer = 0
            If ds_position IsNot Nothing Then

                cmbConsumption_tool_combination_position.Items.Clear()

                For Each rwTmp As DataRow In ds_position.Tables("object_machine_consumption_tool_position").Rows
                    cmbConsumption_tool_combination_position.Items.Add(ds_position.Tables("object_machine_consumption_tool_position").Rows(i)("tool_position") & " : " & ds_position.Tables("object_machine_consumption_tool_position").Rows(i)("description"))
                    i = i + 1
                Next

            End If

        Catch ex As Exception
            logg("error get_consumption_position, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - get_consumption_position", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#Region "consumption_tool"

    Private Sub empty_consumption_tool()
        txtConsumption_tool_cost.Text = ""
        txtConsumption_tool_description.Text = ""
        cmbConsumption_tool_group.SelectedIndex = -1
        txtConsumption_tool_id.Text = ""
        txtConsumption_tool_storage.Text = ""
        txtConsumption_tool_supplier_id.Text = ""
        txtConsumption_tool_supplier_name.Text = ""
    End Sub

    Private Sub save_consumption_tool(create_new As Boolean)
        Dim sSQL As String = ""
        Dim sReturn As String = ""
        Try
            Dim bl_id As String = Replace(txtConsumption_tool_id.Text, "'", "''")
            Dim bl_description As String = Replace(txtConsumption_tool_description.Text, "'", "''")
            Dim bl_group As String = Replace(get_value_in_combobox(cmbConsumption_tool_group), "'", "''")
            Dim bl_cost As Double
            If IsNumeric(txtConsumption_tool_cost.Text) Then
                bl_cost = txtConsumption_tool_cost.Text
            Else
                bl_cost = 0
            End If
            Dim bl_supplier_id As String = Replace(txtConsumption_tool_supplier_id.Text, "'", "''")
            Dim bl_supplier_name As String = Replace(txtConsumption_tool_supplier_name.Text, "'", "''")
            Dim bl_storage As String = Replace(txtConsumption_tool_storage.Text, "'", "''")

            If create_new = True Then
                sSQL = "insert into object_consumption_tool (company_id, tool_id, tool_description, tool_group, tool_cost, tool_supplier_id, tool_supplier_name, tool_storage) values ('" & StrCompany_id & "', '" & bl_id & "', '" & bl_description & "', '" & bl_group & "', " & bl_cost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & bl_supplier_id & "', '" & bl_supplier_name & "', '" & bl_storage & "')"
            Else
                sSQL = "update object_consumption_tool set company_id = '" & StrCompany_id & "', tool_id = '" & bl_id & "', tool_description = '" & bl_description & "', tool_group = '" & bl_group & "', tool_cost = " & bl_cost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", tool_supplier_id = '" & bl_supplier_id & "', tool_supplier_name = '" & bl_supplier_name & "', tool_storage = '" & bl_storage & "' where record_no = " & intRecord_no
            End If
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            sReturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
            If sReturn = "OK" Then
            Else
                error_number(sReturn)
            End If
        Catch ex As Exception
            logg("Error save_consumption_tool, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_consumption_tool", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub btnConsumption_tool_update_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_update.Click
        Try
            If txtConsumption_tool_id.Text <> "" And txtConsumption_tool_description.Text <> "" Then
                save_consumption_tool(False)
                empty_consumption_tool()
                load_consumption_tool()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_update_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_edit_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_edit.Click
        Dim dgr As DataGridViewRow = dgvConsumption_tool.CurrentRow
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Else

                empty_consumption_tool()

                If Not IsDBNull(dgr.Cells("tool_id").Value) Then
                    txtConsumption_tool_id.Text = dgr.Cells("tool_id").Value
                Else
                    txtConsumption_tool_id.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_description").Value) Then
                    txtConsumption_tool_description.Text = dgr.Cells("tool_description").Value
                Else
                    txtConsumption_tool_description.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_group").Value) Then
                    Dim tool_group As String = dgr.Cells("tool_group").Value
                    choose_value_in_combobox(cmbConsumption_tool_group, tool_group)
                Else
                    cmbConsumption_tool_group.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_cost").Value) Then
                    txtConsumption_tool_cost.Text = dgr.Cells("tool_cost").Value
                Else
                    txtConsumption_tool_cost.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_supplier_id").Value) Then
                    txtConsumption_tool_supplier_id.Text = dgr.Cells("tool_supplier_id").Value
                Else
                    txtConsumption_tool_supplier_id.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_supplier_name").Value) Then
                    txtConsumption_tool_supplier_name.Text = dgr.Cells("tool_supplier_name").Value
                Else
                    txtConsumption_tool_supplier_name.Text = ""
                End If

                If Not IsDBNull(dgr.Cells("tool_storage").Value) Then
                    txtConsumption_tool_storage.Text = dgr.Cells("tool_storage").Value
                Else
                    txtConsumption_tool_storage.Text = ""
                End If

                intRecord_no = dgr.Cells("record_no").Value
                dgvConsumption_tool.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_edit_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_delete_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_delete.Click
        Dim dgr As DataGridViewRow = dgvConsumption_tool.CurrentRow
        Dim str As String = ""
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Else
                intRecord_no = dgr.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(841)) = MsgBoxResult.Ok Then
                    str = "delete from object_consumption_tool where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    Dim strReturn As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, str)
                    If strReturn <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(841))
                    End If
                End If
                empty_consumption_tool()
                load_consumption_tool()
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_save_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_save.Click
        Try
            If txtConsumption_tool_id.Text <> "" And txtConsumption_tool_description.Text <> "" Then
                save_consumption_tool(True)
                empty_consumption_tool()
                load_consumption_tool()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_cancel_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

#End Region

#Region "consumption_tool_group"

    Private Sub tsmiConsumption_tool_group_Click(sender As Object, e As EventArgs) Handles tsmiConsumption_tool_group.Click
        empty_consumption_tool_group()
        load_consumption_tool_group()
        tabAdmin.SelectTab(tabpConsumption_tool_group)
    End Sub

    Private Sub load_consumption_tool_group()
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet = objws.fensavo_get_consumption_tool_group_admin(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                dgvConsumption_tool_group.DataSource = ds.Tables(0)
                dgvConsumption_tool_group.Columns("record_no").Visible = False
                dgvConsumption_tool_group.Columns("company_id").Visible = False
                dgvConsumption_tool_group.Columns("code").HeaderText = tlFensavo.Tl(199)
                dgvConsumption_tool_group.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvConsumption_tool_group.CurrentCell = Nothing
                btnConsumption_tool_group_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_consumption_tool_group, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_consumption_tool_group", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_consumption_tool_group()
        txtConsumption_tool_group_id.Text = ""
        txtConsumption_tool_group_description.Text = ""
    End Sub

    Private Sub save_consumption_tool_group(create_new As Boolean)
        Dim sSQL As String = ""
        Dim sReturn As String = ""
        Try
            Dim tool_group_id As String = Replace(txtConsumption_tool_group_id.Text, "'", "''")
            Dim tool_group_description As String = Replace(txtConsumption_tool_group_description.Text, "'", "''")
            If create_new = True Then
                sSQL = "insert into object_consumption_tool_group (company_id, code, description) values ('" & StrCompany_id & "', '" & tool_group_id & "', '" & tool_group_description & "')"
            Else
                sSQL = "update object_consumption_tool_group set company_id = '" & StrCompany_id & "', code = '" & tool_group_id & "', description = '" & tool_group_description & "' where record_no = " & intRecord_no
            End If
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            sReturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
            If sReturn = "OK" Then
            Else
                error_number(sReturn)
            End If
        Catch ex As Exception
            logg("Error save_consumption_tool_group, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_consumption_tool_group", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub btnConsumption_tool_group_update_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_group_update.Click
        Try
            If txtConsumption_tool_group_id.Text <> "" And txtConsumption_tool_group_description.Text <> "" Then
                save_consumption_tool_group(False)
                empty_consumption_tool_group()
                load_consumption_tool_group()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_group_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_group_update_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_group_edit_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_group_edit.Click
        Dim dgr As DataGridViewRow = dgvConsumption_tool_group.CurrentRow
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Else
                empty_consumption_tool_group()
                If Not IsDBNull(dgr.Cells("code").Value) Then
                    txtConsumption_tool_group_id.Text = dgr.Cells("code").Value
                Else
                    txtConsumption_tool_group_id.Text = ""
                End If
                If Not IsDBNull(dgr.Cells("description").Value) Then
                    txtConsumption_tool_group_description.Text = dgr.Cells("description").Value
                Else
                    txtConsumption_tool_group_description.Text = ""
                End If
                intRecord_no = dgr.Cells("record_no").Value
                dgvConsumption_tool_group.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_group_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_group_edit_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_group_delete_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_group_delete.Click
        Dim dgr As DataGridViewRow = dgvConsumption_tool_group.CurrentRow
        Dim str As String = ""
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Else
                intRecord_no = dgr.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(841)) = MsgBoxResult.Ok Then
                    str = "delete from object_consumption_tool_group where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If
                    Dim strReturn As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, str)
                    If strReturn <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(841))
                    End If
                End If
                empty_consumption_tool_group()
                load_consumption_tool_group()
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_group_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_group_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_group_save_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_group_save.Click
        Try
            If txtConsumption_tool_group_id.Text <> "" And txtConsumption_tool_group_description.Text <> "" Then
                save_consumption_tool_group(True)
                empty_consumption_tool_group()
                load_consumption_tool_group()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_group_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_group_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_group_cancel_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_group_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

#End Region

End Class
