Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Security
Imports System.Security.Cryptography.SHA256
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Columns
Imports fensavoAdmProxy.fensavoProxy
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraSplashScreen

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function save_parts(ByVal create_new As Boolean) As Boolean
        Dim strSQL As String = ""
        Dim strResult As String = ""
        Dim strPart_no_main As String = ""
        Dim strPart_description_main As String = ""
        Dim op_no As Integer
        Dim op_name As String
        Dim planned_setup_time As Double
        Dim planned_unit_time As Double
        Dim planned_speed As Double
        Dim quantity_per_cycle As Double
        Dim capacity_factor As Double
        Dim machine_id As String
        Dim setup_info As String
        Dim department_id As String
        Dim strPartinfo(100) As String
        Dim strPart_type As String = ""
        Dim man_factor_run As Double
        Dim man_factor_setup As Double
        Dim yearly_quantity As Integer = 0
        Dim tool_id As String = ""
        Dim alternative_unit_recalc_factor As Double
        Dim alternative_unit2_recalc_factor As Double
        Dim default_unit As String
        Dim alternative_unit As String
        Dim alternative_unit2 As String
        Dim full_scrap_qty As Double = 0
        Dim work_order_pack_qty As Integer
        Try
            ' check to see that the quantity per package is set to a numeric value
            ' in case of not being numeric, set it to 1
            If Not IsNumeric(txtQuantity_per_package.Text) Then
                If Trim(txtQuantity_per_package.Text) <> "" Then
                    show_three_second_message(tlFensavo.Tl(6698), ParentForm) ' "Quantity per package contains non-valid value, set to 1",
                End If
                txtQuantity_per_package.Text = "1"
            End If
            work_order_pack_qty = txtQuantity_per_package.Text
            Try
                If Trim(txtYearly_quantity.Text) = "" Then
                    yearly_quantity = 0
                Else
                    If Not IsNumeric(txtYearly_quantity.Text) Then
                        show_three_second_message(tlFensavo.Tl(5290) _
                                                  + vbCrLf + tlFensavo.Tl(318), ParentForm) ' "Yearly quantity contains non-valid value, set to '' ") 
                        save_parts = False
                        Exit Function
                    End If
                    yearly_quantity = txtYearly_quantity.Text
                End If
            Catch ex As Exception
                show_three_second_message(tlFensavo.Tl(5290) _
                                          + vbCrLf + tlFensavo.Tl(318), ParentForm)
                Return False
            End Try

            strPart_no_main = Replace(txtParts_part_no.Text, "'", "''")
            strPart_description_main = Replace(txtParts_part_description.Text, "'", "''")
            op_no = txtParts_op_no.Text
            op_name = Replace(txtParts_op_name.Text, "'", "''")
            planned_setup_time = StringToDouble(txtParts_planned_setup_time.Text)
            planned_unit_time = StringToDouble(txtParts_planned_unit_time.Text)
            planned_speed = StringToDouble(txtParts_planned_speed.Text)
            quantity_per_cycle = StringToDouble(txtParts_quantity_per_cycle.Text)
            If IsNumeric(txtParts_capacity_factor.Text.Replace(".", ",")) Then
                capacity_factor = StringToDouble(txtParts_capacity_factor.Text)
            Else
                capacity_factor = 1.0
            End If
            machine_id = get_value_in_combobox(cmbParts_machine_id)
            If machine_id = "" Then
                machine_id = "All"
            End If
            setup_info = Replace(txtParts_setup_info.Text, "'", "''")
            department_id = get_value_in_combobox(cbxParts_department_value)
            If department_id = tlFensavo.Tl(570) Or department_id = "" Then
                ' "Ingen vald" 
                department_id = "All"
            End If
            ' parts-fields 1-5
            strPartinfo(1) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_1.Text)
            strPartinfo(2) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_2.Text)
            strPartinfo(3) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_3.Text)
            strPartinfo(4) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_4.Text)
            strPartinfo(5) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_5.Text)
            'parts-fields 6-10
            strPartinfo(6) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_6.Text)
            strPartinfo(7) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_7.Text)
            strPartinfo(8) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_8.Text)
            strPartinfo(9) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_9.Text)
            strPartinfo(10) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_10.Text)
            Try
                If cmbPart_type.SelectedIndex <> -1 Then
                    strPart_type = CType(cmbPart_type.SelectedItem, TextToValue).value
                Else
                    strPart_type = ""
                End If
            Catch ex As Exception
                strPart_type = ""
            End Try
            Try
                If cmbParts_tool_id.SelectedIndex <> -1 Then
                    tool_id = CType(cmbParts_tool_id.SelectedItem, TextToValue).value
                Else
                    If cmbParts_tool_id.Text Is Nothing Then
                        tool_id = ""
                    Else
                        tool_id = cmbParts_tool_id.Text.Trim.Replace("'", "''")
                    End If
                End If

            Catch ex As Exception
                tool_id = ""
            End Try
            Try
                man_factor_run = Convert.ToDouble(seParts_man_factor_run.Value)
            Catch ex As Exception
                man_factor_run = 0
            End Try
            Try
                man_factor_setup = Convert.ToDouble(seParts_man_factor_setup.Value)
            Catch ex As Exception
                man_factor_setup = 0
            End Try
            Try
                alternative_unit_recalc_factor = Convert.ToDouble(seParts_alternative_unit_recalc_factor.Value)
                alternative_unit2_recalc_factor = Convert.ToDouble(seParts_alternative_unit2_recalc_factor.Value)
            Catch ex As Exception
                alternative_unit_recalc_factor = 1
                alternative_unit2_recalc_factor = 1
            End Try
            Try
                default_unit = CType(cmbPart_default_unit.SelectedItem, TextToValue).value
            Catch ex As Exception
                default_unit = ""
            End Try
            Try
                alternative_unit = CType(cmbPart_alternative_unit1.SelectedItem, TextToValue).value
            Catch ex As Exception
                alternative_unit = ""
            End Try
            Try
                alternative_unit2 = CType(cmbParts_alternative_unit2.SelectedItem, TextToValue).value
            Catch ex As Exception
                alternative_unit2 = ""
            End Try
            'parts-fields11-20
            Try
                strPartinfo(11) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_11.Text)
                strPartinfo(12) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_12.Text)
                strPartinfo(13) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_13.Text)
                strPartinfo(14) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_14.Text)
                strPartinfo(15) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_15.Text)
                strPartinfo(16) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_16.Text)
                strPartinfo(17) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_17.Text)
                strPartinfo(18) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_18.Text)
                strPartinfo(19) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_19.Text)
                strPartinfo(20) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_20.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(21) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_21.Text)
                strPartinfo(22) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_22.Text)
                strPartinfo(23) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_23.Text)
                strPartinfo(24) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_24.Text)
                strPartinfo(25) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_25.Text)
                strPartinfo(26) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_26.Text)
                strPartinfo(27) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_27.Text)
                strPartinfo(28) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_28.Text)
                strPartinfo(29) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_29.Text)
                strPartinfo(30) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_30.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(31) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_31.Text)
                strPartinfo(32) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_32.Text)
                strPartinfo(33) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_33.Text)
                strPartinfo(34) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_34.Text)
                strPartinfo(35) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_35.Text)
                strPartinfo(36) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_36.Text)
                strPartinfo(37) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_37.Text)
                strPartinfo(38) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_38.Text)
                strPartinfo(39) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_39.Text)
                strPartinfo(40) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_40.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(41) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_41.Text)
                strPartinfo(42) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_42.Text)
                strPartinfo(43) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_43.Text)
                strPartinfo(44) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_44.Text)
                strPartinfo(45) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_45.Text)
                strPartinfo(46) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_46.Text)
                strPartinfo(47) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_47.Text)
                strPartinfo(48) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_48.Text)
                strPartinfo(49) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_49.Text)
                strPartinfo(50) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_50.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(51) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_51.Text)
                strPartinfo(52) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_52.Text)
                strPartinfo(53) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_53.Text)
                strPartinfo(54) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_54.Text)
                strPartinfo(55) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_55.Text)
                strPartinfo(56) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_56.Text)
                strPartinfo(57) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_57.Text)
                strPartinfo(58) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_58.Text)
                strPartinfo(59) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_59.Text)
                strPartinfo(60) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_60.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(61) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_61.Text)
                strPartinfo(62) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_62.Text)
                strPartinfo(63) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_63.Text)
                strPartinfo(64) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_64.Text)
                strPartinfo(65) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_65.Text)
                strPartinfo(66) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_66.Text)
                strPartinfo(67) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_67.Text)
                strPartinfo(68) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_68.Text)
                strPartinfo(69) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_69.Text)
                strPartinfo(70) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_70.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(71) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_71.Text)
                strPartinfo(72) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_72.Text)
                strPartinfo(73) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_73.Text)
                strPartinfo(74) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_74.Text)
                strPartinfo(75) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_75.Text)
                strPartinfo(76) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_76.Text)
                strPartinfo(77) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_77.Text)
                strPartinfo(78) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_78.Text)
                strPartinfo(79) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_79.Text)
                strPartinfo(80) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_80.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(81) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_81.Text)
                strPartinfo(82) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_82.Text)
                strPartinfo(83) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_83.Text)
                strPartinfo(84) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_84.Text)
                strPartinfo(85) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_85.Text)
                strPartinfo(86) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_86.Text)
                strPartinfo(87) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_87.Text)
                strPartinfo(88) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_88.Text)
                strPartinfo(89) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_89.Text)
                strPartinfo(90) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_90.Text)
            Catch ex As Exception

            End Try
            Try
                strPartinfo(91) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_91.Text)
                strPartinfo(92) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_92.Text)
                strPartinfo(93) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_93.Text)
                strPartinfo(94) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_94.Text)
                strPartinfo(95) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_95.Text)
                strPartinfo(96) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_96.Text)
                strPartinfo(97) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_97.Text)
                strPartinfo(98) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_98.Text)
                strPartinfo(99) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_99.Text)
                strPartinfo(100) = strip_bad_sql_characters_for_text(txtDefine_parts_partinfo_100.Text)
            Catch ex As Exception

            End Try
            Try
                full_scrap_qty = Convert.ToDouble(seParts_full_scrap_qty.Value)
            Catch ex As Exception
                full_scrap_qty = 0
            End Try
            If create_new Then
                strSQL = "insert into object_parts (company_id, part_no, part_description, op_no, op_name, " _
                        + "planned_setup_time, planned_unit_time, planned_speed, quantity_per_cycle, capacity_factor, " _
                        + "machine_id, setup_info, department_id, " _
                        + "part_info1, part_info2, part_info3, part_info4, part_info5, part_info6, part_info7, part_info8, " _
                        + "part_info9, part_info10, part_type_id, man_factor_run, man_factor_setup, yearly_quantity, " _
                        + "tool_id, alternative_unit_recalc_factor, alternative_unit2_recalc_factor, " _
                        + "default_unit, alternative_unit, alternative_unit2, " _
                        + vbCrLf
                strSQL += "part_info11, part_info12, part_info13, part_info14, part_info15, part_info16, " _
                        + "part_info17, part_info18, part_info19, part_info20, " _
                        + "part_info21, part_info22, part_info23, part_info24, part_info25, part_info26, " _
                        + "part_info27, part_info28, part_info29, part_info30, " _
                        + "part_info31, part_info32, part_info33, part_info34, part_info35, part_info36, " _
                        + "part_info37, part_info38, part_info39, part_info40, " _
                        + "part_info41, part_info42, part_info43, part_info44, part_info45, part_info46, " _
                        + "part_info47, part_info48, part_info49, part_info50, " _
                        + "part_info51, part_info52, part_info53, part_info54, part_info55, part_info56, " _
                        + "part_info57, part_info58, part_info59, part_info60, " _
                        + "part_info61, part_info62, part_info63, part_info64, part_info65, part_info66, " _
                        + "part_info67, part_info68, part_info69, part_info70, " _
                        + "part_info71, part_info72, part_info73, part_info74, part_info75, part_info76, " _
                        + "part_info77, part_info78, part_info79, part_info80, " _
                        + "part_info81, part_info82, part_info83, part_info84, part_info85, part_info86, " _
                        + "part_info87, part_info88, part_info89, part_info90, " _
                        + "part_info91, part_info92, part_info93, part_info94, part_info95, part_info96, " _
                        + "part_info97, part_info98, part_info99, part_info100, " _
                        + vbCrLf _
                        + "full_scrap_qty, work_order_pack_qty ) " _
                        + vbCrLf
                strSQL += "values ('" _
                        + StrCompany_id + "', '" _
                        + strPart_no_main + "', '" _
                        + strPart_description_main + "', " _
                        + CStr(op_no) + ", '" _
                        + op_name + "', " _
                        + DoubleToString(planned_setup_time) + ", " _
                        + DoubleToString(planned_unit_time) + ", " _
                        + DoubleToString(planned_speed) + ", " _
                        + DoubleToString(quantity_per_cycle) + ", " _
                        + DoubleToString(capacity_factor) + ", '" _
                        + machine_id + "', '" _
                        + setup_info + "', '" _
                        + department_id + "', '" _
                        + strPartinfo(1) + "', '" _
                        + strPartinfo(2) + "', '" _
                        + strPartinfo(3) + "', '" _
                        + strPartinfo(4) + "', '" _
                        + strPartinfo(5) + "', '" _
                        + strPartinfo(6) + "', '" _
                        + strPartinfo(7) + "', '" _
                        + strPartinfo(8) + "', '" _
                        + strPartinfo(9) + "', '" _
                        + strPartinfo(10) + "', '" _
                        + strPart_type + "', " _
                        + DoubleToString(man_factor_run) + ", " _
                        + DoubleToString(man_factor_setup) + ", " _
                        + yearly_quantity.ToString().Replace(",", ".") + ", '" _
                        + tool_id + "', " _
                        + DoubleToString(alternative_unit_recalc_factor) + ", " _
                        + DoubleToString(alternative_unit2_recalc_factor) + ", '" _
                        + default_unit + "', '" _
                        + alternative_unit + "', '" _
                        + alternative_unit2 + "', " _
                        + vbCrLf
                strSQL += "'" _
                        + strPartinfo(11) + "', '" _
                        + strPartinfo(12) + "', '" _
                        + strPartinfo(13) + "', '" _
                        + strPartinfo(14) + "', '" _
                        + strPartinfo(15) + "', '" _
                        + strPartinfo(16) + "', '" _
                        + strPartinfo(17) + "', '" _
                        + strPartinfo(18) + "', '" _
                        + strPartinfo(19) + "', '" _
                        + strPartinfo(20) + "', '" _
                        + strPartinfo(21) + "', '" _
                        + strPartinfo(22) + "', '" _
                        + strPartinfo(23) + "', '" _
                        + strPartinfo(24) + "', '" _
                        + strPartinfo(25) + "', '" _
                        + strPartinfo(26) + "', '" _
                        + strPartinfo(27) + "', '" _
                        + strPartinfo(28) + "', '" _
                        + strPartinfo(29) + "', '" _
                        + strPartinfo(30) + "', '" _
                        + strPartinfo(31) + "', '" _
                        + strPartinfo(32) + "', '" _
                        + strPartinfo(33) + "', '" _
                        + strPartinfo(34) + "', '" _
                        + strPartinfo(35) + "', '" _
                        + strPartinfo(36) + "', '" _
                        + strPartinfo(37) + "', '" _
                        + strPartinfo(38) + "', '" _
                        + strPartinfo(39) + "', '" _
                        + strPartinfo(40) + "', '" _
                        + strPartinfo(41) + "', '" _
                        + strPartinfo(42) + "', '" _
                        + strPartinfo(43) + "', '" _
                        + strPartinfo(44) + "', '" _
                        + strPartinfo(45) + "', '" _
                        + strPartinfo(46) + "', '" _
                        + strPartinfo(47) + "', '" _
                        + strPartinfo(48) + "', '" _
                        + strPartinfo(49) + "', '" _
                        + strPartinfo(50) + "', '" _
                        + strPartinfo(51) + "', '" _
                        + strPartinfo(52) + "', '" _
                        + strPartinfo(53) + "', '" _
                        + strPartinfo(54) + "', '" _
                        + strPartinfo(55) + "', '" _
                        + strPartinfo(56) + "', '" _
                        + strPartinfo(57) + "', '" _
                        + strPartinfo(58) + "', '" _
                        + strPartinfo(59) + "', '" _
                        + strPartinfo(60) + "', '" _
                        + strPartinfo(61) + "', '" _
                        + strPartinfo(62) + "', '" _
                        + strPartinfo(63) + "', '" _
                        + strPartinfo(64) + "', '" _
                        + strPartinfo(65) + "', '" _
                        + strPartinfo(66) + "', '" _
                        + strPartinfo(67) + "', '" _
                        + strPartinfo(68) + "', '" _
                        + strPartinfo(69) + "', '" _
                        + strPartinfo(70) + "', '" _
                        + strPartinfo(71) + "', '" _
                        + strPartinfo(72) + "', '" _
                        + strPartinfo(73) + "', '" _
                        + strPartinfo(74) + "', '" _
                        + strPartinfo(75) + "', '" _
                        + strPartinfo(76) + "', '" _
                        + strPartinfo(77) + "', '" _
                        + strPartinfo(78) + "', '" _
                        + strPartinfo(79) + "', '" _
                        + strPartinfo(80) + "', '" _
                        + strPartinfo(81) + "', '" _
                        + strPartinfo(82) + "', '" _
                        + strPartinfo(83) + "', '" _
                        + strPartinfo(84) + "', '" _
                        + strPartinfo(85) + "', '" _
                        + strPartinfo(86) + "', '" _
                        + strPartinfo(87) + "', '" _
                        + strPartinfo(88) + "', '" _
                        + strPartinfo(89) + "', '" _
                        + strPartinfo(90) + "', '" _
                        + strPartinfo(91) + "', '" _
                        + strPartinfo(92) + "', '" _
                        + strPartinfo(93) + "', '" _
                        + strPartinfo(94) + "', '" _
                        + strPartinfo(95) + "', '" _
                        + strPartinfo(96) + "', '" _
                        + strPartinfo(97) + "', '" _
                        + strPartinfo(98) + "', '" _
                        + strPartinfo(99) + "', '" _
                        + strPartinfo(100) + "', " _
                        + vbCrLf
                strSQL += "'" + DoubleToString(full_scrap_qty) + "', " _
                        + work_order_pack_qty.ToString() + " )"
            Else
                strSQL = "update object_parts set part_no = '" + strPart_no_main + "', " _
                        + "part_description = '" + strPart_description_main + "', " _
                        + "op_no = " + CStr(op_no) + ", " _
                        + "op_name = '" + op_name + "', " _
                        + "planned_setup_time = " + DoubleToString(planned_setup_time) + ", " _
                        + "planned_unit_time = " + DoubleToString(planned_unit_time) + ", " _
                        + "planned_speed = " + DoubleToString(planned_speed) + ", " _
                        + "quantity_per_cycle = " + DoubleToString(quantity_per_cycle) + ", " _
                        + "capacity_factor = " + DoubleToString(capacity_factor) + ", " _
                        + "machine_id = '" + machine_id + "', " _
                        + "setup_info = '" + setup_info + "', " _
                        + "department_id = '" + department_id + "', " _
                        + " part_info1 = '" + strPartinfo(1) + "', " _
                        + "part_info2= '" + strPartinfo(2) + "', " _
                        + " part_info3= '" + strPartinfo(3) + "', " _
                        + " part_info4= '" + strPartinfo(4) + "', " _
                        + " part_info5= '" + strPartinfo(5) + "', " _
                        + "part_info6= '" + strPartinfo(6) + "', " _
                        + " part_info7= '" + strPartinfo(7) + "', " _
                        + " part_info8= '" + strPartinfo(8) + "', " _
                        + " part_info9= '" + strPartinfo(9) + "', " _
                        + " part_info10= '" + strPartinfo(10) + "', " _
                        + "part_type_id = '" + strPart_type + "', " _
                        + "man_factor_run = " + DoubleToString(man_factor_run) + ", " _
                        + "man_factor_setup = " + DoubleToString(man_factor_setup) + ", " _
                        + "yearly_quantity = " + yearly_quantity.ToString().Replace(",", ".") + ", " _
                        + "tool_id = '" + tool_id + "', " _
                        + "alternative_unit_recalc_factor = " + DoubleToString(alternative_unit_recalc_factor) + ", " _
                        + "alternative_unit2_recalc_factor = " + DoubleToString(alternative_unit2_recalc_factor) + ", " _
                        + "default_unit = '" + default_unit + "', " _
                        + "alternative_unit = '" + alternative_unit + "', " _
                        + "alternative_unit2 = '" + alternative_unit2 + "', " _
                        + vbCrLf
                strSQL += "part_info11 = '" + strPartinfo(11) + "', " _
                        + "part_info12 = '" + strPartinfo(12) + "', " _
                        + "part_info13 = '" + strPartinfo(13) + "', " _
                        + "part_info14 = '" + strPartinfo(14) + "', " _
                        + "part_info15 = '" + strPartinfo(15) + "', " _
                        + "part_info16 = '" + strPartinfo(16) + "', " _
                        + "part_info17 = '" + strPartinfo(17) + "', " _
                        + "part_info18 = '" + strPartinfo(18) + "', " _
                        + "part_info19 = '" + strPartinfo(19) + "', " _
                        + "part_info20 = '" + strPartinfo(20) + "', " _
                        + "part_info21 = '" + strPartinfo(21) + "', " _
                        + "part_info22 = '" + strPartinfo(22) + "', " _
                        + "part_info23 = '" + strPartinfo(23) + "', " _
                        + "part_info24 = '" + strPartinfo(24) + "', " _
                        + "part_info25 = '" + strPartinfo(25) + "', " _
                        + "part_info26 = '" + strPartinfo(26) + "', " _
                        + "part_info27 = '" + strPartinfo(27) + "', " _
                        + "part_info28 = '" + strPartinfo(28) + "', " _
                        + "part_info29 = '" + strPartinfo(29) + "', " _
                        + "part_info30 = '" + strPartinfo(30) + "', " _
                        + "part_info31 = '" + strPartinfo(31) + "', " _
                        + "part_info32 = '" + strPartinfo(32) + "', " _
                        + "part_info33 = '" + strPartinfo(33) + "', " _
                        + "part_info34 = '" + strPartinfo(34) + "', " _
                        + "part_info35 = '" + strPartinfo(35) + "', " _
                        + "part_info36 = '" + strPartinfo(36) + "', " _
                        + "part_info37 = '" + strPartinfo(37) + "', " _
                        + "part_info38 = '" + strPartinfo(38) + "', " _
                        + "part_info39 = '" + strPartinfo(39) + "', " _
                        + "part_info40 = '" + strPartinfo(40) + "', " _
                        + "part_info41 = '" + strPartinfo(41) + "', " _
                        + "part_info42 = '" + strPartinfo(42) + "', " _
                        + "part_info43 = '" + strPartinfo(43) + "', " _
                        + "part_info44 = '" + strPartinfo(44) + "', " _
                        + "part_info45 = '" + strPartinfo(45) + "', " _
                        + "part_info46 = '" + strPartinfo(46) + "', " _
                        + "part_info47 = '" + strPartinfo(47) + "', " _
                        + "part_info48 = '" + strPartinfo(48) + "', " _
                        + "part_info49 = '" + strPartinfo(49) + "', " _
                        + "part_info50 = '" + strPartinfo(50) + "', " _
                        + "part_info51 = '" + strPartinfo(51) + "', " _
                        + "part_info52 = '" + strPartinfo(52) + "', " _
                        + "part_info53 = '" + strPartinfo(53) + "', " _
                        + "part_info54 = '" + strPartinfo(54) + "', " _
                        + "part_info55 = '" + strPartinfo(55) + "', " _
                        + "part_info56 = '" + strPartinfo(56) + "', " _
                        + "part_info57 = '" + strPartinfo(57) + "', " _
                        + "part_info58 = '" + strPartinfo(58) + "', " _
                        + "part_info59 = '" + strPartinfo(59) + "', " _
                        + "part_info60 = '" + strPartinfo(60) + "', " _
                        + "part_info61 = '" + strPartinfo(61) + "', " _
                        + "part_info62 = '" + strPartinfo(62) + "', " _
                        + "part_info63 = '" + strPartinfo(63) + "', " _
                        + "part_info64 = '" + strPartinfo(64) + "', " _
                        + "part_info65 = '" + strPartinfo(65) + "', " _
                        + "part_info66 = '" + strPartinfo(66) + "', " _
                        + "part_info67 = '" + strPartinfo(67) + "', " _
                        + "part_info68 = '" + strPartinfo(68) + "', " _
                        + "part_info69 = '" + strPartinfo(69) + "', " _
                        + "part_info70 = '" + strPartinfo(70) + "', " _
                        + "part_info71 = '" + strPartinfo(71) + "', " _
                        + "part_info72 = '" + strPartinfo(72) + "', " _
                        + "part_info73 = '" + strPartinfo(73) + "', " _
                        + "part_info74 = '" + strPartinfo(74) + "', " _
                        + "part_info75 = '" + strPartinfo(75) + "', " _
                        + "part_info76 = '" + strPartinfo(76) + "', " _
                        + "part_info77 = '" + strPartinfo(77) + "', " _
                        + "part_info78 = '" + strPartinfo(78) + "', " _
                        + "part_info79 = '" + strPartinfo(79) + "', " _
                        + "part_info80 = '" + strPartinfo(80) + "', " _
                        + "part_info81 = '" + strPartinfo(81) + "', " _
                        + "part_info82 = '" + strPartinfo(82) + "', " _
                        + "part_info83 = '" + strPartinfo(83) + "', " _
                        + "part_info84 = '" + strPartinfo(84) + "', " _
                        + "part_info85 = '" + strPartinfo(85) + "', " _
                        + "part_info86 = '" + strPartinfo(86) + "', " _
                        + "part_info87 = '" + strPartinfo(87) + "', " _
                        + "part_info88 = '" + strPartinfo(88) + "', " _
                        + "part_info89 = '" + strPartinfo(89) + "', " _
                        + "part_info90 = '" + strPartinfo(90) + "', " _
                        + "part_info91 = '" + strPartinfo(91) + "', " _
                        + "part_info92 = '" + strPartinfo(92) + "', " _
                        + "part_info93 = '" + strPartinfo(93) + "', " _
                        + "part_info94 = '" + strPartinfo(94) + "', " _
                        + "part_info95 = '" + strPartinfo(95) + "', " _
                        + "part_info96 = '" + strPartinfo(96) + "', " _
                        + "part_info97 = '" + strPartinfo(97) + "', " _
                        + "part_info98 = '" + strPartinfo(98) + "', " _
                        + "part_info99 = '" + strPartinfo(99) + "', " _
                        + "part_info100 = '" + strPartinfo(100) + "', " _
                        + vbCrLf
                strSQL += "full_scrap_qty = '" + DoubleToString(full_scrap_qty) + "', " _
                        + "work_order_pack_qty = " + work_order_pack_qty.ToString() _
                        + vbCrLf
                strSQL += "where record_no = " + CStr(intRecord_no)
            End If
            logg("Save_parts SQL : " + strSQL)
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            logg("Sql used to update/create parts: " + strSQL)
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username,
                                                         strSQL)
            If strResult <> "OK" Then
                error_number(strResult)
                Return False
            End If
            ' save has succeed
            ' create    system event indicating parts-data is changed
            If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "", -1, "",
                       "UpdateParts ") Then
                logg("frmAdmin, UpdateParts, failed creating event indicating stopreasons_parameter-update for update part ")
            End If
            ' reset parts-buffer
            If Not objws.fensavo_reset_parts_buffer_external(StrCompany_id, StrCompany_key) Then
                ' log errror
                logg("frmAdmin, UpdateParts, failed resettings parts-buffer after " _
                        & IIf(create_new, "inserting New record into", "updating record in") & "  object_parts.")
            End If

        Catch ex As Exception
            logg("Error save_parts, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_parts", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            Return False
        End Try
        save_parts = True
    End Function


End Class
