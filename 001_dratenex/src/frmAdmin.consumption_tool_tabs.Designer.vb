Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: De volgende procedure is vereist voor de Windows Form-ontwerper
    'Het kan worden gewijzigd met behulp van de Windows Form-ontwerper.  
    'Gebruik niet de code-editor om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.btnCabin_delete.Text = "Delete"
        Me.btnCabin_delete.UseVisualStyleBackColor = True
        '
        'btnCabin_save
        '
        Me.btnCabin_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCabin_save.Location = New System.Drawing.Point(818, 609)
        Me.btnCabin_save.Name = "btnCabin_save"
        Me.btnCabin_save.Size = New System.Drawing.Size(90, 25)
        Me.btnCabin_save.TabIndex = 9
        Me.btnCabin_save.Text = "Save new"
        Me.btnCabin_save.UseVisualStyleBackColor = True
        '
        'btnCabin_cancel
        '
        Me.btnCabin_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCabin_cancel.Location = New System.Drawing.Point(914, 609)
        Me.btnCabin_cancel.Name = "btnCabin_cancel"
        Me.btnCabin_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCabin_cancel.TabIndex = 10
        Me.btnCabin_cancel.Text = "Cancel"
        Me.btnCabin_cancel.UseVisualStyleBackColor = True
        '
        'gpbCabin
        '
        Me.gpbCabin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCabin.Controls.Add(Me.lblCabin_application)
        Me.gpbCabin.Controls.Add(Me.txtCabin_application)
        Me.gpbCabin.Controls.Add(Me.lblCabin_port)
        Me.gpbCabin.Controls.Add(Me.txtCabin_port)
        Me.gpbCabin.Controls.Add(Me.lblCabin_server_id)
        Me.gpbCabin.Controls.Add(Me.txtCabin_server_id)
        Me.gpbCabin.Controls.Add(Me.dgvCabin)
        Me.gpbCabin.Controls.Add(Me.txtCabin_id)
        Me.gpbCabin.Controls.Add(Me.lblCabin_description)
        Me.gpbCabin.Controls.Add(Me.txtCabin_description)
        Me.gpbCabin.Controls.Add(Me.lblCabin_id)
        Me.gpbCabin.Location = New System.Drawing.Point(1, 40)
        Me.gpbCabin.Name = "gpbCabin"
        Me.gpbCabin.Size = New System.Drawing.Size(1003, 563)
        Me.gpbCabin.TabIndex = 157
        Me.gpbCabin.TabStop = False
        '
        'lblCabin_application
        '
        Me.lblCabin_application.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_application.Location = New System.Drawing.Point(6, 120)
        Me.lblCabin_application.Name = "lblCabin_application"
        Me.lblCabin_application.Size = New System.Drawing.Size(210, 23)
        Me.lblCabin_application.TabIndex = 122
        Me.lblCabin_application.Text = "Application"
        '
        'txtCabin_application
        '
        Me.txtCabin_application.Location = New System.Drawing.Point(250, 119)
        Me.txtCabin_application.MaxLength = 50
        Me.txtCabin_application.Name = "txtCabin_application"
        Me.txtCabin_application.Size = New System.Drawing.Size(230, 21)
        Me.txtCabin_application.TabIndex = 5
        '
        'lblCabin_port
        '
        Me.lblCabin_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_port.Location = New System.Drawing.Point(6, 94)
        Me.lblCabin_port.Name = "lblCabin_port"
        Me.lblCabin_port.Size = New System.Drawing.Size(210, 23)
        Me.lblCabin_port.TabIndex = 120
        Me.lblCabin_port.Text = "Port"
        '
        'txtCabin_port
        '
        Me.txtCabin_port.Location = New System.Drawing.Point(250, 93)
        Me.txtCabin_port.MaxLength = 50
        Me.txtCabin_port.Name = "txtCabin_port"
        Me.txtCabin_port.Size = New System.Drawing.Size(230, 21)
        Me.txtCabin_port.TabIndex = 4
        '
        'lblCabin_server_id
        '
        Me.lblCabin_server_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_server_id.Location = New System.Drawing.Point(6, 68)
        Me.lblCabin_server_id.Name = "lblCabin_server_id"
        Me.lblCabin_server_id.Size = New System.Drawing.Size(210, 23)
        Me.lblCabin_server_id.TabIndex = 118
        Me.lblCabin_server_id.Text = "Server"
        '
        'txtCabin_server_id
        '
        Me.txtCabin_server_id.Location = New System.Drawing.Point(250, 67)
        Me.txtCabin_server_id.MaxLength = 50
        Me.txtCabin_server_id.Name = "txtCabin_server_id"
        Me.txtCabin_server_id.Size = New System.Drawing.Size(230, 21)
        Me.txtCabin_server_id.TabIndex = 3
        '
        'dgvCabin
        '
        Me.dgvCabin.AllowUserToAddRows = False
        Me.dgvCabin.AllowUserToDeleteRows = False
        Me.dgvCabin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCabin.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCabin.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCabin.Location = New System.Drawing.Point(3, 146)
        Me.dgvCabin.MultiSelect = False
        Me.dgvCabin.Name = "dgvCabin"
        Me.dgvCabin.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCabin.Size = New System.Drawing.Size(997, 411)
        Me.dgvCabin.TabIndex = 23
        Me.dgvCabin.TabStop = False
        '
        'txtCabin_id
        '
        Me.txtCabin_id.Location = New System.Drawing.Point(250, 15)
        Me.txtCabin_id.MaxLength = 10
        Me.txtCabin_id.Name = "txtCabin_id"
        Me.txtCabin_id.Size = New System.Drawing.Size(230, 21)
        Me.txtCabin_id.TabIndex = 1
        '
        'lblCabin_description
        '
        Me.lblCabin_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_description.Location = New System.Drawing.Point(6, 42)
        Me.lblCabin_description.Name = "lblCabin_description"
        Me.lblCabin_description.Size = New System.Drawing.Size(210, 23)
        Me.lblCabin_description.TabIndex = 116
        Me.lblCabin_description.Text = "Description *"
        '
        'txtCabin_description
        '
        Me.txtCabin_description.Location = New System.Drawing.Point(250, 41)
        Me.txtCabin_description.MaxLength = 50
        Me.txtCabin_description.Name = "txtCabin_description"
        Me.txtCabin_description.Size = New System.Drawing.Size(230, 21)
        Me.txtCabin_description.TabIndex = 2
        '
        'lblCabin_id
        '
        Me.lblCabin_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_id.Location = New System.Drawing.Point(6, 16)
        Me.lblCabin_id.Name = "lblCabin_id"
        Me.lblCabin_id.Size = New System.Drawing.Size(235, 19)
        Me.lblCabin_id.TabIndex = 86
        Me.lblCabin_id.Text = "Cabin ID *"
        '
        'gpbCabin_head
        '
        Me.gpbCabin_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCabin_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCabin_head.Controls.Add(Me.picCabin)
        Me.gpbCabin_head.Controls.Add(Me.lblCabin_head)
        Me.gpbCabin_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbCabin_head.Name = "gpbCabin_head"
        Me.gpbCabin_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCabin_head.TabIndex = 156
        Me.gpbCabin_head.TabStop = False
        '
        'picCabin
        '
        Me.picCabin.Image = CType(resources.GetObject("picCabin.Image"), System.Drawing.Image)
        Me.picCabin.Location = New System.Drawing.Point(5, 9)
        Me.picCabin.Name = "picCabin"
        Me.picCabin.Size = New System.Drawing.Size(24, 25)
        Me.picCabin.TabIndex = 150
        Me.picCabin.TabStop = False
        '
        'lblCabin_head
        '
        Me.lblCabin_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCabin_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCabin_head.Name = "lblCabin_head"
        Me.lblCabin_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCabin_head.TabIndex = 0
        Me.lblCabin_head.Text = "Define consumptiontool cabins"
        '
        'tabpConsumption_tool
        '
        Me.tabpConsumption_tool.Controls.Add(Me.btnConsumption_tool_update)
        Me.tabpConsumption_tool.Controls.Add(Me.btnConsumption_tool_edit)
        Me.tabpConsumption_tool.Controls.Add(Me.btnConsumption_tool_delete)
        Me.tabpConsumption_tool.Controls.Add(Me.btnConsumption_tool_save)
        Me.tabpConsumption_tool.Controls.Add(Me.btnConsumption_tool_cancel)
        Me.tabpConsumption_tool.Controls.Add(Me.gpbConsumption_tool)
        Me.tabpConsumption_tool.Controls.Add(Me.gpbConsumption_tool_head)
        Me.tabpConsumption_tool.Location = New System.Drawing.Point(4, 22)
        Me.tabpConsumption_tool.Name = "tabpConsumption_tool"
        Me.tabpConsumption_tool.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpConsumption_tool.Size = New System.Drawing.Size(999, 637)
        Me.tabpConsumption_tool.TabIndex = 62
        Me.tabpConsumption_tool.Text = "Consumption tool"
        Me.tabpConsumption_tool.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_update
        '
        Me.btnConsumption_tool_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_update.Location = New System.Drawing.Point(531, 609)
        Me.btnConsumption_tool_update.Name = "btnConsumption_tool_update"
        Me.btnConsumption_tool_update.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_update.TabIndex = 8
        Me.btnConsumption_tool_update.Text = "Update"
        Me.btnConsumption_tool_update.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_edit
        '
        Me.btnConsumption_tool_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnConsumption_tool_edit.Name = "btnConsumption_tool_edit"
        Me.btnConsumption_tool_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_edit.TabIndex = 9
        Me.btnConsumption_tool_edit.Text = "Edit"
        Me.btnConsumption_tool_edit.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_delete
        '
        Me.btnConsumption_tool_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnConsumption_tool_delete.Name = "btnConsumption_tool_delete"
        Me.btnConsumption_tool_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_delete.TabIndex = 10
        Me.btnConsumption_tool_delete.Text = "Delete"
        Me.btnConsumption_tool_delete.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_save
        '
        Me.btnConsumption_tool_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_save.Location = New System.Drawing.Point(819, 609)
        Me.btnConsumption_tool_save.Name = "btnConsumption_tool_save"
        Me.btnConsumption_tool_save.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_save.TabIndex = 11
        Me.btnConsumption_tool_save.Text = "Save new"
        Me.btnConsumption_tool_save.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_cancel
        '
        Me.btnConsumption_tool_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnConsumption_tool_cancel.Name = "btnConsumption_tool_cancel"
        Me.btnConsumption_tool_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_cancel.TabIndex = 12
        Me.btnConsumption_tool_cancel.Text = "Cancel"
        Me.btnConsumption_tool_cancel.UseVisualStyleBackColor = True
        '
        'gpbConsumption_tool
        '
        Me.gpbConsumption_tool.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool.Controls.Add(Me.cmbConsumption_tool_group)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_storage)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_storage)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_supplier_name)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_supplier_name)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_supplier_id)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_supplier_id)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_cost)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_cost)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_group)
        Me.gpbConsumption_tool.Controls.Add(Me.dgvConsumption_tool)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_id)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_description)
        Me.gpbConsumption_tool.Controls.Add(Me.txtConsumption_tool_description)
        Me.gpbConsumption_tool.Controls.Add(Me.lblConsumption_tool_id)
        Me.gpbConsumption_tool.Location = New System.Drawing.Point(2, 40)
        Me.gpbConsumption_tool.Name = "gpbConsumption_tool"
        Me.gpbConsumption_tool.Size = New System.Drawing.Size(1003, 563)
        Me.gpbConsumption_tool.TabIndex = 158
        Me.gpbConsumption_tool.TabStop = False
        '
        'cmbConsumption_tool_group
        '
        Me.cmbConsumption_tool_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_group.FormattingEnabled = True
        Me.cmbConsumption_tool_group.Location = New System.Drawing.Point(250, 67)
        Me.cmbConsumption_tool_group.Name = "cmbConsumption_tool_group"
        Me.cmbConsumption_tool_group.Size = New System.Drawing.Size(230, 21)
        Me.cmbConsumption_tool_group.TabIndex = 3
        '
        'lblConsumption_tool_storage
        '
        Me.lblConsumption_tool_storage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_storage.Location = New System.Drawing.Point(6, 173)
        Me.lblConsumption_tool_storage.Name = "lblConsumption_tool_storage"
        Me.lblConsumption_tool_storage.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_storage.TabIndex = 126
        Me.lblConsumption_tool_storage.Text = "Storage"
        '
        'txtConsumption_tool_storage
        '
        Me.txtConsumption_tool_storage.Location = New System.Drawing.Point(250, 172)
        Me.txtConsumption_tool_storage.MaxLength = 50
        Me.txtConsumption_tool_storage.Name = "txtConsumption_tool_storage"
        Me.txtConsumption_tool_storage.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_storage.TabIndex = 7
        '
        'lblConsumption_tool_supplier_name
        '
        Me.lblConsumption_tool_supplier_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_supplier_name.Location = New System.Drawing.Point(6, 147)
        Me.lblConsumption_tool_supplier_name.Name = "lblConsumption_tool_supplier_name"
        Me.lblConsumption_tool_supplier_name.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_supplier_name.TabIndex = 124
        Me.lblConsumption_tool_supplier_name.Text = "Supplier name"
        '
        'txtConsumption_tool_supplier_name
        '
        Me.txtConsumption_tool_supplier_name.Location = New System.Drawing.Point(250, 146)
        Me.txtConsumption_tool_supplier_name.MaxLength = 50
        Me.txtConsumption_tool_supplier_name.Name = "txtConsumption_tool_supplier_name"
        Me.txtConsumption_tool_supplier_name.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_supplier_name.TabIndex = 6
        '
        'lblConsumption_tool_supplier_id
        '
        Me.lblConsumption_tool_supplier_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_supplier_id.Location = New System.Drawing.Point(6, 121)
        Me.lblConsumption_tool_supplier_id.Name = "lblConsumption_tool_supplier_id"
        Me.lblConsumption_tool_supplier_id.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_supplier_id.TabIndex = 122
        Me.lblConsumption_tool_supplier_id.Text = "Supplier ID"
        '
        'txtConsumption_tool_supplier_id
        '
        Me.txtConsumption_tool_supplier_id.Location = New System.Drawing.Point(250, 120)
        Me.txtConsumption_tool_supplier_id.MaxLength = 50
        Me.txtConsumption_tool_supplier_id.Name = "txtConsumption_tool_supplier_id"
        Me.txtConsumption_tool_supplier_id.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_supplier_id.TabIndex = 5
        '
        'lblConsumption_tool_cost
        '
        Me.lblConsumption_tool_cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_cost.Location = New System.Drawing.Point(6, 95)
        Me.lblConsumption_tool_cost.Name = "lblConsumption_tool_cost"
        Me.lblConsumption_tool_cost.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_cost.TabIndex = 120
        Me.lblConsumption_tool_cost.Text = "Cost"
        '
        'txtConsumption_tool_cost
        '
        Me.txtConsumption_tool_cost.Location = New System.Drawing.Point(250, 94)
        Me.txtConsumption_tool_cost.MaxLength = 50
        Me.txtConsumption_tool_cost.Name = "txtConsumption_tool_cost"
        Me.txtConsumption_tool_cost.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_cost.TabIndex = 4
        '
        'lblConsumption_tool_group
        '
        Me.lblConsumption_tool_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_group.Location = New System.Drawing.Point(6, 68)
        Me.lblConsumption_tool_group.Name = "lblConsumption_tool_group"
        Me.lblConsumption_tool_group.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_group.TabIndex = 118
        Me.lblConsumption_tool_group.Text = "Group"
        '
        'dgvConsumption_tool
        '
        Me.dgvConsumption_tool.AllowUserToAddRows = False
        Me.dgvConsumption_tool.AllowUserToDeleteRows = False
        Me.dgvConsumption_tool.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvConsumption_tool.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvConsumption_tool.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvConsumption_tool.Location = New System.Drawing.Point(3, 264)
        Me.dgvConsumption_tool.MultiSelect = False
        Me.dgvConsumption_tool.Name = "dgvConsumption_tool"
        Me.dgvConsumption_tool.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvConsumption_tool.Size = New System.Drawing.Size(997, 293)
        Me.dgvConsumption_tool.TabIndex = 23
        Me.dgvConsumption_tool.TabStop = False
        '
        'txtConsumption_tool_id
        '
        Me.txtConsumption_tool_id.Location = New System.Drawing.Point(250, 15)
        Me.txtConsumption_tool_id.MaxLength = 30
        Me.txtConsumption_tool_id.Name = "txtConsumption_tool_id"
        Me.txtConsumption_tool_id.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_id.TabIndex = 1
        '
        'lblConsumption_tool_description
        '
        Me.lblConsumption_tool_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_description.Location = New System.Drawing.Point(6, 42)
        Me.lblConsumption_tool_description.Name = "lblConsumption_tool_description"
        Me.lblConsumption_tool_description.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_description.TabIndex = 116
        Me.lblConsumption_tool_description.Text = "Description *"
        '
        'txtConsumption_tool_description
        '
        Me.txtConsumption_tool_description.Location = New System.Drawing.Point(250, 41)
        Me.txtConsumption_tool_description.MaxLength = 50
        Me.txtConsumption_tool_description.Name = "txtConsumption_tool_description"
        Me.txtConsumption_tool_description.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_description.TabIndex = 2
        '
        'lblConsumption_tool_id
        '
        Me.lblConsumption_tool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_id.Location = New System.Drawing.Point(6, 16)
        Me.lblConsumption_tool_id.Name = "lblConsumption_tool_id"
        Me.lblConsumption_tool_id.Size = New System.Drawing.Size(235, 19)
        Me.lblConsumption_tool_id.TabIndex = 86
        Me.lblConsumption_tool_id.Text = "Tool ID *"
        '
        'gpbConsumption_tool_head
        '
        Me.gpbConsumption_tool_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_head.Controls.Add(Me.picConsumption_tool)
        Me.gpbConsumption_tool_head.Controls.Add(Me.lblConsumption_tool_head)
        Me.gpbConsumption_tool_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbConsumption_tool_head.Name = "gpbConsumption_tool_head"
        Me.gpbConsumption_tool_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbConsumption_tool_head.TabIndex = 157
        Me.gpbConsumption_tool_head.TabStop = False
        '
        'picConsumption_tool
        '
        Me.picConsumption_tool.Image = CType(resources.GetObject("picConsumption_tool.Image"), System.Drawing.Image)
        Me.picConsumption_tool.Location = New System.Drawing.Point(5, 9)
        Me.picConsumption_tool.Name = "picConsumption_tool"
        Me.picConsumption_tool.Size = New System.Drawing.Size(24, 25)
        Me.picConsumption_tool.TabIndex = 150
        Me.picConsumption_tool.TabStop = False
        '
        'lblConsumption_tool_head
        '
        Me.lblConsumption_tool_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_head.Location = New System.Drawing.Point(34, 10)
        Me.lblConsumption_tool_head.Name = "lblConsumption_tool_head"
        Me.lblConsumption_tool_head.Size = New System.Drawing.Size(460, 20)
        Me.lblConsumption_tool_head.TabIndex = 0
        Me.lblConsumption_tool_head.Text = "Define consumptiontool"
        '
        'tabpConsumption_tool_group
        '
        Me.tabpConsumption_tool_group.Controls.Add(Me.btnConsumption_tool_group_update)
        Me.tabpConsumption_tool_group.Controls.Add(Me.btnConsumption_tool_group_edit)
        Me.tabpConsumption_tool_group.Controls.Add(Me.btnConsumption_tool_group_delete)
        Me.tabpConsumption_tool_group.Controls.Add(Me.btnConsumption_tool_group_save)
        Me.tabpConsumption_tool_group.Controls.Add(Me.btnConsumption_tool_group_cancel)
        Me.tabpConsumption_tool_group.Controls.Add(Me.gpbConsumption_tool_group)
        Me.tabpConsumption_tool_group.Controls.Add(Me.gpbConsumption_tool_group_head)
        Me.tabpConsumption_tool_group.Location = New System.Drawing.Point(4, 22)
        Me.tabpConsumption_tool_group.Name = "tabpConsumption_tool_group"
        Me.tabpConsumption_tool_group.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpConsumption_tool_group.Size = New System.Drawing.Size(999, 637)
        Me.tabpConsumption_tool_group.TabIndex = 63
        Me.tabpConsumption_tool_group.Text = "Consumptiontool group"
        Me.tabpConsumption_tool_group.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_group_update
        '
        Me.btnConsumption_tool_group_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_group_update.Location = New System.Drawing.Point(531, 609)
        Me.btnConsumption_tool_group_update.Name = "btnConsumption_tool_group_update"
        Me.btnConsumption_tool_group_update.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_group_update.TabIndex = 3
        Me.btnConsumption_tool_group_update.Text = "Update"
        Me.btnConsumption_tool_group_update.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_group_edit
        '
        Me.btnConsumption_tool_group_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_group_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnConsumption_tool_group_edit.Name = "btnConsumption_tool_group_edit"
        Me.btnConsumption_tool_group_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_group_edit.TabIndex = 4
        Me.btnConsumption_tool_group_edit.Text = "Edit"
        Me.btnConsumption_tool_group_edit.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_group_delete
        '
        Me.btnConsumption_tool_group_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_group_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnConsumption_tool_group_delete.Name = "btnConsumption_tool_group_delete"
        Me.btnConsumption_tool_group_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_group_delete.TabIndex = 5
        Me.btnConsumption_tool_group_delete.Text = "Delete"
        Me.btnConsumption_tool_group_delete.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_group_save
        '
        Me.btnConsumption_tool_group_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_group_save.Location = New System.Drawing.Point(819, 609)
        Me.btnConsumption_tool_group_save.Name = "btnConsumption_tool_group_save"
        Me.btnConsumption_tool_group_save.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_group_save.TabIndex = 6
        Me.btnConsumption_tool_group_save.Text = "Save new"
        Me.btnConsumption_tool_group_save.UseVisualStyleBackColor = True
        '
        'btnConsumption_tool_group_cancel
        '
        Me.btnConsumption_tool_group_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_group_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnConsumption_tool_group_cancel.Name = "btnConsumption_tool_group_cancel"
        Me.btnConsumption_tool_group_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_group_cancel.TabIndex = 7
        Me.btnConsumption_tool_group_cancel.Text = "Cancel"
        Me.btnConsumption_tool_group_cancel.UseVisualStyleBackColor = True
        '
        'gpbConsumption_tool_group
        '
        Me.gpbConsumption_tool_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_group.Controls.Add(Me.dgvConsumption_tool_group)
        Me.gpbConsumption_tool_group.Controls.Add(Me.txtConsumption_tool_group_id)
        Me.gpbConsumption_tool_group.Controls.Add(Me.lblConsumption_tool_group_description)
        Me.gpbConsumption_tool_group.Controls.Add(Me.txtConsumption_tool_group_description)
        Me.gpbConsumption_tool_group.Controls.Add(Me.lblConsumption_tool_group_id)
        Me.gpbConsumption_tool_group.Location = New System.Drawing.Point(2, 40)
        Me.gpbConsumption_tool_group.Name = "gpbConsumption_tool_group"
        Me.gpbConsumption_tool_group.Size = New System.Drawing.Size(1003, 563)
        Me.gpbConsumption_tool_group.TabIndex = 159
        Me.gpbConsumption_tool_group.TabStop = False
        '
        'dgvConsumption_tool_group
        '
        Me.dgvConsumption_tool_group.AllowUserToAddRows = False
        Me.dgvConsumption_tool_group.AllowUserToDeleteRows = False
        Me.dgvConsumption_tool_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvConsumption_tool_group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvConsumption_tool_group.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvConsumption_tool_group.Location = New System.Drawing.Point(3, 264)
        Me.dgvConsumption_tool_group.MultiSelect = False
        Me.dgvConsumption_tool_group.Name = "dgvConsumption_tool_group"
        Me.dgvConsumption_tool_group.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvConsumption_tool_group.Size = New System.Drawing.Size(997, 293)
        Me.dgvConsumption_tool_group.TabIndex = 23
        Me.dgvConsumption_tool_group.TabStop = False
        '
        'txtConsumption_tool_group_id
        '
        Me.txtConsumption_tool_group_id.Location = New System.Drawing.Point(250, 15)
        Me.txtConsumption_tool_group_id.MaxLength = 10
        Me.txtConsumption_tool_group_id.Name = "txtConsumption_tool_group_id"
        Me.txtConsumption_tool_group_id.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_group_id.TabIndex = 1
        '
        'lblConsumption_tool_group_description
        '
        Me.lblConsumption_tool_group_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_group_description.Location = New System.Drawing.Point(6, 42)
        Me.lblConsumption_tool_group_description.Name = "lblConsumption_tool_group_description"
        Me.lblConsumption_tool_group_description.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_group_description.TabIndex = 116
        Me.lblConsumption_tool_group_description.Text = "Description *"
        '
        'txtConsumption_tool_group_description
        '
        Me.txtConsumption_tool_group_description.Location = New System.Drawing.Point(250, 41)
        Me.txtConsumption_tool_group_description.MaxLength = 50
        Me.txtConsumption_tool_group_description.Name = "txtConsumption_tool_group_description"
        Me.txtConsumption_tool_group_description.Size = New System.Drawing.Size(230, 21)
        Me.txtConsumption_tool_group_description.TabIndex = 2
        '
        'lblConsumption_tool_group_id
        '
        Me.lblConsumption_tool_group_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_group_id.Location = New System.Drawing.Point(6, 16)
        Me.lblConsumption_tool_group_id.Name = "lblConsumption_tool_group_id"
        Me.lblConsumption_tool_group_id.Size = New System.Drawing.Size(235, 19)
        Me.lblConsumption_tool_group_id.TabIndex = 86
        Me.lblConsumption_tool_group_id.Text = "Tool ID *"
        '
        'gpbConsumption_tool_group_head
        '
        Me.gpbConsumption_tool_group_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_group_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_group_head.Controls.Add(Me.picConsumption_tool_group)
        Me.gpbConsumption_tool_group_head.Controls.Add(Me.lblConsumption_tool_group_head)
        Me.gpbConsumption_tool_group_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbConsumption_tool_group_head.Name = "gpbConsumption_tool_group_head"
        Me.gpbConsumption_tool_group_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbConsumption_tool_group_head.TabIndex = 158
        Me.gpbConsumption_tool_group_head.TabStop = False
        '
        'picConsumption_tool_group
        '
        Me.picConsumption_tool_group.Image = CType(resources.GetObject("picConsumption_tool_group.Image"), System.Drawing.Image)
        Me.picConsumption_tool_group.Location = New System.Drawing.Point(5, 9)
        Me.picConsumption_tool_group.Name = "picConsumption_tool_group"
        Me.picConsumption_tool_group.Size = New System.Drawing.Size(24, 25)
        Me.picConsumption_tool_group.TabIndex = 150
        Me.picConsumption_tool_group.TabStop = False
        '
        'lblConsumption_tool_group_head
        '
        Me.lblConsumption_tool_group_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_group_head.Location = New System.Drawing.Point(34, 10)
        Me.lblConsumption_tool_group_head.Name = "lblConsumption_tool_group_head"
        Me.lblConsumption_tool_group_head.Size = New System.Drawing.Size(460, 20)
        Me.lblConsumption_tool_group_head.TabIndex = 0
        Me.lblConsumption_tool_group_head.Text = "Define consumptiontoolgroups"
        '
        'tabpConsumption_tool_combination
        '
        Me.tabpConsumption_tool_combination.Controls.Add(Me.gpbConsumption_tool_combination_machine_part)
        Me.tabpConsumption_tool_combination.Controls.Add(Me.gpbConsumption_tool_combination_head2)
        Me.tabpConsumption_tool_combination.Controls.Add(Me.gpbConsumption_tool_combination)
        Me.tabpConsumption_tool_combination.Controls.Add(Me.gpbConsumption_tool_combination_head)
        Me.tabpConsumption_tool_combination.Location = New System.Drawing.Point(4, 22)
        Me.tabpConsumption_tool_combination.Name = "tabpConsumption_tool_combination"
        Me.tabpConsumption_tool_combination.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpConsumption_tool_combination.Size = New System.Drawing.Size(999, 637)
        Me.tabpConsumption_tool_combination.TabIndex = 64
        Me.tabpConsumption_tool_combination.Text = "Consumptiontool combination"
        Me.tabpConsumption_tool_combination.UseVisualStyleBackColor = True
        '
        'gpbConsumption_tool_combination_machine_part
        '
        Me.gpbConsumption_tool_combination_machine_part.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_combination_machine_part.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_ups)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.cmbConsumption_tool_combination_machine_part_setup2)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.cmbConsumption_tool_combination_machine_part_setup3)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.cmbConsumption_tool_combination_machine_part_setup4)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.cmbConsumption_tool_combination_machine_part_setup1)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_magasin_facing_length)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_choice4)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_choice3)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_choice2)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_choice1)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_dimension4)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_dimension3)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_dimension2)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_dimension1)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_ejectors4)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_ejectors3)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_ejectors2)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_ejectors)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_dimension)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_ejectors1)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_magasin_facing_length)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_setup)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.txtConsumption_tool_combination_machine_part_magasin_part_length)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.btnConsumption_tool_combination_machine_part_update)
        Me.gpbConsumption_tool_combination_machine_part.Controls.Add(Me.lblConsumption_tool_combination_machine_part_magasin_part_length)
        Me.gpbConsumption_tool_combination_machine_part.Location = New System.Drawing.Point(1, 72)
        Me.gpbConsumption_tool_combination_machine_part.Name = "gpbConsumption_tool_combination_machine_part"
        Me.gpbConsumption_tool_combination_machine_part.Size = New System.Drawing.Size(1002, 144)
        Me.gpbConsumption_tool_combination_machine_part.TabIndex = 162
        Me.gpbConsumption_tool_combination_machine_part.TabStop = False
        Me.gpbConsumption_tool_combination_machine_part.Text = "Consumption tool machine part"
        '
        'lblConsumption_tool_combination_machine_part_ups
        '
        Me.lblConsumption_tool_combination_machine_part_ups.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_ups.Location = New System.Drawing.Point(2, 12)
        Me.lblConsumption_tool_combination_machine_part_ups.Name = "lblConsumption_tool_combination_machine_part_ups"
        Me.lblConsumption_tool_combination_machine_part_ups.Size = New System.Drawing.Size(37, 19)
        Me.lblConsumption_tool_combination_machine_part_ups.TabIndex = 183
        Me.lblConsumption_tool_combination_machine_part_ups.Text = "Ups"
        '
        'cmbConsumption_tool_combination_machine_part_setup2
        '
        Me.cmbConsumption_tool_combination_machine_part_setup2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_machine_part_setup2.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_machine_part_setup2.Location = New System.Drawing.Point(204, 60)
        Me.cmbConsumption_tool_combination_machine_part_setup2.Name = "cmbConsumption_tool_combination_machine_part_setup2"
        Me.cmbConsumption_tool_combination_machine_part_setup2.Size = New System.Drawing.Size(92, 21)
        Me.cmbConsumption_tool_combination_machine_part_setup2.TabIndex = 16
        '
        'cmbConsumption_tool_combination_machine_part_setup3
        '
        Me.cmbConsumption_tool_combination_machine_part_setup3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_machine_part_setup3.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_machine_part_setup3.Location = New System.Drawing.Point(204, 86)
        Me.cmbConsumption_tool_combination_machine_part_setup3.Name = "cmbConsumption_tool_combination_machine_part_setup3"
        Me.cmbConsumption_tool_combination_machine_part_setup3.Size = New System.Drawing.Size(92, 21)
        Me.cmbConsumption_tool_combination_machine_part_setup3.TabIndex = 17
        '
        'cmbConsumption_tool_combination_machine_part_setup4
        '
        Me.cmbConsumption_tool_combination_machine_part_setup4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_machine_part_setup4.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_machine_part_setup4.Location = New System.Drawing.Point(204, 113)
        Me.cmbConsumption_tool_combination_machine_part_setup4.Name = "cmbConsumption_tool_combination_machine_part_setup4"
        Me.cmbConsumption_tool_combination_machine_part_setup4.Size = New System.Drawing.Size(92, 21)
        Me.cmbConsumption_tool_combination_machine_part_setup4.TabIndex = 18
        '
        'cmbConsumption_tool_combination_machine_part_setup1
        '
        Me.cmbConsumption_tool_combination_machine_part_setup1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_machine_part_setup1.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_machine_part_setup1.Location = New System.Drawing.Point(204, 35)
        Me.cmbConsumption_tool_combination_machine_part_setup1.Name = "cmbConsumption_tool_combination_machine_part_setup1"
        Me.cmbConsumption_tool_combination_machine_part_setup1.Size = New System.Drawing.Size(92, 21)
        Me.cmbConsumption_tool_combination_machine_part_setup1.TabIndex = 15
        '
        'txtConsumption_tool_combination_machine_part_magasin_facing_length
        '
        Me.txtConsumption_tool_combination_machine_part_magasin_facing_length.Location = New System.Drawing.Point(321, 83)
        Me.txtConsumption_tool_combination_machine_part_magasin_facing_length.MaxLength = 10
        Me.txtConsumption_tool_combination_machine_part_magasin_facing_length.Name = "txtConsumption_tool_combination_machine_part_magasin_facing_length"
        Me.txtConsumption_tool_combination_machine_part_magasin_facing_length.Size = New System.Drawing.Size(167, 21)
        Me.txtConsumption_tool_combination_machine_part_magasin_facing_length.TabIndex = 21
        '
        'lblConsumption_tool_combination_machine_part_choice4
        '
        Me.lblConsumption_tool_combination_machine_part_choice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_choice4.Location = New System.Drawing.Point(11, 113)
        Me.lblConsumption_tool_combination_machine_part_choice4.Name = "lblConsumption_tool_combination_machine_part_choice4"
        Me.lblConsumption_tool_combination_machine_part_choice4.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_machine_part_choice4.TabIndex = 182
        Me.lblConsumption_tool_combination_machine_part_choice4.Text = "4"
        '
        'lblConsumption_tool_combination_machine_part_choice3
        '
        Me.lblConsumption_tool_combination_machine_part_choice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_choice3.Location = New System.Drawing.Point(11, 86)
        Me.lblConsumption_tool_combination_machine_part_choice3.Name = "lblConsumption_tool_combination_machine_part_choice3"
        Me.lblConsumption_tool_combination_machine_part_choice3.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_machine_part_choice3.TabIndex = 181
        Me.lblConsumption_tool_combination_machine_part_choice3.Text = "3"
        '
        'lblConsumption_tool_combination_machine_part_choice2
        '
        Me.lblConsumption_tool_combination_machine_part_choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_choice2.Location = New System.Drawing.Point(11, 61)
        Me.lblConsumption_tool_combination_machine_part_choice2.Name = "lblConsumption_tool_combination_machine_part_choice2"
        Me.lblConsumption_tool_combination_machine_part_choice2.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_machine_part_choice2.TabIndex = 180
        Me.lblConsumption_tool_combination_machine_part_choice2.Text = "2"
        '
        'lblConsumption_tool_combination_machine_part_choice1
        '
        Me.lblConsumption_tool_combination_machine_part_choice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_choice1.Location = New System.Drawing.Point(11, 35)
        Me.lblConsumption_tool_combination_machine_part_choice1.Name = "lblConsumption_tool_combination_machine_part_choice1"
        Me.lblConsumption_tool_combination_machine_part_choice1.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_machine_part_choice1.TabIndex = 179
        Me.lblConsumption_tool_combination_machine_part_choice1.Text = "1"
        '
        'txtConsumption_tool_combination_machine_part_dimension4
        '
        Me.txtConsumption_tool_combination_machine_part_dimension4.Location = New System.Drawing.Point(41, 112)
        Me.txtConsumption_tool_combination_machine_part_dimension4.MaxLength = 20
        Me.txtConsumption_tool_combination_machine_part_dimension4.Name = "txtConsumption_tool_combination_machine_part_dimension4"
        Me.txtConsumption_tool_combination_machine_part_dimension4.Size = New System.Drawing.Size(82, 21)
        Me.txtConsumption_tool_combination_machine_part_dimension4.TabIndex = 8
        '
        'txtConsumption_tool_combination_machine_part_dimension3
        '
        Me.txtConsumption_tool_combination_machine_part_dimension3.Location = New System.Drawing.Point(41, 86)
        Me.txtConsumption_tool_combination_machine_part_dimension3.MaxLength = 20
        Me.txtConsumption_tool_combination_machine_part_dimension3.Name = "txtConsumption_tool_combination_machine_part_dimension3"
        Me.txtConsumption_tool_combination_machine_part_dimension3.Size = New System.Drawing.Size(82, 21)
        Me.txtConsumption_tool_combination_machine_part_dimension3.TabIndex = 7
        '
        'txtConsumption_tool_combination_machine_part_dimension2
        '
        Me.txtConsumption_tool_combination_machine_part_dimension2.Location = New System.Drawing.Point(41, 60)
        Me.txtConsumption_tool_combination_machine_part_dimension2.MaxLength = 20
        Me.txtConsumption_tool_combination_machine_part_dimension2.Name = "txtConsumption_tool_combination_machine_part_dimension2"
        Me.txtConsumption_tool_combination_machine_part_dimension2.Size = New System.Drawing.Size(82, 21)
        Me.txtConsumption_tool_combination_machine_part_dimension2.TabIndex = 6
        '
        'txtConsumption_tool_combination_machine_part_dimension1
        '
        Me.txtConsumption_tool_combination_machine_part_dimension1.Location = New System.Drawing.Point(41, 35)
        Me.txtConsumption_tool_combination_machine_part_dimension1.MaxLength = 20
        Me.txtConsumption_tool_combination_machine_part_dimension1.Name = "txtConsumption_tool_combination_machine_part_dimension1"
        Me.txtConsumption_tool_combination_machine_part_dimension1.Size = New System.Drawing.Size(82, 21)
        Me.txtConsumption_tool_combination_machine_part_dimension1.TabIndex = 5
        '
        'txtConsumption_tool_combination_machine_part_ejectors4
        '
        Me.txtConsumption_tool_combination_machine_part_ejectors4.Location = New System.Drawing.Point(129, 113)
        Me.txtConsumption_tool_combination_machine_part_ejectors4.MaxLength = 4
        Me.txtConsumption_tool_combination_machine_part_ejectors4.Name = "txtConsumption_tool_combination_machine_part_ejectors4"
        Me.txtConsumption_tool_combination_machine_part_ejectors4.Size = New System.Drawing.Size(69, 21)
        Me.txtConsumption_tool_combination_machine_part_ejectors4.TabIndex = 13
        '
        'txtConsumption_tool_combination_machine_part_ejectors3
        '
        Me.txtConsumption_tool_combination_machine_part_ejectors3.Location = New System.Drawing.Point(129, 87)
        Me.txtConsumption_tool_combination_machine_part_ejectors3.MaxLength = 4
        Me.txtConsumption_tool_combination_machine_part_ejectors3.Name = "txtConsumption_tool_combination_machine_part_ejectors3"
        Me.txtConsumption_tool_combination_machine_part_ejectors3.Size = New System.Drawing.Size(69, 21)
        Me.txtConsumption_tool_combination_machine_part_ejectors3.TabIndex = 12
        '
        'txtConsumption_tool_combination_machine_part_ejectors2
        '
        Me.txtConsumption_tool_combination_machine_part_ejectors2.Location = New System.Drawing.Point(129, 61)
        Me.txtConsumption_tool_combination_machine_part_ejectors2.MaxLength = 4
        Me.txtConsumption_tool_combination_machine_part_ejectors2.Name = "txtConsumption_tool_combination_machine_part_ejectors2"
        Me.txtConsumption_tool_combination_machine_part_ejectors2.Size = New System.Drawing.Size(69, 21)
        Me.txtConsumption_tool_combination_machine_part_ejectors2.TabIndex = 11
        '
        'lblConsumption_tool_combination_machine_part_ejectors
        '
        Me.lblConsumption_tool_combination_machine_part_ejectors.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_ejectors.Location = New System.Drawing.Point(126, 12)
        Me.lblConsumption_tool_combination_machine_part_ejectors.Name = "lblConsumption_tool_combination_machine_part_ejectors"
        Me.lblConsumption_tool_combination_machine_part_ejectors.Size = New System.Drawing.Size(60, 19)
        Me.lblConsumption_tool_combination_machine_part_ejectors.TabIndex = 164
        Me.lblConsumption_tool_combination_machine_part_ejectors.Text = "Ejectors"
        '
        'lblConsumption_tool_combination_machine_part_dimension
        '
        Me.lblConsumption_tool_combination_machine_part_dimension.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_dimension.Location = New System.Drawing.Point(38, 12)
        Me.lblConsumption_tool_combination_machine_part_dimension.Name = "lblConsumption_tool_combination_machine_part_dimension"
        Me.lblConsumption_tool_combination_machine_part_dimension.Size = New System.Drawing.Size(85, 19)
        Me.lblConsumption_tool_combination_machine_part_dimension.TabIndex = 163
        Me.lblConsumption_tool_combination_machine_part_dimension.Text = "Dimension"
        '
        'txtConsumption_tool_combination_machine_part_ejectors1
        '
        Me.txtConsumption_tool_combination_machine_part_ejectors1.Location = New System.Drawing.Point(129, 35)
        Me.txtConsumption_tool_combination_machine_part_ejectors1.MaxLength = 4
        Me.txtConsumption_tool_combination_machine_part_ejectors1.Name = "txtConsumption_tool_combination_machine_part_ejectors1"
        Me.txtConsumption_tool_combination_machine_part_ejectors1.Size = New System.Drawing.Size(69, 21)
        Me.txtConsumption_tool_combination_machine_part_ejectors1.TabIndex = 10
        '
        'lblConsumption_tool_combination_machine_part_magasin_facing_length
        '
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.Location = New System.Drawing.Point(318, 61)
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.Name = "lblConsumption_tool_combination_machine_part_magasin_facing_length"
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.Size = New System.Drawing.Size(170, 19)
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.TabIndex = 161
        Me.lblConsumption_tool_combination_machine_part_magasin_facing_length.Text = "Magasin facing length"
        '
        'lblConsumption_tool_combination_machine_part_setup
        '
        Me.lblConsumption_tool_combination_machine_part_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_setup.Location = New System.Drawing.Point(201, 13)
        Me.lblConsumption_tool_combination_machine_part_setup.Name = "lblConsumption_tool_combination_machine_part_setup"
        Me.lblConsumption_tool_combination_machine_part_setup.Size = New System.Drawing.Size(95, 19)
        Me.lblConsumption_tool_combination_machine_part_setup.TabIndex = 86
        Me.lblConsumption_tool_combination_machine_part_setup.Text = "Setup"
        '
        'txtConsumption_tool_combination_machine_part_magasin_part_length
        '
        Me.txtConsumption_tool_combination_machine_part_magasin_part_length.Location = New System.Drawing.Point(321, 34)
        Me.txtConsumption_tool_combination_machine_part_magasin_part_length.MaxLength = 10
        Me.txtConsumption_tool_combination_machine_part_magasin_part_length.Name = "txtConsumption_tool_combination_machine_part_magasin_part_length"
        Me.txtConsumption_tool_combination_machine_part_magasin_part_length.Size = New System.Drawing.Size(167, 21)
        Me.txtConsumption_tool_combination_machine_part_magasin_part_length.TabIndex = 20
        '
        'btnConsumption_tool_combination_machine_part_update
        '
        Me.btnConsumption_tool_combination_machine_part_update.Location = New System.Drawing.Point(906, 80)
        Me.btnConsumption_tool_combination_machine_part_update.Name = "btnConsumption_tool_combination_machine_part_update"
        Me.btnConsumption_tool_combination_machine_part_update.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_machine_part_update.TabIndex = 22
        Me.btnConsumption_tool_combination_machine_part_update.Text = "Update"
        Me.btnConsumption_tool_combination_machine_part_update.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_machine_part_magasin_part_length
        '
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.Location = New System.Drawing.Point(318, 12)
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.Name = "lblConsumption_tool_combination_machine_part_magasin_part_length"
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.Size = New System.Drawing.Size(170, 19)
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.TabIndex = 159
        Me.lblConsumption_tool_combination_machine_part_magasin_part_length.Text = "Magasin part length"
        '
        'gpbConsumption_tool_combination_head2
        '
        Me.gpbConsumption_tool_combination_head2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_combination_head2.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.txtConsumption_tool_combination_op_number)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.lblConsumption_tool_combination_op_number)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.cmbConsumption_tool_combination_machine_id)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.lblConsumption_tool_combination_machine_id)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.txtConsumption_tool_combination_part_no)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.btnConsumption_tool_combination_show)
        Me.gpbConsumption_tool_combination_head2.Controls.Add(Me.lblConsumption_tool_combination_part_no)
        Me.gpbConsumption_tool_combination_head2.Location = New System.Drawing.Point(1, 37)
        Me.gpbConsumption_tool_combination_head2.Name = "gpbConsumption_tool_combination_head2"
        Me.gpbConsumption_tool_combination_head2.Size = New System.Drawing.Size(1002, 35)
        Me.gpbConsumption_tool_combination_head2.TabIndex = 161
        Me.gpbConsumption_tool_combination_head2.TabStop = False
        '
        'txtConsumption_tool_combination_op_number
        '
        Me.txtConsumption_tool_combination_op_number.Location = New System.Drawing.Point(815, 10)
        Me.txtConsumption_tool_combination_op_number.MaxLength = 10
        Me.txtConsumption_tool_combination_op_number.Name = "txtConsumption_tool_combination_op_number"
        Me.txtConsumption_tool_combination_op_number.Size = New System.Drawing.Size(67, 21)
        Me.txtConsumption_tool_combination_op_number.TabIndex = 3
        '
        'lblConsumption_tool_combination_op_number
        '
        Me.lblConsumption_tool_combination_op_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_op_number.Location = New System.Drawing.Point(687, 11)
        Me.lblConsumption_tool_combination_op_number.Name = "lblConsumption_tool_combination_op_number"
        Me.lblConsumption_tool_combination_op_number.Size = New System.Drawing.Size(122, 19)
        Me.lblConsumption_tool_combination_op_number.TabIndex = 161
        Me.lblConsumption_tool_combination_op_number.Text = "Op number"
        '
        'cmbConsumption_tool_combination_machine_id
        '
        Me.cmbConsumption_tool_combination_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_machine_id.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_machine_id.Location = New System.Drawing.Point(163, 10)
        Me.cmbConsumption_tool_combination_machine_id.Name = "cmbConsumption_tool_combination_machine_id"
        Me.cmbConsumption_tool_combination_machine_id.Size = New System.Drawing.Size(183, 21)
        Me.cmbConsumption_tool_combination_machine_id.TabIndex = 1
        '
        'lblConsumption_tool_combination_machine_id
        '
        Me.lblConsumption_tool_combination_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_machine_id.Location = New System.Drawing.Point(6, 11)
        Me.lblConsumption_tool_combination_machine_id.Name = "lblConsumption_tool_combination_machine_id"
        Me.lblConsumption_tool_combination_machine_id.Size = New System.Drawing.Size(151, 19)
        Me.lblConsumption_tool_combination_machine_id.TabIndex = 86
        Me.lblConsumption_tool_combination_machine_id.Text = "Machine id *"
        '
        'txtConsumption_tool_combination_part_no
        '
        Me.txtConsumption_tool_combination_part_no.Location = New System.Drawing.Point(514, 10)
        Me.txtConsumption_tool_combination_part_no.MaxLength = 50
        Me.txtConsumption_tool_combination_part_no.Name = "txtConsumption_tool_combination_part_no"
        Me.txtConsumption_tool_combination_part_no.Size = New System.Drawing.Size(167, 21)
        Me.txtConsumption_tool_combination_part_no.TabIndex = 2
        '
        'btnConsumption_tool_combination_show
        '
        Me.btnConsumption_tool_combination_show.Location = New System.Drawing.Point(906, 7)
        Me.btnConsumption_tool_combination_show.Name = "btnConsumption_tool_combination_show"
        Me.btnConsumption_tool_combination_show.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_show.TabIndex = 4
        Me.btnConsumption_tool_combination_show.Text = "Show"
        Me.btnConsumption_tool_combination_show.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_part_no
        '
        Me.lblConsumption_tool_combination_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_part_no.Location = New System.Drawing.Point(352, 11)
        Me.lblConsumption_tool_combination_part_no.Name = "lblConsumption_tool_combination_part_no"
        Me.lblConsumption_tool_combination_part_no.Size = New System.Drawing.Size(156, 19)
        Me.lblConsumption_tool_combination_part_no.TabIndex = 159
        Me.lblConsumption_tool_combination_part_no.Text = "Part no *"
        '
        'gpbConsumption_tool_combination
        '
        Me.gpbConsumption_tool_combination.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_radie5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_radie4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_radie3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_radie2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_radie1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_radie)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_cut_position5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_cut_position4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_cut_position3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_cut_position2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_cut_position1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_cut_position)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_type5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_type4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_type3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_type2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_type1)
    End Sub

End Class
