Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        '
        'btnCancel_machine_stop_reasons
        '
        Me.btnCancel_machine_stop_reasons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_machine_stop_reasons.Location = New System.Drawing.Point(692, 558)
        Me.btnCancel_machine_stop_reasons.Name = "btnCancel_machine_stop_reasons"
        Me.btnCancel_machine_stop_reasons.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel_machine_stop_reasons.TabIndex = 10
        Me.btnCancel_machine_stop_reasons.Text = "Cancel"
        Me.btnCancel_machine_stop_reasons.UseVisualStyleBackColor = True
        '
        'btnUpdate_machine_stop_reasons
        '
        Me.btnUpdate_machine_stop_reasons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_machine_stop_reasons.Location = New System.Drawing.Point(825, 558)
        Me.btnUpdate_machine_stop_reasons.Name = "btnUpdate_machine_stop_reasons"
        Me.btnUpdate_machine_stop_reasons.Size = New System.Drawing.Size(90, 25)
        Me.btnUpdate_machine_stop_reasons.TabIndex = 6
        Me.btnUpdate_machine_stop_reasons.Text = "Update"
        Me.btnUpdate_machine_stop_reasons.UseVisualStyleBackColor = True
        '
        'lstStandard_stop_reasons
        '
        Me.lstStandard_stop_reasons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstStandard_stop_reasons.FormattingEnabled = True
        Me.lstStandard_stop_reasons.Location = New System.Drawing.Point(6, 71)
        Me.lstStandard_stop_reasons.Name = "lstStandard_stop_reasons"
        Me.lstStandard_stop_reasons.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstStandard_stop_reasons.Size = New System.Drawing.Size(389, 472)
        Me.lstStandard_stop_reasons.TabIndex = 0
        '
        'btnSelect_stop_reason
        '
        Me.btnSelect_stop_reason.Location = New System.Drawing.Point(425, 215)
        Me.btnSelect_stop_reason.Name = "btnSelect_stop_reason"
        Me.btnSelect_stop_reason.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect_stop_reason.TabIndex = 1
        Me.btnSelect_stop_reason.Text = "-->"
        Me.btnSelect_stop_reason.UseVisualStyleBackColor = True
        '
        'btnDeselect_stop_reasons
        '
        Me.btnDeselect_stop_reasons.Location = New System.Drawing.Point(425, 244)
        Me.btnDeselect_stop_reasons.Name = "btnDeselect_stop_reasons"
        Me.btnDeselect_stop_reasons.Size = New System.Drawing.Size(75, 23)
        Me.btnDeselect_stop_reasons.TabIndex = 3
        Me.btnDeselect_stop_reasons.Text = "<--"
        Me.btnDeselect_stop_reasons.UseVisualStyleBackColor = True
        '
        'lstSelected_stop_reasons
        '
        Me.lstSelected_stop_reasons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstSelected_stop_reasons.FormattingEnabled = True
        Me.lstSelected_stop_reasons.Location = New System.Drawing.Point(526, 71)
        Me.lstSelected_stop_reasons.Name = "lstSelected_stop_reasons"
        Me.lstSelected_stop_reasons.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstSelected_stop_reasons.Size = New System.Drawing.Size(389, 472)
        Me.lstSelected_stop_reasons.TabIndex = 2
        '
        'gbpMachine_stop_reasons_heading
        '
        Me.gbpMachine_stop_reasons_heading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbpMachine_stop_reasons_heading.BackColor = System.Drawing.Color.Transparent
        Me.gbpMachine_stop_reasons_heading.Controls.Add(Me.PictureBox2)
        Me.gbpMachine_stop_reasons_heading.Controls.Add(Me.lblMachine_stop_reasons)
        Me.gbpMachine_stop_reasons_heading.Location = New System.Drawing.Point(3, 6)
        Me.gbpMachine_stop_reasons_heading.Name = "gbpMachine_stop_reasons_heading"
        Me.gbpMachine_stop_reasons_heading.Size = New System.Drawing.Size(993, 35)
        Me.gbpMachine_stop_reasons_heading.TabIndex = 138
        Me.gbpMachine_stop_reasons_heading.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'lblMachine_stop_reasons
        '
        Me.lblMachine_stop_reasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_stop_reasons.Location = New System.Drawing.Point(34, 11)
        Me.lblMachine_stop_reasons.Name = "lblMachine_stop_reasons"
        Me.lblMachine_stop_reasons.Size = New System.Drawing.Size(962, 20)
        Me.lblMachine_stop_reasons.TabIndex = 0
        Me.lblMachine_stop_reasons.Text = "Machine specific stopreasons"
        '
        'tabpVersion_update
        '
        Me.tabpVersion_update.Controls.Add(Me.lblVersion_upgrade_data_fetched_info)
        Me.tabpVersion_update.Controls.Add(Me.btnVersion_management_update_reload_list)
        Me.tabpVersion_update.Controls.Add(Me.GroupBox5)
        Me.tabpVersion_update.Controls.Add(Me.btneTouch_version_management_save)
        Me.tabpVersion_update.Controls.Add(Me.btnVersion_management_update_all)
        Me.tabpVersion_update.Controls.Add(Me.dgvVersion_update)
        Me.tabpVersion_update.Location = New System.Drawing.Point(4, 22)
        Me.tabpVersion_update.Name = "tabpVersion_update"
        Me.tabpVersion_update.Size = New System.Drawing.Size(999, 637)
        Me.tabpVersion_update.TabIndex = 75
        Me.tabpVersion_update.Text = "tabpVersion"
        Me.tabpVersion_update.UseVisualStyleBackColor = True
        '
        'lblVersion_upgrade_data_fetched_info
        '
        Me.lblVersion_upgrade_data_fetched_info.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVersion_upgrade_data_fetched_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion_upgrade_data_fetched_info.Location = New System.Drawing.Point(2, 573)
        Me.lblVersion_upgrade_data_fetched_info.Name = "lblVersion_upgrade_data_fetched_info"
        Me.lblVersion_upgrade_data_fetched_info.Size = New System.Drawing.Size(998, 20)
        Me.lblVersion_upgrade_data_fetched_info.TabIndex = 75
        Me.lblVersion_upgrade_data_fetched_info.Text = "Data fetched at : 2017-03-16 16:32"
        '
        'btnVersion_management_update_reload_list
        '
        Me.btnVersion_management_update_reload_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVersion_management_update_reload_list.Location = New System.Drawing.Point(7, 596)
        Me.btnVersion_management_update_reload_list.Name = "btnVersion_management_update_reload_list"
        Me.btnVersion_management_update_reload_list.Size = New System.Drawing.Size(98, 34)
        Me.btnVersion_management_update_reload_list.TabIndex = 74
        Me.btnVersion_management_update_reload_list.Text = "Reload list"
        Me.btnVersion_management_update_reload_list.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.lblVersion_management)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox5.TabIndex = 73
        Me.GroupBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'lblVersion_management
        '
        Me.lblVersion_management.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblVersion_management.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion_management.Location = New System.Drawing.Point(34, 10)
        Me.lblVersion_management.Name = "lblVersion_management"
        Me.lblVersion_management.Size = New System.Drawing.Size(942, 20)
        Me.lblVersion_management.TabIndex = 0
        Me.lblVersion_management.Text = "Order version upgrade"
        '
        'btneTouch_version_management_save
        '
        Me.btneTouch_version_management_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_version_management_save.Location = New System.Drawing.Point(901, 596)
        Me.btneTouch_version_management_save.Name = "btneTouch_version_management_save"
        Me.btneTouch_version_management_save.Size = New System.Drawing.Size(98, 34)
        Me.btneTouch_version_management_save.TabIndex = 2
        Me.btneTouch_version_management_save.Text = "Save"
        Me.btneTouch_version_management_save.UseVisualStyleBackColor = True
        '
        'btnVersion_management_update_all
        '
        Me.btnVersion_management_update_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVersion_management_update_all.Location = New System.Drawing.Point(671, 596)
        Me.btnVersion_management_update_all.Name = "btnVersion_management_update_all"
        Me.btnVersion_management_update_all.Size = New System.Drawing.Size(98, 34)
        Me.btnVersion_management_update_all.TabIndex = 1
        Me.btnVersion_management_update_all.Text = "Update all"
        Me.btnVersion_management_update_all.UseVisualStyleBackColor = True
        '
        'dgvVersion_update
        '
        Me.dgvVersion_update.AllowUserToAddRows = False
        Me.dgvVersion_update.AllowUserToDeleteRows = False
        Me.dgvVersion_update.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvVersion_update.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVersion_update.Location = New System.Drawing.Point(3, 60)
        Me.dgvVersion_update.Name = "dgvVersion_update"
        Me.dgvVersion_update.Size = New System.Drawing.Size(997, 516)
        Me.dgvVersion_update.TabIndex = 0
        '
        'tabpProcess_values
        '
        Me.tabpProcess_values.Controls.Add(Me.btnSendToFensavo)
        Me.tabpProcess_values.Controls.Add(Me.gcProcess_values)
        Me.tabpProcess_values.Controls.Add(Me.tcProcess_values_main)
        Me.tabpProcess_values.Controls.Add(Me.txtProcess_values_record_no)
        Me.tabpProcess_values.Controls.Add(Me.txtProcess_values_logging_method)
        Me.tabpProcess_values.Controls.Add(Me.GroupBox7)
        Me.tabpProcess_values.Controls.Add(Me.btnProcess_values_update)
        Me.tabpProcess_values.Controls.Add(Me.btnProcess_values_edit)
        Me.tabpProcess_values.Controls.Add(Me.btnProcess_values_delete)
        Me.tabpProcess_values.Controls.Add(Me.btnProcess_values_save_new)
        Me.tabpProcess_values.Controls.Add(Me.btnProcess_values_cancel)
        Me.tabpProcess_values.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values.Name = "tabpProcess_values"
        Me.tabpProcess_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values.Size = New System.Drawing.Size(999, 637)
        Me.tabpProcess_values.TabIndex = 76
        Me.tabpProcess_values.Text = "tabpProcess_values"
        Me.tabpProcess_values.UseVisualStyleBackColor = True
        '
        'btnSendToFensavo
        '
        Me.btnSendToFensavo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendToFensavo.Location = New System.Drawing.Point(299, 611)
        Me.btnSendToFensavo.Name = "btnSendToFensavo"
        Me.btnSendToFensavo.Size = New System.Drawing.Size(162, 25)
        Me.btnSendToFensavo.TabIndex = 204
        Me.btnSendToFensavo.Text = "Send to Fensavo"
        Me.btnSendToFensavo.UseVisualStyleBackColor = True
        Me.btnSendToFensavo.Visible = False
        '
        'gcProcess_values
        '
        Me.gcProcess_values.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProcess_values.Location = New System.Drawing.Point(3, 261)
        Me.gcProcess_values.MainView = Me.gvProcess_values
        Me.gcProcess_values.Name = "gcProcess_values"
        Me.gcProcess_values.Size = New System.Drawing.Size(993, 344)
        Me.gcProcess_values.TabIndex = 203
        Me.gcProcess_values.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProcess_values})
        '
        'gvProcess_values
        '
        Me.gvProcess_values.GridControl = Me.gcProcess_values
        Me.gvProcess_values.Name = "gvProcess_values"
        Me.gvProcess_values.OptionsBehavior.Editable = False
        Me.gvProcess_values.OptionsView.ShowGroupPanel = False
        '
        'tcProcess_values_main
        '
        Me.tcProcess_values_main.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcProcess_values_main.Controls.Add(Me.tbpProcess_values)
        Me.tcProcess_values_main.Controls.Add(Me.tbpData_collecting)
        Me.tcProcess_values_main.Controls.Add(Me.tbpLogging)
        Me.tcProcess_values_main.Controls.Add(Me.tbpScrap_process_value_settings)
        Me.tcProcess_values_main.Controls.Add(Me.tbpLarm_process_value_settings)
        Me.tcProcess_values_main.Controls.Add(Me.tbpGood_quantity_process_value)
        Me.tcProcess_values_main.Controls.Add(Me.tbpStop_reasons_process_values)
        Me.tcProcess_values_main.Controls.Add(Me.tbpOther_process_value_settigns)
        Me.tcProcess_values_main.Controls.Add(Me.tbpInternal_activities)
        Me.tcProcess_values_main.Controls.Add(Me.tbpStatic_values)
        Me.tcProcess_values_main.Location = New System.Drawing.Point(6, 45)
        Me.tcProcess_values_main.Name = "tcProcess_values_main"
        Me.tcProcess_values_main.SelectedIndex = 0
        Me.tcProcess_values_main.Size = New System.Drawing.Size(985, 214)
        Me.tcProcess_values_main.TabIndex = 202
        '
        'tbpProcess_values
        '
        Me.tbpProcess_values.Controls.Add(Me.tlpProcess_values)
        Me.tbpProcess_values.Location = New System.Drawing.Point(4, 22)
        Me.tbpProcess_values.Name = "tbpProcess_values"
        Me.tbpProcess_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpProcess_values.Size = New System.Drawing.Size(977, 188)
        Me.tbpProcess_values.TabIndex = 0
        Me.tbpProcess_values.Text = "Processvalues"
        Me.tbpProcess_values.UseVisualStyleBackColor = True
        '
        'tlpProcess_values
        '
        Me.tlpProcess_values.ColumnCount = 9
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpProcess_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_collect_type, 0, 2)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_value_group, 0, 1)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_values_value_group, 1, 1)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_no_of_decimals_header, 2, 3)
        Me.tlpProcess_values.Controls.Add(Me.txtProcess_values_no_of_decimals_value, 3, 3)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_name, 0, 0)
        Me.tlpProcess_values.Controls.Add(Me.txtProcess_values_name, 1, 0)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_opc_type_header, 0, 6)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_values_opc_type_value, 1, 6)
        Me.tlpProcess_values.Controls.Add(Me.cbxRequested_data_type, 1, 5)
        Me.tlpProcess_values.Controls.Add(Me.lblRequested_data_type, 0, 5)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_machine_id, 0, 4)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_values_machine_id, 1, 4)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_number, 2, 1)
        Me.tlpProcess_values.Controls.Add(Me.txtProcess_values_number, 3, 1)
        Me.tlpProcess_values.Controls.Add(Me.lblDivide_value_by, 2, 2)
        Me.tlpProcess_values.Controls.Add(Me.tbxDivide_value_by, 3, 2)
        Me.tlpProcess_values.Controls.Add(Me.lblChange_on_bad_quality, 2, 4)
        Me.tlpProcess_values.Controls.Add(Me.cbxChange_on_bad_quality, 3, 4)
        Me.tlpProcess_values.Controls.Add(Me.lblValue_on_bad_quality, 2, 5)
        Me.tlpProcess_values.Controls.Add(Me.tbxValue_on_bad_quality, 3, 5)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_value_collect_type, 1, 2)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_active, 2, 6)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_value_active, 3, 6)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_subscription_type, 0, 3)
        Me.tlpProcess_values.Controls.Add(Me.cbxProcess_value_subscription_type, 1, 3)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_counter_limits, 2, 0)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_values_counter_limits_hyphen, 4, 0)
        Me.tlpProcess_values.Controls.Add(Me.tbxProcess_values_min_counter_change, 3, 0)
        Me.tlpProcess_values.Controls.Add(Me.tbxProcess_values_max_counter_change, 5, 0)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_value_on_change_new_value, 6, 0)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_value_on_change_old_value, 6, 1)
        Me.tlpProcess_values.Controls.Add(Me.tbxProcess_value_value_on_change_new_value, 7, 0)
        Me.tlpProcess_values.Controls.Add(Me.tbxProcess_value_value_on_change_old_value, 7, 1)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_value_min_time_between_changes, 6, 2)
        Me.tlpProcess_values.Controls.Add(Me.lblProcess_value_value_max_time_between_changes, 6, 3)
        Me.tlpProcess_values.Controls.Add(Me.txtProcess_value_value_min_time_between_changes, 7, 2)
        Me.tlpProcess_values.Controls.Add(Me.txtProcess_value_value_max_time_between_changes, 7, 3)
        Me.tlpProcess_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpProcess_values.Location = New System.Drawing.Point(3, 3)
        Me.tlpProcess_values.Name = "tlpProcess_values"
        Me.tlpProcess_values.RowCount = 8
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpProcess_values.Size = New System.Drawing.Size(971, 182)
        Me.tlpProcess_values.TabIndex = 201
        '
        'lblProcess_value_collect_type
        '
        Me.lblProcess_value_collect_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_collect_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_value_collect_type.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_value_collect_type.Name = "lblProcess_value_collect_type"
        Me.lblProcess_value_collect_type.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_collect_type.TabIndex = 218
        Me.lblProcess_value_collect_type.Text = "Process value type"
        Me.lblProcess_value_collect_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_value_group
        '
        Me.lblProcess_values_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_value_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_value_group.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_value_group.Name = "lblProcess_values_value_group"
        Me.lblProcess_values_value_group.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_value_group.TabIndex = 217
        Me.lblProcess_values_value_group.Text = "Value group"
        Me.lblProcess_values_value_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_values_value_group
        '
        Me.cbxProcess_values_value_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_value_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_value_group.FormattingEnabled = True
        Me.cbxProcess_values_value_group.Location = New System.Drawing.Point(203, 28)
        Me.cbxProcess_values_value_group.Name = "cbxProcess_values_value_group"
        Me.cbxProcess_values_value_group.Size = New System.Drawing.Size(144, 21)
        Me.cbxProcess_values_value_group.TabIndex = 216
        '
        'lblProcess_values_no_of_decimals_header
        '
        Me.lblProcess_values_no_of_decimals_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_no_of_decimals_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_no_of_decimals_header.Location = New System.Drawing.Point(353, 75)
        Me.lblProcess_values_no_of_decimals_header.Name = "lblProcess_values_no_of_decimals_header"
        Me.lblProcess_values_no_of_decimals_header.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_no_of_decimals_header.TabIndex = 162
        Me.lblProcess_values_no_of_decimals_header.Text = "No of decimals"
        Me.lblProcess_values_no_of_decimals_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_no_of_decimals_value
        '
        Me.txtProcess_values_no_of_decimals_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_no_of_decimals_value.Location = New System.Drawing.Point(553, 78)
        Me.txtProcess_values_no_of_decimals_value.MaxLength = 10
        Me.txtProcess_values_no_of_decimals_value.Name = "txtProcess_values_no_of_decimals_value"
        Me.txtProcess_values_no_of_decimals_value.Size = New System.Drawing.Size(44, 21)
        Me.txtProcess_values_no_of_decimals_value.TabIndex = 16
        '
        'lblProcess_values_name
        '
        Me.lblProcess_values_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_name.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_name.Name = "lblProcess_values_name"
        Me.lblProcess_values_name.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_name.TabIndex = 135
        Me.lblProcess_values_name.Text = "Name"
        Me.lblProcess_values_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_name
        '
        Me.txtProcess_values_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_name.Location = New System.Drawing.Point(203, 3)
        Me.txtProcess_values_name.MaxLength = 50
        Me.txtProcess_values_name.Name = "txtProcess_values_name"
        Me.txtProcess_values_name.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_name.TabIndex = 2
        '
        'lblProcess_values_opc_type_header
        '
        Me.lblProcess_values_opc_type_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_opc_type_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_opc_type_header.Location = New System.Drawing.Point(3, 150)
        Me.lblProcess_values_opc_type_header.Name = "lblProcess_values_opc_type_header"
        Me.lblProcess_values_opc_type_header.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_opc_type_header.TabIndex = 163
        Me.lblProcess_values_opc_type_header.Text = "OPC type"
        Me.lblProcess_values_opc_type_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_values_opc_type_value
        '
        Me.cbxProcess_values_opc_type_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_opc_type_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_opc_type_value.FormattingEnabled = True
        Me.cbxProcess_values_opc_type_value.Location = New System.Drawing.Point(203, 153)
        Me.cbxProcess_values_opc_type_value.Name = "cbxProcess_values_opc_type_value"
        Me.cbxProcess_values_opc_type_value.Size = New System.Drawing.Size(144, 21)
        Me.cbxProcess_values_opc_type_value.TabIndex = 17
        '
        'cbxRequested_data_type
        '
        Me.cbxRequested_data_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxRequested_data_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxRequested_data_type.FormattingEnabled = True
        Me.cbxRequested_data_type.Items.AddRange(New Object() {"Blob", "Bool", "BStr", "Date", "Decimal", "Default", "I1", "I2", "I4", "Int", "UI1", "UI2", "UI4", "UInt"})
        Me.cbxRequested_data_type.Location = New System.Drawing.Point(203, 128)
        Me.cbxRequested_data_type.Name = "cbxRequested_data_type"
        Me.cbxRequested_data_type.Size = New System.Drawing.Size(144, 21)
        Me.cbxRequested_data_type.TabIndex = 12
        '
        'lblRequested_data_type
        '
        Me.lblRequested_data_type.AutoSize = True
        Me.lblRequested_data_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRequested_data_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblRequested_data_type.Location = New System.Drawing.Point(3, 125)
        Me.lblRequested_data_type.Name = "lblRequested_data_type"
        Me.lblRequested_data_type.Size = New System.Drawing.Size(194, 25)
        Me.lblRequested_data_type.TabIndex = 213
        Me.lblRequested_data_type.Text = "Requested data type"
        Me.lblRequested_data_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_machine_id
        '
        Me.lblProcess_values_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_machine_id.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_values_machine_id.Name = "lblProcess_values_machine_id"
        Me.lblProcess_values_machine_id.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_machine_id.TabIndex = 158
        Me.lblProcess_values_machine_id.Text = "Machine ID"
        Me.lblProcess_values_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_values_machine_id
        '
        Me.cbxProcess_values_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_machine_id.FormattingEnabled = True
        Me.cbxProcess_values_machine_id.Location = New System.Drawing.Point(203, 103)
        Me.cbxProcess_values_machine_id.Name = "cbxProcess_values_machine_id"
        Me.cbxProcess_values_machine_id.Size = New System.Drawing.Size(144, 21)
        Me.cbxProcess_values_machine_id.TabIndex = 0
        '
        'lblProcess_values_number
        '
        Me.lblProcess_values_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_number.Location = New System.Drawing.Point(353, 25)
        Me.lblProcess_values_number.Name = "lblProcess_values_number"
        Me.lblProcess_values_number.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_number.TabIndex = 214
        Me.lblProcess_values_number.Text = "Number"
        Me.lblProcess_values_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_number
        '
        Me.txtProcess_values_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_number.Location = New System.Drawing.Point(553, 28)
        Me.txtProcess_values_number.MaxLength = 10
        Me.txtProcess_values_number.Name = "txtProcess_values_number"
        Me.txtProcess_values_number.Size = New System.Drawing.Size(44, 21)
        Me.txtProcess_values_number.TabIndex = 1
        '
        'lblDivide_value_by
        '
        Me.lblDivide_value_by.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDivide_value_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblDivide_value_by.Location = New System.Drawing.Point(353, 50)
        Me.lblDivide_value_by.Name = "lblDivide_value_by"
        Me.lblDivide_value_by.Size = New System.Drawing.Size(194, 25)
        Me.lblDivide_value_by.TabIndex = 201
        Me.lblDivide_value_by.Text = "Divide value by"
        Me.lblDivide_value_by.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDivide_value_by
        '
        Me.tbxDivide_value_by.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDivide_value_by.Location = New System.Drawing.Point(553, 53)
        Me.tbxDivide_value_by.Name = "tbxDivide_value_by"
        Me.tbxDivide_value_by.Size = New System.Drawing.Size(44, 21)
        Me.tbxDivide_value_by.TabIndex = 34
        '
        'lblChange_on_bad_quality
        '
        Me.lblChange_on_bad_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChange_on_bad_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblChange_on_bad_quality.Location = New System.Drawing.Point(353, 100)
        Me.lblChange_on_bad_quality.Name = "lblChange_on_bad_quality"
        Me.lblChange_on_bad_quality.Size = New System.Drawing.Size(194, 25)
        Me.lblChange_on_bad_quality.TabIndex = 209
        Me.lblChange_on_bad_quality.Text = "Use value on bad quality"
        Me.lblChange_on_bad_quality.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxChange_on_bad_quality
        '
        Me.cbxChange_on_bad_quality.AutoSize = True
        Me.cbxChange_on_bad_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxChange_on_bad_quality.Location = New System.Drawing.Point(553, 103)
        Me.cbxChange_on_bad_quality.Name = "cbxChange_on_bad_quality"
        Me.cbxChange_on_bad_quality.Size = New System.Drawing.Size(44, 19)
        Me.cbxChange_on_bad_quality.TabIndex = 36
        Me.cbxChange_on_bad_quality.UseVisualStyleBackColor = True
        '
        'lblValue_on_bad_quality
        '
        Me.lblValue_on_bad_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_on_bad_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblValue_on_bad_quality.Location = New System.Drawing.Point(353, 125)
        Me.lblValue_on_bad_quality.Name = "lblValue_on_bad_quality"
        Me.lblValue_on_bad_quality.Size = New System.Drawing.Size(194, 25)
        Me.lblValue_on_bad_quality.TabIndex = 211
        Me.lblValue_on_bad_quality.Text = "Value on bad quality"
        Me.lblValue_on_bad_quality.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxValue_on_bad_quality
        '
        Me.tbxValue_on_bad_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxValue_on_bad_quality.Enabled = False
        Me.tbxValue_on_bad_quality.Location = New System.Drawing.Point(553, 128)
        Me.tbxValue_on_bad_quality.Name = "tbxValue_on_bad_quality"
        Me.tbxValue_on_bad_quality.Size = New System.Drawing.Size(44, 21)
        Me.tbxValue_on_bad_quality.TabIndex = 37
        '
        'cbxProcess_value_collect_type
        '
        Me.cbxProcess_value_collect_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_collect_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_collect_type.FormattingEnabled = True
        Me.cbxProcess_value_collect_type.Location = New System.Drawing.Point(203, 53)
        Me.cbxProcess_value_collect_type.Name = "cbxProcess_value_collect_type"
        Me.cbxProcess_value_collect_type.Size = New System.Drawing.Size(144, 21)
        Me.cbxProcess_value_collect_type.TabIndex = 219
        '
        'lblProcess_value_active
        '
        Me.lblProcess_value_active.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_active.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_active.Location = New System.Drawing.Point(353, 150)
        Me.lblProcess_value_active.Name = "lblProcess_value_active"
        Me.lblProcess_value_active.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_active.TabIndex = 220
        Me.lblProcess_value_active.Text = "Active"
        Me.lblProcess_value_active.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_active
        '
        Me.cbxProcess_value_active.AutoSize = True
        Me.cbxProcess_value_active.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_active.Location = New System.Drawing.Point(553, 153)
        Me.cbxProcess_value_active.Name = "cbxProcess_value_active"
        Me.cbxProcess_value_active.Size = New System.Drawing.Size(44, 19)
        Me.cbxProcess_value_active.TabIndex = 221
        Me.cbxProcess_value_active.UseVisualStyleBackColor = True
        '
        'lblProcess_value_subscription_type
        '
        Me.lblProcess_value_subscription_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_subscription_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_subscription_type.Location = New System.Drawing.Point(3, 75)
        Me.lblProcess_value_subscription_type.Name = "lblProcess_value_subscription_type"
        Me.lblProcess_value_subscription_type.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_subscription_type.TabIndex = 222
        Me.lblProcess_value_subscription_type.Text = "Subscription type"
        Me.lblProcess_value_subscription_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_subscription_type
        '
        Me.cbxProcess_value_subscription_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_subscription_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_subscription_type.FormattingEnabled = True
        Me.cbxProcess_value_subscription_type.Location = New System.Drawing.Point(203, 78)
        Me.cbxProcess_value_subscription_type.Name = "cbxProcess_value_subscription_type"
        Me.cbxProcess_value_subscription_type.Size = New System.Drawing.Size(144, 21)
        Me.cbxProcess_value_subscription_type.TabIndex = 223
        '
        'lblProcess_values_counter_limits
        '
        Me.lblProcess_values_counter_limits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_counter_limits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_counter_limits.Location = New System.Drawing.Point(353, 0)
        Me.lblProcess_values_counter_limits.Name = "lblProcess_values_counter_limits"
        Me.lblProcess_values_counter_limits.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_counter_limits.TabIndex = 224
        Me.lblProcess_values_counter_limits.Text = "Counter limits"
        Me.lblProcess_values_counter_limits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_counter_limits_hyphen
        '
        Me.lblProcess_values_counter_limits_hyphen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_counter_limits_hyphen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_counter_limits_hyphen.Location = New System.Drawing.Point(603, 0)
        Me.lblProcess_values_counter_limits_hyphen.Name = "lblProcess_values_counter_limits_hyphen"
        Me.lblProcess_values_counter_limits_hyphen.Size = New System.Drawing.Size(19, 25)
        Me.lblProcess_values_counter_limits_hyphen.TabIndex = 225
        Me.lblProcess_values_counter_limits_hyphen.Text = "-"
        Me.lblProcess_values_counter_limits_hyphen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbxProcess_values_min_counter_change
        '
        Me.tbxProcess_values_min_counter_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_values_min_counter_change.Enabled = False
        Me.tbxProcess_values_min_counter_change.Location = New System.Drawing.Point(553, 3)
        Me.tbxProcess_values_min_counter_change.Name = "tbxProcess_values_min_counter_change"
        Me.tbxProcess_values_min_counter_change.Size = New System.Drawing.Size(44, 21)
        Me.tbxProcess_values_min_counter_change.TabIndex = 226
        '
        'tbxProcess_values_max_counter_change
        '
        Me.tbxProcess_values_max_counter_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_values_max_counter_change.Enabled = False
        Me.tbxProcess_values_max_counter_change.Location = New System.Drawing.Point(628, 3)
        Me.tbxProcess_values_max_counter_change.Name = "tbxProcess_values_max_counter_change"
        Me.tbxProcess_values_max_counter_change.Size = New System.Drawing.Size(44, 21)
        Me.tbxProcess_values_max_counter_change.TabIndex = 227
        '
        'lblProcess_value_value_on_change_new_value
        '
        Me.lblProcess_value_value_on_change_new_value.AutoSize = True
        Me.lblProcess_value_value_on_change_new_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_value_on_change_new_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_value_on_change_new_value.Location = New System.Drawing.Point(678, 0)
        Me.lblProcess_value_value_on_change_new_value.Name = "lblProcess_value_value_on_change_new_value"
        Me.lblProcess_value_value_on_change_new_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_value_on_change_new_value.TabIndex = 228
        Me.lblProcess_value_value_on_change_new_value.Text = "New value:"
        Me.lblProcess_value_value_on_change_new_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_value_on_change_old_value
        '
        Me.lblProcess_value_value_on_change_old_value.AutoSize = True
        Me.lblProcess_value_value_on_change_old_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_value_on_change_old_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_value_on_change_old_value.Location = New System.Drawing.Point(678, 25)
        Me.lblProcess_value_value_on_change_old_value.Name = "lblProcess_value_value_on_change_old_value"
        Me.lblProcess_value_value_on_change_old_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_value_on_change_old_value.TabIndex = 229
        Me.lblProcess_value_value_on_change_old_value.Text = "Old value:"
        Me.lblProcess_value_value_on_change_old_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxProcess_value_value_on_change_new_value
        '
        Me.tbxProcess_value_value_on_change_new_value.Location = New System.Drawing.Point(878, 3)
        Me.tbxProcess_value_value_on_change_new_value.Name = "tbxProcess_value_value_on_change_new_value"
        Me.tbxProcess_value_value_on_change_new_value.Size = New System.Drawing.Size(44, 21)
        Me.tbxProcess_value_value_on_change_new_value.TabIndex = 230
        '
        'tbxProcess_value_value_on_change_old_value
        '
        Me.tbxProcess_value_value_on_change_old_value.Location = New System.Drawing.Point(878, 28)
        Me.tbxProcess_value_value_on_change_old_value.Name = "tbxProcess_value_value_on_change_old_value"
        Me.tbxProcess_value_value_on_change_old_value.Size = New System.Drawing.Size(44, 21)
        Me.tbxProcess_value_value_on_change_old_value.TabIndex = 231
        '
        'lblProcess_value_value_min_time_between_changes
        '
        Me.lblProcess_value_value_min_time_between_changes.AutoSize = True
        Me.lblProcess_value_value_min_time_between_changes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_value_min_time_between_changes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_value_min_time_between_changes.Location = New System.Drawing.Point(678, 50)
        Me.lblProcess_value_value_min_time_between_changes.Name = "lblProcess_value_value_min_time_between_changes"
        Me.lblProcess_value_value_min_time_between_changes.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_value_min_time_between_changes.TabIndex = 232
        Me.lblProcess_value_value_min_time_between_changes.Text = "Min. time between changes"
        Me.lblProcess_value_value_min_time_between_changes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_value_max_time_between_changes
        '
        Me.lblProcess_value_value_max_time_between_changes.AutoSize = True
        Me.lblProcess_value_value_max_time_between_changes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_value_max_time_between_changes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_value_max_time_between_changes.Location = New System.Drawing.Point(678, 75)
        Me.lblProcess_value_value_max_time_between_changes.Name = "lblProcess_value_value_max_time_between_changes"
        Me.lblProcess_value_value_max_time_between_changes.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_value_max_time_between_changes.TabIndex = 233
        Me.lblProcess_value_value_max_time_between_changes.Text = "Max. time between changes"
        Me.lblProcess_value_value_max_time_between_changes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_value_value_min_time_between_changes
        '
        Me.tlpProcess_values.SetColumnSpan(Me.txtProcess_value_value_min_time_between_changes, 2)
        Me.txtProcess_value_value_min_time_between_changes.Location = New System.Drawing.Point(878, 53)
        Me.txtProcess_value_value_min_time_between_changes.Name = "txtProcess_value_value_min_time_between_changes"
        Me.txtProcess_value_value_min_time_between_changes.Size = New System.Drawing.Size(90, 21)
        Me.txtProcess_value_value_min_time_between_changes.TabIndex = 234
        '
        'txtProcess_value_value_max_time_between_changes
        '
        Me.tlpProcess_values.SetColumnSpan(Me.txtProcess_value_value_max_time_between_changes, 2)
        Me.txtProcess_value_value_max_time_between_changes.Location = New System.Drawing.Point(878, 78)
        Me.txtProcess_value_value_max_time_between_changes.Name = "txtProcess_value_value_max_time_between_changes"
        Me.txtProcess_value_value_max_time_between_changes.Size = New System.Drawing.Size(90, 21)
        Me.txtProcess_value_value_max_time_between_changes.TabIndex = 235
        '
        'tbpData_collecting
        '
        Me.tbpData_collecting.Controls.Add(Me.tcProcess_values_data_collecting)
        Me.tbpData_collecting.Location = New System.Drawing.Point(4, 22)
        Me.tbpData_collecting.Name = "tbpData_collecting"
        Me.tbpData_collecting.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpData_collecting.Size = New System.Drawing.Size(977, 188)
        Me.tbpData_collecting.TabIndex = 1
        Me.tbpData_collecting.Text = "Data collecting"
        Me.tbpData_collecting.UseVisualStyleBackColor = True
        '
        'tcProcess_values_data_collecting
        '
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_opc_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_sql_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_csv_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_compare_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_udp_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_status_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_interval_settings)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_constant)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_values_arithmetic)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_value_csv_reader)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_value_cloned_value)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_value_wittra)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpHttp_request)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpFormula)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpProcess_value_CP_CPK)
        Me.tcProcess_values_data_collecting.Controls.Add(Me.tabpMqTTDataCollection)
        Me.tcProcess_values_data_collecting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcProcess_values_data_collecting.Location = New System.Drawing.Point(3, 3)
        Me.tcProcess_values_data_collecting.Name = "tcProcess_values_data_collecting"
        Me.tcProcess_values_data_collecting.SelectedIndex = 0
        Me.tcProcess_values_data_collecting.Size = New System.Drawing.Size(971, 182)
        Me.tcProcess_values_data_collecting.TabIndex = 201
        '
        'tabpProcess_values_opc_settings
        '
        Me.tabpProcess_values_opc_settings.Controls.Add(Me.tblpProcess_values_opc_setting)
        Me.tabpProcess_values_opc_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_opc_settings.Name = "tabpProcess_values_opc_settings"
        Me.tabpProcess_values_opc_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_opc_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_opc_settings.TabIndex = 0
        Me.tabpProcess_values_opc_settings.Text = "OPC-Values"
        Me.tabpProcess_values_opc_settings.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_opc_setting
        '
        Me.tblpProcess_values_opc_setting.ColumnCount = 3
        Me.tblpProcess_values_opc_setting.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_opc_setting.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_opc_setting.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.lblProcess_values_OPC_server, 0, 0)
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.lblProcess_values_OPC_item, 0, 1)
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.lblProcess_values_server_class, 0, 2)
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.txtProcess_values_opc_server_class, 1, 2)
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.txtProcess_values_OPC_item, 1, 1)
        Me.tblpProcess_values_opc_setting.Controls.Add(Me.txtProcess_values_OPC_server, 1, 0)
        Me.tblpProcess_values_opc_setting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_opc_setting.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_opc_setting.Name = "tblpProcess_values_opc_setting"
        Me.tblpProcess_values_opc_setting.RowCount = 4
        Me.tblpProcess_values_opc_setting.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_opc_setting.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_opc_setting.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_opc_setting.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_opc_setting.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_opc_setting.TabIndex = 0
        '
        'lblProcess_values_OPC_server
        '
        Me.lblProcess_values_OPC_server.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_OPC_server.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_OPC_server.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_OPC_server.Name = "lblProcess_values_OPC_server"
        Me.lblProcess_values_OPC_server.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_OPC_server.TabIndex = 137
        Me.lblProcess_values_OPC_server.Text = "OPC server"
        Me.lblProcess_values_OPC_server.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_OPC_item
        '
        Me.lblProcess_values_OPC_item.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_OPC_item.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_OPC_item.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_OPC_item.Name = "lblProcess_values_OPC_item"
        Me.lblProcess_values_OPC_item.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_OPC_item.TabIndex = 136
        Me.lblProcess_values_OPC_item.Text = "OPC item"
        Me.lblProcess_values_OPC_item.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_server_class
        '
        Me.lblProcess_values_server_class.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_server_class.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_server_class.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_values_server_class.Name = "lblProcess_values_server_class"
        Me.lblProcess_values_server_class.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_server_class.TabIndex = 190
        Me.lblProcess_values_server_class.Text = "OPC server class"
        Me.lblProcess_values_server_class.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_opc_server_class
        '
        Me.tblpProcess_values_opc_setting.SetColumnSpan(Me.txtProcess_values_opc_server_class, 2)
        Me.txtProcess_values_opc_server_class.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_opc_server_class.Location = New System.Drawing.Point(203, 53)
        Me.txtProcess_values_opc_server_class.Name = "txtProcess_values_opc_server_class"
        Me.txtProcess_values_opc_server_class.Size = New System.Drawing.Size(751, 21)
        Me.txtProcess_values_opc_server_class.TabIndex = 5
        '
        'txtProcess_values_OPC_item
        '
        Me.tblpProcess_values_opc_setting.SetColumnSpan(Me.txtProcess_values_OPC_item, 2)
        Me.txtProcess_values_OPC_item.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_OPC_item.Location = New System.Drawing.Point(203, 28)
        Me.txtProcess_values_OPC_item.MaxLength = 1000
        Me.txtProcess_values_OPC_item.Name = "txtProcess_values_OPC_item"
        Me.txtProcess_values_OPC_item.Size = New System.Drawing.Size(751, 21)
        Me.txtProcess_values_OPC_item.TabIndex = 4
        '
        'txtProcess_values_OPC_server
        '
        Me.tblpProcess_values_opc_setting.SetColumnSpan(Me.txtProcess_values_OPC_server, 2)
        Me.txtProcess_values_OPC_server.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_OPC_server.Location = New System.Drawing.Point(203, 3)
        Me.txtProcess_values_OPC_server.MaxLength = 50
        Me.txtProcess_values_OPC_server.Name = "txtProcess_values_OPC_server"
        Me.txtProcess_values_OPC_server.Size = New System.Drawing.Size(751, 21)
        Me.txtProcess_values_OPC_server.TabIndex = 3
        '
        'tabpProcess_values_sql_settings
        '
        Me.tabpProcess_values_sql_settings.Controls.Add(Me.tblpProcess_values_sql_settings)
        Me.tabpProcess_values_sql_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_sql_settings.Name = "tabpProcess_values_sql_settings"
        Me.tabpProcess_values_sql_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_sql_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_sql_settings.TabIndex = 1
        Me.tabpProcess_values_sql_settings.Text = "SQL-Settings"
        Me.tabpProcess_values_sql_settings.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_sql_settings
        '
        Me.tblpProcess_values_sql_settings.ColumnCount = 3
        Me.tblpProcess_values_sql_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_sql_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_sql_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.lblProcess_value_sql_query, 0, 0)
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.tbxProcess_value_sql_query, 1, 0)
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.lblProcess_value_sql_data_source, 0, 3)
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.cbxProcess_value_sql_data_source, 1, 3)
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.txtProcess_value_sql_connection_string, 1, 4)
        Me.tblpProcess_values_sql_settings.Controls.Add(Me.lblProcess_value_sql_connection_string, 0, 4)
        Me.tblpProcess_values_sql_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_sql_settings.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_sql_settings.Name = "tblpProcess_values_sql_settings"
        Me.tblpProcess_values_sql_settings.RowCount = 6
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_sql_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_sql_settings.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_sql_settings.TabIndex = 0
        '
        'lblProcess_value_sql_query
        '
        Me.lblProcess_value_sql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_sql_query.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_sql_query.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_sql_query.Name = "lblProcess_value_sql_query"
        Me.lblProcess_value_sql_query.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_sql_query.TabIndex = 191
        Me.lblProcess_value_sql_query.Text = "SQL Query"
        Me.lblProcess_value_sql_query.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxProcess_value_sql_query
        '
        Me.tblpProcess_values_sql_settings.SetColumnSpan(Me.tbxProcess_value_sql_query, 2)
        Me.tbxProcess_value_sql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_value_sql_query.Location = New System.Drawing.Point(203, 3)
        Me.tbxProcess_value_sql_query.Multiline = True
        Me.tbxProcess_value_sql_query.Name = "tbxProcess_value_sql_query"
        Me.tblpProcess_values_sql_settings.SetRowSpan(Me.tbxProcess_value_sql_query, 3)
        Me.tbxProcess_value_sql_query.Size = New System.Drawing.Size(751, 69)
        Me.tbxProcess_value_sql_query.TabIndex = 192
        '
        'lblProcess_value_sql_data_source
        '
        Me.lblProcess_value_sql_data_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_sql_data_source.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_sql_data_source.Location = New System.Drawing.Point(3, 75)
        Me.lblProcess_value_sql_data_source.Name = "lblProcess_value_sql_data_source"
        Me.lblProcess_value_sql_data_source.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_sql_data_source.TabIndex = 193
        Me.lblProcess_value_sql_data_source.Text = "Data source"
        Me.lblProcess_value_sql_data_source.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_sql_data_source
        '
        Me.tblpProcess_values_sql_settings.SetColumnSpan(Me.cbxProcess_value_sql_data_source, 2)
        Me.cbxProcess_value_sql_data_source.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_sql_data_source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_sql_data_source.FormattingEnabled = True
        Me.cbxProcess_value_sql_data_source.Location = New System.Drawing.Point(203, 78)
        Me.cbxProcess_value_sql_data_source.Name = "cbxProcess_value_sql_data_source"
        Me.cbxProcess_value_sql_data_source.Size = New System.Drawing.Size(751, 21)
        Me.cbxProcess_value_sql_data_source.TabIndex = 195
        '
        'txtProcess_value_sql_connection_string
        '
        Me.tblpProcess_values_sql_settings.SetColumnSpan(Me.txtProcess_value_sql_connection_string, 2)
        Me.txtProcess_value_sql_connection_string.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_value_sql_connection_string.Location = New System.Drawing.Point(203, 103)
        Me.txtProcess_value_sql_connection_string.Name = "txtProcess_value_sql_connection_string"
        Me.txtProcess_value_sql_connection_string.Size = New System.Drawing.Size(751, 21)
        Me.txtProcess_value_sql_connection_string.TabIndex = 196
        '
        'lblProcess_value_sql_connection_string
        '
        Me.lblProcess_value_sql_connection_string.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_sql_connection_string.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_sql_connection_string.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_value_sql_connection_string.Name = "lblProcess_value_sql_connection_string"
        Me.lblProcess_value_sql_connection_string.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_sql_connection_string.TabIndex = 194
        Me.lblProcess_value_sql_connection_string.Text = "Connection string"
        Me.lblProcess_value_sql_connection_string.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabpProcess_values_csv_settings
        '
        Me.tabpProcess_values_csv_settings.Controls.Add(Me.tblpProcess_values_csv_settings)
        Me.tabpProcess_values_csv_settings.Location = New System.Drawing.Point(4, 22)
    End Sub

End Class
