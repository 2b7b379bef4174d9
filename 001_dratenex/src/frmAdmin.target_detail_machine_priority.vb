Imports DevExpress.XtraEditors

Imports Bugsnag
Imports System.Globalization

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Target overview & details"
    Private Sub save_target_detail(ByVal create_new As Boolean)
        Dim str_cmd As String = ""
        Dim str_result As String = ""
        Dim pos As Integer
        Dim str_view_id As String = ""
        Dim dtm_target_day As DateTime
        Dim str_time As String
        Dim int_shift_code As Integer

        Try
            If cmbTarget_detail_id.Text <> "" Then
                'Get the view_id
                If cmbTarget_detail_id.Items.Count > 0 Then
                    With cmbTarget_detail_id.Text
                        pos = InStr(cmbTarget_detail_id.Text, ":") - 1
                        str_view_id = Trim(Strings.Left(cmbTarget_detail_id.Text, pos))
                    End With
                End If
            Else
                str_view_id = ""
            End If

            If cmbTarget_detail_shift_code.Text <> "" Then
                'Get the shift_code
                If cmbTarget_detail_shift_code.Items.Count > 0 Then
                    With cmbTarget_detail_shift_code.Text
                        pos = InStr(cmbTarget_detail_shift_code.Text, ":") - 1
                        int_shift_code = Trim(Strings.Left(cmbTarget_detail_shift_code.Text, pos))
                    End With
                End If
            End If

            Dim dbl_target_gph As Double = txtTarget_detail_target_hour.Text
            Dim dbl_scrap_gph As Double = txtTarget_detail_target_scrap_hour.Text
            Dim dbl_shift_length As Double

            If txtTarget_detail_target_shift_length.Text <> "" And IsNumeric(txtTarget_detail_target_shift_length.Text) = True Then
                dbl_shift_length = txtTarget_detail_target_shift_length.Text
            Else
                dbl_shift_length = 0
            End If

            Dim str_day As String = Strings.Left(dtpTarget_detail_date.Text, 10)
            str_time = Strings.Right(dtpTarget_detail_time.Text, 12)
            dtm_target_day = str_day & " " & str_time


            If create_new = True Then
                'Create a sql string for saving
                str_cmd = "insert into object_gph_targets " & _
                                "(company_id, view_id, target_date, shift_code, target_gph, target_scrap_h, shift_length) values (" & _
                                "'" & StrCompany_id & "', " & _
                                "'" & Replace(str_view_id, "'", "''") & "', " & _
                                "'" & dtm_target_day.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "', " & _
                                int_shift_code & ", " & _
                                dbl_target_gph.ToString(CultureInfo.InvariantCulture) & ", " & _
                                dbl_scrap_gph.ToString(CultureInfo.InvariantCulture) & ", " & _
                                dbl_shift_length.ToString(CultureInfo.InvariantCulture) & ")"
            Else
                str_cmd = "update object_gph_targets SET " & _
                                "view_id = '" & Replace(str_view_id, "'", "''") & "', " & _
                                "target_date = '" & dtm_target_day.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "', " & _
                                "shift_code = " & int_shift_code & ", " & _
                                "target_gph = " & dbl_target_gph.ToString(CultureInfo.InvariantCulture) & ", " & _
                                "target_scrap_h = " & dbl_scrap_gph.ToString(CultureInfo.InvariantCulture) & ", " & _
                                "shift_length = " & dbl_shift_length.ToString(CultureInfo.InvariantCulture) & " " & _
                                "WHERE record_no = " & intRecord_no
            End If


            str_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, str_cmd)
            If str_result <> "OK" Then
                error_number(str_result)
            End If
        Catch ex As Exception
            logg("Error save_target_detail, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_target_detail", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(723))
            Throw
        End Try
    End Sub

    Private Sub btnTarget_detail_update_Click(sender As System.Object, e As System.EventArgs) Handles btnTarget_detail_update.Click
        Try

            If txtTarget_detail_target_hour.Text <> "" And IsNumeric(txtTarget_detail_target_hour.Text) = True And
        txtTarget_detail_target_scrap_hour.Text <> "" And IsNumeric(txtTarget_detail_target_scrap_hour.Text) = True And
            cmbTarget_detail_id.Text <> "" And cmbTarget_detail_shift_code.Text <> "" Then
                save_target_detail(False)
                empty_target_detail()
                'Load range
                load_target_detail()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(723))
            End If

        Catch ex As Exception
            logg("Error btnTarget_detail_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_detail_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnTarget_detail_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTarget_detail_edit.Click
        Dim p_selectedrow As DataGridViewRow

        p_selectedrow = dgvTarget_detail.CurrentRow

        Try
            If IsNothing(p_selectedrow) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(723))
            Else
                empty_target_detail()
                If Not IsDBNull(p_selectedrow.Cells("view_id").Value) Then
                    choose_value_in_combobox(cmbTarget_detail_id, Trim(p_selectedrow.Cells("view_id").Value))
                Else
                    cmbTarget_detail_id.SelectedIndex = -1
                End If

                If Not IsDBNull(p_selectedrow.Cells("target_date").Value) Then
                    dtpTarget_detail_date.Text = Strings.Left(p_selectedrow.Cells("target_date").Value, 10)
                    dtpTarget_detail_time.Text = Strings.Right(p_selectedrow.Cells("target_date").Value, 8)
                End If
                If Not IsDBNull(p_selectedrow.Cells("shift_code").Value) Then
                    choose_value_in_combobox(cmbTarget_detail_shift_code, Trim(p_selectedrow.Cells("shift_code").Value))
                Else
                    cmbTarget_detail_shift_code.SelectedIndex = -1
                End If
                If Not IsDBNull(p_selectedrow.Cells("target_gph").Value) Then
                    txtTarget_detail_target_hour.Text = p_selectedrow.Cells("target_gph").Value
                End If
                If Not IsDBNull(p_selectedrow.Cells("target_scrap_h").Value) Then
                    txtTarget_detail_target_scrap_hour.Text = p_selectedrow.Cells("target_scrap_h").Value
                End If
                If Not IsDBNull(p_selectedrow.Cells("shift_length").Value) Then
                    txtTarget_detail_target_shift_length.Text = p_selectedrow.Cells("shift_length").Value
                End If

                'Get the record_no from the datagridview
                intRecord_no = p_selectedrow.Cells("record_no").Value
                dgvTarget_overview.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnTarget_detail_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(723))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_detail_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnTarget_detail_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTarget_detail_delete.Click
        Dim p_selectedrow As DataGridViewRow
        Dim str_cmd As String = ""

        p_selectedrow = dgvTarget_detail.CurrentRow

        Try
            If IsNothing(p_selectedrow) = True Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(723))
            Else
                intRecord_no = p_selectedrow.Cells("record_no").Value
                'Delete the target object_gph_targets 
                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(723)) = MsgBoxResult.Ok Then
                    'Make the sql string
                    str_cmd = "delete from object_gph_targets " & _
                                "where company_id = '" & StrCompany_id & "' " & _
                                "and record_no = " & intRecord_no

                    'Query the server
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, str_cmd) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(723))
                    End If
                End If
                empty_target_detail()
                load_target_detail()
            End If
        Catch ex As Exception
            logg("Error btnTarget_detail_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_detail_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnTarget_detail_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTarget_detail_save.Click
        Try

            If txtTarget_detail_target_hour.Text <> "" And IsNumeric(txtTarget_detail_target_hour.Text) = True And
        txtTarget_detail_target_scrap_hour.Text <> "" And IsNumeric(txtTarget_detail_target_scrap_hour.Text) = True And
            cmbTarget_detail_id.Text <> "" And cmbTarget_detail_shift_code.Text <> "" Then
                save_target_detail(True)
                'Empty the text boxes
                empty_target_detail()
                'Load range
                load_target_detail()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(723))
            End If

        Catch ex As Exception
            logg("Error btnTarget_detail_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTarget_detail_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnTarget_detail_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTarget_detail_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub choose_value_in_combobox(ByVal chosen_combo_box As ComboBox, ByVal choosen_value As String)
        Dim pos As Integer
        Dim int_index_to_select As Integer
        Dim str_text As String
        Dim i As Integer

        chosen_combo_box.SelectedIndex = -1
        int_index_to_select = chosen_combo_box.Items.Count
        Try
            If int_index_to_select > 0 Then
                For i = 0 To int_index_to_select - 1

                    str_text = chosen_combo_box.Items(i).ToString
                    If str_text = "All" Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                    pos = InStr(str_text, ":") - 1
                    If pos <> -1 Then
                        'Work out the code, e.g.  1: Name, here we want the one in front of the :
                        str_text = Trim(Strings.Left(str_text, pos))
                        If str_text = choosen_value Then
                            chosen_combo_box.SelectedIndex = i
                            Exit For
                        End If
                    Else
                        If UCase(choosen_value) = UCase(chosen_combo_box.Items(i).ToString) Then
                            chosen_combo_box.SelectedIndex = i
                            Exit For
                        Else
                            chosen_combo_box.SelectedIndex = -1
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in choose_value_in_combobox, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - choose_value_in_combobox", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub choose_value_in_combobox_end(ByVal chosen_combo_box As ComboBox, ByVal choosen_value As String)
        Dim pos As Integer
        Dim int_index_to_select As Integer
        Dim str_text As String
        Dim i As Integer

        chosen_combo_box.SelectedIndex = -1
        int_index_to_select = chosen_combo_box.Items.Count
        If int_index_to_select > 0 Then
            For i = 0 To int_index_to_select - 1

                str_text = chosen_combo_box.Items(i).ToString
                If str_text = "All" Then
                    chosen_combo_box.SelectedIndex = i
                    Exit Sub
                End If
                pos = InStr(str_text, ":")
                If pos <> -1 Then
                    'Work out the code, e.g.  1: Shift 1, here we want the one behind the :
                    str_text = Trim(Strings.Right(str_text, str_text.Length - pos))
                    If str_text = choosen_value Then
                        chosen_combo_box.SelectedIndex = i
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub tsmiTarget_target_overview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiTarget_target_overview.Click
        'Empty the groupbox
        empty_target_overview()
        'Load target overview
        load_target_overview()

        tabAdmin.SelectTab(tabpTarget_overview)
        btnTarget_overview_cancel.Focus()
    End Sub

    Private Sub tsmiTarget_target_detail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiTarget_target_detail.Click
        'Empty the groupbox
        empty_target_detail()
        'Load target details
        load_target_detail()

        tabAdmin.SelectTab(tabpTarget_details)
        btnTarget_detail_cancel.Focus()
    End Sub
#End Region

#Region "Attention text"
    Private Sub tsmiAttention_text_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiAttention_text.Click
        'Empty the groupbox
        empty_attention_text()
        'Load fields
        load_attention_text()
        'Empty text
        empty_attention_text_content()
        'Load all captions
        load_attention_text_content()

        tabAdmin.SelectTab(tabpAttention_text)
        btnAttention_text_cancel.Focus()
    End Sub

#End Region

#Region "PRIORITY"
    Private Sub load_machine_priority()
        Dim dstPriority As DataSet

        Try
            dstPriority = objws.fensavo_get_machine_priority(StrCompany_id, StrCompany_key)

            If dstPriority IsNot Nothing Then
                dgvMachine_priority.DataSource = dstPriority.Tables(0)

                dgvMachine_priority.Columns.Item("record_no").Visible = False
                dgvMachine_priority.Columns.Item("company_id").Visible = False
                dgvMachine_priority.Columns.Item("code").HeaderText = tlFensavo.Tl(702)
                dgvMachine_priority.Columns.Item("description").HeaderText = tlFensavo.Tl(19)
                dgvMachine_priority.Columns.Item("symbol").HeaderText = tlFensavo.Tl(751)

                dgvMachine_priority.CurrentCell = Nothing

                btnMachine_priority_cancel.Focus()
                intRecord_no = -1
            End If
            cmbPriority = Nothing
            logg("frmAdmin - load_machine_priority, loading machine priority", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            If IsNothing(cmbPriority) = True Then
                logg("frmAdmin - load_machine_priority, cmbPriority", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                'Init the combobox for Machine priority
                cmbPriority = New System.Windows.Forms.ComboBox
                cmbPriority.Name = "cmbPriority"
                cmbPriority.Location = New System.Drawing.Point(txtMachine_priority_description.Location.X, lblMachine_priority_symbol.Location.Y)
                cmbPriority.DropDownStyle = ComboBoxStyle.DropDownList
                cmbPriority.DrawMode = DrawMode.OwnerDrawVariable
                cmbPriority.DataSource = strImage
                cmbPriority.Size = New System.Drawing.Size(230, 30)
                cmbPriority.ItemHeight = 25
                gpbMachine_priority.Controls.Add(cmbPriority)
            End If

        Catch ex As Exception
            logg("Error load_machine_priority, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_machine_priority", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_run_images()
        Dim dstListOfImages As Data.DataSet
        Dim _rowImage As DataRow
        Dim _image_id As Integer
        Dim _str_name As String

        Try

            cmbRun_image.Items.Clear()
            cmbRun_image_2.Items.Clear()
            dstListOfImages = objws.fensavo_get_list_of_stored_images_information(StrCompany_id, StrCompany_key)

            If ds_is_valid(dstListOfImages) = True Then
                'All
                cmbRun_image.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbRun_image_2.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))

                For Each _rowImage In dstListOfImages.Tables(0).Rows
                    _image_id = IIf(IsDBNull(_rowImage.Item("record_no")), -1, _rowImage.Item("record_no"))
                    _str_name = IIf(IsDBNull(_rowImage.Item("name")), "", _rowImage.Item("name"))
                    If _image_id <> -1 And _str_name <> "" Then
                        cmbRun_image.Items.Add(New TextToID(_image_id, _str_name))
                        cmbRun_image_2.Items.Add(New TextToID(_image_id, _str_name))
                    End If
                Next
            End If
            If cmbRun_image.Items.Count > 0 Then
                cmbRun_image.SelectedIndex = 0
            End If
            If cmbRun_image_2.Items.Count > 0 Then
                cmbRun_image_2.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - load_run_images, Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_run_images", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_machine_priority()
        txtMachine_priority_code.Text = ""
        txtMachine_priority_description.Text = ""
        If gpbMachine_priority.Controls.Contains(cmbPriority) = True Then
            gpbMachine_priority.Controls.Remove(cmbPriority)
        End If
    End Sub

    Private Sub save_machine_priority(ByVal create_new As Boolean)
        Dim str_cmd As String = ""
        Dim str_result As String = ""
        Dim int_code As Integer
        Dim str_description, str_symbol As String

        Try
            If IsNumeric(txtMachine_priority_code.Text) Then
                int_code = txtMachine_priority_code.Text
            End If
            str_description = txtMachine_priority_description.Text
            str_symbol = cmbPriority.Text

            If create_new = True Then
                'Create a sql string for saving
                str_cmd = "insert into object_machine_priority " & _
                                "(company_id, code, description, symbol) values (" & _
                                "'" & StrCompany_id & "', " & _
                                "'" & int_code & "', " & _
                                "'" & Replace(str_description, "'", "''") & "', " & _
                                "'" & Replace(str_symbol, "'", "''") & "')"
            Else
                str_cmd = "update object_machine_priority SET " & _
                                "code = '" & int_code & "', " & _
                                "description = '" & Replace(str_description, "'", "''") & "', " & _
                                "symbol = '" & Replace(str_symbol, "'", "''") & "' " & _
                                "WHERE record_no = " & intRecord_no
            End If

            str_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, str_cmd)
            If str_result <> "OK" Then
                error_number(str_result)
            Else
                load_machine_priority_image_company()
            End If
        Catch ex As Exception
            logg("Error save_machine_priority, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_machine_priority", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(702))
            Throw
        End Try
    End Sub

    Private Sub cmbMachines_priority_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbPriority.DrawItem
        Dim _font As Font
        Dim _fontSize As Single = 10
        Dim _fontFamily As FontFamily = FontFamily.GenericSansSerif

        e.DrawBackground()
        If e.Index <> -1 Then
            _font = New Font(_fontFamily, _fontSize, FontStyle.Regular)
            ' Draw the image
            e.Graphics.DrawImage(imgPriority(e.Index), e.Bounds.Left, e.Bounds.Top)
            ' Draw the text
            e.Graphics.DrawString(strImage(e.Index), _font, Brushes.Black, e.Bounds.X + imgPriority(e.Index).Height + 20, e.Bounds.Y)
            _font.Dispose()
        End If
        e.DrawFocusRectangle()
    End Sub

    Private Sub btnMachine_priority_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMachine_priority_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiBasic_machine_priority_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiBasic_machine_priority.Click
        Try
            'Empty box
            empty_machine_priority()
            'Load data
            load_machine_priority()

            tabAdmin.SelectTab(tabpMachine_priority)
        Catch ex As Exception
            logg("Errors occurred in tsmiBasic_machine_priority_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiBasic_machine_priority_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnMachine_priority_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMachine_priority_update.Click
        Try

            If txtMachine_priority_code.Text <> "" And IsNumeric(txtMachine_priority_code.Text) = True And
                txtMachine_priority_description.Text <> "" And cmbPriority.Text <> "" Then
                save_machine_priority(False)
                empty_machine_priority()
                'Load priority
                load_machine_priority()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(702))
            End If

        Catch ex As Exception
            logg("Error btnMachine_priority_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_priority_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

End Class
