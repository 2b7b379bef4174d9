Imports DevExpress.Pdf
Imports DevExpress.XtraEditors

Imports Newtonsoft.Json
Imports MQTTnet

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnKPI_KPI_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_edit.Click
        Dim row As DataGridViewRow

        row = dgvKPI_KPI.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(761))
            Else
                empty_KPI_KPI()


                If Not IsDBNull(row.Cells("code").Value) Then
                    txtKPI_KPI_code.Text = CType(row.Cells("code").Value, String)
                Else
                    txtKPI_KPI_code.Text = ""
                End If

                If Not IsDBNull(row.Cells("description").Value) Then

                    txtKPI_KPI_description.Text = CType(row.Cells("description").Value, String)
                Else
                    txtKPI_KPI_description.Text = ""
                End If

                Dim strV As String
                If Not IsDBNull(row.Cells("group_id").Value) Then
                    strV = CType(row.Cells("group_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_group, strV)
                Else
                    cmbKPI_KPI_group.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("notes").Value) Then
                    txtKPI_KPI_notes.Text = CType(row.Cells("notes").Value, String)
                Else
                    txtKPI_KPI_notes.Text = ""
                End If

                If Not IsDBNull(row.Cells("owner").Value) Then
                    strV = CType(row.Cells("owner").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_owner, strV)
                Else
                    cmbKPI_KPI_owner.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("owner2").Value) Then
                    strV = CType(row.Cells("owner2").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_owner2, strV)
                Else
                    cmbKPI_KPI_owner2.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("target").Value) Then
                    txtKPI_KPI_target.Text = CType(row.Cells("target").Value, String)
                Else
                    txtKPI_KPI_target.Text = ""
                End If

                If Not IsDBNull(row.Cells("unit").Value) Then
                    txtKPI_KPI_unit.Text = CType(row.Cells("unit").Value, String)
                Else
                    txtKPI_KPI_unit.Text = ""
                End If

                If Not IsDBNull(row.Cells("view_order").Value) Then
                    txtKPI_KPI_view_order.Text = CType(row.Cells("view_order").Value, String)
                Else
                    txtKPI_KPI_view_order.Text = ""
                End If

                If Not IsDBNull(row.Cells("a_level_id").Value) Then
                    strV = CType(row.Cells("a_level_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_A_level, strV)
                Else
                    cmbKPI_KPI_A_level.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("b_level_id").Value) Then
                    strV = CType(row.Cells("b_level_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_B_level, strV)
                Else
                    cmbKPI_KPI_B_level.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("c_level_id").Value) Then
                    strV = CType(row.Cells("c_level_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_C_level, strV)
                Else
                    cmbKPI_KPI_C_level.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("stakeholder_level_id").Value) Then
                    strV = CType(row.Cells("stakeholder_level_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_stakeholder_level, strV)
                Else
                    cmbKPI_KPI_stakeholder_level.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("process_level_id").Value) Then
                    strV = CType(row.Cells("process_level_id").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_process_level, strV)
                Else
                    cmbKPI_KPI_process_level.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("target_color").Value) Then
                    strV = CType(row.Cells("target_color").Value, String)
                    choose_color(cmbKPI_KPI_target_color, strV)
                Else
                    cmbKPI_KPI_target_color.SelectedItem = tlFensavo.Tl(1118)
                End If

                If Not IsDBNull(row.Cells("trend_color").Value) Then
                    strV = CType(row.Cells("trend_color").Value, String)
                    choose_color(cmbKPI_KPI_trend_color, strV)
                Else
                    cmbKPI_KPI_trend_color.SelectedItem = tlFensavo.Tl(1118)
                End If

                If Not IsDBNull(row.Cells("value_color").Value) Then
                    strV = CType(row.Cells("value_color").Value, String)
                    choose_color(cmbKPI_KPI_value_color, strV)
                Else
                    cmbKPI_KPI_value_color.SelectedItem = tlFensavo.Tl(1118)
                End If

                If Not IsDBNull(row.Cells("max_y").Value) Then
                    txtKPI_KPI_max_y_value.Text = CType(row.Cells("max_y").Value, String)
                Else
                    txtKPI_KPI_max_y_value.Text = 100
                End If

                If Not IsDBNull(row.Cells("min_y").Value) Then
                    txtKPI_KPI_min_y_value.Text = CType(row.Cells("min_y").Value, String)
                Else
                    txtKPI_KPI_min_y_value.Text = 0
                End If

                If Not IsDBNull(row.Cells("show_value").Value) Then
                    txtKPI_KPI_show_value.Text = CType(row.Cells("show_value").Value, String)
                Else
                    txtKPI_KPI_show_value.Text = 12
                End If

                If Not IsDBNull(row.Cells("value_should_be").Value) Then

                    If row.Cells("value_should_be").Value = True Then
                        cbxKPI_KPI_value_should_be.Checked = True
                    Else
                        cbxKPI_KPI_value_should_be.Checked = False
                    End If
                Else
                    cbxKPI_KPI_value_should_be.Checked = False
                End If

                If Not IsDBNull(row.Cells("formula").Value) Then
                    txtKPI_KPI_formula.Text = CType(row.Cells("formula").Value, String)
                Else
                    txtKPI_KPI_formula.Text = ""
                End If

                If Not IsDBNull(row.Cells("formula_decimals").Value) Then
                    txtKPI_KPI_formula_decimals.Text = CType(row.Cells("formula_decimals").Value, String)
                Else
                    txtKPI_KPI_formula_decimals.Text = 0
                End If

                If Not IsDBNull(row.Cells("value_heading_w").Value) Then
                    txtKPI_KPI_value_heading_w.Text = CType(row.Cells("value_heading_w").Value, String)
                Else
                    txtKPI_KPI_value_heading_w.Text = ""
                End If

                If Not IsDBNull(row.Cells("value_heading_x").Value) Then
                    txtKPI_KPI_value_heading_x.Text = CType(row.Cells("value_heading_x").Value, String)
                Else
                    txtKPI_KPI_value_heading_x.Text = ""
                End If

                If Not IsDBNull(row.Cells("value_heading_y").Value) Then
                    txtKPI_KPI_value_heading_y.Text = CType(row.Cells("value_heading_y").Value, String)
                Else
                    txtKPI_KPI_value_heading_y.Text = ""
                End If

                If Not IsDBNull(row.Cells("value_heading_z").Value) Then
                    txtKPI_KPI_value_heading_z.Text = CType(row.Cells("value_heading_z").Value, String)
                Else
                    txtKPI_KPI_value_heading_z.Text = ""
                End If

                If Not IsDBNull(row.Cells("document_instruction").Value) Then
                    txtKPI_KPI_document_instruction.Text = CType(row.Cells("document_instruction").Value, String)
                Else
                    txtKPI_KPI_document_instruction.Text = ""
                End If

                If Not IsDBNull(row.Cells("formula_type").Value) Then
                    strV = CType(row.Cells("formula_type").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_formula_type, strV)
                Else
                    cmbKPI_KPI_formula_type.SelectedItem = tlFensavo.Tl(580)
                End If

                If Not IsDBNull(row.Cells("symbol_type").Value) Then

                    strV = CType(row.Cells("symbol_type").Value, String)

                    Select Case strV
                        Case "shape"

                            cmbKPI_symbol_type.SelectedIndex = 1

                        Case "trafficlight"
                            cmbKPI_symbol_type.SelectedIndex = 0
                    End Select
                Else
                    cmbKPI_symbol_type.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Cells("target_type").Value) Then
                    strV = CType(row.Cells("target_type").Value, String)
                    choose_value_in_combobox(cmbKPI_KPI_target_type, strV)
                Else
                    cmbKPI_KPI_target_type.SelectedItem = "1:" & tlFensavo.Tl(1161)
                End If

                If Not IsDBNull(row.Cells("target_limit").Value) Then
                    txtKPI_KPI_target_limit.Text = CType(row.Cells("target_limit").Value, String)
                Else
                    txtKPI_KPI_target_limit.Text = ""
                End If

                If Not IsDBNull(row.Cells("aggregate_from_daughter").Value) Then


                    If row.Cells("aggregate_from_daughter").Value = True Then
                        cbxKPI_KPI_aggregate_from_daughter.Checked = True
                    Else
                        cbxKPI_KPI_aggregate_from_daughter.Checked = False
                    End If
                Else
                    cbxKPI_KPI_aggregate_from_daughter.Checked = False
                End If

                If Not IsDBNull(row.Cells("get_average_from_mother").Value) Then


                    If row.Cells("get_average_from_mother").Value = True Then
                        cbxKPI_KPI_get_average_from_mother.Checked = True
                    Else
                        cbxKPI_KPI_get_average_from_mother.Checked = False
                    End If
                Else
                    cbxKPI_KPI_get_average_from_mother.Checked = False
                End If

                intRecord_no = row.Cells("record_no").Value

                dgvKPI_KPI.CurrentCell = Nothing

            End If


        Catch ex As Exception
            logg("Error btnKPI_KPI_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(761))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_KPI_edit_Click")
            bugsnagClient.Notify(ex)


        End Try
    End Sub

    Private Sub cmbKPI_symbol_type_DrawItem(sender As Object, e As DrawItemEventArgs) Handles cmbKPI_symbol_type.DrawItem
        Dim drawFont As Font
        Dim em As Single = 10
        Dim FontAerial As System.Drawing.FontFamily = System.Drawing.FontFamily.GenericSansSerif
        e.DrawBackground()

        If e.Index <> -1 Then
            drawFont = New Drawing.Font(FontAerial, em, FontStyle.Regular)
            e.Graphics.DrawImage(imgKPI_type(e.Index), e.Bounds.Left, e.Bounds.Top)
            drawFont.Dispose()
        End If
        e.DrawFocusRectangle()
    End Sub

    Private Sub btnKPI_KPI_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_delete.Click

        Dim row As DataGridViewRow
        Dim strSql As String = ""

        row = dgvKPI_KPI.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(761))
            Else
                intRecord_no = CType(row.Cells("record_no").Value, Integer)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(761)) = MsgBoxResult.Ok Then
                    strSql = "delete from object_KPI where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(761))
                    End If
                End If
                empty_KPI_KPI()
                load_KPI_KPI()

            End If


        Catch ex As Exception
            logg("Error btnKPI_delete_Click, " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_delete_Click")
            bugsnagClient.Notify(ex)


        End Try
    End Sub

    Private Sub btnKPI_KPI_save_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_save.Click

        Try
            If txtKPI_KPI_code.Text <> "" And IsNumeric(txtKPI_KPI_target.Text) And txtKPI_KPI_description.Text <> "" Then
                If save_KPI_KPI(True) Then
                    empty_KPI_KPI()
                    load_KPI_KPI()
                End If

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(761))
            End If

        Catch ex As Exception
            logg("Error btnKPI_save_Click, " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_save_Click")
            bugsnagClient.Notify(ex)


        End Try

    End Sub

    Private Sub btnKPI_KPI_cancel_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiKPI_groups_Click(sender As Object, e As EventArgs) Handles tsmiKPI_groups.Click
        empty_KPI_groups()
        load_KPI_groups()
        tabAdmin.SelectTab(tabpKPI_groups)
    End Sub

    Private Sub btnKPI_groups_update_Click(sender As Object, e As EventArgs) Handles btnKPI_groups_update.Click

        Dim strSql As String


        Try
            If txtKPI_groups_code.Text <> "" And txtKPI_groups_description.Text <> "" And cmbKPI_groups_type.Text <> "" Then
                If get_value_in_combobox(cmbKPI_groups_type) <> strKPI_type Then
                    If MsgBox(tlFensavo.Tl(922), MsgBoxStyle.OkCancel, tlFensavo.Tl(907)) = MsgBoxResult.Ok Then
                        save_KPI_groups(False)

                        empty_KPI_groups()
                        load_KPI_groups()
                    End If
                Else
                    save_KPI_groups(False)

                    empty_KPI_groups()
                    load_KPI_groups()
                End If

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(907))
            End If

        Catch ex As Exception
            logg("Error btnKPI_groups_update_Click, " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_groups_update_Click")
            bugsnagClient.Notify(ex)


        End Try

    End Sub

    Private Sub btnKPI_groups_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_groups_edit.Click
        Dim row As DataGridViewRow

        row = dgvKPI_groups.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(907))
            Else
                empty_KPI_groups()


                If Not IsDBNull(row.Cells("code").Value) Then
                    txtKPI_groups_code.Text = CType(row.Cells("code").Value, String)
                Else
                    txtKPI_groups_code.Text = ""
                End If
                If Not IsDBNull(row.Cells("description").Value) Then

                    txtKPI_groups_description.Text = CType(row.Cells("description").Value, String)
                Else
                    txtKPI_groups_description.Text = ""
                End If
                If Not IsDBNull(row.Cells("type").Value) Then
                    Dim strV As String
                    strV = CType(row.Cells("type").Value, String)
                    choose_value_in_combobox(cmbKPI_groups_type, strV)
                    strKPI_type = strV
                Else
                    cmbKPI_groups_type.SelectedIndex = -1
                End If
                intRecord_no = row.Cells("record_no").Value

                dgvKPI_groups.CurrentCell = Nothing

            End If


        Catch ex As Exception
            logg("Error btnKPI_groups_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(907))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_groups_edit_Click")
            bugsnagClient.Notify(ex)


        End Try
    End Sub

    Private Sub btnKPI_groups_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_groups_delete.Click
        Dim row As DataGridViewRow
        Dim strSql As String = ""

        row = dgvKPI_groups.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(907))
            Else
                intRecord_no = CType(row.Cells("record_no").Value, Integer)
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(907)) = MsgBoxResult.Ok Then
                    strSql = "delete from object_KPI_groups where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(907))
                    End If
                End If
                empty_KPI_groups()
                load_KPI_groups()

            End If


        Catch ex As Exception
            logg("Error btnKPI_groups_delete_Click, " & ex.Message)

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnKPI_groups_delete_Click")
            bugsnagClient.Notify(ex)


        End Try
    End Sub

End Class
