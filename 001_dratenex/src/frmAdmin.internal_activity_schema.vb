Imports OpcLabs.EasyOpc.UA
Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private strSchema_id As String
    Private strChecklist_line_id As String

    'INTERNAL ACTIVITY

    ' INTERNAL ACTIVITY SCHEMA
    Private Sub btnInternal_activity_schema_update_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_update.Click

        Try

            If txtInternal_activity_schema_code.Text <> "" And txtInternal_activity_schema_description.Text <> "" Then

                save_internal_activity_schema(False)
                empty_internal_activity_schema()
                load_internal_activity_schema()

            Else

                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(974)) ' "insert code first!"

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_edit_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_edit.Click

        Dim row As DataGridViewRow = dgvInternal_activity_schema.CurrentRow

        Try

            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(974))

            Else


                empty_internal_activity_schema()

                If IsDBNull(row.Cells("code").Value) = False Then
                    txtInternal_activity_schema_code.Text = row.Cells("code").Value
                Else
                    txtInternal_activity_schema_code.Text = ""
                End If

                If IsDBNull(row.Cells("description").Value) = False Then
                    txtInternal_activity_schema_description.Text = row.Cells("description").Value
                Else
                    txtInternal_activity_schema_description.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value

                dgvInternal_activity_group.CurrentCell = Nothing 'coloria selectata e dezactivata

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(974))  ' eroare editare, alegeti o linie din tabel
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_delete_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_delete.Click

        Dim row As DataGridViewRow = dgvInternal_activity_schema.CurrentRow
        Dim strQuery As String = ""

        Try

            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(974))

            Else

                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(974)) = vbOK Then

                    strQuery = "delete from object_internal_activity_schema_head where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strQuery) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(974))
                    End If

                End If

                empty_internal_activity_schema()
                load_internal_activity_schema()

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_save_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_save.Click

        Try

            If txtInternal_activity_schema_code.Text <> "" And txtInternal_activity_schema_description.Text <> "" Then

                save_internal_activity_schema(True)
                empty_internal_activity_schema()
                load_internal_activity_schema()

            Else

                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(974))

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_cancel_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_cancel.Click,
                                                                                                    btnInternal_activity_schema_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub


    ' INTERNAL ACTIVITY SCHEMA LINES
    Private Sub tsmiInternal_activities_schema_lines_Click(sender As Object, e As EventArgs)

        Try

            get_internal_activities_schema(cmbInternal_activity_schema_lines_id)

            cbxInternal_activities_schema_lines_query_type.Items.Clear()
            cbxInternal_activities_schema_lines_query_type.Items.Add("1:" & tlFensavo.Tl(1847))
            cbxInternal_activities_schema_lines_query_type.Items.Add("2:" & tlFensavo.Tl(1848))
            cbxInternal_activities_schema_lines_query_type.Items.Add("3:" & tlFensavo.Tl(1849))
            cbxInternal_activities_schema_lines_query_type.Items.Add("4:" & tlFensavo.Tl(1850))
            cbxInternal_activities_schema_lines_input_type.Items.Clear()
            cbxInternal_activities_schema_lines_input_type.Items.Add("1:" & tlFensavo.Tl(1856))
            cbxInternal_activities_schema_lines_input_type.Items.Add("2:" & tlFensavo.Tl(1857))

            dgvInternal_activity_schema_lines.DataSource = Nothing
            empty_internal_activity_schema_lines()
            cmbInternal_activity_schema_lines_frequency.Items.Clear()
            cmbInternal_activity_schema_lines_frequency.Items.Add("1 : " & tlFensavo.Tl(1039)) ' zile

            tabAdmin.SelectTab(tabpInternal_activity_schema_lines)

        Catch ex As Exception

            logg("Errors occured in tsmiInternal_activities_schema_lines_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiInternal_activities_schema_lines_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_lines_update_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_update.Click

        Try

            If cmbInternal_activity_schema_lines_id.Text <> "" And dtpInternal_activity_schema_lines_start_time.Text <> "" _
                And IsNumeric(txtInternal_activity_schema_lines_cancel_time.Text) And IsNumeric(txtInternal_activity_schema_lines_create_time.Text) _
                And IsNumeric(txtInternal_activity_schema_lines_end_time.Text) And IsNumeric(txtInternal_activity_schema_lines_row_number.Text) Then

                save_internal_activity_schema_lines(False)
                empty_internal_activity_schema_lines()

            Else

                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(974)) ' "insert code first!"

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_lines_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_lines_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    Private Sub btnInternal_activity_schema_lines_edit_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_edit.Click

        Dim row As DataGridViewRow = dgvInternal_activity_schema_lines.CurrentRow
        Dim strValue As String

        Try

            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(974))

            Else


                empty_internal_activity_schema_lines()

                If IsDBNull(row.Cells("code").Value) = False Then
                    strValue = row.Cells("code").Value
                    choose_value_in_combobox(cmbInternal_activity_schema_lines_id, strValue)
                Else
                    cmbInternal_activity_schema_lines_id.Text = ""
                End If

                If IsDBNull(row.Cells("rownumber").Value) = False Then
                    txtInternal_activity_schema_lines_row_number.Text = row.Cells("rownumber").Value
                Else
                    txtInternal_activity_schema_lines_row_number.Text = ""
                End If

                If IsDBNull(row.Cells("start_time").Value) = False Then
                    dtpInternal_activity_schema_lines_start_time.Text = row.Cells("start_time").Value
                Else
                    dtpInternal_activity_schema_lines_start_time.Text = ""
                End If

                If IsDBNull(row.Cells("create_time").Value) = False Then
                    txtInternal_activity_schema_lines_create_time.Text = row.Cells("create_time").Value
                Else
                    txtInternal_activity_schema_lines_create_time.Text = ""
                End If

                If IsDBNull(row.Cells("end_time").Value) = False Then
                    txtInternal_activity_schema_lines_end_time.Text = row.Cells("end_time").Value
                Else
                    txtInternal_activity_schema_lines_end_time.Text = ""
                End If

                If IsDBNull(row.Cells("cancel_time").Value) = False Then
                    txtInternal_activity_schema_lines_cancel_time.Text = row.Cells("cancel_time").Value
                Else
                    txtInternal_activity_schema_lines_cancel_time.Text = ""
                End If

                If IsDBNull(row.Cells("frequency").Value) = False Then
                    strValue = row.Cells("frequency").Value
                    choose_value_in_combobox(cmbInternal_activity_schema_lines_frequency, strValue)
                Else
                    cmbInternal_activity_schema_lines_frequency.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvInternal_activity_schema_lines.CurrentCell = Nothing

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(974))  ' eroare editare, alegeti o linie din tabel
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_lines_delete_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_delete.Click


        Dim row As DataGridViewRow = dgvInternal_activity_schema_lines.CurrentRow
        Dim strQuery As String = ""

        Try

            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(974))

            Else

                intRecord_no = row.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(974)) = vbOK Then

                    strQuery = "delete from object_internal_activity_schema_lines where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strQuery) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(974))
                    End If

                End If

                empty_internal_activity_schema_lines()

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_lines_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_lines_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_lines_save_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_save.Click

        Try

            If cmbInternal_activity_schema_lines_id.Text <> "" And dtpInternal_activity_schema_lines_start_time.Text <> "" _
                And IsNumeric(txtInternal_activity_schema_lines_cancel_time.Text) And IsNumeric(txtInternal_activity_schema_lines_create_time.Text) _
                And IsNumeric(txtInternal_activity_schema_lines_end_time.Text) And IsNumeric(txtInternal_activity_schema_lines_row_number.Text) Then

                save_internal_activity_schema_lines(True)
                empty_internal_activity_schema_lines()

            Else

                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(974)) ' "insert code first!"

            End If

        Catch ex As Exception

            logg("Error btnInternal_activity_schema_lines_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnInternal_activity_schema_lines_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub empty_internal_activity_schema_lines()

        Me.txtInternal_activity_schema_lines_cancel_time.Text = ""
        Me.txtInternal_activity_schema_lines_create_time.Text = ""
        Me.txtInternal_activity_schema_lines_end_time.Text = ""
        Me.txtInternal_activity_schema_lines_row_number.Text = ""
        Me.dtpInternal_activity_schema_lines_start_time.Text = "12:00:00"


    End Sub

    Private Sub save_internal_activity_schema_lines(create_new As Boolean)

        Dim strQuery As String = ""
        Dim strResult As String = ""

        Try

            Dim int_code As Integer = get_value_in_combobox(cmbInternal_activity_schema_lines_id)
            Dim strSchemaCode As String = int_code
            strSchema_id = strSchemaCode

            Dim int_cancel_time As Integer = txtInternal_activity_schema_lines_cancel_time.Text
            Dim int_create_time As Integer = txtInternal_activity_schema_lines_create_time.Text
            Dim int_end_time As Integer = txtInternal_activity_schema_lines_end_time.Text

            Dim strTime As String = ""

            Dim int_rownumber As Integer = txtInternal_activity_schema_lines_row_number.Text
            strTime = Strings.Left(Strings.Right(dtpInternal_activity_schema_lines_start_time.Text, 8), 5)

            Dim strMtype As String = get_value_in_combobox(cmbInternal_activity_schema_lines_frequency)

            If create_new = True Then

                strQuery = "insert into object_internal_activity_schema_lines (company_id, code, rownumber, start_time, create_time, end_time, cancel_time, frequency) " _
                         & "values ('" & StrCompany_id & "', '" & int_code & "', " & int_rownumber & ", '" & strTime & "', " & int_create_time & ", " _
                         & int_end_time & ", " & int_cancel_time & ", '" & strMtype & "')"

            Else

                strQuery = "update object_internal_activity_schema_lines SET code = '" & int_code & "', rownumber = " & int_rownumber & ", start_time = '" & strTime _
                            & "', create_time = " & int_create_time & ", end_time = " & int_end_time & ", cancel_time = " & int_cancel_time & ", frequency = '" _
                            & strMtype & "' WHERE record_no = " & intRecord_no

            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strQuery)

            If strResult <> "OK" Then

                error_number(strResult)

            End If

        Catch ex As Exception

            logg("Error save_internal_activity_schema_lines, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_internal_activity_schema_lines", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    Private Sub btnInternal_activity_schema_lines_show_Click(sender As Object, e As EventArgs) Handles btnInternal_activity_schema_lines_show.Click

        Dim strCode As String

        empty_internal_activity_schema_lines()

        strCode = get_value_in_combobox(cmbInternal_activity_schema_lines_id)

        If strCode <> "" Then

            strSchema_id = strCode

            Try

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                dgvInternal_activity_schema_lines.DataSource = objws.fensavo_get_internal_activity_schema_lines_schema_id(StrCompany_id, StrCompany_key, strSchema_id).Tables(0)

            Catch ex As Exception

                logg("Error btnInternal_activity_schema_lines_show_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            End Try

        Else

            MsgBox(tlFensavo.Tl(1038), , tlFensavo.Tl(974)) 'Select the schema first!

        End If


    End Sub

    'CHECKLIST
    Private Sub btnChecklist_line_show_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_show.Click

        empty_checklist_lines()

        strChecklist_line_id = get_value_in_combobox(cmbChecklist_line_checklist_id)

        If strChecklist_line_id <> "" Then


            load_checklist_lines()

        Else

            MsgBox(tlFensavo.Tl(1040), , tlFensavo.Tl(938)) 'Select the checklist_id first! ; Important!

        End If

    End Sub

    'ACTIVITY ACTIONS
    Private Sub cmbInternal_activity_actions_checklist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInternal_activity_actions_checklist.SelectedIndexChanged
        choose_value_in_combobox(cmbInternal_activity_actions_frequency, "4")

    End Sub

    Private Sub cmbInternal_activity_actions_frequency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInternal_activity_actions_frequency.SelectedIndexChanged

        Dim strFrequency_type As String

        strFrequency_type = get_value_in_combobox(cmbInternal_activity_actions_frequency)

        Select Case strFrequency_type

            Case "1"

                'daily activity schema -
                'hide zone, category

                Me.lblInternal_activity_actions_department.Visible = True
                Me.cmbInternal_activity_actions_department.Visible = True

                Me.lblInternal_activity_actions_zone.Visible = False
                Me.cmbInternal_activity_actions_zone.Visible = False

                Me.lblInternal_activity_actions_category.Visible = False
                Me.cmbInternal_activity_actions_category.Visible = False

                Me.lblInternal_activity_actions_machine.Visible = False
                Me.cmbInternal_activity_actions_machine.Visible = False

            Case "2"

                'shift_change activity schema
                'hide machine, category

                Me.lblInternal_activity_actions_department.Visible = True
                Me.cmbInternal_activity_actions_department.Visible = True

                Me.lblInternal_activity_actions_zone.Visible = True
                Me.cmbInternal_activity_actions_zone.Visible = True

                Me.lblInternal_activity_actions_category.Visible = False
                Me.cmbInternal_activity_actions_category.Visible = False

                Me.lblInternal_activity_actions_machine.Visible = False
                Me.cmbInternal_activity_actions_machine.Visible = False

            Case "3"

                'weekly activity schema
                ' hide machine

                Me.lblInternal_activity_actions_department.Visible = True
                Me.cmbInternal_activity_actions_department.Visible = True

                Me.lblInternal_activity_actions_zone.Visible = False
                Me.cmbInternal_activity_actions_zone.Visible = False

                Me.lblInternal_activity_actions_category.Visible = True
                Me.cmbInternal_activity_actions_category.Visible = True

                Me.lblInternal_activity_actions_machine.Visible = False
                Me.cmbInternal_activity_actions_machine.Visible = False

            Case "4"

                ' etapa 2 schema

                Me.lblInternal_activity_actions_department.Visible = True
                Me.cmbInternal_activity_actions_department.Visible = True

                Me.lblInternal_activity_actions_zone.Visible = True
                Me.cmbInternal_activity_actions_zone.Visible = True

                Me.lblInternal_activity_actions_category.Visible = True
                Me.cmbInternal_activity_actions_category.Visible = True

                Me.lblInternal_activity_actions_machine.Visible = True
                Me.cmbInternal_activity_actions_machine.Visible = True

            Case "5"

                'checklist exception

                Me.lblInternal_activity_actions_department.Visible = False
                Me.cmbInternal_activity_actions_department.Visible = False

                Me.lblInternal_activity_actions_zone.Visible = False
                Me.cmbInternal_activity_actions_zone.Visible = False

                Me.lblInternal_activity_actions_category.Visible = False
                Me.cmbInternal_activity_actions_category.Visible = False

                Me.lblInternal_activity_actions_machine.Visible = False
                Me.cmbInternal_activity_actions_machine.Visible = False

        End Select

    End Sub

    'KPI
    Private Sub tsmiKPI_B_level_Click(sender As Object, e As EventArgs) Handles tsmiKPI_B_level.Click


        empty_KPI_B_level()

        load_KPI_B_level()

        tabAdmin.SelectTab(tabpKPI_B_level)

    End Sub

    ' KPI B LEVEL
    Private Sub empty_KPI_B_level()

        Me.txtKPI_B_level_id.Text = ""
        Me.txtKPI_B_level_description.Text = ""

        strKPI_type = ""

    End Sub

End Class
