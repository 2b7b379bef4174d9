Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.tabpInternal_activity_groups.UseVisualStyleBackColor = True
        Me.btnInternal_activity_group_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_group_update.Location = New System.Drawing.Point(531, 609)
        Me.btnInternal_activity_group_update.Name = "btnInternal_activity_group_update"
        Me.btnInternal_activity_group_update.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_group_update.TabIndex = 3
        Me.btnInternal_activity_group_update.Text = "Update"
        Me.btnInternal_activity_group_update.UseVisualStyleBackColor = True
        Me.btnInternal_activity_group_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_group_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnInternal_activity_group_edit.Name = "btnInternal_activity_group_edit"
        Me.btnInternal_activity_group_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_group_edit.TabIndex = 4
        Me.btnInternal_activity_group_edit.Text = "Edit"
        Me.btnInternal_activity_group_edit.UseVisualStyleBackColor = True
        Me.btnInternal_activity_group_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_group_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnInternal_activity_group_delete.Name = "btnInternal_activity_group_delete"
        Me.btnInternal_activity_group_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_group_delete.TabIndex = 5
        Me.btnInternal_activity_group_delete.Text = "Delete"
        Me.btnInternal_activity_group_delete.UseVisualStyleBackColor = True
        Me.btnInternal_activity_group_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_group_save.Location = New System.Drawing.Point(819, 609)
        Me.btnInternal_activity_group_save.Name = "btnInternal_activity_group_save"
        Me.btnInternal_activity_group_save.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_group_save.TabIndex = 6
        Me.btnInternal_activity_group_save.Text = "Save new"
        Me.btnInternal_activity_group_save.UseVisualStyleBackColor = True
        Me.btnInternal_activity_group_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_group_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnInternal_activity_group_cancel.Name = "btnInternal_activity_group_cancel"
        Me.btnInternal_activity_group_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_group_cancel.TabIndex = 7
        Me.btnInternal_activity_group_cancel.Text = "Cancel"
        Me.btnInternal_activity_group_cancel.UseVisualStyleBackColor = True
        Me.gpbInternal_activity_groups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_groups.Controls.Add(Me.dgvInternal_activity_group)
        Me.gpbInternal_activity_groups.Controls.Add(Me.txtInternal_activity_groups_id)
        Me.gpbInternal_activity_groups.Controls.Add(Me.lblInternal_activity_groups_description)
        Me.gpbInternal_activity_groups.Controls.Add(Me.txtInternal_activity_groups_description)
        Me.gpbInternal_activity_groups.Controls.Add(Me.lblInternal_activity_groups_id)
        Me.gpbInternal_activity_groups.Location = New System.Drawing.Point(2, 40)
        Me.gpbInternal_activity_groups.Name = "gpbInternal_activity_groups"
        Me.gpbInternal_activity_groups.Size = New System.Drawing.Size(1003, 563)
        Me.gpbInternal_activity_groups.TabIndex = 159
        Me.gpbInternal_activity_groups.TabStop = False
        Me.dgvInternal_activity_group.AllowUserToAddRows = False
        Me.dgvInternal_activity_group.AllowUserToDeleteRows = False
        Me.dgvInternal_activity_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInternal_activity_group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInternal_activity_group.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInternal_activity_group.Location = New System.Drawing.Point(3, 68)
        Me.dgvInternal_activity_group.MultiSelect = False
        Me.dgvInternal_activity_group.Name = "dgvInternal_activity_group"
        Me.dgvInternal_activity_group.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInternal_activity_group.Size = New System.Drawing.Size(997, 489)
        Me.dgvInternal_activity_group.TabIndex = 23
        Me.dgvInternal_activity_group.TabStop = False
        Me.txtInternal_activity_groups_id.Location = New System.Drawing.Point(250, 15)
        Me.txtInternal_activity_groups_id.MaxLength = 10
        Me.txtInternal_activity_groups_id.Name = "txtInternal_activity_groups_id"
        Me.txtInternal_activity_groups_id.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_groups_id.TabIndex = 1
        Me.lblInternal_activity_groups_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_groups_description.Location = New System.Drawing.Point(6, 42)
        Me.lblInternal_activity_groups_description.Name = "lblInternal_activity_groups_description"
        Me.lblInternal_activity_groups_description.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_groups_description.TabIndex = 116
        Me.lblInternal_activity_groups_description.Text = "Description *"
        Me.txtInternal_activity_groups_description.Location = New System.Drawing.Point(250, 41)
        Me.txtInternal_activity_groups_description.MaxLength = 50
        Me.txtInternal_activity_groups_description.Name = "txtInternal_activity_groups_description"
        Me.txtInternal_activity_groups_description.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_groups_description.TabIndex = 2
        Me.lblInternal_activity_groups_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_groups_id.Location = New System.Drawing.Point(6, 16)
        Me.lblInternal_activity_groups_id.Name = "lblInternal_activity_groups_id"
        Me.lblInternal_activity_groups_id.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_groups_id.TabIndex = 86
        Me.lblInternal_activity_groups_id.Text = "Group ID *"
        Me.gpbInternal_activity_groups_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_groups_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_groups_head.Controls.Add(Me.picInternal_activity_groups)
        Me.gpbInternal_activity_groups_head.Controls.Add(Me.lblInternal_activity_groups_head)
        Me.gpbInternal_activity_groups_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbInternal_activity_groups_head.Name = "gpbInternal_activity_groups_head"
        Me.gpbInternal_activity_groups_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbInternal_activity_groups_head.TabIndex = 158
        Me.gpbInternal_activity_groups_head.TabStop = False
        Me.picInternal_activity_groups.Image = CType(resources.GetObject("picInternal_activity_groups.Image"), System.Drawing.Image)
        Me.picInternal_activity_groups.Location = New System.Drawing.Point(5, 9)
        Me.picInternal_activity_groups.Name = "picInternal_activity_groups"
        Me.picInternal_activity_groups.Size = New System.Drawing.Size(24, 25)
        Me.picInternal_activity_groups.TabIndex = 150
        Me.picInternal_activity_groups.TabStop = False
        Me.lblInternal_activity_groups_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_groups_head.Location = New System.Drawing.Point(34, 10)
        Me.lblInternal_activity_groups_head.Name = "lblInternal_activity_groups_head"
        Me.lblInternal_activity_groups_head.Size = New System.Drawing.Size(460, 20)
        Me.lblInternal_activity_groups_head.TabIndex = 0
        Me.lblInternal_activity_groups_head.Text = "Internal activity groups"
        Me.tabpInternal_activity_schema.Controls.Add(Me.btnInternal_activity_schema_update)
        Me.tabpInternal_activity_schema.Controls.Add(Me.btnInternal_activity_schema_edit)
        Me.tabpInternal_activity_schema.Controls.Add(Me.btnInternal_activity_schema_delete)
        Me.tabpInternal_activity_schema.Controls.Add(Me.btnInternal_activity_schema_save)
        Me.tabpInternal_activity_schema.Controls.Add(Me.btnInternal_activity_schema_cancel)
        Me.tabpInternal_activity_schema.Controls.Add(Me.gpbInternal_activity_schema_head)
        Me.tabpInternal_activity_schema.Controls.Add(Me.gpbInternal_activity_schema)
        Me.tabpInternal_activity_schema.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_schema.Name = "tabpInternal_activity_schema"
        Me.tabpInternal_activity_schema.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_schema.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_schema.TabIndex = 54
        Me.tabpInternal_activity_schema.Text = "Internal activity schema"
        Me.tabpInternal_activity_schema.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_update.Location = New System.Drawing.Point(531, 609)
        Me.btnInternal_activity_schema_update.Name = "btnInternal_activity_schema_update"
        Me.btnInternal_activity_schema_update.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_update.TabIndex = 3
        Me.btnInternal_activity_schema_update.Text = "Update"
        Me.btnInternal_activity_schema_update.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnInternal_activity_schema_edit.Name = "btnInternal_activity_schema_edit"
        Me.btnInternal_activity_schema_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_edit.TabIndex = 4
        Me.btnInternal_activity_schema_edit.Text = "Edit"
        Me.btnInternal_activity_schema_edit.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnInternal_activity_schema_delete.Name = "btnInternal_activity_schema_delete"
        Me.btnInternal_activity_schema_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_delete.TabIndex = 5
        Me.btnInternal_activity_schema_delete.Text = "Delete"
        Me.btnInternal_activity_schema_delete.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_save.Location = New System.Drawing.Point(819, 609)
        Me.btnInternal_activity_schema_save.Name = "btnInternal_activity_schema_save"
        Me.btnInternal_activity_schema_save.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_save.TabIndex = 6
        Me.btnInternal_activity_schema_save.Text = "Save new"
        Me.btnInternal_activity_schema_save.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnInternal_activity_schema_cancel.Name = "btnInternal_activity_schema_cancel"
        Me.btnInternal_activity_schema_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_cancel.TabIndex = 7
        Me.btnInternal_activity_schema_cancel.Text = "Cancel"
        Me.btnInternal_activity_schema_cancel.UseVisualStyleBackColor = True
        Me.gpbInternal_activity_schema_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_schema_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_schema_head.Controls.Add(Me.picInternal_activity_schema)
        Me.gpbInternal_activity_schema_head.Controls.Add(Me.lblInternal_activity_schema_head)
        Me.gpbInternal_activity_schema_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbInternal_activity_schema_head.Name = "gpbInternal_activity_schema_head"
        Me.gpbInternal_activity_schema_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbInternal_activity_schema_head.TabIndex = 162
        Me.gpbInternal_activity_schema_head.TabStop = False
        Me.picInternal_activity_schema.Image = CType(resources.GetObject("picInternal_activity_schema.Image"), System.Drawing.Image)
        Me.picInternal_activity_schema.Location = New System.Drawing.Point(5, 9)
        Me.picInternal_activity_schema.Name = "picInternal_activity_schema"
        Me.picInternal_activity_schema.Size = New System.Drawing.Size(24, 25)
        Me.picInternal_activity_schema.TabIndex = 150
        Me.picInternal_activity_schema.TabStop = False
        Me.lblInternal_activity_schema_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_head.Location = New System.Drawing.Point(34, 10)
        Me.lblInternal_activity_schema_head.Name = "lblInternal_activity_schema_head"
        Me.lblInternal_activity_schema_head.Size = New System.Drawing.Size(460, 20)
        Me.lblInternal_activity_schema_head.TabIndex = 0
        Me.lblInternal_activity_schema_head.Text = "Internal activity schema"
        Me.gpbInternal_activity_schema.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_schema.Controls.Add(Me.dgvInternal_activity_schema)
        Me.gpbInternal_activity_schema.Controls.Add(Me.txtInternal_activity_schema_code)
        Me.gpbInternal_activity_schema.Controls.Add(Me.lblInternal_activity_schema_description)
        Me.gpbInternal_activity_schema.Controls.Add(Me.txtInternal_activity_schema_description)
        Me.gpbInternal_activity_schema.Controls.Add(Me.lblInternal_activity_schema_code)
        Me.gpbInternal_activity_schema.Location = New System.Drawing.Point(2, 40)
        Me.gpbInternal_activity_schema.Name = "gpbInternal_activity_schema"
        Me.gpbInternal_activity_schema.Size = New System.Drawing.Size(1003, 563)
        Me.gpbInternal_activity_schema.TabIndex = 161
        Me.gpbInternal_activity_schema.TabStop = False
        Me.dgvInternal_activity_schema.AllowUserToAddRows = False
        Me.dgvInternal_activity_schema.AllowUserToDeleteRows = False
        Me.dgvInternal_activity_schema.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInternal_activity_schema.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInternal_activity_schema.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInternal_activity_schema.Location = New System.Drawing.Point(3, 80)
        Me.dgvInternal_activity_schema.MultiSelect = False
        Me.dgvInternal_activity_schema.Name = "dgvInternal_activity_schema"
        Me.dgvInternal_activity_schema.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInternal_activity_schema.Size = New System.Drawing.Size(997, 477)
        Me.dgvInternal_activity_schema.TabIndex = 23
        Me.dgvInternal_activity_schema.TabStop = False
        Me.txtInternal_activity_schema_code.Location = New System.Drawing.Point(250, 15)
        Me.txtInternal_activity_schema_code.MaxLength = 10
        Me.txtInternal_activity_schema_code.Name = "txtInternal_activity_schema_code"
        Me.txtInternal_activity_schema_code.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_schema_code.TabIndex = 1
        Me.lblInternal_activity_schema_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_description.Location = New System.Drawing.Point(6, 42)
        Me.lblInternal_activity_schema_description.Name = "lblInternal_activity_schema_description"
        Me.lblInternal_activity_schema_description.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_schema_description.TabIndex = 116
        Me.lblInternal_activity_schema_description.Text = "Description *"
        Me.txtInternal_activity_schema_description.Location = New System.Drawing.Point(250, 41)
        Me.txtInternal_activity_schema_description.MaxLength = 50
        Me.txtInternal_activity_schema_description.Name = "txtInternal_activity_schema_description"
        Me.txtInternal_activity_schema_description.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_schema_description.TabIndex = 2
        Me.lblInternal_activity_schema_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_code.Location = New System.Drawing.Point(6, 16)
        Me.lblInternal_activity_schema_code.Name = "lblInternal_activity_schema_code"
        Me.lblInternal_activity_schema_code.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_schema_code.TabIndex = 86
        Me.lblInternal_activity_schema_code.Text = "Schema ID *"
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_update)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_edit)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_delete)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_save)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_cancel)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.gpbInternal_activity_schema_lines)
        Me.tabpInternal_activity_schema_lines.Controls.Add(Me.gpbInternal_activity_schema_lines_head)
        Me.tabpInternal_activity_schema_lines.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_schema_lines.Name = "tabpInternal_activity_schema_lines"
        Me.tabpInternal_activity_schema_lines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_schema_lines.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_schema_lines.TabIndex = 53
        Me.tabpInternal_activity_schema_lines.Text = "Internal activity schematimes"
        Me.tabpInternal_activity_schema_lines.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_lines_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_lines_update.Location = New System.Drawing.Point(533, 609)
        Me.btnInternal_activity_schema_lines_update.Name = "btnInternal_activity_schema_lines_update"
        Me.btnInternal_activity_schema_lines_update.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_lines_update.TabIndex = 9
        Me.btnInternal_activity_schema_lines_update.Text = "Update"
        Me.btnInternal_activity_schema_lines_update.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_lines_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_lines_edit.Location = New System.Drawing.Point(629, 609)
        Me.btnInternal_activity_schema_lines_edit.Name = "btnInternal_activity_schema_lines_edit"
        Me.btnInternal_activity_schema_lines_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_lines_edit.TabIndex = 10
        Me.btnInternal_activity_schema_lines_edit.Text = "Edit"
        Me.btnInternal_activity_schema_lines_edit.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_lines_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_lines_delete.Location = New System.Drawing.Point(725, 609)
        Me.btnInternal_activity_schema_lines_delete.Name = "btnInternal_activity_schema_lines_delete"
        Me.btnInternal_activity_schema_lines_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_lines_delete.TabIndex = 11
        Me.btnInternal_activity_schema_lines_delete.Text = "Delete"
        Me.btnInternal_activity_schema_lines_delete.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_lines_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_lines_save.Location = New System.Drawing.Point(821, 609)
        Me.btnInternal_activity_schema_lines_save.Name = "btnInternal_activity_schema_lines_save"
        Me.btnInternal_activity_schema_lines_save.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_lines_save.TabIndex = 12
        Me.btnInternal_activity_schema_lines_save.Text = "Save new"
        Me.btnInternal_activity_schema_lines_save.UseVisualStyleBackColor = True
        Me.btnInternal_activity_schema_lines_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_schema_lines_cancel.Location = New System.Drawing.Point(917, 609)
        Me.btnInternal_activity_schema_lines_cancel.Name = "btnInternal_activity_schema_lines_cancel"
        Me.btnInternal_activity_schema_lines_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_schema_lines_cancel.TabIndex = 13
        Me.btnInternal_activity_schema_lines_cancel.Text = "Cancel"
        Me.btnInternal_activity_schema_lines_cancel.UseVisualStyleBackColor = True
        Me.gpbInternal_activity_schema_lines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.cmbInternal_activity_schema_lines_frequency)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_frequency)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.cmbInternal_activity_schema_lines_id)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.btnInternal_activity_schema_lines_show)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.dtpInternal_activity_schema_lines_start_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_cancel_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.txtInternal_activity_schema_lines_cancel_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_end_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.txtInternal_activity_schema_lines_end_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_create_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.txtInternal_activity_schema_lines_create_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_start_time)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_rownumber)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.txtInternal_activity_schema_lines_row_number)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.dgvInternal_activity_schema_lines)
        Me.gpbInternal_activity_schema_lines.Controls.Add(Me.lblInternal_activity_schema_lines_id)
        Me.gpbInternal_activity_schema_lines.Location = New System.Drawing.Point(2, 40)
        Me.gpbInternal_activity_schema_lines.Name = "gpbInternal_activity_schema_lines"
        Me.gpbInternal_activity_schema_lines.Size = New System.Drawing.Size(1003, 563)
        Me.gpbInternal_activity_schema_lines.TabIndex = 160
        Me.gpbInternal_activity_schema_lines.TabStop = False
        Me.cmbInternal_activity_schema_lines_frequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_schema_lines_frequency.FormattingEnabled = True
        Me.cmbInternal_activity_schema_lines_frequency.Location = New System.Drawing.Point(187, 171)
        Me.cmbInternal_activity_schema_lines_frequency.Name = "cmbInternal_activity_schema_lines_frequency"
        Me.cmbInternal_activity_schema_lines_frequency.Size = New System.Drawing.Size(135, 21)
        Me.cmbInternal_activity_schema_lines_frequency.TabIndex = 8
        Me.lblInternal_activity_schema_lines_frequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_frequency.Location = New System.Drawing.Point(6, 171)
        Me.lblInternal_activity_schema_lines_frequency.Name = "lblInternal_activity_schema_lines_frequency"
        Me.lblInternal_activity_schema_lines_frequency.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_frequency.TabIndex = 166
        Me.lblInternal_activity_schema_lines_frequency.Text = "Frequency"
        Me.cmbInternal_activity_schema_lines_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_schema_lines_id.FormattingEnabled = True
        Me.cmbInternal_activity_schema_lines_id.Location = New System.Drawing.Point(187, 15)
        Me.cmbInternal_activity_schema_lines_id.Name = "cmbInternal_activity_schema_lines_id"
        Me.cmbInternal_activity_schema_lines_id.Size = New System.Drawing.Size(135, 21)
        Me.cmbInternal_activity_schema_lines_id.TabIndex = 1
        Me.btnInternal_activity_schema_lines_show.Location = New System.Drawing.Point(328, 15)
        Me.btnInternal_activity_schema_lines_show.Name = "btnInternal_activity_schema_lines_show"
        Me.btnInternal_activity_schema_lines_show.Size = New System.Drawing.Size(68, 21)
        Me.btnInternal_activity_schema_lines_show.TabIndex = 2
        Me.btnInternal_activity_schema_lines_show.Text = "Show"
        Me.btnInternal_activity_schema_lines_show.UseVisualStyleBackColor = True
        Me.dtpInternal_activity_schema_lines_start_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpInternal_activity_schema_lines_start_time.Location = New System.Drawing.Point(187, 67)
        Me.dtpInternal_activity_schema_lines_start_time.Name = "dtpInternal_activity_schema_lines_start_time"
        Me.dtpInternal_activity_schema_lines_start_time.ShowUpDown = True
        Me.dtpInternal_activity_schema_lines_start_time.Size = New System.Drawing.Size(135, 21)
        Me.dtpInternal_activity_schema_lines_start_time.TabIndex = 4
        Me.dtpInternal_activity_schema_lines_start_time.Value = New Date(2008, 2, 1, 12, 0, 0, 0)
        Me.lblInternal_activity_schema_lines_cancel_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_cancel_time.Location = New System.Drawing.Point(6, 145)
        Me.lblInternal_activity_schema_lines_cancel_time.Name = "lblInternal_activity_schema_lines_cancel_time"
        Me.lblInternal_activity_schema_lines_cancel_time.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_cancel_time.TabIndex = 126
        Me.lblInternal_activity_schema_lines_cancel_time.Text = "Cancel time *"
        Me.txtInternal_activity_schema_lines_cancel_time.Location = New System.Drawing.Point(187, 145)
        Me.txtInternal_activity_schema_lines_cancel_time.MaxLength = 50
        Me.txtInternal_activity_schema_lines_cancel_time.Name = "txtInternal_activity_schema_lines_cancel_time"
        Me.txtInternal_activity_schema_lines_cancel_time.Size = New System.Drawing.Size(135, 21)
        Me.txtInternal_activity_schema_lines_cancel_time.TabIndex = 7
        Me.lblInternal_activity_schema_lines_end_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_end_time.Location = New System.Drawing.Point(6, 119)
        Me.lblInternal_activity_schema_lines_end_time.Name = "lblInternal_activity_schema_lines_end_time"
        Me.lblInternal_activity_schema_lines_end_time.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_end_time.TabIndex = 124
        Me.lblInternal_activity_schema_lines_end_time.Text = "End time *"
        Me.txtInternal_activity_schema_lines_end_time.Location = New System.Drawing.Point(187, 119)
        Me.txtInternal_activity_schema_lines_end_time.MaxLength = 50
        Me.txtInternal_activity_schema_lines_end_time.Name = "txtInternal_activity_schema_lines_end_time"
        Me.txtInternal_activity_schema_lines_end_time.Size = New System.Drawing.Size(135, 21)
        Me.txtInternal_activity_schema_lines_end_time.TabIndex = 6
        Me.lblInternal_activity_schema_lines_create_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_create_time.Location = New System.Drawing.Point(6, 93)
        Me.lblInternal_activity_schema_lines_create_time.Name = "lblInternal_activity_schema_lines_create_time"
        Me.lblInternal_activity_schema_lines_create_time.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_create_time.TabIndex = 122
        Me.lblInternal_activity_schema_lines_create_time.Text = "Create time *"
        Me.txtInternal_activity_schema_lines_create_time.Location = New System.Drawing.Point(187, 93)
        Me.txtInternal_activity_schema_lines_create_time.MaxLength = 50
        Me.txtInternal_activity_schema_lines_create_time.Name = "txtInternal_activity_schema_lines_create_time"
        Me.txtInternal_activity_schema_lines_create_time.Size = New System.Drawing.Size(135, 21)
        Me.txtInternal_activity_schema_lines_create_time.TabIndex = 5
        Me.lblInternal_activity_schema_lines_start_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_start_time.Location = New System.Drawing.Point(6, 67)
        Me.lblInternal_activity_schema_lines_start_time.Name = "lblInternal_activity_schema_lines_start_time"
        Me.lblInternal_activity_schema_lines_start_time.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_start_time.TabIndex = 120
        Me.lblInternal_activity_schema_lines_start_time.Text = "Starttime *"
        Me.lblInternal_activity_schema_lines_rownumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_rownumber.Location = New System.Drawing.Point(6, 41)
        Me.lblInternal_activity_schema_lines_rownumber.Name = "lblInternal_activity_schema_lines_rownumber"
        Me.lblInternal_activity_schema_lines_rownumber.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_rownumber.TabIndex = 118
        Me.lblInternal_activity_schema_lines_rownumber.Text = "Row number *"
        Me.txtInternal_activity_schema_lines_row_number.Location = New System.Drawing.Point(187, 41)
        Me.txtInternal_activity_schema_lines_row_number.MaxLength = 50
        Me.txtInternal_activity_schema_lines_row_number.Name = "txtInternal_activity_schema_lines_row_number"
        Me.txtInternal_activity_schema_lines_row_number.Size = New System.Drawing.Size(135, 21)
        Me.txtInternal_activity_schema_lines_row_number.TabIndex = 3
        Me.dgvInternal_activity_schema_lines.AllowUserToAddRows = False
        Me.dgvInternal_activity_schema_lines.AllowUserToDeleteRows = False
        Me.dgvInternal_activity_schema_lines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInternal_activity_schema_lines.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInternal_activity_schema_lines.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInternal_activity_schema_lines.Location = New System.Drawing.Point(9, 198)
        Me.dgvInternal_activity_schema_lines.MultiSelect = False
        Me.dgvInternal_activity_schema_lines.Name = "dgvInternal_activity_schema_lines"
        Me.dgvInternal_activity_schema_lines.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInternal_activity_schema_lines.Size = New System.Drawing.Size(991, 359)
        Me.dgvInternal_activity_schema_lines.TabIndex = 23
        Me.dgvInternal_activity_schema_lines.TabStop = False
        Me.lblInternal_activity_schema_lines_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_id.Location = New System.Drawing.Point(6, 15)
        Me.lblInternal_activity_schema_lines_id.Name = "lblInternal_activity_schema_lines_id"
        Me.lblInternal_activity_schema_lines_id.Size = New System.Drawing.Size(175, 19)
        Me.lblInternal_activity_schema_lines_id.TabIndex = 86
        Me.lblInternal_activity_schema_lines_id.Text = "Schema ID *"
        Me.gpbInternal_activity_schema_lines_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_schema_lines_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_schema_lines_head.Controls.Add(Me.picInternal_activity_schema_lines)
        Me.gpbInternal_activity_schema_lines_head.Controls.Add(Me.lblInternal_activity_schema_lines_head)
        Me.gpbInternal_activity_schema_lines_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbInternal_activity_schema_lines_head.Name = "gpbInternal_activity_schema_lines_head"
        Me.gpbInternal_activity_schema_lines_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbInternal_activity_schema_lines_head.TabIndex = 159
        Me.gpbInternal_activity_schema_lines_head.TabStop = False
        Me.picInternal_activity_schema_lines.Image = CType(resources.GetObject("picInternal_activity_schema_lines.Image"), System.Drawing.Image)
        Me.picInternal_activity_schema_lines.Location = New System.Drawing.Point(5, 9)
        Me.picInternal_activity_schema_lines.Name = "picInternal_activity_schema_lines"
        Me.picInternal_activity_schema_lines.Size = New System.Drawing.Size(24, 25)
        Me.picInternal_activity_schema_lines.TabIndex = 150
        Me.picInternal_activity_schema_lines.TabStop = False
        Me.lblInternal_activity_schema_lines_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_schema_lines_head.Location = New System.Drawing.Point(34, 10)
        Me.lblInternal_activity_schema_lines_head.Name = "lblInternal_activity_schema_lines_head"
        Me.lblInternal_activity_schema_lines_head.Size = New System.Drawing.Size(460, 20)
        Me.lblInternal_activity_schema_lines_head.TabIndex = 0
        Me.lblInternal_activity_schema_lines_head.Text = "Internal activity schema lines"
        Me.tabpExtended_checklist_lines.Controls.Add(Me.GroupBox9)
        Me.tabpExtended_checklist_lines.Controls.Add(Me.GroupBox8)
        Me.tabpExtended_checklist_lines.Location = New System.Drawing.Point(4, 22)
        Me.tabpExtended_checklist_lines.Name = "tabpExtended_checklist_lines"
        Me.tabpExtended_checklist_lines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpExtended_checklist_lines.Size = New System.Drawing.Size(999, 637)
        Me.tabpExtended_checklist_lines.TabIndex = 79
        Me.tabpExtended_checklist_lines.Text = "tabpExtended_checklist_lines"
        Me.tabpExtended_checklist_lines.UseVisualStyleBackColor = True
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.PictureBox6)
        Me.GroupBox9.Controls.Add(Me.lblExtended_checklist_lines_header)
        Me.GroupBox9.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox9.TabIndex = 162
        Me.GroupBox9.TabStop = False
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(5, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox6.TabIndex = 150
        Me.PictureBox6.TabStop = False
        Me.lblExtended_checklist_lines_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtended_checklist_lines_header.Location = New System.Drawing.Point(34, 10)
        Me.lblExtended_checklist_lines_header.Name = "lblExtended_checklist_lines_header"
        Me.lblExtended_checklist_lines_header.Size = New System.Drawing.Size(460, 20)
        Me.lblExtended_checklist_lines_header.TabIndex = 0
        Me.lblExtended_checklist_lines_header.Text = "Extended checklist, lines"
        Me.GroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.Button6)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.ComboBox2)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.TextBox6)
        Me.GroupBox8.Controls.Add(Me.ComboBox3)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.ComboBox4)
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.TextBox7)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.TextBox8)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.TextBox9)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.TextBox10)
        Me.GroupBox8.Controls.Add(Me.DataGridView1)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Location = New System.Drawing.Point(2, 40)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1003, 563)
        Me.GroupBox8.TabIndex = 161
        Me.GroupBox8.TabStop = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(546, 15)
        Me.Label1.MaximumSize = New System.Drawing.Size(122, 20)
        Me.Label1.MinimumSize = New System.Drawing.Size(122, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 20)
        Me.Label1.TabIndex = 187
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(674, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 21)
        Me.Button6.TabIndex = 186
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(828, 140)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox1.TabIndex = 185
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(828, 115)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox2.TabIndex = 184
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(711, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 19)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Input type"
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(401, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 19)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "Document link"
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(401, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 19)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "Lower_limit"
        Me.TextBox1.Location = New System.Drawing.Point(549, 119)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 21)
        Me.TextBox1.TabIndex = 179
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(401, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 19)
        Me.Label5.TabIndex = 178
        Me.Label5.Text = "Upper limit"
        Me.TextBox2.Location = New System.Drawing.Point(549, 93)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 21)
        Me.TextBox2.TabIndex = 177
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(401, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 19)
        Me.Label6.TabIndex = 176
        Me.Label6.Text = "Nominal_value"
        Me.TextBox3.Location = New System.Drawing.Point(549, 67)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 21)
        Me.TextBox3.TabIndex = 175
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(401, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 19)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "Position reference"
        Me.TextBox4.Location = New System.Drawing.Point(549, 41)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 21)
        Me.TextBox4.TabIndex = 173
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(711, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 19)
        Me.Label8.TabIndex = 172
        Me.Label8.Text = "Querytype"
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(714, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 54)
        Me.Label9.TabIndex = 170
        Me.Label9.Text = "Operator query"
        Me.TextBox5.Location = New System.Drawing.Point(828, 11)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(171, 98)
        Me.TextBox5.TabIndex = 169
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(401, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(142, 19)
        Me.Label10.TabIndex = 168
        Me.Label10.Text = "Value unit"
        Me.TextBox6.Location = New System.Drawing.Point(549, 145)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(155, 21)
        Me.TextBox6.TabIndex = 167
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(187, 171)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox3.TabIndex = 8
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(175, 19)
        Me.Label11.TabIndex = 166
        Me.Label11.Text = "Frequency"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(187, 15)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox4.TabIndex = 1
        Me.Button7.Location = New System.Drawing.Point(328, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(68, 21)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Show"
        Me.Button7.UseVisualStyleBackColor = True
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(187, 67)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(135, 21)
        Me.DateTimePicker1.TabIndex = 4
        Me.DateTimePicker1.Value = New Date(2008, 2, 1, 12, 0, 0, 0)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 19)
        Me.Label12.TabIndex = 126
        Me.Label12.Text = "Cancel time *"
        Me.TextBox7.Location = New System.Drawing.Point(187, 145)
        Me.TextBox7.MaxLength = 50
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(135, 21)
        Me.TextBox7.TabIndex = 7
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 119)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(175, 19)
        Me.Label13.TabIndex = 124
        Me.Label13.Text = "End time *"
        Me.TextBox8.Location = New System.Drawing.Point(187, 119)
        Me.TextBox8.MaxLength = 50
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(135, 21)
        Me.TextBox8.TabIndex = 6
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(175, 19)
        Me.Label14.TabIndex = 122
        Me.Label14.Text = "Create time *"
        Me.TextBox9.Location = New System.Drawing.Point(187, 93)
        Me.TextBox9.MaxLength = 50
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(135, 21)
        Me.TextBox9.TabIndex = 5
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(175, 19)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "Starttime *"
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(175, 19)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "Row number *"
        Me.TextBox10.Location = New System.Drawing.Point(187, 41)
        Me.TextBox10.MaxLength = 50
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(135, 21)
        Me.TextBox10.TabIndex = 3
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(9, 198)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(991, 359)
        Me.DataGridView1.TabIndex = 23
        Me.DataGridView1.TabStop = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(175, 19)
        Me.Label17.TabIndex = 86
        Me.Label17.Text = "Schema ID *"
        Me.tabpKPI.Controls.Add(Me.btnKPI_KPI_update)
        Me.tabpKPI.Controls.Add(Me.btnKPI_KPI_edit)
        Me.tabpKPI.Controls.Add(Me.btnKPI_KPI_delete)
        Me.tabpKPI.Controls.Add(Me.btnKPI_KPI_save)
        Me.tabpKPI.Controls.Add(Me.btnKPI_KPI_cancel)
        Me.tabpKPI.Controls.Add(Me.gpbKPI_KPI)
        Me.tabpKPI.Controls.Add(Me.gpbKPI_KPI_head)
        Me.tabpKPI.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI.Name = "tabpKPI"
        Me.tabpKPI.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI.TabIndex = 31
        Me.tabpKPI.Text = "KPI"
        Me.tabpKPI.UseVisualStyleBackColor = True
        Me.btnKPI_KPI_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_KPI_update.Location = New System.Drawing.Point(529, 608)
        Me.btnKPI_KPI_update.Name = "btnKPI_KPI_update"
        Me.btnKPI_KPI_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_update.TabIndex = 35
        Me.btnKPI_KPI_update.Text = "Update"
        Me.btnKPI_KPI_update.UseVisualStyleBackColor = True
        Me.btnKPI_KPI_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_KPI_edit.Location = New System.Drawing.Point(625, 608)
        Me.btnKPI_KPI_edit.Name = "btnKPI_KPI_edit"
        Me.btnKPI_KPI_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_edit.TabIndex = 36
        Me.btnKPI_KPI_edit.Text = "Edit"
        Me.btnKPI_KPI_edit.UseVisualStyleBackColor = True
        Me.btnKPI_KPI_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_KPI_delete.Location = New System.Drawing.Point(721, 608)
        Me.btnKPI_KPI_delete.Name = "btnKPI_KPI_delete"
        Me.btnKPI_KPI_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_delete.TabIndex = 37
        Me.btnKPI_KPI_delete.Text = "Delete"
        Me.btnKPI_KPI_delete.UseVisualStyleBackColor = True
        Me.btnKPI_KPI_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_KPI_save.Location = New System.Drawing.Point(817, 608)
        Me.btnKPI_KPI_save.Name = "btnKPI_KPI_save"
        Me.btnKPI_KPI_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_save.TabIndex = 38
        Me.btnKPI_KPI_save.Text = "Save new"
        Me.btnKPI_KPI_save.UseVisualStyleBackColor = True
        Me.btnKPI_KPI_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_KPI_cancel.Location = New System.Drawing.Point(913, 608)
        Me.btnKPI_KPI_cancel.Name = "btnKPI_KPI_cancel"
        Me.btnKPI_KPI_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_cancel.TabIndex = 39
        Me.btnKPI_KPI_cancel.Text = "Cancel"
        Me.btnKPI_KPI_cancel.UseVisualStyleBackColor = True
        Me.gpbKPI_KPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_KPI.Controls.Add(Me.cbxKPI_KPI_get_average_from_mother)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_get_average_from_mother)
        Me.gpbKPI_KPI.Controls.Add(Me.cbxKPI_KPI_aggregate_from_daughter)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_aggregate_from_daughter)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_target_limit)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_target_limit)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_target_type)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_target_type)
        Me.gpbKPI_KPI.Controls.Add(Me.cbxKPI_KPI_has_target)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_has_target)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_symbol_type)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_document_instruction)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_document_instruction)
        Me.gpbKPI_KPI.Controls.Add(Me.btnKPI_KPI_document_instruction)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_value_heading_z)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_heading_z)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_value_heading_y)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_heading_y)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_value_heading_x)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_heading_x)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_formula_type)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_value_heading_w)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_heading_w)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_formula_decimals)
    End Sub

End Class
