Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        '
        'lblUse_stop_reason_intervall
        '
        Me.lblUse_stop_reason_intervall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUse_stop_reason_intervall.Location = New System.Drawing.Point(3, 75)
        Me.lblUse_stop_reason_intervall.Name = "lblUse_stop_reason_intervall"
        Me.lblUse_stop_reason_intervall.Size = New System.Drawing.Size(188, 25)
        Me.lblUse_stop_reason_intervall.TabIndex = 12
        Me.lblUse_stop_reason_intervall.Text = "Use stop reason interval"
        Me.lblUse_stop_reason_intervall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_upper_value
        '
        Me.lblStop_reason_upper_value.AutoSize = True
        Me.lblStop_reason_upper_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_upper_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_upper_value.Location = New System.Drawing.Point(3, 100)
        Me.lblStop_reason_upper_value.Name = "lblStop_reason_upper_value"
        Me.lblStop_reason_upper_value.Size = New System.Drawing.Size(188, 25)
        Me.lblStop_reason_upper_value.TabIndex = 13
        Me.lblStop_reason_upper_value.Text = "Stop reason upper value"
        Me.lblStop_reason_upper_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_lower_value
        '
        Me.lblStop_reason_lower_value.AutoSize = True
        Me.lblStop_reason_lower_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_lower_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_lower_value.Location = New System.Drawing.Point(3, 125)
        Me.lblStop_reason_lower_value.Name = "lblStop_reason_lower_value"
        Me.lblStop_reason_lower_value.Size = New System.Drawing.Size(188, 25)
        Me.lblStop_reason_lower_value.TabIndex = 14
        Me.lblStop_reason_lower_value.Text = "Stop reason lower value"
        Me.lblStop_reason_lower_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_stop_code_prefix
        '
        Me.lblStop_reason_stop_code_prefix.AutoSize = True
        Me.lblStop_reason_stop_code_prefix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_stop_code_prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_stop_code_prefix.Location = New System.Drawing.Point(326, 75)
        Me.lblStop_reason_stop_code_prefix.Name = "lblStop_reason_stop_code_prefix"
        Me.lblStop_reason_stop_code_prefix.Size = New System.Drawing.Size(209, 25)
        Me.lblStop_reason_stop_code_prefix.TabIndex = 15
        Me.lblStop_reason_stop_code_prefix.Text = "Prefix"
        Me.lblStop_reason_stop_code_prefix.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_stop_reason_interval
        '
        Me.cbxUse_stop_reason_interval.AutoSize = True
        Me.cbxUse_stop_reason_interval.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_stop_reason_interval.Location = New System.Drawing.Point(197, 78)
        Me.cbxUse_stop_reason_interval.Name = "cbxUse_stop_reason_interval"
        Me.cbxUse_stop_reason_interval.Size = New System.Drawing.Size(123, 19)
        Me.cbxUse_stop_reason_interval.TabIndex = 16
        Me.cbxUse_stop_reason_interval.UseVisualStyleBackColor = True
        '
        'tbxStop_reason_upper_value
        '
        Me.tbxStop_reason_upper_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxStop_reason_upper_value.Enabled = False
        Me.tbxStop_reason_upper_value.Location = New System.Drawing.Point(197, 103)
        Me.tbxStop_reason_upper_value.Name = "tbxStop_reason_upper_value"
        Me.tbxStop_reason_upper_value.Size = New System.Drawing.Size(123, 21)
        Me.tbxStop_reason_upper_value.TabIndex = 17
        '
        'tbxStop_reason_lower_value
        '
        Me.tbxStop_reason_lower_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxStop_reason_lower_value.Enabled = False
        Me.tbxStop_reason_lower_value.Location = New System.Drawing.Point(197, 128)
        Me.tbxStop_reason_lower_value.Name = "tbxStop_reason_lower_value"
        Me.tbxStop_reason_lower_value.Size = New System.Drawing.Size(123, 21)
        Me.tbxStop_reason_lower_value.TabIndex = 18
        '
        'tbxStop_reason_stop_code_prefix
        '
        Me.tbxStop_reason_stop_code_prefix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxStop_reason_stop_code_prefix.Location = New System.Drawing.Point(541, 78)
        Me.tbxStop_reason_stop_code_prefix.Name = "tbxStop_reason_stop_code_prefix"
        Me.tbxStop_reason_stop_code_prefix.Size = New System.Drawing.Size(102, 21)
        Me.tbxStop_reason_stop_code_prefix.TabIndex = 19
        '
        'lblProcess_value_continous_stop
        '
        Me.lblProcess_value_continous_stop.AutoSize = True
        Me.lblProcess_value_continous_stop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_continous_stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_continous_stop.Location = New System.Drawing.Point(326, 100)
        Me.lblProcess_value_continous_stop.Name = "lblProcess_value_continous_stop"
        Me.lblProcess_value_continous_stop.Size = New System.Drawing.Size(209, 25)
        Me.lblProcess_value_continous_stop.TabIndex = 20
        Me.lblProcess_value_continous_stop.Text = "Continous stop reason"
        Me.lblProcess_value_continous_stop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_value_continous_stop
        '
        Me.cbxProcess_value_continous_stop.AutoSize = True
        Me.cbxProcess_value_continous_stop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_continous_stop.Location = New System.Drawing.Point(541, 103)
        Me.cbxProcess_value_continous_stop.Name = "cbxProcess_value_continous_stop"
        Me.cbxProcess_value_continous_stop.Size = New System.Drawing.Size(102, 19)
        Me.cbxProcess_value_continous_stop.TabIndex = 21
        Me.cbxProcess_value_continous_stop.UseVisualStyleBackColor = True
        '
        'tbpOther_process_value_settigns
        '
        Me.tbpOther_process_value_settigns.Controls.Add(Me.TableLayoutPanel14)
        Me.tbpOther_process_value_settigns.Location = New System.Drawing.Point(4, 22)
        Me.tbpOther_process_value_settigns.Name = "tbpOther_process_value_settigns"
        Me.tbpOther_process_value_settigns.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpOther_process_value_settigns.Size = New System.Drawing.Size(977, 188)
        Me.tbpOther_process_value_settigns.TabIndex = 3
        Me.tbpOther_process_value_settigns.Text = "Miscellaneous"
        Me.tbpOther_process_value_settigns.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 6
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel14.Controls.Add(Me.cbProcess_values_use_as_cycle_time, 5, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_use_as_cycle_time, 4, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.lblCollector_counter_value, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxCollector_counter_value, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblCollector_io_value, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxCollector_io_value, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.lblCollector_io_high_from_value, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.lblCollector_io_high_to_value, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.tbxCollector_io_high_from_value, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.tbxCollector_io_high_to_value, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.lblTrigger_stop_reason_value, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.tbxTrigger_stop_reason_value, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.lblStop_reason_for_trigger, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxStop_reason_for_trigger, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxProcess_values_is_heartbeat, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_is_heartbeat, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_use_custom_subscription_rate, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxUse_custom_subscription_rate, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_custom_subscription_rate, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.nudCustom_subscription_rate, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_heartbeat_timeout, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.tbxProcess_values_heartbeat_timeout, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_show_in_live_data, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxShow_in_live_data, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_livedata_color, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.cmbProcess_values_livedata_color, 3, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_special_function, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxProcess_values_special_function, 3, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_process_value_username, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_values_process_value_password, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtProcess_values_process_value_username, 5, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.txtProcess_values_process_value_password, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxWrite_machine_value_on_change, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxStore_previous_machine_value_before_change, 5, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.lblWrite_machine_value_on_change, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.lblStore_previous_machine_value_before_change, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.lblTime_before_write, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTime_before_write, 5, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.cbxProcess_value_print_pallet_flag, 5, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.lblProcess_value_print_pallet_flag, 4, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.cbUse_websockets, 3, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.lblSend_to_websockets, 2, 6)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 8
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(971, 182)
        Me.TableLayoutPanel14.TabIndex = 0
        '
        'cbProcess_values_use_as_cycle_time
        '
        Me.cbProcess_values_use_as_cycle_time.AutoSize = True
        Me.cbProcess_values_use_as_cycle_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbProcess_values_use_as_cycle_time.Location = New System.Drawing.Point(843, 153)
        Me.cbProcess_values_use_as_cycle_time.Name = "cbProcess_values_use_as_cycle_time"
        Me.cbProcess_values_use_as_cycle_time.Size = New System.Drawing.Size(125, 19)
        Me.cbProcess_values_use_as_cycle_time.TabIndex = 229
        Me.cbProcess_values_use_as_cycle_time.UseVisualStyleBackColor = True
        '
        'lblProcess_values_use_as_cycle_time
        '
        Me.lblProcess_values_use_as_cycle_time.AutoSize = True
        Me.lblProcess_values_use_as_cycle_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_use_as_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_use_as_cycle_time.Location = New System.Drawing.Point(649, 150)
        Me.lblProcess_values_use_as_cycle_time.Name = "lblProcess_values_use_as_cycle_time"
        Me.lblProcess_values_use_as_cycle_time.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_use_as_cycle_time.TabIndex = 228
        Me.lblProcess_values_use_as_cycle_time.Text = "använd som cykeltid"
        Me.lblProcess_values_use_as_cycle_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCollector_counter_value
        '
        Me.lblCollector_counter_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCollector_counter_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblCollector_counter_value.Location = New System.Drawing.Point(3, 0)
        Me.lblCollector_counter_value.Name = "lblCollector_counter_value"
        Me.lblCollector_counter_value.Size = New System.Drawing.Size(188, 25)
        Me.lblCollector_counter_value.TabIndex = 169
        Me.lblCollector_counter_value.Text = "Collector counter"
        Me.lblCollector_counter_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxCollector_counter_value
        '
        Me.cbxCollector_counter_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCollector_counter_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCollector_counter_value.FormattingEnabled = True
        Me.cbxCollector_counter_value.Location = New System.Drawing.Point(197, 3)
        Me.cbxCollector_counter_value.Name = "cbxCollector_counter_value"
        Me.cbxCollector_counter_value.Size = New System.Drawing.Size(123, 21)
        Me.cbxCollector_counter_value.TabIndex = 20
        '
        'lblCollector_io_value
        '
        Me.lblCollector_io_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCollector_io_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblCollector_io_value.Location = New System.Drawing.Point(3, 25)
        Me.lblCollector_io_value.Name = "lblCollector_io_value"
        Me.lblCollector_io_value.Size = New System.Drawing.Size(188, 25)
        Me.lblCollector_io_value.TabIndex = 170
        Me.lblCollector_io_value.Text = "Collector I/O"
        Me.lblCollector_io_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxCollector_io_value
        '
        Me.cbxCollector_io_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCollector_io_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCollector_io_value.FormattingEnabled = True
        Me.cbxCollector_io_value.Location = New System.Drawing.Point(197, 28)
        Me.cbxCollector_io_value.Name = "cbxCollector_io_value"
        Me.cbxCollector_io_value.Size = New System.Drawing.Size(123, 21)
        Me.cbxCollector_io_value.TabIndex = 21
        '
        'lblCollector_io_high_from_value
        '
        Me.lblCollector_io_high_from_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCollector_io_high_from_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblCollector_io_high_from_value.Location = New System.Drawing.Point(3, 50)
        Me.lblCollector_io_high_from_value.Name = "lblCollector_io_high_from_value"
        Me.lblCollector_io_high_from_value.Size = New System.Drawing.Size(188, 25)
        Me.lblCollector_io_high_from_value.TabIndex = 197
        Me.lblCollector_io_high_from_value.Text = "Collector I/O from"
        Me.lblCollector_io_high_from_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCollector_io_high_to_value
        '
        Me.lblCollector_io_high_to_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCollector_io_high_to_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblCollector_io_high_to_value.Location = New System.Drawing.Point(3, 75)
        Me.lblCollector_io_high_to_value.Name = "lblCollector_io_high_to_value"
        Me.lblCollector_io_high_to_value.Size = New System.Drawing.Size(188, 25)
        Me.lblCollector_io_high_to_value.TabIndex = 198
        Me.lblCollector_io_high_to_value.Text = "Collector I/O to"
        Me.lblCollector_io_high_to_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxCollector_io_high_from_value
        '
        Me.tbxCollector_io_high_from_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCollector_io_high_from_value.Location = New System.Drawing.Point(197, 53)
        Me.tbxCollector_io_high_from_value.Name = "tbxCollector_io_high_from_value"
        Me.tbxCollector_io_high_from_value.Size = New System.Drawing.Size(123, 21)
        Me.tbxCollector_io_high_from_value.TabIndex = 22
        '
        'tbxCollector_io_high_to_value
        '
        Me.tbxCollector_io_high_to_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCollector_io_high_to_value.Location = New System.Drawing.Point(197, 78)
        Me.tbxCollector_io_high_to_value.Name = "tbxCollector_io_high_to_value"
        Me.tbxCollector_io_high_to_value.Size = New System.Drawing.Size(123, 21)
        Me.tbxCollector_io_high_to_value.TabIndex = 23
        '
        'lblTrigger_stop_reason_value
        '
        Me.lblTrigger_stop_reason_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTrigger_stop_reason_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblTrigger_stop_reason_value.Location = New System.Drawing.Point(3, 100)
        Me.lblTrigger_stop_reason_value.Name = "lblTrigger_stop_reason_value"
        Me.lblTrigger_stop_reason_value.Size = New System.Drawing.Size(188, 25)
        Me.lblTrigger_stop_reason_value.TabIndex = 179
        Me.lblTrigger_stop_reason_value.Text = "Stop reason value"
        Me.lblTrigger_stop_reason_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxTrigger_stop_reason_value
        '
        Me.tbxTrigger_stop_reason_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxTrigger_stop_reason_value.Location = New System.Drawing.Point(197, 103)
        Me.tbxTrigger_stop_reason_value.Name = "tbxTrigger_stop_reason_value"
        Me.tbxTrigger_stop_reason_value.Size = New System.Drawing.Size(123, 21)
        Me.tbxTrigger_stop_reason_value.TabIndex = 32
        '
        'lblStop_reason_for_trigger
        '
        Me.lblStop_reason_for_trigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason_for_trigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStop_reason_for_trigger.Location = New System.Drawing.Point(3, 125)
        Me.lblStop_reason_for_trigger.Name = "lblStop_reason_for_trigger"
        Me.lblStop_reason_for_trigger.Size = New System.Drawing.Size(188, 25)
        Me.lblStop_reason_for_trigger.TabIndex = 180
        Me.lblStop_reason_for_trigger.Text = "Stop reason"
        Me.lblStop_reason_for_trigger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxStop_reason_for_trigger
        '
        Me.cbxStop_reason_for_trigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxStop_reason_for_trigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStop_reason_for_trigger.FormattingEnabled = True
        Me.cbxStop_reason_for_trigger.Location = New System.Drawing.Point(197, 128)
        Me.cbxStop_reason_for_trigger.Name = "cbxStop_reason_for_trigger"
        Me.cbxStop_reason_for_trigger.Size = New System.Drawing.Size(123, 21)
        Me.cbxStop_reason_for_trigger.TabIndex = 33
        '
        'cbxProcess_values_is_heartbeat
        '
        Me.cbxProcess_values_is_heartbeat.AutoSize = True
        Me.cbxProcess_values_is_heartbeat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_is_heartbeat.Location = New System.Drawing.Point(197, 153)
        Me.cbxProcess_values_is_heartbeat.Name = "cbxProcess_values_is_heartbeat"
        Me.cbxProcess_values_is_heartbeat.Size = New System.Drawing.Size(123, 19)
        Me.cbxProcess_values_is_heartbeat.TabIndex = 207
        Me.cbxProcess_values_is_heartbeat.UseVisualStyleBackColor = True
        '
        'lblProcess_values_is_heartbeat
        '
        Me.lblProcess_values_is_heartbeat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_is_heartbeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_is_heartbeat.Location = New System.Drawing.Point(3, 150)
        Me.lblProcess_values_is_heartbeat.Name = "lblProcess_values_is_heartbeat"
        Me.lblProcess_values_is_heartbeat.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_is_heartbeat.TabIndex = 210
        Me.lblProcess_values_is_heartbeat.Text = "Heartbeat"
        Me.lblProcess_values_is_heartbeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_use_custom_subscription_rate
        '
        Me.lblProcess_values_use_custom_subscription_rate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_use_custom_subscription_rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_use_custom_subscription_rate.Location = New System.Drawing.Point(326, 0)
        Me.lblProcess_values_use_custom_subscription_rate.Name = "lblProcess_values_use_custom_subscription_rate"
        Me.lblProcess_values_use_custom_subscription_rate.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_use_custom_subscription_rate.TabIndex = 203
        Me.lblProcess_values_use_custom_subscription_rate.Text = "Use custom subscription"
        Me.lblProcess_values_use_custom_subscription_rate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_custom_subscription_rate
        '
        Me.cbxUse_custom_subscription_rate.AutoSize = True
        Me.cbxUse_custom_subscription_rate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_custom_subscription_rate.Location = New System.Drawing.Point(520, 3)
        Me.cbxUse_custom_subscription_rate.Name = "cbxUse_custom_subscription_rate"
        Me.cbxUse_custom_subscription_rate.Size = New System.Drawing.Size(123, 19)
        Me.cbxUse_custom_subscription_rate.TabIndex = 204
        Me.cbxUse_custom_subscription_rate.UseVisualStyleBackColor = True
        '
        'lblProcess_values_custom_subscription_rate
        '
        Me.lblProcess_values_custom_subscription_rate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_custom_subscription_rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_custom_subscription_rate.Location = New System.Drawing.Point(326, 25)
        Me.lblProcess_values_custom_subscription_rate.Name = "lblProcess_values_custom_subscription_rate"
        Me.lblProcess_values_custom_subscription_rate.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_custom_subscription_rate.TabIndex = 205
        Me.lblProcess_values_custom_subscription_rate.Text = "Subscription rate (ms)"
        Me.lblProcess_values_custom_subscription_rate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudCustom_subscription_rate
        '
        Me.nudCustom_subscription_rate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudCustom_subscription_rate.Enabled = False
        Me.nudCustom_subscription_rate.Location = New System.Drawing.Point(520, 28)
        Me.nudCustom_subscription_rate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudCustom_subscription_rate.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudCustom_subscription_rate.Name = "nudCustom_subscription_rate"
        Me.nudCustom_subscription_rate.Size = New System.Drawing.Size(123, 21)
        Me.nudCustom_subscription_rate.TabIndex = 206
        Me.nudCustom_subscription_rate.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'lblProcess_values_heartbeat_timeout
        '
        Me.lblProcess_values_heartbeat_timeout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_heartbeat_timeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_heartbeat_timeout.Location = New System.Drawing.Point(326, 50)
        Me.lblProcess_values_heartbeat_timeout.Name = "lblProcess_values_heartbeat_timeout"
        Me.lblProcess_values_heartbeat_timeout.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_heartbeat_timeout.TabIndex = 209
        Me.lblProcess_values_heartbeat_timeout.Text = "Heartbeat timeout (s)"
        Me.lblProcess_values_heartbeat_timeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxProcess_values_heartbeat_timeout
        '
        Me.tbxProcess_values_heartbeat_timeout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxProcess_values_heartbeat_timeout.Enabled = False
        Me.tbxProcess_values_heartbeat_timeout.Location = New System.Drawing.Point(520, 53)
        Me.tbxProcess_values_heartbeat_timeout.Name = "tbxProcess_values_heartbeat_timeout"
        Me.tbxProcess_values_heartbeat_timeout.Size = New System.Drawing.Size(123, 21)
        Me.tbxProcess_values_heartbeat_timeout.TabIndex = 208
        '
        'lblProcess_values_show_in_live_data
        '
        Me.lblProcess_values_show_in_live_data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_show_in_live_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_show_in_live_data.Location = New System.Drawing.Point(326, 75)
        Me.lblProcess_values_show_in_live_data.Name = "lblProcess_values_show_in_live_data"
        Me.lblProcess_values_show_in_live_data.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_show_in_live_data.TabIndex = 23
        Me.lblProcess_values_show_in_live_data.Text = "Show in live data"
        Me.lblProcess_values_show_in_live_data.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxShow_in_live_data
        '
        Me.cbxShow_in_live_data.AutoSize = True
        Me.cbxShow_in_live_data.Checked = True
        Me.cbxShow_in_live_data.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxShow_in_live_data.Location = New System.Drawing.Point(520, 78)
        Me.cbxShow_in_live_data.Name = "cbxShow_in_live_data"
        Me.cbxShow_in_live_data.Size = New System.Drawing.Size(15, 14)
        Me.cbxShow_in_live_data.TabIndex = 24
        Me.cbxShow_in_live_data.UseVisualStyleBackColor = True
        '
        'lblProcess_values_livedata_color
        '
        Me.lblProcess_values_livedata_color.AutoSize = True
        Me.lblProcess_values_livedata_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_livedata_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_livedata_color.Location = New System.Drawing.Point(326, 100)
        Me.lblProcess_values_livedata_color.Name = "lblProcess_values_livedata_color"
        Me.lblProcess_values_livedata_color.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_livedata_color.TabIndex = 27
        Me.lblProcess_values_livedata_color.Text = "livedata color"
        Me.lblProcess_values_livedata_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbProcess_values_livedata_color
        '
        Me.cmbProcess_values_livedata_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbProcess_values_livedata_color.FormattingEnabled = True
        Me.cmbProcess_values_livedata_color.Location = New System.Drawing.Point(520, 103)
        Me.cmbProcess_values_livedata_color.Name = "cmbProcess_values_livedata_color"
        Me.cmbProcess_values_livedata_color.Size = New System.Drawing.Size(123, 21)
        Me.cmbProcess_values_livedata_color.TabIndex = 26
        '
        'lblProcess_values_special_function
        '
        Me.lblProcess_values_special_function.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_special_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_special_function.Location = New System.Drawing.Point(326, 125)
        Me.lblProcess_values_special_function.Name = "lblProcess_values_special_function"
        Me.lblProcess_values_special_function.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_special_function.TabIndex = 211
        Me.lblProcess_values_special_function.Text = "Special function"
        Me.lblProcess_values_special_function.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxProcess_values_special_function
        '
        Me.cbxProcess_values_special_function.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_values_special_function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxProcess_values_special_function.FormattingEnabled = True
        Me.cbxProcess_values_special_function.Location = New System.Drawing.Point(520, 128)
        Me.cbxProcess_values_special_function.Name = "cbxProcess_values_special_function"
        Me.cbxProcess_values_special_function.Size = New System.Drawing.Size(123, 21)
        Me.cbxProcess_values_special_function.TabIndex = 212
        '
        'lblProcess_values_process_value_username
        '
        Me.lblProcess_values_process_value_username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_process_value_username.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_process_value_username.Location = New System.Drawing.Point(649, 0)
        Me.lblProcess_values_process_value_username.Name = "lblProcess_values_process_value_username"
        Me.lblProcess_values_process_value_username.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_process_value_username.TabIndex = 213
        Me.lblProcess_values_process_value_username.Text = "Processvalue username"
        Me.lblProcess_values_process_value_username.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_process_value_password
        '
        Me.lblProcess_values_process_value_password.AutoSize = True
        Me.lblProcess_values_process_value_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_process_value_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_values_process_value_password.Location = New System.Drawing.Point(649, 25)
        Me.lblProcess_values_process_value_password.Name = "lblProcess_values_process_value_password"
        Me.lblProcess_values_process_value_password.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_values_process_value_password.TabIndex = 214
        Me.lblProcess_values_process_value_password.Text = "Processvalue password"
        Me.lblProcess_values_process_value_password.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProcess_values_process_value_username
        '
        Me.txtProcess_values_process_value_username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_process_value_username.Location = New System.Drawing.Point(843, 3)
        Me.txtProcess_values_process_value_username.Name = "txtProcess_values_process_value_username"
        Me.txtProcess_values_process_value_username.Size = New System.Drawing.Size(125, 21)
        Me.txtProcess_values_process_value_username.TabIndex = 215
        '
        'txtProcess_values_process_value_password
        '
        Me.txtProcess_values_process_value_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_process_value_password.Location = New System.Drawing.Point(843, 28)
        Me.txtProcess_values_process_value_password.Name = "txtProcess_values_process_value_password"
        Me.txtProcess_values_process_value_password.Size = New System.Drawing.Size(125, 21)
        Me.txtProcess_values_process_value_password.TabIndex = 216
        '
        'cbxWrite_machine_value_on_change
        '
        Me.cbxWrite_machine_value_on_change.AutoSize = True
        Me.cbxWrite_machine_value_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxWrite_machine_value_on_change.Location = New System.Drawing.Point(843, 53)
        Me.cbxWrite_machine_value_on_change.Name = "cbxWrite_machine_value_on_change"
        Me.cbxWrite_machine_value_on_change.Size = New System.Drawing.Size(125, 19)
        Me.cbxWrite_machine_value_on_change.TabIndex = 217
        Me.cbxWrite_machine_value_on_change.UseVisualStyleBackColor = True
        '
        'cbxStore_previous_machine_value_before_change
        '
        Me.cbxStore_previous_machine_value_before_change.AutoSize = True
        Me.cbxStore_previous_machine_value_before_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxStore_previous_machine_value_before_change.Location = New System.Drawing.Point(843, 78)
        Me.cbxStore_previous_machine_value_before_change.Name = "cbxStore_previous_machine_value_before_change"
        Me.cbxStore_previous_machine_value_before_change.Size = New System.Drawing.Size(125, 19)
        Me.cbxStore_previous_machine_value_before_change.TabIndex = 218
        Me.cbxStore_previous_machine_value_before_change.UseVisualStyleBackColor = True
        '
        'lblWrite_machine_value_on_change
        '
        Me.lblWrite_machine_value_on_change.AutoSize = True
        Me.lblWrite_machine_value_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWrite_machine_value_on_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblWrite_machine_value_on_change.Location = New System.Drawing.Point(649, 50)
        Me.lblWrite_machine_value_on_change.Name = "lblWrite_machine_value_on_change"
        Me.lblWrite_machine_value_on_change.Size = New System.Drawing.Size(188, 25)
        Me.lblWrite_machine_value_on_change.TabIndex = 220
        Me.lblWrite_machine_value_on_change.Text = "Write machine value on change"
        Me.lblWrite_machine_value_on_change.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStore_previous_machine_value_before_change
        '
        Me.lblStore_previous_machine_value_before_change.AutoSize = True
        Me.lblStore_previous_machine_value_before_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStore_previous_machine_value_before_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblStore_previous_machine_value_before_change.Location = New System.Drawing.Point(649, 75)
        Me.lblStore_previous_machine_value_before_change.Name = "lblStore_previous_machine_value_before_change"
        Me.lblStore_previous_machine_value_before_change.Size = New System.Drawing.Size(188, 25)
        Me.lblStore_previous_machine_value_before_change.TabIndex = 221
        Me.lblStore_previous_machine_value_before_change.Text = "Store previous value"
        Me.lblStore_previous_machine_value_before_change.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTime_before_write
        '
        Me.lblTime_before_write.AutoSize = True
        Me.lblTime_before_write.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_before_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblTime_before_write.Location = New System.Drawing.Point(649, 100)
        Me.lblTime_before_write.Name = "lblTime_before_write"
        Me.lblTime_before_write.Size = New System.Drawing.Size(188, 25)
        Me.lblTime_before_write.TabIndex = 222
        Me.lblTime_before_write.Text = "Machine write rate (ms)"
        Me.lblTime_before_write.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudTime_before_write
        '
        Me.nudTime_before_write.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudTime_before_write.Location = New System.Drawing.Point(843, 103)
        Me.nudTime_before_write.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudTime_before_write.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudTime_before_write.Name = "nudTime_before_write"
        Me.nudTime_before_write.Size = New System.Drawing.Size(125, 21)
        Me.nudTime_before_write.TabIndex = 223
        Me.nudTime_before_write.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'cbxProcess_value_print_pallet_flag
        '
        Me.cbxProcess_value_print_pallet_flag.AutoSize = True
        Me.cbxProcess_value_print_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProcess_value_print_pallet_flag.Location = New System.Drawing.Point(843, 128)
        Me.cbxProcess_value_print_pallet_flag.Name = "cbxProcess_value_print_pallet_flag"
        Me.cbxProcess_value_print_pallet_flag.Size = New System.Drawing.Size(125, 19)
        Me.cbxProcess_value_print_pallet_flag.TabIndex = 224
        Me.cbxProcess_value_print_pallet_flag.UseVisualStyleBackColor = True
        '
        'lblProcess_value_print_pallet_flag
        '
        Me.lblProcess_value_print_pallet_flag.AutoSize = True
        Me.lblProcess_value_print_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_print_pallet_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblProcess_value_print_pallet_flag.Location = New System.Drawing.Point(649, 125)
        Me.lblProcess_value_print_pallet_flag.Name = "lblProcess_value_print_pallet_flag"
        Me.lblProcess_value_print_pallet_flag.Size = New System.Drawing.Size(188, 25)
        Me.lblProcess_value_print_pallet_flag.TabIndex = 225
        Me.lblProcess_value_print_pallet_flag.Text = "Print pallet flag"
        Me.lblProcess_value_print_pallet_flag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbUse_websockets
        '
        Me.cbUse_websockets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbUse_websockets.Location = New System.Drawing.Point(520, 153)
        Me.cbUse_websockets.Name = "cbUse_websockets"
        Me.cbUse_websockets.Size = New System.Drawing.Size(123, 19)
        Me.cbUse_websockets.TabIndex = 226
        Me.cbUse_websockets.UseVisualStyleBackColor = True
        '
        'lblSend_to_websockets
        '
        Me.lblSend_to_websockets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSend_to_websockets.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSend_to_websockets.Location = New System.Drawing.Point(326, 150)
        Me.lblSend_to_websockets.Name = "lblSend_to_websockets"
        Me.lblSend_to_websockets.Size = New System.Drawing.Size(188, 25)
        Me.lblSend_to_websockets.TabIndex = 227
        Me.lblSend_to_websockets.Text = "Send to websocket"
        Me.lblSend_to_websockets.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbpInternal_activities
        '
        Me.tbpInternal_activities.Controls.Add(Me.TableLayoutPanel20)
        Me.tbpInternal_activities.Location = New System.Drawing.Point(4, 22)
        Me.tbpInternal_activities.Name = "tbpInternal_activities"
        Me.tbpInternal_activities.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpInternal_activities.Size = New System.Drawing.Size(977, 188)
        Me.tbpInternal_activities.TabIndex = 8
        Me.tbpInternal_activities.Text = "Internal activities"
        Me.tbpInternal_activities.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 6
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.76004!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.50463!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.002!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.33133!))
        Me.TableLayoutPanel20.Controls.Add(Me.lblInternal_activity, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.cmbInternal_activity, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.lblLower_limit_create_activity, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.lblUpper_limit_create_activity, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.txtUpper_limit_create_activity, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.txtLower_limit_create_activity, 1, 1)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 8
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(971, 182)
        Me.TableLayoutPanel20.TabIndex = 1
        '
        'lblInternal_activity
        '
        Me.lblInternal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInternal_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblInternal_activity.Location = New System.Drawing.Point(3, 0)
        Me.lblInternal_activity.Name = "lblInternal_activity"
        Me.lblInternal_activity.Size = New System.Drawing.Size(188, 25)
        Me.lblInternal_activity.TabIndex = 169
        Me.lblInternal_activity.Text = "Internal activity"
        Me.lblInternal_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbInternal_activity
        '
        Me.cmbInternal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbInternal_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInternal_activity.FormattingEnabled = True
        Me.cmbInternal_activity.Location = New System.Drawing.Point(197, 3)
        Me.cmbInternal_activity.Name = "cmbInternal_activity"
        Me.cmbInternal_activity.Size = New System.Drawing.Size(215, 21)
        Me.cmbInternal_activity.TabIndex = 20
        '
        'lblLower_limit_create_activity
        '
        Me.lblLower_limit_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_create_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblLower_limit_create_activity.Location = New System.Drawing.Point(3, 25)
        Me.lblLower_limit_create_activity.Name = "lblLower_limit_create_activity"
        Me.lblLower_limit_create_activity.Size = New System.Drawing.Size(188, 25)
        Me.lblLower_limit_create_activity.TabIndex = 170
        Me.lblLower_limit_create_activity.Text = "Undre gräns skapa aktivitet"
        Me.lblLower_limit_create_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_create_activity
        '
        Me.lblUpper_limit_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_create_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUpper_limit_create_activity.Location = New System.Drawing.Point(3, 50)
        Me.lblUpper_limit_create_activity.Name = "lblUpper_limit_create_activity"
        Me.lblUpper_limit_create_activity.Size = New System.Drawing.Size(188, 25)
        Me.lblUpper_limit_create_activity.TabIndex = 197
        Me.lblUpper_limit_create_activity.Text = "Övre gräns skapa aktivitet"
        Me.lblUpper_limit_create_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpper_limit_create_activity
        '
        Me.txtUpper_limit_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUpper_limit_create_activity.Location = New System.Drawing.Point(197, 53)
        Me.txtUpper_limit_create_activity.Name = "txtUpper_limit_create_activity"
        Me.txtUpper_limit_create_activity.Size = New System.Drawing.Size(215, 21)
        Me.txtUpper_limit_create_activity.TabIndex = 22
        '
        'txtLower_limit_create_activity
        '
        Me.txtLower_limit_create_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLower_limit_create_activity.Location = New System.Drawing.Point(197, 28)
        Me.txtLower_limit_create_activity.Name = "txtLower_limit_create_activity"
        Me.txtLower_limit_create_activity.Size = New System.Drawing.Size(215, 21)
        Me.txtLower_limit_create_activity.TabIndex = 21
        '
        'tbpStatic_values
        '
        Me.tbpStatic_values.Controls.Add(Me.TableLayoutPanel12)
        Me.tbpStatic_values.Location = New System.Drawing.Point(4, 22)
        Me.tbpStatic_values.Name = "tbpStatic_values"
        Me.tbpStatic_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpStatic_values.Size = New System.Drawing.Size(977, 188)
        Me.tbpStatic_values.TabIndex = 9
        Me.tbpStatic_values.Text = "Static values"
        Me.tbpStatic_values.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 9
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_upper_reasonable_color, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_lower_reasonable_limit, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_lower_limit, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_nominal_value, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_upper_limit, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label19, 0, 7)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_upper_reasonable_limit, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_upper_limit_color, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_lower_limit_color, 2, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.lblProcess_values_lower_reasonable_limit_color, 2, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.cpUpper_reasonable_limit_color, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.cpUpper_limit_color, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.cpLower_limit_color, 3, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.cpLower_reasonable_limit_color, 3, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.txtProcess_values_upper_reasonable_limit, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.txtProcess_values_upper_limit, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.txtProcess_values_nominal_value, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.txtProcess_values_lower_limit, 1, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.txtProcess_values_lower_reasonable_limit, 1, 4)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 8
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(967, 176)
        Me.TableLayoutPanel12.TabIndex = 0
        '
        'lblProcess_values_upper_reasonable_color
        '
        Me.lblProcess_values_upper_reasonable_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_upper_reasonable_color.Location = New System.Drawing.Point(353, 0)
        Me.lblProcess_values_upper_reasonable_color.Name = "lblProcess_values_upper_reasonable_color"
        Me.lblProcess_values_upper_reasonable_color.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_upper_reasonable_color.TabIndex = 139
        Me.lblProcess_values_upper_reasonable_color.Text = "Upper reasonable limit color"
        Me.lblProcess_values_upper_reasonable_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_lower_reasonable_limit
        '
        Me.lblProcess_values_lower_reasonable_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_lower_reasonable_limit.Location = New System.Drawing.Point(3, 100)
        Me.lblProcess_values_lower_reasonable_limit.Name = "lblProcess_values_lower_reasonable_limit"
        Me.lblProcess_values_lower_reasonable_limit.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_lower_reasonable_limit.TabIndex = 138
        Me.lblProcess_values_lower_reasonable_limit.Text = "Lower reasonable limit"
        Me.lblProcess_values_lower_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_lower_limit
        '
        Me.lblProcess_values_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_lower_limit.Location = New System.Drawing.Point(3, 75)
        Me.lblProcess_values_lower_limit.Name = "lblProcess_values_lower_limit"
        Me.lblProcess_values_lower_limit.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_lower_limit.TabIndex = 138
        Me.lblProcess_values_lower_limit.Text = "Lower limit"
        Me.lblProcess_values_lower_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_nominal_value
        '
        Me.lblProcess_values_nominal_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_nominal_value.Location = New System.Drawing.Point(3, 50)
        Me.lblProcess_values_nominal_value.Name = "lblProcess_values_nominal_value"
        Me.lblProcess_values_nominal_value.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_nominal_value.TabIndex = 138
        Me.lblProcess_values_nominal_value.Text = "Nominal value"
        Me.lblProcess_values_nominal_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_upper_limit
        '
        Me.lblProcess_values_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_upper_limit.Location = New System.Drawing.Point(3, 25)
        Me.lblProcess_values_upper_limit.Name = "lblProcess_values_upper_limit"
        Me.lblProcess_values_upper_limit.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_upper_limit.TabIndex = 137
        Me.lblProcess_values_upper_limit.Text = "Upper limit"
        Me.lblProcess_values_upper_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 175)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(194, 1)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "Upper reasonable limit"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_upper_reasonable_limit
        '
        Me.lblProcess_values_upper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_values_upper_reasonable_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_upper_reasonable_limit.Location = New System.Drawing.Point(3, 0)
        Me.lblProcess_values_upper_reasonable_limit.Name = "lblProcess_values_upper_reasonable_limit"
        Me.lblProcess_values_upper_reasonable_limit.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_upper_reasonable_limit.TabIndex = 136
        Me.lblProcess_values_upper_reasonable_limit.Text = "Upper reasonable limit"
        Me.lblProcess_values_upper_reasonable_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_upper_limit_color
        '
        Me.lblProcess_values_upper_limit_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_upper_limit_color.Location = New System.Drawing.Point(353, 25)
        Me.lblProcess_values_upper_limit_color.Name = "lblProcess_values_upper_limit_color"
        Me.lblProcess_values_upper_limit_color.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_upper_limit_color.TabIndex = 140
        Me.lblProcess_values_upper_limit_color.Text = "Upper limit color"
        Me.lblProcess_values_upper_limit_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_lower_limit_color
        '
        Me.lblProcess_values_lower_limit_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_lower_limit_color.Location = New System.Drawing.Point(353, 75)
        Me.lblProcess_values_lower_limit_color.Name = "lblProcess_values_lower_limit_color"
        Me.lblProcess_values_lower_limit_color.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_lower_limit_color.TabIndex = 141
        Me.lblProcess_values_lower_limit_color.Text = "Lower limit color"
        Me.lblProcess_values_lower_limit_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_values_lower_reasonable_limit_color
        '
        Me.lblProcess_values_lower_reasonable_limit_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_lower_reasonable_limit_color.Location = New System.Drawing.Point(353, 100)
        Me.lblProcess_values_lower_reasonable_limit_color.Name = "lblProcess_values_lower_reasonable_limit_color"
        Me.lblProcess_values_lower_reasonable_limit_color.Size = New System.Drawing.Size(194, 25)
        Me.lblProcess_values_lower_reasonable_limit_color.TabIndex = 142
        Me.lblProcess_values_lower_reasonable_limit_color.Text = "Lower reasonable limit color"
        Me.lblProcess_values_lower_reasonable_limit_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cpUpper_reasonable_limit_color
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.cpUpper_reasonable_limit_color, 3)
        Me.cpUpper_reasonable_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cpUpper_reasonable_limit_color.EditValue = System.Drawing.Color.Empty
        Me.cpUpper_reasonable_limit_color.Location = New System.Drawing.Point(553, 3)
        Me.cpUpper_reasonable_limit_color.Name = "cpUpper_reasonable_limit_color"
        Me.cpUpper_reasonable_limit_color.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.cpUpper_reasonable_limit_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpUpper_reasonable_limit_color.Properties.ShowCustomColors = False
        Me.cpUpper_reasonable_limit_color.Properties.ShowSystemColors = False
        Me.cpUpper_reasonable_limit_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cpUpper_reasonable_limit_color.Size = New System.Drawing.Size(119, 20)
        Me.cpUpper_reasonable_limit_color.TabIndex = 143
        '
        'cpUpper_limit_color
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.cpUpper_limit_color, 3)
        Me.cpUpper_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cpUpper_limit_color.EditValue = System.Drawing.Color.Empty
        Me.cpUpper_limit_color.Location = New System.Drawing.Point(553, 28)
        Me.cpUpper_limit_color.Name = "cpUpper_limit_color"
        Me.cpUpper_limit_color.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.cpUpper_limit_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpUpper_limit_color.Properties.ShowCustomColors = False
        Me.cpUpper_limit_color.Properties.ShowSystemColors = False
        Me.cpUpper_limit_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cpUpper_limit_color.Size = New System.Drawing.Size(119, 20)
        Me.cpUpper_limit_color.TabIndex = 144
        '
        'cpLower_limit_color
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.cpLower_limit_color, 3)
        Me.cpLower_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cpLower_limit_color.EditValue = System.Drawing.Color.Empty
        Me.cpLower_limit_color.Location = New System.Drawing.Point(553, 78)
        Me.cpLower_limit_color.Name = "cpLower_limit_color"
        Me.cpLower_limit_color.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.cpLower_limit_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpLower_limit_color.Properties.ShowCustomColors = False
        Me.cpLower_limit_color.Properties.ShowSystemColors = False
    End Sub
End Class
