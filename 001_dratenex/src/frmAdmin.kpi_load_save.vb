Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports System.Math
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports System.Security.Cryptography
Imports DevExpress.Data
Imports DevExpress.XtraSplashScreen
Imports Newtonsoft.Json
Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Controls"

#End Region

#Region "KPI_KPI"
    '-- 2_6_C added 
    Private Sub load_KPI_KPI()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet = objws.fensavo_get_KPI_list_2_6_C(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvKPI_KPI.DataSource = ds.Tables(0)
                dgvKPI_KPI.Columns("record_no").Visible = False
                dgvKPI_KPI.Columns("company_id").Visible = False
                If usAdmin.Mother Then
                    dgvKPI_KPI.Columns("aggregate_from_daughter").Visible = True
                    dgvKPI_KPI.Columns("get_average_from_mother").Visible = False
                    dgvKPI_KPI.Columns("aggregate_from_daughter").HeaderText = tlFensavo.Tl(1318)
                Else
                    dgvKPI_KPI.Columns("aggregate_from_daughter").Visible = False
                    dgvKPI_KPI.Columns("get_average_from_mother").Visible = True
                    dgvKPI_KPI.Columns("get_average_from_mother").HeaderText = tlFensavo.Tl(1319)
                End If
                dgvKPI_KPI.Columns("code").HeaderText = tlFensavo.Tl(761)
                dgvKPI_KPI.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvKPI_KPI.Columns("unit").HeaderText = tlFensavo.Tl(906)
                dgvKPI_KPI.Columns("target").HeaderText = tlFensavo.Tl(729)
                dgvKPI_KPI.Columns("owner").HeaderText = tlFensavo.Tl(778)
                dgvKPI_KPI.Columns("group_id").HeaderText = tlFensavo.Tl(199)
                dgvKPI_KPI.Columns("view_order").HeaderText = tlFensavo.Tl(264)
                dgvKPI_KPI.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvKPI_KPI.Columns("a_level_id").HeaderText = tlFensavo.Tl(1133)
                dgvKPI_KPI.Columns("b_level_id").HeaderText = tlFensavo.Tl(1114)
                dgvKPI_KPI.Columns("c_level_id").HeaderText = tlFensavo.Tl(1115)
                dgvKPI_KPI.Columns("stakeholder_level_id").HeaderText = tlFensavo.Tl(1116)
                dgvKPI_KPI.Columns("process_level_id").HeaderText = tlFensavo.Tl(1117)

                '-- Extended columns 
                dgvKPI_KPI.Columns("owner2").HeaderText = tlFensavo.Tl(778) + " 2"
                dgvKPI_KPI.Columns("show_value").HeaderText = tlFensavo.Tl(1130)
                dgvKPI_KPI.Columns("target_color").HeaderText = tlFensavo.Tl(729) + " " + tlFensavo.Tl(832)
                dgvKPI_KPI.Columns("trend_color").HeaderText = tlFensavo.Tl(1131) + " " + tlFensavo.Tl(832)
                dgvKPI_KPI.Columns("value_color").HeaderText = tlFensavo.Tl(921) + " " + tlFensavo.Tl(832)
                dgvKPI_KPI.Columns("min_y").HeaderText = tlFensavo.Tl(1129)
                dgvKPI_KPI.Columns("max_y").HeaderText = tlFensavo.Tl(1128)
                dgvKPI_KPI.Columns("value_should_be").HeaderText = tlFensavo.Tl(1132)
                dgvKPI_KPI.Columns("formula").HeaderText = tlFensavo.Tl(1146)
                dgvKPI_KPI.Columns("formula_decimals").HeaderText = tlFensavo.Tl(1147)
                dgvKPI_KPI.Columns("value_heading_w").HeaderText = tlFensavo.Tl(1148)
                dgvKPI_KPI.Columns("value_heading_x").HeaderText = tlFensavo.Tl(1149)
                dgvKPI_KPI.Columns("value_heading_y").HeaderText = tlFensavo.Tl(1150)
                dgvKPI_KPI.Columns("value_heading_z").HeaderText = tlFensavo.Tl(1151)
                dgvKPI_KPI.Columns("document_instruction").HeaderText = tlFensavo.Tl(1152)
                dgvKPI_KPI.Columns("formula_type").HeaderText = tlFensavo.Tl(1153)
                dgvKPI_KPI.Columns("symbol_type").HeaderText = tlFensavo.Tl(751) + " " + tlFensavo.Tl(361)
                dgvKPI_KPI.Columns("has_target").HeaderText = tlFensavo.Tl(1157)
                dgvKPI_KPI.Columns("target_type").HeaderText = tlFensavo.Tl(1159)
                dgvKPI_KPI.Columns("target_limit").HeaderText = tlFensavo.Tl(1160)

                get_KPI_groups_list(cmbKPI_KPI_group)
                load_user_in_combobox(cmbKPI_KPI_owner, False)
                load_user_in_combobox(cmbKPI_KPI_owner2, False)
                get_KPI_A_level_list(cmbKPI_KPI_A_level)
                get_KPI_B_level_list(cmbKPI_KPI_B_level)
                get_KPI_C_level_list(cmbKPI_KPI_C_level)
                get_KPI_stakeholder_level_list(cmbKPI_KPI_stakeholder_level)
                get_KPI_process_level_list(cmbKPI_KPI_process_level)
                load_KPI_color(cmbKPI_KPI_target_color)
                load_KPI_color(cmbKPI_KPI_trend_color)
                load_KPI_color(cmbKPI_KPI_value_color)

                cmbKPI_KPI_formula_type.Items.Clear()
                '----Value types:="1: Real value"/ "0: -1, 0, 1 " & tlFensavo.Tl(921)/ "2: -2,-1, 0, 1, 2 " &tlFensavo.Tl(921)/ "3: -3,-2,-1, 0, 1,2,3 " & tlFensavo.Tl(921)/ "4: -4,-3,-2,-1, 0, 1,2, 3,4 " & tlFensavo.Tl(921)
                cmbKPI_KPI_formula_type.Items.Add("1:" + tlFensavo.Tl(580))
                cmbKPI_KPI_formula_type.Items.Add("0:1 " + tlFensavo.Tl(921))
                cmbKPI_KPI_formula_type.Items.Add("2:2 " + tlFensavo.Tl(921))
                cmbKPI_KPI_formula_type.Items.Add("3:3 " + tlFensavo.Tl(921))
                cmbKPI_KPI_formula_type.Items.Add("4:4 " + tlFensavo.Tl(921))

                cmbKPI_KPI_target_type.Items.Clear()
                '---- "TargetType:TargetLimit": 1: target value < limit , 2: target value ≤ limit 
                '----3: target value > limit 4: target value ≥ limit
                cmbKPI_KPI_target_type.Items.Add("0:" + tlFensavo.Tl(580))
                cmbKPI_KPI_target_type.Items.Add("1:" + tlFensavo.Tl(1161))
                cmbKPI_KPI_target_type.Items.Add("2:" + tlFensavo.Tl(1162))
                cmbKPI_KPI_target_type.Items.Add("3:" + tlFensavo.Tl(1163))
                cmbKPI_KPI_target_type.Items.Add("4:" + tlFensavo.Tl(1164))

                If IsNothing(cmbKPI_symbol_type) Then
                    cmbKPI_symbol_type = New ComboBox
                    cmbKPI_symbol_type.Name = "cmbKPI_symbol_type"
                    cmbKPI_symbol_type.Location = New Point(cmbKPI_KPI_target_type.Location.X, lblKPI_KPI_symbol_type.Location.Y)
                    cmbKPI_symbol_type.TabIndex = 32
                    cmbKPI_symbol_type.DropDownStyle = ComboBoxStyle.DropDownList
                    cmbKPI_symbol_type.DrawMode = DrawMode.OwnerDrawVariable
                    cmbKPI_symbol_type.DataSource = strImage_KPI_type
                    cmbKPI_symbol_type.Size = New Size(85, 30)
                    cmbKPI_symbol_type.ItemHeight = 25
                    gpbKPI_KPI.Controls.Add(cmbKPI_symbol_type)

                End If
                If usAdmin.Mother Then
                    lblKPI_KPI_aggregate_from_daughter.Visible = True
                    cbxKPI_KPI_aggregate_from_daughter.Visible = True
                    lblKPI_KPI_get_average_from_mother.Visible = False
                    cbxKPI_KPI_get_average_from_mother.Visible = False

                Else
                    lblKPI_KPI_aggregate_from_daughter.Visible = False
                    cbxKPI_KPI_aggregate_from_daughter.Visible = False
                    lblKPI_KPI_get_average_from_mother.Visible = True
                    cbxKPI_KPI_get_average_from_mother.Visible = True

                End If

                dgvKPI_KPI.CurrentCell = Nothing
                btnKPI_KPI_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_KPI_KPI, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs(("Errors occurred frmAdmin - load_KPI_KPI"), BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Public Sub load_KPI_image_type()
        Dim str_icons_path As String = System.IO.Directory.GetCurrentDirectory() & "\images\"

        Try


            If System.IO.Directory.Exists(str_icons_path) Then
                Dim cur_path As String

                cur_path = str_icons_path & "trafficlight_off_16_16.png"
                imgKPI_type(0) = Image.FromFile(cur_path)
                strImage_KPI_type(0) = cur_path
                strImage_KPI_name_type(0) = "trafficlight"

                cur_path = str_icons_path & "shape_circle_16_16.png"
                imgKPI_type(1) = Image.FromFile(cur_path)
                strImage_KPI_type(1) = cur_path
                strImage_KPI_name_type(1) = "shape"

            End If

        Catch ex As Exception
            logg("Error load_KPI_image_type, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs(("Errors occurred frmAdmin - load_KPI_image_type"), BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    Private Function save_KPI_KPI(create_new As Boolean) As Boolean
        Dim strSQL As String = ""
        Dim Ans As String = ""
        Try
            Dim intPos As Integer
            Dim strCode As String = Replace(txtKPI_KPI_code.Text, "'", "''")
            Dim strDescription As String = Replace(txtKPI_KPI_description.Text, "'", "''")
            Dim strUnit As String = Replace(txtKPI_KPI_unit.Text, "'", "''")
            Dim dblTarget As Double
            If IsNumeric(txtKPI_KPI_target.Text) Then
                dblTarget = CDbl(txtKPI_KPI_target.Text)
            Else
                dblTarget = 0
            End If
            Dim strOwner As String = cmbKPI_KPI_owner.Text
            Dim strOwnerId As String = ""
            If cmbKPI_KPI_owner.Items.Count > 0 Then
                strOwner = cmbKPI_KPI_owner.Text
                intPos = InStr(strOwner, ":") - 1
                If intPos > 0 Then
                    strOwnerId = Trim(Microsoft.VisualBasic.Left(strOwner, intPos))
                Else
                    strOwnerId = ""
                End If
            End If
            Dim strOwner2 As String = get_value_in_combobox(cmbKPI_KPI_owner2)
            Dim strGroupId As String = get_value_in_combobox(cmbKPI_KPI_group)
            Dim intViewOrder As Integer
            If IsNumeric(txtKPI_KPI_view_order.Text) Then
                intViewOrder = CInt(txtKPI_KPI_view_order.Text)
            Else
                intViewOrder = 0
            End If
            Dim strNotes As String = Replace(txtKPI_KPI_notes.Text, "'", "''")
            Dim strAlevelId As String = get_value_in_combobox(cmbKPI_KPI_A_level)
            Dim strBlevelId As String = get_value_in_combobox(cmbKPI_KPI_B_level)
            Dim strClevelId As String = get_value_in_combobox(cmbKPI_KPI_C_level)
            Dim strStakeHolderLevelId As String = get_value_in_combobox(cmbKPI_KPI_stakeholder_level)
            Dim strProcessLevelId As String = get_value_in_combobox(cmbKPI_KPI_process_level)
            Dim strTrendColor As String
            Dim strTargetColor As String
            Dim strValueColor As String
            Dim intShowValue As Integer
            Dim dblMinY As Double
            If IsNumeric(txtKPI_KPI_min_y_value.Text) Then
                dblMinY = CDbl(txtKPI_KPI_min_y_value.Text)
            Else
                dblMinY = 0
            End If
            Dim dblMaxY As Double
            If IsNumeric(txtKPI_KPI_max_y_value.Text) Then
                dblMaxY = CDbl(txtKPI_KPI_max_y_value.Text)
            Else
                dblMaxY = 0
            End If
            If IsNumeric(txtKPI_KPI_show_value.Text) Then
                intShowValue = CInt(txtKPI_KPI_show_value.Text)
            Else
                intShowValue = 0
            End If
            strTrendColor = get_KPI_color(cmbKPI_KPI_trend_color)
            strTargetColor = get_KPI_color(cmbKPI_KPI_target_color)
            strValueColor = get_KPI_color(cmbKPI_KPI_value_color)
            Dim blnValueShouldBe As Boolean
            If cbxKPI_KPI_value_should_be.Checked Then
                blnValueShouldBe = True
            Else
                blnValueShouldBe = False
            End If

            Dim strFormula = Replace(txtKPI_KPI_formula.Text, "'", "''")
            Dim intFormulaDecimals As Integer
            If IsNumeric(txtKPI_KPI_formula_decimals.Text) Then
                intFormulaDecimals = CInt(txtKPI_KPI_formula_decimals.Text)
            Else
                intFormulaDecimals = 0
            End If
            Dim strValueHeadingW = Replace(txtKPI_KPI_value_heading_w.Text, "'", "''")
            Dim strValueHeadingX = Replace(txtKPI_KPI_value_heading_x.Text, "'", "''")
            Dim strValueHeadingY = Replace(txtKPI_KPI_value_heading_y.Text, "'", "''")
            Dim strValueHeadingZ = Replace(txtKPI_KPI_value_heading_z.Text, "'", "''")
            Dim strDocumentInstruction = Replace(txtKPI_KPI_document_instruction.Text, "'", "''")
            Dim strFormulaType = cmbKPI_KPI_formula_type.Text
            Dim strFormulaTypeId As String
            If strFormulaType <> "" Then
                strFormulaTypeId = get_value_in_combobox(cmbKPI_KPI_formula_type)
            Else
                strFormulaTypeId = "1"
            End If
            Dim strSymboltype = strImage_KPI_name_type(Me.cmbKPI_symbol_type.SelectedIndex)
            Dim blnHasTarget As Boolean
            If cbxKPI_KPI_has_target.Checked Then
                blnHasTarget = True
            Else
                blnHasTarget = False
            End If
            Dim strTarget_type = get_value_in_combobox(cmbKPI_KPI_target_type)
            If strTarget_type = "" Then
                strTarget_type = "1"
            End If
            Dim dblTarget_limit As Double
            If IsNumeric(txtKPI_KPI_target_limit.Text) Then
                dblTarget_limit = CDbl(txtKPI_KPI_target_limit.Text)
            Else
                dblTarget_limit = 0
            End If
            Dim blnAggregateFromDaughter As Boolean
            If cbxKPI_KPI_aggregate_from_daughter.Checked Then
                blnAggregateFromDaughter = True
            Else
                blnAggregateFromDaughter = False
            End If
            Dim blnGetaverageFromMother As Boolean
            If cbxKPI_KPI_get_average_from_mother.Checked Then
                blnGetaverageFromMother = True
            Else
                blnGetaverageFromMother = False
            End If
            If create_new Then
                strSQL = "insert into object_KPI (company_id, code, description, unit, target, owner, group_id, view_order, notes, a_level_id, b_level_id, c_level_id, stakeholder_level_id, process_level_id, trend_color, target_color, show_value, owner2, min_y, max_y, value_should_be, value_color, formula, formula_decimals, value_heading_w, value_heading_x, value_heading_y, value_heading_z, document_instruction, formula_type, symbol_type, has_target, target_type, target_limit, aggregate_from_daughter, get_average_from_mother) values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strUnit & "'," & Replace(dblTarget.ToString, ",", ".") & ", '" & strOwnerId & "', '" & strGroupId & "'," & intViewOrder & " ,'" & strNotes & "', '" & strAlevelId & "', '" & strBlevelId & "', '" & strClevelId & "','" & strStakeHolderLevelId & "','" & strProcessLevelId & "', '" & strTrendColor & "', '" & strTargetColor & "', " & intShowValue & ", '" & strOwner2 & "', " & Replace(dblMinY.ToString, ",", ".") & ", " & Replace(dblMaxY.ToString, ",", ".") & ", '" & blnValueShouldBe & "', '" & strValueColor & "', '" & strFormula & "', " & intFormulaDecimals & ", '" & strValueHeadingW & "', '" & strValueHeadingX & "', '" & strValueHeadingY & " ', '" & strValueHeadingZ & "', '" & strDocumentInstruction & "', '" & strFormulaTypeId & "', '" & strSymboltype & "', '" & blnHasTarget & "', '" & strTarget_type & "', " & Replace(dblTarget_limit.ToString, ",", ".") & ", '" & blnAggregateFromDaughter & "', '" & blnGetaverageFromMother & "')"
            Else
                strSQL = "update object_KPI set code = '" & strCode & "', description = '" & strDescription & "', unit = '" & strUnit & "', target = " & Replace(dblTarget.ToString, ",", ".") & ", owner = '" & strOwnerId & "', group_id = '" & strGroupId & "', view_order = " & intViewOrder & ", notes = '" & strNotes & "', a_level_id = '" & strAlevelId & "', b_level_id = '" & strBlevelId & "', c_level_id = '" & strClevelId & "', stakeholder_level_id = '" & strStakeHolderLevelId & "', process_level_id = '" & strProcessLevelId & "', trend_color = '" & strTrendColor & "', target_color = '" & strTargetColor & "', show_value = " & intShowValue & ", owner2 = '" & strOwner2 & "', min_y = " & Replace(dblMinY.ToString, ",", ".") & ", max_y = " & Replace(dblMaxY.ToString, ",", ".") & ", value_should_be = '" & blnValueShouldBe & "', value_color= '" & strValueColor & "', formula = '" & strFormula & "', formula_decimals = " & intFormulaDecimals & ", value_heading_w = '" & strValueHeadingW & "', value_heading_x = '" & strValueHeadingX & "', value_heading_y = '" & strValueHeadingY & "', value_heading_z = '" & strValueHeadingZ & " ', document_instruction = '" & strDocumentInstruction & "', formula_type = '" & strFormulaTypeId & "', symbol_type = '" & strSymboltype & "', has_target = '" & blnHasTarget & "', target_type = '" & strTarget_type & "', target_limit = " & Replace(dblTarget_limit.ToString, ",", ".") & ", aggregate_from_daughter = '" & blnAggregateFromDaughter & "', get_average_from_mother = '" & blnGetaverageFromMother & "' where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Ans = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If Ans <> "OK" Then
                error_number(Ans)
            End If
        Catch ex As Exception
            logg("Error save_KPI_KPI, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs(("Errors occurred frmAdmin - save_KPI_KPI"), BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(761))
        End Try
        Return (Ans = "OK")
    End Function
    Private Sub btnKPI_KPI_update_Click(sender As Object, e As EventArgs) Handles btnKPI_KPI_update.Click
        Try
            If txtKPI_KPI_code.Text <> "" And txtKPI_KPI_description.Text <> "" Then
                If save_KPI_KPI(False) Then
                    empty_KPI_KPI()
                    load_KPI_KPI()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(761))
            End If
        Catch ex As Exception

            logg("Error btnKPI_KPI_update_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs(("Errors occurred frmAdmin - btnKPI_KPI_update_Click"), BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub
#End Region
    End Class
