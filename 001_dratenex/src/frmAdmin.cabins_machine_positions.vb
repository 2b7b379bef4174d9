Imports dratenex.modBugsnag
Imports eltevik
Imports OpcLabs.EasyOpc.DataAccess

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Dim strPosition_machine_id As String

#Region "Color"

    Private Sub load_color()

        Try
            Dim ds As DataSet = objws.fensavo_get_color_list(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then

                dgvColor.DataSource = ds.Tables(0)

                dgvColor.Columns("record_no").Visible = False
                dgvColor.Columns("company_id").Visible = False
                dgvColor.Columns("code").HeaderText = tlFensavo.Tl(832)
                dgvColor.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvColor.Columns("note").HeaderText = tlFensavo.Tl(115)

                'Disable any row selection
                dgvColor.CurrentCell = Nothing
                intRecord_no = -1

            End If

        Catch ex As Exception
            logg("Error load_color, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_color", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub save_color(ByVal create_new As Boolean)

        Dim strSql As String = ""
        Dim verify As String = ""

        Try

            Dim code As String = Replace(txtColor_id.Text, "'", "''")
            Dim description As String = Replace(txtColor_description.Text, "'", "''")
            Dim note As String = Replace(txtColor_note.Text, "'", "''")

            If create_new Then
                strSql = "insert into object_color " &
                         "(company_id, " &
                         "code, " &
                         "description, " &
                         "note) values " &
                         "('" & StrCompany_id & "', " &
                         "'" & code & "', " &
                         "'" & description & "', " &
                         "'" & note & "')"

            Else
                strSql = "update object_color " &
                         "set code = '" & code & "', " &
                         "description = '" & description & "', " &
                         "note = '" & note & "' where record_no = " & intRecord_no
            End If

            verify = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username(), strSql)

            If verify <> "OK" Then
                error_number(verify)
            End If

        Catch ex As Exception
            logg("Error save_color, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_color", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(832))
            Throw

        End Try

    End Sub

#End Region

#Region "Cabin"

    Private Sub empty_cabin()

        'Set screen
        txtCabin_id.Text = ""
        txtCabin_description.Text = ""
        txtCabin_application.Text = ""
        txtCabin_port.Text = ""
        txtCabin_server_id.Text = ""


    End Sub
    Private Sub save_cabin(ByVal create_new As Boolean)

        Dim strSql As String = ""
        Dim verify As String = ""

        Try
            Dim tool_cabin_id As String = Replace(txtCabin_id.Text, "'", "''")
            Dim description As String = Replace(txtCabin_description.Text, "'", "''")

            Dim server_id As String = Replace(txtCabin_server_id.Text, "'", "''")
            Dim port As String = Replace(txtCabin_port.Text, "'", "''")
            Dim application As String = Replace(txtCabin_application.Text, "'", "''")

            If create_new Then
                strSql = "insert into object_consumption_tool_cabin " &
                         "(company_id, " &
                         "tool_cabin_id, " &
                         "description, " &
                         "server_id, " &
                         "port, " &
                         "application) values " &
                         "('" & StrCompany_id & "', " &
                         "'" & tool_cabin_id & "', " &
                         "'" & description & "', " &
                         "'" & server_id & "', " &
                         "'" & port & "' ," &
                         "'" & application & "')"
            Else
                strSql = "update object_consumption_tool_cabin " &
                         "set tool_cabin_id = '" & tool_cabin_id & "', " &
                         "description = '" & description & "', " &
                         "server_id = '" & server_id & "', " &
                         "port = '" & port & "', " &
                         "application = '" & application & "' where record_no = " & intRecord_no
            End If

            verify = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username(), strSql)

            If verify <> "OK" Then
                error_number(verify)
            End If

        Catch ex As Exception
            logg("Error save_cabin, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_cabin", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Throw

        End Try

    End Sub
    Private Sub load_cabin()

        Try
            Dim ds As DataSet = objws.fensavo_get_cabin_list(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then

                dgvCabin.DataSource = ds.Tables(0)

                dgvCabin.Columns("record_no").Visible = False
                dgvCabin.Columns("company_id").Visible = False
                dgvCabin.Columns("tool_cabin_id").HeaderText = tlFensavo.Tl(839)
                dgvCabin.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvCabin.Columns("server_id").HeaderText = tlFensavo.Tl(857)
                dgvCabin.Columns("port").HeaderText = tlFensavo.Tl(856)
                dgvCabin.Columns("application").HeaderText = tlFensavo.Tl(413)

                'Disable any row selection
                intRecord_no = -1

            End If
        Catch ex As Exception
            logg("Error load_cabin, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_cabin", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub tsmiConsumption_tool_cabin_Click(sender As Object, e As EventArgs) Handles tsmiConsumption_tool_cabin.Click

        empty_cabin()
        load_cabin()
        tabAdmin.SelectTab(tabpConsumption_tool_cabin)

    End Sub
    Private Sub btnCabin_update_Click(sender As Object, e As EventArgs) Handles btnCabin_update.Click

        Try
            If txtCabin_id.Text <> "" And txtCabin_description.Text <> "" Then

                save_cabin(False)

                empty_cabin()
                load_cabin()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If

        Catch ex As Exception
            logg("Error btnCabin_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCabin_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnCabin_edit_Click(sender As Object, e As EventArgs) Handles btnCabin_edit.Click

        Dim currentRow As DataGridViewRow = dgvCabin.CurrentRow

        Try
            'Check if you click the edit button without selecting any row
            If IsNothing(currentRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            Else
                empty_cabin()

                If Not IsDBNull(currentRow.Cells("tool_cabin_id").Value) Then
                    txtCabin_id.Text = currentRow.Cells("tool_cabin_id").Value
                Else
                    txtCabin_id.Text = ""
                End If

                If Not IsDBNull(currentRow.Cells("description").Value) Then
                    txtCabin_description.Text = currentRow.Cells("description").Value
                Else
                    txtCabin_description.Text = ""
                End If

                If Not IsDBNull(currentRow.Cells("server_id").Value) Then
                    txtCabin_server_id.Text = currentRow.Cells("server_id").Value
                Else
                    txtCabin_server_id.Text = ""
                End If

                If Not IsDBNull(currentRow.Cells("port").Value) Then
                    txtCabin_port.Text = currentRow.Cells("port").Value
                Else
                    txtCabin_port.Text = ""
                End If

                If Not IsDBNull(currentRow.Cells("application").Value) Then
                    txtCabin_application.Text = currentRow.Cells("application").Value
                Else
                    txtCabin_application.Text = ""
                End If

                'Update record_no
                intRecord_no = currentRow.Cells("record_no").Value

                'Active cell not possible for this moment
                dgvCabin.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnCabin_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCabin_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnCabin_delete_Click(sender As Object, e As EventArgs) Handles btnCabin_delete.Click

        Dim currentRow As DataGridViewRow = dgvCabin.CurrentRow
        Dim strSql As String = ""
        Dim verify As String = ""

        Try

            If IsNothing(currentRow) Then

                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))

            Else

                intRecord_no = currentRow.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(841)) = MsgBoxResult.Ok Then

                    strSql = "delete from object_consumption_tool_cabin " &
                             "where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    verify = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username(), strSql)

                    If verify <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
                    End If

                End If

                'Set screen
                empty_cabin()

                'Load
                load_cabin()

            End If

        Catch ex As Exception
            logg("Error btnCabin_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCabin_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnCabin_save_Click(sender As Object, e As EventArgs) Handles btnCabin_save.Click
        Try
            If txtCabin_id.Text <> "" And txtCabin_description.Text <> "" Then

                save_cabin(True)

                empty_cabin()
                load_cabin()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            End If

        Catch ex As Exception
            logg("Error btnCabin_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCabin_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnCabin_cancel_Click(sender As Object, e As EventArgs) Handles btnCabin_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

#End Region

#Region "Machine position"

    Private Sub tsmiConsumption_tool_machine_position_Click(sender As Object, e As EventArgs) Handles tsmiConsumption_tool_machine_position.Click

        modShared.get_machine_list(cmbMachine_position_machine, "", False, False, False)

        empty_machine_position()

        tabAdmin.SelectTab(tabpMachine_position)

    End Sub

    Private Sub btnMachine_position_show_machine_Click(sender As Object, e As EventArgs) Handles btnMachine_position_show_machine.Click

        empty_machine_position()

        load_machine_position()

        tabAdmin.SelectTab(tabpMachine_position)

    End Sub

    Private Sub empty_machine_position()

        'Set screen
        txtMachine_position_tool_position.Text = ""
        txtMachine_position_desciption.Text = ""

    End Sub
    Private Sub load_machine_position()

        Try

            strPosition_machine_id = get_value_in_combobox(cmbMachine_position_machine)
            Dim strMachine_name As String = get_value_in_combobox_end(cmbMachine_position_machine)

            If strPosition_machine_id <> "" Then

                lblMachine_position_chose_machine.Text = tlFensavo.Tl(1) & " " & strPosition_machine_id & " " & strMachine_name

                Dim ds As DataSet = objws.fensavo_get_machine_position(StrCompany_id, StrCompany_key, strPosition_machine_id)
                If Not ds Is Nothing Then

                    dgvMachine_position.DataSource = ds.Tables(0)

                    dgvMachine_position.Columns("record_no").Visible = False
                    dgvMachine_position.Columns("company_id").Visible = False
                    dgvMachine_position.Columns("machine_id").Visible = False
                    dgvMachine_position.Columns("tool_position").HeaderText = tlFensavo.Tl(846)
                    dgvMachine_position.Columns("description").HeaderText = tlFensavo.Tl(19)

                    'Disable any row selection
                    intRecord_no = -1

                End If
            End If

        Catch ex As Exception
            logg("Error load_cabin, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_cabin", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub save_machine_position(ByVal create_new As Boolean)

        Dim strSql As String = ""
        Dim verify As String = ""

        Try

            Dim tool_position As String = Replace(txtMachine_position_tool_position.Text, "'", "''")
            Dim description As String = Replace(txtMachine_position_desciption.Text, "'", "''")

            If create_new Then
                strSql = "insert into object_machine_consumption_tool_position " &
                         "(company_id, " &
                         "machine_id, " &
                         "tool_position, " &
                         "description) values " &
                         "('" & StrCompany_id & "', " &
                         "'" & Replace(strPosition_machine_id, "'", "''") & "', " &
                         "'" & tool_position & "', " &
                         "'" & description & "')"
            Else
                strSql = "update object_machine_consumption_tool_position " &
                         "set tool_position = '" & tool_position & "', " &
                         "description = '" & description & "' where record_no = " & intRecord_no
            End If

            verify = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username(), strSql)

            If verify <> "OK" Then
                error_number(verify)
            End If

        Catch ex As Exception
            logg("Error save_machine_position, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_machine_position", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(845))
            Throw

        End Try

    End Sub

    Private Sub btnMachine_position_cancel_Click(sender As Object, e As EventArgs) Handles btnMachine_position_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

    Private Sub btnMachine_position_update_Click(sender As Object, e As EventArgs) Handles btnMachine_position_update.Click

        Try
            If txtMachine_position_tool_position.Text <> "" And txtMachine_position_desciption.Text <> "" Then

                save_machine_position(False)

                empty_machine_position()
                load_machine_position()

            Else
                MsgBox(tlFensavo.Tl(535))
            End If

        Catch ex As Exception
            logg("Error btnMachine_position_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_position_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnMachine_position_edit_Click(sender As Object, e As EventArgs) Handles btnMachine_position_edit.Click

        Dim currentRow As DataGridViewRow = dgvMachine_position.CurrentRow

        Try
            If IsNothing(currentRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(845))
            Else
                empty_machine_position()

                If Not IsDBNull(currentRow.Cells("tool_position").Value) Then
                    txtMachine_position_tool_position.Text = currentRow.Cells("tool_position").Value
                Else
                    txtMachine_position_tool_position.Text = ""
                End If

                If Not IsDBNull(currentRow.Cells("description").Value) Then
                    txtMachine_position_desciption.Text = currentRow.Cells("description").Value
                Else
                    txtMachine_position_desciption.Text = ""
                End If


                'Update record_no
                intRecord_no = currentRow.Cells("record_no").Value

                'Active cell not possible for this moment
                dgvMachine_position.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnMachine_position_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(845))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_position_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub
    Private Sub btnMachine_position_delete_Click(sender As Object, e As EventArgs) Handles btnMachine_position_delete.Click


        Dim currentRow As DataGridViewRow = dgvMachine_position.CurrentRow
        Dim strSql As String = ""
        Dim verify As String = ""

        Try

            If IsNothing(currentRow) Then

                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(845))

            Else

                intRecord_no = currentRow.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(845)) = MsgBoxResult.Ok Then

                    strSql = "delete from object_machine_consumption_tool_position " &
                             "where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    verify = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username(), strSql)

                    If verify <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
                    End If

                End If

                'Set screen
                empty_machine_position()

                'Load
                load_machine_position()

            End If

        Catch ex As Exception
            logg("Error btnMachine_position_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_position_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnMachine_position_save_Click(sender As Object, e As EventArgs) Handles btnMachine_position_save.Click

        Try
            If txtMachine_position_tool_position.Text <> "" And txtMachine_position_desciption.Text <> "" Then

                save_machine_position(True)

                empty_machine_position()
                load_machine_position()

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(845))
            End If

        Catch ex As Exception
            logg("Error btnMachine_position_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_position_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub


#End Region

#Region "eTouch_parameters"

    Private Sub tsmie_touch_menu_Click(sender As Object, e As EventArgs) Handles tsmie_touch_menu.Click

        empty_eTouch_parameters_menu()

        load_etouch_parameters_menu()

        tabAdmin.SelectTab(tabpeTouch_menu)

        btneTouch_menu_cancel.Focus()

    End Sub

    Private Sub empty_eTouch_parameters_menu()
        cbxeTouch_menu_consumption_tool.Checked = False
        cbxeTouch_menu_machine_list.Checked = False
        cbxeTouch_menu_notes.Checked = False
        cbxeTouch_menu_other.Checked = False
        cbxeTouch_menu_overview.Checked = False
        cbxeTouch_menu_print.Checked = False
        cbxeTouch_menu_scrap.Checked = False
        cbxeTouch_menu_statistics.Checked = False
        cbxeTouch_menu_stop_reason.Checked = False

        cbxeTouch_menu_material.Checked = False
        cbxeTouch_menu_good_qty.Checked = False
        cbxeTouch_menu_document.Checked = False
        cbxeTouch_menu_traceability.Checked = False
        cbxeTouch_menu_label.Checked = False
        cbxeTouch_menu_show_order.Checked = False
        cbxeTouch_menu_part_question.Checked = False
        cbxeTouch_menu_friend.Checked = False
    End Sub

#End Region

End Class
