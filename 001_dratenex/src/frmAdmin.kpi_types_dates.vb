Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports System.Windows.Forms
Imports dratenex.dorvario
Imports DevExpress.Office.Utils
Imports System.Net.Mail
Imports OpcLabs.EasyOpc.UA
Imports System.Data.OleDb
Imports Newtonsoft.Json

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Dim strKPI_date_type_id As String
    Dim strKPI_date_type_description As String
    Dim strKPI_type As String

#Region "KPI_groups"
    Private Sub btnKPI_groups_save_Click(sender As Object, e As EventArgs) Handles btnKPI_groups_save.Click
        Try
            If txtKPI_groups_code.Text <> "" And txtKPI_groups_description.Text <> "" And cmbKPI_groups_type.Text <> "" Then
                save_KPI_groups(True)
                empty_KPI_groups()
                load_KPI_groups()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(907))
            End If
        Catch ex As Exception
            logg("Error btnKPI__groups_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI__groups_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_groups_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_groups_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_KPI_groups()

        txtKPI_groups_code.Text = ""
        txtKPI_groups_description.Text = ""
        cmbKPI_groups_type.SelectedIndex = -1
        strKPI_type = ""

    End Sub

    Private Sub load_KPI_groups()

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet

            ds = objws.fensavo_get_KPI_groups(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then

                dgvKPI_groups.DataSource = ds.Tables(0)

                dgvKPI_groups.Columns.Item("record_no").Visible = False
                dgvKPI_groups.Columns.Item("company_id").Visible = False

                dgvKPI_groups.Columns.Item("code").HeaderText = tlFensavo.Tl(199)
                dgvKPI_groups.Columns.Item("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_groups.Columns.Item("type").HeaderText = tlFensavo.Tl(361)

                get_KPI_types_list(cmbKPI_groups_type)

                dgvKPI_groups.CurrentCell = Nothing
                btnKPI_KPI_cancel.Focus()
                intRecord_no = -1

            End If


        Catch ex As Exception
            logg("Error load_KPI_groups, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_groups")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_KPI_groups(create_new As Boolean)

        Dim Strsql As String = ""
        Dim strResult As String = ""

        Try

            Dim strcode = Replace(txtKPI_groups_code.Text, "'", "''")
            Dim strdescription = Replace(txtKPI_groups_description.Text, "'", "''")
            Dim strtype = Replace(get_value_in_combobox(cmbKPI_groups_type), "'", "''")

            If create_new = True Then
                Strsql = "insert into object_KPI_groups (company_id, code, description, type) " &
                         "values ('" & StrCompany_id & "', '" & strcode & "', '" & strdescription & "', '" & strtype & "')"
            Else
                Strsql = "update object_KPI_groups set " &
                         "code = '" & strcode & "', " &
                         "description = '" & strdescription & "', " &
                         "type = '" & strtype & "' " &
                         "where company_id = '" & StrCompany_id & "' " &
                         "and record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, Strsql)
            If strResult <> "OK" Then
                error_number(strResult)
            End If

        Catch ex As Exception
            logg("Error save_KPI_groups, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_groups")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(907))
            Throw
        End Try

    End Sub
#End Region


#Region "KPI_types"
    Private Sub tsmiKPI_types_Click(sender As Object, e As EventArgs) Handles tsmiKPI_types.Click

        empty_KPI_types()
        load_KPI_types()
        tabAdmin.SelectTab(tabpKPI_types)

    End Sub

    Private Sub btnKPI_types_update_Click(sender As Object, e As EventArgs) Handles btnKPI_types_update.Click
        Try
            If txtKPI_types_code.Text <> "" And txtKPI_types_description.Text <> "" Then
                save_KPI_types(False)
                empty_KPI_types()
                load_KPI_types()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(908))
            End If
        Catch ex As Exception
            logg("Error btnKPI_types_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_types_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_types_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_types_edit.Click


        Dim row As DataGridViewRow = dgvKPI_types.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(908))
            Else
                empty_KPI_types()

                If Not IsDBNull(row.Cells("code").Value) Then
                    txtKPI_types_code.Text = row.Cells("code").Value
                Else
                    txtKPI_types_code.Text = ""
                End If
                If Not IsDBNull(row.Cells("description").Value) Then
                    txtKPI_types_description.Text = row.Cells("description").Value
                Else
                    txtKPI_types_description.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvKPI_types.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnKPI_types_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(908))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_types_edit_Click")
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub btnKPI_types_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_types_delete.Click

        Dim row As DataGridViewRow = dgvKPI_types.CurrentRow
        Dim strsql As String = ""

        Try
            If IsNothing(row) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(908))
            Else
                If Not IsNothing(row) Then intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(908)) = vbOK Then
                    strsql = "delete from object_KPI_types " &
                             "where company_id = '" & StrCompany_id & "' " &
                             "and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    Dim strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql)
                    If strResult <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(908))
                    End If
                End If

                empty_KPI_types()
                load_KPI_types()
            End If
        Catch ex As Exception
            logg("Error btnKPI_types_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_types_delete_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnKPI_types_save_Click(sender As Object, e As EventArgs) Handles btnKPI_types_save.Click
        Try
            If txtKPI_types_code.Text <> "" And txtKPI_types_description.Text <> "" Then
                save_KPI_types(True)
                empty_KPI_types()
                load_KPI_types()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(908))

            End If
        Catch ex As Exception
            logg("Error btnKPI_types_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_types_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_types_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_types_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_KPI_types()

        txtKPI_types_code.Text = ""
        txtKPI_types_description.Text = ""

    End Sub

    Private Sub save_KPI_types(create_new As Boolean)

        Dim strsql As String = ""
        Dim strResult As String = ""

        Try

            Dim strcode = Replace(txtKPI_types_code.Text, "'", "''")
            Dim strdescription = Replace(txtKPI_types_description.Text, "'", "''")

            If create_new = True Then
                strsql = "insert into object_KPI_types (company_id, code, description) " &
                         "values ('" & StrCompany_id & "', '" & strcode & "', '" & strdescription & "')"
            Else
                strsql = "update object_KPI_types set " &
                         "code = '" & strcode & "', " &
                         "description = '" & strdescription & "' " &
                         "where company_id = '" & StrCompany_id & "' " &
                         "and record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql)
            If strResult <> "OK" Then
                error_number(strResult)
            End If


        Catch ex As Exception
            logg("Error save_KPI_types, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_types")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(908))
            Throw
        End Try

    End Sub

    Private Sub load_KPI_types()

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet

            ds = objws.fensavo_get_KPI_types(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then

                dgvKPI_types.DataSource = ds.Tables(0)

                dgvKPI_types.Columns.Item("record_no").Visible = False
                dgvKPI_types.Columns.Item("company_id").Visible = False

                dgvKPI_types.Columns.Item("code").HeaderText = tlFensavo.Tl(361)
                dgvKPI_types.Columns.Item("description").HeaderText = tlFensavo.Tl(19)

                dgvKPI_types.CurrentCell = Nothing
                btnKPI_types_cancel.Focus()
                intRecord_no = -1

            End If


        Catch ex As Exception
            logg("Error load_KPI_types, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_types")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
#End Region

#Region "KPI_dates"
    Private Sub tsmiKPI_dates_Click(sender As Object, e As EventArgs) Handles tsmiKPI_dates.Click

        strKPI_date_type_id = ""
        strKPI_date_type_description = ""

        lblKPI_dates_type_show.Text = ""
        get_KPI_types_list(cmbKPI_dates_type)

        empty_KPI_dates()
        intRecord_no = -1
        tabAdmin.SelectTab(tabpKPI_dates)
    End Sub

    Private Sub btnKPI_dates_update_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_update.Click
        Try
            If cmbKPI_dates_type.Text <> "" And dtpKPI_dates.Text <> "" Then
                save_KPI_dates(False)
                empty_KPI_dates()
                load_KPI_dates(strKPI_date_type_id)
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(910))
            End If
        Catch ex As Exception
            logg("Error btnKPI_dates_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_dates_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_dates_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_edit.Click

        Dim row As DataGridViewRow = dgvKPI_dates.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(910))
            Else
                empty_KPI_dates()

                If Not IsDBNull(row.Cells("type_id").Value) Then
                    Dim cod_type_id As String = row.Cells("type_id").Value

                    choose_value_in_combobox(cmbKPI_dates_type, cod_type_id)

                Else
                    cmbKPI_dates_type.SelectedIndex = -1
                End If
                If Not IsDBNull(row.Cells("KPI_date").Value) Then
                    dtpKPI_dates.Text = row.Cells("KPI_date").Value
                Else
                    dtpKPI_dates.Text = Now
                End If
                If Not IsDBNull(row.Cells("notes").Value) Then
                    txtKPI_dates_notes.Text = row.Cells("notes").Value
                Else
                    txtKPI_dates_notes.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvKPI_dates.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnKPI_dates_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(910))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_dates_edit_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnKPI_dates_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_delete.Click

        Dim row As DataGridViewRow = dgvKPI_dates.CurrentRow
        Dim strsql As String = ""

        Try
            If IsNothing(row) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(910))
            Else
                If Not IsNothing(row) Then intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(910)) = vbOK Then
                    strsql = "delete from object_KPI_dates " &
                             "where company_id = '" & StrCompany_id & "' " &
                             "and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    Dim strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql)
                    If strResult <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(910))
                    End If
                End If

                empty_KPI_dates()
                load_KPI_dates(strKPI_date_type_id)
            End If
        Catch ex As Exception
            logg("Error btnKPI_dates_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_dates_delete_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnKPI_dates_save_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_save.Click
        Try
            If cmbKPI_dates_type.Text <> "" And dtpKPI_dates.Text <> "" Then
                save_KPI_dates(True)
                empty_KPI_dates()
                load_KPI_dates(strKPI_date_type_id)
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(910))
            End If
        Catch ex As Exception
            logg("Error btnKPI_dates_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_dates_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnKPI_dates_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_KPI_dates()

        cmbKPI_dates_type.Text = ""
        dtpKPI_dates.Text = Now
        txtKPI_dates_notes.Text = ""

    End Sub

    Private Sub save_KPI_dates(create_new As Boolean)

        Dim strsql As String = ""
        Dim strResult As String = ""

        Try

            Dim strtype_id = Replace(get_value_in_combobox(cmbKPI_dates_type), "'", "''")
            Dim strKPI_date = convert_date(CDate(dtpKPI_dates.Text))
            Dim strnotes = Replace(txtKPI_dates_notes.Text, "'", "''")

            If create_new = True Then
                strsql = "insert into object_KPI_dates (company_id, type_id, KPI_date, notes) " &
                         "values ('" & StrCompany_id & "', '" & strtype_id & "', '" & strKPI_date & "', '" & strnotes & "')"
            Else
                strsql = "update object_KPI_dates set " &
                         "type_id = '" & strtype_id & "', " &
                         "KPI_date = '" & strKPI_date & "', " &
                         "notes = '" & strnotes & "' " &
                         "where company_id = '" & StrCompany_id & "' " &
                         "and record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strsql)
            If strResult <> "OK" Then
                error_number(strResult)
            End If

        Catch ex As Exception
            logg("Error save_KPI_dates, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_KPI_dates")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(910))
            Throw
        End Try

    End Sub

    Private Sub load_KPI_dates(type_id As String)

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet

            ds = objws.fensavo_get_KPI_dates(StrCompany_id, StrCompany_key, strKPI_date_type_id)

            If Not ds Is Nothing Then

                dgvKPI_dates.DataSource = ds.Tables(0)

                dgvKPI_dates.Columns.Item("record_no").Visible = False
                dgvKPI_dates.Columns.Item("company_id").Visible = False

                dgvKPI_dates.Columns.Item("type_id").HeaderText = tlFensavo.Tl(361)
                dgvKPI_dates.Columns.Item("KPI_date").HeaderText = tlFensavo.Tl(41)
                dgvKPI_dates.Columns.Item("notes").HeaderText = tlFensavo.Tl(115)

                get_KPI_types_list(cmbKPI_dates_type)

                lblKPI_dates_type_show.Text = strKPI_date_type_id & " " & strKPI_date_type_description

                dgvKPI_dates.CurrentCell = Nothing
                btnKPI_dates_cancel.Focus()
                intRecord_no = -1

            End If


        Catch ex As Exception
            logg("Error load_KPI_dates, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_KPI_dates")
            bugsnagClient.Notify(ex)
        End Try

    End Sub


    Private Sub btnKPI_dates_show_Click(sender As Object, e As EventArgs) Handles btnKPI_dates_show.Click
        strKPI_date_type_id = get_value_in_combobox(cmbKPI_dates_type)
        strKPI_date_type_description = get_value_in_combobox_end(cmbKPI_dates_type)

        load_KPI_dates(strKPI_date_type_id)
    End Sub
#End Region

#Region "Checklist"

    Private Sub btnChecklist_update_Click(sender As Object, e As EventArgs) Handles btnChecklist_update.Click

        Try
            If txtChecklist_id.Text <> "" And txtChecklist_description.Text <> "" Then
                If save_checklist(False) = True Then
                    empty_checklist()
                    load_checklist()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(938))
            End If

        Catch ex As Exception
            logg("Error btnChecklist_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_update_Click")
            bugsnagClient.Notify(ex)
        End Try


    End Sub

#End Region


End Class
