Imports System.Data
Imports Bugsnag
Imports fensavo_admin
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports Google.Apis.Drive.v3.Data
Imports dratenex.fensavo_notification_system
Imports DevExpress.Utils
Imports DevExpress.XtraCharts.Designer
Imports dratenex.fensavo_planning_system
Imports MQTTnet
Imports MQTTnet.Client

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnKPI_KPI_document_instruction_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_document_instruction.Click
        ofdAdminKPI_instructions_path.FileName = ""

        If ofdAdminKPI_instructions_path.ShowDialog() = DialogResult.OK Then
            txtKPI_KPI_document_instruction.Text = ofdAdminKPI_instructions_path.FileName
        End If
    End Sub

    Private Sub tsmie_touch_label_types_Click(sender As Object, e As EventArgs) Handles tsmie_touch_label_types.Click
        empty_eTouch_label_types()
        load_eTouch_label_types()

        tabAdmin.SelectTab(tabpeTouch_label_types)
    End Sub

    Private Sub btneTouch_label_types_path_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_path.Click
        ofdeTouch_lable_types_path.FileName = ""

        If ofdeTouch_lable_types_path.ShowDialog = DialogResult.OK Then
            txteTouch_label_types_path.Text = ofdeTouch_lable_types_path.FileName
        End If
    End Sub

    Private Sub btneTouch_label_types_update_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_update.Click
        Try
            If txteTouch_label_types_code.Text <> "" Then
                save_eTouch_label_types(False)

                empty_eTouch_label_types()
                load_eTouch_label_types()
            Else
                MsgBox(tlFensavo.Tl(494) + " " + tlFensavo.Tl(1175), vbOKOnly, tlFensavo.Tl(1178))
                Exit Sub
            End If

        Catch ex As Exception
            logg("Error btneTouch_label_types_update_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_label_types_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_label_types_edit_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_edit.Click
        Dim dr As DataGridViewRow
        dr = dgveTouch_label_types.CurrentRow

        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1178))
                Exit Sub
            End If

            empty_eTouch_label_types()

            If Not IsDBNull(dr.Cells("code").Value) Then txteTouch_label_types_code.Text = dr.Cells("code").Value
            If Not IsDBNull(dr.Cells("description").Value) Then txteTouch_label_types_description.Text = dr.Cells("description").Value
            If Not IsDBNull(dr.Cells("path").Value) Then txteTouch_label_types_path.Text = dr.Cells("path").Value

            If Not IsDBNull(dr.Cells("selection_type").Value) Then
                Dim strSelection_type As String = dr.Cells("selection_type").Value
                choose_value_in_combobox(cmbeTouch_label_types_selection_types, strSelection_type)
            End If

            intRecord_no = dr.Cells("record_no").Value

            dgveTouch_label_types.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btneTouch_label_types_edit_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_label_types_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_label_types_delete_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_delete.Click
        Dim dr As DataGridViewRow
        dr = dgveTouch_label_types.CurrentRow
        Dim strSQL As String = ""

        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1178))
                Exit Sub
            End If

            intRecord_no = dr.Cells("record_no").Value

            Dim response As MsgBoxResult = MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(1178))

            If response = MsgBoxResult.Ok Then
                strSQL = "delete from object_label_type where company_id = '" + StrCompany_id + "' and record_no = " & intRecord_no
                If BolProxy = True Then objws = webservicelocal_proxy()
                Dim strRec As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                If strRec <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(1178))
                End If
            End If

            empty_eTouch_label_types()
            load_eTouch_label_types()

        Catch ex As Exception
            logg("Error btneTouch_label_types_delete_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_label_types_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_label_types_save_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_save.Click
        Try
            If txteTouch_label_types_code.Text <> "" Then
                save_eTouch_label_types(True)

                empty_eTouch_label_types()
                load_eTouch_label_types()
            Else
                MsgBox(tlFensavo.Tl(494) + " " + tlFensavo.Tl(1175), vbOKOnly, tlFensavo.Tl(1178))
                Exit Sub
            End If

        Catch ex As Exception
            logg("Error btneTouch_label_types_save_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_label_types_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btneTouch_label_types_cancel_Click(sender As Object, e As EventArgs) Handles btneTouch_label_types_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub load_eTouch_label_types()
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim dsLabel_TypesDataset As DataSet = objws.fensavo_get_label_types(StrCompany_id, StrCompany_key)
            If Not IsNothing(dsLabel_TypesDataset) Then
                dgveTouch_label_types.DataSource = dsLabel_TypesDataset.Tables(0)
                dgveTouch_label_types.Columns("record_no").Visible = False
                dgveTouch_label_types.Columns("company_id").Visible = False

                dgveTouch_label_types.Columns("code").HeaderText = tlFensavo.Tl(1175)
                dgveTouch_label_types.Columns("path").HeaderText = tlFensavo.Tl(877)
                dgveTouch_label_types.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgveTouch_label_types.Columns("selection_type").HeaderText = tlFensavo.Tl(1176)

                cmbeTouch_label_types_selection_types.Items.Clear()
                cmbeTouch_label_types_selection_types.Items.Add("1 : " + tlFensavo.Tl(848))
                cmbeTouch_label_types_selection_types.Items.Add("2 : " + tlFensavo.Tl(393))
                cmbeTouch_label_types_selection_types.Items.Add("3 : " + tlFensavo.Tl(586))
                cmbeTouch_label_types_selection_types.SelectedIndex = 0

                dgveTouch_label_types.CurrentCell = Nothing
                btneTouch_label_types_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_eTouch_label_types(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_eTouch_label_types", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_eTouch_label_types()
        txteTouch_label_types_code.Text = ""
        txteTouch_label_types_description.Text = ""
        txteTouch_label_types_path.Text = ""
        cmbeTouch_label_types_selection_types.SelectedIndex = -1
    End Sub

    Private Sub save_eTouch_label_types(create_new As Boolean)
        Dim strSQL As String = ""
        Dim strRec As String = ""
        Try
            Dim strCode As String = Replace(txteTouch_label_types_code.Text, "'", "''")
            Dim strDescription As String = Replace(txteTouch_label_types_description.Text, "'", "''")
            Dim strPath As String = Replace(txteTouch_label_types_path.Text, "'", "''")
            Dim strSelection_Type As String = Replace(get_value_in_combobox(cmbeTouch_label_types_selection_types), "'", "''")

            If create_new Then
                strSQL = "insert into object_label_type (company_id, code, description, path, selection_type) values ('" + StrCompany_id + "', '" + strCode + "', '" + strDescription + "', '" + strPath + "', '" + strSelection_Type + "')"
            Else
                strSQL = "update object_label_type SET code = '" + strCode + "', description = '" + strDescription + "', path = '" + strPath + "', selection_type = '" + strSelection_Type + "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strRec = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If strRec <> "OK" Then
                error_number(strRec)
            End If

        Catch ex As Exception
            logg("Error save_eTouch_label_types(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_eTouch_label_types", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1178))
            Throw
        End Try
    End Sub

    Private Sub cmbeTouch_parameters_machine_id_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbeTouch_parameters_machine_id.SelectedIndexChanged
        lbleTouch_parameters_head.Text = tlFensavo.Tl(336) + ", " + cmbeTouch_parameters_machine_id.Text
    End Sub

    Private Sub tsmiBasic_mother_Click(sender As Object, e As EventArgs) Handles tsmiBasic_mother.Click
        empty_associated_company()
        load_associated_company()

        tabAdmin.SelectTab(tabpAssociated_company)
    End Sub

    Private Sub empty_associated_company()
        txtAssociated_company_daughter.Text = ""
        txtAssociated_company_key.Text = ""
    End Sub

    Private Sub load_associated_company()
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim dsAssCompDataset As DataSet = objws.fensavo_get_daughter_companies(StrCompany_id, StrCompany_key)
            If Not IsNothing(dsAssCompDataset) Then
                dgvAssociated_company.DataSource = dsAssCompDataset.Tables(0)
                dgvAssociated_company.Columns("record_no").Visible = False
                dgvAssociated_company.Columns("company_id").Visible = False

                dgvAssociated_company.Columns("daughter_company_id").HeaderText = tlFensavo.Tl(1315)
                dgvAssociated_company.Columns("daughter_company_key").HeaderText = tlFensavo.Tl(1315) + " " + tlFensavo.Tl(337)
                dgvAssociated_company.Columns("company_name").HeaderText = tlFensavo.Tl(1315) + " " + tlFensavo.Tl(1617)

                dgvAssociated_company.CurrentCell = Nothing
                btnAssociated_company_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_associated_company(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_associated_company", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_associated_company(create_new As Boolean)
        Dim strSQL As String = ""
        Dim strRec As String = ""
        Try
            Dim strDaughter_company_id As String = Replace(txtAssociated_company_daughter.Text, "'", "''")
            Dim strDaughter_company_key As String = Replace(txtAssociated_company_key.Text, "'", "''")

            If create_new Then
                strSQL = "insert into object_daughter_companies (company_id, daughter_company_id, daughter_company_key) values ('" + StrCompany_id + "', '" + strDaughter_company_id + "', '" + strDaughter_company_key + "')"
            Else
                strSQL = "update object_daughter_companies set company_id = '" + StrCompany_id + "', daughter_company_id = '" + strDaughter_company_id + "', daughter_company_key = '" + strDaughter_company_key + "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strRec = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If strRec <> "OK" Then
                error_number(strRec)
            End If

        Catch ex As Exception
            logg("Error save_associated_company(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - save_associated_company", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1315))
            Throw
        End Try
    End Sub

    Private Sub btnAssociated_company_update_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_update.Click
        Try
            If txtAssociated_company_daughter.Text <> "" And txtAssociated_company_key.Text <> "" Then
                save_associated_company(False)

                empty_associated_company()
                load_associated_company()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1315))
                Exit Sub
            End If

        Catch ex As Exception
            logg("Error btnAssociated_company_update_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAssociated_company_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAssociated_company_edit_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_edit.Click
        Dim dr As DataGridViewRow
        dr = dgvAssociated_company.CurrentRow

        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1315))
                Exit Sub
            End If

            empty_associated_company()

            If Not IsDBNull(dr.Cells("daughter_company_id").Value) Then
                txtAssociated_company_daughter.Text = dr.Cells("daughter_company_id").Value
            Else
                txtAssociated_company_daughter.Text = ""
            End If
            If Not IsDBNull(dr.Cells("daughter_company_key").Value) Then
                txtAssociated_company_key.Text = dr.Cells("daughter_company_key").Value
            Else
                txtAssociated_company_key.Text = ""
            End If

            intRecord_no = dr.Cells("record_no").Value

        Catch ex As Exception
            logg("Error btnAssociated_company_edit_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1315))

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAssociated_company_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAssociated_company_delete_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_delete.Click
        Dim dr As DataGridViewRow
        dr = dgvAssociated_company.CurrentRow
        Dim strSQL As String = ""

        Try
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1315))
                Exit Sub
            End If

            intRecord_no = dr.Cells("record_no").Value

            Dim response As MsgBoxResult = MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(1315))

            If response = MsgBoxResult.Ok Then
                strSQL = "delete from object_daughter_companies where company_id = '" + StrCompany_id + "' and record_no = " & intRecord_no
                If BolProxy = True Then objws = webservicelocal_proxy()
                Dim strRec As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                If strRec <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(1315))
                End If
            End If

            empty_associated_company()
            load_associated_company()

        Catch ex As Exception
            logg("Error btnAssociated_company_delete_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAssociated_company_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAssociated_company_save_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_save.Click
        Try
            If txtAssociated_company_daughter.Text <> "" And txtAssociated_company_key.Text <> "" Then
                If check_company() Then
                    save_associated_company(True)

                    empty_associated_company()
                    load_associated_company()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1315))
                Exit Sub
            End If

        Catch ex As Exception
            logg("Error btnAssociated_company_save_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAssociated_company_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnAssociated_company_cancel_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Function check_company() As Boolean
        Try
            Dim strDaughter_company_id As String = txtAssociated_company_daughter.Text
            Dim strDaughter_company_key As String = txtAssociated_company_key.Text

            If BolProxy = True Then objws = webservicelocal_proxy()
            check_company = objws.fensavo_check_if_company_exists(StrCompany_id, StrCompany_key, strDaughter_company_id, strDaughter_company_key)

            If Not check_company Then
                MsgBox(tlFensavo.Tl(1316) + " " + tlFensavo.Tl(1317) + vbCrLf + tlFensavo.Tl(318), vbExclamation, tlFensavo.Tl(1315))
            End If

        Catch ex As Exception
            logg("Error check_company(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - check_company", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Function

    Private Sub tsmiConsumption_tool_tool_Click(sender As Object, e As EventArgs) Handles tsmiConsumption_tool_tool.Click
        empty_consumption_tool()
        load_consumption_tool()

        tabAdmin.SelectTab(tabpConsumption_tool)
    End Sub

    Private Sub load_consumption_tool()
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim dsConsumption_toolDataset As DataSet = objws.fensavo_get_consumption_tool_list_admin(StrCompany_id, StrCompany_key)
            If Not IsNothing(dsConsumption_toolDataset) Then
                dgvConsumption_tool.DataSource = dsConsumption_toolDataset.Tables(0)
                dgvConsumption_tool.Columns("record_no").Visible = False
                dgvConsumption_tool.Columns("company_id").Visible = False

                dgvConsumption_tool.Columns("tool_id").HeaderText = tlFensavo.Tl(777)
                dgvConsumption_tool.Columns("tool_description").HeaderText = tlFensavo.Tl(19)
                dgvConsumption_tool.Columns("tool_group").HeaderText = tlFensavo.Tl(905)
                dgvConsumption_tool.Columns("tool_cost").HeaderText = tlFensavo.Tl(776)
                dgvConsumption_tool.Columns("tool_supplier_id").HeaderText = tlFensavo.Tl(781)
                dgvConsumption_tool.Columns("tool_supplier_name").HeaderText = tlFensavo.Tl(781) + " " + tlFensavo.Tl(37)
                dgvConsumption_tool.Columns("tool_storage").HeaderText = tlFensavo.Tl(1325)

                get_consumption_group()

                dgvConsumption_tool.CurrentCell = Nothing
                btnConsumption_tool_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_consumption_tool, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - load_consumption_tool", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub get_consumption_group()
        Dim intN As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim dsConsumption_groupsDataset As DataSet = objws.fensavo_get_consumption_tool_group_admin(StrCompany_id, StrCompany_key)
            If Not IsNothing(dsConsumption_groupsDataset) Then
                cmbConsumption_tool_group.Items.Clear()
                For Each dr As DataRow In dsConsumption_groupsDataset.Tables("object_consumption_tool_group").Rows
                    cmbConsumption_tool_group.Items.Add(dsConsumption_groupsDataset.Tables("object_consumption_tool_group").Rows(intN).Item("code") & " : " & dsConsumption_groupsDataset.Tables("object_consumption_tool_group").Rows(intN).Item("description"))
                    intN = intN + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_consumption_group, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred frmAdmin - get_consumption_group", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
