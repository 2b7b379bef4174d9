Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        cmbPart_default_unit.Location = New System.Drawing.Point(283, 228)
        cmbPart_default_unit.Name = "cmbPart_default_unit"
        cmbPart_default_unit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbPart_default_unit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        cmbPart_default_unit.Size = New System.Drawing.Size(127, 20)
        cmbPart_default_unit.TabIndex = 10
        '
        'cmbPart_alternative_unit1
        '
        cmbPart_alternative_unit1.Dock = System.Windows.Forms.DockStyle.Fill
        cmbPart_alternative_unit1.Location = New System.Drawing.Point(848, 203)
        cmbPart_alternative_unit1.Name = "cmbPart_alternative_unit1"
        cmbPart_alternative_unit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbPart_alternative_unit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        cmbPart_alternative_unit1.Size = New System.Drawing.Size(89, 20)
        cmbPart_alternative_unit1.TabIndex = 20
        '
        'cmbParts_alternative_unit2
        '
        cmbParts_alternative_unit2.Dock = System.Windows.Forms.DockStyle.Fill
        cmbParts_alternative_unit2.Location = New System.Drawing.Point(848, 228)
        cmbParts_alternative_unit2.Name = "cmbParts_alternative_unit2"
        cmbParts_alternative_unit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbParts_alternative_unit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        cmbParts_alternative_unit2.Size = New System.Drawing.Size(89, 20)
        cmbParts_alternative_unit2.TabIndex = 22
        '
        'lblQuantity_per_package
        '
        lblQuantity_per_package.Dock = System.Windows.Forms.DockStyle.Fill
        lblQuantity_per_package.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblQuantity_per_package.Location = New System.Drawing.Point(416, 275)
        lblQuantity_per_package.Name = "lblQuantity_per_package"
        lblQuantity_per_package.Size = New System.Drawing.Size(274, 62)
        lblQuantity_per_package.TabIndex = 202
        lblQuantity_per_package.Text = "Quantity per package"
        lblQuantity_per_package.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantity_per_package
        '
        tblParts_1.SetColumnSpan(txtQuantity_per_package, 3)
        txtQuantity_per_package.Dock = System.Windows.Forms.DockStyle.Fill
        txtQuantity_per_package.Location = New System.Drawing.Point(696, 278)
        txtQuantity_per_package.Name = "txtQuantity_per_package"
        txtQuantity_per_package.Size = New System.Drawing.Size(241, 21)
        txtQuantity_per_package.TabIndex = 24
        '
        'tabpDefine_parts_subpage_2
        '
        tabpDefine_parts_subpage_2.Controls.Add(tlpParts_Partinfo_2)
        tabpDefine_parts_subpage_2.Location = New System.Drawing.Point(4, 22)
        tabpDefine_parts_subpage_2.Name = "tabpDefine_parts_subpage_2"
        tabpDefine_parts_subpage_2.Padding = New System.Windows.Forms.Padding(3)
        tabpDefine_parts_subpage_2.Size = New System.Drawing.Size(977, 343)
        tabpDefine_parts_subpage_2.TabIndex = 1
        tabpDefine_parts_subpage_2.Text = "Partinfo 2"
        tabpDefine_parts_subpage_2.UseVisualStyleBackColor = True
        '
        'tlpParts_Partinfo_2
        '
        tlpParts_Partinfo_2.ColumnCount = 2
        tlpParts_Partinfo_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        tlpParts_Partinfo_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_1, 0, 0)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_10, 1, 9)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_1, 1, 0)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_9, 1, 8)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_10, 0, 9)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_8, 1, 7)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_2, 0, 1)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_7, 1, 6)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_3, 0, 2)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_6, 1, 5)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_9, 0, 8)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_5, 1, 4)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_4, 0, 3)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_4, 1, 3)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_5, 0, 4)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_3, 1, 2)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_8, 0, 7)
        tlpParts_Partinfo_2.Controls.Add(txtDefine_parts_partinfo_2, 1, 1)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_6, 0, 5)
        tlpParts_Partinfo_2.Controls.Add(lblDefine_parts_partinfo_7, 0, 6)
        tlpParts_Partinfo_2.Dock = System.Windows.Forms.DockStyle.Fill
        tlpParts_Partinfo_2.Location = New System.Drawing.Point(3, 3)
        tlpParts_Partinfo_2.Name = "tlpParts_Partinfo_2"
        tlpParts_Partinfo_2.RowCount = 10
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        tlpParts_Partinfo_2.Size = New System.Drawing.Size(971, 337)
        tlpParts_Partinfo_2.TabIndex = 195
        '
        'lblDefine_parts_partinfo_1
        '
        lblDefine_parts_partinfo_1.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_1.Location = New System.Drawing.Point(3, 0)
        lblDefine_parts_partinfo_1.Name = "lblDefine_parts_partinfo_1"
        lblDefine_parts_partinfo_1.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_1.TabIndex = 176
        lblDefine_parts_partinfo_1.Text = "Partinfo 1"
        '
        'txtDefine_parts_partinfo_10
        '
        txtDefine_parts_partinfo_10.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_10.Location = New System.Drawing.Point(391, 300)
        txtDefine_parts_partinfo_10.MaxLength = 50
        txtDefine_parts_partinfo_10.Name = "txtDefine_parts_partinfo_10"
        txtDefine_parts_partinfo_10.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_10.TabIndex = 193
        '
        'txtDefine_parts_partinfo_1
        '
        txtDefine_parts_partinfo_1.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_1.Location = New System.Drawing.Point(391, 3)
        txtDefine_parts_partinfo_1.MaxLength = 50
        txtDefine_parts_partinfo_1.Name = "txtDefine_parts_partinfo_1"
        txtDefine_parts_partinfo_1.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_1.TabIndex = 175
        '
        'txtDefine_parts_partinfo_9
        '
        txtDefine_parts_partinfo_9.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_9.Location = New System.Drawing.Point(391, 267)
        txtDefine_parts_partinfo_9.MaxLength = 50
        txtDefine_parts_partinfo_9.Name = "txtDefine_parts_partinfo_9"
        txtDefine_parts_partinfo_9.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_9.TabIndex = 191
        '
        'lblDefine_parts_partinfo_10
        '
        lblDefine_parts_partinfo_10.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_10.Location = New System.Drawing.Point(3, 297)
        lblDefine_parts_partinfo_10.Name = "lblDefine_parts_partinfo_10"
        lblDefine_parts_partinfo_10.Size = New System.Drawing.Size(382, 40)
        lblDefine_parts_partinfo_10.TabIndex = 194
        lblDefine_parts_partinfo_10.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_8
        '
        txtDefine_parts_partinfo_8.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_8.Location = New System.Drawing.Point(391, 234)
        txtDefine_parts_partinfo_8.MaxLength = 50
        txtDefine_parts_partinfo_8.Name = "txtDefine_parts_partinfo_8"
        txtDefine_parts_partinfo_8.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_8.TabIndex = 189
        '
        'lblDefine_parts_partinfo_2
        '
        lblDefine_parts_partinfo_2.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_2.Location = New System.Drawing.Point(3, 33)
        lblDefine_parts_partinfo_2.Name = "lblDefine_parts_partinfo_2"
        lblDefine_parts_partinfo_2.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_2.TabIndex = 178
        lblDefine_parts_partinfo_2.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_7
        '
        txtDefine_parts_partinfo_7.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_7.Location = New System.Drawing.Point(391, 201)
        txtDefine_parts_partinfo_7.MaxLength = 50
        txtDefine_parts_partinfo_7.Name = "txtDefine_parts_partinfo_7"
        txtDefine_parts_partinfo_7.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_7.TabIndex = 187
        '
        'lblDefine_parts_partinfo_3
        '
        lblDefine_parts_partinfo_3.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_3.Location = New System.Drawing.Point(3, 66)
        lblDefine_parts_partinfo_3.Name = "lblDefine_parts_partinfo_3"
        lblDefine_parts_partinfo_3.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_3.TabIndex = 180
        lblDefine_parts_partinfo_3.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_6
        '
        txtDefine_parts_partinfo_6.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_6.Location = New System.Drawing.Point(391, 168)
        txtDefine_parts_partinfo_6.MaxLength = 50
        txtDefine_parts_partinfo_6.Name = "txtDefine_parts_partinfo_6"
        txtDefine_parts_partinfo_6.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_6.TabIndex = 185
        '
        'lblDefine_parts_partinfo_9
        '
        lblDefine_parts_partinfo_9.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_9.Location = New System.Drawing.Point(3, 264)
        lblDefine_parts_partinfo_9.Name = "lblDefine_parts_partinfo_9"
        lblDefine_parts_partinfo_9.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_9.TabIndex = 192
        lblDefine_parts_partinfo_9.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_5
        '
        txtDefine_parts_partinfo_5.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_5.Location = New System.Drawing.Point(391, 135)
        txtDefine_parts_partinfo_5.MaxLength = 50
        txtDefine_parts_partinfo_5.Name = "txtDefine_parts_partinfo_5"
        txtDefine_parts_partinfo_5.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_5.TabIndex = 183
        '
        'lblDefine_parts_partinfo_4
        '
        lblDefine_parts_partinfo_4.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_4.Location = New System.Drawing.Point(3, 99)
        lblDefine_parts_partinfo_4.Name = "lblDefine_parts_partinfo_4"
        lblDefine_parts_partinfo_4.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_4.TabIndex = 182
        lblDefine_parts_partinfo_4.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_4
        '
        txtDefine_parts_partinfo_4.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_4.Location = New System.Drawing.Point(391, 102)
        txtDefine_parts_partinfo_4.MaxLength = 50
        txtDefine_parts_partinfo_4.Name = "txtDefine_parts_partinfo_4"
        txtDefine_parts_partinfo_4.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_4.TabIndex = 181
        '
        'lblDefine_parts_partinfo_5
        '
        lblDefine_parts_partinfo_5.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_5.Location = New System.Drawing.Point(3, 132)
        lblDefine_parts_partinfo_5.Name = "lblDefine_parts_partinfo_5"
        lblDefine_parts_partinfo_5.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_5.TabIndex = 184
        lblDefine_parts_partinfo_5.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_3
        '
        txtDefine_parts_partinfo_3.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_3.Location = New System.Drawing.Point(391, 69)
        txtDefine_parts_partinfo_3.MaxLength = 50
        txtDefine_parts_partinfo_3.Name = "txtDefine_parts_partinfo_3"
        txtDefine_parts_partinfo_3.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_3.TabIndex = 179
        '
        'lblDefine_parts_partinfo_8
        '
        lblDefine_parts_partinfo_8.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_8.Location = New System.Drawing.Point(3, 231)
        lblDefine_parts_partinfo_8.Name = "lblDefine_parts_partinfo_8"
        lblDefine_parts_partinfo_8.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_8.TabIndex = 190
        lblDefine_parts_partinfo_8.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_2
        '
        txtDefine_parts_partinfo_2.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_2.Location = New System.Drawing.Point(391, 36)
        txtDefine_parts_partinfo_2.MaxLength = 50
        txtDefine_parts_partinfo_2.Name = "txtDefine_parts_partinfo_2"
        txtDefine_parts_partinfo_2.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_2.TabIndex = 177
        '
        'lblDefine_parts_partinfo_6
        '
        lblDefine_parts_partinfo_6.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_6.Location = New System.Drawing.Point(3, 165)
        lblDefine_parts_partinfo_6.Name = "lblDefine_parts_partinfo_6"
        lblDefine_parts_partinfo_6.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_6.TabIndex = 186
        lblDefine_parts_partinfo_6.Text = "Partinfo 6"
        '
        'lblDefine_parts_partinfo_7
        '
        lblDefine_parts_partinfo_7.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_7.Location = New System.Drawing.Point(3, 198)
        lblDefine_parts_partinfo_7.Name = "lblDefine_parts_partinfo_7"
        lblDefine_parts_partinfo_7.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_7.TabIndex = 188
        lblDefine_parts_partinfo_7.Text = "Partinfo 7"
        '
        'tabpDefine_parts_subpage_3
        '
        tabpDefine_parts_subpage_3.Controls.Add(TableLayoutPanel22)
        tabpDefine_parts_subpage_3.Location = New System.Drawing.Point(4, 22)
        tabpDefine_parts_subpage_3.Name = "tabpDefine_parts_subpage_3"
        tabpDefine_parts_subpage_3.Padding = New System.Windows.Forms.Padding(3)
        tabpDefine_parts_subpage_3.Size = New System.Drawing.Size(977, 343)
        tabpDefine_parts_subpage_3.TabIndex = 2
        tabpDefine_parts_subpage_3.Text = "TabPage1"
        tabpDefine_parts_subpage_3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        TableLayoutPanel22.ColumnCount = 2
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_11, 0, 0)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_20, 1, 9)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_12, 0, 1)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_19, 1, 8)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_20, 0, 9)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_18, 1, 7)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_13, 0, 2)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_17, 1, 6)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_14, 0, 3)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_16, 1, 5)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_19, 0, 8)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_15, 1, 4)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_15, 0, 4)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_14, 1, 3)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_16, 0, 5)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_13, 1, 2)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_18, 0, 7)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_12, 1, 1)
        TableLayoutPanel22.Controls.Add(lblDefine_parts_partinfo_17, 0, 6)
        TableLayoutPanel22.Controls.Add(txtDefine_parts_partinfo_11, 1, 0)
        TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel22.Location = New System.Drawing.Point(3, 3)
        TableLayoutPanel22.Name = "TableLayoutPanel22"
        TableLayoutPanel22.RowCount = 10
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel22.Size = New System.Drawing.Size(971, 337)
        TableLayoutPanel22.TabIndex = 215
        '
        'lblDefine_parts_partinfo_11
        '
        lblDefine_parts_partinfo_11.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_11.Location = New System.Drawing.Point(3, 0)
        lblDefine_parts_partinfo_11.Name = "lblDefine_parts_partinfo_11"
        lblDefine_parts_partinfo_11.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_11.TabIndex = 196
        lblDefine_parts_partinfo_11.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_20
        '
        txtDefine_parts_partinfo_20.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_20.Location = New System.Drawing.Point(391, 300)
        txtDefine_parts_partinfo_20.MaxLength = 50
        txtDefine_parts_partinfo_20.Name = "txtDefine_parts_partinfo_20"
        txtDefine_parts_partinfo_20.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_20.TabIndex = 213
        '
        'lblDefine_parts_partinfo_12
        '
        lblDefine_parts_partinfo_12.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_12.Location = New System.Drawing.Point(3, 33)
        lblDefine_parts_partinfo_12.Name = "lblDefine_parts_partinfo_12"
        lblDefine_parts_partinfo_12.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_12.TabIndex = 198
        lblDefine_parts_partinfo_12.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_19
        '
        txtDefine_parts_partinfo_19.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_19.Location = New System.Drawing.Point(391, 267)
        txtDefine_parts_partinfo_19.MaxLength = 50
        txtDefine_parts_partinfo_19.Name = "txtDefine_parts_partinfo_19"
        txtDefine_parts_partinfo_19.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_19.TabIndex = 211
        '
        'lblDefine_parts_partinfo_20
        '
        lblDefine_parts_partinfo_20.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_20.Location = New System.Drawing.Point(3, 297)
        lblDefine_parts_partinfo_20.Name = "lblDefine_parts_partinfo_20"
        lblDefine_parts_partinfo_20.Size = New System.Drawing.Size(382, 40)
        lblDefine_parts_partinfo_20.TabIndex = 214
        lblDefine_parts_partinfo_20.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_18
        '
        txtDefine_parts_partinfo_18.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_18.Location = New System.Drawing.Point(391, 234)
        txtDefine_parts_partinfo_18.MaxLength = 50
        txtDefine_parts_partinfo_18.Name = "txtDefine_parts_partinfo_18"
        txtDefine_parts_partinfo_18.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_18.TabIndex = 209
        '
        'lblDefine_parts_partinfo_13
        '
        lblDefine_parts_partinfo_13.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_13.Location = New System.Drawing.Point(3, 66)
        lblDefine_parts_partinfo_13.Name = "lblDefine_parts_partinfo_13"
        lblDefine_parts_partinfo_13.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_13.TabIndex = 200
        lblDefine_parts_partinfo_13.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_17
        '
        txtDefine_parts_partinfo_17.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_17.Location = New System.Drawing.Point(391, 201)
        txtDefine_parts_partinfo_17.MaxLength = 50
        txtDefine_parts_partinfo_17.Name = "txtDefine_parts_partinfo_17"
        txtDefine_parts_partinfo_17.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_17.TabIndex = 207
        '
        'lblDefine_parts_partinfo_14
        '
        lblDefine_parts_partinfo_14.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_14.Location = New System.Drawing.Point(3, 99)
        lblDefine_parts_partinfo_14.Name = "lblDefine_parts_partinfo_14"
        lblDefine_parts_partinfo_14.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_14.TabIndex = 202
        lblDefine_parts_partinfo_14.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_16
        '
        txtDefine_parts_partinfo_16.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_16.Location = New System.Drawing.Point(391, 168)
        txtDefine_parts_partinfo_16.MaxLength = 50
        txtDefine_parts_partinfo_16.Name = "txtDefine_parts_partinfo_16"
        txtDefine_parts_partinfo_16.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_16.TabIndex = 205
        '
        'lblDefine_parts_partinfo_19
        '
        lblDefine_parts_partinfo_19.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_19.Location = New System.Drawing.Point(3, 264)
        lblDefine_parts_partinfo_19.Name = "lblDefine_parts_partinfo_19"
        lblDefine_parts_partinfo_19.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_19.TabIndex = 212
        lblDefine_parts_partinfo_19.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_15
        '
        txtDefine_parts_partinfo_15.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_15.Location = New System.Drawing.Point(391, 135)
        txtDefine_parts_partinfo_15.MaxLength = 50
        txtDefine_parts_partinfo_15.Name = "txtDefine_parts_partinfo_15"
        txtDefine_parts_partinfo_15.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_15.TabIndex = 203
        '
        'lblDefine_parts_partinfo_15
        '
        lblDefine_parts_partinfo_15.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_15.Location = New System.Drawing.Point(3, 132)
        lblDefine_parts_partinfo_15.Name = "lblDefine_parts_partinfo_15"
        lblDefine_parts_partinfo_15.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_15.TabIndex = 204
        lblDefine_parts_partinfo_15.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_14
        '
        txtDefine_parts_partinfo_14.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_14.Location = New System.Drawing.Point(391, 102)
        txtDefine_parts_partinfo_14.MaxLength = 50
        txtDefine_parts_partinfo_14.Name = "txtDefine_parts_partinfo_14"
        txtDefine_parts_partinfo_14.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_14.TabIndex = 201
        '
        'lblDefine_parts_partinfo_16
        '
        lblDefine_parts_partinfo_16.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_16.Location = New System.Drawing.Point(3, 165)
        lblDefine_parts_partinfo_16.Name = "lblDefine_parts_partinfo_16"
        lblDefine_parts_partinfo_16.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_16.TabIndex = 206
        lblDefine_parts_partinfo_16.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_13
        '
        txtDefine_parts_partinfo_13.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_13.Location = New System.Drawing.Point(391, 69)
        txtDefine_parts_partinfo_13.MaxLength = 50
        txtDefine_parts_partinfo_13.Name = "txtDefine_parts_partinfo_13"
        txtDefine_parts_partinfo_13.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_13.TabIndex = 199
        '
        'lblDefine_parts_partinfo_18
        '
        lblDefine_parts_partinfo_18.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_18.Location = New System.Drawing.Point(3, 231)
        lblDefine_parts_partinfo_18.Name = "lblDefine_parts_partinfo_18"
        lblDefine_parts_partinfo_18.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_18.TabIndex = 210
        lblDefine_parts_partinfo_18.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_12
        '
        txtDefine_parts_partinfo_12.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_12.Location = New System.Drawing.Point(391, 36)
        txtDefine_parts_partinfo_12.MaxLength = 50
        txtDefine_parts_partinfo_12.Name = "txtDefine_parts_partinfo_12"
        txtDefine_parts_partinfo_12.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_12.TabIndex = 197
        '
        'lblDefine_parts_partinfo_17
        '
        lblDefine_parts_partinfo_17.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_17.Location = New System.Drawing.Point(3, 198)
        lblDefine_parts_partinfo_17.Name = "lblDefine_parts_partinfo_17"
        lblDefine_parts_partinfo_17.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_17.TabIndex = 208
        lblDefine_parts_partinfo_17.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_11
        '
        txtDefine_parts_partinfo_11.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_11.Location = New System.Drawing.Point(391, 3)
        txtDefine_parts_partinfo_11.MaxLength = 50
        txtDefine_parts_partinfo_11.Name = "txtDefine_parts_partinfo_11"
        txtDefine_parts_partinfo_11.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_11.TabIndex = 195
        '
        'tabpDefine_parts_subpage_4
        '
        tabpDefine_parts_subpage_4.Controls.Add(TableLayoutPanel23)
        tabpDefine_parts_subpage_4.Location = New System.Drawing.Point(4, 22)
        tabpDefine_parts_subpage_4.Name = "tabpDefine_parts_subpage_4"
        tabpDefine_parts_subpage_4.Padding = New System.Windows.Forms.Padding(3)
        tabpDefine_parts_subpage_4.Size = New System.Drawing.Size(977, 343)
        tabpDefine_parts_subpage_4.TabIndex = 3
        tabpDefine_parts_subpage_4.Text = "TabPage2"
        tabpDefine_parts_subpage_4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        TableLayoutPanel23.ColumnCount = 2
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_21, 0, 0)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_30, 1, 9)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_22, 0, 1)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_29, 1, 8)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_30, 0, 9)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_28, 1, 7)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_23, 0, 2)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_27, 1, 6)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_24, 0, 3)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_26, 1, 5)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_29, 0, 8)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_25, 1, 4)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_25, 0, 4)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_24, 1, 3)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_26, 0, 5)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_23, 1, 2)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_28, 0, 7)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_22, 1, 1)
        TableLayoutPanel23.Controls.Add(lblDefine_parts_partinfo_27, 0, 6)
        TableLayoutPanel23.Controls.Add(txtDefine_parts_partinfo_21, 1, 0)
        TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel23.Location = New System.Drawing.Point(3, 3)
        TableLayoutPanel23.Name = "TableLayoutPanel23"
        TableLayoutPanel23.RowCount = 10
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel23.Size = New System.Drawing.Size(971, 337)
        TableLayoutPanel23.TabIndex = 255
        '
        'lblDefine_parts_partinfo_21
        '
        lblDefine_parts_partinfo_21.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_21.Location = New System.Drawing.Point(3, 0)
        lblDefine_parts_partinfo_21.Name = "lblDefine_parts_partinfo_21"
        lblDefine_parts_partinfo_21.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_21.TabIndex = 236
        lblDefine_parts_partinfo_21.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_30
        '
        txtDefine_parts_partinfo_30.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_30.Location = New System.Drawing.Point(391, 300)
        txtDefine_parts_partinfo_30.MaxLength = 50
        txtDefine_parts_partinfo_30.Name = "txtDefine_parts_partinfo_30"
        txtDefine_parts_partinfo_30.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_30.TabIndex = 253
        '
        'lblDefine_parts_partinfo_22
        '
        lblDefine_parts_partinfo_22.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_22.Location = New System.Drawing.Point(3, 33)
        lblDefine_parts_partinfo_22.Name = "lblDefine_parts_partinfo_22"
        lblDefine_parts_partinfo_22.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_22.TabIndex = 238
        lblDefine_parts_partinfo_22.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_29
        '
        txtDefine_parts_partinfo_29.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_29.Location = New System.Drawing.Point(391, 267)
        txtDefine_parts_partinfo_29.MaxLength = 50
        txtDefine_parts_partinfo_29.Name = "txtDefine_parts_partinfo_29"
        txtDefine_parts_partinfo_29.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_29.TabIndex = 251
        '
        'lblDefine_parts_partinfo_30
        '
        lblDefine_parts_partinfo_30.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_30.Location = New System.Drawing.Point(3, 297)
        lblDefine_parts_partinfo_30.Name = "lblDefine_parts_partinfo_30"
        lblDefine_parts_partinfo_30.Size = New System.Drawing.Size(382, 40)
        lblDefine_parts_partinfo_30.TabIndex = 254
        lblDefine_parts_partinfo_30.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_28
        '
        txtDefine_parts_partinfo_28.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_28.Location = New System.Drawing.Point(391, 234)
        txtDefine_parts_partinfo_28.MaxLength = 50
        txtDefine_parts_partinfo_28.Name = "txtDefine_parts_partinfo_28"
        txtDefine_parts_partinfo_28.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_28.TabIndex = 249
        '
        'lblDefine_parts_partinfo_23
        '
        lblDefine_parts_partinfo_23.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_23.Location = New System.Drawing.Point(3, 66)
        lblDefine_parts_partinfo_23.Name = "lblDefine_parts_partinfo_23"
        lblDefine_parts_partinfo_23.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_23.TabIndex = 240
        lblDefine_parts_partinfo_23.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_27
        '
        txtDefine_parts_partinfo_27.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_27.Location = New System.Drawing.Point(391, 201)
        txtDefine_parts_partinfo_27.MaxLength = 50
        txtDefine_parts_partinfo_27.Name = "txtDefine_parts_partinfo_27"
        txtDefine_parts_partinfo_27.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_27.TabIndex = 247
        '
        'lblDefine_parts_partinfo_24
        '
        lblDefine_parts_partinfo_24.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_24.Location = New System.Drawing.Point(3, 99)
        lblDefine_parts_partinfo_24.Name = "lblDefine_parts_partinfo_24"
        lblDefine_parts_partinfo_24.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_24.TabIndex = 242
        lblDefine_parts_partinfo_24.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_26
        '
        txtDefine_parts_partinfo_26.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_26.Location = New System.Drawing.Point(391, 168)
        txtDefine_parts_partinfo_26.MaxLength = 50
        txtDefine_parts_partinfo_26.Name = "txtDefine_parts_partinfo_26"
        txtDefine_parts_partinfo_26.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_26.TabIndex = 245
        '
        'lblDefine_parts_partinfo_29
        '
        lblDefine_parts_partinfo_29.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_29.Location = New System.Drawing.Point(3, 264)
        lblDefine_parts_partinfo_29.Name = "lblDefine_parts_partinfo_29"
        lblDefine_parts_partinfo_29.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_29.TabIndex = 252
        lblDefine_parts_partinfo_29.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_25
        '
        txtDefine_parts_partinfo_25.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_25.Location = New System.Drawing.Point(391, 135)
        txtDefine_parts_partinfo_25.MaxLength = 50
        txtDefine_parts_partinfo_25.Name = "txtDefine_parts_partinfo_25"
        txtDefine_parts_partinfo_25.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_25.TabIndex = 243
        '
        'lblDefine_parts_partinfo_25
        '
        lblDefine_parts_partinfo_25.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_25.Location = New System.Drawing.Point(3, 132)
        lblDefine_parts_partinfo_25.Name = "lblDefine_parts_partinfo_25"
        lblDefine_parts_partinfo_25.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_25.TabIndex = 244
        lblDefine_parts_partinfo_25.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_24
        '
        txtDefine_parts_partinfo_24.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_24.Location = New System.Drawing.Point(391, 102)
        txtDefine_parts_partinfo_24.MaxLength = 50
        txtDefine_parts_partinfo_24.Name = "txtDefine_parts_partinfo_24"
        txtDefine_parts_partinfo_24.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_24.TabIndex = 241
        '
        'lblDefine_parts_partinfo_26
        '
        lblDefine_parts_partinfo_26.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_26.Location = New System.Drawing.Point(3, 165)
        lblDefine_parts_partinfo_26.Name = "lblDefine_parts_partinfo_26"
        lblDefine_parts_partinfo_26.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_26.TabIndex = 246
        lblDefine_parts_partinfo_26.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_23
        '
        txtDefine_parts_partinfo_23.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_23.Location = New System.Drawing.Point(391, 69)
        txtDefine_parts_partinfo_23.MaxLength = 50
        txtDefine_parts_partinfo_23.Name = "txtDefine_parts_partinfo_23"
        txtDefine_parts_partinfo_23.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_23.TabIndex = 239
        '
        'lblDefine_parts_partinfo_28
        '
        lblDefine_parts_partinfo_28.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_28.Location = New System.Drawing.Point(3, 231)
        lblDefine_parts_partinfo_28.Name = "lblDefine_parts_partinfo_28"
        lblDefine_parts_partinfo_28.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_28.TabIndex = 250
        lblDefine_parts_partinfo_28.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_22
        '
        txtDefine_parts_partinfo_22.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_22.Location = New System.Drawing.Point(391, 36)
        txtDefine_parts_partinfo_22.MaxLength = 50
        txtDefine_parts_partinfo_22.Name = "txtDefine_parts_partinfo_22"
        txtDefine_parts_partinfo_22.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_22.TabIndex = 237
        '
        'lblDefine_parts_partinfo_27
        '
        lblDefine_parts_partinfo_27.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_27.Location = New System.Drawing.Point(3, 198)
        lblDefine_parts_partinfo_27.Name = "lblDefine_parts_partinfo_27"
        lblDefine_parts_partinfo_27.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_27.TabIndex = 248
        lblDefine_parts_partinfo_27.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_21
        '
        txtDefine_parts_partinfo_21.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_21.Location = New System.Drawing.Point(391, 3)
        txtDefine_parts_partinfo_21.MaxLength = 50
        txtDefine_parts_partinfo_21.Name = "txtDefine_parts_partinfo_21"
        txtDefine_parts_partinfo_21.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_21.TabIndex = 235
        '
        'tabpDefine_parts_subpage_5
        '
        tabpDefine_parts_subpage_5.Controls.Add(TableLayoutPanel24)
        tabpDefine_parts_subpage_5.Location = New System.Drawing.Point(4, 22)
        tabpDefine_parts_subpage_5.Name = "tabpDefine_parts_subpage_5"
        tabpDefine_parts_subpage_5.Padding = New System.Windows.Forms.Padding(3)
        tabpDefine_parts_subpage_5.Size = New System.Drawing.Size(977, 343)
        tabpDefine_parts_subpage_5.TabIndex = 4
        tabpDefine_parts_subpage_5.Text = "TabPage3"
        tabpDefine_parts_subpage_5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel24
        '
        TableLayoutPanel24.ColumnCount = 2
        TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_31, 0, 0)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_40, 1, 9)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_32, 0, 1)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_39, 1, 8)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_40, 0, 9)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_38, 1, 7)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_33, 0, 2)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_37, 1, 6)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_34, 0, 3)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_36, 1, 5)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_39, 0, 8)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_35, 1, 4)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_35, 0, 4)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_34, 1, 3)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_36, 0, 5)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_33, 1, 2)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_38, 0, 7)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_32, 1, 1)
        TableLayoutPanel24.Controls.Add(lblDefine_parts_partinfo_37, 0, 6)
        TableLayoutPanel24.Controls.Add(txtDefine_parts_partinfo_31, 1, 0)
        TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel24.Location = New System.Drawing.Point(3, 3)
        TableLayoutPanel24.Name = "TableLayoutPanel24"
        TableLayoutPanel24.RowCount = 10
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel24.Size = New System.Drawing.Size(971, 337)
        TableLayoutPanel24.TabIndex = 255
        '
        'lblDefine_parts_partinfo_31
        '
        lblDefine_parts_partinfo_31.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_31.Location = New System.Drawing.Point(3, 0)
        lblDefine_parts_partinfo_31.Name = "lblDefine_parts_partinfo_31"
        lblDefine_parts_partinfo_31.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_31.TabIndex = 236
        lblDefine_parts_partinfo_31.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_40
        '
        txtDefine_parts_partinfo_40.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_40.Location = New System.Drawing.Point(391, 300)
        txtDefine_parts_partinfo_40.MaxLength = 50
        txtDefine_parts_partinfo_40.Name = "txtDefine_parts_partinfo_40"
        txtDefine_parts_partinfo_40.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_40.TabIndex = 253
        '
        'lblDefine_parts_partinfo_32
        '
        lblDefine_parts_partinfo_32.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_32.Location = New System.Drawing.Point(3, 33)
        lblDefine_parts_partinfo_32.Name = "lblDefine_parts_partinfo_32"
        lblDefine_parts_partinfo_32.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_32.TabIndex = 238
        lblDefine_parts_partinfo_32.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_39
        '
        txtDefine_parts_partinfo_39.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_39.Location = New System.Drawing.Point(391, 267)
        txtDefine_parts_partinfo_39.MaxLength = 50
        txtDefine_parts_partinfo_39.Name = "txtDefine_parts_partinfo_39"
        txtDefine_parts_partinfo_39.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_39.TabIndex = 251
        '
        'lblDefine_parts_partinfo_40
        '
        lblDefine_parts_partinfo_40.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_40.Location = New System.Drawing.Point(3, 297)
        lblDefine_parts_partinfo_40.Name = "lblDefine_parts_partinfo_40"
        lblDefine_parts_partinfo_40.Size = New System.Drawing.Size(382, 40)
        lblDefine_parts_partinfo_40.TabIndex = 254
        lblDefine_parts_partinfo_40.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_38
        '
        txtDefine_parts_partinfo_38.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_38.Location = New System.Drawing.Point(391, 234)
        txtDefine_parts_partinfo_38.MaxLength = 50
        txtDefine_parts_partinfo_38.Name = "txtDefine_parts_partinfo_38"
        txtDefine_parts_partinfo_38.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_38.TabIndex = 249
        '
        'lblDefine_parts_partinfo_33
        '
        lblDefine_parts_partinfo_33.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_33.Location = New System.Drawing.Point(3, 66)
        lblDefine_parts_partinfo_33.Name = "lblDefine_parts_partinfo_33"
        lblDefine_parts_partinfo_33.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_33.TabIndex = 240
        lblDefine_parts_partinfo_33.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_37
        '
        txtDefine_parts_partinfo_37.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_37.Location = New System.Drawing.Point(391, 201)
        txtDefine_parts_partinfo_37.MaxLength = 50
        txtDefine_parts_partinfo_37.Name = "txtDefine_parts_partinfo_37"
        txtDefine_parts_partinfo_37.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_37.TabIndex = 247
        '
        'lblDefine_parts_partinfo_34
        '
        lblDefine_parts_partinfo_34.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_34.Location = New System.Drawing.Point(3, 99)
        lblDefine_parts_partinfo_34.Name = "lblDefine_parts_partinfo_34"
        lblDefine_parts_partinfo_34.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_34.TabIndex = 242
        lblDefine_parts_partinfo_34.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_36
        '
        txtDefine_parts_partinfo_36.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_36.Location = New System.Drawing.Point(391, 168)
        txtDefine_parts_partinfo_36.MaxLength = 50
        txtDefine_parts_partinfo_36.Name = "txtDefine_parts_partinfo_36"
        txtDefine_parts_partinfo_36.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_36.TabIndex = 245
        '
        'lblDefine_parts_partinfo_39
        '
        lblDefine_parts_partinfo_39.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_39.Location = New System.Drawing.Point(3, 264)
        lblDefine_parts_partinfo_39.Name = "lblDefine_parts_partinfo_39"
        lblDefine_parts_partinfo_39.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_39.TabIndex = 252
        lblDefine_parts_partinfo_39.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_35
        '
        txtDefine_parts_partinfo_35.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_35.Location = New System.Drawing.Point(391, 135)
        txtDefine_parts_partinfo_35.MaxLength = 50
        txtDefine_parts_partinfo_35.Name = "txtDefine_parts_partinfo_35"
        txtDefine_parts_partinfo_35.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_35.TabIndex = 243
        '
        'lblDefine_parts_partinfo_35
        '
        lblDefine_parts_partinfo_35.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_35.Location = New System.Drawing.Point(3, 132)
        lblDefine_parts_partinfo_35.Name = "lblDefine_parts_partinfo_35"
        lblDefine_parts_partinfo_35.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_35.TabIndex = 244
        lblDefine_parts_partinfo_35.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_34
        '
        txtDefine_parts_partinfo_34.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_34.Location = New System.Drawing.Point(391, 102)
        txtDefine_parts_partinfo_34.MaxLength = 50
        txtDefine_parts_partinfo_34.Name = "txtDefine_parts_partinfo_34"
        txtDefine_parts_partinfo_34.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_34.TabIndex = 241
        '
        'lblDefine_parts_partinfo_36
        '
        lblDefine_parts_partinfo_36.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDefine_parts_partinfo_36.Location = New System.Drawing.Point(3, 165)
        lblDefine_parts_partinfo_36.Name = "lblDefine_parts_partinfo_36"
        lblDefine_parts_partinfo_36.Size = New System.Drawing.Size(382, 33)
        lblDefine_parts_partinfo_36.TabIndex = 246
        lblDefine_parts_partinfo_36.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_33
        '
        txtDefine_parts_partinfo_33.Dock = System.Windows.Forms.DockStyle.Fill
        txtDefine_parts_partinfo_33.Location = New System.Drawing.Point(391, 69)
        txtDefine_parts_partinfo_33.MaxLength = 50
        txtDefine_parts_partinfo_33.Name = "txtDefine_parts_partinfo_33"
        txtDefine_parts_partinfo_33.Size = New System.Drawing.Size(577, 21)
        txtDefine_parts_partinfo_33.TabIndex = 239
        '
        'lblDefine_parts_partinfo_38
        '
        lblDefine_parts_partinfo_38.Dock = System.Windows.Forms.DockStyle.Fill
        lblDefine_parts_partinfo_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
