Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.txtDocumentviewer_folder.Location = New System.Drawing.Point(250, 41)
        Me.txtDocumentviewer_folder.MaxLength = 50
        Me.txtDocumentviewer_folder.Name = "txtDocumentviewer_folder"
        Me.txtDocumentviewer_folder.Size = New System.Drawing.Size(230, 21)
        Me.txtDocumentviewer_folder.TabIndex = 2
        '
        'lblDocumentviewer_type
        '
        Me.lblDocumentviewer_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentviewer_type.Location = New System.Drawing.Point(6, 16)
        Me.lblDocumentviewer_type.Name = "lblDocumentviewer_type"
        Me.lblDocumentviewer_type.Size = New System.Drawing.Size(235, 19)
        Me.lblDocumentviewer_type.TabIndex = 86
        Me.lblDocumentviewer_type.Text = "Document type *"
        '
        'gpbDocumentviewer_head
        '
        Me.gpbDocumentviewer_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDocumentviewer_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDocumentviewer_head.Controls.Add(Me.picDocumentviewer)
        Me.gpbDocumentviewer_head.Controls.Add(Me.lblDocumentviewer)
        Me.gpbDocumentviewer_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbDocumentviewer_head.Name = "gpbDocumentviewer_head"
        Me.gpbDocumentviewer_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDocumentviewer_head.TabIndex = 74
        Me.gpbDocumentviewer_head.TabStop = False
        '
        'picDocumentviewer
        '
        Me.picDocumentviewer.Image = CType(resources.GetObject("picDocumentviewer.Image"), System.Drawing.Image)
        Me.picDocumentviewer.Location = New System.Drawing.Point(8, 8)
        Me.picDocumentviewer.Name = "picDocumentviewer"
        Me.picDocumentviewer.Size = New System.Drawing.Size(24, 25)
        Me.picDocumentviewer.TabIndex = 1
        Me.picDocumentviewer.TabStop = False
        '
        'lblDocumentviewer
        '
        Me.lblDocumentviewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentviewer.Location = New System.Drawing.Point(34, 10)
        Me.lblDocumentviewer.Name = "lblDocumentviewer"
        Me.lblDocumentviewer.Size = New System.Drawing.Size(460, 20)
        Me.lblDocumentviewer.TabIndex = 0
        Me.lblDocumentviewer.Text = "Define Documentviewer"
        '
        'tabpDocument_groups
        '
        Me.tabpDocument_groups.Controls.Add(Me.btnDocument_groups_update)
        Me.tabpDocument_groups.Controls.Add(Me.gpbDocument_groups)
        Me.tabpDocument_groups.Controls.Add(Me.btnDocument_groups_edit)
        Me.tabpDocument_groups.Controls.Add(Me.btnDocument_groups_delete)
        Me.tabpDocument_groups.Controls.Add(Me.btnDocument_groups_cancel)
        Me.tabpDocument_groups.Controls.Add(Me.btnDocument_groups_save)
        Me.tabpDocument_groups.Controls.Add(Me.gpbDocument_groups_head)
        Me.tabpDocument_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocument_groups.Name = "tabpDocument_groups"
        Me.tabpDocument_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDocument_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpDocument_groups.TabIndex = 49
        Me.tabpDocument_groups.Text = "Document groups"
        Me.tabpDocument_groups.UseVisualStyleBackColor = True
        '
        'btnDocument_groups_update
        '
        Me.btnDocument_groups_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocument_groups_update.Location = New System.Drawing.Point(531, 609)
        Me.btnDocument_groups_update.Name = "btnDocument_groups_update"
        Me.btnDocument_groups_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDocument_groups_update.TabIndex = 5
        Me.btnDocument_groups_update.Text = "Update"
        Me.btnDocument_groups_update.UseVisualStyleBackColor = True
        '
        'gpbDocument_groups
        '
        Me.gpbDocument_groups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDocument_groups.Controls.Add(Me.dgvDocument_groups)
        Me.gpbDocument_groups.Controls.Add(Me.lblDocument_groups_note)
        Me.gpbDocument_groups.Controls.Add(Me.txtDocument_groups_note)
        Me.gpbDocument_groups.Controls.Add(Me.lblDocument_groups_view_order)
        Me.gpbDocument_groups.Controls.Add(Me.txtDocument_groups_view_order)
        Me.gpbDocument_groups.Controls.Add(Me.txtDocument_groups_id)
        Me.gpbDocument_groups.Controls.Add(Me.lblDocument_groups_description)
        Me.gpbDocument_groups.Controls.Add(Me.txtDocument_groups_description)
        Me.gpbDocument_groups.Controls.Add(Me.lblDocument_groups_id)
        Me.gpbDocument_groups.Location = New System.Drawing.Point(2, 40)
        Me.gpbDocument_groups.Name = "gpbDocument_groups"
        Me.gpbDocument_groups.Size = New System.Drawing.Size(1003, 563)
        Me.gpbDocument_groups.TabIndex = 159
        Me.gpbDocument_groups.TabStop = False
        '
        'dgvDocument_groups
        '
        Me.dgvDocument_groups.AllowUserToAddRows = False
        Me.dgvDocument_groups.AllowUserToDeleteRows = False
        Me.dgvDocument_groups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDocument_groups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDocument_groups.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDocument_groups.Location = New System.Drawing.Point(3, 139)
        Me.dgvDocument_groups.MultiSelect = False
        Me.dgvDocument_groups.Name = "dgvDocument_groups"
        Me.dgvDocument_groups.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDocument_groups.Size = New System.Drawing.Size(997, 418)
        Me.dgvDocument_groups.TabIndex = 125
        Me.dgvDocument_groups.TabStop = False
        '
        'lblDocument_groups_note
        '
        Me.lblDocument_groups_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocument_groups_note.Location = New System.Drawing.Point(9, 98)
        Me.lblDocument_groups_note.Name = "lblDocument_groups_note"
        Me.lblDocument_groups_note.Size = New System.Drawing.Size(210, 23)
        Me.lblDocument_groups_note.TabIndex = 124
        Me.lblDocument_groups_note.Text = "Note *"
        '
        'txtDocument_groups_note
        '
        Me.txtDocument_groups_note.Location = New System.Drawing.Point(253, 97)
        Me.txtDocument_groups_note.MaxLength = 50
        Me.txtDocument_groups_note.Name = "txtDocument_groups_note"
        Me.txtDocument_groups_note.Size = New System.Drawing.Size(230, 21)
        Me.txtDocument_groups_note.TabIndex = 123
        '
        'lblDocument_groups_view_order
        '
        Me.lblDocument_groups_view_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocument_groups_view_order.Location = New System.Drawing.Point(9, 72)
        Me.lblDocument_groups_view_order.Name = "lblDocument_groups_view_order"
        Me.lblDocument_groups_view_order.Size = New System.Drawing.Size(210, 23)
        Me.lblDocument_groups_view_order.TabIndex = 122
        Me.lblDocument_groups_view_order.Text = "Vieworder *"
        '
        'txtDocument_groups_view_order
        '
        Me.txtDocument_groups_view_order.Location = New System.Drawing.Point(253, 71)
        Me.txtDocument_groups_view_order.MaxLength = 50
        Me.txtDocument_groups_view_order.Name = "txtDocument_groups_view_order"
        Me.txtDocument_groups_view_order.Size = New System.Drawing.Size(230, 21)
        Me.txtDocument_groups_view_order.TabIndex = 121
        '
        'txtDocument_groups_id
        '
        Me.txtDocument_groups_id.Location = New System.Drawing.Point(253, 19)
        Me.txtDocument_groups_id.MaxLength = 20
        Me.txtDocument_groups_id.Name = "txtDocument_groups_id"
        Me.txtDocument_groups_id.Size = New System.Drawing.Size(230, 21)
        Me.txtDocument_groups_id.TabIndex = 117
        '
        'lblDocument_groups_description
        '
        Me.lblDocument_groups_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocument_groups_description.Location = New System.Drawing.Point(9, 46)
        Me.lblDocument_groups_description.Name = "lblDocument_groups_description"
        Me.lblDocument_groups_description.Size = New System.Drawing.Size(210, 23)
        Me.lblDocument_groups_description.TabIndex = 120
        Me.lblDocument_groups_description.Text = "Description *"
        '
        'txtDocument_groups_description
        '
        Me.txtDocument_groups_description.Location = New System.Drawing.Point(253, 45)
        Me.txtDocument_groups_description.MaxLength = 50
        Me.txtDocument_groups_description.Name = "txtDocument_groups_description"
        Me.txtDocument_groups_description.Size = New System.Drawing.Size(230, 21)
        Me.txtDocument_groups_description.TabIndex = 118
        '
        'lblDocument_groups_id
        '
        Me.lblDocument_groups_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocument_groups_id.Location = New System.Drawing.Point(9, 20)
        Me.lblDocument_groups_id.Name = "lblDocument_groups_id"
        Me.lblDocument_groups_id.Size = New System.Drawing.Size(235, 19)
        Me.lblDocument_groups_id.TabIndex = 119
        Me.lblDocument_groups_id.Text = "Group ID *"
        '
        'btnDocument_groups_edit
        '
        Me.btnDocument_groups_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocument_groups_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnDocument_groups_edit.Name = "btnDocument_groups_edit"
        Me.btnDocument_groups_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDocument_groups_edit.TabIndex = 6
        Me.btnDocument_groups_edit.Text = "Edit"
        Me.btnDocument_groups_edit.UseVisualStyleBackColor = True
        '
        'btnDocument_groups_delete
        '
        Me.btnDocument_groups_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocument_groups_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnDocument_groups_delete.Name = "btnDocument_groups_delete"
        Me.btnDocument_groups_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDocument_groups_delete.TabIndex = 7
        Me.btnDocument_groups_delete.Text = "Delete"
        Me.btnDocument_groups_delete.UseVisualStyleBackColor = True
        '
        'btnDocument_groups_cancel
        '
        Me.btnDocument_groups_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocument_groups_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnDocument_groups_cancel.Name = "btnDocument_groups_cancel"
        Me.btnDocument_groups_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDocument_groups_cancel.TabIndex = 9
        Me.btnDocument_groups_cancel.Text = "Cancel"
        Me.btnDocument_groups_cancel.UseVisualStyleBackColor = True
        '
        'btnDocument_groups_save
        '
        Me.btnDocument_groups_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocument_groups_save.Location = New System.Drawing.Point(819, 609)
        Me.btnDocument_groups_save.Name = "btnDocument_groups_save"
        Me.btnDocument_groups_save.Size = New System.Drawing.Size(90, 25)
        Me.btnDocument_groups_save.TabIndex = 8
        Me.btnDocument_groups_save.Text = "Save new"
        Me.btnDocument_groups_save.UseVisualStyleBackColor = True
        '
        'gpbDocument_groups_head
        '
        Me.gpbDocument_groups_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDocument_groups_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDocument_groups_head.Controls.Add(Me.picDocument_group)
        Me.gpbDocument_groups_head.Controls.Add(Me.lbldocument_groups_head)
        Me.gpbDocument_groups_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbDocument_groups_head.Name = "gpbDocument_groups_head"
        Me.gpbDocument_groups_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDocument_groups_head.TabIndex = 75
        Me.gpbDocument_groups_head.TabStop = False
        '
        'picDocument_group
        '
        Me.picDocument_group.Image = CType(resources.GetObject("picDocument_group.Image"), System.Drawing.Image)
        Me.picDocument_group.Location = New System.Drawing.Point(8, 8)
        Me.picDocument_group.Name = "picDocument_group"
        Me.picDocument_group.Size = New System.Drawing.Size(24, 25)
        Me.picDocument_group.TabIndex = 2
        Me.picDocument_group.TabStop = False
        '
        'lbldocument_groups_head
        '
        Me.lbldocument_groups_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldocument_groups_head.Location = New System.Drawing.Point(34, 10)
        Me.lbldocument_groups_head.Name = "lbldocument_groups_head"
        Me.lbldocument_groups_head.Size = New System.Drawing.Size(460, 20)
        Me.lbldocument_groups_head.TabIndex = 1
        Me.lbldocument_groups_head.Text = "Define Documentgroups"
        '
        'tabpInternal_activity_types
        '
        Me.tabpInternal_activity_types.Controls.Add(Me.btnInternal_activity_types_update)
        Me.tabpInternal_activity_types.Controls.Add(Me.btnInternal_activity_types_edit)
        Me.tabpInternal_activity_types.Controls.Add(Me.btnInternal_activity_types_delete)
        Me.tabpInternal_activity_types.Controls.Add(Me.btnInternal_activity_types_save)
        Me.tabpInternal_activity_types.Controls.Add(Me.btnInternal_activity_types_cancel)
        Me.tabpInternal_activity_types.Controls.Add(Me.GroupBox1)
        Me.tabpInternal_activity_types.Controls.Add(Me.gpbInternal_activity_types_head)
        Me.tabpInternal_activity_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_types.Name = "tabpInternal_activity_types"
        Me.tabpInternal_activity_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_types.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_types.TabIndex = 43
        Me.tabpInternal_activity_types.Text = "Internal activity types"
        Me.tabpInternal_activity_types.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_types_update
        '
        Me.btnInternal_activity_types_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_types_update.Location = New System.Drawing.Point(530, 609)
        Me.btnInternal_activity_types_update.Name = "btnInternal_activity_types_update"
        Me.btnInternal_activity_types_update.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_types_update.TabIndex = 3
        Me.btnInternal_activity_types_update.Text = "Update"
        Me.btnInternal_activity_types_update.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_types_edit
        '
        Me.btnInternal_activity_types_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_types_edit.Location = New System.Drawing.Point(626, 609)
        Me.btnInternal_activity_types_edit.Name = "btnInternal_activity_types_edit"
        Me.btnInternal_activity_types_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_types_edit.TabIndex = 4
        Me.btnInternal_activity_types_edit.Text = "Edit"
        Me.btnInternal_activity_types_edit.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_types_delete
        '
        Me.btnInternal_activity_types_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_types_delete.Location = New System.Drawing.Point(722, 609)
        Me.btnInternal_activity_types_delete.Name = "btnInternal_activity_types_delete"
        Me.btnInternal_activity_types_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_types_delete.TabIndex = 5
        Me.btnInternal_activity_types_delete.Text = "Delete"
        Me.btnInternal_activity_types_delete.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_types_save
        '
        Me.btnInternal_activity_types_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_types_save.Location = New System.Drawing.Point(818, 609)
        Me.btnInternal_activity_types_save.Name = "btnInternal_activity_types_save"
        Me.btnInternal_activity_types_save.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_types_save.TabIndex = 6
        Me.btnInternal_activity_types_save.Text = "Save new"
        Me.btnInternal_activity_types_save.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_types_cancel
        '
        Me.btnInternal_activity_types_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_types_cancel.Location = New System.Drawing.Point(914, 609)
        Me.btnInternal_activity_types_cancel.Name = "btnInternal_activity_types_cancel"
        Me.btnInternal_activity_types_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_types_cancel.TabIndex = 7
        Me.btnInternal_activity_types_cancel.Text = "Cancel"
        Me.btnInternal_activity_types_cancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbInternal_activity_types_function)
        Me.GroupBox1.Controls.Add(Me.lblInternal_activity_types_function)
        Me.GroupBox1.Controls.Add(Me.dgvInternal_activity_types)
        Me.GroupBox1.Controls.Add(Me.txtInternal_activity_types_code)
        Me.GroupBox1.Controls.Add(Me.lblInternal_activity_types_description)
        Me.GroupBox1.Controls.Add(Me.txtInternal_activity_types_description)
        Me.GroupBox1.Controls.Add(Me.lblInternal_activity_types_code)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1003, 563)
        Me.GroupBox1.TabIndex = 158
        Me.GroupBox1.TabStop = False
        '
        'cmbInternal_activity_types_function
        '
        Me.cmbInternal_activity_types_function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_types_function.FormattingEnabled = True
        Me.cmbInternal_activity_types_function.Location = New System.Drawing.Point(250, 67)
        Me.cmbInternal_activity_types_function.Name = "cmbInternal_activity_types_function"
        Me.cmbInternal_activity_types_function.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_types_function.TabIndex = 129
        Me.cmbInternal_activity_types_function.Visible = False
        '
        'lblInternal_activity_types_function
        '
        Me.lblInternal_activity_types_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_types_function.Location = New System.Drawing.Point(6, 68)
        Me.lblInternal_activity_types_function.Name = "lblInternal_activity_types_function"
        Me.lblInternal_activity_types_function.Size = New System.Drawing.Size(192, 19)
        Me.lblInternal_activity_types_function.TabIndex = 130
        Me.lblInternal_activity_types_function.Text = "Function"
        Me.lblInternal_activity_types_function.Visible = False
        '
        'dgvInternal_activity_types
        '
        Me.dgvInternal_activity_types.AllowUserToAddRows = False
        Me.dgvInternal_activity_types.AllowUserToDeleteRows = False
        Me.dgvInternal_activity_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInternal_activity_types.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInternal_activity_types.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInternal_activity_types.Location = New System.Drawing.Point(3, 107)
        Me.dgvInternal_activity_types.MultiSelect = False
        Me.dgvInternal_activity_types.Name = "dgvInternal_activity_types"
        Me.dgvInternal_activity_types.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInternal_activity_types.Size = New System.Drawing.Size(997, 450)
        Me.dgvInternal_activity_types.TabIndex = 23
        Me.dgvInternal_activity_types.TabStop = False
        '
        'txtInternal_activity_types_code
        '
        Me.txtInternal_activity_types_code.Location = New System.Drawing.Point(250, 15)
        Me.txtInternal_activity_types_code.MaxLength = 10
        Me.txtInternal_activity_types_code.Name = "txtInternal_activity_types_code"
        Me.txtInternal_activity_types_code.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_types_code.TabIndex = 1
        '
        'lblInternal_activity_types_description
        '
        Me.lblInternal_activity_types_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_types_description.Location = New System.Drawing.Point(6, 42)
        Me.lblInternal_activity_types_description.Name = "lblInternal_activity_types_description"
        Me.lblInternal_activity_types_description.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_types_description.TabIndex = 116
        Me.lblInternal_activity_types_description.Text = "Description *"
        '
        'txtInternal_activity_types_description
        '
        Me.txtInternal_activity_types_description.Location = New System.Drawing.Point(250, 41)
        Me.txtInternal_activity_types_description.MaxLength = 50
        Me.txtInternal_activity_types_description.Name = "txtInternal_activity_types_description"
        Me.txtInternal_activity_types_description.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_types_description.TabIndex = 2
        '
        'lblInternal_activity_types_code
        '
        Me.lblInternal_activity_types_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_types_code.Location = New System.Drawing.Point(6, 16)
        Me.lblInternal_activity_types_code.Name = "lblInternal_activity_types_code"
        Me.lblInternal_activity_types_code.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_types_code.TabIndex = 86
        Me.lblInternal_activity_types_code.Text = "Type ID *"
        '
        'gpbInternal_activity_types_head
        '
        Me.gpbInternal_activity_types_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_types_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_types_head.Controls.Add(Me.picInternal_activity_types_gpbInternal_activity_types)
        Me.gpbInternal_activity_types_head.Controls.Add(Me.lblInternal_activity_types_head)
        Me.gpbInternal_activity_types_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbInternal_activity_types_head.Name = "gpbInternal_activity_types_head"
        Me.gpbInternal_activity_types_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbInternal_activity_types_head.TabIndex = 157
        Me.gpbInternal_activity_types_head.TabStop = False
        '
        'picInternal_activity_types_gpbInternal_activity_types
        '
        Me.picInternal_activity_types_gpbInternal_activity_types.Image = CType(resources.GetObject("picInternal_activity_types_gpbInternal_activity_types.Image"), System.Drawing.Image)
        Me.picInternal_activity_types_gpbInternal_activity_types.Location = New System.Drawing.Point(5, 9)
        Me.picInternal_activity_types_gpbInternal_activity_types.Name = "picInternal_activity_types_gpbInternal_activity_types"
        Me.picInternal_activity_types_gpbInternal_activity_types.Size = New System.Drawing.Size(24, 25)
        Me.picInternal_activity_types_gpbInternal_activity_types.TabIndex = 150
        Me.picInternal_activity_types_gpbInternal_activity_types.TabStop = False
        '
        'lblInternal_activity_types_head
        '
        Me.lblInternal_activity_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_types_head.Location = New System.Drawing.Point(34, 10)
        Me.lblInternal_activity_types_head.Name = "lblInternal_activity_types_head"
        Me.lblInternal_activity_types_head.Size = New System.Drawing.Size(460, 20)
        Me.lblInternal_activity_types_head.TabIndex = 0
        Me.lblInternal_activity_types_head.Text = "Internal activity types"
        '
        'tabpInternal_activity_action
        '
        Me.tabpInternal_activity_action.Controls.Add(Me.btnInternal_activity_actions_update)
        Me.tabpInternal_activity_action.Controls.Add(Me.gpbInternal_activity_actions)
        Me.tabpInternal_activity_action.Controls.Add(Me.btnInternal_activity_actions_edit)
        Me.tabpInternal_activity_action.Controls.Add(Me.gpbInternal_activity_actions_head)
        Me.tabpInternal_activity_action.Controls.Add(Me.btnInternal_activity_actions_delete)
        Me.tabpInternal_activity_action.Controls.Add(Me.btnInternal_activity_actions_cancel)
        Me.tabpInternal_activity_action.Controls.Add(Me.btnInternal_activity_actions_save)
        Me.tabpInternal_activity_action.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_action.Name = "tabpInternal_activity_action"
        Me.tabpInternal_activity_action.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_action.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_action.TabIndex = 44
        Me.tabpInternal_activity_action.Text = "Internal activity action"
        Me.tabpInternal_activity_action.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_actions_update
        '
        Me.btnInternal_activity_actions_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_actions_update.Location = New System.Drawing.Point(530, 609)
        Me.btnInternal_activity_actions_update.Name = "btnInternal_activity_actions_update"
        Me.btnInternal_activity_actions_update.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_actions_update.TabIndex = 20
        Me.btnInternal_activity_actions_update.Text = "Update"
        Me.btnInternal_activity_actions_update.UseVisualStyleBackColor = True
        '
        'gpbInternal_activity_actions
        '
        Me.gpbInternal_activity_actions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_actions.Controls.Add(Me.dtpInternal_activity_actions_end_date)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_end_date)
        Me.gpbInternal_activity_actions.Controls.Add(Me.dtpInternal_activity_actions_start_date)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_start_date)
        Me.gpbInternal_activity_actions.Controls.Add(Me.gpbInternal_activity_actions_message_to)
        Me.gpbInternal_activity_actions.Controls.Add(Me.gpbInternal_activity_actions_selection)
        Me.gpbInternal_activity_actions.Controls.Add(Me.gpbInternal_activity_actions_create_for)
        Me.gpbInternal_activity_actions.Controls.Add(Me.cmbInternal_activity_actions_rules)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_rules)
        Me.gpbInternal_activity_actions.Controls.Add(Me.cmbInternal_activity_actions_schema)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_schema)
        Me.gpbInternal_activity_actions.Controls.Add(Me.cmbInternal_activity_actions_checklist)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_checklist)
        Me.gpbInternal_activity_actions.Controls.Add(Me.cmbInternal_activity_actions_type)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_group)
        Me.gpbInternal_activity_actions.Controls.Add(Me.cmbInternal_activity_actions_group)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_type)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_duration)
        Me.gpbInternal_activity_actions.Controls.Add(Me.txtInternal_activity_actions_duration)
        Me.gpbInternal_activity_actions.Controls.Add(Me.dgvInternal_activity_actions)
        Me.gpbInternal_activity_actions.Controls.Add(Me.txtInternal_activity_actions_id)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_description)
        Me.gpbInternal_activity_actions.Controls.Add(Me.txtInternal_activity_actions_description)
        Me.gpbInternal_activity_actions.Controls.Add(Me.lblInternal_activity_actions_id)
        Me.gpbInternal_activity_actions.Location = New System.Drawing.Point(2, 40)
        Me.gpbInternal_activity_actions.Name = "gpbInternal_activity_actions"
        Me.gpbInternal_activity_actions.Size = New System.Drawing.Size(1003, 563)
        Me.gpbInternal_activity_actions.TabIndex = 159
        Me.gpbInternal_activity_actions.TabStop = False
        '
        'dtpInternal_activity_actions_end_date
        '
        Me.dtpInternal_activity_actions_end_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpInternal_activity_actions_end_date.Location = New System.Drawing.Point(250, 250)
        Me.dtpInternal_activity_actions_end_date.Name = "dtpInternal_activity_actions_end_date"
        Me.dtpInternal_activity_actions_end_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpInternal_activity_actions_end_date.TabIndex = 10
        Me.dtpInternal_activity_actions_end_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblInternal_activity_actions_end_date
        '
        Me.lblInternal_activity_actions_end_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_end_date.Location = New System.Drawing.Point(6, 252)
        Me.lblInternal_activity_actions_end_date.Name = "lblInternal_activity_actions_end_date"
        Me.lblInternal_activity_actions_end_date.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_end_date.TabIndex = 164
        Me.lblInternal_activity_actions_end_date.Text = "Stopdate *"
        '
        'dtpInternal_activity_actions_start_date
        '
        Me.dtpInternal_activity_actions_start_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpInternal_activity_actions_start_date.Location = New System.Drawing.Point(250, 224)
        Me.dtpInternal_activity_actions_start_date.Name = "dtpInternal_activity_actions_start_date"
        Me.dtpInternal_activity_actions_start_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpInternal_activity_actions_start_date.TabIndex = 9
        Me.dtpInternal_activity_actions_start_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblInternal_activity_actions_start_date
        '
        Me.lblInternal_activity_actions_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_start_date.Location = New System.Drawing.Point(6, 226)
        Me.lblInternal_activity_actions_start_date.Name = "lblInternal_activity_actions_start_date"
        Me.lblInternal_activity_actions_start_date.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_start_date.TabIndex = 162
        Me.lblInternal_activity_actions_start_date.Text = "Startdate *"
        '
        'gpbInternal_activity_actions_message_to
        '
        Me.gpbInternal_activity_actions_message_to.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.lblInternal_activity_actions_email)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.txtInternal_activity_actions_email)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.txtInternal_activity_actions_sms)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.lblInternal_activity_actions_sms)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.lblInternal_activity_actions_pager_group)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.cmbInternal_activity_actions_pager_group)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.lblInternal_activity_actions_pager_id)
        Me.gpbInternal_activity_actions_message_to.Controls.Add(Me.cmbInternal_activity_actions_pager_id)
        Me.gpbInternal_activity_actions_message_to.Location = New System.Drawing.Point(500, 197)
        Me.gpbInternal_activity_actions_message_to.Name = "gpbInternal_activity_actions_message_to"
        Me.gpbInternal_activity_actions_message_to.Size = New System.Drawing.Size(497, 129)
        Me.gpbInternal_activity_actions_message_to.TabIndex = 161
        Me.gpbInternal_activity_actions_message_to.TabStop = False
        Me.gpbInternal_activity_actions_message_to.Text = "Message to"
        '
        'lblInternal_activity_actions_email
        '
        Me.lblInternal_activity_actions_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_email.Location = New System.Drawing.Point(15, 22)
        Me.lblInternal_activity_actions_email.Name = "lblInternal_activity_actions_email"
        Me.lblInternal_activity_actions_email.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_email.TabIndex = 118
        Me.lblInternal_activity_actions_email.Text = "Email"
        '
        'txtInternal_activity_actions_email
        '
        Me.txtInternal_activity_actions_email.Location = New System.Drawing.Point(259, 21)
        Me.txtInternal_activity_actions_email.MaxLength = 50
        Me.txtInternal_activity_actions_email.Name = "txtInternal_activity_actions_email"
        Me.txtInternal_activity_actions_email.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_actions_email.TabIndex = 16
        '
        'txtInternal_activity_actions_sms
        '
        Me.txtInternal_activity_actions_sms.Location = New System.Drawing.Point(259, 47)
        Me.txtInternal_activity_actions_sms.MaxLength = 50
        Me.txtInternal_activity_actions_sms.Name = "txtInternal_activity_actions_sms"
        Me.txtInternal_activity_actions_sms.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_actions_sms.TabIndex = 17
        '
        'lblInternal_activity_actions_sms
        '
        Me.lblInternal_activity_actions_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_sms.Location = New System.Drawing.Point(15, 48)
        Me.lblInternal_activity_actions_sms.Name = "lblInternal_activity_actions_sms"
        Me.lblInternal_activity_actions_sms.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_sms.TabIndex = 120
        Me.lblInternal_activity_actions_sms.Text = "Sms"
        '
        'lblInternal_activity_actions_pager_group
        '
        Me.lblInternal_activity_actions_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_pager_group.Location = New System.Drawing.Point(15, 74)
        Me.lblInternal_activity_actions_pager_group.Name = "lblInternal_activity_actions_pager_group"
        Me.lblInternal_activity_actions_pager_group.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_pager_group.TabIndex = 126
        Me.lblInternal_activity_actions_pager_group.Text = "Pager group"
        '
        'cmbInternal_activity_actions_pager_group
        '
        Me.cmbInternal_activity_actions_pager_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_pager_group.FormattingEnabled = True
        Me.cmbInternal_activity_actions_pager_group.Location = New System.Drawing.Point(259, 73)
        Me.cmbInternal_activity_actions_pager_group.Name = "cmbInternal_activity_actions_pager_group"
        Me.cmbInternal_activity_actions_pager_group.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_pager_group.TabIndex = 18
        '
        'lblInternal_activity_actions_pager_id
        '
        Me.lblInternal_activity_actions_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_pager_id.Location = New System.Drawing.Point(15, 101)
        Me.lblInternal_activity_actions_pager_id.Name = "lblInternal_activity_actions_pager_id"
        Me.lblInternal_activity_actions_pager_id.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_pager_id.TabIndex = 128
        Me.lblInternal_activity_actions_pager_id.Text = "Pager id"
        '
        'cmbInternal_activity_actions_pager_id
        '
        Me.cmbInternal_activity_actions_pager_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_pager_id.FormattingEnabled = True
        Me.cmbInternal_activity_actions_pager_id.Location = New System.Drawing.Point(259, 100)
        Me.cmbInternal_activity_actions_pager_id.Name = "cmbInternal_activity_actions_pager_id"
        Me.cmbInternal_activity_actions_pager_id.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_pager_id.TabIndex = 19
        '
        'gpbInternal_activity_actions_selection
        '
        Me.gpbInternal_activity_actions_selection.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.cmbInternal_activity_actions_machine)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.lblInternal_activity_actions_machine)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.cmbInternal_activity_actions_category)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.lblInternal_activity_actions_category)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.cmbInternal_activity_actions_zone)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.lblInternal_activity_actions_zone)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.cmbInternal_activity_actions_department)
        Me.gpbInternal_activity_actions_selection.Controls.Add(Me.lblInternal_activity_actions_department)
        Me.gpbInternal_activity_actions_selection.Location = New System.Drawing.Point(500, 65)
        Me.gpbInternal_activity_actions_selection.Name = "gpbInternal_activity_actions_selection"
        Me.gpbInternal_activity_actions_selection.Size = New System.Drawing.Size(497, 129)
        Me.gpbInternal_activity_actions_selection.TabIndex = 160
        Me.gpbInternal_activity_actions_selection.TabStop = False
        Me.gpbInternal_activity_actions_selection.Text = "Selection"
        '
        'cmbInternal_activity_actions_machine
        '
        Me.cmbInternal_activity_actions_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_machine.FormattingEnabled = True
        Me.cmbInternal_activity_actions_machine.Location = New System.Drawing.Point(259, 100)
        Me.cmbInternal_activity_actions_machine.Name = "cmbInternal_activity_actions_machine"
        Me.cmbInternal_activity_actions_machine.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_machine.TabIndex = 15
        '
        'lblInternal_activity_actions_machine
        '
        Me.lblInternal_activity_actions_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_machine.Location = New System.Drawing.Point(15, 101)
        Me.lblInternal_activity_actions_machine.Name = "lblInternal_activity_actions_machine"
        Me.lblInternal_activity_actions_machine.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_machine.TabIndex = 134
        Me.lblInternal_activity_actions_machine.Text = "Machine"
        '
        'cmbInternal_activity_actions_category
        '
        Me.cmbInternal_activity_actions_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_category.FormattingEnabled = True
        Me.cmbInternal_activity_actions_category.Location = New System.Drawing.Point(259, 73)
        Me.cmbInternal_activity_actions_category.Name = "cmbInternal_activity_actions_category"
        Me.cmbInternal_activity_actions_category.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_category.TabIndex = 14
        '
        'lblInternal_activity_actions_category
        '
        Me.lblInternal_activity_actions_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_category.Location = New System.Drawing.Point(15, 74)
        Me.lblInternal_activity_actions_category.Name = "lblInternal_activity_actions_category"
        Me.lblInternal_activity_actions_category.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_category.TabIndex = 132
        Me.lblInternal_activity_actions_category.Text = "Category"
        '
        'cmbInternal_activity_actions_zone
        '
        Me.cmbInternal_activity_actions_zone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_zone.FormattingEnabled = True
        Me.cmbInternal_activity_actions_zone.Location = New System.Drawing.Point(259, 46)
        Me.cmbInternal_activity_actions_zone.Name = "cmbInternal_activity_actions_zone"
        Me.cmbInternal_activity_actions_zone.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_zone.TabIndex = 13
        '
        'lblInternal_activity_actions_zone
        '
        Me.lblInternal_activity_actions_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_zone.Location = New System.Drawing.Point(15, 47)
        Me.lblInternal_activity_actions_zone.Name = "lblInternal_activity_actions_zone"
        Me.lblInternal_activity_actions_zone.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_zone.TabIndex = 130
        Me.lblInternal_activity_actions_zone.Text = "Zone"
        '
        'cmbInternal_activity_actions_department
        '
        Me.cmbInternal_activity_actions_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_department.FormattingEnabled = True
        Me.cmbInternal_activity_actions_department.Location = New System.Drawing.Point(259, 19)
        Me.cmbInternal_activity_actions_department.Name = "cmbInternal_activity_actions_department"
        Me.cmbInternal_activity_actions_department.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_department.TabIndex = 12
        '
        'lblInternal_activity_actions_department
        '
        Me.lblInternal_activity_actions_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_department.Location = New System.Drawing.Point(15, 20)
        Me.lblInternal_activity_actions_department.Name = "lblInternal_activity_actions_department"
        Me.lblInternal_activity_actions_department.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_department.TabIndex = 128
        Me.lblInternal_activity_actions_department.Text = "Department"
        '
        'gpbInternal_activity_actions_create_for
        '
        Me.gpbInternal_activity_actions_create_for.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_actions_create_for.Controls.Add(Me.cmbInternal_activity_actions_frequency)
        Me.gpbInternal_activity_actions_create_for.Controls.Add(Me.lblInternal_activity_actions_frequency)
        Me.gpbInternal_activity_actions_create_for.Location = New System.Drawing.Point(500, 12)
        Me.gpbInternal_activity_actions_create_for.Name = "gpbInternal_activity_actions_create_for"
        Me.gpbInternal_activity_actions_create_for.Size = New System.Drawing.Size(497, 50)
        Me.gpbInternal_activity_actions_create_for.TabIndex = 159
        Me.gpbInternal_activity_actions_create_for.TabStop = False
        Me.gpbInternal_activity_actions_create_for.Text = "Create for"
        '
        'cmbInternal_activity_actions_frequency
        '
        Me.cmbInternal_activity_actions_frequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_frequency.FormattingEnabled = True
        Me.cmbInternal_activity_actions_frequency.Location = New System.Drawing.Point(259, 19)
        Me.cmbInternal_activity_actions_frequency.Name = "cmbInternal_activity_actions_frequency"
        Me.cmbInternal_activity_actions_frequency.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_frequency.TabIndex = 11
        '
        'lblInternal_activity_actions_frequency
        '
        Me.lblInternal_activity_actions_frequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_frequency.Location = New System.Drawing.Point(15, 20)
        Me.lblInternal_activity_actions_frequency.Name = "lblInternal_activity_actions_frequency"
        Me.lblInternal_activity_actions_frequency.Size = New System.Drawing.Size(192, 19)
        Me.lblInternal_activity_actions_frequency.TabIndex = 128
        Me.lblInternal_activity_actions_frequency.Text = "Frequency"
        '
        'cmbInternal_activity_actions_rules
        '
        Me.cmbInternal_activity_actions_rules.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_rules.FormattingEnabled = True
        Me.cmbInternal_activity_actions_rules.Location = New System.Drawing.Point(250, 197)
        Me.cmbInternal_activity_actions_rules.Name = "cmbInternal_activity_actions_rules"
        Me.cmbInternal_activity_actions_rules.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_rules.TabIndex = 8
        '
        'lblInternal_activity_actions_rules
        '
        Me.lblInternal_activity_actions_rules.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_rules.Location = New System.Drawing.Point(6, 198)
        Me.lblInternal_activity_actions_rules.Name = "lblInternal_activity_actions_rules"
        Me.lblInternal_activity_actions_rules.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_rules.TabIndex = 136
        Me.lblInternal_activity_actions_rules.Text = "Rules"
        '
        'cmbInternal_activity_actions_schema
        '
        Me.cmbInternal_activity_actions_schema.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_schema.FormattingEnabled = True
        Me.cmbInternal_activity_actions_schema.Location = New System.Drawing.Point(250, 145)
        Me.cmbInternal_activity_actions_schema.Name = "cmbInternal_activity_actions_schema"
        Me.cmbInternal_activity_actions_schema.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_schema.TabIndex = 6
        '
        'lblInternal_activity_actions_schema
        '
        Me.lblInternal_activity_actions_schema.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_schema.Location = New System.Drawing.Point(6, 146)
        Me.lblInternal_activity_actions_schema.Name = "lblInternal_activity_actions_schema"
        Me.lblInternal_activity_actions_schema.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_schema.TabIndex = 134
        Me.lblInternal_activity_actions_schema.Text = "Schema"
        '
        'cmbInternal_activity_actions_checklist
        '
        Me.cmbInternal_activity_actions_checklist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_checklist.FormattingEnabled = True
        Me.cmbInternal_activity_actions_checklist.Location = New System.Drawing.Point(250, 171)
        Me.cmbInternal_activity_actions_checklist.Name = "cmbInternal_activity_actions_checklist"
        Me.cmbInternal_activity_actions_checklist.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_checklist.TabIndex = 7
        '
        'lblInternal_activity_actions_checklist
        '
        Me.lblInternal_activity_actions_checklist.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_checklist.Location = New System.Drawing.Point(6, 172)
        Me.lblInternal_activity_actions_checklist.Name = "lblInternal_activity_actions_checklist"
        Me.lblInternal_activity_actions_checklist.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_checklist.TabIndex = 132
        Me.lblInternal_activity_actions_checklist.Text = "Checklist"
        '
        'cmbInternal_activity_actions_type
        '
        Me.cmbInternal_activity_actions_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_type.FormattingEnabled = True
        Me.cmbInternal_activity_actions_type.Location = New System.Drawing.Point(250, 94)
        Me.cmbInternal_activity_actions_type.Name = "cmbInternal_activity_actions_type"
        Me.cmbInternal_activity_actions_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_type.TabIndex = 4
        '
        'lblInternal_activity_actions_group
        '
        Me.lblInternal_activity_actions_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_group.Location = New System.Drawing.Point(6, 68)
        Me.lblInternal_activity_actions_group.Name = "lblInternal_activity_actions_group"
        Me.lblInternal_activity_actions_group.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_group.TabIndex = 130
        Me.lblInternal_activity_actions_group.Text = "Group *"
        '
        'cmbInternal_activity_actions_group
        '
        Me.cmbInternal_activity_actions_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity_actions_group.FormattingEnabled = True
        Me.cmbInternal_activity_actions_group.Location = New System.Drawing.Point(250, 67)
        Me.cmbInternal_activity_actions_group.Name = "cmbInternal_activity_actions_group"
        Me.cmbInternal_activity_actions_group.Size = New System.Drawing.Size(230, 21)
        Me.cmbInternal_activity_actions_group.TabIndex = 3
        '
        'lblInternal_activity_actions_type
        '
        Me.lblInternal_activity_actions_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_type.Location = New System.Drawing.Point(6, 95)
        Me.lblInternal_activity_actions_type.Name = "lblInternal_activity_actions_type"
        Me.lblInternal_activity_actions_type.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_type.TabIndex = 124
        Me.lblInternal_activity_actions_type.Text = "Type *"
        '
        'lblInternal_activity_actions_duration
        '
        Me.lblInternal_activity_actions_duration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_duration.Location = New System.Drawing.Point(6, 120)
        Me.lblInternal_activity_actions_duration.Name = "lblInternal_activity_actions_duration"
        Me.lblInternal_activity_actions_duration.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_duration.TabIndex = 122
        Me.lblInternal_activity_actions_duration.Text = "Duration"
        '
        'txtInternal_activity_actions_duration
        '
        Me.txtInternal_activity_actions_duration.Location = New System.Drawing.Point(250, 119)
        Me.txtInternal_activity_actions_duration.MaxLength = 50
        Me.txtInternal_activity_actions_duration.Name = "txtInternal_activity_actions_duration"
        Me.txtInternal_activity_actions_duration.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_actions_duration.TabIndex = 5
        '
        'dgvInternal_activity_actions
        '
        Me.dgvInternal_activity_actions.AllowUserToAddRows = False
        Me.dgvInternal_activity_actions.AllowUserToDeleteRows = False
        Me.dgvInternal_activity_actions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInternal_activity_actions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInternal_activity_actions.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInternal_activity_actions.Location = New System.Drawing.Point(3, 334)
        Me.dgvInternal_activity_actions.MultiSelect = False
        Me.dgvInternal_activity_actions.Name = "dgvInternal_activity_actions"
        Me.dgvInternal_activity_actions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInternal_activity_actions.Size = New System.Drawing.Size(997, 223)
        Me.dgvInternal_activity_actions.TabIndex = 23
        Me.dgvInternal_activity_actions.TabStop = False
        '
        'txtInternal_activity_actions_id
        '
        Me.txtInternal_activity_actions_id.Location = New System.Drawing.Point(250, 15)
        Me.txtInternal_activity_actions_id.MaxLength = 10
        Me.txtInternal_activity_actions_id.Name = "txtInternal_activity_actions_id"
        Me.txtInternal_activity_actions_id.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_actions_id.TabIndex = 1
        '
        'lblInternal_activity_actions_description
        '
        Me.lblInternal_activity_actions_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_description.Location = New System.Drawing.Point(6, 42)
        Me.lblInternal_activity_actions_description.Name = "lblInternal_activity_actions_description"
        Me.lblInternal_activity_actions_description.Size = New System.Drawing.Size(210, 23)
        Me.lblInternal_activity_actions_description.TabIndex = 116
        Me.lblInternal_activity_actions_description.Text = "Description *"
        '
        'txtInternal_activity_actions_description
        '
        Me.txtInternal_activity_actions_description.Location = New System.Drawing.Point(250, 41)
        Me.txtInternal_activity_actions_description.MaxLength = 50
        Me.txtInternal_activity_actions_description.Name = "txtInternal_activity_actions_description"
        Me.txtInternal_activity_actions_description.Size = New System.Drawing.Size(230, 21)
        Me.txtInternal_activity_actions_description.TabIndex = 2
        '
        'lblInternal_activity_actions_id
        '
        Me.lblInternal_activity_actions_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_id.Location = New System.Drawing.Point(6, 16)
        Me.lblInternal_activity_actions_id.Name = "lblInternal_activity_actions_id"
        Me.lblInternal_activity_actions_id.Size = New System.Drawing.Size(235, 19)
        Me.lblInternal_activity_actions_id.TabIndex = 86
        Me.lblInternal_activity_actions_id.Text = "Action ID *"
        '
        'btnInternal_activity_actions_edit
        '
        Me.btnInternal_activity_actions_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_actions_edit.Location = New System.Drawing.Point(626, 609)
        Me.btnInternal_activity_actions_edit.Name = "btnInternal_activity_actions_edit"
        Me.btnInternal_activity_actions_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_actions_edit.TabIndex = 21
        Me.btnInternal_activity_actions_edit.Text = "Edit"
        Me.btnInternal_activity_actions_edit.UseVisualStyleBackColor = True
        '
        'gpbInternal_activity_actions_head
        '
        Me.gpbInternal_activity_actions_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInternal_activity_actions_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbInternal_activity_actions_head.Controls.Add(Me.picInternal_activity_actions)
        Me.gpbInternal_activity_actions_head.Controls.Add(Me.lblInternal_activity_actions_head)
        Me.gpbInternal_activity_actions_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbInternal_activity_actions_head.Name = "gpbInternal_activity_actions_head"
        Me.gpbInternal_activity_actions_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbInternal_activity_actions_head.TabIndex = 158
        Me.gpbInternal_activity_actions_head.TabStop = False
        '
        'picInternal_activity_actions
        '
        Me.picInternal_activity_actions.Image = CType(resources.GetObject("picInternal_activity_actions.Image"), System.Drawing.Image)
        Me.picInternal_activity_actions.Location = New System.Drawing.Point(5, 9)
        Me.picInternal_activity_actions.Name = "picInternal_activity_actions"
        Me.picInternal_activity_actions.Size = New System.Drawing.Size(24, 25)
        Me.picInternal_activity_actions.TabIndex = 150
        Me.picInternal_activity_actions.TabStop = False
        '
        'lblInternal_activity_actions_head
        '
        Me.lblInternal_activity_actions_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activity_actions_head.Location = New System.Drawing.Point(34, 10)
        Me.lblInternal_activity_actions_head.Name = "lblInternal_activity_actions_head"
        Me.lblInternal_activity_actions_head.Size = New System.Drawing.Size(460, 20)
        Me.lblInternal_activity_actions_head.TabIndex = 0
        Me.lblInternal_activity_actions_head.Text = "Internal activity actions"
        '
        'btnInternal_activity_actions_delete
        '
        Me.btnInternal_activity_actions_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_actions_delete.Location = New System.Drawing.Point(722, 609)
        Me.btnInternal_activity_actions_delete.Name = "btnInternal_activity_actions_delete"
        Me.btnInternal_activity_actions_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_actions_delete.TabIndex = 22
        Me.btnInternal_activity_actions_delete.Text = "Delete"
        Me.btnInternal_activity_actions_delete.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_actions_cancel
        '
        Me.btnInternal_activity_actions_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_actions_cancel.Location = New System.Drawing.Point(914, 609)
        Me.btnInternal_activity_actions_cancel.Name = "btnInternal_activity_actions_cancel"
        Me.btnInternal_activity_actions_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_actions_cancel.TabIndex = 24
        Me.btnInternal_activity_actions_cancel.Text = "Cancel"
        Me.btnInternal_activity_actions_cancel.UseVisualStyleBackColor = True
        '
        'btnInternal_activity_actions_save
        '
        Me.btnInternal_activity_actions_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInternal_activity_actions_save.Location = New System.Drawing.Point(818, 609)
        Me.btnInternal_activity_actions_save.Name = "btnInternal_activity_actions_save"
        Me.btnInternal_activity_actions_save.Size = New System.Drawing.Size(90, 25)
        Me.btnInternal_activity_actions_save.TabIndex = 23
        Me.btnInternal_activity_actions_save.Text = "Save new"
        Me.btnInternal_activity_actions_save.UseVisualStyleBackColor = True
        '
        'tabpInternal_activity_groups
        '
        Me.tabpInternal_activity_groups.Controls.Add(Me.btnInternal_activity_group_update)
        Me.tabpInternal_activity_groups.Controls.Add(Me.btnInternal_activity_group_edit)
        Me.tabpInternal_activity_groups.Controls.Add(Me.btnInternal_activity_group_delete)
        Me.tabpInternal_activity_groups.Controls.Add(Me.btnInternal_activity_group_save)
        Me.tabpInternal_activity_groups.Controls.Add(Me.btnInternal_activity_group_cancel)
        Me.tabpInternal_activity_groups.Controls.Add(Me.gpbInternal_activity_groups)
        Me.tabpInternal_activity_groups.Controls.Add(Me.gpbInternal_activity_groups_head)
        Me.tabpInternal_activity_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_groups.Name = "tabpInternal_activity_groups"
        Me.tabpInternal_activity_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_groups.TabIndex = 45
        Me.tabpInternal_activity_groups.Text = "Internal activity groups"
    End Sub

End Class
