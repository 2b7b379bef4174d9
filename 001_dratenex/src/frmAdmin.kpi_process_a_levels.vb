Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports DevExpress.XtraPivotGrid
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaration"

    '-------------------------------------------------------------------------------
    ' Declaration of user customer's part
    '-------------------------------------------------------------------------------

#End Region 'Declaration

#Region "Code KPI_stakeholder_level functions"
    '-------------------------------------------------------------------------------
    ' Code KPI_stakeholder_level functions
    '-------------------------------------------------------------------------------

    Private Sub btnKPI_stakeholder_level_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_stakeholder_level_edit.Click
        Dim r As DataGridViewRow

        r = dgvKPI_stakeholder_level.CurrentRow

        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1116))
            Else
                empty_KPI_stakeholder_level()
                If IsDBNull(r.Cells("code").Value) = False Then
                    txtKPI_stakeholder_level_id.Text = r.Cells("code").Value
                Else
                    txtKPI_stakeholder_level_id.Text = ""
                End If
                If IsDBNull(r.Cells("description").Value) = False Then
                    txtKPI_stakeholder_level_description.Text = r.Cells("description").Value
                Else
                    txtKPI_stakeholder_level_description.Text = ""
                End If
                If IsDBNull(r.Cells("color").Value) = False Then
                    Dim color As String = CStr(r.Cells("color").Value)
                    choose_color(Me.cmbKPI_stakeholder_level_color, color)
                Else
                    cmbKPI_stakeholder_level_color.SelectedIndex = -1
                End If
                intRecord_no = CInt(r.Cells("record_no").Value)
                dgvKPI_stakeholder_level.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnKPI_stakeholder_level_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1116))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_stakeholder_level_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_stakeholder_level_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_stakeholder_level_delete.Click
        Dim r As DataGridViewRow
        Dim strSQL As String = ""
        Dim strMessage As String

        r = dgvKPI_stakeholder_level.CurrentRow
        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1116))
            Else
                intRecord_no = CInt(r.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1116)) = MsgBoxResult.Ok Then
                    strSQL = "delete from object_KPI_stakeholder_level where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    strMessage = ""
                    If BolProxy Then objws = webservicelocal_proxy()
                    strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                    If strMessage <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1116))
                    End If
                End If

                empty_KPI_stakeholder_level()
                load_KPI_stakeholder_level()
            End If
        Catch ex As Exception
            logg("Error btnKPI_stakeholder_level_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_stakeholder_level_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_stakeholder_level_save_Click(sender As Object, e As EventArgs) Handles btnKPI_stakeholder_level_save.Click
        Dim strCode As String
        Dim strDescription As String

        strCode = txtKPI_stakeholder_level_id.Text
        strDescription = txtKPI_stakeholder_level_description.Text

        Try
            If strCode <> "" And strDescription <> "" Then
                save_KPI_stakeholder_level(True)
                empty_KPI_stakeholder_level()
                load_KPI_stakeholder_level()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(1116))
            End If
        Catch ex As Exception
            logg("Error btnKPI_stakeholder_level_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_stakeholder_level_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnKPI_stakeholder_level_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_stakeholder_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


#End Region 'Code KPI_stakeholder_level functions

#Region "Code KPI_process_level functions"
    '-------------------------------------------------------------------------------
    ' Code KPI_process_level functions
    '-------------------------------------------------------------------------------

    Private Sub tsmiKPI_process_level_Click(sender As Object, e As EventArgs) Handles tsmiKPI_process_level.Click
        empty_KPI_process_level()
        load_KPI_process_level()
        tabAdmin.SelectTab(tabpKPI_process_level)
    End Sub

    Private Sub empty_KPI_process_level()
        txtKPI_process_level_id.Text = ""
        txtKPI_process_level_description.Text = ""
        strKPI_type = ""
    End Sub

    Private Sub load_KPI_process_level()
        Dim sdsKPI_process_level As DataSet

        Try
            If BolProxy Then objws = webservicelocal_proxy()
            sdsKPI_process_level = objws.fensavo_get_KPI_process_level(StrCompany_id, StrCompany_key)
            If sdsKPI_process_level IsNot Nothing Then
                dgvKPI_process_level.DataSource = sdsKPI_process_level.Tables(0)
                dgvKPI_process_level.Columns("record_no").Visible = False
                dgvKPI_process_level.Columns("company_id").Visible = False
                dgvKPI_process_level.Columns("code").HeaderText = tlFensavo.Tl(1117) & " ID"
                dgvKPI_process_level.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_process_level.Columns("color").HeaderText = tlFensavo.Tl(832)
                load_KPI_color(Me.cmbKPI_process_level_color)
                dgvKPI_process_level.CurrentCell = Nothing
                btnKPI_process_level_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_process_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_process_level", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_KPI_process_level(create_new As Boolean)
        Dim sql As String = ""
        Dim s As String = ""
        Try
            Dim strCode As String
            Dim strDescription As String
            Dim strColor As String

            strCode = Replace(txtKPI_process_level_id.Text, "'", "''")
            strDescription = Replace(txtKPI_process_level_description.Text, "'", "''")
            strColor = Replace(get_KPI_color(Me.cmbKPI_process_level_color), "'", "''")

            If create_new Then
                sql = "insert into object_KPI_process_level (company_id, code, description, color) values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strColor & "')"
            Else
                sql = "update object_KPI_process_level set code = '" & strCode & "', description = '" & strDescription & "', color = '" & strColor & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            s = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
            If s <> "OK" Then
                error_number(s)
            End If
        Catch ex As Exception
            logg("Error save_KPI_process_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_process_level", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1117))
            Throw
        End Try
    End Sub

    Private Sub btnKPI_process_level_update_Click(sender As Object, e As EventArgs) Handles btnKPI_process_level_update.Click
        Dim strCode As String
        Dim strDescription As String

        strCode = txtKPI_process_level_id.Text
        strDescription = txtKPI_process_level_description.Text

        Try
            If strCode <> "" And strDescription <> "" Then
                save_KPI_process_level(False)
                empty_KPI_process_level()
                load_KPI_process_level()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(1117))
            End If
        Catch ex As Exception
            logg("Error btnKPI_process_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_process_level_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_process_level_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_process_level_edit.Click
        Dim r As DataGridViewRow

        r = dgvKPI_process_level.CurrentRow

        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1117))
            Else
                empty_KPI_process_level()
                If IsDBNull(r.Cells("code").Value) = False Then
                    txtKPI_process_level_id.Text = r.Cells("code").Value
                Else
                    txtKPI_process_level_id.Text = ""
                End If
                If IsDBNull(r.Cells("description").Value) = False Then
                    txtKPI_process_level_description.Text = r.Cells("description").Value
                Else
                    txtKPI_process_level_description.Text = ""
                End If
                If IsDBNull(r.Cells("color").Value) = False Then
                    Dim color As String = CStr(r.Cells("color").Value)
                    choose_color(Me.cmbKPI_process_level_color, color)
                Else
                    cmbKPI_process_level_color.SelectedIndex = -1
                End If
                intRecord_no = CInt(r.Cells("record_no").Value)
                dgvKPI_process_level.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnKPI_process_level_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1117))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_process_level_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_process_level_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_process_level_delete.Click
        Dim r As DataGridViewRow
        Dim strSQL As String = ""
        Dim strMessage As String

        r = dgvKPI_process_level.CurrentRow
        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1117))
            Else
                intRecord_no = CInt(r.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1117)) = MsgBoxResult.Ok Then
                    strSQL = "delete from object_KPI_process_level where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    strMessage = ""
                    If BolProxy Then objws = webservicelocal_proxy()
                    strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                    If strMessage <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1117))
                    End If
                End If
                empty_KPI_process_level()
                load_KPI_process_level()
            End If
        Catch ex As Exception
            logg("Error btnKPI_process_level_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_process_level_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_process_level_save_Click(sender As Object, e As EventArgs) Handles btnKPI_process_level_save.Click
        Dim strCode As String
        Dim strDescription As String

        strCode = txtKPI_process_level_id.Text
        strDescription = txtKPI_process_level_description.Text

        Try
            If strCode <> "" And strDescription <> "" Then
                save_KPI_process_level(True)
                empty_KPI_process_level()
                load_KPI_process_level()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(1117))
            End If
        Catch ex As Exception
            logg("Error btnKPI_process_level_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_process_level_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_process_level_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_process_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

#End Region 'Code KPI_process_level functions

#Region "Code KPI_A_level functions"
    '-------------------------------------------------------------------------------
    ' Code KPI_A_level functions
    '-------------------------------------------------------------------------------

    Private Sub tsmiKPI_A_level_Click(sender As Object, e As EventArgs) Handles tsmiKPI_A_level.Click
        empty_KPI_A_level()
        load_KPI_A_level()
        tabAdmin.SelectTab(tabpKPI_A_level)
    End Sub

    Private Sub empty_KPI_A_level()
        txtKPI_A_level_id.Text = ""
        txtKPI_A_level_description.Text = ""
    End Sub

    Private Sub load_KPI_A_level()
        Dim sdsKPI_A_level As DataSet

        Try
            If BolProxy Then objws = webservicelocal_proxy()
            sdsKPI_A_level = objws.fensavo_get_KPI_A_level(StrCompany_id, StrCompany_key)
            If sdsKPI_A_level IsNot Nothing Then
                dgvKPI_A_level.DataSource = sdsKPI_A_level.Tables(0)
                dgvKPI_A_level.Columns("record_no").Visible = False
                dgvKPI_A_level.Columns("company_id").Visible = False
                dgvKPI_A_level.Columns("code").HeaderText = tlFensavo.Tl(1133) & " ID"
                dgvKPI_A_level.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_A_level.Columns("color").HeaderText = tlFensavo.Tl(832)
                load_KPI_color(Me.cmbKPI_A_level_color)
                dgvKPI_A_level.CurrentCell = Nothing
                btnKPI_A_level_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_A_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_A_level", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_KPI_A_level(create_new As Boolean)
        Dim sql As String = ""
        Dim s As String = ""
        Try
            Dim strCode As String
            Dim strDescription As String
            Dim strColor As String

            strCode = Replace(txtKPI_A_level_id.Text, "'", "''")
            strDescription = Replace(txtKPI_A_level_description.Text, "'", "''")
            strColor = Replace(get_KPI_color(Me.cmbKPI_A_level_color), "'", "''")

            If create_new Then
                sql = "insert into object_KPI_A_level (company_id, code, description, color) values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strColor & "')"
            Else
                sql = "update object_KPI_A_level set code = '" & strCode & "', description = '" & strDescription & "', color = '" & strColor & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            s = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
            If s <> "OK" Then
                error_number(s)
            End If
        Catch ex As Exception
            logg("Error save_KPI_A_level, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_A_level", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1133))
            Throw
        End Try
    End Sub

    Private Sub btnKPI_A_level_update_Click(sender As Object, e As EventArgs) Handles btnKPI_A_level_update.Click
        Dim strCode As String
        Dim strDescription As String

        strCode = txtKPI_A_level_id.Text
        strDescription = txtKPI_A_level_description.Text

        Try
            If strCode <> "" And strDescription <> "" Then
                save_KPI_A_level(False)
                empty_KPI_A_level()
                load_KPI_A_level()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(1133))
            End If
        Catch ex As Exception
            logg("Error btnKPI_A_level_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_A_level_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_A_level_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_A_level_edit.Click
        Dim r As DataGridViewRow

        r = dgvKPI_A_level.CurrentRow

        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1133))
            Else
                empty_KPI_A_level()
                If IsDBNull(r.Cells("code").Value) = False Then
                    txtKPI_A_level_id.Text = r.Cells("code").Value
                Else
                    txtKPI_A_level_id.Text = ""
                End If
                If IsDBNull(r.Cells("description").Value) = False Then
                    txtKPI_A_level_description.Text = r.Cells("description").Value
                Else
                    txtKPI_A_level_description.Text = ""
                End If
                If IsDBNull(r.Cells("color").Value) = False Then
                    Dim color As String = CStr(r.Cells("color").Value)
                    choose_color(Me.cmbKPI_A_level_color, color)
                Else
                    cmbKPI_A_level_color.SelectedIndex = -1
                End If
                intRecord_no = CInt(r.Cells("record_no").Value)
                dgvKPI_A_level.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnKPI_A_level_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1133))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_A_level_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_A_level_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_A_level_delete.Click
        Dim r As DataGridViewRow
        Dim strSQL As String = ""
        Dim strMessage As String

        r = dgvKPI_A_level.CurrentRow
        Try
            If IsNothing(r) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(1133))
            Else
                intRecord_no = CInt(r.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1133)) = MsgBoxResult.Ok Then
                    strSQL = "delete from object_KPI_A_level where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    strMessage = ""
                    If BolProxy Then objws = webservicelocal_proxy()
                    strMessage = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                    If strMessage <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1133))
                    End If
                End If
                empty_KPI_A_level()
                load_KPI_A_level()
            End If
        Catch ex As Exception
            logg("Error btnKPI_A_level_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_A_level_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_A_level_save_Click(sender As Object, e As EventArgs) Handles btnKPI_A_level_save.Click
        Dim strCode As String
        Dim strDescription As String

        strCode = txtKPI_A_level_id.Text
        strDescription = txtKPI_A_level_description.Text

        Try
            If strCode <> "" And strDescription <> "" Then
                save_KPI_A_level(True)
                empty_KPI_A_level()
                load_KPI_A_level()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(1133))
            End If
        Catch ex As Exception
            logg("Error btnKPI_A_level_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_A_level_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_A_level_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_A_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


#End Region 'Code KPI_A_level functions

End Class
