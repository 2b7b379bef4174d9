Imports System.Drawing.Imaging
Imports DevExpress.Pdf
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnAttention_symbols_edit_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_symbols_edit.Click

        Dim CurrRow As DataGridViewRow = dgvAttention_symbols.CurrentRow

        Try
            If IsNothing(CurrRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                empty_attention_symbols()

                If Not IsDBNull(CurrRow.Cells("symbol_id").Value) Then txtAttention_symbols_id.Text = Trim(CStr(CurrRow.Cells("symbol_id").Value))
                If Not IsDBNull(CurrRow.Cells("description").Value) Then txtAttention_symbols_description.Text = Trim(CStr(CurrRow.Cells("description").Value))
                If Not IsDBNull(CurrRow.Cells("x_size").Value) Then txtAttention_symbols_x_size.Text = CStr(CurrRow.Cells("x_size").Value)
                If Not IsDBNull(CurrRow.Cells("y_size").Value) Then txtAttention_symbols_y_size.Text = CStr(CurrRow.Cells("y_size").Value)
                If Not IsDBNull(CurrRow.Cells("font_size").Value) Then txtAttention_symbols_font_size.Text = CStr(CurrRow.Cells("font_size").Value)
                Dim StrValue As String

                If Not IsDBNull(CurrRow.Cells("symbol_type").Value) Then
                    StrValue = CStr(CurrRow.Cells("symbol_type").Value)
                    If StrValue <> "" Then
                        choose_value_in_combobox(cmbAttention_symbols_type, StrValue)
                    End If
                End If
                If Not IsDBNull(CurrRow.Cells("external_object_type").Value) Then
                    StrValue = CStr(CurrRow.Cells("external_object_type").Value)
                    If StrValue <> "" And StrValue <> CStr(0) Then
                        choose_value_in_combobox(cbxAttention_symbols_objecttype, StrValue)
                    End If
                End If
                If Not IsDBNull(CurrRow.Cells("external_object_ID").Value) Then
                    StrValue = CStr(CurrRow.Cells("external_object_ID").Value)
                    If StrValue <> "" And StrValue <> CStr(0) Then
                        choose_value_in_combobox(cbxAttention_symbols_object_ID, StrValue)
                    End If
                End If

                intRecord_no = CInt(CurrRow.Cells("record_no").Value)

                dgvAttention_symbols.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnAttention_symbols_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_symbols_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    Private Sub btnAttention_symbols_delete_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_symbols_delete.Click

        Dim CurrRow As DataGridViewRow = dgvAttention_symbols.CurrentRow
        Dim StrSQL As String = ""

        Try


            If IsNothing(CurrRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                intRecord_no = CInt(CurrRow.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    StrSQL = "delete from object_attention_symbols where company_id = '" & StrCompany_id & "' and record_no = " & CStr(intRecord_no)
                    MsgBox(StrSQL)
                    If BolProxy Then objws = webservicelocal_proxy()
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If
                End If


                empty_attention_symbols()

                load_attention_symbols()


            End If

        Catch ex As Exception
            logg("Error btnAttention_symbols_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_symbols_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub btnAttention_symbols_save_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_symbols_save.Click
        Try

            If IsNumeric(txtAttention_symbols_id.Text) And txtAttention_symbols_id.Text <> "" And txtAttention_symbols_description.Text <> "" Then
                save_attention_symbols(True)
                empty_attention_symbols()
                load_attention_symbols()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_symbols_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_symbols_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Sub btnAttention_symbols_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_symbols_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub
    Private Sub tsmiAttention_graphics_view_Click(sender As Object, e As System.EventArgs) Handles tsmiAttention_graphics_view.Click
        empty_attention_graphics_view()
        load_attention_graphics_view()
        tabAdmin.SelectTab(tabpAttention_graphics_view)
    End Sub

    Private Sub empty_attention_graphics_view()
        cmbAttention_graphics_view_slide_id.SelectedIndex = -1
        cmbAttention_graphics_view_symbol_id.SelectedIndex = -1
        cmbAttention_graphics_view_machine_id.SelectedIndex = -1
        txtAttention_graphics_view_x_pos.Text = 0
        txtAttention_graphics_view_y_pos.Text = 0
        txtAttention_graphics_view_tool_tip.Text = ""

    End Sub
    Private Sub load_attention_graphics_view()
        Try
            If BolProxy Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_attention_graphics_view(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                dgvAttention_graphics_view.DataSource = ds.Tables(0)
                dgvAttention_graphics_view.Columns("record_no").Visible = False
                dgvAttention_graphics_view.Columns("company_id").Visible = False

                dgvAttention_graphics_view.Columns("slide_id").HeaderText = tlFensavo.Tl(373)
                dgvAttention_graphics_view.Columns("symbol_id").HeaderText = tlFensavo.Tl(1601)
                dgvAttention_graphics_view.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                dgvAttention_graphics_view.Columns("x_pos").HeaderText = tlFensavo.Tl(1607)
                dgvAttention_graphics_view.Columns("y_pos").HeaderText = tlFensavo.Tl(1608)
                dgvAttention_graphics_view.Columns("tooltip").HeaderText = tlFensavo.Tl(1609)

                get_machine_list(cmbAttention_graphics_view_machine_id, "", False, False, False)
                load_attention_slide_list(cmbAttention_graphics_view_slide_id)
                load_attention_symbol_list(cmbAttention_graphics_view_symbol_id)

                dgvAttention_graphics_view.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_attention_graphics_view, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_graphics_view", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub load_attention_slide_list(combo_box As ComboBox)

        Dim ds As New DataSet
        Dim I As Integer = 0

        If BolProxy Then objws = webservicelocal_proxy()
        Try
            ds = objws.fensavo_get_attention_slides_list_3_0_N(StrCompany_id, StrCompany_key)
            combo_box.Items.Clear()

            For Each dr As DataRow In ds.Tables!object_attention_slides.Rows


                combo_box.Items.Add(ds.Tables!object_attention_slides.Rows(I)!slide_id & " : " & ds.Tables!object_attention_slides.Rows(I)!description)
                I += 1

            Next


        Catch ex As Exception
            logg("Errors occurred in load_attention_slide_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_slide_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub load_attention_symbol_list(combo_box As ComboBox)

        Dim ds As DataSet
        Dim I As Integer = 0

        If BolProxy Then objws = webservicelocal_proxy()
        ds = objws.fensavo_get_attention_symbols(StrCompany_id, StrCompany_key)
        combo_box.Items.Clear()

        For Each dr As DataRow In ds.Tables!object_attention_symbols.Rows
            combo_box.Items.Add(ds.Tables!object_attention_symbols.Rows(I)!symbol_id & " : " & ds.Tables!object_attention_symbols.Rows(I)!description)
            I += 1
        Next

    End Sub
    Private Sub save_attention_graphics_view(create_new As Boolean)

        Dim StrSQL As String = ""
        Dim StrResponse As String = ""

        Try
            Dim intSymbol_id As Integer = get_value_in_combobox(cmbAttention_graphics_view_symbol_id)
            Dim intSlide_id As Integer = get_value_in_combobox(cmbAttention_graphics_view_slide_id)
            Dim StrMachine_id As String = get_value_in_combobox(cmbAttention_graphics_view_machine_id)
            Dim intX_pos As Integer
            If IsNumeric(txtAttention_graphics_view_x_pos.Text) Then
                intX_pos = txtAttention_graphics_view_x_pos.Text
            Else
                intX_pos = 0
            End If
            Dim intY_pos As Integer
            If IsNumeric(txtAttention_graphics_view_y_pos.Text) Then
                intY_pos = txtAttention_graphics_view_y_pos.Text
            Else
                intY_pos = 0
            End If
            Dim StrDescription As String = txtAttention_graphics_view_tool_tip.Text

            ' Double single quotes so text values cannot break out of the SQL literals
            Dim StrMachine_id_sql As String = Replace(StrMachine_id, "'", "''")
            Dim StrDescription_sql As String = Replace(StrDescription, "'", "''")

            If create_new Then
                StrSQL = "insert into object_attention_graphics_view (company_id, slide_id, symbol_id, machine_id, x_pos, y_pos, tooltip) values (" &
                "'" & StrCompany_id & "', " &
                intSlide_id & ", " &
                intSymbol_id & ", '" &
                StrMachine_id_sql & "'," &
                intX_pos & " , " &
                intY_pos & ", '" & StrDescription_sql & "')"
            Else
                StrSQL = "update object_attention_graphics_view SET slide_id = " & intSlide_id & ", symbol_id = " & intSymbol_id & ", machine_id = '" & StrMachine_id_sql & "', x_pos = " & intX_pos & ", y_pos = " & intY_pos & ", tooltip = '" & StrDescription_sql & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()

            StrResponse = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL)

            If StrResponse <> "OK" Then
                error_number(StrResponse)
            End If
        Catch ex As Exception
            logg("Error save_attention_graphics_view, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_graphics_view", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            Throw
        End Try

    End Sub


    Private Sub btnAttention_graphics_view_update_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_graphics_view_update.Click
        Try

            If cmbAttention_graphics_view_machine_id.Text <> "" And cmbAttention_graphics_view_slide_id.Text <> "" And cmbAttention_graphics_view_symbol_id.Text <> "" Then
                save_attention_graphics_view(False)
                empty_attention_graphics_view()
                load_attention_graphics_view()
            Else
                If divide(cmbAttention_graphics_view_symbol_id.Text, ":")(0) <> "13" Then
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))

                Else

                    save_attention_graphics_view(False)
                    empty_attention_graphics_view()
                    load_attention_graphics_view()
                End If

            End If
        Catch ex As Exception
            logg("Error btnAttention_graphics_view_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_graphics_view_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnAttention_graphics_view_edit_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_graphics_view_edit.Click
        Dim CurrRow As DataGridViewRow = dgvAttention_graphics_view.CurrentRow

        Try
            If IsNothing(CurrRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                empty_attention_graphics_view()
                Dim StrValue As String

                If Not IsDBNull(CurrRow.Cells("symbol_id").Value) Then
                    StrValue = CStr(CurrRow.Cells("symbol_id").Value)
                    choose_value_in_combobox(cmbAttention_graphics_view_symbol_id, StrValue)
                End If
                If Not IsDBNull(CurrRow.Cells("slide_id").Value) Then
                    StrValue = CStr(CurrRow.Cells("slide_id").Value)
                    choose_value_in_combobox(cmbAttention_graphics_view_slide_id, StrValue)
                End If
                If Not IsDBNull(CurrRow.Cells("machine_id").Value) Then
                    StrValue = CStr(CurrRow.Cells("machine_id").Value)
                    choose_value_in_combobox(cmbAttention_graphics_view_machine_id, StrValue)
                End If

                If Not IsDBNull(CurrRow.Cells("x_pos").Value) Then txtAttention_graphics_view_x_pos.Text = CStr(CurrRow.Cells("x_pos").Value)
                If Not IsDBNull(CurrRow.Cells("y_pos").Value) Then txtAttention_graphics_view_y_pos.Text = CStr(CurrRow.Cells("y_pos").Value)
                If Not IsDBNull(CurrRow.Cells("tooltip").Value) Then txtAttention_graphics_view_tool_tip.Text = CStr(CurrRow.Cells("tooltip").Value)

                intRecord_no = CInt(CurrRow.Cells("record_no").Value)

                dgvAttention_graphics_view.CurrentCell = Nothing

            End If
        Catch ex As Exception
            logg("Error btnAttention_graphics_view_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_graphics_view_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnAttention_graphics_view_delete_Click(sender As Object, e As System.EventArgs) Handles btnAttention_graphics_view_delete.Click
        Dim CurrRow As DataGridViewRow = dgvAttention_graphics_view.CurrentRow
        Dim StrSQL As String = ""

        Try


            If IsNothing(CurrRow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                intRecord_no = CInt(CurrRow.Cells("record_no").Value)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    StrSQL = "delete from object_attention_graphics_view where company_id = '" & StrCompany_id & "' and record_no = " & CStr(intRecord_no)
                    MsgBox(StrSQL)
                    If BolProxy Then objws = webservicelocal_proxy()
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If
                End If

                empty_attention_graphics_view()
                load_attention_graphics_view()


            End If

        Catch ex As Exception
            logg("Error btnAttention_graphics_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_graphics_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    Private Sub btnAttention_graphics_view_save_Click(sender As Object, e As System.EventArgs) Handles btnAttention_graphics_view_save.Click
        Try
            If cmbAttention_graphics_view_machine_id.Text <> "" And cmbAttention_graphics_view_slide_id.Text <> "" And cmbAttention_graphics_view_symbol_id.Text <> "" Then
                save_attention_graphics_view(True)
                empty_attention_graphics_view()
                load_attention_graphics_view()
            Else
                If divide(cmbAttention_graphics_view_symbol_id.Text, ":")(0) <> "13" Then
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))

                Else

                    save_attention_graphics_view(True)
                    empty_attention_graphics_view()
                    load_attention_graphics_view()
                End If
            End If
        Catch ex As Exception
            logg("Error btnAttention_graphics_view_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_graphics_view_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAttention_graphics_view_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_graphics_view_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

    Private Sub btnAttention_slides_backdrop_path_Click(sender As System.Object, e As System.EventArgs) Handles btnAttention_slides_backdrop_path.Click
        Dim resp As DialogResult

        ofdAdmin_attention_slides_backdrop_path.FileName = ""

        resp = ofdAdmin_attention_slides_backdrop_path.ShowDialog
        If resp = Windows.Forms.DialogResult.OK Then
            txtAttention_slides_backdrop.Text = ofdAdmin_attention_slides_backdrop_path.FileName
        End If

    End Sub

    Private Sub tsmiBasic_avalability_level_Click(sender As System.Object, e As System.EventArgs) Handles tsmiBasic_avalability_level.Click

        empty_availability_level_description()
        load_availability_level_description()
        tabAdmin.SelectTab(tabpAvalability_levels)
    End Sub


End Class
