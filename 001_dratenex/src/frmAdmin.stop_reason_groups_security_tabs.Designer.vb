Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.tlpStop_reason3.Controls.Add(Me.lblStopreason_opc_action, 0, 2)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStopreason_opc_actions, 1, 2)
        Me.tlpStop_reason3.Controls.Add(Me.lblStopreason_reset_time, 0, 3)
        Me.tlpStop_reason3.Controls.Add(Me.dtpStopreason_reset_time, 1, 3)
        Me.tlpStop_reason3.Controls.Add(Me.lblStopreason_reset_event, 0, 4)
        Me.tlpStop_reason3.Controls.Add(Me.lblStopreason_reset_code, 0, 5)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStopreason_reset_code, 1, 5)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStopreason_reset_event, 1, 4)
        Me.tlpStop_reason3.Controls.Add(Me.lblStop_text_color, 0, 6)
        Me.tlpStop_reason3.Controls.Add(Me.lblStop_image1, 0, 7)
        Me.tlpStop_reason3.Controls.Add(Me.lblStop_image2, 0, 8)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStop_image1, 1, 7)
        Me.tlpStop_reason3.Controls.Add(Me.cmbStop_image2, 1, 8)
        Me.tlpStop_reason3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStop_reason3.Location = New System.Drawing.Point(3, 3)
        Me.tlpStop_reason3.Name = "tlpStop_reason3"
        Me.tlpStop_reason3.RowCount = 11
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStop_reason3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpStop_reason3.Size = New System.Drawing.Size(975, 296)
        Me.tlpStop_reason3.TabIndex = 0
        '
        'cmbStopreason_at_reset
        '
        Me.cmbStopreason_at_reset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_at_reset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_at_reset.FormattingEnabled = True
        Me.cmbStopreason_at_reset.Location = New System.Drawing.Point(246, 228)
        Me.cmbStopreason_at_reset.Name = "cmbStopreason_at_reset"
        Me.cmbStopreason_at_reset.Size = New System.Drawing.Size(237, 21)
        Me.cmbStopreason_at_reset.TabIndex = 83
        '
        'lblStopreason_at_reset
        '
        Me.lblStopreason_at_reset.AutoSize = True
        Me.lblStopreason_at_reset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_at_reset.Location = New System.Drawing.Point(3, 225)
        Me.lblStopreason_at_reset.Name = "lblStopreason_at_reset"
        Me.lblStopreason_at_reset.Size = New System.Drawing.Size(237, 25)
        Me.lblStopreason_at_reset.TabIndex = 82
        Me.lblStopreason_at_reset.Text = "stopporsak vid nollställning"
        Me.lblStopreason_at_reset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStop_text_color
        '
        Me.cmbStop_text_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStop_text_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_text_color.FormattingEnabled = True
        Me.cmbStop_text_color.Location = New System.Drawing.Point(246, 153)
        Me.cmbStop_text_color.Name = "cmbStop_text_color"
        Me.cmbStop_text_color.Size = New System.Drawing.Size(237, 21)
        Me.cmbStop_text_color.TabIndex = 77
        '
        'lblSetup_up_time
        '
        Me.lblSetup_up_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_up_time.Location = New System.Drawing.Point(3, 0)
        Me.lblSetup_up_time.Name = "lblSetup_up_time"
        Me.lblSetup_up_time.Size = New System.Drawing.Size(237, 25)
        Me.lblSetup_up_time.TabIndex = 0
        Me.lblSetup_up_time.Text = "Setup up time:"
        Me.lblSetup_up_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSetup_down_time
        '
        Me.lblSetup_down_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_down_time.Location = New System.Drawing.Point(3, 25)
        Me.lblSetup_down_time.Name = "lblSetup_down_time"
        Me.lblSetup_down_time.Size = New System.Drawing.Size(237, 25)
        Me.lblSetup_down_time.TabIndex = 1
        Me.lblSetup_down_time.Text = "Setup down time:"
        Me.lblSetup_down_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cxSetup_up_time
        '
        Me.cxSetup_up_time.AutoSize = True
        Me.cxSetup_up_time.Location = New System.Drawing.Point(246, 3)
        Me.cxSetup_up_time.Name = "cxSetup_up_time"
        Me.cxSetup_up_time.Size = New System.Drawing.Size(15, 14)
        Me.cxSetup_up_time.TabIndex = 2
        Me.cxSetup_up_time.UseVisualStyleBackColor = True
        '
        'cxSetup_down_time
        '
        Me.cxSetup_down_time.AutoSize = True
        Me.cxSetup_down_time.Location = New System.Drawing.Point(246, 28)
        Me.cxSetup_down_time.Name = "cxSetup_down_time"
        Me.cxSetup_down_time.Size = New System.Drawing.Size(15, 14)
        Me.cxSetup_down_time.TabIndex = 3
        Me.cxSetup_down_time.UseVisualStyleBackColor = True
        '
        'lblStopreason_opc_action
        '
        Me.lblStopreason_opc_action.AutoSize = True
        Me.lblStopreason_opc_action.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_opc_action.Location = New System.Drawing.Point(3, 50)
        Me.lblStopreason_opc_action.Name = "lblStopreason_opc_action"
        Me.lblStopreason_opc_action.Size = New System.Drawing.Size(237, 25)
        Me.lblStopreason_opc_action.TabIndex = 4
        Me.lblStopreason_opc_action.Text = "machine opc action"
        Me.lblStopreason_opc_action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStopreason_opc_actions
        '
        Me.cmbStopreason_opc_actions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_opc_actions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_opc_actions.FormattingEnabled = True
        Me.cmbStopreason_opc_actions.Location = New System.Drawing.Point(246, 53)
        Me.cmbStopreason_opc_actions.Name = "cmbStopreason_opc_actions"
        Me.cmbStopreason_opc_actions.Size = New System.Drawing.Size(237, 21)
        Me.cmbStopreason_opc_actions.TabIndex = 5
        '
        'lblStopreason_reset_time
        '
        Me.lblStopreason_reset_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_reset_time.Location = New System.Drawing.Point(3, 75)
        Me.lblStopreason_reset_time.Name = "lblStopreason_reset_time"
        Me.lblStopreason_reset_time.Size = New System.Drawing.Size(237, 25)
        Me.lblStopreason_reset_time.TabIndex = 6
        Me.lblStopreason_reset_time.Text = "Reset time"
        Me.lblStopreason_reset_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpStopreason_reset_time
        '
        Me.dtpStopreason_reset_time.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpStopreason_reset_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpStopreason_reset_time.Location = New System.Drawing.Point(246, 78)
        Me.dtpStopreason_reset_time.Name = "dtpStopreason_reset_time"
        Me.dtpStopreason_reset_time.ShowUpDown = True
        Me.dtpStopreason_reset_time.Size = New System.Drawing.Size(237, 21)
        Me.dtpStopreason_reset_time.TabIndex = 71
        Me.dtpStopreason_reset_time.Value = New Date(2008, 2, 1, 0, 0, 0, 0)
        '
        'lblStopreason_reset_event
        '
        Me.lblStopreason_reset_event.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_reset_event.Location = New System.Drawing.Point(3, 100)
        Me.lblStopreason_reset_event.Name = "lblStopreason_reset_event"
        Me.lblStopreason_reset_event.Size = New System.Drawing.Size(237, 25)
        Me.lblStopreason_reset_event.TabIndex = 72
        Me.lblStopreason_reset_event.Text = "Reset event"
        Me.lblStopreason_reset_event.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopreason_reset_code
        '
        Me.lblStopreason_reset_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStopreason_reset_code.Location = New System.Drawing.Point(3, 125)
        Me.lblStopreason_reset_code.Name = "lblStopreason_reset_code"
        Me.lblStopreason_reset_code.Size = New System.Drawing.Size(237, 25)
        Me.lblStopreason_reset_code.TabIndex = 73
        Me.lblStopreason_reset_code.Text = "Reset code"
        Me.lblStopreason_reset_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStopreason_reset_code
        '
        Me.cmbStopreason_reset_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_reset_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_reset_code.FormattingEnabled = True
        Me.cmbStopreason_reset_code.Location = New System.Drawing.Point(246, 128)
        Me.cmbStopreason_reset_code.Name = "cmbStopreason_reset_code"
        Me.cmbStopreason_reset_code.Size = New System.Drawing.Size(237, 21)
        Me.cmbStopreason_reset_code.TabIndex = 74
        '
        'cmbStopreason_reset_event
        '
        Me.cmbStopreason_reset_event.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStopreason_reset_event.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopreason_reset_event.FormattingEnabled = True
        Me.cmbStopreason_reset_event.Location = New System.Drawing.Point(246, 103)
        Me.cmbStopreason_reset_event.Name = "cmbStopreason_reset_event"
        Me.cmbStopreason_reset_event.Size = New System.Drawing.Size(237, 21)
        Me.cmbStopreason_reset_event.TabIndex = 75
        '
        'lblStop_text_color
        '
        Me.lblStop_text_color.AutoSize = True
        Me.lblStop_text_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_text_color.Location = New System.Drawing.Point(3, 150)
        Me.lblStop_text_color.Name = "lblStop_text_color"
        Me.lblStop_text_color.Size = New System.Drawing.Size(237, 25)
        Me.lblStop_text_color.TabIndex = 76
        Me.lblStop_text_color.Text = "stop text color"
        Me.lblStop_text_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_image1
        '
        Me.lblStop_image1.AutoSize = True
        Me.lblStop_image1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_image1.Location = New System.Drawing.Point(3, 175)
        Me.lblStop_image1.Name = "lblStop_image1"
        Me.lblStop_image1.Size = New System.Drawing.Size(237, 25)
        Me.lblStop_image1.TabIndex = 78
        Me.lblStop_image1.Text = "stop image 1"
        Me.lblStop_image1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_image2
        '
        Me.lblStop_image2.AutoSize = True
        Me.lblStop_image2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_image2.Location = New System.Drawing.Point(3, 200)
        Me.lblStop_image2.Name = "lblStop_image2"
        Me.lblStop_image2.Size = New System.Drawing.Size(237, 25)
        Me.lblStop_image2.TabIndex = 79
        Me.lblStop_image2.Text = "stop image 2"
        Me.lblStop_image2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbStop_image1
        '
        Me.cmbStop_image1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStop_image1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_image1.FormattingEnabled = True
        Me.cmbStop_image1.Location = New System.Drawing.Point(246, 178)
        Me.cmbStop_image1.Name = "cmbStop_image1"
        Me.cmbStop_image1.Size = New System.Drawing.Size(237, 21)
        Me.cmbStop_image1.TabIndex = 80
        '
        'cmbStop_image2
        '
        Me.cmbStop_image2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStop_image2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_image2.FormattingEnabled = True
        Me.cmbStop_image2.Location = New System.Drawing.Point(246, 203)
        Me.cmbStop_image2.Name = "cmbStop_image2"
        Me.cmbStop_image2.Size = New System.Drawing.Size(237, 21)
        Me.cmbStop_image2.TabIndex = 81
        '
        'btnStopreason_edit
        '
        Me.btnStopreason_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_edit.Location = New System.Drawing.Point(617, 605)
        Me.btnStopreason_edit.Name = "btnStopreason_edit"
        Me.btnStopreason_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_edit.TabIndex = 39
        Me.btnStopreason_edit.Text = "Edit"
        Me.btnStopreason_edit.UseVisualStyleBackColor = True
        '
        'gpbStopreason_head
        '
        Me.gpbStopreason_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStopreason_head.Controls.Add(Me.pixStopreason)
        Me.gpbStopreason_head.Controls.Add(Me.lblStopreason_head)
        Me.gpbStopreason_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbStopreason_head.Name = "gpbStopreason_head"
        Me.gpbStopreason_head.Size = New System.Drawing.Size(1003, 35)
        Me.gpbStopreason_head.TabIndex = 75
        Me.gpbStopreason_head.TabStop = False
        '
        'pixStopreason
        '
        Me.pixStopreason.Image = CType(resources.GetObject("pixStopreason.Image"), System.Drawing.Image)
        Me.pixStopreason.Location = New System.Drawing.Point(8, 8)
        Me.pixStopreason.Name = "pixStopreason"
        Me.pixStopreason.Size = New System.Drawing.Size(24, 25)
        Me.pixStopreason.TabIndex = 1
        Me.pixStopreason.TabStop = False
        '
        'lblStopreason_head
        '
        Me.lblStopreason_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_head.Location = New System.Drawing.Point(34, 10)
        Me.lblStopreason_head.Name = "lblStopreason_head"
        Me.lblStopreason_head.Size = New System.Drawing.Size(460, 20)
        Me.lblStopreason_head.TabIndex = 0
        Me.lblStopreason_head.Text = "Define Stopreasons"
        '
        'btnStopreason_delete
        '
        Me.btnStopreason_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_delete.Location = New System.Drawing.Point(713, 605)
        Me.btnStopreason_delete.Name = "btnStopreason_delete"
        Me.btnStopreason_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_delete.TabIndex = 40
        Me.btnStopreason_delete.Text = "Delete"
        Me.btnStopreason_delete.UseVisualStyleBackColor = True
        '
        'btnStopreason_cancel
        '
        Me.btnStopreason_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_cancel.Location = New System.Drawing.Point(905, 605)
        Me.btnStopreason_cancel.Name = "btnStopreason_cancel"
        Me.btnStopreason_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_cancel.TabIndex = 42
        Me.btnStopreason_cancel.Text = "Cancel"
        Me.btnStopreason_cancel.UseVisualStyleBackColor = True
        '
        'btnStopreason_save
        '
        Me.btnStopreason_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_save.Location = New System.Drawing.Point(809, 605)
        Me.btnStopreason_save.Name = "btnStopreason_save"
        Me.btnStopreason_save.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_save.TabIndex = 41
        Me.btnStopreason_save.Text = "Save new"
        Me.btnStopreason_save.UseVisualStyleBackColor = True
        '
        'tabpStopreason_group
        '
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_update)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_edit)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_delete)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_cancel)
        Me.tabpStopreason_group.Controls.Add(Me.btnStopreason_group_save)
        Me.tabpStopreason_group.Controls.Add(Me.gpbStopreason_group)
        Me.tabpStopreason_group.Controls.Add(Me.gpbStopreason_group_head)
        Me.tabpStopreason_group.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason_group.Name = "tabpStopreason_group"
        Me.tabpStopreason_group.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason_group.Size = New System.Drawing.Size(999, 637)
        Me.tabpStopreason_group.TabIndex = 17
        Me.tabpStopreason_group.Text = "Stopreason group"
        Me.tabpStopreason_group.UseVisualStyleBackColor = True
        '
        'btnStopreason_group_update
        '
        Me.btnStopreason_group_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_group_update.Location = New System.Drawing.Point(524, 611)
        Me.btnStopreason_group_update.Name = "btnStopreason_group_update"
        Me.btnStopreason_group_update.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_group_update.TabIndex = 4
        Me.btnStopreason_group_update.Text = "Update"
        Me.btnStopreason_group_update.UseVisualStyleBackColor = True
        '
        'btnStopreason_group_edit
        '
        Me.btnStopreason_group_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_group_edit.Location = New System.Drawing.Point(620, 611)
        Me.btnStopreason_group_edit.Name = "btnStopreason_group_edit"
        Me.btnStopreason_group_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_group_edit.TabIndex = 5
        Me.btnStopreason_group_edit.Text = "Edit"
        Me.btnStopreason_group_edit.UseVisualStyleBackColor = True
        '
        'btnStopreason_group_delete
        '
        Me.btnStopreason_group_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_group_delete.Location = New System.Drawing.Point(716, 611)
        Me.btnStopreason_group_delete.Name = "btnStopreason_group_delete"
        Me.btnStopreason_group_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_group_delete.TabIndex = 6
        Me.btnStopreason_group_delete.Text = "Delete"
        Me.btnStopreason_group_delete.UseVisualStyleBackColor = True
        '
        'btnStopreason_group_cancel
        '
        Me.btnStopreason_group_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_group_cancel.Location = New System.Drawing.Point(908, 611)
        Me.btnStopreason_group_cancel.Name = "btnStopreason_group_cancel"
        Me.btnStopreason_group_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_group_cancel.TabIndex = 8
        Me.btnStopreason_group_cancel.Text = "Cancel"
        Me.btnStopreason_group_cancel.UseVisualStyleBackColor = True
        '
        'btnStopreason_group_save
        '
        Me.btnStopreason_group_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_group_save.Location = New System.Drawing.Point(812, 611)
        Me.btnStopreason_group_save.Name = "btnStopreason_group_save"
        Me.btnStopreason_group_save.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_group_save.TabIndex = 7
        Me.btnStopreason_group_save.Text = "Save new"
        Me.btnStopreason_group_save.UseVisualStyleBackColor = True
        '
        'gpbStopreason_group
        '
        Me.gpbStopreason_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason_group.Controls.Add(Me.seStopReasonGroupUserLevel)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopReasonGroupUserLevel)
        Me.gpbStopreason_group.Controls.Add(Me.cmbStopreason_group_color)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_color)
        Me.gpbStopreason_group.Controls.Add(Me.txtStopreason_group_view_order_statstics)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_view_order_statstics)
        Me.gpbStopreason_group.Controls.Add(Me.txtStopreason_group_code_order)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_code_order)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_id)
        Me.gpbStopreason_group.Controls.Add(Me.txtStopreason_group_id)
        Me.gpbStopreason_group.Controls.Add(Me.txtStopreason_group_note)
        Me.gpbStopreason_group.Controls.Add(Me.txtStopreason_group_description)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_description)
        Me.gpbStopreason_group.Controls.Add(Me.lblStopreason_group_note)
        Me.gpbStopreason_group.Controls.Add(Me.dgvStopreason_group)
        Me.gpbStopreason_group.Location = New System.Drawing.Point(2, 33)
        Me.gpbStopreason_group.Name = "gpbStopreason_group"
        Me.gpbStopreason_group.Size = New System.Drawing.Size(997, 571)
        Me.gpbStopreason_group.TabIndex = 128
        Me.gpbStopreason_group.TabStop = False
        '
        'seStopReasonGroupUserLevel
        '
        Me.seStopReasonGroupUserLevel.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seStopReasonGroupUserLevel.Location = New System.Drawing.Point(608, 16)
        Me.seStopReasonGroupUserLevel.Name = "seStopReasonGroupUserLevel"
        Me.seStopReasonGroupUserLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seStopReasonGroupUserLevel.Properties.IsFloatValue = False
        Me.seStopReasonGroupUserLevel.Properties.MaskSettings.Set("mask", "N00")
        Me.seStopReasonGroupUserLevel.Properties.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.seStopReasonGroupUserLevel.Size = New System.Drawing.Size(100, 20)
        Me.seStopReasonGroupUserLevel.TabIndex = 165
        '
        'lblStopReasonGroupUserLevel
        '
        Me.lblStopReasonGroupUserLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopReasonGroupUserLevel.Location = New System.Drawing.Point(498, 16)
        Me.lblStopReasonGroupUserLevel.Name = "lblStopReasonGroupUserLevel"
        Me.lblStopReasonGroupUserLevel.Size = New System.Drawing.Size(210, 23)
        Me.lblStopReasonGroupUserLevel.TabIndex = 164
        Me.lblStopReasonGroupUserLevel.Text = "User level"
        '
        'cmbStopreason_group_color
        '
        Me.cmbStopreason_group_color.Location = New System.Drawing.Point(245, 146)
        Me.cmbStopreason_group_color.Name = "cmbStopreason_group_color"
        Me.cmbStopreason_group_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStopreason_group_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStopreason_group_color.Size = New System.Drawing.Size(230, 20)
        Me.cmbStopreason_group_color.TabIndex = 163
        '
        'lblStopreason_group_color
        '
        Me.lblStopreason_group_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_color.Location = New System.Drawing.Point(4, 147)
        Me.lblStopreason_group_color.Name = "lblStopreason_group_color"
        Me.lblStopreason_group_color.Size = New System.Drawing.Size(209, 19)
        Me.lblStopreason_group_color.TabIndex = 161
        Me.lblStopreason_group_color.Text = "stop_reason_group_color"
        '
        'txtStopreason_group_view_order_statstics
        '
        Me.txtStopreason_group_view_order_statstics.Location = New System.Drawing.Point(245, 119)
        Me.txtStopreason_group_view_order_statstics.Name = "txtStopreason_group_view_order_statstics"
        Me.txtStopreason_group_view_order_statstics.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_group_view_order_statstics.TabIndex = 159
        '
        'lblStopreason_group_view_order_statstics
        '
        Me.lblStopreason_group_view_order_statstics.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_view_order_statstics.Location = New System.Drawing.Point(7, 120)
        Me.lblStopreason_group_view_order_statstics.Name = "lblStopreason_group_view_order_statstics"
        Me.lblStopreason_group_view_order_statstics.Size = New System.Drawing.Size(209, 19)
        Me.lblStopreason_group_view_order_statstics.TabIndex = 160
        Me.lblStopreason_group_view_order_statstics.Text = "View order statstics"
        '
        'txtStopreason_group_code_order
        '
        Me.txtStopreason_group_code_order.Location = New System.Drawing.Point(245, 93)
        Me.txtStopreason_group_code_order.Name = "txtStopreason_group_code_order"
        Me.txtStopreason_group_code_order.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_group_code_order.TabIndex = 157
        '
        'lblStopreason_group_code_order
        '
        Me.lblStopreason_group_code_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_code_order.Location = New System.Drawing.Point(7, 94)
        Me.lblStopreason_group_code_order.Name = "lblStopreason_group_code_order"
        Me.lblStopreason_group_code_order.Size = New System.Drawing.Size(209, 19)
        Me.lblStopreason_group_code_order.TabIndex = 158
        Me.lblStopreason_group_code_order.Text = "Vieworder *"
        '
        'lblStopreason_group_id
        '
        Me.lblStopreason_group_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_id.Location = New System.Drawing.Point(6, 16)
        Me.lblStopreason_group_id.Name = "lblStopreason_group_id"
        Me.lblStopreason_group_id.Size = New System.Drawing.Size(210, 23)
        Me.lblStopreason_group_id.TabIndex = 124
        Me.lblStopreason_group_id.Text = "Group ID *"
        '
        'txtStopreason_group_id
        '
        Me.txtStopreason_group_id.Location = New System.Drawing.Point(245, 15)
        Me.txtStopreason_group_id.MaxLength = 10
        Me.txtStopreason_group_id.Name = "txtStopreason_group_id"
        Me.txtStopreason_group_id.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_group_id.TabIndex = 1
        '
        'txtStopreason_group_note
        '
        Me.txtStopreason_group_note.Location = New System.Drawing.Point(245, 67)
        Me.txtStopreason_group_note.MaxLength = 50
        Me.txtStopreason_group_note.Name = "txtStopreason_group_note"
        Me.txtStopreason_group_note.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_group_note.TabIndex = 3
        '
        'txtStopreason_group_description
        '
        Me.txtStopreason_group_description.Location = New System.Drawing.Point(245, 41)
        Me.txtStopreason_group_description.MaxLength = 50
        Me.txtStopreason_group_description.Name = "txtStopreason_group_description"
        Me.txtStopreason_group_description.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_group_description.TabIndex = 2
        '
        'lblStopreason_group_description
        '
        Me.lblStopreason_group_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_description.Location = New System.Drawing.Point(6, 43)
        Me.lblStopreason_group_description.Name = "lblStopreason_group_description"
        Me.lblStopreason_group_description.Size = New System.Drawing.Size(209, 19)
        Me.lblStopreason_group_description.TabIndex = 125
        Me.lblStopreason_group_description.Text = "Description *"
        '
        'lblStopreason_group_note
        '
        Me.lblStopreason_group_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_note.Location = New System.Drawing.Point(6, 68)
        Me.lblStopreason_group_note.Name = "lblStopreason_group_note"
        Me.lblStopreason_group_note.Size = New System.Drawing.Size(198, 19)
        Me.lblStopreason_group_note.TabIndex = 126
        Me.lblStopreason_group_note.Text = "Notes"
        '
        'dgvStopreason_group
        '
        Me.dgvStopreason_group.AllowUserToAddRows = False
        Me.dgvStopreason_group.AllowUserToDeleteRows = False
        Me.dgvStopreason_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvStopreason_group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStopreason_group.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvStopreason_group.Location = New System.Drawing.Point(2, 184)
        Me.dgvStopreason_group.MultiSelect = False
        Me.dgvStopreason_group.Name = "dgvStopreason_group"
        Me.dgvStopreason_group.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStopreason_group.Size = New System.Drawing.Size(991, 381)
        Me.dgvStopreason_group.TabIndex = 77
        Me.dgvStopreason_group.TabStop = False
        '
        'gpbStopreason_group_head
        '
        Me.gpbStopreason_group_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason_group_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStopreason_group_head.Controls.Add(Me.picStopreason_group)
        Me.gpbStopreason_group_head.Controls.Add(Me.lblStopreason_group_head)
        Me.gpbStopreason_group_head.Location = New System.Drawing.Point(1, 0)
        Me.gpbStopreason_group_head.Name = "gpbStopreason_group_head"
        Me.gpbStopreason_group_head.Size = New System.Drawing.Size(997, 32)
        Me.gpbStopreason_group_head.TabIndex = 76
        Me.gpbStopreason_group_head.TabStop = False
        '
        'picStopreason_group
        '
        Me.picStopreason_group.Image = CType(resources.GetObject("picStopreason_group.Image"), System.Drawing.Image)
        Me.picStopreason_group.Location = New System.Drawing.Point(8, 7)
        Me.picStopreason_group.Name = "picStopreason_group"
        Me.picStopreason_group.Size = New System.Drawing.Size(24, 25)
        Me.picStopreason_group.TabIndex = 1
        Me.picStopreason_group.TabStop = False
        '
        'lblStopreason_group_head
        '
        Me.lblStopreason_group_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_head.Location = New System.Drawing.Point(34, 10)
        Me.lblStopreason_group_head.Name = "lblStopreason_group_head"
        Me.lblStopreason_group_head.Size = New System.Drawing.Size(460, 20)
        Me.lblStopreason_group_head.TabIndex = 0
        Me.lblStopreason_group_head.Text = "Define Stopreason groups"
        '
        'tabpStopreason_categories
        '
        Me.tabpStopreason_categories.Controls.Add(Me.btnStopreason_category_update)
        Me.tabpStopreason_categories.Controls.Add(Me.btnStopreason_category_edit)
        Me.tabpStopreason_categories.Controls.Add(Me.btnStopreason_category_delete)
        Me.tabpStopreason_categories.Controls.Add(Me.btnStopreason_category_cancel)
        Me.tabpStopreason_categories.Controls.Add(Me.btnStopreason_category_save)
        Me.tabpStopreason_categories.Controls.Add(Me.gpbStopreason_category)
        Me.tabpStopreason_categories.Controls.Add(Me.gpbStopreason_category_head)
        Me.tabpStopreason_categories.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason_categories.Name = "tabpStopreason_categories"
        Me.tabpStopreason_categories.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason_categories.Size = New System.Drawing.Size(999, 637)
        Me.tabpStopreason_categories.TabIndex = 21
        Me.tabpStopreason_categories.Text = "Stopreason category"
        Me.tabpStopreason_categories.UseVisualStyleBackColor = True
        '
        'btnStopreason_category_update
        '
        Me.btnStopreason_category_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_category_update.Location = New System.Drawing.Point(523, 611)
        Me.btnStopreason_category_update.Name = "btnStopreason_category_update"
        Me.btnStopreason_category_update.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_category_update.TabIndex = 129
        Me.btnStopreason_category_update.Text = "Update"
        Me.btnStopreason_category_update.UseVisualStyleBackColor = True
        '
        'btnStopreason_category_edit
        '
        Me.btnStopreason_category_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_category_edit.Location = New System.Drawing.Point(619, 611)
        Me.btnStopreason_category_edit.Name = "btnStopreason_category_edit"
        Me.btnStopreason_category_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_category_edit.TabIndex = 130
        Me.btnStopreason_category_edit.Text = "Edit"
        Me.btnStopreason_category_edit.UseVisualStyleBackColor = True
        '
        'btnStopreason_category_delete
        '
        Me.btnStopreason_category_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_category_delete.Location = New System.Drawing.Point(715, 611)
        Me.btnStopreason_category_delete.Name = "btnStopreason_category_delete"
        Me.btnStopreason_category_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_category_delete.TabIndex = 131
        Me.btnStopreason_category_delete.Text = "Delete"
        Me.btnStopreason_category_delete.UseVisualStyleBackColor = True
        '
        'btnStopreason_category_cancel
        '
        Me.btnStopreason_category_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_category_cancel.Location = New System.Drawing.Point(907, 611)
        Me.btnStopreason_category_cancel.Name = "btnStopreason_category_cancel"
        Me.btnStopreason_category_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_category_cancel.TabIndex = 133
        Me.btnStopreason_category_cancel.Text = "Cancel"
        Me.btnStopreason_category_cancel.UseVisualStyleBackColor = True
        '
        'btnStopreason_category_save
        '
        Me.btnStopreason_category_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_category_save.Location = New System.Drawing.Point(811, 611)
        Me.btnStopreason_category_save.Name = "btnStopreason_category_save"
        Me.btnStopreason_category_save.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_category_save.TabIndex = 132
        Me.btnStopreason_category_save.Text = "Save new"
        Me.btnStopreason_category_save.UseVisualStyleBackColor = True
        '
        'gpbStopreason_category
        '
        Me.gpbStopreason_category.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason_category.Controls.Add(Me.lblStopreason_category_category)
        Me.gpbStopreason_category.Controls.Add(Me.txtStopreason_category_category)
        Me.gpbStopreason_category.Controls.Add(Me.txtStopreason_category_notes)
        Me.gpbStopreason_category.Controls.Add(Me.txtStopreason_category_description)
        Me.gpbStopreason_category.Controls.Add(Me.lblStopreason_category_description)
        Me.gpbStopreason_category.Controls.Add(Me.lblStopreason_category_note)
        Me.gpbStopreason_category.Controls.Add(Me.dgvStopreason_category)
        Me.gpbStopreason_category.Location = New System.Drawing.Point(2, 36)
        Me.gpbStopreason_category.Name = "gpbStopreason_category"
        Me.gpbStopreason_category.Size = New System.Drawing.Size(997, 571)
        Me.gpbStopreason_category.TabIndex = 135
        Me.gpbStopreason_category.TabStop = False
        '
        'lblStopreason_category_category
        '
        Me.lblStopreason_category_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_category_category.Location = New System.Drawing.Point(6, 16)
        Me.lblStopreason_category_category.Name = "lblStopreason_category_category"
        Me.lblStopreason_category_category.Size = New System.Drawing.Size(210, 23)
        Me.lblStopreason_category_category.TabIndex = 124
        Me.lblStopreason_category_category.Text = "Category *"
        '
        'txtStopreason_category_category
        '
        Me.txtStopreason_category_category.Location = New System.Drawing.Point(245, 15)
        Me.txtStopreason_category_category.MaxLength = 10
        Me.txtStopreason_category_category.Name = "txtStopreason_category_category"
        Me.txtStopreason_category_category.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_category_category.TabIndex = 1
        '
        'txtStopreason_category_notes
        '
        Me.txtStopreason_category_notes.Location = New System.Drawing.Point(245, 67)
        Me.txtStopreason_category_notes.MaxLength = 50
        Me.txtStopreason_category_notes.Name = "txtStopreason_category_notes"
        Me.txtStopreason_category_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_category_notes.TabIndex = 3
        '
        'txtStopreason_category_description
        '
        Me.txtStopreason_category_description.Location = New System.Drawing.Point(245, 41)
        Me.txtStopreason_category_description.MaxLength = 50
        Me.txtStopreason_category_description.Name = "txtStopreason_category_description"
        Me.txtStopreason_category_description.Size = New System.Drawing.Size(230, 21)
        Me.txtStopreason_category_description.TabIndex = 2
        '
        'lblStopreason_category_description
        '
        Me.lblStopreason_category_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_category_description.Location = New System.Drawing.Point(6, 43)
        Me.lblStopreason_category_description.Name = "lblStopreason_category_description"
        Me.lblStopreason_category_description.Size = New System.Drawing.Size(209, 19)
        Me.lblStopreason_category_description.TabIndex = 125
        Me.lblStopreason_category_description.Text = "Description *"
        '
        'lblStopreason_category_note
        '
        Me.lblStopreason_category_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_category_note.Location = New System.Drawing.Point(6, 68)
        Me.lblStopreason_category_note.Name = "lblStopreason_category_note"
        Me.lblStopreason_category_note.Size = New System.Drawing.Size(198, 19)
        Me.lblStopreason_category_note.TabIndex = 126
        Me.lblStopreason_category_note.Text = "Notes"
        '
        'dgvStopreason_category
        '
        Me.dgvStopreason_category.AllowUserToAddRows = False
        Me.dgvStopreason_category.AllowUserToDeleteRows = False
        Me.dgvStopreason_category.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvStopreason_category.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStopreason_category.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvStopreason_category.Location = New System.Drawing.Point(2, 93)
        Me.dgvStopreason_category.MultiSelect = False
        Me.dgvStopreason_category.Name = "dgvStopreason_category"
        Me.dgvStopreason_category.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStopreason_category.Size = New System.Drawing.Size(991, 472)
        Me.dgvStopreason_category.TabIndex = 77
        Me.dgvStopreason_category.TabStop = False
        '
        'gpbStopreason_category_head
        '
        Me.gpbStopreason_category_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason_category_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStopreason_category_head.Controls.Add(Me.picStop_reason_categories)
        Me.gpbStopreason_category_head.Controls.Add(Me.lblStopreason_categories)
        Me.gpbStopreason_category_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbStopreason_category_head.Name = "gpbStopreason_category_head"
        Me.gpbStopreason_category_head.Size = New System.Drawing.Size(998, 35)
        Me.gpbStopreason_category_head.TabIndex = 134
        Me.gpbStopreason_category_head.TabStop = False
        '
        'picStop_reason_categories
        '
        Me.picStop_reason_categories.Image = CType(resources.GetObject("picStop_reason_categories.Image"), System.Drawing.Image)
        Me.picStop_reason_categories.Location = New System.Drawing.Point(8, 8)
        Me.picStop_reason_categories.Name = "picStop_reason_categories"
        Me.picStop_reason_categories.Size = New System.Drawing.Size(24, 25)
        Me.picStop_reason_categories.TabIndex = 1
        Me.picStop_reason_categories.TabStop = False
        '
        'lblStopreason_categories
        '
        Me.lblStopreason_categories.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_categories.Location = New System.Drawing.Point(34, 10)
        Me.lblStopreason_categories.Name = "lblStopreason_categories"
        Me.lblStopreason_categories.Size = New System.Drawing.Size(460, 20)
        Me.lblStopreason_categories.TabIndex = 0
        Me.lblStopreason_categories.Text = "Define Stopreason categories"
        '
        'tabpSecurity_site
        '
        Me.tabpSecurity_site.Controls.Add(Me.btnSecurity_per_site_update)
        Me.tabpSecurity_site.Controls.Add(Me.btnSecurity_per_site_edit)
        Me.tabpSecurity_site.Controls.Add(Me.btnSecurity_per_site_delete)
        Me.tabpSecurity_site.Controls.Add(Me.btnSecurity_per_site_save)
        Me.tabpSecurity_site.Controls.Add(Me.btnSecurity_per_site_cancel)
        Me.tabpSecurity_site.Controls.Add(Me.gpbSecurity_per_site)
        Me.tabpSecurity_site.Controls.Add(Me.gpbSecurity_per_site_head)
        Me.tabpSecurity_site.Location = New System.Drawing.Point(4, 22)
        Me.tabpSecurity_site.Name = "tabpSecurity_site"
        Me.tabpSecurity_site.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSecurity_site.Size = New System.Drawing.Size(999, 637)
        Me.tabpSecurity_site.TabIndex = 10
        Me.tabpSecurity_site.Text = "Security per site"
        Me.tabpSecurity_site.UseVisualStyleBackColor = True
        '
        'btnSecurity_per_site_update
        '
        Me.btnSecurity_per_site_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_per_site_update.Location = New System.Drawing.Point(523, 607)
        Me.btnSecurity_per_site_update.Name = "btnSecurity_per_site_update"
        Me.btnSecurity_per_site_update.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_per_site_update.TabIndex = 133
        Me.btnSecurity_per_site_update.Text = "Update"
        Me.btnSecurity_per_site_update.UseVisualStyleBackColor = True
        '
        'btnSecurity_per_site_edit
        '
        Me.btnSecurity_per_site_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_per_site_edit.Location = New System.Drawing.Point(619, 607)
        Me.btnSecurity_per_site_edit.Name = "btnSecurity_per_site_edit"
        Me.btnSecurity_per_site_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_per_site_edit.TabIndex = 134
        Me.btnSecurity_per_site_edit.Text = "Edit"
        Me.btnSecurity_per_site_edit.UseVisualStyleBackColor = True
        '
        'btnSecurity_per_site_delete
        '
        Me.btnSecurity_per_site_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_per_site_delete.Location = New System.Drawing.Point(715, 607)
        Me.btnSecurity_per_site_delete.Name = "btnSecurity_per_site_delete"
        Me.btnSecurity_per_site_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_per_site_delete.TabIndex = 135
        Me.btnSecurity_per_site_delete.Text = "Delete"
        Me.btnSecurity_per_site_delete.UseVisualStyleBackColor = True
        '
        'btnSecurity_per_site_save
        '
        Me.btnSecurity_per_site_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_per_site_save.Location = New System.Drawing.Point(811, 607)
        Me.btnSecurity_per_site_save.Name = "btnSecurity_per_site_save"
        Me.btnSecurity_per_site_save.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_per_site_save.TabIndex = 136
        Me.btnSecurity_per_site_save.Text = "Save new"
        Me.btnSecurity_per_site_save.UseVisualStyleBackColor = True
        '
        'btnSecurity_per_site_cancel
        '
        Me.btnSecurity_per_site_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_per_site_cancel.Location = New System.Drawing.Point(907, 607)
        Me.btnSecurity_per_site_cancel.Name = "btnSecurity_per_site_cancel"
        Me.btnSecurity_per_site_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_per_site_cancel.TabIndex = 137
        Me.btnSecurity_per_site_cancel.Text = "Cancel"
        Me.btnSecurity_per_site_cancel.UseVisualStyleBackColor = True
        '
        'gpbSecurity_per_site
        '
        Me.gpbSecurity_per_site.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSecurity_per_site.Controls.Add(Me.cmbSecurity_per_site_page_name)
        Me.gpbSecurity_per_site.Controls.Add(Me.lblSecurity_per_site_page_name)
        Me.gpbSecurity_per_site.Controls.Add(Me.txtSecurity_per_site_notes)
        Me.gpbSecurity_per_site.Controls.Add(Me.txtSecurity_per_site_security_level)
        Me.gpbSecurity_per_site.Controls.Add(Me.lblSecurity_per_site_security_level)
        Me.gpbSecurity_per_site.Controls.Add(Me.lblSecurity_per_site_notes)
        Me.gpbSecurity_per_site.Controls.Add(Me.dgvSecurity_per_site)
        Me.gpbSecurity_per_site.Location = New System.Drawing.Point(2, 36)
        Me.gpbSecurity_per_site.Name = "gpbSecurity_per_site"
        Me.gpbSecurity_per_site.Size = New System.Drawing.Size(997, 565)
        Me.gpbSecurity_per_site.TabIndex = 128
        Me.gpbSecurity_per_site.TabStop = False
        '
        'cmbSecurity_per_site_page_name
        '
        Me.cmbSecurity_per_site_page_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecurity_per_site_page_name.FormattingEnabled = True
        Me.cmbSecurity_per_site_page_name.Location = New System.Drawing.Point(245, 14)
        Me.cmbSecurity_per_site_page_name.Name = "cmbSecurity_per_site_page_name"
        Me.cmbSecurity_per_site_page_name.Size = New System.Drawing.Size(230, 21)
        Me.cmbSecurity_per_site_page_name.TabIndex = 130
        '
        'lblSecurity_per_site_page_name
        '
        Me.lblSecurity_per_site_page_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_per_site_page_name.Location = New System.Drawing.Point(6, 15)
        Me.lblSecurity_per_site_page_name.Name = "lblSecurity_per_site_page_name"
        Me.lblSecurity_per_site_page_name.Size = New System.Drawing.Size(210, 23)
        Me.lblSecurity_per_site_page_name.TabIndex = 124
        Me.lblSecurity_per_site_page_name.Text = "Page name *"
        '
        'txtSecurity_per_site_notes
        '
        Me.txtSecurity_per_site_notes.Location = New System.Drawing.Point(245, 67)
        Me.txtSecurity_per_site_notes.MaxLength = 50
        Me.txtSecurity_per_site_notes.Name = "txtSecurity_per_site_notes"
        Me.txtSecurity_per_site_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtSecurity_per_site_notes.TabIndex = 132
        '
        'txtSecurity_per_site_security_level
        '
        Me.txtSecurity_per_site_security_level.Location = New System.Drawing.Point(245, 41)
        Me.txtSecurity_per_site_security_level.Name = "txtSecurity_per_site_security_level"
        Me.txtSecurity_per_site_security_level.Size = New System.Drawing.Size(230, 21)
        Me.txtSecurity_per_site_security_level.TabIndex = 131
        '
        'lblSecurity_per_site_security_level
        '
        Me.lblSecurity_per_site_security_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_per_site_security_level.Location = New System.Drawing.Point(6, 43)
        Me.lblSecurity_per_site_security_level.Name = "lblSecurity_per_site_security_level"
        Me.lblSecurity_per_site_security_level.Size = New System.Drawing.Size(209, 19)
        Me.lblSecurity_per_site_security_level.TabIndex = 125
        Me.lblSecurity_per_site_security_level.Text = "Security level (1-9) *"
        '
        'lblSecurity_per_site_notes
        '
        Me.lblSecurity_per_site_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_per_site_notes.Location = New System.Drawing.Point(6, 68)
        Me.lblSecurity_per_site_notes.Name = "lblSecurity_per_site_notes"
        Me.lblSecurity_per_site_notes.Size = New System.Drawing.Size(198, 19)
        Me.lblSecurity_per_site_notes.TabIndex = 126
        Me.lblSecurity_per_site_notes.Text = "Notes"
        '
        'dgvSecurity_per_site
        '
        Me.dgvSecurity_per_site.AllowUserToAddRows = False
        Me.dgvSecurity_per_site.AllowUserToDeleteRows = False
        Me.dgvSecurity_per_site.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSecurity_per_site.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSecurity_per_site.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSecurity_per_site.Location = New System.Drawing.Point(0, 93)
        Me.dgvSecurity_per_site.MultiSelect = False
        Me.dgvSecurity_per_site.Name = "dgvSecurity_per_site"
        Me.dgvSecurity_per_site.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSecurity_per_site.Size = New System.Drawing.Size(991, 459)
        Me.dgvSecurity_per_site.TabIndex = 77
        Me.dgvSecurity_per_site.TabStop = False
        '
        'gpbSecurity_per_site_head
        '
        Me.gpbSecurity_per_site_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSecurity_per_site_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSecurity_per_site_head.Controls.Add(Me.picSecurity_per_data)
        Me.gpbSecurity_per_site_head.Controls.Add(Me.lblSecurity_per_site_head)
        Me.gpbSecurity_per_site_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbSecurity_per_site_head.Name = "gpbSecurity_per_site_head"
        Me.gpbSecurity_per_site_head.Size = New System.Drawing.Size(998, 35)
        Me.gpbSecurity_per_site_head.TabIndex = 80
        Me.gpbSecurity_per_site_head.TabStop = False
        '
        'picSecurity_per_data
        '
        Me.picSecurity_per_data.Image = CType(resources.GetObject("picSecurity_per_data.Image"), System.Drawing.Image)
        Me.picSecurity_per_data.Location = New System.Drawing.Point(8, 8)
        Me.picSecurity_per_data.Name = "picSecurity_per_data"
        Me.picSecurity_per_data.Size = New System.Drawing.Size(24, 25)
        Me.picSecurity_per_data.TabIndex = 1
        Me.picSecurity_per_data.TabStop = False
        '
        'lblSecurity_per_site_head
        '
        Me.lblSecurity_per_site_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_per_site_head.Location = New System.Drawing.Point(34, 10)
        Me.lblSecurity_per_site_head.Name = "lblSecurity_per_site_head"
        Me.lblSecurity_per_site_head.Size = New System.Drawing.Size(956, 20)
        Me.lblSecurity_per_site_head.TabIndex = 0
        Me.lblSecurity_per_site_head.Text = "Security per site"
        '
        'tabpSecurity_site_web
        '
        Me.tabpSecurity_site_web.Controls.Add(Me.btnSecurity_site_web_update)
        Me.tabpSecurity_site_web.Controls.Add(Me.btnSecurity_site_web_edit)
        Me.tabpSecurity_site_web.Controls.Add(Me.btnSecurity_site_web_delete)
        Me.tabpSecurity_site_web.Controls.Add(Me.btnSecurity_site_web_save)
        Me.tabpSecurity_site_web.Controls.Add(Me.btnSecurity_site_web_cancel)
        Me.tabpSecurity_site_web.Controls.Add(Me.gpbSecurity_site_web)
        Me.tabpSecurity_site_web.Controls.Add(Me.gpbSecurity_site_web_head)
        Me.tabpSecurity_site_web.Location = New System.Drawing.Point(4, 22)
        Me.tabpSecurity_site_web.Name = "tabpSecurity_site_web"
        Me.tabpSecurity_site_web.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSecurity_site_web.Size = New System.Drawing.Size(999, 637)
        Me.tabpSecurity_site_web.TabIndex = 18
        Me.tabpSecurity_site_web.Text = "Security per site - web"
        Me.tabpSecurity_site_web.UseVisualStyleBackColor = True
        '
        'btnSecurity_site_web_update
        '
        Me.btnSecurity_site_web_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_site_web_update.Location = New System.Drawing.Point(527, 611)
        Me.btnSecurity_site_web_update.Name = "btnSecurity_site_web_update"
        Me.btnSecurity_site_web_update.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_site_web_update.TabIndex = 138
        Me.btnSecurity_site_web_update.Text = "Update"
        Me.btnSecurity_site_web_update.UseVisualStyleBackColor = True
        '
        'btnSecurity_site_web_edit
        '
        Me.btnSecurity_site_web_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_site_web_edit.Location = New System.Drawing.Point(623, 611)
        Me.btnSecurity_site_web_edit.Name = "btnSecurity_site_web_edit"
        Me.btnSecurity_site_web_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_site_web_edit.TabIndex = 139
        Me.btnSecurity_site_web_edit.Text = "Edit"
        Me.btnSecurity_site_web_edit.UseVisualStyleBackColor = True
        '
        'btnSecurity_site_web_delete
        '
        Me.btnSecurity_site_web_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_site_web_delete.Location = New System.Drawing.Point(719, 611)
        Me.btnSecurity_site_web_delete.Name = "btnSecurity_site_web_delete"
        Me.btnSecurity_site_web_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_site_web_delete.TabIndex = 140
        Me.btnSecurity_site_web_delete.Text = "Delete"
        Me.btnSecurity_site_web_delete.UseVisualStyleBackColor = True
        '
        'btnSecurity_site_web_save
        '
        Me.btnSecurity_site_web_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_site_web_save.Location = New System.Drawing.Point(815, 611)
        Me.btnSecurity_site_web_save.Name = "btnSecurity_site_web_save"
        Me.btnSecurity_site_web_save.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_site_web_save.TabIndex = 141
        Me.btnSecurity_site_web_save.Text = "Save new"
        Me.btnSecurity_site_web_save.UseVisualStyleBackColor = True
        '
        'btnSecurity_site_web_cancel
        '
        Me.btnSecurity_site_web_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSecurity_site_web_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnSecurity_site_web_cancel.Name = "btnSecurity_site_web_cancel"
        Me.btnSecurity_site_web_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnSecurity_site_web_cancel.TabIndex = 142
        Me.btnSecurity_site_web_cancel.Text = "Cancel"
        Me.btnSecurity_site_web_cancel.UseVisualStyleBackColor = True
        '
        'gpbSecurity_site_web
        '
        Me.gpbSecurity_site_web.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSecurity_site_web.Controls.Add(Me.cmbSecurity_site_web_page_name)
        Me.gpbSecurity_site_web.Controls.Add(Me.lblSecurity_site_web_page_name)
        Me.gpbSecurity_site_web.Controls.Add(Me.txtSecurity_site_web_note)
        Me.gpbSecurity_site_web.Controls.Add(Me.txtSecurity_site_web_sec_level)
        Me.gpbSecurity_site_web.Controls.Add(Me.lblSecurity_site_web_sec_level)
        Me.gpbSecurity_site_web.Controls.Add(Me.lblSecurity_site_web_note)
        Me.gpbSecurity_site_web.Controls.Add(Me.dgvSecurity_site_web)
        Me.gpbSecurity_site_web.Location = New System.Drawing.Point(2, 36)
        Me.gpbSecurity_site_web.Name = "gpbSecurity_site_web"
        Me.gpbSecurity_site_web.Size = New System.Drawing.Size(1002, 571)
        Me.gpbSecurity_site_web.TabIndex = 129
        Me.gpbSecurity_site_web.TabStop = False
        '
        'cmbSecurity_site_web_page_name
        '
        Me.cmbSecurity_site_web_page_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecurity_site_web_page_name.FormattingEnabled = True
        Me.cmbSecurity_site_web_page_name.Location = New System.Drawing.Point(245, 14)
        Me.cmbSecurity_site_web_page_name.Name = "cmbSecurity_site_web_page_name"
        Me.cmbSecurity_site_web_page_name.Size = New System.Drawing.Size(230, 21)
        Me.cmbSecurity_site_web_page_name.TabIndex = 130
        '
        'lblSecurity_site_web_page_name
        '
        Me.lblSecurity_site_web_page_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_site_web_page_name.Location = New System.Drawing.Point(6, 15)
        Me.lblSecurity_site_web_page_name.Name = "lblSecurity_site_web_page_name"
        Me.lblSecurity_site_web_page_name.Size = New System.Drawing.Size(210, 23)
        Me.lblSecurity_site_web_page_name.TabIndex = 124
        Me.lblSecurity_site_web_page_name.Text = "Page name *"
        '
        'txtSecurity_site_web_note
        '
        Me.txtSecurity_site_web_note.Location = New System.Drawing.Point(245, 67)
        Me.txtSecurity_site_web_note.MaxLength = 50
        Me.txtSecurity_site_web_note.Name = "txtSecurity_site_web_note"
        Me.txtSecurity_site_web_note.Size = New System.Drawing.Size(230, 21)
        Me.txtSecurity_site_web_note.TabIndex = 132
        '
        'txtSecurity_site_web_sec_level
        '
        Me.txtSecurity_site_web_sec_level.Location = New System.Drawing.Point(245, 41)
        Me.txtSecurity_site_web_sec_level.Name = "txtSecurity_site_web_sec_level"
        Me.txtSecurity_site_web_sec_level.Size = New System.Drawing.Size(230, 21)
        Me.txtSecurity_site_web_sec_level.TabIndex = 131
        '
        'lblSecurity_site_web_sec_level
        '
        Me.lblSecurity_site_web_sec_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_site_web_sec_level.Location = New System.Drawing.Point(6, 43)
        Me.lblSecurity_site_web_sec_level.Name = "lblSecurity_site_web_sec_level"
        Me.lblSecurity_site_web_sec_level.Size = New System.Drawing.Size(209, 19)
        Me.lblSecurity_site_web_sec_level.TabIndex = 125
        Me.lblSecurity_site_web_sec_level.Text = "Security level (1-9) *"
        '
        'lblSecurity_site_web_note
        '
        Me.lblSecurity_site_web_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurity_site_web_note.Location = New System.Drawing.Point(6, 68)
        Me.lblSecurity_site_web_note.Name = "lblSecurity_site_web_note"
        Me.lblSecurity_site_web_note.Size = New System.Drawing.Size(198, 19)
        Me.lblSecurity_site_web_note.TabIndex = 126
        Me.lblSecurity_site_web_note.Text = "Notes"
        '
        'dgvSecurity_site_web
        '
        Me.dgvSecurity_site_web.AllowUserToAddRows = False
        Me.dgvSecurity_site_web.AllowUserToDeleteRows = False
        Me.dgvSecurity_site_web.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
