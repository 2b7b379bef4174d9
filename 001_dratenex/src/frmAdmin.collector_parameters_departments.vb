Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function load_collector_parameters() As Boolean

        Me.cmbMachine_box_type.Items.Clear()
        Me.cmbMachine_box_type.Items.Add("ADAM-6051")
        Me.cmbMachine_box_type.Items.Add("ADAM-6050")
        Me.cmbMachine_box_type.Items.Add("ADAM-6052")
        Me.cmbMachine_box_type.Items.Add("CADAS")
        Me.cmbMachine_box_type.Items.Add("DL-100")
        Me.cmbMachine_box_type.Items.Add("GGABplc")
        Me.cmbMachine_box_type.Items.Add("ManualMachine")
        Me.cmbMachine_box_type.Items.Add("Phoenix")
        Me.cmbMachine_box_type.Items.Add("plc5172")

        Me.cmbMachine_terminal_type.Items.Clear()
        Me.cmbMachine_terminal_type.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_terminal_type.Items.Add("Barcode-reader")
        Me.cmbMachine_terminal_type.Items.Add("FAT800")
        Me.cmbMachine_terminal_type.Items.Add("B-Touch")
        Me.cmbMachine_terminal_type.Items.Add("GGABplc")
        Me.cmbMachine_terminal_type.SelectedIndex = 0

        Me.cmbMachine_multi_order_func.Items.Clear()
        Me.cmbMachine_multi_order_func.Items.Add("parallell")
        Me.cmbMachine_multi_order_func.Items.Add("sequential")

        Dim port_col(15) As String
        port_col(0) = "0"
        port_col(1) = "1"
        port_col(2) = "2"
        port_col(3) = "3"
        port_col(4) = "4"
        port_col(5) = "5"
        port_col(6) = "6"
        port_col(7) = "7"
        port_col(8) = "8"
        port_col(9) = "9"
        port_col(10) = "10"
        port_col(11) = "11"
        port_col(12) = "12"
        port_col(13) = "13"
        port_col(14) = "14"
        port_col(15) = "15"

        Me.cmbMachine_location_port1.Items.Clear()
        Me.cmbMachine_location_port1.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port2.Items.Clear()
        Me.cmbMachine_location_port2.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port3.Items.Clear()
        Me.cmbMachine_location_port3.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port4.Items.Clear()
        Me.cmbMachine_location_port4.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port5.Items.Clear()
        Me.cmbMachine_location_port5.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port6.Items.Clear()
        Me.cmbMachine_location_port6.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port7.Items.Clear()
        Me.cmbMachine_location_port7.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port8.Items.Clear()
        Me.cmbMachine_location_port8.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port9.Items.Clear()
        Me.cmbMachine_location_port9.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port10.Items.Clear()
        Me.cmbMachine_location_port10.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port11.Items.Clear()
        Me.cmbMachine_location_port11.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port12.Items.Clear()
        Me.cmbMachine_location_port12.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port13.Items.Clear()
        Me.cmbMachine_location_port13.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port14.Items.Clear()
        Me.cmbMachine_location_port14.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_location_port15.Items.Clear()
        Me.cmbMachine_location_port15.Items.Add(tlFensavo.Tl(580))

        Me.cmbMachine_remap_port0.Items.Clear()
        Me.cmbMachine_remap_port0.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port1.Items.Clear()
        Me.cmbMachine_remap_port1.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port2.Items.Clear()
        Me.cmbMachine_remap_port2.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port3.Items.Clear()
        Me.cmbMachine_remap_port3.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port4.Items.Clear()
        Me.cmbMachine_remap_port4.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port5.Items.Clear()
        Me.cmbMachine_remap_port5.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port6.Items.Clear()
        Me.cmbMachine_remap_port6.Items.Add(tlFensavo.Tl(580))
        Me.cmbMachine_remap_port7.Items.Clear()
        Me.cmbMachine_remap_port7.Items.Add(tlFensavo.Tl(580))

        For Each port As String In port_col

            Me.cmbMachine_location_port1.Items.Add(port)
            Me.cmbMachine_location_port2.Items.Add(port)
            Me.cmbMachine_location_port3.Items.Add(port)
            Me.cmbMachine_location_port4.Items.Add(port)
            Me.cmbMachine_location_port5.Items.Add(port)
            Me.cmbMachine_location_port6.Items.Add(port)
            Me.cmbMachine_location_port7.Items.Add(port)
            Me.cmbMachine_location_port8.Items.Add(port)
            Me.cmbMachine_location_port9.Items.Add(port)
            Me.cmbMachine_location_port10.Items.Add(port)
            Me.cmbMachine_location_port11.Items.Add(port)
            Me.cmbMachine_location_port12.Items.Add(port)
            Me.cmbMachine_location_port13.Items.Add(port)
            Me.cmbMachine_location_port14.Items.Add(port)
            Me.cmbMachine_location_port15.Items.Add(port)

            Me.cmbMachine_remap_port0.Items.Add(port)
            Me.cmbMachine_remap_port1.Items.Add(port)
            Me.cmbMachine_remap_port2.Items.Add(port)
            Me.cmbMachine_remap_port3.Items.Add(port)
            Me.cmbMachine_remap_port4.Items.Add(port)
            Me.cmbMachine_remap_port5.Items.Add(port)
            Me.cmbMachine_remap_port6.Items.Add(port)
            Me.cmbMachine_remap_port7.Items.Add(port)

        Next

        Me.cmbMachine_location_port1.SelectedIndex = 0
        Me.cmbMachine_location_port2.SelectedIndex = 0
        Me.cmbMachine_location_port3.SelectedIndex = 0
        Me.cmbMachine_location_port4.SelectedIndex = 0
        Me.cmbMachine_location_port5.SelectedIndex = 0
        Me.cmbMachine_location_port6.SelectedIndex = 0
        Me.cmbMachine_location_port7.SelectedIndex = 0
        Me.cmbMachine_location_port8.SelectedIndex = 0
        Me.cmbMachine_location_port9.SelectedIndex = 0
        Me.cmbMachine_location_port10.SelectedIndex = 0
        Me.cmbMachine_location_port11.SelectedIndex = 0
        Me.cmbMachine_location_port12.SelectedIndex = 0
        Me.cmbMachine_location_port13.SelectedIndex = 0
        Me.cmbMachine_location_port14.SelectedIndex = 0
        Me.cmbMachine_location_port15.SelectedIndex = 0

        Me.cmbMachine_remap_port0.SelectedIndex = 0
        Me.cmbMachine_remap_port1.SelectedIndex = 0
        Me.cmbMachine_remap_port2.SelectedIndex = 0
        Me.cmbMachine_remap_port3.SelectedIndex = 0
        Me.cmbMachine_remap_port4.SelectedIndex = 0
        Me.cmbMachine_remap_port5.SelectedIndex = 0
        Me.cmbMachine_remap_port6.SelectedIndex = 0
        Me.cmbMachine_remap_port7.SelectedIndex = 0

        Return True

    End Function

    Private Sub tsmiBasic_machines_Click(sender As Object, e As EventArgs) Handles tsmiBasic_machines.Click
        empty_machine()
        load_machine_2()
        tabAdmin.SelectTab(tabpMachines)
    End Sub

    Private Sub btnDepartment_update_Click(sender As Object, e As EventArgs) Handles btnDepartment_update.Click
        Try
            If InStr(Me.txtDepartment_department.Text, ":") = 0 Then
                If Me.txtDepartment_department.Text <> "" And Me.txtDepartment_description.Text <> "" Then
                    save_department(False)
                    empty_department()
                    load_department()
                Else
                    MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(2))
                End If
            Else
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(2), , tlFensavo.Tl(2))
            End If
        Catch ex As Exception
            logg("Error btnDepartment_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDepartment_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDepartment_edit_Click(sender As Object, e As EventArgs) Handles btnDepartment_edit.Click
        Dim cRow As DataGridViewRow = Me.dgvDepartment.CurrentRow
        Try
            If IsNothing(cRow) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(2))
                Exit Sub
            End If

            If Not IsDBNull(cRow.Cells("code").Value) Then
                Me.txtDepartment_department.Text = cRow.Cells("code").Value
            End If

            If Not IsDBNull(cRow.Cells("description").Value) Then
                Me.txtDepartment_description.Text = cRow.Cells("description").Value
            End If

            If Not IsDBNull(cRow.Cells("notes").Value) Then
                Me.txtDepartment_note.Text = cRow.Cells("notes").Value
            End If

            intRecord_no = cRow.Cells("record_no").Value

            Me.dgvDepartment.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnDepartment_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(2))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDepartment_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
        Exit Sub
    End Sub

    Private Sub btnDepartment_delete_Click(sender As Object, e As EventArgs) Handles btnDepartment_delete.Click
        Dim cRow As DataGridViewRow = Me.dgvDepartment.CurrentRow
        Dim query As String = ""
        Dim result As String = ""

        Try
            If IsNothing(cRow) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(2))
                Exit Sub
            End If

            If Not IsNothing(cRow) Then
                intRecord_no = cRow.Cells("record_no").Value
            End If

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(2)) = vbOK Then
                query = "delete from object_departments where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query)

                If result <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(2))
                Else
                    If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateDepartment") Then
                        logg("frmAdmin, UpdateDepartment, failed creating event indicating departments updated ")
                    End If
                End If

            End If

            empty_department()
            load_department()

        Catch ex As Exception
            logg("Error btnDepartment_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDepartment_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
        Exit Sub
    End Sub

    Private Sub btnDepartment_save_Click(sender As Object, e As EventArgs) Handles btnDepartment_save.Click
        Try
            If InStr(Me.txtDepartment_department.Text, ":") = 0 Then
                If Me.txtDepartment_department.Text <> "" And Me.txtDepartment_description.Text <> "" Then
                    save_department(True)
                    empty_department()
                    load_department()
                Else
                    MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(2))
                End If
            Else
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(2), , tlFensavo.Tl(2))
            End If
        Catch ex As Exception
            logg("Error btnDepartment_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDepartment_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDepartment_cancel_Click(sender As Object, e As EventArgs) Handles btnDepartment_cancel.Click
        Me.tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub load_department()
        Dim ds As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
            If Not ds Is Nothing Then
                dgvDepartment.DataSource = ds.Tables(0)
                dgvDepartment.Columns("record_no").Visible = False
                dgvDepartment.Columns("company_id").Visible = False
                dgvDepartment.Columns("code").HeaderText = tlFensavo.Tl(2)
                dgvDepartment.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvDepartment.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvDepartment.CurrentCell = Nothing
                Me.btnDepartment_cancel.Focus()
                intRecord_no = -1
            End If
            DataManager.loadData(clsData.enmDataType.Department, True)
        Catch ex As Exception
            logg("Error load_department, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_department")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_department(create_new As Boolean)

        Dim query As String = ""
        Dim result As String = ""

        Try
            Dim fir As String = Replace(Me.txtDepartment_department.Text, "'", "''")
            Dim des As String = Replace(Me.txtDepartment_description.Text, "'", "''")
            Dim note As String = Replace(Me.txtDepartment_note.Text, "'", "''")

            If create_new = True Then
                query = "insert into object_departments (company_id, code, description, notes) values ('" & StrCompany_id & "', '" & fir & "', '" & des & "', '" & note & "')"
            Else
                query = "update object_departments SET code = '" & fir & "', description = '" & des & "', notes = '" & note & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query)

            If result <> "OK" Then
                error_number(result)
            Else
                If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateDepartment") Then
                    logg("frmAdmin, UpdateDepartment, failed creating event indicating departments updated ")
                End If
            End If

        Catch ex As Exception
            logg("Error save_department, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(2))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_department")
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub empty_department()
        Me.txtDepartment_department.Text = ""
        Me.txtDepartment_description.Text = ""
        Me.txtDepartment_note.Text = ""
    End Sub

    Private Sub tsmiBasic_departments_Click(sender As Object, e As EventArgs) Handles tsmiBasic_departments.Click
        empty_department()
        load_department()
        tabAdmin.SelectTab(tabpDepartment)
    End Sub

    Private Sub load_category()
        Dim ds As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
            If Not ds Is Nothing Then
                dgvCategory.DataSource = ds.Tables(0)
                dgvCategory.Columns("record_no").Visible = False
                dgvCategory.Columns("company_id").Visible = False
                dgvCategory.Columns("code").HeaderText = tlFensavo.Tl(332)
                dgvCategory.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvCategory.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvCategory.CurrentCell = Nothing
                Me.btnCategory_cancel.Focus()
                intRecord_no = -1
            End If
            DataManager.loadData(clsData.enmDataType.Category, True)
        Catch ex As Exception
            logg("Error load_category, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_category")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_category()
        Me.txtCategory_category.Text = ""
        Me.txtCategory_description.Text = ""
        Me.txtCategory_note.Text = ""
    End Sub

    Private Sub save_category(create_new As Boolean)

        Dim query As String = ""
        Dim result As String = ""

        Try
            Dim cat As String = Replace(Me.txtCategory_category.Text, "'", "''")
            Dim des As String = Replace(Me.txtCategory_description.Text, "'", "''")
            Dim note As String = Replace(Me.txtCategory_note.Text, "'", "''")

            If create_new = True Then
                query = "insert into object_machine_categories (company_id, code, description, notes) values ('" & StrCompany_id & "', '" & cat & "', '" & des & "', '" & note & "')"
            Else
                query = "update object_machine_categories SET code = '" & cat & "', description = '" & des & "', notes = '" & note & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query)

            If result <> "OK" Then
                error_number(result)
            Else
                If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateCategory") Then
                    logg("frmAdmin, UpdateCategory, failed creating event indicating category updated ")
                End If
            End If

        Catch ex As Exception
            logg("Error save_category, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(332))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_category")
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub

    Private Sub btnCategory_update_Click(sender As Object, e As EventArgs) Handles btnCategory_update.Click
        Try
            If InStr(Me.txtCategory_category.Text, ":") = 0 Then
                If Me.txtCategory_category.Text <> "" And Me.txtCategory_description.Text <> "" Then
                    save_category(False)
                    empty_category()
                    load_category()

                    Dim ds_machine_list As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
                    If ds_is_valid(ds_machine_list) Then
                        For Each row As DataRow In ds_machine_list.Tables(0).Rows
                            If Not (Not IsDBNull(row("category")) AndAlso row("category") <> "") Then
                                MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Exclamation)
                                Exit For
                            End If
                        Next
                    End If
                Else
                    MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(332))
                End If
            Else
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(332), , tlFensavo.Tl(332))
            End If
        Catch ex As Exception
            logg("Error btnCategory_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCategory_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCategory_edit_Click(sender As Object, e As EventArgs) Handles btnCategory_edit.Click
        Dim cRow As DataGridViewRow = Me.dgvCategory.CurrentRow
        Try
            If IsNothing(cRow) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(332))
                Exit Sub
            End If

            If Not IsDBNull(cRow.Cells("code").Value) Then
                Me.txtCategory_category.Text = cRow.Cells("code").Value
            End If

            If Not IsDBNull(cRow.Cells("description").Value) Then
                Me.txtCategory_description.Text = cRow.Cells("description").Value
            End If

            If Not IsDBNull(cRow.Cells("notes").Value) Then
                Me.txtCategory_note.Text = cRow.Cells("notes").Value
            End If

            intRecord_no = cRow.Cells("record_no").Value

            Me.dgvCategory.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnCategory_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(332))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCategory_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
        Exit Sub
    End Sub


End Class
