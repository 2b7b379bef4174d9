Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Threading
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Menu
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Users tasks"
    Private Sub btnUser_update_Click(sender As System.Object, e As System.EventArgs) Handles btnUser_update.Click
        ' update a user

        Dim index As Integer
        Dim top As Integer

        Try
            index = gvUsers.GetSelectedRows(0)
            top = gvUsers.TopRowIndex
        Catch ex As Exception

        End Try


        Try
            If txtUser_username.Text <> "" And txtUser_last_name.Text <> "" And txtUser_first_name.Text <> "" And txtUser_signature.Text <> "" And
                IsNumeric(txtUser_security.Text) And cmbUser_department.Text <> "" And cmbUser_language.Text <> "" Then

                save_user(False)
                If bol_clear_user_form Then
                    empty_users()
                    load_users()
                Else
                    bol_clear_user_form = True
                End If


            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(14))
            End If

        Catch ex As Exception
            Call logg("Error btnUser_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUser_update_Click")
            bugsnagClient.Notify(ex)
        Finally
            gvUsers.FocusInvalidRow()
            gvUsers.SelectRow(index)
            gvUsers.TopRowIndex = top
            gvUsers.FocusedRowHandle = index
        End Try
    End Sub

    ''' <summary>
    ''' Function which checks if an existing employee is already linked to another username
    ''' </summary>
    ''' <param name="employee">The employee to check</param>
    ''' <param name="username">The eventual username selected by the user to check an existing username</param>
    ''' <returns>True if the employee belongs to another username</returns>
    Private Function check_employee_user(employee As String, username As String) As Boolean

        For i As Integer = 0 To AlUser.Count - 1
            If employee = AlUser.Item(i).Employee Then ' the employee exists

                ' We select an existing record, so :
                ' - we verify the elements are identical, then everything is ok
                ' - the employee is from another user, so we stop
                If username = AlUser.Item(i).Username Then
                    Return False
                Else
                    StrEmployee = AlUser.Item(i).Employee
                    Return True
                End If
            End If
        Next
        Return False

    End Function

    Private Sub btnUser_delete_Click(sender As System.Object, e As System.EventArgs) Handles btnUser_delete.Click
        Dim row As DataRow = gvUsers.GetFocusedDataRow
        Dim query As String = ""
        Dim index As Integer
        Dim top As Integer

        Try
            top = gvUsers.TopRowIndex
            index = gvUsers.GetSelectedRows(0)
        Catch ex As Exception

        End Try

        Try

            If IsNothing(row) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(14))
            Else
                intRecord_no = row("record_no")
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(14)) = vbOK Then
                    query = "delete from object_user where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, query) <> "OK" Then
                        MsgBox(tlFensavo.Tl(7544), MsgBoxStyle.Exclamation, tlFensavo.Tl(14))
                    End If
                End If
                empty_users()
                load_users()
            End If

        Catch ex As Exception
            Call logg("Error btnUser_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUser_delete_Click")
            bugsnagClient.Notify(ex)
        Finally
            gvUsers.FocusInvalidRow()
            gvUsers.SelectRow(index)
            gvUsers.TopRowIndex = top
            gvUsers.FocusedRowHandle = index
        End Try
    End Sub

    Private Sub btnUser_save_Click(sender As System.Object, e As System.EventArgs) Handles btnUser_save.Click
        ' save a user
        Dim employee As String
        Dim bol_abort As Boolean

        Try
            If txtUser_username.Text <> "" And txtUser_last_name.Text <> "" And txtUser_first_name.Text <> "" And txtUser_signature.Text <> "" And
                IsNumeric(txtUser_security.Text) And cmbUser_department.Text <> "" And cmbUser_language.Text <> "" Then
                employee = txtUser_employee.Text
                If employee <> "" Then

                    bol_abort = check_employee(employee)
                Else
                    bol_abort = False
                End If


                If bol_abort Then
                    MsgBox(tlFensavo.Tl(749), MsgBoxStyle.Exclamation, tlFensavo.Tl(14))
                Else
                    Dim frm As New frmPassword_input
                    frm.init_form(False)
                    frm.ShowDialog(Me)
                    If frm.Ok Then
                        Dim password As String = frm.Password
                        Dim username As String = txtUser_username.Text
                        save_user(True)
                        If Not bol_clear_user_form Then
                            Exit Sub
                        Else
                            If Not String.IsNullOrEmpty(password) AndAlso Not String.IsNullOrEmpty(username) Then

                                Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.admin)
                                data.AddValue("source", "users")
                                data.AddValue("feature", "set_password")
                                data.AddValue("username", username)
                                data.AddValue("password", password)

                                If Not data.Execute.ValidReturnData Then
                                    MsgBox(tlFensavo.Tl(6827))
                                End If
                            End If

                            empty_users()
                            load_users()
                        End If
                    End If
                End If

            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(14))
            End If
        Catch ex As Exception
            Call logg("Error btnUser_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUser_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnUser_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnUser_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Function which retrieves in the MultiCombobox, only checked item, then it separates their values by ':'
    ''' And it concatenates each other sub values by a chosen separator
    ''' </summary>
    ''' <param name="cbx">The ComboBoxEdit to get its items</param>
    ''' <param name="separator">The separator to chain sub values</param>
    Private Function get_separated_string_from_multi_combobox(cbx As DevExpress.XtraEditors.CheckedComboBoxEdit, separator As String) As String
        get_separated_string_from_multi_combobox = ""

        Try

            For Each itm As CheckedListBoxItem In cbx.Properties.Items
                If itm.CheckState = CheckState.Checked Then
                    get_separated_string_from_multi_combobox &= divide(itm.Value.ToString, ":")(0) & separator
                End If

            Next
            ' Delete the last separator
            If Len(get_separated_string_from_multi_combobox) > 0 Then
                get_separated_string_from_multi_combobox = get_separated_string_from_multi_combobox.Substring(0, Len(get_separated_string_from_multi_combobox) - 1)
            End If
        Catch ex As Exception
            Call logg("Exception in frmAdmin.get_separated_string_from_multi_combobox, message : " & ex.Message)
        End Try
    End Function

#End Region
End Class
