Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.txtChecklist_op_no.TabIndex = 143
        Me.lblChecklist_document_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_document_group.Location = New System.Drawing.Point(6, 94)
        Me.lblChecklist_document_group.Name = "lblChecklist_document_group"
        Me.lblChecklist_document_group.Size = New System.Drawing.Size(209, 19)
        Me.lblChecklist_document_group.TabIndex = 142
        Me.lblChecklist_document_group.Text = "Document group"
        Me.txtChecklist_part_no.Location = New System.Drawing.Point(250, 67)
        Me.txtChecklist_part_no.MaxLength = 50
        Me.txtChecklist_part_no.Name = "txtChecklist_part_no"
        Me.txtChecklist_part_no.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_part_no.TabIndex = 3
        Me.cmbChecklist_document_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChecklist_document_group.FormattingEnabled = True
        Me.cmbChecklist_document_group.Location = New System.Drawing.Point(250, 93)
        Me.cmbChecklist_document_group.Name = "cmbChecklist_document_group"
        Me.cmbChecklist_document_group.Size = New System.Drawing.Size(230, 21)
        Me.cmbChecklist_document_group.TabIndex = 4
        Me.lblChecklist_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_part_no.Location = New System.Drawing.Point(6, 65)
        Me.lblChecklist_part_no.Name = "lblChecklist_part_no"
        Me.lblChecklist_part_no.Size = New System.Drawing.Size(209, 19)
        Me.lblChecklist_part_no.TabIndex = 140
        Me.lblChecklist_part_no.Text = "Part no"
        Me.dgvChecklist.AllowUserToAddRows = False
        Me.dgvChecklist.AllowUserToDeleteRows = False
        Me.dgvChecklist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvChecklist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChecklist.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvChecklist.Location = New System.Drawing.Point(3, 258)
        Me.dgvChecklist.MultiSelect = False
        Me.dgvChecklist.Name = "dgvChecklist"
        Me.dgvChecklist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvChecklist.Size = New System.Drawing.Size(997, 299)
        Me.dgvChecklist.TabIndex = 23
        Me.dgvChecklist.TabStop = False
        Me.txtChecklist_id.Location = New System.Drawing.Point(250, 15)
        Me.txtChecklist_id.MaxLength = 10
        Me.txtChecklist_id.Name = "txtChecklist_id"
        Me.txtChecklist_id.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_id.TabIndex = 1
        Me.lblChecklist_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_description.Location = New System.Drawing.Point(6, 42)
        Me.lblChecklist_description.Name = "lblChecklist_description"
        Me.lblChecklist_description.Size = New System.Drawing.Size(210, 23)
        Me.lblChecklist_description.TabIndex = 116
        Me.lblChecklist_description.Text = "Description *"
        Me.txtChecklist_description.Location = New System.Drawing.Point(250, 41)
        Me.txtChecklist_description.MaxLength = 50
        Me.txtChecklist_description.Name = "txtChecklist_description"
        Me.txtChecklist_description.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_description.TabIndex = 2
        Me.lblChecklist_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_id.Location = New System.Drawing.Point(6, 16)
        Me.lblChecklist_id.Name = "lblChecklist_id"
        Me.lblChecklist_id.Size = New System.Drawing.Size(235, 19)
        Me.lblChecklist_id.TabIndex = 86
        Me.lblChecklist_id.Text = "Checklist ID *"
        Me.gpbChecklist_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbChecklist_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbChecklist_head.Controls.Add(Me.picChecklist)
        Me.gpbChecklist_head.Controls.Add(Me.lblChecklist_head)
        Me.gpbChecklist_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbChecklist_head.Name = "gpbChecklist_head"
        Me.gpbChecklist_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbChecklist_head.TabIndex = 159
        Me.gpbChecklist_head.TabStop = False
        Me.picChecklist.Image = CType(resources.GetObject("picChecklist.Image"), System.Drawing.Image)
        Me.picChecklist.Location = New System.Drawing.Point(5, 9)
        Me.picChecklist.Name = "picChecklist"
        Me.picChecklist.Size = New System.Drawing.Size(24, 25)
        Me.picChecklist.TabIndex = 150
        Me.picChecklist.TabStop = False
        Me.lblChecklist_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_head.Location = New System.Drawing.Point(34, 10)
        Me.lblChecklist_head.Name = "lblChecklist_head"
        Me.lblChecklist_head.Size = New System.Drawing.Size(460, 20)
        Me.lblChecklist_head.TabIndex = 0
        Me.lblChecklist_head.Text = "Checklist"
        Me.tabpChecklist_lines.Controls.Add(Me.btnChecklist_line_update)
        Me.tabpChecklist_lines.Controls.Add(Me.btnChecklist_line_edit)
        Me.tabpChecklist_lines.Controls.Add(Me.btnChecklist_line_delete)
        Me.tabpChecklist_lines.Controls.Add(Me.btnChecklist_line_save)
        Me.tabpChecklist_lines.Controls.Add(Me.btnChecklist_line_cancel)
        Me.tabpChecklist_lines.Controls.Add(Me.gpbChecklist_line)
        Me.tabpChecklist_lines.Controls.Add(Me.gpbChecklist_line_head)
        Me.tabpChecklist_lines.Location = New System.Drawing.Point(4, 22)
        Me.tabpChecklist_lines.Name = "tabpChecklist_lines"
        Me.tabpChecklist_lines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpChecklist_lines.Size = New System.Drawing.Size(999, 637)
        Me.tabpChecklist_lines.TabIndex = 51
        Me.tabpChecklist_lines.Text = "Checklist lines"
        Me.tabpChecklist_lines.UseVisualStyleBackColor = True
        Me.btnChecklist_line_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_line_update.Location = New System.Drawing.Point(531, 609)
        Me.btnChecklist_line_update.Name = "btnChecklist_line_update"
        Me.btnChecklist_line_update.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_update.TabIndex = 5
        Me.btnChecklist_line_update.Text = "Update"
        Me.btnChecklist_line_update.UseVisualStyleBackColor = True
        Me.btnChecklist_line_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_line_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnChecklist_line_edit.Name = "btnChecklist_line_edit"
        Me.btnChecklist_line_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_edit.TabIndex = 6
        Me.btnChecklist_line_edit.Text = "Edit"
        Me.btnChecklist_line_edit.UseVisualStyleBackColor = True
        Me.btnChecklist_line_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_line_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnChecklist_line_delete.Name = "btnChecklist_line_delete"
        Me.btnChecklist_line_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_delete.TabIndex = 7
        Me.btnChecklist_line_delete.Text = "Delete"
        Me.btnChecklist_line_delete.UseVisualStyleBackColor = True
        Me.btnChecklist_line_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_line_save.Location = New System.Drawing.Point(819, 609)
        Me.btnChecklist_line_save.Name = "btnChecklist_line_save"
        Me.btnChecklist_line_save.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_save.TabIndex = 8
        Me.btnChecklist_line_save.Text = "Save new"
        Me.btnChecklist_line_save.UseVisualStyleBackColor = True
        Me.btnChecklist_line_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_line_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnChecklist_line_cancel.Name = "btnChecklist_line_cancel"
        Me.btnChecklist_line_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_cancel.TabIndex = 9
        Me.btnChecklist_line_cancel.Text = "Cancel"
        Me.btnChecklist_line_cancel.UseVisualStyleBackColor = True
        Me.gpbChecklist_line.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_document_link)
        Me.gpbChecklist_line.Controls.Add(Me.btnInternal_activity_schema_lines_path)
        Me.gpbChecklist_line.Controls.Add(Me.cbxInternal_activities_schema_lines_query_type)
        Me.gpbChecklist_line.Controls.Add(Me.cbxInternal_activities_schema_lines_input_type)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_input_type)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_document_link)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_lower_bound)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_lower_bound)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_upper_bound)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_upper_bound)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_nominal_value)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_nominal_value)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_position_reference)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_position_reference)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_query_type)
        Me.gpbChecklist_line.Controls.Add(Me.lblChecklist_lines_operator_query)
        Me.gpbChecklist_line.Controls.Add(Me.txtChecklist_lines_operator_query)
        Me.gpbChecklist_line.Controls.Add(Me.lblInternal_activities_schema_lines_value_unit)
        Me.gpbChecklist_line.Controls.Add(Me.txtInternal_activities_schema_lines_value_unit)
        Me.gpbChecklist_line.Controls.Add(Me.btnChecklist_line_show)
        Me.gpbChecklist_line.Controls.Add(Me.cmbChecklist_line_checklist_id)
        Me.gpbChecklist_line.Controls.Add(Me.cmbChecklist_line_query)
        Me.gpbChecklist_line.Controls.Add(Me.lblChecklist_line_query)
        Me.gpbChecklist_line.Controls.Add(Me.dgvChecklist_line)
        Me.gpbChecklist_line.Controls.Add(Me.lblChecklist_line_rownumber)
        Me.gpbChecklist_line.Controls.Add(Me.txtChecklist_line_rownumber)
        Me.gpbChecklist_line.Controls.Add(Me.lblChecklist_line_checklist_id)
        Me.gpbChecklist_line.Location = New System.Drawing.Point(2, 40)
        Me.gpbChecklist_line.Name = "gpbChecklist_line"
        Me.gpbChecklist_line.Size = New System.Drawing.Size(1003, 563)
        Me.gpbChecklist_line.TabIndex = 161
        Me.gpbChecklist_line.TabStop = False
        Me.txtInternal_activities_schema_lines_document_link.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInternal_activities_schema_lines_document_link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInternal_activities_schema_lines_document_link.Location = New System.Drawing.Point(543, 17)
        Me.txtInternal_activities_schema_lines_document_link.Name = "txtInternal_activities_schema_lines_document_link"
        Me.txtInternal_activities_schema_lines_document_link.Size = New System.Drawing.Size(117, 20)
        Me.txtInternal_activities_schema_lines_document_link.TabIndex = 206
        Me.txtInternal_activities_schema_lines_document_link.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInternal_activity_schema_lines_path.Location = New System.Drawing.Point(668, 17)
        Me.btnInternal_activity_schema_lines_path.Name = "btnInternal_activity_schema_lines_path"
        Me.btnInternal_activity_schema_lines_path.Size = New System.Drawing.Size(30, 21)
        Me.btnInternal_activity_schema_lines_path.TabIndex = 205
        Me.btnInternal_activity_schema_lines_path.Text = "..."
        Me.btnInternal_activity_schema_lines_path.UseVisualStyleBackColor = True
        Me.cbxInternal_activities_schema_lines_query_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInternal_activities_schema_lines_query_type.FormattingEnabled = True
        Me.cbxInternal_activities_schema_lines_query_type.Location = New System.Drawing.Point(822, 142)
        Me.cbxInternal_activities_schema_lines_query_type.Name = "cbxInternal_activities_schema_lines_query_type"
        Me.cbxInternal_activities_schema_lines_query_type.Size = New System.Drawing.Size(169, 21)
        Me.cbxInternal_activities_schema_lines_query_type.TabIndex = 204
        Me.cbxInternal_activities_schema_lines_input_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInternal_activities_schema_lines_input_type.FormattingEnabled = True
        Me.cbxInternal_activities_schema_lines_input_type.Location = New System.Drawing.Point(822, 117)
        Me.cbxInternal_activities_schema_lines_input_type.Name = "cbxInternal_activities_schema_lines_input_type"
        Me.cbxInternal_activities_schema_lines_input_type.Size = New System.Drawing.Size(169, 21)
        Me.cbxInternal_activities_schema_lines_input_type.TabIndex = 203
        Me.lblInternal_activities_schema_lines_input_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_input_type.Location = New System.Drawing.Point(705, 115)
        Me.lblInternal_activities_schema_lines_input_type.Name = "lblInternal_activities_schema_lines_input_type"
        Me.lblInternal_activities_schema_lines_input_type.Size = New System.Drawing.Size(83, 19)
        Me.lblInternal_activities_schema_lines_input_type.TabIndex = 202
        Me.lblInternal_activities_schema_lines_input_type.Text = "Input type"
        Me.lblInternal_activities_schema_lines_document_link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_document_link.Location = New System.Drawing.Point(395, 17)
        Me.lblInternal_activities_schema_lines_document_link.Name = "lblInternal_activities_schema_lines_document_link"
        Me.lblInternal_activities_schema_lines_document_link.Size = New System.Drawing.Size(83, 19)
        Me.lblInternal_activities_schema_lines_document_link.TabIndex = 201
        Me.lblInternal_activities_schema_lines_document_link.Text = "Document link"
        Me.lblInternal_activities_schema_lines_lower_bound.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_lower_bound.Location = New System.Drawing.Point(395, 121)
        Me.lblInternal_activities_schema_lines_lower_bound.Name = "lblInternal_activities_schema_lines_lower_bound"
        Me.lblInternal_activities_schema_lines_lower_bound.Size = New System.Drawing.Size(142, 19)
        Me.lblInternal_activities_schema_lines_lower_bound.TabIndex = 200
        Me.lblInternal_activities_schema_lines_lower_bound.Text = "Lower_limit"
        Me.txtInternal_activities_schema_lines_lower_bound.Location = New System.Drawing.Point(543, 121)
        Me.txtInternal_activities_schema_lines_lower_bound.MaxLength = 50
        Me.txtInternal_activities_schema_lines_lower_bound.Name = "txtInternal_activities_schema_lines_lower_bound"
        Me.txtInternal_activities_schema_lines_lower_bound.Size = New System.Drawing.Size(155, 21)
        Me.txtInternal_activities_schema_lines_lower_bound.TabIndex = 199
        Me.lblInternal_activities_schema_lines_upper_bound.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_upper_bound.Location = New System.Drawing.Point(395, 95)
        Me.lblInternal_activities_schema_lines_upper_bound.Name = "lblInternal_activities_schema_lines_upper_bound"
        Me.lblInternal_activities_schema_lines_upper_bound.Size = New System.Drawing.Size(142, 19)
        Me.lblInternal_activities_schema_lines_upper_bound.TabIndex = 198
        Me.lblInternal_activities_schema_lines_upper_bound.Text = "Upper limit"
        Me.txtInternal_activities_schema_lines_upper_bound.Location = New System.Drawing.Point(543, 95)
        Me.txtInternal_activities_schema_lines_upper_bound.MaxLength = 50
        Me.txtInternal_activities_schema_lines_upper_bound.Name = "txtInternal_activities_schema_lines_upper_bound"
        Me.txtInternal_activities_schema_lines_upper_bound.Size = New System.Drawing.Size(155, 21)
        Me.txtInternal_activities_schema_lines_upper_bound.TabIndex = 197
        Me.lblInternal_activities_schema_lines_nominal_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_nominal_value.Location = New System.Drawing.Point(395, 69)
        Me.lblInternal_activities_schema_lines_nominal_value.Name = "lblInternal_activities_schema_lines_nominal_value"
        Me.lblInternal_activities_schema_lines_nominal_value.Size = New System.Drawing.Size(142, 19)
        Me.lblInternal_activities_schema_lines_nominal_value.TabIndex = 196
        Me.lblInternal_activities_schema_lines_nominal_value.Text = "Nominal_value"
        Me.txtInternal_activities_schema_lines_nominal_value.Location = New System.Drawing.Point(543, 69)
        Me.txtInternal_activities_schema_lines_nominal_value.MaxLength = 50
        Me.txtInternal_activities_schema_lines_nominal_value.Name = "txtInternal_activities_schema_lines_nominal_value"
        Me.txtInternal_activities_schema_lines_nominal_value.Size = New System.Drawing.Size(155, 21)
        Me.txtInternal_activities_schema_lines_nominal_value.TabIndex = 195
        Me.lblInternal_activities_schema_lines_position_reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_position_reference.Location = New System.Drawing.Point(395, 43)
        Me.lblInternal_activities_schema_lines_position_reference.Name = "lblInternal_activities_schema_lines_position_reference"
        Me.lblInternal_activities_schema_lines_position_reference.Size = New System.Drawing.Size(142, 19)
        Me.lblInternal_activities_schema_lines_position_reference.TabIndex = 194
        Me.lblInternal_activities_schema_lines_position_reference.Text = "Position reference"
        Me.txtInternal_activities_schema_lines_position_reference.Location = New System.Drawing.Point(543, 43)
        Me.txtInternal_activities_schema_lines_position_reference.MaxLength = 50
        Me.txtInternal_activities_schema_lines_position_reference.Name = "txtInternal_activities_schema_lines_position_reference"
        Me.txtInternal_activities_schema_lines_position_reference.Size = New System.Drawing.Size(155, 21)
        Me.txtInternal_activities_schema_lines_position_reference.TabIndex = 193
        Me.lblInternal_activities_schema_lines_query_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_query_type.Location = New System.Drawing.Point(705, 143)
        Me.lblInternal_activities_schema_lines_query_type.Name = "lblInternal_activities_schema_lines_query_type"
        Me.lblInternal_activities_schema_lines_query_type.Size = New System.Drawing.Size(102, 19)
        Me.lblInternal_activities_schema_lines_query_type.TabIndex = 192
        Me.lblInternal_activities_schema_lines_query_type.Text = "Querytype"
        Me.lblChecklist_lines_operator_query.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_lines_operator_query.Location = New System.Drawing.Point(708, 14)
        Me.lblChecklist_lines_operator_query.Name = "lblChecklist_lines_operator_query"
        Me.lblChecklist_lines_operator_query.Size = New System.Drawing.Size(108, 54)
        Me.lblChecklist_lines_operator_query.TabIndex = 191
        Me.lblChecklist_lines_operator_query.Text = "Operator query"
        Me.txtChecklist_lines_operator_query.Location = New System.Drawing.Point(822, 13)
        Me.txtChecklist_lines_operator_query.MaxLength = 50
        Me.txtChecklist_lines_operator_query.Multiline = True
        Me.txtChecklist_lines_operator_query.Name = "txtChecklist_lines_operator_query"
        Me.txtChecklist_lines_operator_query.Size = New System.Drawing.Size(171, 98)
        Me.txtChecklist_lines_operator_query.TabIndex = 190
        Me.lblInternal_activities_schema_lines_value_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternal_activities_schema_lines_value_unit.Location = New System.Drawing.Point(395, 147)
        Me.lblInternal_activities_schema_lines_value_unit.Name = "lblInternal_activities_schema_lines_value_unit"
        Me.lblInternal_activities_schema_lines_value_unit.Size = New System.Drawing.Size(142, 19)
        Me.lblInternal_activities_schema_lines_value_unit.TabIndex = 189
        Me.lblInternal_activities_schema_lines_value_unit.Text = "Value unit"
        Me.txtInternal_activities_schema_lines_value_unit.Location = New System.Drawing.Point(543, 147)
        Me.txtInternal_activities_schema_lines_value_unit.MaxLength = 50
        Me.txtInternal_activities_schema_lines_value_unit.Name = "txtInternal_activities_schema_lines_value_unit"
        Me.txtInternal_activities_schema_lines_value_unit.Size = New System.Drawing.Size(155, 21)
        Me.txtInternal_activities_schema_lines_value_unit.TabIndex = 188
        Me.btnChecklist_line_show.Location = New System.Drawing.Point(299, 12)
        Me.btnChecklist_line_show.Name = "btnChecklist_line_show"
        Me.btnChecklist_line_show.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_line_show.TabIndex = 4
        Me.btnChecklist_line_show.Text = "Show"
        Me.btnChecklist_line_show.UseVisualStyleBackColor = True
        Me.cmbChecklist_line_checklist_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChecklist_line_checklist_id.FormattingEnabled = True
        Me.cmbChecklist_line_checklist_id.Location = New System.Drawing.Point(144, 16)
        Me.cmbChecklist_line_checklist_id.Name = "cmbChecklist_line_checklist_id"
        Me.cmbChecklist_line_checklist_id.Size = New System.Drawing.Size(149, 21)
        Me.cmbChecklist_line_checklist_id.TabIndex = 1
        Me.cmbChecklist_line_query.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChecklist_line_query.FormattingEnabled = True
        Me.cmbChecklist_line_query.Location = New System.Drawing.Point(144, 69)
        Me.cmbChecklist_line_query.Name = "cmbChecklist_line_query"
        Me.cmbChecklist_line_query.Size = New System.Drawing.Size(149, 21)
        Me.cmbChecklist_line_query.TabIndex = 3
        Me.lblChecklist_line_query.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_line_query.Location = New System.Drawing.Point(6, 69)
        Me.lblChecklist_line_query.Name = "lblChecklist_line_query"
        Me.lblChecklist_line_query.Size = New System.Drawing.Size(209, 19)
        Me.lblChecklist_line_query.TabIndex = 140
        Me.lblChecklist_line_query.Text = "Query"
        Me.dgvChecklist_line.AllowUserToAddRows = False
        Me.dgvChecklist_line.AllowUserToDeleteRows = False
        Me.dgvChecklist_line.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvChecklist_line.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChecklist_line.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvChecklist_line.Location = New System.Drawing.Point(3, 173)
        Me.dgvChecklist_line.MultiSelect = False
        Me.dgvChecklist_line.Name = "dgvChecklist_line"
        Me.dgvChecklist_line.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvChecklist_line.Size = New System.Drawing.Size(997, 384)
        Me.dgvChecklist_line.TabIndex = 23
        Me.dgvChecklist_line.TabStop = False
        Me.lblChecklist_line_rownumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_line_rownumber.Location = New System.Drawing.Point(6, 43)
        Me.lblChecklist_line_rownumber.Name = "lblChecklist_line_rownumber"
        Me.lblChecklist_line_rownumber.Size = New System.Drawing.Size(132, 23)
        Me.lblChecklist_line_rownumber.TabIndex = 116
        Me.lblChecklist_line_rownumber.Text = "Rownumber"
        Me.txtChecklist_line_rownumber.Location = New System.Drawing.Point(144, 43)
        Me.txtChecklist_line_rownumber.MaxLength = 50
        Me.txtChecklist_line_rownumber.Name = "txtChecklist_line_rownumber"
        Me.txtChecklist_line_rownumber.Size = New System.Drawing.Size(149, 21)
        Me.txtChecklist_line_rownumber.TabIndex = 2
        Me.lblChecklist_line_checklist_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_line_checklist_id.Location = New System.Drawing.Point(6, 16)
        Me.lblChecklist_line_checklist_id.Name = "lblChecklist_line_checklist_id"
        Me.lblChecklist_line_checklist_id.Size = New System.Drawing.Size(235, 19)
        Me.lblChecklist_line_checklist_id.TabIndex = 86
        Me.lblChecklist_line_checklist_id.Text = "Checklist ID *"
        Me.gpbChecklist_line_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbChecklist_line_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbChecklist_line_head.Controls.Add(Me.picChecklist_lines)
        Me.gpbChecklist_line_head.Controls.Add(Me.lblChecklist_line_head)
        Me.gpbChecklist_line_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbChecklist_line_head.Name = "gpbChecklist_line_head"
        Me.gpbChecklist_line_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbChecklist_line_head.TabIndex = 160
        Me.gpbChecklist_line_head.TabStop = False
        Me.picChecklist_lines.Image = CType(resources.GetObject("picChecklist_lines.Image"), System.Drawing.Image)
        Me.picChecklist_lines.Location = New System.Drawing.Point(5, 9)
        Me.picChecklist_lines.Name = "picChecklist_lines"
        Me.picChecklist_lines.Size = New System.Drawing.Size(24, 25)
        Me.picChecklist_lines.TabIndex = 150
        Me.picChecklist_lines.TabStop = False
        Me.lblChecklist_line_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_line_head.Location = New System.Drawing.Point(34, 10)
        Me.lblChecklist_line_head.Name = "lblChecklist_line_head"
        Me.lblChecklist_line_head.Size = New System.Drawing.Size(460, 20)
        Me.lblChecklist_line_head.TabIndex = 0
        Me.lblChecklist_line_head.Text = "Checklist line"
        Me.tabpChecklist_queries.Controls.Add(Me.btnChecklist_query_update)
        Me.tabpChecklist_queries.Controls.Add(Me.btnChecklist_query_edit)
        Me.tabpChecklist_queries.Controls.Add(Me.btnChecklist_query_delete)
        Me.tabpChecklist_queries.Controls.Add(Me.btnChecklist_query_save)
        Me.tabpChecklist_queries.Controls.Add(Me.btnChecklist_query_cancel)
        Me.tabpChecklist_queries.Controls.Add(Me.GroupBox2)
        Me.tabpChecklist_queries.Controls.Add(Me.gpbChecklist_queries_head)
        Me.tabpChecklist_queries.Location = New System.Drawing.Point(4, 22)
        Me.tabpChecklist_queries.Name = "tabpChecklist_queries"
        Me.tabpChecklist_queries.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpChecklist_queries.Size = New System.Drawing.Size(999, 637)
        Me.tabpChecklist_queries.TabIndex = 52
        Me.tabpChecklist_queries.Text = "Checklist queries"
        Me.tabpChecklist_queries.UseVisualStyleBackColor = True
        Me.btnChecklist_query_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_query_update.Location = New System.Drawing.Point(529, 609)
        Me.btnChecklist_query_update.Name = "btnChecklist_query_update"
        Me.btnChecklist_query_update.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_query_update.TabIndex = 4
        Me.btnChecklist_query_update.Text = "Update"
        Me.btnChecklist_query_update.UseVisualStyleBackColor = True
        Me.btnChecklist_query_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_query_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnChecklist_query_edit.Name = "btnChecklist_query_edit"
        Me.btnChecklist_query_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_query_edit.TabIndex = 5
        Me.btnChecklist_query_edit.Text = "Edit"
        Me.btnChecklist_query_edit.UseVisualStyleBackColor = True
        Me.btnChecklist_query_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_query_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnChecklist_query_delete.Name = "btnChecklist_query_delete"
        Me.btnChecklist_query_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_query_delete.TabIndex = 6
        Me.btnChecklist_query_delete.Text = "Delete"
        Me.btnChecklist_query_delete.UseVisualStyleBackColor = True
        Me.btnChecklist_query_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_query_save.Location = New System.Drawing.Point(817, 609)
        Me.btnChecklist_query_save.Name = "btnChecklist_query_save"
        Me.btnChecklist_query_save.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_query_save.TabIndex = 7
        Me.btnChecklist_query_save.Text = "Save new"
        Me.btnChecklist_query_save.UseVisualStyleBackColor = True
        Me.btnChecklist_query_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChecklist_query_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnChecklist_query_cancel.Name = "btnChecklist_query_cancel"
        Me.btnChecklist_query_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnChecklist_query_cancel.TabIndex = 8
        Me.btnChecklist_query_cancel.Text = "Cancel"
        Me.btnChecklist_query_cancel.UseVisualStyleBackColor = True
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtChecklist_query_question_note)
        Me.GroupBox2.Controls.Add(Me.txtChecklist_query_id)
        Me.GroupBox2.Controls.Add(Me.lblChecklist_query_question_note)
        Me.GroupBox2.Controls.Add(Me.dgvChecklist_query_question)
        Me.GroupBox2.Controls.Add(Me.lblChecklist_query_question)
        Me.GroupBox2.Controls.Add(Me.txtChecklist_query_question)
        Me.GroupBox2.Controls.Add(Me.lblChecklist_query_id)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1003, 563)
        Me.GroupBox2.TabIndex = 162
        Me.GroupBox2.TabStop = False
        Me.txtChecklist_query_question_note.Location = New System.Drawing.Point(250, 68)
        Me.txtChecklist_query_question_note.MaxLength = 50
        Me.txtChecklist_query_question_note.Name = "txtChecklist_query_question_note"
        Me.txtChecklist_query_question_note.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_query_question_note.TabIndex = 3
        Me.txtChecklist_query_id.Location = New System.Drawing.Point(250, 15)
        Me.txtChecklist_query_id.MaxLength = 50
        Me.txtChecklist_query_id.Name = "txtChecklist_query_id"
        Me.txtChecklist_query_id.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_query_id.TabIndex = 1
        Me.lblChecklist_query_question_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_query_question_note.Location = New System.Drawing.Point(6, 69)
        Me.lblChecklist_query_question_note.Name = "lblChecklist_query_question_note"
        Me.lblChecklist_query_question_note.Size = New System.Drawing.Size(209, 19)
        Me.lblChecklist_query_question_note.TabIndex = 140
        Me.lblChecklist_query_question_note.Text = "Note"
        Me.dgvChecklist_query_question.AllowUserToAddRows = False
        Me.dgvChecklist_query_question.AllowUserToDeleteRows = False
        Me.dgvChecklist_query_question.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvChecklist_query_question.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChecklist_query_question.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvChecklist_query_question.Location = New System.Drawing.Point(3, 105)
        Me.dgvChecklist_query_question.MultiSelect = False
        Me.dgvChecklist_query_question.Name = "dgvChecklist_query_question"
        Me.dgvChecklist_query_question.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvChecklist_query_question.Size = New System.Drawing.Size(997, 452)
        Me.dgvChecklist_query_question.TabIndex = 23
        Me.dgvChecklist_query_question.TabStop = False
        Me.lblChecklist_query_question.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_query_question.Location = New System.Drawing.Point(6, 43)
        Me.lblChecklist_query_question.Name = "lblChecklist_query_question"
        Me.lblChecklist_query_question.Size = New System.Drawing.Size(210, 23)
        Me.lblChecklist_query_question.TabIndex = 116
        Me.lblChecklist_query_question.Text = "Question *"
        Me.txtChecklist_query_question.Location = New System.Drawing.Point(250, 42)
        Me.txtChecklist_query_question.MaxLength = 50
        Me.txtChecklist_query_question.Name = "txtChecklist_query_question"
        Me.txtChecklist_query_question.Size = New System.Drawing.Size(230, 21)
        Me.txtChecklist_query_question.TabIndex = 2
        Me.lblChecklist_query_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_query_id.Location = New System.Drawing.Point(6, 16)
        Me.lblChecklist_query_id.Name = "lblChecklist_query_id"
        Me.lblChecklist_query_id.Size = New System.Drawing.Size(235, 19)
        Me.lblChecklist_query_id.TabIndex = 86
        Me.lblChecklist_query_id.Text = "Checklist query ID *"
        Me.gpbChecklist_queries_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbChecklist_queries_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbChecklist_queries_head.Controls.Add(Me.picChecklist_query)
        Me.gpbChecklist_queries_head.Controls.Add(Me.lblChecklist_query_head)
        Me.gpbChecklist_queries_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbChecklist_queries_head.Name = "gpbChecklist_queries_head"
        Me.gpbChecklist_queries_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbChecklist_queries_head.TabIndex = 160
        Me.gpbChecklist_queries_head.TabStop = False
        Me.picChecklist_query.Image = CType(resources.GetObject("picChecklist_query.Image"), System.Drawing.Image)
        Me.picChecklist_query.Location = New System.Drawing.Point(5, 9)
        Me.picChecklist_query.Name = "picChecklist_query"
        Me.picChecklist_query.Size = New System.Drawing.Size(24, 25)
        Me.picChecklist_query.TabIndex = 150
        Me.picChecklist_query.TabStop = False
        Me.lblChecklist_query_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecklist_query_head.Location = New System.Drawing.Point(34, 10)
        Me.lblChecklist_query_head.Name = "lblChecklist_query_head"
        Me.lblChecklist_query_head.Size = New System.Drawing.Size(460, 20)
        Me.lblChecklist_query_head.TabIndex = 0
        Me.lblChecklist_query_head.Text = "Checklist query"
        Me.tabpAssociated_company.Controls.Add(Me.btnAssociated_company_update)
        Me.tabpAssociated_company.Controls.Add(Me.btnAssociated_company_edit)
        Me.tabpAssociated_company.Controls.Add(Me.btnAssociated_company_delete)
        Me.tabpAssociated_company.Controls.Add(Me.btnAssociated_company_save)
        Me.tabpAssociated_company.Controls.Add(Me.btnAssociated_company_cancel)
        Me.tabpAssociated_company.Controls.Add(Me.gpbAssociated_company)
        Me.tabpAssociated_company.Controls.Add(Me.gpbAssociated_company_head)
        Me.tabpAssociated_company.Location = New System.Drawing.Point(4, 22)
        Me.tabpAssociated_company.Name = "tabpAssociated_company"
        Me.tabpAssociated_company.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAssociated_company.Size = New System.Drawing.Size(999, 637)
        Me.tabpAssociated_company.TabIndex = 61
        Me.tabpAssociated_company.Text = "Associated company"
        Me.tabpAssociated_company.UseVisualStyleBackColor = True
        Me.btnAssociated_company_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssociated_company_update.Location = New System.Drawing.Point(529, 609)
        Me.btnAssociated_company_update.Name = "btnAssociated_company_update"
        Me.btnAssociated_company_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_update.TabIndex = 164
        Me.btnAssociated_company_update.Text = "Update"
        Me.btnAssociated_company_update.UseVisualStyleBackColor = True
        Me.btnAssociated_company_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssociated_company_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnAssociated_company_edit.Name = "btnAssociated_company_edit"
        Me.btnAssociated_company_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_edit.TabIndex = 165
        Me.btnAssociated_company_edit.Text = "Edit"
        Me.btnAssociated_company_edit.UseVisualStyleBackColor = True
        Me.btnAssociated_company_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssociated_company_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnAssociated_company_delete.Name = "btnAssociated_company_delete"
        Me.btnAssociated_company_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_delete.TabIndex = 166
        Me.btnAssociated_company_delete.Text = "Delete"
        Me.btnAssociated_company_delete.UseVisualStyleBackColor = True
        Me.btnAssociated_company_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssociated_company_save.Location = New System.Drawing.Point(817, 609)
        Me.btnAssociated_company_save.Name = "btnAssociated_company_save"
        Me.btnAssociated_company_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_save.TabIndex = 167
        Me.btnAssociated_company_save.Text = "Save new"
        Me.btnAssociated_company_save.UseVisualStyleBackColor = True
        Me.btnAssociated_company_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssociated_company_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnAssociated_company_cancel.Name = "btnAssociated_company_cancel"
        Me.btnAssociated_company_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_cancel.TabIndex = 168
        Me.btnAssociated_company_cancel.Text = "Cancel"
        Me.btnAssociated_company_cancel.UseVisualStyleBackColor = True
        Me.gpbAssociated_company.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAssociated_company.Controls.Add(Me.txtAssociated_company_daughter)
        Me.gpbAssociated_company.Controls.Add(Me.dgvAssociated_company)
        Me.gpbAssociated_company.Controls.Add(Me.lblAssociated_company_key)
        Me.gpbAssociated_company.Controls.Add(Me.txtAssociated_company_key)
        Me.gpbAssociated_company.Controls.Add(Me.lblAssociated_company_daughter)
        Me.gpbAssociated_company.Location = New System.Drawing.Point(2, 40)
        Me.gpbAssociated_company.Name = "gpbAssociated_company"
        Me.gpbAssociated_company.Size = New System.Drawing.Size(1003, 563)
        Me.gpbAssociated_company.TabIndex = 163
        Me.gpbAssociated_company.TabStop = False
        Me.txtAssociated_company_daughter.Location = New System.Drawing.Point(406, 14)
        Me.txtAssociated_company_daughter.MaxLength = 50
        Me.txtAssociated_company_daughter.Name = "txtAssociated_company_daughter"
        Me.txtAssociated_company_daughter.Size = New System.Drawing.Size(230, 21)
        Me.txtAssociated_company_daughter.TabIndex = 1
        Me.dgvAssociated_company.AllowUserToAddRows = False
        Me.dgvAssociated_company.AllowUserToDeleteRows = False
        Me.dgvAssociated_company.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAssociated_company.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAssociated_company.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAssociated_company.Location = New System.Drawing.Point(3, 87)
        Me.dgvAssociated_company.MultiSelect = False
        Me.dgvAssociated_company.Name = "dgvAssociated_company"
        Me.dgvAssociated_company.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAssociated_company.Size = New System.Drawing.Size(997, 470)
        Me.dgvAssociated_company.TabIndex = 23
        Me.dgvAssociated_company.TabStop = False
        Me.lblAssociated_company_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssociated_company_key.Location = New System.Drawing.Point(6, 43)
        Me.lblAssociated_company_key.Name = "lblAssociated_company_key"
        Me.lblAssociated_company_key.Size = New System.Drawing.Size(379, 23)
        Me.lblAssociated_company_key.TabIndex = 116
        Me.lblAssociated_company_key.Text = "Company key *"
        Me.txtAssociated_company_key.Location = New System.Drawing.Point(406, 41)
        Me.txtAssociated_company_key.MaxLength = 50
        Me.txtAssociated_company_key.Name = "txtAssociated_company_key"
        Me.txtAssociated_company_key.Size = New System.Drawing.Size(230, 21)
        Me.txtAssociated_company_key.TabIndex = 2
        Me.lblAssociated_company_daughter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssociated_company_daughter.Location = New System.Drawing.Point(6, 16)
        Me.lblAssociated_company_daughter.Name = "lblAssociated_company_daughter"
        Me.lblAssociated_company_daughter.Size = New System.Drawing.Size(379, 19)
        Me.lblAssociated_company_daughter.TabIndex = 86
        Me.lblAssociated_company_daughter.Text = "Associated company id"
        Me.gpbAssociated_company_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAssociated_company_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAssociated_company_head.Controls.Add(Me.picAssociated_company)
        Me.gpbAssociated_company_head.Controls.Add(Me.lblAssociated_company_head)
        Me.gpbAssociated_company_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbAssociated_company_head.Name = "gpbAssociated_company_head"
        Me.gpbAssociated_company_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbAssociated_company_head.TabIndex = 161
        Me.gpbAssociated_company_head.TabStop = False
        Me.picAssociated_company.Image = CType(resources.GetObject("picAssociated_company.Image"), System.Drawing.Image)
        Me.picAssociated_company.Location = New System.Drawing.Point(5, 9)
        Me.picAssociated_company.Name = "picAssociated_company"
        Me.picAssociated_company.Size = New System.Drawing.Size(24, 25)
        Me.picAssociated_company.TabIndex = 150
        Me.picAssociated_company.TabStop = False
        Me.lblAssociated_company_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssociated_company_head.Location = New System.Drawing.Point(34, 10)
        Me.lblAssociated_company_head.Name = "lblAssociated_company_head"
        Me.lblAssociated_company_head.Size = New System.Drawing.Size(460, 20)
        Me.lblAssociated_company_head.TabIndex = 0
        Me.lblAssociated_company_head.Text = "Associated company"
        Me.tabpPager_groups.Controls.Add(Me.btnPager_groups_update)
        Me.tabpPager_groups.Controls.Add(Me.btnPager_groups_edit)
        Me.tabpPager_groups.Controls.Add(Me.btnPager_groups_delete)
        Me.tabpPager_groups.Controls.Add(Me.btnPager_groups_save)
        Me.tabpPager_groups.Controls.Add(Me.btnPager_groups_cancel)
        Me.tabpPager_groups.Controls.Add(Me.gpbPager_group)
        Me.tabpPager_groups.Controls.Add(Me.gpbPager_group_head)
        Me.tabpPager_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpPager_groups.Name = "tabpPager_groups"
        Me.tabpPager_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPager_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpPager_groups.TabIndex = 65
        Me.tabpPager_groups.Text = "Pager groups"
        Me.tabpPager_groups.UseVisualStyleBackColor = True
        Me.btnPager_groups_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_groups_update.Location = New System.Drawing.Point(525, 611)
        Me.btnPager_groups_update.Name = "btnPager_groups_update"
        Me.btnPager_groups_update.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_groups_update.TabIndex = 3
        Me.btnPager_groups_update.Text = "Update"
        Me.btnPager_groups_update.UseVisualStyleBackColor = True
        Me.btnPager_groups_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_groups_edit.Location = New System.Drawing.Point(621, 611)
        Me.btnPager_groups_edit.Name = "btnPager_groups_edit"
        Me.btnPager_groups_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_groups_edit.TabIndex = 4
        Me.btnPager_groups_edit.Text = "Edit"
        Me.btnPager_groups_edit.UseVisualStyleBackColor = True
        Me.btnPager_groups_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_groups_delete.Location = New System.Drawing.Point(717, 611)
        Me.btnPager_groups_delete.Name = "btnPager_groups_delete"
        Me.btnPager_groups_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_groups_delete.TabIndex = 5
        Me.btnPager_groups_delete.Text = "Delete"
        Me.btnPager_groups_delete.UseVisualStyleBackColor = True
        Me.btnPager_groups_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_groups_save.Location = New System.Drawing.Point(813, 611)
        Me.btnPager_groups_save.Name = "btnPager_groups_save"
        Me.btnPager_groups_save.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_groups_save.TabIndex = 6
        Me.btnPager_groups_save.Text = "Save new"
        Me.btnPager_groups_save.UseVisualStyleBackColor = True
        Me.btnPager_groups_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_groups_cancel.Location = New System.Drawing.Point(909, 611)
        Me.btnPager_groups_cancel.Name = "btnPager_groups_cancel"
        Me.btnPager_groups_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_groups_cancel.TabIndex = 7
        Me.btnPager_groups_cancel.Text = "Cancel"
        Me.btnPager_groups_cancel.UseVisualStyleBackColor = True
        Me.gpbPager_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPager_group.Controls.Add(Me.lblPager_group_id)
        Me.gpbPager_group.Controls.Add(Me.txtPager_group_id)
        Me.gpbPager_group.Controls.Add(Me.txtPager_group_description)
        Me.gpbPager_group.Controls.Add(Me.lblPager_group_description)
        Me.gpbPager_group.Controls.Add(Me.dgvPager_group)
        Me.gpbPager_group.Location = New System.Drawing.Point(1, 36)
        Me.gpbPager_group.Name = "gpbPager_group"
        Me.gpbPager_group.Size = New System.Drawing.Size(1003, 571)
        Me.gpbPager_group.TabIndex = 137
        Me.gpbPager_group.TabStop = False
        Me.lblPager_group_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_group_id.Location = New System.Drawing.Point(6, 16)
        Me.lblPager_group_id.Name = "lblPager_group_id"
        Me.lblPager_group_id.Size = New System.Drawing.Size(210, 23)
        Me.lblPager_group_id.TabIndex = 124
        Me.lblPager_group_id.Text = "Group ID"
        Me.txtPager_group_id.Location = New System.Drawing.Point(245, 15)
        Me.txtPager_group_id.Name = "txtPager_group_id"
        Me.txtPager_group_id.Size = New System.Drawing.Size(230, 21)
        Me.txtPager_group_id.TabIndex = 1
        Me.txtPager_group_description.Location = New System.Drawing.Point(245, 41)
        Me.txtPager_group_description.MaxLength = 30
        Me.txtPager_group_description.Name = "txtPager_group_description"
        Me.txtPager_group_description.Size = New System.Drawing.Size(230, 21)
        Me.txtPager_group_description.TabIndex = 2
        Me.lblPager_group_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_group_description.Location = New System.Drawing.Point(6, 43)
        Me.lblPager_group_description.Name = "lblPager_group_description"
        Me.lblPager_group_description.Size = New System.Drawing.Size(209, 19)
        Me.lblPager_group_description.TabIndex = 125
        Me.lblPager_group_description.Text = "Description"
        Me.dgvPager_group.AllowUserToAddRows = False
        Me.dgvPager_group.AllowUserToDeleteRows = False
        Me.dgvPager_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPager_group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPager_group.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPager_group.Location = New System.Drawing.Point(2, 81)
        Me.dgvPager_group.MultiSelect = False
        Me.dgvPager_group.Name = "dgvPager_group"
        Me.dgvPager_group.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPager_group.Size = New System.Drawing.Size(997, 484)
        Me.dgvPager_group.TabIndex = 77
        Me.dgvPager_group.TabStop = False
        Me.gpbPager_group_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPager_group_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPager_group_head.Controls.Add(Me.picPager_group)
        Me.gpbPager_group_head.Controls.Add(Me.lblPager_group_head)
        Me.gpbPager_group_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbPager_group_head.Name = "gpbPager_group_head"
        Me.gpbPager_group_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbPager_group_head.TabIndex = 136
        Me.gpbPager_group_head.TabStop = False
        Me.picPager_group.Image = CType(resources.GetObject("picPager_group.Image"), System.Drawing.Image)
        Me.picPager_group.Location = New System.Drawing.Point(8, 8)
        Me.picPager_group.Name = "picPager_group"
        Me.picPager_group.Size = New System.Drawing.Size(24, 25)
        Me.picPager_group.TabIndex = 1
        Me.picPager_group.TabStop = False
        Me.lblPager_group_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPager_group_head.Location = New System.Drawing.Point(34, 11)
        Me.lblPager_group_head.Name = "lblPager_group_head"
        Me.lblPager_group_head.Size = New System.Drawing.Size(460, 20)
        Me.lblPager_group_head.TabIndex = 0
        Me.lblPager_group_head.Text = "Define Pager group"
        Me.tabpPager_pager.Controls.Add(Me.btnPager_update)
        Me.tabpPager_pager.Controls.Add(Me.btnPager_edit)
        Me.tabpPager_pager.Controls.Add(Me.btnPager_delete)
        Me.tabpPager_pager.Controls.Add(Me.btnPager_save)
        Me.tabpPager_pager.Controls.Add(Me.btnPager_cancel)
        Me.tabpPager_pager.Controls.Add(Me.gppPager)
        Me.tabpPager_pager.Controls.Add(Me.gpbPager_head)
        Me.tabpPager_pager.Location = New System.Drawing.Point(4, 22)
        Me.tabpPager_pager.Name = "tabpPager_pager"
        Me.tabpPager_pager.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPager_pager.Size = New System.Drawing.Size(999, 637)
        Me.tabpPager_pager.TabIndex = 66
        Me.tabpPager_pager.Text = "Pager"
        Me.tabpPager_pager.UseVisualStyleBackColor = True
        Me.btnPager_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_update.Location = New System.Drawing.Point(527, 611)
        Me.btnPager_update.Name = "btnPager_update"
        Me.btnPager_update.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_update.TabIndex = 4
        Me.btnPager_update.Text = "Update"
        Me.btnPager_update.UseVisualStyleBackColor = True
        Me.btnPager_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_edit.Location = New System.Drawing.Point(623, 611)
        Me.btnPager_edit.Name = "btnPager_edit"
        Me.btnPager_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_edit.TabIndex = 5
        Me.btnPager_edit.Text = "Edit"
        Me.btnPager_edit.UseVisualStyleBackColor = True
        Me.btnPager_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_delete.Location = New System.Drawing.Point(719, 611)
        Me.btnPager_delete.Name = "btnPager_delete"
        Me.btnPager_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_delete.TabIndex = 6
        Me.btnPager_delete.Text = "Delete"
        Me.btnPager_delete.UseVisualStyleBackColor = True
        Me.btnPager_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_save.Location = New System.Drawing.Point(815, 611)
        Me.btnPager_save.Name = "btnPager_save"
        Me.btnPager_save.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_save.TabIndex = 7
        Me.btnPager_save.Text = "Save new"
        Me.btnPager_save.UseVisualStyleBackColor = True
        Me.btnPager_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPager_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnPager_cancel.Name = "btnPager_cancel"
        Me.btnPager_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnPager_cancel.TabIndex = 8
        Me.btnPager_cancel.Text = "Cancel"
        Me.btnPager_cancel.UseVisualStyleBackColor = True
        Me.gppPager.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gppPager.Controls.Add(Me.cmbPager_pager_group)
        Me.gppPager.Controls.Add(Me.lblPager_pager_id)
    End Sub

End Class
