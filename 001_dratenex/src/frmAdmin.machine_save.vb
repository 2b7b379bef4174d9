Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraSpreadsheet.Commands
Imports Newtonsoft.Json
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Pdf
Imports DevExpress.XtraLayout
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function save_machine(ByVal create_new As Boolean) As String
        Dim strSQL As String = ""
        Dim batch_result As String = ""
        Dim General_failure As String = ""
        Dim str As String
        Dim int As Integer
        Dim machine_no As String
        Dim name As String

        Dim erp_connected_txt As String
        Dim order_qty_calc As Integer
        Dim strStop_reason_category As String = "All"
        Dim strScrap_reason_category As String = "All"
        Dim strMachine_calendar_id As String
        Dim strMachine_category As String = ""
        Dim strMachine_department As String
        Dim strMachine_site As String = ""
        Dim strMachine_zone As String = ""
        Dim dblGreen_limit, dblYellow_limit As Double
        Dim intShift_calendar_id As Integer
        Dim dblCycle_recalc_factor As Double
        Dim strCycle_recalc_unit As String
        Dim dblDivide_cycle_time As Double
        Dim bolAutomatic_order_restart As Boolean
        Dim bolShow_warning_order_ready As Boolean
        Dim intMin_stop_time_for_coding As Integer

        Dim strChecklist_id As String
        Dim dblCycle2_factor As Double
        Dim strCycle2_recalc_unit As String
        Dim calculate_method As String
        Dim ip_address As String

        Dim bolLog_book_enable As Boolean
        Dim erp_connection_type As String
        Dim bolManual_machine As Boolean
        Dim strCycle_time_unit As String
        Dim intScrap_percent_limit As Integer

        Dim strBox_type As String
        Dim terminal_type As String
        Dim terminal_ip_address As String
        Dim dblCoreProcessTime As Double
        Dim block_status0 As String
        Dim block_status1 As String
        Dim block_status2 As String
        Dim dblSmart_calc_add_percent As Double
        Dim dblFixed_stop_add_time As Double
        Dim multi_order_func As String
        Dim use_smart_calc_add As Boolean
        Dim use_core_process As Boolean
        Dim use_other_core_process As Boolean
        Dim max_other_core_process_time As Double
        Dim core_delay_before_stop As Double

        Dim strOther_core_delay_before_stop As String
        Dim strLocation_port1 As String
        Dim strLocation_port2 As String
        Dim strLocation_port3 As String
        Dim strLocation_port4 As String
        Dim strLocation_port5 As String
        Dim strLocation_port6 As String
        Dim strLocation_port7 As String
        Dim strLocation_port8 As String
        Dim strLocation_port9 As String
        Dim strLocation_port10 As String
        Dim strLocation_port11 As String
        Dim strLocation_port12 As String
        Dim strLocation_port13 As String
        Dim strLocation_port14 As String
        Dim strLocation_port15 As String
        Dim bolLocation_port_enabled As Boolean
        Dim strCore_process_value As String
        Dim strCore_process_port As String

        Dim bolDirect_qty_save As Boolean
        Dim strRemap_machine0, strRemap_machine1, strRemap_machine2, strRemap_machine3, strRemap_machine4, strRemap_machine5 As String
        Dim strRemap_machine6, strRemap_machine7 As String
        Dim strRemap_port0, strRemap_port1, strRemap_port2, strRemap_port3, strRemap_port4, strRemap_port5 As String
        Dim strRemap_port6, strRemap_port7 As String
        Dim bolUse_remappning As Boolean
        Dim strErp_resource As String
        Dim dblGreen_limit_q As Double
        Dim dblYellow_limit_q As Double
        Dim dblGreen_limit_speed As Double
        Dim dblYellow_limit_speed As Double
        Dim bolActivate_tool_counter As Boolean
        Dim bolMy_cycles_from_c2 As Boolean

        Dim autoscrapcode As String
        Dim auto_scrap_code_io As Integer
        Dim bolShow_speed_over_100 As Boolean
        Dim full_count_65535 As String
        Dim box_max_counter As Integer
        Dim bol_io_io_diff_autoscrap As Boolean
        Dim io_io_diff_autoscrap_machine_no As String

        Dim erp_reporting_resource As String
        Dim bol_show_description As Boolean
        Dim bol_activate_autoscrap_c2 As Boolean = False
        Dim bol_activate_autoscrap_c3 As Boolean
        Dim bol_activate_autoscrap_c4 As Boolean
        Dim dbl_cycle3_factor As Double
        Dim dbl_cycle4_factor As Double
        Dim check_on_tool_count As Integer
        Dim auto_scrap_code_c2 As String
        Dim auto_scrap_code_c3 As String
        Dim auto_scrap_code_c4 As String

        Dim speed_unit_recalc_factor As String

        Dim automatic_stop_reason As String
        Dim reset_stop_reason_code As String
        Dim running_color As String
        Dim stopped_color As String
        Dim off_color As String
        Dim stat_value1_type As String
        Dim stat_value2_type As String
        Dim stat_value3_type As String
        Dim c1c4_to_cycles As Integer
        Dim str_force_cavities_to As String
        Dim str_capacical_factor As String
        Dim bol_validate_ignore_auto_stop_reason As String
        Dim bol_validate_ignore_auto_stop_reason_port As String
        Dim bol_validate_ignore_auto_stop_reason_port_value As String
        Dim stop_reason_autocode As String = ""
        Dim picking_location_erp As String = ""
        Dim bol_counter2_scrap_as_qty As Boolean = False
        Dim bol_block_status_order_full As Boolean
        Dim bol_active_machine As String = ""
        Dim break_time As String
        Dim week_start_day As String = "1"
        Dim opc_item_for_cycle_time As String = ""
        Dim force_stop_io As String = ""
        Dim automatic_stop_reason_morder_zero As String = ""
        Dim run_image_no_2 As Integer
        Dim minimum_machine_run_time As Integer
        Dim double_oee_green_limit As Double
        Dim double_oee_yellow_limit As Double

        Dim startCycleTime As Double = 0
        Dim iDeletePlanning As Integer = 90

        Dim double_performance_deviation_minutes As Double = 0
        Dim int_performance_minimum_timeframe As Integer = 0
        Dim int_performance_loss_percent As Integer = 0
        Dim int_performance_gain_percent As Integer = 0
        Dim singlePalletCycleTime As Double = 0
        Dim numRunImg As Integer

        Dim multiple_machines_on_card_no As Integer = 0
        Dim auto_correct_runtime_at_machinestart As Boolean = False
        Dim manualMachineWithoutManTime As Boolean = False
        Dim axpManufacture = ""
        Dim axpMachineType = ""
        Dim axpSize = ""
        Dim axpConfigurationNote As String
        Dim line_position As Integer = 0
        Dim box_ip_address As String
        Dim use_machine_blocking As Boolean
        Dim str_cadas_db_name, str_cadas_table_name, str_cadas_time_field, str_cadas_counter_field As String
        Dim str_special_function_template As String
        Dim str_stop_reason_template As String
        Dim str_scrap_reason_template As String
        Dim str_etouch_parameters_template As String
        Dim double_autoscrap_percent As Double
        Dim int_weight_time_interval As Integer = 0
        Dim int_total_weight_process_value As Integer = -1
        Dim int_unit_weight_process_value As Integer = -1
        Dim int_scrap_weight_process_value As Integer = -1
        Dim bool_report_qty_alternth_unit_active As Boolean

        Dim bool_exclude_qty_from_erp_reporting As Boolean = False
        Dim bool_exclude_machine_time_from_erp_reporting As Boolean = False
        Dim bool_exclude_man_time_from_erp_reporting As Boolean = False
        Dim auto_scrap_code_setup As String

        Dim maintenance_object_id As Integer

        Try

            If create_new = True Then
                cbxAdmin_machines_active_machine_value.CheckState = CheckState.Checked
            End If

            name = Replace(txtMachine_description.Text, "'", "''")
            machine_no = txtMachine_machine_id.Text

            Dim str_mac_address = txtMachine_MAC_address.Text

            Dim dtGrid As System.Data.DataTable = gcMachines.DataSource
            For Each row As System.Data.DataRow In dtGrid.Rows

                If (Not IsDBNull(row("mac_address"))) AndAlso
                (row("mac_address") <> "") AndAlso
                       row("mac_address") = str_mac_address AndAlso
                       row("object_no") <> machine_no Then
                    MsgBox(tlFensavo.Tl(5879), MsgBoxStyle.Information, "Fensavo Client - Admin")
                    Return "ERROR"
                End If
            Next

            manualMachineWithoutManTime = IIf(chkManual_machine_without_man.CheckState = CheckState.Checked, True, False)


            If Not IsNumeric(txtMachine_planned_unit_time_recalc_factor.Text) Then
                speed_unit_recalc_factor = 1
                General_failure += tlFensavo.Tl(1691) + " = 1" + vbNewLine
            Else
                speed_unit_recalc_factor = txtMachine_planned_unit_time_recalc_factor.Text
            End If

            If IsNumeric(get_safe_double(Me.txtMachine_bar_green_limit.Text)) Then
                dblGreen_limit = get_safe_double(Me.txtMachine_bar_green_limit.Text)
            Else
                dblGreen_limit = 0
                General_failure += tlFensavo.Tl(221) + " " + tlFensavo.Tl(679) + " = 0" + vbNewLine
            End If
            If IsNumeric(get_safe_double(Me.txtMachine_bar_yellow_limit.Text)) Then
                dblYellow_limit = get_safe_double(Me.txtMachine_bar_yellow_limit.Text)
            Else
                dblYellow_limit = 0
                General_failure += tlFensavo.Tl(221) + " " + tlFensavo.Tl(680) + " = 0" + vbNewLine
            End If

            strMachine_calendar_id = ""
            If Me.cmbMachine_calendar.SelectedItem IsNot Nothing Then
                strMachine_calendar_id = CType(Me.cmbMachine_calendar.SelectedItem, TextToValue).value
            End If

            If strMachine_calendar_id <> "" And strMachine_calendar_id <> tlFensavo.Tl(544) And strMachine_calendar_id <> "<none>" Then
                intShift_calendar_id = CInt(strMachine_calendar_id)
            Else
                intShift_calendar_id = -1
                If strMachine_calendar_id <> "<none>" Then General_failure += tlFensavo.Tl(18) + " = -1" + vbNewLine
            End If

            strMachine_category = ""
            If Me.cmbMachine_category.SelectedItem IsNot Nothing Then
                If LCase(CType(Me.cmbMachine_category.SelectedItem, TextToValue).value) = "<none>" Then
                    strMachine_category = ""
                Else
                    strMachine_category = CType(Me.cmbMachine_category.SelectedItem, TextToValue).value
                End If
            End If

            strMachine_department = CType(Me.cmbMachine_department.SelectedItem, TextToValue).value

            strMachine_site = ""
            If Me.cmbMachine_site.SelectedItem IsNot Nothing Then
                strMachine_site = CType(Me.cmbMachine_site.SelectedItem, TextToValue).value
                If strMachine_site = "<none>" Then strMachine_site = ""
            End If

            strMachine_zone = ""
            If Me.cmbMachine_zone.SelectedItem IsNot Nothing Then
                If LCase(CType(Me.cmbMachine_zone.SelectedItem, TextToValue).value) = "<none>" Then
                    strMachine_zone = ""
                Else
                    strMachine_zone = CType(Me.cmbMachine_zone.SelectedItem, TextToValue).value
                End If
            End If

            If Me.cmbMachine_stop_category.SelectedItem IsNot Nothing Then
                strStop_reason_category = CType(Me.cmbMachine_stop_category.SelectedItem, TextToValue).value
                If strStop_reason_category = "" Or strStop_reason_category = "<all>" Then strStop_reason_category = "All"
            Else
                strStop_reason_category = "All"
            End If

            str = ""
            If Me.cmbMachine_scrap_category.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_scrap_category.SelectedItem, TextToValue).value
            End If

            If str <> "" And str <> "All" And str <> "<all>" Then
                strScrap_reason_category = str
            Else
                If str = "" Then General_failure += tlFensavo.Tl(774) + " = All" + vbNewLine
                strScrap_reason_category = "All"
            End If

            If cbxMachine_erp_connected.Checked = True Then
                erp_connected_txt = "yes"
            Else
                erp_connected_txt = "no"
            End If

            str = Me.cmbMachine_order_qty_calc.Text
            If str <> "" And str <> "-" Then
                int = InStr(str, ":") - 1
                order_qty_calc = Trim(Strings.Left(str, int))
            Else
                order_qty_calc = 2
                General_failure += tlFensavo.Tl(560) + " = 2" + vbNewLine
            End If

            If IsNumeric(txtMachine_cycle_recalc_factor.Text) Then
                str = txtMachine_cycle_recalc_factor.Text
                dblCycle_recalc_factor = StringToDouble(str)
            Else
                dblCycle_recalc_factor = 1
                General_failure += tlFensavo.Tl(682) + " = 1" + vbNewLine
            End If
            strCycle_recalc_unit = Replace(txtMachine_cycle_recalc_unit.Text, "'", "''")

            If IsNumeric(txtMachine_cycle2_recalc_factor.Text) Then
                str = txtMachine_cycle2_recalc_factor.Text
                dblCycle2_factor = StringToDouble(str)
            Else
                dblCycle2_factor = 1
                General_failure += tlFensavo.Tl(682) + " C2 = 1" + vbNewLine
            End If

            strCycle2_recalc_unit = Replace(txtMachine_cycle2_recalc_unit.Text, "'", "''")

            Dim double_EE_target, double_q_target As Double
            If IsNumeric(txtMachine_EE_target.Text) Then
                double_EE_target = StringToDouble(txtMachine_EE_target.Text)
            Else
                General_failure += "EE " + tlFensavo.Tl(729) + " = 0 " + vbNewLine
                double_EE_target = 0
            End If

            Dim remainingPalletWarning As Integer
            If IsNumeric(txtAdmin_machines_remaining_pallet_warning.Text) Then
                remainingPalletWarning = CInt(txtAdmin_machines_remaining_pallet_warning.Text)
            Else
                remainingPalletWarning = 0
            End If

            If IsNumeric(txtMachine_quality_target.Text) Then
                double_q_target = StringToDouble(txtMachine_quality_target.Text)
            Else
                General_failure += tlFensavo.Tl(26) + " " + tlFensavo.Tl(729) + " = 0 " + vbNewLine
                double_q_target = 0
            End If

            If IsNumeric(txtMachine_divide_cycle_time.Text) Then
                dblDivide_cycle_time = StringToDouble(txtMachine_divide_cycle_time.Text)
            Else
                General_failure += tlFensavo.Tl(769) + " = 0 " + vbNewLine
                dblDivide_cycle_time = 0
            End If

            If cbxMachine_automatic_order_restart.Checked = True Then
                bolAutomatic_order_restart = True
            Else
                bolAutomatic_order_restart = False
            End If

            If cbxMachine_show_warning_order_ready.Checked = True Then
                bolShow_warning_order_ready = True
            Else
                bolShow_warning_order_ready = False
            End If

            If IsNumeric(txtMachine_min_stop_time_for_coding.Text) Then
                intMin_stop_time_for_coding = txtMachine_min_stop_time_for_coding.Text
            Else
                General_failure += tlFensavo.Tl(1034) + " = 0 " + vbNewLine
                intMin_stop_time_for_coding = 0
            End If

            str = ""
            If Me.cmbMachine_checklist.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_checklist.SelectedItem, TextToValue).value
            End If

            If str = tlFensavo.Tl(580) Or str = "<none>" Then
                strChecklist_id = "-"
            ElseIf str = "" Then
                strChecklist_id = ""
            Else
                strChecklist_id = str
            End If

            str = get_value_in_combobox(cmbMachine_cycle_calculate_method)
            If str <> "" Then
                calculate_method = str
            Else
                General_failure += tlFensavo.Tl(1055) + " = 1 " + vbNewLine
                calculate_method = "1"
            End If

            ip_address = Replace(txtMachine_ip_address.Text, "'", "''")

            If cbxMachine_log_book_enable.Checked = True Then
                bolLog_book_enable = True
            Else
                bolLog_book_enable = False
            End If

            str = get_value_in_combobox(cmbMachine_erp_connection_type)

            If str = "" Then
                erp_connection_type = "0"
                General_failure += tlFensavo.Tl(1390) + " = 0 " + vbNewLine
            Else
                erp_connection_type = str
            End If

            If cbxMachine_manual_machine.Checked = True Then
                bolManual_machine = True
            Else
                bolManual_machine = False
            End If

            strCycle_time_unit = get_value_in_combobox(cmbMachine_cycle_time_unit)

            If IsNumeric(txtMachine_scrap_alarm_percent.Text) Then
                intScrap_percent_limit = txtMachine_scrap_alarm_percent.Text
            Else
                General_failure += tlFensavo.Tl(222) + " " + tlFensavo.Tl(906) + " = 0 " + vbNewLine
                intScrap_percent_limit = 0
            End If

            strOther_core_delay_before_stop = Replace(txtMachine_other_core_delay_before_stop.Text, "'", "''")

            strBox_type = ""

            If cmbMachine_box_type.SelectedItem IsNot Nothing Then
                strBox_type = CType(Me.cmbMachine_box_type.SelectedItem, String)
            Else
                strBox_type = ""
            End If

            'terminal type
            If cmbMachine_terminal_type.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_terminal_type.SelectedItem, String)
            Else
                str = ""
            End If

            If str = tlFensavo.Tl(580) Then
                terminal_type = "-"
            ElseIf str = "" Then
                terminal_type = ""
            Else
                terminal_type = str
            End If

            terminal_ip_address = Replace(txtMachine_terminal_ip_address.Text, "'", "''")

            If IsNumeric(txtMachine_max_cycle_time.Text) Then
                dblCoreProcessTime = StringToDouble(txtMachine_max_cycle_time.Text)
            Else
                General_failure += tlFensavo.Tl(1423) + " " + tlFensavo.Tl(206) + " = 0 " + vbNewLine
                dblCoreProcessTime = 0
            End If

            block_status0 = get_value_in_combobox(cmbMachine_block_status0)
            block_status1 = get_value_in_combobox(cmbMachine_block_status1)
            block_status2 = get_value_in_combobox(cmbMachine_block_status2)

            If IsNumeric(txtMachine_smart_calc_add_percent.Text) Then
                dblSmart_calc_add_percent = StringToDouble(txtMachine_smart_calc_add_percent.Text)
            Else
                General_failure += tlFensavo.Tl(1425) + " = 0 " + vbNewLine
                dblSmart_calc_add_percent = 0
            End If

            If IsNumeric(txtMachine_fixed_stop_add_time.Text) Then
                dblFixed_stop_add_time = StringToDouble(txtMachine_fixed_stop_add_time.Text)
            Else
                General_failure += tlFensavo.Tl(1426) + " = 0 " + vbNewLine
                dblFixed_stop_add_time = 0
            End If

            If cmbMachine_multi_order_func.SelectedItem IsNot Nothing Then
                multi_order_func = CType(Me.cmbMachine_multi_order_func.SelectedItem, String)
            Else
                multi_order_func = ""
            End If

            If cbxMachine_use_smart_calc.Checked = True Then
                use_smart_calc_add = True
            Else
                use_smart_calc_add = False
            End If

            If cbxMachine_use_core_process.Checked = True Then
                use_core_process = True
            Else
                use_core_process = False
            End If

            If cbxMachine_use_other_core_process.Checked = True Then
                use_other_core_process = True
            Else
                use_other_core_process = False
            End If

            If IsNumeric(txtMachine_max_other_core_process_time.Text) Then
                max_other_core_process_time = StringToDouble(txtMachine_max_other_core_process_time.Text)
            Else
                General_failure += tlFensavo.Tl(1426) + " = 0 " + vbNewLine
                max_other_core_process_time = 0
            End If

            If IsNumeric(txtMachine_core_delay_before_stop.Text) Then
                core_delay_before_stop = StringToDouble(txtMachine_core_delay_before_stop.Text)
            Else
                General_failure += tlFensavo.Tl(1432) + " = 0 " + vbNewLine
                core_delay_before_stop = 0
            End If

            If Me.cmbMachine_location_port1 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port1.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port1 = "-"
            ElseIf str = "" Then
                strLocation_port1 = ""
            Else
                strLocation_port1 = str
            End If

            If Me.cmbMachine_location_port2 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port2.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port2 = "-"
            ElseIf str = "" Then
                strLocation_port2 = ""
            Else
                strLocation_port2 = str
            End If

            If Me.cmbMachine_location_port3 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port3.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port3 = "-"
            ElseIf str = "" Then
                strLocation_port3 = ""
            Else
                strLocation_port3 = str
            End If

            If Me.cmbMachine_location_port4 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port4.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port4 = "-"
            ElseIf str = "" Then
                strLocation_port4 = ""
            Else
                strLocation_port4 = str
            End If

            If Me.cmbMachine_location_port5 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port5.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port5 = "-"
            ElseIf str = "" Then
                strLocation_port5 = ""
            Else
                strLocation_port5 = str
            End If

            If Me.cmbMachine_location_port6 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port6.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port6 = "-"
            ElseIf str = "" Then
                strLocation_port6 = ""
            Else
                strLocation_port6 = str
            End If

            If Me.cmbMachine_location_port7 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port7.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port7 = "-"
            ElseIf str = "" Then
                strLocation_port7 = ""
            Else
                strLocation_port7 = str
            End If

            If Me.cmbMachine_location_port8 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port8.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port8 = "-"
            ElseIf str = "" Then
                strLocation_port8 = ""
            Else
                strLocation_port8 = str
            End If

            If Me.cmbMachine_location_port9 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port9.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port9 = "-"
            ElseIf str = "" Then
                strLocation_port9 = ""
            Else
                strLocation_port9 = str
            End If

            If Me.cmbMachine_location_port10 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port10.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port10 = "-"
            ElseIf str = "" Then
                strLocation_port10 = ""
            Else
                strLocation_port10 = str
            End If

            If Me.cmbMachine_location_port11 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port11.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port11 = "-"
            ElseIf str = "" Then
                strLocation_port11 = ""
            Else
                strLocation_port11 = str
            End If

            If Me.cmbMachine_location_port12 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port12.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port12 = "-"
            ElseIf str = "" Then
                strLocation_port12 = ""
            Else
                strLocation_port12 = str
            End If

            If Me.cmbMachine_location_port13 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port13.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port13 = "-"
            ElseIf str = "" Then
                strLocation_port13 = ""
            Else
                strLocation_port13 = str
            End If

            If Me.cmbMachine_location_port14 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port14.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port14 = "-"
            ElseIf str = "" Then
                strLocation_port14 = ""
            Else
                strLocation_port14 = str
            End If

            If Me.cmbMachine_location_port15 IsNot Nothing Then
                str = CType(Me.cmbMachine_location_port15.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strLocation_port15 = "-"
            ElseIf str = "" Then
                strLocation_port15 = ""
            Else
                strLocation_port15 = str
            End If

            If cbxMachine_location_port_enabled.Checked = True Then
                bolLocation_port_enabled = True
            Else
                bolLocation_port_enabled = False
            End If

            strCore_process_value = Replace(Me.txtMachine_core_process_value.Text, "'", "''")
            strCore_process_port = Replace(Me.txtMachine_core_process_port.Text, "'", "''")

            If cbxMachine_direct_qty_save.Checked = True Then
                bolDirect_qty_save = True
            Else
                bolDirect_qty_save = False
            End If

            str = ""
            If Me.cmbMachine_remap0.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap0.SelectedItem, TextToValue).value
            End If

            If str = tlFensavo.Tl(580) Then
                strRemap_machine0 = "-"
            ElseIf str = "" Then
                strRemap_machine0 = ""
            Else
                strRemap_machine0 = str
            End If

            str = ""
            If Me.cmbMachine_remap1.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap1.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine1 = "-"
            ElseIf str = "" Then
                strRemap_machine1 = ""
            Else
                strRemap_machine1 = str
            End If

            str = ""
            If Me.cmbMachine_remap2.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap2.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine2 = "-"
            ElseIf str = "" Then
                strRemap_machine2 = ""
            Else
                strRemap_machine2 = str
            End If

            str = ""
            If Me.cmbMachine_remap3.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap3.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine3 = "-"
            ElseIf str = "" Then
                strRemap_machine3 = ""
            Else
                strRemap_machine3 = str
            End If

            str = ""
            If Me.cmbMachine_remap4.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap4.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine4 = "-"
            ElseIf str = "" Then
                strRemap_machine4 = ""
            Else
                strRemap_machine4 = str
            End If

            str = ""
            If Me.cmbMachine_remap5.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap5.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine5 = "-"
            ElseIf str = "" Then
                strRemap_machine5 = ""
            Else
                strRemap_machine5 = str
            End If

            str = ""
            If Me.cmbMachine_remap6.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap6.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine6 = "-"
            ElseIf str = "" Then
                strRemap_machine6 = ""
            Else
                strRemap_machine6 = str
            End If

            str = ""
            If Me.cmbMachine_remap7.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap7.SelectedItem, TextToValue).value
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_machine7 = "-"
            ElseIf str = "" Then
                strRemap_machine7 = ""
            Else
                strRemap_machine7 = str
            End If


            If Me.cmbMachine_remap_port0.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port0.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port0 = "-"
            ElseIf str = "" Then
                strRemap_port0 = ""
            Else
                strRemap_port0 = str
            End If

            If Me.cmbMachine_remap_port1.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port1.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port1 = "-"
            ElseIf str = "" Then
                strRemap_port1 = ""
            Else
                strRemap_port1 = str
            End If

            If Me.cmbMachine_remap_port2.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port2.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port2 = "-"
            ElseIf str = "" Then
                strRemap_port2 = ""
            Else
                strRemap_port2 = str
            End If

            If Me.cmbMachine_remap_port3.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port3.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port3 = "-"
            ElseIf str = "" Then
                strRemap_port3 = ""
            Else
                strRemap_port3 = str
            End If

            If Me.cmbMachine_remap_port4.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port4.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port4 = "-"
            ElseIf str = "" Then
                strRemap_port4 = ""
            Else
                strRemap_port4 = str
            End If

            If Me.cmbMachine_remap_port5.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port5.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port5 = "-"
            ElseIf str = "" Then
                strRemap_port5 = ""
            Else
                strRemap_port5 = str
            End If

            If Me.cmbMachine_remap_port6.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port6.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port6 = "-"
            ElseIf str = "" Then
                strRemap_port6 = ""
            Else
                strRemap_port6 = str
            End If

            If Me.cmbMachine_remap_port7.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_remap_port7.SelectedItem, String)
            Else
                str = ""
            End If
            If str = tlFensavo.Tl(580) Then
                strRemap_port7 = "-"
            ElseIf str = "" Then
                strRemap_port7 = ""
            Else
                strRemap_port7 = str
            End If

            If Me.cbxMachine_remap_enabled.Checked = True Then
                bolUse_remappning = True
            Else
                bolUse_remappning = False
            End If

            strErp_resource = Replace(Me.txtMachine_erp_resource.Text, "'", "''")

            If IsNumeric(get_safe_double(txtMachine_q_green_limit.Text)) Then
                dblGreen_limit_q = get_safe_double(txtMachine_q_green_limit.Text)
            Else
                General_failure += tlFensavo.Tl(1525) + " = 0 " + vbNewLine
                dblGreen_limit_q = 0
            End If
            If IsNumeric(get_safe_double(txtMachine_q_yellow_limit.Text)) Then
                dblYellow_limit_q = get_safe_double(txtMachine_q_yellow_limit.Text)
            Else
                General_failure += tlFensavo.Tl(1524) + " = 0 " + vbNewLine
                dblYellow_limit_q = 0
            End If

            If IsNumeric(get_safe_double(txtMachine_speed_deviation_green_limit.Text)) Then
                dblGreen_limit_speed = get_safe_double(txtMachine_speed_deviation_green_limit.Text)
            Else
                General_failure += tlFensavo.Tl(1527) + " = 0 " + vbNewLine
                dblGreen_limit_speed = 0
            End If
            If IsNumeric(get_safe_double(txtMachine_speed_deviation_yellow_limit.Text)) Then
                dblYellow_limit_speed = get_safe_double(txtMachine_speed_deviation_yellow_limit.Text)
            Else
                General_failure += tlFensavo.Tl(1526) + " = 0 " + vbNewLine
                dblYellow_limit_speed = 0
            End If


            If cbxMachine_tool_counter.Checked = True Then
                bolActivate_tool_counter = True
            Else
                bolActivate_tool_counter = False
            End If

            If Me.cbxMachines_my_cycles_from_c2.Checked Then
                bolMy_cycles_from_c2 = True
            Else
                bolMy_cycles_from_c2 = False
            End If

            str = ""
            If Me.cmbMachine_auto_scrap_code.SelectedItem IsNot Nothing Then
                str = CType(Me.cmbMachine_auto_scrap_code.SelectedItem, TextToValue).value
            End If

            If str = tlFensavo.Tl(580) Or str = "" Or str = "<none>" Then
                autoscrapcode = "-"
            Else
                autoscrapcode = str
            End If

            If IsNumeric(txtMachine_auto_scrap_io.Text) Then
                auto_scrap_code_io = txtMachine_auto_scrap_io.Text
            Else
                auto_scrap_code_io = 0
            End If

            If cbxMachine_speed_over_100.Checked = True Then
                bolShow_speed_over_100 = True
            Else
                bolShow_speed_over_100 = False
            End If

            If cbxMachine_full_count_65535.Checked = True Then
                full_count_65535 = "yes"
            Else
                full_count_65535 = "no"
            End If

            If IsNumeric(txtMachine_box_max_counter.Text) Then
                box_max_counter = txtMachine_box_max_counter.Text
            Else
                box_max_counter = 0
            End If

            If cbxMachines_use_io_io_diff_scrap.Checked = True Then
                bol_io_io_diff_autoscrap = True
            Else
                bol_io_io_diff_autoscrap = False
            End If

            Try
                If cbxMachines_use_io_io_diff_scrap.Checked = True Then
                    io_io_diff_autoscrap_machine_no = CType(cmbMachines_use_io_io_diff_scrap_machine.SelectedItem, TextToValue).value
                Else
                    io_io_diff_autoscrap_machine_no = ""
                End If
            Catch ex As Exception
                io_io_diff_autoscrap_machine_no = ""
            End Try


            If cbxMachine_show_description.Checked = True Then
                bol_show_description = True
            Else
                bol_show_description = False
            End If

            If cbxMachine_activate_autoscrap_c2.Checked = True Then
                bol_activate_autoscrap_c2 = True
            Else
                bol_activate_autoscrap_c2 = False
            End If

            If cbxMachine_activate_autoscrap_c3.Checked = True Then
                bol_activate_autoscrap_c3 = True
            Else
                bol_activate_autoscrap_c3 = False
            End If
            If cbxMachine_activate_autoscrap_c4.Checked = True Then
                bol_activate_autoscrap_c4 = True
            Else
                bol_activate_autoscrap_c4 = False

            End If

            If IsNumeric(txtMachine_cycle3_recalc_factor.Text) Then
                dbl_cycle3_factor = StringToDouble(txtMachine_cycle3_recalc_factor.Text)
            Else
                General_failure += tlFensavo.Tl(1688) + " = 0 " + vbNewLine
                dbl_cycle3_factor = 0
            End If

            If IsNumeric(txtMachine_cycle4_recalc_factor.Text) Then
                dbl_cycle4_factor = StringToDouble(txtMachine_cycle4_recalc_factor.Text)
            Else
                General_failure += tlFensavo.Tl(4277) + " = 0 " + vbNewLine
                dbl_cycle4_factor = 0
            End If

            If chkCalc_on_tool_count.CheckState = CheckState.Checked Then
                check_on_tool_count = 1
            Else
                check_on_tool_count = 0
            End If

            auto_scrap_code_c2 = Replace(Trim(Me.txtMachine_autoscrapcode_c2.Text), "'", "''")
            auto_scrap_code_c3 = Replace(Trim(Me.txtMachine_autoscrapcode_c3.Text), "'", "''")
            auto_scrap_code_c4 = Replace(Trim(Me.txtMachine_autoscrapcode_c4.Text), "'", "''")

            erp_reporting_resource = Replace(txtMachine_erp_reporting_resource.Text, "'", "''")

            automatic_stop_reason = ""
            If cmbMachine_automatic_stopreason.SelectedItem IsNot Nothing Then
                automatic_stop_reason = CType(cmbMachine_automatic_stopreason.SelectedItem, TextToValue).value
                If automatic_stop_reason = "<none>" Then automatic_stop_reason = ""
            End If

            reset_stop_reason_code = ""
            If cmbMachine_reset_stopreason_code.SelectedItem IsNot Nothing Then
                reset_stop_reason_code = CType(cmbMachine_reset_stopreason_code.SelectedItem, TextToValue).value
            End If

            stat_value1_type = get_value_in_combobox(cmbMachine_stat_value_1_type)
            If stat_value1_type = "" Then stat_value1_type = "0"
            stat_value2_type = get_value_in_combobox(cmbMachine_stat_value_2_type)
            If stat_value2_type = "" Then stat_value2_type = "0"
            stat_value3_type = get_value_in_combobox(cmbMachine_stat_value_3_type)
            If stat_value3_type = "" Then stat_value3_type = "0"

            stopped_color = get_KPI_color(Me.cmbMachine_color_stopped)
            off_color = get_KPI_color(Me.cmbMachine_color_off)
            running_color = get_KPI_color(Me.cmbMachine_color_running)

            If cbxSumC1C4_to_cycles.CheckState = CheckState.Checked Then
                c1c4_to_cycles = 1
            Else
                c1c4_to_cycles = 0
            End If

            If IsNumeric(txtForce_cavities_to.Text) Then
                str_force_cavities_to = Replace(txtForce_cavities_to.Text, ",", ".")
            Else
                General_failure += tlFensavo.Tl(1730) + " = 0 " + vbNewLine
                str_force_cavities_to = "0"
            End If

            If IsNumeric(txtCapacity_factor.Text) Then
                str_capacical_factor = Replace(txtCapacity_factor.Text, ",", ".")
            Else
                General_failure += tlFensavo.Tl(1728) + " = 0 " + vbNewLine
                str_capacical_factor = "0"
            End If

            If chxIgnore_activate_ASR.CheckState = CheckState.Checked Then
                bol_validate_ignore_auto_stop_reason = "1"
            Else
                bol_validate_ignore_auto_stop_reason = "0"
            End If

            If IsNumeric(txtPortvalue_to_ignore_ASR_function.Text) Then
                bol_validate_ignore_auto_stop_reason_port_value = txtPortvalue_to_ignore_ASR_function.Text
            Else
                bol_validate_ignore_auto_stop_reason_port_value = "0"
            End If

            If IsNumeric(txtIO_to_ignore_ASR_function.Text) Then
                bol_validate_ignore_auto_stop_reason_port = txtIO_to_ignore_ASR_function.Text
            Else
                General_failure += tlFensavo.Tl(1745) + " = 0 " + vbNewLine
                bol_validate_ignore_auto_stop_reason_port = "0"
            End If

            stop_reason_autocode = ""
            If cbxShort_stop_autocode.SelectedItem IsNot Nothing Then
                stop_reason_autocode = CType(cbxShort_stop_autocode.SelectedItem, TextToValue).value
            End If

            If txtMachine_picking_location_erp.Text <> "" Then
                picking_location_erp = Replace(txtMachine_picking_location_erp.Text, "'", "''")
            Else
                picking_location_erp = ""
            End If

            If cbxCounter2_as_qty.CheckState = CheckState.Checked Then
                bol_counter2_scrap_as_qty = True
            Else
                bol_counter2_scrap_as_qty = False
            End If

            If cbxBlock_status_order_full.CheckState = CheckState.Checked Then
                bol_block_status_order_full = True
            Else
                bol_block_status_order_full = False
            End If

            If cbxAdmin_machines_active_machine_value.CheckState = CheckState.Checked Then
                bol_active_machine = "1"
            Else
                bol_active_machine = "0"
            End If

            break_time = CType(Me.teMachine_break_time.EditValue, DateTime).ToString("HH:mm:ss")
            week_start_day = get_value_in_combobox(cbxMachine_week_start_day)

            If Len(Trim(txtAdmin_machines_opc_item_for_cycle_time.Text)) > 0 Then
                opc_item_for_cycle_time = Replace(txtAdmin_machines_opc_item_for_cycle_time.Text, "'", "")
            Else
                opc_item_for_cycle_time = ""
            End If

            Try
                force_stop_io = CType(cbxMachines_force_stop_io.SelectedItem, TextToValue).value
            Catch ex As Exception
                force_stop_io = "-1"
            End Try

            Try
                automatic_stop_reason_morder_zero = CType(cmbMachines_automatic_stop_reasin_morder_zero.SelectedItem, TextToValue).value
                If automatic_stop_reason_morder_zero = "<none>" Then automatic_stop_reason_morder_zero = "none"
            Catch ex As Exception
                automatic_stop_reason_morder_zero = "none"
            End Try

            Try
                minimum_machine_run_time = Convert.ToInt32(seMinimum_machne_tun_time.Value)
                If minimum_machine_run_time < 0 Then minimum_machine_run_time = 0
            Catch ex As Exception
                minimum_machine_run_time = 0
            End Try

            Try
                double_oee_green_limit = Convert.ToDouble(seOee_green_limit.Value)
                If double_oee_green_limit < 0 Then double_oee_green_limit = 0
            Catch ex As Exception
                double_oee_green_limit = 0
            End Try

            Dim double_oee_green_limit_str = CStr(double_oee_green_limit)
            double_oee_green_limit_str = double_oee_green_limit_str.Replace(",", ".")


            Try
                double_oee_yellow_limit = Convert.ToDouble(seOee_yellow_limit.Value)
                If double_oee_yellow_limit < 0 Then double_oee_yellow_limit = 0
            Catch ex As Exception
                double_oee_yellow_limit = 0
            End Try

            Dim double_oee_yellow_limit_str = CStr(double_oee_yellow_limit)
            double_oee_yellow_limit_str = double_oee_yellow_limit_str.Replace(",", ".")


            Try
                startCycleTime = Convert.ToDouble(seMachine_start_cycle_time.Value)
                If startCycleTime < 0 Then startCycleTime = 0

            Catch ex As Exception
                startCycleTime = 0
            End Try

            Dim startCycleTime_str = CStr(startCycleTime)
            startCycleTime_str = startCycleTime_str.Replace(",", ".")


            Try
                iDeletePlanning = IIf(IsNumeric(txtPlanned_order_delete_percent.Text), CInt(txtPlanned_order_delete_percent.Text), 90)
                iDeletePlanning = IIf(iDeletePlanning > 90, 90, iDeletePlanning)
            Catch ex As Exception
                iDeletePlanning = 90
            End Try

            Try
                singlePalletCycleTime = StringToDouble(txtMachine_cycle_time_seconds.Text)
            Catch ex As Exception
                singlePalletCycleTime = 1
            End Try

            Try
                numRunImg = TryCast(cmbRun_image.SelectedItem, TextToValue).value
            Catch ex As Exception
                numRunImg = -1
            End Try

            Try
                run_image_no_2 = TryCast(cmbRun_image_2.SelectedItem, TextToValue).value
            Catch ex As Exception
                run_image_no_2 = -1
            End Try

            'machine_line parent
            Dim machine_line_no As String
            Try
                machine_line_no = TryCast(cmbAdmin_machines_machine_line.SelectedItem, TextToValue).value
                If machine_line_no = "<none>" Then machine_line_no = "-1"
            Catch ex As Exception
                machine_line_no = "-1"
            End Try

            Dim machine_line_parent As String
            If cbxAdmin_machines_line_enable_mother.Checked = True Then
                machine_line_parent = "yes"
            Else
                machine_line_parent = "no"
            End If

            Try
                double_performance_deviation_minutes = IIf(IsNumeric(txtAdmin_machines_PD_interval.Text), StringToDouble(txtAdmin_machines_PD_interval.Text), 0)
            Catch ex As Exception
                double_performance_deviation_minutes = 0
            End Try

            Try
                int_performance_minimum_timeframe = IIf(IsNumeric(txtAdmin_machines_PD_min_run_to_calc_min.Text), StringToDouble(txtAdmin_machines_PD_min_run_to_calc_min.Text), 0)
            Catch ex As Exception
                int_performance_minimum_timeframe = 0
            End Try

            Try
                int_performance_gain_percent = IIf(IsNumeric(txtAdmin_machines_PD_performance_gain_percent.Text), StringToDouble(txtAdmin_machines_PD_performance_gain_percent.Text), 0)
            Catch ex As Exception
                int_performance_gain_percent = 0
            End Try

            Try
                int_performance_loss_percent = IIf(IsNumeric(txtAdmin_machines_PD_performance_loss_percent.Text), StringToDouble(txtAdmin_machines_PD_performance_loss_percent.Text), 0)
            Catch ex As Exception
                int_performance_loss_percent = 0
            End Try

            axpConfigurationNote = Replace(meMachine_machine_configuration_note.Text, "'", "''")

            axpManufacture = Replace(txtMachine_manufacture.Text, "'", "''")
            axpMachineType = Replace(txtMachine_type.Text, "'", "''")
            axpSize = Replace(txtMachine_size.Text, "'", "''")

            Try
                multiple_machines_on_card_no = IIf(chkMultiple_machines_on_card_no.CheckState = CheckState.Checked, 1, 0)
            Catch ex As Exception
                multiple_machines_on_card_no = 0
            End Try

            If cbxCorrect_runtime_at_machinestart.Checked Then
                auto_correct_runtime_at_machinestart = True
            End If

            If cbxReport_qty_alternate_unit.Checked Then
                bool_report_qty_alternth_unit_active = True
            Else
                bool_report_qty_alternth_unit_active = False
            End If

            line_position = Convert.ToInt32(seMachine_line_position.Value)

            use_machine_blocking = cbxMachine_setting_use_machine_blocking.Checked
            box_ip_address = Replace(tbxMachine_settings_box_type_ip_adress.Text, "'", "''")
            str_cadas_counter_field = Replace(tbxMachine_settings_cadas_counter_field.Text, "'", "''")
            str_cadas_db_name = Replace(tbxMachine_settings_cadas_db_name.Text, "'", "''")
            str_cadas_table_name = Replace(tbxMachine_settings_cadas_table_name.Text, "'", "''")
            str_cadas_time_field = Replace(tbxMachine_settings_cadas_time_field.Text, "'", "''")

            Try
                str_etouch_parameters_template = IIf(cbxMachines_parameters6_template_eTouch_parameters.SelectedItem.ToString() <> tlFensavo.Tl(6325), CType(cbxMachines_parameters6_template_eTouch_parameters.SelectedItem, TextToValue).value.ToString(), "")
            Catch : str_etouch_parameters_template = "" : End Try
            Try
                str_scrap_reason_template = IIf(cbxMachines_parameters6_template_scrap_reasons.SelectedItem.ToString() <> tlFensavo.Tl(6325), CType(cbxMachines_parameters6_template_scrap_reasons.SelectedItem, TextToValue).value.ToString(), "")
            Catch : str_scrap_reason_template = "" : End Try
            Try
                str_special_function_template = IIf(cbxMachines_parameters6_template_special_functions.SelectedItem.ToString() <> tlFensavo.Tl(6325), CType(cbxMachines_parameters6_template_special_functions.SelectedItem, TextToValue).value.ToString(), "")
            Catch : str_special_function_template = "" : End Try
            Try
                str_stop_reason_template = IIf(cbxMachines_parameters6_template_stop_reasons.SelectedItem.ToString() <> tlFensavo.Tl(6325), CType(cbxMachines_parameters6_template_stop_reasons.SelectedItem, TextToValue).value.ToString(), "")

            Catch : str_stop_reason_template = "" : End Try


            Try
                double_autoscrap_percent = StringToDouble(tbxMachines_automatic_scrap_percent.Text)
            Catch ex As Exception
                double_autoscrap_percent = 0
            End Try

            Try
                int_weight_time_interval = Convert.ToInt32(seWeightTimeInterval.Value)


                int_total_weight_process_value = slueTotal_weight_process_value.EditValue
                If int_total_weight_process_value = 0 Then int_total_weight_process_value = -1

                int_unit_weight_process_value = slueUnit_weight_process_value.EditValue
                If int_unit_weight_process_value = 0 Then int_unit_weight_process_value = -1

                int_scrap_weight_process_value = slueScrap_weight_process_value.EditValue
                If int_scrap_weight_process_value = 0 Then int_scrap_weight_process_value = -1

            Catch ex As Exception
                int_weight_time_interval = 0
                int_total_weight_process_value = -1
                int_unit_weight_process_value = -1
                int_scrap_weight_process_value = -1
            End Try


            Dim bool_report_pallet_qty_in_alternth_unit_active As Boolean = False
            Try
                bool_report_pallet_qty_in_alternth_unit_active = cbeReport_pallet_quantity_in_alternative_unit.Checked
            Catch ex As Exception
                bool_report_pallet_qty_in_alternth_unit_active = False
            End Try

            Dim int_resourceType = 0
            Try
                int_resourceType = TryCast(cmbMachine_resource_type.SelectedItem, TextToValue).value
            Catch ex As Exception
                int_resourceType = 0
            End Try

            Dim int_planningResource = ""
            Try
                int_planningResource = TryCast(cmbMachine_planning_resource.SelectedItem, TextToValue).value
            Catch ex As Exception
                int_planningResource = ""
            End Try

            Try
                bool_exclude_qty_from_erp_reporting = cbxMachine_exclude_qty_from_erp_reporting.Checked
                bool_exclude_man_time_from_erp_reporting = cbxMachine_exclude_man_time_from_erp_reporting.Checked
                bool_exclude_machine_time_from_erp_reporting = cbxMachine_exclude_machine_time_from_erp_reporting.Checked
            Catch ex As Exception
                bool_exclude_qty_from_erp_reporting = False
                bool_exclude_man_time_from_erp_reporting = False
                bool_exclude_machine_time_from_erp_reporting = False
            End Try

            auto_scrap_code_setup = ""
            Try
                auto_scrap_code_setup = TryCast(cmbMachine_auto_scrap_code_setup_time.SelectedItem, TextToValue).value
                If auto_scrap_code_setup = tlFensavo.Tl(580) Or auto_scrap_code_setup = "-" Or auto_scrap_code_setup = "<none>" Then
                    auto_scrap_code_setup = ""
                End If
            Catch ex As Exception
                auto_scrap_code_setup = ""
            End Try

            Try
                maintenance_object_id = txtMaintenance_ID.Text
            Catch ex As Exception
                maintenance_object_id = 0
            End Try

            If create_new Then

                strSQL = "insert into object_machines (company_id, object_no, object_description, department, category, zone, site, shift_calendar, erp_connected, order_qty_calc, stop_reason_category, bar_green_limit, bar_yellow_limit, cycle_recalc_factor, cycle_recalc_unit, EE_target, q_target, scrap_reason_category, divide_cycle_factor, automatic_order_restart, show_warning_order_ready, min_stop_time_for_coding, checklist_id, cycle2_recalc_factor, cycle2_recalc_unit, cycle_calculate_method, ip_address, log_book_enable, erp_connection_type, manual_machine, cycle_time_unit, scrap_alarm_percent, box_type, terminal_type, terminal_ip_address, max_cycle_time, block_status0, block_status1, block_status2, smart_calc_add_percent, fixed_stop_add_time, multi_order_func, use_smart_calc_add, use_core_process, use_other_core_process, max_other_core_process_time, core_delay_before_stop, other_core_delay_before_stop, location_port1, location_port2, location_port3, location_port4, location_port5, location_port6, location_port7, location_port8, location_port9, location_port10, location_port11, location_port12, location_port13, location_port14, location_port15, location_port_enabled, core_process_value, core_process_port, direct_qty_save, remap_machine0, remap_machine1, remap_machine2, remap_machine3, remap_machine4, remap_machine5, remap_machine6, remap_machine7, remap_port0, remap_port1, remap_port2, remap_port3, remap_port4, remap_port5, remap_port6, remap_port7, use_remappning, erp_resource, q_yellow_limit, q_green_limit, speed_deviation_yellow_limit, speed_deviation_green_limit, tool_counter, auto_scrap_code, auto_scrap_io, speed_over_100, full_count_65535, box_max_counter, use_io_io_diff_scrap, erp_reporting_resource, show_description, cycle3_recalc_factor, auto_scrap_c2, auto_scrap_c3, auto_scrap_code_c3, auto_scrap_code_c2, planned_unit_time_recalc_factor, automatic_stop_reason, reset_stop_reason_code,  color_running, color_stopped, color_off, statistical_value1_type, statistical_value2_type, statistical_value3_type, sumc1c4_to_cycles, force_cavities_to, machine_capacity_factor, calculate_on_tool_count, validate_ignore_auto_stop_reason, validate_ignore_auto_stop_reason_port, validate_ignore_auto_stop_reason_port_value, stop_reason_autocode, picking_location_erp, bol_counter2_scrap_as_qty, block_status_order_full, day_break_time, week_start_day, machine_active, opc_item_for_cycle_time, force_stop_io, automatic_stop_reason_morder_zero, minimum_machine_run_time, oee_green_limit, oee_yellow_limit, start_cycle_time, auto_scrap_c4, auto_scrap_code_c4, cycle4_recalc_factor, my_cycles_from_c2, delete_planning_percent, machine_cycle_time_seconds, run_image, mac_address, bol_counter3_scrap_as_qty, bol_counter4_scrap_as_qty, enable_performance_deviation, performance_deviation_minutes, performance_minimum_timeframe, performance_loss_percent, performance_gain_percent, man_machine_wo_man, manufacture, machine_type, machine_size, machine_configuration_note, run_image_2, line_no, parent, multiple_machines_on_card_no, auto_correct_runtime_at_machinestart, report_qty_alternate_unit, line_position, box_ip_address, use_machine_blocking, cadas_db_name, cadas_table_name, cadas_time_field, cadas_counter_field, machine_io_io_scrap, template_machine_scrap_reasons, template_machine_special_functions, template_machine_stop_reasons, auto_scrap_percent, template_machine_etouch_parameters, remaining_pallet_warning, weight_time_interval, total_weight_process_value, unit_weight_process_value, report_pallet_qty_alternative_unit, resource_type, planning_resource, scrap_weight_process_value, exclude_qty_from_erp_reporting, exclude_machine_time_from_erp_reporting, exclude_man_time_from_erp_reporting, auto_scrap_code_setup, maintenance_object_id  ) " & vbNewLine
                strSQL = strSQL & "values ('" & StrCompany_id &
                    "', '" & Replace(machine_no, "'", "''") &
                    "', '" & name &
                    "', '" & strMachine_department &
                    "', '" & strMachine_category &
                    "', '" & strMachine_zone &
                    "', '" & strMachine_site &
                    "', " & intShift_calendar_id &
                    ", '" & erp_connected_txt &
                    "', " & order_qty_calc &
                    ", '" & strStop_reason_category &
                    "', " & DoubleToString(dblGreen_limit) &
                    ", " & DoubleToString(dblYellow_limit) &
                    ", " & DoubleToString(dblCycle_recalc_factor) &
                    ", '" & strCycle_recalc_unit &
                    "', " & DoubleToString(double_EE_target) &
                    ", " & DoubleToString(double_q_target) &
                    ", '" & strScrap_reason_category &
                    "', " & DoubleToString(dblDivide_cycle_time) &
                    ", '" & bolAutomatic_order_restart &
                    "', '" & bolShow_warning_order_ready &
                    "', " & intMin_stop_time_for_coding &
                    ", '" & strChecklist_id &
                    "', " & DoubleToString(dblCycle2_factor) &
                    ", '" & strCycle2_recalc_unit &
                    "', '" & calculate_method &
                    "', '" & ip_address &
                    "', '" & bolLog_book_enable &
                    "', '" & erp_connection_type &
                    "', '" & bolManual_machine &
                    "', '" & strCycle_time_unit &
                    "'," & intScrap_percent_limit &
                    ", '" & strBox_type &
                    "', '" & terminal_type &
                    "', '" & terminal_ip_address &
                    "', " & DoubleToString(dblCoreProcessTime) &
                    ", '" & block_status0 &
                    "', '" & block_status1 &
                    "', '" & block_status2 &
                    "', " & DoubleToString(dblSmart_calc_add_percent) &
                    ", " & DoubleToString(dblFixed_stop_add_time) &
                    ", '" & multi_order_func &
                    "', '" & use_smart_calc_add &
                    "', '" & use_core_process &
                    "', '" & use_other_core_process &
                    "', " & DoubleToString(max_other_core_process_time) &
                    " , " & DoubleToString(core_delay_before_stop) &
                    ", '" & strOther_core_delay_before_stop &
                    "', '" & strLocation_port1 &
                    "', '" & strLocation_port2 &
                    "', '" & strLocation_port3 &
                    "', '" & strLocation_port4 &
                    "', '" & strLocation_port5 &
                    "', '" & strLocation_port6 &
                    "', '" & strLocation_port7 &
                    "', '" & strLocation_port8 &
                    "', '" & strLocation_port9 &
                    "', '" & strLocation_port10 &
                    "', '" & strLocation_port11 &
                    "', '" & strLocation_port12 &
                    "', '" & strLocation_port13 &
                    "', '" & strLocation_port14 &
                    "', '" & strLocation_port15 &
                    "', '" & bolLocation_port_enabled &
                    "', '" & strCore_process_value &
                    "', '" & strCore_process_port &
                    "', '" & bolDirect_qty_save &
                    "', '" & strRemap_machine0 &
                    "', '" & strRemap_machine1 &
                    "', '" & strRemap_machine2 &
                    "', '" & strRemap_machine3 &
                    "', '" & strRemap_machine4 &
                    "', '" & strRemap_machine5 &
                    "', '" & strRemap_machine6 &
                    "', '" & strRemap_machine7 &
                    "', '" & strRemap_port0 &
                    "', '" & strRemap_port1 &
                    "', '" & strRemap_port2 &
                    "', '" & strRemap_port3 &
                    "', '" & strRemap_port4 &
                    "', '" & strRemap_port5 &
                    "', '" & strRemap_port6 &
                    "', '" & strRemap_port7 &
                    "', '" & bolUse_remappning &
                    "', '" & strErp_resource &
                    "', '" & DoubleToString(dblYellow_limit_q) &
                    "', '" & DoubleToString(dblGreen_limit_q) &
                    "', '" & DoubleToString(dblYellow_limit_speed) &
                    "', '" & DoubleToString(dblGreen_limit_speed) &
                    "', '" & bolActivate_tool_counter &
                    "', '" & autoscrapcode &
                    "', " & auto_scrap_code_io &
                    ", '" & bolShow_speed_over_100 &
                    "', '" & full_count_65535 &
                    "', " & box_max_counter &
                    ", '" & bol_io_io_diff_autoscrap &
                    "', '" & erp_reporting_resource &
                    "', '" & bol_show_description &
                    "', " & DoubleToString(dbl_cycle3_factor) & ", " & IIf(bol_activate_autoscrap_c2, 1, 0) & ", " & IIf(bol_activate_autoscrap_c3, 1, 0) &
                    ", '" & auto_scrap_code_c3 & "', '" & auto_scrap_code_c2 &
                    "', " & Replace(speed_unit_recalc_factor, ",", ".") &
                    ", '" & automatic_stop_reason &
                    "', '" & reset_stop_reason_code &
                    "', '" & running_color &
                    "', '" & stopped_color &
                    "', '" & off_color &
                    "', " & stat_value1_type &
                    ", " & stat_value2_type &
                    ", " & stat_value3_type &
                    ", " & c1c4_to_cycles &
                    "," & str_force_cavities_to &
                    ", " & str_capacical_factor &
                    ", " & check_on_tool_count &
                    "," & bol_validate_ignore_auto_stop_reason &
                    ", " & bol_validate_ignore_auto_stop_reason_port &
                    ", " & bol_validate_ignore_auto_stop_reason_port_value &
                    ",'" & stop_reason_autocode &
                    "', '" & picking_location_erp &
                    "', " & IIf(bol_counter2_scrap_as_qty, 1, 0) &
                    ", '" & IIf(bol_block_status_order_full, 1, 0) &
                    "', '" & break_time &
                    "', '" & week_start_day &
                    "', " & bol_active_machine &
                    ", '" & opc_item_for_cycle_time &
                    "', '" & force_stop_io &
                    "', '" & automatic_stop_reason_morder_zero &
                    "', " & minimum_machine_run_time &
                    ", " & double_oee_green_limit_str &
                    ", " & double_oee_yellow_limit_str &
                    ", " & startCycleTime_str &
                    ", " & IIf(bol_activate_autoscrap_c4, 1, 0) & ", '" & auto_scrap_code_c4 & "', " & DoubleToString(dbl_cycle4_factor) &
                    ", '" & bolMy_cycles_from_c2.ToString() &
                    "', " & iDeletePlanning.ToString().Replace(",", ".") &
                    ", " & singlePalletCycleTime.ToString().Replace(",", ".") &
                    ", " & numRunImg &
                    ", '" & Replace(str_mac_address, "'", "''") &
                    "', " & IIf(Me.cbxCount_scrap_as_qty_C3.CheckState = CheckState.Checked, "1", "0") &
                    ", " & IIf(Me.cbxCount_scrap_as_qty_C4.CheckState = CheckState.Checked, "1", "0") &
                    ", " & IIf(Me.cbxAdmin_machines_PD_enable_performance_deviation.CheckState = CheckState.Checked, "1", "0") &
                    ", " & DoubleToString(double_performance_deviation_minutes).ToString() &
                    ", " & IntegerToString(int_performance_minimum_timeframe, -1).ToString() &
                    ", " & IntegerToString(int_performance_loss_percent, -1) &
                    ", " & IntegerToString(int_performance_gain_percent, -1) &
                    ", " & IIf(manualMachineWithoutManTime, "1", "0") &
                    ", '" & axpManufacture &
                    "', '" & axpMachineType &
                    "', '" & axpSize &
                    "', '" & axpConfigurationNote &
                    "', '" & run_image_no_2 &
                    "', " & IIf(machine_line_no = "-1", "NULL", "'" & machine_line_no & "'") &
                    ", '" & machine_line_parent &
                    "', " & multiple_machines_on_card_no.ToString() &
                    ", '" & auto_correct_runtime_at_machinestart &
                    "', '" & bool_report_qty_alternth_unit_active &
                    "', " & line_position &
                    ", '" & box_ip_address &
                    "', " & IIf(use_machine_blocking, "1", "0") &
                    ", '" & str_cadas_db_name &
                    "', '" & str_cadas_table_name &
                    "', '" & str_cadas_time_field &
                    "', '" & str_cadas_counter_field &
                    "', '" & io_io_diff_autoscrap_machine_no &
                    "', '" & str_scrap_reason_template &
                    "', '" & str_special_function_template &
                    "', '" & str_stop_reason_template &
                    "', " & DoubleToString(double_autoscrap_percent) &
                    ", '" & str_etouch_parameters_template &
                    "', " & remainingPalletWarning.ToString() &
                    ", " & int_weight_time_interval &
                    ", " & IIf(int_total_weight_process_value = -1, "Null", int_total_weight_process_value) &
                    ", " & IIf(int_unit_weight_process_value = -1, "null", int_unit_weight_process_value) &
                    ", " & IIf(bool_report_pallet_qty_in_alternth_unit_active, "1", "0") &
                    ", " & int_resourceType &
                    ", '" & int_planningResource &
                    "', " & IIf(int_scrap_weight_process_value = -1, "null", int_scrap_weight_process_value) &
                    ", " & IIf(bool_exclude_qty_from_erp_reporting, "1", "0") &
                    ", " & IIf(bool_exclude_machine_time_from_erp_reporting, "1", "0") &
                    ", " & IIf(bool_exclude_man_time_from_erp_reporting, "1", "0") &
                    ", '" & auto_scrap_code_setup &
                    "'," & maintenance_object_id &
                    ")"


            Else

                strSQL = "update object_machines " &
                    "Set object_no = '" & Replace(machine_no, "'", "''") &
                    "', object_description = '" & name &
                    "', department = '" & strMachine_department &
                    "', category = '" & strMachine_category &
                    "', zone = '" & strMachine_zone &
                    "', site = '" & strMachine_site &
                    "', shift_calendar = " & intShift_calendar_id &
                    ", erp_connected = '" & erp_connected_txt &
                    "', order_qty_calc = " & order_qty_calc &
                    ", stop_reason_category = '" & strStop_reason_category &
                    "', bar_green_limit = " & DoubleToString(dblGreen_limit) &
                    ", bar_yellow_limit = " & DoubleToString(dblYellow_limit) &
                    ", cycle_recalc_factor = " & DoubleToString(dblCycle_recalc_factor) &
                    ", cycle_recalc_unit = '" & strCycle_recalc_unit &
                    "', EE_target = " & DoubleToString(double_EE_target) &
                    ", q_target = " & DoubleToString(double_q_target) &
                    ", scrap_reason_category = '" & strScrap_reason_category &
                    "', divide_cycle_factor = " & DoubleToString(dblDivide_cycle_time) &
                    ", automatic_order_restart = '" & bolAutomatic_order_restart &
                    "', show_warning_order_ready = '" & bolShow_warning_order_ready &
                    "', min_stop_time_for_coding = " & intMin_stop_time_for_coding &
                    ", checklist_id = '" & strChecklist_id &
                    "', cycle2_recalc_factor = " & DoubleToString(dblCycle2_factor) &
                    ", cycle2_recalc_unit = '" & strCycle2_recalc_unit &
                    "', cycle_calculate_method = '" & calculate_method &
                    "', ip_address = '" & ip_address &
                    "', log_book_enable = '" & bolLog_book_enable &
                    "', erp_connection_type = '" & erp_connection_type &
                    "', manual_machine = '" & bolManual_machine &
                    "', cycle_time_unit = '" & strCycle_time_unit &
                    "', scrap_alarm_percent = " & intScrap_percent_limit &
                    ", box_type = '" & strBox_type &
                    "', terminal_type = '" & terminal_type &
                    "', terminal_ip_address = '" & terminal_ip_address &
                    "', max_cycle_time =" & DoubleToString(dblCoreProcessTime) &
                    ", block_status0 = '" & block_status0 &
                    "', block_status1 = '" & block_status1 &
                    "', block_status2 = '" & block_status2 &
                    "', smart_calc_add_percent = " & DoubleToString(dblSmart_calc_add_percent) &
                    ", fixed_stop_add_time = " & DoubleToString(dblFixed_stop_add_time) &
                    ", multi_order_func = '" & multi_order_func &
                    "', use_smart_calc_add = '" & use_smart_calc_add &
                    "', use_core_process = '" & use_core_process &
                    "', use_other_core_process = '" & use_other_core_process &
                    "', max_other_core_process_time = " & DoubleToString(max_other_core_process_time) &
                    ", core_delay_before_stop = " & DoubleToString(core_delay_before_stop) &
                    ", other_core_delay_before_stop = '" & strOther_core_delay_before_stop &
                    "', location_port1 = '" & strLocation_port1 &
                    "', location_port2 = '" & strLocation_port2 &
                    "', location_port3 = '" & strLocation_port3 &
                    "', location_port4 = '" & strLocation_port4 &
                    "', location_port5 = '" & strLocation_port5 &
                    "', location_port6 = '" & strLocation_port6 &
                    "', location_port7 = '" & strLocation_port7 &
                    "', location_port8 = '" & strLocation_port8 &
                    "', location_port9 = '" & strLocation_port9 &
                    "', location_port10 = '" & strLocation_port10 &
                    "', location_port11 = '" & strLocation_port11 &
                    "', location_port12 = '" & strLocation_port12 &
                    "', location_port13 = '" & strLocation_port13 &
                    "', location_port14 = '" & strLocation_port14 &
                    "', location_port15 = '" & strLocation_port15 &
                    "', location_port_enabled = '" & bolLocation_port_enabled &
                    "', core_process_value = '" & strCore_process_value &
                    "', core_process_port = '" & strCore_process_port &
                    "', direct_qty_save = '" & bolDirect_qty_save &
                    "', remap_machine0 = '" & strRemap_machine0 &
                    "', remap_machine1 = '" & strRemap_machine1 &
                    "', remap_machine2 = '" & strRemap_machine2 &
                    "', remap_machine3 = '" & strRemap_machine3 &
                    "', remap_machine4 = '" & strRemap_machine4 &
                    "', remap_machine5 = '" & strRemap_machine5 &
                    "', remap_machine6 = '" & strRemap_machine6 &
                    "', remap_machine7 = '" & strRemap_machine7 &
                    "', remap_port0 = '" & strRemap_port0 &
                    "', remap_port1 = '" & strRemap_port1 &
                    "', remap_port2 = '" & strRemap_port2 &
                    "', remap_port3 = '" & strRemap_port3 &
                    "', remap_port4 = '" & strRemap_port4 &
                    "', remap_port5 = '" & strRemap_port5 &
                    "', remap_port6 = '" & strRemap_port6 &
                    "', remap_port7 = '" & strRemap_port7 &
                    "', use_remappning = '" & bolUse_remappning &
                    "', erp_resource = '" & strErp_resource &
                    "', q_yellow_limit = '" & DoubleToString(dblYellow_limit_q) &
                    "', q_green_limit = '" & DoubleToString(dblGreen_limit_q) &
                    "', speed_deviation_yellow_limit = '" & DoubleToString(dblYellow_limit_speed) &
                    "', speed_deviation_green_limit = '" & DoubleToString(dblGreen_limit_speed) &
                    "', tool_counter = '" & bolActivate_tool_counter &
                    "', auto_scrap_code = '" & autoscrapcode &
                    "', auto_scrap_io = " & auto_scrap_code_io &
                    ", speed_over_100 = '" & bolShow_speed_over_100 &
                    "', full_count_65535 = '" & full_count_65535 &
                    "', box_max_counter = " & box_max_counter &
                    ", use_io_io_diff_scrap = '" & bol_io_io_diff_autoscrap &
                    "', erp_reporting_resource = '" & erp_reporting_resource &
                    "', show_description = '" & bol_show_description &
                    "', cycle3_recalc_factor = " & DoubleToString(dbl_cycle3_factor) & ", auto_scrap_c3 = " & IIf(bol_activate_autoscrap_c3, 1, 0) & ", auto_scrap_c2 = " & IIf(bol_activate_autoscrap_c2, 1, 0) & ", auto_scrap_code_c3 = '" & auto_scrap_code_c3 & "', auto_scrap_code_c2 = '" & auto_scrap_code_c2 &
                    "', planned_unit_time_recalc_factor = " & Replace(speed_unit_recalc_factor, ",", ".") &
                    ", automatic_stop_reason = '" & automatic_stop_reason &
                    "', reset_stop_reason_code = '" & reset_stop_reason_code &
                    "', color_running = '" & running_color &
                    "', color_stopped = '" & stopped_color &
                    "', color_off = '" & off_color &
                    "', statistical_value1_type = " & stat_value1_type &
                    ", statistical_value2_type = " & stat_value2_type &
                    ", statistical_value3_type =" & stat_value3_type &
                    ", sumc1c4_to_cycles = " & c1c4_to_cycles &
                    ", force_cavities_to = " & str_force_cavities_to &
                    ", machine_capacity_factor = " & str_capacical_factor &
                    ", calculate_on_tool_count = " & check_on_tool_count &
                    ", validate_ignore_auto_stop_reason = " & bol_validate_ignore_auto_stop_reason &
                    ", validate_ignore_auto_stop_reason_port = " & bol_validate_ignore_auto_stop_reason_port &
                    ", validate_ignore_auto_stop_reason_port_value = " & bol_validate_ignore_auto_stop_reason_port_value &
                    ", stop_reason_autocode = '" & stop_reason_autocode &
                    "', picking_location_erp = '" & picking_location_erp &
                    "', bol_counter2_scrap_as_qty = " & IIf(bol_counter2_scrap_as_qty, 1, 0) &
                    ", block_status_order_full = " & IIf(bol_block_status_order_full, 1, 0) &
                    ", week_start_day = '" & week_start_day &
                    "', day_break_time = '" & break_time &
                    "', machine_active = " & bol_active_machine &
                    ", opc_item_for_cycle_time = '" & opc_item_for_cycle_time &
                    "', force_stop_io = '" & force_stop_io &
                    "', automatic_stop_reason_morder_zero = '" & automatic_stop_reason_morder_zero &
                    "', minimum_machine_run_time = " & minimum_machine_run_time &
                    ", oee_green_limit = " & double_oee_green_limit_str &
                    ", oee_yellow_limit = " & double_oee_yellow_limit_str &
                    ", start_cycle_time = " & startCycleTime_str &
                    ", auto_scrap_c4 = " & IIf(bol_activate_autoscrap_c4, 1, 0) & ", auto_scrap_code_c4 = '" & auto_scrap_code_c4 & "', cycle4_recalc_factor = " & DoubleToString(dbl_cycle4_factor) &
                    ", my_cycles_from_c2 = '" & bolMy_cycles_from_c2.ToString() &
                    "', delete_planning_percent = " & iDeletePlanning.ToString() &
                    ", machine_cycle_time_seconds = " & singlePalletCycleTime.ToString().Replace(",", ".") &
                    ", run_image = " & numRunImg &
                    ", mac_address = '" & Replace(str_mac_address, "'", "''") &
                    "', bol_counter3_scrap_as_qty = " & IIf(cbxCount_scrap_as_qty_C3.CheckState = CheckState.Checked, "1", "0") &
                    ", bol_counter4_scrap_as_qty = " & IIf(cbxCount_scrap_as_qty_C4.CheckState = CheckState.Checked, "1", "0") &
                    ", enable_performance_deviation = " & IIf(cbxAdmin_machines_PD_enable_performance_deviation.CheckState = CheckState.Checked, "1", "0") &
                    ", performance_deviation_minutes = " & DoubleToString(double_performance_deviation_minutes).ToString() &
                    ", performance_minimum_timeframe =" & IntegerToString(int_performance_minimum_timeframe, -1).ToString() &
                    ", performance_loss_percent = " & IntegerToString(int_performance_loss_percent, -1) &
                    ", performance_gain_percent =" & IntegerToString(int_performance_gain_percent, -1) &
                    ", man_machine_wo_man = " & IIf(manualMachineWithoutManTime, "1", "0") &
                    ", manufacture = '" & axpManufacture &
                    "', machine_type = '" & axpMachineType &
                    "', machine_size = '" & axpSize &
                    "', machine_configuration_note = '" & axpConfigurationNote &
                    "', run_image_2 = '" & run_image_no_2 &
                    "', line_no = " & IIf(machine_line_no = "-1", "NULL", "'" & machine_line_no & "'") &
                    ", parent = '" & machine_line_parent &
                    "', multiple_machines_on_card_no = " & multiple_machines_on_card_no.ToString() &
                    ", auto_correct_runtime_at_machinestart = '" & auto_correct_runtime_at_machinestart &
                    "', report_qty_alternate_unit = '" & bool_report_qty_alternth_unit_active &
                    "', line_position = " & line_position &
                    ", box_ip_address = '" & box_ip_address &
                    "', use_machine_blocking = " & IIf(use_machine_blocking, "1", "0") &
                    ", cadas_db_name = '" & str_cadas_db_name &
                    "', cadas_table_name = '" & str_cadas_table_name &
                    "', cadas_time_field = '" & str_cadas_time_field &
                    "', cadas_counter_field = '" & str_cadas_counter_field &
                    "', machine_io_io_scrap = '" & io_io_diff_autoscrap_machine_no &
                    "', template_machine_scrap_reasons = '" & str_scrap_reason_template &
                    "', template_machine_special_functions ='" & str_special_function_template &
                    "', template_machine_stop_reasons = '" & str_stop_reason_template &
                    "', auto_scrap_percent = " & DoubleToString(double_autoscrap_percent) &
                    ", template_machine_etouch_parameters = '" & str_etouch_parameters_template &
                    "', remaining_pallet_warning = " & remainingPalletWarning.ToString() &
                    ", weight_time_interval = " & int_weight_time_interval &
                    ", total_weight_process_value = " & IIf(int_total_weight_process_value = -1, "null", int_total_weight_process_value) &
                    ", unit_weight_process_value = " & IIf(int_unit_weight_process_value = -1, "null", int_unit_weight_process_value) &
                    ", report_pallet_qty_alternative_unit = " & IIf(bool_report_pallet_qty_in_alternth_unit_active, "1", "0") &
                    ", resource_type = " & int_resourceType &
                    ", planning_resource = '" & int_planningResource &
                    "', scrap_weight_process_value = " & IIf(int_scrap_weight_process_value = -1, "null", int_scrap_weight_process_value) &
                    ", exclude_qty_from_erp_reporting = " & IIf(bool_exclude_qty_from_erp_reporting, "1", "0") &
                    ", exclude_man_time_from_erp_reporting = " & IIf(bool_exclude_man_time_from_erp_reporting, "1", "0") &
                    ", exclude_machine_time_from_erp_reporting = " & IIf(bool_exclude_machine_time_from_erp_reporting, "1", "0") &
                    ", auto_scrap_code_setup = '" & auto_scrap_code_setup &
                    "', maintenance_object_id = " & maintenance_object_id &
                    " WHERE record_no = " & Me.intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            batch_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            If Len(Trim(General_failure)) > 0 Then
                MsgBox(tlFensavo.Tl(2190) & vbNewLine & General_failure, MsgBoxStyle.Information, "Fensavo Client - Admin")
            End If

            If batch_result <> "OK" Then
                show_three_second_message(tlFensavo.Tl(4064) & vbNewLine & tlFensavo.Tl(2189), Me.ParentForm, Nothing, 3)
                error_number(batch_result)
                logg("Failed saving machine in Admin --> Machines using this SQL : " & strSQL, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key,
                          Now, "", "", intRecord_no, machine_no, "UpdateMachine") Then

                    logg("frmAdmin, UpdateMachine, failed creating event indicating eTouch_parameter-update for machine [" & machine_no & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                End If
            End If

        Catch ex As Exception

            logg("Error save_machine, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_machine", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return batch_result

    End Function

End Class
