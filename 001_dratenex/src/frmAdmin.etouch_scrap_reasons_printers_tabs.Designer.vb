Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.lbleTouch_parameters_unique_stopreasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_unique_stopreasons.Location = New System.Drawing.Point(375, 34)
        Me.lbleTouch_parameters_unique_stopreasons.Name = "lbleTouch_parameters_unique_stopreasons"
        Me.lbleTouch_parameters_unique_stopreasons.Size = New System.Drawing.Size(220, 19)
        Me.lbleTouch_parameters_unique_stopreasons.TabIndex = 242
        Me.lbleTouch_parameters_unique_stopreasons.Text = "Unique stopreasons"
        '
        'lbleTouch_parameters_multi_orders
        '
        Me.lbleTouch_parameters_multi_orders.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_multi_orders.Location = New System.Drawing.Point(375, 74)
        Me.lbleTouch_parameters_multi_orders.Name = "lbleTouch_parameters_multi_orders"
        Me.lbleTouch_parameters_multi_orders.Size = New System.Drawing.Size(220, 19)
        Me.lbleTouch_parameters_multi_orders.TabIndex = 241
        Me.lbleTouch_parameters_multi_orders.Text = "Multiorders"
        '
        'lbleTouch_parameters_autostart
        '
        Me.lbleTouch_parameters_autostart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_autostart.Location = New System.Drawing.Point(375, 54)
        Me.lbleTouch_parameters_autostart.Name = "lbleTouch_parameters_autostart"
        Me.lbleTouch_parameters_autostart.Size = New System.Drawing.Size(220, 19)
        Me.lbleTouch_parameters_autostart.TabIndex = 240
        Me.lbleTouch_parameters_autostart.Text = "Autostart"
        Me.lbleTouch_parameters_autostart.Visible = False
        '
        'lbleTouch_parameters_log_enable
        '
        Me.lbleTouch_parameters_log_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_log_enable.Location = New System.Drawing.Point(374, 94)
        Me.lbleTouch_parameters_log_enable.Name = "lbleTouch_parameters_log_enable"
        Me.lbleTouch_parameters_log_enable.Size = New System.Drawing.Size(221, 19)
        Me.lbleTouch_parameters_log_enable.TabIndex = 239
        Me.lbleTouch_parameters_log_enable.Text = "Log enable"
        '
        'txteTouch_parameters_machine_trace_folder
        '
        Me.txteTouch_parameters_machine_trace_folder.Location = New System.Drawing.Point(195, 279)
        Me.txteTouch_parameters_machine_trace_folder.MaxLength = 100
        Me.txteTouch_parameters_machine_trace_folder.Name = "txteTouch_parameters_machine_trace_folder"
        Me.txteTouch_parameters_machine_trace_folder.Size = New System.Drawing.Size(140, 21)
        Me.txteTouch_parameters_machine_trace_folder.TabIndex = 37
        '
        'lbleTouch_parameters_machine_trace_folder
        '
        Me.lbleTouch_parameters_machine_trace_folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_machine_trace_folder.Location = New System.Drawing.Point(6, 280)
        Me.lbleTouch_parameters_machine_trace_folder.Name = "lbleTouch_parameters_machine_trace_folder"
        Me.lbleTouch_parameters_machine_trace_folder.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_machine_trace_folder.TabIndex = 224
        Me.lbleTouch_parameters_machine_trace_folder.Text = "Machine trace folder"
        '
        'cmbeTouch_parameters_pallet_flag_print
        '
        Me.cmbeTouch_parameters_pallet_flag_print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_pallet_flag_print.DropDownWidth = 280
        Me.cmbeTouch_parameters_pallet_flag_print.FormattingEnabled = True
        Me.cmbeTouch_parameters_pallet_flag_print.Location = New System.Drawing.Point(195, 225)
        Me.cmbeTouch_parameters_pallet_flag_print.Name = "cmbeTouch_parameters_pallet_flag_print"
        Me.cmbeTouch_parameters_pallet_flag_print.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_pallet_flag_print.TabIndex = 35
        '
        'lbleTouch_parameters_pallet_flag_print
        '
        Me.lbleTouch_parameters_pallet_flag_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_pallet_flag_print.Location = New System.Drawing.Point(6, 226)
        Me.lbleTouch_parameters_pallet_flag_print.Name = "lbleTouch_parameters_pallet_flag_print"
        Me.lbleTouch_parameters_pallet_flag_print.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_pallet_flag_print.TabIndex = 222
        Me.lbleTouch_parameters_pallet_flag_print.Text = "Pallet flag printer"
        '
        'cmbeTouch_parameters_pallet_flag_scrap_code
        '
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.FormattingEnabled = True
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.Location = New System.Drawing.Point(195, 198)
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.Name = "cmbeTouch_parameters_pallet_flag_scrap_code"
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_pallet_flag_scrap_code.TabIndex = 34
        '
        'lbleTouch_parameters_pallet_flag_scrap_code
        '
        Me.lbleTouch_parameters_pallet_flag_scrap_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_pallet_flag_scrap_code.Location = New System.Drawing.Point(6, 199)
        Me.lbleTouch_parameters_pallet_flag_scrap_code.Name = "lbleTouch_parameters_pallet_flag_scrap_code"
        Me.lbleTouch_parameters_pallet_flag_scrap_code.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_pallet_flag_scrap_code.TabIndex = 221
        Me.lbleTouch_parameters_pallet_flag_scrap_code.Text = "Pallet flag scrap code"
        '
        'cmbeTouch_parameters_consumption_tool_cabin
        '
        Me.cmbeTouch_parameters_consumption_tool_cabin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_consumption_tool_cabin.FormattingEnabled = True
        Me.cmbeTouch_parameters_consumption_tool_cabin.Location = New System.Drawing.Point(195, 172)
        Me.cmbeTouch_parameters_consumption_tool_cabin.Name = "cmbeTouch_parameters_consumption_tool_cabin"
        Me.cmbeTouch_parameters_consumption_tool_cabin.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_consumption_tool_cabin.TabIndex = 33
        '
        'lbleTouch_parameters_consumption_tool_cabin
        '
        Me.lbleTouch_parameters_consumption_tool_cabin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_consumption_tool_cabin.Location = New System.Drawing.Point(6, 173)
        Me.lbleTouch_parameters_consumption_tool_cabin.Name = "lbleTouch_parameters_consumption_tool_cabin"
        Me.lbleTouch_parameters_consumption_tool_cabin.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_consumption_tool_cabin.TabIndex = 220
        Me.lbleTouch_parameters_consumption_tool_cabin.Text = "Consumption tool cabin"
        '
        'txteTouch_parameters_max_cavities
        '
        Me.txteTouch_parameters_max_cavities.Location = New System.Drawing.Point(195, 144)
        Me.txteTouch_parameters_max_cavities.MaxLength = 10
        Me.txteTouch_parameters_max_cavities.Name = "txteTouch_parameters_max_cavities"
        Me.txteTouch_parameters_max_cavities.Size = New System.Drawing.Size(140, 21)
        Me.txteTouch_parameters_max_cavities.TabIndex = 32
        '
        'lbleTouch_parameters_max_cavities
        '
        Me.lbleTouch_parameters_max_cavities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_max_cavities.Location = New System.Drawing.Point(6, 145)
        Me.lbleTouch_parameters_max_cavities.Name = "lbleTouch_parameters_max_cavities"
        Me.lbleTouch_parameters_max_cavities.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_max_cavities.TabIndex = 219
        Me.lbleTouch_parameters_max_cavities.Text = "Max cavities"
        '
        'txteTouch_parameters_locations
        '
        Me.txteTouch_parameters_locations.Location = New System.Drawing.Point(195, 119)
        Me.txteTouch_parameters_locations.MaxLength = 10
        Me.txteTouch_parameters_locations.Name = "txteTouch_parameters_locations"
        Me.txteTouch_parameters_locations.Size = New System.Drawing.Size(140, 21)
        Me.txteTouch_parameters_locations.TabIndex = 31
        '
        'lbleTouch_parameters_locations
        '
        Me.lbleTouch_parameters_locations.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_locations.Location = New System.Drawing.Point(6, 120)
        Me.lbleTouch_parameters_locations.Name = "lbleTouch_parameters_locations"
        Me.lbleTouch_parameters_locations.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_locations.TabIndex = 218
        Me.lbleTouch_parameters_locations.Text = "Locations"
        '
        'cmbeTouch_parameters_printer_option
        '
        Me.cmbeTouch_parameters_printer_option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_printer_option.FormattingEnabled = True
        Me.cmbeTouch_parameters_printer_option.Location = New System.Drawing.Point(195, 93)
        Me.cmbeTouch_parameters_printer_option.Name = "cmbeTouch_parameters_printer_option"
        Me.cmbeTouch_parameters_printer_option.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_printer_option.TabIndex = 30
        '
        'lbleTouch_parameters_printer_option
        '
        Me.lbleTouch_parameters_printer_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_printer_option.Location = New System.Drawing.Point(6, 94)
        Me.lbleTouch_parameters_printer_option.Name = "lbleTouch_parameters_printer_option"
        Me.lbleTouch_parameters_printer_option.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_printer_option.TabIndex = 217
        Me.lbleTouch_parameters_printer_option.Text = "Printer option"
        '
        'cmbeTouch_parameters_enter_good
        '
        Me.cmbeTouch_parameters_enter_good.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_enter_good.FormattingEnabled = True
        Me.cmbeTouch_parameters_enter_good.Location = New System.Drawing.Point(195, 67)
        Me.cmbeTouch_parameters_enter_good.Name = "cmbeTouch_parameters_enter_good"
        Me.cmbeTouch_parameters_enter_good.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_enter_good.TabIndex = 29
        '
        'lbleTouch_parameters_enter_good
        '
        Me.lbleTouch_parameters_enter_good.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_enter_good.Location = New System.Drawing.Point(6, 67)
        Me.lbleTouch_parameters_enter_good.Name = "lbleTouch_parameters_enter_good"
        Me.lbleTouch_parameters_enter_good.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_enter_good.TabIndex = 216
        Me.lbleTouch_parameters_enter_good.Text = "Enter good qty"
        '
        'cmbeTouch_parameters_enter_scrap
        '
        Me.cmbeTouch_parameters_enter_scrap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_enter_scrap.FormattingEnabled = True
        Me.cmbeTouch_parameters_enter_scrap.Location = New System.Drawing.Point(195, 40)
        Me.cmbeTouch_parameters_enter_scrap.Name = "cmbeTouch_parameters_enter_scrap"
        Me.cmbeTouch_parameters_enter_scrap.Size = New System.Drawing.Size(140, 21)
        Me.cmbeTouch_parameters_enter_scrap.TabIndex = 28
        '
        'lbleTouch_parameters_enter_scrap
        '
        Me.lbleTouch_parameters_enter_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_enter_scrap.Location = New System.Drawing.Point(6, 41)
        Me.lbleTouch_parameters_enter_scrap.Name = "lbleTouch_parameters_enter_scrap"
        Me.lbleTouch_parameters_enter_scrap.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_enter_scrap.TabIndex = 215
        Me.lbleTouch_parameters_enter_scrap.Text = "Enter scrap qty"
        '
        'txteTouch_parameters_int_code_on_op_end
        '
        Me.txteTouch_parameters_int_code_on_op_end.Location = New System.Drawing.Point(195, 13)
        Me.txteTouch_parameters_int_code_on_op_end.MaxLength = 10
        Me.txteTouch_parameters_int_code_on_op_end.Name = "txteTouch_parameters_int_code_on_op_end"
        Me.txteTouch_parameters_int_code_on_op_end.Size = New System.Drawing.Size(140, 21)
        Me.txteTouch_parameters_int_code_on_op_end.TabIndex = 27
        '
        'lbleTouch_parameters_int_code_on_op_end
        '
        Me.lbleTouch_parameters_int_code_on_op_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_int_code_on_op_end.Location = New System.Drawing.Point(6, 13)
        Me.lbleTouch_parameters_int_code_on_op_end.Name = "lbleTouch_parameters_int_code_on_op_end"
        Me.lbleTouch_parameters_int_code_on_op_end.Size = New System.Drawing.Size(183, 19)
        Me.lbleTouch_parameters_int_code_on_op_end.TabIndex = 214
        Me.lbleTouch_parameters_int_code_on_op_end.Text = "Interruption code"
        '
        'cbxPalletflag_printer_2
        '
        Me.cbxPalletflag_printer_2.Location = New System.Drawing.Point(195, 253)
        Me.cbxPalletflag_printer_2.Name = "cbxPalletflag_printer_2"
        Me.cbxPalletflag_printer_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxPalletflag_printer_2.Properties.DropDownRows = 15
        Me.cbxPalletflag_printer_2.Properties.PopupFormSize = New System.Drawing.Size(250, 0)
        Me.cbxPalletflag_printer_2.Size = New System.Drawing.Size(140, 20)
        Me.cbxPalletflag_printer_2.TabIndex = 277
        '
        'btneTouch_parameters_update
        '
        Me.btneTouch_parameters_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_parameters_update.Location = New System.Drawing.Point(518, 611)
        Me.btneTouch_parameters_update.Name = "btneTouch_parameters_update"
        Me.btneTouch_parameters_update.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_parameters_update.TabIndex = 253
        Me.btneTouch_parameters_update.Text = "Update"
        Me.btneTouch_parameters_update.UseVisualStyleBackColor = True
        '
        'btneTouch_parameters_edit
        '
        Me.btneTouch_parameters_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_parameters_edit.Location = New System.Drawing.Point(614, 611)
        Me.btneTouch_parameters_edit.Name = "btneTouch_parameters_edit"
        Me.btneTouch_parameters_edit.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_parameters_edit.TabIndex = 254
        Me.btneTouch_parameters_edit.Text = "Edit"
        Me.btneTouch_parameters_edit.UseVisualStyleBackColor = True
        '
        'btneTouch_parameters_delete
        '
        Me.btneTouch_parameters_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_parameters_delete.Location = New System.Drawing.Point(710, 611)
        Me.btneTouch_parameters_delete.Name = "btneTouch_parameters_delete"
        Me.btneTouch_parameters_delete.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_parameters_delete.TabIndex = 255
        Me.btneTouch_parameters_delete.Text = "Delete"
        Me.btneTouch_parameters_delete.UseVisualStyleBackColor = True
        '
        'btneTouch_parameters_save
        '
        Me.btneTouch_parameters_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_parameters_save.Location = New System.Drawing.Point(806, 611)
        Me.btneTouch_parameters_save.Name = "btneTouch_parameters_save"
        Me.btneTouch_parameters_save.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_parameters_save.TabIndex = 256
        Me.btneTouch_parameters_save.Text = "Save new"
        Me.btneTouch_parameters_save.UseVisualStyleBackColor = True
        '
        'btneTouch_parameters_cancel
        '
        Me.btneTouch_parameters_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_parameters_cancel.Location = New System.Drawing.Point(902, 611)
        Me.btneTouch_parameters_cancel.Name = "btneTouch_parameters_cancel"
        Me.btneTouch_parameters_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_parameters_cancel.TabIndex = 257
        Me.btneTouch_parameters_cancel.Text = "Cancel"
        Me.btneTouch_parameters_cancel.UseVisualStyleBackColor = True
        '
        'gpbeTouch_parameters_head
        '
        Me.gpbeTouch_parameters_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_parameters_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_parameters_head.Controls.Add(Me.piceTouch_parameters)
        Me.gpbeTouch_parameters_head.Controls.Add(Me.lbleTouch_parameters_head)
        Me.gpbeTouch_parameters_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbeTouch_parameters_head.Name = "gpbeTouch_parameters_head"
        Me.gpbeTouch_parameters_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbeTouch_parameters_head.TabIndex = 72
        Me.gpbeTouch_parameters_head.TabStop = False
        '
        'piceTouch_parameters
        '
        Me.piceTouch_parameters.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.piceTouch_parameters.Image = CType(resources.GetObject("piceTouch_parameters.Image"), System.Drawing.Image)
        Me.piceTouch_parameters.Location = New System.Drawing.Point(8, 8)
        Me.piceTouch_parameters.Name = "piceTouch_parameters"
        Me.piceTouch_parameters.Size = New System.Drawing.Size(24, 25)
        Me.piceTouch_parameters.TabIndex = 1
        Me.piceTouch_parameters.TabStop = False
        '
        'lbleTouch_parameters_head
        '
        Me.lbleTouch_parameters_head.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbleTouch_parameters_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_head.Location = New System.Drawing.Point(34, 10)
        Me.lbleTouch_parameters_head.Name = "lbleTouch_parameters_head"
        Me.lbleTouch_parameters_head.Size = New System.Drawing.Size(942, 20)
        Me.lbleTouch_parameters_head.TabIndex = 0
        Me.lbleTouch_parameters_head.Text = "Define eTouch parameters"
        '
        'tabpeTouch_scrapreason_category
        '
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.btnScrap_reason_category_update)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.btnScrap_reason_category_edit)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.btnScrap_reason_category_delete)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.btnScrap_reason_category_save)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.btnScrap_reason_category_cancel)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.gpbScrap_reason_category)
        Me.tabpeTouch_scrapreason_category.Controls.Add(Me.gpbScrap_reason_category_head)
        Me.tabpeTouch_scrapreason_category.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_scrapreason_category.Name = "tabpeTouch_scrapreason_category"
        Me.tabpeTouch_scrapreason_category.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_scrapreason_category.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_scrapreason_category.TabIndex = 32
        Me.tabpeTouch_scrapreason_category.Text = "eTouch scrapreason category"
        Me.tabpeTouch_scrapreason_category.UseVisualStyleBackColor = True
        '
        'btnScrap_reason_category_update
        '
        Me.btnScrap_reason_category_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_reason_category_update.Location = New System.Drawing.Point(529, 611)
        Me.btnScrap_reason_category_update.Name = "btnScrap_reason_category_update"
        Me.btnScrap_reason_category_update.Size = New System.Drawing.Size(90, 25)
        Me.btnScrap_reason_category_update.TabIndex = 158
        Me.btnScrap_reason_category_update.Text = "Update"
        Me.btnScrap_reason_category_update.UseVisualStyleBackColor = True
        '
        'btnScrap_reason_category_edit
        '
        Me.btnScrap_reason_category_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_reason_category_edit.Location = New System.Drawing.Point(625, 611)
        Me.btnScrap_reason_category_edit.Name = "btnScrap_reason_category_edit"
        Me.btnScrap_reason_category_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnScrap_reason_category_edit.TabIndex = 159
        Me.btnScrap_reason_category_edit.Text = "Edit"
        Me.btnScrap_reason_category_edit.UseVisualStyleBackColor = True
        '
        'btnScrap_reason_category_delete
        '
        Me.btnScrap_reason_category_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_reason_category_delete.Location = New System.Drawing.Point(721, 611)
        Me.btnScrap_reason_category_delete.Name = "btnScrap_reason_category_delete"
        Me.btnScrap_reason_category_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnScrap_reason_category_delete.TabIndex = 160
        Me.btnScrap_reason_category_delete.Text = "Delete"
        Me.btnScrap_reason_category_delete.UseVisualStyleBackColor = True
        '
        'btnScrap_reason_category_save
        '
        Me.btnScrap_reason_category_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_reason_category_save.Location = New System.Drawing.Point(817, 611)
        Me.btnScrap_reason_category_save.Name = "btnScrap_reason_category_save"
        Me.btnScrap_reason_category_save.Size = New System.Drawing.Size(90, 25)
        Me.btnScrap_reason_category_save.TabIndex = 161
        Me.btnScrap_reason_category_save.Text = "Save new"
        Me.btnScrap_reason_category_save.UseVisualStyleBackColor = True
        '
        'btnScrap_reason_category_cancel
        '
        Me.btnScrap_reason_category_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_reason_category_cancel.Location = New System.Drawing.Point(913, 611)
        Me.btnScrap_reason_category_cancel.Name = "btnScrap_reason_category_cancel"
        Me.btnScrap_reason_category_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnScrap_reason_category_cancel.TabIndex = 162
        Me.btnScrap_reason_category_cancel.Text = "Cancel"
        Me.btnScrap_reason_category_cancel.UseVisualStyleBackColor = True
        '
        'gpbScrap_reason_category
        '
        Me.gpbScrap_reason_category.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_reason_category.Controls.Add(Me.txtScrap_reason_category_notes)
        Me.gpbScrap_reason_category.Controls.Add(Me.dgvScrap_reason_category)
        Me.gpbScrap_reason_category.Controls.Add(Me.txtScrap_reason_category_code)
        Me.gpbScrap_reason_category.Controls.Add(Me.lblScrap_reason_category_notes)
        Me.gpbScrap_reason_category.Controls.Add(Me.lblScrap_reason_category_description)
        Me.gpbScrap_reason_category.Controls.Add(Me.txtScrap_reason_category_description)
        Me.gpbScrap_reason_category.Controls.Add(Me.lblScrap_reason_category_code)
        Me.gpbScrap_reason_category.Location = New System.Drawing.Point(2, 40)
        Me.gpbScrap_reason_category.Name = "gpbScrap_reason_category"
        Me.gpbScrap_reason_category.Size = New System.Drawing.Size(1003, 563)
        Me.gpbScrap_reason_category.TabIndex = 150
        Me.gpbScrap_reason_category.TabStop = False
        '
        'txtScrap_reason_category_notes
        '
        Me.txtScrap_reason_category_notes.Location = New System.Drawing.Point(250, 67)
        Me.txtScrap_reason_category_notes.MaxLength = 50
        Me.txtScrap_reason_category_notes.Name = "txtScrap_reason_category_notes"
        Me.txtScrap_reason_category_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtScrap_reason_category_notes.TabIndex = 133
        '
        'dgvScrap_reason_category
        '
        Me.dgvScrap_reason_category.AllowUserToAddRows = False
        Me.dgvScrap_reason_category.AllowUserToDeleteRows = False
        Me.dgvScrap_reason_category.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvScrap_reason_category.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScrap_reason_category.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvScrap_reason_category.Location = New System.Drawing.Point(3, 93)
        Me.dgvScrap_reason_category.MultiSelect = False
        Me.dgvScrap_reason_category.Name = "dgvScrap_reason_category"
        Me.dgvScrap_reason_category.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvScrap_reason_category.Size = New System.Drawing.Size(997, 464)
        Me.dgvScrap_reason_category.TabIndex = 23
        Me.dgvScrap_reason_category.TabStop = False
        '
        'txtScrap_reason_category_code
        '
        Me.txtScrap_reason_category_code.Location = New System.Drawing.Point(250, 15)
        Me.txtScrap_reason_category_code.MaxLength = 10
        Me.txtScrap_reason_category_code.Name = "txtScrap_reason_category_code"
        Me.txtScrap_reason_category_code.Size = New System.Drawing.Size(230, 21)
        Me.txtScrap_reason_category_code.TabIndex = 1
        '
        'lblScrap_reason_category_notes
        '
        Me.lblScrap_reason_category_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_reason_category_notes.Location = New System.Drawing.Point(6, 68)
        Me.lblScrap_reason_category_notes.Name = "lblScrap_reason_category_notes"
        Me.lblScrap_reason_category_notes.Size = New System.Drawing.Size(209, 19)
        Me.lblScrap_reason_category_notes.TabIndex = 132
        Me.lblScrap_reason_category_notes.Text = "Notes"
        '
        'lblScrap_reason_category_description
        '
        Me.lblScrap_reason_category_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_reason_category_description.Location = New System.Drawing.Point(6, 42)
        Me.lblScrap_reason_category_description.Name = "lblScrap_reason_category_description"
        Me.lblScrap_reason_category_description.Size = New System.Drawing.Size(210, 23)
        Me.lblScrap_reason_category_description.TabIndex = 116
        Me.lblScrap_reason_category_description.Text = "Description *"
        '
        'txtScrap_reason_category_description
        '
        Me.txtScrap_reason_category_description.Location = New System.Drawing.Point(250, 41)
        Me.txtScrap_reason_category_description.MaxLength = 50
        Me.txtScrap_reason_category_description.Name = "txtScrap_reason_category_description"
        Me.txtScrap_reason_category_description.Size = New System.Drawing.Size(230, 21)
        Me.txtScrap_reason_category_description.TabIndex = 2
        '
        'lblScrap_reason_category_code
        '
        Me.lblScrap_reason_category_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_reason_category_code.Location = New System.Drawing.Point(6, 16)
        Me.lblScrap_reason_category_code.Name = "lblScrap_reason_category_code"
        Me.lblScrap_reason_category_code.Size = New System.Drawing.Size(235, 19)
        Me.lblScrap_reason_category_code.TabIndex = 86
        Me.lblScrap_reason_category_code.Text = "Code *"
        '
        'gpbScrap_reason_category_head
        '
        Me.gpbScrap_reason_category_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_reason_category_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbScrap_reason_category_head.Controls.Add(Me.picScrap_reason_category)
        Me.gpbScrap_reason_category_head.Controls.Add(Me.lblScrap_reason_category_head)
        Me.gpbScrap_reason_category_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbScrap_reason_category_head.Name = "gpbScrap_reason_category_head"
        Me.gpbScrap_reason_category_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbScrap_reason_category_head.TabIndex = 149
        Me.gpbScrap_reason_category_head.TabStop = False
        '
        'picScrap_reason_category
        '
        Me.picScrap_reason_category.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picScrap_reason_category.Image = CType(resources.GetObject("picScrap_reason_category.Image"), System.Drawing.Image)
        Me.picScrap_reason_category.Location = New System.Drawing.Point(5, 9)
        Me.picScrap_reason_category.Name = "picScrap_reason_category"
        Me.picScrap_reason_category.Size = New System.Drawing.Size(24, 25)
        Me.picScrap_reason_category.TabIndex = 150
        Me.picScrap_reason_category.TabStop = False
        '
        'lblScrap_reason_category_head
        '
        Me.lblScrap_reason_category_head.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblScrap_reason_category_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_reason_category_head.Location = New System.Drawing.Point(34, 10)
        Me.lblScrap_reason_category_head.Name = "lblScrap_reason_category_head"
        Me.lblScrap_reason_category_head.Size = New System.Drawing.Size(962, 20)
        Me.lblScrap_reason_category_head.TabIndex = 0
        Me.lblScrap_reason_category_head.Text = "Define Scrapreasoncategory"
        '
        'tabpeTouch_scrap_reasons
        '
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.btneTouch_scrap_reasons_update)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.btneTouch_scrap_reasons_edit)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.btneTouch_scrap_reasons_delete)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.btneTouch_scrap_reasons_save)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.btneTouch_scrap_reasons_cancel)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.gpbeTouch_scrap_reasons)
        Me.tabpeTouch_scrap_reasons.Controls.Add(Me.gpbeTouch_scrap_reasons_head)
        Me.tabpeTouch_scrap_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_scrap_reasons.Name = "tabpeTouch_scrap_reasons"
        Me.tabpeTouch_scrap_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_scrap_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_scrap_reasons.TabIndex = 3
        Me.tabpeTouch_scrap_reasons.Text = "eTouch scrapreasons"
        Me.tabpeTouch_scrap_reasons.UseVisualStyleBackColor = True
        '
        'btneTouch_scrap_reasons_update
        '
        Me.btneTouch_scrap_reasons_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_scrap_reasons_update.Location = New System.Drawing.Point(513, 609)
        Me.btneTouch_scrap_reasons_update.Name = "btneTouch_scrap_reasons_update"
        Me.btneTouch_scrap_reasons_update.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_scrap_reasons_update.TabIndex = 34
        Me.btneTouch_scrap_reasons_update.Text = "Update"
        Me.btneTouch_scrap_reasons_update.UseVisualStyleBackColor = True
        '
        'btneTouch_scrap_reasons_edit
        '
        Me.btneTouch_scrap_reasons_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_scrap_reasons_edit.Location = New System.Drawing.Point(609, 609)
        Me.btneTouch_scrap_reasons_edit.Name = "btneTouch_scrap_reasons_edit"
        Me.btneTouch_scrap_reasons_edit.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_scrap_reasons_edit.TabIndex = 35
        Me.btneTouch_scrap_reasons_edit.Text = "Edit"
        Me.btneTouch_scrap_reasons_edit.UseVisualStyleBackColor = True
        '
        'btneTouch_scrap_reasons_delete
        '
        Me.btneTouch_scrap_reasons_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_scrap_reasons_delete.Location = New System.Drawing.Point(705, 609)
        Me.btneTouch_scrap_reasons_delete.Name = "btneTouch_scrap_reasons_delete"
        Me.btneTouch_scrap_reasons_delete.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_scrap_reasons_delete.TabIndex = 36
        Me.btneTouch_scrap_reasons_delete.Text = "Delete"
        Me.btneTouch_scrap_reasons_delete.UseVisualStyleBackColor = True
        '
        'btneTouch_scrap_reasons_save
        '
        Me.btneTouch_scrap_reasons_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_scrap_reasons_save.Location = New System.Drawing.Point(801, 609)
        Me.btneTouch_scrap_reasons_save.Name = "btneTouch_scrap_reasons_save"
        Me.btneTouch_scrap_reasons_save.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_scrap_reasons_save.TabIndex = 37
        Me.btneTouch_scrap_reasons_save.Text = "Save new"
        Me.btneTouch_scrap_reasons_save.UseVisualStyleBackColor = True
        '
        'btneTouch_scrap_reasons_cancel
        '
        Me.btneTouch_scrap_reasons_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_scrap_reasons_cancel.Location = New System.Drawing.Point(897, 609)
        Me.btneTouch_scrap_reasons_cancel.Name = "btneTouch_scrap_reasons_cancel"
        Me.btneTouch_scrap_reasons_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_scrap_reasons_cancel.TabIndex = 38
        Me.btneTouch_scrap_reasons_cancel.Text = "Cancel"
        Me.btneTouch_scrap_reasons_cancel.UseVisualStyleBackColor = True
        '
        'gpbeTouch_scrap_reasons
        '
        Me.gpbeTouch_scrap_reasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_scrap_reasons.Controls.Add(Me.TableLayoutPanel35)
        Me.gpbeTouch_scrap_reasons.Controls.Add(Me.gceTouch_scrap_reasons)
        Me.gpbeTouch_scrap_reasons.Location = New System.Drawing.Point(1, 36)
        Me.gpbeTouch_scrap_reasons.Name = "gpbeTouch_scrap_reasons"
        Me.gpbeTouch_scrap_reasons.Size = New System.Drawing.Size(1003, 563)
        Me.gpbeTouch_scrap_reasons.TabIndex = 86
        Me.gpbeTouch_scrap_reasons.TabStop = False
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel35.ColumnCount = 5
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reason, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.cbxScrap_reason_exclude_from_oee, 3, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.cbxeTouch_scrap_reason_text, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.cbxeTouch_scrap_reason_only_as_good_qty_red, 3, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.cbxScrap_reason_adjust_material, 3, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.chkExclude_from_scrap_reporting, 3, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reasons_description, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.txtERP_Scrap_code, 3, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.lblERP_Scrap_code_header, 2, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.lblScrap_reason_exclude_from_erp_scrap_reporting, 2, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reasons_notes, 0, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reasons_view_order, 0, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reasons_category, 0, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.lblScrap_reason_color, 0, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.lblScrap_reason_exclude_from_oee, 2, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.txteTouch_scrap_reasons, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.txteTouch_scrap_reasons_description, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.txteTouch_scrap_reasons_notes, 1, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.lblScrap_reason_adjust_material, 2, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.txteTouch_scrap_reasons_view_order, 1, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.cmbScrap_reason_color, 1, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reason_only_as_good_qty_red, 2, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.cmbeTouch_scrap_reasons_category, 1, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.lbleTouch_scrap_reason_text, 2, 0)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(8, 16)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 7
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(983, 165)
        Me.TableLayoutPanel35.TabIndex = 226
        '
        'lbleTouch_scrap_reason
        '
        Me.lbleTouch_scrap_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reason.Location = New System.Drawing.Point(3, 0)
        Me.lbleTouch_scrap_reason.Name = "lbleTouch_scrap_reason"
        Me.lbleTouch_scrap_reason.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reason.TabIndex = 116
        Me.lbleTouch_scrap_reason.Text = "Scrapreasons"
        '
        'cbxScrap_reason_exclude_from_oee
        '
        Me.cbxScrap_reason_exclude_from_oee.AutoSize = True
        Me.cbxScrap_reason_exclude_from_oee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxScrap_reason_exclude_from_oee.Location = New System.Drawing.Point(723, 78)
        Me.cbxScrap_reason_exclude_from_oee.Name = "cbxScrap_reason_exclude_from_oee"
        Me.cbxScrap_reason_exclude_from_oee.Size = New System.Drawing.Size(234, 19)
        Me.cbxScrap_reason_exclude_from_oee.TabIndex = 223
        Me.cbxScrap_reason_exclude_from_oee.UseVisualStyleBackColor = True
        '
        'cbxeTouch_scrap_reason_text
        '
        Me.cbxeTouch_scrap_reason_text.AutoSize = True
        Me.cbxeTouch_scrap_reason_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxeTouch_scrap_reason_text.Location = New System.Drawing.Point(723, 3)
        Me.cbxeTouch_scrap_reason_text.Name = "cbxeTouch_scrap_reason_text"
        Me.cbxeTouch_scrap_reason_text.Size = New System.Drawing.Size(234, 19)
        Me.cbxeTouch_scrap_reason_text.TabIndex = 165
        Me.cbxeTouch_scrap_reason_text.UseVisualStyleBackColor = True
        '
        'cbxeTouch_scrap_reason_only_as_good_qty_red
        '
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.AutoSize = True
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.Location = New System.Drawing.Point(723, 28)
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.Name = "cbxeTouch_scrap_reason_only_as_good_qty_red"
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.Size = New System.Drawing.Size(234, 19)
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.TabIndex = 167
        Me.cbxeTouch_scrap_reason_only_as_good_qty_red.UseVisualStyleBackColor = True
        '
        'cbxScrap_reason_adjust_material
        '
        Me.cbxScrap_reason_adjust_material.AutoSize = True
        Me.cbxScrap_reason_adjust_material.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxScrap_reason_adjust_material.Location = New System.Drawing.Point(723, 53)
        Me.cbxScrap_reason_adjust_material.Name = "cbxScrap_reason_adjust_material"
        Me.cbxScrap_reason_adjust_material.Size = New System.Drawing.Size(234, 19)
        Me.cbxScrap_reason_adjust_material.TabIndex = 220
        Me.cbxScrap_reason_adjust_material.UseVisualStyleBackColor = True
        '
        'chkExclude_from_scrap_reporting
        '
        Me.chkExclude_from_scrap_reporting.AutoSize = True
        Me.chkExclude_from_scrap_reporting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkExclude_from_scrap_reporting.Location = New System.Drawing.Point(723, 103)
        Me.chkExclude_from_scrap_reporting.Name = "chkExclude_from_scrap_reporting"
        Me.chkExclude_from_scrap_reporting.Size = New System.Drawing.Size(234, 19)
        Me.chkExclude_from_scrap_reporting.TabIndex = 225
        Me.chkExclude_from_scrap_reporting.UseVisualStyleBackColor = True
        '
        'lbleTouch_scrap_reasons_description
        '
        Me.lbleTouch_scrap_reasons_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reasons_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reasons_description.Location = New System.Drawing.Point(3, 25)
        Me.lbleTouch_scrap_reasons_description.Name = "lbleTouch_scrap_reasons_description"
        Me.lbleTouch_scrap_reasons_description.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reasons_description.TabIndex = 118
        Me.lbleTouch_scrap_reasons_description.Text = "Description"
        '
        'txtERP_Scrap_code
        '
        Me.txtERP_Scrap_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtERP_Scrap_code.Location = New System.Drawing.Point(723, 128)
        Me.txtERP_Scrap_code.MaxLength = 50
        Me.txtERP_Scrap_code.Name = "txtERP_Scrap_code"
        Me.txtERP_Scrap_code.Size = New System.Drawing.Size(234, 21)
        Me.txtERP_Scrap_code.TabIndex = 224
        '
        'lblERP_Scrap_code_header
        '
        Me.lblERP_Scrap_code_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblERP_Scrap_code_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERP_Scrap_code_header.Location = New System.Drawing.Point(483, 125)
        Me.lblERP_Scrap_code_header.Name = "lblERP_Scrap_code_header"
        Me.lblERP_Scrap_code_header.Size = New System.Drawing.Size(234, 25)
        Me.lblERP_Scrap_code_header.TabIndex = 225
        Me.lblERP_Scrap_code_header.Text = "ERP Scrapcode"
        '
        'lblScrap_reason_exclude_from_erp_scrap_reporting
        '
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.AutoSize = True
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Location = New System.Drawing.Point(483, 100)
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Name = "lblScrap_reason_exclude_from_erp_scrap_reporting"
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Size = New System.Drawing.Size(234, 25)
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.TabIndex = 224
        Me.lblScrap_reason_exclude_from_erp_scrap_reporting.Text = "Exclude from ERP scrap reporting"
        '
        'lbleTouch_scrap_reasons_notes
        '
        Me.lbleTouch_scrap_reasons_notes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reasons_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reasons_notes.Location = New System.Drawing.Point(3, 50)
        Me.lbleTouch_scrap_reasons_notes.Name = "lbleTouch_scrap_reasons_notes"
        Me.lbleTouch_scrap_reasons_notes.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reasons_notes.TabIndex = 120
        Me.lbleTouch_scrap_reasons_notes.Text = "Notes"
        '
        'lbleTouch_scrap_reasons_view_order
        '
        Me.lbleTouch_scrap_reasons_view_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reasons_view_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reasons_view_order.Location = New System.Drawing.Point(3, 75)
        Me.lbleTouch_scrap_reasons_view_order.Name = "lbleTouch_scrap_reasons_view_order"
        Me.lbleTouch_scrap_reasons_view_order.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reasons_view_order.TabIndex = 122
        Me.lbleTouch_scrap_reasons_view_order.Text = "View order"
        '
        'lbleTouch_scrap_reasons_category
        '
        Me.lbleTouch_scrap_reasons_category.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reasons_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reasons_category.Location = New System.Drawing.Point(3, 100)
        Me.lbleTouch_scrap_reasons_category.Name = "lbleTouch_scrap_reasons_category"
        Me.lbleTouch_scrap_reasons_category.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reasons_category.TabIndex = 169
        Me.lbleTouch_scrap_reasons_category.Text = "Category"
        '
        'lblScrap_reason_color
        '
        Me.lblScrap_reason_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_reason_color.Location = New System.Drawing.Point(3, 125)
        Me.lblScrap_reason_color.Name = "lblScrap_reason_color"
        Me.lblScrap_reason_color.Size = New System.Drawing.Size(234, 25)
        Me.lblScrap_reason_color.TabIndex = 218
        Me.lblScrap_reason_color.Text = "Color"
        '
        'lblScrap_reason_exclude_from_oee
        '
        Me.lblScrap_reason_exclude_from_oee.AutoSize = True
        Me.lblScrap_reason_exclude_from_oee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_exclude_from_oee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_reason_exclude_from_oee.Location = New System.Drawing.Point(483, 75)
        Me.lblScrap_reason_exclude_from_oee.Name = "lblScrap_reason_exclude_from_oee"
        Me.lblScrap_reason_exclude_from_oee.Size = New System.Drawing.Size(234, 25)
        Me.lblScrap_reason_exclude_from_oee.TabIndex = 222
        Me.lblScrap_reason_exclude_from_oee.Text = "Exclude from oee:"
        '
        'txteTouch_scrap_reasons
        '
        Me.txteTouch_scrap_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txteTouch_scrap_reasons.Location = New System.Drawing.Point(243, 3)
        Me.txteTouch_scrap_reasons.MaxLength = 5
        Me.txteTouch_scrap_reasons.Name = "txteTouch_scrap_reasons"
        Me.txteTouch_scrap_reasons.Size = New System.Drawing.Size(234, 21)
        Me.txteTouch_scrap_reasons.TabIndex = 30
        '
        'txteTouch_scrap_reasons_description
        '
        Me.txteTouch_scrap_reasons_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txteTouch_scrap_reasons_description.Location = New System.Drawing.Point(243, 28)
        Me.txteTouch_scrap_reasons_description.MaxLength = 50
        Me.txteTouch_scrap_reasons_description.Name = "txteTouch_scrap_reasons_description"
        Me.txteTouch_scrap_reasons_description.Size = New System.Drawing.Size(234, 21)
        Me.txteTouch_scrap_reasons_description.TabIndex = 31
        '
        'txteTouch_scrap_reasons_notes
        '
        Me.txteTouch_scrap_reasons_notes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txteTouch_scrap_reasons_notes.Location = New System.Drawing.Point(243, 53)
        Me.txteTouch_scrap_reasons_notes.MaxLength = 50
        Me.txteTouch_scrap_reasons_notes.Name = "txteTouch_scrap_reasons_notes"
        Me.txteTouch_scrap_reasons_notes.Size = New System.Drawing.Size(234, 21)
        Me.txteTouch_scrap_reasons_notes.TabIndex = 32
        '
        'lblScrap_reason_adjust_material
        '
        Me.lblScrap_reason_adjust_material.AutoSize = True
        Me.lblScrap_reason_adjust_material.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_adjust_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_reason_adjust_material.Location = New System.Drawing.Point(483, 50)
        Me.lblScrap_reason_adjust_material.Name = "lblScrap_reason_adjust_material"
        Me.lblScrap_reason_adjust_material.Size = New System.Drawing.Size(234, 25)
        Me.lblScrap_reason_adjust_material.TabIndex = 219
        Me.lblScrap_reason_adjust_material.Text = "Adjust material:"
        '
        'txteTouch_scrap_reasons_view_order
        '
        Me.txteTouch_scrap_reasons_view_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txteTouch_scrap_reasons_view_order.Location = New System.Drawing.Point(243, 78)
        Me.txteTouch_scrap_reasons_view_order.MaxLength = 50
        Me.txteTouch_scrap_reasons_view_order.Name = "txteTouch_scrap_reasons_view_order"
        Me.txteTouch_scrap_reasons_view_order.Size = New System.Drawing.Size(234, 21)
        Me.txteTouch_scrap_reasons_view_order.TabIndex = 121
        '
        'cmbScrap_reason_color
        '
        Me.cmbScrap_reason_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbScrap_reason_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScrap_reason_color.FormattingEnabled = True
        Me.cmbScrap_reason_color.Location = New System.Drawing.Point(243, 128)
        Me.cmbScrap_reason_color.Name = "cmbScrap_reason_color"
        Me.cmbScrap_reason_color.Size = New System.Drawing.Size(234, 21)
        Me.cmbScrap_reason_color.TabIndex = 217
        '
        'lbleTouch_scrap_reason_only_as_good_qty_red
        '
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Location = New System.Drawing.Point(483, 25)
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Name = "lbleTouch_scrap_reason_only_as_good_qty_red"
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.TabIndex = 168
        Me.lbleTouch_scrap_reason_only_as_good_qty_red.Text = "Only good qty reduction*"
        '
        'cmbeTouch_scrap_reasons_category
        '
        Me.cmbeTouch_scrap_reasons_category.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbeTouch_scrap_reasons_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_scrap_reasons_category.FormattingEnabled = True
        Me.cmbeTouch_scrap_reasons_category.Location = New System.Drawing.Point(243, 103)
        Me.cmbeTouch_scrap_reasons_category.Name = "cmbeTouch_scrap_reasons_category"
        Me.cmbeTouch_scrap_reasons_category.Size = New System.Drawing.Size(234, 21)
        Me.cmbeTouch_scrap_reasons_category.TabIndex = 170
        '
        'lbleTouch_scrap_reason_text
        '
        Me.lbleTouch_scrap_reason_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbleTouch_scrap_reason_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reason_text.Location = New System.Drawing.Point(483, 0)
        Me.lbleTouch_scrap_reason_text.Name = "lbleTouch_scrap_reason_text"
        Me.lbleTouch_scrap_reason_text.Size = New System.Drawing.Size(234, 25)
        Me.lbleTouch_scrap_reason_text.TabIndex = 166
        Me.lbleTouch_scrap_reason_text.Text = "Text to scrap *"
        '
        'gceTouch_scrap_reasons
        '
        Me.gceTouch_scrap_reasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gceTouch_scrap_reasons.Location = New System.Drawing.Point(3, 187)
        Me.gceTouch_scrap_reasons.MainView = Me.gveTouch_scrap_reasons
        Me.gceTouch_scrap_reasons.Name = "gceTouch_scrap_reasons"
        Me.gceTouch_scrap_reasons.Size = New System.Drawing.Size(997, 370)
        Me.gceTouch_scrap_reasons.TabIndex = 221
        Me.gceTouch_scrap_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gveTouch_scrap_reasons})
        '
        'gveTouch_scrap_reasons
        '
        Me.gveTouch_scrap_reasons.GridControl = Me.gceTouch_scrap_reasons
        Me.gveTouch_scrap_reasons.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gveTouch_scrap_reasons.Name = "gveTouch_scrap_reasons"
        Me.gveTouch_scrap_reasons.OptionsBehavior.Editable = False
        Me.gveTouch_scrap_reasons.OptionsView.ColumnAutoWidth = False
        Me.gveTouch_scrap_reasons.OptionsView.ShowGroupPanel = False
        '
        'gpbeTouch_scrap_reasons_head
        '
        Me.gpbeTouch_scrap_reasons_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_scrap_reasons_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_scrap_reasons_head.Controls.Add(Me.piceTouch_scrap_reasons)
        Me.gpbeTouch_scrap_reasons_head.Controls.Add(Me.lbleTouch_scrap_reasons_head)
        Me.gpbeTouch_scrap_reasons_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbeTouch_scrap_reasons_head.Name = "gpbeTouch_scrap_reasons_head"
        Me.gpbeTouch_scrap_reasons_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbeTouch_scrap_reasons_head.TabIndex = 74
        Me.gpbeTouch_scrap_reasons_head.TabStop = False
        '
        'piceTouch_scrap_reasons
        '
        Me.piceTouch_scrap_reasons.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.piceTouch_scrap_reasons.Image = CType(resources.GetObject("piceTouch_scrap_reasons.Image"), System.Drawing.Image)
        Me.piceTouch_scrap_reasons.Location = New System.Drawing.Point(8, 8)
        Me.piceTouch_scrap_reasons.Name = "piceTouch_scrap_reasons"
        Me.piceTouch_scrap_reasons.Size = New System.Drawing.Size(24, 25)
        Me.piceTouch_scrap_reasons.TabIndex = 1
        Me.piceTouch_scrap_reasons.TabStop = False
        '
        'lbleTouch_scrap_reasons_head
        '
        Me.lbleTouch_scrap_reasons_head.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbleTouch_scrap_reasons_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_scrap_reasons_head.Location = New System.Drawing.Point(34, 10)
        Me.lbleTouch_scrap_reasons_head.Name = "lbleTouch_scrap_reasons_head"
        Me.lbleTouch_scrap_reasons_head.Size = New System.Drawing.Size(938, 20)
        Me.lbleTouch_scrap_reasons_head.TabIndex = 0
        Me.lbleTouch_scrap_reasons_head.Text = "Define eTouch scrapreasons"
        '
        'tabpeTouch_printers
        '
        Me.tabpeTouch_printers.Controls.Add(Me.btneTouch_printers_update)
        Me.tabpeTouch_printers.Controls.Add(Me.btneTouch_printers_edit)
        Me.tabpeTouch_printers.Controls.Add(Me.btneTouch_printers_delete)
        Me.tabpeTouch_printers.Controls.Add(Me.btneTouch_printers_save)
        Me.tabpeTouch_printers.Controls.Add(Me.btneTouch_printers_cancel)
        Me.tabpeTouch_printers.Controls.Add(Me.gpbeTouch_printers)
        Me.tabpeTouch_printers.Controls.Add(Me.gpbeTouch_printers_head)
        Me.tabpeTouch_printers.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_printers.Name = "tabpeTouch_printers"
        Me.tabpeTouch_printers.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_printers.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_printers.TabIndex = 4
        Me.tabpeTouch_printers.Text = "eTouch printers"
        Me.tabpeTouch_printers.UseVisualStyleBackColor = True
        '
        'btneTouch_printers_update
        '
        Me.btneTouch_printers_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_printers_update.Location = New System.Drawing.Point(529, 611)
        Me.btneTouch_printers_update.Name = "btneTouch_printers_update"
        Me.btneTouch_printers_update.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_printers_update.TabIndex = 44
        Me.btneTouch_printers_update.Text = "Update"
        Me.btneTouch_printers_update.UseVisualStyleBackColor = True
        '
        'btneTouch_printers_edit
        '
        Me.btneTouch_printers_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_printers_edit.Location = New System.Drawing.Point(625, 611)
        Me.btneTouch_printers_edit.Name = "btneTouch_printers_edit"
        Me.btneTouch_printers_edit.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_printers_edit.TabIndex = 45
        Me.btneTouch_printers_edit.Text = "Edit"
        Me.btneTouch_printers_edit.UseVisualStyleBackColor = True
        '
        'btneTouch_printers_delete
        '
        Me.btneTouch_printers_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_printers_delete.Location = New System.Drawing.Point(721, 611)
        Me.btneTouch_printers_delete.Name = "btneTouch_printers_delete"
        Me.btneTouch_printers_delete.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_printers_delete.TabIndex = 46
        Me.btneTouch_printers_delete.Text = "Delete"
        Me.btneTouch_printers_delete.UseVisualStyleBackColor = True
        '
        'btneTouch_printers_save
        '
        Me.btneTouch_printers_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_printers_save.Location = New System.Drawing.Point(817, 611)
        Me.btneTouch_printers_save.Name = "btneTouch_printers_save"
        Me.btneTouch_printers_save.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_printers_save.TabIndex = 47
        Me.btneTouch_printers_save.Text = "Save new"
        Me.btneTouch_printers_save.UseVisualStyleBackColor = True
        '
        'btneTouch_printers_cancel
        '
        Me.btneTouch_printers_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_printers_cancel.Location = New System.Drawing.Point(913, 611)
        Me.btneTouch_printers_cancel.Name = "btneTouch_printers_cancel"
        Me.btneTouch_printers_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_printers_cancel.TabIndex = 48
        Me.btneTouch_printers_cancel.Text = "Cancel"
        Me.btneTouch_printers_cancel.UseVisualStyleBackColor = True
        '
        'gpbeTouch_printers
        '
        Me.gpbeTouch_printers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_printers.Controls.Add(Me.cmbeTouch_printer_choice)
        Me.gpbeTouch_printers.Controls.Add(Me.lbleTouch_printer_choice)
        Me.gpbeTouch_printers.Controls.Add(Me.dgveTouch_printers)
        Me.gpbeTouch_printers.Controls.Add(Me.lbleTouch_printer_description)
        Me.gpbeTouch_printers.Controls.Add(Me.lbleTouch_printer_name)
        Me.gpbeTouch_printers.Controls.Add(Me.txteTouch_printer_name)
        Me.gpbeTouch_printers.Controls.Add(Me.lbleTouch_printer_no)
        Me.gpbeTouch_printers.Controls.Add(Me.txteTouch_printer_description)
        Me.gpbeTouch_printers.Controls.Add(Me.txteTouch_printer_no)
        Me.gpbeTouch_printers.Location = New System.Drawing.Point(1, 36)
        Me.gpbeTouch_printers.Name = "gpbeTouch_printers"
        Me.gpbeTouch_printers.Size = New System.Drawing.Size(1003, 563)
        Me.gpbeTouch_printers.TabIndex = 87
        Me.gpbeTouch_printers.TabStop = False
        '
        'cmbeTouch_printer_choice
        '
        Me.cmbeTouch_printer_choice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_printer_choice.FormattingEnabled = True
    End Sub

End Class
