Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub load_log_book_location()
        Try
            Dim ds As DataSet
            ds = objws.fensavo_get_log_book_location(StrCompany_id, StrCompany_key)
            If ds Is Nothing = False Then
                dgvLog_book_location.DataSource = ds.Tables(0)
                dgvLog_book_location.Columns("record_no").Visible = False
                dgvLog_book_location.Columns("company_id").Visible = False
                dgvLog_book_location.Columns("code").HeaderText = tlFensavo.Tl(573) 'Location
                dgvLog_book_location.Columns("description").HeaderText = tlFensavo.Tl(19) 'description
                dgvLog_book_location.Columns("note").HeaderText = tlFensavo.Tl(115) 'Note
                dgvLog_book_location.Columns("category").HeaderText = tlFensavo.Tl(332) 'Category

                'load listbox in detail tab 
                Dim i As Integer = 0
                cmbLog_book_location_detail_location.Items.Clear()
                For Each row As DataRow In ds.Tables("object_log_book_location").Rows
                    cmbLog_book_location_detail_location.Items.Add(ds.Tables("object_log_book_location").Rows(i).Item("code") & " : " & ds.Tables("object_log_book_location").Rows(i).Item("description"))
                    i += 1
                Next

                'load listbox in location tab
                i = 0
                cmbLog_book_location_category.Items.Clear()
                Dim ds2 As DataSet
                ds2 = objws.fensavo_get_log_book_category(StrCompany_id, StrCompany_key) 'load cateory listbox
                If ds2 Is Nothing = False Then
                    For Each row As DataRow In ds2.Tables("object_log_book_category").Rows
                        cmbLog_book_location_category.Items.Add(ds2.Tables("object_log_book_category").Rows(i).Item("code") & " : " & ds2.Tables("object_log_book_category").Rows(i).Item("description"))
                        i += 1
                    Next

                End If

                dgvLog_book_location.CurrentCell = Nothing
                dgvLog_book_location.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_log_book_location, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_log_book_location", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_log_book_location()
        txtLog_book_location_location.Text = ""
        txtLog_book_location_description.Text = ""
        txtLog_book_location_note.Text = ""
        cmbLog_book_location_category.SelectedIndex = -1
    End Sub
    Private Sub save_log_book_location(create_new As Boolean)
        Dim sSQL As String = ""
        Dim ssResponse As String = ""
        Dim ccode As String
        Dim dddesc As String
        Dim nnote As String
        Dim cat As String
        Try
            ccode = Replace(txtLog_book_location_location.Text, "'", "''") 'code
            nnote = Replace(txtLog_book_location_note.Text, "'", "''") 'note
            dddesc = Replace(txtLog_book_location_description.Text, "'", "''") 'label
            cat = Replace(get_value_in_combobox(cmbLog_book_location_category), "'", "''")
            If create_new = True Then
                sSQL = "insert into object_log_book_location (company_id, code, description, note, category) values " &
                    "('" & StrCompany_id & "', '" & ccode & "', '" & dddesc & "', '" & nnote & "', '" & cat & "')"

            Else

                sSQL = "update object_log_book_location SET " &
                    " code = '" & ccode & "'," &
                    " description = '" & dddesc & "'," &
                    " note = '" & nnote & "'," &
                    " category = '" & cat & "' " &
                    "WHERE record_no = " & intRecord_no
            End If


            ssResponse = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
            If ssResponse <> "OK" Then
                error_number(ssResponse)
            End If

        Catch ex As Exception
            logg("Error save_log_book_location, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_log_book_location", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(692))
            Throw
        End Try
    End Sub

    Private Sub load_log_book_location_detail()
        Try
            Dim ds As DataSet
            ds = objws.fensavo_get_log_book_location_detail(StrCompany_id, StrCompany_key)
            If ds Is Nothing = False Then
                dgvLog_book_location_detail.DataSource = ds.Tables(0)
                dgvLog_book_location_detail.Columns("record_no").Visible = False
                dgvLog_book_location_detail.Columns("company_id").Visible = False
                dgvLog_book_location_detail.Columns("category").HeaderText = tlFensavo.Tl(332)
                dgvLog_book_location_detail.Columns("location").HeaderText = tlFensavo.Tl(573) 'Location
                dgvLog_book_location_detail.Columns("code").HeaderText = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66) 'detail
                dgvLog_book_location_detail.Columns("description").HeaderText = tlFensavo.Tl(19) 'description
                dgvLog_book_location_detail.Columns("note").HeaderText = tlFensavo.Tl(115) 'Note
                cmbLog_book_location_detail_location.SelectedIndex = -1
                dgvLog_book_location_detail.CurrentCell = Nothing
                dgvLog_book_location_detail.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_log_book_location_detail, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_log_book_location_detail", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_log_book_location_detail()
        txtLog_book_location_detail.Text = ""
        txtLog_book_location_detail_description.Text = ""
        txtLog_book_location_detail_notes.Text = ""
        cmbLog_book_location_detail_location.SelectedIndex = -1
    End Sub
    Private Sub save_log_book_location_detail(create_new As Boolean)
        Dim sSQL As String = ""
        Dim ssResponse As String = ""

        Dim ccode As String
        Dim dddesc As String
        Dim nnote As String
        Dim location As String = ""

        Try
            ccode = Replace(txtLog_book_location_detail.Text, "'", "''") 'code
            dddesc = Replace(txtLog_book_location_detail_description.Text, "'", "''") 'label
            nnote = Replace(txtLog_book_location_detail_notes.Text, "'", "''") 'note
            Dim strLocation As String = cmbLog_book_location_detail_location.Text
            If strLocation <> "" AndAlso cmbLog_book_location_detail_location.Items.Count > 0 Then
                Dim locsplit As Integer
                locsplit = InStr(strLocation, ":")
                locsplit = locsplit - 1
                location = Replace(Trim(Strings.Left(strLocation, locsplit)), "'", "''")
            End If

            If create_new = True Then
                sSQL = "insert into object_log_book_location_detail (company_id, location, code, description, note) values " &
                    "('" & StrCompany_id & "', '" & location & "','" & ccode & "', '" & dddesc & "', '" & nnote & "')"
            Else
                sSQL = "update object_log_book_location_detail SET " &
                    " location = '" & location & "'," &
                    " code = '" & ccode & "'," &
                    " description = '" & dddesc & "'," &
                    " note = '" & nnote & "' " &
                    "WHERE record_no = " & intRecord_no

            End If


            ssResponse = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
            If ssResponse <> "OK" Then
                error_number(ssResponse)
            End If

        Catch ex As Exception
            logg("Error save_log_book_location_detail, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_log_book_location_detail", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(692))
            Throw
        End Try
    End Sub

    Private Sub tsmiLog_book_category_Click(sender As Object, e As EventArgs) Handles tsmiLog_book_category.Click
        empty_log_book_category()
        load_log_book_category()
        tabAdmin.SelectTab(tabpLog_book_category)
        btnLog_book_category_cancel.Focus()
    End Sub
    Private Sub tsmiLog_book_location_Click(sender As Object, e As EventArgs) Handles tsmiLog_book_location.Click
        empty_log_book_location()
        empty_log_book_location_detail()
        load_log_book_location()
        load_log_book_location_detail()
        tabAdmin.SelectTab(tabpLog_book_location)
        btnLog_book_location_cancel.Focus()
    End Sub

    Private Sub btnLog_book_category_update_Click(sender As Object, e As EventArgs) Handles btnLog_book_category_update.Click
        Try
            If txtLog_book_category_category.Text <> "" And txtLog_book_category_description.Text <> "" Then
                save_log_book_category(False)
                empty_log_book_category()
                load_log_book_category()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(692)) 'All fields must be filled in
            End If
        Catch ex As Exception
            logg("Error btnLog_book_category_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_category_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_category_edit_Click(sender As Object, e As EventArgs) Handles btnLog_book_category_edit.Click
        Dim myRow = dgvLog_book_category.CurrentRow
        Try
            If IsNothing(myRow) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(692)) 'No rows selected
            Else
                Dim cc, dd, nn As String
                Dim re As Boolean

                If Not IsDBNull(myRow.Cells("code").Value) Then
                    cc = Trim(myRow.Cells("code").Value)
                    txtLog_book_category_category.Text = cc
                End If

                If Not IsDBNull(myRow.Cells("description").Value) Then
                    dd = Trim(myRow.Cells("description").Value)
                    txtLog_book_category_description.Text = dd
                End If

                If Not IsDBNull(myRow.Cells("note").Value) Then
                    nn = Trim(myRow.Cells("note").Value)
                    txtLog_book_category_note.Text = nn
                End If

                If Not IsDBNull(myRow.Cells("location_mandatory").Value) Then
                    re = CBool(myRow.Cells("location_mandatory").Value)
                    If re = True Then
                        cbxLog_book_category_location_mandatory.Checked = True
                    Else
                        cbxLog_book_category_location_mandatory.Checked = False
                    End If
                Else
                    cbxLog_book_category_location_mandatory.Checked = False
                End If

                intRecord_no = CInt(myRow.Cells("record_no").Value)
                dgvLog_book_category.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnLog_book_category_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " &
                    tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(692))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_category_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_category_delete_Click(sender As Object, e As EventArgs) Handles btnLog_book_category_delete.Click
        Dim myRow = dgvLog_book_category.CurrentRow
        Dim sSQL As String = ""
        Try
            If IsNothing(myRow) = True And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(692)) 'No rows selected
            Else
                If IsNothing(myRow) = False Then intRecord_no = CInt(myRow.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(692)) = vbOK Then 'Are you sure?
                    sSQL = "delete from object_log_book_category where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    Dim ssResponse As String
                    ssResponse = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
                    If ssResponse <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(692)) 'An error occurred while delting
                    End If
                End If
                empty_log_book_category()
                load_log_book_category()
            End If
        Catch ex As Exception
            logg("Error btnLog_book_category_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_category_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_category_save_Click(sender As Object, e As EventArgs) Handles btnLog_book_category_save.Click
        Try
            If txtLog_book_category_category.Text <> "" And txtLog_book_category_description.Text <> "" Then
                save_log_book_category(True)
                empty_log_book_category()
                load_log_book_category()
            Else
                MsgBox(tlFensavo.Tl(547), vbOKOnly, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            logg("Error btnLog_book_category_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_category_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_category_cancel_Click(sender As Object, e As EventArgs) Handles btnLog_book_category_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnLog_book_location_update_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_update.Click
        Try
            If txtLog_book_location_location.Text <> "" And txtLog_book_location_description.Text <> "" And cmbLog_book_location_category.Text <> "" Then
                save_log_book_location(False)
                empty_log_book_location()
                load_log_book_location()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(692)) 'All fields must be filled in
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_location_edit_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_edit.Click
        Dim myRow = dgvLog_book_location.CurrentRow
        Try
            If IsNothing(myRow) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(692)) 'No rows selected
            Else
                Dim cc, dd, nn As String
                Dim cat As String

                If Not IsDBNull(myRow.Cells("code").Value) Then
                    cc = Trim(myRow.Cells("code").Value)
                    txtLog_book_location_location.Text = cc
                End If

                If Not IsDBNull(myRow.Cells("description").Value) Then
                    dd = Trim(myRow.Cells("description").Value)
                    txtLog_book_location_description.Text = dd
                End If

                If Not IsDBNull(myRow.Cells("note").Value) Then
                    nn = Trim(myRow.Cells("note").Value)
                    txtLog_book_location_note.Text = nn
                End If

                If Not IsDBNull(myRow.Cells("category").Value) Then
                    cat = myRow.Cells("category").Value
                    choose_value_in_combobox(cmbLog_book_location_category, cat)
                End If

                intRecord_no = CInt(myRow.Cells("record_no").Value)
                dgvLog_book_location.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " &
                    tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(692))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_location_delete_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_delete.Click
        Dim myRow = dgvLog_book_location.CurrentRow
        Dim sSQL As String = ""
        Try
            If IsNothing(myRow) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(692)) 'No rows selected
            Else
                intRecord_no = CInt(myRow.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(692)) = vbOK Then 'Are you sure?
                    sSQL = "delete from object_log_book_location where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                    Dim ssResponse As String
                    ssResponse = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sSQL)
                    If ssResponse <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(692)) 'An error occurred while delting
                    End If
                End If
                empty_log_book_location()
                load_log_book_location()
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_location_save_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_save.Click
        Try
            If txtLog_book_location_location.Text <> "" And txtLog_book_location_description.Text <> "" And cmbLog_book_location_category.Text <> "" Then
                save_log_book_location(True)
                empty_log_book_location()
                load_log_book_location()
            Else
                MsgBox(tlFensavo.Tl(547), vbOKOnly, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnLog_book_location_cancel_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


    Private Sub btnLog_book_location_detail_update_Click(sender As Object, e As EventArgs) Handles btnLog_book_location_detail_update.Click
        Try
            If cmbLog_book_location_detail_location.Text <> "" And txtLog_book_location_detail.Text <> "" And txtLog_book_location_detail_description.Text <> "" Then
                save_log_book_location_detail(False)
                empty_log_book_location_detail()
                load_log_book_location_detail()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(692)) 'All fields must be filled in
            End If
        Catch ex As Exception
            logg("Error btnLog_book_location_detail_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnLog_book_location_detail_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
