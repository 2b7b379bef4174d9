Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.lblMachine_location_port_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port_enabled.Location = New System.Drawing.Point(279, 140)
        Me.lblMachine_location_port_enabled.Name = "lblMachine_location_port_enabled"
        Me.lblMachine_location_port_enabled.Size = New System.Drawing.Size(177, 19)
        Me.lblMachine_location_port_enabled.TabIndex = 224
        Me.lblMachine_location_port_enabled.Text = "Location port enabled"
        '
        'lblMachine_location_port15
        '
        Me.lblMachine_location_port15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port15.Location = New System.Drawing.Point(279, 115)
        Me.lblMachine_location_port15.Name = "lblMachine_location_port15"
        Me.lblMachine_location_port15.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port15.TabIndex = 168
        Me.lblMachine_location_port15.Text = "Location 15"
        '
        'cmbMachine_location_port15
        '
        Me.cmbMachine_location_port15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port15.FormattingEnabled = True
        Me.cmbMachine_location_port15.Location = New System.Drawing.Point(411, 115)
        Me.cmbMachine_location_port15.Name = "cmbMachine_location_port15"
        Me.cmbMachine_location_port15.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port15.TabIndex = 110
        '
        'lblMachine_location_port14
        '
        Me.lblMachine_location_port14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port14.Location = New System.Drawing.Point(279, 88)
        Me.lblMachine_location_port14.Name = "lblMachine_location_port14"
        Me.lblMachine_location_port14.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port14.TabIndex = 166
        Me.lblMachine_location_port14.Text = "Location 14"
        '
        'cmbMachine_location_port14
        '
        Me.cmbMachine_location_port14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port14.FormattingEnabled = True
        Me.cmbMachine_location_port14.Location = New System.Drawing.Point(411, 88)
        Me.cmbMachine_location_port14.Name = "cmbMachine_location_port14"
        Me.cmbMachine_location_port14.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port14.TabIndex = 109
        '
        'lblMachine_location_port13
        '
        Me.lblMachine_location_port13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port13.Location = New System.Drawing.Point(279, 61)
        Me.lblMachine_location_port13.Name = "lblMachine_location_port13"
        Me.lblMachine_location_port13.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port13.TabIndex = 164
        Me.lblMachine_location_port13.Text = "Location 13"
        '
        'cmbMachine_location_port13
        '
        Me.cmbMachine_location_port13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port13.FormattingEnabled = True
        Me.cmbMachine_location_port13.Location = New System.Drawing.Point(411, 61)
        Me.cmbMachine_location_port13.Name = "cmbMachine_location_port13"
        Me.cmbMachine_location_port13.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port13.TabIndex = 108
        '
        'lblMachine_location_port12
        '
        Me.lblMachine_location_port12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port12.Location = New System.Drawing.Point(279, 34)
        Me.lblMachine_location_port12.Name = "lblMachine_location_port12"
        Me.lblMachine_location_port12.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port12.TabIndex = 162
        Me.lblMachine_location_port12.Text = "Location 12"
        '
        'cmbMachine_location_port12
        '
        Me.cmbMachine_location_port12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port12.FormattingEnabled = True
        Me.cmbMachine_location_port12.Location = New System.Drawing.Point(411, 34)
        Me.cmbMachine_location_port12.Name = "cmbMachine_location_port12"
        Me.cmbMachine_location_port12.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port12.TabIndex = 107
        '
        'lblMachine_location_port11
        '
        Me.lblMachine_location_port11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port11.Location = New System.Drawing.Point(279, 7)
        Me.lblMachine_location_port11.Name = "lblMachine_location_port11"
        Me.lblMachine_location_port11.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port11.TabIndex = 160
        Me.lblMachine_location_port11.Text = "Location 11"
        '
        'cmbMachine_location_port11
        '
        Me.cmbMachine_location_port11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port11.FormattingEnabled = True
        Me.cmbMachine_location_port11.Location = New System.Drawing.Point(411, 7)
        Me.cmbMachine_location_port11.Name = "cmbMachine_location_port11"
        Me.cmbMachine_location_port11.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port11.TabIndex = 106
        '
        'lblMachine_location_port10
        '
        Me.lblMachine_location_port10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port10.Location = New System.Drawing.Point(6, 251)
        Me.lblMachine_location_port10.Name = "lblMachine_location_port10"
        Me.lblMachine_location_port10.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port10.TabIndex = 158
        Me.lblMachine_location_port10.Text = "Location 10"
        '
        'cmbMachine_location_port10
        '
        Me.cmbMachine_location_port10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port10.FormattingEnabled = True
        Me.cmbMachine_location_port10.Location = New System.Drawing.Point(143, 249)
        Me.cmbMachine_location_port10.Name = "cmbMachine_location_port10"
        Me.cmbMachine_location_port10.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port10.TabIndex = 105
        '
        'lblMachine_location_port9
        '
        Me.lblMachine_location_port9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port9.Location = New System.Drawing.Point(7, 224)
        Me.lblMachine_location_port9.Name = "lblMachine_location_port9"
        Me.lblMachine_location_port9.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port9.TabIndex = 156
        Me.lblMachine_location_port9.Text = "Location 9"
        '
        'cmbMachine_location_port9
        '
        Me.cmbMachine_location_port9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port9.FormattingEnabled = True
        Me.cmbMachine_location_port9.Location = New System.Drawing.Point(144, 222)
        Me.cmbMachine_location_port9.Name = "cmbMachine_location_port9"
        Me.cmbMachine_location_port9.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port9.TabIndex = 104
        '
        'lblMachine_location_port8
        '
        Me.lblMachine_location_port8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port8.Location = New System.Drawing.Point(7, 197)
        Me.lblMachine_location_port8.Name = "lblMachine_location_port8"
        Me.lblMachine_location_port8.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port8.TabIndex = 154
        Me.lblMachine_location_port8.Text = "Location 8"
        '
        'cmbMachine_location_port8
        '
        Me.cmbMachine_location_port8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port8.FormattingEnabled = True
        Me.cmbMachine_location_port8.Location = New System.Drawing.Point(144, 195)
        Me.cmbMachine_location_port8.Name = "cmbMachine_location_port8"
        Me.cmbMachine_location_port8.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port8.TabIndex = 103
        '
        'lblMachine_location_port7
        '
        Me.lblMachine_location_port7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port7.Location = New System.Drawing.Point(7, 170)
        Me.lblMachine_location_port7.Name = "lblMachine_location_port7"
        Me.lblMachine_location_port7.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port7.TabIndex = 152
        Me.lblMachine_location_port7.Text = "Location 7"
        '
        'cmbMachine_location_port7
        '
        Me.cmbMachine_location_port7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port7.FormattingEnabled = True
        Me.cmbMachine_location_port7.Location = New System.Drawing.Point(144, 168)
        Me.cmbMachine_location_port7.Name = "cmbMachine_location_port7"
        Me.cmbMachine_location_port7.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port7.TabIndex = 102
        '
        'lblMachine_location_port6
        '
        Me.lblMachine_location_port6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port6.Location = New System.Drawing.Point(7, 143)
        Me.lblMachine_location_port6.Name = "lblMachine_location_port6"
        Me.lblMachine_location_port6.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port6.TabIndex = 150
        Me.lblMachine_location_port6.Text = "Location 6"
        '
        'cmbMachine_location_port6
        '
        Me.cmbMachine_location_port6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port6.FormattingEnabled = True
        Me.cmbMachine_location_port6.Location = New System.Drawing.Point(144, 141)
        Me.cmbMachine_location_port6.Name = "cmbMachine_location_port6"
        Me.cmbMachine_location_port6.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port6.TabIndex = 101
        '
        'lblMachine_location_port5
        '
        Me.lblMachine_location_port5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port5.Location = New System.Drawing.Point(7, 116)
        Me.lblMachine_location_port5.Name = "lblMachine_location_port5"
        Me.lblMachine_location_port5.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port5.TabIndex = 148
        Me.lblMachine_location_port5.Text = "Location 5"
        '
        'cmbMachine_location_port5
        '
        Me.cmbMachine_location_port5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port5.FormattingEnabled = True
        Me.cmbMachine_location_port5.Location = New System.Drawing.Point(144, 114)
        Me.cmbMachine_location_port5.Name = "cmbMachine_location_port5"
        Me.cmbMachine_location_port5.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port5.TabIndex = 100
        '
        'lblMachine_location_port4
        '
        Me.lblMachine_location_port4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port4.Location = New System.Drawing.Point(7, 89)
        Me.lblMachine_location_port4.Name = "lblMachine_location_port4"
        Me.lblMachine_location_port4.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port4.TabIndex = 146
        Me.lblMachine_location_port4.Text = "Location 4"
        '
        'cmbMachine_location_port4
        '
        Me.cmbMachine_location_port4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port4.FormattingEnabled = True
        Me.cmbMachine_location_port4.Location = New System.Drawing.Point(144, 87)
        Me.cmbMachine_location_port4.Name = "cmbMachine_location_port4"
        Me.cmbMachine_location_port4.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port4.TabIndex = 99
        '
        'lblMachine_location_port3
        '
        Me.lblMachine_location_port3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port3.Location = New System.Drawing.Point(7, 62)
        Me.lblMachine_location_port3.Name = "lblMachine_location_port3"
        Me.lblMachine_location_port3.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port3.TabIndex = 144
        Me.lblMachine_location_port3.Text = "Location 3"
        '
        'cmbMachine_location_port3
        '
        Me.cmbMachine_location_port3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port3.FormattingEnabled = True
        Me.cmbMachine_location_port3.Location = New System.Drawing.Point(144, 60)
        Me.cmbMachine_location_port3.Name = "cmbMachine_location_port3"
        Me.cmbMachine_location_port3.Size = New System.Drawing.Size(115, 21)
        Me.cmbMachine_location_port3.TabIndex = 98
        '
        'lblMachine_location_port2
        '
        Me.lblMachine_location_port2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port2.Location = New System.Drawing.Point(6, 35)
        Me.lblMachine_location_port2.Name = "lblMachine_location_port2"
        Me.lblMachine_location_port2.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port2.TabIndex = 142
        Me.lblMachine_location_port2.Text = "Location 2"
        '
        'cmbMachine_location_port2
        '
        Me.cmbMachine_location_port2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port2.FormattingEnabled = True
        Me.cmbMachine_location_port2.Location = New System.Drawing.Point(143, 33)
        Me.cmbMachine_location_port2.Name = "cmbMachine_location_port2"
        Me.cmbMachine_location_port2.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port2.TabIndex = 97
        '
        'lblMachine_location_port1
        '
        Me.lblMachine_location_port1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_location_port1.Location = New System.Drawing.Point(6, 7)
        Me.lblMachine_location_port1.Name = "lblMachine_location_port1"
        Me.lblMachine_location_port1.Size = New System.Drawing.Size(116, 19)
        Me.lblMachine_location_port1.TabIndex = 140
        Me.lblMachine_location_port1.Text = "Location 1"
        '
        'cmbMachine_location_port1
        '
        Me.cmbMachine_location_port1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_location_port1.FormattingEnabled = True
        Me.cmbMachine_location_port1.Location = New System.Drawing.Point(143, 7)
        Me.cmbMachine_location_port1.Name = "cmbMachine_location_port1"
        Me.cmbMachine_location_port1.Size = New System.Drawing.Size(116, 21)
        Me.cmbMachine_location_port1.TabIndex = 96
        '
        'tabpMachines_parameters_collector3
        '
        Me.tabpMachines_parameters_collector3.Controls.Add(Me.tblpMachine_settings_collector3)
        Me.tabpMachines_parameters_collector3.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters_collector3.Name = "tabpMachines_parameters_collector3"
        Me.tabpMachines_parameters_collector3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters_collector3.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters_collector3.TabIndex = 7
        Me.tabpMachines_parameters_collector3.Text = "machines parameters collectors3"
        Me.tabpMachines_parameters_collector3.UseVisualStyleBackColor = True
        '
        'tblpMachine_settings_collector3
        '
        Me.tblpMachine_settings_collector3.ColumnCount = 3
        Me.tblpMachine_settings_collector3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_settings_collector3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMachine_settings_collector3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_settings_collector3.Controls.Add(Me.lblMachine_settings_cadas_db_name, 0, 0)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.tbxMachine_settings_cadas_counter_field, 1, 3)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.lblMachine_settings_cadas_table_name, 0, 1)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.tbxMachine_settings_cadas_time_field, 1, 2)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.lblMachine_settings_cadas_time_field, 0, 2)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.tbxMachine_settings_cadas_table_name, 1, 1)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.lblMachine_settings_cadas_counter_field, 0, 3)
        Me.tblpMachine_settings_collector3.Controls.Add(Me.tbxMachine_settings_cadas_db_name, 1, 0)
        Me.tblpMachine_settings_collector3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMachine_settings_collector3.Location = New System.Drawing.Point(3, 3)
        Me.tblpMachine_settings_collector3.Name = "tblpMachine_settings_collector3"
        Me.tblpMachine_settings_collector3.RowCount = 5
        Me.tblpMachine_settings_collector3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_settings_collector3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_settings_collector3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_settings_collector3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMachine_settings_collector3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_settings_collector3.Size = New System.Drawing.Size(977, 276)
        Me.tblpMachine_settings_collector3.TabIndex = 8
        '
        'lblMachine_settings_cadas_db_name
        '
        Me.lblMachine_settings_cadas_db_name.AutoSize = True
        Me.lblMachine_settings_cadas_db_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_settings_cadas_db_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachine_settings_cadas_db_name.Location = New System.Drawing.Point(3, 0)
        Me.lblMachine_settings_cadas_db_name.Name = "lblMachine_settings_cadas_db_name"
        Me.lblMachine_settings_cadas_db_name.Size = New System.Drawing.Size(144, 30)
        Me.lblMachine_settings_cadas_db_name.TabIndex = 0
        Me.lblMachine_settings_cadas_db_name.Text = "CADAS DB-name"
        Me.lblMachine_settings_cadas_db_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxMachine_settings_cadas_counter_field
        '
        Me.tbxMachine_settings_cadas_counter_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMachine_settings_cadas_counter_field.Location = New System.Drawing.Point(153, 93)
        Me.tbxMachine_settings_cadas_counter_field.Name = "tbxMachine_settings_cadas_counter_field"
        Me.tbxMachine_settings_cadas_counter_field.Size = New System.Drawing.Size(144, 21)
        Me.tbxMachine_settings_cadas_counter_field.TabIndex = 7
        '
        'lblMachine_settings_cadas_table_name
        '
        Me.lblMachine_settings_cadas_table_name.AutoSize = True
        Me.lblMachine_settings_cadas_table_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_settings_cadas_table_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachine_settings_cadas_table_name.Location = New System.Drawing.Point(3, 30)
        Me.lblMachine_settings_cadas_table_name.Name = "lblMachine_settings_cadas_table_name"
        Me.lblMachine_settings_cadas_table_name.Size = New System.Drawing.Size(144, 30)
        Me.lblMachine_settings_cadas_table_name.TabIndex = 1
        Me.lblMachine_settings_cadas_table_name.Text = "CADAS Table Name"
        Me.lblMachine_settings_cadas_table_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxMachine_settings_cadas_time_field
        '
        Me.tbxMachine_settings_cadas_time_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMachine_settings_cadas_time_field.Location = New System.Drawing.Point(153, 63)
        Me.tbxMachine_settings_cadas_time_field.Name = "tbxMachine_settings_cadas_time_field"
        Me.tbxMachine_settings_cadas_time_field.Size = New System.Drawing.Size(144, 21)
        Me.tbxMachine_settings_cadas_time_field.TabIndex = 6
        '
        'lblMachine_settings_cadas_time_field
        '
        Me.lblMachine_settings_cadas_time_field.AutoSize = True
        Me.lblMachine_settings_cadas_time_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_settings_cadas_time_field.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachine_settings_cadas_time_field.Location = New System.Drawing.Point(3, 60)
        Me.lblMachine_settings_cadas_time_field.Name = "lblMachine_settings_cadas_time_field"
        Me.lblMachine_settings_cadas_time_field.Size = New System.Drawing.Size(144, 30)
        Me.lblMachine_settings_cadas_time_field.TabIndex = 2
        Me.lblMachine_settings_cadas_time_field.Text = "CADAS Time Field"
        Me.lblMachine_settings_cadas_time_field.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxMachine_settings_cadas_table_name
        '
        Me.tbxMachine_settings_cadas_table_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMachine_settings_cadas_table_name.Location = New System.Drawing.Point(153, 33)
        Me.tbxMachine_settings_cadas_table_name.Name = "tbxMachine_settings_cadas_table_name"
        Me.tbxMachine_settings_cadas_table_name.Size = New System.Drawing.Size(144, 21)
        Me.tbxMachine_settings_cadas_table_name.TabIndex = 5
        '
        'lblMachine_settings_cadas_counter_field
        '
        Me.lblMachine_settings_cadas_counter_field.AutoSize = True
        Me.lblMachine_settings_cadas_counter_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_settings_cadas_counter_field.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMachine_settings_cadas_counter_field.Location = New System.Drawing.Point(3, 90)
        Me.lblMachine_settings_cadas_counter_field.Name = "lblMachine_settings_cadas_counter_field"
        Me.lblMachine_settings_cadas_counter_field.Size = New System.Drawing.Size(144, 30)
        Me.lblMachine_settings_cadas_counter_field.TabIndex = 3
        Me.lblMachine_settings_cadas_counter_field.Text = "CADAS Counter Field"
        Me.lblMachine_settings_cadas_counter_field.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxMachine_settings_cadas_db_name
        '
        Me.tbxMachine_settings_cadas_db_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMachine_settings_cadas_db_name.Location = New System.Drawing.Point(153, 3)
        Me.tbxMachine_settings_cadas_db_name.Name = "tbxMachine_settings_cadas_db_name"
        Me.tbxMachine_settings_cadas_db_name.Size = New System.Drawing.Size(144, 21)
        Me.tbxMachine_settings_cadas_db_name.TabIndex = 4
        '
        'gpbMachine
        '
        Me.gpbMachine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine.BackColor = System.Drawing.Color.Transparent
        Me.gpbMachine.Controls.Add(Me.picMachines)
        Me.gpbMachine.Controls.Add(Me.lblMachine_head)
        Me.gpbMachine.Location = New System.Drawing.Point(0, 5)
        Me.gpbMachine.Name = "gpbMachine"
        Me.gpbMachine.Size = New System.Drawing.Size(1002, 35)
        Me.gpbMachine.TabIndex = 74
        Me.gpbMachine.TabStop = False
        '
        'picMachines
        '
        Me.picMachines.Image = CType(resources.GetObject("picMachines.Image"), System.Drawing.Image)
        Me.picMachines.Location = New System.Drawing.Point(8, 8)
        Me.picMachines.Name = "picMachines"
        Me.picMachines.Size = New System.Drawing.Size(24, 25)
        Me.picMachines.TabIndex = 1
        Me.picMachines.TabStop = False
        '
        'lblMachine_head
        '
        Me.lblMachine_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_head.Location = New System.Drawing.Point(34, 10)
        Me.lblMachine_head.Name = "lblMachine_head"
        Me.lblMachine_head.Size = New System.Drawing.Size(399, 20)
        Me.lblMachine_head.TabIndex = 0
        Me.lblMachine_head.Text = "Define Machines"
        '
        'tabpDepartment
        '
        Me.tabpDepartment.Controls.Add(Me.btnDepartment_update)
        Me.tabpDepartment.Controls.Add(Me.btnDepartment_edit)
        Me.tabpDepartment.Controls.Add(Me.btnDepartment_delete)
        Me.tabpDepartment.Controls.Add(Me.btnDepartment_save)
        Me.tabpDepartment.Controls.Add(Me.btnDepartment_cancel)
        Me.tabpDepartment.Controls.Add(Me.gpbDepartment)
        Me.tabpDepartment.Controls.Add(Me.gpbDepartment_head)
        Me.tabpDepartment.Location = New System.Drawing.Point(4, 22)
        Me.tabpDepartment.Name = "tabpDepartment"
        Me.tabpDepartment.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDepartment.Size = New System.Drawing.Size(999, 637)
        Me.tabpDepartment.TabIndex = 13
        Me.tabpDepartment.Text = "Departments"
        Me.tabpDepartment.UseVisualStyleBackColor = True
        '
        'btnDepartment_update
        '
        Me.btnDepartment_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDepartment_update.Location = New System.Drawing.Point(526, 611)
        Me.btnDepartment_update.Name = "btnDepartment_update"
        Me.btnDepartment_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDepartment_update.TabIndex = 4
        Me.btnDepartment_update.Text = "Update"
        Me.btnDepartment_update.UseVisualStyleBackColor = True
        '
        'btnDepartment_edit
        '
        Me.btnDepartment_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDepartment_edit.Location = New System.Drawing.Point(622, 611)
        Me.btnDepartment_edit.Name = "btnDepartment_edit"
        Me.btnDepartment_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDepartment_edit.TabIndex = 5
        Me.btnDepartment_edit.Text = "Edit"
        Me.btnDepartment_edit.UseVisualStyleBackColor = True
        '
        'btnDepartment_delete
        '
        Me.btnDepartment_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDepartment_delete.Location = New System.Drawing.Point(718, 611)
        Me.btnDepartment_delete.Name = "btnDepartment_delete"
        Me.btnDepartment_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDepartment_delete.TabIndex = 6
        Me.btnDepartment_delete.Text = "Delete"
        Me.btnDepartment_delete.UseVisualStyleBackColor = True
        '
        'btnDepartment_save
        '
        Me.btnDepartment_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDepartment_save.Location = New System.Drawing.Point(814, 611)
        Me.btnDepartment_save.Name = "btnDepartment_save"
        Me.btnDepartment_save.Size = New System.Drawing.Size(90, 25)
        Me.btnDepartment_save.TabIndex = 7
        Me.btnDepartment_save.Text = "Save new"
        Me.btnDepartment_save.UseVisualStyleBackColor = True
        '
        'btnDepartment_cancel
        '
        Me.btnDepartment_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDepartment_cancel.Location = New System.Drawing.Point(910, 611)
        Me.btnDepartment_cancel.Name = "btnDepartment_cancel"
        Me.btnDepartment_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDepartment_cancel.TabIndex = 8
        Me.btnDepartment_cancel.Text = "Cancel"
        Me.btnDepartment_cancel.UseVisualStyleBackColor = True
        '
        'gpbDepartment
        '
        Me.gpbDepartment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDepartment.Controls.Add(Me.lblDepartment_notes)
        Me.gpbDepartment.Controls.Add(Me.lblDescription_department)
        Me.gpbDepartment.Controls.Add(Me.lblDepartment)
        Me.gpbDepartment.Controls.Add(Me.txtDepartment_note)
        Me.gpbDepartment.Controls.Add(Me.dgvDepartment)
        Me.gpbDepartment.Controls.Add(Me.txtDepartment_department)
        Me.gpbDepartment.Controls.Add(Me.lblDepartment_note)
        Me.gpbDepartment.Controls.Add(Me.lblDepartment_description)
        Me.gpbDepartment.Controls.Add(Me.txtDepartment_description)
        Me.gpbDepartment.Controls.Add(Me.lblDepartment_department)
        Me.gpbDepartment.Location = New System.Drawing.Point(-230, 36)
        Me.gpbDepartment.Name = "gpbDepartment"
        Me.gpbDepartment.Size = New System.Drawing.Size(1234, 563)
        Me.gpbDepartment.TabIndex = 88
        Me.gpbDepartment.TabStop = False
        '
        'lblDepartment_notes
        '
        Me.lblDepartment_notes.AutoSize = True
        Me.lblDepartment_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblDepartment_notes.Location = New System.Drawing.Point(237, 70)
        Me.lblDepartment_notes.Name = "lblDepartment_notes"
        Me.lblDepartment_notes.Size = New System.Drawing.Size(45, 17)
        Me.lblDepartment_notes.TabIndex = 135
        Me.lblDepartment_notes.Text = "Notes"
        '
        'lblDescription_department
        '
        Me.lblDescription_department.AutoSize = True
        Me.lblDescription_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblDescription_department.Location = New System.Drawing.Point(237, 44)
        Me.lblDescription_department.Name = "lblDescription_department"
        Me.lblDescription_department.Size = New System.Drawing.Size(79, 17)
        Me.lblDescription_department.TabIndex = 134
        Me.lblDescription_department.Text = "Description"
        '
        'lblDepartment
        '
        Me.lblDepartment.AutoSize = True
        Me.lblDepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblDepartment.Location = New System.Drawing.Point(237, 18)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(82, 17)
        Me.lblDepartment.TabIndex = 133
        Me.lblDepartment.Text = "Department"
        '
        'txtDepartment_note
        '
        Me.txtDepartment_note.Location = New System.Drawing.Point(408, 67)
        Me.txtDepartment_note.MaxLength = 50
        Me.txtDepartment_note.Name = "txtDepartment_note"
        Me.txtDepartment_note.Size = New System.Drawing.Size(230, 21)
        Me.txtDepartment_note.TabIndex = 3
        '
        'dgvDepartment
        '
        Me.dgvDepartment.AllowUserToAddRows = False
        Me.dgvDepartment.AllowUserToDeleteRows = False
        Me.dgvDepartment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDepartment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDepartment.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDepartment.Location = New System.Drawing.Point(234, 264)
        Me.dgvDepartment.MultiSelect = False
        Me.dgvDepartment.Name = "dgvDepartment"
        Me.dgvDepartment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDepartment.Size = New System.Drawing.Size(997, 293)
        Me.dgvDepartment.TabIndex = 23
        Me.dgvDepartment.TabStop = False
        '
        'txtDepartment_department
        '
        Me.txtDepartment_department.Location = New System.Drawing.Point(408, 15)
        Me.txtDepartment_department.MaxLength = 5
        Me.txtDepartment_department.Name = "txtDepartment_department"
        Me.txtDepartment_department.Size = New System.Drawing.Size(230, 21)
        Me.txtDepartment_department.TabIndex = 1
        '
        'lblDepartment_note
        '
        Me.lblDepartment_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepartment_note.Location = New System.Drawing.Point(7, 68)
        Me.lblDepartment_note.Name = "lblDepartment_note"
        Me.lblDepartment_note.Size = New System.Drawing.Size(209, 19)
        Me.lblDepartment_note.TabIndex = 132
        Me.lblDepartment_note.Text = "Note"
        '
        'lblDepartment_description
        '
        Me.lblDepartment_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepartment_description.Location = New System.Drawing.Point(6, 42)
        Me.lblDepartment_description.Name = "lblDepartment_description"
        Me.lblDepartment_description.Size = New System.Drawing.Size(210, 23)
        Me.lblDepartment_description.TabIndex = 116
        Me.lblDepartment_description.Text = "Description *"
        '
        'txtDepartment_description
        '
        Me.txtDepartment_description.Location = New System.Drawing.Point(408, 41)
        Me.txtDepartment_description.MaxLength = 50
        Me.txtDepartment_description.Name = "txtDepartment_description"
        Me.txtDepartment_description.Size = New System.Drawing.Size(230, 21)
        Me.txtDepartment_description.TabIndex = 2
        '
        'lblDepartment_department
        '
        Me.lblDepartment_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepartment_department.Location = New System.Drawing.Point(6, 16)
        Me.lblDepartment_department.Name = "lblDepartment_department"
        Me.lblDepartment_department.Size = New System.Drawing.Size(105, 19)
        Me.lblDepartment_department.TabIndex = 86
        Me.lblDepartment_department.Text = "Department *"
        '
        'gpbDepartment_head
        '
        Me.gpbDepartment_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDepartment_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDepartment_head.Controls.Add(Me.picDepartment)
        Me.gpbDepartment_head.Controls.Add(Me.lblDepartment_head)
        Me.gpbDepartment_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbDepartment_head.Name = "gpbDepartment_head"
        Me.gpbDepartment_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDepartment_head.TabIndex = 75
        Me.gpbDepartment_head.TabStop = False
        '
        'picDepartment
        '
        Me.picDepartment.Image = CType(resources.GetObject("picDepartment.Image"), System.Drawing.Image)
        Me.picDepartment.Location = New System.Drawing.Point(8, 8)
        Me.picDepartment.Name = "picDepartment"
        Me.picDepartment.Size = New System.Drawing.Size(24, 25)
        Me.picDepartment.TabIndex = 1
        Me.picDepartment.TabStop = False
        '
        'lblDepartment_head
        '
        Me.lblDepartment_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepartment_head.Location = New System.Drawing.Point(34, 10)
        Me.lblDepartment_head.Name = "lblDepartment_head"
        Me.lblDepartment_head.Size = New System.Drawing.Size(460, 20)
        Me.lblDepartment_head.TabIndex = 0
        Me.lblDepartment_head.Text = "Define Departments"
        '
        'tabpCategory
        '
        Me.tabpCategory.Controls.Add(Me.btnCategory_update)
        Me.tabpCategory.Controls.Add(Me.gpbCategory_head)
        Me.tabpCategory.Controls.Add(Me.btnCategory_edit)
        Me.tabpCategory.Controls.Add(Me.gpbCategory)
        Me.tabpCategory.Controls.Add(Me.btnCategory_delete)
        Me.tabpCategory.Controls.Add(Me.btnCategory_cancel)
        Me.tabpCategory.Controls.Add(Me.btnCategory_save)
        Me.tabpCategory.Location = New System.Drawing.Point(4, 22)
        Me.tabpCategory.Name = "tabpCategory"
        Me.tabpCategory.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCategory.Size = New System.Drawing.Size(999, 637)
        Me.tabpCategory.TabIndex = 14
        Me.tabpCategory.Text = "Category"
        Me.tabpCategory.UseVisualStyleBackColor = True
        '
        'btnCategory_update
        '
        Me.btnCategory_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategory_update.Location = New System.Drawing.Point(528, 611)
        Me.btnCategory_update.Name = "btnCategory_update"
        Me.btnCategory_update.Size = New System.Drawing.Size(90, 25)
        Me.btnCategory_update.TabIndex = 4
        Me.btnCategory_update.Text = "Update"
        Me.btnCategory_update.UseVisualStyleBackColor = True
        '
        'gpbCategory_head
        '
        Me.gpbCategory_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCategory_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCategory_head.Controls.Add(Me.picCategory)
        Me.gpbCategory_head.Controls.Add(Me.lblCategory_head)
        Me.gpbCategory_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbCategory_head.Name = "gpbCategory_head"
        Me.gpbCategory_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCategory_head.TabIndex = 90
        Me.gpbCategory_head.TabStop = False
        '
        'picCategory
        '
        Me.picCategory.Image = CType(resources.GetObject("picCategory.Image"), System.Drawing.Image)
        Me.picCategory.Location = New System.Drawing.Point(8, 8)
        Me.picCategory.Name = "picCategory"
        Me.picCategory.Size = New System.Drawing.Size(24, 25)
        Me.picCategory.TabIndex = 1
        Me.picCategory.TabStop = False
        '
        'lblCategory_head
        '
        Me.lblCategory_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCategory_head.Name = "lblCategory_head"
        Me.lblCategory_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCategory_head.TabIndex = 0
        Me.lblCategory_head.Text = "Define Categories"
        '
        'btnCategory_edit
        '
        Me.btnCategory_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategory_edit.Location = New System.Drawing.Point(624, 611)
        Me.btnCategory_edit.Name = "btnCategory_edit"
        Me.btnCategory_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnCategory_edit.TabIndex = 5
        Me.btnCategory_edit.Text = "Edit"
        Me.btnCategory_edit.UseVisualStyleBackColor = True
        '
        'gpbCategory
        '
        Me.gpbCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCategory.Controls.Add(Me.txtCategory_note)
        Me.gpbCategory.Controls.Add(Me.dgvCategory)
        Me.gpbCategory.Controls.Add(Me.txtCategory_category)
        Me.gpbCategory.Controls.Add(Me.lblCategory_note)
        Me.gpbCategory.Controls.Add(Me.lblCategory_description)
        Me.gpbCategory.Controls.Add(Me.txtCategory_description)
        Me.gpbCategory.Controls.Add(Me.lblCategory_category)
        Me.gpbCategory.Location = New System.Drawing.Point(2, 34)
        Me.gpbCategory.Name = "gpbCategory"
        Me.gpbCategory.Size = New System.Drawing.Size(1001, 563)
        Me.gpbCategory.TabIndex = 89
        Me.gpbCategory.TabStop = False
        '
        'txtCategory_note
        '
        Me.txtCategory_note.Location = New System.Drawing.Point(250, 67)
        Me.txtCategory_note.MaxLength = 50
        Me.txtCategory_note.Name = "txtCategory_note"
        Me.txtCategory_note.Size = New System.Drawing.Size(230, 21)
        Me.txtCategory_note.TabIndex = 3
        '
        'dgvCategory
        '
        Me.dgvCategory.AllowUserToAddRows = False
        Me.dgvCategory.AllowUserToDeleteRows = False
        Me.dgvCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCategory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCategory.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCategory.Location = New System.Drawing.Point(1, 106)
        Me.dgvCategory.MultiSelect = False
        Me.dgvCategory.Name = "dgvCategory"
        Me.dgvCategory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCategory.Size = New System.Drawing.Size(994, 451)
        Me.dgvCategory.TabIndex = 23
        Me.dgvCategory.TabStop = False
        '
        'txtCategory_category
        '
        Me.txtCategory_category.Location = New System.Drawing.Point(250, 15)
        Me.txtCategory_category.MaxLength = 50
        Me.txtCategory_category.Name = "txtCategory_category"
        Me.txtCategory_category.Size = New System.Drawing.Size(230, 21)
        Me.txtCategory_category.TabIndex = 1
        '
        'lblCategory_note
        '
        Me.lblCategory_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory_note.Location = New System.Drawing.Point(7, 68)
        Me.lblCategory_note.Name = "lblCategory_note"
        Me.lblCategory_note.Size = New System.Drawing.Size(209, 19)
        Me.lblCategory_note.TabIndex = 132
        Me.lblCategory_note.Text = "Note"
        '
        'lblCategory_description
        '
        Me.lblCategory_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory_description.Location = New System.Drawing.Point(6, 42)
        Me.lblCategory_description.Name = "lblCategory_description"
        Me.lblCategory_description.Size = New System.Drawing.Size(210, 23)
        Me.lblCategory_description.TabIndex = 116
        Me.lblCategory_description.Text = "Description *"
        '
        'txtCategory_description
        '
        Me.txtCategory_description.Location = New System.Drawing.Point(250, 41)
        Me.txtCategory_description.MaxLength = 50
        Me.txtCategory_description.Name = "txtCategory_description"
        Me.txtCategory_description.Size = New System.Drawing.Size(230, 21)
        Me.txtCategory_description.TabIndex = 2
        '
        'lblCategory_category
        '
        Me.lblCategory_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory_category.Location = New System.Drawing.Point(6, 16)
        Me.lblCategory_category.Name = "lblCategory_category"
        Me.lblCategory_category.Size = New System.Drawing.Size(105, 19)
        Me.lblCategory_category.TabIndex = 86
        Me.lblCategory_category.Text = "Category *"
        '
        'btnCategory_delete
        '
        Me.btnCategory_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategory_delete.Location = New System.Drawing.Point(720, 611)
        Me.btnCategory_delete.Name = "btnCategory_delete"
        Me.btnCategory_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnCategory_delete.TabIndex = 6
        Me.btnCategory_delete.Text = "Delete"
        Me.btnCategory_delete.UseVisualStyleBackColor = True
        '
        'btnCategory_cancel
        '
        Me.btnCategory_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategory_cancel.Location = New System.Drawing.Point(912, 611)
        Me.btnCategory_cancel.Name = "btnCategory_cancel"
        Me.btnCategory_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCategory_cancel.TabIndex = 8
        Me.btnCategory_cancel.Text = "Cancel"
        Me.btnCategory_cancel.UseVisualStyleBackColor = True
        '
        'btnCategory_save
        '
        Me.btnCategory_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCategory_save.Location = New System.Drawing.Point(816, 611)
        Me.btnCategory_save.Name = "btnCategory_save"
        Me.btnCategory_save.Size = New System.Drawing.Size(90, 25)
        Me.btnCategory_save.TabIndex = 7
        Me.btnCategory_save.Text = "Save new"
        Me.btnCategory_save.UseVisualStyleBackColor = True
        '
        'tabpZone
        '
        Me.tabpZone.Controls.Add(Me.btnZone_update)
        Me.tabpZone.Controls.Add(Me.gpbZone_head)
        Me.tabpZone.Controls.Add(Me.btnZone_edit)
        Me.tabpZone.Controls.Add(Me.gpbZone)
        Me.tabpZone.Controls.Add(Me.btnZone_delete)
        Me.tabpZone.Controls.Add(Me.btnZone_cancel)
        Me.tabpZone.Controls.Add(Me.btnZone_save)
        Me.tabpZone.Location = New System.Drawing.Point(4, 22)
        Me.tabpZone.Name = "tabpZone"
        Me.tabpZone.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpZone.Size = New System.Drawing.Size(999, 637)
        Me.tabpZone.TabIndex = 15
        Me.tabpZone.Text = "Zone"
        Me.tabpZone.UseVisualStyleBackColor = True
        '
        'btnZone_update
        '
        Me.btnZone_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZone_update.Location = New System.Drawing.Point(528, 611)
        Me.btnZone_update.Name = "btnZone_update"
        Me.btnZone_update.Size = New System.Drawing.Size(90, 25)
        Me.btnZone_update.TabIndex = 4
        Me.btnZone_update.Text = "Update"
        Me.btnZone_update.UseVisualStyleBackColor = True
        '
        'gpbZone_head
        '
        Me.gpbZone_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbZone_head.Controls.Add(Me.picZone)
        Me.gpbZone_head.Controls.Add(Me.lblZone_head)
        Me.gpbZone_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbZone_head.Name = "gpbZone_head"
        Me.gpbZone_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbZone_head.TabIndex = 90
        Me.gpbZone_head.TabStop = False
        '
        'picZone
        '
        Me.picZone.Image = CType(resources.GetObject("picZone.Image"), System.Drawing.Image)
        Me.picZone.Location = New System.Drawing.Point(8, 8)
        Me.picZone.Name = "picZone"
        Me.picZone.Size = New System.Drawing.Size(24, 25)
        Me.picZone.TabIndex = 1
        Me.picZone.TabStop = False
        '
        'lblZone_head
        '
        Me.lblZone_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone_head.Location = New System.Drawing.Point(34, 10)
        Me.lblZone_head.Name = "lblZone_head"
        Me.lblZone_head.Size = New System.Drawing.Size(460, 20)
        Me.lblZone_head.TabIndex = 0
        Me.lblZone_head.Text = "Define Zones"
        '
        'btnZone_edit
        '
        Me.btnZone_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZone_edit.Location = New System.Drawing.Point(624, 611)
        Me.btnZone_edit.Name = "btnZone_edit"
        Me.btnZone_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnZone_edit.TabIndex = 5
        Me.btnZone_edit.Text = "Edit"
        Me.btnZone_edit.UseVisualStyleBackColor = True
        '
        'gpbZone
        '
        Me.gpbZone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbZone.Controls.Add(Me.txtZone_note)
        Me.gpbZone.Controls.Add(Me.dgvZone)
        Me.gpbZone.Controls.Add(Me.txtZone_zone)
        Me.gpbZone.Controls.Add(Me.lblZone_note)
        Me.gpbZone.Controls.Add(Me.lblZone_description)
        Me.gpbZone.Controls.Add(Me.txtZone_description)
        Me.gpbZone.Controls.Add(Me.lblZone_zone)
        Me.gpbZone.Location = New System.Drawing.Point(2, 33)
        Me.gpbZone.Name = "gpbZone"
        Me.gpbZone.Size = New System.Drawing.Size(1001, 563)
        Me.gpbZone.TabIndex = 89
        Me.gpbZone.TabStop = False
        '
        'txtZone_note
        '
        Me.txtZone_note.Location = New System.Drawing.Point(250, 67)
        Me.txtZone_note.MaxLength = 50
        Me.txtZone_note.Name = "txtZone_note"
        Me.txtZone_note.Size = New System.Drawing.Size(230, 21)
        Me.txtZone_note.TabIndex = 3
        '
        'dgvZone
        '
        Me.dgvZone.AllowUserToAddRows = False
        Me.dgvZone.AllowUserToDeleteRows = False
        Me.dgvZone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvZone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZone.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvZone.Location = New System.Drawing.Point(3, 93)
        Me.dgvZone.MultiSelect = False
        Me.dgvZone.Name = "dgvZone"
        Me.dgvZone.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvZone.Size = New System.Drawing.Size(995, 464)
        Me.dgvZone.TabIndex = 23
        Me.dgvZone.TabStop = False
        '
        'txtZone_zone
        '
        Me.txtZone_zone.Location = New System.Drawing.Point(250, 15)
        Me.txtZone_zone.MaxLength = 50
        Me.txtZone_zone.Name = "txtZone_zone"
        Me.txtZone_zone.Size = New System.Drawing.Size(230, 21)
        Me.txtZone_zone.TabIndex = 1
        '
        'lblZone_note
        '
        Me.lblZone_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone_note.Location = New System.Drawing.Point(7, 68)
        Me.lblZone_note.Name = "lblZone_note"
        Me.lblZone_note.Size = New System.Drawing.Size(209, 19)
        Me.lblZone_note.TabIndex = 132
        Me.lblZone_note.Text = "Note"
        '
        'lblZone_description
        '
        Me.lblZone_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone_description.Location = New System.Drawing.Point(6, 42)
        Me.lblZone_description.Name = "lblZone_description"
        Me.lblZone_description.Size = New System.Drawing.Size(210, 23)
        Me.lblZone_description.TabIndex = 116
        Me.lblZone_description.Text = "Description *"
        '
        'txtZone_description
        '
        Me.txtZone_description.Location = New System.Drawing.Point(250, 41)
        Me.txtZone_description.MaxLength = 50
        Me.txtZone_description.Name = "txtZone_description"
        Me.txtZone_description.Size = New System.Drawing.Size(230, 21)
        Me.txtZone_description.TabIndex = 2
        '
        'lblZone_zone
        '
        Me.lblZone_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone_zone.Location = New System.Drawing.Point(6, 16)
        Me.lblZone_zone.Name = "lblZone_zone"
        Me.lblZone_zone.Size = New System.Drawing.Size(105, 19)
        Me.lblZone_zone.TabIndex = 86
        Me.lblZone_zone.Text = "Zone *"
        '
        'btnZone_delete
        '
        Me.btnZone_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZone_delete.Location = New System.Drawing.Point(720, 611)
        Me.btnZone_delete.Name = "btnZone_delete"
        Me.btnZone_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnZone_delete.TabIndex = 6
        Me.btnZone_delete.Text = "Delete"
        Me.btnZone_delete.UseVisualStyleBackColor = True
        '
        'btnZone_cancel
        '
        Me.btnZone_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZone_cancel.Location = New System.Drawing.Point(912, 611)
        Me.btnZone_cancel.Name = "btnZone_cancel"
        Me.btnZone_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnZone_cancel.TabIndex = 8
        Me.btnZone_cancel.Text = "Cancel"
        Me.btnZone_cancel.UseVisualStyleBackColor = True
        '
        'btnZone_save
        '
        Me.btnZone_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZone_save.Location = New System.Drawing.Point(816, 611)
        Me.btnZone_save.Name = "btnZone_save"
        Me.btnZone_save.Size = New System.Drawing.Size(90, 25)
        Me.btnZone_save.TabIndex = 7
        Me.btnZone_save.Text = "Save new"
        Me.btnZone_save.UseVisualStyleBackColor = True
        '
        'tabpStopreason
        '
        Me.tabpStopreason.Controls.Add(Me.btnStopreason_update)
        Me.tabpStopreason.Controls.Add(Me.gpbStopreason)
        Me.tabpStopreason.Controls.Add(Me.btnStopreason_edit)
        Me.tabpStopreason.Controls.Add(Me.gpbStopreason_head)
        Me.tabpStopreason.Controls.Add(Me.btnStopreason_delete)
        Me.tabpStopreason.Controls.Add(Me.btnStopreason_cancel)
        Me.tabpStopreason.Controls.Add(Me.btnStopreason_save)
        Me.tabpStopreason.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason.Name = "tabpStopreason"
        Me.tabpStopreason.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason.Size = New System.Drawing.Size(999, 637)
        Me.tabpStopreason.TabIndex = 16
        Me.tabpStopreason.Text = "Stopreason"
        Me.tabpStopreason.UseVisualStyleBackColor = True
        '
        'btnStopreason_update
        '
        Me.btnStopreason_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_update.Location = New System.Drawing.Point(521, 605)
        Me.btnStopreason_update.Name = "btnStopreason_update"
        Me.btnStopreason_update.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_update.TabIndex = 38
        Me.btnStopreason_update.Text = "Update"
        Me.btnStopreason_update.UseVisualStyleBackColor = True
        '
        'gpbStopreason
        '
        Me.gpbStopreason.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStopreason.Controls.Add(Me.gcStop_reasons)
        Me.gpbStopreason.Controls.Add(Me.tcStop_reason)
        Me.gpbStopreason.Location = New System.Drawing.Point(1, 36)
        Me.gpbStopreason.Name = "gpbStopreason"
        Me.gpbStopreason.Size = New System.Drawing.Size(1003, 563)
        Me.gpbStopreason.TabIndex = 88
        Me.gpbStopreason.TabStop = False
        '
        'gcStop_reasons
        '
        Me.gcStop_reasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStop_reasons.Location = New System.Drawing.Point(8, 336)
        Me.gcStop_reasons.MainView = Me.gvStop_reasons
        Me.gcStop_reasons.Name = "gcStop_reasons"
        Me.gcStop_reasons.Size = New System.Drawing.Size(989, 221)
        Me.gcStop_reasons.TabIndex = 215
        Me.gcStop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStop_reasons})
        '
        'gvStop_reasons
        '
        Me.gvStop_reasons.GridControl = Me.gcStop_reasons
        Me.gvStop_reasons.Name = "gvStop_reasons"
        Me.gvStop_reasons.OptionsBehavior.Editable = False
        Me.gvStop_reasons.OptionsView.ShowGroupPanel = False
        '
        'tcStop_reason
        '
        Me.tcStop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcStop_reason.Controls.Add(Me.tbpStop_reason1)
        Me.tcStop_reason.Controls.Add(Me.tbpStop_reason2)
        Me.tcStop_reason.Controls.Add(Me.tbpStop_reason3)
        Me.tcStop_reason.Location = New System.Drawing.Point(8, 6)
        Me.tcStop_reason.Name = "tcStop_reason"
        Me.tcStop_reason.SelectedIndex = 0
        Me.tcStop_reason.Size = New System.Drawing.Size(989, 328)
        Me.tcStop_reason.TabIndex = 214
        '
        'tbpStop_reason1
        '
        Me.tbpStop_reason1.Controls.Add(Me.cmbStop_reason_message_group)
        Me.tbpStop_reason1.Controls.Add(Me.txtAdmin_stopreasons_machines_condition_link)
        Me.tbpStop_reason1.Controls.Add(Me.lblAdmin_stopreasons_machine_multi)
        Me.tbpStop_reason1.Controls.Add(Me.ccbeAdmin_stopreasons_machine_multi)
        Me.tbpStop_reason1.Controls.Add(Me.lblCode_reference)
        Me.tbpStop_reason1.Controls.Add(Me.txtCode_reference)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_stop_statistic_group)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStopreason_stop_statistic_group)
        Me.tbpStop_reason1.Controls.Add(Me.chkCancel_setup)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_cancel_setup)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_stop_help_text)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_view_order_statistics)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_stop_help_text)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_vieworder)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_note)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_scrap_percentage)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_stop_code_reuse_time)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_stopreason)
        Me.tbpStop_reason1.Controls.Add(Me.txtStopreason_description)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_view_order_statistics)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_auto_scrap_code_enabled)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_auto_scrap_code_enabled)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_stop_text_flag)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_stop_text_flag)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_reset_stop_code)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_prod_time)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_part_unique)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_part_unique)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_prod_time)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_reset_stop_code)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_disable_forced_stop)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_trigger_ort)
        Me.tbpStop_reason1.Controls.Add(Me.cbxStopreason_forced_stop)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_forced_stop)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_trigger_ort)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_disable_forced_stop)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStopreason_color)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_color)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStopreason_log_book_category)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_log_book_category)
        Me.tbpStop_reason1.Controls.Add(Me.lblStop_reason_message_group)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStop_reason_category)
        Me.tbpStop_reason1.Controls.Add(Me.lblStop_reason_category)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStopreason_code_type)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_vieworder)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_stop_code_reuse_time)
        Me.tbpStop_reason1.Controls.Add(Me.lblStop_reason_scrap_percentage)
        Me.tbpStop_reason1.Controls.Add(Me.cmbStopreason_group)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_code_type)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_note)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_group)
        Me.tbpStop_reason1.Controls.Add(Me.lblStopreason_description)
    End Sub

End Class
