Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Me.tabpProcess_values_csv_settings.Name = "tabpProcess_values_csv_settings"
        Me.tabpProcess_values_csv_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_csv_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_csv_settings.TabIndex = 2
        Me.tabpProcess_values_csv_settings.Text = "CSV-Settings"
        Me.tabpProcess_values_csv_settings.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_csv_settings
        '
        Me.tblpProcess_values_csv_settings.ColumnCount = 7
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpProcess_values_csv_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.txtProcess_values_csv_value_field_no, 1, 0)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.txtProcess_values_csv_timestamp_field_no, 1, 1)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.lblProcess_values_csv_value_field_no, 0, 0)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.lblProcess_values_csv_timestamp_field_no, 0, 1)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.txtProcess_values_csv_quality_field, 1, 2)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.lblProcess_values_csv_quality_field, 0, 2)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.lblProcess_values_csv_good_quality, 2, 2)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.lblProcess_values_csv_scrap_quality, 4, 2)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.txtProcess_values_csv_good_quality, 3, 2)
        Me.tblpProcess_values_csv_settings.Controls.Add(Me.txtProcess_values_csv_scrap_quality, 5, 2)
        Me.tblpProcess_values_csv_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_csv_settings.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_csv_settings.Name = "tblpProcess_values_csv_settings"
        Me.tblpProcess_values_csv_settings.RowCount = 4
        Me.tblpProcess_values_csv_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_csv_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_csv_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_csv_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_csv_settings.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_csv_settings.TabIndex = 0
        '
        'txtProcess_values_csv_value_field_no
        '
        Me.txtProcess_values_csv_value_field_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_csv_value_field_no.Location = New System.Drawing.Point(203, 3)
        Me.txtProcess_values_csv_value_field_no.Name = "txtProcess_values_csv_value_field_no"
        Me.txtProcess_values_csv_value_field_no.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_values_csv_value_field_no.TabIndex = 199
        '
        'txtProcess_values_csv_timestamp_field_no
        '
        Me.txtProcess_values_csv_timestamp_field_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_csv_timestamp_field_no.Location = New System.Drawing.Point(203, 28)
        Me.txtProcess_values_csv_timestamp_field_no.Name = "txtProcess_values_csv_timestamp_field_no"
        Me.txtProcess_values_csv_timestamp_field_no.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_values_csv_timestamp_field_no.TabIndex = 200
        '
        'lblProcess_values_csv_value_field_no
        '
        Me.lblProcess_values_csv_value_field_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_value_field_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_csv_value_field_no.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_csv_value_field_no.Name = "lblProcess_values_csv_value_field_no"
        Me.lblProcess_values_csv_value_field_no.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_csv_value_field_no.TabIndex = 197
        Me.lblProcess_values_csv_value_field_no.Text = "CSV-value field:"
        Me.lblProcess_values_csv_value_field_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_csv_timestamp_field_no
        '
        Me.lblProcess_values_csv_timestamp_field_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_timestamp_field_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_csv_timestamp_field_no.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_csv_timestamp_field_no.Name = "lblProcess_values_csv_timestamp_field_no"
        Me.lblProcess_values_csv_timestamp_field_no.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_csv_timestamp_field_no.TabIndex = 198
        Me.lblProcess_values_csv_timestamp_field_no.Text = "CSV-timestamp field:"
        Me.lblProcess_values_csv_timestamp_field_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_csv_quality_field
        '
        Me.txtProcess_values_csv_quality_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_csv_quality_field.Enabled = False
        Me.txtProcess_values_csv_quality_field.Location = New System.Drawing.Point(203, 53)
        Me.txtProcess_values_csv_quality_field.Name = "txtProcess_values_csv_quality_field"
        Me.txtProcess_values_csv_quality_field.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_values_csv_quality_field.TabIndex = 201
        '
        'lblProcess_values_csv_quality_field
        '
        Me.lblProcess_values_csv_quality_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_quality_field.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_csv_quality_field.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_values_csv_quality_field.Name = "lblProcess_values_csv_quality_field"
        Me.lblProcess_values_csv_quality_field.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_csv_quality_field.TabIndex = 202
        Me.lblProcess_values_csv_quality_field.Text = "CSV-quality field:"
        Me.lblProcess_values_csv_quality_field.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_csv_good_quality
        '
        Me.lblProcess_values_csv_good_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_good_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_csv_good_quality.Location = New System.Drawing.Point(328, 50)
        Me.lblProcess_values_csv_good_quality.Name = "lblProcess_values_csv_good_quality"
        Me.lblProcess_values_csv_good_quality.Size = New System.Drawing.Size(94, 25)
        Me.lblProcess_values_csv_good_quality.TabIndex = 203
        Me.lblProcess_values_csv_good_quality.Text = "Good quality:"
        Me.lblProcess_values_csv_good_quality.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_csv_scrap_quality
        '
        Me.lblProcess_values_csv_scrap_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_scrap_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_csv_scrap_quality.Location = New System.Drawing.Point(528, 50)
        Me.lblProcess_values_csv_scrap_quality.Name = "lblProcess_values_csv_scrap_quality"
        Me.lblProcess_values_csv_scrap_quality.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_csv_scrap_quality.TabIndex = 204
        Me.lblProcess_values_csv_scrap_quality.Text = "Scrap quality:"
        Me.lblProcess_values_csv_scrap_quality.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_csv_good_quality
        '
        Me.txtProcess_values_csv_good_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_csv_good_quality.Enabled = False
        Me.txtProcess_values_csv_good_quality.Location = New System.Drawing.Point(428, 53)
        Me.txtProcess_values_csv_good_quality.Name = "txtProcess_values_csv_good_quality"
        Me.txtProcess_values_csv_good_quality.Size = New System.Drawing.Size(94, 21)
        Me.txtProcess_values_csv_good_quality.TabIndex = 205
        '
        'txtProcess_values_csv_scrap_quality
        '
        Me.txtProcess_values_csv_scrap_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_csv_scrap_quality.Enabled = False
        Me.txtProcess_values_csv_scrap_quality.Location = New System.Drawing.Point(728, 53)
        Me.txtProcess_values_csv_scrap_quality.Name = "txtProcess_values_csv_scrap_quality"
        Me.txtProcess_values_csv_scrap_quality.Size = New System.Drawing.Size(94, 21)
        Me.txtProcess_values_csv_scrap_quality.TabIndex = 206
        '
        'tabpProcess_values_compare_settings
        '
        Me.tabpProcess_values_compare_settings.Controls.Add(Me.tblpProcess_values_compare_settings)
        Me.tabpProcess_values_compare_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_compare_settings.Name = "tabpProcess_values_compare_settings"
        Me.tabpProcess_values_compare_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_compare_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_compare_settings.TabIndex = 3
        Me.tabpProcess_values_compare_settings.Text = "Compare-Settings"
        Me.tabpProcess_values_compare_settings.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_compare_settings
        '
        Me.tblpProcess_values_compare_settings.ColumnCount = 5
        Me.tblpProcess_values_compare_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_compare_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_compare_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpProcess_values_compare_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_compare_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.lblProcess_values_compare_true_value, 0, 1)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.lblProcess_values_compare_false_value, 0, 2)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.lblProcess_values_compare_formula, 0, 0)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.txtProcess_values_compare_true_value, 1, 1)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.txtProcess_values_compare_false_value, 1, 2)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.cbxProcess_values_compare_process_value_1, 1, 0)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.cbxProcess_values_compare_type, 2, 0)
        Me.tblpProcess_values_compare_settings.Controls.Add(Me.cbxProcess_values_compare_process_value_2, 3, 0)
        Me.tblpProcess_values_compare_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_compare_settings.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_compare_settings.Name = "tblpProcess_values_compare_settings"
        Me.tblpProcess_values_compare_settings.RowCount = 5
        Me.tblpProcess_values_compare_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_compare_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_compare_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_compare_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_compare_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_compare_settings.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_compare_settings.TabIndex = 0
        '
        'lblProcess_values_compare_true_value
        '
        Me.lblProcess_values_compare_true_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_compare_true_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_compare_true_value.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_compare_true_value.Name = "lblProcess_values_compare_true_value"
        Me.lblProcess_values_compare_true_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_compare_true_value.TabIndex = 0
        Me.lblProcess_values_compare_true_value.Text = "True-value:"
        Me.lblProcess_values_compare_true_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_compare_false_value
        '
        Me.lblProcess_values_compare_false_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_compare_false_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_compare_false_value.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_values_compare_false_value.Name = "lblProcess_values_compare_false_value"
        Me.lblProcess_values_compare_false_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_compare_false_value.TabIndex = 1
        Me.lblProcess_values_compare_false_value.Text = "False-value:"
        Me.lblProcess_values_compare_false_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_compare_formula
        '
        Me.lblProcess_values_compare_formula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_compare_formula.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_compare_formula.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_compare_formula.Name = "lblProcess_values_compare_formula"
        Me.lblProcess_values_compare_formula.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_compare_formula.TabIndex = 2
        Me.lblProcess_values_compare_formula.Text = "Formula:"
        Me.lblProcess_values_compare_formula.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_compare_true_value
        '
        Me.txtProcess_values_compare_true_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_compare_true_value.Location = New System.Drawing.Point(203, 28)
        Me.txtProcess_values_compare_true_value.Name = "txtProcess_values_compare_true_value"
        Me.txtProcess_values_compare_true_value.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_values_compare_true_value.TabIndex = 3
        '
        'txtProcess_values_compare_false_value
        '
        Me.txtProcess_values_compare_false_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_compare_false_value.Location = New System.Drawing.Point(203, 53)
        Me.txtProcess_values_compare_false_value.Name = "txtProcess_values_compare_false_value"
        Me.txtProcess_values_compare_false_value.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_values_compare_false_value.TabIndex = 4
        '
        'cbxProcess_values_compare_process_value_1
        '
        Me.cbxProcess_values_compare_process_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_compare_process_value_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_compare_process_value_1.FormattingEnabled = True
        Me.cbxProcess_values_compare_process_value_1.Location = New System.Drawing.Point(203, 3)
        Me.cbxProcess_values_compare_process_value_1.Name = "cbxProcess_values_compare_process_value_1"
        Me.cbxProcess_values_compare_process_value_1.Size = New System.Drawing.Size(119, 21)
        Me.cbxProcess_values_compare_process_value_1.TabIndex = 5
        '
        'cbxProcess_values_compare_type
        '
        Me.cbxProcess_values_compare_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_compare_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_compare_type.FormattingEnabled = True
        Me.cbxProcess_values_compare_type.Location = New System.Drawing.Point(328, 3)
        Me.cbxProcess_values_compare_type.Name = "cbxProcess_values_compare_type"
        Me.cbxProcess_values_compare_type.Size = New System.Drawing.Size(44, 21)
        Me.cbxProcess_values_compare_type.TabIndex = 6
        '
        'cbxProcess_values_compare_process_value_2
        '
        Me.cbxProcess_values_compare_process_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_compare_process_value_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_compare_process_value_2.FormattingEnabled = True
        Me.cbxProcess_values_compare_process_value_2.Location = New System.Drawing.Point(378, 3)
        Me.cbxProcess_values_compare_process_value_2.Name = "cbxProcess_values_compare_process_value_2"
        Me.cbxProcess_values_compare_process_value_2.Size = New System.Drawing.Size(119, 21)
        Me.cbxProcess_values_compare_process_value_2.TabIndex = 7
        '
        'tabpProcess_values_udp_settings
        '
        Me.tabpProcess_values_udp_settings.Controls.Add(Me.tblpUdp_settings)
        Me.tabpProcess_values_udp_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_udp_settings.Name = "tabpProcess_values_udp_settings"
        Me.tabpProcess_values_udp_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_udp_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_udp_settings.TabIndex = 4
        Me.tabpProcess_values_udp_settings.Text = "UDP-Settings"
        Me.tabpProcess_values_udp_settings.UseVisualStyleBackColor = True
        '
        'tblpUdp_settings
        '
        Me.tblpUdp_settings.ColumnCount = 3
        Me.tblpUdp_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpUdp_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpUdp_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpUdp_settings.Controls.Add(Me.lblProcess_value_UDP_regex, 0, 4)
        Me.tblpUdp_settings.Controls.Add(Me.nudProcess_value_udp_port, 1, 1)
        Me.tblpUdp_settings.Controls.Add(Me.lblProcess_value_udp_port, 0, 1)
        Me.tblpUdp_settings.Controls.Add(Me.lblProcess_value_udp_ip_address, 0, 0)
        Me.tblpUdp_settings.Controls.Add(Me.lblProcess_value_udp_trust_count, 0, 3)
        Me.tblpUdp_settings.Controls.Add(Me.lblProcess_value_udp_parse_type, 0, 2)
        Me.tblpUdp_settings.Controls.Add(Me.txtProcess_value_udp_ip_address, 1, 0)
        Me.tblpUdp_settings.Controls.Add(Me.cmbProcess_values_udp_parse_type, 1, 2)
        Me.tblpUdp_settings.Controls.Add(Me.nudProcess_values_udp_trust_count, 1, 3)
        Me.tblpUdp_settings.Controls.Add(Me.txtProcess_parameters_udp_regex, 1, 4)
        Me.tblpUdp_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpUdp_settings.Location = New System.Drawing.Point(3, 3)
        Me.tblpUdp_settings.Name = "tblpUdp_settings"
        Me.tblpUdp_settings.RowCount = 6
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpUdp_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpUdp_settings.Size = New System.Drawing.Size(957, 150)
        Me.tblpUdp_settings.TabIndex = 0
        '
        'lblProcess_value_UDP_regex
        '
        Me.lblProcess_value_UDP_regex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_UDP_regex.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_UDP_regex.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_value_UDP_regex.Name = "lblProcess_value_UDP_regex"
        Me.lblProcess_value_UDP_regex.Size = New System.Drawing.Size(194, 30)
        Me.lblProcess_value_UDP_regex.TabIndex = 9
        Me.lblProcess_value_UDP_regex.Text = "Regex"
        Me.lblProcess_value_UDP_regex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudProcess_value_udp_port
        '
        Me.nudProcess_value_udp_port.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudProcess_value_udp_port.Location = New System.Drawing.Point(203, 28)
        Me.nudProcess_value_udp_port.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudProcess_value_udp_port.Name = "nudProcess_value_udp_port"
        Me.nudProcess_value_udp_port.Size = New System.Drawing.Size(119, 21)
        Me.nudProcess_value_udp_port.TabIndex = 8
        Me.nudProcess_value_udp_port.Value = New Decimal(New Integer() {5180, 0, 0, 0})
        '
        'lblProcess_value_udp_port
        '
        Me.lblProcess_value_udp_port.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_udp_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_udp_port.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_value_udp_port.Name = "lblProcess_value_udp_port"
        Me.lblProcess_value_udp_port.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_udp_port.TabIndex = 6
        Me.lblProcess_value_udp_port.Text = "Port"
        Me.lblProcess_value_udp_port.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_udp_ip_address
        '
        Me.lblProcess_value_udp_ip_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_udp_ip_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_udp_ip_address.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_udp_ip_address.Name = "lblProcess_value_udp_ip_address"
        Me.lblProcess_value_udp_ip_address.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_udp_ip_address.TabIndex = 0
        Me.lblProcess_value_udp_ip_address.Text = "IP-Address:"
        Me.lblProcess_value_udp_ip_address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_udp_trust_count
        '
        Me.lblProcess_value_udp_trust_count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_udp_trust_count.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_udp_trust_count.Location = New System.Drawing.Point(3, 75)
        Me.lblProcess_value_udp_trust_count.Name = "lblProcess_value_udp_trust_count"
        Me.lblProcess_value_udp_trust_count.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_udp_trust_count.TabIndex = 1
        Me.lblProcess_value_udp_trust_count.Text = "Trust count:"
        Me.lblProcess_value_udp_trust_count.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_udp_parse_type
        '
        Me.lblProcess_value_udp_parse_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_udp_parse_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_udp_parse_type.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_value_udp_parse_type.Name = "lblProcess_value_udp_parse_type"
        Me.lblProcess_value_udp_parse_type.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_udp_parse_type.TabIndex = 2
        Me.lblProcess_value_udp_parse_type.Text = "Parse type:"
        Me.lblProcess_value_udp_parse_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_value_udp_ip_address
        '
        Me.txtProcess_value_udp_ip_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_value_udp_ip_address.Location = New System.Drawing.Point(203, 3)
        Me.txtProcess_value_udp_ip_address.Name = "txtProcess_value_udp_ip_address"
        Me.txtProcess_value_udp_ip_address.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_value_udp_ip_address.TabIndex = 3
        '
        'cmbProcess_values_udp_parse_type
        '
        Me.cmbProcess_values_udp_parse_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbProcess_values_udp_parse_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProcess_values_udp_parse_type.FormattingEnabled = True
        Me.cmbProcess_values_udp_parse_type.Location = New System.Drawing.Point(203, 53)
        Me.cmbProcess_values_udp_parse_type.Name = "cmbProcess_values_udp_parse_type"
        Me.cmbProcess_values_udp_parse_type.Size = New System.Drawing.Size(119, 21)
        Me.cmbProcess_values_udp_parse_type.TabIndex = 4
        '
        'nudProcess_values_udp_trust_count
        '
        Me.nudProcess_values_udp_trust_count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudProcess_values_udp_trust_count.Location = New System.Drawing.Point(203, 78)
        Me.nudProcess_values_udp_trust_count.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudProcess_values_udp_trust_count.Name = "nudProcess_values_udp_trust_count"
        Me.nudProcess_values_udp_trust_count.Size = New System.Drawing.Size(119, 21)
        Me.nudProcess_values_udp_trust_count.TabIndex = 5
        Me.nudProcess_values_udp_trust_count.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtProcess_parameters_udp_regex
        '
        Me.txtProcess_parameters_udp_regex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_parameters_udp_regex.Location = New System.Drawing.Point(203, 103)
        Me.txtProcess_parameters_udp_regex.Name = "txtProcess_parameters_udp_regex"
        Me.txtProcess_parameters_udp_regex.Size = New System.Drawing.Size(119, 21)
        Me.txtProcess_parameters_udp_regex.TabIndex = 10
        '
        'tabpProcess_values_status_settings
        '
        Me.tabpProcess_values_status_settings.Controls.Add(Me.TableLayoutPanel16)
        Me.tabpProcess_values_status_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_status_settings.Name = "tabpProcess_values_status_settings"
        Me.tabpProcess_values_status_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_status_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_status_settings.TabIndex = 5
        Me.tabpProcess_values_status_settings.Text = "Status"
        Me.tabpProcess_values_status_settings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.lblProcess_value_machine_status_column_name, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.txtProcess_value_machine_status_column_name, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.lblProcessvalue_type_header, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.lblProcessvalue_type_value, 1, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 4
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(957, 150)
        Me.TableLayoutPanel16.TabIndex = 1
        '
        'lblProcess_value_machine_status_column_name
        '
        Me.lblProcess_value_machine_status_column_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_machine_status_column_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_value_machine_status_column_name.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_value_machine_status_column_name.Name = "lblProcess_value_machine_status_column_name"
        Me.lblProcess_value_machine_status_column_name.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_machine_status_column_name.TabIndex = 137
        Me.lblProcess_value_machine_status_column_name.Text = "Column"
        Me.lblProcess_value_machine_status_column_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_value_machine_status_column_name
        '
        Me.TableLayoutPanel16.SetColumnSpan(Me.txtProcess_value_machine_status_column_name, 2)
        Me.txtProcess_value_machine_status_column_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_value_machine_status_column_name.Location = New System.Drawing.Point(203, 28)
        Me.txtProcess_value_machine_status_column_name.MaxLength = 50
        Me.txtProcess_value_machine_status_column_name.Name = "txtProcess_value_machine_status_column_name"
        Me.txtProcess_value_machine_status_column_name.Size = New System.Drawing.Size(751, 21)
        Me.txtProcess_value_machine_status_column_name.TabIndex = 3
        '
        'lblProcessvalue_type_header
        '
        Me.lblProcessvalue_type_header.AutoSize = True
        Me.lblProcessvalue_type_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessvalue_type_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcessvalue_type_header.Location = New System.Drawing.Point(3, 0)
        Me.lblProcessvalue_type_header.Name = "lblProcessvalue_type_header"
        Me.lblProcessvalue_type_header.Size = New System.Drawing.Size(194, 25)
        Me.lblProcessvalue_type_header.TabIndex = 138
        Me.lblProcessvalue_type_header.Text = "Processvaluetype"
        Me.lblProcessvalue_type_header.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcessvalue_type_value
        '
        Me.lblProcessvalue_type_value.AutoSize = True
        Me.lblProcessvalue_type_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessvalue_type_value.Location = New System.Drawing.Point(203, 0)
        Me.lblProcessvalue_type_value.Name = "lblProcessvalue_type_value"
        Me.lblProcessvalue_type_value.Size = New System.Drawing.Size(119, 25)
        Me.lblProcessvalue_type_value.TabIndex = 139
        Me.lblProcessvalue_type_value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabpProcess_values_interval_settings
        '
        Me.tabpProcess_values_interval_settings.Controls.Add(Me.TableLayoutPanel18)
        Me.tabpProcess_values_interval_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_interval_settings.Name = "tabpProcess_values_interval_settings"
        Me.tabpProcess_values_interval_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_interval_settings.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_interval_settings.TabIndex = 6
        Me.tabpProcess_values_interval_settings.Text = "Interval"
        Me.tabpProcess_values_interval_settings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 3
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.lblProcess_value_interval_link, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.cbxProcess_values_interval_link, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.lblAdjust_with_delta_time, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.cbxAdjust_with_delta_time, 1, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(957, 150)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'lblProcess_value_interval_link
        '
        Me.lblProcess_value_interval_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_interval_link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_interval_link.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_interval_link.Name = "lblProcess_value_interval_link"
        Me.lblProcess_value_interval_link.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_interval_link.TabIndex = 0
        Me.lblProcess_value_interval_link.Text = "Processvärde:"
        Me.lblProcess_value_interval_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_values_interval_link
        '
        Me.cbxProcess_values_interval_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_interval_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_interval_link.FormattingEnabled = True
        Me.cbxProcess_values_interval_link.Location = New System.Drawing.Point(203, 3)
        Me.cbxProcess_values_interval_link.Name = "cbxProcess_values_interval_link"
        Me.cbxProcess_values_interval_link.Size = New System.Drawing.Size(119, 21)
        Me.cbxProcess_values_interval_link.TabIndex = 1
        '
        'lblAdjust_with_delta_time
        '
        Me.lblAdjust_with_delta_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdjust_with_delta_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAdjust_with_delta_time.Location = New System.Drawing.Point(3, 25)
        Me.lblAdjust_with_delta_time.Name = "lblAdjust_with_delta_time"
        Me.lblAdjust_with_delta_time.Size = New System.Drawing.Size(194, 25)
        Me.lblAdjust_with_delta_time.TabIndex = 2
        Me.lblAdjust_with_delta_time.Text = "Adjust with time:"
        Me.lblAdjust_with_delta_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAdjust_with_delta_time
        '
        Me.cbxAdjust_with_delta_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAdjust_with_delta_time.Location = New System.Drawing.Point(203, 28)
        Me.cbxAdjust_with_delta_time.Name = "cbxAdjust_with_delta_time"
        Me.cbxAdjust_with_delta_time.Size = New System.Drawing.Size(119, 19)
        Me.cbxAdjust_with_delta_time.TabIndex = 3
        Me.cbxAdjust_with_delta_time.UseVisualStyleBackColor = True
        '
        'tabpProcess_values_constant
        '
        Me.tabpProcess_values_constant.Controls.Add(Me.tblpProcess_values_constant)
        Me.tabpProcess_values_constant.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_constant.Name = "tabpProcess_values_constant"
        Me.tabpProcess_values_constant.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_constant.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_constant.TabIndex = 7
        Me.tabpProcess_values_constant.Text = "Constant"
        Me.tabpProcess_values_constant.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_constant
        '
        Me.tblpProcess_values_constant.ColumnCount = 3
        Me.tblpProcess_values_constant.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_constant.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_constant.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_constant.Controls.Add(Me.lblProcess_value_constant_start_value, 0, 0)
        Me.tblpProcess_values_constant.Controls.Add(Me.tbxProcess_value_constant_start_value, 1, 0)
        Me.tblpProcess_values_constant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_constant.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_constant.Name = "tblpProcess_values_constant"
        Me.tblpProcess_values_constant.RowCount = 2
        Me.tblpProcess_values_constant.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_constant.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_constant.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_constant.TabIndex = 0
        '
        'lblProcess_value_constant_start_value
        '
        Me.lblProcess_value_constant_start_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_constant_start_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_constant_start_value.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_constant_start_value.Name = "lblProcess_value_constant_start_value"
        Me.lblProcess_value_constant_start_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_value_constant_start_value.TabIndex = 0
        Me.lblProcess_value_constant_start_value.Text = "Value:"
        Me.lblProcess_value_constant_start_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxProcess_value_constant_start_value
        '
        Me.tbxProcess_value_constant_start_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_value_constant_start_value.Location = New System.Drawing.Point(203, 3)
        Me.tbxProcess_value_constant_start_value.Name = "tbxProcess_value_constant_start_value"
        Me.tbxProcess_value_constant_start_value.Size = New System.Drawing.Size(119, 21)
        Me.tbxProcess_value_constant_start_value.TabIndex = 1
        '
        'tabpProcess_values_arithmetic
        '
        Me.tabpProcess_values_arithmetic.Controls.Add(Me.tblpProcess_values_arithmetic)
        Me.tabpProcess_values_arithmetic.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_values_arithmetic.Name = "tabpProcess_values_arithmetic"
        Me.tabpProcess_values_arithmetic.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_values_arithmetic.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_values_arithmetic.TabIndex = 8
        Me.tabpProcess_values_arithmetic.Text = "Arithmetic"
        Me.tabpProcess_values_arithmetic.UseVisualStyleBackColor = True
        '
        'tblpProcess_values_arithmetic
        '
        Me.tblpProcess_values_arithmetic.ColumnCount = 5
        Me.tblpProcess_values_arithmetic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_values_arithmetic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_arithmetic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpProcess_values_arithmetic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpProcess_values_arithmetic.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_arithmetic.Controls.Add(Me.lblProcess_value_arithmetic_label, 0, 0)
        Me.tblpProcess_values_arithmetic.Controls.Add(Me.cbxProcess_values_arithmetic_process_value_1, 1, 0)
        Me.tblpProcess_values_arithmetic.Controls.Add(Me.cbxProcess_values_arithmetic_type, 2, 0)
        Me.tblpProcess_values_arithmetic.Controls.Add(Me.cbxProcess_values_arithmetic_process_value_2, 3, 0)
        Me.tblpProcess_values_arithmetic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_values_arithmetic.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_values_arithmetic.Name = "tblpProcess_values_arithmetic"
        Me.tblpProcess_values_arithmetic.RowCount = 2
        Me.tblpProcess_values_arithmetic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_values_arithmetic.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_values_arithmetic.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_values_arithmetic.TabIndex = 0
        '
        'lblProcess_value_arithmetic_label
        '
        Me.lblProcess_value_arithmetic_label.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_arithmetic_label.Appearance.Options.UseFont = True
        Me.lblProcess_value_arithmetic_label.Appearance.Options.UseTextOptions = True
        Me.lblProcess_value_arithmetic_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProcess_value_arithmetic_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_arithmetic_label.Location = New System.Drawing.Point(3, 3)
        Me.lblProcess_value_arithmetic_label.Name = "lblProcess_value_arithmetic_label"
        Me.lblProcess_value_arithmetic_label.Size = New System.Drawing.Size(194, 19)
        Me.lblProcess_value_arithmetic_label.TabIndex = 0
        Me.lblProcess_value_arithmetic_label.Text = "Formula:"
        '
        'cbxProcess_values_arithmetic_process_value_1
        '
        Me.cbxProcess_values_arithmetic_process_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_arithmetic_process_value_1.Location = New System.Drawing.Point(203, 3)
        Me.cbxProcess_values_arithmetic_process_value_1.Name = "cbxProcess_values_arithmetic_process_value_1"
        Me.cbxProcess_values_arithmetic_process_value_1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cbxProcess_values_arithmetic_process_value_1.Properties.Appearance.Options.UseFont = True
        Me.cbxProcess_values_arithmetic_process_value_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProcess_values_arithmetic_process_value_1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxProcess_values_arithmetic_process_value_1.Size = New System.Drawing.Size(119, 22)
        Me.cbxProcess_values_arithmetic_process_value_1.TabIndex = 1
        '
        'cbxProcess_values_arithmetic_type
        '
        Me.cbxProcess_values_arithmetic_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_arithmetic_type.Location = New System.Drawing.Point(328, 3)
        Me.cbxProcess_values_arithmetic_type.Name = "cbxProcess_values_arithmetic_type"
        Me.cbxProcess_values_arithmetic_type.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cbxProcess_values_arithmetic_type.Properties.Appearance.Options.UseFont = True
        Me.cbxProcess_values_arithmetic_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProcess_values_arithmetic_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxProcess_values_arithmetic_type.Size = New System.Drawing.Size(44, 22)
        Me.cbxProcess_values_arithmetic_type.TabIndex = 2
        '
        'cbxProcess_values_arithmetic_process_value_2
        '
        Me.cbxProcess_values_arithmetic_process_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_arithmetic_process_value_2.Location = New System.Drawing.Point(378, 3)
        Me.cbxProcess_values_arithmetic_process_value_2.Name = "cbxProcess_values_arithmetic_process_value_2"
        Me.cbxProcess_values_arithmetic_process_value_2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cbxProcess_values_arithmetic_process_value_2.Properties.Appearance.Options.UseFont = True
        Me.cbxProcess_values_arithmetic_process_value_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProcess_values_arithmetic_process_value_2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxProcess_values_arithmetic_process_value_2.Size = New System.Drawing.Size(119, 22)
        Me.cbxProcess_values_arithmetic_process_value_2.TabIndex = 3
        '
        'tabpProcess_value_csv_reader
        '
        Me.tabpProcess_value_csv_reader.Controls.Add(Me.tblpProcess_value_csv_reader)
        Me.tabpProcess_value_csv_reader.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_value_csv_reader.Name = "tabpProcess_value_csv_reader"
        Me.tabpProcess_value_csv_reader.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_value_csv_reader.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_value_csv_reader.TabIndex = 9
        Me.tabpProcess_value_csv_reader.Text = "CSV-Reader"
        Me.tabpProcess_value_csv_reader.UseVisualStyleBackColor = True
        '
        'tblpProcess_value_csv_reader
        '
        Me.tblpProcess_value_csv_reader.ColumnCount = 3
        Me.tblpProcess_value_csv_reader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpProcess_value_csv_reader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpProcess_value_csv_reader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.lblProcess_values_csv_reader_working_folder, 0, 0)
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.lblProcess_values_csv_reader_file_format, 0, 1)
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.lblProcess_values_csv_reader_column_index, 0, 2)
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.teProcess_values_csv_reader_working_folder, 1, 0)
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.teProcess_values_csv_reader_column_index, 1, 2)
        Me.tblpProcess_value_csv_reader.Controls.Add(Me.teProcess_values_csv_reader_file_format, 1, 1)
        Me.tblpProcess_value_csv_reader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_value_csv_reader.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_value_csv_reader.Name = "tblpProcess_value_csv_reader"
        Me.tblpProcess_value_csv_reader.RowCount = 4
        Me.tblpProcess_value_csv_reader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProcess_value_csv_reader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProcess_value_csv_reader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProcess_value_csv_reader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_value_csv_reader.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_value_csv_reader.TabIndex = 0
        '
        'lblProcess_values_csv_reader_working_folder
        '
        Me.lblProcess_values_csv_reader_working_folder.Appearance.Options.UseTextOptions = True
        Me.lblProcess_values_csv_reader_working_folder.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProcess_values_csv_reader_working_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_reader_working_folder.Location = New System.Drawing.Point(3, 3)
        Me.lblProcess_values_csv_reader_working_folder.Name = "lblProcess_values_csv_reader_working_folder"
        Me.lblProcess_values_csv_reader_working_folder.Size = New System.Drawing.Size(144, 24)
        Me.lblProcess_values_csv_reader_working_folder.TabIndex = 0
        Me.lblProcess_values_csv_reader_working_folder.Text = "Working folder:"
        '
        'lblProcess_values_csv_reader_file_format
        '
        Me.lblProcess_values_csv_reader_file_format.Appearance.Options.UseTextOptions = True
        Me.lblProcess_values_csv_reader_file_format.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProcess_values_csv_reader_file_format.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_reader_file_format.Location = New System.Drawing.Point(3, 33)
        Me.lblProcess_values_csv_reader_file_format.Name = "lblProcess_values_csv_reader_file_format"
        Me.lblProcess_values_csv_reader_file_format.Size = New System.Drawing.Size(144, 24)
        Me.lblProcess_values_csv_reader_file_format.TabIndex = 1
        Me.lblProcess_values_csv_reader_file_format.Text = "File format:"
        '
        'lblProcess_values_csv_reader_column_index
        '
        Me.lblProcess_values_csv_reader_column_index.Appearance.Options.UseTextOptions = True
        Me.lblProcess_values_csv_reader_column_index.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProcess_values_csv_reader_column_index.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_csv_reader_column_index.Location = New System.Drawing.Point(3, 63)
        Me.lblProcess_values_csv_reader_column_index.Name = "lblProcess_values_csv_reader_column_index"
        Me.lblProcess_values_csv_reader_column_index.Size = New System.Drawing.Size(144, 24)
        Me.lblProcess_values_csv_reader_column_index.TabIndex = 2
        Me.lblProcess_values_csv_reader_column_index.Text = "Column index:"
        '
        'teProcess_values_csv_reader_working_folder
        '
        Me.teProcess_values_csv_reader_working_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProcess_values_csv_reader_working_folder.Location = New System.Drawing.Point(153, 3)
        Me.teProcess_values_csv_reader_working_folder.Name = "teProcess_values_csv_reader_working_folder"
        Me.teProcess_values_csv_reader_working_folder.Size = New System.Drawing.Size(144, 20)
        Me.teProcess_values_csv_reader_working_folder.TabIndex = 3
        '
        'teProcess_values_csv_reader_column_index
        '
        Me.teProcess_values_csv_reader_column_index.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProcess_values_csv_reader_column_index.Location = New System.Drawing.Point(153, 63)
        Me.teProcess_values_csv_reader_column_index.Name = "teProcess_values_csv_reader_column_index"
        Me.teProcess_values_csv_reader_column_index.Size = New System.Drawing.Size(144, 20)
        Me.teProcess_values_csv_reader_column_index.TabIndex = 4
        '
        'teProcess_values_csv_reader_file_format
        '
        Me.teProcess_values_csv_reader_file_format.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teProcess_values_csv_reader_file_format.Location = New System.Drawing.Point(153, 33)
        Me.teProcess_values_csv_reader_file_format.Name = "teProcess_values_csv_reader_file_format"
        Me.teProcess_values_csv_reader_file_format.Size = New System.Drawing.Size(144, 20)
        Me.teProcess_values_csv_reader_file_format.TabIndex = 5
        '
        'tabpProcess_value_cloned_value
        '
        Me.tabpProcess_value_cloned_value.Controls.Add(Me.tblpProcess_value_cloned_value)
        Me.tabpProcess_value_cloned_value.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_value_cloned_value.Name = "tabpProcess_value_cloned_value"
        Me.tabpProcess_value_cloned_value.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_value_cloned_value.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_value_cloned_value.TabIndex = 10
        Me.tabpProcess_value_cloned_value.Text = "Cloned value"
        Me.tabpProcess_value_cloned_value.UseVisualStyleBackColor = True
        '
        'tblpProcess_value_cloned_value
        '
        Me.tblpProcess_value_cloned_value.ColumnCount = 3
        Me.tblpProcess_value_cloned_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpProcess_value_cloned_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpProcess_value_cloned_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_value_cloned_value.Controls.Add(Me.lblProcess_value_cloned_value_label, 0, 0)
        Me.tblpProcess_value_cloned_value.Controls.Add(Me.sluProcess_value_cloned_value, 1, 0)
        Me.tblpProcess_value_cloned_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpProcess_value_cloned_value.Location = New System.Drawing.Point(3, 3)
        Me.tblpProcess_value_cloned_value.Name = "tblpProcess_value_cloned_value"
        Me.tblpProcess_value_cloned_value.RowCount = 2
        Me.tblpProcess_value_cloned_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpProcess_value_cloned_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_value_cloned_value.Size = New System.Drawing.Size(957, 150)
        Me.tblpProcess_value_cloned_value.TabIndex = 0
        '
        'lblProcess_value_cloned_value_label
        '
        Me.lblProcess_value_cloned_value_label.AutoSize = True
        Me.lblProcess_value_cloned_value_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_cloned_value_label.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_cloned_value_label.Name = "lblProcess_value_cloned_value_label"
        Me.lblProcess_value_cloned_value_label.Size = New System.Drawing.Size(144, 25)
        Me.lblProcess_value_cloned_value_label.TabIndex = 0
        Me.lblProcess_value_cloned_value_label.Text = "Process value:"
        Me.lblProcess_value_cloned_value_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sluProcess_value_cloned_value
        '
        Me.sluProcess_value_cloned_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sluProcess_value_cloned_value.Enabled = False
        Me.sluProcess_value_cloned_value.Location = New System.Drawing.Point(153, 3)
        Me.sluProcess_value_cloned_value.Name = "sluProcess_value_cloned_value"
        Me.sluProcess_value_cloned_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sluProcess_value_cloned_value.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.sluProcess_value_cloned_value.Size = New System.Drawing.Size(144, 20)
        Me.sluProcess_value_cloned_value.TabIndex = 1
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'tabpProcess_value_wittra
        '
        Me.tabpProcess_value_wittra.Controls.Add(Me.tblpProcess_value_wittra)
        Me.tabpProcess_value_wittra.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_value_wittra.Name = "tabpProcess_value_wittra"
        Me.tabpProcess_value_wittra.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_value_wittra.Size = New System.Drawing.Size(963, 156)
        Me.tabpProcess_value_wittra.TabIndex = 11
        Me.tabpProcess_value_wittra.Text = "Wittra"
        Me.tabpProcess_value_wittra.UseVisualStyleBackColor = True
        '
        'tblpProcess_value_wittra
        '
        Me.tblpProcess_value_wittra.ColumnCount = 6
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 229.0!))
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 364.0!))
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.tblpProcess_value_wittra.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpProcess_value_wittra.Controls.Add(Me.teWittra_api_key, 1, 0)
        Me.tblpProcess_value_wittra.Controls.Add(Me.lblWittra_api_key, 0, 0)
        Me.tblpProcess_value_wittra.Controls.Add(Me.lblWittra_organization_id, 0, 1)
        Me.tblpProcess_value_wittra.Controls.Add(Me.lblWittra_project_id, 0, 2)
        Me.tblpProcess_value_wittra.Controls.Add(Me.lblWittra_device_id, 0, 3)
        Me.tblpProcess_value_wittra.Controls.Add(Me.teWittra_organization_id, 1, 1)
        Me.tblpProcess_value_wittra.Controls.Add(Me.teWittra_project_id, 1, 2)
        Me.tblpProcess_value_wittra.Controls.Add(Me.teWittra_device_id, 1, 3)
    End Sub

End Class
