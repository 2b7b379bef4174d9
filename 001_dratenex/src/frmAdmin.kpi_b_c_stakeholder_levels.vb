Imports DevExpress.Utils.Menu
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports OpcLabs.EasyOpc.UA.OperationModel.Implementation
Imports Bugsnag
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports System.Management
Imports System.Security.Cryptography
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub load_KPI_B_level()

        Try

            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_KPI_B_level(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then

                dgvKPI_B_level.DataSource = ds.Tables(0)
                dgvKPI_B_level.Columns("record_no").Visible = False
                dgvKPI_B_level.Columns("company_id").Visible = False
                dgvKPI_B_level.Columns("code").HeaderText = tlFensavo.Tl(1114) & " ID"
                dgvKPI_B_level.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_B_level.Columns("color").HeaderText = tlFensavo.Tl(832)
                load_KPI_color(cmbKPI_B_level_color)
                dgvKPI_B_level.CurrentCell = Nothing
                btnKPI_B_level_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_B_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_B_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub
    Private Sub save_KPI_B_level(create_new As Boolean)
        Dim sqA As String = ""
        Dim strResultWs As String = ""

        Try

            Dim strCode As String = txtKPI_B_level_id.Text.Replace("'", "''")
            Dim description As String = txtKPI_B_level_description.Text.Replace("'", "''")
            Dim code_color As String = get_KPI_color(cmbKPI_B_level_color)
            If create_new Then
                sqA = "insert into object_KPI_B_level (company_id, code, description, color) "
                sqA = sqA & "values "
                sqA = sqA & "('" & StrCompany_id & "', '" & strCode & "', '" & description & "', '" & code_color & "')"
            Else
                sqA = "update object_KPI_B_level set code = '" & strCode & "', description = '" & description & "', color = '" & code_color & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strResultWs = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sqA)
            If strResultWs <> "OK" Then
                error_number(strResultWs)
            End If
            
        Catch ex As Exception
            logg("Error save_KPI_B_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_B_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1114))
            Throw
        End Try

    End Sub

    Private Sub btnKPI_B_level_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_B_level_edit.Click
        Dim selectedRow As DataGridViewRow

        selectedRow = dgvKPI_B_level.CurrentRow
        Try


            If IsNothing(selectedRow) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1114))
            Else

                empty_KPI_B_level()

                If Not IsDBNull(selectedRow.Cells("code").Value) Then
                    txtKPI_B_level_id.Text = selectedRow.Cells("code").Value
                Else
                    txtKPI_B_level_id.Text = ""
                End If
                If Not IsDBNull(selectedRow.Cells("description").Value) Then
                    txtKPI_B_level_description.Text = selectedRow.Cells("description").Value
                Else
                    txtKPI_B_level_description.Text = ""
                End If
                If Not IsDBNull(selectedRow.Cells("color").Value) Then
                    Dim strColorCode As String = selectedRow.Cells("color").Value
                    choose_color(cmbKPI_B_level_color, strColorCode)
                Else
                    cmbKPI_B_level_color.SelectedIndex = -1
                End If
                intRecord_no = selectedRow.Cells("record_no").Value
                dgvKPI_B_level.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnKPI_B_level_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1114))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_B_level_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnKPI_B_level_update_Click(sender As Object, e As EventArgs) Handles btnKPI_B_level_update.Click
        Try
            If txtKPI_B_level_id.Text <> "" And txtKPI_B_level_description.Text <> "" Then
                save_KPI_B_level(False)
                empty_KPI_B_level()
                load_KPI_B_level()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1114))
            End If
        Catch ex As Exception
            logg("Error btnKPI_B_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_B_level_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_B_level_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_B_level_delete.Click
        Dim selectedRow As DataGridViewRow
        Dim strSql As String = ""

        selectedRow = dgvKPI_B_level.CurrentRow
        Try

            If IsNothing(selectedRow) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1114))
            Else
                intRecord_no = selectedRow.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(1114)) = vbOK Then
                    strSql = "delete from object_KPI_B_level where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy = True Then objws = webservicelocal_proxy()
                    Dim strResultWs As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
                    If strResultWs <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(1114))
                    End If
                End If
                empty_KPI_B_level()
                load_KPI_B_level()
            End If
        Catch ex As Exception
            logg("Error btnKPI_B_level_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_B_level_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_B_level_save_Click(sender As Object, e As EventArgs) Handles btnKPI_B_level_save.Click
        Try
            If txtKPI_B_level_id.Text <> "" And txtKPI_B_level_description.Text <> "" Then
                save_KPI_B_level(True)
                empty_KPI_B_level()
                load_KPI_B_level()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1114))
            End If
        Catch ex As Exception
            logg("Error btnKPI_B_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_B_level_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_B_level_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_B_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub tsmiKPI_C_level_Click(sender As Object, e As EventArgs) Handles tsmiKPI_C_level.Click
        empty_KPI_C_level()
        load_KPI_C_level()
        tabAdmin.SelectTab(tabpKPI_C_level)
    End Sub

    Private Sub empty_KPI_C_level()
        txtKPI_C_level_id.Text = ""
        txtKPI_C_level_description.Text = ""
        strKPI_type = ""
    End Sub
    Private Sub load_KPI_C_level()

        Try

            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_KPI_C_level(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then

                dgvKPI_C_level.DataSource = ds.Tables(0)
                dgvKPI_C_level.Columns("record_no").Visible = False
                dgvKPI_C_level.Columns("company_id").Visible = False
                dgvKPI_C_level.Columns("code").HeaderText = tlFensavo.Tl(1115) & " ID"
                dgvKPI_C_level.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_C_level.Columns("color").HeaderText = tlFensavo.Tl(832)
                load_KPI_color(cmbKPI_C_level_color)
                dgvKPI_C_level.CurrentCell = Nothing
                btnKPI_C_level_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_C_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_C_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub
    Private Sub save_KPI_C_level(create_new As Boolean)
        Dim sqA As String = ""
        Dim strResultWs As String = ""

        Try

            Dim strCode As String = txtKPI_C_level_id.Text.Replace("'", "''")
            Dim description As String = txtKPI_C_level_description.Text.Replace("'", "''")
            Dim code_color As String = get_KPI_color(cmbKPI_C_level_color)
            If create_new Then
                sqA = "insert into object_KPI_C_level (company_id, code, description, color) "
                sqA = sqA & "values "
                sqA = sqA & "('" & StrCompany_id & "', '" & strCode & "', '" & description & "', '" & code_color & "')"
            Else
                sqA = "update object_KPI_C_level set code = '" & strCode & "', description = '" & description & "', color = '" & code_color & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strResultWs = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sqA)
            If strResultWs <> "OK" Then
                error_number(strResultWs)
            End If

        Catch ex As Exception
            logg("Error save_KPI_C_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_C_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1115))
            Throw
        End Try

    End Sub

    Private Sub btnKPI_C_level_update_Click(sender As Object, e As EventArgs) Handles btnKPI_C_level_update.Click
        Try
            If txtKPI_C_level_id.Text <> "" And txtKPI_C_level_description.Text <> "" Then
                save_KPI_C_level(False)
                empty_KPI_C_level()
                load_KPI_C_level()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1115))
            End If
        Catch ex As Exception
            logg("Error btnKPI_C_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_C_level_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_C_level_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_C_level_edit.Click
        Dim selectedRow As DataGridViewRow

        selectedRow = dgvKPI_C_level.CurrentRow
        Try


            If IsNothing(selectedRow) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1115))
            Else

                empty_KPI_C_level()

                If Not IsDBNull(selectedRow.Cells("code").Value) Then
                    txtKPI_C_level_id.Text = selectedRow.Cells("code").Value
                Else
                    txtKPI_C_level_id.Text = ""
                End If
                If Not IsDBNull(selectedRow.Cells("description").Value) Then
                    txtKPI_C_level_description.Text = selectedRow.Cells("description").Value
                Else
                    txtKPI_C_level_description.Text = ""
                End If
                If Not IsDBNull(selectedRow.Cells("color").Value) Then
                    Dim strColorCode As String = selectedRow.Cells("color").Value
                    choose_color(cmbKPI_C_level_color, strColorCode)
                Else
                    cmbKPI_C_level_color.SelectedIndex = -1
                End If
                intRecord_no = selectedRow.Cells("record_no").Value
                dgvKPI_C_level.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnKPI_C_level_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1115))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_C_level_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_C_level_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_C_level_delete.Click
        Dim selectedRow As DataGridViewRow
        Dim strSql As String = ""

        selectedRow = dgvKPI_C_level.CurrentRow
        Try

            If IsNothing(selectedRow) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1115))
            Else
                intRecord_no = selectedRow.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(1115)) = vbOK Then
                    strSql = "delete from object_KPI_C_level where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    If BolProxy = True Then objws = webservicelocal_proxy()
                    Dim strResultWs As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
                    If strResultWs <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(1115))
                    End If
                End If
                empty_KPI_C_level()
                load_KPI_C_level()
            End If
        Catch ex As Exception
            logg("Error btnKPI_C_level_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_C_level_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_C_level_save_Click(sender As Object, e As EventArgs) Handles btnKPI_C_level_save.Click
        Try
            If txtKPI_C_level_id.Text <> "" And txtKPI_C_level_description.Text <> "" Then
                save_KPI_C_level(True)
                empty_KPI_C_level()
                load_KPI_C_level()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1115))
            End If
        Catch ex As Exception
            logg("Error btnKPI_C_level_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_C_level_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_C_level_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_C_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub tsmiKPI_stakeholder_level_Click(sender As Object, e As EventArgs) Handles tsmiKPI_stakeholder_level.Click
        empty_KPI_stakeholder_level()
        load_KPI_stakeholder_level()
        tabAdmin.SelectTab(tabpKPI_stakeholder_level)
    End Sub

    Private Sub empty_KPI_stakeholder_level()
        txtKPI_stakeholder_level_id.Text = ""
        txtKPI_stakeholder_level_description.Text = ""
        strKPI_type = ""
    End Sub
    Private Sub load_KPI_stakeholder_level()

        Try

            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_KPI_stakeholder_level(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then

                dgvKPI_stakeholder_level.DataSource = ds.Tables(0)
                dgvKPI_stakeholder_level.Columns("record_no").Visible = False
                dgvKPI_stakeholder_level.Columns("company_id").Visible = False
                dgvKPI_stakeholder_level.Columns("code").HeaderText = tlFensavo.Tl(1116) & " ID"
                dgvKPI_stakeholder_level.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_stakeholder_level.Columns("color").HeaderText = tlFensavo.Tl(832)
                load_KPI_color(cmbKPI_stakeholder_level_color)
                dgvKPI_stakeholder_level.CurrentCell = Nothing
                btnKPi_stakeholder_level_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_stakeholder_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_stakeholder_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub
    Private Sub save_KPI_stakeholder_level(create_new As Boolean)
        Dim sqA As String = ""
        Dim strResultWs As String = ""

        Try

            Dim strCode As String = txtKPI_stakeholder_level_id.Text.Replace("'", "''")
            Dim description As String = txtKPI_stakeholder_level_description.Text.Replace("'", "''")
            Dim code_color As String = get_KPI_color(cmbKPI_stakeholder_level_color)
            If create_new Then
                sqA = "insert into object_KPI_stakeholder_level (company_id, code, description, color) "
                sqA = sqA & "values "
                sqA = sqA & "('" & StrCompany_id & "', '" & strCode & "', '" & description & "', '" & code_color & "')"
            Else
                sqA = "update object_KPI_stakeholder_level set code = '" & strCode & "', description = '" & description & "', color = '" & code_color & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strResultWs = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sqA)
            If strResultWs <> "OK" Then
                error_number(strResultWs)
            End If

        Catch ex As Exception
            logg("Error save_KPI_stakeholder_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_stakeholder_level", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1116))
            Throw
        End Try

    End Sub

    Private Sub btnKPI_stakeholder_level_update_Click(sender As Object, e As EventArgs) Handles btnKPI_stakeholder_level_update.Click
        Try
            If txtKPI_stakeholder_level_id.Text <> "" And txtKPI_stakeholder_level_description.Text <> "" Then
                save_KPI_stakeholder_level(False)
                empty_KPI_stakeholder_level()
                load_KPI_stakeholder_level()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1116))
            End If
        Catch ex As Exception
            logg("Error btnKPI_stakeholder_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_stakeholder_level_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
