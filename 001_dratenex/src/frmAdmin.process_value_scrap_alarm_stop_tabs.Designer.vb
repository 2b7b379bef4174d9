Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        tlpProcess_value_logging_destination.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_process_db_name, 0, 0)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_process_db_name, 1, 0)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_table_name, 0, 1)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_table_name, 1, 1)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_field_name, 0, 2)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_field_name, 1, 2)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_field_name_name, 2, 2)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_field_name_name, 3, 2)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblDate_field, 0, 3)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_date_field, 1, 3)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_fieldname_process_value, 0, 4)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_fieldname_numeric_id, 2, 1)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.tbxProcess_values_fieldname_numeric_id, 3, 1)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.txtProcess_values_fieldname_process_value, 1, 4)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.lblProcess_values_fieldname_quality, 2, 0)
        Me.tlpProcess_value_logging_destination.Controls.Add(Me.tbxProcess_values_fieldname_quality, 3, 0)
        Me.tlpProcess_value_logging_destination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpProcess_value_logging_destination.Location = New System.Drawing.Point(3, 3)
        Me.tlpProcess_value_logging_destination.Name = "tlpProcess_value_logging_destination"
        Me.tlpProcess_value_logging_destination.RowCount = 7
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpProcess_value_logging_destination.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpProcess_value_logging_destination.Size = New System.Drawing.Size(957, 150)
        Me.tlpProcess_value_logging_destination.TabIndex = 0
        '
        'lblProcess_values_process_db_name
        '
        Me.lblProcess_values_process_db_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_process_db_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_process_db_name.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_process_db_name.Name = "lblProcess_values_process_db_name"
        Me.lblProcess_values_process_db_name.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_process_db_name.TabIndex = 145
        Me.lblProcess_values_process_db_name.Text = "DB-name"
        '
        'txtProcess_values_process_db_name
        '
        Me.txtProcess_values_process_db_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_process_db_name.Location = New System.Drawing.Point(194, 3)
        Me.txtProcess_values_process_db_name.MaxLength = 100
        Me.txtProcess_values_process_db_name.Name = "txtProcess_values_process_db_name"
        Me.txtProcess_values_process_db_name.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_process_db_name.TabIndex = 7
        '
        'lblProcess_values_table_name
        '
        Me.lblProcess_values_table_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_table_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_table_name.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_table_name.Name = "lblProcess_values_table_name"
        Me.lblProcess_values_table_name.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_table_name.TabIndex = 144
        Me.lblProcess_values_table_name.Text = "Tablename"
        '
        'txtProcess_values_table_name
        '
        Me.txtProcess_values_table_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_table_name.Location = New System.Drawing.Point(194, 28)
        Me.txtProcess_values_table_name.MaxLength = 100
        Me.txtProcess_values_table_name.Name = "txtProcess_values_table_name"
        Me.txtProcess_values_table_name.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_table_name.TabIndex = 8
        '
        'lblProcess_values_field_name
        '
        Me.lblProcess_values_field_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_field_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_field_name.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_values_field_name.Name = "lblProcess_values_field_name"
        Me.lblProcess_values_field_name.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_field_name.TabIndex = 150
        Me.lblProcess_values_field_name.Text = "Fieldname"
        Me.lblProcess_values_field_name.Visible = False
        '
        'txtProcess_values_field_name
        '
        Me.txtProcess_values_field_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_field_name.Location = New System.Drawing.Point(194, 53)
        Me.txtProcess_values_field_name.MaxLength = 100
        Me.txtProcess_values_field_name.Name = "txtProcess_values_field_name"
        Me.txtProcess_values_field_name.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_field_name.TabIndex = 9
        Me.txtProcess_values_field_name.Visible = False
        '
        'lblProcess_values_field_name_name
        '
        Me.lblProcess_values_field_name_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_field_name_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_field_name_name.Location = New System.Drawing.Point(321, 50)
        Me.lblProcess_values_field_name_name.Name = "lblProcess_values_field_name_name"
        Me.lblProcess_values_field_name_name.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_field_name_name.TabIndex = 153
        Me.lblProcess_values_field_name_name.Text = "Fieldname, processfield"
        '
        'txtProcess_values_field_name_name
        '
        Me.txtProcess_values_field_name_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_field_name_name.Location = New System.Drawing.Point(512, 53)
        Me.txtProcess_values_field_name_name.MaxLength = 50
        Me.txtProcess_values_field_name_name.Name = "txtProcess_values_field_name_name"
        Me.txtProcess_values_field_name_name.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_field_name_name.TabIndex = 13
        '
        'lblDate_field
        '
        Me.lblDate_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate_field.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_field.Location = New System.Drawing.Point(3, 75)
        Me.lblDate_field.Name = "lblDate_field"
        Me.lblDate_field.Size = New System.Drawing.Size(185, 25)
        Me.lblDate_field.TabIndex = 151
        Me.lblDate_field.Text = "Fieldname, date field"
        '
        'txtProcess_values_date_field
        '
        Me.txtProcess_values_date_field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_date_field.Location = New System.Drawing.Point(194, 78)
        Me.txtProcess_values_date_field.MaxLength = 50
        Me.txtProcess_values_date_field.Name = "txtProcess_values_date_field"
        Me.txtProcess_values_date_field.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_date_field.TabIndex = 10
        '
        'lblProcess_values_fieldname_process_value
        '
        Me.lblProcess_values_fieldname_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_fieldname_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_fieldname_process_value.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_values_fieldname_process_value.Name = "lblProcess_values_fieldname_process_value"
        Me.lblProcess_values_fieldname_process_value.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_fieldname_process_value.TabIndex = 152
        Me.lblProcess_values_fieldname_process_value.Text = "Fieldname, processvalue"
        '
        'lblProcess_values_fieldname_numeric_id
        '
        Me.lblProcess_values_fieldname_numeric_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_fieldname_numeric_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_fieldname_numeric_id.Location = New System.Drawing.Point(321, 25)
        Me.lblProcess_values_fieldname_numeric_id.Name = "lblProcess_values_fieldname_numeric_id"
        Me.lblProcess_values_fieldname_numeric_id.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_fieldname_numeric_id.TabIndex = 205
        Me.lblProcess_values_fieldname_numeric_id.Text = "Field name, numeric id"
        '
        'tbxProcess_values_fieldname_numeric_id
        '
        Me.tbxProcess_values_fieldname_numeric_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_values_fieldname_numeric_id.Location = New System.Drawing.Point(512, 28)
        Me.tbxProcess_values_fieldname_numeric_id.Name = "tbxProcess_values_fieldname_numeric_id"
        Me.tbxProcess_values_fieldname_numeric_id.Size = New System.Drawing.Size(121, 21)
        Me.tbxProcess_values_fieldname_numeric_id.TabIndex = 11
        '
        'txtProcess_values_fieldname_process_value
        '
        Me.txtProcess_values_fieldname_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_fieldname_process_value.Location = New System.Drawing.Point(194, 103)
        Me.txtProcess_values_fieldname_process_value.MaxLength = 50
        Me.txtProcess_values_fieldname_process_value.Name = "txtProcess_values_fieldname_process_value"
        Me.txtProcess_values_fieldname_process_value.Size = New System.Drawing.Size(121, 21)
        Me.txtProcess_values_fieldname_process_value.TabIndex = 14
        '
        'lblProcess_values_fieldname_quality
        '
        Me.lblProcess_values_fieldname_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_fieldname_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_fieldname_quality.Location = New System.Drawing.Point(321, 0)
        Me.lblProcess_values_fieldname_quality.Name = "lblProcess_values_fieldname_quality"
        Me.lblProcess_values_fieldname_quality.Size = New System.Drawing.Size(185, 25)
        Me.lblProcess_values_fieldname_quality.TabIndex = 208
        Me.lblProcess_values_fieldname_quality.Text = "Fieldname, Quality"
        '
        'tbxProcess_values_fieldname_quality
        '
        Me.tbxProcess_values_fieldname_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_values_fieldname_quality.Location = New System.Drawing.Point(512, 3)
        Me.tbxProcess_values_fieldname_quality.Name = "tbxProcess_values_fieldname_quality"
        Me.tbxProcess_values_fieldname_quality.Size = New System.Drawing.Size(121, 21)
        Me.tbxProcess_values_fieldname_quality.TabIndex = 15
        '
        'tbpScrap_process_value_settings
        '
        Me.tbpScrap_process_value_settings.Controls.Add(Me.TableLayoutPanel11)
        Me.tbpScrap_process_value_settings.Location = New System.Drawing.Point(4, 22)
        Me.tbpScrap_process_value_settings.Name = "tbpScrap_process_value_settings"
        Me.tbpScrap_process_value_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpScrap_process_value_settings.Size = New System.Drawing.Size(977, 188)
        Me.tbpScrap_process_value_settings.TabIndex = 4
        Me.tbpScrap_process_value_settings.Text = "Scrap"
        Me.tbpScrap_process_value_settings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 6
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel11.Controls.Add(Me.cbxScrap_reason_for_trigger_setup, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.lblScrap_reason_for_trigger_setup, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.tbxScrap_trigger_upper, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.lblScrap_trigger_upper, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.tbxScrap_trigger_lower, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.lblScrap_trigger_lower, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.cbxScrap_reason_for_trigger, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.lblScrap_reason_for_trigger, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.lblProcess_value_scrap_type, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.cbxProcess_value_scrap_type, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.lblIgnore_stop_reason_on_scrap, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.cbxIgnore_stop_reason_on_scrap, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.cbxScrap_cycle, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.lblScrap_cycle, 0, 6)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 8
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(971, 182)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'cbxScrap_reason_for_trigger_setup
        '
        Me.cbxScrap_reason_for_trigger_setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxScrap_reason_for_trigger_setup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxScrap_reason_for_trigger_setup.FormattingEnabled = True
        Me.cbxScrap_reason_for_trigger_setup.Location = New System.Drawing.Point(197, 28)
        Me.cbxScrap_reason_for_trigger_setup.Name = "cbxScrap_reason_for_trigger_setup"
        Me.cbxScrap_reason_for_trigger_setup.Size = New System.Drawing.Size(123, 21)
        Me.cbxScrap_reason_for_trigger_setup.TabIndex = 22
        '
        'lblScrap_reason_for_trigger_setup
        '
        Me.lblScrap_reason_for_trigger_setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_for_trigger_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_reason_for_trigger_setup.Location = New System.Drawing.Point(3, 25)
        Me.lblScrap_reason_for_trigger_setup.Name = "lblScrap_reason_for_trigger_setup"
        Me.lblScrap_reason_for_trigger_setup.Size = New System.Drawing.Size(188, 25)
        Me.lblScrap_reason_for_trigger_setup.TabIndex = 21
        Me.lblScrap_reason_for_trigger_setup.Text = "Scrap reason setup"
        Me.lblScrap_reason_for_trigger_setup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxScrap_trigger_upper
        '
        Me.tbxScrap_trigger_upper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxScrap_trigger_upper.Location = New System.Drawing.Point(197, 78)
        Me.tbxScrap_trigger_upper.Name = "tbxScrap_trigger_upper"
        Me.tbxScrap_trigger_upper.Size = New System.Drawing.Size(123, 21)
        Me.tbxScrap_trigger_upper.TabIndex = 16
        '
        'lblScrap_trigger_upper
        '
        Me.lblScrap_trigger_upper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_trigger_upper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_trigger_upper.Location = New System.Drawing.Point(3, 75)
        Me.lblScrap_trigger_upper.Name = "lblScrap_trigger_upper"
        Me.lblScrap_trigger_upper.Size = New System.Drawing.Size(188, 25)
        Me.lblScrap_trigger_upper.TabIndex = 15
        Me.lblScrap_trigger_upper.Text = "Scrap trigger upper"
        Me.lblScrap_trigger_upper.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxScrap_trigger_lower
        '
        Me.tbxScrap_trigger_lower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxScrap_trigger_lower.Location = New System.Drawing.Point(197, 53)
        Me.tbxScrap_trigger_lower.Name = "tbxScrap_trigger_lower"
        Me.tbxScrap_trigger_lower.Size = New System.Drawing.Size(123, 21)
        Me.tbxScrap_trigger_lower.TabIndex = 14
        '
        'lblScrap_trigger_lower
        '
        Me.lblScrap_trigger_lower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_trigger_lower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_trigger_lower.Location = New System.Drawing.Point(3, 50)
        Me.lblScrap_trigger_lower.Name = "lblScrap_trigger_lower"
        Me.lblScrap_trigger_lower.Size = New System.Drawing.Size(188, 25)
        Me.lblScrap_trigger_lower.TabIndex = 13
        Me.lblScrap_trigger_lower.Text = "Scrap trigger lower"
        Me.lblScrap_trigger_lower.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxScrap_reason_for_trigger
        '
        Me.cbxScrap_reason_for_trigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxScrap_reason_for_trigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxScrap_reason_for_trigger.FormattingEnabled = True
        Me.cbxScrap_reason_for_trigger.Location = New System.Drawing.Point(197, 3)
        Me.cbxScrap_reason_for_trigger.Name = "cbxScrap_reason_for_trigger"
        Me.cbxScrap_reason_for_trigger.Size = New System.Drawing.Size(123, 21)
        Me.cbxScrap_reason_for_trigger.TabIndex = 12
        '
        'lblScrap_reason_for_trigger
        '
        Me.lblScrap_reason_for_trigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_for_trigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_reason_for_trigger.Location = New System.Drawing.Point(3, 0)
        Me.lblScrap_reason_for_trigger.Name = "lblScrap_reason_for_trigger"
        Me.lblScrap_reason_for_trigger.Size = New System.Drawing.Size(188, 25)
        Me.lblScrap_reason_for_trigger.TabIndex = 11
        Me.lblScrap_reason_for_trigger.Text = "Scrap reason for trigger"
        Me.lblScrap_reason_for_trigger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_scrap_type
        '
        Me.lblProcess_value_scrap_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_scrap_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_scrap_type.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_value_scrap_type.Name = "lblProcess_value_scrap_type"
        Me.lblProcess_value_scrap_type.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_value_scrap_type.TabIndex = 17
        Me.lblProcess_value_scrap_type.Text = "Scrap type"
        Me.lblProcess_value_scrap_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_scrap_type
        '
        Me.cbxProcess_value_scrap_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_scrap_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_scrap_type.FormattingEnabled = True
        Me.cbxProcess_value_scrap_type.Location = New System.Drawing.Point(197, 103)
        Me.cbxProcess_value_scrap_type.Name = "cbxProcess_value_scrap_type"
        Me.cbxProcess_value_scrap_type.Size = New System.Drawing.Size(123, 21)
        Me.cbxProcess_value_scrap_type.TabIndex = 18
        '
        'lblIgnore_stop_reason_on_scrap
        '
        Me.lblIgnore_stop_reason_on_scrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIgnore_stop_reason_on_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIgnore_stop_reason_on_scrap.Location = New System.Drawing.Point(3, 125)
        Me.lblIgnore_stop_reason_on_scrap.Name = "lblIgnore_stop_reason_on_scrap"
        Me.lblIgnore_stop_reason_on_scrap.Size = New System.Drawing.Size(188, 25)
        Me.lblIgnore_stop_reason_on_scrap.TabIndex = 19
        Me.lblIgnore_stop_reason_on_scrap.Text = "Ignore stop reason"
        Me.lblIgnore_stop_reason_on_scrap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxIgnore_stop_reason_on_scrap
        '
        Me.cbxIgnore_stop_reason_on_scrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxIgnore_stop_reason_on_scrap.Location = New System.Drawing.Point(197, 128)
        Me.cbxIgnore_stop_reason_on_scrap.Name = "cbxIgnore_stop_reason_on_scrap"
        Me.cbxIgnore_stop_reason_on_scrap.Size = New System.Drawing.Size(123, 19)
        Me.cbxIgnore_stop_reason_on_scrap.TabIndex = 20
        Me.cbxIgnore_stop_reason_on_scrap.UseVisualStyleBackColor = True
        '
        'cbxScrap_cycle
        '
        Me.cbxScrap_cycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxScrap_cycle.Location = New System.Drawing.Point(197, 153)
        Me.cbxScrap_cycle.Name = "cbxScrap_cycle"
        Me.cbxScrap_cycle.Size = New System.Drawing.Size(123, 19)
        Me.cbxScrap_cycle.TabIndex = 23
        Me.cbxScrap_cycle.UseVisualStyleBackColor = True
        '
        'lblScrap_cycle
        '
        Me.lblScrap_cycle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_cycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblScrap_cycle.Location = New System.Drawing.Point(3, 150)
        Me.lblScrap_cycle.Name = "lblScrap_cycle"
        Me.lblScrap_cycle.Size = New System.Drawing.Size(188, 25)
        Me.lblScrap_cycle.TabIndex = 24
        Me.lblScrap_cycle.Text = "Scrap cycle"
        Me.lblScrap_cycle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbpLarm_process_value_settings
        '
        Me.tbpLarm_process_value_settings.Controls.Add(Me.TableLayoutPanel15)
        Me.tbpLarm_process_value_settings.Location = New System.Drawing.Point(4, 22)
        Me.tbpLarm_process_value_settings.Name = "tbpLarm_process_value_settings"
        Me.tbpLarm_process_value_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpLarm_process_value_settings.Size = New System.Drawing.Size(977, 188)
        Me.tbpLarm_process_value_settings.TabIndex = 5
        Me.tbpLarm_process_value_settings.Text = "Alarm"
        Me.tbpLarm_process_value_settings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 6
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel15.Controls.Add(Me.lblAlarm_code_for_trigger, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.cbxAlarm_code, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblAlarm_trigger_lower_on, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.tbxAlarm_trigger_lower_on, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.lblAlarm_trigger_upper_off, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.lblAlarm_trigger_upper_on, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.lblAlarm_trigger_lower_off, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.tbxAlarm_trigger_upper_off, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.tbxAlarm_trigger_upper_on, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.tbxAlarm_trigger_lower_off, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.lblMin_time_between_alarm, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.nudMin_time_between_alarm, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.lblProcess_values_larm_when_not_running, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.cbxLarm_when_not_running, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.lblProcess_value_alarm_trigger_compare_type, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.cbxProcess_value_alarm_trigger_compare_type, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblProcess_value_alarm_compare_process_record_link_1, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.cbxProcess_value_alarm_compare_process_record_link_1, 3, 1)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 8
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(971, 182)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'lblAlarm_code_for_trigger
        '
        Me.lblAlarm_code_for_trigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_code_for_trigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAlarm_code_for_trigger.Location = New System.Drawing.Point(3, 0)
        Me.lblAlarm_code_for_trigger.Name = "lblAlarm_code_for_trigger"
        Me.lblAlarm_code_for_trigger.Size = New System.Drawing.Size(188, 25)
        Me.lblAlarm_code_for_trigger.TabIndex = 0
        Me.lblAlarm_code_for_trigger.Text = "Alarm Code"
        Me.lblAlarm_code_for_trigger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAlarm_code
        '
        Me.cbxAlarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAlarm_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAlarm_code.FormattingEnabled = True
        Me.cbxAlarm_code.Location = New System.Drawing.Point(197, 3)
        Me.cbxAlarm_code.Name = "cbxAlarm_code"
        Me.cbxAlarm_code.Size = New System.Drawing.Size(123, 21)
        Me.cbxAlarm_code.TabIndex = 0
        '
        'lblAlarm_trigger_lower_on
        '
        Me.lblAlarm_trigger_lower_on.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_trigger_lower_on.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAlarm_trigger_lower_on.Location = New System.Drawing.Point(3, 25)
        Me.lblAlarm_trigger_lower_on.Name = "lblAlarm_trigger_lower_on"
        Me.lblAlarm_trigger_lower_on.Size = New System.Drawing.Size(188, 25)
        Me.lblAlarm_trigger_lower_on.TabIndex = 1
        Me.lblAlarm_trigger_lower_on.Text = "Alarm trigger lower on"
        Me.lblAlarm_trigger_lower_on.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAlarm_trigger_lower_on
        '
        Me.tbxAlarm_trigger_lower_on.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_trigger_lower_on.Location = New System.Drawing.Point(197, 28)
        Me.tbxAlarm_trigger_lower_on.Name = "tbxAlarm_trigger_lower_on"
        Me.tbxAlarm_trigger_lower_on.Size = New System.Drawing.Size(123, 21)
        Me.tbxAlarm_trigger_lower_on.TabIndex = 1
        '
        'lblAlarm_trigger_upper_off
        '
        Me.lblAlarm_trigger_upper_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_trigger_upper_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAlarm_trigger_upper_off.Location = New System.Drawing.Point(3, 100)
        Me.lblAlarm_trigger_upper_off.Name = "lblAlarm_trigger_upper_off"
        Me.lblAlarm_trigger_upper_off.Size = New System.Drawing.Size(188, 25)
        Me.lblAlarm_trigger_upper_off.TabIndex = 4
        Me.lblAlarm_trigger_upper_off.Text = "Alarm trigger upper off"
        Me.lblAlarm_trigger_upper_off.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_trigger_upper_on
        '
        Me.lblAlarm_trigger_upper_on.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_trigger_upper_on.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAlarm_trigger_upper_on.Location = New System.Drawing.Point(3, 50)
        Me.lblAlarm_trigger_upper_on.Name = "lblAlarm_trigger_upper_on"
        Me.lblAlarm_trigger_upper_on.Size = New System.Drawing.Size(188, 25)
        Me.lblAlarm_trigger_upper_on.TabIndex = 2
        Me.lblAlarm_trigger_upper_on.Text = "Alarm trigger upper on"
        Me.lblAlarm_trigger_upper_on.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_trigger_lower_off
        '
        Me.lblAlarm_trigger_lower_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_trigger_lower_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAlarm_trigger_lower_off.Location = New System.Drawing.Point(3, 75)
        Me.lblAlarm_trigger_lower_off.Name = "lblAlarm_trigger_lower_off"
        Me.lblAlarm_trigger_lower_off.Size = New System.Drawing.Size(188, 25)
        Me.lblAlarm_trigger_lower_off.TabIndex = 3
        Me.lblAlarm_trigger_lower_off.Text = "Alarm trigger lower off"
        Me.lblAlarm_trigger_lower_off.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAlarm_trigger_upper_off
        '
        Me.tbxAlarm_trigger_upper_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_trigger_upper_off.Location = New System.Drawing.Point(197, 103)
        Me.tbxAlarm_trigger_upper_off.Name = "tbxAlarm_trigger_upper_off"
        Me.tbxAlarm_trigger_upper_off.Size = New System.Drawing.Size(123, 21)
        Me.tbxAlarm_trigger_upper_off.TabIndex = 4
        '
        'tbxAlarm_trigger_upper_on
        '
        Me.tbxAlarm_trigger_upper_on.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_trigger_upper_on.Location = New System.Drawing.Point(197, 53)
        Me.tbxAlarm_trigger_upper_on.Name = "tbxAlarm_trigger_upper_on"
        Me.tbxAlarm_trigger_upper_on.Size = New System.Drawing.Size(123, 21)
        Me.tbxAlarm_trigger_upper_on.TabIndex = 2
        '
        'tbxAlarm_trigger_lower_off
        '
        Me.tbxAlarm_trigger_lower_off.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_trigger_lower_off.Location = New System.Drawing.Point(197, 78)
        Me.tbxAlarm_trigger_lower_off.Name = "tbxAlarm_trigger_lower_off"
        Me.tbxAlarm_trigger_lower_off.Size = New System.Drawing.Size(123, 21)
        Me.tbxAlarm_trigger_lower_off.TabIndex = 3
        '
        'lblMin_time_between_alarm
        '
        Me.lblMin_time_between_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMin_time_between_alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblMin_time_between_alarm.Location = New System.Drawing.Point(3, 125)
        Me.lblMin_time_between_alarm.Name = "lblMin_time_between_alarm"
        Me.lblMin_time_between_alarm.Size = New System.Drawing.Size(188, 25)
        Me.lblMin_time_between_alarm.TabIndex = 20
        Me.lblMin_time_between_alarm.Text = "Time between alarm (s)"
        Me.lblMin_time_between_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMin_time_between_alarm
        '
        Me.nudMin_time_between_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudMin_time_between_alarm.Location = New System.Drawing.Point(197, 128)
        Me.nudMin_time_between_alarm.Maximum = New Decimal(New Integer() {86400, 0, 0, 0})
        Me.nudMin_time_between_alarm.Name = "nudMin_time_between_alarm"
        Me.nudMin_time_between_alarm.Size = New System.Drawing.Size(123, 21)
        Me.nudMin_time_between_alarm.TabIndex = 10
        '
        'lblProcess_values_larm_when_not_running
        '
        Me.lblProcess_values_larm_when_not_running.AutoSize = True
        Me.lblProcess_values_larm_when_not_running.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_larm_when_not_running.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_larm_when_not_running.Location = New System.Drawing.Point(3, 150)
        Me.lblProcess_values_larm_when_not_running.Name = "lblProcess_values_larm_when_not_running"
        Me.lblProcess_values_larm_when_not_running.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_larm_when_not_running.TabIndex = 22
        Me.lblProcess_values_larm_when_not_running.Text = "Raise larm when not running"
        Me.lblProcess_values_larm_when_not_running.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxLarm_when_not_running
        '
        Me.cbxLarm_when_not_running.AutoSize = True
        Me.cbxLarm_when_not_running.Checked = True
        Me.cbxLarm_when_not_running.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxLarm_when_not_running.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLarm_when_not_running.Location = New System.Drawing.Point(197, 153)
        Me.cbxLarm_when_not_running.Name = "cbxLarm_when_not_running"
        Me.cbxLarm_when_not_running.Size = New System.Drawing.Size(123, 19)
        Me.cbxLarm_when_not_running.TabIndex = 11
        Me.cbxLarm_when_not_running.UseVisualStyleBackColor = True
        '
        'lblProcess_value_alarm_trigger_compare_type
        '
        Me.lblProcess_value_alarm_trigger_compare_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_alarm_trigger_compare_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_alarm_trigger_compare_type.Location = New System.Drawing.Point(326, 0)
        Me.lblProcess_value_alarm_trigger_compare_type.Name = "lblProcess_value_alarm_trigger_compare_type"
        Me.lblProcess_value_alarm_trigger_compare_type.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_value_alarm_trigger_compare_type.TabIndex = 199
        Me.lblProcess_value_alarm_trigger_compare_type.Text = "Alarm compare type"
        Me.lblProcess_value_alarm_trigger_compare_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_alarm_trigger_compare_type
        '
        Me.cbxProcess_value_alarm_trigger_compare_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_alarm_trigger_compare_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_alarm_trigger_compare_type.FormattingEnabled = True
        Me.cbxProcess_value_alarm_trigger_compare_type.Location = New System.Drawing.Point(520, 3)
        Me.cbxProcess_value_alarm_trigger_compare_type.Name = "cbxProcess_value_alarm_trigger_compare_type"
        Me.cbxProcess_value_alarm_trigger_compare_type.Size = New System.Drawing.Size(123, 21)
        Me.cbxProcess_value_alarm_trigger_compare_type.TabIndex = 201
        '
        'lblProcess_value_alarm_compare_process_record_link_1
        '
        Me.lblProcess_value_alarm_compare_process_record_link_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_alarm_compare_process_record_link_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_alarm_compare_process_record_link_1.Location = New System.Drawing.Point(326, 25)
        Me.lblProcess_value_alarm_compare_process_record_link_1.Name = "lblProcess_value_alarm_compare_process_record_link_1"
        Me.lblProcess_value_alarm_compare_process_record_link_1.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_value_alarm_compare_process_record_link_1.TabIndex = 200
        Me.lblProcess_value_alarm_compare_process_record_link_1.Text = "Alarm process value"
        Me.lblProcess_value_alarm_compare_process_record_link_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_alarm_compare_process_record_link_1
        '
        Me.cbxProcess_value_alarm_compare_process_record_link_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_alarm_compare_process_record_link_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_alarm_compare_process_record_link_1.FormattingEnabled = True
        Me.cbxProcess_value_alarm_compare_process_record_link_1.Location = New System.Drawing.Point(520, 28)
        Me.cbxProcess_value_alarm_compare_process_record_link_1.Name = "cbxProcess_value_alarm_compare_process_record_link_1"
        Me.cbxProcess_value_alarm_compare_process_record_link_1.Size = New System.Drawing.Size(123, 21)
        Me.cbxProcess_value_alarm_compare_process_record_link_1.TabIndex = 202
        '
        'tbpGood_quantity_process_value
        '
        Me.tbpGood_quantity_process_value.Controls.Add(Me.TableLayoutPanel17)
        Me.tbpGood_quantity_process_value.Location = New System.Drawing.Point(4, 22)
        Me.tbpGood_quantity_process_value.Name = "tbpGood_quantity_process_value"
        Me.tbpGood_quantity_process_value.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpGood_quantity_process_value.Size = New System.Drawing.Size(977, 188)
        Me.tbpGood_quantity_process_value.TabIndex = 6
        Me.tbpGood_quantity_process_value.Text = "Good quantity"
        Me.tbpGood_quantity_process_value.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 6
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.52729!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.85994!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.856849!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel17.Controls.Add(Me.lblProcess_value_report_good_qty, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.lblProcess_value_good_qty_order_number, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.cbxProcess_value_report_good_qty, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.cbxProcess_value_good_qty_order_number, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.lblProcess_values_adjust_good_quantity_order, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.ceProcess_values_adjust_good_quantity_order, 1, 2)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 8
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(971, 182)
        Me.TableLayoutPanel17.TabIndex = 0
        '
        'lblProcess_value_report_good_qty
        '
        Me.lblProcess_value_report_good_qty.AutoSize = True
        Me.lblProcess_value_report_good_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_report_good_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_report_good_qty.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_value_report_good_qty.Name = "lblProcess_value_report_good_qty"
        Me.lblProcess_value_report_good_qty.Size = New System.Drawing.Size(271, 25)
        Me.lblProcess_value_report_good_qty.TabIndex = 0
        Me.lblProcess_value_report_good_qty.Text = "Report good quantity"
        Me.lblProcess_value_report_good_qty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_good_qty_order_number
        '
        Me.lblProcess_value_good_qty_order_number.AutoSize = True
        Me.lblProcess_value_good_qty_order_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_good_qty_order_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_good_qty_order_number.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_value_good_qty_order_number.Name = "lblProcess_value_good_qty_order_number"
        Me.lblProcess_value_good_qty_order_number.Size = New System.Drawing.Size(271, 25)
        Me.lblProcess_value_good_qty_order_number.TabIndex = 1
        Me.lblProcess_value_good_qty_order_number.Text = "Order number"
        Me.lblProcess_value_good_qty_order_number.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_report_good_qty
        '
        Me.cbxProcess_value_report_good_qty.AutoSize = True
        Me.cbxProcess_value_report_good_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_report_good_qty.Location = New System.Drawing.Point(280, 3)
        Me.cbxProcess_value_report_good_qty.Name = "cbxProcess_value_report_good_qty"
        Me.cbxProcess_value_report_good_qty.Size = New System.Drawing.Size(148, 19)
        Me.cbxProcess_value_report_good_qty.TabIndex = 2
        Me.cbxProcess_value_report_good_qty.UseVisualStyleBackColor = True
        '
        'cbxProcess_value_good_qty_order_number
        '
        Me.cbxProcess_value_good_qty_order_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_good_qty_order_number.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_value_good_qty_order_number.Enabled = False
        Me.cbxProcess_value_good_qty_order_number.FormattingEnabled = True
        Me.cbxProcess_value_good_qty_order_number.Location = New System.Drawing.Point(280, 28)
        Me.cbxProcess_value_good_qty_order_number.Name = "cbxProcess_value_good_qty_order_number"
        Me.cbxProcess_value_good_qty_order_number.Size = New System.Drawing.Size(148, 21)
        Me.cbxProcess_value_good_qty_order_number.TabIndex = 3
        '
        'lblProcess_values_adjust_good_quantity_order
        '
        Me.lblProcess_values_adjust_good_quantity_order.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_adjust_good_quantity_order.Appearance.Options.UseFont = True
        Me.lblProcess_values_adjust_good_quantity_order.Appearance.Options.UseTextOptions = True
        Me.lblProcess_values_adjust_good_quantity_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProcess_values_adjust_good_quantity_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_adjust_good_quantity_order.Location = New System.Drawing.Point(3, 53)
        Me.lblProcess_values_adjust_good_quantity_order.Name = "lblProcess_values_adjust_good_quantity_order"
        Me.lblProcess_values_adjust_good_quantity_order.Size = New System.Drawing.Size(271, 19)
        Me.lblProcess_values_adjust_good_quantity_order.TabIndex = 4
        Me.lblProcess_values_adjust_good_quantity_order.Text = "Rapportera som totalt prima pågående order:"
        '
        'ceProcess_values_adjust_good_quantity_order
        '
        Me.ceProcess_values_adjust_good_quantity_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceProcess_values_adjust_good_quantity_order.Location = New System.Drawing.Point(280, 53)
        Me.ceProcess_values_adjust_good_quantity_order.Name = "ceProcess_values_adjust_good_quantity_order"
        Me.ceProcess_values_adjust_good_quantity_order.Properties.Caption = ""
        Me.ceProcess_values_adjust_good_quantity_order.Size = New System.Drawing.Size(148, 19)
        Me.ceProcess_values_adjust_good_quantity_order.TabIndex = 5
        '
        'tbpStop_reasons_process_values
        '
        Me.tbpStop_reasons_process_values.Controls.Add(Me.tblpStop_reasons_process_values)
        Me.tbpStop_reasons_process_values.Location = New System.Drawing.Point(4, 22)
        Me.tbpStop_reasons_process_values.Name = "tbpStop_reasons_process_values"
        Me.tbpStop_reasons_process_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpStop_reasons_process_values.Size = New System.Drawing.Size(977, 188)
        Me.tbpStop_reasons_process_values.TabIndex = 7
        Me.tbpStop_reasons_process_values.Text = "Stop reasons"
        Me.tbpStop_reasons_process_values.UseVisualStyleBackColor = True
        '
        'tblpStop_reasons_process_values
        '
        Me.tblpStop_reasons_process_values.ColumnCount = 6
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.01575!))
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.34049!))
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.15734!))
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.13019!))
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.01575!))
        Me.tblpStop_reasons_process_values.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.34049!))
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblSet_stop_reason_process_values, 0, 0)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_trigger_value_process_values, 0, 1)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_confirm_value_process_values, 0, 2)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_use_process_value, 2, 0)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_record_link_process_value, 2, 2)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_stop_code_constant, 2, 1)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.cbxSet_stop_reason, 1, 0)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.cbxStop_reason_use_process_value, 3, 0)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.txtStop_reason_trigger_value_process_value, 1, 1)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.txtStop_reason_confirm_value_process_value, 1, 2)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.txtStop_reason_stop_code_constant, 3, 1)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.cmbStop_reason_stop_code_record_link, 3, 2)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblUse_stop_reason_intervall, 0, 3)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_upper_value, 0, 4)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_lower_value, 0, 5)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblStop_reason_stop_code_prefix, 2, 3)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.cbxUse_stop_reason_interval, 1, 3)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.tbxStop_reason_upper_value, 1, 4)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.tbxStop_reason_lower_value, 1, 5)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.tbxStop_reason_stop_code_prefix, 3, 3)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.lblProcess_value_continous_stop, 2, 4)
        Me.tblpStop_reasons_process_values.Controls.Add(Me.cbxProcess_value_continous_stop, 3, 4)
        Me.tblpStop_reasons_process_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStop_reasons_process_values.Location = New System.Drawing.Point(3, 3)
        Me.tblpStop_reasons_process_values.Name = "tblpStop_reasons_process_values"
        Me.tblpStop_reasons_process_values.RowCount = 7
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpStop_reasons_process_values.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStop_reasons_process_values.Size = New System.Drawing.Size(971, 182)
        Me.tblpStop_reasons_process_values.TabIndex = 0
        '
        'lblSet_stop_reason_process_values
        '
        Me.lblSet_stop_reason_process_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSet_stop_reason_process_values.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSet_stop_reason_process_values.Location = New System.Drawing.Point(3, 0)
        Me.lblSet_stop_reason_process_values.Name = "lblSet_stop_reason_process_values"
        Me.lblSet_stop_reason_process_values.Size = New System.Drawing.Size(188, 25)
        Me.lblSet_stop_reason_process_values.TabIndex = 0
        Me.lblSet_stop_reason_process_values.Text = "Use stop reasons"
        Me.lblSet_stop_reason_process_values.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_trigger_value_process_values
        '
        Me.lblStop_reason_trigger_value_process_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_trigger_value_process_values.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_trigger_value_process_values.Location = New System.Drawing.Point(3, 25)
        Me.lblStop_reason_trigger_value_process_values.Name = "lblStop_reason_trigger_value_process_values"
        Me.lblStop_reason_trigger_value_process_values.Size = New System.Drawing.Size(188, 25)
        Me.lblStop_reason_trigger_value_process_values.TabIndex = 1
        Me.lblStop_reason_trigger_value_process_values.Text = "Trigger value"
        Me.lblStop_reason_trigger_value_process_values.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_confirm_value_process_values
        '
        Me.lblStop_reason_confirm_value_process_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_confirm_value_process_values.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_confirm_value_process_values.Location = New System.Drawing.Point(3, 50)
        Me.lblStop_reason_confirm_value_process_values.Name = "lblStop_reason_confirm_value_process_values"
        Me.lblStop_reason_confirm_value_process_values.Size = New System.Drawing.Size(188, 25)
        Me.lblStop_reason_confirm_value_process_values.TabIndex = 2
        Me.lblStop_reason_confirm_value_process_values.Text = "Confirm value"
        Me.lblStop_reason_confirm_value_process_values.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_use_process_value
        '
        Me.lblStop_reason_use_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_use_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_use_process_value.Location = New System.Drawing.Point(326, 0)
        Me.lblStop_reason_use_process_value.Name = "lblStop_reason_use_process_value"
        Me.lblStop_reason_use_process_value.Size = New System.Drawing.Size(209, 25)
        Me.lblStop_reason_use_process_value.TabIndex = 3
        Me.lblStop_reason_use_process_value.Text = "Stop code from process value"
        Me.lblStop_reason_use_process_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_record_link_process_value
        '
        Me.lblStop_reason_record_link_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_record_link_process_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_record_link_process_value.Location = New System.Drawing.Point(326, 50)
        Me.lblStop_reason_record_link_process_value.Name = "lblStop_reason_record_link_process_value"
        Me.lblStop_reason_record_link_process_value.Size = New System.Drawing.Size(209, 25)
        Me.lblStop_reason_record_link_process_value.TabIndex = 4
        Me.lblStop_reason_record_link_process_value.Text = "Stop code link"
        Me.lblStop_reason_record_link_process_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_stop_code_constant
        '
        Me.lblStop_reason_stop_code_constant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_stop_code_constant.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_stop_code_constant.Location = New System.Drawing.Point(326, 25)
        Me.lblStop_reason_stop_code_constant.Name = "lblStop_reason_stop_code_constant"
        Me.lblStop_reason_stop_code_constant.Size = New System.Drawing.Size(209, 25)
        Me.lblStop_reason_stop_code_constant.TabIndex = 5
        Me.lblStop_reason_stop_code_constant.Text = "Stop code"
        Me.lblStop_reason_stop_code_constant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxSet_stop_reason
        '
        Me.cbxSet_stop_reason.AutoSize = True
        Me.cbxSet_stop_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSet_stop_reason.Location = New System.Drawing.Point(197, 3)
        Me.cbxSet_stop_reason.Name = "cbxSet_stop_reason"
        Me.cbxSet_stop_reason.Size = New System.Drawing.Size(123, 19)
        Me.cbxSet_stop_reason.TabIndex = 6
        Me.cbxSet_stop_reason.UseVisualStyleBackColor = True
        '
        'cbxStop_reason_use_process_value
        '
        Me.cbxStop_reason_use_process_value.AutoSize = True
        Me.cbxStop_reason_use_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxStop_reason_use_process_value.Enabled = False
        Me.cbxStop_reason_use_process_value.Location = New System.Drawing.Point(541, 3)
        Me.cbxStop_reason_use_process_value.Name = "cbxStop_reason_use_process_value"
        Me.cbxStop_reason_use_process_value.Size = New System.Drawing.Size(102, 19)
        Me.cbxStop_reason_use_process_value.TabIndex = 7
        Me.cbxStop_reason_use_process_value.UseVisualStyleBackColor = True
        '
        'txtStop_reason_trigger_value_process_value
        '
        Me.txtStop_reason_trigger_value_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStop_reason_trigger_value_process_value.Enabled = False
        Me.txtStop_reason_trigger_value_process_value.Location = New System.Drawing.Point(197, 28)
        Me.txtStop_reason_trigger_value_process_value.Name = "txtStop_reason_trigger_value_process_value"
        Me.txtStop_reason_trigger_value_process_value.Size = New System.Drawing.Size(123, 21)
        Me.txtStop_reason_trigger_value_process_value.TabIndex = 8
        '
        'txtStop_reason_confirm_value_process_value
        '
        Me.txtStop_reason_confirm_value_process_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStop_reason_confirm_value_process_value.Enabled = False
        Me.txtStop_reason_confirm_value_process_value.Location = New System.Drawing.Point(197, 53)
        Me.txtStop_reason_confirm_value_process_value.Name = "txtStop_reason_confirm_value_process_value"
        Me.txtStop_reason_confirm_value_process_value.Size = New System.Drawing.Size(123, 21)
        Me.txtStop_reason_confirm_value_process_value.TabIndex = 9
        '
        'txtStop_reason_stop_code_constant
        '
        Me.txtStop_reason_stop_code_constant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtStop_reason_stop_code_constant.Enabled = False
        Me.txtStop_reason_stop_code_constant.Location = New System.Drawing.Point(541, 28)
        Me.txtStop_reason_stop_code_constant.Name = "txtStop_reason_stop_code_constant"
        Me.txtStop_reason_stop_code_constant.Size = New System.Drawing.Size(102, 21)
        Me.txtStop_reason_stop_code_constant.TabIndex = 10
        '
        'cmbStop_reason_stop_code_record_link
        '
        Me.cmbStop_reason_stop_code_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStop_reason_stop_code_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_stop_code_record_link.Enabled = False
        Me.cmbStop_reason_stop_code_record_link.FormattingEnabled = True
        Me.cmbStop_reason_stop_code_record_link.Location = New System.Drawing.Point(541, 53)
        Me.cmbStop_reason_stop_code_record_link.Name = "cmbStop_reason_stop_code_record_link"
        Me.cmbStop_reason_stop_code_record_link.Size = New System.Drawing.Size(102, 21)
        Me.cmbStop_reason_stop_code_record_link.TabIndex = 11
        '
        'lblUse_stop_reason_intervall
        '
        Me.lblUse_stop_reason_intervall.AutoSize = True
        Me.lblUse_stop_reason_intervall.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
