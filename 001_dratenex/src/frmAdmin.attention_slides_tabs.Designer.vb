Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.cmbAttention_graphics_view_machine_id.Name = "cmbAttention_graphics_view_machine_id"
        Me.cmbAttention_graphics_view_machine_id.Size = New System.Drawing.Size(372, 21)
        Me.cmbAttention_graphics_view_machine_id.TabIndex = 3
        '
        'cmbAttention_graphics_view_slide_id
        '
        Me.cmbAttention_graphics_view_slide_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_graphics_view_slide_id.FormattingEnabled = True
        Me.cmbAttention_graphics_view_slide_id.Location = New System.Drawing.Point(263, 16)
        Me.cmbAttention_graphics_view_slide_id.Name = "cmbAttention_graphics_view_slide_id"
        Me.cmbAttention_graphics_view_slide_id.Size = New System.Drawing.Size(372, 21)
        Me.cmbAttention_graphics_view_slide_id.TabIndex = 1
        '
        'lblAttention_graphics_view_slide_id
        '
        Me.lblAttention_graphics_view_slide_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_slide_id.Location = New System.Drawing.Point(5, 17)
        Me.lblAttention_graphics_view_slide_id.Name = "lblAttention_graphics_view_slide_id"
        Me.lblAttention_graphics_view_slide_id.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_graphics_view_slide_id.TabIndex = 134
        Me.lblAttention_graphics_view_slide_id.Text = "Slide id *"
        '
        'cmbAttention_graphics_view_symbol_id
        '
        Me.cmbAttention_graphics_view_symbol_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_graphics_view_symbol_id.FormattingEnabled = True
        Me.cmbAttention_graphics_view_symbol_id.Location = New System.Drawing.Point(263, 43)
        Me.cmbAttention_graphics_view_symbol_id.Name = "cmbAttention_graphics_view_symbol_id"
        Me.cmbAttention_graphics_view_symbol_id.Size = New System.Drawing.Size(372, 21)
        Me.cmbAttention_graphics_view_symbol_id.TabIndex = 2
        '
        'lblAttention_graphics_view_tool_tip
        '
        Me.lblAttention_graphics_view_tool_tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_tool_tip.Location = New System.Drawing.Point(5, 150)
        Me.lblAttention_graphics_view_tool_tip.Name = "lblAttention_graphics_view_tool_tip"
        Me.lblAttention_graphics_view_tool_tip.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_graphics_view_tool_tip.TabIndex = 130
        Me.lblAttention_graphics_view_tool_tip.Text = "Tooltip"
        '
        'txtAttention_graphics_view_tool_tip
        '
        Me.txtAttention_graphics_view_tool_tip.Location = New System.Drawing.Point(263, 149)
        Me.txtAttention_graphics_view_tool_tip.MaxLength = 500
        Me.txtAttention_graphics_view_tool_tip.Name = "txtAttention_graphics_view_tool_tip"
        Me.txtAttention_graphics_view_tool_tip.Size = New System.Drawing.Size(372, 21)
        Me.txtAttention_graphics_view_tool_tip.TabIndex = 6
        '
        'lblAttention_graphics_view_y_pos
        '
        Me.lblAttention_graphics_view_y_pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_y_pos.Location = New System.Drawing.Point(4, 124)
        Me.lblAttention_graphics_view_y_pos.Name = "lblAttention_graphics_view_y_pos"
        Me.lblAttention_graphics_view_y_pos.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_graphics_view_y_pos.TabIndex = 128
        Me.lblAttention_graphics_view_y_pos.Text = "Y pos *"
        '
        'lblAttention_graphics_view_symbol_id
        '
        Me.lblAttention_graphics_view_symbol_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_symbol_id.Location = New System.Drawing.Point(5, 44)
        Me.lblAttention_graphics_view_symbol_id.Name = "lblAttention_graphics_view_symbol_id"
        Me.lblAttention_graphics_view_symbol_id.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_graphics_view_symbol_id.TabIndex = 124
        Me.lblAttention_graphics_view_symbol_id.Text = "Symbol id *"
        '
        'txtAttention_graphics_view_x_pos
        '
        Me.txtAttention_graphics_view_x_pos.Location = New System.Drawing.Point(263, 97)
        Me.txtAttention_graphics_view_x_pos.MaxLength = 500
        Me.txtAttention_graphics_view_x_pos.Name = "txtAttention_graphics_view_x_pos"
        Me.txtAttention_graphics_view_x_pos.Size = New System.Drawing.Size(372, 21)
        Me.txtAttention_graphics_view_x_pos.TabIndex = 4
        '
        'txtAttention_graphics_view_y_pos
        '
        Me.txtAttention_graphics_view_y_pos.Location = New System.Drawing.Point(263, 123)
        Me.txtAttention_graphics_view_y_pos.MaxLength = 500
        Me.txtAttention_graphics_view_y_pos.Name = "txtAttention_graphics_view_y_pos"
        Me.txtAttention_graphics_view_y_pos.Size = New System.Drawing.Size(372, 21)
        Me.txtAttention_graphics_view_y_pos.TabIndex = 5
        '
        'lblAttention_graphics_view_x_pos
        '
        Me.lblAttention_graphics_view_x_pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_x_pos.Location = New System.Drawing.Point(4, 98)
        Me.lblAttention_graphics_view_x_pos.Name = "lblAttention_graphics_view_x_pos"
        Me.lblAttention_graphics_view_x_pos.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_graphics_view_x_pos.TabIndex = 125
        Me.lblAttention_graphics_view_x_pos.Text = "X pos *"
        '
        'lblAttention_graphics_view_machine_id
        '
        Me.lblAttention_graphics_view_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_graphics_view_machine_id.Location = New System.Drawing.Point(4, 71)
        Me.lblAttention_graphics_view_machine_id.Name = "lblAttention_graphics_view_machine_id"
        Me.lblAttention_graphics_view_machine_id.Size = New System.Drawing.Size(198, 19)
        Me.lblAttention_graphics_view_machine_id.TabIndex = 126
        Me.lblAttention_graphics_view_machine_id.Text = "Machine id *"
        '
        'dgvAttention_graphics_view
        '
        Me.dgvAttention_graphics_view.AllowUserToAddRows = False
        Me.dgvAttention_graphics_view.AllowUserToDeleteRows = False
        Me.dgvAttention_graphics_view.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_graphics_view.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_graphics_view.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_graphics_view.Location = New System.Drawing.Point(1, 344)
        Me.dgvAttention_graphics_view.MultiSelect = False
        Me.dgvAttention_graphics_view.Name = "dgvAttention_graphics_view"
        Me.dgvAttention_graphics_view.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_graphics_view.Size = New System.Drawing.Size(997, 215)
        Me.dgvAttention_graphics_view.TabIndex = 77
        Me.dgvAttention_graphics_view.TabStop = False
        '
        'btnAttention_graphics_view_cancel
        '
        Me.btnAttention_graphics_view_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_graphics_view_cancel.Location = New System.Drawing.Point(913, 607)
        Me.btnAttention_graphics_view_cancel.Name = "btnAttention_graphics_view_cancel"
        Me.btnAttention_graphics_view_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_graphics_view_cancel.TabIndex = 11
        Me.btnAttention_graphics_view_cancel.Text = "Cancel"
        Me.btnAttention_graphics_view_cancel.UseVisualStyleBackColor = True
        '
        'btnAttention_graphics_view_save
        '
        Me.btnAttention_graphics_view_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_graphics_view_save.Location = New System.Drawing.Point(817, 607)
        Me.btnAttention_graphics_view_save.Name = "btnAttention_graphics_view_save"
        Me.btnAttention_graphics_view_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_graphics_view_save.TabIndex = 10
        Me.btnAttention_graphics_view_save.Text = "Save new"
        Me.btnAttention_graphics_view_save.UseVisualStyleBackColor = True
        '
        'btnAttention_graphics_view_delete
        '
        Me.btnAttention_graphics_view_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_graphics_view_delete.Location = New System.Drawing.Point(721, 607)
        Me.btnAttention_graphics_view_delete.Name = "btnAttention_graphics_view_delete"
        Me.btnAttention_graphics_view_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_graphics_view_delete.TabIndex = 9
        Me.btnAttention_graphics_view_delete.Text = "Delete"
        Me.btnAttention_graphics_view_delete.UseVisualStyleBackColor = True
        '
        'btnAttention_graphics_view_edit
        '
        Me.btnAttention_graphics_view_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_graphics_view_edit.Location = New System.Drawing.Point(625, 607)
        Me.btnAttention_graphics_view_edit.Name = "btnAttention_graphics_view_edit"
        Me.btnAttention_graphics_view_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_graphics_view_edit.TabIndex = 8
        Me.btnAttention_graphics_view_edit.Text = "Edit"
        Me.btnAttention_graphics_view_edit.UseVisualStyleBackColor = True
        '
        'btnAttention_graphics_view_update
        '
        Me.btnAttention_graphics_view_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_graphics_view_update.Location = New System.Drawing.Point(529, 607)
        Me.btnAttention_graphics_view_update.Name = "btnAttention_graphics_view_update"
        Me.btnAttention_graphics_view_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_graphics_view_update.TabIndex = 7
        Me.btnAttention_graphics_view_update.Text = "Update"
        Me.btnAttention_graphics_view_update.UseVisualStyleBackColor = True
        '
        'tabpAttention_slide
        '
        Me.tabpAttention_slide.Controls.Add(Me.gpbAttention_slide)
        Me.tabpAttention_slide.Controls.Add(Me.btnAttention_slides_update)
        Me.tabpAttention_slide.Controls.Add(Me.gpbAttention_slide_head)
        Me.tabpAttention_slide.Controls.Add(Me.btnAttention_slides_edit)
        Me.tabpAttention_slide.Controls.Add(Me.btnAttention_slides_cancel)
        Me.tabpAttention_slide.Controls.Add(Me.btnAttention_slides_delete)
        Me.tabpAttention_slide.Controls.Add(Me.btnAttention_slides_save)
        Me.tabpAttention_slide.Location = New System.Drawing.Point(4, 22)
        Me.tabpAttention_slide.Name = "tabpAttention_slide"
        Me.tabpAttention_slide.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAttention_slide.Size = New System.Drawing.Size(999, 637)
        Me.tabpAttention_slide.TabIndex = 23
        Me.tabpAttention_slide.Text = "Attention slide"
        Me.tabpAttention_slide.UseVisualStyleBackColor = True
        '
        'gpbAttention_slide
        '
        Me.gpbAttention_slide.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_DB_backgrounds)
        Me.gpbAttention_slide.Controls.Add(Me.btnAttention_slides_backdrop_path)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_backdropsize_width)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_backdropsize_width)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_backdropsize_height)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_backdropsize_height)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_backdrop)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_backdrop)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_KPI4)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_KPI4)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_KPI3)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_KPI3)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_KPI2)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_KPI2)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_KPI1)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_KPI1)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_text_dep)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_slide_content)
        Me.gpbAttention_slide.Controls.Add(Me.cmbAttention_slides_slide_type)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_slide_description)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_slide_description)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_slide_heading)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_slide_heading)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_slide_type)
        Me.gpbAttention_slide.Controls.Add(Me.txtAttention_slides_slide_id)
        Me.gpbAttention_slide.Controls.Add(Me.lblAttention_slides_slide_id)
        Me.gpbAttention_slide.Controls.Add(Me.dgvAttention_slides)
        Me.gpbAttention_slide.Location = New System.Drawing.Point(1, 39)
        Me.gpbAttention_slide.Name = "gpbAttention_slide"
        Me.gpbAttention_slide.Size = New System.Drawing.Size(1002, 565)
        Me.gpbAttention_slide.TabIndex = 139
        Me.gpbAttention_slide.TabStop = False
        '
        'cmbAttention_slides_DB_backgrounds
        '
        Me.cmbAttention_slides_DB_backgrounds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_DB_backgrounds.FormattingEnabled = True
        Me.cmbAttention_slides_DB_backgrounds.Location = New System.Drawing.Point(258, 145)
        Me.cmbAttention_slides_DB_backgrounds.Name = "cmbAttention_slides_DB_backgrounds"
        Me.cmbAttention_slides_DB_backgrounds.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_DB_backgrounds.TabIndex = 169
        '
        'btnAttention_slides_backdrop_path
        '
        Me.btnAttention_slides_backdrop_path.Location = New System.Drawing.Point(494, 143)
        Me.btnAttention_slides_backdrop_path.Name = "btnAttention_slides_backdrop_path"
        Me.btnAttention_slides_backdrop_path.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_backdrop_path.TabIndex = 168
        Me.btnAttention_slides_backdrop_path.Text = "Path"
        Me.btnAttention_slides_backdrop_path.UseVisualStyleBackColor = True
        '
        'txtAttention_slides_backdropsize_width
        '
        Me.txtAttention_slides_backdropsize_width.Location = New System.Drawing.Point(258, 198)
        Me.txtAttention_slides_backdropsize_width.MaxLength = 50
        Me.txtAttention_slides_backdropsize_width.Name = "txtAttention_slides_backdropsize_width"
        Me.txtAttention_slides_backdropsize_width.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_backdropsize_width.TabIndex = 166
        '
        'lblAttention_slides_backdropsize_width
        '
        Me.lblAttention_slides_backdropsize_width.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_backdropsize_width.Location = New System.Drawing.Point(6, 199)
        Me.lblAttention_slides_backdropsize_width.Name = "lblAttention_slides_backdropsize_width"
        Me.lblAttention_slides_backdropsize_width.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_backdropsize_width.TabIndex = 167
        Me.lblAttention_slides_backdropsize_width.Text = "Backdropsize width"
        '
        'txtAttention_slides_backdropsize_height
        '
        Me.txtAttention_slides_backdropsize_height.Location = New System.Drawing.Point(258, 172)
        Me.txtAttention_slides_backdropsize_height.MaxLength = 50
        Me.txtAttention_slides_backdropsize_height.Name = "txtAttention_slides_backdropsize_height"
        Me.txtAttention_slides_backdropsize_height.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_backdropsize_height.TabIndex = 164
        '
        'lblAttention_slides_backdropsize_height
        '
        Me.lblAttention_slides_backdropsize_height.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_backdropsize_height.Location = New System.Drawing.Point(6, 173)
        Me.lblAttention_slides_backdropsize_height.Name = "lblAttention_slides_backdropsize_height"
        Me.lblAttention_slides_backdropsize_height.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_backdropsize_height.TabIndex = 165
        Me.lblAttention_slides_backdropsize_height.Text = "Backdropsize height"
        '
        'txtAttention_slides_backdrop
        '
        Me.txtAttention_slides_backdrop.Location = New System.Drawing.Point(529, 233)
        Me.txtAttention_slides_backdrop.MaxLength = 500
        Me.txtAttention_slides_backdrop.Name = "txtAttention_slides_backdrop"
        Me.txtAttention_slides_backdrop.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_backdrop.TabIndex = 162
        '
        'lblAttention_slides_backdrop
        '
        Me.lblAttention_slides_backdrop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_backdrop.Location = New System.Drawing.Point(6, 147)
        Me.lblAttention_slides_backdrop.Name = "lblAttention_slides_backdrop"
        Me.lblAttention_slides_backdrop.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_backdrop.TabIndex = 163
        Me.lblAttention_slides_backdrop.Text = "Backdrop"
        '
        'cmbAttention_slides_KPI4
        '
        Me.cmbAttention_slides_KPI4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_KPI4.FormattingEnabled = True
        Me.cmbAttention_slides_KPI4.Location = New System.Drawing.Point(768, 94)
        Me.cmbAttention_slides_KPI4.Name = "cmbAttention_slides_KPI4"
        Me.cmbAttention_slides_KPI4.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_KPI4.TabIndex = 160
        '
        'lblAttention_slides_KPI4
        '
        Me.lblAttention_slides_KPI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_KPI4.Location = New System.Drawing.Point(516, 96)
        Me.lblAttention_slides_KPI4.Name = "lblAttention_slides_KPI4"
        Me.lblAttention_slides_KPI4.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_KPI4.TabIndex = 161
        Me.lblAttention_slides_KPI4.Text = "KPI 4"
        '
        'cmbAttention_slides_KPI3
        '
        Me.cmbAttention_slides_KPI3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_KPI3.FormattingEnabled = True
        Me.cmbAttention_slides_KPI3.Location = New System.Drawing.Point(768, 67)
        Me.cmbAttention_slides_KPI3.Name = "cmbAttention_slides_KPI3"
        Me.cmbAttention_slides_KPI3.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_KPI3.TabIndex = 158
        '
        'lblAttention_slides_KPI3
        '
        Me.lblAttention_slides_KPI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_KPI3.Location = New System.Drawing.Point(516, 69)
        Me.lblAttention_slides_KPI3.Name = "lblAttention_slides_KPI3"
        Me.lblAttention_slides_KPI3.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_KPI3.TabIndex = 159
        Me.lblAttention_slides_KPI3.Text = "KPI 3"
        '
        'cmbAttention_slides_KPI2
        '
        Me.cmbAttention_slides_KPI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_KPI2.FormattingEnabled = True
        Me.cmbAttention_slides_KPI2.Location = New System.Drawing.Point(768, 42)
        Me.cmbAttention_slides_KPI2.Name = "cmbAttention_slides_KPI2"
        Me.cmbAttention_slides_KPI2.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_KPI2.TabIndex = 156
        '
        'lblAttention_slides_KPI2
        '
        Me.lblAttention_slides_KPI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_KPI2.Location = New System.Drawing.Point(516, 44)
        Me.lblAttention_slides_KPI2.Name = "lblAttention_slides_KPI2"
        Me.lblAttention_slides_KPI2.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_KPI2.TabIndex = 157
        Me.lblAttention_slides_KPI2.Text = "KPI 2"
        '
        'cmbAttention_slides_KPI1
        '
        Me.cmbAttention_slides_KPI1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_KPI1.FormattingEnabled = True
        Me.cmbAttention_slides_KPI1.Location = New System.Drawing.Point(768, 14)
        Me.cmbAttention_slides_KPI1.Name = "cmbAttention_slides_KPI1"
        Me.cmbAttention_slides_KPI1.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_KPI1.TabIndex = 154
        '
        'lblAttention_slides_KPI1
        '
        Me.lblAttention_slides_KPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_KPI1.Location = New System.Drawing.Point(516, 15)
        Me.lblAttention_slides_KPI1.Name = "lblAttention_slides_KPI1"
        Me.lblAttention_slides_KPI1.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_KPI1.TabIndex = 155
        Me.lblAttention_slides_KPI1.Text = "KPI 1"
        '
        'cmbAttention_slides_text_dep
        '
        Me.cmbAttention_slides_text_dep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_text_dep.FormattingEnabled = True
        Me.cmbAttention_slides_text_dep.Location = New System.Drawing.Point(258, 67)
        Me.cmbAttention_slides_text_dep.Name = "cmbAttention_slides_text_dep"
        Me.cmbAttention_slides_text_dep.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_text_dep.TabIndex = 3
        '
        'lblAttention_slides_slide_content
        '
        Me.lblAttention_slides_slide_content.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_slide_content.Location = New System.Drawing.Point(6, 68)
        Me.lblAttention_slides_slide_content.Name = "lblAttention_slides_slide_content"
        Me.lblAttention_slides_slide_content.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_slide_content.TabIndex = 153
        Me.lblAttention_slides_slide_content.Text = "Slide innehåll"
        '
        'cmbAttention_slides_slide_type
        '
        Me.cmbAttention_slides_slide_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slides_slide_type.FormattingEnabled = True
        Me.cmbAttention_slides_slide_type.Location = New System.Drawing.Point(258, 14)
        Me.cmbAttention_slides_slide_type.Name = "cmbAttention_slides_slide_type"
        Me.cmbAttention_slides_slide_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slides_slide_type.TabIndex = 1
        '
        'txtAttention_slides_slide_description
        '
        Me.txtAttention_slides_slide_description.Location = New System.Drawing.Point(258, 120)
        Me.txtAttention_slides_slide_description.MaxLength = 50
        Me.txtAttention_slides_slide_description.Name = "txtAttention_slides_slide_description"
        Me.txtAttention_slides_slide_description.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_slide_description.TabIndex = 5
        '
        'lblAttention_slides_slide_description
        '
        Me.lblAttention_slides_slide_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_slide_description.Location = New System.Drawing.Point(6, 121)
        Me.lblAttention_slides_slide_description.Name = "lblAttention_slides_slide_description"
        Me.lblAttention_slides_slide_description.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_slide_description.TabIndex = 132
        Me.lblAttention_slides_slide_description.Text = "Description"
        '
        'txtAttention_slides_slide_heading
        '
        Me.txtAttention_slides_slide_heading.Location = New System.Drawing.Point(258, 94)
        Me.txtAttention_slides_slide_heading.MaxLength = 50
        Me.txtAttention_slides_slide_heading.Name = "txtAttention_slides_slide_heading"
        Me.txtAttention_slides_slide_heading.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_slide_heading.TabIndex = 4
        '
        'lblAttention_slides_slide_heading
        '
        Me.lblAttention_slides_slide_heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_slide_heading.Location = New System.Drawing.Point(6, 95)
        Me.lblAttention_slides_slide_heading.Name = "lblAttention_slides_slide_heading"
        Me.lblAttention_slides_slide_heading.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_slide_heading.TabIndex = 128
        Me.lblAttention_slides_slide_heading.Text = "Heading"
        '
        'lblAttention_slides_slide_type
        '
        Me.lblAttention_slides_slide_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_slide_type.Location = New System.Drawing.Point(6, 16)
        Me.lblAttention_slides_slide_type.Name = "lblAttention_slides_slide_type"
        Me.lblAttention_slides_slide_type.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slides_slide_type.TabIndex = 124
        Me.lblAttention_slides_slide_type.Text = "Description Slidetype *"
        '
        'txtAttention_slides_slide_id
        '
        Me.txtAttention_slides_slide_id.Location = New System.Drawing.Point(258, 41)
        Me.txtAttention_slides_slide_id.MaxLength = 6
        Me.txtAttention_slides_slide_id.Name = "txtAttention_slides_slide_id"
        Me.txtAttention_slides_slide_id.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slides_slide_id.TabIndex = 2
        '
        'lblAttention_slides_slide_id
        '
        Me.lblAttention_slides_slide_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides_slide_id.Location = New System.Drawing.Point(6, 43)
        Me.lblAttention_slides_slide_id.Name = "lblAttention_slides_slide_id"
        Me.lblAttention_slides_slide_id.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slides_slide_id.TabIndex = 125
        Me.lblAttention_slides_slide_id.Text = "Slide ID *"
        '
        'dgvAttention_slides
        '
        Me.dgvAttention_slides.AllowUserToAddRows = False
        Me.dgvAttention_slides.AllowUserToDeleteRows = False
        Me.dgvAttention_slides.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_slides.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_slides.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_slides.Location = New System.Drawing.Point(7, 276)
        Me.dgvAttention_slides.MultiSelect = False
        Me.dgvAttention_slides.Name = "dgvAttention_slides"
        Me.dgvAttention_slides.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_slides.Size = New System.Drawing.Size(989, 240)
        Me.dgvAttention_slides.TabIndex = 77
        Me.dgvAttention_slides.TabStop = False
        '
        'btnAttention_slides_update
        '
        Me.btnAttention_slides_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slides_update.Location = New System.Drawing.Point(530, 610)
        Me.btnAttention_slides_update.Name = "btnAttention_slides_update"
        Me.btnAttention_slides_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_update.TabIndex = 6
        Me.btnAttention_slides_update.Text = "Update"
        Me.btnAttention_slides_update.UseVisualStyleBackColor = True
        '
        'gpbAttention_slide_head
        '
        Me.gpbAttention_slide_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_slide_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_slide_head.Controls.Add(Me.picAttention_slide)
        Me.gpbAttention_slide_head.Controls.Add(Me.lblAttention_slides)
        Me.gpbAttention_slide_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbAttention_slide_head.Name = "gpbAttention_slide_head"
        Me.gpbAttention_slide_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbAttention_slide_head.TabIndex = 136
        Me.gpbAttention_slide_head.TabStop = False
        '
        'picAttention_slide
        '
        Me.picAttention_slide.Image = CType(resources.GetObject("picAttention_slide.Image"), System.Drawing.Image)
        Me.picAttention_slide.Location = New System.Drawing.Point(8, 8)
        Me.picAttention_slide.Name = "picAttention_slide"
        Me.picAttention_slide.Size = New System.Drawing.Size(24, 25)
        Me.picAttention_slide.TabIndex = 1
        Me.picAttention_slide.TabStop = False
        '
        'lblAttention_slides
        '
        Me.lblAttention_slides.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slides.Location = New System.Drawing.Point(34, 10)
        Me.lblAttention_slides.Name = "lblAttention_slides"
        Me.lblAttention_slides.Size = New System.Drawing.Size(460, 20)
        Me.lblAttention_slides.TabIndex = 0
        Me.lblAttention_slides.Text = "Define Slides"
        '
        'btnAttention_slides_edit
        '
        Me.btnAttention_slides_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slides_edit.Location = New System.Drawing.Point(626, 610)
        Me.btnAttention_slides_edit.Name = "btnAttention_slides_edit"
        Me.btnAttention_slides_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_edit.TabIndex = 7
        Me.btnAttention_slides_edit.Text = "Edit"
        Me.btnAttention_slides_edit.UseVisualStyleBackColor = True
        '
        'btnAttention_slides_cancel
        '
        Me.btnAttention_slides_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slides_cancel.Location = New System.Drawing.Point(914, 610)
        Me.btnAttention_slides_cancel.Name = "btnAttention_slides_cancel"
        Me.btnAttention_slides_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_cancel.TabIndex = 10
        Me.btnAttention_slides_cancel.Text = "Cancel"
        Me.btnAttention_slides_cancel.UseVisualStyleBackColor = True
        '
        'btnAttention_slides_delete
        '
        Me.btnAttention_slides_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slides_delete.Location = New System.Drawing.Point(722, 610)
        Me.btnAttention_slides_delete.Name = "btnAttention_slides_delete"
        Me.btnAttention_slides_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_delete.TabIndex = 8
        Me.btnAttention_slides_delete.Text = "Delete"
        Me.btnAttention_slides_delete.UseVisualStyleBackColor = True
        '
        'btnAttention_slides_save
        '
        Me.btnAttention_slides_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slides_save.Location = New System.Drawing.Point(818, 610)
        Me.btnAttention_slides_save.Name = "btnAttention_slides_save"
        Me.btnAttention_slides_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slides_save.TabIndex = 9
        Me.btnAttention_slides_save.Text = "Save new"
        Me.btnAttention_slides_save.UseVisualStyleBackColor = True
        '
        'tabpAttention_slide_show
        '
        Me.tabpAttention_slide_show.Controls.Add(Me.TableLayoutPanel7)
        Me.tabpAttention_slide_show.Controls.Add(Me.gpbAttention_slide_shows)
        Me.tabpAttention_slide_show.Location = New System.Drawing.Point(4, 22)
        Me.tabpAttention_slide_show.Name = "tabpAttention_slide_show"
        Me.tabpAttention_slide_show.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAttention_slide_show.Size = New System.Drawing.Size(999, 637)
        Me.tabpAttention_slide_show.TabIndex = 24
        Me.tabpAttention_slide_show.Text = "Attention slide show"
        Me.tabpAttention_slide_show.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.gpbAttention_slide_show, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.gpbAttention_slide_show_order, 1, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 42)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(998, 594)
        Me.TableLayoutPanel7.TabIndex = 142
        '
        'gpbAttention_slide_show
        '
        Me.gpbAttention_slide_show.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_show)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_update)
        Me.gpbAttention_slide_show.Controls.Add(Me.lblAttention_slide_show_id)
        Me.gpbAttention_slide_show.Controls.Add(Me.txtAttention_slide_show_id)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_edit)
        Me.gpbAttention_slide_show.Controls.Add(Me.txtAttention_slide_show_description)
        Me.gpbAttention_slide_show.Controls.Add(Me.lblAttention_slide_show_description)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_cancel)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_delete)
        Me.gpbAttention_slide_show.Controls.Add(Me.dgvAttention_slide_show)
        Me.gpbAttention_slide_show.Controls.Add(Me.btnAttention_slide_show_save)
        Me.gpbAttention_slide_show.Location = New System.Drawing.Point(3, 3)
        Me.gpbAttention_slide_show.Name = "gpbAttention_slide_show"
        Me.gpbAttention_slide_show.Size = New System.Drawing.Size(493, 588)
        Me.gpbAttention_slide_show.TabIndex = 140
        Me.gpbAttention_slide_show.TabStop = False
        Me.gpbAttention_slide_show.Text = "Define slideshow"
        '
        'btnAttention_slide_show_show
        '
        Me.btnAttention_slide_show_show.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnAttention_slide_show_show.Image = CType(resources.GetObject("btnAttention_slide_show_show.Image"), System.Drawing.Image)
        Me.btnAttention_slide_show_show.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAttention_slide_show_show.Location = New System.Drawing.Point(403, 395)
        Me.btnAttention_slide_show_show.Name = "btnAttention_slide_show_show"
        Me.btnAttention_slide_show_show.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_show.TabIndex = 3
        Me.btnAttention_slide_show_show.Text = "Show"
        Me.btnAttention_slide_show_show.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_update
        '
        Me.btnAttention_slide_show_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_update.Location = New System.Drawing.Point(20, 534)
        Me.btnAttention_slide_show_update.Name = "btnAttention_slide_show_update"
        Me.btnAttention_slide_show_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_update.TabIndex = 4
        Me.btnAttention_slide_show_update.Text = "Update"
        Me.btnAttention_slide_show_update.UseVisualStyleBackColor = True
        '
        'lblAttention_slide_show_id
        '
        Me.lblAttention_slide_show_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_id.Location = New System.Drawing.Point(6, 16)
        Me.lblAttention_slide_show_id.Name = "lblAttention_slide_show_id"
        Me.lblAttention_slide_show_id.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_slide_show_id.TabIndex = 124
        Me.lblAttention_slide_show_id.Text = "Slide show ID *"
        '
        'txtAttention_slide_show_id
        '
        Me.txtAttention_slide_show_id.Location = New System.Drawing.Point(257, 15)
        Me.txtAttention_slide_show_id.MaxLength = 9
        Me.txtAttention_slide_show_id.Name = "txtAttention_slide_show_id"
        Me.txtAttention_slide_show_id.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slide_show_id.TabIndex = 1
        '
        'btnAttention_slide_show_edit
        '
        Me.btnAttention_slide_show_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_edit.Location = New System.Drawing.Point(116, 534)
        Me.btnAttention_slide_show_edit.Name = "btnAttention_slide_show_edit"
        Me.btnAttention_slide_show_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_edit.TabIndex = 5
        Me.btnAttention_slide_show_edit.Text = "Edit"
        Me.btnAttention_slide_show_edit.UseVisualStyleBackColor = True
        '
        'txtAttention_slide_show_description
        '
        Me.txtAttention_slide_show_description.Location = New System.Drawing.Point(257, 42)
        Me.txtAttention_slide_show_description.MaxLength = 50
        Me.txtAttention_slide_show_description.Name = "txtAttention_slide_show_description"
        Me.txtAttention_slide_show_description.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slide_show_description.TabIndex = 2
        '
        'lblAttention_slide_show_description
        '
        Me.lblAttention_slide_show_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_description.Location = New System.Drawing.Point(6, 43)
        Me.lblAttention_slide_show_description.Name = "lblAttention_slide_show_description"
        Me.lblAttention_slide_show_description.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slide_show_description.TabIndex = 125
        Me.lblAttention_slide_show_description.Text = "Description *"
        '
        'btnAttention_slide_show_cancel
        '
        Me.btnAttention_slide_show_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_cancel.Location = New System.Drawing.Point(404, 534)
        Me.btnAttention_slide_show_cancel.Name = "btnAttention_slide_show_cancel"
        Me.btnAttention_slide_show_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_cancel.TabIndex = 8
        Me.btnAttention_slide_show_cancel.Text = "Cancel"
        Me.btnAttention_slide_show_cancel.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_delete
        '
        Me.btnAttention_slide_show_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_delete.Location = New System.Drawing.Point(212, 534)
        Me.btnAttention_slide_show_delete.Name = "btnAttention_slide_show_delete"
        Me.btnAttention_slide_show_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_delete.TabIndex = 6
        Me.btnAttention_slide_show_delete.Text = "Delete"
        Me.btnAttention_slide_show_delete.UseVisualStyleBackColor = True
        '
        'dgvAttention_slide_show
        '
        Me.dgvAttention_slide_show.AllowUserToAddRows = False
        Me.dgvAttention_slide_show.AllowUserToDeleteRows = False
        Me.dgvAttention_slide_show.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_slide_show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_slide_show.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_slide_show.Location = New System.Drawing.Point(8, 295)
        Me.dgvAttention_slide_show.MultiSelect = False
        Me.dgvAttention_slide_show.Name = "dgvAttention_slide_show"
        Me.dgvAttention_slide_show.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_slide_show.Size = New System.Drawing.Size(390, 215)
        Me.dgvAttention_slide_show.TabIndex = 77
        Me.dgvAttention_slide_show.TabStop = False
        '
        'btnAttention_slide_show_save
        '
        Me.btnAttention_slide_show_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_save.Location = New System.Drawing.Point(308, 534)
        Me.btnAttention_slide_show_save.Name = "btnAttention_slide_show_save"
        Me.btnAttention_slide_show_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_save.TabIndex = 7
        Me.btnAttention_slide_show_save.Text = "Save new"
        Me.btnAttention_slide_show_save.UseVisualStyleBackColor = True
        '
        'gpbAttention_slide_show_order
        '
        Me.gpbAttention_slide_show_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_heading_text)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_type_description_text)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_id_text)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.cmbAttention_slide_show_order_slide_content)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.btnAttention_slide_show_order_update)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.btnAttention_slide_show_order_edit)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.btnAttention_slide_show_order_delete)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.btnAttention_slide_show_order_cancel)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.btnAttention_slide_show_order_save)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.txtAttention_slide_show_order_slide_time)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_time)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_type_description)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_heading)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_id)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.txtAttention_slide_show_order_slide_order)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_order)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.lblAttention_slide_show_order_slide_content)
        Me.gpbAttention_slide_show_order.Controls.Add(Me.dgvAttention_slide_show_order)
        Me.gpbAttention_slide_show_order.Location = New System.Drawing.Point(502, 3)
        Me.gpbAttention_slide_show_order.Name = "gpbAttention_slide_show_order"
        Me.gpbAttention_slide_show_order.Size = New System.Drawing.Size(493, 588)
        Me.gpbAttention_slide_show_order.TabIndex = 141
        Me.gpbAttention_slide_show_order.TabStop = False
        Me.gpbAttention_slide_show_order.Text = "Define slideshow order"
        '
        'lblAttention_slide_show_order_slide_heading_text
        '
        Me.lblAttention_slide_show_order_slide_heading_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_heading_text.Location = New System.Drawing.Point(260, 169)
        Me.lblAttention_slide_show_order_slide_heading_text.Name = "lblAttention_slide_show_order_slide_heading_text"
        Me.lblAttention_slide_show_order_slide_heading_text.Size = New System.Drawing.Size(229, 38)
        Me.lblAttention_slide_show_order_slide_heading_text.TabIndex = 136
        Me.lblAttention_slide_show_order_slide_heading_text.Text = "Heading"
        '
        'lblAttention_slide_show_order_slide_type_description_text
        '
        Me.lblAttention_slide_show_order_slide_type_description_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_type_description_text.Location = New System.Drawing.Point(259, 126)
        Me.lblAttention_slide_show_order_slide_type_description_text.Name = "lblAttention_slide_show_order_slide_type_description_text"
        Me.lblAttention_slide_show_order_slide_type_description_text.Size = New System.Drawing.Size(229, 38)
        Me.lblAttention_slide_show_order_slide_type_description_text.TabIndex = 135
        Me.lblAttention_slide_show_order_slide_type_description_text.Text = "Slide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        '
        'lblAttention_slide_show_order_slide_id_text
        '
        Me.lblAttention_slide_show_order_slide_id_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_id_text.Location = New System.Drawing.Point(259, 16)
        Me.lblAttention_slide_show_order_slide_id_text.Name = "lblAttention_slide_show_order_slide_id_text"
        Me.lblAttention_slide_show_order_slide_id_text.Size = New System.Drawing.Size(229, 23)
        Me.lblAttention_slide_show_order_slide_id_text.TabIndex = 134
        '
        'cmbAttention_slide_show_order_slide_content
        '
        Me.cmbAttention_slide_show_order_slide_content.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_slide_show_order_slide_content.FormattingEnabled = True
        Me.cmbAttention_slide_show_order_slide_content.Location = New System.Drawing.Point(258, 67)
        Me.cmbAttention_slide_show_order_slide_content.Name = "cmbAttention_slide_show_order_slide_content"
        Me.cmbAttention_slide_show_order_slide_content.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_slide_show_order_slide_content.TabIndex = 10
        '
        'btnAttention_slide_show_order_update
        '
        Me.btnAttention_slide_show_order_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_order_update.Location = New System.Drawing.Point(14, 534)
        Me.btnAttention_slide_show_order_update.Name = "btnAttention_slide_show_order_update"
        Me.btnAttention_slide_show_order_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_order_update.TabIndex = 11
        Me.btnAttention_slide_show_order_update.Text = "Update"
        Me.btnAttention_slide_show_order_update.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_order_edit
        '
        Me.btnAttention_slide_show_order_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_order_edit.Location = New System.Drawing.Point(110, 534)
        Me.btnAttention_slide_show_order_edit.Name = "btnAttention_slide_show_order_edit"
        Me.btnAttention_slide_show_order_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_order_edit.TabIndex = 12
        Me.btnAttention_slide_show_order_edit.Text = "Edit"
        Me.btnAttention_slide_show_order_edit.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_order_delete
        '
        Me.btnAttention_slide_show_order_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_order_delete.Location = New System.Drawing.Point(206, 534)
        Me.btnAttention_slide_show_order_delete.Name = "btnAttention_slide_show_order_delete"
        Me.btnAttention_slide_show_order_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_order_delete.TabIndex = 13
        Me.btnAttention_slide_show_order_delete.Text = "Delete"
        Me.btnAttention_slide_show_order_delete.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_order_cancel
        '
        Me.btnAttention_slide_show_order_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_order_cancel.Location = New System.Drawing.Point(398, 534)
        Me.btnAttention_slide_show_order_cancel.Name = "btnAttention_slide_show_order_cancel"
        Me.btnAttention_slide_show_order_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_order_cancel.TabIndex = 15
        Me.btnAttention_slide_show_order_cancel.Text = "Cancel"
        Me.btnAttention_slide_show_order_cancel.UseVisualStyleBackColor = True
        '
        'btnAttention_slide_show_order_save
        '
        Me.btnAttention_slide_show_order_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttention_slide_show_order_save.Location = New System.Drawing.Point(302, 534)
        Me.btnAttention_slide_show_order_save.Name = "btnAttention_slide_show_order_save"
        Me.btnAttention_slide_show_order_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_slide_show_order_save.TabIndex = 14
        Me.btnAttention_slide_show_order_save.Text = "Save new"
        Me.btnAttention_slide_show_order_save.UseVisualStyleBackColor = True
        '
        'txtAttention_slide_show_order_slide_time
        '
        Me.txtAttention_slide_show_order_slide_time.Location = New System.Drawing.Point(258, 94)
        Me.txtAttention_slide_show_order_slide_time.MaxLength = 4
        Me.txtAttention_slide_show_order_slide_time.Name = "txtAttention_slide_show_order_slide_time"
        Me.txtAttention_slide_show_order_slide_time.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slide_show_order_slide_time.TabIndex = 13
        '
        'lblAttention_slide_show_order_slide_time
        '
        Me.lblAttention_slide_show_order_slide_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_time.Location = New System.Drawing.Point(4, 96)
        Me.lblAttention_slide_show_order_slide_time.Name = "lblAttention_slide_show_order_slide_time"
        Me.lblAttention_slide_show_order_slide_time.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slide_show_order_slide_time.TabIndex = 132
        Me.lblAttention_slide_show_order_slide_time.Text = "Slide visningstid, i sekunder *"
        '
        'lblAttention_slide_show_order_slide_type_description
        '
        Me.lblAttention_slide_show_order_slide_type_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_type_description.Location = New System.Drawing.Point(6, 126)
        Me.lblAttention_slide_show_order_slide_type_description.Name = "lblAttention_slide_show_order_slide_type_description"
        Me.lblAttention_slide_show_order_slide_type_description.Size = New System.Drawing.Size(236, 19)
        Me.lblAttention_slide_show_order_slide_type_description.TabIndex = 130
        Me.lblAttention_slide_show_order_slide_type_description.Text = "Slide type"
        '
        'lblAttention_slide_show_order_slide_heading
        '
        Me.lblAttention_slide_show_order_slide_heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_heading.Location = New System.Drawing.Point(6, 169)
        Me.lblAttention_slide_show_order_slide_heading.Name = "lblAttention_slide_show_order_slide_heading"
        Me.lblAttention_slide_show_order_slide_heading.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slide_show_order_slide_heading.TabIndex = 128
        Me.lblAttention_slide_show_order_slide_heading.Text = "Heading"
        '
        'lblAttention_slide_show_order_slide_id
        '
        Me.lblAttention_slide_show_order_slide_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_id.Location = New System.Drawing.Point(6, 16)
        Me.lblAttention_slide_show_order_slide_id.Name = "lblAttention_slide_show_order_slide_id"
        Me.lblAttention_slide_show_order_slide_id.Size = New System.Drawing.Size(236, 23)
        Me.lblAttention_slide_show_order_slide_id.TabIndex = 124
        Me.lblAttention_slide_show_order_slide_id.Text = "Slideshow *"
        '
        'txtAttention_slide_show_order_slide_order
        '
        Me.txtAttention_slide_show_order_slide_order.Location = New System.Drawing.Point(258, 41)
        Me.txtAttention_slide_show_order_slide_order.MaxLength = 3
        Me.txtAttention_slide_show_order_slide_order.Name = "txtAttention_slide_show_order_slide_order"
        Me.txtAttention_slide_show_order_slide_order.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_slide_show_order_slide_order.TabIndex = 9
        '
        'lblAttention_slide_show_order_slide_order
        '
        Me.lblAttention_slide_show_order_slide_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_order.Location = New System.Drawing.Point(6, 43)
        Me.lblAttention_slide_show_order_slide_order.Name = "lblAttention_slide_show_order_slide_order"
        Me.lblAttention_slide_show_order_slide_order.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_slide_show_order_slide_order.TabIndex = 125
        Me.lblAttention_slide_show_order_slide_order.Text = "Slide order *"
        '
        'lblAttention_slide_show_order_slide_content
        '
        Me.lblAttention_slide_show_order_slide_content.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_show_order_slide_content.Location = New System.Drawing.Point(6, 68)
        Me.lblAttention_slide_show_order_slide_content.Name = "lblAttention_slide_show_order_slide_content"
        Me.lblAttention_slide_show_order_slide_content.Size = New System.Drawing.Size(198, 19)
        Me.lblAttention_slide_show_order_slide_content.TabIndex = 126
        Me.lblAttention_slide_show_order_slide_content.Text = "Slide content *"
        '
        'dgvAttention_slide_show_order
        '
        Me.dgvAttention_slide_show_order.AllowUserToAddRows = False
        Me.dgvAttention_slide_show_order.AllowUserToDeleteRows = False
        Me.dgvAttention_slide_show_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_slide_show_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_slide_show_order.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_slide_show_order.Location = New System.Drawing.Point(7, 295)
        Me.dgvAttention_slide_show_order.MultiSelect = False
        Me.dgvAttention_slide_show_order.Name = "dgvAttention_slide_show_order"
        Me.dgvAttention_slide_show_order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_slide_show_order.Size = New System.Drawing.Size(481, 215)
        Me.dgvAttention_slide_show_order.TabIndex = 77
        Me.dgvAttention_slide_show_order.TabStop = False
        '
        'gpbAttention_slide_shows
        '
        Me.gpbAttention_slide_shows.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_slide_shows.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_slide_shows.Controls.Add(Me.picAttention_slide_show)
        Me.gpbAttention_slide_shows.Controls.Add(Me.lblAttention_slide_shows)
        Me.gpbAttention_slide_shows.Location = New System.Drawing.Point(1, 1)
        Me.gpbAttention_slide_shows.Name = "gpbAttention_slide_shows"
        Me.gpbAttention_slide_shows.Size = New System.Drawing.Size(1002, 35)
        Me.gpbAttention_slide_shows.TabIndex = 139
        Me.gpbAttention_slide_shows.TabStop = False
        '
        'picAttention_slide_show
        '
        Me.picAttention_slide_show.Image = CType(resources.GetObject("picAttention_slide_show.Image"), System.Drawing.Image)
        Me.picAttention_slide_show.Location = New System.Drawing.Point(8, 8)
        Me.picAttention_slide_show.Name = "picAttention_slide_show"
        Me.picAttention_slide_show.Size = New System.Drawing.Size(24, 25)
        Me.picAttention_slide_show.TabIndex = 1
        Me.picAttention_slide_show.TabStop = False
        '
        'lblAttention_slide_shows
        '
        Me.lblAttention_slide_shows.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_slide_shows.Location = New System.Drawing.Point(34, 10)
        Me.lblAttention_slide_shows.Name = "lblAttention_slide_shows"
        Me.lblAttention_slide_shows.Size = New System.Drawing.Size(460, 20)
        Me.lblAttention_slide_shows.TabIndex = 0
        Me.lblAttention_slide_shows.Text = "Define slideshows"
        '
        'tabpLog_book_category
        '
        Me.tabpLog_book_category.Controls.Add(Me.btnLog_book_category_update)
        Me.tabpLog_book_category.Controls.Add(Me.btnLog_book_category_edit)
        Me.tabpLog_book_category.Controls.Add(Me.btnLog_book_category_cancel)
        Me.tabpLog_book_category.Controls.Add(Me.btnLog_book_category_delete)
        Me.tabpLog_book_category.Controls.Add(Me.btnLog_book_category_save)
        Me.tabpLog_book_category.Controls.Add(Me.gpbLog_book_category)
        Me.tabpLog_book_category.Controls.Add(Me.gpbLog_book_category_head)
        Me.tabpLog_book_category.Location = New System.Drawing.Point(4, 22)
        Me.tabpLog_book_category.Name = "tabpLog_book_category"
        Me.tabpLog_book_category.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLog_book_category.Size = New System.Drawing.Size(999, 637)
        Me.tabpLog_book_category.TabIndex = 26
        Me.tabpLog_book_category.Text = "Log book Category"
        Me.tabpLog_book_category.UseVisualStyleBackColor = True
        '
        'btnLog_book_category_update
        '
        Me.btnLog_book_category_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_category_update.Location = New System.Drawing.Point(529, 611)
        Me.btnLog_book_category_update.Name = "btnLog_book_category_update"
        Me.btnLog_book_category_update.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_category_update.TabIndex = 146
        Me.btnLog_book_category_update.Text = "Update"
        Me.btnLog_book_category_update.UseVisualStyleBackColor = True
        '
        'btnLog_book_category_edit
        '
        Me.btnLog_book_category_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_category_edit.Location = New System.Drawing.Point(625, 611)
        Me.btnLog_book_category_edit.Name = "btnLog_book_category_edit"
        Me.btnLog_book_category_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_category_edit.TabIndex = 147
        Me.btnLog_book_category_edit.Text = "Edit"
        Me.btnLog_book_category_edit.UseVisualStyleBackColor = True
        '
        'btnLog_book_category_cancel
        '
        Me.btnLog_book_category_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_category_cancel.Location = New System.Drawing.Point(913, 611)
        Me.btnLog_book_category_cancel.Name = "btnLog_book_category_cancel"
        Me.btnLog_book_category_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_category_cancel.TabIndex = 150
        Me.btnLog_book_category_cancel.Text = "Cancel"
        Me.btnLog_book_category_cancel.UseVisualStyleBackColor = True
        '
        'btnLog_book_category_delete
        '
        Me.btnLog_book_category_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_category_delete.Location = New System.Drawing.Point(721, 611)
        Me.btnLog_book_category_delete.Name = "btnLog_book_category_delete"
        Me.btnLog_book_category_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_category_delete.TabIndex = 148
        Me.btnLog_book_category_delete.Text = "Delete"
        Me.btnLog_book_category_delete.UseVisualStyleBackColor = True
        '
        'btnLog_book_category_save
        '
        Me.btnLog_book_category_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_category_save.Location = New System.Drawing.Point(817, 611)
        Me.btnLog_book_category_save.Name = "btnLog_book_category_save"
        Me.btnLog_book_category_save.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_category_save.TabIndex = 149

    End Sub

End Class
