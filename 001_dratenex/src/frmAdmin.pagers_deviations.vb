Imports System.Security.Cryptography
Imports Bugsnag
Imports DevExpress.XtraEditors
Imports okuma_tool_datahandling
Imports System.Web.Script.Serialization
Imports dratenex.modFTP
Imports dratenex.fensavo_service
Imports dratenex.eltevik
Imports System.Math

Partial Public Class frmAdmin
    Inherits XtraForm

    Private Sub btnPager_groups_delete_Click(sender As Object, e As EventArgs) Handles btnPager_groups_delete.Click
        Dim row As DataGridViewRow = dgvPager_group.CurrentRow
        Dim sqlstr As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(827))
            Else
                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(827)) = vbOK Then
                    sqlstr = "delete from object_pager_groups where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy = True Then
                        objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
                    End If

                    Dim returnstr As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sqlstr)

                    If returnstr <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(827))
                    End If
                End If

                empty_pager_group()
                load_pager_group()
            End If

        Catch ex As Exception
            logg("Error btnPager_group_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_group_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnPager_groups_save_Click(sender As Object, e As EventArgs) Handles btnPager_groups_save.Click
        Try
            If txtPager_group_id.Text <> "" And txtPager_group_description.Text <> "" Then

                save_pager_group(True)

                empty_pager_group()
                load_pager_group()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(827))
            End If
        Catch ex As Exception
            logg("Error btnPager_group_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_group_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnPager_groups_cancel_Click(sender As Object, e As EventArgs) Handles btnPager_groups_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub load_pager()
        Try
            Dim counter As Integer
            counter = 0

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            Dim dsData As DataSet = objws.fensavo_get_pager_list(StrCompany_id, StrCompany_key)

            If dsData IsNot Nothing Then

                dgvPager.DataSource = dsData.Tables(0)


                dgvPager.Columns("record_no").Visible = False
                dgvPager.Columns("company_id").Visible = False
                dgvPager.Columns("pager_id").HeaderText = tlFensavo.Tl(829)
                dgvPager.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvPager.Columns("group_id").HeaderText = tlFensavo.Tl(830)


                cmbPager_pager_group.Items.Clear()

                Dim dataget As DataSet = Nothing

                dataget = objws.fensavo_get_pager_group_list(StrCompany_id, StrCompany_key)


                For Each workrow As DataRow In dataget.Tables("object_pager_groups").Rows
                    cmbPager_pager_group.Items.Add(dataget.Tables("object_pager_groups").Rows(counter)("group_id") & " : " & dataget.Tables("object_pager_groups").Rows(counter)("description"))
                    counter += 1
                Next

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_pager, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_pager", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_pager()
        txtPager_description.Text = ""
        txtPager_pager_id.Text = ""
        cmbPager_pager_group.Text = ""
    End Sub
    Private Sub save_pager(create_new As Boolean)
        Dim sqlstr As String = ""
        Dim returnstr As String = ""

        Try
            Dim pager_id As String = Replace(txtPager_pager_id.Text, "'", "''")
            Dim pager_description As String = Replace(txtPager_description.Text, "'", "''")
            Dim pager_group_id As String = Replace(get_value_in_combobox(cmbPager_pager_group), "'", "''")

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            If create_new Then
                sqlstr = "insert into object_pager (company_id, pager_id, description, group_id) values (" & "'" & StrCompany_id & "', '" & pager_id & "', '" & pager_description & "', '" & pager_group_id & "')"

            Else
                sqlstr = "update object_pager SET pager_id = '" & pager_id & "', description = '" & pager_description & "', group_id = '" & pager_group_id & "' WHERE record_no = " & intRecord_no

            End If

            returnstr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sqlstr)

            If returnstr <> "OK" Then
                error_number(returnstr)
            End If

        Catch ex As Exception
            logg("Error save_pager, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_pager", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(827))
            Throw
        End Try
    End Sub

    Private Sub load_pager_group()
        Try

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            Dim dsData As DataSet = objws.fensavo_get_pager_group_list(StrCompany_id, StrCompany_key)

            If dsData IsNot Nothing Then
                dgvPager_group.DataSource = dsData.Tables(0)

                dgvPager_group.Columns("record_no").Visible = False
                dgvPager_group.Columns("company_id").Visible = False
                dgvPager_group.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvPager_group.Columns("group_id").HeaderText = tlFensavo.Tl(199)

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_pager_group, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_pager_group", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_pager_group()
        txtPager_group_id.Text = ""
        txtPager_group_description.Text = ""

    End Sub
    Private Sub save_pager_group(create_new As Boolean)
        Dim sqlstr As String = ""
        Dim returnstr As String = ""

        Try
            Dim pager_id As String = Replace(txtPager_group_id.Text, "'", "''")
            Dim pager_description As String = Replace(txtPager_group_description.Text, "'", "''")


            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            If create_new Then
                sqlstr = "insert into object_pager_groups (company_id, group_id, description) values (" & "'" & StrCompany_id & "', '" & pager_id & "', '" & pager_description & "')"
            Else
                sqlstr = "update object_pager_groups SET group_id = '" & pager_id & "', description = '" & pager_description & "' WHERE record_no = " & intRecord_no
            End If

            returnstr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sqlstr)

            If returnstr <> "OK" Then
                error_number(returnstr)
            End If

        Catch ex As Exception
            logg("Error save_pager, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_pager", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(827))
            Throw
        End Try
    End Sub

    Private Sub tsmiPager_pager_Click(sender As Object, e As EventArgs) Handles tsmiPager_pager.Click
        empty_pager()
        load_pager()

        tabAdmin.SelectTab(tabpPager_pager)

        dgvPager.CurrentCell = Nothing
    End Sub
    Private Sub btnPager_update_Click(sender As Object, e As EventArgs) Handles btnPager_update.Click
        Try
            If intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(827))
            ElseIf txtPager_pager_id.Text <> "" And txtPager_description.Text <> "" Then
                save_pager(False)

                empty_pager()
                load_pager()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(827))
            End If
        Catch ex As Exception
            logg("Error btnPager_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnPager_edit_Click(sender As Object, e As EventArgs) Handles btnPager_edit.Click
        Dim row As DataGridViewRow = dgvPager.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(827))
            Else
                If Not IsDBNull(row.Cells("pager_id").Value) Then
                    txtPager_pager_id.Text = row.Cells("pager_id").Value
                End If

                If Not IsDBNull(row.Cells("description").Value) Then
                    txtPager_description.Text = row.Cells("description").Value
                End If

                If Not IsDBNull(row.Cells("group_id").Value) Then
                    Dim tmp As String = row.Cells("group_id").Value
                    choose_value_in_combobox(cmbPager_pager_group, tmp)
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvPager.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnPager_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnPager_delete_Click(sender As Object, e As EventArgs) Handles btnPager_delete.Click
        Dim row As DataGridViewRow = dgvPager.CurrentRow
        Dim sqlstr As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(827))
            Else
                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(827)) = vbOK Then
                    sqlstr = "delete from object_pager where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy = True Then
                        objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
                    End If

                    Dim returnstr As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sqlstr)

                    If returnstr <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(827))
                    End If
                End If

                empty_pager()
                load_pager()
            End If

        Catch ex As Exception
            logg("Error btnPager_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnPager_save_Click(sender As Object, e As EventArgs) Handles btnPager_save.Click
        Try
            If txtPager_pager_id.Text <> "" And txtPager_description.Text <> "" Then
                save_pager(True)

                empty_pager()
                load_pager()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(827))
            End If
        Catch ex As Exception
            logg("Error btnPager_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnPager_cancel_Click(sender As Object, e As EventArgs) Handles btnPager_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub btnConsumption_tool_combination_machine_part_update_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_machine_part_update.Click
        save_consumption_tool_machine_part()
    End Sub
    Private Sub save_consumption_tool_machine_part()
        Dim sqlstr As String = ""
        Dim returnstr As String = ""

        Try

            Dim machine_id As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_id), "'", "''")
            Dim part_no As String = Replace(txtConsumption_tool_combination_part_no.Text, "'", "''")
            Dim op_number As Integer

            If IsNumeric(txtConsumption_tool_combination_op_number.Text) Then
                op_number = CInt(txtConsumption_tool_combination_op_number.Text)
            Else
                op_number = 0
            End If

            Dim setup1 As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup1), "'", "''")
            Dim setup2 As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup2), "'", "''")
            Dim setup3 As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup3), "'", "''")
            Dim setup4 As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup4), "'", "''")
            Dim dimension1 As String = Replace(txtConsumption_tool_combination_machine_part_dimension1.Text, "'", "''")
            Dim dimension2 As String = Replace(txtConsumption_tool_combination_machine_part_dimension2.Text, "'", "''")
            Dim dimension3 As String = Replace(txtConsumption_tool_combination_machine_part_dimension3.Text, "'", "''")
            Dim dimension4 As String = Replace(txtConsumption_tool_combination_machine_part_dimension4.Text, "'", "''")


            Dim magasin_part_length As String = Replace(txtConsumption_tool_combination_machine_part_magasin_part_length.Text, "'", "''")
            Dim magasin_facing_length As String = Replace(txtConsumption_tool_combination_machine_part_magasin_facing_length.Text, "'", "''")
            Dim ejectors1 As String = Replace(txtConsumption_tool_combination_machine_part_ejectors1.Text, "'", "''")
            Dim ejectors2 As String = Replace(txtConsumption_tool_combination_machine_part_ejectors2.Text, "'", "''")
            Dim ejectors3 As String = Replace(txtConsumption_tool_combination_machine_part_ejectors3.Text, "'", "''")
            Dim ejectors4 As String = Replace(txtConsumption_tool_combination_machine_part_ejectors4.Text, "'", "''")

            If bolConsumption_tool_machine_part Then    'Update
                sqlstr = "update object_consumption_tool_machine_part set setup1 = '" & setup1 & "', setup2 = '" & setup2 & "', setup3 = '" & setup3 & "', setup4 = '" & setup4 & "', dimension1 = '" & dimension1 & "', dimension2 = '" & dimension2 & "', dimension3 = '" & dimension3 & "',	dimension4 = '" & dimension4 & "', magasin_part_length = '" & magasin_part_length & "', magasin_facing_length = '" & magasin_facing_length & "', ejectors1 = '" & ejectors1 & "', ejectors2 = '" & ejectors2 & "', ejectors3 = '" & ejectors3 & "', ejectors4 = '" & ejectors4 & "' where record_no = " & intConsumption_tool_machine_part_record_no & " and company_id = '" & StrCompany_id & "' and machine_id = '" & machine_id & "' and part_no = '" & part_no & "' and op_number = " & op_number
            Else
                sqlstr = "insert into object_consumption_tool_machine_part (company_id, machine_id, part_no, op_number, setup1, setup2, setup3, setup4, dimension1, dimension2, dimension3,	dimension4, magasin_part_length, magasin_facing_length, ejectors1, ejectors2, ejectors3, ejectors4)"
                sqlstr = sqlstr & " values ('" & StrCompany_id & "', '" & machine_id & "', '" & part_no & "', " & op_number & ", '" & setup1 & "', '" & setup2 & "', '" & setup3 & "', '" & setup4 & "', '" & dimension1 & "', '" & dimension2 & "', '" & dimension3 & "', '" & dimension4 & "', '" & magasin_part_length & "', '" & magasin_facing_length & "', '" & ejectors1 & "', '" & ejectors2 & "', '" & ejectors3 & "', '" & ejectors4 & "')"
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            returnstr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sqlstr)

            If returnstr <> "OK" Then
                error_number(returnstr)
            End If
        Catch ex As Exception
            logg("Error save_consumption_tool_machine_part, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_consumption_tool_machine_part", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    Private Sub tsmiBasic_deviations_Click(sender As Object, e As EventArgs) Handles tsmiBasic_deviations.Click
        empty_deviations()
        load_deviations()

        tabAdmin.SelectTab(tabpDeviations)
    End Sub
    Private Sub load_deviations()
        Try

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            Dim dsData As DataSet = objws.fensavo_get_deviations(StrCompany_id, StrCompany_key)

            If dsData IsNot Nothing Then
                dgvDeviations.DataSource = dsData.Tables(0)

                dgvDeviations.Columns("record_no").Visible = False
                dgvDeviations.Columns("company_id").Visible = False
                dgvDeviations.Columns("deviation_id").HeaderText = tlFensavo.Tl(1417)
                dgvDeviations.Columns("deviation_description").HeaderText = tlFensavo.Tl(19)
                dgvDeviations.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                dgvDeviations.CurrentCell = Nothing

                cmbDeviations_machine.Items.Clear()
                get_machine_list(cmbDeviations_machine, "", False, False, False)

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_deviations, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_deviations", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_deviations()
        txtDeviations_id.Text = ""
        txtDeviations_description.Text = ""
        cmbDeviations_machine.SelectedIndex = -1
    End Sub
    Private Sub save_deviations(create_new As Boolean)
        Dim sqlstr As String = ""
        Dim returnstr As String = ""

        Try
            Dim deviation_id As String = Replace(txtDeviations_id.Text, "'", "''")
            Dim deviation_description As String = Replace(txtDeviations_description.Text, "'", "''")
            Dim deviation_machine_description As String = Replace(get_value_in_combobox(cmbDeviations_machine), "'", "''")

            If create_new Then
                sqlstr = "insert into object_deviations (company_id, machine_id, deviation_id, deviation_description) values (" & "'" & StrCompany_id & "', '" & deviation_machine_description & "', '" & deviation_id & "', '" & deviation_description & "')"
            Else
                sqlstr = "update object_deviations set machine_id = '" & deviation_machine_description & "', deviation_id = '" & deviation_id & "', deviation_description = '" & deviation_description & "' where record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()    'First select the web reference, then under advanced, Web References Url Behaviour, change to Dynamic Web References (absolute URL's)
            End If

            returnstr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sqlstr)

            If returnstr <> "OK" Then
                error_number(returnstr)
            End If

        Catch ex As Exception
            logg("Error save_deviations, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_deviations", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1415))
            Throw
        End Try
    End Sub
    Private Sub btnDeviations_update_Click(sender As Object, e As EventArgs) Handles btnDeviations_update.Click
        Try
            If intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1415))
            ElseIf txtDeviations_id.Text <> "" And txtDeviations_description.Text <> "" And cmbDeviations_machine.Text <> "" Then
                save_deviations(False)

                empty_deviations()
                load_deviations()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1415))
            End If
        Catch ex As Exception
            logg("Error btnDeviations_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDeviations_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnDeviations_edit_Click(sender As Object, e As EventArgs) Handles btnDeviations_edit.Click
        Dim row As DataGridViewRow = dgvDeviations.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1415))
            Else
                If Not IsDBNull(row.Cells("deviation_id").Value) Then
                    txtDeviations_id.Text = row.Cells("deviation_id").Value
                End If

                If Not IsDBNull(row.Cells("deviation_description").Value) Then
                    txtDeviations_description.Text = row.Cells("deviation_description").Value
                End If

                If Not IsDBNull(row.Cells("machine_id").Value) Then
                    Dim tmp As String = row.Cells("machine_id").Value
                    choose_value_in_combobox(cmbDeviations_machine, tmp)
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvDeviations.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btneviations_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btneviations_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
