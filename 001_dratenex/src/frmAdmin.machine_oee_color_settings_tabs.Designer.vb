Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.lblMachine_stat_value_2_type.TabIndex = 286
        Me.lblMachine_stat_value_2_type.Text = "Stat. value 2 type"
        '
        'cmbMachine_stat_value_1_type
        '
        Me.cmbMachine_stat_value_1_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_stat_value_1_type.FormattingEnabled = True
        Me.cmbMachine_stat_value_1_type.Location = New System.Drawing.Point(494, 80)
        Me.cmbMachine_stat_value_1_type.Name = "cmbMachine_stat_value_1_type"
        Me.cmbMachine_stat_value_1_type.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_stat_value_1_type.TabIndex = 57
        '
        'lblMachine_stat_value_1_type
        '
        Me.lblMachine_stat_value_1_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stat_value_1_type.Location = New System.Drawing.Point(340, 80)
        Me.lblMachine_stat_value_1_type.Name = "lblMachine_stat_value_1_type"
        Me.lblMachine_stat_value_1_type.Size = New System.Drawing.Size(148, 21)
        Me.lblMachine_stat_value_1_type.TabIndex = 284
        Me.lblMachine_stat_value_1_type.Text = "Stat. value 1 type"
        '
        'cmbMachine_color_running
        '
        Me.cmbMachine_color_running.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_color_running.FormattingEnabled = True
        Me.cmbMachine_color_running.Location = New System.Drawing.Point(494, 53)
        Me.cmbMachine_color_running.Name = "cmbMachine_color_running"
        Me.cmbMachine_color_running.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_color_running.TabIndex = 56
        '
        'lblMachine_color_running
        '
        Me.lblMachine_color_running.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_color_running.Location = New System.Drawing.Point(340, 53)
        Me.lblMachine_color_running.Name = "lblMachine_color_running"
        Me.lblMachine_color_running.Size = New System.Drawing.Size(148, 21)
        Me.lblMachine_color_running.TabIndex = 282
        Me.lblMachine_color_running.Text = "Color running state"
        '
        'cmbMachine_color_off
        '
        Me.cmbMachine_color_off.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_color_off.FormattingEnabled = True
        Me.cmbMachine_color_off.Location = New System.Drawing.Point(494, 29)
        Me.cmbMachine_color_off.Name = "cmbMachine_color_off"
        Me.cmbMachine_color_off.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_color_off.TabIndex = 55
        '
        'lblMachine_color_off
        '
        Me.lblMachine_color_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_color_off.Location = New System.Drawing.Point(340, 29)
        Me.lblMachine_color_off.Name = "lblMachine_color_off"
        Me.lblMachine_color_off.Size = New System.Drawing.Size(148, 21)
        Me.lblMachine_color_off.TabIndex = 280
        Me.lblMachine_color_off.Text = "Color off state"
        '
        'cmbMachine_color_stopped
        '
        Me.cmbMachine_color_stopped.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_color_stopped.FormattingEnabled = True
        Me.cmbMachine_color_stopped.Location = New System.Drawing.Point(494, 5)
        Me.cmbMachine_color_stopped.Name = "cmbMachine_color_stopped"
        Me.cmbMachine_color_stopped.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_color_stopped.TabIndex = 54
        '
        'lblMachine_color_stopped
        '
        Me.lblMachine_color_stopped.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_color_stopped.Location = New System.Drawing.Point(340, 5)
        Me.lblMachine_color_stopped.Name = "lblMachine_color_stopped"
        Me.lblMachine_color_stopped.Size = New System.Drawing.Size(148, 19)
        Me.lblMachine_color_stopped.TabIndex = 278
        Me.lblMachine_color_stopped.Text = "Color stopped state"
        '
        'cmbMachine_reset_stopreason_code
        '
        Me.cmbMachine_reset_stopreason_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_reset_stopreason_code.FormattingEnabled = True
        Me.cmbMachine_reset_stopreason_code.Location = New System.Drawing.Point(216, 258)
        Me.cmbMachine_reset_stopreason_code.Name = "cmbMachine_reset_stopreason_code"
        Me.cmbMachine_reset_stopreason_code.Size = New System.Drawing.Size(112, 21)
        Me.cmbMachine_reset_stopreason_code.TabIndex = 53
        '
        'cmbMachine_automatic_stopreason
        '
        Me.cmbMachine_automatic_stopreason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_automatic_stopreason.FormattingEnabled = True
        Me.cmbMachine_automatic_stopreason.Location = New System.Drawing.Point(823, 10)
        Me.cmbMachine_automatic_stopreason.Name = "cmbMachine_automatic_stopreason"
        Me.cmbMachine_automatic_stopreason.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_automatic_stopreason.TabIndex = 64
        '
        'lblReset_stop_reason_code
        '
        Me.lblReset_stop_reason_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReset_stop_reason_code.Location = New System.Drawing.Point(4, 257)
        Me.lblReset_stop_reason_code.Name = "lblReset_stop_reason_code"
        Me.lblReset_stop_reason_code.Size = New System.Drawing.Size(238, 19)
        Me.lblReset_stop_reason_code.TabIndex = 275
        Me.lblReset_stop_reason_code.Text = "Reset stopreason code"
        '
        'lblAutomatic_stop_reason
        '
        Me.lblAutomatic_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutomatic_stop_reason.Location = New System.Drawing.Point(654, 10)
        Me.lblAutomatic_stop_reason.Name = "lblAutomatic_stop_reason"
        Me.lblAutomatic_stop_reason.Size = New System.Drawing.Size(194, 19)
        Me.lblAutomatic_stop_reason.TabIndex = 273
        Me.lblAutomatic_stop_reason.Text = "Automatic stop reason"
        '
        'txtMachine_planned_unit_time_recalc_factor
        '
        Me.txtMachine_planned_unit_time_recalc_factor.Location = New System.Drawing.Point(216, 231)
        Me.txtMachine_planned_unit_time_recalc_factor.MaxLength = 50
        Me.txtMachine_planned_unit_time_recalc_factor.Name = "txtMachine_planned_unit_time_recalc_factor"
        Me.txtMachine_planned_unit_time_recalc_factor.Size = New System.Drawing.Size(112, 21)
        Me.txtMachine_planned_unit_time_recalc_factor.TabIndex = 52
        '
        'lblMachine_planned_unit_time_recalc_factor
        '
        Me.lblMachine_planned_unit_time_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_planned_unit_time_recalc_factor.Location = New System.Drawing.Point(4, 231)
        Me.lblMachine_planned_unit_time_recalc_factor.Name = "lblMachine_planned_unit_time_recalc_factor"
        Me.lblMachine_planned_unit_time_recalc_factor.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_planned_unit_time_recalc_factor.TabIndex = 271
        Me.lblMachine_planned_unit_time_recalc_factor.Text = "Planned unit time recalc factor"
        '
        'cbxMachine_activate_autoscrap_c3
        '
        Me.cbxMachine_activate_autoscrap_c3.AutoSize = True
        Me.cbxMachine_activate_autoscrap_c3.Location = New System.Drawing.Point(216, 134)
        Me.cbxMachine_activate_autoscrap_c3.Name = "cbxMachine_activate_autoscrap_c3"
        Me.cbxMachine_activate_autoscrap_c3.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_activate_autoscrap_c3.TabIndex = 48
        Me.cbxMachine_activate_autoscrap_c3.UseVisualStyleBackColor = True
        '
        'lblMachine_activate_autoscrap_c3
        '
        Me.lblMachine_activate_autoscrap_c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_activate_autoscrap_c3.Location = New System.Drawing.Point(6, 132)
        Me.lblMachine_activate_autoscrap_c3.Name = "lblMachine_activate_autoscrap_c3"
        Me.lblMachine_activate_autoscrap_c3.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_activate_autoscrap_c3.TabIndex = 270
        Me.lblMachine_activate_autoscrap_c3.Text = "Activate autoscrap C3"
        '
        'txtMachine_autoscrapcode_c2
        '
        Me.txtMachine_autoscrapcode_c2.Location = New System.Drawing.Point(216, 107)
        Me.txtMachine_autoscrapcode_c2.MaxLength = 50
        Me.txtMachine_autoscrapcode_c2.Name = "txtMachine_autoscrapcode_c2"
        Me.txtMachine_autoscrapcode_c2.Size = New System.Drawing.Size(112, 21)
        Me.txtMachine_autoscrapcode_c2.TabIndex = 47
        '
        'txtMachine_autoscrapcode_c3
        '
        Me.txtMachine_autoscrapcode_c3.Location = New System.Drawing.Point(216, 156)
        Me.txtMachine_autoscrapcode_c3.MaxLength = 50
        Me.txtMachine_autoscrapcode_c3.Name = "txtMachine_autoscrapcode_c3"
        Me.txtMachine_autoscrapcode_c3.Size = New System.Drawing.Size(112, 21)
        Me.txtMachine_autoscrapcode_c3.TabIndex = 49
        '
        'lblMachine_autoscrapcode_c2
        '
        Me.lblMachine_autoscrapcode_c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_autoscrapcode_c2.Location = New System.Drawing.Point(7, 107)
        Me.lblMachine_autoscrapcode_c2.Name = "lblMachine_autoscrapcode_c2"
        Me.lblMachine_autoscrapcode_c2.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_autoscrapcode_c2.TabIndex = 265
        Me.lblMachine_autoscrapcode_c2.Text = "Autoscrapcode C2"
        '
        'lblMachine_autoscrapcode_c3
        '
        Me.lblMachine_autoscrapcode_c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_autoscrapcode_c3.Location = New System.Drawing.Point(6, 156)
        Me.lblMachine_autoscrapcode_c3.Name = "lblMachine_autoscrapcode_c3"
        Me.lblMachine_autoscrapcode_c3.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_autoscrapcode_c3.TabIndex = 264
        Me.lblMachine_autoscrapcode_c3.Text = "Autoscrapcode C3"
        '
        'cbxMachine_show_description
        '
        Me.cbxMachine_show_description.AutoSize = True
        Me.cbxMachine_show_description.Location = New System.Drawing.Point(216, 58)
        Me.cbxMachine_show_description.Name = "cbxMachine_show_description"
        Me.cbxMachine_show_description.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_show_description.TabIndex = 45
        Me.cbxMachine_show_description.UseVisualStyleBackColor = True
        '
        'lblMachine_show_description
        '
        Me.lblMachine_show_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_show_description.Location = New System.Drawing.Point(7, 56)
        Me.lblMachine_show_description.Name = "lblMachine_show_description"
        Me.lblMachine_show_description.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_show_description.TabIndex = 262
        Me.lblMachine_show_description.Text = "Show description"
        '
        'txtMachine_erp_reporting_resource
        '
        Me.txtMachine_erp_reporting_resource.Location = New System.Drawing.Point(216, 29)
        Me.txtMachine_erp_reporting_resource.MaxLength = 50
        Me.txtMachine_erp_reporting_resource.Name = "txtMachine_erp_reporting_resource"
        Me.txtMachine_erp_reporting_resource.Size = New System.Drawing.Size(112, 21)
        Me.txtMachine_erp_reporting_resource.TabIndex = 44
        '
        'lblMachine_erp_reporting_resource
        '
        Me.lblMachine_erp_reporting_resource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_erp_reporting_resource.Location = New System.Drawing.Point(7, 30)
        Me.lblMachine_erp_reporting_resource.Name = "lblMachine_erp_reporting_resource"
        Me.lblMachine_erp_reporting_resource.Size = New System.Drawing.Size(252, 19)
        Me.lblMachine_erp_reporting_resource.TabIndex = 260
        Me.lblMachine_erp_reporting_resource.Text = "Erp reporting resource"
        '
        'cbxMachine_full_count_65535
        '
        Me.cbxMachine_full_count_65535.AutoSize = True
        Me.cbxMachine_full_count_65535.Location = New System.Drawing.Point(216, 9)
        Me.cbxMachine_full_count_65535.Name = "cbxMachine_full_count_65535"
        Me.cbxMachine_full_count_65535.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_full_count_65535.TabIndex = 43
        Me.cbxMachine_full_count_65535.UseVisualStyleBackColor = True
        '
        'lblMachine_full_count_65535
        '
        Me.lblMachine_full_count_65535.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_full_count_65535.Location = New System.Drawing.Point(7, 7)
        Me.lblMachine_full_count_65535.Name = "lblMachine_full_count_65535"
        Me.lblMachine_full_count_65535.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_full_count_65535.TabIndex = 258
        Me.lblMachine_full_count_65535.Text = "Calculate number when max"
        '
        'btnMachine_stop_reasons
        '
        Me.btnMachine_stop_reasons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_stop_reasons.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMachine_stop_reasons.Location = New System.Drawing.Point(932, 140)
        Me.btnMachine_stop_reasons.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMachine_stop_reasons.Name = "btnMachine_stop_reasons"
        Me.btnMachine_stop_reasons.Size = New System.Drawing.Size(40, 40)
        Me.btnMachine_stop_reasons.TabIndex = 69
        Me.btnMachine_stop_reasons.UseVisualStyleBackColor = True
        Me.btnMachine_stop_reasons.Visible = False
        '
        'tabpMachines_parameters4
        '
        Me.tabpMachines_parameters4.Controls.Add(Me.lblReport_qty_alternate_unit)
        Me.tabpMachines_parameters4.Controls.Add(Me.cbxReport_qty_alternate_unit)
        Me.tabpMachines_parameters4.Controls.Add(Me.cmbRun_image_2)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblRun_image_2)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblRun_image)
        Me.tabpMachines_parameters4.Controls.Add(Me.cmbRun_image)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_cycle_time_seconds)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_cycle_time_seconds)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_bar_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_bar_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_bar_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_bar_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.seOee_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.seOee_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblOee_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblOee_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_speed_deviation_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_speed_deviation_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_q_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_speed_deviation_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_q_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_speed_deviation_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_q_yellow_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtMachine_q_green_limit)
        Me.tabpMachines_parameters4.Controls.Add(Me.seMachine_start_cycle_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_start_cycle_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.seMinimum_machne_tun_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMinimum_machine_run_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.cmbMachines_automatic_stop_reasin_morder_zero)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachines_automatic_stop_reason_morder_zero)
        Me.tabpMachines_parameters4.Controls.Add(Me.cbxMachines_force_stop_io)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachines_force_stop_io)
        Me.tabpMachines_parameters4.Controls.Add(Me.txtAdmin_machines_opc_item_for_cycle_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblAdmin_machines_opc_item_for_cycle_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.cbxAdmin_machines_active_machine_value)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblAdmin_machines_active_machine)
        Me.tabpMachines_parameters4.Controls.Add(Me.teMachine_break_time)
        Me.tabpMachines_parameters4.Controls.Add(Me.cbxMachine_week_start_day)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_week_start_day)
        Me.tabpMachines_parameters4.Controls.Add(Me.lblMachine_day_break_time)
        Me.tabpMachines_parameters4.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters4.Name = "tabpMachines_parameters4"
        Me.tabpMachines_parameters4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters4.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters4.TabIndex = 5
        Me.tabpMachines_parameters4.Text = "machine_parameters_4"
        Me.tabpMachines_parameters4.UseVisualStyleBackColor = True
        '
        'lblReport_qty_alternate_unit
        '
        Me.lblReport_qty_alternate_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_qty_alternate_unit.Location = New System.Drawing.Point(6, 259)
        Me.lblReport_qty_alternate_unit.Name = "lblReport_qty_alternate_unit"
        Me.lblReport_qty_alternate_unit.Size = New System.Drawing.Size(194, 19)
        Me.lblReport_qty_alternate_unit.TabIndex = 367
        Me.lblReport_qty_alternate_unit.Text = "Report quantity alternate unit"
        '
        'cbxReport_qty_alternate_unit
        '
        Me.cbxReport_qty_alternate_unit.AutoSize = True
        Me.cbxReport_qty_alternate_unit.Location = New System.Drawing.Point(215, 261)
        Me.cbxReport_qty_alternate_unit.Name = "cbxReport_qty_alternate_unit"
        Me.cbxReport_qty_alternate_unit.Size = New System.Drawing.Size(15, 14)
        Me.cbxReport_qty_alternate_unit.TabIndex = 366
        Me.cbxReport_qty_alternate_unit.UseVisualStyleBackColor = True
        '
        'cmbRun_image_2
        '
        Me.cmbRun_image_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRun_image_2.FormattingEnabled = True
        Me.cmbRun_image_2.Location = New System.Drawing.Point(674, 258)
        Me.cmbRun_image_2.Name = "cmbRun_image_2"
        Me.cmbRun_image_2.Size = New System.Drawing.Size(230, 21)
        Me.cmbRun_image_2.TabIndex = 365
        '
        'lblRun_image_2
        '
        Me.lblRun_image_2.AutoSize = True
        Me.lblRun_image_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun_image_2.Location = New System.Drawing.Point(428, 259)
        Me.lblRun_image_2.Name = "lblRun_image_2"
        Me.lblRun_image_2.Size = New System.Drawing.Size(83, 16)
        Me.lblRun_image_2.TabIndex = 364
        Me.lblRun_image_2.Text = "Run image 2"
        '
        'lblRun_image
        '
        Me.lblRun_image.AutoSize = True
        Me.lblRun_image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun_image.Location = New System.Drawing.Point(428, 232)
        Me.lblRun_image.Name = "lblRun_image"
        Me.lblRun_image.Size = New System.Drawing.Size(73, 16)
        Me.lblRun_image.TabIndex = 363
        Me.lblRun_image.Text = "Run image"
        '
        'cmbRun_image
        '
        Me.cmbRun_image.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRun_image.FormattingEnabled = True
        Me.cmbRun_image.Location = New System.Drawing.Point(674, 231)
        Me.cmbRun_image.Name = "cmbRun_image"
        Me.cmbRun_image.Size = New System.Drawing.Size(230, 21)
        Me.cmbRun_image.TabIndex = 362
        '
        'txtMachine_cycle_time_seconds
        '
        Me.txtMachine_cycle_time_seconds.Location = New System.Drawing.Point(215, 229)
        Me.txtMachine_cycle_time_seconds.MaxLength = 100
        Me.txtMachine_cycle_time_seconds.Name = "txtMachine_cycle_time_seconds"
        Me.txtMachine_cycle_time_seconds.Size = New System.Drawing.Size(205, 21)
        Me.txtMachine_cycle_time_seconds.TabIndex = 360
        '
        'lblMachine_cycle_time_seconds
        '
        Me.lblMachine_cycle_time_seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle_time_seconds.Location = New System.Drawing.Point(6, 230)
        Me.lblMachine_cycle_time_seconds.Name = "lblMachine_cycle_time_seconds"
        Me.lblMachine_cycle_time_seconds.Size = New System.Drawing.Size(203, 19)
        Me.lblMachine_cycle_time_seconds.TabIndex = 361
        Me.lblMachine_cycle_time_seconds.Text = "Machine cycletime seconds"
        '
        'lblMachine_bar_green_limit
        '
        Me.lblMachine_bar_green_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_bar_green_limit.Location = New System.Drawing.Point(426, 18)
        Me.lblMachine_bar_green_limit.Name = "lblMachine_bar_green_limit"
        Me.lblMachine_bar_green_limit.Size = New System.Drawing.Size(236, 23)
        Me.lblMachine_bar_green_limit.TabIndex = 358
        Me.lblMachine_bar_green_limit.Text = "Machine Eff green limit"
        '
        'txtMachine_bar_green_limit
        '
        Me.txtMachine_bar_green_limit.Location = New System.Drawing.Point(674, 17)
        Me.txtMachine_bar_green_limit.MaxLength = 11
        Me.txtMachine_bar_green_limit.Name = "txtMachine_bar_green_limit"
        Me.txtMachine_bar_green_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_bar_green_limit.TabIndex = 90
        '
        'txtMachine_bar_yellow_limit
        '
        Me.txtMachine_bar_yellow_limit.Location = New System.Drawing.Point(674, 44)
        Me.txtMachine_bar_yellow_limit.MaxLength = 11
        Me.txtMachine_bar_yellow_limit.Name = "txtMachine_bar_yellow_limit"
        Me.txtMachine_bar_yellow_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_bar_yellow_limit.TabIndex = 91
        '
        'lblMachine_bar_yellow_limit
        '
        Me.lblMachine_bar_yellow_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_bar_yellow_limit.Location = New System.Drawing.Point(426, 43)
        Me.lblMachine_bar_yellow_limit.Name = "lblMachine_bar_yellow_limit"
        Me.lblMachine_bar_yellow_limit.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_bar_yellow_limit.TabIndex = 359
        Me.lblMachine_bar_yellow_limit.Text = "Machine Eff yellow limit"
        '
        'seOee_yellow_limit
        '
        Me.seOee_yellow_limit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seOee_yellow_limit.Location = New System.Drawing.Point(674, 205)
        Me.seOee_yellow_limit.Name = "seOee_yellow_limit"
        Me.seOee_yellow_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seOee_yellow_limit.Properties.EditFormat.FormatString = "#####.#####"
        Me.seOee_yellow_limit.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seOee_yellow_limit.Size = New System.Drawing.Size(230, 20)
        Me.seOee_yellow_limit.TabIndex = 97
        '
        'seOee_green_limit
        '
        Me.seOee_green_limit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seOee_green_limit.Location = New System.Drawing.Point(674, 179)
        Me.seOee_green_limit.Name = "seOee_green_limit"
        Me.seOee_green_limit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seOee_green_limit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.seOee_green_limit.Properties.EditFormat.FormatString = "#####.#####"
        Me.seOee_green_limit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seOee_green_limit.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seOee_green_limit.Size = New System.Drawing.Size(230, 20)
        Me.seOee_green_limit.TabIndex = 96
        '
        'lblOee_yellow_limit
        '
        Me.lblOee_yellow_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOee_yellow_limit.Location = New System.Drawing.Point(426, 206)
        Me.lblOee_yellow_limit.Name = "lblOee_yellow_limit"
        Me.lblOee_yellow_limit.Size = New System.Drawing.Size(183, 19)
        Me.lblOee_yellow_limit.TabIndex = 353
        Me.lblOee_yellow_limit.Text = "OEE yellow limit"
        '
        'lblOee_green_limit
        '
        Me.lblOee_green_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOee_green_limit.Location = New System.Drawing.Point(426, 180)
        Me.lblOee_green_limit.Name = "lblOee_green_limit"
        Me.lblOee_green_limit.Size = New System.Drawing.Size(183, 19)
        Me.lblOee_green_limit.TabIndex = 352
        Me.lblOee_green_limit.Text = "OEE green limit"
        '
        'txtMachine_speed_deviation_green_limit
        '
        Me.txtMachine_speed_deviation_green_limit.Location = New System.Drawing.Point(674, 71)
        Me.txtMachine_speed_deviation_green_limit.MaxLength = 50
        Me.txtMachine_speed_deviation_green_limit.Name = "txtMachine_speed_deviation_green_limit"
        Me.txtMachine_speed_deviation_green_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_speed_deviation_green_limit.TabIndex = 92
        '
        'lblMachine_speed_deviation_green_limit
        '
        Me.lblMachine_speed_deviation_green_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_speed_deviation_green_limit.Location = New System.Drawing.Point(426, 72)
        Me.lblMachine_speed_deviation_green_limit.Name = "lblMachine_speed_deviation_green_limit"
        Me.lblMachine_speed_deviation_green_limit.Size = New System.Drawing.Size(242, 19)
        Me.lblMachine_speed_deviation_green_limit.TabIndex = 350
        Me.lblMachine_speed_deviation_green_limit.Text = "Speed deviation green limit"
        '
        'lblMachine_q_yellow_limit
        '
        Me.lblMachine_q_yellow_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_q_yellow_limit.Location = New System.Drawing.Point(426, 153)
        Me.lblMachine_q_yellow_limit.Name = "lblMachine_q_yellow_limit"
        Me.lblMachine_q_yellow_limit.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_q_yellow_limit.TabIndex = 349
        Me.lblMachine_q_yellow_limit.Text = "Q% yellow limit"
        '
        'lblMachine_speed_deviation_yellow_limit
        '
        Me.lblMachine_speed_deviation_yellow_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_speed_deviation_yellow_limit.Location = New System.Drawing.Point(428, 99)
        Me.lblMachine_speed_deviation_yellow_limit.Name = "lblMachine_speed_deviation_yellow_limit"
        Me.lblMachine_speed_deviation_yellow_limit.Size = New System.Drawing.Size(234, 19)
        Me.lblMachine_speed_deviation_yellow_limit.TabIndex = 351
        Me.lblMachine_speed_deviation_yellow_limit.Text = "Speed deviation yellow limit"
        '
        'lblMachine_q_green_limit
        '
        Me.lblMachine_q_green_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_q_green_limit.Location = New System.Drawing.Point(426, 126)
        Me.lblMachine_q_green_limit.Name = "lblMachine_q_green_limit"
        Me.lblMachine_q_green_limit.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_q_green_limit.TabIndex = 348
        Me.lblMachine_q_green_limit.Text = "Q% green limit"
        '
        'txtMachine_speed_deviation_yellow_limit
        '
        Me.txtMachine_speed_deviation_yellow_limit.Location = New System.Drawing.Point(674, 98)
        Me.txtMachine_speed_deviation_yellow_limit.MaxLength = 50
        Me.txtMachine_speed_deviation_yellow_limit.Name = "txtMachine_speed_deviation_yellow_limit"
        Me.txtMachine_speed_deviation_yellow_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_speed_deviation_yellow_limit.TabIndex = 93
        '
        'txtMachine_q_yellow_limit
        '
        Me.txtMachine_q_yellow_limit.Location = New System.Drawing.Point(674, 152)
        Me.txtMachine_q_yellow_limit.MaxLength = 50
        Me.txtMachine_q_yellow_limit.Name = "txtMachine_q_yellow_limit"
        Me.txtMachine_q_yellow_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_q_yellow_limit.TabIndex = 95
        '
        'txtMachine_q_green_limit
        '
        Me.txtMachine_q_green_limit.Location = New System.Drawing.Point(674, 125)
        Me.txtMachine_q_green_limit.MaxLength = 50
        Me.txtMachine_q_green_limit.Name = "txtMachine_q_green_limit"
        Me.txtMachine_q_green_limit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_q_green_limit.TabIndex = 94
        '
        'seMachine_start_cycle_time
        '
        Me.seMachine_start_cycle_time.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMachine_start_cycle_time.Location = New System.Drawing.Point(215, 204)
        Me.seMachine_start_cycle_time.Name = "seMachine_start_cycle_time"
        Me.seMachine_start_cycle_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMachine_start_cycle_time.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seMachine_start_cycle_time.Size = New System.Drawing.Size(205, 20)
        Me.seMachine_start_cycle_time.TabIndex = 87
        '
        'lblMachine_start_cycle_time
        '
        Me.lblMachine_start_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_start_cycle_time.Location = New System.Drawing.Point(6, 205)
        Me.lblMachine_start_cycle_time.Name = "lblMachine_start_cycle_time"
        Me.lblMachine_start_cycle_time.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_start_cycle_time.TabIndex = 336
        Me.lblMachine_start_cycle_time.Text = "Start cycle time"
        '
        'seMinimum_machne_tun_time
        '
        Me.seMinimum_machne_tun_time.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMinimum_machne_tun_time.Location = New System.Drawing.Point(215, 179)
        Me.seMinimum_machne_tun_time.Name = "seMinimum_machne_tun_time"
        Me.seMinimum_machne_tun_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMinimum_machne_tun_time.Properties.IsFloatValue = False
        Me.seMinimum_machne_tun_time.Properties.Mask.EditMask = "N00"
        Me.seMinimum_machne_tun_time.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seMinimum_machne_tun_time.Size = New System.Drawing.Size(205, 20)
        Me.seMinimum_machne_tun_time.TabIndex = 86
        '
        'lblMinimum_machine_run_time
        '
        Me.lblMinimum_machine_run_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimum_machine_run_time.Location = New System.Drawing.Point(6, 180)
        Me.lblMinimum_machine_run_time.Name = "lblMinimum_machine_run_time"
        Me.lblMinimum_machine_run_time.Size = New System.Drawing.Size(203, 19)
        Me.lblMinimum_machine_run_time.TabIndex = 327
        Me.lblMinimum_machine_run_time.Text = "Minimum machine run time"
        '
        'cmbMachines_automatic_stop_reasin_morder_zero
        '
        Me.cmbMachines_automatic_stop_reasin_morder_zero.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachines_automatic_stop_reasin_morder_zero.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMachines_automatic_stop_reasin_morder_zero.FormattingEnabled = True
        Me.cmbMachines_automatic_stop_reasin_morder_zero.Location = New System.Drawing.Point(215, 152)
        Me.cmbMachines_automatic_stop_reasin_morder_zero.Name = "cmbMachines_automatic_stop_reasin_morder_zero"
        Me.cmbMachines_automatic_stop_reasin_morder_zero.Size = New System.Drawing.Size(205, 21)
        Me.cmbMachines_automatic_stop_reasin_morder_zero.TabIndex = 85
        '
        'lblMachines_automatic_stop_reason_morder_zero
        '
        Me.lblMachines_automatic_stop_reason_morder_zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachines_automatic_stop_reason_morder_zero.Location = New System.Drawing.Point(6, 153)
        Me.lblMachines_automatic_stop_reason_morder_zero.Name = "lblMachines_automatic_stop_reason_morder_zero"
        Me.lblMachines_automatic_stop_reason_morder_zero.Size = New System.Drawing.Size(194, 38)
        Me.lblMachines_automatic_stop_reason_morder_zero.TabIndex = 325
        Me.lblMachines_automatic_stop_reason_morder_zero.Text = "automatic_stop_reason_morder_zero"
        '
        'cbxMachines_force_stop_io
        '
        Me.cbxMachines_force_stop_io.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachines_force_stop_io.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachines_force_stop_io.FormattingEnabled = True
        Me.cbxMachines_force_stop_io.Location = New System.Drawing.Point(215, 125)
        Me.cbxMachines_force_stop_io.Name = "cbxMachines_force_stop_io"
        Me.cbxMachines_force_stop_io.Size = New System.Drawing.Size(205, 21)
        Me.cbxMachines_force_stop_io.TabIndex = 84
        '
        'lblMachines_force_stop_io
        '
        Me.lblMachines_force_stop_io.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachines_force_stop_io.Location = New System.Drawing.Point(6, 126)
        Me.lblMachines_force_stop_io.Name = "lblMachines_force_stop_io"
        Me.lblMachines_force_stop_io.Size = New System.Drawing.Size(194, 23)
        Me.lblMachines_force_stop_io.TabIndex = 323
        Me.lblMachines_force_stop_io.Text = "IO to force stop"
        '
        'txtAdmin_machines_opc_item_for_cycle_time
        '
        Me.txtAdmin_machines_opc_item_for_cycle_time.Location = New System.Drawing.Point(215, 98)
        Me.txtAdmin_machines_opc_item_for_cycle_time.MaxLength = 100
        Me.txtAdmin_machines_opc_item_for_cycle_time.Name = "txtAdmin_machines_opc_item_for_cycle_time"
        Me.txtAdmin_machines_opc_item_for_cycle_time.Size = New System.Drawing.Size(205, 21)
        Me.txtAdmin_machines_opc_item_for_cycle_time.TabIndex = 83
        '
        'lblAdmin_machines_opc_item_for_cycle_time
        '
        Me.lblAdmin_machines_opc_item_for_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_opc_item_for_cycle_time.Location = New System.Drawing.Point(6, 99)
        Me.lblAdmin_machines_opc_item_for_cycle_time.Name = "lblAdmin_machines_opc_item_for_cycle_time"
        Me.lblAdmin_machines_opc_item_for_cycle_time.Size = New System.Drawing.Size(203, 19)
        Me.lblAdmin_machines_opc_item_for_cycle_time.TabIndex = 322
        Me.lblAdmin_machines_opc_item_for_cycle_time.Text = "OPC-item for cycletime"
        '
        'cbxAdmin_machines_active_machine_value
        '
        Me.cbxAdmin_machines_active_machine_value.AutoSize = True
        Me.cbxAdmin_machines_active_machine_value.Location = New System.Drawing.Point(215, 76)
        Me.cbxAdmin_machines_active_machine_value.Name = "cbxAdmin_machines_active_machine_value"
        Me.cbxAdmin_machines_active_machine_value.Size = New System.Drawing.Size(15, 14)
        Me.cbxAdmin_machines_active_machine_value.TabIndex = 82
        Me.cbxAdmin_machines_active_machine_value.UseVisualStyleBackColor = True
        '
        'lblAdmin_machines_active_machine
        '
        Me.lblAdmin_machines_active_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_active_machine.Location = New System.Drawing.Point(6, 72)
        Me.lblAdmin_machines_active_machine.Name = "lblAdmin_machines_active_machine"
        Me.lblAdmin_machines_active_machine.Size = New System.Drawing.Size(194, 19)
        Me.lblAdmin_machines_active_machine.TabIndex = 320
        Me.lblAdmin_machines_active_machine.Text = "Machine active"
        '
        'teMachine_break_time
        '
        Me.teMachine_break_time.EditValue = New Date(2014, 8, 6, 0, 0, 0, 0)
        Me.teMachine_break_time.Location = New System.Drawing.Point(215, 44)
        Me.teMachine_break_time.Name = "teMachine_break_time"
        Me.teMachine_break_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teMachine_break_time.Size = New System.Drawing.Size(205, 20)
        Me.teMachine_break_time.TabIndex = 81
        '
        'cbxMachine_week_start_day
        '
        Me.cbxMachine_week_start_day.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachine_week_start_day.FormattingEnabled = True
        Me.cbxMachine_week_start_day.Location = New System.Drawing.Point(215, 17)
        Me.cbxMachine_week_start_day.Name = "cbxMachine_week_start_day"
        Me.cbxMachine_week_start_day.Size = New System.Drawing.Size(205, 21)
        Me.cbxMachine_week_start_day.TabIndex = 80
        '
        'lblMachine_week_start_day
        '
        Me.lblMachine_week_start_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_week_start_day.Location = New System.Drawing.Point(6, 18)
        Me.lblMachine_week_start_day.Name = "lblMachine_week_start_day"
        Me.lblMachine_week_start_day.Size = New System.Drawing.Size(206, 19)
        Me.lblMachine_week_start_day.TabIndex = 278
        Me.lblMachine_week_start_day.Text = "Week start day"
        '
        'lblMachine_day_break_time
        '
        Me.lblMachine_day_break_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_day_break_time.Location = New System.Drawing.Point(6, 43)
        Me.lblMachine_day_break_time.Name = "lblMachine_day_break_time"
        Me.lblMachine_day_break_time.Size = New System.Drawing.Size(206, 19)
        Me.lblMachine_day_break_time.TabIndex = 273
        Me.lblMachine_day_break_time.Text = "Day break time"
        '
        'tabpMachines_parameters5
        '
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_remaining_pallet_warning)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtAdmin_machines_remaining_pallet_warning)
        Me.tabpMachines_parameters5.Controls.Add(Me.seMachine_line_position)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMachine_line_position)
        Me.tabpMachines_parameters5.Controls.Add(Me.chkMultiple_machines_on_card_no)
        Me.tabpMachines_parameters5.Controls.Add(Me.cbxCorrect_runtime_at_machinestart)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblCorrect_runtime_at_machinestart)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMultiple_machines_on_card_no)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_line_enable_mother)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_machine_line)
        Me.tabpMachines_parameters5.Controls.Add(Me.cmbAdmin_machines_machine_line)
        Me.tabpMachines_parameters5.Controls.Add(Me.cbxAdmin_machines_line_enable_mother)
        Me.tabpMachines_parameters5.Controls.Add(Me.meMachine_machine_configuration_note)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMachine_machine_configuration_note)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtMachine_size)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMachine_size)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtMachine_type)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMachine_type)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtMachine_manufacture)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblMachine_manufacture)
        Me.tabpMachines_parameters5.Controls.Add(Me.chkManual_machine_without_man)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_manual_machine_wo_man)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtAdmin_machines_PD_performance_gain_percent)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_PD_performance_gain_percent)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtAdmin_machines_PD_performance_loss_percent)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_PD_performance_loss_percent)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtAdmin_machines_PD_min_run_to_calc_min)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_PD_min_run_to_calc_min)
        Me.tabpMachines_parameters5.Controls.Add(Me.cbxAdmin_machines_PD_enable_performance_deviation)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_PD_enable_performance_deviation)
        Me.tabpMachines_parameters5.Controls.Add(Me.txtAdmin_machines_PD_interval)
        Me.tabpMachines_parameters5.Controls.Add(Me.lblAdmin_machines_PD_interval)
        Me.tabpMachines_parameters5.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters5.Name = "tabpMachines_parameters5"
        Me.tabpMachines_parameters5.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters5.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters5.TabIndex = 6
        Me.tabpMachines_parameters5.Text = "machine_parameters_5"
        Me.tabpMachines_parameters5.UseVisualStyleBackColor = True
        '
        'lblAdmin_machines_remaining_pallet_warning
        '
        Me.lblAdmin_machines_remaining_pallet_warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_remaining_pallet_warning.Location = New System.Drawing.Point(488, 159)
        Me.lblAdmin_machines_remaining_pallet_warning.Name = "lblAdmin_machines_remaining_pallet_warning"
        Me.lblAdmin_machines_remaining_pallet_warning.Size = New System.Drawing.Size(206, 19)
        Me.lblAdmin_machines_remaining_pallet_warning.TabIndex = 373
        Me.lblAdmin_machines_remaining_pallet_warning.Text = "Remaining pallets warning"
        '
        'txtAdmin_machines_remaining_pallet_warning
        '
        Me.txtAdmin_machines_remaining_pallet_warning.Location = New System.Drawing.Point(700, 152)
        Me.txtAdmin_machines_remaining_pallet_warning.MaxLength = 100
        Me.txtAdmin_machines_remaining_pallet_warning.Name = "txtAdmin_machines_remaining_pallet_warning"
        Me.txtAdmin_machines_remaining_pallet_warning.Size = New System.Drawing.Size(277, 21)
        Me.txtAdmin_machines_remaining_pallet_warning.TabIndex = 372
        '
        'seMachine_line_position
        '
        Me.seMachine_line_position.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMachine_line_position.Location = New System.Drawing.Point(700, 69)
        Me.seMachine_line_position.Name = "seMachine_line_position"
        Me.seMachine_line_position.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMachine_line_position.Properties.IsFloatValue = False
        Me.seMachine_line_position.Properties.Mask.EditMask = "N00"
        Me.seMachine_line_position.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.seMachine_line_position.Size = New System.Drawing.Size(277, 20)
        Me.seMachine_line_position.TabIndex = 371
        '
        'lblMachine_line_position
        '
        Me.lblMachine_line_position.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_line_position.Location = New System.Drawing.Point(488, 70)
        Me.lblMachine_line_position.Name = "lblMachine_line_position"
        Me.lblMachine_line_position.Size = New System.Drawing.Size(206, 30)
        Me.lblMachine_line_position.TabIndex = 370
        Me.lblMachine_line_position.Text = "Machine line"
        '
        'chkMultiple_machines_on_card_no
        '
        Me.chkMultiple_machines_on_card_no.AutoSize = True
        Me.chkMultiple_machines_on_card_no.Location = New System.Drawing.Point(700, 132)
        Me.chkMultiple_machines_on_card_no.Name = "chkMultiple_machines_on_card_no"
        Me.chkMultiple_machines_on_card_no.Size = New System.Drawing.Size(15, 14)
        Me.chkMultiple_machines_on_card_no.TabIndex = 366
        Me.chkMultiple_machines_on_card_no.UseVisualStyleBackColor = True
        '
        'cbxCorrect_runtime_at_machinestart
        '
        Me.cbxCorrect_runtime_at_machinestart.AutoSize = True
        Me.cbxCorrect_runtime_at_machinestart.Location = New System.Drawing.Point(700, 102)
        Me.cbxCorrect_runtime_at_machinestart.Name = "cbxCorrect_runtime_at_machinestart"
        Me.cbxCorrect_runtime_at_machinestart.Size = New System.Drawing.Size(15, 14)
        Me.cbxCorrect_runtime_at_machinestart.TabIndex = 368
        Me.cbxCorrect_runtime_at_machinestart.UseVisualStyleBackColor = True
        '
        'lblCorrect_runtime_at_machinestart
        '
        Me.lblCorrect_runtime_at_machinestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect_runtime_at_machinestart.Location = New System.Drawing.Point(488, 100)
        Me.lblCorrect_runtime_at_machinestart.Name = "lblCorrect_runtime_at_machinestart"
        Me.lblCorrect_runtime_at_machinestart.Size = New System.Drawing.Size(227, 21)
        Me.lblCorrect_runtime_at_machinestart.TabIndex = 369
        Me.lblCorrect_runtime_at_machinestart.Text = "Correct runtime at machinestart"
        '
        'lblMultiple_machines_on_card_no
        '
        Me.lblMultiple_machines_on_card_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiple_machines_on_card_no.Location = New System.Drawing.Point(488, 130)
        Me.lblMultiple_machines_on_card_no.Name = "lblMultiple_machines_on_card_no"
        Me.lblMultiple_machines_on_card_no.Size = New System.Drawing.Size(227, 20)
        Me.lblMultiple_machines_on_card_no.TabIndex = 367
        Me.lblMultiple_machines_on_card_no.Text = "Multiple machines on card_no"
        '
        'lblAdmin_machines_line_enable_mother
        '
        Me.lblAdmin_machines_line_enable_mother.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_line_enable_mother.Location = New System.Drawing.Point(488, 16)
        Me.lblAdmin_machines_line_enable_mother.Name = "lblAdmin_machines_line_enable_mother"
        Me.lblAdmin_machines_line_enable_mother.Size = New System.Drawing.Size(143, 19)
        Me.lblAdmin_machines_line_enable_mother.TabIndex = 365
        Me.lblAdmin_machines_line_enable_mother.Text = "Machine line, mother"
        '
        'lblAdmin_machines_machine_line
        '
        Me.lblAdmin_machines_machine_line.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_machine_line.Location = New System.Drawing.Point(488, 42)
        Me.lblAdmin_machines_machine_line.Name = "lblAdmin_machines_machine_line"
        Me.lblAdmin_machines_machine_line.Size = New System.Drawing.Size(88, 19)
        Me.lblAdmin_machines_machine_line.TabIndex = 364
        Me.lblAdmin_machines_machine_line.Text = "Machine line"
        '
        'cmbAdmin_machines_machine_line
        '
        Me.cmbAdmin_machines_machine_line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdmin_machines_machine_line.FormattingEnabled = True
        Me.cmbAdmin_machines_machine_line.Location = New System.Drawing.Point(700, 39)
        Me.cmbAdmin_machines_machine_line.Name = "cmbAdmin_machines_machine_line"
        Me.cmbAdmin_machines_machine_line.Size = New System.Drawing.Size(277, 21)
        Me.cmbAdmin_machines_machine_line.TabIndex = 363
        '
        'cbxAdmin_machines_line_enable_mother
        '
        Me.cbxAdmin_machines_line_enable_mother.AutoSize = True
        Me.cbxAdmin_machines_line_enable_mother.Location = New System.Drawing.Point(700, 18)
        Me.cbxAdmin_machines_line_enable_mother.Name = "cbxAdmin_machines_line_enable_mother"
        Me.cbxAdmin_machines_line_enable_mother.Size = New System.Drawing.Size(15, 14)
        Me.cbxAdmin_machines_line_enable_mother.TabIndex = 343
        Me.cbxAdmin_machines_line_enable_mother.UseVisualStyleBackColor = True
        '
        'meMachine_machine_configuration_note
        '
        Me.meMachine_machine_configuration_note.Location = New System.Drawing.Point(700, 185)
        Me.meMachine_machine_configuration_note.Name = "meMachine_machine_configuration_note"
        Me.meMachine_machine_configuration_note.Size = New System.Drawing.Size(277, 91)
        Me.meMachine_machine_configuration_note.TabIndex = 342
        '
        'lblMachine_machine_configuration_note
        '
        Me.lblMachine_machine_configuration_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_machine_configuration_note.Location = New System.Drawing.Point(488, 185)
        Me.lblMachine_machine_configuration_note.Name = "lblMachine_machine_configuration_note"
        Me.lblMachine_machine_configuration_note.Size = New System.Drawing.Size(188, 19)
        Me.lblMachine_machine_configuration_note.TabIndex = 341
        Me.lblMachine_machine_configuration_note.Text = "Machine configuration note"
        '
        'txtMachine_size
        '
        Me.txtMachine_size.Location = New System.Drawing.Point(262, 244)
        Me.txtMachine_size.MaxLength = 100
        Me.txtMachine_size.Name = "txtMachine_size"
        Me.txtMachine_size.Size = New System.Drawing.Size(205, 21)
        Me.txtMachine_size.TabIndex = 339
        '
        'lblMachine_size
        '
        Me.lblMachine_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_size.Location = New System.Drawing.Point(6, 245)
        Me.lblMachine_size.Name = "lblMachine_size"
        Me.lblMachine_size.Size = New System.Drawing.Size(264, 19)
        Me.lblMachine_size.TabIndex = 340
        Me.lblMachine_size.Text = "Machine size"
        '
        'txtMachine_type
        '
        Me.txtMachine_type.Location = New System.Drawing.Point(262, 214)
        Me.txtMachine_type.MaxLength = 100
        Me.txtMachine_type.Name = "txtMachine_type"
        Me.txtMachine_type.Size = New System.Drawing.Size(205, 21)
        Me.txtMachine_type.TabIndex = 337
        '
        'lblMachine_type
        '
        Me.lblMachine_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_type.Location = New System.Drawing.Point(6, 215)
        Me.lblMachine_type.Name = "lblMachine_type"
        Me.lblMachine_type.Size = New System.Drawing.Size(264, 19)
        Me.lblMachine_type.TabIndex = 338
        Me.lblMachine_type.Text = "Machine Type"
        '
        'txtMachine_manufacture
        '
        Me.txtMachine_manufacture.Location = New System.Drawing.Point(262, 184)
        Me.txtMachine_manufacture.MaxLength = 100
        Me.txtMachine_manufacture.Name = "txtMachine_manufacture"
        Me.txtMachine_manufacture.Size = New System.Drawing.Size(205, 21)
        Me.txtMachine_manufacture.TabIndex = 335
        '
        'lblMachine_manufacture
        '
        Me.lblMachine_manufacture.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_manufacture.Location = New System.Drawing.Point(6, 185)
        Me.lblMachine_manufacture.Name = "lblMachine_manufacture"
        Me.lblMachine_manufacture.Size = New System.Drawing.Size(264, 19)
        Me.lblMachine_manufacture.TabIndex = 336
        Me.lblMachine_manufacture.Text = "Manufacture"
        '
        'chkManual_machine_without_man
        '
        Me.chkManual_machine_without_man.AutoSize = True
        Me.chkManual_machine_without_man.Location = New System.Drawing.Point(262, 161)
        Me.chkManual_machine_without_man.Name = "chkManual_machine_without_man"
        Me.chkManual_machine_without_man.Size = New System.Drawing.Size(15, 14)
        Me.chkManual_machine_without_man.TabIndex = 333
        Me.chkManual_machine_without_man.UseVisualStyleBackColor = True
        '
        'lblAdmin_machines_manual_machine_wo_man
        '
        Me.lblAdmin_machines_manual_machine_wo_man.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_manual_machine_wo_man.Location = New System.Drawing.Point(6, 157)
        Me.lblAdmin_machines_manual_machine_wo_man.Name = "lblAdmin_machines_manual_machine_wo_man"
        Me.lblAdmin_machines_manual_machine_wo_man.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_manual_machine_wo_man.TabIndex = 334
        Me.lblAdmin_machines_manual_machine_wo_man.Text = "Manual machine without man"
        '
        'txtAdmin_machines_PD_performance_gain_percent
        '
        Me.txtAdmin_machines_PD_performance_gain_percent.Location = New System.Drawing.Point(262, 130)
        Me.txtAdmin_machines_PD_performance_gain_percent.MaxLength = 100
        Me.txtAdmin_machines_PD_performance_gain_percent.Name = "txtAdmin_machines_PD_performance_gain_percent"
        Me.txtAdmin_machines_PD_performance_gain_percent.Size = New System.Drawing.Size(205, 21)
        Me.txtAdmin_machines_PD_performance_gain_percent.TabIndex = 331
        '
        'lblAdmin_machines_PD_performance_gain_percent
        '
        Me.lblAdmin_machines_PD_performance_gain_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_PD_performance_gain_percent.Location = New System.Drawing.Point(6, 131)
        Me.lblAdmin_machines_PD_performance_gain_percent.Name = "lblAdmin_machines_PD_performance_gain_percent"
        Me.lblAdmin_machines_PD_performance_gain_percent.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_PD_performance_gain_percent.TabIndex = 332
        Me.lblAdmin_machines_PD_performance_gain_percent.Text = "Performancegain %"
        '
        'txtAdmin_machines_PD_performance_loss_percent
        '
        Me.txtAdmin_machines_PD_performance_loss_percent.Location = New System.Drawing.Point(262, 100)
        Me.txtAdmin_machines_PD_performance_loss_percent.MaxLength = 100
        Me.txtAdmin_machines_PD_performance_loss_percent.Name = "txtAdmin_machines_PD_performance_loss_percent"
        Me.txtAdmin_machines_PD_performance_loss_percent.Size = New System.Drawing.Size(205, 21)
        Me.txtAdmin_machines_PD_performance_loss_percent.TabIndex = 329
        '
        'lblAdmin_machines_PD_performance_loss_percent
        '
        Me.lblAdmin_machines_PD_performance_loss_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_PD_performance_loss_percent.Location = New System.Drawing.Point(6, 101)
        Me.lblAdmin_machines_PD_performance_loss_percent.Name = "lblAdmin_machines_PD_performance_loss_percent"
        Me.lblAdmin_machines_PD_performance_loss_percent.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_PD_performance_loss_percent.TabIndex = 330
        Me.lblAdmin_machines_PD_performance_loss_percent.Text = "Performanceloss %"
        '
        'txtAdmin_machines_PD_min_run_to_calc_min
        '
        Me.txtAdmin_machines_PD_min_run_to_calc_min.Location = New System.Drawing.Point(262, 70)
        Me.txtAdmin_machines_PD_min_run_to_calc_min.MaxLength = 100
        Me.txtAdmin_machines_PD_min_run_to_calc_min.Name = "txtAdmin_machines_PD_min_run_to_calc_min"
        Me.txtAdmin_machines_PD_min_run_to_calc_min.Size = New System.Drawing.Size(205, 21)
        Me.txtAdmin_machines_PD_min_run_to_calc_min.TabIndex = 327
        '
        'lblAdmin_machines_PD_min_run_to_calc_min
        '
        Me.lblAdmin_machines_PD_min_run_to_calc_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_PD_min_run_to_calc_min.Location = New System.Drawing.Point(6, 71)
        Me.lblAdmin_machines_PD_min_run_to_calc_min.Name = "lblAdmin_machines_PD_min_run_to_calc_min"
        Me.lblAdmin_machines_PD_min_run_to_calc_min.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_PD_min_run_to_calc_min.TabIndex = 328
        Me.lblAdmin_machines_PD_min_run_to_calc_min.Text = "Min. run to calc. in minutes"
        '
        'cbxAdmin_machines_PD_enable_performance_deviation
        '
        Me.cbxAdmin_machines_PD_enable_performance_deviation.AutoSize = True
        Me.cbxAdmin_machines_PD_enable_performance_deviation.Location = New System.Drawing.Point(262, 18)
        Me.cbxAdmin_machines_PD_enable_performance_deviation.Name = "cbxAdmin_machines_PD_enable_performance_deviation"
        Me.cbxAdmin_machines_PD_enable_performance_deviation.Size = New System.Drawing.Size(15, 14)
        Me.cbxAdmin_machines_PD_enable_performance_deviation.TabIndex = 325
        Me.cbxAdmin_machines_PD_enable_performance_deviation.UseVisualStyleBackColor = True
        '
        'lblAdmin_machines_PD_enable_performance_deviation
        '
        Me.lblAdmin_machines_PD_enable_performance_deviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_PD_enable_performance_deviation.Location = New System.Drawing.Point(6, 14)
        Me.lblAdmin_machines_PD_enable_performance_deviation.Name = "lblAdmin_machines_PD_enable_performance_deviation"
        Me.lblAdmin_machines_PD_enable_performance_deviation.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_PD_enable_performance_deviation.TabIndex = 326
        Me.lblAdmin_machines_PD_enable_performance_deviation.Text = "Enable performance deviation"
        '
        'txtAdmin_machines_PD_interval
        '
        Me.txtAdmin_machines_PD_interval.Location = New System.Drawing.Point(262, 40)
        Me.txtAdmin_machines_PD_interval.MaxLength = 100
        Me.txtAdmin_machines_PD_interval.Name = "txtAdmin_machines_PD_interval"
        Me.txtAdmin_machines_PD_interval.Size = New System.Drawing.Size(205, 21)
        Me.txtAdmin_machines_PD_interval.TabIndex = 323
        '
        'lblAdmin_machines_PD_interval
        '
        Me.lblAdmin_machines_PD_interval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_machines_PD_interval.Location = New System.Drawing.Point(6, 41)
        Me.lblAdmin_machines_PD_interval.Name = "lblAdmin_machines_PD_interval"
        Me.lblAdmin_machines_PD_interval.Size = New System.Drawing.Size(264, 19)
        Me.lblAdmin_machines_PD_interval.TabIndex = 324
        Me.lblAdmin_machines_PD_interval.Text = "Performance deviation interval (min.)"
        '
        'tabpMachine_parameters_6
        '
        Me.tabpMachine_parameters_6.Controls.Add(Me.txtMaintenance_ID)
        Me.tabpMachine_parameters_6.Controls.Add(Me.lblMaintenance_ID)
        Me.tabpMachine_parameters_6.Controls.Add(Me.cbxMachine_exclude_man_time_from_erp_reporting)
        Me.tabpMachine_parameters_6.Controls.Add(Me.lblMachine_exclude_man_time_from_erp_reporting)
        Me.tabpMachine_parameters_6.Controls.Add(Me.cbxMachine_exclude_machine_time_from_erp_reporting)
        Me.tabpMachine_parameters_6.Controls.Add(Me.lblMachine_exclude_machine_time_from_erp_reporting)
        Me.tabpMachine_parameters_6.Controls.Add(Me.cbxMachine_exclude_qty_from_erp_reporting)
        Me.tabpMachine_parameters_6.Controls.Add(Me.lblMachine_exclude_qty_from_erp_reporting)
    End Sub
End Class
