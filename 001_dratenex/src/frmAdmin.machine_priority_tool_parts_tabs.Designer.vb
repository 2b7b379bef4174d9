Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.tabpMachine_priority.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_priority.Name = "tabpMachine_priority"
        Me.tabpMachine_priority.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_priority.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_priority.TabIndex = 30
        Me.tabpMachine_priority.Text = "Machine priority"
        Me.tabpMachine_priority.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_update
        '
        Me.btnMachine_priority_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_priority_update.Location = New System.Drawing.Point(530, 611)
        Me.btnMachine_priority_update.Name = "btnMachine_priority_update"
        Me.btnMachine_priority_update.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_update.TabIndex = 148
        Me.btnMachine_priority_update.Text = "Update"
        Me.btnMachine_priority_update.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_edit
        '
        Me.btnMachine_priority_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_priority_edit.Location = New System.Drawing.Point(626, 611)
        Me.btnMachine_priority_edit.Name = "btnMachine_priority_edit"
        Me.btnMachine_priority_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_edit.TabIndex = 149
        Me.btnMachine_priority_edit.Text = "Edit"
        Me.btnMachine_priority_edit.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_delete
        '
        Me.btnMachine_priority_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_priority_delete.Location = New System.Drawing.Point(722, 611)
        Me.btnMachine_priority_delete.Name = "btnMachine_priority_delete"
        Me.btnMachine_priority_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_delete.TabIndex = 150
        Me.btnMachine_priority_delete.Text = "Delete"
        Me.btnMachine_priority_delete.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_save
        '
        Me.btnMachine_priority_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_priority_save.Location = New System.Drawing.Point(818, 611)
        Me.btnMachine_priority_save.Name = "btnMachine_priority_save"
        Me.btnMachine_priority_save.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_save.TabIndex = 151
        Me.btnMachine_priority_save.Text = "Save new"
        Me.btnMachine_priority_save.UseVisualStyleBackColor = True
        '
        'btnMachine_priority_cancel
        '
        Me.btnMachine_priority_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_priority_cancel.Location = New System.Drawing.Point(914, 611)
        Me.btnMachine_priority_cancel.Name = "btnMachine_priority_cancel"
        Me.btnMachine_priority_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_priority_cancel.TabIndex = 152
        Me.btnMachine_priority_cancel.Text = "Cancel"
        Me.btnMachine_priority_cancel.UseVisualStyleBackColor = True
        '
        'gpbMachine_priority_head
        '
        Me.gpbMachine_priority_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_priority_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMachine_priority_head.Controls.Add(Me.picMachine_priority)
        Me.gpbMachine_priority_head.Controls.Add(Me.lblMachine_priority_head)
        Me.gpbMachine_priority_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbMachine_priority_head.Name = "gpbMachine_priority_head"
        Me.gpbMachine_priority_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbMachine_priority_head.TabIndex = 147
        Me.gpbMachine_priority_head.TabStop = False
        '
        'picMachine_priority
        '
        Me.picMachine_priority.Image = CType(resources.GetObject("picMachine_priority.Image"), System.Drawing.Image)
        Me.picMachine_priority.Location = New System.Drawing.Point(8, 8)
        Me.picMachine_priority.Name = "picMachine_priority"
        Me.picMachine_priority.Size = New System.Drawing.Size(24, 25)
        Me.picMachine_priority.TabIndex = 1
        Me.picMachine_priority.TabStop = False
        '
        'lblMachine_priority_head
        '
        Me.lblMachine_priority_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_priority_head.Location = New System.Drawing.Point(34, 10)
        Me.lblMachine_priority_head.Name = "lblMachine_priority_head"
        Me.lblMachine_priority_head.Size = New System.Drawing.Size(460, 20)
        Me.lblMachine_priority_head.TabIndex = 0
        Me.lblMachine_priority_head.Text = "Define Machines priority"
        '
        'gpbMachine_priority
        '
        Me.gpbMachine_priority.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_priority.Controls.Add(Me.dgvMachine_priority)
        Me.gpbMachine_priority.Controls.Add(Me.txtMachine_priority_code)
        Me.gpbMachine_priority.Controls.Add(Me.lblMachine_priority_symbol)
        Me.gpbMachine_priority.Controls.Add(Me.lblMachine_priority_description)
        Me.gpbMachine_priority.Controls.Add(Me.txtMachine_priority_description)
        Me.gpbMachine_priority.Controls.Add(Me.lblMachine_priority_code)
        Me.gpbMachine_priority.Location = New System.Drawing.Point(2, 39)
        Me.gpbMachine_priority.Name = "gpbMachine_priority"
        Me.gpbMachine_priority.Size = New System.Drawing.Size(1003, 563)
        Me.gpbMachine_priority.TabIndex = 146
        Me.gpbMachine_priority.TabStop = False
        '
        'dgvMachine_priority
        '
        Me.dgvMachine_priority.AllowUserToAddRows = False
        Me.dgvMachine_priority.AllowUserToDeleteRows = False
        Me.dgvMachine_priority.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMachine_priority.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMachine_priority.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvMachine_priority.Location = New System.Drawing.Point(3, 118)
        Me.dgvMachine_priority.MultiSelect = False
        Me.dgvMachine_priority.Name = "dgvMachine_priority"
        Me.dgvMachine_priority.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMachine_priority.Size = New System.Drawing.Size(997, 439)
        Me.dgvMachine_priority.TabIndex = 23
        Me.dgvMachine_priority.TabStop = False
        '
        'txtMachine_priority_code
        '
        Me.txtMachine_priority_code.Location = New System.Drawing.Point(250, 15)
        Me.txtMachine_priority_code.MaxLength = 10
        Me.txtMachine_priority_code.Name = "txtMachine_priority_code"
        Me.txtMachine_priority_code.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_priority_code.TabIndex = 1
        '
        'lblMachine_priority_symbol
        '
        Me.lblMachine_priority_symbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_priority_symbol.Location = New System.Drawing.Point(6, 65)
        Me.lblMachine_priority_symbol.Name = "lblMachine_priority_symbol"
        Me.lblMachine_priority_symbol.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_priority_symbol.TabIndex = 132
        Me.lblMachine_priority_symbol.Text = "Symbol *"
        '
        'lblMachine_priority_description
        '
        Me.lblMachine_priority_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_priority_description.Location = New System.Drawing.Point(6, 42)
        Me.lblMachine_priority_description.Name = "lblMachine_priority_description"
        Me.lblMachine_priority_description.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_priority_description.TabIndex = 116
        Me.lblMachine_priority_description.Text = "Description *"
        '
        'txtMachine_priority_description
        '
        Me.txtMachine_priority_description.Location = New System.Drawing.Point(250, 41)
        Me.txtMachine_priority_description.MaxLength = 50
        Me.txtMachine_priority_description.Name = "txtMachine_priority_description"
        Me.txtMachine_priority_description.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_priority_description.TabIndex = 2
        '
        'lblMachine_priority_code
        '
        Me.lblMachine_priority_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_priority_code.Location = New System.Drawing.Point(6, 16)
        Me.lblMachine_priority_code.Name = "lblMachine_priority_code"
        Me.lblMachine_priority_code.Size = New System.Drawing.Size(105, 19)
        Me.lblMachine_priority_code.TabIndex = 86
        Me.lblMachine_priority_code.Text = "Code *"
        '
        'tabpTool_type
        '
        Me.tabpTool_type.Controls.Add(Me.btnTool_type_update)
        Me.tabpTool_type.Controls.Add(Me.btnTool_type_edit)
        Me.tabpTool_type.Controls.Add(Me.btnTool_type_delete)
        Me.tabpTool_type.Controls.Add(Me.btnTool_type_save)
        Me.tabpTool_type.Controls.Add(Me.btnTool_type_cancel)
        Me.tabpTool_type.Controls.Add(Me.gpbTool_type)
        Me.tabpTool_type.Controls.Add(Me.gpbTool_type_head)
        Me.tabpTool_type.Location = New System.Drawing.Point(4, 22)
        Me.tabpTool_type.Name = "tabpTool_type"
        Me.tabpTool_type.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTool_type.Size = New System.Drawing.Size(999, 637)
        Me.tabpTool_type.TabIndex = 34
        Me.tabpTool_type.Text = "Tool type"
        Me.tabpTool_type.UseVisualStyleBackColor = True
        '
        'btnTool_type_update
        '
        Me.btnTool_type_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTool_type_update.Location = New System.Drawing.Point(531, 611)
        Me.btnTool_type_update.Name = "btnTool_type_update"
        Me.btnTool_type_update.Size = New System.Drawing.Size(90, 25)
        Me.btnTool_type_update.TabIndex = 4
        Me.btnTool_type_update.Text = "Update"
        Me.btnTool_type_update.UseVisualStyleBackColor = True
        '
        'btnTool_type_edit
        '
        Me.btnTool_type_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTool_type_edit.Location = New System.Drawing.Point(627, 611)
        Me.btnTool_type_edit.Name = "btnTool_type_edit"
        Me.btnTool_type_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnTool_type_edit.TabIndex = 5
        Me.btnTool_type_edit.Text = "Edit"
        Me.btnTool_type_edit.UseVisualStyleBackColor = True
        '
        'btnTool_type_delete
        '
        Me.btnTool_type_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTool_type_delete.Enabled = False
        Me.btnTool_type_delete.Location = New System.Drawing.Point(723, 611)
        Me.btnTool_type_delete.Name = "btnTool_type_delete"
        Me.btnTool_type_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnTool_type_delete.TabIndex = 6
        Me.btnTool_type_delete.Text = "Delete"
        Me.btnTool_type_delete.UseVisualStyleBackColor = True
        '
        'btnTool_type_save
        '
        Me.btnTool_type_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTool_type_save.Location = New System.Drawing.Point(819, 611)
        Me.btnTool_type_save.Name = "btnTool_type_save"
        Me.btnTool_type_save.Size = New System.Drawing.Size(90, 25)
        Me.btnTool_type_save.TabIndex = 7
        Me.btnTool_type_save.Text = "Save new"
        Me.btnTool_type_save.UseVisualStyleBackColor = True
        '
        'btnTool_type_cancel
        '
        Me.btnTool_type_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTool_type_cancel.Location = New System.Drawing.Point(915, 611)
        Me.btnTool_type_cancel.Name = "btnTool_type_cancel"
        Me.btnTool_type_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnTool_type_cancel.TabIndex = 8
        Me.btnTool_type_cancel.Text = "Cancel"
        Me.btnTool_type_cancel.UseVisualStyleBackColor = True
        '
        'gpbTool_type
        '
        Me.gpbTool_type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTool_type.Controls.Add(Me.cmbTool_type_mode)
        Me.gpbTool_type.Controls.Add(Me.dgvTool_type)
        Me.gpbTool_type.Controls.Add(Me.txtTool_type)
        Me.gpbTool_type.Controls.Add(Me.lblTool_type_mode)
        Me.gpbTool_type.Controls.Add(Me.lblTool_type_description)
        Me.gpbTool_type.Controls.Add(Me.txtTool_type_description)
        Me.gpbTool_type.Controls.Add(Me.lblTool_type)
        Me.gpbTool_type.Location = New System.Drawing.Point(2, 40)
        Me.gpbTool_type.Name = "gpbTool_type"
        Me.gpbTool_type.Size = New System.Drawing.Size(1003, 563)
        Me.gpbTool_type.TabIndex = 152
        Me.gpbTool_type.TabStop = False
        '
        'cmbTool_type_mode
        '
        Me.cmbTool_type_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTool_type_mode.FormattingEnabled = True
        Me.cmbTool_type_mode.Location = New System.Drawing.Point(250, 67)
        Me.cmbTool_type_mode.Name = "cmbTool_type_mode"
        Me.cmbTool_type_mode.Size = New System.Drawing.Size(230, 21)
        Me.cmbTool_type_mode.TabIndex = 3
        '
        'dgvTool_type
        '
        Me.dgvTool_type.AllowUserToAddRows = False
        Me.dgvTool_type.AllowUserToDeleteRows = False
        Me.dgvTool_type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTool_type.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTool_type.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTool_type.Location = New System.Drawing.Point(3, 110)
        Me.dgvTool_type.MultiSelect = False
        Me.dgvTool_type.Name = "dgvTool_type"
        Me.dgvTool_type.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTool_type.Size = New System.Drawing.Size(997, 447)
        Me.dgvTool_type.TabIndex = 23
        Me.dgvTool_type.TabStop = False
        '
        'txtTool_type
        '
        Me.txtTool_type.Location = New System.Drawing.Point(250, 15)
        Me.txtTool_type.MaxLength = 20
        Me.txtTool_type.Name = "txtTool_type"
        Me.txtTool_type.Size = New System.Drawing.Size(230, 21)
        Me.txtTool_type.TabIndex = 1
        '
        'lblTool_type_mode
        '
        Me.lblTool_type_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_type_mode.Location = New System.Drawing.Point(6, 68)
        Me.lblTool_type_mode.Name = "lblTool_type_mode"
        Me.lblTool_type_mode.Size = New System.Drawing.Size(209, 19)
        Me.lblTool_type_mode.TabIndex = 132
        Me.lblTool_type_mode.Text = "Mode"
        '
        'lblTool_type_description
        '
        Me.lblTool_type_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_type_description.Location = New System.Drawing.Point(6, 42)
        Me.lblTool_type_description.Name = "lblTool_type_description"
        Me.lblTool_type_description.Size = New System.Drawing.Size(210, 23)
        Me.lblTool_type_description.TabIndex = 116
        Me.lblTool_type_description.Text = "Description *"
        '
        'txtTool_type_description
        '
        Me.txtTool_type_description.Location = New System.Drawing.Point(250, 41)
        Me.txtTool_type_description.MaxLength = 50
        Me.txtTool_type_description.Name = "txtTool_type_description"
        Me.txtTool_type_description.Size = New System.Drawing.Size(230, 21)
        Me.txtTool_type_description.TabIndex = 2
        '
        'lblTool_type
        '
        Me.lblTool_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_type.Location = New System.Drawing.Point(6, 16)
        Me.lblTool_type.Name = "lblTool_type"
        Me.lblTool_type.Size = New System.Drawing.Size(235, 19)
        Me.lblTool_type.TabIndex = 86
        Me.lblTool_type.Text = "Tooltype *"
        '
        'gpbTool_type_head
        '
        Me.gpbTool_type_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTool_type_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbTool_type_head.Controls.Add(Me.picTool_type)
        Me.gpbTool_type_head.Controls.Add(Me.lblTool_type_head)
        Me.gpbTool_type_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbTool_type_head.Name = "gpbTool_type_head"
        Me.gpbTool_type_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbTool_type_head.TabIndex = 151
        Me.gpbTool_type_head.TabStop = False
        '
        'picTool_type
        '
        Me.picTool_type.Image = CType(resources.GetObject("picTool_type.Image"), System.Drawing.Image)
        Me.picTool_type.Location = New System.Drawing.Point(5, 9)
        Me.picTool_type.Name = "picTool_type"
        Me.picTool_type.Size = New System.Drawing.Size(24, 25)
        Me.picTool_type.TabIndex = 150
        Me.picTool_type.TabStop = False
        '
        'lblTool_type_head
        '
        Me.lblTool_type_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_type_head.Location = New System.Drawing.Point(34, 10)
        Me.lblTool_type_head.Name = "lblTool_type_head"
        Me.lblTool_type_head.Size = New System.Drawing.Size(460, 20)
        Me.lblTool_type_head.TabIndex = 0
        Me.lblTool_type_head.Text = "Define Tooltypes"
        '
        'tabpTool_inserts
        '
        Me.tabpTool_inserts.Location = New System.Drawing.Point(4, 22)
        Me.tabpTool_inserts.Name = "tabpTool_inserts"
        Me.tabpTool_inserts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTool_inserts.Size = New System.Drawing.Size(999, 637)
        Me.tabpTool_inserts.TabIndex = 35
        Me.tabpTool_inserts.Text = "Tool inserts"
        Me.tabpTool_inserts.UseVisualStyleBackColor = True
        '
        'tabpParts
        '
        Me.tabpParts.Controls.Add(Me.gpbParts)
        Me.tabpParts.Controls.Add(Me.gpbParts_head)
        Me.tabpParts.Location = New System.Drawing.Point(4, 22)
        Me.tabpParts.Name = "tabpParts"
        Me.tabpParts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpParts.Size = New System.Drawing.Size(999, 637)
        Me.tabpParts.TabIndex = 36
        Me.tabpParts.Text = "Parts"
        Me.tabpParts.UseVisualStyleBackColor = True
        '
        'gpbParts
        '
        Me.gpbParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts.Controls.Add(Me.btnParts_update)
        Me.gpbParts.Controls.Add(Me.btnParts_edit)
        Me.gpbParts.Controls.Add(Me.gcParts)
        Me.gpbParts.Controls.Add(Me.btnParts_delete)
        Me.gpbParts.Controls.Add(Me.tabpDefine_parts_header)
        Me.gpbParts.Controls.Add(Me.btnParts_save)
        Me.gpbParts.Controls.Add(Me.btnParts_cancel)
        Me.gpbParts.Location = New System.Drawing.Point(-7, 3)
        Me.gpbParts.Name = "gpbParts"
        Me.gpbParts.Size = New System.Drawing.Size(1003, 631)
        Me.gpbParts.TabIndex = 154
        Me.gpbParts.TabStop = False
        '
        'btnParts_update
        '
        Me.btnParts_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParts_update.Location = New System.Drawing.Point(516, 606)
        Me.btnParts_update.Name = "btnParts_update"
        Me.btnParts_update.Size = New System.Drawing.Size(90, 25)
        Me.btnParts_update.TabIndex = 16
        Me.btnParts_update.Text = "Update"
        Me.btnParts_update.UseVisualStyleBackColor = True
        '
        'btnParts_edit
        '
        Me.btnParts_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParts_edit.Location = New System.Drawing.Point(612, 606)
        Me.btnParts_edit.Name = "btnParts_edit"
        Me.btnParts_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnParts_edit.TabIndex = 17
        Me.btnParts_edit.Text = "Edit"
        Me.btnParts_edit.UseVisualStyleBackColor = True
        '
        'gcParts
        '
        Me.gcParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcParts.Location = New System.Drawing.Point(10, 388)
        Me.gcParts.MainView = Me.gvParts
        Me.gcParts.Name = "gcParts"
        Me.gcParts.Size = New System.Drawing.Size(981, 215)
        Me.gcParts.TabIndex = 182
        Me.gcParts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvParts})
        '
        'gvParts
        '
        Me.gvParts.GridControl = Me.gcParts
        Me.gvParts.Name = "gvParts"
        Me.gvParts.OptionsBehavior.Editable = False
        Me.gvParts.OptionsView.ShowGroupPanel = False
        '
        'btnParts_delete
        '
        Me.btnParts_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParts_delete.Location = New System.Drawing.Point(708, 606)
        Me.btnParts_delete.Name = "btnParts_delete"
        Me.btnParts_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnParts_delete.TabIndex = 18
        Me.btnParts_delete.Text = "Delete"
        Me.btnParts_delete.UseVisualStyleBackColor = True
        '
        'tabpDefine_parts_header
        '
        Me.tabpDefine_parts_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_1)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_2)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_3)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_4)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_5)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_6)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_7)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_8)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_9)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_10)
        Me.tabpDefine_parts_header.Controls.Add(Me.tabpDefine_parts_subpage_11)
        Me.tabpDefine_parts_header.Location = New System.Drawing.Point(6, 19)
        Me.tabpDefine_parts_header.Name = "tabpDefine_parts_header"
        Me.tabpDefine_parts_header.SelectedIndex = 0
        Me.tabpDefine_parts_header.Size = New System.Drawing.Size(985, 369)
        Me.tabpDefine_parts_header.TabIndex = 181
        '
        'tabpDefine_parts_subpage_1
        '
        Me.tabpDefine_parts_subpage_1.Controls.Add(Me.tblParts_1)
        Me.tabpDefine_parts_subpage_1.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_1.Name = "tabpDefine_parts_subpage_1"
        Me.tabpDefine_parts_subpage_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_1.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_1.TabIndex = 0
        Me.tabpDefine_parts_subpage_1.Text = "Partinfo 1"
        Me.tabpDefine_parts_subpage_1.UseVisualStyleBackColor = True
        '
        'tblParts_1
        '
        Me.tblParts_1.ColumnCount = 7
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblParts_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tblParts_1.Controls.Add(Me.seParts_full_scrap_qty, 3, 10)
        Me.tblParts_1.Controls.Add(Me.lblParts_full_scrap_qty, 2, 10)
        Me.tblParts_1.Controls.Add(Me.lblParts_part_no, 0, 0)
        Me.tblParts_1.Controls.Add(Me.seParts_alternative_unit2_recalc_factor, 3, 9)
        Me.tblParts_1.Controls.Add(Me.txtParts_part_no, 1, 0)
        Me.tblParts_1.Controls.Add(Me.lblParts_alternative_unit2_recalc_factor, 2, 9)
        Me.tblParts_1.Controls.Add(Me.seParts_alternative_unit_recalc_factor, 3, 8)
        Me.tblParts_1.Controls.Add(Me.lblParts_part_description, 0, 1)
        Me.tblParts_1.Controls.Add(Me.lblParts_alternative_unit_recalc_factor, 2, 8)
        Me.tblParts_1.Controls.Add(Me.txtParts_part_description, 1, 1)
        Me.tblParts_1.Controls.Add(Me.cmbParts_tool_id, 3, 7)
        Me.tblParts_1.Controls.Add(Me.lblParts_part_type, 0, 2)
        Me.tblParts_1.Controls.Add(Me.lblTool_id, 2, 7)
        Me.tblParts_1.Controls.Add(Me.cmbPart_type, 1, 2)
        Me.tblParts_1.Controls.Add(Me.txtYearly_quantity, 3, 6)
        Me.tblParts_1.Controls.Add(Me.lblParts_machine_id, 0, 3)
        Me.tblParts_1.Controls.Add(Me.lblYearly_quantity, 2, 6)
        Me.tblParts_1.Controls.Add(Me.cmbParts_machine_id, 1, 3)
        Me.tblParts_1.Controls.Add(Me.seParts_man_factor_run, 3, 5)
        Me.tblParts_1.Controls.Add(Me.seParts_man_factor_setup, 3, 4)
        Me.tblParts_1.Controls.Add(Me.lblParts_man_factor_run, 2, 5)
        Me.tblParts_1.Controls.Add(Me.lblParts_op_no, 0, 4)
        Me.tblParts_1.Controls.Add(Me.txtParts_op_no, 1, 4)
        Me.tblParts_1.Controls.Add(Me.lblParts_man_factor_setup, 2, 4)
        Me.tblParts_1.Controls.Add(Me.lblParts_op_name, 0, 5)
        Me.tblParts_1.Controls.Add(Me.txtParts_op_name, 1, 5)
        Me.tblParts_1.Controls.Add(Me.cbxParts_department_value, 3, 3)
        Me.tblParts_1.Controls.Add(Me.lblParts_planned_setup_time, 0, 6)
        Me.tblParts_1.Controls.Add(Me.lblParts_department_header, 2, 3)
        Me.tblParts_1.Controls.Add(Me.txtParts_planned_setup_time, 1, 6)
        Me.tblParts_1.Controls.Add(Me.txtParts_setup_info, 3, 2)
        Me.tblParts_1.Controls.Add(Me.lblParts_planned_unit_time, 0, 7)
        Me.tblParts_1.Controls.Add(Me.lblParts_setup_info, 2, 2)
        Me.tblParts_1.Controls.Add(Me.txtParts_planned_unit_time, 1, 7)
        Me.tblParts_1.Controls.Add(Me.txtParts_capacity_factor, 3, 1)
        Me.tblParts_1.Controls.Add(Me.lblParts_planned_speed, 0, 8)
        Me.tblParts_1.Controls.Add(Me.lblParts_capacity_factor, 2, 1)
        Me.tblParts_1.Controls.Add(Me.txtParts_planned_speed, 1, 8)
        Me.tblParts_1.Controls.Add(Me.lblParts_quantity_per_cycle, 2, 0)
        Me.tblParts_1.Controls.Add(Me.txtParts_quantity_per_cycle, 3, 0)
        Me.tblParts_1.Controls.Add(Me.lblPart_default_unit, 0, 9)
        Me.tblParts_1.Controls.Add(Me.lblPart_alternative_unit1, 4, 8)
        Me.tblParts_1.Controls.Add(Me.lblPart_alternative_unit2, 4, 9)
        Me.tblParts_1.Controls.Add(Me.cmbPart_default_unit, 1, 9)
        Me.tblParts_1.Controls.Add(Me.cmbPart_alternative_unit1, 5, 8)
        Me.tblParts_1.Controls.Add(Me.cmbParts_alternative_unit2, 5, 9)
        Me.tblParts_1.Controls.Add(Me.lblQuantity_per_package, 2, 11)
        Me.tblParts_1.Controls.Add(Me.txtQuantity_per_package, 3, 11)
        Me.tblParts_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblParts_1.Location = New System.Drawing.Point(3, 3)
        Me.tblParts_1.Name = "tblParts_1"
        Me.tblParts_1.RowCount = 12
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblParts_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblParts_1.Size = New System.Drawing.Size(971, 337)
        Me.tblParts_1.TabIndex = 194
        '
        'seParts_full_scrap_qty
        '
        Me.tblParts_1.SetColumnSpan(Me.seParts_full_scrap_qty, 3)
        Me.seParts_full_scrap_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seParts_full_scrap_qty.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seParts_full_scrap_qty.Location = New System.Drawing.Point(696, 253)
        Me.seParts_full_scrap_qty.Name = "seParts_full_scrap_qty"
        Me.seParts_full_scrap_qty.Properties.Appearance.Options.UseTextOptions = True
        Me.seParts_full_scrap_qty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seParts_full_scrap_qty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seParts_full_scrap_qty.Properties.MaxValue = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.seParts_full_scrap_qty.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 524288})
        Me.seParts_full_scrap_qty.Size = New System.Drawing.Size(241, 20)
        Me.seParts_full_scrap_qty.TabIndex = 23
        '
        'lblParts_full_scrap_qty
        '
        Me.lblParts_full_scrap_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_full_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_full_scrap_qty.Location = New System.Drawing.Point(416, 250)
        Me.lblParts_full_scrap_qty.Name = "lblParts_full_scrap_qty"
        Me.lblParts_full_scrap_qty.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_full_scrap_qty.TabIndex = 200
        Me.lblParts_full_scrap_qty.Text = "full scrap qty"
        Me.lblParts_full_scrap_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_part_no
        '
        Me.lblParts_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_part_no.Location = New System.Drawing.Point(3, 0)
        Me.lblParts_part_no.Name = "lblParts_part_no"
        Me.lblParts_part_no.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_part_no.TabIndex = 157
        Me.lblParts_part_no.Text = "Part no *"
        Me.lblParts_part_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'seParts_alternative_unit2_recalc_factor
        '
        Me.seParts_alternative_unit2_recalc_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seParts_alternative_unit2_recalc_factor.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seParts_alternative_unit2_recalc_factor.Location = New System.Drawing.Point(696, 228)
        Me.seParts_alternative_unit2_recalc_factor.Name = "seParts_alternative_unit2_recalc_factor"
        Me.seParts_alternative_unit2_recalc_factor.Properties.Appearance.Options.UseTextOptions = True
        Me.seParts_alternative_unit2_recalc_factor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seParts_alternative_unit2_recalc_factor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seParts_alternative_unit2_recalc_factor.Properties.MaxValue = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.seParts_alternative_unit2_recalc_factor.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 524288})
        Me.seParts_alternative_unit2_recalc_factor.Size = New System.Drawing.Size(70, 20)
        Me.seParts_alternative_unit2_recalc_factor.TabIndex = 21
        '
        'txtParts_part_no
        '
        Me.txtParts_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_part_no.Location = New System.Drawing.Point(283, 3)
        Me.txtParts_part_no.MaxLength = 20
        Me.txtParts_part_no.Name = "txtParts_part_no"
        Me.txtParts_part_no.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_part_no.TabIndex = 1
        '
        'lblParts_alternative_unit2_recalc_factor
        '
        Me.lblParts_alternative_unit2_recalc_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_alternative_unit2_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_alternative_unit2_recalc_factor.Location = New System.Drawing.Point(416, 225)
        Me.lblParts_alternative_unit2_recalc_factor.Name = "lblParts_alternative_unit2_recalc_factor"
        Me.lblParts_alternative_unit2_recalc_factor.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_alternative_unit2_recalc_factor.TabIndex = 193
        Me.lblParts_alternative_unit2_recalc_factor.Text = "alternative unit2 recalc factor"
        Me.lblParts_alternative_unit2_recalc_factor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'seParts_alternative_unit_recalc_factor
        '
        Me.seParts_alternative_unit_recalc_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seParts_alternative_unit_recalc_factor.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seParts_alternative_unit_recalc_factor.Location = New System.Drawing.Point(696, 203)
        Me.seParts_alternative_unit_recalc_factor.Name = "seParts_alternative_unit_recalc_factor"
        Me.seParts_alternative_unit_recalc_factor.Properties.Appearance.Options.UseTextOptions = True
        Me.seParts_alternative_unit_recalc_factor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seParts_alternative_unit_recalc_factor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seParts_alternative_unit_recalc_factor.Properties.MaxValue = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.seParts_alternative_unit_recalc_factor.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 589824})
        Me.seParts_alternative_unit_recalc_factor.Size = New System.Drawing.Size(70, 20)
        Me.seParts_alternative_unit_recalc_factor.TabIndex = 19
        '
        'lblParts_part_description
        '
        Me.lblParts_part_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_part_description.Location = New System.Drawing.Point(3, 25)
        Me.lblParts_part_description.Name = "lblParts_part_description"
        Me.lblParts_part_description.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_part_description.TabIndex = 160
        Me.lblParts_part_description.Text = "Part description *"
        Me.lblParts_part_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_alternative_unit_recalc_factor
        '
        Me.lblParts_alternative_unit_recalc_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_alternative_unit_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_alternative_unit_recalc_factor.Location = New System.Drawing.Point(416, 200)
        Me.lblParts_alternative_unit_recalc_factor.Name = "lblParts_alternative_unit_recalc_factor"
        Me.lblParts_alternative_unit_recalc_factor.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_alternative_unit_recalc_factor.TabIndex = 191
        Me.lblParts_alternative_unit_recalc_factor.Text = "alternative unit recalc factor"
        Me.lblParts_alternative_unit_recalc_factor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_part_description
        '
        Me.txtParts_part_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_part_description.Location = New System.Drawing.Point(283, 28)
        Me.txtParts_part_description.MaxLength = 100
        Me.txtParts_part_description.Name = "txtParts_part_description"
        Me.txtParts_part_description.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_part_description.TabIndex = 2
        '
        'cmbParts_tool_id
        '
        Me.tblParts_1.SetColumnSpan(Me.cmbParts_tool_id, 3)
        Me.cmbParts_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbParts_tool_id.Location = New System.Drawing.Point(696, 178)
        Me.cmbParts_tool_id.Name = "cmbParts_tool_id"
        Me.cmbParts_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbParts_tool_id.Size = New System.Drawing.Size(241, 20)
        Me.cmbParts_tool_id.TabIndex = 18
        '
        'lblParts_part_type
        '
        Me.lblParts_part_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_part_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_part_type.Location = New System.Drawing.Point(3, 50)
        Me.lblParts_part_type.Name = "lblParts_part_type"
        Me.lblParts_part_type.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_part_type.TabIndex = 182
        Me.lblParts_part_type.Text = "Part type"
        Me.lblParts_part_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTool_id
        '
        Me.lblTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_id.Location = New System.Drawing.Point(416, 175)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(274, 25)
        Me.lblTool_id.TabIndex = 188
        Me.lblTool_id.Text = "ToolID"
        Me.lblTool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPart_type
        '
        Me.cmbPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPart_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPart_type.FormattingEnabled = True
        Me.cmbPart_type.Location = New System.Drawing.Point(283, 53)
        Me.cmbPart_type.Name = "cmbPart_type"
        Me.cmbPart_type.Size = New System.Drawing.Size(127, 21)
        Me.cmbPart_type.TabIndex = 3
        '
        'txtYearly_quantity
        '
        Me.tblParts_1.SetColumnSpan(Me.txtYearly_quantity, 3)
        Me.txtYearly_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtYearly_quantity.Location = New System.Drawing.Point(696, 153)
        Me.txtYearly_quantity.MaxLength = 20
        Me.txtYearly_quantity.Name = "txtYearly_quantity"
        Me.txtYearly_quantity.Size = New System.Drawing.Size(241, 21)
        Me.txtYearly_quantity.TabIndex = 17
        '
        'lblParts_machine_id
        '
        Me.lblParts_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_machine_id.Location = New System.Drawing.Point(3, 75)
        Me.lblParts_machine_id.Name = "lblParts_machine_id"
        Me.lblParts_machine_id.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_machine_id.TabIndex = 176
        Me.lblParts_machine_id.Text = "Machine id"
        Me.lblParts_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYearly_quantity
        '
        Me.lblYearly_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblYearly_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYearly_quantity.Location = New System.Drawing.Point(416, 150)
        Me.lblYearly_quantity.Name = "lblYearly_quantity"
        Me.lblYearly_quantity.Size = New System.Drawing.Size(274, 25)
        Me.lblYearly_quantity.TabIndex = 186
        Me.lblYearly_quantity.Text = "Yearly quantity"
        Me.lblYearly_quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbParts_machine_id
        '
        Me.cmbParts_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbParts_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParts_machine_id.FormattingEnabled = True
        Me.cmbParts_machine_id.Location = New System.Drawing.Point(283, 78)
        Me.cmbParts_machine_id.Name = "cmbParts_machine_id"
        Me.cmbParts_machine_id.Size = New System.Drawing.Size(127, 21)
        Me.cmbParts_machine_id.TabIndex = 4
        '
        'seParts_man_factor_run
        '
        Me.tblParts_1.SetColumnSpan(Me.seParts_man_factor_run, 3)
        Me.seParts_man_factor_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seParts_man_factor_run.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seParts_man_factor_run.Location = New System.Drawing.Point(696, 128)
        Me.seParts_man_factor_run.Name = "seParts_man_factor_run"
        Me.seParts_man_factor_run.Properties.Appearance.Options.UseTextOptions = True
        Me.seParts_man_factor_run.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seParts_man_factor_run.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seParts_man_factor_run.Properties.MaxValue = New Decimal(New Integer() {1569325055, 23283064, 0, 0})
        Me.seParts_man_factor_run.Size = New System.Drawing.Size(241, 20)
        Me.seParts_man_factor_run.TabIndex = 16
        '
        'seParts_man_factor_setup
        '
        Me.tblParts_1.SetColumnSpan(Me.seParts_man_factor_setup, 3)
        Me.seParts_man_factor_setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seParts_man_factor_setup.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seParts_man_factor_setup.Location = New System.Drawing.Point(696, 103)
        Me.seParts_man_factor_setup.Name = "seParts_man_factor_setup"
        Me.seParts_man_factor_setup.Properties.Appearance.Options.UseTextOptions = True
        Me.seParts_man_factor_setup.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.seParts_man_factor_setup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seParts_man_factor_setup.Properties.MaxValue = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.seParts_man_factor_setup.Size = New System.Drawing.Size(241, 20)
        Me.seParts_man_factor_setup.TabIndex = 15
        '
        'lblParts_man_factor_run
        '
        Me.lblParts_man_factor_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_man_factor_run.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_man_factor_run.Location = New System.Drawing.Point(416, 125)
        Me.lblParts_man_factor_run.Name = "lblParts_man_factor_run"
        Me.lblParts_man_factor_run.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_man_factor_run.TabIndex = 183
        Me.lblParts_man_factor_run.Text = "Man factor run"
        Me.lblParts_man_factor_run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_op_no
        '
        Me.lblParts_op_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_op_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_op_no.Location = New System.Drawing.Point(3, 100)
        Me.lblParts_op_no.Name = "lblParts_op_no"
        Me.lblParts_op_no.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_op_no.TabIndex = 162
        Me.lblParts_op_no.Text = "Op no *"
        Me.lblParts_op_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_op_no
        '
        Me.txtParts_op_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_op_no.Location = New System.Drawing.Point(283, 103)
        Me.txtParts_op_no.MaxLength = 20
        Me.txtParts_op_no.Name = "txtParts_op_no"
        Me.txtParts_op_no.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_op_no.TabIndex = 5
        '
        'lblParts_man_factor_setup
        '
        Me.lblParts_man_factor_setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_man_factor_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_man_factor_setup.Location = New System.Drawing.Point(416, 100)
        Me.lblParts_man_factor_setup.Name = "lblParts_man_factor_setup"
        Me.lblParts_man_factor_setup.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_man_factor_setup.TabIndex = 184
        Me.lblParts_man_factor_setup.Text = "Man factor setuo"
        Me.lblParts_man_factor_setup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_op_name
        '
        Me.lblParts_op_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_op_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_op_name.Location = New System.Drawing.Point(3, 125)
        Me.lblParts_op_name.Name = "lblParts_op_name"
        Me.lblParts_op_name.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_op_name.TabIndex = 164
        Me.lblParts_op_name.Text = "Op name *"
        Me.lblParts_op_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_op_name
        '
        Me.txtParts_op_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_op_name.Location = New System.Drawing.Point(283, 128)
        Me.txtParts_op_name.MaxLength = 20
        Me.txtParts_op_name.Name = "txtParts_op_name"
        Me.txtParts_op_name.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_op_name.TabIndex = 6
        '
        'cbxParts_department_value
        '
        Me.tblParts_1.SetColumnSpan(Me.cbxParts_department_value, 3)
        Me.cbxParts_department_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxParts_department_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxParts_department_value.FormattingEnabled = True
        Me.cbxParts_department_value.Location = New System.Drawing.Point(696, 78)
        Me.cbxParts_department_value.Name = "cbxParts_department_value"
        Me.cbxParts_department_value.Size = New System.Drawing.Size(241, 21)
        Me.cbxParts_department_value.TabIndex = 14
        '
        'lblParts_planned_setup_time
        '
        Me.lblParts_planned_setup_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_planned_setup_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_planned_setup_time.Location = New System.Drawing.Point(3, 150)
        Me.lblParts_planned_setup_time.Name = "lblParts_planned_setup_time"
        Me.lblParts_planned_setup_time.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_planned_setup_time.TabIndex = 166
        Me.lblParts_planned_setup_time.Text = "Planned setup time *"
        Me.lblParts_planned_setup_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_department_header
        '
        Me.lblParts_department_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_department_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_department_header.Location = New System.Drawing.Point(416, 75)
        Me.lblParts_department_header.Name = "lblParts_department_header"
        Me.lblParts_department_header.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_department_header.TabIndex = 180
        Me.lblParts_department_header.Text = "Department"
        Me.lblParts_department_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_planned_setup_time
        '
        Me.txtParts_planned_setup_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_planned_setup_time.Location = New System.Drawing.Point(283, 153)
        Me.txtParts_planned_setup_time.MaxLength = 20
        Me.txtParts_planned_setup_time.Name = "txtParts_planned_setup_time"
        Me.txtParts_planned_setup_time.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_planned_setup_time.TabIndex = 7
        '
        'txtParts_setup_info
        '
        Me.tblParts_1.SetColumnSpan(Me.txtParts_setup_info, 3)
        Me.txtParts_setup_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_setup_info.Location = New System.Drawing.Point(696, 53)
        Me.txtParts_setup_info.MaxLength = 20
        Me.txtParts_setup_info.Name = "txtParts_setup_info"
        Me.txtParts_setup_info.Size = New System.Drawing.Size(241, 21)
        Me.txtParts_setup_info.TabIndex = 13
        '
        'lblParts_planned_unit_time
        '
        Me.lblParts_planned_unit_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_planned_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_planned_unit_time.Location = New System.Drawing.Point(3, 175)
        Me.lblParts_planned_unit_time.Name = "lblParts_planned_unit_time"
        Me.lblParts_planned_unit_time.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_planned_unit_time.TabIndex = 168
        Me.lblParts_planned_unit_time.Text = "Planned unit time *"
        Me.lblParts_planned_unit_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_setup_info
        '
        Me.lblParts_setup_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_setup_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_setup_info.Location = New System.Drawing.Point(416, 50)
        Me.lblParts_setup_info.Name = "lblParts_setup_info"
        Me.lblParts_setup_info.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_setup_info.TabIndex = 178
        Me.lblParts_setup_info.Text = "Setup info"
        Me.lblParts_setup_info.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_planned_unit_time
        '
        Me.txtParts_planned_unit_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_planned_unit_time.Location = New System.Drawing.Point(283, 178)
        Me.txtParts_planned_unit_time.MaxLength = 20
        Me.txtParts_planned_unit_time.Name = "txtParts_planned_unit_time"
        Me.txtParts_planned_unit_time.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_planned_unit_time.TabIndex = 8
        '
        'txtParts_capacity_factor
        '
        Me.tblParts_1.SetColumnSpan(Me.txtParts_capacity_factor, 3)
        Me.txtParts_capacity_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_capacity_factor.Location = New System.Drawing.Point(696, 28)
        Me.txtParts_capacity_factor.MaxLength = 20
        Me.txtParts_capacity_factor.Name = "txtParts_capacity_factor"
        Me.txtParts_capacity_factor.Size = New System.Drawing.Size(241, 21)
        Me.txtParts_capacity_factor.TabIndex = 12
        '
        'lblParts_planned_speed
        '
        Me.lblParts_planned_speed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_planned_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_planned_speed.Location = New System.Drawing.Point(3, 200)
        Me.lblParts_planned_speed.Name = "lblParts_planned_speed"
        Me.lblParts_planned_speed.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_planned_speed.TabIndex = 170
        Me.lblParts_planned_speed.Text = "Planned speed *"
        Me.lblParts_planned_speed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblParts_capacity_factor
        '
        Me.lblParts_capacity_factor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_capacity_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_capacity_factor.Location = New System.Drawing.Point(416, 25)
        Me.lblParts_capacity_factor.Name = "lblParts_capacity_factor"
        Me.lblParts_capacity_factor.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_capacity_factor.TabIndex = 174
        Me.lblParts_capacity_factor.Text = "Capacity factor *"
        Me.lblParts_capacity_factor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_planned_speed
        '
        Me.txtParts_planned_speed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_planned_speed.Location = New System.Drawing.Point(283, 203)
        Me.txtParts_planned_speed.MaxLength = 20
        Me.txtParts_planned_speed.Name = "txtParts_planned_speed"
        Me.txtParts_planned_speed.Size = New System.Drawing.Size(127, 21)
        Me.txtParts_planned_speed.TabIndex = 9
        '
        'lblParts_quantity_per_cycle
        '
        Me.lblParts_quantity_per_cycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParts_quantity_per_cycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_quantity_per_cycle.Location = New System.Drawing.Point(416, 0)
        Me.lblParts_quantity_per_cycle.Name = "lblParts_quantity_per_cycle"
        Me.lblParts_quantity_per_cycle.Size = New System.Drawing.Size(274, 25)
        Me.lblParts_quantity_per_cycle.TabIndex = 172
        Me.lblParts_quantity_per_cycle.Text = "Quantity per cycle *"
        Me.lblParts_quantity_per_cycle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParts_quantity_per_cycle
        '
        Me.tblParts_1.SetColumnSpan(Me.txtParts_quantity_per_cycle, 3)
        Me.txtParts_quantity_per_cycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtParts_quantity_per_cycle.Location = New System.Drawing.Point(696, 3)
        Me.txtParts_quantity_per_cycle.MaxLength = 20
        Me.txtParts_quantity_per_cycle.Name = "txtParts_quantity_per_cycle"
        Me.txtParts_quantity_per_cycle.Size = New System.Drawing.Size(241, 21)
        Me.txtParts_quantity_per_cycle.TabIndex = 11
        '
        'lblPart_default_unit
        '
        Me.lblPart_default_unit.AutoSize = True
        Me.lblPart_default_unit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_default_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblPart_default_unit.Location = New System.Drawing.Point(3, 225)
        Me.lblPart_default_unit.Name = "lblPart_default_unit"
        Me.lblPart_default_unit.Size = New System.Drawing.Size(274, 25)
        Me.lblPart_default_unit.TabIndex = 194
        Me.lblPart_default_unit.Text = "Default unit"
        Me.lblPart_default_unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_alternative_unit1
        '
        Me.lblPart_alternative_unit1.AutoSize = True
        Me.lblPart_alternative_unit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_alternative_unit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblPart_alternative_unit1.Location = New System.Drawing.Point(772, 200)
        Me.lblPart_alternative_unit1.Name = "lblPart_alternative_unit1"
        Me.lblPart_alternative_unit1.Size = New System.Drawing.Size(70, 25)
        Me.lblPart_alternative_unit1.TabIndex = 195
        Me.lblPart_alternative_unit1.Text = "Alternative unit 1"
        Me.lblPart_alternative_unit1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_alternative_unit2
        '
        Me.lblPart_alternative_unit2.AutoSize = True
        Me.lblPart_alternative_unit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_alternative_unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblPart_alternative_unit2.Location = New System.Drawing.Point(772, 225)
        Me.lblPart_alternative_unit2.Name = "lblPart_alternative_unit2"
        Me.lblPart_alternative_unit2.Size = New System.Drawing.Size(70, 25)
        Me.lblPart_alternative_unit2.TabIndex = 196
        Me.lblPart_alternative_unit2.Text = "Alternative unit 2"
        Me.lblPart_alternative_unit2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPart_default_unit
        '
        Me.cmbPart_default_unit.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
