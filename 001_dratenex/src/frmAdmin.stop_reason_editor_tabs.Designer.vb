Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_stopreason)
        Me.tbpStop_reason1.Location = New System.Drawing.Point(4, 22)
        Me.tbpStop_reason1.Name = "tbpStop_reason1"
        Me.tbpStop_reason1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpStop_reason1.Size = New System.Drawing.Size(981, 302)
        Me.tbpStop_reason1.TabIndex = 0
        Me.tbpStop_reason1.Text = "Stop reason 1"
        Me.tbpStop_reason1.UseVisualStyleBackColor = True
        '
        'cmbStop_reason_message_group
        '
        Me.cmbStop_reason_message_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_message_group.FormattingEnabled = True
        Me.cmbStop_reason_message_group.Location = New System.Drawing.Point(172, 273)
        Me.cmbStop_reason_message_group.Name = "cmbStop_reason_message_group"
        Me.cmbStop_reason_message_group.Size = New System.Drawing.Size(177, 21)
        Me.cmbStop_reason_message_group.TabIndex = 256
        '
        'txtAdmin_stopreasons_machines_condition_link
        '
        Me.txtAdmin_stopreasons_machines_condition_link.Location = New System.Drawing.Point(954, 9)
        Me.txtAdmin_stopreasons_machines_condition_link.MaxLength = 6
        Me.txtAdmin_stopreasons_machines_condition_link.Name = "txtAdmin_stopreasons_machines_condition_link"
        Me.txtAdmin_stopreasons_machines_condition_link.Size = New System.Drawing.Size(24, 21)
        Me.txtAdmin_stopreasons_machines_condition_link.TabIndex = 255
        Me.txtAdmin_stopreasons_machines_condition_link.Visible = False
        '
        'lblAdmin_stopreasons_machine_multi
        '
        Me.lblAdmin_stopreasons_machine_multi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_stopreasons_machine_multi.Location = New System.Drawing.Point(793, 9)
        Me.lblAdmin_stopreasons_machine_multi.Name = "lblAdmin_stopreasons_machine_multi"
        Me.lblAdmin_stopreasons_machine_multi.Size = New System.Drawing.Size(182, 19)
        Me.lblAdmin_stopreasons_machine_multi.TabIndex = 254
        Me.lblAdmin_stopreasons_machine_multi.Text = "Machines"
        '
        'ccbeAdmin_stopreasons_machine_multi
        '
        Me.ccbeAdmin_stopreasons_machine_multi.Location = New System.Drawing.Point(796, 34)
        Me.ccbeAdmin_stopreasons_machine_multi.Name = "ccbeAdmin_stopreasons_machine_multi"
        Me.ccbeAdmin_stopreasons_machine_multi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbeAdmin_stopreasons_machine_multi.Size = New System.Drawing.Size(179, 20)
        Me.ccbeAdmin_stopreasons_machine_multi.TabIndex = 253
        '
        'lblCode_reference
        '
        Me.lblCode_reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode_reference.Location = New System.Drawing.Point(391, 274)
        Me.lblCode_reference.Name = "lblCode_reference"
        Me.lblCode_reference.Size = New System.Drawing.Size(180, 19)
        Me.lblCode_reference.TabIndex = 252
        Me.lblCode_reference.Text = "Code reference"
        '
        'txtCode_reference
        '
        Me.txtCode_reference.Location = New System.Drawing.Point(595, 273)
        Me.txtCode_reference.MaxLength = 20
        Me.txtCode_reference.Name = "txtCode_reference"
        Me.txtCode_reference.Size = New System.Drawing.Size(177, 21)
        Me.txtCode_reference.TabIndex = 251
        '
        'lblStopreason_stop_statistic_group
        '
        Me.lblStopreason_stop_statistic_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_stop_statistic_group.Location = New System.Drawing.Point(6, 86)
        Me.lblStopreason_stop_statistic_group.Name = "lblStopreason_stop_statistic_group"
        Me.lblStopreason_stop_statistic_group.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_stop_statistic_group.TabIndex = 250
        Me.lblStopreason_stop_statistic_group.Text = "Stop statistic group"
        '
        'cmbStopreason_stop_statistic_group
        '
        Me.cmbStopreason_stop_statistic_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_stop_statistic_group.FormattingEnabled = True
        Me.cmbStopreason_stop_statistic_group.Location = New System.Drawing.Point(172, 85)
        Me.cmbStopreason_stop_statistic_group.Name = "cmbStopreason_stop_statistic_group"
        Me.cmbStopreason_stop_statistic_group.Size = New System.Drawing.Size(177, 21)
        Me.cmbStopreason_stop_statistic_group.TabIndex = 249
        '
        'chkCancel_setup
        '
        Me.chkCancel_setup.AutoSize = True
        Me.chkCancel_setup.Location = New System.Drawing.Point(595, 249)
        Me.chkCancel_setup.Name = "chkCancel_setup"
        Me.chkCancel_setup.Size = New System.Drawing.Size(15, 14)
        Me.chkCancel_setup.TabIndex = 247
        Me.chkCancel_setup.UseVisualStyleBackColor = True
        '
        'lblStopreason_cancel_setup
        '
        Me.lblStopreason_cancel_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_cancel_setup.Location = New System.Drawing.Point(392, 247)
        Me.lblStopreason_cancel_setup.Name = "lblStopreason_cancel_setup"
        Me.lblStopreason_cancel_setup.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_cancel_setup.TabIndex = 248
        Me.lblStopreason_cancel_setup.Text = "Cancel setup"
        '
        'lblStopreason_stop_help_text
        '
        Me.lblStopreason_stop_help_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_stop_help_text.Location = New System.Drawing.Point(616, 84)
        Me.lblStopreason_stop_help_text.Name = "lblStopreason_stop_help_text"
        Me.lblStopreason_stop_help_text.Size = New System.Drawing.Size(153, 19)
        Me.lblStopreason_stop_help_text.TabIndex = 246
        Me.lblStopreason_stop_help_text.Text = "Help text"
        '
        'txtStopreason_view_order_statistics
        '
        Me.txtStopreason_view_order_statistics.Location = New System.Drawing.Point(595, 60)
        Me.txtStopreason_view_order_statistics.MaxLength = 50
        Me.txtStopreason_view_order_statistics.Name = "txtStopreason_view_order_statistics"
        Me.txtStopreason_view_order_statistics.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_view_order_statistics.TabIndex = 222
        '
        'txtStopreason_stop_help_text
        '
        Me.txtStopreason_stop_help_text.Location = New System.Drawing.Point(616, 104)
        Me.txtStopreason_stop_help_text.MaxLength = 2000
        Me.txtStopreason_stop_help_text.Multiline = True
        Me.txtStopreason_stop_help_text.Name = "txtStopreason_stop_help_text"
        Me.txtStopreason_stop_help_text.Size = New System.Drawing.Size(153, 140)
        Me.txtStopreason_stop_help_text.TabIndex = 231
        '
        'txtStopreason_vieworder
        '
        Me.txtStopreason_vieworder.Location = New System.Drawing.Point(172, 192)
        Me.txtStopreason_vieworder.Name = "txtStopreason_vieworder"
        Me.txtStopreason_vieworder.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_vieworder.TabIndex = 199
        '
        'txtStopreason_note
        '
        Me.txtStopreason_note.Location = New System.Drawing.Point(172, 219)
        Me.txtStopreason_note.MaxLength = 50
        Me.txtStopreason_note.Name = "txtStopreason_note"
        Me.txtStopreason_note.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_note.TabIndex = 200
        '
        'txtStopreason_scrap_percentage
        '
        Me.txtStopreason_scrap_percentage.Location = New System.Drawing.Point(172, 139)
        Me.txtStopreason_scrap_percentage.Name = "txtStopreason_scrap_percentage"
        Me.txtStopreason_scrap_percentage.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_scrap_percentage.TabIndex = 197
        '
        'txtStopreason_stop_code_reuse_time
        '
        Me.txtStopreason_stop_code_reuse_time.Location = New System.Drawing.Point(172, 165)
        Me.txtStopreason_stop_code_reuse_time.Name = "txtStopreason_stop_code_reuse_time"
        Me.txtStopreason_stop_code_reuse_time.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_stop_code_reuse_time.TabIndex = 198
        '
        'txtStopreason_stopreason
        '
        Me.txtStopreason_stopreason.Location = New System.Drawing.Point(172, 6)
        Me.txtStopreason_stopreason.MaxLength = 6
        Me.txtStopreason_stopreason.Name = "txtStopreason_stopreason"
        Me.txtStopreason_stopreason.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_stopreason.TabIndex = 193
        '
        'txtStopreason_description
        '
        Me.txtStopreason_description.Location = New System.Drawing.Point(172, 32)
        Me.txtStopreason_description.MaxLength = 30
        Me.txtStopreason_description.Name = "txtStopreason_description"
        Me.txtStopreason_description.Size = New System.Drawing.Size(177, 21)
        Me.txtStopreason_description.TabIndex = 194
        '
        'lblStopreason_view_order_statistics
        '
        Me.lblStopreason_view_order_statistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_view_order_statistics.Location = New System.Drawing.Point(391, 61)
        Me.lblStopreason_view_order_statistics.Name = "lblStopreason_view_order_statistics"
        Me.lblStopreason_view_order_statistics.Size = New System.Drawing.Size(202, 19)
        Me.lblStopreason_view_order_statistics.TabIndex = 245
        Me.lblStopreason_view_order_statistics.Text = "View order statistics"
        '
        'cbxStopreason_auto_scrap_code_enabled
        '
        Me.cbxStopreason_auto_scrap_code_enabled.AutoSize = True
        Me.cbxStopreason_auto_scrap_code_enabled.Location = New System.Drawing.Point(595, 86)
        Me.cbxStopreason_auto_scrap_code_enabled.Name = "cbxStopreason_auto_scrap_code_enabled"
        Me.cbxStopreason_auto_scrap_code_enabled.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_auto_scrap_code_enabled.TabIndex = 223
        Me.cbxStopreason_auto_scrap_code_enabled.UseVisualStyleBackColor = True
        '
        'lblStopreason_auto_scrap_code_enabled
        '
        Me.lblStopreason_auto_scrap_code_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_auto_scrap_code_enabled.Location = New System.Drawing.Point(392, 84)
        Me.lblStopreason_auto_scrap_code_enabled.Name = "lblStopreason_auto_scrap_code_enabled"
        Me.lblStopreason_auto_scrap_code_enabled.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_auto_scrap_code_enabled.TabIndex = 243
        Me.lblStopreason_auto_scrap_code_enabled.Text = "Auto scrap code enabled"
        '
        'cbxStopreason_stop_text_flag
        '
        Me.cbxStopreason_stop_text_flag.AutoSize = True
        Me.cbxStopreason_stop_text_flag.Location = New System.Drawing.Point(595, 230)
        Me.cbxStopreason_stop_text_flag.Name = "cbxStopreason_stop_text_flag"
        Me.cbxStopreason_stop_text_flag.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_stop_text_flag.TabIndex = 230
        Me.cbxStopreason_stop_text_flag.UseVisualStyleBackColor = True
        '
        'lblStopreason_stop_text_flag
        '
        Me.lblStopreason_stop_text_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_stop_text_flag.Location = New System.Drawing.Point(392, 228)
        Me.lblStopreason_stop_text_flag.Name = "lblStopreason_stop_text_flag"
        Me.lblStopreason_stop_text_flag.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_stop_text_flag.TabIndex = 238
        Me.lblStopreason_stop_text_flag.Text = "Text to stop"
        '
        'cbxStopreason_reset_stop_code
        '
        Me.cbxStopreason_reset_stop_code.AutoSize = True
        Me.cbxStopreason_reset_stop_code.Location = New System.Drawing.Point(595, 167)
        Me.cbxStopreason_reset_stop_code.Name = "cbxStopreason_reset_stop_code"
        Me.cbxStopreason_reset_stop_code.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_reset_stop_code.TabIndex = 227
        Me.cbxStopreason_reset_stop_code.UseVisualStyleBackColor = True
        '
        'cbxStopreason_prod_time
        '
        Me.cbxStopreason_prod_time.AutoSize = True
        Me.cbxStopreason_prod_time.Location = New System.Drawing.Point(595, 210)
        Me.cbxStopreason_prod_time.Name = "cbxStopreason_prod_time"
        Me.cbxStopreason_prod_time.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_prod_time.TabIndex = 229
        Me.cbxStopreason_prod_time.UseVisualStyleBackColor = True
        '
        'cbxStopreason_part_unique
        '
        Me.cbxStopreason_part_unique.AutoSize = True
        Me.cbxStopreason_part_unique.Location = New System.Drawing.Point(595, 189)
        Me.cbxStopreason_part_unique.Name = "cbxStopreason_part_unique"
        Me.cbxStopreason_part_unique.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_part_unique.TabIndex = 228
        Me.cbxStopreason_part_unique.UseVisualStyleBackColor = True
        '
        'lblStopreason_part_unique
        '
        Me.lblStopreason_part_unique.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_part_unique.Location = New System.Drawing.Point(392, 188)
        Me.lblStopreason_part_unique.Name = "lblStopreason_part_unique"
        Me.lblStopreason_part_unique.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_part_unique.TabIndex = 237
        Me.lblStopreason_part_unique.Text = "Item unique stopreason"
        '
        'lblStopreason_prod_time
        '
        Me.lblStopreason_prod_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_prod_time.Location = New System.Drawing.Point(392, 208)
        Me.lblStopreason_prod_time.Name = "lblStopreason_prod_time"
        Me.lblStopreason_prod_time.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_prod_time.TabIndex = 236
        Me.lblStopreason_prod_time.Text = "Production time"
        '
        'lblStopreason_reset_stop_code
        '
        Me.lblStopreason_reset_stop_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_reset_stop_code.Location = New System.Drawing.Point(392, 165)
        Me.lblStopreason_reset_stop_code.Name = "lblStopreason_reset_stop_code"
        Me.lblStopreason_reset_stop_code.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_reset_stop_code.TabIndex = 235
        Me.lblStopreason_reset_stop_code.Text = "Set stopreason to zero"
        '
        'cbxStopreason_disable_forced_stop
        '
        Me.cbxStopreason_disable_forced_stop.AutoSize = True
        Me.cbxStopreason_disable_forced_stop.Location = New System.Drawing.Point(595, 147)
        Me.cbxStopreason_disable_forced_stop.Name = "cbxStopreason_disable_forced_stop"
        Me.cbxStopreason_disable_forced_stop.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_disable_forced_stop.TabIndex = 226
        Me.cbxStopreason_disable_forced_stop.UseVisualStyleBackColor = True
        '
        'cbxStopreason_trigger_ort
        '
        Me.cbxStopreason_trigger_ort.AutoSize = True
        Me.cbxStopreason_trigger_ort.Location = New System.Drawing.Point(595, 127)
        Me.cbxStopreason_trigger_ort.Name = "cbxStopreason_trigger_ort"
        Me.cbxStopreason_trigger_ort.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_trigger_ort.TabIndex = 225
        Me.cbxStopreason_trigger_ort.UseVisualStyleBackColor = True
        '
        'cbxStopreason_forced_stop
        '
        Me.cbxStopreason_forced_stop.AutoSize = True
        Me.cbxStopreason_forced_stop.Location = New System.Drawing.Point(595, 107)
        Me.cbxStopreason_forced_stop.Name = "cbxStopreason_forced_stop"
        Me.cbxStopreason_forced_stop.Size = New System.Drawing.Size(15, 14)
        Me.cbxStopreason_forced_stop.TabIndex = 224
        Me.cbxStopreason_forced_stop.UseVisualStyleBackColor = True
        '
        'lblStopreason_forced_stop
        '
        Me.lblStopreason_forced_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_forced_stop.Location = New System.Drawing.Point(392, 105)
        Me.lblStopreason_forced_stop.Name = "lblStopreason_forced_stop"
        Me.lblStopreason_forced_stop.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_forced_stop.TabIndex = 234
        Me.lblStopreason_forced_stop.Text = "Forced stop"
        '
        'lblStopreason_trigger_ort
        '
        Me.lblStopreason_trigger_ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_trigger_ort.Location = New System.Drawing.Point(392, 125)
        Me.lblStopreason_trigger_ort.Name = "lblStopreason_trigger_ort"
        Me.lblStopreason_trigger_ort.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_trigger_ort.TabIndex = 233
        Me.lblStopreason_trigger_ort.Text = "Time of reaction"
        '
        'lblStopreason_disable_forced_stop
        '
        Me.lblStopreason_disable_forced_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_disable_forced_stop.Location = New System.Drawing.Point(392, 145)
        Me.lblStopreason_disable_forced_stop.Name = "lblStopreason_disable_forced_stop"
        Me.lblStopreason_disable_forced_stop.Size = New System.Drawing.Size(180, 19)
        Me.lblStopreason_disable_forced_stop.TabIndex = 232
        Me.lblStopreason_disable_forced_stop.Text = "Cancel forced stop"
        '
        'cmbStopreason_color
        '
        Me.cmbStopreason_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_color.FormattingEnabled = True
        Me.cmbStopreason_color.Location = New System.Drawing.Point(595, 33)
        Me.cmbStopreason_color.Name = "cmbStopreason_color"
        Me.cmbStopreason_color.Size = New System.Drawing.Size(177, 21)
        Me.cmbStopreason_color.TabIndex = 204
        '
        'lblStopreason_color
        '
        Me.lblStopreason_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_color.Location = New System.Drawing.Point(391, 35)
        Me.lblStopreason_color.Name = "lblStopreason_color"
        Me.lblStopreason_color.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_color.TabIndex = 216
        Me.lblStopreason_color.Text = "Color"
        '
        'cmbStopreason_log_book_category
        '
        Me.cmbStopreason_log_book_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_log_book_category.FormattingEnabled = True
        Me.cmbStopreason_log_book_category.Location = New System.Drawing.Point(595, 7)
        Me.cmbStopreason_log_book_category.Name = "cmbStopreason_log_book_category"
        Me.cmbStopreason_log_book_category.Size = New System.Drawing.Size(177, 21)
        Me.cmbStopreason_log_book_category.TabIndex = 203
        '
        'lblStopreason_log_book_category
        '
        Me.lblStopreason_log_book_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_log_book_category.Location = New System.Drawing.Point(391, 8)
        Me.lblStopreason_log_book_category.Name = "lblStopreason_log_book_category"
        Me.lblStopreason_log_book_category.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_log_book_category.TabIndex = 215
        Me.lblStopreason_log_book_category.Text = "Log book category"
        '
        'lblStop_reason_message_group
        '
        Me.lblStop_reason_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_message_group.Location = New System.Drawing.Point(6, 274)
        Me.lblStop_reason_message_group.Name = "lblStop_reason_message_group"
        Me.lblStop_reason_message_group.Size = New System.Drawing.Size(160, 19)
        Me.lblStop_reason_message_group.TabIndex = 214
        Me.lblStop_reason_message_group.Text = "Messagegroup"
        '
        'cmbStop_reason_category
        '
        Me.cmbStop_reason_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_category.FormattingEnabled = True
        Me.cmbStop_reason_category.Location = New System.Drawing.Point(172, 246)
        Me.cmbStop_reason_category.Name = "cmbStop_reason_category"
        Me.cmbStop_reason_category.Size = New System.Drawing.Size(177, 21)
        Me.cmbStop_reason_category.TabIndex = 201
        '
        'lblStop_reason_category
        '
        Me.lblStop_reason_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_category.Location = New System.Drawing.Point(6, 247)
        Me.lblStop_reason_category.Name = "lblStop_reason_category"
        Me.lblStop_reason_category.Size = New System.Drawing.Size(160, 19)
        Me.lblStop_reason_category.TabIndex = 213
        Me.lblStop_reason_category.Text = "Category"
        '
        'cmbStopreason_code_type
        '
        Me.cmbStopreason_code_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_code_type.FormattingEnabled = True
        Me.cmbStopreason_code_type.Location = New System.Drawing.Point(172, 112)
        Me.cmbStopreason_code_type.Name = "cmbStopreason_code_type"
        Me.cmbStopreason_code_type.Size = New System.Drawing.Size(177, 21)
        Me.cmbStopreason_code_type.TabIndex = 196
        '
        'lblStopreason_vieworder
        '
        Me.lblStopreason_vieworder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_vieworder.Location = New System.Drawing.Point(6, 193)
        Me.lblStopreason_vieworder.Name = "lblStopreason_vieworder"
        Me.lblStopreason_vieworder.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_vieworder.TabIndex = 212
        Me.lblStopreason_vieworder.Text = "Vieworder *"
        '
        'lblStopreason_stop_code_reuse_time
        '
        Me.lblStopreason_stop_code_reuse_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_stop_code_reuse_time.Location = New System.Drawing.Point(6, 166)
        Me.lblStopreason_stop_code_reuse_time.Name = "lblStopreason_stop_code_reuse_time"
        Me.lblStopreason_stop_code_reuse_time.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_stop_code_reuse_time.TabIndex = 211
        Me.lblStopreason_stop_code_reuse_time.Text = "Time of stop *"
        '
        'lblStop_reason_scrap_percentage
        '
        Me.lblStop_reason_scrap_percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_scrap_percentage.Location = New System.Drawing.Point(6, 140)
        Me.lblStop_reason_scrap_percentage.Name = "lblStop_reason_scrap_percentage"
        Me.lblStop_reason_scrap_percentage.Size = New System.Drawing.Size(160, 19)
        Me.lblStop_reason_scrap_percentage.TabIndex = 210
        Me.lblStop_reason_scrap_percentage.Text = "Scrap% *"
        '
        'cmbStopreason_group
        '
        Me.cmbStopreason_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_group.FormattingEnabled = True
        Me.cmbStopreason_group.Location = New System.Drawing.Point(172, 58)
        Me.cmbStopreason_group.Name = "cmbStopreason_group"
        Me.cmbStopreason_group.Size = New System.Drawing.Size(177, 21)
        Me.cmbStopreason_group.TabIndex = 195
        '
        'lblStopreason_code_type
        '
        Me.lblStopreason_code_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_code_type.Location = New System.Drawing.Point(6, 113)
        Me.lblStopreason_code_type.Name = "lblStopreason_code_type"
        Me.lblStopreason_code_type.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_code_type.TabIndex = 209
        Me.lblStopreason_code_type.Text = "Type of code *"
        '
        'lblStopreason_note
        '
        Me.lblStopreason_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_note.Location = New System.Drawing.Point(6, 220)
        Me.lblStopreason_note.Name = "lblStopreason_note"
        Me.lblStopreason_note.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_note.TabIndex = 208
        Me.lblStopreason_note.Text = "Note"
        '
        'lblStopreason_group
        '
        Me.lblStopreason_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group.Location = New System.Drawing.Point(6, 59)
        Me.lblStopreason_group.Name = "lblStopreason_group"
        Me.lblStopreason_group.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_group.TabIndex = 207
        Me.lblStopreason_group.Text = "Belongs to group *"
        '
        'lblStopreason_description
        '
        Me.lblStopreason_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_description.Location = New System.Drawing.Point(6, 33)
        Me.lblStopreason_description.Name = "lblStopreason_description"
        Me.lblStopreason_description.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_description.TabIndex = 206
        Me.lblStopreason_description.Text = "Description *"
        '
        'lblStopreason_stopreason
        '
        Me.lblStopreason_stopreason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_stopreason.Location = New System.Drawing.Point(6, 7)
        Me.lblStopreason_stopreason.Name = "lblStopreason_stopreason"
        Me.lblStopreason_stopreason.Size = New System.Drawing.Size(160, 19)
        Me.lblStopreason_stopreason.TabIndex = 205
        Me.lblStopreason_stopreason.Text = "Stopreason *"
        '
        'tbpStop_reason2
        '
        Me.tbpStop_reason2.Controls.Add(Me.tblpStop_reasons2)
        Me.tbpStop_reason2.Location = New System.Drawing.Point(4, 22)
        Me.tbpStop_reason2.Name = "tbpStop_reason2"
        Me.tbpStop_reason2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpStop_reason2.Size = New System.Drawing.Size(981, 302)
        Me.tbpStop_reason2.TabIndex = 1
        Me.tbpStop_reason2.Text = "Stop reason 2"
        Me.tbpStop_reason2.UseVisualStyleBackColor = True
        '
        'tblpStop_reasons2
        '
        Me.tblpStop_reasons2.ColumnCount = 4
        Me.tblpStop_reasons2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tblpStop_reasons2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpStop_reasons2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpStop_reasons2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpStop_reasons2.Controls.Add(Me.cmbStop_reason_machine_id, 3, 10)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStop_reasons_machine_id, 2, 10)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxPerformance_loss, 1, 11)
        Me.tblpStop_reasons2.Controls.Add(Me.lblPerformance_loss, 0, 11)
        Me.tblpStop_reasons2.Controls.Add(Me.lblCountdown_time_seconds, 2, 8)
        Me.tblpStop_reasons2.Controls.Add(Me.lblExternal_command, 2, 9)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_order_time, 0, 0)
        Me.tblpStop_reasons2.Controls.Add(Me.txtMax_time_before_reset_ASR, 3, 7)
        Me.tblpStop_reasons2.Controls.Add(Me.txtStopreason_pager_message_text, 3, 5)
        Me.tblpStop_reasons2.Controls.Add(Me.txtStopreason_stop_max_duration_seconds, 3, 6)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_setup_time, 0, 1)
        Me.tblpStop_reasons2.Controls.Add(Me.cmbStopreason_pager_id_message, 3, 4)
        Me.tblpStop_reasons2.Controls.Add(Me.cmbStopreason_pager_group_message, 3, 3)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_pager_message_text, 2, 5)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_log_book, 0, 2)
        Me.tblpStop_reasons2.Controls.Add(Me.cmbStopreason_availibility_level, 3, 2)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_include_in_mdt, 0, 3)
        Me.tblpStop_reasons2.Controls.Add(Me.cmbStopreason_auto_scrap_code, 3, 1)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_pager_group_message, 2, 3)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_pager_id_message, 2, 4)
        Me.tblpStop_reasons2.Controls.Add(Me.lblMax_time_before_reset_ASR, 2, 7)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_include_in_mtbf, 0, 4)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_consumption_tool_list, 0, 5)
        Me.tblpStop_reasons2.Controls.Add(Me.lblMax_stop_duration_seconds, 2, 6)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_disable_cycle_count, 0, 6)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_availibility_level, 2, 2)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_enable_cycle_count, 0, 7)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_active, 0, 8)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_count_on_force_stop, 0, 9)
        Me.tblpStop_reasons2.Controls.Add(Me.lblStopreason_auto_scrap_code, 2, 1)
        Me.tblpStop_reasons2.Controls.Add(Me.lblRemove_stop_reason_on_reset_header, 2, 0)
        Me.tblpStop_reasons2.Controls.Add(Me.chkRemove_stop_reason_on_reset_value, 3, 0)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_order_time, 1, 0)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_setup_time, 1, 1)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_log_book, 1, 2)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_include_in_mdt, 1, 3)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_include_in_mtbf, 1, 4)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_count_on_force_stop, 1, 9)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_active, 1, 8)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_consumption_tool_list, 1, 5)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_enable_cycle_count, 1, 7)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxStopreason_disable_cycle_count, 1, 6)
        Me.tblpStop_reasons2.Controls.Add(Me.txtCountdown_time_seconds, 3, 8)
        Me.tblpStop_reasons2.Controls.Add(Me.txtExternal_command, 3, 9)
        Me.tblpStop_reasons2.Controls.Add(Me.cbxSet_reason_to_whole_line, 1, 10)
        Me.tblpStop_reasons2.Controls.Add(Me.lblSet_reason_to_whole_line, 0, 10)
        Me.tblpStop_reasons2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStop_reasons2.Location = New System.Drawing.Point(3, 3)
        Me.tblpStop_reasons2.Name = "tblpStop_reasons2"
        Me.tblpStop_reasons2.RowCount = 12
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStop_reasons2.Size = New System.Drawing.Size(975, 296)
        Me.tblpStop_reasons2.TabIndex = 255
        '
        'cmbStop_reason_machine_id
        '
        Me.cmbStop_reason_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStop_reason_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_machine_id.FormattingEnabled = True
        Me.cmbStop_reason_machine_id.Location = New System.Drawing.Point(659, 253)
        Me.cmbStop_reason_machine_id.Name = "cmbStop_reason_machine_id"
        Me.cmbStop_reason_machine_id.Size = New System.Drawing.Size(313, 21)
        Me.cmbStop_reason_machine_id.TabIndex = 264
        Me.cmbStop_reason_machine_id.Visible = False
        '
        'lblStop_reasons_machine_id
        '
        Me.lblStop_reasons_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reasons_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reasons_machine_id.Location = New System.Drawing.Point(341, 250)
        Me.lblStop_reasons_machine_id.Name = "lblStop_reasons_machine_id"
        Me.lblStop_reasons_machine_id.Size = New System.Drawing.Size(312, 25)
        Me.lblStop_reasons_machine_id.TabIndex = 263
        Me.lblStop_reasons_machine_id.Text = "machine id"
        Me.lblStop_reasons_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStop_reasons_machine_id.Visible = False
        '
        'cbxPerformance_loss
        '
        Me.cbxPerformance_loss.AutoSize = True
        Me.cbxPerformance_loss.Location = New System.Drawing.Point(321, 278)
        Me.cbxPerformance_loss.Name = "cbxPerformance_loss"
        Me.cbxPerformance_loss.Size = New System.Drawing.Size(14, 14)
        Me.cbxPerformance_loss.TabIndex = 262
        Me.cbxPerformance_loss.UseVisualStyleBackColor = True
        '
        'lblPerformance_loss
        '
        Me.lblPerformance_loss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPerformance_loss.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblPerformance_loss.Location = New System.Drawing.Point(3, 275)
        Me.lblPerformance_loss.Name = "lblPerformance_loss"
        Me.lblPerformance_loss.Size = New System.Drawing.Size(312, 21)
        Me.lblPerformance_loss.TabIndex = 261
        Me.lblPerformance_loss.Text = "Performance loss"
        Me.lblPerformance_loss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCountdown_time_seconds
        '
        Me.lblCountdown_time_seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCountdown_time_seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountdown_time_seconds.Location = New System.Drawing.Point(341, 200)
        Me.lblCountdown_time_seconds.Name = "lblCountdown_time_seconds"
        Me.lblCountdown_time_seconds.Size = New System.Drawing.Size(312, 25)
        Me.lblCountdown_time_seconds.TabIndex = 256
        Me.lblCountdown_time_seconds.Text = "Countdown (seconds)"
        Me.lblCountdown_time_seconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExternal_command
        '
        Me.lblExternal_command.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExternal_command.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExternal_command.Location = New System.Drawing.Point(341, 225)
        Me.lblExternal_command.Name = "lblExternal_command"
        Me.lblExternal_command.Size = New System.Drawing.Size(312, 25)
        Me.lblExternal_command.TabIndex = 255
        Me.lblExternal_command.Text = "External commando"
        Me.lblExternal_command.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_order_time
        '
        Me.lblStopreason_order_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_order_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_order_time.Location = New System.Drawing.Point(3, 0)
        Me.lblStopreason_order_time.Name = "lblStopreason_order_time"
        Me.lblStopreason_order_time.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_order_time.TabIndex = 225
        Me.lblStopreason_order_time.Text = "Order time"
        Me.lblStopreason_order_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMax_time_before_reset_ASR
        '
        Me.txtMax_time_before_reset_ASR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMax_time_before_reset_ASR.Location = New System.Drawing.Point(659, 178)
        Me.txtMax_time_before_reset_ASR.MaxLength = 6
        Me.txtMax_time_before_reset_ASR.Name = "txtMax_time_before_reset_ASR"
        Me.txtMax_time_before_reset_ASR.Size = New System.Drawing.Size(313, 21)
        Me.txtMax_time_before_reset_ASR.TabIndex = 236
        '
        'txtStopreason_pager_message_text
        '
        Me.txtStopreason_pager_message_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStopreason_pager_message_text.Location = New System.Drawing.Point(659, 128)
        Me.txtStopreason_pager_message_text.MaxLength = 50
        Me.txtStopreason_pager_message_text.Name = "txtStopreason_pager_message_text"
        Me.txtStopreason_pager_message_text.Size = New System.Drawing.Size(313, 21)
        Me.txtStopreason_pager_message_text.TabIndex = 251
        '
        'txtStopreason_stop_max_duration_seconds
        '
        Me.txtStopreason_stop_max_duration_seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStopreason_stop_max_duration_seconds.Location = New System.Drawing.Point(659, 153)
        Me.txtStopreason_stop_max_duration_seconds.MaxLength = 6
        Me.txtStopreason_stop_max_duration_seconds.Name = "txtStopreason_stop_max_duration_seconds"
        Me.txtStopreason_stop_max_duration_seconds.Size = New System.Drawing.Size(313, 21)
        Me.txtStopreason_stop_max_duration_seconds.TabIndex = 234
        '
        'lblStopreason_setup_time
        '
        Me.lblStopreason_setup_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_setup_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_setup_time.Location = New System.Drawing.Point(3, 25)
        Me.lblStopreason_setup_time.Name = "lblStopreason_setup_time"
        Me.lblStopreason_setup_time.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_setup_time.TabIndex = 226
        Me.lblStopreason_setup_time.Text = "Setup time"
        Me.lblStopreason_setup_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStopreason_pager_id_message
        '
        Me.cmbStopreason_pager_id_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_pager_id_message.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_pager_id_message.FormattingEnabled = True
        Me.cmbStopreason_pager_id_message.Location = New System.Drawing.Point(659, 103)
        Me.cmbStopreason_pager_id_message.Name = "cmbStopreason_pager_id_message"
        Me.cmbStopreason_pager_id_message.Size = New System.Drawing.Size(313, 21)
        Me.cmbStopreason_pager_id_message.TabIndex = 250
        '
        'cmbStopreason_pager_group_message
        '
        Me.cmbStopreason_pager_group_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_pager_group_message.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_pager_group_message.FormattingEnabled = True
        Me.cmbStopreason_pager_group_message.Location = New System.Drawing.Point(659, 78)
        Me.cmbStopreason_pager_group_message.Name = "cmbStopreason_pager_group_message"
        Me.cmbStopreason_pager_group_message.Size = New System.Drawing.Size(313, 21)
        Me.cmbStopreason_pager_group_message.TabIndex = 249
        '
        'lblStopreason_pager_message_text
        '
        Me.lblStopreason_pager_message_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_pager_message_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_pager_message_text.Location = New System.Drawing.Point(341, 125)
        Me.lblStopreason_pager_message_text.Name = "lblStopreason_pager_message_text"
        Me.lblStopreason_pager_message_text.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_pager_message_text.TabIndex = 254
        Me.lblStopreason_pager_message_text.Text = "Pager message text"
        Me.lblStopreason_pager_message_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_log_book
        '
        Me.lblStopreason_log_book.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_log_book.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_log_book.Location = New System.Drawing.Point(3, 50)
        Me.lblStopreason_log_book.Name = "lblStopreason_log_book"
        Me.lblStopreason_log_book.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_log_book.TabIndex = 227
        Me.lblStopreason_log_book.Text = "Log book"
        Me.lblStopreason_log_book.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStopreason_availibility_level
        '
        Me.cmbStopreason_availibility_level.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_availibility_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_availibility_level.FormattingEnabled = True
        Me.cmbStopreason_availibility_level.Location = New System.Drawing.Point(659, 53)
        Me.cmbStopreason_availibility_level.Name = "cmbStopreason_availibility_level"
        Me.cmbStopreason_availibility_level.Size = New System.Drawing.Size(313, 21)
        Me.cmbStopreason_availibility_level.TabIndex = 246
        '
        'lblStopreason_include_in_mdt
        '
        Me.lblStopreason_include_in_mdt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_include_in_mdt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_include_in_mdt.Location = New System.Drawing.Point(3, 75)
        Me.lblStopreason_include_in_mdt.Name = "lblStopreason_include_in_mdt"
        Me.lblStopreason_include_in_mdt.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_include_in_mdt.TabIndex = 228
        Me.lblStopreason_include_in_mdt.Text = "Include in MDT"
        Me.lblStopreason_include_in_mdt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStopreason_auto_scrap_code
        '
        Me.cmbStopreason_auto_scrap_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_auto_scrap_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_auto_scrap_code.FormattingEnabled = True
        Me.cmbStopreason_auto_scrap_code.Location = New System.Drawing.Point(659, 28)
        Me.cmbStopreason_auto_scrap_code.Name = "cmbStopreason_auto_scrap_code"
        Me.cmbStopreason_auto_scrap_code.Size = New System.Drawing.Size(313, 21)
        Me.cmbStopreason_auto_scrap_code.TabIndex = 245
        '
        'lblStopreason_pager_group_message
        '
        Me.lblStopreason_pager_group_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_pager_group_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_pager_group_message.Location = New System.Drawing.Point(341, 75)
        Me.lblStopreason_pager_group_message.Name = "lblStopreason_pager_group_message"
        Me.lblStopreason_pager_group_message.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_pager_group_message.TabIndex = 253
        Me.lblStopreason_pager_group_message.Text = "Pager group message"
        Me.lblStopreason_pager_group_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_pager_id_message
        '
        Me.lblStopreason_pager_id_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_pager_id_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_pager_id_message.Location = New System.Drawing.Point(341, 100)
        Me.lblStopreason_pager_id_message.Name = "lblStopreason_pager_id_message"
        Me.lblStopreason_pager_id_message.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_pager_id_message.TabIndex = 252
        Me.lblStopreason_pager_id_message.Text = "PagerID message"
        Me.lblStopreason_pager_id_message.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMax_time_before_reset_ASR
        '
        Me.lblMax_time_before_reset_ASR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMax_time_before_reset_ASR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax_time_before_reset_ASR.Location = New System.Drawing.Point(341, 175)
        Me.lblMax_time_before_reset_ASR.Name = "lblMax_time_before_reset_ASR"
        Me.lblMax_time_before_reset_ASR.Size = New System.Drawing.Size(312, 25)
        Me.lblMax_time_before_reset_ASR.TabIndex = 237
        Me.lblMax_time_before_reset_ASR.Text = "Max time before reset ASR"
        Me.lblMax_time_before_reset_ASR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_include_in_mtbf
        '
        Me.lblStopreason_include_in_mtbf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_include_in_mtbf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_include_in_mtbf.Location = New System.Drawing.Point(3, 100)
        Me.lblStopreason_include_in_mtbf.Name = "lblStopreason_include_in_mtbf"
        Me.lblStopreason_include_in_mtbf.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_include_in_mtbf.TabIndex = 229
        Me.lblStopreason_include_in_mtbf.Text = "Include in MTBF"
        Me.lblStopreason_include_in_mtbf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_consumption_tool_list
        '
        Me.lblStopreason_consumption_tool_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_consumption_tool_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_consumption_tool_list.Location = New System.Drawing.Point(3, 125)
        Me.lblStopreason_consumption_tool_list.Name = "lblStopreason_consumption_tool_list"
        Me.lblStopreason_consumption_tool_list.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_consumption_tool_list.TabIndex = 230
        Me.lblStopreason_consumption_tool_list.Text = "Consumption toollist"
        Me.lblStopreason_consumption_tool_list.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStopreason_consumption_tool_list.Visible = False
        '
        'lblMax_stop_duration_seconds
        '
        Me.lblMax_stop_duration_seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMax_stop_duration_seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax_stop_duration_seconds.Location = New System.Drawing.Point(341, 150)
        Me.lblMax_stop_duration_seconds.Name = "lblMax_stop_duration_seconds"
        Me.lblMax_stop_duration_seconds.Size = New System.Drawing.Size(312, 25)
        Me.lblMax_stop_duration_seconds.TabIndex = 235
        Me.lblMax_stop_duration_seconds.Text = "Max stop duration seconds"
        Me.lblMax_stop_duration_seconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_disable_cycle_count
        '
        Me.lblStopreason_disable_cycle_count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_disable_cycle_count.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_disable_cycle_count.Location = New System.Drawing.Point(3, 150)
        Me.lblStopreason_disable_cycle_count.Name = "lblStopreason_disable_cycle_count"
        Me.lblStopreason_disable_cycle_count.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_disable_cycle_count.TabIndex = 232
        Me.lblStopreason_disable_cycle_count.Text = "Disable cycle count"
        Me.lblStopreason_disable_cycle_count.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_availibility_level
        '
        Me.lblStopreason_availibility_level.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_availibility_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_availibility_level.Location = New System.Drawing.Point(341, 50)
        Me.lblStopreason_availibility_level.Name = "lblStopreason_availibility_level"
        Me.lblStopreason_availibility_level.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_availibility_level.TabIndex = 248
        Me.lblStopreason_availibility_level.Text = "Avalaibility level"
        Me.lblStopreason_availibility_level.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_enable_cycle_count
        '
        Me.lblStopreason_enable_cycle_count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_enable_cycle_count.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_enable_cycle_count.Location = New System.Drawing.Point(3, 175)
        Me.lblStopreason_enable_cycle_count.Name = "lblStopreason_enable_cycle_count"
        Me.lblStopreason_enable_cycle_count.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_enable_cycle_count.TabIndex = 215
        Me.lblStopreason_enable_cycle_count.Text = "Enable cycle count"
        Me.lblStopreason_enable_cycle_count.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_active
        '
        Me.lblStopreason_active.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_active.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_active.Location = New System.Drawing.Point(3, 200)
        Me.lblStopreason_active.Name = "lblStopreason_active"
        Me.lblStopreason_active.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_active.TabIndex = 233
        Me.lblStopreason_active.Text = "Active"
        Me.lblStopreason_active.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_count_on_force_stop
        '
        Me.lblStopreason_count_on_force_stop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_count_on_force_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_count_on_force_stop.Location = New System.Drawing.Point(3, 225)
        Me.lblStopreason_count_on_force_stop.Name = "lblStopreason_count_on_force_stop"
        Me.lblStopreason_count_on_force_stop.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_count_on_force_stop.TabIndex = 231
        Me.lblStopreason_count_on_force_stop.Text = "Count on force stop"
        Me.lblStopreason_count_on_force_stop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_auto_scrap_code
        '
        Me.lblStopreason_auto_scrap_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_auto_scrap_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_auto_scrap_code.Location = New System.Drawing.Point(341, 25)
        Me.lblStopreason_auto_scrap_code.Name = "lblStopreason_auto_scrap_code"
        Me.lblStopreason_auto_scrap_code.Size = New System.Drawing.Size(312, 25)
        Me.lblStopreason_auto_scrap_code.TabIndex = 247
        Me.lblStopreason_auto_scrap_code.Text = "Auto scrap code"
        Me.lblStopreason_auto_scrap_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRemove_stop_reason_on_reset_header
        '
        Me.lblRemove_stop_reason_on_reset_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemove_stop_reason_on_reset_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemove_stop_reason_on_reset_header.Location = New System.Drawing.Point(341, 0)
        Me.lblRemove_stop_reason_on_reset_header.Name = "lblRemove_stop_reason_on_reset_header"
        Me.lblRemove_stop_reason_on_reset_header.Size = New System.Drawing.Size(312, 25)
        Me.lblRemove_stop_reason_on_reset_header.TabIndex = 239
        Me.lblRemove_stop_reason_on_reset_header.Text = "Erase current stopreason at reset"
        Me.lblRemove_stop_reason_on_reset_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkRemove_stop_reason_on_reset_value
        '
        Me.chkRemove_stop_reason_on_reset_value.AutoSize = True
        Me.chkRemove_stop_reason_on_reset_value.Location = New System.Drawing.Point(659, 3)
        Me.chkRemove_stop_reason_on_reset_value.Name = "chkRemove_stop_reason_on_reset_value"
        Me.chkRemove_stop_reason_on_reset_value.Size = New System.Drawing.Size(15, 14)
        Me.chkRemove_stop_reason_on_reset_value.TabIndex = 238
        Me.chkRemove_stop_reason_on_reset_value.UseVisualStyleBackColor = True
        '
        'cbxStopreason_order_time
        '
        Me.cbxStopreason_order_time.AutoSize = True
        Me.cbxStopreason_order_time.Location = New System.Drawing.Point(321, 3)
        Me.cbxStopreason_order_time.Name = "cbxStopreason_order_time"
        Me.cbxStopreason_order_time.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_order_time.TabIndex = 214
        Me.cbxStopreason_order_time.UseVisualStyleBackColor = True
        '
        'cbxStopreason_setup_time
        '
        Me.cbxStopreason_setup_time.AutoSize = True
        Me.cbxStopreason_setup_time.Location = New System.Drawing.Point(321, 28)
        Me.cbxStopreason_setup_time.Name = "cbxStopreason_setup_time"
        Me.cbxStopreason_setup_time.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_setup_time.TabIndex = 216
        Me.cbxStopreason_setup_time.UseVisualStyleBackColor = True
        '
        'cbxStopreason_log_book
        '
        Me.cbxStopreason_log_book.AutoSize = True
        Me.cbxStopreason_log_book.Location = New System.Drawing.Point(321, 53)
        Me.cbxStopreason_log_book.Name = "cbxStopreason_log_book"
        Me.cbxStopreason_log_book.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_log_book.TabIndex = 217
        Me.cbxStopreason_log_book.UseVisualStyleBackColor = True
        '
        'cbxStopreason_include_in_mdt
        '
        Me.cbxStopreason_include_in_mdt.AutoSize = True
        Me.cbxStopreason_include_in_mdt.Location = New System.Drawing.Point(321, 78)
        Me.cbxStopreason_include_in_mdt.Name = "cbxStopreason_include_in_mdt"
        Me.cbxStopreason_include_in_mdt.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_include_in_mdt.TabIndex = 218
        Me.cbxStopreason_include_in_mdt.UseVisualStyleBackColor = True
        '
        'cbxStopreason_include_in_mtbf
        '
        Me.cbxStopreason_include_in_mtbf.AutoSize = True
        Me.cbxStopreason_include_in_mtbf.Location = New System.Drawing.Point(321, 103)
        Me.cbxStopreason_include_in_mtbf.Name = "cbxStopreason_include_in_mtbf"
        Me.cbxStopreason_include_in_mtbf.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_include_in_mtbf.TabIndex = 219
        Me.cbxStopreason_include_in_mtbf.UseVisualStyleBackColor = True
        '
        'cbxStopreason_count_on_force_stop
        '
        Me.cbxStopreason_count_on_force_stop.AutoSize = True
        Me.cbxStopreason_count_on_force_stop.Location = New System.Drawing.Point(321, 228)
        Me.cbxStopreason_count_on_force_stop.Name = "cbxStopreason_count_on_force_stop"
        Me.cbxStopreason_count_on_force_stop.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_count_on_force_stop.TabIndex = 224
        Me.cbxStopreason_count_on_force_stop.UseVisualStyleBackColor = True
        '
        'cbxStopreason_active
        '
        Me.cbxStopreason_active.AutoSize = True
        Me.cbxStopreason_active.Location = New System.Drawing.Point(321, 203)
        Me.cbxStopreason_active.Name = "cbxStopreason_active"
        Me.cbxStopreason_active.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_active.TabIndex = 223
        Me.cbxStopreason_active.UseVisualStyleBackColor = True
        '
        'cbxStopreason_consumption_tool_list
        '
        Me.cbxStopreason_consumption_tool_list.AutoSize = True
        Me.cbxStopreason_consumption_tool_list.Location = New System.Drawing.Point(321, 128)
        Me.cbxStopreason_consumption_tool_list.Name = "cbxStopreason_consumption_tool_list"
        Me.cbxStopreason_consumption_tool_list.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_consumption_tool_list.TabIndex = 220
        Me.cbxStopreason_consumption_tool_list.UseVisualStyleBackColor = True
        Me.cbxStopreason_consumption_tool_list.Visible = False
        '
        'cbxStopreason_enable_cycle_count
        '
        Me.cbxStopreason_enable_cycle_count.AutoSize = True
        Me.cbxStopreason_enable_cycle_count.Location = New System.Drawing.Point(321, 178)
        Me.cbxStopreason_enable_cycle_count.Name = "cbxStopreason_enable_cycle_count"
        Me.cbxStopreason_enable_cycle_count.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_enable_cycle_count.TabIndex = 222
        Me.cbxStopreason_enable_cycle_count.UseVisualStyleBackColor = True
        '
        'cbxStopreason_disable_cycle_count
        '
        Me.cbxStopreason_disable_cycle_count.AutoSize = True
        Me.cbxStopreason_disable_cycle_count.Location = New System.Drawing.Point(321, 153)
        Me.cbxStopreason_disable_cycle_count.Name = "cbxStopreason_disable_cycle_count"
        Me.cbxStopreason_disable_cycle_count.Size = New System.Drawing.Size(14, 14)
        Me.cbxStopreason_disable_cycle_count.TabIndex = 221
        Me.cbxStopreason_disable_cycle_count.UseVisualStyleBackColor = True
        '
        'txtCountdown_time_seconds
        '
        Me.txtCountdown_time_seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCountdown_time_seconds.Location = New System.Drawing.Point(659, 203)
        Me.txtCountdown_time_seconds.Name = "txtCountdown_time_seconds"
        Me.txtCountdown_time_seconds.Size = New System.Drawing.Size(313, 21)
        Me.txtCountdown_time_seconds.TabIndex = 257
        '
        'txtExternal_command
        '
        Me.txtExternal_command.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExternal_command.Location = New System.Drawing.Point(659, 228)
        Me.txtExternal_command.MaxLength = 99
        Me.txtExternal_command.Name = "txtExternal_command"
        Me.txtExternal_command.Size = New System.Drawing.Size(313, 21)
        Me.txtExternal_command.TabIndex = 258
        '
        'cbxSet_reason_to_whole_line
        '
        Me.cbxSet_reason_to_whole_line.AutoSize = True
        Me.cbxSet_reason_to_whole_line.Location = New System.Drawing.Point(321, 253)
        Me.cbxSet_reason_to_whole_line.Name = "cbxSet_reason_to_whole_line"
        Me.cbxSet_reason_to_whole_line.Size = New System.Drawing.Size(14, 14)
        Me.cbxSet_reason_to_whole_line.TabIndex = 259
        Me.cbxSet_reason_to_whole_line.UseVisualStyleBackColor = True
        '
        'lblSet_reason_to_whole_line
        '
        Me.lblSet_reason_to_whole_line.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSet_reason_to_whole_line.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSet_reason_to_whole_line.Location = New System.Drawing.Point(3, 250)
        Me.lblSet_reason_to_whole_line.Name = "lblSet_reason_to_whole_line"
        Me.lblSet_reason_to_whole_line.Size = New System.Drawing.Size(312, 25)
        Me.lblSet_reason_to_whole_line.TabIndex = 260
        Me.lblSet_reason_to_whole_line.Text = "Set reason to whole line"
        Me.lblSet_reason_to_whole_line.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbpStop_reason3
        '
        Me.tbpStop_reason3.Controls.Add(Me.tlpStop_reason3)
        Me.tbpStop_reason3.Location = New System.Drawing.Point(4, 22)
        Me.tbpStop_reason3.Name = "tbpStop_reason3"
        Me.tbpStop_reason3.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpStop_reason3.Size = New System.Drawing.Size(981, 302)
        Me.tbpStop_reason3.TabIndex = 2
        Me.tbpStop_reason3.Text = "Stop reason 3"
        Me.tbpStop_reason3.UseVisualStyleBackColor = True
        '
        'tlpStop_reason3
        '
        Me.tlpStop_reason3.ColumnCount = 4
        Me.tlpStop_reason3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStop_reason3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStop_reason3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStop_reason3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpStop_reason3.Controls.Add(Me.cmbStopreason_at_reset, 1, 9)
        Me.tlpStop_reason3.Controls.Add(Me.lblStopreason_at_reset, 0, 9)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStop_text_color, 1, 6)
        Me.tlpStop_reason3.Controls.Add(Me.lblSetup_up_time, 0, 0)
        Me.tlpStop_reason3.Controls.Add(Me.lblSetup_down_time, 0, 1)
        Me.tlpStop_reason3.Controls.Add(Me.cxSetup_up_time, 1, 0)
        Me.tlpStop_reason3.Controls.Add(Me.cxSetup_down_time, 1, 1)
    End Sub
End Class
