Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Deviations"
    Private Sub btnDeviations_delete_Click(sender As Object, e As EventArgs) Handles btnDeviations_delete.Click
        Dim active_row As DataGridViewRow
        Dim strDelete_command As String = ""

        active_row = dgvDeviations.CurrentRow

        Try
            If IsNothing(active_row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1415))
            Else
                intRecord_no = CInt(active_row.Cells("record_no").Value)

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1415)) = MsgBoxResult.Ok Then
                    strDelete_command = "delete from object_deviations where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, strDelete_command) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1415))
                    End If
                End If

                empty_deviations()
                load_deviations()
            End If
        Catch ex As Exception
            logg("Error btnDeviation_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDeviation_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDeviations_save_Click(sender As Object, e As EventArgs) Handles btnDeviations_save.Click
        Try
            If txtDeviations_id.Text <> "" And txtDeviations_description.Text <> "" And cmbDeviations_machine.Text <> "" Then
                save_deviations(True)
                empty_deviations()
                load_deviations()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(1415))
            End If
        Catch ex As Exception
            logg("Error btnDeviations_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDeviations_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDeviations_cancel_Click(sender As Object, e As EventArgs) Handles btnDeviations_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

#End Region

#Region "Machine"

    Private Sub txtMachine_machine_id_TextChanged(sender As Object, e As EventArgs)
        If txtMachine_machine_id.Text <> "" Then
            lblMachine_head.Text = tlFensavo.Tl(539) & ", " & txtMachine_machine_id.Text & " : " & txtMachine_description.Text
        Else
            lblMachine_head.Text = tlFensavo.Tl(539)
        End If
    End Sub

    Private Sub txtMachine_description_TextChanged(sender As Object, e As EventArgs)
        If txtMachine_machine_id.Text <> "" Then
            lblMachine_head.Text = tlFensavo.Tl(539) & ", " & txtMachine_machine_id.Text & " : " & txtMachine_description.Text
        Else
            lblMachine_head.Text = tlFensavo.Tl(539)
        End If
    End Sub

#End Region

#Region "Setup_types"

    Private Sub tsmiBasic_setup_type_Click(sender As Object, e As EventArgs) Handles tsmiBasic_setup_type.Click

        empty_setup_types()
        load_setup_types()
        tabAdmin.SelectTab(tabpSetup_types)

    End Sub

    Private Sub load_setup_types()

        Dim result_ds As DataSet = Nothing
        Dim get_setup_types_response As FensavoReturnData
        Dim get_setup_types_requestobject As FensavoJsonSendData

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            get_setup_types_requestobject = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_setup_types)
            get_setup_types_response = get_setup_types_requestobject.Execute

            If get_setup_types_response.call_code = 0 Then
                result_ds = get_setup_types_response.GetReturnValue
            End If
            If Not result_ds Is Nothing Then
                dgvSetup_type.DataSource = result_ds.Tables(0)
                dgvSetup_type.Columns("record_no").Visible = False
                dgvSetup_type.Columns("company_id").Visible = False
                dgvSetup_type.Columns("sort_order").HeaderText = tlFensavo.Tl(1783)
                dgvSetup_type.Columns("code").HeaderText = tlFensavo.Tl(1442)
                dgvSetup_type.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvSetup_type.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvSetup_type.Columns("normal_time").HeaderText = tlFensavo.Tl(1645)
                dgvSetup_type.CurrentCell = Nothing
                btnSetup_type_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_setup_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_setup_types", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub empty_setup_types()
        txtSetup_type_code.Text = ""
        txtSetup_type_description.Text = ""
        txtSetup_type_note.Text = ""
        txtSetup_type_normal_time.Text = "0"
        txtSetup_type_sort_order.Text = ""
    End Sub

    Private Sub save_setup_types(create_new As Boolean)
        Dim strInsert_sql As String = ""
        Dim return_value As String = ""
        Dim setup_type_code As String
        Dim setup_type_description As String
        Dim setup_type_note As String
        Dim setup_type_normal_time As Double
        Dim setup_type_sort_order As String = ""

        Try

            If IsNumeric(txtSetup_type_normal_time.Text) Then
                setup_type_normal_time = CDbl(txtSetup_type_normal_time.Text)
            Else
                setup_type_normal_time = 0
            End If

            setup_type_code = Replace(txtSetup_type_code.Text, "'", "''")
            setup_type_description = Replace(txtSetup_type_description.Text, "'", "''")
            setup_type_note = Replace(txtSetup_type_note.Text, "'", "''")
            setup_type_sort_order = Trim(txtSetup_type_sort_order.Text)
            If Not IsNumeric(setup_type_sort_order) Then
                setup_type_sort_order = "0"
            End If

            If create_new Then
                strInsert_sql = "insert into object_setup_type (company_id, code, description, notes, normal_time, sort_order) " & _
                                "values ('" & StrCompany_id & "', '" & setup_type_code & "', '" & setup_type_description & "', '" & _
                                setup_type_note & "', " & setup_type_normal_time.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & setup_type_sort_order & ")"
            Else
                strInsert_sql = "update object_setup_type " & _
                                "SET code = '" & setup_type_code & "', " & _
                                "description = '" & setup_type_description & "', " & _
                                "notes = '" & setup_type_note & "', " & _
                                "normal_time = " & setup_type_normal_time.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                                "sort_order = " & setup_type_sort_order & _
                                " WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            return_value = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strInsert_sql)
            If return_value <> "OK" Then
                error_number(return_value)
            End If
        Catch ex As Exception
            logg("Error save_setup_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_setup_types", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(1442))
            Throw
        End Try
    End Sub

    Private Sub btnSetup_type_update_Click(sender As Object, e As EventArgs) Handles btnSetup_type_update.Click
        Try
            If Not IsNumeric(txtSetup_type_sort_order.Text) And Trim(txtSetup_type_sort_order.Text) <> "" Then
                MsgBox(tlFensavo.Tl(3699), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Exit Sub
            Else
                If Trim(txtSetup_type_sort_order.Text) = "" Then
                    txtSetup_type_sort_order.Text = "0"
                End If
            End If
            If txtSetup_type_code.Text <> "" And txtSetup_type_description.Text <> "" Then
                save_setup_types(False)
                empty_setup_types()
                load_setup_types()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(1442))
            End If
        Catch ex As Exception
            logg("Error btnSetup_type_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSetup_type_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSetup_type_edit_Click(sender As Object, e As EventArgs) Handles btnSetup_type_edit.Click
        Dim active_row As DataGridViewRow

        active_row = dgvSetup_type.CurrentRow

        Try
            If IsNothing(active_row) Then

                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1442))
            Else
                If Not IsDBNull(active_row.Cells("code").Value) Then
                    txtSetup_type_code.Text = CStr(active_row.Cells("code").Value)
                End If

                If Not IsDBNull(active_row.Cells("description").Value) Then
                    txtSetup_type_description.Text = CStr(active_row.Cells("description").Value)
                End If

                If Not IsDBNull(active_row.Cells("notes").Value) Then
                    txtSetup_type_note.Text = CStr(active_row.Cells("notes").Value)
                End If

                If Not IsDBNull(active_row.Cells("normal_time").Value) Then
                    txtSetup_type_normal_time.Text = CStr(active_row.Cells("normal_time").Value)
                Else
                    txtSetup_type_normal_time.Text = 0
                End If

                If Not IsDBNull(active_row.Cells("sort_order").Value) Then
                    txtSetup_type_sort_order.Text = CStr(active_row.Cells("sort_order").Value)
                Else
                    txtSetup_type_sort_order.Text = "0"
                End If

                intRecord_no = CInt(active_row.Cells("record_no").Value)

                dgvSetup_type.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnSetup_type_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSetup_type_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnSetup_type_delete_Click(sender As Object, e As EventArgs) Handles btnSetup_type_delete.Click
        Dim active_row As DataGridViewRow
        Dim strDelete_command As String = ""

        active_row = dgvSetup_type.CurrentRow

        Try
            If IsNothing(active_row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1442))
            Else
                intRecord_no = CInt(active_row.Cells("record_no").Value)

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1442)) = MsgBoxResult.Ok Then
                    strDelete_command = "delete from object_setup_type where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, frmClient.usClient.Username, strDelete_command) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1442))
                    End If
                End If

                empty_setup_types()
                load_setup_types()
            End If
        Catch ex As Exception
            logg("Error btnSetup_type_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSetup_type_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnSetup_type_save_Click(sender As Object, e As EventArgs) Handles btnSetup_type_save.Click
        Try
            If txtSetup_type_code.Text <> "" And txtSetup_type_description.Text <> "" Then
                save_setup_types(True)
                empty_setup_types()
                load_setup_types()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(1442))
            End If
        Catch ex As Exception
            logg("Error btnSetup_type_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSetup_type_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnSetup_type_cancel_Click(sender As Object, e As EventArgs) Handles btnSetup_type_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

#End Region

#Region "Attention_symbols"

    Private Sub tsmiAttention_symbols_Click(sender As Object, e As EventArgs) Handles tsmiAttention_symbols.Click

        empty_attention_symbols()
        load_attention_symbols()
        tabAdmin.SelectTab(tabpAttention_symbols)

    End Sub

    Private Sub empty_attention_symbols()
        txtAttention_symbols_id.Text = ""
        txtAttention_symbols_description.Text = ""
        txtAttention_symbols_font_size.Text = 0
        txtAttention_symbols_x_size.Text = 0
        txtAttention_symbols_y_size.Text = 0
        cmbAttention_symbols_type.SelectedIndex = -1
        cbxAttention_symbols_objecttype.SelectedIndex = -1
        cbxAttention_symbols_object_ID.SelectedIndex = -1
    End Sub

    Private Sub load_attention_symbols()
        Dim result_ds As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            result_ds = objws.fensavo_get_attention_symbols(StrCompany_id, StrCompany_key)

            If Not result_ds Is Nothing Then
                dgvAttention_symbols.DataSource = result_ds.Tables(0)
                dgvAttention_symbols.Columns("record_no").Visible = False
                dgvAttention_symbols.Columns("company_id").Visible = False
                dgvAttention_symbols.Columns("symbol_id").HeaderText = tlFensavo.Tl(1601)
                dgvAttention_symbols.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvAttention_symbols.Columns("x_size").HeaderText = tlFensavo.Tl(1602)
                dgvAttention_symbols.Columns("y_size").HeaderText = tlFensavo.Tl(1603)
                dgvAttention_symbols.Columns("font_size").HeaderText = tlFensavo.Tl(1604)
                dgvAttention_symbols.Columns("symbol_type").HeaderText = tlFensavo.Tl(1605)
                dgvAttention_symbols.Columns("external_object_type").HeaderText = tlFensavo.Tl(3152)
                dgvAttention_symbols.Columns("external_object_ID").HeaderText = tlFensavo.Tl(3153)
                load_attention_symbol_types(cmbAttention_symbols_type)
                dgvAttention_symbols.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_attention_symbols, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_symbols", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_attention_symbol_types(combo_box As ComboBox)
        Dim loop_counter As Integer = 0
        Dim result_ds As New DataSet

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try
            result_ds = objws.fensavo_get_attention_symbol_types_16_1_25(StrCompany_id, StrCompany_key, usFensavo.Lang_code)

            combo_box.Items.Clear()

            For Each loop_dr As DataRow In result_ds.Tables(0).Rows
                combo_box.Items.Add(result_ds.Tables(0).Rows(loop_counter).Item("symbol_id") & " : " & result_ds.Tables(0).Rows(loop_counter).Item("symbol_description"))
                loop_counter = loop_counter + 1
            Next
        Catch ex As Exception
            logg("Errors occurred in load_attention_symbol_types, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_symbol_types", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub save_attention_symbols(create_new As Boolean)
        Dim strInsert_sql As String = ""
        Dim return_value As String = ""

        Dim attention_symbols_symbol_id As Integer
        Dim attention_symbols_description As String
        Dim attention_symbols_x_size As Integer
        Dim attention_symbols_y_size As Integer
        Dim attention_symbols_font_size As Integer
        Dim attention_symbols_symbol_type As Integer
        Dim attention_symbols_external_object_type As Integer
        Dim attention_symbols_external_object_ID As Integer

        Try
            ' MOVE DATA TO VARIABLES
            If IsNumeric(txtAttention_symbols_id.Text) Then
                attention_symbols_symbol_id = txtAttention_symbols_id.Text
            End If
            attention_symbols_description = Replace(txtAttention_symbols_description.Text, "'", "''")
            If IsNumeric(txtAttention_symbols_x_size.Text) Then
                attention_symbols_x_size = txtAttention_symbols_x_size.Text
            Else
                attention_symbols_x_size = 0
            End If
            If IsNumeric(txtAttention_symbols_y_size.Text) Then
                attention_symbols_y_size = txtAttention_symbols_y_size.Text
            Else
                attention_symbols_y_size = 0
            End If
            If IsNumeric(txtAttention_symbols_font_size.Text) Then
                attention_symbols_font_size = txtAttention_symbols_font_size.Text
            Else
                attention_symbols_font_size = 0
            End If
            attention_symbols_symbol_type = get_value_in_combobox(cmbAttention_symbols_type)
            If IsNumeric(divide(cbxAttention_symbols_objecttype.Text, ":")(0)) Then
                attention_symbols_external_object_type = CInt(divide(cbxAttention_symbols_objecttype.Text, ":")(0))
            End If
            If IsNumeric(divide(cbxAttention_symbols_object_ID.Text, ":")(0)) Then
                attention_symbols_external_object_ID = CInt(divide(cbxAttention_symbols_object_ID.Text, ":")(0))
            End If

            If create_new Then
                strInsert_sql = "insert into object_attention_symbols (company_id, symbol_id, description, x_size, y_size, font_size, symbol_type, external_object_type, external_object_ID) " &
                                "values ('" & StrCompany_id & "', " & attention_symbols_symbol_id & ", '" & attention_symbols_description & "', " & attention_symbols_x_size &
                                "," & attention_symbols_y_size & " , " & attention_symbols_font_size & ", " & attention_symbols_symbol_type & ", " & attention_symbols_external_object_type & ", " & attention_symbols_external_object_ID & ")"
            Else
                strInsert_sql = "update object_attention_symbols " &
                                "SET symbol_id = " & attention_symbols_symbol_id & ", " &
                                "description = '" & attention_symbols_description & "', " &
                                "x_size = " & attention_symbols_x_size & ", " &
                                "y_size = " & attention_symbols_y_size & ", " &
                                "font_size = " & attention_symbols_font_size & ", " &
                                "symbol_type = " & attention_symbols_symbol_type & ", " &
                                "external_object_id = " & attention_symbols_external_object_ID & ", " &
                                "external_object_type =" & attention_symbols_external_object_type &
                               " WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            return_value = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strInsert_sql)
            If return_value <> "OK" Then
                error_number(return_value)
            End If
        Catch ex As Exception
            logg("Error save_attention_symbols, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_symbols", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Throw
        End Try
    End Sub

    Private Sub btnAttention_symbols_update_Click(sender As Object, e As EventArgs) Handles btnAttention_symbols_update.Click
        Try
            If IsNumeric(txtAttention_symbols_id.Text) And txtAttention_symbols_id.Text <> "" And txtAttention_symbols_description.Text <> "" Then
                save_attention_symbols(False)
                empty_attention_symbols()
                load_attention_symbols()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If
        Catch ex As Exception
            logg("Error btnAttention_symbols_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_symbols_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

End Class
