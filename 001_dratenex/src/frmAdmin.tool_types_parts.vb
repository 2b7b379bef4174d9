Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Tool"

    ''' <summary>
    ''' Load tool type grid.
    ''' </summary>
    Private Sub load_tool_type()

        Try

            Dim ds As DataSet = objws.fensavo_get_tool_type(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then

                dgvTool_type.DataSource = ds.Tables(0)
                dgvTool_type.Columns("record_no").Visible = False
                dgvTool_type.Columns("company_id").Visible = False

                dgvTool_type.Columns("tool_type").HeaderText = tlFensavo.Tl(775)
                dgvTool_type.Columns("tool_type_description").HeaderText = tlFensavo.Tl(19)
                dgvTool_type.Columns("tool_type_mode").HeaderText = tlFensavo.Tl(782)

                cmbTool_type_mode.Items.Clear()
                cmbTool_type_mode.Items.Add("1 : " & tlFensavo.Tl(802))
                cmbTool_type_mode.Items.Add("2 : " & tlFensavo.Tl(803))
                cmbTool_type_mode.Items.Add("3 : " & tlFensavo.Tl(804))
                cmbTool_type_mode.Items.Add("4 : " & tlFensavo.Tl(1539))

                dgvTool_type.CurrentCell = Nothing
                btnTool_type_cancel.Focus()
                intRecord_no = -1

            End If

        Catch ex As Exception
            logg("Error load_tool_type, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_tool_type", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Save tool_type.
    ''' </summary>
    ''' <param name="create_new">insert or update</param>
    Private Sub save_tool_type(ByVal create_new As Boolean)

        Dim StrSql As String = ""
        Dim StrMsg As String = ""

        Try

            Dim tool_type As String = txtTool_type.Text
            Dim tool_type_description As String = txtTool_type_description.Text
            Dim tool_type_mode As String = get_value_in_combobox(cmbTool_type_mode)

            If create_new Then
                StrSql = "insert into object_tool_type (company_id, tool_type, tool_type_description, tool_type_mode) values ('" & StrCompany_id & "', '" & Replace(tool_type, "'", "''") & "', '" & Replace(tool_type_description, "'", "''") & "', '" & Replace(tool_type_mode, "'", "''") & "')"
            Else
                StrSql = "update object_tool_type SET company_id = '" & StrCompany_id & "', tool_type = '" & Replace(tool_type, "'", "''") & "', tool_type_description = '" & Replace(tool_type_description, "'", "''") & "', tool_type_mode = '" & Replace(tool_type_mode, "'", "''") & "' WHERE record_no = " & intRecord_no
            End If

            StrMsg = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSql)

            If StrMsg <> "OK" Then
                error_number(StrMsg)
            End If

        Catch ex As Exception
            logg("Error save_tool_type, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_tool_type", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Empty tool type form.
    ''' </summary>
    Private Sub empty_tool_type()
        txtTool_type.Text = ""
        txtTool_type_description.Text = ""
        cmbTool_type_mode.SelectedIndex = -1
    End Sub

    Private Sub btnTool_type_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTool_type_update.Click

        Try

            If intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(775)) 'You have to select a row in a grid to be able to continue!
            ElseIf txtTool_type.Text <> "" And txtTool_type_description.Text <> "" And cmbTool_type_mode.Text <> "" Then
                save_tool_type(False)
                empty_tool_type()
                load_tool_type()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(775)) 'All fields need to be filled in!
            End If

        Catch ex As Exception
            logg("Error btnTool_type_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTool_type_update_Click", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTool_type_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTool_type_edit.Click

        Dim dgvrCurrent As DataGridViewRow = dgvTool_type.CurrentRow
        Dim _mode As String

        Try

            If IsNothing(dgvrCurrent) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(775)) 'You have to select a row in a grid to be able to continue!
            Else

                empty_tool_type()

                If Not IsDBNull(dgvrCurrent.Cells("tool_type").Value) Then
                    txtTool_type.Text = dgvrCurrent.Cells("tool_type").Value
                Else
                    txtTool_type.Text = ""
                End If

                If Not IsDBNull(dgvrCurrent.Cells("tool_type_description").Value) Then
                    txtTool_type_description.Text = dgvrCurrent.Cells("tool_type_description").Value
                Else
                    txtTool_type_description.Text = ""
                End If

                If Not IsDBNull(dgvrCurrent.Cells("tool_type_mode").Value) Then
                    _mode = dgvrCurrent.Cells("tool_type_mode").Value
                    choose_value_in_combobox(cmbTool_type_mode, _mode)
                Else
                    cmbTool_type_mode.SelectedIndex = -1
                End If

                intRecord_no = dgvrCurrent.Cells("record_no").Value

                dgvTool_type.CurrentCell = Nothing

            End If

        Catch ex As Exception
            logg("Error btnTool_type_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(445)) 'Sorry, we did not find proper values to edit!, Please select one place in grid to make sure you are editing a proper value.!
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTool_type_edit_Click", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTool_type_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTool_type_delete.Click

        Dim dgvrCurrent As DataGridViewRow = dgvTool_type.CurrentRow()
        Dim StrSql As String = ""

        Try

            If IsNothing(dgvrCurrent) Then

                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(775)) 'You have to select a row in a grid to be able to continue!
            Else

                intRecord_no = dgvrCurrent.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(775)) = vbOK Then 'Do you really want to delete this post? 

                    StrSql = "delete from object_tool_type where company_id = '" & StrCompany_id & "'" & _
                              " and record_no = " & intRecord_no

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrSql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(775)) 'Post NOT deleted! Problem occurred.
                    End If
                End If

                empty_tool_type()
                load_tool_type()

            End If

        Catch ex As Exception
            logg("Error btnTool_type_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTool_type_delete_Click", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTool_type_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTool_type_save.Click

        Try

            If txtTool_type.Text <> "" And txtTool_type_description.Text <> "" And cmbTool_type_mode.Text <> "" Then
                save_tool_type(True)
                empty_tool_type()
                load_tool_type()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(775)) 'All fields need to be filled in!
            End If

        Catch ex As Exception
            logg("Error btnTool_type_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnTool_type_save_Click", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnTool_type_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTool_type_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiTool_tool_type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiTool_tool_type.Click
        empty_tool_type()
        load_tool_type()
        tabAdmin.SelectTab(tabpTool_type)
    End Sub

    Private Sub tsmiTool_inserts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiTool_inserts.Click
        Dim frm As New frmEmpty_user_control_form
        Dim uc As New ucAdmin_tool_inserts
        uc.Translate()
        frm.Controls.Add(uc)
        uc.Dock = DockStyle.Fill
        frm.Size = New Size(Me.Size.Width, Me.Size.Height)
        frm.Text = tlFensavo.Tl(496) 'Tools : Insert
        frm.Show(Me)
    End Sub

#End Region

#Region "Parts"

    Private Sub btnParts_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParts_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub



    Public Sub open_parts_form(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            tsmiParts_parts_Click(sender, e)
        Catch ex As Exception
            logg("Error open_parts_form, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - open_parts_form", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    Private Sub tsmiParts_parts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiParts_parts.Click

        empty_parts()
        load_parts()
        load_parts_grid()

        tabAdmin.SelectTab(tabpParts)

    End Sub

    Private Sub load_parts_grid()

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Dim ds As DataSet = objws.fensavo_get_object_parts_list_3_0(StrCompany_id, StrCompany_key)

        If Not ds Is Nothing Then
            gcParts.DataSource = ds.Tables(0)

            If bolLoad_layout_parts Then
                restore_xml_settings(gcParts, lhPart_Layout_handler, "admin_parts")
                bolLoad_layout_parts = False
            End If

            For Each gc As GridColumn In gvParts.Columns
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next
        End If
        DataManager.loadData(clsData.enmDataType.Part, True)
    End Sub

    Private Sub load_parts()

        Dim ds As New DataSet()

        Try

            get_machine_list(cmbParts_machine_id, "", False, False, False)
            cmbParts_machine_id.Items.Add(tlFensavo.Tl(570)) 'None

            get_part_type_list(cmbPart_type, True)

            btnParts_cancel.Focus()
            intRecord_no = -1


            'Get deps
            ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)

            Me.cbxParts_department_value.Items.Clear()
            If ds_is_valid(ds) Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Me.cbxParts_department_value.Items.Add(r("code") & ":" & r("description"))
                Next
                Me.cbxParts_department_value.Items.Add(tlFensavo.Tl(570)) 'None
            End If

            'Tool dropdown
            If Not dictDataManagerObjects.ContainsKey(cmbParts_tool_id.Name) Then
                Dim moc As New clsDataObjectContainer(cmbParts_tool_id.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Tool)
                moc.setContainer(cmbParts_tool_id)
                dictDataManagerObjects.Add(cmbParts_tool_id.Name, moc)
                moc.AddNone = True
                moc.NoneValue = ""
            End If
            DataManager.loadData(clsData.enmDataType.Tool, True)
            For Each oc As GridColumn In gvParts.Columns
                If oc.Caption = tlFensavo.Tl(1886) Then 'Delivery_shortname
                    oc.Fixed = FixedStyle.Left
                End If
            Next
            load_parts_unit()
        Catch ex As Exception
            logg("Error load parts, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load parts", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub


    Private Sub load_parts_unit()
        Dim dd1 As New clsDataDescriptor(clsData.enmDataType.Units, False)
        If Not dictDataManagerObjects.ContainsKey(Me.cmbPart_default_unit.Name) Then
            Dim mocu As New clsDataObjectContainer(Me.cmbPart_default_unit.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Units)
            mocu.AddNone = True
            mocu.NoneValue = ""
            mocu.NoneDescription = "<" & tlFensavo.Tl(4421) & ">"
            mocu.setContainer(Me.cmbPart_default_unit)
            dictDataManagerObjects.Add(Me.cmbPart_default_unit.Name, mocu)
        End If
        If Not dictDataManagerObjects.ContainsKey(Me.cmbPart_alternative_unit1.Name) Then
            Dim mocu As New clsDataObjectContainer(Me.cmbPart_alternative_unit1.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Units)
            mocu.AddNone = True
            mocu.NoneValue = ""
            mocu.NoneDescription = "<" & tlFensavo.Tl(4421) & ">"
            mocu.setContainer(Me.cmbPart_alternative_unit1)
            dictDataManagerObjects.Add(Me.cmbPart_alternative_unit1.Name, mocu)
        End If
        If Not dictDataManagerObjects.ContainsKey(Me.cmbParts_alternative_unit2.Name) Then
            Dim mocu As New clsDataObjectContainer(Me.cmbParts_alternative_unit2.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Units)
            mocu.AddNone = True
            mocu.NoneValue = ""
            mocu.NoneDescription = "<" & tlFensavo.Tl(4421) & ">"
            mocu.setContainer(Me.cmbParts_alternative_unit2)
            dictDataManagerObjects.Add(Me.cmbParts_alternative_unit2.Name, mocu)
        End If
        DataManager.loadData(dd1)
    End Sub
    Private Sub empty_parts()

        Try

            txtQuantity_per_package.Text = ""
            txtParts_op_name.Text = ""
            txtParts_op_no.Text = ""
            txtParts_part_description.Text = ""
            txtParts_part_no.Text = ""
            txtParts_planned_setup_time.Text = ""
            txtParts_planned_speed.Text = ""
            txtParts_planned_unit_time.Text = ""
            txtParts_quantity_per_cycle.Text = ""
            txtParts_capacity_factor.Text = ""

            cmbParts_machine_id.SelectedIndex = -1
            cmbPart_type.SelectedIndex = -1

            txtParts_setup_info.Text = ""

            cbxParts_department_value.SelectedIndex = -1
            txtDefine_parts_partinfo_1.Text = ""
            txtDefine_parts_partinfo_2.Text = ""
            txtDefine_parts_partinfo_3.Text = ""
            txtDefine_parts_partinfo_4.Text = ""
            txtDefine_parts_partinfo_5.Text = ""
            txtDefine_parts_partinfo_6.Text = ""
            txtDefine_parts_partinfo_7.Text = ""
            txtDefine_parts_partinfo_8.Text = ""
            txtDefine_parts_partinfo_9.Text = ""
            txtDefine_parts_partinfo_10.Text = ""
            seParts_man_factor_run.Value = 0
            seParts_man_factor_setup.Value = 0

            txtYearly_quantity.Text = ""

            'Tool dropdown
            If Me.cmbParts_tool_id.Properties.Items.Count > 0 Then
                cmbParts_tool_id.SelectedIndex = 0
            Else
                cmbParts_tool_id.SelectedIndex = -1
            End If

            seParts_alternative_unit_recalc_factor.Value = 1
            seParts_alternative_unit2_recalc_factor.Value = 1
            cmbPart_default_unit.SelectedItem = ""
            cmbPart_alternative_unit1.SelectedItem = ""
            cmbParts_alternative_unit2.SelectedItem = ""
            txtDefine_parts_partinfo_11.Text = ""
            txtDefine_parts_partinfo_12.Text = ""
            txtDefine_parts_partinfo_13.Text = ""
            txtDefine_parts_partinfo_14.Text = ""
            txtDefine_parts_partinfo_15.Text = ""

            txtDefine_parts_partinfo_16.Text = ""
            txtDefine_parts_partinfo_17.Text = ""
            txtDefine_parts_partinfo_18.Text = ""
            txtDefine_parts_partinfo_19.Text = ""
            txtDefine_parts_partinfo_20.Text = ""

            txtDefine_parts_partinfo_21.Text = ""
            txtDefine_parts_partinfo_22.Text = ""
            txtDefine_parts_partinfo_23.Text = ""
            txtDefine_parts_partinfo_24.Text = ""
            txtDefine_parts_partinfo_25.Text = ""

            txtDefine_parts_partinfo_26.Text = ""
            txtDefine_parts_partinfo_27.Text = ""
            txtDefine_parts_partinfo_28.Text = ""
            txtDefine_parts_partinfo_29.Text = ""
            txtDefine_parts_partinfo_30.Text = ""

            txtDefine_parts_partinfo_31.Text = ""
            txtDefine_parts_partinfo_32.Text = ""
            txtDefine_parts_partinfo_33.Text = ""
            txtDefine_parts_partinfo_34.Text = ""
            txtDefine_parts_partinfo_35.Text = ""

            txtDefine_parts_partinfo_36.Text = ""
            txtDefine_parts_partinfo_37.Text = ""
            txtDefine_parts_partinfo_38.Text = ""
            txtDefine_parts_partinfo_39.Text = ""
            txtDefine_parts_partinfo_40.Text = ""

            txtDefine_parts_partinfo_41.Text = ""
            txtDefine_parts_partinfo_42.Text = ""
            txtDefine_parts_partinfo_43.Text = ""
            txtDefine_parts_partinfo_44.Text = ""
            txtDefine_parts_partinfo_45.Text = ""

            txtDefine_parts_partinfo_46.Text = ""
            txtDefine_parts_partinfo_47.Text = ""
            txtDefine_parts_partinfo_48.Text = ""
            txtDefine_parts_partinfo_49.Text = ""
            txtDefine_parts_partinfo_50.Text = ""

            txtDefine_parts_partinfo_51.Text = ""
            txtDefine_parts_partinfo_52.Text = ""
            txtDefine_parts_partinfo_53.Text = ""
            txtDefine_parts_partinfo_54.Text = ""
            txtDefine_parts_partinfo_55.Text = ""

            txtDefine_parts_partinfo_56.Text = ""
            txtDefine_parts_partinfo_57.Text = ""
            txtDefine_parts_partinfo_58.Text = ""
            txtDefine_parts_partinfo_59.Text = ""
            txtDefine_parts_partinfo_60.Text = ""

            txtDefine_parts_partinfo_61.Text = ""
            txtDefine_parts_partinfo_62.Text = ""
            txtDefine_parts_partinfo_63.Text = ""
            txtDefine_parts_partinfo_64.Text = ""
            txtDefine_parts_partinfo_65.Text = ""

            txtDefine_parts_partinfo_66.Text = ""
            txtDefine_parts_partinfo_67.Text = ""
            txtDefine_parts_partinfo_68.Text = ""
            txtDefine_parts_partinfo_69.Text = ""
            txtDefine_parts_partinfo_70.Text = ""

            txtDefine_parts_partinfo_71.Text = ""
            txtDefine_parts_partinfo_72.Text = ""
            txtDefine_parts_partinfo_73.Text = ""
            txtDefine_parts_partinfo_74.Text = ""
            txtDefine_parts_partinfo_75.Text = ""

            txtDefine_parts_partinfo_76.Text = ""
            txtDefine_parts_partinfo_77.Text = ""
            txtDefine_parts_partinfo_78.Text = ""
            txtDefine_parts_partinfo_79.Text = ""
            txtDefine_parts_partinfo_80.Text = ""

            txtDefine_parts_partinfo_81.Text = ""
            txtDefine_parts_partinfo_82.Text = ""
            txtDefine_parts_partinfo_83.Text = ""
            txtDefine_parts_partinfo_84.Text = ""
            txtDefine_parts_partinfo_85.Text = ""

            txtDefine_parts_partinfo_86.Text = ""
            txtDefine_parts_partinfo_87.Text = ""
            txtDefine_parts_partinfo_88.Text = ""
            txtDefine_parts_partinfo_89.Text = ""
            txtDefine_parts_partinfo_90.Text = ""

            txtDefine_parts_partinfo_91.Text = ""
            txtDefine_parts_partinfo_92.Text = ""
            txtDefine_parts_partinfo_93.Text = ""
            txtDefine_parts_partinfo_94.Text = ""
            txtDefine_parts_partinfo_95.Text = ""

            txtDefine_parts_partinfo_96.Text = ""
            txtDefine_parts_partinfo_97.Text = ""
            txtDefine_parts_partinfo_98.Text = ""
            txtDefine_parts_partinfo_99.Text = ""
            txtDefine_parts_partinfo_100.Text = ""

            seParts_full_scrap_qty.Value = 0

        Catch ex As Exception
            logg("Errors occurred in empty_parts, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - empty_parts", Bugsnag.BreadcrumbType.Error)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region


End Class
