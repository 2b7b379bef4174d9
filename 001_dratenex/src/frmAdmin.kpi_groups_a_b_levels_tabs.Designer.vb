Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_formula_decimals)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_formula_type)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_formula)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_formula)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_color)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_value_color)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_A_level)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_A_level)
        Me.gpbKPI_KPI.Controls.Add(Me.cbxKPI_KPI_value_should_be)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_value_should_be)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_trend_color)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_target_color)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_max_y_value)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_max_y_value)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_min_y_value)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_min_y_value)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_trend_color)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_target_color)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_show_value)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_show_value)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_owner2)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_owner2)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_process_level)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_process_level)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_stakeholder_level)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_stakeholder_level)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_C_level)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_C_level)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_B_level)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_B_level)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_owner)
        Me.gpbKPI_KPI.Controls.Add(Me.cmbKPI_KPI_group)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_view_order)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_view_order)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_notes)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_notes)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_group)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_owner)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_target)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_target)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_unit)
        Me.gpbKPI_KPI.Controls.Add(Me.dgvKPI_KPI)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_code)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_unit)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_description)
        Me.gpbKPI_KPI.Controls.Add(Me.txtKPI_KPI_description)
        Me.gpbKPI_KPI.Controls.Add(Me.lblKPI_KPI_code)
        Me.gpbKPI_KPI.Location = New System.Drawing.Point(2, 39)
        Me.gpbKPI_KPI.Name = "gpbKPI_KPI"
        Me.gpbKPI_KPI.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_KPI.TabIndex = 149
        Me.gpbKPI_KPI.TabStop = False
        '
        'cbxKPI_KPI_get_average_from_mother
        '
        Me.cbxKPI_KPI_get_average_from_mother.AutoSize = True
        Me.cbxKPI_KPI_get_average_from_mother.Location = New System.Drawing.Point(982, 263)
        Me.cbxKPI_KPI_get_average_from_mother.Name = "cbxKPI_KPI_get_average_from_mother"
        Me.cbxKPI_KPI_get_average_from_mother.Size = New System.Drawing.Size(15, 14)
        Me.cbxKPI_KPI_get_average_from_mother.TabIndex = 196
        Me.cbxKPI_KPI_get_average_from_mother.UseVisualStyleBackColor = True
        '
        'lblKPI_KPI_get_average_from_mother
        '
        Me.lblKPI_KPI_get_average_from_mother.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_get_average_from_mother.Location = New System.Drawing.Point(716, 261)
        Me.lblKPI_KPI_get_average_from_mother.Name = "lblKPI_KPI_get_average_from_mother"
        Me.lblKPI_KPI_get_average_from_mother.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_get_average_from_mother.TabIndex = 197
        Me.lblKPI_KPI_get_average_from_mother.Text = "Get average from mother"
        '
        'cbxKPI_KPI_aggregate_from_daughter
        '
        Me.cbxKPI_KPI_aggregate_from_daughter.AutoSize = True
        Me.cbxKPI_KPI_aggregate_from_daughter.Location = New System.Drawing.Point(982, 243)
        Me.cbxKPI_KPI_aggregate_from_daughter.Name = "cbxKPI_KPI_aggregate_from_daughter"
        Me.cbxKPI_KPI_aggregate_from_daughter.Size = New System.Drawing.Size(15, 14)
        Me.cbxKPI_KPI_aggregate_from_daughter.TabIndex = 194
        Me.cbxKPI_KPI_aggregate_from_daughter.UseVisualStyleBackColor = True
        '
        'lblKPI_KPI_aggregate_from_daughter
        '
        Me.lblKPI_KPI_aggregate_from_daughter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_aggregate_from_daughter.Location = New System.Drawing.Point(716, 241)
        Me.lblKPI_KPI_aggregate_from_daughter.Name = "lblKPI_KPI_aggregate_from_daughter"
        Me.lblKPI_KPI_aggregate_from_daughter.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_aggregate_from_daughter.TabIndex = 195
        Me.lblKPI_KPI_aggregate_from_daughter.Text = "Aggregate from daughter"
        '
        'txtKPI_KPI_target_limit
        '
        Me.txtKPI_KPI_target_limit.Location = New System.Drawing.Point(852, 217)
        Me.txtKPI_KPI_target_limit.MaxLength = 50
        Me.txtKPI_KPI_target_limit.Name = "txtKPI_KPI_target_limit"
        Me.txtKPI_KPI_target_limit.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_target_limit.TabIndex = 34
        '
        'lblKPI_KPI_target_limit
        '
        Me.lblKPI_KPI_target_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_target_limit.Location = New System.Drawing.Point(716, 218)
        Me.lblKPI_KPI_target_limit.Name = "lblKPI_KPI_target_limit"
        Me.lblKPI_KPI_target_limit.Size = New System.Drawing.Size(185, 19)
        Me.lblKPI_KPI_target_limit.TabIndex = 193
        Me.lblKPI_KPI_target_limit.Text = "Target limit"
        '
        'cmbKPI_KPI_target_type
        '
        Me.cmbKPI_KPI_target_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_target_type.FormattingEnabled = True
        Me.cmbKPI_KPI_target_type.Location = New System.Drawing.Point(852, 190)
        Me.cmbKPI_KPI_target_type.Name = "cmbKPI_KPI_target_type"
        Me.cmbKPI_KPI_target_type.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_target_type.TabIndex = 33
        '
        'lblKPI_KPI_target_type
        '
        Me.lblKPI_KPI_target_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_target_type.Location = New System.Drawing.Point(716, 190)
        Me.lblKPI_KPI_target_type.Name = "lblKPI_KPI_target_type"
        Me.lblKPI_KPI_target_type.Size = New System.Drawing.Size(177, 19)
        Me.lblKPI_KPI_target_type.TabIndex = 191
        Me.lblKPI_KPI_target_type.Text = "Target type"
        '
        'cbxKPI_KPI_has_target
        '
        Me.cbxKPI_KPI_has_target.AutoSize = True
        Me.cbxKPI_KPI_has_target.Location = New System.Drawing.Point(982, 128)
        Me.cbxKPI_KPI_has_target.Name = "cbxKPI_KPI_has_target"
        Me.cbxKPI_KPI_has_target.Size = New System.Drawing.Size(15, 14)
        Me.cbxKPI_KPI_has_target.TabIndex = 31
        Me.cbxKPI_KPI_has_target.UseVisualStyleBackColor = True
        '
        'lblKPI_KPI_has_target
        '
        Me.lblKPI_KPI_has_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_has_target.Location = New System.Drawing.Point(716, 126)
        Me.lblKPI_KPI_has_target.Name = "lblKPI_KPI_has_target"
        Me.lblKPI_KPI_has_target.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_has_target.TabIndex = 189
        Me.lblKPI_KPI_has_target.Text = "Has target"
        '
        'lblKPI_KPI_symbol_type
        '
        Me.lblKPI_KPI_symbol_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_symbol_type.Location = New System.Drawing.Point(716, 152)
        Me.lblKPI_KPI_symbol_type.Name = "lblKPI_KPI_symbol_type"
        Me.lblKPI_KPI_symbol_type.Size = New System.Drawing.Size(121, 19)
        Me.lblKPI_KPI_symbol_type.TabIndex = 187
        Me.lblKPI_KPI_symbol_type.Text = "Symbol type"
        '
        'txtKPI_KPI_document_instruction
        '
        Me.txtKPI_KPI_document_instruction.Location = New System.Drawing.Point(563, 334)
        Me.txtKPI_KPI_document_instruction.MaxLength = 150
        Me.txtKPI_KPI_document_instruction.Name = "txtKPI_KPI_document_instruction"
        Me.txtKPI_KPI_document_instruction.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_document_instruction.TabIndex = 27
        '
        'lblKPI_KPI_document_instruction
        '
        Me.lblKPI_KPI_document_instruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_document_instruction.Location = New System.Drawing.Point(359, 335)
        Me.lblKPI_KPI_document_instruction.Name = "lblKPI_KPI_document_instruction"
        Me.lblKPI_KPI_document_instruction.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_document_instruction.TabIndex = 186
        Me.lblKPI_KPI_document_instruction.Text = "Instruction document"
        '
        'btnKPI_KPI_document_instruction
        '
        Me.btnKPI_KPI_document_instruction.Location = New System.Drawing.Point(618, 360)
        Me.btnKPI_KPI_document_instruction.Name = "btnKPI_KPI_document_instruction"
        Me.btnKPI_KPI_document_instruction.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_KPI_document_instruction.TabIndex = 28
        Me.btnKPI_KPI_document_instruction.Text = "Path"
        Me.btnKPI_KPI_document_instruction.UseVisualStyleBackColor = True
        '
        'txtKPI_KPI_value_heading_z
        '
        Me.txtKPI_KPI_value_heading_z.Location = New System.Drawing.Point(563, 309)
        Me.txtKPI_KPI_value_heading_z.MaxLength = 50
        Me.txtKPI_KPI_value_heading_z.Name = "txtKPI_KPI_value_heading_z"
        Me.txtKPI_KPI_value_heading_z.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_value_heading_z.TabIndex = 26
        '
        'lblKPI_KPI_value_heading_z
        '
        Me.lblKPI_KPI_value_heading_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_heading_z.Location = New System.Drawing.Point(358, 310)
        Me.lblKPI_KPI_value_heading_z.Name = "lblKPI_KPI_value_heading_z"
        Me.lblKPI_KPI_value_heading_z.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_value_heading_z.TabIndex = 183
        Me.lblKPI_KPI_value_heading_z.Text = "Value heading z"
        '
        'txtKPI_KPI_value_heading_y
        '
        Me.txtKPI_KPI_value_heading_y.Location = New System.Drawing.Point(563, 283)
        Me.txtKPI_KPI_value_heading_y.MaxLength = 50
        Me.txtKPI_KPI_value_heading_y.Name = "txtKPI_KPI_value_heading_y"
        Me.txtKPI_KPI_value_heading_y.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_value_heading_y.TabIndex = 25
        '
        'lblKPI_KPI_value_heading_y
        '
        Me.lblKPI_KPI_value_heading_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_heading_y.Location = New System.Drawing.Point(358, 284)
        Me.lblKPI_KPI_value_heading_y.Name = "lblKPI_KPI_value_heading_y"
        Me.lblKPI_KPI_value_heading_y.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_value_heading_y.TabIndex = 181
        Me.lblKPI_KPI_value_heading_y.Text = "Value heading y"
        '
        'txtKPI_KPI_value_heading_x
        '
        Me.txtKPI_KPI_value_heading_x.Location = New System.Drawing.Point(563, 257)
        Me.txtKPI_KPI_value_heading_x.MaxLength = 50
        Me.txtKPI_KPI_value_heading_x.Name = "txtKPI_KPI_value_heading_x"
        Me.txtKPI_KPI_value_heading_x.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_value_heading_x.TabIndex = 24
        '
        'lblKPI_KPI_value_heading_x
        '
        Me.lblKPI_KPI_value_heading_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_heading_x.Location = New System.Drawing.Point(358, 258)
        Me.lblKPI_KPI_value_heading_x.Name = "lblKPI_KPI_value_heading_x"
        Me.lblKPI_KPI_value_heading_x.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_value_heading_x.TabIndex = 179
        Me.lblKPI_KPI_value_heading_x.Text = "Value heading x"
        '
        'cmbKPI_KPI_formula_type
        '
        Me.cmbKPI_KPI_formula_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_formula_type.FormattingEnabled = True
        Me.cmbKPI_KPI_formula_type.Location = New System.Drawing.Point(563, 152)
        Me.cmbKPI_KPI_formula_type.Name = "cmbKPI_KPI_formula_type"
        Me.cmbKPI_KPI_formula_type.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_formula_type.TabIndex = 20
        '
        'txtKPI_KPI_value_heading_w
        '
        Me.txtKPI_KPI_value_heading_w.Location = New System.Drawing.Point(563, 231)
        Me.txtKPI_KPI_value_heading_w.MaxLength = 50
        Me.txtKPI_KPI_value_heading_w.Name = "txtKPI_KPI_value_heading_w"
        Me.txtKPI_KPI_value_heading_w.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_value_heading_w.TabIndex = 23
        '
        'lblKPI_KPI_value_heading_w
        '
        Me.lblKPI_KPI_value_heading_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_heading_w.Location = New System.Drawing.Point(358, 232)
        Me.lblKPI_KPI_value_heading_w.Name = "lblKPI_KPI_value_heading_w"
        Me.lblKPI_KPI_value_heading_w.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_value_heading_w.TabIndex = 176
        Me.lblKPI_KPI_value_heading_w.Text = "Value heading w"
        '
        'txtKPI_KPI_formula_decimals
        '
        Me.txtKPI_KPI_formula_decimals.Location = New System.Drawing.Point(563, 205)
        Me.txtKPI_KPI_formula_decimals.MaxLength = 50
        Me.txtKPI_KPI_formula_decimals.Name = "txtKPI_KPI_formula_decimals"
        Me.txtKPI_KPI_formula_decimals.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_formula_decimals.TabIndex = 22
        '
        'lblKPI_KPI_formula_decimals
        '
        Me.lblKPI_KPI_formula_decimals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_formula_decimals.Location = New System.Drawing.Point(358, 206)
        Me.lblKPI_KPI_formula_decimals.Name = "lblKPI_KPI_formula_decimals"
        Me.lblKPI_KPI_formula_decimals.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_formula_decimals.TabIndex = 174
        Me.lblKPI_KPI_formula_decimals.Text = "Decimals in value"
        '
        'lblKPI_KPI_formula_type
        '
        Me.lblKPI_KPI_formula_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_formula_type.Location = New System.Drawing.Point(359, 152)
        Me.lblKPI_KPI_formula_type.Name = "lblKPI_KPI_formula_type"
        Me.lblKPI_KPI_formula_type.Size = New System.Drawing.Size(177, 19)
        Me.lblKPI_KPI_formula_type.TabIndex = 172
        Me.lblKPI_KPI_formula_type.Text = "Formula type"
        '
        'txtKPI_KPI_formula
        '
        Me.txtKPI_KPI_formula.Location = New System.Drawing.Point(563, 179)
        Me.txtKPI_KPI_formula.MaxLength = 50
        Me.txtKPI_KPI_formula.Name = "txtKPI_KPI_formula"
        Me.txtKPI_KPI_formula.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_formula.TabIndex = 21
        '
        'lblKPI_KPI_formula
        '
        Me.lblKPI_KPI_formula.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_formula.Location = New System.Drawing.Point(359, 180)
        Me.lblKPI_KPI_formula.Name = "lblKPI_KPI_formula"
        Me.lblKPI_KPI_formula.Size = New System.Drawing.Size(185, 19)
        Me.lblKPI_KPI_formula.TabIndex = 170
        Me.lblKPI_KPI_formula.Text = "Formula"
        '
        'lblKPI_KPI_value_color
        '
        Me.lblKPI_KPI_value_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_color.Location = New System.Drawing.Point(358, 126)
        Me.lblKPI_KPI_value_color.Name = "lblKPI_KPI_value_color"
        Me.lblKPI_KPI_value_color.Size = New System.Drawing.Size(199, 19)
        Me.lblKPI_KPI_value_color.TabIndex = 168
        Me.lblKPI_KPI_value_color.Text = "Value color"
        '
        'cmbKPI_KPI_value_color
        '
        Me.cmbKPI_KPI_value_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_value_color.FormattingEnabled = True
        Me.cmbKPI_KPI_value_color.Location = New System.Drawing.Point(563, 125)
        Me.cmbKPI_KPI_value_color.Name = "cmbKPI_KPI_value_color"
        Me.cmbKPI_KPI_value_color.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_value_color.TabIndex = 19
        '
        'cmbKPI_KPI_A_level
        '
        Me.cmbKPI_KPI_A_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_A_level.FormattingEnabled = True
        Me.cmbKPI_KPI_A_level.Location = New System.Drawing.Point(204, 94)
        Me.cmbKPI_KPI_A_level.Name = "cmbKPI_KPI_A_level"
        Me.cmbKPI_KPI_A_level.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_A_level.TabIndex = 4
        '
        'lblKPI_KPI_A_level
        '
        Me.lblKPI_KPI_A_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_A_level.Location = New System.Drawing.Point(4, 95)
        Me.lblKPI_KPI_A_level.Name = "lblKPI_KPI_A_level"
        Me.lblKPI_KPI_A_level.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_A_level.TabIndex = 166
        Me.lblKPI_KPI_A_level.Text = "A level"
        '
        'cbxKPI_KPI_value_should_be
        '
        Me.cbxKPI_KPI_value_should_be.AutoSize = True
        Me.cbxKPI_KPI_value_should_be.Location = New System.Drawing.Point(982, 101)
        Me.cbxKPI_KPI_value_should_be.Name = "cbxKPI_KPI_value_should_be"
        Me.cbxKPI_KPI_value_should_be.Size = New System.Drawing.Size(15, 14)
        Me.cbxKPI_KPI_value_should_be.TabIndex = 30
        Me.cbxKPI_KPI_value_should_be.UseVisualStyleBackColor = True
        '
        'lblKPI_KPI_value_should_be
        '
        Me.lblKPI_KPI_value_should_be.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_value_should_be.Location = New System.Drawing.Point(714, 99)
        Me.lblKPI_KPI_value_should_be.Name = "lblKPI_KPI_value_should_be"
        Me.lblKPI_KPI_value_should_be.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_value_should_be.TabIndex = 164
        Me.lblKPI_KPI_value_should_be.Text = "Value should be"
        '
        'cmbKPI_KPI_trend_color
        '
        Me.cmbKPI_KPI_trend_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_trend_color.FormattingEnabled = True
        Me.cmbKPI_KPI_trend_color.Location = New System.Drawing.Point(563, 98)
        Me.cmbKPI_KPI_trend_color.Name = "cmbKPI_KPI_trend_color"
        Me.cmbKPI_KPI_trend_color.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_trend_color.TabIndex = 18
        '
        'cmbKPI_KPI_target_color
        '
        Me.cmbKPI_KPI_target_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_target_color.FormattingEnabled = True
        Me.cmbKPI_KPI_target_color.Location = New System.Drawing.Point(563, 71)
        Me.cmbKPI_KPI_target_color.Name = "cmbKPI_KPI_target_color"
        Me.cmbKPI_KPI_target_color.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_target_color.TabIndex = 17
        '
        'txtKPI_KPI_max_y_value
        '
        Me.txtKPI_KPI_max_y_value.Location = New System.Drawing.Point(204, 360)
        Me.txtKPI_KPI_max_y_value.MaxLength = 50
        Me.txtKPI_KPI_max_y_value.Name = "txtKPI_KPI_max_y_value"
        Me.txtKPI_KPI_max_y_value.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_max_y_value.TabIndex = 14
        '
        'lblKPI_KPI_max_y_value
        '
        Me.lblKPI_KPI_max_y_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_max_y_value.Location = New System.Drawing.Point(6, 361)
        Me.lblKPI_KPI_max_y_value.Name = "lblKPI_KPI_max_y_value"
        Me.lblKPI_KPI_max_y_value.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_max_y_value.TabIndex = 162
        Me.lblKPI_KPI_max_y_value.Text = "Max y value"
        '
        'txtKPI_KPI_min_y_value
        '
        Me.txtKPI_KPI_min_y_value.Location = New System.Drawing.Point(204, 334)
        Me.txtKPI_KPI_min_y_value.MaxLength = 50
        Me.txtKPI_KPI_min_y_value.Name = "txtKPI_KPI_min_y_value"
        Me.txtKPI_KPI_min_y_value.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_min_y_value.TabIndex = 13
        '
        'lblKPI_KPI_min_y_value
        '
        Me.lblKPI_KPI_min_y_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_min_y_value.Location = New System.Drawing.Point(6, 335)
        Me.lblKPI_KPI_min_y_value.Name = "lblKPI_KPI_min_y_value"
        Me.lblKPI_KPI_min_y_value.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_min_y_value.TabIndex = 160
        Me.lblKPI_KPI_min_y_value.Text = "Min y value"
        '
        'lblKPI_KPI_trend_color
        '
        Me.lblKPI_KPI_trend_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_trend_color.Location = New System.Drawing.Point(358, 99)
        Me.lblKPI_KPI_trend_color.Name = "lblKPI_KPI_trend_color"
        Me.lblKPI_KPI_trend_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_trend_color.TabIndex = 158
        Me.lblKPI_KPI_trend_color.Text = "Trend color"
        '
        'lblKPI_KPI_target_color
        '
        Me.lblKPI_KPI_target_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_target_color.Location = New System.Drawing.Point(358, 72)
        Me.lblKPI_KPI_target_color.Name = "lblKPI_KPI_target_color"
        Me.lblKPI_KPI_target_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_target_color.TabIndex = 156
        Me.lblKPI_KPI_target_color.Text = "Target color"
        '
        'txtKPI_KPI_show_value
        '
        Me.txtKPI_KPI_show_value.Location = New System.Drawing.Point(204, 308)
        Me.txtKPI_KPI_show_value.MaxLength = 50
        Me.txtKPI_KPI_show_value.Name = "txtKPI_KPI_show_value"
        Me.txtKPI_KPI_show_value.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_show_value.TabIndex = 12
        '
        'lblKPI_KPI_show_value
        '
        Me.lblKPI_KPI_show_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_show_value.Location = New System.Drawing.Point(6, 309)
        Me.lblKPI_KPI_show_value.Name = "lblKPI_KPI_show_value"
        Me.lblKPI_KPI_show_value.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_show_value.TabIndex = 154
        Me.lblKPI_KPI_show_value.Text = "Show value"
        '
        'cmbKPI_KPI_owner2
        '
        Me.cmbKPI_KPI_owner2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_owner2.FormattingEnabled = True
        Me.cmbKPI_KPI_owner2.Location = New System.Drawing.Point(563, 42)
        Me.cmbKPI_KPI_owner2.Name = "cmbKPI_KPI_owner2"
        Me.cmbKPI_KPI_owner2.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_owner2.TabIndex = 16
        '
        'lblKPI_KPI_owner2
        '
        Me.lblKPI_KPI_owner2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_owner2.Location = New System.Drawing.Point(359, 43)
        Me.lblKPI_KPI_owner2.Name = "lblKPI_KPI_owner2"
        Me.lblKPI_KPI_owner2.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_owner2.TabIndex = 152
        Me.lblKPI_KPI_owner2.Text = "Owner 2"
        '
        'cmbKPI_KPI_process_level
        '
        Me.cmbKPI_KPI_process_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_process_level.FormattingEnabled = True
        Me.cmbKPI_KPI_process_level.Location = New System.Drawing.Point(204, 202)
        Me.cmbKPI_KPI_process_level.Name = "cmbKPI_KPI_process_level"
        Me.cmbKPI_KPI_process_level.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_process_level.TabIndex = 8
        '
        'lblKPI_KPI_process_level
        '
        Me.lblKPI_KPI_process_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_process_level.Location = New System.Drawing.Point(4, 203)
        Me.lblKPI_KPI_process_level.Name = "lblKPI_KPI_process_level"
        Me.lblKPI_KPI_process_level.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_process_level.TabIndex = 150
        Me.lblKPI_KPI_process_level.Text = "Process level"
        '
        'cmbKPI_KPI_stakeholder_level
        '
        Me.cmbKPI_KPI_stakeholder_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_stakeholder_level.FormattingEnabled = True
        Me.cmbKPI_KPI_stakeholder_level.Location = New System.Drawing.Point(204, 175)
        Me.cmbKPI_KPI_stakeholder_level.Name = "cmbKPI_KPI_stakeholder_level"
        Me.cmbKPI_KPI_stakeholder_level.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_stakeholder_level.TabIndex = 7
        '
        'lblKPI_KPI_stakeholder_level
        '
        Me.lblKPI_KPI_stakeholder_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_stakeholder_level.Location = New System.Drawing.Point(4, 176)
        Me.lblKPI_KPI_stakeholder_level.Name = "lblKPI_KPI_stakeholder_level"
        Me.lblKPI_KPI_stakeholder_level.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_stakeholder_level.TabIndex = 148
        Me.lblKPI_KPI_stakeholder_level.Text = "Stakeholder level"
        '
        'cmbKPI_KPI_C_level
        '
        Me.cmbKPI_KPI_C_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_C_level.FormattingEnabled = True
        Me.cmbKPI_KPI_C_level.Location = New System.Drawing.Point(204, 148)
        Me.cmbKPI_KPI_C_level.Name = "cmbKPI_KPI_C_level"
        Me.cmbKPI_KPI_C_level.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_C_level.TabIndex = 6
        '
        'lblKPI_KPI_C_level
        '
        Me.lblKPI_KPI_C_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_C_level.Location = New System.Drawing.Point(4, 149)
        Me.lblKPI_KPI_C_level.Name = "lblKPI_KPI_C_level"
        Me.lblKPI_KPI_C_level.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_C_level.TabIndex = 146
        Me.lblKPI_KPI_C_level.Text = "C level"
        '
        'cmbKPI_KPI_B_level
        '
        Me.cmbKPI_KPI_B_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_B_level.FormattingEnabled = True
        Me.cmbKPI_KPI_B_level.Location = New System.Drawing.Point(204, 121)
        Me.cmbKPI_KPI_B_level.Name = "cmbKPI_KPI_B_level"
        Me.cmbKPI_KPI_B_level.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_B_level.TabIndex = 5
        '
        'lblKPI_KPI_B_level
        '
        Me.lblKPI_KPI_B_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_B_level.Location = New System.Drawing.Point(4, 122)
        Me.lblKPI_KPI_B_level.Name = "lblKPI_KPI_B_level"
        Me.lblKPI_KPI_B_level.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_B_level.TabIndex = 144
        Me.lblKPI_KPI_B_level.Text = "B level"
        '
        'cmbKPI_KPI_owner
        '
        Me.cmbKPI_KPI_owner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_owner.FormattingEnabled = True
        Me.cmbKPI_KPI_owner.Location = New System.Drawing.Point(563, 15)
        Me.cmbKPI_KPI_owner.Name = "cmbKPI_KPI_owner"
        Me.cmbKPI_KPI_owner.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_owner.TabIndex = 15
        '
        'cmbKPI_KPI_group
        '
        Me.cmbKPI_KPI_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_KPI_group.FormattingEnabled = True
        Me.cmbKPI_KPI_group.Location = New System.Drawing.Point(204, 67)
        Me.cmbKPI_KPI_group.Name = "cmbKPI_KPI_group"
        Me.cmbKPI_KPI_group.Size = New System.Drawing.Size(145, 21)
        Me.cmbKPI_KPI_group.TabIndex = 3
        '
        'txtKPI_KPI_view_order
        '
        Me.txtKPI_KPI_view_order.Location = New System.Drawing.Point(204, 282)
        Me.txtKPI_KPI_view_order.MaxLength = 50
        Me.txtKPI_KPI_view_order.Name = "txtKPI_KPI_view_order"
        Me.txtKPI_KPI_view_order.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_view_order.TabIndex = 11
        '
        'lblKPI_KPI_view_order
        '
        Me.lblKPI_KPI_view_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_view_order.Location = New System.Drawing.Point(5, 283)
        Me.lblKPI_KPI_view_order.Name = "lblKPI_KPI_view_order"
        Me.lblKPI_KPI_view_order.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_view_order.TabIndex = 142
        Me.lblKPI_KPI_view_order.Text = "View order"
        '
        'txtKPI_KPI_notes
        '
        Me.txtKPI_KPI_notes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKPI_KPI_notes.Location = New System.Drawing.Point(839, 15)
        Me.txtKPI_KPI_notes.MaxLength = 50
        Me.txtKPI_KPI_notes.Multiline = True
        Me.txtKPI_KPI_notes.Name = "txtKPI_KPI_notes"
        Me.txtKPI_KPI_notes.Size = New System.Drawing.Size(158, 76)
        Me.txtKPI_KPI_notes.TabIndex = 29
        '
        'lblKPI_KPI_notes
        '
        Me.lblKPI_KPI_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_notes.Location = New System.Drawing.Point(716, 16)
        Me.lblKPI_KPI_notes.Name = "lblKPI_KPI_notes"
        Me.lblKPI_KPI_notes.Size = New System.Drawing.Size(132, 19)
        Me.lblKPI_KPI_notes.TabIndex = 140
        Me.lblKPI_KPI_notes.Text = "Notes"
        '
        'lblKPI_KPI_group
        '
        Me.lblKPI_KPI_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_group.Location = New System.Drawing.Point(4, 68)
        Me.lblKPI_KPI_group.Name = "lblKPI_KPI_group"
        Me.lblKPI_KPI_group.Size = New System.Drawing.Size(190, 19)
        Me.lblKPI_KPI_group.TabIndex = 138
        Me.lblKPI_KPI_group.Text = "Group"
        '
        'lblKPI_KPI_owner
        '
        Me.lblKPI_KPI_owner.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_owner.Location = New System.Drawing.Point(358, 16)
        Me.lblKPI_KPI_owner.Name = "lblKPI_KPI_owner"
        Me.lblKPI_KPI_owner.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_owner.TabIndex = 136
        Me.lblKPI_KPI_owner.Text = "Owner"
        '
        'txtKPI_KPI_target
        '
        Me.txtKPI_KPI_target.Location = New System.Drawing.Point(204, 256)
        Me.txtKPI_KPI_target.MaxLength = 50
        Me.txtKPI_KPI_target.Name = "txtKPI_KPI_target"
        Me.txtKPI_KPI_target.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_target.TabIndex = 10
        '
        'lblKPI_KPI_target
        '
        Me.lblKPI_KPI_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_target.Location = New System.Drawing.Point(6, 254)
        Me.lblKPI_KPI_target.Name = "lblKPI_KPI_target"
        Me.lblKPI_KPI_target.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_target.TabIndex = 134
        Me.lblKPI_KPI_target.Text = "Target"
        '
        'txtKPI_KPI_unit
        '
        Me.txtKPI_KPI_unit.Location = New System.Drawing.Point(204, 230)
        Me.txtKPI_KPI_unit.MaxLength = 50
        Me.txtKPI_KPI_unit.Name = "txtKPI_KPI_unit"
        Me.txtKPI_KPI_unit.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_unit.TabIndex = 9
        '
        'dgvKPI_KPI
        '
        Me.dgvKPI_KPI.AllowUserToAddRows = False
        Me.dgvKPI_KPI.AllowUserToDeleteRows = False
        Me.dgvKPI_KPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_KPI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_KPI.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_KPI.Location = New System.Drawing.Point(3, 391)
        Me.dgvKPI_KPI.MultiSelect = False
        Me.dgvKPI_KPI.Name = "dgvKPI_KPI"
        Me.dgvKPI_KPI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_KPI.Size = New System.Drawing.Size(997, 166)
        Me.dgvKPI_KPI.TabIndex = 23
        Me.dgvKPI_KPI.TabStop = False
        '
        'txtKPI_KPI_code
        '
        Me.txtKPI_KPI_code.Location = New System.Drawing.Point(204, 15)
        Me.txtKPI_KPI_code.MaxLength = 10
        Me.txtKPI_KPI_code.Name = "txtKPI_KPI_code"
        Me.txtKPI_KPI_code.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_code.TabIndex = 1
        '
        'lblKPI_KPI_unit
        '
        Me.lblKPI_KPI_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_unit.Location = New System.Drawing.Point(6, 228)
        Me.lblKPI_KPI_unit.Name = "lblKPI_KPI_unit"
        Me.lblKPI_KPI_unit.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_KPI_unit.TabIndex = 132
        Me.lblKPI_KPI_unit.Text = "Unit"
        '
        'lblKPI_KPI_description
        '
        Me.lblKPI_KPI_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_KPI_description.Name = "lblKPI_KPI_description"
        Me.lblKPI_KPI_description.Size = New System.Drawing.Size(188, 23)
        Me.lblKPI_KPI_description.TabIndex = 116
        Me.lblKPI_KPI_description.Text = "Description *"
        '
        'txtKPI_KPI_description
        '
        Me.txtKPI_KPI_description.Location = New System.Drawing.Point(204, 41)
        Me.txtKPI_KPI_description.MaxLength = 50
        Me.txtKPI_KPI_description.Name = "txtKPI_KPI_description"
        Me.txtKPI_KPI_description.Size = New System.Drawing.Size(145, 21)
        Me.txtKPI_KPI_description.TabIndex = 2
        '
        'lblKPI_KPI_code
        '
        Me.lblKPI_KPI_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_code.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_KPI_code.Name = "lblKPI_KPI_code"
        Me.lblKPI_KPI_code.Size = New System.Drawing.Size(117, 19)
        Me.lblKPI_KPI_code.TabIndex = 86
        Me.lblKPI_KPI_code.Text = "Code *"
        '
        'gpbKPI_KPI_head
        '
        Me.gpbKPI_KPI_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_KPI_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_KPI_head.Controls.Add(Me.picKPI_KPI)
        Me.gpbKPI_KPI_head.Controls.Add(Me.lblKPI_KPI_head)
        Me.gpbKPI_KPI_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_KPI_head.Name = "gpbKPI_KPI_head"
        Me.gpbKPI_KPI_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_KPI_head.TabIndex = 148
        Me.gpbKPI_KPI_head.TabStop = False
        '
        'picKPI_KPI
        '
        Me.picKPI_KPI.Image = CType(resources.GetObject("picKPI_KPI.Image"), System.Drawing.Image)
        Me.picKPI_KPI.Location = New System.Drawing.Point(8, 8)
        Me.picKPI_KPI.Name = "picKPI_KPI"
        Me.picKPI_KPI.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_KPI.TabIndex = 1
        Me.picKPI_KPI.TabStop = False
        '
        'lblKPI_KPI_head
        '
        Me.lblKPI_KPI_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_KPI_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_KPI_head.Name = "lblKPI_KPI_head"
        Me.lblKPI_KPI_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_KPI_head.TabIndex = 0
        Me.lblKPI_KPI_head.Text = "Define KPI"
        '
        'tabpKPI_groups
        '
        Me.tabpKPI_groups.Controls.Add(Me.btnKPI_groups_update)
        Me.tabpKPI_groups.Controls.Add(Me.btnKPI_groups_edit)
        Me.tabpKPI_groups.Controls.Add(Me.btnKPI_groups_delete)
        Me.tabpKPI_groups.Controls.Add(Me.btnKPI_groups_save)
        Me.tabpKPI_groups.Controls.Add(Me.btnKPI_groups_cancel)
        Me.tabpKPI_groups.Controls.Add(Me.gpbKPI_groups)
        Me.tabpKPI_groups.Controls.Add(Me.gpbKPI_groups_head)
        Me.tabpKPI_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_groups.Name = "tabpKPI_groups"
        Me.tabpKPI_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_groups.TabIndex = 46
        Me.tabpKPI_groups.Text = "KPI group"
        Me.tabpKPI_groups.UseVisualStyleBackColor = True
        '
        'btnKPI_groups_update
        '
        Me.btnKPI_groups_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_groups_update.Location = New System.Drawing.Point(531, 609)
        Me.btnKPI_groups_update.Name = "btnKPI_groups_update"
        Me.btnKPI_groups_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_groups_update.TabIndex = 3
        Me.btnKPI_groups_update.Text = "Update"
        Me.btnKPI_groups_update.UseVisualStyleBackColor = True
        '
        'btnKPI_groups_edit
        '
        Me.btnKPI_groups_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_groups_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnKPI_groups_edit.Name = "btnKPI_groups_edit"
        Me.btnKPI_groups_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_groups_edit.TabIndex = 4
        Me.btnKPI_groups_edit.Text = "Edit"
        Me.btnKPI_groups_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_groups_delete
        '
        Me.btnKPI_groups_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_groups_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnKPI_groups_delete.Name = "btnKPI_groups_delete"
        Me.btnKPI_groups_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_groups_delete.TabIndex = 5
        Me.btnKPI_groups_delete.Text = "Delete"
        Me.btnKPI_groups_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_groups_save
        '
        Me.btnKPI_groups_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_groups_save.Location = New System.Drawing.Point(819, 609)
        Me.btnKPI_groups_save.Name = "btnKPI_groups_save"
        Me.btnKPI_groups_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_groups_save.TabIndex = 6
        Me.btnKPI_groups_save.Text = "Save new"
        Me.btnKPI_groups_save.UseVisualStyleBackColor = True
        '
        'btnKPI_groups_cancel
        '
        Me.btnKPI_groups_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_groups_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnKPI_groups_cancel.Name = "btnKPI_groups_cancel"
        Me.btnKPI_groups_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_groups_cancel.TabIndex = 7
        Me.btnKPI_groups_cancel.Text = "Cancel"
        Me.btnKPI_groups_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_groups
        '
        Me.gpbKPI_groups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_groups.Controls.Add(Me.cmbKPI_groups_type)
        Me.gpbKPI_groups.Controls.Add(Me.lblKPI_groups_type)
        Me.gpbKPI_groups.Controls.Add(Me.dgvKPI_groups)
        Me.gpbKPI_groups.Controls.Add(Me.txtKPI_groups_code)
        Me.gpbKPI_groups.Controls.Add(Me.lblKPI_groups_description)
        Me.gpbKPI_groups.Controls.Add(Me.txtKPI_groups_description)
        Me.gpbKPI_groups.Controls.Add(Me.lblKPI_groups_code)
        Me.gpbKPI_groups.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_groups.Name = "gpbKPI_groups"
        Me.gpbKPI_groups.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_groups.TabIndex = 159
        Me.gpbKPI_groups.TabStop = False
        '
        'cmbKPI_groups_type
        '
        Me.cmbKPI_groups_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_groups_type.FormattingEnabled = True
        Me.cmbKPI_groups_type.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_groups_type.Name = "cmbKPI_groups_type"
        Me.cmbKPI_groups_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_groups_type.TabIndex = 139
        '
        'lblKPI_groups_type
        '
        Me.lblKPI_groups_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_groups_type.Location = New System.Drawing.Point(6, 65)
        Me.lblKPI_groups_type.Name = "lblKPI_groups_type"
        Me.lblKPI_groups_type.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_groups_type.TabIndex = 140
        Me.lblKPI_groups_type.Text = "Type"
        '
        'dgvKPI_groups
        '
        Me.dgvKPI_groups.AllowUserToAddRows = False
        Me.dgvKPI_groups.AllowUserToDeleteRows = False
        Me.dgvKPI_groups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_groups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_groups.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_groups.Location = New System.Drawing.Point(3, 120)
        Me.dgvKPI_groups.MultiSelect = False
        Me.dgvKPI_groups.Name = "dgvKPI_groups"
        Me.dgvKPI_groups.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_groups.Size = New System.Drawing.Size(997, 437)
        Me.dgvKPI_groups.TabIndex = 23
        Me.dgvKPI_groups.TabStop = False
        '
        'txtKPI_groups_code
        '
        Me.txtKPI_groups_code.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_groups_code.MaxLength = 10
        Me.txtKPI_groups_code.Name = "txtKPI_groups_code"
        Me.txtKPI_groups_code.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_groups_code.TabIndex = 1
        '
        'lblKPI_groups_description
        '
        Me.lblKPI_groups_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_groups_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_groups_description.Name = "lblKPI_groups_description"
        Me.lblKPI_groups_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_groups_description.TabIndex = 116
        Me.lblKPI_groups_description.Text = "Description *"
        '
        'txtKPI_groups_description
        '
        Me.txtKPI_groups_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_groups_description.MaxLength = 50
        Me.txtKPI_groups_description.Name = "txtKPI_groups_description"
        Me.txtKPI_groups_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_groups_description.TabIndex = 2
        '
        'lblKPI_groups_code
        '
        Me.lblKPI_groups_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_groups_code.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_groups_code.Name = "lblKPI_groups_code"
        Me.lblKPI_groups_code.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_groups_code.TabIndex = 86
        Me.lblKPI_groups_code.Text = "Group ID *"
        '
        'gpbKPI_groups_head
        '
        Me.gpbKPI_groups_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_groups_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_groups_head.Controls.Add(Me.picKPI_groups)
        Me.gpbKPI_groups_head.Controls.Add(Me.lblKPI_groups_head)
        Me.gpbKPI_groups_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_groups_head.Name = "gpbKPI_groups_head"
        Me.gpbKPI_groups_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_groups_head.TabIndex = 158
        Me.gpbKPI_groups_head.TabStop = False
        '
        'picKPI_groups
        '
        Me.picKPI_groups.Image = CType(resources.GetObject("picKPI_groups.Image"), System.Drawing.Image)
        Me.picKPI_groups.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_groups.Name = "picKPI_groups"
        Me.picKPI_groups.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_groups.TabIndex = 150
        Me.picKPI_groups.TabStop = False
        '
        'lblKPI_groups_head
        '
        Me.lblKPI_groups_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_groups_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_groups_head.Name = "lblKPI_groups_head"
        Me.lblKPI_groups_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_groups_head.TabIndex = 0
        Me.lblKPI_groups_head.Text = "KPI groups"
        '
        'tabpKPI_A_level
        '
        Me.tabpKPI_A_level.Controls.Add(Me.btnKPI_A_level_update)
        Me.tabpKPI_A_level.Controls.Add(Me.btnKPI_A_level_edit)
        Me.tabpKPI_A_level.Controls.Add(Me.btnKPI_A_level_delete)
        Me.tabpKPI_A_level.Controls.Add(Me.btnKPI_A_level_save)
        Me.tabpKPI_A_level.Controls.Add(Me.btnKPI_A_level_cancel)
        Me.tabpKPI_A_level.Controls.Add(Me.gpbKPI_A_level)
        Me.tabpKPI_A_level.Controls.Add(Me.gpbKPI_A_level_head)
        Me.tabpKPI_A_level.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_A_level.Name = "tabpKPI_A_level"
        Me.tabpKPI_A_level.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_A_level.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_A_level.TabIndex = 59
        Me.tabpKPI_A_level.Text = "KPI A level"
        Me.tabpKPI_A_level.UseVisualStyleBackColor = True
        '
        'btnKPI_A_level_update
        '
        Me.btnKPI_A_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_A_level_update.Location = New System.Drawing.Point(529, 609)
        Me.btnKPI_A_level_update.Name = "btnKPI_A_level_update"
        Me.btnKPI_A_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_A_level_update.TabIndex = 4
        Me.btnKPI_A_level_update.Text = "Update"
        Me.btnKPI_A_level_update.UseVisualStyleBackColor = True
        '
        'btnKPI_A_level_edit
        '
        Me.btnKPI_A_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_A_level_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnKPI_A_level_edit.Name = "btnKPI_A_level_edit"
        Me.btnKPI_A_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_A_level_edit.TabIndex = 5
        Me.btnKPI_A_level_edit.Text = "Edit"
        Me.btnKPI_A_level_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_A_level_delete
        '
        Me.btnKPI_A_level_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_A_level_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnKPI_A_level_delete.Name = "btnKPI_A_level_delete"
        Me.btnKPI_A_level_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_A_level_delete.TabIndex = 6
        Me.btnKPI_A_level_delete.Text = "Delete"
        Me.btnKPI_A_level_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_A_level_save
        '
        Me.btnKPI_A_level_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_A_level_save.Location = New System.Drawing.Point(817, 609)
        Me.btnKPI_A_level_save.Name = "btnKPI_A_level_save"
        Me.btnKPI_A_level_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_A_level_save.TabIndex = 7
        Me.btnKPI_A_level_save.Text = "Save new"
        Me.btnKPI_A_level_save.UseVisualStyleBackColor = True
        '
        'btnKPI_A_level_cancel
        '
        Me.btnKPI_A_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_A_level_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnKPI_A_level_cancel.Name = "btnKPI_A_level_cancel"
        Me.btnKPI_A_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_A_level_cancel.TabIndex = 8
        Me.btnKPI_A_level_cancel.Text = "Cancel"
        Me.btnKPI_A_level_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_A_level
        '
        Me.gpbKPI_A_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_A_level.Controls.Add(Me.lblKPI_A_level_color)
        Me.gpbKPI_A_level.Controls.Add(Me.cmbKPI_A_level_color)
        Me.gpbKPI_A_level.Controls.Add(Me.dgvKPI_A_level)
        Me.gpbKPI_A_level.Controls.Add(Me.txtKPI_A_level_id)
        Me.gpbKPI_A_level.Controls.Add(Me.lblKPI_A_level_description)
        Me.gpbKPI_A_level.Controls.Add(Me.txtKPI_A_level_description)
        Me.gpbKPI_A_level.Controls.Add(Me.lblKPI_A_level_id)
        Me.gpbKPI_A_level.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_A_level.Name = "gpbKPI_A_level"
        Me.gpbKPI_A_level.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_A_level.TabIndex = 161
        Me.gpbKPI_A_level.TabStop = False
        '
        'lblKPI_A_level_color
        '
        Me.lblKPI_A_level_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_A_level_color.Location = New System.Drawing.Point(6, 68)
        Me.lblKPI_A_level_color.Name = "lblKPI_A_level_color"
        Me.lblKPI_A_level_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_A_level_color.TabIndex = 142
        Me.lblKPI_A_level_color.Text = "Color"
        '
        'cmbKPI_A_level_color
        '
        Me.cmbKPI_A_level_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_A_level_color.FormattingEnabled = True
        Me.cmbKPI_A_level_color.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_A_level_color.Name = "cmbKPI_A_level_color"
        Me.cmbKPI_A_level_color.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_A_level_color.TabIndex = 3
        '
        'dgvKPI_A_level
        '
        Me.dgvKPI_A_level.AllowUserToAddRows = False
        Me.dgvKPI_A_level.AllowUserToDeleteRows = False
        Me.dgvKPI_A_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_A_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_A_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_A_level.Location = New System.Drawing.Point(3, 117)
        Me.dgvKPI_A_level.MultiSelect = False
        Me.dgvKPI_A_level.Name = "dgvKPI_A_level"
        Me.dgvKPI_A_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_A_level.Size = New System.Drawing.Size(997, 440)
        Me.dgvKPI_A_level.TabIndex = 23
        Me.dgvKPI_A_level.TabStop = False
        '
        'txtKPI_A_level_id
        '
        Me.txtKPI_A_level_id.Location = New System.Drawing.Point(250, 15)
        Me.txtKPI_A_level_id.MaxLength = 10
        Me.txtKPI_A_level_id.Name = "txtKPI_A_level_id"
        Me.txtKPI_A_level_id.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_A_level_id.TabIndex = 1
        '
        'lblKPI_A_level_description
        '
        Me.lblKPI_A_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_A_level_description.Location = New System.Drawing.Point(6, 42)
        Me.lblKPI_A_level_description.Name = "lblKPI_A_level_description"
        Me.lblKPI_A_level_description.Size = New System.Drawing.Size(210, 23)
        Me.lblKPI_A_level_description.TabIndex = 116
        Me.lblKPI_A_level_description.Text = "Description *"
        '
        'txtKPI_A_level_description
        '
        Me.txtKPI_A_level_description.Location = New System.Drawing.Point(250, 41)
        Me.txtKPI_A_level_description.MaxLength = 50
        Me.txtKPI_A_level_description.Name = "txtKPI_A_level_description"
        Me.txtKPI_A_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtKPI_A_level_description.TabIndex = 2
        '
        'lblKPI_A_level_id
        '
        Me.lblKPI_A_level_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_A_level_id.Location = New System.Drawing.Point(6, 16)
        Me.lblKPI_A_level_id.Name = "lblKPI_A_level_id"
        Me.lblKPI_A_level_id.Size = New System.Drawing.Size(235, 19)
        Me.lblKPI_A_level_id.TabIndex = 86
        Me.lblKPI_A_level_id.Text = "A level ID *"
        '
        'gpbKPI_A_level_head
        '
        Me.gpbKPI_A_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_A_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_A_level_head.Controls.Add(Me.picKPI_A_level)
        Me.gpbKPI_A_level_head.Controls.Add(Me.lblKPI_A_level_head)
        Me.gpbKPI_A_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_A_level_head.Name = "gpbKPI_A_level_head"
        Me.gpbKPI_A_level_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbKPI_A_level_head.TabIndex = 160
        Me.gpbKPI_A_level_head.TabStop = False
        '
        'picKPI_A_level
        '
        Me.picKPI_A_level.Image = CType(resources.GetObject("picKPI_A_level.Image"), System.Drawing.Image)
        Me.picKPI_A_level.Location = New System.Drawing.Point(5, 9)
        Me.picKPI_A_level.Name = "picKPI_A_level"
        Me.picKPI_A_level.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_A_level.TabIndex = 150
        Me.picKPI_A_level.TabStop = False
        '
        'lblKPI_A_level_head
        '
        Me.lblKPI_A_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_A_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_A_level_head.Name = "lblKPI_A_level_head"
        Me.lblKPI_A_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblKPI_A_level_head.TabIndex = 0
        Me.lblKPI_A_level_head.Text = "KPI A level"
        '
        'tabpKPI_B_level
        '
        Me.tabpKPI_B_level.Controls.Add(Me.btnKPI_B_level_update)
        Me.tabpKPI_B_level.Controls.Add(Me.btnKPI_B_level_edit)
        Me.tabpKPI_B_level.Controls.Add(Me.btnKPI_B_level_delete)
        Me.tabpKPI_B_level.Controls.Add(Me.btnKPI_B_level_save)
        Me.tabpKPI_B_level.Controls.Add(Me.btnKPI_B_level_cancel)
        Me.tabpKPI_B_level.Controls.Add(Me.gpbKPI_B_level)
        Me.tabpKPI_B_level.Controls.Add(Me.gpbKPI_B_level_head)
        Me.tabpKPI_B_level.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_B_level.Name = "tabpKPI_B_level"
        Me.tabpKPI_B_level.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_B_level.Size = New System.Drawing.Size(999, 637)
        Me.tabpKPI_B_level.TabIndex = 55
        Me.tabpKPI_B_level.Text = "KPI B level"
        Me.tabpKPI_B_level.UseVisualStyleBackColor = True
        '
        'btnKPI_B_level_update
        '
        Me.btnKPI_B_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_B_level_update.Location = New System.Drawing.Point(529, 609)
        Me.btnKPI_B_level_update.Name = "btnKPI_B_level_update"
        Me.btnKPI_B_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_B_level_update.TabIndex = 4
        Me.btnKPI_B_level_update.Text = "Update"
        Me.btnKPI_B_level_update.UseVisualStyleBackColor = True
        '
        'btnKPI_B_level_edit
        '
        Me.btnKPI_B_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_B_level_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnKPI_B_level_edit.Name = "btnKPI_B_level_edit"
        Me.btnKPI_B_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_B_level_edit.TabIndex = 5
        Me.btnKPI_B_level_edit.Text = "Edit"
        Me.btnKPI_B_level_edit.UseVisualStyleBackColor = True
        '
        'btnKPI_B_level_delete
        '
        Me.btnKPI_B_level_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_B_level_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnKPI_B_level_delete.Name = "btnKPI_B_level_delete"
        Me.btnKPI_B_level_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_B_level_delete.TabIndex = 6
        Me.btnKPI_B_level_delete.Text = "Delete"
        Me.btnKPI_B_level_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_B_level_save
        '
        Me.btnKPI_B_level_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_B_level_save.Location = New System.Drawing.Point(817, 609)
        Me.btnKPI_B_level_save.Name = "btnKPI_B_level_save"
        Me.btnKPI_B_level_save.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_B_level_save.TabIndex = 7
        Me.btnKPI_B_level_save.Text = "Save new"
        Me.btnKPI_B_level_save.UseVisualStyleBackColor = True
        '
        'btnKPI_B_level_cancel
        '
        Me.btnKPI_B_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_B_level_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnKPI_B_level_cancel.Name = "btnKPI_B_level_cancel"
        Me.btnKPI_B_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_B_level_cancel.TabIndex = 8
        Me.btnKPI_B_level_cancel.Text = "Cancel"
        Me.btnKPI_B_level_cancel.UseVisualStyleBackColor = True
        '
        'gpbKPI_B_level
        '
        Me.gpbKPI_B_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_B_level.Controls.Add(Me.lblKPI_B_level_color)
        Me.gpbKPI_B_level.Controls.Add(Me.cmbKPI_B_level_color)
        Me.gpbKPI_B_level.Controls.Add(Me.dgvKPI_B_level)
        Me.gpbKPI_B_level.Controls.Add(Me.txtKPI_B_level_id)
        Me.gpbKPI_B_level.Controls.Add(Me.lblKPI_B_level_description)
        Me.gpbKPI_B_level.Controls.Add(Me.txtKPI_B_level_description)
        Me.gpbKPI_B_level.Controls.Add(Me.lblKPI_B_level_id)
        Me.gpbKPI_B_level.Location = New System.Drawing.Point(2, 40)
        Me.gpbKPI_B_level.Name = "gpbKPI_B_level"
        Me.gpbKPI_B_level.Size = New System.Drawing.Size(1003, 563)
        Me.gpbKPI_B_level.TabIndex = 160
        Me.gpbKPI_B_level.TabStop = False
        '
        'lblKPI_B_level_color
        '
        Me.lblKPI_B_level_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_B_level_color.Location = New System.Drawing.Point(6, 68)
        Me.lblKPI_B_level_color.Name = "lblKPI_B_level_color"
        Me.lblKPI_B_level_color.Size = New System.Drawing.Size(209, 19)
        Me.lblKPI_B_level_color.TabIndex = 142
        Me.lblKPI_B_level_color.Text = "Color"
        '
        'cmbKPI_B_level_color
        '
        Me.cmbKPI_B_level_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_B_level_color.FormattingEnabled = True
        Me.cmbKPI_B_level_color.Location = New System.Drawing.Point(250, 67)
        Me.cmbKPI_B_level_color.Name = "cmbKPI_B_level_color"
        Me.cmbKPI_B_level_color.Size = New System.Drawing.Size(230, 21)
        Me.cmbKPI_B_level_color.TabIndex = 3
        '
        'dgvKPI_B_level
        '
        Me.dgvKPI_B_level.AllowUserToAddRows = False
        Me.dgvKPI_B_level.AllowUserToDeleteRows = False
        Me.dgvKPI_B_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub
End Class
