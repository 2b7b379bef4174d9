Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.gppPager.Controls.Add(Me.txtPager_pager_id)
        Me.gppPager.Controls.Add(Me.txtPager_description)
        Me.gppPager.Controls.Add(Me.lblPager_description)
        Me.gppPager.Controls.Add(Me.lblPager_pager_group)
        Me.gppPager.Controls.Add(Me.dgvPager)
        Me.gppPager.Location = New System.Drawing.Point(1, 36)
        Me.gppPager.Name = "gppPager"
        Me.gppPager.Size = New System.Drawing.Size(1003, 571)
        Me.gppPager.TabIndex = 136
        Me.gppPager.TabStop = False
        '
        'cmbPager_pager_group
        '
        Me.cmbPager_pager_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPager_pager_group.FormattingEnabled = True
        Me.cmbPager_pager_group.Location = New System.Drawing.Point(245, 67)
        Me.cmbPager_pager_group.Name = "cmbPager_pager_group"
        Me.cmbPager_pager_group.Size = New System.Drawing.Size(230, 21)
        Me.cmbPager_pager_group.TabIndex = 3
        '
        'lblPager_pager_id
        '
        Me.lblPager_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_pager_id.Location = New System.Drawing.Point(6, 16)
        Me.lblPager_pager_id.Name = "lblPager_pager_id"
        Me.lblPager_pager_id.Size = New System.Drawing.Size(210, 23)
        Me.lblPager_pager_id.TabIndex = 124
        Me.lblPager_pager_id.Text = "Pager ID"
        '
        'txtPager_pager_id
        '
        Me.txtPager_pager_id.Location = New System.Drawing.Point(245, 15)
        Me.txtPager_pager_id.MaxLength = 10
        Me.txtPager_pager_id.Name = "txtPager_pager_id"
        Me.txtPager_pager_id.Size = New System.Drawing.Size(230, 21)
        Me.txtPager_pager_id.TabIndex = 1
        '
        'txtPager_description
        '
        Me.txtPager_description.Location = New System.Drawing.Point(245, 41)
        Me.txtPager_description.MaxLength = 50
        Me.txtPager_description.Name = "txtPager_description"
        Me.txtPager_description.Size = New System.Drawing.Size(230, 21)
        Me.txtPager_description.TabIndex = 2
        '
        'lblPager_description
        '
        Me.lblPager_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_description.Location = New System.Drawing.Point(6, 43)
        Me.lblPager_description.Name = "lblPager_description"
        Me.lblPager_description.Size = New System.Drawing.Size(209, 19)
        Me.lblPager_description.TabIndex = 125
        Me.lblPager_description.Text = "Description"
        '
        'lblPager_pager_group
        '
        Me.lblPager_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_pager_group.Location = New System.Drawing.Point(6, 68)
        Me.lblPager_pager_group.Name = "lblPager_pager_group"
        Me.lblPager_pager_group.Size = New System.Drawing.Size(198, 19)
        Me.lblPager_pager_group.TabIndex = 126
        Me.lblPager_pager_group.Text = "Pager group"
        '
        'dgvPager
        '
        Me.dgvPager.AllowUserToAddRows = False
        Me.dgvPager.AllowUserToDeleteRows = False
        Me.dgvPager.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPager.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPager.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPager.Location = New System.Drawing.Point(2, 94)
        Me.dgvPager.MultiSelect = False
        Me.dgvPager.Name = "dgvPager"
        Me.dgvPager.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPager.Size = New System.Drawing.Size(997, 471)
        Me.dgvPager.TabIndex = 77
        Me.dgvPager.TabStop = False
        '
        'gpbPager_head
        '
        Me.gpbPager_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPager_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPager_head.Controls.Add(Me.picPager)
        Me.gpbPager_head.Controls.Add(Me.lblPager_head)
        Me.gpbPager_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbPager_head.Name = "gpbPager_head"
        Me.gpbPager_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbPager_head.TabIndex = 135
        Me.gpbPager_head.TabStop = False
        '
        'picPager
        '
        Me.picPager.Image = CType(resources.GetObject("picPager.Image"), System.Drawing.Image)
        Me.picPager.Location = New System.Drawing.Point(8, 8)
        Me.picPager.Name = "picPager"
        Me.picPager.Size = New System.Drawing.Size(24, 25)
        Me.picPager.TabIndex = 1
        Me.picPager.TabStop = False
        '
        'lblPager_head
        '
        Me.lblPager_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_head.Location = New System.Drawing.Point(34, 11)
        Me.lblPager_head.Name = "lblPager_head"
        Me.lblPager_head.Size = New System.Drawing.Size(460, 20)
        Me.lblPager_head.TabIndex = 0
        Me.lblPager_head.Text = "Define Pager"
        '
        'tabpDeviations
        '
        Me.tabpDeviations.Controls.Add(Me.btnDeviations_update)
        Me.tabpDeviations.Controls.Add(Me.btnDeviations_edit)
        Me.tabpDeviations.Controls.Add(Me.btnDeviations_delete)
        Me.tabpDeviations.Controls.Add(Me.btnDeviations_save)
        Me.tabpDeviations.Controls.Add(Me.btnDeviations_cancel)
        Me.tabpDeviations.Controls.Add(Me.gpbDeviations)
        Me.tabpDeviations.Controls.Add(Me.gpbDeviations_head)
        Me.tabpDeviations.Location = New System.Drawing.Point(4, 22)
        Me.tabpDeviations.Name = "tabpDeviations"
        Me.tabpDeviations.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDeviations.Size = New System.Drawing.Size(999, 637)
        Me.tabpDeviations.TabIndex = 67
        Me.tabpDeviations.Text = "Deviations"
        Me.tabpDeviations.UseVisualStyleBackColor = True
        '
        'btnDeviations_update
        '
        Me.btnDeviations_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviations_update.Location = New System.Drawing.Point(527, 607)
        Me.btnDeviations_update.Name = "btnDeviations_update"
        Me.btnDeviations_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDeviations_update.TabIndex = 138
        Me.btnDeviations_update.Text = "Update"
        Me.btnDeviations_update.UseVisualStyleBackColor = True
        '
        'btnDeviations_edit
        '
        Me.btnDeviations_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviations_edit.Location = New System.Drawing.Point(623, 607)
        Me.btnDeviations_edit.Name = "btnDeviations_edit"
        Me.btnDeviations_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDeviations_edit.TabIndex = 139
        Me.btnDeviations_edit.Text = "Edit"
        Me.btnDeviations_edit.UseVisualStyleBackColor = True
        '
        'btnDeviations_delete
        '
        Me.btnDeviations_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviations_delete.Location = New System.Drawing.Point(719, 607)
        Me.btnDeviations_delete.Name = "btnDeviations_delete"
        Me.btnDeviations_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDeviations_delete.TabIndex = 140
        Me.btnDeviations_delete.Text = "Delete"
        Me.btnDeviations_delete.UseVisualStyleBackColor = True
        '
        'btnDeviations_save
        '
        Me.btnDeviations_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviations_save.Location = New System.Drawing.Point(815, 607)
        Me.btnDeviations_save.Name = "btnDeviations_save"
        Me.btnDeviations_save.Size = New System.Drawing.Size(90, 25)
        Me.btnDeviations_save.TabIndex = 141
        Me.btnDeviations_save.Text = "Save new"
        Me.btnDeviations_save.UseVisualStyleBackColor = True
        '
        'btnDeviations_cancel
        '
        Me.btnDeviations_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviations_cancel.Location = New System.Drawing.Point(911, 607)
        Me.btnDeviations_cancel.Name = "btnDeviations_cancel"
        Me.btnDeviations_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDeviations_cancel.TabIndex = 142
        Me.btnDeviations_cancel.Text = "Cancel"
        Me.btnDeviations_cancel.UseVisualStyleBackColor = True
        '
        'gpbDeviations
        '
        Me.gpbDeviations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDeviations.Controls.Add(Me.cmbDeviations_machine)
        Me.gpbDeviations.Controls.Add(Me.lblDeviations_id)
        Me.gpbDeviations.Controls.Add(Me.txtDeviations_id)
        Me.gpbDeviations.Controls.Add(Me.txtDeviations_description)
        Me.gpbDeviations.Controls.Add(Me.lblDeviations_description)
        Me.gpbDeviations.Controls.Add(Me.lblDeviations_machine)
        Me.gpbDeviations.Controls.Add(Me.dgvDeviations)
        Me.gpbDeviations.Location = New System.Drawing.Point(2, 36)
        Me.gpbDeviations.Name = "gpbDeviations"
        Me.gpbDeviations.Size = New System.Drawing.Size(1003, 571)
        Me.gpbDeviations.TabIndex = 137
        Me.gpbDeviations.TabStop = False
        '
        'cmbDeviations_machine
        '
        Me.cmbDeviations_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDeviations_machine.FormattingEnabled = True
        Me.cmbDeviations_machine.Location = New System.Drawing.Point(245, 67)
        Me.cmbDeviations_machine.Name = "cmbDeviations_machine"
        Me.cmbDeviations_machine.Size = New System.Drawing.Size(230, 21)
        Me.cmbDeviations_machine.TabIndex = 3
        '
        'lblDeviations_id
        '
        Me.lblDeviations_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviations_id.Location = New System.Drawing.Point(6, 16)
        Me.lblDeviations_id.Name = "lblDeviations_id"
        Me.lblDeviations_id.Size = New System.Drawing.Size(210, 23)
        Me.lblDeviations_id.TabIndex = 124
        Me.lblDeviations_id.Text = "Deviation ID"
        '
        'txtDeviations_id
        '
        Me.txtDeviations_id.Location = New System.Drawing.Point(245, 15)
        Me.txtDeviations_id.MaxLength = 10
        Me.txtDeviations_id.Name = "txtDeviations_id"
        Me.txtDeviations_id.Size = New System.Drawing.Size(230, 21)
        Me.txtDeviations_id.TabIndex = 1
        '
        'txtDeviations_description
        '
        Me.txtDeviations_description.Location = New System.Drawing.Point(245, 41)
        Me.txtDeviations_description.MaxLength = 50
        Me.txtDeviations_description.Name = "txtDeviations_description"
        Me.txtDeviations_description.Size = New System.Drawing.Size(230, 21)
        Me.txtDeviations_description.TabIndex = 2
        '
        'lblDeviations_description
        '
        Me.lblDeviations_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviations_description.Location = New System.Drawing.Point(6, 43)
        Me.lblDeviations_description.Name = "lblDeviations_description"
        Me.lblDeviations_description.Size = New System.Drawing.Size(209, 19)
        Me.lblDeviations_description.TabIndex = 125
        Me.lblDeviations_description.Text = "Description"
        '
        'lblDeviations_machine
        '
        Me.lblDeviations_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviations_machine.Location = New System.Drawing.Point(6, 68)
        Me.lblDeviations_machine.Name = "lblDeviations_machine"
        Me.lblDeviations_machine.Size = New System.Drawing.Size(198, 19)
        Me.lblDeviations_machine.TabIndex = 126
        Me.lblDeviations_machine.Text = "Machine"
        '
        'dgvDeviations
        '
        Me.dgvDeviations.AllowUserToAddRows = False
        Me.dgvDeviations.AllowUserToDeleteRows = False
        Me.dgvDeviations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDeviations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDeviations.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDeviations.Location = New System.Drawing.Point(2, 94)
        Me.dgvDeviations.MultiSelect = False
        Me.dgvDeviations.Name = "dgvDeviations"
        Me.dgvDeviations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDeviations.Size = New System.Drawing.Size(997, 471)
        Me.dgvDeviations.TabIndex = 77
        Me.dgvDeviations.TabStop = False
        '
        'gpbDeviations_head
        '
        Me.gpbDeviations_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDeviations_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDeviations_head.Controls.Add(Me.picDeviations)
        Me.gpbDeviations_head.Controls.Add(Me.lblDeviations_head)
        Me.gpbDeviations_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbDeviations_head.Name = "gpbDeviations_head"
        Me.gpbDeviations_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDeviations_head.TabIndex = 136
        Me.gpbDeviations_head.TabStop = False
        '
        'picDeviations
        '
        Me.picDeviations.Image = CType(resources.GetObject("picDeviations.Image"), System.Drawing.Image)
        Me.picDeviations.Location = New System.Drawing.Point(8, 8)
        Me.picDeviations.Name = "picDeviations"
        Me.picDeviations.Size = New System.Drawing.Size(24, 25)
        Me.picDeviations.TabIndex = 1
        Me.picDeviations.TabStop = False
        '
        'lblDeviations_head
        '
        Me.lblDeviations_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviations_head.Location = New System.Drawing.Point(34, 11)
        Me.lblDeviations_head.Name = "lblDeviations_head"
        Me.lblDeviations_head.Size = New System.Drawing.Size(460, 20)
        Me.lblDeviations_head.TabIndex = 0
        Me.lblDeviations_head.Text = "Define Deviations"
        '
        'tabpSetup_types
        '
        Me.tabpSetup_types.Controls.Add(Me.btnSetup_type_update)
        Me.tabpSetup_types.Controls.Add(Me.btnSetup_type_edit)
        Me.tabpSetup_types.Controls.Add(Me.btnSetup_type_delete)
        Me.tabpSetup_types.Controls.Add(Me.btnSetup_type_save)
        Me.tabpSetup_types.Controls.Add(Me.btnSetup_type_cancel)
        Me.tabpSetup_types.Controls.Add(Me.gpbSetup_types)
        Me.tabpSetup_types.Controls.Add(Me.gpbSetup_types_head)
        Me.tabpSetup_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpSetup_types.Name = "tabpSetup_types"
        Me.tabpSetup_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSetup_types.Size = New System.Drawing.Size(999, 637)
        Me.tabpSetup_types.TabIndex = 68
        Me.tabpSetup_types.Text = "Setup types"
        Me.tabpSetup_types.UseVisualStyleBackColor = True
        '
        'btnSetup_type_update
        '
        Me.btnSetup_type_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetup_type_update.Location = New System.Drawing.Point(527, 611)
        Me.btnSetup_type_update.Name = "btnSetup_type_update"
        Me.btnSetup_type_update.Size = New System.Drawing.Size(90, 25)
        Me.btnSetup_type_update.TabIndex = 5
        Me.btnSetup_type_update.Text = "Update"
        Me.btnSetup_type_update.UseVisualStyleBackColor = True
        '
        'btnSetup_type_edit
        '
        Me.btnSetup_type_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetup_type_edit.Location = New System.Drawing.Point(623, 611)
        Me.btnSetup_type_edit.Name = "btnSetup_type_edit"
        Me.btnSetup_type_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnSetup_type_edit.TabIndex = 6
        Me.btnSetup_type_edit.Text = "Edit"
        Me.btnSetup_type_edit.UseVisualStyleBackColor = True
        '
        'btnSetup_type_delete
        '
        Me.btnSetup_type_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetup_type_delete.Location = New System.Drawing.Point(719, 611)
        Me.btnSetup_type_delete.Name = "btnSetup_type_delete"
        Me.btnSetup_type_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnSetup_type_delete.TabIndex = 7
        Me.btnSetup_type_delete.Text = "Delete"
        Me.btnSetup_type_delete.UseVisualStyleBackColor = True
        '
        'btnSetup_type_save
        '
        Me.btnSetup_type_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetup_type_save.Location = New System.Drawing.Point(815, 611)
        Me.btnSetup_type_save.Name = "btnSetup_type_save"
        Me.btnSetup_type_save.Size = New System.Drawing.Size(90, 25)
        Me.btnSetup_type_save.TabIndex = 8
        Me.btnSetup_type_save.Text = "Save new"
        Me.btnSetup_type_save.UseVisualStyleBackColor = True
        '
        'btnSetup_type_cancel
        '
        Me.btnSetup_type_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetup_type_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnSetup_type_cancel.Name = "btnSetup_type_cancel"
        Me.btnSetup_type_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnSetup_type_cancel.TabIndex = 9
        Me.btnSetup_type_cancel.Text = "Cancel"
        Me.btnSetup_type_cancel.UseVisualStyleBackColor = True
        '
        'gpbSetup_types
        '
        Me.gpbSetup_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSetup_types.Controls.Add(Me.lblSetup_type_sort_order)
        Me.gpbSetup_types.Controls.Add(Me.txtSetup_type_sort_order)
        Me.gpbSetup_types.Controls.Add(Me.lblSetup_type_normal_time)
        Me.gpbSetup_types.Controls.Add(Me.txtSetup_type_normal_time)
        Me.gpbSetup_types.Controls.Add(Me.lblSetup_type_notes)
        Me.gpbSetup_types.Controls.Add(Me.txtSetup_type_note)
        Me.gpbSetup_types.Controls.Add(Me.lblSetup_type_code)
        Me.gpbSetup_types.Controls.Add(Me.txtSetup_type_code)
        Me.gpbSetup_types.Controls.Add(Me.txtSetup_type_description)
        Me.gpbSetup_types.Controls.Add(Me.lblSetup_type_description)
        Me.gpbSetup_types.Controls.Add(Me.dgvSetup_type)
        Me.gpbSetup_types.Location = New System.Drawing.Point(2, 36)
        Me.gpbSetup_types.Name = "gpbSetup_types"
        Me.gpbSetup_types.Size = New System.Drawing.Size(1003, 571)
        Me.gpbSetup_types.TabIndex = 138
        Me.gpbSetup_types.TabStop = False
        '
        'lblSetup_type_sort_order
        '
        Me.lblSetup_type_sort_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_type_sort_order.Location = New System.Drawing.Point(502, 42)
        Me.lblSetup_type_sort_order.Name = "lblSetup_type_sort_order"
        Me.lblSetup_type_sort_order.Size = New System.Drawing.Size(209, 19)
        Me.lblSetup_type_sort_order.TabIndex = 131
        Me.lblSetup_type_sort_order.Text = "Sortorder"
        '
        'txtSetup_type_sort_order
        '
        Me.txtSetup_type_sort_order.Location = New System.Drawing.Point(741, 41)
        Me.txtSetup_type_sort_order.MaxLength = 50
        Me.txtSetup_type_sort_order.Name = "txtSetup_type_sort_order"
        Me.txtSetup_type_sort_order.Size = New System.Drawing.Size(230, 21)
        Me.txtSetup_type_sort_order.TabIndex = 130
        '
        'lblSetup_type_normal_time
        '
        Me.lblSetup_type_normal_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_type_normal_time.Location = New System.Drawing.Point(6, 68)
        Me.lblSetup_type_normal_time.Name = "lblSetup_type_normal_time"
        Me.lblSetup_type_normal_time.Size = New System.Drawing.Size(209, 19)
        Me.lblSetup_type_normal_time.TabIndex = 129
        Me.lblSetup_type_normal_time.Text = "Normal time"
        '
        'txtSetup_type_normal_time
        '
        Me.txtSetup_type_normal_time.Location = New System.Drawing.Point(245, 67)
        Me.txtSetup_type_normal_time.MaxLength = 50
        Me.txtSetup_type_normal_time.Name = "txtSetup_type_normal_time"
        Me.txtSetup_type_normal_time.Size = New System.Drawing.Size(230, 21)
        Me.txtSetup_type_normal_time.TabIndex = 3
        '
        'lblSetup_type_notes
        '
        Me.lblSetup_type_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_type_notes.Location = New System.Drawing.Point(502, 16)
        Me.lblSetup_type_notes.Name = "lblSetup_type_notes"
        Me.lblSetup_type_notes.Size = New System.Drawing.Size(209, 19)
        Me.lblSetup_type_notes.TabIndex = 127
        Me.lblSetup_type_notes.Text = "Notes"
        '
        'txtSetup_type_note
        '
        Me.txtSetup_type_note.Location = New System.Drawing.Point(741, 15)
        Me.txtSetup_type_note.MaxLength = 50
        Me.txtSetup_type_note.Name = "txtSetup_type_note"
        Me.txtSetup_type_note.Size = New System.Drawing.Size(230, 21)
        Me.txtSetup_type_note.TabIndex = 4
        '
        'lblSetup_type_code
        '
        Me.lblSetup_type_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_type_code.Location = New System.Drawing.Point(6, 16)
        Me.lblSetup_type_code.Name = "lblSetup_type_code"
        Me.lblSetup_type_code.Size = New System.Drawing.Size(210, 23)
        Me.lblSetup_type_code.TabIndex = 124
        Me.lblSetup_type_code.Text = "Setuptype ID"
        '
        'txtSetup_type_code
        '
        Me.txtSetup_type_code.Location = New System.Drawing.Point(245, 15)
        Me.txtSetup_type_code.MaxLength = 10
        Me.txtSetup_type_code.Name = "txtSetup_type_code"
        Me.txtSetup_type_code.Size = New System.Drawing.Size(230, 21)
        Me.txtSetup_type_code.TabIndex = 1
        '
        'txtSetup_type_description
        '
        Me.txtSetup_type_description.Location = New System.Drawing.Point(245, 41)
        Me.txtSetup_type_description.MaxLength = 50
        Me.txtSetup_type_description.Name = "txtSetup_type_description"
        Me.txtSetup_type_description.Size = New System.Drawing.Size(230, 21)
        Me.txtSetup_type_description.TabIndex = 2
        '
        'lblSetup_type_description
        '
        Me.lblSetup_type_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_type_description.Location = New System.Drawing.Point(6, 43)
        Me.lblSetup_type_description.Name = "lblSetup_type_description"
        Me.lblSetup_type_description.Size = New System.Drawing.Size(209, 19)
        Me.lblSetup_type_description.TabIndex = 125
        Me.lblSetup_type_description.Text = "Description"
        '
        'dgvSetup_type
        '
        Me.dgvSetup_type.AllowUserToAddRows = False
        Me.dgvSetup_type.AllowUserToDeleteRows = False
        Me.dgvSetup_type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSetup_type.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSetup_type.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSetup_type.Location = New System.Drawing.Point(2, 119)
        Me.dgvSetup_type.MultiSelect = False
        Me.dgvSetup_type.Name = "dgvSetup_type"
        Me.dgvSetup_type.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSetup_type.Size = New System.Drawing.Size(997, 446)
        Me.dgvSetup_type.TabIndex = 77
        Me.dgvSetup_type.TabStop = False
        '
        'gpbSetup_types_head
        '
        Me.gpbSetup_types_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSetup_types_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSetup_types_head.Controls.Add(Me.picSetup_types)
        Me.gpbSetup_types_head.Controls.Add(Me.lblSetup_types_head)
        Me.gpbSetup_types_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbSetup_types_head.Name = "gpbSetup_types_head"
        Me.gpbSetup_types_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbSetup_types_head.TabIndex = 137
        Me.gpbSetup_types_head.TabStop = False
        '
        'picSetup_types
        '
        Me.picSetup_types.Image = CType(resources.GetObject("picSetup_types.Image"), System.Drawing.Image)
        Me.picSetup_types.Location = New System.Drawing.Point(8, 8)
        Me.picSetup_types.Name = "picSetup_types"
        Me.picSetup_types.Size = New System.Drawing.Size(24, 25)
        Me.picSetup_types.TabIndex = 1
        Me.picSetup_types.TabStop = False
        '
        'lblSetup_types_head
        '
        Me.lblSetup_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_types_head.Location = New System.Drawing.Point(34, 11)
        Me.lblSetup_types_head.Name = "lblSetup_types_head"
        Me.lblSetup_types_head.Size = New System.Drawing.Size(460, 20)
        Me.lblSetup_types_head.TabIndex = 0
        Me.lblSetup_types_head.Text = "Define Setuptypes"
        '
        'tabpCompany_settings
        '
        Me.tabpCompany_settings.Controls.Add(Me.btnUpdate_company_settings)
        Me.tabpCompany_settings.Controls.Add(Me.btnEdit_company_settings)
        Me.tabpCompany_settings.Controls.Add(Me.GroupBox3)
        Me.tabpCompany_settings.Controls.Add(Me.GroupBox4)
        Me.tabpCompany_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpCompany_settings.Name = "tabpCompany_settings"
        Me.tabpCompany_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCompany_settings.Size = New System.Drawing.Size(999, 637)
        Me.tabpCompany_settings.TabIndex = 73
        Me.tabpCompany_settings.Text = "Company_settings"
        Me.tabpCompany_settings.UseVisualStyleBackColor = True
        '
        'btnUpdate_company_settings
        '
        Me.btnUpdate_company_settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_company_settings.Location = New System.Drawing.Point(814, 611)
        Me.btnUpdate_company_settings.Name = "btnUpdate_company_settings"
        Me.btnUpdate_company_settings.Size = New System.Drawing.Size(90, 25)
        Me.btnUpdate_company_settings.TabIndex = 5
        Me.btnUpdate_company_settings.Text = "Update"
        Me.btnUpdate_company_settings.UseVisualStyleBackColor = True
        '
        'btnEdit_company_settings
        '
        Me.btnEdit_company_settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_company_settings.Location = New System.Drawing.Point(910, 611)
        Me.btnEdit_company_settings.Name = "btnEdit_company_settings"
        Me.btnEdit_company_settings.Size = New System.Drawing.Size(90, 25)
        Me.btnEdit_company_settings.TabIndex = 6
        Me.btnEdit_company_settings.Text = "Edit"
        Me.btnEdit_company_settings.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox3.Controls.Add(Me.dgvCompany_settings)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 36)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1003, 571)
        Me.GroupBox3.TabIndex = 138
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 6
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.lblMobile_pin, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.lblDisplacement_hours_year, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.lblDisplacement_hours_month, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.lblDisplacement_hours_week, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtCompany_settings_ERP_system_used, 1, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtDisplacement_hours_day_value, 1, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.lblDisplacement_hours_day, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtDisplacement_hours_week_value, 1, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtDisplacement_hours_month_value, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.lblCompany_settings_ERP_system_used, 0, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtDisplacement_hours_year_value, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.txtMobile_pin, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.lblAlt_ws_adress1, 0, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.txtAlt_ws_adress1, 1, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.btnWs_test1, 2, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.lblAlt_ws_adress2, 0, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.txtAlt_ws_adress2, 1, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.btnWs_test2, 2, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.dtDowntime, 4, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.dtDowntime_1, 4, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.dtDowntime_2, 4, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtLocal_server, 4, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtLocal_login, 4, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtLocal_pw, 4, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.lblWS_downtime, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.lblWS_downtime1, 3, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.lblWS_downtime2, 3, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.lblLocal_server, 3, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.lblLocal_login, 3, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.lblLocal_pw, 3, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.lblClear_startfile_password, 3, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.txtClear_startfile_pw, 4, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.lblSms_sender, 3, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.cmbSms_sender, 4, 7)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 10
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(997, 206)
        Me.TableLayoutPanel19.TabIndex = 145
        '
        'lblMobile_pin
        '
        Me.lblMobile_pin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMobile_pin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile_pin.Location = New System.Drawing.Point(3, 0)
        Me.lblMobile_pin.Name = "lblMobile_pin"
        Me.lblMobile_pin.Size = New System.Drawing.Size(217, 25)
        Me.lblMobile_pin.TabIndex = 124
        Me.lblMobile_pin.Text = "Mobile pin"
        '
        'lblDisplacement_hours_year
        '
        Me.lblDisplacement_hours_year.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDisplacement_hours_year.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplacement_hours_year.Location = New System.Drawing.Point(3, 25)
        Me.lblDisplacement_hours_year.Name = "lblDisplacement_hours_year"
        Me.lblDisplacement_hours_year.Size = New System.Drawing.Size(217, 25)
        Me.lblDisplacement_hours_year.TabIndex = 125
        Me.lblDisplacement_hours_year.Text = "Displacement hours year"
        '
        'lblDisplacement_hours_month
        '
        Me.lblDisplacement_hours_month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDisplacement_hours_month.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplacement_hours_month.Location = New System.Drawing.Point(3, 50)
        Me.lblDisplacement_hours_month.Name = "lblDisplacement_hours_month"
        Me.lblDisplacement_hours_month.Size = New System.Drawing.Size(217, 25)
        Me.lblDisplacement_hours_month.TabIndex = 129
        Me.lblDisplacement_hours_month.Text = "Displacement hours month"
        '
        'lblDisplacement_hours_week
        '
        Me.lblDisplacement_hours_week.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDisplacement_hours_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplacement_hours_week.Location = New System.Drawing.Point(3, 75)
        Me.lblDisplacement_hours_week.Name = "lblDisplacement_hours_week"
        Me.lblDisplacement_hours_week.Size = New System.Drawing.Size(217, 25)
        Me.lblDisplacement_hours_week.TabIndex = 127
        Me.lblDisplacement_hours_week.Text = "Displacement hours week"
        '
        'txtCompany_settings_ERP_system_used
        '
        Me.txtCompany_settings_ERP_system_used.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompany_settings_ERP_system_used.Location = New System.Drawing.Point(226, 128)
        Me.txtCompany_settings_ERP_system_used.MaxLength = 50
        Me.txtCompany_settings_ERP_system_used.Name = "txtCompany_settings_ERP_system_used"
        Me.txtCompany_settings_ERP_system_used.Size = New System.Drawing.Size(217, 21)
        Me.txtCompany_settings_ERP_system_used.TabIndex = 133
        '
        'txtDisplacement_hours_day_value
        '
        Me.txtDisplacement_hours_day_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDisplacement_hours_day_value.Location = New System.Drawing.Point(226, 103)
        Me.txtDisplacement_hours_day_value.MaxLength = 50
        Me.txtDisplacement_hours_day_value.Name = "txtDisplacement_hours_day_value"
        Me.txtDisplacement_hours_day_value.Size = New System.Drawing.Size(217, 21)
        Me.txtDisplacement_hours_day_value.TabIndex = 131
        '
        'lblDisplacement_hours_day
        '
        Me.lblDisplacement_hours_day.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDisplacement_hours_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplacement_hours_day.Location = New System.Drawing.Point(3, 100)
        Me.lblDisplacement_hours_day.Name = "lblDisplacement_hours_day"
        Me.lblDisplacement_hours_day.Size = New System.Drawing.Size(217, 25)
        Me.lblDisplacement_hours_day.TabIndex = 132
        Me.lblDisplacement_hours_day.Text = "Displacement hours day"
        '
        'txtDisplacement_hours_week_value
        '
        Me.txtDisplacement_hours_week_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDisplacement_hours_week_value.Location = New System.Drawing.Point(226, 78)
        Me.txtDisplacement_hours_week_value.MaxLength = 50
        Me.txtDisplacement_hours_week_value.Name = "txtDisplacement_hours_week_value"
        Me.txtDisplacement_hours_week_value.Size = New System.Drawing.Size(217, 21)
        Me.txtDisplacement_hours_week_value.TabIndex = 4
        '
        'txtDisplacement_hours_month_value
        '
        Me.txtDisplacement_hours_month_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDisplacement_hours_month_value.Location = New System.Drawing.Point(226, 53)
        Me.txtDisplacement_hours_month_value.MaxLength = 50
        Me.txtDisplacement_hours_month_value.Name = "txtDisplacement_hours_month_value"
        Me.txtDisplacement_hours_month_value.Size = New System.Drawing.Size(217, 21)
        Me.txtDisplacement_hours_month_value.TabIndex = 3
        '
        'lblCompany_settings_ERP_system_used
        '
        Me.lblCompany_settings_ERP_system_used.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompany_settings_ERP_system_used.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany_settings_ERP_system_used.Location = New System.Drawing.Point(3, 125)
        Me.lblCompany_settings_ERP_system_used.Name = "lblCompany_settings_ERP_system_used"
        Me.lblCompany_settings_ERP_system_used.Size = New System.Drawing.Size(217, 25)
        Me.lblCompany_settings_ERP_system_used.TabIndex = 134
        Me.lblCompany_settings_ERP_system_used.Text = "ERP system used"
        '
        'txtDisplacement_hours_year_value
        '
        Me.txtDisplacement_hours_year_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDisplacement_hours_year_value.Location = New System.Drawing.Point(226, 28)
        Me.txtDisplacement_hours_year_value.MaxLength = 50
        Me.txtDisplacement_hours_year_value.Name = "txtDisplacement_hours_year_value"
        Me.txtDisplacement_hours_year_value.Size = New System.Drawing.Size(217, 21)
        Me.txtDisplacement_hours_year_value.TabIndex = 2
        '
        'txtMobile_pin
        '
        Me.txtMobile_pin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMobile_pin.Location = New System.Drawing.Point(226, 3)
        Me.txtMobile_pin.MaxLength = 10
        Me.txtMobile_pin.Name = "txtMobile_pin"
        Me.txtMobile_pin.Size = New System.Drawing.Size(217, 21)
        Me.txtMobile_pin.TabIndex = 1
        '
        'lblAlt_ws_adress1
        '
        Me.lblAlt_ws_adress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt_ws_adress1.Location = New System.Drawing.Point(3, 150)
        Me.lblAlt_ws_adress1.Name = "lblAlt_ws_adress1"
        Me.lblAlt_ws_adress1.Size = New System.Drawing.Size(217, 25)
        Me.lblAlt_ws_adress1.TabIndex = 136
        Me.lblAlt_ws_adress1.Text = "Alternative ws-adress1"
        '
        'txtAlt_ws_adress1
        '
        Me.txtAlt_ws_adress1.Location = New System.Drawing.Point(226, 153)
        Me.txtAlt_ws_adress1.MaxLength = 50
        Me.txtAlt_ws_adress1.Name = "txtAlt_ws_adress1"
        Me.txtAlt_ws_adress1.Size = New System.Drawing.Size(217, 21)
        Me.txtAlt_ws_adress1.TabIndex = 135
        '
        'btnWs_test1
        '
        Me.btnWs_test1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWs_test1.Location = New System.Drawing.Point(449, 153)
        Me.btnWs_test1.Name = "btnWs_test1"
        Me.btnWs_test1.Size = New System.Drawing.Size(44, 19)
        Me.btnWs_test1.TabIndex = 145
        Me.btnWs_test1.Text = "?"
        Me.btnWs_test1.UseVisualStyleBackColor = True
        '
        'lblAlt_ws_adress2
        '
        Me.lblAlt_ws_adress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt_ws_adress2.Location = New System.Drawing.Point(3, 175)
        Me.lblAlt_ws_adress2.Name = "lblAlt_ws_adress2"
        Me.lblAlt_ws_adress2.Size = New System.Drawing.Size(217, 25)
        Me.lblAlt_ws_adress2.TabIndex = 138
        Me.lblAlt_ws_adress2.Text = "Alternative ws-adress 2"
        '
        'txtAlt_ws_adress2
        '
        Me.txtAlt_ws_adress2.Location = New System.Drawing.Point(226, 178)
        Me.txtAlt_ws_adress2.MaxLength = 50
        Me.txtAlt_ws_adress2.Name = "txtAlt_ws_adress2"
        Me.txtAlt_ws_adress2.Size = New System.Drawing.Size(217, 21)
        Me.txtAlt_ws_adress2.TabIndex = 137
        '
        'btnWs_test2
        '
        Me.btnWs_test2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWs_test2.Location = New System.Drawing.Point(449, 178)
        Me.btnWs_test2.Name = "btnWs_test2"
        Me.btnWs_test2.Size = New System.Drawing.Size(44, 19)
        Me.btnWs_test2.TabIndex = 146
        Me.btnWs_test2.Text = "?"
        Me.btnWs_test2.UseVisualStyleBackColor = True
        '
        'dtDowntime
        '
        Me.dtDowntime.EditValue = Nothing
        Me.dtDowntime.Location = New System.Drawing.Point(722, 3)
        Me.dtDowntime.Name = "dtDowntime"
        Me.dtDowntime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDowntime.Properties.DisplayFormat.FormatString = "t"
        Me.dtDowntime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime.Properties.EditFormat.FormatString = "t"
        Me.dtDowntime.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtDowntime.Properties.Mask.EditMask = "t"
        Me.dtDowntime.Size = New System.Drawing.Size(217, 20)
        Me.dtDowntime.TabIndex = 144
        '
        'dtDowntime_1
        '
        Me.dtDowntime_1.EditValue = Nothing
        Me.dtDowntime_1.Location = New System.Drawing.Point(722, 28)
        Me.dtDowntime_1.Name = "dtDowntime_1"
        Me.dtDowntime_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDowntime_1.Properties.DisplayFormat.FormatString = "t"
        Me.dtDowntime_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime_1.Properties.EditFormat.FormatString = "t"
        Me.dtDowntime_1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime_1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtDowntime_1.Properties.Mask.EditMask = "t"
        Me.dtDowntime_1.Size = New System.Drawing.Size(217, 20)
        Me.dtDowntime_1.TabIndex = 142
        '
        'dtDowntime_2
        '
        Me.dtDowntime_2.EditValue = Nothing
        Me.dtDowntime_2.Location = New System.Drawing.Point(722, 53)
        Me.dtDowntime_2.Name = "dtDowntime_2"
        Me.dtDowntime_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDowntime_2.Properties.DisplayFormat.FormatString = "t"
        Me.dtDowntime_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime_2.Properties.EditFormat.FormatString = "t"
        Me.dtDowntime_2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDowntime_2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtDowntime_2.Properties.Mask.EditMask = "t"
        Me.dtDowntime_2.Size = New System.Drawing.Size(217, 20)
        Me.dtDowntime_2.TabIndex = 143
        '
        'txtLocal_server
        '
        Me.txtLocal_server.Location = New System.Drawing.Point(722, 78)
        Me.txtLocal_server.MaxLength = 50
        Me.txtLocal_server.Name = "txtLocal_server"
        Me.txtLocal_server.Size = New System.Drawing.Size(217, 21)
        Me.txtLocal_server.TabIndex = 147
        '
        'txtLocal_login
        '
        Me.txtLocal_login.Location = New System.Drawing.Point(722, 103)
        Me.txtLocal_login.MaxLength = 50
        Me.txtLocal_login.Name = "txtLocal_login"
        Me.txtLocal_login.Size = New System.Drawing.Size(217, 21)
        Me.txtLocal_login.TabIndex = 148
        '
        'txtLocal_pw
        '
        Me.txtLocal_pw.Location = New System.Drawing.Point(722, 128)
        Me.txtLocal_pw.MaxLength = 50
        Me.txtLocal_pw.Name = "txtLocal_pw"
        Me.txtLocal_pw.Size = New System.Drawing.Size(217, 21)
        Me.txtLocal_pw.TabIndex = 151
        '
        'lblWS_downtime
        '
        Me.lblWS_downtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWS_downtime.Location = New System.Drawing.Point(499, 0)
        Me.lblWS_downtime.Name = "lblWS_downtime"
        Me.lblWS_downtime.Size = New System.Drawing.Size(217, 25)
        Me.lblWS_downtime.TabIndex = 139
        Me.lblWS_downtime.Text = "WS downtime"
        '
        'lblWS_downtime1
        '
        Me.lblWS_downtime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWS_downtime1.Location = New System.Drawing.Point(499, 25)
        Me.lblWS_downtime1.Name = "lblWS_downtime1"
        Me.lblWS_downtime1.Size = New System.Drawing.Size(217, 25)
        Me.lblWS_downtime1.TabIndex = 140
        Me.lblWS_downtime1.Text = "WS downtime 1"
        '
        'lblWS_downtime2
        '
        Me.lblWS_downtime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWS_downtime2.Location = New System.Drawing.Point(499, 50)
        Me.lblWS_downtime2.Name = "lblWS_downtime2"
        Me.lblWS_downtime2.Size = New System.Drawing.Size(217, 25)
        Me.lblWS_downtime2.TabIndex = 141
        Me.lblWS_downtime2.Text = "WS downtime 2"
        '
        'lblLocal_server
        '
        Me.lblLocal_server.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLocal_server.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal_server.Location = New System.Drawing.Point(499, 75)
        Me.lblLocal_server.Name = "lblLocal_server"
        Me.lblLocal_server.Size = New System.Drawing.Size(217, 25)
        Me.lblLocal_server.TabIndex = 149
        Me.lblLocal_server.Text = "Local server"
        '
        'lblLocal_login
        '
        Me.lblLocal_login.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLocal_login.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal_login.Location = New System.Drawing.Point(499, 100)
        Me.lblLocal_login.Name = "lblLocal_login"
        Me.lblLocal_login.Size = New System.Drawing.Size(217, 25)
        Me.lblLocal_login.TabIndex = 150
        Me.lblLocal_login.Text = "Local login"
        '
        'lblLocal_pw
        '
        Me.lblLocal_pw.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLocal_pw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal_pw.Location = New System.Drawing.Point(499, 125)
        Me.lblLocal_pw.Name = "lblLocal_pw"
        Me.lblLocal_pw.Size = New System.Drawing.Size(217, 25)
        Me.lblLocal_pw.TabIndex = 152
        Me.lblLocal_pw.Text = "Local password"
        '
        'lblClear_startfile_password
        '
        Me.lblClear_startfile_password.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblClear_startfile_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClear_startfile_password.Location = New System.Drawing.Point(499, 150)
        Me.lblClear_startfile_password.Name = "lblClear_startfile_password"
        Me.lblClear_startfile_password.Size = New System.Drawing.Size(217, 25)
        Me.lblClear_startfile_password.TabIndex = 153
        Me.lblClear_startfile_password.Text = "Clear startfile password"
        '
        'txtClear_startfile_pw
        '
        Me.txtClear_startfile_pw.Location = New System.Drawing.Point(722, 153)
        Me.txtClear_startfile_pw.MaxLength = 50
        Me.txtClear_startfile_pw.Name = "txtClear_startfile_pw"
        Me.txtClear_startfile_pw.Size = New System.Drawing.Size(217, 21)
        Me.txtClear_startfile_pw.TabIndex = 154
        '
        'lblSms_sender
        '
        Me.lblSms_sender.AutoSize = True
        Me.lblSms_sender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSms_sender.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSms_sender.Location = New System.Drawing.Point(499, 175)
        Me.lblSms_sender.Name = "lblSms_sender"
        Me.lblSms_sender.Size = New System.Drawing.Size(217, 25)
        Me.lblSms_sender.TabIndex = 155
        Me.lblSms_sender.Text = "Sms sender"
        Me.lblSms_sender.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSms_sender
        '
        Me.cmbSms_sender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSms_sender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSms_sender.FormattingEnabled = True
        Me.cmbSms_sender.Location = New System.Drawing.Point(722, 178)
        Me.cmbSms_sender.Name = "cmbSms_sender"
        Me.cmbSms_sender.Size = New System.Drawing.Size(217, 21)
        Me.cmbSms_sender.TabIndex = 156
        '
        'dgvCompany_settings
        '
        Me.dgvCompany_settings.AllowUserToAddRows = False
        Me.dgvCompany_settings.AllowUserToDeleteRows = False
        Me.dgvCompany_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCompany_settings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCompany_settings.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCompany_settings.Location = New System.Drawing.Point(3, 222)
        Me.dgvCompany_settings.MultiSelect = False
        Me.dgvCompany_settings.Name = "dgvCompany_settings"
        Me.dgvCompany_settings.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCompany_settings.Size = New System.Drawing.Size(997, 343)
        Me.dgvCompany_settings.TabIndex = 130
        Me.dgvCompany_settings.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.lblCompany_settings_head)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox4.TabIndex = 137
        Me.GroupBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblCompany_settings_head
        '
        Me.lblCompany_settings_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany_settings_head.Location = New System.Drawing.Point(34, 11)
        Me.lblCompany_settings_head.Name = "lblCompany_settings_head"
        Me.lblCompany_settings_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCompany_settings_head.TabIndex = 0
        Me.lblCompany_settings_head.Text = "Company settings"
        '
        'tabpMachine_stop_reasons
        '
        Me.tabpMachine_stop_reasons.Controls.Add(Me.gbpMachine_stop_reasons)
        Me.tabpMachine_stop_reasons.Controls.Add(Me.gbpMachine_stop_reasons_heading)
        Me.tabpMachine_stop_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_stop_reasons.Name = "tabpMachine_stop_reasons"
        Me.tabpMachine_stop_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_stop_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_stop_reasons.TabIndex = 74
        Me.tabpMachine_stop_reasons.Text = "Machine_stop_reasons"
        Me.tabpMachine_stop_reasons.UseVisualStyleBackColor = True
        '
        'gbpMachine_stop_reasons
        '
        Me.gbpMachine_stop_reasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnMachine_stop_reasons_deselect_all)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnMachine_stop_reasons_select_all)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.cbxAvailable_stop_reasons_machine_id)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.lblAvailable_stop_reasons_machine_id)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.lblSelected_stop_reasons_header)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.lblAvailable_stop_reasons_header)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnCancel_machine_stop_reasons)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnUpdate_machine_stop_reasons)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.lstStandard_stop_reasons)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnSelect_stop_reason)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.btnDeselect_stop_reasons)
        Me.gbpMachine_stop_reasons.Controls.Add(Me.lstSelected_stop_reasons)
        Me.gbpMachine_stop_reasons.Cursor = System.Windows.Forms.Cursors.Default
        Me.gbpMachine_stop_reasons.Location = New System.Drawing.Point(3, 45)
        Me.gbpMachine_stop_reasons.Name = "gbpMachine_stop_reasons"
        Me.gbpMachine_stop_reasons.Size = New System.Drawing.Size(993, 589)
        Me.gbpMachine_stop_reasons.TabIndex = 139
        Me.gbpMachine_stop_reasons.TabStop = False
        '
        'btnMachine_stop_reasons_deselect_all
        '
        Me.btnMachine_stop_reasons_deselect_all.Location = New System.Drawing.Point(425, 334)
        Me.btnMachine_stop_reasons_deselect_all.Name = "btnMachine_stop_reasons_deselect_all"
        Me.btnMachine_stop_reasons_deselect_all.Size = New System.Drawing.Size(75, 23)
        Me.btnMachine_stop_reasons_deselect_all.TabIndex = 163
        Me.btnMachine_stop_reasons_deselect_all.Text = "<<--"
        Me.btnMachine_stop_reasons_deselect_all.UseVisualStyleBackColor = True
        '
        'btnMachine_stop_reasons_select_all
        '
        Me.btnMachine_stop_reasons_select_all.Location = New System.Drawing.Point(425, 305)
        Me.btnMachine_stop_reasons_select_all.Name = "btnMachine_stop_reasons_select_all"
        Me.btnMachine_stop_reasons_select_all.Size = New System.Drawing.Size(75, 23)
        Me.btnMachine_stop_reasons_select_all.TabIndex = 162
        Me.btnMachine_stop_reasons_select_all.Text = "-->>"
        Me.btnMachine_stop_reasons_select_all.UseVisualStyleBackColor = True
        '
        'cbxAvailable_stop_reasons_machine_id
        '
        Me.cbxAvailable_stop_reasons_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAvailable_stop_reasons_machine_id.FormattingEnabled = True
        Me.cbxAvailable_stop_reasons_machine_id.Location = New System.Drawing.Point(157, 15)
        Me.cbxAvailable_stop_reasons_machine_id.Name = "cbxAvailable_stop_reasons_machine_id"
        Me.cbxAvailable_stop_reasons_machine_id.Size = New System.Drawing.Size(237, 21)
        Me.cbxAvailable_stop_reasons_machine_id.TabIndex = 161
        '
        'lblAvailable_stop_reasons_machine_id
        '
        Me.lblAvailable_stop_reasons_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvailable_stop_reasons_machine_id.Location = New System.Drawing.Point(6, 16)
        Me.lblAvailable_stop_reasons_machine_id.Name = "lblAvailable_stop_reasons_machine_id"
        Me.lblAvailable_stop_reasons_machine_id.Size = New System.Drawing.Size(145, 23)
        Me.lblAvailable_stop_reasons_machine_id.TabIndex = 160
        Me.lblAvailable_stop_reasons_machine_id.Text = "Machine ID"
        '
        'lblSelected_stop_reasons_header
        '
        Me.lblSelected_stop_reasons_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected_stop_reasons_header.Location = New System.Drawing.Point(525, 49)
        Me.lblSelected_stop_reasons_header.Name = "lblSelected_stop_reasons_header"
        Me.lblSelected_stop_reasons_header.Size = New System.Drawing.Size(389, 20)
        Me.lblSelected_stop_reasons_header.TabIndex = 12
        Me.lblSelected_stop_reasons_header.Text = "Selected stopreasons"
        '
        'lblAvailable_stop_reasons_header
        '
        Me.lblAvailable_stop_reasons_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvailable_stop_reasons_header.Location = New System.Drawing.Point(5, 49)
        Me.lblAvailable_stop_reasons_header.Name = "lblAvailable_stop_reasons_header"
        Me.lblAvailable_stop_reasons_header.Size = New System.Drawing.Size(389, 20)
        Me.lblAvailable_stop_reasons_header.TabIndex = 11
        Me.lblAvailable_stop_reasons_header.Text = "Available stopreasons"
    End Sub
End Class
