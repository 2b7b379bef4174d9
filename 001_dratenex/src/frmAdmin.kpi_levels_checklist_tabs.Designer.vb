Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.dgvKPI_B_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_B_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_B_level.Location = New System.Drawing.Point(3, 109)
        Me.dgvKPI_B_level.MultiSelect = False
        Me.dgvKPI_B_level.Name = "dgvKPI_B_level"
        Me.dgvKPI_B_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_B_level.Size = New System.Drawing.Size(997, 448)
        Me.dgvKPI_B_level.TabIndex = 23
        Me.dgvKPI_B_level.TabStop = False
        '
        'txtKPI_B_level_id
        '
        Me.txtKPI_B_level_id.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_B_level_id.MaxLength = 10
        Me.txtKPI_B_level_id.Name = "txtKPI_B_level_id"
        Me.txtKPI_B_level_id.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_B_level_id.TabIndex = 1
        '
        'lblKPI_B_level_description
        '
        Me.lblKPI_B_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_B_level_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_B_level_description.Name = "lblKPI_B_level_description"
        Me.lblKPI_B_level_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_B_level_description.TabIndex = 116
        Me.lblKPI_B_level_description.Text = "Description *"
        '
        'txtKPI_B_level_description
        '
        Me.txtKPI_B_level_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_B_level_description.MaxLength = 50
        Me.txtKPI_B_level_description.Name = "txtKPI_B_level_description"
        Me.txtKPI_B_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_B_level_description.TabIndex = 2
        '
        'lblKPI_B_level_id
        '
        Me.lblKPI_B_level_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_B_level_id.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_B_level_id.Name = "lblKPI_B_level_id"
        Me.lblKPI_B_level_id.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_B_level_id.TabIndex = 86
        Me.lblKPI_B_level_id.Text = "B level ID *"
        '
        'gpbKPI_B_level_head
        '
        Me.gpbKPI_B_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_B_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_B_level_head.Controls.Add(Me.picKPI_B_level)
        Me.gpbKPI_B_level_head.Controls.Add(Me.lblKPI_B_level_head)
        Me.gpbKPI_B_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_B_level_head.Name = "gpbKPI_B_level_head"
        Me.gpbKPI_B_level_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_B_level_head.TabIndex = 159
        Me.gpbKPI_B_level_head.TabStop = False
        '
        'picKPI_B_level
        '
        Me.picKPI_B_level.Image = CType(resources.GetObject("picKPI_B_level.Image"), System.Drawing.Image)
        Me.picKPI_B_level.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_B_level.Name = "picKPI_B_level"
        Me.picKPI_B_level.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_B_level.TabIndex = 150
        Me.picKPI_B_level.TabStop = False
        '
        'lblKPI_B_level_head
        '
        Me.lblKPI_B_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_B_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_B_level_head.Name = "lblKPI_B_level_head"
        Me.lblKPI_B_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_B_level_head.TabIndex = 0
        Me.lblKPI_B_level_head.Text = "KPI B level"
        '
        'tabpKPI_C_level
        '
        Me.tabpKPI_C_level.Controls.Add(Me.btnKPI_C_level_update)
        Me.tabpKPI_C_level.Controls.Add(Me.btnKPI_C_level_edit)
        Me.tabpKPI_C_level.Controls.Add(Me.btnKPI_C_level_delete)
        Me.tabpKPI_C_level.Controls.Add(Me.btnKPI_C_level_save)
        Me.tabpKPI_C_level.Controls.Add(Me.btnKPI_C_level_cancel)
        Me.tabpKPI_C_level.Controls.Add(Me.gpbKPI_C_level)
        Me.tabpKPI_C_level.Controls.Add(Me.gpbKPI_C_level_head)
        Me.tabpKPI_C_level.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_C_level.Name = "tabpKPI_C_level"
        Me.tabpKPI_C_level.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_C_level.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_C_level.TabIndex = 56
        Me.tabpKPI_C_level.Text = "KPI C level"
        Me.tabpKPI_C_level.UseVisualStyleBackColor = True
        '
        'btnKPI_C_level_update
        '
        Me.btnKPI_C_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_C_level_update.Location = New System.Drawing.Point(529, 609)
        Me.btnKPI_C_level_update.Name = "btnKPI_C_level_update"
        Me.btnKPI_C_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_C_level_update.TabIndex = 4
        Me.btnKPI_C_level_update.Text = "Update"
        Me.btnKPI_C_level_update.UseVisualStyleBackColor = True
        '
        'btnKPI_C_level_edit
        '
        Me.btnKPI_C_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_C_level_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnKPI_C_level_edit.Name = "btnKPI_C_level_edit"
        Me.btnKPI_C_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_C_level_edit.TabIndex = 5
        Me.btnKPI_C_level_edit.Text = "Edit"
        Me.btnKPI_C_level_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_C_level_delete
        '
        Me.btnKPI_C_level_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_C_level_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnKPI_C_level_delete.Name = "btnKPI_C_level_delete"
        Me.btnKPI_C_level_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_C_level_delete.TabIndex = 6
        Me.btnKPI_C_level_delete.Text = "Delete"
        Me.btnKPI_C_level_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_C_level_save
        '
        Me.btnKPI_C_level_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_C_level_save.Location = New System.Drawing.Point(817, 609)
        Me.btnKPI_C_level_save.Name = "btnKPI_C_level_save"
        Me.btnKPI_C_level_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_C_level_save.TabIndex = 7
        Me.btnKPI_C_level_save.Text = "Save new"
        Me.btnKPI_C_level_save.UseVisualStyleBackColor = True
        '
        'btnKPI_C_level_cancel
        '
        Me.btnKPI_C_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_C_level_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnKPI_C_level_cancel.Name = "btnKPI_C_level_cancel"
        Me.btnKPI_C_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_C_level_cancel.TabIndex = 8
        Me.btnKPI_C_level_cancel.Text = "Cancel"
        Me.btnKPI_C_level_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_C_level
        '
        Me.gpbKPI_C_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_C_level.Controls.Add(Me.lblKPI_C_level_color)
        Me.gpbKPI_C_level.Controls.Add(Me.cmbKPI_C_level_color)
        Me.gpbKPI_C_level.Controls.Add(Me.dgvKPI_C_level)
        Me.gpbKPI_C_level.Controls.Add(Me.txtKPI_C_level_id)
        Me.gpbKPI_C_level.Controls.Add(Me.lblKPI_C_level_description)
        Me.gpbKPI_C_level.Controls.Add(Me.txtKPI_C_level_description)
        Me.gpbKPI_C_level.Controls.Add(Me.lblKPI_C_level_id)
        Me.gpbKPI_C_level.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_C_level.Name = "gpbKPI_C_level"
        Me.gpbKPI_C_level.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_C_level.TabIndex = 160
        Me.gpbKPI_C_level.TabStop = False
        '
        'lblKPI_C_level_color
        '
        Me.lblKPI_C_level_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_C_level_color.Location = New System.Drawing.Point(7, 68)
        Me.lblKPI_C_level_color.Name = "lblKPI_C_level_color"
        Me.lblKPI_C_level_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_C_level_color.TabIndex = 144
        Me.lblKPI_C_level_color.Text = "Color"
        '
        'cmbKPI_C_level_color
        '
        Me.cmbKPI_C_level_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_C_level_color.FormattingEnabled = True
        Me.cmbKPI_C_level_color.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_C_level_color.Name = "cmbKPI_C_level_color"
        Me.cmbKPI_C_level_color.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_C_level_color.TabIndex = 3
        '
        'dgvKPI_C_level
        '
        Me.dgvKPI_C_level.AllowUserToAddRows = False
        Me.dgvKPI_C_level.AllowUserToDeleteRows = False
        Me.dgvKPI_C_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_C_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_C_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_C_level.Location = New System.Drawing.Point(3, 107)
        Me.dgvKPI_C_level.MultiSelect = False
        Me.dgvKPI_C_level.Name = "dgvKPI_C_level"
        Me.dgvKPI_C_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_C_level.Size = New System.Drawing.Size(997, 450)
        Me.dgvKPI_C_level.TabIndex = 23
        Me.dgvKPI_C_level.TabStop = False
        '
        'txtKPI_C_level_id
        '
        Me.txtKPI_C_level_id.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_C_level_id.MaxLength = 10
        Me.txtKPI_C_level_id.Name = "txtKPI_C_level_id"
        Me.txtKPI_C_level_id.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_C_level_id.TabIndex = 1
        '
        'lblKPI_C_level_description
        '
        Me.lblKPI_C_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_C_level_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_C_level_description.Name = "lblKPI_C_level_description"
        Me.lblKPI_C_level_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_C_level_description.TabIndex = 116
        Me.lblKPI_C_level_description.Text = "Description *"
        '
        'txtKPI_C_level_description
        '
        Me.txtKPI_C_level_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_C_level_description.MaxLength = 50
        Me.txtKPI_C_level_description.Name = "txtKPI_C_level_description"
        Me.txtKPI_C_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_C_level_description.TabIndex = 2
        '
        'lblKPI_C_level_id
        '
        Me.lblKPI_C_level_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_C_level_id.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_C_level_id.Name = "lblKPI_C_level_id"
        Me.lblKPI_C_level_id.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_C_level_id.TabIndex = 86
        Me.lblKPI_C_level_id.Text = "C level ID *"
        '
        'gpbKPI_C_level_head
        '
        Me.gpbKPI_C_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_C_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_C_level_head.Controls.Add(Me.picKPI_C_level)
        Me.gpbKPI_C_level_head.Controls.Add(Me.lblKPI_C_level_head)
        Me.gpbKPI_C_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_C_level_head.Name = "gpbKPI_C_level_head"
        Me.gpbKPI_C_level_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_C_level_head.TabIndex = 159
        Me.gpbKPI_C_level_head.TabStop = False
        '
        'picKPI_C_level
        '
        Me.picKPI_C_level.Image = CType(resources.GetObject("picKPI_C_level.Image"), System.Drawing.Image)
        Me.picKPI_C_level.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_C_level.Name = "picKPI_C_level"
        Me.picKPI_C_level.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_C_level.TabIndex = 150
        Me.picKPI_C_level.TabStop = False
        '
        'lblKPI_C_level_head
        '
        Me.lblKPI_C_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_C_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_C_level_head.Name = "lblKPI_C_level_head"
        Me.lblKPI_C_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_C_level_head.TabIndex = 0
        Me.lblKPI_C_level_head.Text = "KPI C level"
        '
        'tabpKPI_stakeholder_level
        '
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.btnKPI_stakeholder_level_update)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.btnKPI_stakeholder_level_edit)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.btnKPI_stakeholder_level_delete)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.btnKPI_stakeholder_level_save)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.btnKPI_stakeholder_level_cancel)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.gpbKPI_stakeholder_level)
        Me.tabpKPI_stakeholder_level.Controls.Add(Me.gpbKPI_stakeholder_level_head)
        Me.tabpKPI_stakeholder_level.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_stakeholder_level.Name = "tabpKPI_stakeholder_level"
        Me.tabpKPI_stakeholder_level.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_stakeholder_level.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_stakeholder_level.TabIndex = 57
        Me.tabpKPI_stakeholder_level.Text = "KPI stakeholder level"
        Me.tabpKPI_stakeholder_level.UseVisualStyleBackColor = True
        '
        'btnKPI_stakeholder_level_update
        '
        Me.btnKPI_stakeholder_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_stakeholder_level_update.Location = New System.Drawing.Point(531, 609)
        Me.btnKPI_stakeholder_level_update.Name = "btnKPI_stakeholder_level_update"
        Me.btnKPI_stakeholder_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_stakeholder_level_update.TabIndex = 4
        Me.btnKPI_stakeholder_level_update.Text = "Update"
        Me.btnKPI_stakeholder_level_update.UseVisualStyleBackColor = True
        '
        'btnKPI_stakeholder_level_edit
        '
        Me.btnKPI_stakeholder_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_stakeholder_level_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnKPI_stakeholder_level_edit.Name = "btnKPI_stakeholder_level_edit"
        Me.btnKPI_stakeholder_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_stakeholder_level_edit.TabIndex = 5
        Me.btnKPI_stakeholder_level_edit.Text = "Edit"
        Me.btnKPI_stakeholder_level_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_stakeholder_level_delete
        '
        Me.btnKPI_stakeholder_level_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_stakeholder_level_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnKPI_stakeholder_level_delete.Name = "btnKPI_stakeholder_level_delete"
        Me.btnKPI_stakeholder_level_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_stakeholder_level_delete.TabIndex = 6
        Me.btnKPI_stakeholder_level_delete.Text = "Delete"
        Me.btnKPI_stakeholder_level_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_stakeholder_level_save
        '
        Me.btnKPI_stakeholder_level_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_stakeholder_level_save.Location = New System.Drawing.Point(819, 609)
        Me.btnKPI_stakeholder_level_save.Name = "btnKPI_stakeholder_level_save"
        Me.btnKPI_stakeholder_level_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_stakeholder_level_save.TabIndex = 7
        Me.btnKPI_stakeholder_level_save.Text = "Save new"
        Me.btnKPI_stakeholder_level_save.UseVisualStyleBackColor = True
        '
        'btnKPI_stakeholder_level_cancel
        '
        Me.btnKPI_stakeholder_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_stakeholder_level_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnKPI_stakeholder_level_cancel.Name = "btnKPI_stakeholder_level_cancel"
        Me.btnKPI_stakeholder_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_stakeholder_level_cancel.TabIndex = 8
        Me.btnKPI_stakeholder_level_cancel.Text = "Cancel"
        Me.btnKPI_stakeholder_level_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_stakeholder_level
        '
        Me.gpbKPI_stakeholder_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.lblKPI_stakeholder_level_color)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.cmbKPI_stakeholder_level_color)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.dgvKPI_stakeholder_level)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.txtKPI_stakeholder_level_id)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.lblKPI_stakeholder_level_description)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.txtKPI_stakeholder_level_description)
        Me.gpbKPI_stakeholder_level.Controls.Add(Me.lblKPI_stakeholder_level_id)
        Me.gpbKPI_stakeholder_level.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_stakeholder_level.Name = "gpbKPI_stakeholder_level"
        Me.gpbKPI_stakeholder_level.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_stakeholder_level.TabIndex = 160
        Me.gpbKPI_stakeholder_level.TabStop = False
        '
        'lblKPI_stakeholder_level_color
        '
        Me.lblKPI_stakeholder_level_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_stakeholder_level_color.Location = New System.Drawing.Point(7, 68)
        Me.lblKPI_stakeholder_level_color.Name = "lblKPI_stakeholder_level_color"
        Me.lblKPI_stakeholder_level_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_stakeholder_level_color.TabIndex = 144
        Me.lblKPI_stakeholder_level_color.Text = "Color"
        '
        'cmbKPI_stakeholder_level_color
        '
        Me.cmbKPI_stakeholder_level_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_stakeholder_level_color.FormattingEnabled = True
        Me.cmbKPI_stakeholder_level_color.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_stakeholder_level_color.Name = "cmbKPI_stakeholder_level_color"
        Me.cmbKPI_stakeholder_level_color.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_stakeholder_level_color.TabIndex = 3
        '
        'dgvKPI_stakeholder_level
        '
        Me.dgvKPI_stakeholder_level.AllowUserToAddRows = False
        Me.dgvKPI_stakeholder_level.AllowUserToDeleteRows = False
        Me.dgvKPI_stakeholder_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_stakeholder_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_stakeholder_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_stakeholder_level.Location = New System.Drawing.Point(3, 111)
        Me.dgvKPI_stakeholder_level.MultiSelect = False
        Me.dgvKPI_stakeholder_level.Name = "dgvKPI_stakeholder_level"
        Me.dgvKPI_stakeholder_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_stakeholder_level.Size = New System.Drawing.Size(997, 446)
        Me.dgvKPI_stakeholder_level.TabIndex = 23
        Me.dgvKPI_stakeholder_level.TabStop = False
        '
        'txtKPI_stakeholder_level_id
        '
        Me.txtKPI_stakeholder_level_id.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_stakeholder_level_id.MaxLength = 10
        Me.txtKPI_stakeholder_level_id.Name = "txtKPI_stakeholder_level_id"
        Me.txtKPI_stakeholder_level_id.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_stakeholder_level_id.TabIndex = 1
        '
        'lblKPI_stakeholder_level_description
        '
        Me.lblKPI_stakeholder_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_stakeholder_level_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_stakeholder_level_description.Name = "lblKPI_stakeholder_level_description"
        Me.lblKPI_stakeholder_level_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_stakeholder_level_description.TabIndex = 116
        Me.lblKPI_stakeholder_level_description.Text = "Description *"
        '
        'txtKPI_stakeholder_level_description
        '
        Me.txtKPI_stakeholder_level_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_stakeholder_level_description.MaxLength = 50
        Me.txtKPI_stakeholder_level_description.Name = "txtKPI_stakeholder_level_description"
        Me.txtKPI_stakeholder_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_stakeholder_level_description.TabIndex = 2
        '
        'lblKPI_stakeholder_level_id
        '
        Me.lblKPI_stakeholder_level_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_stakeholder_level_id.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_stakeholder_level_id.Name = "lblKPI_stakeholder_level_id"
        Me.lblKPI_stakeholder_level_id.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_stakeholder_level_id.TabIndex = 86
        Me.lblKPI_stakeholder_level_id.Text = "Stakeholder level ID *"
        '
        'gpbKPI_stakeholder_level_head
        '
        Me.gpbKPI_stakeholder_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_stakeholder_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_stakeholder_level_head.Controls.Add(Me.picKPI_stakeholder_level)
        Me.gpbKPI_stakeholder_level_head.Controls.Add(Me.lblKPI_stakeholder_level_head)
        Me.gpbKPI_stakeholder_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_stakeholder_level_head.Name = "gpbKPI_stakeholder_level_head"
        Me.gpbKPI_stakeholder_level_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_stakeholder_level_head.TabIndex = 159
        Me.gpbKPI_stakeholder_level_head.TabStop = False
        '
        'picKPI_stakeholder_level
        '
        Me.picKPI_stakeholder_level.Image = CType(resources.GetObject("picKPI_stakeholder_level.Image"), System.Drawing.Image)
        Me.picKPI_stakeholder_level.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_stakeholder_level.Name = "picKPI_stakeholder_level"
        Me.picKPI_stakeholder_level.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_stakeholder_level.TabIndex = 150
        Me.picKPI_stakeholder_level.TabStop = False
        '
        'lblKPI_stakeholder_level_head
        '
        Me.lblKPI_stakeholder_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_stakeholder_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_stakeholder_level_head.Name = "lblKPI_stakeholder_level_head"
        Me.lblKPI_stakeholder_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_stakeholder_level_head.TabIndex = 0
        Me.lblKPI_stakeholder_level_head.Text = "KPI stakeholder level"
        '
        'tabpKPI_process_level
        '
        Me.tabpKPI_process_level.Controls.Add(Me.btnKPI_process_level_update)
        Me.tabpKPI_process_level.Controls.Add(Me.btnKPI_process_level_edit)
        Me.tabpKPI_process_level.Controls.Add(Me.btnKPI_process_level_delete)
        Me.tabpKPI_process_level.Controls.Add(Me.btnKPI_process_level_save)
        Me.tabpKPI_process_level.Controls.Add(Me.btnKPI_process_level_cancel)
        Me.tabpKPI_process_level.Controls.Add(Me.gpbKPI_process_level)
        Me.tabpKPI_process_level.Controls.Add(Me.gpbKPI_process_level_head)
        Me.tabpKPI_process_level.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_process_level.Name = "tabpKPI_process_level"
        Me.tabpKPI_process_level.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_process_level.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_process_level.TabIndex = 58
        Me.tabpKPI_process_level.Text = "KPI process level"
        Me.tabpKPI_process_level.UseVisualStyleBackColor = True
        '
        'btnKPI_process_level_update
        '
        Me.btnKPI_process_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_process_level_update.Location = New System.Drawing.Point(531, 609)
        Me.btnKPI_process_level_update.Name = "btnKPI_process_level_update"
        Me.btnKPI_process_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_process_level_update.TabIndex = 4
        Me.btnKPI_process_level_update.Text = "Update"
        Me.btnKPI_process_level_update.UseVisualStyleBackColor = True
        '
        'btnKPI_process_level_edit
        '
        Me.btnKPI_process_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_process_level_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnKPI_process_level_edit.Name = "btnKPI_process_level_edit"
        Me.btnKPI_process_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_process_level_edit.TabIndex = 5
        Me.btnKPI_process_level_edit.Text = "Edit"
        Me.btnKPI_process_level_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_process_level_delete
        '
        Me.btnKPI_process_level_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_process_level_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnKPI_process_level_delete.Name = "btnKPI_process_level_delete"
        Me.btnKPI_process_level_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_process_level_delete.TabIndex = 6
        Me.btnKPI_process_level_delete.Text = "Delete"
        Me.btnKPI_process_level_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_process_level_save
        '
        Me.btnKPI_process_level_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_process_level_save.Location = New System.Drawing.Point(819, 609)
        Me.btnKPI_process_level_save.Name = "btnKPI_process_level_save"
        Me.btnKPI_process_level_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_process_level_save.TabIndex = 7
        Me.btnKPI_process_level_save.Text = "Save new"
        Me.btnKPI_process_level_save.UseVisualStyleBackColor = True
        '
        'btnKPI_process_level_cancel
        '
        Me.btnKPI_process_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_process_level_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnKPI_process_level_cancel.Name = "btnKPI_process_level_cancel"
        Me.btnKPI_process_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_process_level_cancel.TabIndex = 8
        Me.btnKPI_process_level_cancel.Text = "Cancel"
        Me.btnKPI_process_level_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_process_level
        '
        Me.gpbKPI_process_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_process_level.Controls.Add(Me.lblKPI_process_level_color)
        Me.gpbKPI_process_level.Controls.Add(Me.cmbKPI_process_level_color)
        Me.gpbKPI_process_level.Controls.Add(Me.dgvKPI_process_level)
        Me.gpbKPI_process_level.Controls.Add(Me.txtKPI_process_level_id)
        Me.gpbKPI_process_level.Controls.Add(Me.lblKPI_process_level_description)
        Me.gpbKPI_process_level.Controls.Add(Me.txtKPI_process_level_description)
        Me.gpbKPI_process_level.Controls.Add(Me.lblKPI_process_level_id)
        Me.gpbKPI_process_level.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_process_level.Name = "gpbKPI_process_level"
        Me.gpbKPI_process_level.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_process_level.TabIndex = 160
        Me.gpbKPI_process_level.TabStop = False
        '
        'lblKPI_process_level_color
        '
        Me.lblKPI_process_level_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_process_level_color.Location = New System.Drawing.Point(6, 68)
        Me.lblKPI_process_level_color.Name = "lblKPI_process_level_color"
        Me.lblKPI_process_level_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_process_level_color.TabIndex = 144
        Me.lblKPI_process_level_color.Text = "Color"
        '
        'cmbKPI_process_level_color
        '
        Me.cmbKPI_process_level_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_process_level_color.FormattingEnabled = True
        Me.cmbKPI_process_level_color.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_process_level_color.Name = "cmbKPI_process_level_color"
        Me.cmbKPI_process_level_color.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_process_level_color.TabIndex = 3
        '
        'dgvKPI_process_level
        '
        Me.dgvKPI_process_level.AllowUserToAddRows = False
        Me.dgvKPI_process_level.AllowUserToDeleteRows = False
        Me.dgvKPI_process_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_process_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_process_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_process_level.Location = New System.Drawing.Point(3, 94)
        Me.dgvKPI_process_level.MultiSelect = False
        Me.dgvKPI_process_level.Name = "dgvKPI_process_level"
        Me.dgvKPI_process_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_process_level.Size = New System.Drawing.Size(997, 463)
        Me.dgvKPI_process_level.TabIndex = 23
        Me.dgvKPI_process_level.TabStop = False
        '
        'txtKPI_process_level_id
        '
        Me.txtKPI_process_level_id.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_process_level_id.MaxLength = 10
        Me.txtKPI_process_level_id.Name = "txtKPI_process_level_id"
        Me.txtKPI_process_level_id.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_process_level_id.TabIndex = 1
        '
        'lblKPI_process_level_description
        '
        Me.lblKPI_process_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_process_level_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_process_level_description.Name = "lblKPI_process_level_description"
        Me.lblKPI_process_level_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_process_level_description.TabIndex = 116
        Me.lblKPI_process_level_description.Text = "Description *"
        '
        'txtKPI_process_level_description
        '
        Me.txtKPI_process_level_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_process_level_description.MaxLength = 50
        Me.txtKPI_process_level_description.Name = "txtKPI_process_level_description"
        Me.txtKPI_process_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_process_level_description.TabIndex = 2
        '
        'lblKPI_process_level_id
        '
        Me.lblKPI_process_level_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_process_level_id.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_process_level_id.Name = "lblKPI_process_level_id"
        Me.lblKPI_process_level_id.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_process_level_id.TabIndex = 86
        Me.lblKPI_process_level_id.Text = "Process level ID *"
        '
        'gpbKPI_process_level_head
        '
        Me.gpbKPI_process_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_process_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_process_level_head.Controls.Add(Me.picKPI_process_level_head)
        Me.gpbKPI_process_level_head.Controls.Add(Me.lblKPI_process_level_head)
        Me.gpbKPI_process_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_process_level_head.Name = "gpbKPI_process_level_head"
        Me.gpbKPI_process_level_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_process_level_head.TabIndex = 159
        Me.gpbKPI_process_level_head.TabStop = False
        '
        'picKPI_process_level_head
        '
        Me.picKPI_process_level_head.Image = CType(resources.GetObject("picKPI_process_level_head.Image"), System.Drawing.Image)
        Me.picKPI_process_level_head.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_process_level_head.Name = "picKPI_process_level_head"
        Me.picKPI_process_level_head.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_process_level_head.TabIndex = 150
        Me.picKPI_process_level_head.TabStop = False
        '
        'lblKPI_process_level_head
        '
        Me.lblKPI_process_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_process_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_process_level_head.Name = "lblKPI_process_level_head"
        Me.lblKPI_process_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_process_level_head.TabIndex = 0
        Me.lblKPI_process_level_head.Text = "KPI process level"
        '
        'tabpKPI_types
        '
        Me.tabpKPI_types.Controls.Add(Me.btnKPI_types_update)
        Me.tabpKPI_types.Controls.Add(Me.btnKPI_types_edit)
        Me.tabpKPI_types.Controls.Add(Me.btnKPI_types_delete)
        Me.tabpKPI_types.Controls.Add(Me.btnKPI_types_save)
        Me.tabpKPI_types.Controls.Add(Me.btnKPI_types_cancel)
        Me.tabpKPI_types.Controls.Add(Me.gpbKPI_types)
        Me.tabpKPI_types.Controls.Add(Me.gpbKPI_types_head)
        Me.tabpKPI_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_types.Name = "tabpKPI_types"
        Me.tabpKPI_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_types.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_types.TabIndex = 47
        Me.tabpKPI_types.Text = "KPI types"
        Me.tabpKPI_types.UseVisualStyleBackColor = True
        '
        'btnKPI_types_update
        '
        Me.btnKPI_types_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_types_update.Location = New System.Drawing.Point(533, 609)
        Me.btnKPI_types_update.Name = "btnKPI_types_update"
        Me.btnKPI_types_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_types_update.TabIndex = 3
        Me.btnKPI_types_update.Text = "Update"
        Me.btnKPI_types_update.UseVisualStyleBackColor = True
        '
        'btnKPI_types_edit
        '
        Me.btnKPI_types_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_types_edit.Location = New System.Drawing.Point(629, 609)
        Me.btnKPI_types_edit.Name = "btnKPI_types_edit"
        Me.btnKPI_types_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_types_edit.TabIndex = 4
        Me.btnKPI_types_edit.Text = "Edit"
        Me.btnKPI_types_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_types_delete
        '
        Me.btnKPI_types_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_types_delete.Location = New System.Drawing.Point(725, 609)
        Me.btnKPI_types_delete.Name = "btnKPI_types_delete"
        Me.btnKPI_types_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_types_delete.TabIndex = 5
        Me.btnKPI_types_delete.Text = "Delete"
        Me.btnKPI_types_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_types_save
        '
        Me.btnKPI_types_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_types_save.Location = New System.Drawing.Point(821, 609)
        Me.btnKPI_types_save.Name = "btnKPI_types_save"
        Me.btnKPI_types_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_types_save.TabIndex = 6
        Me.btnKPI_types_save.Text = "Save new"
        Me.btnKPI_types_save.UseVisualStyleBackColor = True
        '
        'btnKPI_types_cancel
        '
        Me.btnKPI_types_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_types_cancel.Location = New System.Drawing.Point(917, 609)
        Me.btnKPI_types_cancel.Name = "btnKPI_types_cancel"
        Me.btnKPI_types_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_types_cancel.TabIndex = 7
        Me.btnKPI_types_cancel.Text = "Cancel"
        Me.btnKPI_types_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_types
        '
        Me.gpbKPI_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_types.Controls.Add(Me.dgvKPI_types)
        Me.gpbKPI_types.Controls.Add(Me.txtKPI_types_code)
        Me.gpbKPI_types.Controls.Add(Me.lblKPI_types_description)
        Me.gpbKPI_types.Controls.Add(Me.txtKPI_types_description)
        Me.gpbKPI_types.Controls.Add(Me.lblKPI_types_code)
        Me.gpbKPI_types.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_types.Name = "gpbKPI_types"
        Me.gpbKPI_types.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_types.TabIndex = 159
        Me.gpbKPI_types.TabStop = False
        '
        'dgvKPI_types
        '
        Me.dgvKPI_types.AllowUserToAddRows = False
        Me.dgvKPI_types.AllowUserToDeleteRows = False
        Me.dgvKPI_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_types.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_types.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_types.Location = New System.Drawing.Point(3, 85)
        Me.dgvKPI_types.MultiSelect = False
        Me.dgvKPI_types.Name = "dgvKPI_types"
        Me.dgvKPI_types.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_types.Size = New System.Drawing.Size(997, 472)
        Me.dgvKPI_types.TabIndex = 23
        Me.dgvKPI_types.TabStop = False
        '
        'txtKPI_types_code
        '
        Me.txtKPI_types_code.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_types_code.MaxLength = 10
        Me.txtKPI_types_code.Name = "txtKPI_types_code"
        Me.txtKPI_types_code.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_types_code.TabIndex = 1
        '
        'lblKPI_types_description
        '
        Me.lblKPI_types_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_types_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_types_description.Name = "lblKPI_types_description"
        Me.lblKPI_types_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_types_description.TabIndex = 116
        Me.lblKPI_types_description.Text = "Description *"
        '
        'txtKPI_types_description
        '
        Me.txtKPI_types_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_types_description.MaxLength = 50
        Me.txtKPI_types_description.Name = "txtKPI_types_description"
        Me.txtKPI_types_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_types_description.TabIndex = 2
        '
        'lblKPI_types_code
        '
        Me.lblKPI_types_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_types_code.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_types_code.Name = "lblKPI_types_code"
        Me.lblKPI_types_code.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_types_code.TabIndex = 86
        Me.lblKPI_types_code.Text = "Type ID *"
        '
        'gpbKPI_types_head
        '
        Me.gpbKPI_types_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_types_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_types_head.Controls.Add(Me.picKPI_types)
        Me.gpbKPI_types_head.Controls.Add(Me.lblKPI_types_head)
        Me.gpbKPI_types_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_types_head.Name = "gpbKPI_types_head"
        Me.gpbKPI_types_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_types_head.TabIndex = 158
        Me.gpbKPI_types_head.TabStop = False
        '
        'picKPI_types
        '
        Me.picKPI_types.Image = CType(resources.GetObject("picKPI_types.Image"), System.Drawing.Image)
        Me.picKPI_types.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_types.Name = "picKPI_types"
        Me.picKPI_types.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_types.TabIndex = 150
        Me.picKPI_types.TabStop = False
        '
        'lblKPI_types_head
        '
        Me.lblKPI_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_types_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_types_head.Name = "lblKPI_types_head"
        Me.lblKPI_types_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_types_head.TabIndex = 0
        Me.lblKPI_types_head.Text = "KPI types"
        '
        'tabpKPI_dates
        '
        Me.tabpKPI_dates.Controls.Add(Me.btnKPI_dates_update)
        Me.tabpKPI_dates.Controls.Add(Me.btnKPI_dates_edit)
        Me.tabpKPI_dates.Controls.Add(Me.btnKPI_dates_delete)
        Me.tabpKPI_dates.Controls.Add(Me.btnKPI_dates_save)
        Me.tabpKPI_dates.Controls.Add(Me.btnKPI_dates_cancel)
        Me.tabpKPI_dates.Controls.Add(Me.gpbKPI_dates)
        Me.tabpKPI_dates.Controls.Add(Me.gpbKPI_dates_head)
        Me.tabpKPI_dates.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_dates.Name = "tabpKPI_dates"
        Me.tabpKPI_dates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_dates.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_dates.TabIndex = 48
        Me.tabpKPI_dates.Text = "KPI dates"
        Me.tabpKPI_dates.UseVisualStyleBackColor = True
        '
        'btnKPI_dates_update
        '
        Me.btnKPI_dates_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_dates_update.Location = New System.Drawing.Point(531, 609)
        Me.btnKPI_dates_update.Name = "btnKPI_dates_update"
        Me.btnKPI_dates_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_update.TabIndex = 160
        Me.btnKPI_dates_update.Text = "Update"
        Me.btnKPI_dates_update.UseVisualStyleBackColor = True
        '
        'btnKPI_dates_edit
        '
        Me.btnKPI_dates_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_dates_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnKPI_dates_edit.Name = "btnKPI_dates_edit"
        Me.btnKPI_dates_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_edit.TabIndex = 161
        Me.btnKPI_dates_edit.Text = "Edit"
        Me.btnKPI_dates_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_dates_delete
        '
        Me.btnKPI_dates_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_dates_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnKPI_dates_delete.Name = "btnKPI_dates_delete"
        Me.btnKPI_dates_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_delete.TabIndex = 162
        Me.btnKPI_dates_delete.Text = "Delete"
        Me.btnKPI_dates_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_dates_save
        '
        Me.btnKPI_dates_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_dates_save.Location = New System.Drawing.Point(819, 609)
        Me.btnKPI_dates_save.Name = "btnKPI_dates_save"
        Me.btnKPI_dates_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_save.TabIndex = 163
        Me.btnKPI_dates_save.Text = "Save new"
        Me.btnKPI_dates_save.UseVisualStyleBackColor = True
        '
        'btnKPI_dates_cancel
        '
        Me.btnKPI_dates_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_dates_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnKPI_dates_cancel.Name = "btnKPI_dates_cancel"
        Me.btnKPI_dates_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_cancel.TabIndex = 164
        Me.btnKPI_dates_cancel.Text = "Cancel"
        Me.btnKPI_dates_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_dates
        '
        Me.gpbKPI_dates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_dates.Controls.Add(Me.lblKPI_dates_notes)
        Me.gpbKPI_dates.Controls.Add(Me.txtKPI_dates_notes)
        Me.gpbKPI_dates.Controls.Add(Me.lblKPI_dates_type_show)
        Me.gpbKPI_dates.Controls.Add(Me.btnKPI_dates_show)
        Me.gpbKPI_dates.Controls.Add(Me.cmbKPI_dates_type)
        Me.gpbKPI_dates.Controls.Add(Me.dtpKPI_dates)
        Me.gpbKPI_dates.Controls.Add(Me.dgvKPI_dates)
        Me.gpbKPI_dates.Controls.Add(Me.lblKPI_dates_date)
        Me.gpbKPI_dates.Controls.Add(Me.lblKPI_dates_type)
        Me.gpbKPI_dates.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_dates.Name = "gpbKPI_dates"
        Me.gpbKPI_dates.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_dates.TabIndex = 159
        Me.gpbKPI_dates.TabStop = False
        '
        'lblKPI_dates_notes
        '
        Me.lblKPI_dates_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_dates_notes.Location = New System.Drawing.Point(6, 69)
        Me.lblKPI_dates_notes.Name = "lblKPI_dates_notes"
        Me.lblKPI_dates_notes.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_dates_notes.TabIndex = 165
        Me.lblKPI_dates_notes.Text = "Date *"
        '
        'txtKPI_dates_notes
        '
        Me.txtKPI_dates_notes.Location = New System.Drawing.Point(250, 68)
        Me.txtKPI_dates_notes.MaxLength = 50
        Me.txtKPI_dates_notes.Name = "txtKPI_dates_notes"
        Me.txtKPI_dates_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_dates_notes.TabIndex = 164
        '
        'lblKPI_dates_type_show
        '
        Me.lblKPI_dates_type_show.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_dates_type_show.Location = New System.Drawing.Point(6, 92)
        Me.lblKPI_dates_type_show.Name = "lblKPI_dates_type_show"
        Me.lblKPI_dates_type_show.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_dates_type_show.TabIndex = 163
        Me.lblKPI_dates_type_show.Text = "Type ID, Description"
        '
        'btnKPI_dates_show
        '
        Me.btnKPI_dates_show.Location = New System.Drawing.Point(509, 12)
        Me.btnKPI_dates_show.Name = "btnKPI_dates_show"
        Me.btnKPI_dates_show.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_dates_show.TabIndex = 162
        Me.btnKPI_dates_show.Text = "Show"
        Me.btnKPI_dates_show.UseVisualStyleBackColor = True
        '
        'cmbKPI_dates_type
        '
        Me.cmbKPI_dates_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_dates_type.FormattingEnabled = True
        Me.cmbKPI_dates_type.Location = New System.Drawing.Point(250, 15)
        Me.cmbKPI_dates_type.Name = "cmbKPI_dates_type"
        Me.cmbKPI_dates_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_dates_type.TabIndex = 118
        '
        'dtpKPI_dates
        '
        Me.dtpKPI_dates.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpKPI_dates.Location = New System.Drawing.Point(250, 42)
        Me.dtpKPI_dates.Name = "dtpKPI_dates"
        Me.dtpKPI_dates.Size = New System.Drawing.Size(230, 21)
        Me.dtpKPI_dates.TabIndex = 117
        Me.dtpKPI_dates.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'dgvKPI_dates
        '
        Me.dgvKPI_dates.AllowUserToAddRows = False
        Me.dgvKPI_dates.AllowUserToDeleteRows = False
        Me.dgvKPI_dates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_dates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_dates.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_dates.Location = New System.Drawing.Point(3, 114)
        Me.dgvKPI_dates.MultiSelect = False
        Me.dgvKPI_dates.Name = "dgvKPI_dates"
        Me.dgvKPI_dates.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_dates.Size = New System.Drawing.Size(997, 443)
        Me.dgvKPI_dates.TabIndex = 23
        Me.dgvKPI_dates.TabStop = False
        '
        'lblKPI_dates_date
        '
        Me.lblKPI_dates_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_dates_date.Location = New System.Drawing.Point(6, 44)
        Me.lblKPI_dates_date.Name = "lblKPI_dates_date"
        Me.lblKPI_dates_date.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_dates_date.TabIndex = 116
        Me.lblKPI_dates_date.Text = "Date *"
        '
        'lblKPI_dates_type
        '
        Me.lblKPI_dates_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_dates_type.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_dates_type.Name = "lblKPI_dates_type"
        Me.lblKPI_dates_type.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_dates_type.TabIndex = 86
        Me.lblKPI_dates_type.Text = "Type *"
        '
        'gpbKPI_dates_head
        '
        Me.gpbKPI_dates_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_dates_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_dates_head.Controls.Add(Me.picKPI_dates)
        Me.gpbKPI_dates_head.Controls.Add(Me.lblKPI_dates_head)
        Me.gpbKPI_dates_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_dates_head.Name = "gpbKPI_dates_head"
        Me.gpbKPI_dates_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_dates_head.TabIndex = 158
        Me.gpbKPI_dates_head.TabStop = False
        '
        'picKPI_dates
        '
        Me.picKPI_dates.Image = CType(resources.GetObject("picKPI_dates.Image"), System.Drawing.Image)
        Me.picKPI_dates.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_dates.Name = "picKPI_dates"
        Me.picKPI_dates.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_dates.TabIndex = 150
        Me.picKPI_dates.TabStop = False
        '
        'lblKPI_dates_head
        '
        Me.lblKPI_dates_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_dates_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_dates_head.Name = "lblKPI_dates_head"
        Me.lblKPI_dates_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_dates_head.TabIndex = 0
        Me.lblKPI_dates_head.Text = "KPI dates"
        '
        'tabpChecklist
        '
        Me.tabpChecklist.Controls.Add(Me.btnChecklist_update)
        Me.tabpChecklist.Controls.Add(Me.btnChecklist_edit)
        Me.tabpChecklist.Controls.Add(Me.btnChecklist_delete)
        Me.tabpChecklist.Controls.Add(Me.btnChecklist_save)
        Me.tabpChecklist.Controls.Add(Me.btnChecklist_cancel)
        Me.tabpChecklist.Controls.Add(Me.gpbChecklist)
        Me.tabpChecklist.Controls.Add(Me.gpbChecklist_head)
        Me.tabpChecklist.Location = New System.Drawing.Point(4, 22)
        Me.tabpChecklist.Name = "tabpChecklist"
        Me.tabpChecklist.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpChecklist.Size = New System.Drawing.Size(999, 637)
        Me.tabpChecklist.TabIndex = 50
        Me.tabpChecklist.Text = "Checklist"
        Me.tabpChecklist.UseVisualStyleBackColor = True
        '
        'btnChecklist_update
        '
        Me.btnChecklist_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_update.Location = New System.Drawing.Point(529, 609)
        Me.btnChecklist_update.Name = "btnChecklist_update"
        Me.btnChecklist_update.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_update.TabIndex = 5
        Me.btnChecklist_update.Text = "Update"
        Me.btnChecklist_update.UseVisualStyleBackColor = True
        '
        'btnChecklist_edit
        '
        Me.btnChecklist_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnChecklist_edit.Name = "btnChecklist_edit"
        Me.btnChecklist_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_edit.TabIndex = 6
        Me.btnChecklist_edit.Text = "Edit"
        Me.btnChecklist_edit.UseVisualStyleBackColor = True
        '
        'btnChecklist_delete
        '
        Me.btnChecklist_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnChecklist_delete.Name = "btnChecklist_delete"
        Me.btnChecklist_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_delete.TabIndex = 7
        Me.btnChecklist_delete.Text = "Delete"
        Me.btnChecklist_delete.UseVisualStyleBackColor = True
        '
        'btnChecklist_save
        '
        Me.btnChecklist_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_save.Location = New System.Drawing.Point(817, 609)
        Me.btnChecklist_save.Name = "btnChecklist_save"
        Me.btnChecklist_save.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_save.TabIndex = 8
        Me.btnChecklist_save.Text = "Save new"
        Me.btnChecklist_save.UseVisualStyleBackColor = True
        '
        'btnChecklist_cancel
        '
        Me.btnChecklist_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnChecklist_cancel.Name = "btnChecklist_cancel"
        Me.btnChecklist_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_cancel.TabIndex = 9
        Me.btnChecklist_cancel.Text = "Cancel"
        Me.btnChecklist_cancel.UseVisualStyleBackColor = True
        '
        'gpbChecklist
        '
        Me.gpbChecklist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbChecklist.Controls.Add(Me.cbxChecklist_machine_id)
        Me.gpbChecklist.Controls.Add(Me.btnChecklist_path)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_document_path)
        Me.gpbChecklist.Controls.Add(Me.txtChecklist_document_path)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_machineID)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_op_no)
        Me.gpbChecklist.Controls.Add(Me.txtChecklist_op_no)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_document_group)
        Me.gpbChecklist.Controls.Add(Me.txtChecklist_part_no)
        Me.gpbChecklist.Controls.Add(Me.cmbChecklist_document_group)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_part_no)
        Me.gpbChecklist.Controls.Add(Me.dgvChecklist)
        Me.gpbChecklist.Controls.Add(Me.txtChecklist_id)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_description)
        Me.gpbChecklist.Controls.Add(Me.txtChecklist_description)
        Me.gpbChecklist.Controls.Add(Me.lblChecklist_id)
        Me.gpbChecklist.Location = New System.Drawing.Point(2, 40)
        Me.gpbChecklist.Name = "gpbChecklist"
        Me.gpbChecklist.Size = New System.Drawing.Size(1003, 563)
        Me.gpbChecklist.TabIndex = 160
        Me.gpbChecklist.TabStop = False
        '
        'cbxChecklist_machine_id
        '
        Me.cbxChecklist_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxChecklist_machine_id.FormattingEnabled = True
        Me.cbxChecklist_machine_id.Location = New System.Drawing.Point(250, 156)
        Me.cbxChecklist_machine_id.Name = "cbxChecklist_machine_id"
        Me.cbxChecklist_machine_id.Size = New System.Drawing.Size(230, 21)
        Me.cbxChecklist_machine_id.TabIndex = 150
        '
        'btnChecklist_path
        '
        Me.btnChecklist_path.Location = New System.Drawing.Point(417, 180)
        Me.btnChecklist_path.Name = "btnChecklist_path"
        Me.btnChecklist_path.Size = New System.Drawing.Size(63, 23)
        Me.btnChecklist_path.TabIndex = 149
        Me.btnChecklist_path.Text = "Sökväg"
        Me.btnChecklist_path.UseVisualStyleBackColor = True
        '
        'lblChecklist_document_path
        '
        Me.lblChecklist_document_path.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_document_path.Location = New System.Drawing.Point(6, 183)
        Me.lblChecklist_document_path.Name = "lblChecklist_document_path"
        Me.lblChecklist_document_path.Size = New System.Drawing.Size(210, 23)
        Me.lblChecklist_document_path.TabIndex = 148
        Me.lblChecklist_document_path.Text = "Document path"
        '
        'txtChecklist_document_path
        '
        Me.txtChecklist_document_path.Enabled = False
        Me.txtChecklist_document_path.Location = New System.Drawing.Point(250, 182)
        Me.txtChecklist_document_path.MaxLength = 50
        Me.txtChecklist_document_path.Name = "txtChecklist_document_path"
        Me.txtChecklist_document_path.Size = New System.Drawing.Size(161, 21)
        Me.txtChecklist_document_path.TabIndex = 147
        '
        'lblChecklist_machineID
        '
        Me.lblChecklist_machineID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_machineID.Location = New System.Drawing.Point(6, 157)
        Me.lblChecklist_machineID.Name = "lblChecklist_machineID"
        Me.lblChecklist_machineID.Size = New System.Drawing.Size(210, 23)
        Me.lblChecklist_machineID.TabIndex = 146
        Me.lblChecklist_machineID.Text = "MachineID"
        '
        'lblChecklist_op_no
        '
        Me.lblChecklist_op_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_op_no.Location = New System.Drawing.Point(6, 134)
        Me.lblChecklist_op_no.Name = "lblChecklist_op_no"
        Me.lblChecklist_op_no.Size = New System.Drawing.Size(210, 23)
        Me.lblChecklist_op_no.TabIndex = 144
        Me.lblChecklist_op_no.Text = "Operationnumber"
        '
        'txtChecklist_op_no
        '
        Me.txtChecklist_op_no.Location = New System.Drawing.Point(250, 133)
        Me.txtChecklist_op_no.MaxLength = 50
        Me.txtChecklist_op_no.Name = "txtChecklist_op_no"
        Me.txtChecklist_op_no.Size = New System.Drawing.Size(230, 21)

    End Sub

End Class
