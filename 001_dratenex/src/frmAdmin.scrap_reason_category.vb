Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Attention slide arrays"
#End Region

#Region "Attention slide show order"
    Private Function save_attention_slide_show_order(ByVal create_new As Boolean) As Boolean

        Dim strDB_query As String = ""
        Dim strResult As String = ""
        Dim intSlide_order As Integer
        Dim strAttention_slide_level As String
        Dim intAttention_slide_type_id As Integer
        Dim strAttention_slide_content As String
        Dim intAttention_slide_id As Integer
        Dim intSlide_duration As Integer

        Dim bolReturn As Boolean = False

        Try

            If Not IsNumeric(txtAttention_slide_show_order_slide_order.Text) Then
                MsgBox(tlFensavo.Tl(2550), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Return bolReturn
            End If

            If Not IsNumeric(txtAttention_slide_show_order_slide_time.Text) Then
                MsgBox(tlFensavo.Tl(2551), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Return bolReturn
            End If

            If txtAttention_slide_show_order_slide_time.Text < 0 Then
                MsgBox(tlFensavo.Tl(2552), MsgBoxStyle.Information, "Fensavo - Admin")
                Return bolReturn
            End If

            intSlide_order = txtAttention_slide_show_order_slide_order.Text
            strAttention_slide_content = get_value_in_combobox(cmbAttention_slide_show_order_slide_content)
            strAttention_slide_level = get_value_in_combobox_end(cmbAttention_slide_show_order_slide_content)
            intSlide_duration = txtAttention_slide_show_order_slide_time.Text

            Dim bolFound As Boolean = False
            For intX = 0 To arrAttention_slide_slide_type.Length - 1
                If arrAttention_slide_id(intX) = strAttention_slide_content And arrAttention_slide_content(intX) = strAttention_slide_level Then
                    intAttention_slide_type_id = arrAttention_slide_slide_type(intX)
                    intAttention_slide_id = strAttention_slide_content
                    bolFound = True
                    Exit For
                End If
            Next

            If Not bolFound Then
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                Return bolReturn
            End If

            If create_new Then
                strDB_query = "insert into object_attention_slide_sequence (company_id, slide_show_id, slide_id, " &
                    "slide_type_id, slide_order, slide_duration) values (" &
                    "'" & StrCompany_id & "', " &
                     intAttention_slide_show_id & ", " &
                     intAttention_slide_id & ", " &
                     intAttention_slide_type_id & ", " &
                     intSlide_order & ", " &
                     intSlide_duration & ")"
            Else
                strDB_query = "update object_attention_slide_sequence set " &
                    "slide_id = " & intAttention_slide_id & ", " &
                    "slide_type_id = " & intAttention_slide_type_id & ", " &
                    "slide_order = " & intSlide_order & ", " &
                    "slide_duration = " & intSlide_duration & " " &
                    "where record_no = " & intRecord_no
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strDB_query)
            If strResult <> "OK" Then
                error_number(strResult)
                bolReturn = False
            Else
                bolReturn = True
            End If
        Catch ex As Exception
            logg("Error save_attention_slide_show_order, " & ex.Message)
            bolReturn = False
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_slide_show_order")
            bugsnagClient.Notify(ex)
        End Try

        Return bolReturn

    End Function
    Private Sub btnAttention_slide_show_order_update_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_order_update.Click

        Try

            If txtAttention_slide_show_order_slide_order.Text <> "" And cmbAttention_slide_show_order_slide_content.Text <> "" _
            And IsNumeric(txtAttention_slide_show_order_slide_time.Text) Then
                If save_attention_slide_show_order(False) Then
                    empty_attention_slide_show_order()
                    load_attention_slide_show_order()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If

        Catch ex As Exception
            logg("Error btnAttention_slide_show_order_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_order_update_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnAttention_slide_show_order_edit_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_order_edit.Click

        Dim currow As DataGridViewRow

        currow = dgvAttention_slide_show_order.CurrentRow

        Try

            If IsNothing(currow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                Exit Sub
            End If

            empty_attention_slide_show_order()

            lblAttention_slide_show_order_slide_id_text.Text = intAttention_slide_show_id & " : " & strAttention_slide_show_id_description

            choose_value_in_combobox_end(cmbAttention_slide_show_order_slide_content, currow.Cells("heading").Value)

            If Not IsDBNull(currow.Cells("slide_duration").Value) Then _
            txtAttention_slide_show_order_slide_time.Text = Trim(currow.Cells("slide_duration").Value)

            If Not IsDBNull(currow.Cells("slide_order").Value) Then _
            txtAttention_slide_show_order_slide_order.Text = Trim(currow.Cells("slide_order").Value)

            If Not IsDBNull(currow.Cells("heading").Value) Then _
            lblAttention_slide_show_order_slide_heading_text.Text = currow.Cells("heading").Value

            If Not IsDBNull(currow.Cells("slide_type_id").Value) Then _
            lblAttention_slide_show_order_slide_type_description_text.Text = currow.Cells("slide_type_id").Value & " : " & currow.Cells("slide_type_description").Value

            intRecord_no = currow.Cells("record_no").Value

            dgvAttention_slide_show_order.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnAttention_slide_show_order_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_order_edit_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnAttention_slide_show_order_delete_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_order_delete.Click

        Dim currow As DataGridViewRow
        Dim strDB_query As String = ""

        currow = dgvAttention_slide_show_order.CurrentRow

        Try

            If IsNothing(currow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                Exit Sub
            End If

            intRecord_no = currow.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                strDB_query = "delete from object_attention_slide_sequence " &
                    "where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strDB_query) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                End If
            End If

            empty_attention_slide_show_order()
            load_attention_slide_show_order()
        Catch ex As Exception
            logg("Error btnAttention_slide_show_order_edit_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_order_delete_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnAttention_slide_show_order_save_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_order_save.Click

        Try
            If txtAttention_slide_show_order_slide_order.Text <> "" And cmbAttention_slide_show_order_slide_content.Text <> "" _
            And IsNumeric(txtAttention_slide_show_order_slide_time.Text) Then
                If save_attention_slide_show_order(True) Then
                    empty_attention_slide_show_order()
                    load_attention_slide_show_order()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_slide_show_order_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_order_save_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnAttention_slide_show_show_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_show.Click

        Dim currow As DataGridViewRow

        currow = dgvAttention_slide_show.CurrentRow

        Try

            If IsNothing(currow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                Exit Sub
            End If

            empty_attention_slide_show_order()

            intAttention_slide_show_id = currow.Cells("slide_show_id").Value

            strAttention_slide_show_id_description =
            IIf(IsDBNull(currow.Cells("description").Value), "", currow.Cells("description").Value.ToString)

            load_attention_slide_show_order()

            dgvAttention_slide_show.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnAttention_slide_show_show_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_show_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub cmbAttention_slide_show_order_slide_content_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAttention_slide_show_order_slide_content.SelectedIndexChanged

        Dim intID As Integer
        Dim strSlide_content As String
        Dim strSlide_level As String
        Dim intSlide_type_id As Integer
        Dim strSlide_type_description As String = ""

        strSlide_content = get_value_in_combobox(cmbAttention_slide_show_order_slide_content)
        strSlide_level = get_value_in_combobox_end(cmbAttention_slide_show_order_slide_content)

        If strSlide_content <> "" And strSlide_level <> "" Then
            For intID = 0 To arrAttention_slide_id.Length - 1
                If arrAttention_slide_id(intID) = strSlide_content And arrAttention_slide_content(intID) = strSlide_level Then
                    intSlide_type_id = arrAttention_slide_slide_type(intID)
                    Exit For
                End If
            Next
            For intID = 0 To arrAttention_slide_type.Length - 1
                If intSlide_type_id = arrAttention_slide_type(intID) Then
                    strSlide_type_description = arrAttention_slide_type_description(intID)
                    Exit For
                End If
            Next

            lblAttention_slide_show_order_slide_type_description_text.Text = intSlide_type_id & " : " & strSlide_type_description
        End If

    End Sub
    Private Sub btnAttention_slide_show_order_cancel_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_order_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
#End Region

#Region "User settings, scrap_reasoncategory"
    Private Sub save_scrap_reason_category(ByVal create_new As Boolean)

        Dim strDB_query As String = ""
        Dim strResult As String = ""

        Try

            Dim strCode As String = txtScrap_reason_category_code.Text.Replace("'", "''")
            Dim strDescription As String = txtScrap_reason_category_description.Text.Replace("'", "''")
            Dim strNotes As String = txtScrap_reason_category_notes.Text.Replace("'", "''")

            If create_new Then
                strDB_query =
            "insert into object_scrap_reason_categories (company_id, code, description, notes) values (" &
            "'" & StrCompany_id & "', " &
            "'" & strCode & "', " &
            "'" & strDescription & "', " &
            "'" & strNotes & "')"
            Else
                strDB_query = "update object_scrap_reason_categories SET " &
                   "code = '" & strCode & "', " &
                   "description = '" & strDescription & "', " &
                   "notes = '" & strNotes & "' " &
                   "WHERE record_no = " & intRecord_no
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strDB_query)
            If strResult <> "OK" Then
                error_number(strResult)
            End If

        Catch ex As Exception
            logg("Error save_scrap_reason_category, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_scrap_reason_category")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub load_scrap_reason_category()

        Try

            Dim ds As DataSet = objws.fensavo_get_scrap_reason_category_list(StrCompany_id, StrCompany_key)
            If Not IsNothing(ds) Then
                dgvScrap_reason_category.DataSource = ds.Tables(0)

                dgvScrap_reason_category.Columns("record_no").Visible = False
                dgvScrap_reason_category.Columns("company_id").Visible = False

                dgvScrap_reason_category.Columns("code").HeaderText = tlFensavo.Tl(774)
                dgvScrap_reason_category.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvScrap_reason_category.Columns("notes").HeaderText = tlFensavo.Tl(115)

                dgvScrap_reason_category.CurrentCell = Nothing
                btnScrap_reason_category_cancel.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load scrap_reasoncategory, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - scrap_reasoncategory")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub empty_scrap_reason_category()
        txtScrap_reason_category_code.Text = ""
        txtScrap_reason_category_description.Text = ""
        txtScrap_reason_category_notes.Text = ""
    End Sub
    Private Sub btnScrap_reason_category_update_Click(sender As Object, e As EventArgs) Handles btnScrap_reason_category_update.Click
        Try
            If txtScrap_reason_category_code.Text <> "" And txtScrap_reason_category_description.Text <> "" Then
                save_scrap_reason_category(False)
                empty_scrap_reason_category()
                load_scrap_reason_category()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(774))
            End If
        Catch ex As Exception
            logg("Error btnScrap_reason_category_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnScrap_reason_category_update_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnScrap_reason_category_edit_Click(sender As Object, e As EventArgs) Handles btnScrap_reason_category_edit.Click

        Dim currow As DataGridViewRow

        currow = dgvScrap_reason_category.CurrentRow

        Try

            If IsNothing(currow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(774))
                Exit Sub
            End If

            empty_scrap_reason_category()

            If Not IsDBNull(currow.Cells("code").Value) Then
                txtScrap_reason_category_code.Text = currow.Cells("code").Value
            Else
                txtScrap_reason_category_code.Text = ""
            End If

            If Not IsDBNull(currow.Cells("description").Value) Then
                txtScrap_reason_category_description.Text = currow.Cells("description").Value
            Else
                txtScrap_reason_category_description.Text = ""
            End If

            If Not IsDBNull(currow.Cells("notes").Value) Then
                txtScrap_reason_category_notes.Text = currow.Cells("notes").Value
            Else
                txtScrap_reason_category_notes.Text = ""
            End If

            intRecord_no = currow.Cells("record_no").Value
            dgvScrap_reason_category.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnScrap_reason_category_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(774))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnScrap_reason_category_edit_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnScrap_reason_category_delete_Click(sender As Object, e As EventArgs) Handles btnScrap_reason_category_delete.Click

        Dim currow As DataGridViewRow
        Dim strDB_query As String = ""

        currow = dgvScrap_reason_category.CurrentRow

        Try

            If IsNothing(currow) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(774))
                Exit Sub
            End If

            If Not IsNothing(currow) Then intRecord_no = currow.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(774)) = MsgBoxResult.Ok Then

                strDB_query = "delete from object_scrap_reason_categories where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strDB_query) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(774))
                End If

            End If

            empty_scrap_reason_category()
            load_scrap_reason_category()
        Catch ex As Exception
            logg("Error btnScrap_reason_category_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnScrap_reason_category_delete_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnScrap_reason_category_save_Click(sender As Object, e As EventArgs) Handles btnScrap_reason_category_save.Click
        Try
            If txtScrap_reason_category_code.Text <> "" And txtScrap_reason_category_description.Text <> "" Then
                save_scrap_reason_category(True)
                empty_scrap_reason_category()
                load_scrap_reason_category()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(774))
            End If
        Catch ex As Exception
            logg("Error btnScrap_reason_category_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnScrap_reason_category_save_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnScrap_reason_category_cancel_Click(sender As Object, e As EventArgs) Handles btnScrap_reason_category_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub tsmie_touch_scrapreason_category_Click(sender As Object, e As EventArgs) Handles tsmie_touch_scrapreason_category.Click
        empty_scrap_reason_category()
        load_scrap_reason_category()
        tabAdmin.SelectTab(tabpeTouch_scrapreason_category)
    End Sub
#End Region

#Region "Tool administration"
    Private Sub tsmiTool_tools_Click(sender As Object, e As EventArgs) Handles tsmiTool_tools.Click

        Dim frmTool_control As New frmEmpty_user_control_form
        Dim ucAdmin_tools1 As New ucAdmin_tools
        ucAdmin_tools1.Translate()
        frmTool_control.Controls.Add(ucAdmin_tools1)
        ucAdmin_tools1.Dock = DockStyle.Fill
        frmTool_control.Size = New Size(Me.Size.Width, Me.Size.Height)
        frmTool_control.MinimumSize = New Size(Me.Size.Width, Me.Size.Height)
        frmTool_control.Text = tlFensavo.Tl(496)
        frmTool_control.Location = Me.Location
        frmTool_control.Show(Me)

    End Sub
#End Region
    Private Sub load_opc_actions(ByRef cmbActions As ComboBox)

        Dim ds As DataSet

        ds = objwsAdmin.fensavo_get_machine_opc_action_list(StrCompany_id, StrCompany_key)
        If ds_is_valid(ds) Then
            cmbActions.Items.Clear()

            cmbActions.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))

            For Each currow As System.Data.DataRow In ds.Tables(0).Rows
                cmbActions.Items.Add(New TextToID(currow.Item("record_no"), currow.Item("action_name")))
            Next
        End If

    End Sub

End Class
