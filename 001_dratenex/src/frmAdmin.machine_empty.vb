' Resets the machine editing area of the admin form to a blank state, ready to enter a new machine
' or to drop the current edit. It first clears the stored id of the edited machine and the
' edit-in-progress flag. It then empties text boxes, unchecks check boxes, deselects combo boxes
' and zeroes spin and time editors. A few controls get non-blank defaults instead: two counters
' are set to "0", the 65535 full-count box is checked, the order quantity method is set to a fixed
' item, and some lists pick their first entry when they have one. Any exception is logged and
' reported to Bugsnag rather than passed to the caller, so a failure leaves every control after
' the failing one holding its old value.
Partial Public Class frmAdmin
  Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Takes no arguments and returns nothing. Its whole effect is on the form's fields and
    ''' controls, so a caller that needs a blank editor must call it before filling in or saving a
    ''' machine.
    ''' </summary>
    Private Sub empty_machine()
        Try

            ' These two fields are cleared together, so afterwards no machine id is remembered and
            ' no edit counts as in progress for any code that reads them.
            strEdited_machine_id = ""
            bolEdit_machine_in_progress = False
            ' Setting Text to an empty string blanks what the template boxes show, whatever items
            ' their lists hold.
            cbxMachines_parameters6_template_eTouch_parameters.Text = ""
            cbxMachines_parameters6_template_scrap_reasons.Text = ""
            cbxMachines_parameters6_template_special_functions.Text = ""
            cbxMachines_parameters6_template_stop_reasons.Text = ""
            txtMachine_description.Text = ""
            txtMachine_machine_id.Text = ""
            txtMachine_bar_green_limit.Text = ""
            txtMachine_bar_yellow_limit.Text = ""
            txtMachine_cycle_recalc_factor.Text = ""
            txtMachine_cycle_recalc_unit.Text = ""
            txtMachine_cycle2_recalc_factor.Text = ""
            txtMachine_cycle2_recalc_unit.Text = ""
            txtMachine_EE_target.Text = ""
            txtMachine_quality_target.Text = ""
            txtAdmin_machines_remaining_pallet_warning.Text = ""

            ' SelectedIndex -1 deselects without depending on the list contents, so it also works
            ' on a combo whose list is still empty.
            cmbMachine_calendar.SelectedIndex = -1
            cmbMachine_category.SelectedIndex = -1
            cmbMachine_scrap_category.SelectedIndex = -1
            cmbMachine_department.SelectedIndex = -1
            cmbMachine_site.SelectedIndex = -1
            cmbMachine_zone.SelectedIndex = -1

            cmbMachine_cycle_calculate_method.SelectedIndex = -1
            cbxMachine_erp_connected.Checked = False
            cbxMachine_automatic_order_restart.Checked = False
            cbxMachine_show_warning_order_ready.Checked = False

            txtMachine_divide_cycle_time.Text = ""
            txtMachine_min_stop_time_for_coding.Text = ""
            txtMachine_ip_address.Text = ""
            cbxMachine_log_book_enable.Checked = False
            cmbMachine_erp_connection_type.SelectedIndex = -1
            cbxMachine_manual_machine.Checked = False
            txtMachine_scrap_alarm_percent.Text = ""

            cmbMachine_box_type.SelectedIndex = -1

            cmbMachine_terminal_type.SelectedIndex = -1
            txtMachine_terminal_ip_address.Text = ""

            txtMachine_max_cycle_time.Text = ""

            cmbMachine_block_status0.SelectedIndex = -1
            cmbMachine_block_status1.SelectedIndex = -1
            cmbMachine_block_status2.SelectedIndex = -1

            txtMachine_smart_calc_add_percent.Text = ""
            txtMachine_fixed_stop_add_time.Text = ""
            cmbMachine_multi_order_func.SelectedIndex = -1
            txtMachine_max_other_core_process_time.Text = ""
            txtMachine_core_delay_before_stop.Text = ""
            txtMachine_other_core_delay_before_stop.Text = ""
            txtMachine_core_process_value.Text = ""
            txtMachine_core_process_port.Text = ""
            cbxMachine_use_smart_calc.Checked = False
            cbxMachine_use_core_process.Checked = False
            cbxMachine_use_other_core_process.Checked = False
            cbxMachine_direct_qty_save.Checked = False


            ' All fifteen location port selectors, numbered 1 to 15, are deselected one by one,
            ' and the shared enable box below is unchecked after them.
            cmbMachine_location_port1.SelectedIndex = -1
            cmbMachine_location_port2.SelectedIndex = -1
            cmbMachine_location_port3.SelectedIndex = -1
            cmbMachine_location_port4.SelectedIndex = -1
            cmbMachine_location_port5.SelectedIndex = -1
            cmbMachine_location_port6.SelectedIndex = -1
            cmbMachine_location_port7.SelectedIndex = -1
            cmbMachine_location_port8.SelectedIndex = -1
            cmbMachine_location_port9.SelectedIndex = -1
            cmbMachine_location_port10.SelectedIndex = -1
            cmbMachine_location_port11.SelectedIndex = -1
            cmbMachine_location_port12.SelectedIndex = -1
            cmbMachine_location_port13.SelectedIndex = -1
            cmbMachine_location_port14.SelectedIndex = -1
            cmbMachine_location_port15.SelectedIndex = -1

            cbxMachine_location_port_enabled.Checked = False


            ' Eight remap selectors (0 to 7) and their eight matching port selectors (0 to 7) are
            ' cleared as two parallel groups, followed by the enable box that covers them all.
            cmbMachine_remap0.SelectedIndex = -1
            cmbMachine_remap1.SelectedIndex = -1
            cmbMachine_remap2.SelectedIndex = -1
            cmbMachine_remap3.SelectedIndex = -1
            cmbMachine_remap4.SelectedIndex = -1
            cmbMachine_remap5.SelectedIndex = -1
            cmbMachine_remap6.SelectedIndex = -1
            cmbMachine_remap7.SelectedIndex = -1

            cmbMachine_remap_port0.SelectedIndex = -1
            cmbMachine_remap_port1.SelectedIndex = -1
            cmbMachine_remap_port2.SelectedIndex = -1
            cmbMachine_remap_port3.SelectedIndex = -1
            cmbMachine_remap_port4.SelectedIndex = -1
            cmbMachine_remap_port5.SelectedIndex = -1
            cmbMachine_remap_port6.SelectedIndex = -1
            cmbMachine_remap_port7.SelectedIndex = -1

            cbxMachine_remap_enabled.Checked = False

            txtMachine_erp_resource.Text = ""

            txtMachine_q_green_limit.Text = ""
            txtMachine_q_yellow_limit.Text = ""
            txtMachine_speed_deviation_green_limit.Text = ""
            txtMachine_speed_deviation_yellow_limit.Text = ""
            cbxMachine_tool_counter.Checked = False
            cbxMachines_my_cycles_from_c2.Checked = False
            cmbMachine_auto_scrap_code.SelectedIndex = -1
            ' This field gets "0" instead of an empty string, so it still holds a number after the
            ' reset. The box max counter below is treated the same way.
            txtMachine_auto_scrap_io.Text = "0"
            cbxMachine_speed_over_100.Checked = False
            cbxMachines_use_io_io_diff_scrap.Checked = False
            txtMachine_box_max_counter.Text = "0"
            ' This is the one check box the reset sets to True, so a blank machine starts with the
            ' full 65535 count option on.
            cbxMachine_full_count_65535.Checked = True
            txtMachine_erp_reporting_resource.Text = ""
            cbxMachine_show_description.Checked = False
            ' Setting CheckState to Unchecked has the same visible result as Checked = False for a
            ' two-state box. For a three-state box it also leaves the control in a definite
            ' unchecked state rather than an indeterminate one.
            cbxMachine_activate_autoscrap_c2.CheckState = CheckState.Unchecked
            cbxMachine_activate_autoscrap_c3.Checked = False
            cbxMachine_activate_autoscrap_c4.Checked = False
            txtMachine_cycle3_recalc_factor.Text = ""
            txtMachine_cycle4_recalc_factor.Text = ""
            txtMachine_autoscrapcode_c2.Text = ""
            txtMachine_autoscrapcode_c3.Text = ""
            txtMachine_autoscrapcode_c4.Text = ""
            txtMachine_planned_unit_time_recalc_factor.Text = ""
            cbxSumC1C4_to_cycles.CheckState = CheckState.Unchecked

            txtForce_cavities_to.Text = ""

            txtCapacity_factor.Text = ""
            chkCalc_on_tool_count.CheckState = CheckState.Unchecked
            chxIgnore_activate_ASR.CheckState = CheckState.Unchecked
            txtIO_to_ignore_ASR_function.Text = ""
            txtPortvalue_to_ignore_ASR_function.Text = ""
            cbxShort_stop_autocode.SelectedIndex = -1
            txtMachine_picking_location_erp.Text = ""
            cbxCounter2_as_qty.CheckState = CheckState.Unchecked
            cbxBlock_status_order_full.CheckState = CheckState.Unchecked
            cbxAdmin_machines_active_machine_value.CheckState = CheckState.Unchecked

            cmbMachines_automatic_stop_reasin_morder_zero.SelectedIndex = -1
            ' Spin editors are reset through their numeric Value rather than through Text, so they
            ' show 0 rather than a blank.
            seMinimum_machne_tun_time.Value = 0
            seOee_green_limit.Value = 0
            seOee_yellow_limit.Value = 0
            seMachine_start_cycle_time.Value = 0
            cbxMachine_week_start_day.SelectedIndex = -1
            ' CDate on a time-only string gives a DateTime whose time of day is midnight, so the
            ' break time shows as 00:00:00.
            teMachine_break_time.Time = CDate("00:00:00")
            txtAdmin_machines_opc_item_for_cycle_time.Text = ""
            txtPlanned_order_delete_percent.Text = ""
            txtMachine_cycle_time_seconds.Text = ""
            txtMachine_MAC_address.Text = ""
            cbxCount_scrap_as_qty_C3.CheckState = CheckState.Unchecked
            cbxCount_scrap_as_qty_C4.CheckState = CheckState.Unchecked
            cbxAdmin_machines_PD_enable_performance_deviation.CheckState = CheckState.Unchecked
            txtAdmin_machines_PD_interval.Text = ""
            txtAdmin_machines_PD_min_run_to_calc_min.Text = ""
            txtAdmin_machines_PD_performance_loss_percent.Text = ""
            txtAdmin_machines_PD_performance_gain_percent.Text = ""
            chkManual_machine_without_man.CheckState = CheckState.Unchecked

            txtMachine_manufacture.Text = ""
            txtMachine_type.Text = ""
            txtMachine_size.Text = ""

            ' Index 0 is only valid when the list has items, and setting it on an empty list would
            ' throw and jump to the Catch. The Count check therefore picks the first image when
            ' one exists and falls back to no selection otherwise.
            If cmbRun_image.Items.Count > 0 Then
                cmbRun_image.SelectedIndex = 0
            Else
                cmbRun_image.SelectedIndex = -1
            End If

            If cmbRun_image_2.Items.Count > 0 Then
                cmbRun_image_2.SelectedIndex = 0
            Else
                cmbRun_image_2.SelectedIndex = -1
            End If

            ' The same guard applies here: the first machine line is selected when the list has
            ' any, so a new machine starts on that line rather than on none.
            If cmbAdmin_machines_machine_line.Items.Count > 0 Then
                cmbAdmin_machines_machine_line.SelectedIndex = 0
            Else
                cmbAdmin_machines_machine_line.SelectedIndex = -1
            End If

            meMachine_machine_configuration_note.Text = ""
            cbxAdmin_machines_line_enable_mother.Checked = False
            chkMultiple_machines_on_card_no.CheckState = CheckState.Unchecked

            cmbMachine_cycle_time_unit.SelectedIndex = -1
            cmbMachine_stop_category.SelectedIndex = -1
            cmbMachine_checklist.SelectedIndex = -1
            cmbMachine_automatic_stopreason.SelectedIndex = -1
            cmbMachine_reset_stopreason_code.SelectedIndex = -1
            cmbMachine_color_stopped.SelectedIndex = -1
            cmbMachine_color_off.SelectedIndex = -1
            cmbMachine_color_running.SelectedIndex = -1
            cmbMachine_stat_value_1_type.SelectedIndex = -1
            cmbMachine_stat_value_2_type.SelectedIndex = -1
            cmbMachine_stat_value_3_type.SelectedIndex = -1
            cbxMachines_force_stop_io.SelectedIndex = -1
            ' The default is chosen by its exact display text. The selection therefore depends on
            ' the list holding this exact string, spaces and colon included.
            cmbMachine_order_qty_calc.SelectedItem = "2 : Machine qty + Manual qty"

            cbxCorrect_runtime_at_machinestart.Checked = False
            cbxReport_qty_alternate_unit.Checked = False

            ' The line position starts at 0 like the other spin editors, independent of the
            ' machine line selected above.
            seMachine_line_position.Value = 0

            tbxMachine_settings_box_type_ip_adress.Text = ""
            tbxMachine_settings_cadas_counter_field.Text = ""
            tbxMachine_settings_cadas_db_name.Text = ""
            tbxMachine_settings_cadas_table_name.Text = ""
            tbxMachine_settings_cadas_time_field.Text = ""
            cbxMachine_setting_use_machine_blocking.Checked = False
            tbxMachines_automatic_scrap_percent.Text = ""

            seWeightTimeInterval.Value = 0
            ' These lookup editors are reset through EditValue with -1, the same number used to
            ' deselect the combos, rather than through an index.
            slueTotal_weight_process_value.EditValue = -1
            slueUnit_weight_process_value.EditValue = -1

            slueScrap_weight_process_value.EditValue = -1

            cbeReport_pallet_quantity_in_alternative_unit.Checked = False

            ' The planning resource and resource type lists use the same Count guard as the image
            ' lists, so a new machine defaults to their first entry when one exists.
            If cmbMachine_planning_resource.Items.Count > 0 Then
                cmbMachine_planning_resource.SelectedIndex = 0
            Else
                cmbMachine_planning_resource.SelectedIndex = -1
            End If

            If cmbMachine_resource_type.Items.Count > 0 Then
                cmbMachine_resource_type.SelectedIndex = 0
            Else
                cmbMachine_resource_type.SelectedIndex = -1
            End If

            ' The three ERP exclusion boxes are all unchecked, so by default quantity, machine
            ' time and man time are each left included in ERP reporting.
            cbxMachine_exclude_qty_from_erp_reporting.Checked = False
            cbxMachine_exclude_machine_time_from_erp_reporting.Checked = False
            cbxMachine_exclude_man_time_from_erp_reporting.Checked = False

            cmbMachine_auto_scrap_code_setup_time.SelectedIndex = -1
            txtMaintenance_ID.Text = ""

        Catch ex As Exception
            ' The message names the form and method and adds the exception text. The breadcrumb
            ' and Notify that follow send the same failure to Bugsnag. No error reaches the
            ' caller, which cannot tell a partial reset from a complete one.
            logg("Errors occurred in frmAdmin, empty_machine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - empty_machine", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub


End Class
