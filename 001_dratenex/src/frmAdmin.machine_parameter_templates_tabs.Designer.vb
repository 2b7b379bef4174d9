Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'HUOM: Seuraava toimenpide vaaditaan Windowsin lomakesuunnitteluohjelmaa varten.
    'Voit muokata sitä käyttämällä Windowsin lomakesuunnitteluohjelmaa.  
    'Älä muokkaa sitä käyttämällä koodieditoria.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'txtMachine_cycle_recalc_factor
        '
        Me.txtMachine_cycle_recalc_factor.Name = "txtMachine_cycle_recalc_factor"
        Me.txtMachine_cycle_recalc_factor.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle_recalc_factor.TabIndex = 16
        '
        'lblMachine_cycle_recalc_factor
        '
        Me.lblMachine_cycle_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle_recalc_factor.Location = New System.Drawing.Point(503, 134)
        Me.lblMachine_cycle_recalc_factor.Name = "lblMachine_cycle_recalc_factor"
        Me.lblMachine_cycle_recalc_factor.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_cycle_recalc_factor.TabIndex = 177
        Me.lblMachine_cycle_recalc_factor.Text = "Cycle recalc factor"
        '
        'lblMachine_divide_cycle_time
        '
        Me.lblMachine_divide_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_divide_cycle_time.Location = New System.Drawing.Point(9, 221)
        Me.lblMachine_divide_cycle_time.Name = "lblMachine_divide_cycle_time"
        Me.lblMachine_divide_cycle_time.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_divide_cycle_time.TabIndex = 188
        Me.lblMachine_divide_cycle_time.Text = "Divide cycle time"
        '
        'txtMachine_divide_cycle_time
        '
        Me.txtMachine_divide_cycle_time.Location = New System.Drawing.Point(253, 220)
        Me.txtMachine_divide_cycle_time.MaxLength = 10
        Me.txtMachine_divide_cycle_time.Name = "txtMachine_divide_cycle_time"
        Me.txtMachine_divide_cycle_time.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_divide_cycle_time.TabIndex = 9
        '
        'tabpMachines_parameters_templates
        '
        Me.tabpMachines_parameters_templates.Controls.Add(Me.cbxMachines_parameters6_template_eTouch_parameters)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.lblMachines_parameters6_template_eTouch_parameters)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.lblMachines_configuration_template)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.cbxMachines_parameters6_template_scrap_reasons)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.cbxMachines_parameters6_template_stop_reasons)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.cbxMachines_parameters6_template_special_functions)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.lblMachines_parameters6_template_scrap_reasons)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.lblMachines_parameters6_template_stop_reasons)
        Me.tabpMachines_parameters_templates.Controls.Add(Me.lblMachines_parameters6_template_special_functions)
        Me.tabpMachines_parameters_templates.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters_templates.Name = "tabpMachines_parameters_templates"
        Me.tabpMachines_parameters_templates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters_templates.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters_templates.TabIndex = 8
        Me.tabpMachines_parameters_templates.Text = "machine_parameters_templates"
        Me.tabpMachines_parameters_templates.UseVisualStyleBackColor = True
        '
        'cbxMachines_parameters6_template_eTouch_parameters
        '
        Me.cbxMachines_parameters6_template_eTouch_parameters.Location = New System.Drawing.Point(165, 44)
        Me.cbxMachines_parameters6_template_eTouch_parameters.Name = "cbxMachines_parameters6_template_eTouch_parameters"
        Me.cbxMachines_parameters6_template_eTouch_parameters.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines_parameters6_template_eTouch_parameters.Size = New System.Drawing.Size(229, 20)
        Me.cbxMachines_parameters6_template_eTouch_parameters.TabIndex = 12
        '
        'lblMachines_parameters6_template_eTouch_parameters
        '
        Me.lblMachines_parameters6_template_eTouch_parameters.Location = New System.Drawing.Point(11, 47)
        Me.lblMachines_parameters6_template_eTouch_parameters.Name = "lblMachines_parameters6_template_eTouch_parameters"
        Me.lblMachines_parameters6_template_eTouch_parameters.Size = New System.Drawing.Size(93, 13)
        Me.lblMachines_parameters6_template_eTouch_parameters.TabIndex = 11
        Me.lblMachines_parameters6_template_eTouch_parameters.Text = "eTouch parameters"
        '
        'lblMachines_configuration_template
        '
        Me.lblMachines_configuration_template.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachines_configuration_template.Location = New System.Drawing.Point(6, 16)
        Me.lblMachines_configuration_template.Name = "lblMachines_configuration_template"
        Me.lblMachines_configuration_template.Size = New System.Drawing.Size(384, 20)
        Me.lblMachines_configuration_template.TabIndex = 8
        Me.lblMachines_configuration_template.Text = "Configurationtemplate"
        '
        'cbxMachines_parameters6_template_scrap_reasons
        '
        Me.cbxMachines_parameters6_template_scrap_reasons.Location = New System.Drawing.Point(165, 125)
        Me.cbxMachines_parameters6_template_scrap_reasons.Name = "cbxMachines_parameters6_template_scrap_reasons"
        Me.cbxMachines_parameters6_template_scrap_reasons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines_parameters6_template_scrap_reasons.Size = New System.Drawing.Size(229, 20)
        Me.cbxMachines_parameters6_template_scrap_reasons.TabIndex = 7
        '
        'cbxMachines_parameters6_template_stop_reasons
        '
        Me.cbxMachines_parameters6_template_stop_reasons.Location = New System.Drawing.Point(165, 96)
        Me.cbxMachines_parameters6_template_stop_reasons.Name = "cbxMachines_parameters6_template_stop_reasons"
        Me.cbxMachines_parameters6_template_stop_reasons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines_parameters6_template_stop_reasons.Size = New System.Drawing.Size(229, 20)
        Me.cbxMachines_parameters6_template_stop_reasons.TabIndex = 6
        '
        'cbxMachines_parameters6_template_special_functions
        '
        Me.cbxMachines_parameters6_template_special_functions.Location = New System.Drawing.Point(165, 70)
        Me.cbxMachines_parameters6_template_special_functions.Name = "cbxMachines_parameters6_template_special_functions"
        Me.cbxMachines_parameters6_template_special_functions.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines_parameters6_template_special_functions.Size = New System.Drawing.Size(229, 20)
        Me.cbxMachines_parameters6_template_special_functions.TabIndex = 5
        '
        'lblMachines_parameters6_template_scrap_reasons
        '
        Me.lblMachines_parameters6_template_scrap_reasons.Location = New System.Drawing.Point(13, 128)
        Me.lblMachines_parameters6_template_scrap_reasons.Name = "lblMachines_parameters6_template_scrap_reasons"
        Me.lblMachines_parameters6_template_scrap_reasons.Size = New System.Drawing.Size(65, 13)
        Me.lblMachines_parameters6_template_scrap_reasons.TabIndex = 3
        Me.lblMachines_parameters6_template_scrap_reasons.Text = "Scrapreasons"
        '
        'lblMachines_parameters6_template_stop_reasons
        '
        Me.lblMachines_parameters6_template_stop_reasons.Location = New System.Drawing.Point(13, 102)
        Me.lblMachines_parameters6_template_stop_reasons.Name = "lblMachines_parameters6_template_stop_reasons"
        Me.lblMachines_parameters6_template_stop_reasons.Size = New System.Drawing.Size(60, 13)
        Me.lblMachines_parameters6_template_stop_reasons.TabIndex = 2
        Me.lblMachines_parameters6_template_stop_reasons.Text = "Stopreasons"
        '
        'lblMachines_parameters6_template_special_functions
        '
        Me.lblMachines_parameters6_template_special_functions.Location = New System.Drawing.Point(13, 76)
        Me.lblMachines_parameters6_template_special_functions.Name = "lblMachines_parameters6_template_special_functions"
        Me.lblMachines_parameters6_template_special_functions.Size = New System.Drawing.Size(80, 13)
        Me.lblMachines_parameters6_template_special_functions.TabIndex = 1
        Me.lblMachines_parameters6_template_special_functions.Text = "Special functions"
        '
        'tabpMachines_parameters2
        '
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_auto_scrap_code_setup_time)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_auto_scrap_code_setup_time)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachines_use_io_io_diff_scrap_machine)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxCounter2_as_qty)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblCounter2_scrap_as_qty)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxCount_scrap_as_qty_C4)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblCount_scrap_as_qty_C4)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxCount_scrap_as_qty_C3)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblCount_scrap_as_qty_C3)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_MAC_address)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachines_MAC_address)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachines_my_cycles_from_c2)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachines_my_cycles_from_c2)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_box_max_counter)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_box_max_counter)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachines_use_io_io_diff_scrap)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachines_use_io_io_diff_scrap)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_speed_over_100)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_EE_target)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_quality_target)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_EE_target)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_speed_over_100)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_tool_counter)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_tool_counter)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_quality_target)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_manual_machine)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_manual_machine)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_log_book_enable)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_log_book_enable)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_show_warning_order_ready)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_show_warning_order_ready)
        Me.tabpMachines_parameters2.Controls.Add(Me.cbxMachine_automatic_order_restart)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_automatic_order_restart)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_auto_scrap_io)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_auto_scrap_code)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_auto_scrap_code)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_auto_scrap_io)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_order_qty_calc)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_min_stop_time_for_coding)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_min_stop_time_for_coding)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_order_qty_calc)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_stop_category)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_stop_category)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_scrap_category)
        Me.tabpMachines_parameters2.Controls.Add(Me.txtMachine_scrap_alarm_percent)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_scrap_alarm_percent)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_scrap_category)
        Me.tabpMachines_parameters2.Controls.Add(Me.lblMachine_checklist)
        Me.tabpMachines_parameters2.Controls.Add(Me.cmbMachine_checklist)
        Me.tabpMachines_parameters2.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters2.Name = "tabpMachines_parameters2"
        Me.tabpMachines_parameters2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters2.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters2.TabIndex = 1
        Me.tabpMachines_parameters2.Text = "machines parameters 2"
        Me.tabpMachines_parameters2.UseVisualStyleBackColor = True
        '
        'cmbMachine_auto_scrap_code_setup_time
        '
        Me.cmbMachine_auto_scrap_code_setup_time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_auto_scrap_code_setup_time.FormattingEnabled = True
        Me.cmbMachine_auto_scrap_code_setup_time.Location = New System.Drawing.Point(253, 60)
        Me.cmbMachine_auto_scrap_code_setup_time.Name = "cmbMachine_auto_scrap_code_setup_time"
        Me.cmbMachine_auto_scrap_code_setup_time.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_auto_scrap_code_setup_time.TabIndex = 320
        '
        'lblMachine_auto_scrap_code_setup_time
        '
        Me.lblMachine_auto_scrap_code_setup_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_auto_scrap_code_setup_time.Location = New System.Drawing.Point(7, 61)
        Me.lblMachine_auto_scrap_code_setup_time.Name = "lblMachine_auto_scrap_code_setup_time"
        Me.lblMachine_auto_scrap_code_setup_time.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_auto_scrap_code_setup_time.TabIndex = 321
        Me.lblMachine_auto_scrap_code_setup_time.Text = "Scrapcode setup time"
        '
        'cmbMachines_use_io_io_diff_scrap_machine
        '
        Me.cmbMachines_use_io_io_diff_scrap_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachines_use_io_io_diff_scrap_machine.Enabled = False
        Me.cmbMachines_use_io_io_diff_scrap_machine.FormattingEnabled = True
        Me.cmbMachines_use_io_io_diff_scrap_machine.Location = New System.Drawing.Point(274, 136)
        Me.cmbMachines_use_io_io_diff_scrap_machine.Name = "cmbMachines_use_io_io_diff_scrap_machine"
        Me.cmbMachines_use_io_io_diff_scrap_machine.Size = New System.Drawing.Size(209, 21)
        Me.cmbMachines_use_io_io_diff_scrap_machine.TabIndex = 319
        '
        'cbxCounter2_as_qty
        '
        Me.cbxCounter2_as_qty.AutoSize = True
        Me.cbxCounter2_as_qty.Location = New System.Drawing.Point(737, 248)
        Me.cbxCounter2_as_qty.Name = "cbxCounter2_as_qty"
        Me.cbxCounter2_as_qty.Size = New System.Drawing.Size(15, 14)
        Me.cbxCounter2_as_qty.TabIndex = 317
        Me.cbxCounter2_as_qty.UseVisualStyleBackColor = True
        '
        'lblCounter2_scrap_as_qty
        '
        Me.lblCounter2_scrap_as_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter2_scrap_as_qty.Location = New System.Drawing.Point(490, 243)
        Me.lblCounter2_scrap_as_qty.Name = "lblCounter2_scrap_as_qty"
        Me.lblCounter2_scrap_as_qty.Size = New System.Drawing.Size(241, 19)
        Me.lblCounter2_scrap_as_qty.TabIndex = 318
        Me.lblCounter2_scrap_as_qty.Text = "Count scrap as qty for C2"
        '
        'cbxCount_scrap_as_qty_C4
        '
        Me.cbxCount_scrap_as_qty_C4.AutoSize = True
        Me.cbxCount_scrap_as_qty_C4.Location = New System.Drawing.Point(871, 248)
        Me.cbxCount_scrap_as_qty_C4.Name = "cbxCount_scrap_as_qty_C4"
        Me.cbxCount_scrap_as_qty_C4.Size = New System.Drawing.Size(15, 14)
        Me.cbxCount_scrap_as_qty_C4.TabIndex = 264
        Me.cbxCount_scrap_as_qty_C4.UseVisualStyleBackColor = True
        '
        'lblCount_scrap_as_qty_C4
        '
        Me.lblCount_scrap_as_qty_C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount_scrap_as_qty_C4.Location = New System.Drawing.Point(837, 246)
        Me.lblCount_scrap_as_qty_C4.Name = "lblCount_scrap_as_qty_C4"
        Me.lblCount_scrap_as_qty_C4.Size = New System.Drawing.Size(28, 19)
        Me.lblCount_scrap_as_qty_C4.TabIndex = 265
        Me.lblCount_scrap_as_qty_C4.Text = "C4"
        '
        'cbxCount_scrap_as_qty_C3
        '
        Me.cbxCount_scrap_as_qty_C3.AutoSize = True
        Me.cbxCount_scrap_as_qty_C3.Location = New System.Drawing.Point(805, 248)
        Me.cbxCount_scrap_as_qty_C3.Name = "cbxCount_scrap_as_qty_C3"
        Me.cbxCount_scrap_as_qty_C3.Size = New System.Drawing.Size(15, 14)
        Me.cbxCount_scrap_as_qty_C3.TabIndex = 262
        Me.cbxCount_scrap_as_qty_C3.UseVisualStyleBackColor = True
        '
        'lblCount_scrap_as_qty_C3
        '
        Me.lblCount_scrap_as_qty_C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount_scrap_as_qty_C3.Location = New System.Drawing.Point(768, 246)
        Me.lblCount_scrap_as_qty_C3.Name = "lblCount_scrap_as_qty_C3"
        Me.lblCount_scrap_as_qty_C3.Size = New System.Drawing.Size(31, 19)
        Me.lblCount_scrap_as_qty_C3.TabIndex = 263
        Me.lblCount_scrap_as_qty_C3.Text = "C3"
        '
        'txtMachine_MAC_address
        '
        Me.txtMachine_MAC_address.Location = New System.Drawing.Point(737, 213)
        Me.txtMachine_MAC_address.Name = "txtMachine_MAC_address"
        Me.txtMachine_MAC_address.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_MAC_address.TabIndex = 261
        Me.txtMachine_MAC_address.Text = "12345678910"
        '
        'lblMachines_MAC_address
        '
        Me.lblMachines_MAC_address.AutoSize = True
        Me.lblMachines_MAC_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachines_MAC_address.Location = New System.Drawing.Point(490, 212)
        Me.lblMachines_MAC_address.Name = "lblMachines_MAC_address"
        Me.lblMachines_MAC_address.Size = New System.Drawing.Size(90, 16)
        Me.lblMachines_MAC_address.TabIndex = 260
        Me.lblMachines_MAC_address.Text = "MAC address"
        '
        'cbxMachines_my_cycles_from_c2
        '
        Me.cbxMachines_my_cycles_from_c2.AutoSize = True
        Me.cbxMachines_my_cycles_from_c2.Location = New System.Drawing.Point(737, 192)
        Me.cbxMachines_my_cycles_from_c2.Name = "cbxMachines_my_cycles_from_c2"
        Me.cbxMachines_my_cycles_from_c2.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachines_my_cycles_from_c2.TabIndex = 258
        Me.cbxMachines_my_cycles_from_c2.UseVisualStyleBackColor = True
        '
        'lblMachines_my_cycles_from_c2
        '
        Me.lblMachines_my_cycles_from_c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachines_my_cycles_from_c2.Location = New System.Drawing.Point(489, 190)
        Me.lblMachines_my_cycles_from_c2.Name = "lblMachines_my_cycles_from_c2"
        Me.lblMachines_my_cycles_from_c2.Size = New System.Drawing.Size(238, 19)
        Me.lblMachines_my_cycles_from_c2.TabIndex = 259
        Me.lblMachines_my_cycles_from_c2.Text = "My cycles from C2"
        '
        'txtMachine_box_max_counter
        '
        Me.txtMachine_box_max_counter.Location = New System.Drawing.Point(737, 166)
        Me.txtMachine_box_max_counter.MaxLength = 50
        Me.txtMachine_box_max_counter.Name = "txtMachine_box_max_counter"
        Me.txtMachine_box_max_counter.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_box_max_counter.TabIndex = 38
        '
        'lblMachine_box_max_counter
        '
        Me.lblMachine_box_max_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_box_max_counter.Location = New System.Drawing.Point(489, 167)
        Me.lblMachine_box_max_counter.Name = "lblMachine_box_max_counter"
        Me.lblMachine_box_max_counter.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_box_max_counter.TabIndex = 257
        Me.lblMachine_box_max_counter.Text = "Box max counter"
        '
        'cbxMachines_use_io_io_diff_scrap
        '
        Me.cbxMachines_use_io_io_diff_scrap.AutoSize = True
        Me.cbxMachines_use_io_io_diff_scrap.Location = New System.Drawing.Point(253, 139)
        Me.cbxMachines_use_io_io_diff_scrap.Name = "cbxMachines_use_io_io_diff_scrap"
        Me.cbxMachines_use_io_io_diff_scrap.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachines_use_io_io_diff_scrap.TabIndex = 25
        Me.cbxMachines_use_io_io_diff_scrap.UseVisualStyleBackColor = True
        '
        'lblMachines_use_io_io_diff_scrap
        '
        Me.lblMachines_use_io_io_diff_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachines_use_io_io_diff_scrap.Location = New System.Drawing.Point(7, 137)
        Me.lblMachines_use_io_io_diff_scrap.Name = "lblMachines_use_io_io_diff_scrap"
        Me.lblMachines_use_io_io_diff_scrap.Size = New System.Drawing.Size(238, 19)
        Me.lblMachines_use_io_io_diff_scrap.TabIndex = 256
        Me.lblMachines_use_io_io_diff_scrap.Text = "Differensscrap IO1-IO0"
        '
        'cbxMachine_speed_over_100
        '
        Me.cbxMachine_speed_over_100.AutoSize = True
        Me.cbxMachine_speed_over_100.Location = New System.Drawing.Point(737, 94)
        Me.cbxMachine_speed_over_100.Name = "cbxMachine_speed_over_100"
        Me.cbxMachine_speed_over_100.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_speed_over_100.TabIndex = 35
        Me.cbxMachine_speed_over_100.UseVisualStyleBackColor = True
        '
        'lblMachine_EE_target
        '
        Me.lblMachine_EE_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_EE_target.Location = New System.Drawing.Point(489, 141)
        Me.lblMachine_EE_target.Name = "lblMachine_EE_target"
        Me.lblMachine_EE_target.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_EE_target.TabIndex = 181
        Me.lblMachine_EE_target.Text = "EE target"
        '
        'lblMachine_quality_target
        '
        Me.lblMachine_quality_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_quality_target.Location = New System.Drawing.Point(490, 115)
        Me.lblMachine_quality_target.Name = "lblMachine_quality_target"
        Me.lblMachine_quality_target.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_quality_target.TabIndex = 183
        Me.lblMachine_quality_target.Text = "Quality target"
        '
        'txtMachine_EE_target
        '
        Me.txtMachine_EE_target.Location = New System.Drawing.Point(737, 140)
        Me.txtMachine_EE_target.MaxLength = 50
        Me.txtMachine_EE_target.Name = "txtMachine_EE_target"
        Me.txtMachine_EE_target.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_EE_target.TabIndex = 37
        '
        'lblMachine_speed_over_100
        '
        Me.lblMachine_speed_over_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_speed_over_100.Location = New System.Drawing.Point(489, 92)
        Me.lblMachine_speed_over_100.Name = "lblMachine_speed_over_100"
        Me.lblMachine_speed_over_100.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_speed_over_100.TabIndex = 254
        Me.lblMachine_speed_over_100.Text = "Show speed over 100 green"
        '
        'cbxMachine_tool_counter
        '
        Me.cbxMachine_tool_counter.AutoSize = True
        Me.cbxMachine_tool_counter.Location = New System.Drawing.Point(737, 74)
        Me.cbxMachine_tool_counter.Name = "cbxMachine_tool_counter"
        Me.cbxMachine_tool_counter.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_tool_counter.TabIndex = 34
        Me.cbxMachine_tool_counter.UseVisualStyleBackColor = True
        '
        'lblMachine_tool_counter
        '
        Me.lblMachine_tool_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_tool_counter.Location = New System.Drawing.Point(489, 72)
        Me.lblMachine_tool_counter.Name = "lblMachine_tool_counter"
        Me.lblMachine_tool_counter.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_tool_counter.TabIndex = 252
        Me.lblMachine_tool_counter.Text = "Enumeration tool"
        '
        'txtMachine_quality_target
        '
        Me.txtMachine_quality_target.Location = New System.Drawing.Point(737, 114)
        Me.txtMachine_quality_target.MaxLength = 50
        Me.txtMachine_quality_target.Name = "txtMachine_quality_target"
        Me.txtMachine_quality_target.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_quality_target.TabIndex = 36
        '
        'cbxMachine_manual_machine
        '
        Me.cbxMachine_manual_machine.AutoSize = True
        Me.cbxMachine_manual_machine.Location = New System.Drawing.Point(737, 54)
        Me.cbxMachine_manual_machine.Name = "cbxMachine_manual_machine"
        Me.cbxMachine_manual_machine.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_manual_machine.TabIndex = 33
        Me.cbxMachine_manual_machine.UseVisualStyleBackColor = True
        '
        'lblMachine_manual_machine
        '
        Me.lblMachine_manual_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_manual_machine.Location = New System.Drawing.Point(489, 52)
        Me.lblMachine_manual_machine.Name = "lblMachine_manual_machine"
        Me.lblMachine_manual_machine.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_manual_machine.TabIndex = 251
        Me.lblMachine_manual_machine.Text = "Manual machine"
        '
        'cbxMachine_log_book_enable
        '
        Me.cbxMachine_log_book_enable.AutoSize = True
        Me.cbxMachine_log_book_enable.Location = New System.Drawing.Point(737, 34)
        Me.cbxMachine_log_book_enable.Name = "cbxMachine_log_book_enable"
        Me.cbxMachine_log_book_enable.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_log_book_enable.TabIndex = 32
        Me.cbxMachine_log_book_enable.UseVisualStyleBackColor = True
        '
        'lblMachine_log_book_enable
        '
        Me.lblMachine_log_book_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_log_book_enable.Location = New System.Drawing.Point(489, 33)
        Me.lblMachine_log_book_enable.Name = "lblMachine_log_book_enable"
        Me.lblMachine_log_book_enable.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_log_book_enable.TabIndex = 250
        Me.lblMachine_log_book_enable.Text = "Log book enable"
        '
        'lblMachine_show_warning_order_ready
        '
        Me.lblMachine_show_warning_order_ready.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_show_warning_order_ready.Location = New System.Drawing.Point(7, 204)
        Me.lblMachine_show_warning_order_ready.Name = "lblMachine_show_warning_order_ready"
        Me.lblMachine_show_warning_order_ready.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_show_warning_order_ready.TabIndex = 245
        Me.lblMachine_show_warning_order_ready.Text = "Show warning order ready"
        '
        'cbxMachine_show_warning_order_ready
        '
        Me.cbxMachine_show_warning_order_ready.AutoSize = True
        Me.cbxMachine_show_warning_order_ready.Location = New System.Drawing.Point(253, 206)
        Me.cbxMachine_show_warning_order_ready.Name = "cbxMachine_show_warning_order_ready"
        Me.cbxMachine_show_warning_order_ready.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_show_warning_order_ready.TabIndex = 28
        Me.cbxMachine_show_warning_order_ready.UseVisualStyleBackColor = True
        '
        'cbxMachine_automatic_order_restart
        '
        Me.cbxMachine_automatic_order_restart.AutoSize = True
        Me.cbxMachine_automatic_order_restart.Location = New System.Drawing.Point(253, 186)
        Me.cbxMachine_automatic_order_restart.Name = "cbxMachine_automatic_order_restart"
        Me.cbxMachine_automatic_order_restart.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_automatic_order_restart.TabIndex = 27
        Me.cbxMachine_automatic_order_restart.UseVisualStyleBackColor = True
        '
        'lblMachine_automatic_order_restart
        '
        Me.lblMachine_automatic_order_restart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_automatic_order_restart.Location = New System.Drawing.Point(7, 184)
        Me.lblMachine_automatic_order_restart.Name = "lblMachine_automatic_order_restart"
        Me.lblMachine_automatic_order_restart.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_automatic_order_restart.TabIndex = 244
        Me.lblMachine_automatic_order_restart.Text = "Automatic restart order"
        '
        'txtMachine_auto_scrap_io
        '
        Me.txtMachine_auto_scrap_io.Location = New System.Drawing.Point(253, 87)
        Me.txtMachine_auto_scrap_io.MaxLength = 10
        Me.txtMachine_auto_scrap_io.Name = "txtMachine_auto_scrap_io"
        Me.txtMachine_auto_scrap_io.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_auto_scrap_io.TabIndex = 23
        '
        'cmbMachine_auto_scrap_code
        '
        Me.cmbMachine_auto_scrap_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_auto_scrap_code.FormattingEnabled = True
        Me.cmbMachine_auto_scrap_code.Location = New System.Drawing.Point(253, 33)
        Me.cmbMachine_auto_scrap_code.Name = "cmbMachine_auto_scrap_code"
        Me.cmbMachine_auto_scrap_code.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_auto_scrap_code.TabIndex = 22
        '
        'lblMachine_auto_scrap_code
        '
        Me.lblMachine_auto_scrap_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_auto_scrap_code.Location = New System.Drawing.Point(7, 34)
        Me.lblMachine_auto_scrap_code.Name = "lblMachine_auto_scrap_code"
        Me.lblMachine_auto_scrap_code.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_auto_scrap_code.TabIndex = 230
        Me.lblMachine_auto_scrap_code.Text = "Scrapcode scrapmanagement"
        '
        'lblMachine_auto_scrap_io
        '
        Me.lblMachine_auto_scrap_io.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_auto_scrap_io.Location = New System.Drawing.Point(7, 88)
        Me.lblMachine_auto_scrap_io.Name = "lblMachine_auto_scrap_io"
        Me.lblMachine_auto_scrap_io.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_auto_scrap_io.TabIndex = 230
        Me.lblMachine_auto_scrap_io.Text = "IO scrapmanagement"
        '
        'lblMachine_order_qty_calc
        '
        Me.lblMachine_order_qty_calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_order_qty_calc.Location = New System.Drawing.Point(7, 160)
        Me.lblMachine_order_qty_calc.Name = "lblMachine_order_qty_calc"
        Me.lblMachine_order_qty_calc.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_order_qty_calc.TabIndex = 146
        Me.lblMachine_order_qty_calc.Text = "Order quantity calculation"
        '
        'txtMachine_min_stop_time_for_coding
        '
        Me.txtMachine_min_stop_time_for_coding.Location = New System.Drawing.Point(253, 253)
        Me.txtMachine_min_stop_time_for_coding.MaxLength = 10
        Me.txtMachine_min_stop_time_for_coding.Name = "txtMachine_min_stop_time_for_coding"
        Me.txtMachine_min_stop_time_for_coding.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_min_stop_time_for_coding.TabIndex = 30
        '
        'lblMachine_min_stop_time_for_coding
        '
        Me.lblMachine_min_stop_time_for_coding.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_min_stop_time_for_coding.Location = New System.Drawing.Point(7, 254)
        Me.lblMachine_min_stop_time_for_coding.Name = "lblMachine_min_stop_time_for_coding"
        Me.lblMachine_min_stop_time_for_coding.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_min_stop_time_for_coding.TabIndex = 194
        Me.lblMachine_min_stop_time_for_coding.Text = "Min time stop coding (s)"
        '
        'cmbMachine_order_qty_calc
        '
        Me.cmbMachine_order_qty_calc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_order_qty_calc.FormattingEnabled = True
        Me.cmbMachine_order_qty_calc.Location = New System.Drawing.Point(253, 159)
        Me.cmbMachine_order_qty_calc.Name = "cmbMachine_order_qty_calc"
        Me.cmbMachine_order_qty_calc.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_order_qty_calc.TabIndex = 26
        '
        'lblMachine_stop_category
        '
        Me.lblMachine_stop_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stop_category.Location = New System.Drawing.Point(7, 227)
        Me.lblMachine_stop_category.Name = "lblMachine_stop_category"
        Me.lblMachine_stop_category.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_stop_category.TabIndex = 170
        Me.lblMachine_stop_category.Text = "Stopreason category *"
        '
        'cmbMachine_stop_category
        '
        Me.cmbMachine_stop_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_stop_category.FormattingEnabled = True
        Me.cmbMachine_stop_category.Location = New System.Drawing.Point(253, 226)
        Me.cmbMachine_stop_category.Name = "cmbMachine_stop_category"
        Me.cmbMachine_stop_category.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_stop_category.TabIndex = 29
        '
        'lblMachine_scrap_category
        '
        Me.lblMachine_scrap_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_scrap_category.Location = New System.Drawing.Point(7, 7)
        Me.lblMachine_scrap_category.Name = "lblMachine_scrap_category"
        Me.lblMachine_scrap_category.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_scrap_category.TabIndex = 185
        Me.lblMachine_scrap_category.Text = "Scrapreason category *"
        '
        'txtMachine_scrap_alarm_percent
        '
        Me.txtMachine_scrap_alarm_percent.Location = New System.Drawing.Point(253, 113)
        Me.txtMachine_scrap_alarm_percent.MaxLength = 50
        Me.txtMachine_scrap_alarm_percent.Name = "txtMachine_scrap_alarm_percent"
        Me.txtMachine_scrap_alarm_percent.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_scrap_alarm_percent.TabIndex = 24
        '
        'lblMachine_scrap_alarm_percent
        '
        Me.lblMachine_scrap_alarm_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_scrap_alarm_percent.Location = New System.Drawing.Point(7, 114)
        Me.lblMachine_scrap_alarm_percent.Name = "lblMachine_scrap_alarm_percent"
        Me.lblMachine_scrap_alarm_percent.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_scrap_alarm_percent.TabIndex = 214
        Me.lblMachine_scrap_alarm_percent.Text = "Limit warning scrap"
        '
        'cmbMachine_scrap_category
        '
        Me.cmbMachine_scrap_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_scrap_category.FormattingEnabled = True
        Me.cmbMachine_scrap_category.Location = New System.Drawing.Point(253, 6)
        Me.cmbMachine_scrap_category.Name = "cmbMachine_scrap_category"
        Me.cmbMachine_scrap_category.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_scrap_category.TabIndex = 21
        '
        'lblMachine_checklist
        '
        Me.lblMachine_checklist.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_checklist.Location = New System.Drawing.Point(492, 7)
        Me.lblMachine_checklist.Name = "lblMachine_checklist"
        Me.lblMachine_checklist.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_checklist.TabIndex = 196
        Me.lblMachine_checklist.Text = "Checklist *"
        '
        'cmbMachine_checklist
        '
        Me.cmbMachine_checklist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_checklist.FormattingEnabled = True
        Me.cmbMachine_checklist.Location = New System.Drawing.Point(738, 6)
        Me.cmbMachine_checklist.Name = "cmbMachine_checklist"
        Me.cmbMachine_checklist.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_checklist.TabIndex = 31
        '
        'tabpMachines_parameters3
        '
        Me.tabpMachines_parameters3.Controls.Add(Me.tbxMachines_automatic_scrap_percent)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachines_automatic_scrap_percent)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtPlanned_order_delete_percent)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblPlanned_order_delete_percent)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxMachine_activate_autoscrap_c4)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_activate_autoscrap_c4)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_autoscrapcode_c4)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_autoscrapcode_c4)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxBlock_status_order_full)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblBlock_status_order_full)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxMachine_activate_autoscrap_c2)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_activate_autoscrap_c2)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_picking_location)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_picking_location_erp)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_stop_reasons_heading)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxShort_stop_autocode)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblShort_stop_autocode)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtPortvalue_to_ignore_ASR_function)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtIO_to_ignore_ASR_function)
        Me.tabpMachines_parameters3.Controls.Add(Me.chxIgnore_activate_ASR)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblPortvalue_to_ignore_ASR_function)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblIO_to_ignore_ASR_function)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblIgnore_activate_ASR_header)
        Me.tabpMachines_parameters3.Controls.Add(Me.chkCalc_on_tool_count)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblCalc_on_toolcount)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtCapacity_factor)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblCapacity_factor)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtForce_cavities_to)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblForce_cavities_to)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxSumC1C4_to_cycles)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblSumC1C4_to_cycles)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_stat_value_3_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_stat_value_3_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_stat_value_2_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_stat_value_2_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_stat_value_1_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_stat_value_1_type)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_color_running)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_color_running)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_color_off)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_color_off)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_color_stopped)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_color_stopped)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_reset_stopreason_code)
        Me.tabpMachines_parameters3.Controls.Add(Me.cmbMachine_automatic_stopreason)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblReset_stop_reason_code)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblAutomatic_stop_reason)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_planned_unit_time_recalc_factor)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_planned_unit_time_recalc_factor)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxMachine_activate_autoscrap_c3)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_activate_autoscrap_c3)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_autoscrapcode_c2)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_autoscrapcode_c3)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_autoscrapcode_c2)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_autoscrapcode_c3)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxMachine_show_description)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_show_description)
        Me.tabpMachines_parameters3.Controls.Add(Me.txtMachine_erp_reporting_resource)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_erp_reporting_resource)
        Me.tabpMachines_parameters3.Controls.Add(Me.cbxMachine_full_count_65535)
        Me.tabpMachines_parameters3.Controls.Add(Me.lblMachine_full_count_65535)
        Me.tabpMachines_parameters3.Controls.Add(Me.btnMachine_stop_reasons)
        Me.tabpMachines_parameters3.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters3.Name = "tabpMachines_parameters3"
        Me.tabpMachines_parameters3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters3.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters3.TabIndex = 4
        Me.tabpMachines_parameters3.Text = "machines parameters 3"
        Me.tabpMachines_parameters3.UseVisualStyleBackColor = True
        '
        'tbxMachines_automatic_scrap_percent
        '
        Me.tbxMachines_automatic_scrap_percent.Location = New System.Drawing.Point(494, 258)
        Me.tbxMachines_automatic_scrap_percent.MaxLength = 50
        Me.tbxMachines_automatic_scrap_percent.Name = "tbxMachines_automatic_scrap_percent"
        Me.tbxMachines_automatic_scrap_percent.Size = New System.Drawing.Size(153, 21)
        Me.tbxMachines_automatic_scrap_percent.TabIndex = 326
        '
        'lblMachines_automatic_scrap_percent
        '
        Me.lblMachines_automatic_scrap_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachines_automatic_scrap_percent.Location = New System.Drawing.Point(340, 259)
        Me.lblMachines_automatic_scrap_percent.Name = "lblMachines_automatic_scrap_percent"
        Me.lblMachines_automatic_scrap_percent.Size = New System.Drawing.Size(148, 19)
        Me.lblMachines_automatic_scrap_percent.TabIndex = 325
        Me.lblMachines_automatic_scrap_percent.Text = "Automatic scrap (%)"
        '
        'txtPlanned_order_delete_percent
        '
        Me.txtPlanned_order_delete_percent.Location = New System.Drawing.Point(866, 255)
        Me.txtPlanned_order_delete_percent.MaxLength = 50
        Me.txtPlanned_order_delete_percent.Name = "txtPlanned_order_delete_percent"
        Me.txtPlanned_order_delete_percent.Size = New System.Drawing.Size(111, 21)
        Me.txtPlanned_order_delete_percent.TabIndex = 323
        '
        'lblPlanned_order_delete_percent
        '
        Me.lblPlanned_order_delete_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_delete_percent.Location = New System.Drawing.Point(654, 256)
        Me.lblPlanned_order_delete_percent.Name = "lblPlanned_order_delete_percent"
        Me.lblPlanned_order_delete_percent.Size = New System.Drawing.Size(213, 19)
        Me.lblPlanned_order_delete_percent.TabIndex = 324
        Me.lblPlanned_order_delete_percent.Text = "Planned order delete percent"
        '
        'cbxMachine_activate_autoscrap_c4
        '
        Me.cbxMachine_activate_autoscrap_c4.AutoSize = True
        Me.cbxMachine_activate_autoscrap_c4.Location = New System.Drawing.Point(216, 183)
        Me.cbxMachine_activate_autoscrap_c4.Name = "cbxMachine_activate_autoscrap_c4"
        Me.cbxMachine_activate_autoscrap_c4.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_activate_autoscrap_c4.TabIndex = 50
        Me.cbxMachine_activate_autoscrap_c4.UseVisualStyleBackColor = True
        '
        'lblMachine_activate_autoscrap_c4
        '
        Me.lblMachine_activate_autoscrap_c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_activate_autoscrap_c4.Location = New System.Drawing.Point(6, 181)
        Me.lblMachine_activate_autoscrap_c4.Name = "lblMachine_activate_autoscrap_c4"
        Me.lblMachine_activate_autoscrap_c4.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_activate_autoscrap_c4.TabIndex = 322
        Me.lblMachine_activate_autoscrap_c4.Text = "Activate autoscrap C4"
        '
        'txtMachine_autoscrapcode_c4
        '
        Me.txtMachine_autoscrapcode_c4.Location = New System.Drawing.Point(216, 205)
        Me.txtMachine_autoscrapcode_c4.MaxLength = 50
        Me.txtMachine_autoscrapcode_c4.Name = "txtMachine_autoscrapcode_c4"
        Me.txtMachine_autoscrapcode_c4.Size = New System.Drawing.Size(112, 21)
        Me.txtMachine_autoscrapcode_c4.TabIndex = 51
        '
        'lblMachine_autoscrapcode_c4
        '
        Me.lblMachine_autoscrapcode_c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_autoscrapcode_c4.Location = New System.Drawing.Point(6, 205)
        Me.lblMachine_autoscrapcode_c4.Name = "lblMachine_autoscrapcode_c4"
        Me.lblMachine_autoscrapcode_c4.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_autoscrapcode_c4.TabIndex = 321
        Me.lblMachine_autoscrapcode_c4.Text = "Autoscrapcode C4"
        '
        'cbxBlock_status_order_full
        '
        Me.cbxBlock_status_order_full.AutoSize = True
        Me.cbxBlock_status_order_full.Location = New System.Drawing.Point(866, 233)
        Me.cbxBlock_status_order_full.Name = "cbxBlock_status_order_full"
        Me.cbxBlock_status_order_full.Size = New System.Drawing.Size(15, 14)
        Me.cbxBlock_status_order_full.TabIndex = 72
        Me.cbxBlock_status_order_full.UseVisualStyleBackColor = True
        '
        'lblBlock_status_order_full
        '
        Me.lblBlock_status_order_full.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock_status_order_full.Location = New System.Drawing.Point(654, 232)
        Me.lblBlock_status_order_full.Name = "lblBlock_status_order_full"
        Me.lblBlock_status_order_full.Size = New System.Drawing.Size(194, 19)
        Me.lblBlock_status_order_full.TabIndex = 318
        Me.lblBlock_status_order_full.Text = "Block_status_order_full"
        '
        'cbxMachine_activate_autoscrap_c2
        '
        Me.cbxMachine_activate_autoscrap_c2.AutoSize = True
        Me.cbxMachine_activate_autoscrap_c2.Location = New System.Drawing.Point(216, 86)
        Me.cbxMachine_activate_autoscrap_c2.Name = "cbxMachine_activate_autoscrap_c2"
        Me.cbxMachine_activate_autoscrap_c2.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_activate_autoscrap_c2.TabIndex = 46
        Me.cbxMachine_activate_autoscrap_c2.UseVisualStyleBackColor = True
        '
        'lblMachine_activate_autoscrap_c2
        '
        Me.lblMachine_activate_autoscrap_c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_activate_autoscrap_c2.Location = New System.Drawing.Point(7, 81)
        Me.lblMachine_activate_autoscrap_c2.Name = "lblMachine_activate_autoscrap_c2"
        Me.lblMachine_activate_autoscrap_c2.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_activate_autoscrap_c2.TabIndex = 314
        Me.lblMachine_activate_autoscrap_c2.Text = "Activate autoscrap C2"
        '
        'lblMachine_picking_location
        '
        Me.lblMachine_picking_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_picking_location.Location = New System.Drawing.Point(654, 185)
        Me.lblMachine_picking_location.Name = "lblMachine_picking_location"
        Me.lblMachine_picking_location.Size = New System.Drawing.Size(163, 19)
        Me.lblMachine_picking_location.TabIndex = 312
        Me.lblMachine_picking_location.Text = "Pickinglocation ERP"
        '
        'txtMachine_picking_location_erp
        '
        Me.txtMachine_picking_location_erp.Location = New System.Drawing.Point(866, 184)
        Me.txtMachine_picking_location_erp.MaxLength = 50
        Me.txtMachine_picking_location_erp.Name = "txtMachine_picking_location_erp"
        Me.txtMachine_picking_location_erp.Size = New System.Drawing.Size(111, 21)
        Me.txtMachine_picking_location_erp.TabIndex = 70
        '
        'lblMachine_stop_reasons_heading
        '
        Me.lblMachine_stop_reasons_heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stop_reasons_heading.Location = New System.Drawing.Point(654, 149)
        Me.lblMachine_stop_reasons_heading.Name = "lblMachine_stop_reasons_heading"
        Me.lblMachine_stop_reasons_heading.Size = New System.Drawing.Size(272, 30)
        Me.lblMachine_stop_reasons_heading.TabIndex = 309
        Me.lblMachine_stop_reasons_heading.Text = "Short autocoded stop reason"
        Me.lblMachine_stop_reasons_heading.Visible = False
        '
        'cbxShort_stop_autocode
        '
        Me.cbxShort_stop_autocode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxShort_stop_autocode.FormattingEnabled = True
        Me.cbxShort_stop_autocode.Location = New System.Drawing.Point(823, 108)
        Me.cbxShort_stop_autocode.Name = "cbxShort_stop_autocode"
        Me.cbxShort_stop_autocode.Size = New System.Drawing.Size(154, 21)
        Me.cbxShort_stop_autocode.TabIndex = 68
        '
        'lblShort_stop_autocode
        '
        Me.lblShort_stop_autocode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShort_stop_autocode.Location = New System.Drawing.Point(654, 108)
        Me.lblShort_stop_autocode.Name = "lblShort_stop_autocode"
        Me.lblShort_stop_autocode.Size = New System.Drawing.Size(172, 43)
        Me.lblShort_stop_autocode.TabIndex = 307
        Me.lblShort_stop_autocode.Text = "Short autocoded stop reason"
        '
        'txtPortvalue_to_ignore_ASR_function
        '
        Me.txtPortvalue_to_ignore_ASR_function.Location = New System.Drawing.Point(890, 85)
        Me.txtPortvalue_to_ignore_ASR_function.MaxLength = 50
        Me.txtPortvalue_to_ignore_ASR_function.Name = "txtPortvalue_to_ignore_ASR_function"
        Me.txtPortvalue_to_ignore_ASR_function.Size = New System.Drawing.Size(87, 21)
        Me.txtPortvalue_to_ignore_ASR_function.TabIndex = 67
        '
        'txtIO_to_ignore_ASR_function
        '
        Me.txtIO_to_ignore_ASR_function.Location = New System.Drawing.Point(890, 59)
        Me.txtIO_to_ignore_ASR_function.MaxLength = 50
        Me.txtIO_to_ignore_ASR_function.Name = "txtIO_to_ignore_ASR_function"
        Me.txtIO_to_ignore_ASR_function.Size = New System.Drawing.Size(87, 21)
        Me.txtIO_to_ignore_ASR_function.TabIndex = 66
        '
        'chxIgnore_activate_ASR
        '
        Me.chxIgnore_activate_ASR.AutoSize = True
        Me.chxIgnore_activate_ASR.Location = New System.Drawing.Point(962, 39)
        Me.chxIgnore_activate_ASR.Name = "chxIgnore_activate_ASR"
        Me.chxIgnore_activate_ASR.Size = New System.Drawing.Size(15, 14)
        Me.chxIgnore_activate_ASR.TabIndex = 65
        Me.chxIgnore_activate_ASR.UseVisualStyleBackColor = True
        '
        'lblPortvalue_to_ignore_ASR_function
        '
        Me.lblPortvalue_to_ignore_ASR_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortvalue_to_ignore_ASR_function.Location = New System.Drawing.Point(654, 86)
        Me.lblPortvalue_to_ignore_ASR_function.Name = "lblPortvalue_to_ignore_ASR_function"
        Me.lblPortvalue_to_ignore_ASR_function.Size = New System.Drawing.Size(230, 19)
        Me.lblPortvalue_to_ignore_ASR_function.TabIndex = 303
        Me.lblPortvalue_to_ignore_ASR_function.Text = "Portvalue to ignore ASR function"
        '
        'lblIO_to_ignore_ASR_function
        '
        Me.lblIO_to_ignore_ASR_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIO_to_ignore_ASR_function.Location = New System.Drawing.Point(654, 60)
        Me.lblIO_to_ignore_ASR_function.Name = "lblIO_to_ignore_ASR_function"
        Me.lblIO_to_ignore_ASR_function.Size = New System.Drawing.Size(194, 19)
        Me.lblIO_to_ignore_ASR_function.TabIndex = 301
        Me.lblIO_to_ignore_ASR_function.Text = "IO to ignore ASR function"
        '
        'lblIgnore_activate_ASR_header
        '
        Me.lblIgnore_activate_ASR_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIgnore_activate_ASR_header.Location = New System.Drawing.Point(654, 34)
        Me.lblIgnore_activate_ASR_header.Name = "lblIgnore_activate_ASR_header"
        Me.lblIgnore_activate_ASR_header.Size = New System.Drawing.Size(276, 19)
        Me.lblIgnore_activate_ASR_header.TabIndex = 299
        Me.lblIgnore_activate_ASR_header.Text = "Activate ignore ASR function"
        '
        'chkCalc_on_tool_count
        '
        Me.chkCalc_on_tool_count.AutoSize = True
        Me.chkCalc_on_tool_count.Location = New System.Drawing.Point(632, 239)
        Me.chkCalc_on_tool_count.Name = "chkCalc_on_tool_count"
        Me.chkCalc_on_tool_count.Size = New System.Drawing.Size(15, 14)
        Me.chkCalc_on_tool_count.TabIndex = 63
        Me.chkCalc_on_tool_count.UseVisualStyleBackColor = True
        '
        'lblCalc_on_toolcount
        '
        Me.lblCalc_on_toolcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc_on_toolcount.Location = New System.Drawing.Point(340, 236)
        Me.lblCalc_on_toolcount.Name = "lblCalc_on_toolcount"
        Me.lblCalc_on_toolcount.Size = New System.Drawing.Size(286, 35)
        Me.lblCalc_on_toolcount.TabIndex = 297
        Me.lblCalc_on_toolcount.Text = "Calculate on toolcount"
        '
        'txtCapacity_factor
        '
        Me.txtCapacity_factor.Location = New System.Drawing.Point(494, 212)
        Me.txtCapacity_factor.MaxLength = 50
        Me.txtCapacity_factor.Name = "txtCapacity_factor"
        Me.txtCapacity_factor.Size = New System.Drawing.Size(153, 21)
        Me.txtCapacity_factor.TabIndex = 62
        '
        'lblCapacity_factor
        '
        Me.lblCapacity_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacity_factor.Location = New System.Drawing.Point(340, 213)
        Me.lblCapacity_factor.Name = "lblCapacity_factor"
        Me.lblCapacity_factor.Size = New System.Drawing.Size(189, 19)
        Me.lblCapacity_factor.TabIndex = 295
        Me.lblCapacity_factor.Text = "Capacityfactor machine"
        '
        'txtForce_cavities_to
        '
        Me.txtForce_cavities_to.Location = New System.Drawing.Point(494, 184)
        Me.txtForce_cavities_to.MaxLength = 50
        Me.txtForce_cavities_to.Name = "txtForce_cavities_to"
        Me.txtForce_cavities_to.Size = New System.Drawing.Size(153, 21)
        Me.txtForce_cavities_to.TabIndex = 61
        '
        'lblForce_cavities_to
        '
        Me.lblForce_cavities_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce_cavities_to.Location = New System.Drawing.Point(340, 185)
        Me.lblForce_cavities_to.Name = "lblForce_cavities_to"
        Me.lblForce_cavities_to.Size = New System.Drawing.Size(189, 19)
        Me.lblForce_cavities_to.TabIndex = 293
        Me.lblForce_cavities_to.Text = "Force cavities to"
        '
        'cbxSumC1C4_to_cycles
        '
        Me.cbxSumC1C4_to_cycles.AutoSize = True
        Me.cbxSumC1C4_to_cycles.Location = New System.Drawing.Point(494, 161)
        Me.cbxSumC1C4_to_cycles.Name = "cbxSumC1C4_to_cycles"
        Me.cbxSumC1C4_to_cycles.Size = New System.Drawing.Size(15, 14)
        Me.cbxSumC1C4_to_cycles.TabIndex = 60
        Me.cbxSumC1C4_to_cycles.UseVisualStyleBackColor = True
        '
        'lblSumC1C4_to_cycles
        '
        Me.lblSumC1C4_to_cycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumC1C4_to_cycles.Location = New System.Drawing.Point(340, 156)
        Me.lblSumC1C4_to_cycles.Name = "lblSumC1C4_to_cycles"
        Me.lblSumC1C4_to_cycles.Size = New System.Drawing.Size(148, 36)
        Me.lblSumC1C4_to_cycles.TabIndex = 291
        Me.lblSumC1C4_to_cycles.Text = "Sum C1-C4 "
        '
        'cmbMachine_stat_value_3_type
        '
        Me.cmbMachine_stat_value_3_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_stat_value_3_type.FormattingEnabled = True
        Me.cmbMachine_stat_value_3_type.Location = New System.Drawing.Point(494, 132)
        Me.cmbMachine_stat_value_3_type.Name = "cmbMachine_stat_value_3_type"
        Me.cmbMachine_stat_value_3_type.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_stat_value_3_type.TabIndex = 59
        '
        'lblMachine_stat_value_3_type
        '
        Me.lblMachine_stat_value_3_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stat_value_3_type.Location = New System.Drawing.Point(340, 132)
        Me.lblMachine_stat_value_3_type.Name = "lblMachine_stat_value_3_type"
        Me.lblMachine_stat_value_3_type.Size = New System.Drawing.Size(148, 21)
        Me.lblMachine_stat_value_3_type.TabIndex = 288
        Me.lblMachine_stat_value_3_type.Text = "Stat. value 3 type"
        '
        'cmbMachine_stat_value_2_type
        '
        Me.cmbMachine_stat_value_2_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_stat_value_2_type.FormattingEnabled = True
        Me.cmbMachine_stat_value_2_type.Location = New System.Drawing.Point(494, 106)
        Me.cmbMachine_stat_value_2_type.Name = "cmbMachine_stat_value_2_type"
        Me.cmbMachine_stat_value_2_type.Size = New System.Drawing.Size(154, 21)
        Me.cmbMachine_stat_value_2_type.TabIndex = 58
        '
        'lblMachine_stat_value_2_type
        '
        Me.lblMachine_stat_value_2_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stat_value_2_type.Location = New System.Drawing.Point(340, 106)
        Me.lblMachine_stat_value_2_type.Name = "lblMachine_stat_value_2_type"
        Me.lblMachine_stat_value_2_type.Size = New System.Drawing.Size(148, 21)
    End Sub

End Class
