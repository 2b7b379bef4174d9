Option Strict Off
Imports System
Imports System.Diagnostics.Process

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnLog_book_location_detail_edit_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_detail_edit.Click

        ' Check for values
        Dim dgr As DataGridViewRow = dgvLog_book_location_detail.CurrentRow
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(692))
            Else
                If Not IsDBNull(dgr.Cells("code").Value) Then
                    txtLog_book_location_detail.Text = Trim(dgr.Cells("code").Value)
                End If
                If Not IsDBNull(dgr.Cells("description").Value) Then
                    txtLog_book_location_detail_description.Text = Trim(dgr.Cells("description").Value)
                End If
                If Not IsDBNull(dgr.Cells("note").Value) Then
                    txtLog_book_location_detail_notes.Text = Trim(dgr.Cells("note").Value)
                End If
                If Not IsDBNull(dgr.Cells("location").Value) Then
                    Dim strCmb As String = Trim(dgr.Cells("location").Value)
                    Dim intCmb_cnt As Integer = cmbLog_book_location_detail_location.Items.Count
                    If intCmb_cnt > 0 Then
                        Dim strTemp As String
                        Dim c, d As Integer

                        For c = 0 To intCmb_cnt - 1
                            strTemp = cmbLog_book_location_detail_location.Items(c).ToString()
                            d = InStr(strTemp, ":") - 1
                            If Trim(Strings.Left(strTemp, d)) = strCmb Then
                                cmbLog_book_location_detail_location.SelectedIndex = c
                                Exit For
                            End If
                        Next c
                    End If
                End If
                intRecord_no = dgr.Cells("record_no").Value
                dgvLog_book_location_detail.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_detail_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(692))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_detail_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnLog_book_location_detail_delete_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_detail_delete.Click

        Dim strSql As String = ""

        ' Check for values
        Dim dgr As DataGridViewRow = dgvLog_book_location_detail.CurrentRow
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(692))
            Else
                intRecord_no = dgr.Cells("record_no").Value

                Dim intResp As Integer = MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(692))
                If intResp = MsgBoxResult.Ok Then
                    ' Put new delete record in table
                    strSql = "delete from object_log_book_location_detail where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(692))
                    End If
                End If
                empty_log_book_location_detail()
                load_log_book_location_detail()
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_detail_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_detail_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnLog_book_location_detail_save_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_detail_save.Click


        Try
            If cmbLog_book_location_detail_location.Text <> "" And txtLog_book_location_detail.Text <> "" And txtLog_book_location_detail_description.Text <> "" Then
                save_log_book_location_detail(True)
                empty_log_book_location_detail()
                load_log_book_location_detail()
            Else
                MsgBox(tlFensavo.Tl(547), , tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_detail_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_detail_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub btnLog_book_location_detail_cancel_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_detail_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

    Private Sub load_target_overview()

        Dim ds As DataSet


        Try
            ds = objws.fensavo_get_target_overview(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvTarget_overview.DataSource = ds.Tables(0)
                dgvTarget_overview.Columns("record_no").Visible = False
                dgvTarget_overview.Columns("company_id").Visible = False
                dgvTarget_overview.Columns("view_id").HeaderText = tlFensavo.Tl(722)
                dgvTarget_overview.Columns("view_description").HeaderText = tlFensavo.Tl(19)
                dgvTarget_overview.Columns("department1").HeaderText = tlFensavo.Tl(2) & " 1"
                dgvTarget_overview.Columns("department2").HeaderText = tlFensavo.Tl(2) & " 2"
                dgvTarget_overview.Columns("department3").HeaderText = tlFensavo.Tl(2) & " 3"
                dgvTarget_overview.Columns("department4").HeaderText = tlFensavo.Tl(2) & " 4"
                dgvTarget_overview.Columns("department5").HeaderText = tlFensavo.Tl(2) & " 5"

                get_department_list(1, cmbTarget_overview_department1)
                get_department_list(1, cmbTarget_overview_department2)
                get_department_list(1, cmbTarget_overview_department3)
                get_department_list(1, cmbTarget_overview_department4)
                get_department_list(1, cmbTarget_overview_department5)

                dgvTarget_overview.CurrentCell = Nothing
                btnTarget_overview_cancel.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_target_overview, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_target_overview", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub empty_target_overview()

        txtTarget_overview_description.Text = ""
        txtTarget_overview_id.Text = ""
        cmbTarget_overview_department1.SelectedIndex = -1
        cmbTarget_overview_department2.SelectedIndex = -1
        cmbTarget_overview_department3.SelectedIndex = -1
        cmbTarget_overview_department4.SelectedIndex = -1
        cmbTarget_overview_department5.SelectedIndex = -1

    End Sub

    Private Sub save_target_overview(create_new As Boolean)

        Dim strSql As String = ""
        Dim strResp As String = ""

        Dim strTarget_overview_id As String
        Dim intCmb_hit As Integer
        Dim strTarget_overview_description As String
        Dim strTarget_overview_department1 As String = ""
        Dim strTarget_overview_department2 As String = ""
        Dim strTarget_overview_department3 As String = ""
        Dim strTarget_overview_department4 As String = ""
        Dim strTarget_overview_department5 As String = ""

        Try
            strTarget_overview_id = txtTarget_overview_id.Text
            strTarget_overview_description = txtTarget_overview_description.Text

            If cmbTarget_overview_department1.Text <> "" Then
                If cmbTarget_overview_department1.Items.Count > 0 Then
                    Dim strCmb As String = cmbTarget_overview_department1.Text
                    intCmb_hit = InStr(strCmb, ":") - 1
                    strTarget_overview_department1 = Trim(Strings.Left(strCmb, intCmb_hit))
                End If
            Else
                strTarget_overview_department1 = ""
            End If

            If cmbTarget_overview_department2.Text <> "" Then
                If cmbTarget_overview_department2.Items.Count > 0 Then
                    Dim strCmb As String = cmbTarget_overview_department2.Text
                    intCmb_hit = InStr(strCmb, ":") - 1
                    strTarget_overview_department2 = Trim(Strings.Left(strCmb, intCmb_hit))
                End If
            Else
                strTarget_overview_department2 = ""
            End If

            If cmbTarget_overview_department3.Text <> "" Then
                If cmbTarget_overview_department3.Items.Count > 0 Then
                    Dim strCmb As String = cmbTarget_overview_department3.Text
                    intCmb_hit = InStr(strCmb, ":") - 1
                    strTarget_overview_department3 = Trim(Strings.Left(strCmb, intCmb_hit))
                End If
            Else
                strTarget_overview_department3 = ""
            End If

            If cmbTarget_overview_department4.Text <> "" Then
                If cmbTarget_overview_department4.Items.Count > 0 Then
                    Dim strCmb As String = cmbTarget_overview_department4.Text
                    intCmb_hit = InStr(strCmb, ":") - 1
                    strTarget_overview_department4 = Trim(Strings.Left(strCmb, intCmb_hit))
                End If
            Else
                strTarget_overview_department4 = ""
            End If

            If cmbTarget_overview_department5.Text <> "" Then
                If cmbTarget_overview_department5.Items.Count > 0 Then
                    Dim strCmb As String = cmbTarget_overview_department5.Text
                    intCmb_hit = InStr(strCmb, ":") - 1
                    strTarget_overview_department5 = Trim(Strings.Left(strCmb, intCmb_hit))
                End If
            Else
                strTarget_overview_department5 = ""
            End If

            If create_new = True Then
                strSql = "insert into object_gph_views " &
                         "(company_id, view_id, view_description, department1, department2, department3, department4, department5) " &
                         "values " &
                         "('" & Replace(StrCompany_id, "'", "''") & "', '" & Replace(strTarget_overview_id, "'", "''") & "', '" & Replace(strTarget_overview_description, "'", "''") & "', '" & Replace(strTarget_overview_department1, "'", "''") & "', '" & Replace(strTarget_overview_department2, "'", "''") & "', '" & Replace(strTarget_overview_department3, "'", "''") & "', '" & Replace(strTarget_overview_department4, "'", "''") & "', '" & Replace(strTarget_overview_department5, "'", "''") & "')"
            Else
                strSql = "update object_gph_views " &
                         "SET view_id = '" & Replace(strTarget_overview_id, "'", "''") & "', " &
                             "view_description = '" & Replace(strTarget_overview_description, "'", "''") & "', " &
                             "department1 = '" & Replace(strTarget_overview_department1, "'", "''") & "', " &
                             "department2 = '" & Replace(strTarget_overview_department2, "'", "''") & "', " &
                             "department3 = '" & Replace(strTarget_overview_department3, "'", "''") & "', " &
                             "department4 = '" & Replace(strTarget_overview_department4, "'", "''") & "', " &
                             "department5 = '" & Replace(strTarget_overview_department5, "'", "''") & "' " &
                         "WHERE record_no = " & intRecord_no
            End If

            strResp = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)
            If strResp <> "OK" Then
                error_number(strResp)
            End If

        Catch ex As Exception
            logg("Error save_target_overview, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_target_overview", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(721))
            Throw


        End Try

    End Sub

    Private Sub btnTarget_overview_update_Click(sender As Object, e As EventArgs) Handles btnTarget_overview_update.Click

        Try
            If txtTarget_overview_id.Text <> "" And txtTarget_overview_description.Text <> "" And cmbTarget_overview_department1.Text <> "" Then
                Call save_target_overview(False)
                empty_target_overview()
                load_target_overview()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(721))
            End If
        Catch ex As Exception
            logg("Error btnTarget_overview_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_overview_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTarget_overview_edit_Click(sender As Object, e As EventArgs) Handles btnTarget_overview_edit.Click

        ' Check for values
        Dim dgr As DataGridViewRow = dgvTarget_overview.CurrentRow
        Try
            If IsNothing(dgr) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(721))
            Else
                empty_target_overview()
                If Not IsDBNull(dgr.Cells("view_id").Value) Then
                    txtTarget_overview_id.Text = Trim(dgr.Cells("view_id").Value)
                End If
                If Not IsDBNull(dgr.Cells("view_description").Value) Then
                    txtTarget_overview_description.Text = Trim(dgr.Cells("view_description").Value)
                End If
                If Not IsDBNull(dgr.Cells("department1").Value) Then
                    Call choose_value_in_combobox(cmbTarget_overview_department1, Trim(dgr.Cells("department1").Value))
                Else
                    cmbTarget_overview_department1.SelectedIndex = -1
                End If
                If Not IsDBNull(dgr.Cells("department2").Value) Then
                    Call choose_value_in_combobox(cmbTarget_overview_department2, Trim(dgr.Cells("department2").Value))
                Else
                    cmbTarget_overview_department2.SelectedIndex = -1
                End If
                If Not IsDBNull(dgr.Cells("department3").Value) Then
                    Call choose_value_in_combobox(cmbTarget_overview_department3, Trim(dgr.Cells("department3").Value))
                Else
                    cmbTarget_overview_department3.SelectedIndex = -1
                End If
                If Not IsDBNull(dgr.Cells("department4").Value) Then
                    Call choose_value_in_combobox(cmbTarget_overview_department4, Trim(dgr.Cells("department4").Value))
                Else
                    cmbTarget_overview_department4.SelectedIndex = -1
                End If
                If Not IsDBNull(dgr.Cells("department5").Value) Then
                    Call choose_value_in_combobox(cmbTarget_overview_department5, Trim(dgr.Cells("department5").Value))
                Else
                    cmbTarget_overview_department5.SelectedIndex = -1
                End If
                intRecord_no = dgr.Cells("record_no").Value
                dgvTarget_overview.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnTarget_overview_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(721))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_overview_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnTarget_overview_delete_Click(sender As Object, e As EventArgs) Handles btnTarget_overview_delete.Click

        Dim strSql As String = ""

        ' Check for values
        Dim dgr As DataGridViewRow = dgvTarget_overview.CurrentRow
        Try
            If IsNothing(dgr) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(721))
            Else
                If Not IsNothing(dgr) Then intRecord_no = dgr.Cells("record_no").Value

                Dim intResp As Integer = MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(721))
                If intResp = MsgBoxResult.Ok Then
                    ' Put new delete record in table
                    strSql = "delete from object_gph_views where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(721))
                    End If
                End If
                empty_target_overview()
                load_target_overview()
            End If
        Catch ex As Exception
            logg("Error btnTarget_overview_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_overview_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTarget_overview_save_Click(sender As Object, e As EventArgs) Handles btnTarget_overview_save.Click

        Try
            If txtTarget_overview_id.Text <> "" And txtTarget_overview_description.Text <> "" And cmbTarget_overview_department1.Text <> "" Then
                Call save_target_overview(True)
                empty_target_overview()
                load_target_overview()
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(721))
            End If
        Catch ex As Exception
            logg("Error btnTarget_overview_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_overview_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTarget_overview_cancel_Click(sender As Object, e As EventArgs) Handles btnTarget_overview_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

    Private Sub load_target_detail()

        Dim ds As DataSet
        Dim dsTarget_overview As DataSet
        Dim rowTarget_overview As DataRow
        Dim i As Int32


        Try
            ds = objws.fensavo_get_target_detail(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvTarget_detail.DataSource = ds.Tables(0)
                dgvTarget_detail.Columns("record_no").Visible = False
                dgvTarget_detail.Columns("company_id").Visible = False
                dgvTarget_detail.Columns("view_id").HeaderText = tlFensavo.Tl(722)
                dgvTarget_detail.Columns("target_date").HeaderText = tlFensavo.Tl(41)
                dgvTarget_detail.Columns("shift_code").HeaderText = tlFensavo.Tl(245)
                dgvTarget_detail.Columns("target_gph").HeaderText = tlFensavo.Tl(725)
                dgvTarget_detail.Columns("target_scrap_h").HeaderText = tlFensavo.Tl(724)
                dgvTarget_detail.Columns("shift_length").HeaderText = tlFensavo.Tl(736)

                dgvTarget_detail.Columns("target_date").DefaultCellStyle.Format = "G"

                ' Load target overview
                dsTarget_overview = objws.fensavo_get_target_overview(StrCompany_id, StrCompany_key)

                cmbTarget_detail_id.Items.Clear()
                For Each rowTarget_overview In dsTarget_overview.Tables("object_gph_views").Rows
                    cmbTarget_detail_id.Items.Add(dsTarget_overview.Tables("object_gph_views").Rows(i).Item("view_id") & " : " & dsTarget_overview.Tables("object_gph_views").Rows(i).Item("view_description"))
                    i = i + 1
                Next

                ' Shift code
                get_shifts_list(cmbTarget_detail_shift_code, False)

                dgvTarget_detail.CurrentCell = Nothing
                dgvTarget_detail.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_target_detail, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_target_detail", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub empty_target_detail()

        cmbTarget_detail_id.SelectedIndex = -1
        cmbTarget_detail_shift_code.SelectedIndex = -1
        txtTarget_detail_target_hour.Text = ""
        txtTarget_detail_target_scrap_hour.Text = ""
        txtTarget_detail_target_shift_length.Text = ""
        dtpTarget_detail_date.Text = Now
        dtpTarget_detail_time.Text = Now

    End Sub

End Class
