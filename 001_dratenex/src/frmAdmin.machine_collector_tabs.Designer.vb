Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
		Me.tabpMachine_parameters_6.Controls.Add(Me.slueScrap_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblScrap_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.cmbMachine_planning_resource)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblMachine_planning_resource)
		Me.tabpMachine_parameters_6.Controls.Add(Me.cbeReport_pallet_quantity_in_alternative_unit)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblReport_pallet_qty_in_alternative_unit)
		Me.tabpMachine_parameters_6.Controls.Add(Me.cmbMachine_site)
		Me.tabpMachine_parameters_6.Controls.Add(Me.slueTotal_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblMachine_site)
		Me.tabpMachine_parameters_6.Controls.Add(Me.slueUnit_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblUnit_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblTotal_weight_process_value)
		Me.tabpMachine_parameters_6.Controls.Add(Me.lblWeight_time_interval)
		Me.tabpMachine_parameters_6.Controls.Add(Me.seWeightTimeInterval)
		Me.tabpMachine_parameters_6.Location = New System.Drawing.Point(4, 22)
		Me.tabpMachine_parameters_6.Name = "tabpMachine_parameters_6"
		Me.tabpMachine_parameters_6.Padding = New System.Windows.Forms.Padding(3)
		Me.tabpMachine_parameters_6.Size = New System.Drawing.Size(983, 282)
		Me.tabpMachine_parameters_6.TabIndex = 9
		Me.tabpMachine_parameters_6.Text = "machine_parameters_6"
		Me.tabpMachine_parameters_6.UseVisualStyleBackColor = True
		'
		'txtMaintenance_ID
		'
		Me.txtMaintenance_ID.Location = New System.Drawing.Point(472, 12)
		Me.txtMaintenance_ID.MaxLength = 100
		Me.txtMaintenance_ID.Name = "txtMaintenance_ID"
		Me.txtMaintenance_ID.Size = New System.Drawing.Size(75, 21)
		Me.txtMaintenance_ID.TabIndex = 381
		'
		'lblMaintenance_ID
		'
		Me.lblMaintenance_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaintenance_ID.Location = New System.Drawing.Point(358, 12)
		Me.lblMaintenance_ID.Name = "lblMaintenance_ID"
		Me.lblMaintenance_ID.Size = New System.Drawing.Size(108, 19)
		Me.lblMaintenance_ID.TabIndex = 380
		Me.lblMaintenance_ID.Text = "Maintenance ID"
		'
		'cbxMachine_exclude_man_time_from_erp_reporting
		'
		Me.cbxMachine_exclude_man_time_from_erp_reporting.AutoSize = True
		Me.cbxMachine_exclude_man_time_from_erp_reporting.Location = New System.Drawing.Point(305, 239)
		Me.cbxMachine_exclude_man_time_from_erp_reporting.Name = "cbxMachine_exclude_man_time_from_erp_reporting"
		Me.cbxMachine_exclude_man_time_from_erp_reporting.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_exclude_man_time_from_erp_reporting.TabIndex = 9
		Me.cbxMachine_exclude_man_time_from_erp_reporting.UseVisualStyleBackColor = True
		'
		'lblMachine_exclude_man_time_from_erp_reporting
		'
		Me.lblMachine_exclude_man_time_from_erp_reporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_exclude_man_time_from_erp_reporting.Location = New System.Drawing.Point(9, 233)
		Me.lblMachine_exclude_man_time_from_erp_reporting.Name = "lblMachine_exclude_man_time_from_erp_reporting"
		Me.lblMachine_exclude_man_time_from_erp_reporting.Size = New System.Drawing.Size(290, 20)
		Me.lblMachine_exclude_man_time_from_erp_reporting.TabIndex = 379
		Me.lblMachine_exclude_man_time_from_erp_reporting.Text = "exclude man time from erp reporting"
		'
		'cbxMachine_exclude_machine_time_from_erp_reporting
		'
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.AutoSize = True
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.Location = New System.Drawing.Point(305, 219)
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.Name = "cbxMachine_exclude_machine_time_from_erp_reporting"
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.TabIndex = 8
		Me.cbxMachine_exclude_machine_time_from_erp_reporting.UseVisualStyleBackColor = True
		'
		'lblMachine_exclude_machine_time_from_erp_reporting
		'
		Me.lblMachine_exclude_machine_time_from_erp_reporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_exclude_machine_time_from_erp_reporting.Location = New System.Drawing.Point(9, 213)
		Me.lblMachine_exclude_machine_time_from_erp_reporting.Name = "lblMachine_exclude_machine_time_from_erp_reporting"
		Me.lblMachine_exclude_machine_time_from_erp_reporting.Size = New System.Drawing.Size(290, 20)
		Me.lblMachine_exclude_machine_time_from_erp_reporting.TabIndex = 377
		Me.lblMachine_exclude_machine_time_from_erp_reporting.Text = "exclude machine time from erp reporting"
		'
		'cbxMachine_exclude_qty_from_erp_reporting
		'
		Me.cbxMachine_exclude_qty_from_erp_reporting.AutoSize = True
		Me.cbxMachine_exclude_qty_from_erp_reporting.Location = New System.Drawing.Point(305, 196)
		Me.cbxMachine_exclude_qty_from_erp_reporting.Name = "cbxMachine_exclude_qty_from_erp_reporting"
		Me.cbxMachine_exclude_qty_from_erp_reporting.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_exclude_qty_from_erp_reporting.TabIndex = 7
		Me.cbxMachine_exclude_qty_from_erp_reporting.UseVisualStyleBackColor = True
		'
		'lblMachine_exclude_qty_from_erp_reporting
		'
		Me.lblMachine_exclude_qty_from_erp_reporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_exclude_qty_from_erp_reporting.Location = New System.Drawing.Point(9, 190)
		Me.lblMachine_exclude_qty_from_erp_reporting.Name = "lblMachine_exclude_qty_from_erp_reporting"
		Me.lblMachine_exclude_qty_from_erp_reporting.Size = New System.Drawing.Size(290, 20)
		Me.lblMachine_exclude_qty_from_erp_reporting.TabIndex = 375
		Me.lblMachine_exclude_qty_from_erp_reporting.Text = "exclude qty from erp reporting"
		'
		'slueScrap_weight_process_value
		'
		Me.slueScrap_weight_process_value.Location = New System.Drawing.Point(200, 89)
		Me.slueScrap_weight_process_value.Name = "slueScrap_weight_process_value"
		Me.slueScrap_weight_process_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.slueScrap_weight_process_value.Properties.NullText = ""
		Me.slueScrap_weight_process_value.Properties.PopupSizeable = False
		Me.slueScrap_weight_process_value.Properties.PopupView = Me.GridView5
		Me.slueScrap_weight_process_value.Size = New System.Drawing.Size(142, 20)
		Me.slueScrap_weight_process_value.TabIndex = 3
		'
		'GridView5
		'
		Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView5.Name = "GridView5"
		Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.GridView5.OptionsView.ShowGroupPanel = False
		'
		'lblScrap_weight_process_value
		'
		Me.lblScrap_weight_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblScrap_weight_process_value.Location = New System.Drawing.Point(6, 90)
		Me.lblScrap_weight_process_value.Name = "lblScrap_weight_process_value"
		Me.lblScrap_weight_process_value.Size = New System.Drawing.Size(188, 19)
		Me.lblScrap_weight_process_value.TabIndex = 372
		Me.lblScrap_weight_process_value.Text = "scrap weight process value"
		'
		'cmbMachine_planning_resource
		'
		Me.cmbMachine_planning_resource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_planning_resource.FormattingEnabled = True
		Me.cmbMachine_planning_resource.Location = New System.Drawing.Point(200, 166)
		Me.cmbMachine_planning_resource.Name = "cmbMachine_planning_resource"
		Me.cmbMachine_planning_resource.Size = New System.Drawing.Size(142, 21)
		Me.cmbMachine_planning_resource.TabIndex = 6
		'
		'lblMachine_planning_resource
		'
		Me.lblMachine_planning_resource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_planning_resource.Location = New System.Drawing.Point(9, 166)
		Me.lblMachine_planning_resource.Name = "lblMachine_planning_resource"
		Me.lblMachine_planning_resource.Size = New System.Drawing.Size(185, 19)
		Me.lblMachine_planning_resource.TabIndex = 371
		Me.lblMachine_planning_resource.Text = "planning resource"
		'
		'cbeReport_pallet_quantity_in_alternative_unit
		'
		Me.cbeReport_pallet_quantity_in_alternative_unit.AutoSize = True
		Me.cbeReport_pallet_quantity_in_alternative_unit.Location = New System.Drawing.Point(305, 115)
		Me.cbeReport_pallet_quantity_in_alternative_unit.Name = "cbeReport_pallet_quantity_in_alternative_unit"
		Me.cbeReport_pallet_quantity_in_alternative_unit.Size = New System.Drawing.Size(15, 14)
		Me.cbeReport_pallet_quantity_in_alternative_unit.TabIndex = 4
		Me.cbeReport_pallet_quantity_in_alternative_unit.UseVisualStyleBackColor = True
		'
		'lblReport_pallet_qty_in_alternative_unit
		'
		Me.lblReport_pallet_qty_in_alternative_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblReport_pallet_qty_in_alternative_unit.Location = New System.Drawing.Point(6, 112)
		Me.lblReport_pallet_qty_in_alternative_unit.Name = "lblReport_pallet_qty_in_alternative_unit"
		Me.lblReport_pallet_qty_in_alternative_unit.Size = New System.Drawing.Size(293, 20)
		Me.lblReport_pallet_qty_in_alternative_unit.TabIndex = 369
		Me.lblReport_pallet_qty_in_alternative_unit.Text = "rapportera pallantal i alternativ enhet"
		'
		'cmbMachine_site
		'
		Me.cmbMachine_site.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_site.FormattingEnabled = True
		Me.cmbMachine_site.Location = New System.Drawing.Point(200, 139)
		Me.cmbMachine_site.Name = "cmbMachine_site"
		Me.cmbMachine_site.Size = New System.Drawing.Size(142, 21)
		Me.cmbMachine_site.TabIndex = 5
		Me.cmbMachine_site.Visible = False
		'
		'slueTotal_weight_process_value
		'
		Me.slueTotal_weight_process_value.Location = New System.Drawing.Point(200, 37)
		Me.slueTotal_weight_process_value.Name = "slueTotal_weight_process_value"
		Me.slueTotal_weight_process_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.slueTotal_weight_process_value.Properties.NullText = ""
		Me.slueTotal_weight_process_value.Properties.PopupSizeable = False
		Me.slueTotal_weight_process_value.Properties.PopupView = Me.GridView1
		Me.slueTotal_weight_process_value.Size = New System.Drawing.Size(142, 20)
		Me.slueTotal_weight_process_value.TabIndex = 1
		'
		'GridView1
		'
		Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView1.Name = "GridView1"
		Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.GridView1.OptionsView.ShowGroupPanel = False
		'
		'lblMachine_site
		'
		Me.lblMachine_site.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_site.Location = New System.Drawing.Point(9, 139)
		Me.lblMachine_site.Name = "lblMachine_site"
		Me.lblMachine_site.Size = New System.Drawing.Size(185, 19)
		Me.lblMachine_site.TabIndex = 245
		Me.lblMachine_site.Text = "Site"
		Me.lblMachine_site.Visible = False
		'
		'slueUnit_weight_process_value
		'
		Me.slueUnit_weight_process_value.Location = New System.Drawing.Point(200, 63)
		Me.slueUnit_weight_process_value.Name = "slueUnit_weight_process_value"
		Me.slueUnit_weight_process_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.slueUnit_weight_process_value.Properties.NullText = ""
		Me.slueUnit_weight_process_value.Properties.PopupSizeable = False
		Me.slueUnit_weight_process_value.Properties.PopupView = Me.GridView3
		Me.slueUnit_weight_process_value.Size = New System.Drawing.Size(142, 20)
		Me.slueUnit_weight_process_value.TabIndex = 2
		'
		'GridView3
		'
		Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView3.Name = "GridView3"
		Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.GridView3.OptionsView.ShowGroupPanel = False
		'
		'lblUnit_weight_process_value
		'
		Me.lblUnit_weight_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnit_weight_process_value.Location = New System.Drawing.Point(6, 64)
		Me.lblUnit_weight_process_value.Name = "lblUnit_weight_process_value"
		Me.lblUnit_weight_process_value.Size = New System.Drawing.Size(188, 19)
		Me.lblUnit_weight_process_value.TabIndex = 345
		Me.lblUnit_weight_process_value.Text = "Unit weight process value"
		'
		'lblTotal_weight_process_value
		'
		Me.lblTotal_weight_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTotal_weight_process_value.Location = New System.Drawing.Point(6, 38)
		Me.lblTotal_weight_process_value.Name = "lblTotal_weight_process_value"
		Me.lblTotal_weight_process_value.Size = New System.Drawing.Size(188, 19)
		Me.lblTotal_weight_process_value.TabIndex = 343
		Me.lblTotal_weight_process_value.Text = "Total weight process value"
		'
		'lblWeight_time_interval
		'
		Me.lblWeight_time_interval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeight_time_interval.Location = New System.Drawing.Point(6, 12)
		Me.lblWeight_time_interval.Name = "lblWeight_time_interval"
		Me.lblWeight_time_interval.Size = New System.Drawing.Size(188, 19)
		Me.lblWeight_time_interval.TabIndex = 342
		Me.lblWeight_time_interval.Text = "Weight time interval"
		'
		'seWeightTimeInterval
		'
		Me.seWeightTimeInterval.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.seWeightTimeInterval.Location = New System.Drawing.Point(200, 11)
		Me.seWeightTimeInterval.Name = "seWeightTimeInterval"
		Me.seWeightTimeInterval.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.seWeightTimeInterval.Properties.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
		Me.seWeightTimeInterval.Size = New System.Drawing.Size(142, 20)
		Me.seWeightTimeInterval.TabIndex = 0
		'
		'tabpMachines_parameters_collector1
		'
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cbxMachine_setting_use_machine_blocking)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_setting_use_machine_blocking)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.tbxMachine_settings_box_type_ip_adress)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_settings_box_type_ip_adress)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_core_process_port)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_core_process_value)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cbxMachine_direct_qty_save)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cbxMachine_use_other_core_process)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_direct_qty_save)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cbxMachine_use_core_process)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_use_smart_calc)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cbxMachine_use_smart_calc)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_core_process_port)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_use_core_process)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_use_other_core_process)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_core_process_value)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_other_core_delay_before_stop)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_other_core_delay_before_stop)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_core_delay_before_stop)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_core_delay_before_stop)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_max_other_core_process_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_max_other_core_process_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_multi_order_func)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_multi_order_func)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_fixed_stop_add_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_fixed_stop_add_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_smart_calc_add_percent)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_smart_calc_add_percent)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_block_status1)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_block_status2)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_block_status2)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_block_status1)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_block_status0)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_block_status0)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_max_cycle_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_max_cycle_time)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.txtMachine_terminal_ip_address)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_terminal_ip_address)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_terminal_type)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_terminal_type)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.lblMachine_box_type)
		Me.tabpMachines_parameters_collector1.Controls.Add(Me.cmbMachine_box_type)
		Me.tabpMachines_parameters_collector1.Location = New System.Drawing.Point(4, 22)
		Me.tabpMachines_parameters_collector1.Name = "tabpMachines_parameters_collector1"
		Me.tabpMachines_parameters_collector1.Padding = New System.Windows.Forms.Padding(3)
		Me.tabpMachines_parameters_collector1.Size = New System.Drawing.Size(983, 282)
		Me.tabpMachines_parameters_collector1.TabIndex = 2
		Me.tabpMachines_parameters_collector1.Text = "machines parameters collectors1"
		Me.tabpMachines_parameters_collector1.UseVisualStyleBackColor = True
		'
		'cbxMachine_setting_use_machine_blocking
		'
		Me.cbxMachine_setting_use_machine_blocking.AutoSize = True
		Me.cbxMachine_setting_use_machine_blocking.Location = New System.Drawing.Point(747, 247)
		Me.cbxMachine_setting_use_machine_blocking.Name = "cbxMachine_setting_use_machine_blocking"
		Me.cbxMachine_setting_use_machine_blocking.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_setting_use_machine_blocking.TabIndex = 242
		Me.cbxMachine_setting_use_machine_blocking.UseVisualStyleBackColor = True
		'
		'lblMachine_setting_use_machine_blocking
		'
		Me.lblMachine_setting_use_machine_blocking.AutoSize = True
		Me.lblMachine_setting_use_machine_blocking.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
		Me.lblMachine_setting_use_machine_blocking.Location = New System.Drawing.Point(500, 244)
		Me.lblMachine_setting_use_machine_blocking.Name = "lblMachine_setting_use_machine_blocking"
		Me.lblMachine_setting_use_machine_blocking.Size = New System.Drawing.Size(146, 17)
		Me.lblMachine_setting_use_machine_blocking.TabIndex = 241
		Me.lblMachine_setting_use_machine_blocking.Text = "Use machine blocking"
		'
		'tbxMachine_settings_box_type_ip_adress
		'
		Me.tbxMachine_settings_box_type_ip_adress.Location = New System.Drawing.Point(253, 33)
		Me.tbxMachine_settings_box_type_ip_adress.Name = "tbxMachine_settings_box_type_ip_adress"
		Me.tbxMachine_settings_box_type_ip_adress.Size = New System.Drawing.Size(230, 21)
		Me.tbxMachine_settings_box_type_ip_adress.TabIndex = 240
		'
		'lblMachine_settings_box_type_ip_adress
		'
		Me.lblMachine_settings_box_type_ip_adress.AutoSize = True
		Me.lblMachine_settings_box_type_ip_adress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
		Me.lblMachine_settings_box_type_ip_adress.Location = New System.Drawing.Point(7, 32)
		Me.lblMachine_settings_box_type_ip_adress.Name = "lblMachine_settings_box_type_ip_adress"
		Me.lblMachine_settings_box_type_ip_adress.Size = New System.Drawing.Size(104, 17)
		Me.lblMachine_settings_box_type_ip_adress.TabIndex = 239
		Me.lblMachine_settings_box_type_ip_adress.Text = "Box IP-Address"
		'
		'txtMachine_core_process_port
		'
		Me.txtMachine_core_process_port.Location = New System.Drawing.Point(747, 110)
		Me.txtMachine_core_process_port.MaxLength = 50
		Me.txtMachine_core_process_port.Name = "txtMachine_core_process_port"
		Me.txtMachine_core_process_port.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_core_process_port.TabIndex = 91
		'
		'txtMachine_core_process_value
		'
		Me.txtMachine_core_process_value.Location = New System.Drawing.Point(747, 84)
		Me.txtMachine_core_process_value.MaxLength = 50
		Me.txtMachine_core_process_value.Name = "txtMachine_core_process_value"
		Me.txtMachine_core_process_value.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_core_process_value.TabIndex = 90
		'
		'cbxMachine_direct_qty_save
		'
		Me.cbxMachine_direct_qty_save.AutoSize = True
		Me.cbxMachine_direct_qty_save.Location = New System.Drawing.Point(747, 198)
		Me.cbxMachine_direct_qty_save.Name = "cbxMachine_direct_qty_save"
		Me.cbxMachine_direct_qty_save.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_direct_qty_save.TabIndex = 95
		Me.cbxMachine_direct_qty_save.UseVisualStyleBackColor = True
		'
		'cbxMachine_use_other_core_process
		'
		Me.cbxMachine_use_other_core_process.AutoSize = True
		Me.cbxMachine_use_other_core_process.Location = New System.Drawing.Point(747, 178)
		Me.cbxMachine_use_other_core_process.Name = "cbxMachine_use_other_core_process"
		Me.cbxMachine_use_other_core_process.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_use_other_core_process.TabIndex = 94
		Me.cbxMachine_use_other_core_process.UseVisualStyleBackColor = True
		'
		'lblMachine_direct_qty_save
		'
		Me.lblMachine_direct_qty_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_direct_qty_save.Location = New System.Drawing.Point(500, 196)
		Me.lblMachine_direct_qty_save.Name = "lblMachine_direct_qty_save"
		Me.lblMachine_direct_qty_save.Size = New System.Drawing.Size(215, 19)
		Me.lblMachine_direct_qty_save.TabIndex = 238
		Me.lblMachine_direct_qty_save.Text = "Direkt quantity save"
		'
		'cbxMachine_use_core_process
		'
		Me.cbxMachine_use_core_process.AutoSize = True
		Me.cbxMachine_use_core_process.Location = New System.Drawing.Point(747, 158)
		Me.cbxMachine_use_core_process.Name = "cbxMachine_use_core_process"
		Me.cbxMachine_use_core_process.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_use_core_process.TabIndex = 93
		Me.cbxMachine_use_core_process.UseVisualStyleBackColor = True
		'
		'lblMachine_use_smart_calc
		'
		Me.lblMachine_use_smart_calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_use_smart_calc.Location = New System.Drawing.Point(500, 136)
		Me.lblMachine_use_smart_calc.Name = "lblMachine_use_smart_calc"
		Me.lblMachine_use_smart_calc.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_use_smart_calc.TabIndex = 160
		Me.lblMachine_use_smart_calc.Text = "Use smart cycle calculation"
		'
		'cbxMachine_use_smart_calc
		'
		Me.cbxMachine_use_smart_calc.AutoSize = True
		Me.cbxMachine_use_smart_calc.Location = New System.Drawing.Point(747, 138)
		Me.cbxMachine_use_smart_calc.Name = "cbxMachine_use_smart_calc"
		Me.cbxMachine_use_smart_calc.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_use_smart_calc.TabIndex = 92
		Me.cbxMachine_use_smart_calc.UseVisualStyleBackColor = True
		'
		'lblMachine_core_process_port
		'
		Me.lblMachine_core_process_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_core_process_port.Location = New System.Drawing.Point(500, 111)
		Me.lblMachine_core_process_port.Name = "lblMachine_core_process_port"
		Me.lblMachine_core_process_port.Size = New System.Drawing.Size(215, 19)
		Me.lblMachine_core_process_port.TabIndex = 236
		Me.lblMachine_core_process_port.Text = "Core process port"
		'
		'lblMachine_use_core_process
		'
		Me.lblMachine_use_core_process.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_use_core_process.Location = New System.Drawing.Point(500, 156)
		Me.lblMachine_use_core_process.Name = "lblMachine_use_core_process"
		Me.lblMachine_use_core_process.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_use_core_process.TabIndex = 161
		Me.lblMachine_use_core_process.Text = "Use core process value"
		'
		'lblMachine_use_other_core_process
		'
		Me.lblMachine_use_other_core_process.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_use_other_core_process.Location = New System.Drawing.Point(500, 176)
		Me.lblMachine_use_other_core_process.Name = "lblMachine_use_other_core_process"
		Me.lblMachine_use_other_core_process.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_use_other_core_process.TabIndex = 163
		Me.lblMachine_use_other_core_process.Text = "Use other core process value"
		'
		'lblMachine_core_process_value
		'
		Me.lblMachine_core_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_core_process_value.Location = New System.Drawing.Point(500, 85)
		Me.lblMachine_core_process_value.Name = "lblMachine_core_process_value"
		Me.lblMachine_core_process_value.Size = New System.Drawing.Size(215, 19)
		Me.lblMachine_core_process_value.TabIndex = 234
		Me.lblMachine_core_process_value.Text = "Core process value"
		'
		'txtMachine_other_core_delay_before_stop
		'
		Me.txtMachine_other_core_delay_before_stop.Location = New System.Drawing.Point(747, 58)
		Me.txtMachine_other_core_delay_before_stop.MaxLength = 50
		Me.txtMachine_other_core_delay_before_stop.Name = "txtMachine_other_core_delay_before_stop"
		Me.txtMachine_other_core_delay_before_stop.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_other_core_delay_before_stop.TabIndex = 89
		'
		'lblMachine_other_core_delay_before_stop
		'
		Me.lblMachine_other_core_delay_before_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_other_core_delay_before_stop.Location = New System.Drawing.Point(500, 59)
		Me.lblMachine_other_core_delay_before_stop.Name = "lblMachine_other_core_delay_before_stop"
		Me.lblMachine_other_core_delay_before_stop.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_other_core_delay_before_stop.TabIndex = 169
		Me.lblMachine_other_core_delay_before_stop.Text = "Other core delay before stop"
		'
		'txtMachine_core_delay_before_stop
		'
		Me.txtMachine_core_delay_before_stop.Location = New System.Drawing.Point(747, 32)
		Me.txtMachine_core_delay_before_stop.MaxLength = 50
		Me.txtMachine_core_delay_before_stop.Name = "txtMachine_core_delay_before_stop"
		Me.txtMachine_core_delay_before_stop.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_core_delay_before_stop.TabIndex = 88
		'
		'lblMachine_core_delay_before_stop
		'
		Me.lblMachine_core_delay_before_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_core_delay_before_stop.Location = New System.Drawing.Point(500, 33)
		Me.lblMachine_core_delay_before_stop.Name = "lblMachine_core_delay_before_stop"
		Me.lblMachine_core_delay_before_stop.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_core_delay_before_stop.TabIndex = 167
		Me.lblMachine_core_delay_before_stop.Text = "Core delay before stop"
		'
		'txtMachine_max_other_core_process_time
		'
		Me.txtMachine_max_other_core_process_time.Location = New System.Drawing.Point(747, 6)
		Me.txtMachine_max_other_core_process_time.MaxLength = 50
		Me.txtMachine_max_other_core_process_time.Name = "txtMachine_max_other_core_process_time"
		Me.txtMachine_max_other_core_process_time.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_max_other_core_process_time.TabIndex = 87
		'
		'lblMachine_max_other_core_process_time
		'
		Me.lblMachine_max_other_core_process_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_max_other_core_process_time.Location = New System.Drawing.Point(500, 7)
		Me.lblMachine_max_other_core_process_time.Name = "lblMachine_max_other_core_process_time"
		Me.lblMachine_max_other_core_process_time.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_max_other_core_process_time.TabIndex = 165
		Me.lblMachine_max_other_core_process_time.Text = "Maximum other core time"
		'
		'lblMachine_multi_order_func
		'
		Me.lblMachine_multi_order_func.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_multi_order_func.Location = New System.Drawing.Point(500, 219)
		Me.lblMachine_multi_order_func.Name = "lblMachine_multi_order_func"
		Me.lblMachine_multi_order_func.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_multi_order_func.TabIndex = 158
		Me.lblMachine_multi_order_func.Text = "Multiorder functionality"
		'
		'cmbMachine_multi_order_func
		'
		Me.cmbMachine_multi_order_func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_multi_order_func.FormattingEnabled = True
		Me.cmbMachine_multi_order_func.Location = New System.Drawing.Point(747, 220)
		Me.cmbMachine_multi_order_func.Name = "cmbMachine_multi_order_func"
		Me.cmbMachine_multi_order_func.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_multi_order_func.TabIndex = 86
		'
		'txtMachine_fixed_stop_add_time
		'
		Me.txtMachine_fixed_stop_add_time.Location = New System.Drawing.Point(254, 243)
		Me.txtMachine_fixed_stop_add_time.MaxLength = 50
		Me.txtMachine_fixed_stop_add_time.Name = "txtMachine_fixed_stop_add_time"
		Me.txtMachine_fixed_stop_add_time.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_fixed_stop_add_time.TabIndex = 85
		'
		'lblMachine_fixed_stop_add_time
		'
		Me.lblMachine_fixed_stop_add_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_fixed_stop_add_time.Location = New System.Drawing.Point(7, 244)
		Me.lblMachine_fixed_stop_add_time.Name = "lblMachine_fixed_stop_add_time"
		Me.lblMachine_fixed_stop_add_time.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_fixed_stop_add_time.TabIndex = 155
		Me.lblMachine_fixed_stop_add_time.Text = "Fixed stop add time"
		'
		'txtMachine_smart_calc_add_percent
		'
		Me.txtMachine_smart_calc_add_percent.Location = New System.Drawing.Point(253, 217)
		Me.txtMachine_smart_calc_add_percent.MaxLength = 50
		Me.txtMachine_smart_calc_add_percent.Name = "txtMachine_smart_calc_add_percent"
		Me.txtMachine_smart_calc_add_percent.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_smart_calc_add_percent.TabIndex = 84
		'
		'lblMachine_smart_calc_add_percent
		'
		Me.lblMachine_smart_calc_add_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_smart_calc_add_percent.Location = New System.Drawing.Point(6, 218)
		Me.lblMachine_smart_calc_add_percent.Name = "lblMachine_smart_calc_add_percent"
		Me.lblMachine_smart_calc_add_percent.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_smart_calc_add_percent.TabIndex = 153
		Me.lblMachine_smart_calc_add_percent.Text = "Smart cycle add %"
		'
		'lblMachine_block_status1
		'
		Me.lblMachine_block_status1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_block_status1.Location = New System.Drawing.Point(7, 164)
		Me.lblMachine_block_status1.Name = "lblMachine_block_status1"
		Me.lblMachine_block_status1.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_block_status1.TabIndex = 152
		Me.lblMachine_block_status1.Text = "Block status 1"
		'
		'cmbMachine_block_status2
		'
		Me.cmbMachine_block_status2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_block_status2.FormattingEnabled = True
		Me.cmbMachine_block_status2.Location = New System.Drawing.Point(253, 190)
		Me.cmbMachine_block_status2.Name = "cmbMachine_block_status2"
		Me.cmbMachine_block_status2.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_block_status2.TabIndex = 83
		'
		'lblMachine_block_status2
		'
		Me.lblMachine_block_status2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_block_status2.Location = New System.Drawing.Point(6, 191)
		Me.lblMachine_block_status2.Name = "lblMachine_block_status2"
		Me.lblMachine_block_status2.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_block_status2.TabIndex = 150
		Me.lblMachine_block_status2.Text = "Block status 2"
		'
		'cmbMachine_block_status1
		'
		Me.cmbMachine_block_status1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_block_status1.FormattingEnabled = True
		Me.cmbMachine_block_status1.Location = New System.Drawing.Point(253, 163)
		Me.cmbMachine_block_status1.Name = "cmbMachine_block_status1"
		Me.cmbMachine_block_status1.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_block_status1.TabIndex = 82
		'
		'lblMachine_block_status0
		'
		Me.lblMachine_block_status0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_block_status0.Location = New System.Drawing.Point(6, 137)
		Me.lblMachine_block_status0.Name = "lblMachine_block_status0"
		Me.lblMachine_block_status0.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_block_status0.TabIndex = 148
		Me.lblMachine_block_status0.Text = "Block status 0"
		'
		'cmbMachine_block_status0
		'
		Me.cmbMachine_block_status0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_block_status0.FormattingEnabled = True
		Me.cmbMachine_block_status0.Location = New System.Drawing.Point(253, 136)
		Me.cmbMachine_block_status0.Name = "cmbMachine_block_status0"
		Me.cmbMachine_block_status0.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_block_status0.TabIndex = 81
		'
		'txtMachine_max_cycle_time
		'
		Me.txtMachine_max_cycle_time.Location = New System.Drawing.Point(254, 110)
		Me.txtMachine_max_cycle_time.MaxLength = 50
		Me.txtMachine_max_cycle_time.Name = "txtMachine_max_cycle_time"
		Me.txtMachine_max_cycle_time.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_max_cycle_time.TabIndex = 80
		'
		'lblMachine_max_cycle_time
		'
		Me.lblMachine_max_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_max_cycle_time.Location = New System.Drawing.Point(7, 111)
		Me.lblMachine_max_cycle_time.Name = "lblMachine_max_cycle_time"
		Me.lblMachine_max_cycle_time.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_max_cycle_time.TabIndex = 145
		Me.lblMachine_max_cycle_time.Text = "Max cycle time"
		'
		'txtMachine_terminal_ip_address
		'
		Me.txtMachine_terminal_ip_address.Location = New System.Drawing.Point(253, 84)
		Me.txtMachine_terminal_ip_address.MaxLength = 50
		Me.txtMachine_terminal_ip_address.Name = "txtMachine_terminal_ip_address"
		Me.txtMachine_terminal_ip_address.Size = New System.Drawing.Size(230, 21)
		Me.txtMachine_terminal_ip_address.TabIndex = 79
		'
		'lblMachine_terminal_ip_address
		'
		Me.lblMachine_terminal_ip_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_terminal_ip_address.Location = New System.Drawing.Point(6, 85)
		Me.lblMachine_terminal_ip_address.Name = "lblMachine_terminal_ip_address"
		Me.lblMachine_terminal_ip_address.Size = New System.Drawing.Size(190, 19)
		Me.lblMachine_terminal_ip_address.TabIndex = 141
		Me.lblMachine_terminal_ip_address.Text = "Terminal ip address *"
		'
		'lblMachine_terminal_type
		'
		Me.lblMachine_terminal_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_terminal_type.Location = New System.Drawing.Point(6, 58)
		Me.lblMachine_terminal_type.Name = "lblMachine_terminal_type"
		Me.lblMachine_terminal_type.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_terminal_type.TabIndex = 140
		Me.lblMachine_terminal_type.Text = "Terminal type*"
		'
		'cmbMachine_terminal_type
		'
		Me.cmbMachine_terminal_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_terminal_type.FormattingEnabled = True
		Me.cmbMachine_terminal_type.Location = New System.Drawing.Point(253, 57)
		Me.cmbMachine_terminal_type.Name = "cmbMachine_terminal_type"
		Me.cmbMachine_terminal_type.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_terminal_type.TabIndex = 78
		'
		'lblMachine_box_type
		'
		Me.lblMachine_box_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachine_box_type.Location = New System.Drawing.Point(6, 7)
		Me.lblMachine_box_type.Name = "lblMachine_box_type"
		Me.lblMachine_box_type.Size = New System.Drawing.Size(209, 19)
		Me.lblMachine_box_type.TabIndex = 136
		Me.lblMachine_box_type.Text = "Box type *"
		'
		'cmbMachine_box_type
		'
		Me.cmbMachine_box_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_box_type.FormattingEnabled = True
		Me.cmbMachine_box_type.Location = New System.Drawing.Point(253, 6)
		Me.cmbMachine_box_type.Name = "cmbMachine_box_type"
		Me.cmbMachine_box_type.Size = New System.Drawing.Size(230, 21)
		Me.cmbMachine_box_type.TabIndex = 77
		'
		'tabpMachines_parameters_collector2
		'
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.gpbMachine_remap_machine_port)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cbxMachine_location_port_enabled)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port_enabled)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port15)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port15)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port14)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port14)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port13)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port13)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port12)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port12)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port11)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port11)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port10)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port10)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port9)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port9)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port8)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port8)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port7)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port7)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port6)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port6)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port5)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port5)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port4)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port4)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port3)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port3)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port2)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port2)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.lblMachine_location_port1)
		Me.tabpMachines_parameters_collector2.Controls.Add(Me.cmbMachine_location_port1)
		Me.tabpMachines_parameters_collector2.Location = New System.Drawing.Point(4, 22)
		Me.tabpMachines_parameters_collector2.Name = "tabpMachines_parameters_collector2"
		Me.tabpMachines_parameters_collector2.Padding = New System.Windows.Forms.Padding(3)
		Me.tabpMachines_parameters_collector2.Size = New System.Drawing.Size(983, 282)
		Me.tabpMachines_parameters_collector2.TabIndex = 3
		Me.tabpMachines_parameters_collector2.Text = "machines parameters collectors2"
		Me.tabpMachines_parameters_collector2.UseVisualStyleBackColor = True
		'
		'gpbMachine_remap_machine_port
		'
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cbxMachine_remap_enabled)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.Button1)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port7)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.Button2)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port1)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.Button3)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port2)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.Button4)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port3)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.Button5)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port4)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap0)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port5)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port6)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap1)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap7)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap2)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap6)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap13)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap5)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap4)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap1)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap5)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap2)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap6)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap3)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap7)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap4)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.lblMachine_remap_enabled)
		Me.gpbMachine_remap_machine_port.Controls.Add(Me.cmbMachine_remap_port0)
		Me.gpbMachine_remap_machine_port.Location = New System.Drawing.Point(550, 6)
		Me.gpbMachine_remap_machine_port.Name = "gpbMachine_remap_machine_port"
		Me.gpbMachine_remap_machine_port.Size = New System.Drawing.Size(427, 269)
		Me.gpbMachine_remap_machine_port.TabIndex = 268
		Me.gpbMachine_remap_machine_port.TabStop = False
		Me.gpbMachine_remap_machine_port.Text = "Remap machine - port"
		'
		'cbxMachine_remap_enabled
		'
		Me.cbxMachine_remap_enabled.AutoSize = True
		Me.cbxMachine_remap_enabled.Location = New System.Drawing.Point(109, 243)
		Me.cbxMachine_remap_enabled.Name = "cbxMachine_remap_enabled"
		Me.cbxMachine_remap_enabled.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_remap_enabled.TabIndex = 128
		Me.cbxMachine_remap_enabled.UseVisualStyleBackColor = True
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(13, 570)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(90, 25)
		Me.Button1.TabIndex = 72
		Me.Button1.Text = "Update"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'cmbMachine_remap_port7
		'
		Me.cmbMachine_remap_port7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port7.FormattingEnabled = True
		Me.cmbMachine_remap_port7.Location = New System.Drawing.Point(262, 215)
		Me.cmbMachine_remap_port7.Name = "cmbMachine_remap_port7"
		Me.cmbMachine_remap_port7.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port7.TabIndex = 127
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(109, 570)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(90, 25)
		Me.Button2.TabIndex = 73
		Me.Button2.Text = "Edit"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'cmbMachine_remap_port1
		'
		Me.cmbMachine_remap_port1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port1.FormattingEnabled = True
		Me.cmbMachine_remap_port1.Location = New System.Drawing.Point(262, 53)
		Me.cmbMachine_remap_port1.Name = "cmbMachine_remap_port1"
		Me.cmbMachine_remap_port1.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port1.TabIndex = 115
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(205, 570)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(90, 25)
		Me.Button3.TabIndex = 74
		Me.Button3.Text = "Delete"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'cmbMachine_remap_port2
		'
		Me.cmbMachine_remap_port2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port2.FormattingEnabled = True
		Me.cmbMachine_remap_port2.Location = New System.Drawing.Point(262, 80)
		Me.cmbMachine_remap_port2.Name = "cmbMachine_remap_port2"
		Me.cmbMachine_remap_port2.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port2.TabIndex = 117
		'
		'Button4
		'
		Me.Button4.Location = New System.Drawing.Point(301, 570)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(90, 25)
		Me.Button4.TabIndex = 75
		Me.Button4.Text = "Save new"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'cmbMachine_remap_port3
		'
		Me.cmbMachine_remap_port3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port3.FormattingEnabled = True
		Me.cmbMachine_remap_port3.Location = New System.Drawing.Point(262, 107)
		Me.cmbMachine_remap_port3.Name = "cmbMachine_remap_port3"
		Me.cmbMachine_remap_port3.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port3.TabIndex = 119
		'
		'Button5
		'
		Me.Button5.Location = New System.Drawing.Point(397, 570)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(90, 25)
		Me.Button5.TabIndex = 76
		Me.Button5.Text = "Cancel"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'cmbMachine_remap_port4
		'
		Me.cmbMachine_remap_port4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port4.FormattingEnabled = True
		Me.cmbMachine_remap_port4.Location = New System.Drawing.Point(262, 133)
		Me.cmbMachine_remap_port4.Name = "cmbMachine_remap_port4"
		Me.cmbMachine_remap_port4.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port4.TabIndex = 121
		'
		'cmbMachine_remap0
		'
		Me.cmbMachine_remap0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap0.FormattingEnabled = True
		Me.cmbMachine_remap0.Location = New System.Drawing.Point(70, 25)
		Me.cmbMachine_remap0.Name = "cmbMachine_remap0"
		Me.cmbMachine_remap0.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap0.TabIndex = 112
		'
		'cmbMachine_remap_port5
		'
		Me.cmbMachine_remap_port5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port5.FormattingEnabled = True
		Me.cmbMachine_remap_port5.Location = New System.Drawing.Point(262, 160)
		Me.cmbMachine_remap_port5.Name = "cmbMachine_remap_port5"
		Me.cmbMachine_remap_port5.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port5.TabIndex = 123
		'
		'lblMachine_remap
		'
		Me.lblMachine_remap.Location = New System.Drawing.Point(16, 28)
		Me.lblMachine_remap.Name = "lblMachine_remap"
		Me.lblMachine_remap.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap.TabIndex = 226
		Me.lblMachine_remap.Text = "IO/0"
		'
		'cmbMachine_remap_port6
		'
		Me.cmbMachine_remap_port6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port6.FormattingEnabled = True
		Me.cmbMachine_remap_port6.Location = New System.Drawing.Point(262, 187)
		Me.cmbMachine_remap_port6.Name = "cmbMachine_remap_port6"
		Me.cmbMachine_remap_port6.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port6.TabIndex = 125
		'
		'lblMachine_remap1
		'
		Me.lblMachine_remap1.Location = New System.Drawing.Point(16, 55)
		Me.lblMachine_remap1.Name = "lblMachine_remap1"
		Me.lblMachine_remap1.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap1.TabIndex = 231
		Me.lblMachine_remap1.Text = "IO/1"
		'
		'cmbMachine_remap7
		'
		Me.cmbMachine_remap7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap7.FormattingEnabled = True
		Me.cmbMachine_remap7.Location = New System.Drawing.Point(70, 214)
		Me.cmbMachine_remap7.Name = "cmbMachine_remap7"
		Me.cmbMachine_remap7.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap7.TabIndex = 126
		'
		'lblMachine_remap2
		'
		Me.lblMachine_remap2.Location = New System.Drawing.Point(16, 82)
		Me.lblMachine_remap2.Name = "lblMachine_remap2"
		Me.lblMachine_remap2.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap2.TabIndex = 234
		Me.lblMachine_remap2.Text = "IO/2"
		'
		'cmbMachine_remap6
		'
		Me.cmbMachine_remap6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap6.FormattingEnabled = True
		Me.cmbMachine_remap6.Location = New System.Drawing.Point(70, 187)
		Me.cmbMachine_remap6.Name = "cmbMachine_remap6"
		Me.cmbMachine_remap6.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap6.TabIndex = 124
		'
		'lblMachine_remap13
		'
		Me.lblMachine_remap13.Location = New System.Drawing.Point(16, 109)
		Me.lblMachine_remap13.Name = "lblMachine_remap13"
		Me.lblMachine_remap13.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap13.TabIndex = 237
		Me.lblMachine_remap13.Text = "IO/3"
		'
		'cmbMachine_remap5
		'
		Me.cmbMachine_remap5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap5.FormattingEnabled = True
		Me.cmbMachine_remap5.Location = New System.Drawing.Point(70, 160)
		Me.cmbMachine_remap5.Name = "cmbMachine_remap5"
		Me.cmbMachine_remap5.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap5.TabIndex = 122
		'
		'lblMachine_remap4
		'
		Me.lblMachine_remap4.Location = New System.Drawing.Point(16, 136)
		Me.lblMachine_remap4.Name = "lblMachine_remap4"
		Me.lblMachine_remap4.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap4.TabIndex = 240
		Me.lblMachine_remap4.Text = "IO/4"
		'
		'cmbMachine_remap1
		'
		Me.cmbMachine_remap1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap1.FormattingEnabled = True
		Me.cmbMachine_remap1.Location = New System.Drawing.Point(70, 52)
		Me.cmbMachine_remap1.Name = "cmbMachine_remap1"
		Me.cmbMachine_remap1.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap1.TabIndex = 114
		'
		'lblMachine_remap5
		'
		Me.lblMachine_remap5.Location = New System.Drawing.Point(16, 163)
		Me.lblMachine_remap5.Name = "lblMachine_remap5"
		Me.lblMachine_remap5.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap5.TabIndex = 243
		Me.lblMachine_remap5.Text = "IO/5"
		'
		'cmbMachine_remap2
		'
		Me.cmbMachine_remap2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap2.FormattingEnabled = True
		Me.cmbMachine_remap2.Location = New System.Drawing.Point(70, 79)
		Me.cmbMachine_remap2.Name = "cmbMachine_remap2"
		Me.cmbMachine_remap2.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap2.TabIndex = 116
		'
		'lblMachine_remap6
		'
		Me.lblMachine_remap6.Location = New System.Drawing.Point(16, 190)
		Me.lblMachine_remap6.Name = "lblMachine_remap6"
		Me.lblMachine_remap6.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap6.TabIndex = 246
		Me.lblMachine_remap6.Text = "IO/6"
		'
		'cmbMachine_remap3
		'
		Me.cmbMachine_remap3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap3.FormattingEnabled = True
		Me.cmbMachine_remap3.Location = New System.Drawing.Point(70, 106)
		Me.cmbMachine_remap3.Name = "cmbMachine_remap3"
		Me.cmbMachine_remap3.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap3.TabIndex = 118
		'
		'lblMachine_remap7
		'
		Me.lblMachine_remap7.Location = New System.Drawing.Point(16, 217)
		Me.lblMachine_remap7.Name = "lblMachine_remap7"
		Me.lblMachine_remap7.Size = New System.Drawing.Size(46, 20)
		Me.lblMachine_remap7.TabIndex = 249
		Me.lblMachine_remap7.Text = "IO/7"
		'
		'cmbMachine_remap4
		'
		Me.cmbMachine_remap4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap4.FormattingEnabled = True
		Me.cmbMachine_remap4.Location = New System.Drawing.Point(70, 133)
		Me.cmbMachine_remap4.Name = "cmbMachine_remap4"
		Me.cmbMachine_remap4.Size = New System.Drawing.Size(171, 21)
		Me.cmbMachine_remap4.TabIndex = 120
		'
		'lblMachine_remap_enabled
		'
		Me.lblMachine_remap_enabled.AutoSize = True
		Me.lblMachine_remap_enabled.Location = New System.Drawing.Point(16, 243)
		Me.lblMachine_remap_enabled.Name = "lblMachine_remap_enabled"
		Me.lblMachine_remap_enabled.Size = New System.Drawing.Size(45, 13)
		Me.lblMachine_remap_enabled.TabIndex = 251
		Me.lblMachine_remap_enabled.Text = "Enabled"
		'
		'cmbMachine_remap_port0
		'
		Me.cmbMachine_remap_port0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMachine_remap_port0.FormattingEnabled = True
		Me.cmbMachine_remap_port0.Location = New System.Drawing.Point(262, 25)
		Me.cmbMachine_remap_port0.Name = "cmbMachine_remap_port0"
		Me.cmbMachine_remap_port0.Size = New System.Drawing.Size(116, 21)
		Me.cmbMachine_remap_port0.TabIndex = 113
		'
		'cbxMachine_location_port_enabled
		'
		Me.cbxMachine_location_port_enabled.AutoSize = True
		Me.cbxMachine_location_port_enabled.Location = New System.Drawing.Point(512, 142)
		Me.cbxMachine_location_port_enabled.Name = "cbxMachine_location_port_enabled"
		Me.cbxMachine_location_port_enabled.Size = New System.Drawing.Size(15, 14)
		Me.cbxMachine_location_port_enabled.TabIndex = 111
		Me.cbxMachine_location_port_enabled.UseVisualStyleBackColor = True
	End Sub
End Class
