Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.lblUser_overview.Name = "lblUser_overview"
        Me.lblUser_overview.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_overview.TabIndex = 167
        Me.lblUser_overview.Text = "Overview"
        Me.lblUser_order_remaining_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_order_remaining_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_order_remaining_time.Location = New System.Drawing.Point(328, 175)
        Me.lblUser_order_remaining_time.Name = "lblUser_order_remaining_time"
        Me.lblUser_order_remaining_time.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_order_remaining_time.TabIndex = 173
        Me.lblUser_order_remaining_time.Text = "Remaining time"
        Me.lblUser_internal_activity_function.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_internal_activity_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_internal_activity_function.Location = New System.Drawing.Point(328, 200)
        Me.lblUser_internal_activity_function.Name = "lblUser_internal_activity_function"
        Me.lblUser_internal_activity_function.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_internal_activity_function.TabIndex = 177
        Me.lblUser_internal_activity_function.Text = "Default activity type"
        Me.lblUser_overview_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_overview_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_overview_info.Location = New System.Drawing.Point(328, 225)
        Me.lblUser_overview_info.Name = "lblUser_overview_info"
        Me.lblUser_overview_info.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_overview_info.TabIndex = 181
        Me.lblUser_overview_info.Text = "Overview info"
        Me.lblUser_view_order_overview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_view_order_overview.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_view_order_overview.Location = New System.Drawing.Point(328, 250)
        Me.lblUser_view_order_overview.Name = "lblUser_view_order_overview"
        Me.lblUser_view_order_overview.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_view_order_overview.TabIndex = 183
        Me.lblUser_view_order_overview.Text = "Overview view_type"
        Me.lblUser_domainuser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_domainuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_domainuser.Location = New System.Drawing.Point(328, 275)
        Me.lblUser_domainuser.Name = "lblUser_domainuser"
        Me.lblUser_domainuser.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_domainuser.TabIndex = 188
        Me.lblUser_domainuser.Text = "Domainuser"
        Me.txtUser_domainuser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_domainuser.Location = New System.Drawing.Point(508, 278)
        Me.txtUser_domainuser.MaxLength = 50
        Me.txtUser_domainuser.Name = "txtUser_domainuser"
        Me.txtUser_domainuser.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_domainuser.TabIndex = 26
        Me.lblUser_my_machines_directly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_my_machines_directly.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_my_machines_directly.Location = New System.Drawing.Point(328, 300)
        Me.lblUser_my_machines_directly.Name = "lblUser_my_machines_directly"
        Me.lblUser_my_machines_directly.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_my_machines_directly.TabIndex = 122
        Me.lblUser_my_machines_directly.Text = "Go directly to My Machines"
        Me.lblUser_system_messages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_system_messages.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_system_messages.Location = New System.Drawing.Point(328, 325)
        Me.lblUser_system_messages.Name = "lblUser_system_messages"
        Me.lblUser_system_messages.Size = New System.Drawing.Size(174, 26)
        Me.lblUser_system_messages.TabIndex = 135
        Me.lblUser_system_messages.Text = "System messages"
        Me.lblUser_show_cavity_reduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_cavity_reduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_cavity_reduction.Location = New System.Drawing.Point(698, 0)
        Me.lblUser_show_cavity_reduction.Name = "lblUser_show_cavity_reduction"
        Me.lblUser_show_cavity_reduction.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_cavity_reduction.TabIndex = 151
        Me.lblUser_show_cavity_reduction.Text = "Show cavity reduction"
        Me.lblUser_show_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_quality.Location = New System.Drawing.Point(698, 25)
        Me.lblUser_show_quality.Name = "lblUser_show_quality"
        Me.lblUser_show_quality.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_quality.TabIndex = 153
        Me.lblUser_show_quality.Text = "Show quality"
        Me.lblUser_show_ee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_ee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_ee.Location = New System.Drawing.Point(698, 50)
        Me.lblUser_show_ee.Name = "lblUser_show_ee"
        Me.lblUser_show_ee.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_ee.TabIndex = 155
        Me.lblUser_show_ee.Text = "Show EE"
        Me.lblUser_show_warning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_warning.Location = New System.Drawing.Point(698, 75)
        Me.lblUser_show_warning.Name = "lblUser_show_warning"
        Me.lblUser_show_warning.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_warning.TabIndex = 157
        Me.lblUser_show_warning.Text = "Show warning"
        Me.lblUser_show_warning.Visible = False
        Me.lblUser_consumption_mail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_consumption_mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_consumption_mail.Location = New System.Drawing.Point(698, 100)
        Me.lblUser_consumption_mail.Name = "lblUser_consumption_mail"
        Me.lblUser_consumption_mail.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_consumption_mail.TabIndex = 169
        Me.lblUser_consumption_mail.Text = "Message consumption tool"
        Me.lblUser_show_warning_order_ready.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_warning_order_ready.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_warning_order_ready.Location = New System.Drawing.Point(698, 125)
        Me.lblUser_show_warning_order_ready.Name = "lblUser_show_warning_order_ready"
        Me.lblUser_show_warning_order_ready.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_warning_order_ready.TabIndex = 171
        Me.lblUser_show_warning_order_ready.Text = "Show warning order ready"
        Me.lblUser_show_warning_order_ready.Visible = False
        Me.lblUser_show_warning_uncoded_stops.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_warning_uncoded_stops.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_warning_uncoded_stops.Location = New System.Drawing.Point(698, 150)
        Me.lblUser_show_warning_uncoded_stops.Name = "lblUser_show_warning_uncoded_stops"
        Me.lblUser_show_warning_uncoded_stops.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_warning_uncoded_stops.TabIndex = 179
        Me.lblUser_show_warning_uncoded_stops.Text = "Show warning uncoded stops"
        Me.lblUser_show_warning_uncoded_stops.Visible = False
        Me.lblShow_warning_internal_activities.AutoSize = True
        Me.lblShow_warning_internal_activities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblShow_warning_internal_activities.Location = New System.Drawing.Point(698, 175)
        Me.lblShow_warning_internal_activities.Name = "lblShow_warning_internal_activities"
        Me.lblShow_warning_internal_activities.Size = New System.Drawing.Size(193, 17)
        Me.lblShow_warning_internal_activities.TabIndex = 185
        Me.lblShow_warning_internal_activities.Text = "Show warning internal activity"
        Me.lblShow_alarm_in_client.AutoSize = True
        Me.lblShow_alarm_in_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_alarm_in_client.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblShow_alarm_in_client.Location = New System.Drawing.Point(698, 200)
        Me.lblShow_alarm_in_client.Name = "lblShow_alarm_in_client"
        Me.lblShow_alarm_in_client.Size = New System.Drawing.Size(219, 25)
        Me.lblShow_alarm_in_client.TabIndex = 187
        Me.lblShow_alarm_in_client.Text = "Show alarm in client"
        Me.lblTool_handling_client.AutoSize = True
        Me.lblTool_handling_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_handling_client.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblTool_handling_client.Location = New System.Drawing.Point(698, 225)
        Me.lblTool_handling_client.Name = "lblTool_handling_client"
        Me.lblTool_handling_client.Size = New System.Drawing.Size(219, 25)
        Me.lblTool_handling_client.TabIndex = 191
        Me.lblTool_handling_client.Text = "Tool handling client"
        Me.lblTool_handling_client.Visible = False
        Me.lblActive_user.AutoSize = True
        Me.lblActive_user.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActive_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblActive_user.Location = New System.Drawing.Point(698, 250)
        Me.lblActive_user.Name = "lblActive_user"
        Me.lblActive_user.Size = New System.Drawing.Size(219, 25)
        Me.lblActive_user.TabIndex = 193
        Me.lblActive_user.Text = "Active user"
        Me.lblUser_dashboard_only.AutoSize = True
        Me.lblUser_dashboard_only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_dashboard_only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUser_dashboard_only.Location = New System.Drawing.Point(698, 300)
        Me.lblUser_dashboard_only.Name = "lblUser_dashboard_only"
        Me.lblUser_dashboard_only.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_dashboard_only.TabIndex = 199
        Me.lblUser_dashboard_only.Text = "Dashboard only"
        Me.cbxUser_dashboard_only.AutoSize = True
        Me.cbxUser_dashboard_only.Location = New System.Drawing.Point(923, 303)
        Me.cbxUser_dashboard_only.Name = "cbxUser_dashboard_only"
        Me.cbxUser_dashboard_only.Size = New System.Drawing.Size(15, 14)
        Me.cbxUser_dashboard_only.TabIndex = 41
        Me.cbxUser_dashboard_only.UseVisualStyleBackColor = True
        Me.tpUser_settings_3.Controls.Add(Me.tlpUser_settings_3)
        Me.tpUser_settings_3.Location = New System.Drawing.Point(4, 22)
        Me.tpUser_settings_3.Name = "tpUser_settings_3"
        Me.tpUser_settings_3.Padding = New System.Windows.Forms.Padding(3)
        Me.tpUser_settings_3.Size = New System.Drawing.Size(981, 357)
        Me.tpUser_settings_3.TabIndex = 2
        Me.tpUser_settings_3.Text = "tpUser_settings_3"
        Me.tpUser_settings_3.UseVisualStyleBackColor = True
        Me.tlpUser_settings_3.ColumnCount = 8
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.04762!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.04762!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.04762!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.04762!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.80952!))
        Me.tlpUser_settings_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 219.0!))
        Me.tlpUser_settings_3.Controls.Add(Me.txtIP_whitelist, 1, 1)
        Me.tlpUser_settings_3.Controls.Add(Me.lblIP_whitelist, 0, 1)
        Me.tlpUser_settings_3.Controls.Add(Me.lblPush_notice_key, 0, 0)
        Me.tlpUser_settings_3.Controls.Add(Me.txtPush_notice_key, 1, 0)
        Me.tlpUser_settings_3.Controls.Add(Me.lblValid_until_header, 0, 2)
        Me.tlpUser_settings_3.Controls.Add(Me.txtValid_until, 1, 2)
        Me.tlpUser_settings_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUser_settings_3.Location = New System.Drawing.Point(3, 3)
        Me.tlpUser_settings_3.Name = "tlpUser_settings_3"
        Me.tlpUser_settings_3.RowCount = 14
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpUser_settings_3.Size = New System.Drawing.Size(975, 351)
        Me.tlpUser_settings_3.TabIndex = 0
        Me.txtIP_whitelist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIP_whitelist.Location = New System.Drawing.Point(143, 28)
        Me.txtIP_whitelist.MaxLength = 50
        Me.txtIP_whitelist.Name = "txtIP_whitelist"
        Me.txtIP_whitelist.Size = New System.Drawing.Size(134, 21)
        Me.txtIP_whitelist.TabIndex = 210
        Me.lblIP_whitelist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIP_whitelist.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIP_whitelist.Location = New System.Drawing.Point(3, 25)
        Me.lblIP_whitelist.Name = "lblIP_whitelist"
        Me.lblIP_whitelist.Size = New System.Drawing.Size(134, 25)
        Me.lblIP_whitelist.TabIndex = 209
        Me.lblIP_whitelist.Text = "IP Whitelist"
        Me.lblPush_notice_key.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPush_notice_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblPush_notice_key.Location = New System.Drawing.Point(3, 0)
        Me.lblPush_notice_key.Name = "lblPush_notice_key"
        Me.lblPush_notice_key.Size = New System.Drawing.Size(134, 25)
        Me.lblPush_notice_key.TabIndex = 208
        Me.lblPush_notice_key.Text = "Pushnotice key"
        Me.txtPush_notice_key.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPush_notice_key.Location = New System.Drawing.Point(143, 3)
        Me.txtPush_notice_key.MaxLength = 50
        Me.txtPush_notice_key.Name = "txtPush_notice_key"
        Me.txtPush_notice_key.Size = New System.Drawing.Size(134, 21)
        Me.txtPush_notice_key.TabIndex = 207
        Me.lblValid_until_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValid_until_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblValid_until_header.Location = New System.Drawing.Point(3, 50)
        Me.lblValid_until_header.Name = "lblValid_until_header"
        Me.lblValid_until_header.Size = New System.Drawing.Size(134, 25)
        Me.lblValid_until_header.TabIndex = 211
        Me.lblValid_until_header.Text = "Valid until"
        Me.txtValid_until.AllowDrop = True
        Me.txtValid_until.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValid_until.EditValue = Nothing
        Me.txtValid_until.Location = New System.Drawing.Point(143, 53)
        Me.txtValid_until.Name = "txtValid_until"
        Me.txtValid_until.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtValid_until.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtValid_until.Size = New System.Drawing.Size(134, 20)
        Me.txtValid_until.TabIndex = 212
        Me.tpUser_settings_2.Controls.Add(Me.tlpAdmin_user_settings_2)
        Me.tpUser_settings_2.Location = New System.Drawing.Point(4, 22)
        Me.tpUser_settings_2.Name = "tpUser_settings_2"
        Me.tpUser_settings_2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpUser_settings_2.Size = New System.Drawing.Size(981, 357)
        Me.tpUser_settings_2.TabIndex = 1
        Me.tpUser_settings_2.Text = "tpUser_settings_2"
        Me.tpUser_settings_2.UseVisualStyleBackColor = True
        Me.tlpAdmin_user_settings_2.ColumnCount = 8
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpAdmin_user_settings_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.cbResource_planning, 1, 3)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblResource_planning, 0, 3)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblAdmin_user_web_webuser, 0, 0)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.chkAdmin_user_web_webuser, 1, 0)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.chkAdmin_user_web_only_machine_interface, 1, 1)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblAdmin_user_web_only_machine_interface, 0, 1)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblAdmin_user_web_visible_machines, 0, 2)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblOnly_IA, 0, 4)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.cbOnly_IA, 1, 4)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.lblWidget_template, 0, 5)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.cbWidget_template, 1, 5)
        Me.tlpAdmin_user_settings_2.Controls.Add(Me.ccbeVisibleMachines, 1, 2)
        Me.tlpAdmin_user_settings_2.Location = New System.Drawing.Point(3, 6)
        Me.tlpAdmin_user_settings_2.Name = "tlpAdmin_user_settings_2"
        Me.tlpAdmin_user_settings_2.RowCount = 14
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_2.Size = New System.Drawing.Size(972, 322)
        Me.tlpAdmin_user_settings_2.TabIndex = 0
        Me.cbResource_planning.AutoSize = True
        Me.cbResource_planning.Location = New System.Drawing.Point(187, 78)
        Me.cbResource_planning.Name = "cbResource_planning"
        Me.cbResource_planning.Size = New System.Drawing.Size(15, 14)
        Me.cbResource_planning.TabIndex = 7
        Me.cbResource_planning.UseVisualStyleBackColor = True
        Me.lblResource_planning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResource_planning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblResource_planning.Location = New System.Drawing.Point(3, 75)
        Me.lblResource_planning.Name = "lblResource_planning"
        Me.lblResource_planning.Size = New System.Drawing.Size(178, 25)
        Me.lblResource_planning.TabIndex = 6
        Me.lblResource_planning.Text = "resource planning"
        Me.lblAdmin_user_web_webuser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdmin_user_web_webuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAdmin_user_web_webuser.Location = New System.Drawing.Point(3, 0)
        Me.lblAdmin_user_web_webuser.Name = "lblAdmin_user_web_webuser"
        Me.lblAdmin_user_web_webuser.Size = New System.Drawing.Size(178, 25)
        Me.lblAdmin_user_web_webuser.TabIndex = 0
        Me.lblAdmin_user_web_webuser.Text = "Webuser"
        Me.chkAdmin_user_web_webuser.AutoSize = True
        Me.chkAdmin_user_web_webuser.Location = New System.Drawing.Point(187, 3)
        Me.chkAdmin_user_web_webuser.Name = "chkAdmin_user_web_webuser"
        Me.chkAdmin_user_web_webuser.Size = New System.Drawing.Size(15, 14)
        Me.chkAdmin_user_web_webuser.TabIndex = 1
        Me.chkAdmin_user_web_webuser.UseVisualStyleBackColor = True
        Me.chkAdmin_user_web_only_machine_interface.AutoSize = True
        Me.chkAdmin_user_web_only_machine_interface.Location = New System.Drawing.Point(187, 28)
        Me.chkAdmin_user_web_only_machine_interface.Name = "chkAdmin_user_web_only_machine_interface"
        Me.chkAdmin_user_web_only_machine_interface.Size = New System.Drawing.Size(15, 14)
        Me.chkAdmin_user_web_only_machine_interface.TabIndex = 2
        Me.chkAdmin_user_web_only_machine_interface.UseVisualStyleBackColor = True
        Me.lblAdmin_user_web_only_machine_interface.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdmin_user_web_only_machine_interface.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAdmin_user_web_only_machine_interface.Location = New System.Drawing.Point(3, 25)
        Me.lblAdmin_user_web_only_machine_interface.Name = "lblAdmin_user_web_only_machine_interface"
        Me.lblAdmin_user_web_only_machine_interface.Size = New System.Drawing.Size(178, 25)
        Me.lblAdmin_user_web_only_machine_interface.TabIndex = 3
        Me.lblAdmin_user_web_only_machine_interface.Text = "Only machine interface"
        Me.lblAdmin_user_web_visible_machines.AutoSize = True
        Me.lblAdmin_user_web_visible_machines.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblAdmin_user_web_visible_machines.Location = New System.Drawing.Point(3, 50)
        Me.lblAdmin_user_web_visible_machines.Name = "lblAdmin_user_web_visible_machines"
        Me.lblAdmin_user_web_visible_machines.Size = New System.Drawing.Size(113, 17)
        Me.lblAdmin_user_web_visible_machines.TabIndex = 4
        Me.lblAdmin_user_web_visible_machines.Text = "Visible machines"
        Me.lblOnly_IA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOnly_IA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblOnly_IA.Location = New System.Drawing.Point(3, 100)
        Me.lblOnly_IA.Name = "lblOnly_IA"
        Me.lblOnly_IA.Size = New System.Drawing.Size(178, 25)
        Me.lblOnly_IA.TabIndex = 201
        Me.lblOnly_IA.Text = "Only IA"
        Me.cbOnly_IA.AutoSize = True
        Me.cbOnly_IA.Location = New System.Drawing.Point(187, 103)
        Me.cbOnly_IA.Name = "cbOnly_IA"
        Me.cbOnly_IA.Size = New System.Drawing.Size(15, 14)
        Me.cbOnly_IA.TabIndex = 202
        Me.cbOnly_IA.UseVisualStyleBackColor = True
        Me.lblWidget_template.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWidget_template.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblWidget_template.Location = New System.Drawing.Point(3, 125)
        Me.lblWidget_template.Name = "lblWidget_template"
        Me.lblWidget_template.Size = New System.Drawing.Size(178, 25)
        Me.lblWidget_template.TabIndex = 203
        Me.lblWidget_template.Text = "Widget template"
        Me.cbWidget_template.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbWidget_template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWidget_template.FormattingEnabled = True
        Me.cbWidget_template.Location = New System.Drawing.Point(187, 128)
        Me.cbWidget_template.Name = "cbWidget_template"
        Me.cbWidget_template.Size = New System.Drawing.Size(132, 21)
        Me.cbWidget_template.TabIndex = 204
        Me.ccbeVisibleMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccbeVisibleMachines.EditValue = ""
        Me.ccbeVisibleMachines.Location = New System.Drawing.Point(187, 53)
        Me.ccbeVisibleMachines.Name = "ccbeVisibleMachines"
        Me.ccbeVisibleMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbeVisibleMachines.Properties.SeparatorChar = Global.Microsoft.VisualBasic.ChrW(124)
        Me.ccbeVisibleMachines.Size = New System.Drawing.Size(132, 20)
        Me.ccbeVisibleMachines.TabIndex = 205
        Me.gcUsers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcUsers.Location = New System.Drawing.Point(3, 393)
        Me.gcUsers.MainView = Me.gvUsers
        Me.gcUsers.Name = "gcUsers"
        Me.gcUsers.Size = New System.Drawing.Size(997, 178)
        Me.gcUsers.TabIndex = 190
        Me.gcUsers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUsers})
        Me.gvUsers.GridControl = Me.gcUsers
        Me.gvUsers.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvUsers.Name = "gvUsers"
        Me.gvUsers.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
        Me.gvUsers.OptionsBehavior.Editable = False
        Me.gvUsers.OptionsFind.AlwaysVisible = True
        Me.gvUsers.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvUsers.OptionsLayout.Columns.StoreAppearance = True
        Me.gvUsers.OptionsLayout.StoreAllOptions = True
        Me.gvUsers.OptionsLayout.StoreAppearance = True
        Me.gvUsers.OptionsLayout.StoreFormatRules = True
        Me.gvUsers.OptionsView.ColumnAutoWidth = False
        Me.gvUsers.OptionsView.ShowGroupPanel = False
        Me.gvUsers.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gpbUser_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbUser_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbUser_head.Controls.Add(Me.picUser)
        Me.gpbUser_head.Controls.Add(Me.lblUser_head)
        Me.gpbUser_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbUser_head.Name = "gpbUser_head"
        Me.gpbUser_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbUser_head.TabIndex = 73
        Me.gpbUser_head.TabStop = False
        Me.picUser.Image = CType(resources.GetObject("picUser.Image"), System.Drawing.Image)
        Me.picUser.Location = New System.Drawing.Point(8, 8)
        Me.picUser.Name = "picUser"
        Me.picUser.Size = New System.Drawing.Size(24, 25)
        Me.picUser.TabIndex = 1
        Me.picUser.TabStop = False
        Me.lblUser_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_head.Location = New System.Drawing.Point(34, 10)
        Me.lblUser_head.Name = "lblUser_head"
        Me.lblUser_head.Size = New System.Drawing.Size(460, 20)
        Me.lblUser_head.TabIndex = 0
        Me.lblUser_head.Text = "Define Users"
        Me.tabpMachines.Controls.Add(Me.btnMachine_update)
        Me.tabpMachines.Controls.Add(Me.btnMachine_edit)
        Me.tabpMachines.Controls.Add(Me.btnMachine_delete)
        Me.tabpMachines.Controls.Add(Me.btnMachine_save)
        Me.tabpMachines.Controls.Add(Me.btnMachine_cancel)
        Me.tabpMachines.Controls.Add(Me.gpbMachines)
        Me.tabpMachines.Controls.Add(Me.gpbMachine)
        Me.tabpMachines.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines.Name = "tabpMachines"
        Me.tabpMachines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachines.TabIndex = 12
        Me.tabpMachines.Text = "Machines"
        Me.tabpMachines.UseVisualStyleBackColor = True
        Me.btnMachine_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_update.Location = New System.Drawing.Point(521, 611)
        Me.btnMachine_update.Name = "btnMachine_update"
        Me.btnMachine_update.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_update.TabIndex = 132
        Me.btnMachine_update.Text = "Update"
        Me.btnMachine_update.UseVisualStyleBackColor = True
        Me.btnMachine_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_edit.Location = New System.Drawing.Point(617, 611)
        Me.btnMachine_edit.Name = "btnMachine_edit"
        Me.btnMachine_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_edit.TabIndex = 133
        Me.btnMachine_edit.Text = "Edit"
        Me.btnMachine_edit.UseVisualStyleBackColor = True
        Me.btnMachine_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_delete.Location = New System.Drawing.Point(713, 611)
        Me.btnMachine_delete.Name = "btnMachine_delete"
        Me.btnMachine_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_delete.TabIndex = 131
        Me.btnMachine_delete.Text = "Delete"
        Me.btnMachine_delete.UseVisualStyleBackColor = True
        Me.btnMachine_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_save.Location = New System.Drawing.Point(809, 611)
        Me.btnMachine_save.Name = "btnMachine_save"
        Me.btnMachine_save.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_save.TabIndex = 134
        Me.btnMachine_save.Text = "Save new"
        Me.btnMachine_save.UseVisualStyleBackColor = True
        Me.btnMachine_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_cancel.Location = New System.Drawing.Point(905, 611)
        Me.btnMachine_cancel.Name = "btnMachine_cancel"
        Me.btnMachine_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_cancel.TabIndex = 135
        Me.btnMachine_cancel.Text = "Cancel"
        Me.btnMachine_cancel.UseVisualStyleBackColor = True
        Me.gpbMachines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachines.Controls.Add(Me.gcMachines)
        Me.gpbMachines.Controls.Add(Me.tabMachines_parameters)
        Me.gpbMachines.Location = New System.Drawing.Point(-4, 38)
        Me.gpbMachines.Name = "gpbMachines"
        Me.gpbMachines.Size = New System.Drawing.Size(1003, 567)
        Me.gpbMachines.TabIndex = 87
        Me.gpbMachines.TabStop = False
        Me.gcMachines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcMachines.Location = New System.Drawing.Point(6, 326)
        Me.gcMachines.MainView = Me.gvMachines
        Me.gcMachines.Name = "gcMachines"
        Me.gcMachines.Size = New System.Drawing.Size(991, 235)
        Me.gcMachines.TabIndex = 131
        Me.gcMachines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMachines})
        Me.gvMachines.GridControl = Me.gcMachines
        Me.gvMachines.Name = "gvMachines"
        Me.gvMachines.OptionsBehavior.Editable = False
        Me.gvMachines.OptionsView.ShowGroupPanel = False
        Me.tabMachines_parameters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters1)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters_templates)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters2)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters3)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters4)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters5)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachine_parameters_6)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters_collector1)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters_collector2)
        Me.tabMachines_parameters.Controls.Add(Me.tabpMachines_parameters_collector3)
        Me.tabMachines_parameters.Location = New System.Drawing.Point(6, 12)
        Me.tabMachines_parameters.Name = "tabMachines_parameters"
        Me.tabMachines_parameters.SelectedIndex = 0
        Me.tabMachines_parameters.Size = New System.Drawing.Size(991, 308)
        Me.tabMachines_parameters.TabIndex = 130
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_resource_type)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_resource_type)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle4_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle4_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle3_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle3_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_erp_resource)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_erp_resource)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_cycle_time_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle_time_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_cycle_calculate_method)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle_recalc_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle_calculate_method)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle2_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle2_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_erp_connection_type)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle2_recalc_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle_recalc_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle2_recalc_unit)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_erp_connection_type)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_erp_connected)
        Me.tabpMachines_parameters1.Controls.Add(Me.cbxMachine_erp_connected)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_calendar)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_calendar)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_department)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_zone)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_category)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_department)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_category)
        Me.tabpMachines_parameters1.Controls.Add(Me.cmbMachine_zone)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_machine_id)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_description)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_description)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_machine_id)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_ip_address)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_ip_address)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_cycle_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_cycle_recalc_factor)
        Me.tabpMachines_parameters1.Controls.Add(Me.lblMachine_divide_cycle_time)
        Me.tabpMachines_parameters1.Controls.Add(Me.txtMachine_divide_cycle_time)
        Me.tabpMachines_parameters1.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_parameters1.Name = "tabpMachines_parameters1"
        Me.tabpMachines_parameters1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_parameters1.Size = New System.Drawing.Size(983, 282)
        Me.tabpMachines_parameters1.TabIndex = 0
        Me.tabpMachines_parameters1.Text = "machines parameters 1"
        Me.tabpMachines_parameters1.UseVisualStyleBackColor = True
        Me.lblMachine_resource_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_resource_type.Location = New System.Drawing.Point(6, 34)
        Me.lblMachine_resource_type.Name = "lblMachine_resource_type"
        Me.lblMachine_resource_type.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_resource_type.TabIndex = 269
        Me.lblMachine_resource_type.Text = "resource type"
        Me.cmbMachine_resource_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_resource_type.FormattingEnabled = True
        Me.cmbMachine_resource_type.Location = New System.Drawing.Point(254, 33)
        Me.cmbMachine_resource_type.Name = "cmbMachine_resource_type"
        Me.cmbMachine_resource_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_resource_type.TabIndex = 268
        Me.txtMachine_cycle4_recalc_factor.Location = New System.Drawing.Point(747, 239)
        Me.txtMachine_cycle4_recalc_factor.MaxLength = 50
        Me.txtMachine_cycle4_recalc_factor.Name = "txtMachine_cycle4_recalc_factor"
        Me.txtMachine_cycle4_recalc_factor.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle4_recalc_factor.TabIndex = 20
        Me.lblMachine_cycle4_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle4_recalc_factor.Location = New System.Drawing.Point(504, 240)
        Me.lblMachine_cycle4_recalc_factor.Name = "lblMachine_cycle4_recalc_factor"
        Me.lblMachine_cycle4_recalc_factor.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_cycle4_recalc_factor.TabIndex = 267
        Me.lblMachine_cycle4_recalc_factor.Text = "Cycle4 recalc factor"
        Me.txtMachine_cycle3_recalc_factor.Location = New System.Drawing.Point(747, 212)
        Me.txtMachine_cycle3_recalc_factor.MaxLength = 50
        Me.txtMachine_cycle3_recalc_factor.Name = "txtMachine_cycle3_recalc_factor"
        Me.txtMachine_cycle3_recalc_factor.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle3_recalc_factor.TabIndex = 19
        Me.lblMachine_cycle3_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle3_recalc_factor.Location = New System.Drawing.Point(504, 213)
        Me.lblMachine_cycle3_recalc_factor.Name = "lblMachine_cycle3_recalc_factor"
        Me.lblMachine_cycle3_recalc_factor.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_cycle3_recalc_factor.TabIndex = 265
        Me.lblMachine_cycle3_recalc_factor.Text = "Cycle3 recalc factor"
        Me.txtMachine_erp_resource.Location = New System.Drawing.Point(747, 54)
        Me.txtMachine_erp_resource.MaxLength = 10000
        Me.txtMachine_erp_resource.Name = "txtMachine_erp_resource"
        Me.txtMachine_erp_resource.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_erp_resource.TabIndex = 13
        Me.lblMachine_erp_resource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_erp_resource.Location = New System.Drawing.Point(504, 55)
        Me.lblMachine_erp_resource.Name = "lblMachine_erp_resource"
        Me.lblMachine_erp_resource.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_erp_resource.TabIndex = 251
        Me.lblMachine_erp_resource.Text = "Erp resource"
        Me.cmbMachine_cycle_time_unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_cycle_time_unit.FormattingEnabled = True
        Me.cmbMachine_cycle_time_unit.Location = New System.Drawing.Point(253, 246)
        Me.cmbMachine_cycle_time_unit.Name = "cmbMachine_cycle_time_unit"
        Me.cmbMachine_cycle_time_unit.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_cycle_time_unit.TabIndex = 10
        Me.lblMachine_cycle_time_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle_time_unit.Location = New System.Drawing.Point(9, 247)
        Me.lblMachine_cycle_time_unit.Name = "lblMachine_cycle_time_unit"
        Me.lblMachine_cycle_time_unit.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_cycle_time_unit.TabIndex = 249
        Me.lblMachine_cycle_time_unit.Text = "Cycle time unit"
        Me.cmbMachine_cycle_calculate_method.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_cycle_calculate_method.FormattingEnabled = True
        Me.cmbMachine_cycle_calculate_method.Location = New System.Drawing.Point(747, 80)
        Me.cmbMachine_cycle_calculate_method.Name = "cmbMachine_cycle_calculate_method"
        Me.cmbMachine_cycle_calculate_method.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_cycle_calculate_method.TabIndex = 14
        Me.txtMachine_cycle_recalc_unit.Location = New System.Drawing.Point(747, 107)
        Me.txtMachine_cycle_recalc_unit.MaxLength = 50
        Me.txtMachine_cycle_recalc_unit.Name = "txtMachine_cycle_recalc_unit"
        Me.txtMachine_cycle_recalc_unit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle_recalc_unit.TabIndex = 15
        Me.lblMachine_cycle_calculate_method.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle_calculate_method.Location = New System.Drawing.Point(503, 81)
        Me.lblMachine_cycle_calculate_method.Name = "lblMachine_cycle_calculate_method"
        Me.lblMachine_cycle_calculate_method.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_cycle_calculate_method.TabIndex = 247
        Me.lblMachine_cycle_calculate_method.Text = "Cycle calculate method"
        Me.txtMachine_cycle2_recalc_factor.Location = New System.Drawing.Point(747, 185)
        Me.txtMachine_cycle2_recalc_factor.MaxLength = 20
        Me.txtMachine_cycle2_recalc_factor.Name = "txtMachine_cycle2_recalc_factor"
        Me.txtMachine_cycle2_recalc_factor.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle2_recalc_factor.TabIndex = 18
        Me.lblMachine_cycle2_recalc_factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle2_recalc_factor.Location = New System.Drawing.Point(503, 186)
        Me.lblMachine_cycle2_recalc_factor.Name = "lblMachine_cycle2_recalc_factor"
        Me.lblMachine_cycle2_recalc_factor.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_cycle2_recalc_factor.TabIndex = 199
        Me.lblMachine_cycle2_recalc_factor.Text = "Cycle2 recalc factor"
        Me.cmbMachine_erp_connection_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_erp_connection_type.FormattingEnabled = True
        Me.cmbMachine_erp_connection_type.Location = New System.Drawing.Point(747, 27)
        Me.cmbMachine_erp_connection_type.Name = "cmbMachine_erp_connection_type"
        Me.cmbMachine_erp_connection_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_erp_connection_type.TabIndex = 12
        Me.txtMachine_cycle2_recalc_unit.Location = New System.Drawing.Point(747, 159)
        Me.txtMachine_cycle2_recalc_unit.MaxLength = 50
        Me.txtMachine_cycle2_recalc_unit.Name = "txtMachine_cycle2_recalc_unit"
        Me.txtMachine_cycle2_recalc_unit.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_cycle2_recalc_unit.TabIndex = 17
        Me.lblMachine_cycle_recalc_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle_recalc_unit.Location = New System.Drawing.Point(503, 108)
        Me.lblMachine_cycle_recalc_unit.Name = "lblMachine_cycle_recalc_unit"
        Me.lblMachine_cycle_recalc_unit.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_cycle_recalc_unit.TabIndex = 179
        Me.lblMachine_cycle_recalc_unit.Text = "Cycle recalc unit"
        Me.lblMachine_cycle2_recalc_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_cycle2_recalc_unit.Location = New System.Drawing.Point(503, 160)
        Me.lblMachine_cycle2_recalc_unit.Name = "lblMachine_cycle2_recalc_unit"
        Me.lblMachine_cycle2_recalc_unit.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_cycle2_recalc_unit.TabIndex = 200
        Me.lblMachine_cycle2_recalc_unit.Text = "Cycle2 recalc unit"
        Me.lblMachine_erp_connection_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_erp_connection_type.Location = New System.Drawing.Point(503, 28)
        Me.lblMachine_erp_connection_type.Name = "lblMachine_erp_connection_type"
        Me.lblMachine_erp_connection_type.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_erp_connection_type.TabIndex = 243
        Me.lblMachine_erp_connection_type.Text = "Erp connection type"
        Me.lblMachine_erp_connected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_erp_connected.Location = New System.Drawing.Point(503, 5)
        Me.lblMachine_erp_connected.Name = "lblMachine_erp_connected"
        Me.lblMachine_erp_connected.Size = New System.Drawing.Size(238, 19)
        Me.lblMachine_erp_connected.TabIndex = 241
        Me.lblMachine_erp_connected.Text = "Erp connected"
        Me.cbxMachine_erp_connected.AutoSize = True
        Me.cbxMachine_erp_connected.Location = New System.Drawing.Point(747, 7)
        Me.cbxMachine_erp_connected.Name = "cbxMachine_erp_connected"
        Me.cbxMachine_erp_connected.Size = New System.Drawing.Size(15, 14)
        Me.cbxMachine_erp_connected.TabIndex = 11
        Me.cbxMachine_erp_connected.UseVisualStyleBackColor = True
        Me.lblMachine_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_calendar.Location = New System.Drawing.Point(7, 194)
        Me.lblMachine_calendar.Name = "lblMachine_calendar"
        Me.lblMachine_calendar.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_calendar.TabIndex = 230
        Me.lblMachine_calendar.Text = "Calendar"
        Me.cmbMachine_calendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_calendar.FormattingEnabled = True
        Me.cmbMachine_calendar.Location = New System.Drawing.Point(253, 193)
        Me.cmbMachine_calendar.Name = "cmbMachine_calendar"
        Me.cmbMachine_calendar.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_calendar.TabIndex = 7
        Me.lblMachine_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_department.Location = New System.Drawing.Point(6, 87)
        Me.lblMachine_department.Name = "lblMachine_department"
        Me.lblMachine_department.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_department.TabIndex = 226
        Me.lblMachine_department.Text = "Department *"
        Me.lblMachine_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_zone.Location = New System.Drawing.Point(6, 142)
        Me.lblMachine_zone.Name = "lblMachine_zone"
        Me.lblMachine_zone.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_zone.TabIndex = 227
        Me.lblMachine_zone.Text = "Zone"
        Me.lblMachine_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_category.Location = New System.Drawing.Point(6, 114)
        Me.lblMachine_category.Name = "lblMachine_category"
        Me.lblMachine_category.Size = New System.Drawing.Size(209, 19)
        Me.lblMachine_category.TabIndex = 228
        Me.lblMachine_category.Text = "Category"
        Me.cmbMachine_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_department.FormattingEnabled = True
        Me.cmbMachine_department.Location = New System.Drawing.Point(254, 86)
        Me.cmbMachine_department.Name = "cmbMachine_department"
        Me.cmbMachine_department.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_department.TabIndex = 3
        Me.cmbMachine_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_category.FormattingEnabled = True
        Me.cmbMachine_category.Location = New System.Drawing.Point(254, 113)
        Me.cmbMachine_category.Name = "cmbMachine_category"
        Me.cmbMachine_category.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_category.TabIndex = 4
        Me.cmbMachine_zone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_zone.FormattingEnabled = True
        Me.cmbMachine_zone.Location = New System.Drawing.Point(254, 140)
        Me.cmbMachine_zone.Name = "cmbMachine_zone"
        Me.cmbMachine_zone.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_zone.TabIndex = 5
        Me.lblMachine_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_machine_id.Location = New System.Drawing.Point(7, 7)
        Me.lblMachine_machine_id.Name = "lblMachine_machine_id"
        Me.lblMachine_machine_id.Size = New System.Drawing.Size(105, 19)
        Me.lblMachine_machine_id.TabIndex = 86
        Me.lblMachine_machine_id.Text = "Machine id *"
        Me.txtMachine_description.Location = New System.Drawing.Point(253, 60)
        Me.txtMachine_description.MaxLength = 50
        Me.txtMachine_description.Name = "txtMachine_description"
        Me.txtMachine_description.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_description.TabIndex = 2
        Me.lblMachine_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_description.Location = New System.Drawing.Point(6, 61)
        Me.lblMachine_description.Name = "lblMachine_description"
        Me.lblMachine_description.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_description.TabIndex = 116
        Me.lblMachine_description.Text = "Description *"
        Me.txtMachine_machine_id.Location = New System.Drawing.Point(253, 6)
        Me.txtMachine_machine_id.MaxLength = 6
        Me.txtMachine_machine_id.Name = "txtMachine_machine_id"
        Me.txtMachine_machine_id.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_machine_id.TabIndex = 1
        Me.txtMachine_ip_address.Location = New System.Drawing.Point(254, 167)
        Me.txtMachine_ip_address.MaxLength = 50
        Me.txtMachine_ip_address.Name = "txtMachine_ip_address"
        Me.txtMachine_ip_address.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_ip_address.TabIndex = 6
        Me.lblMachine_ip_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_ip_address.Location = New System.Drawing.Point(6, 168)
        Me.lblMachine_ip_address.Name = "lblMachine_ip_address"
        Me.lblMachine_ip_address.Size = New System.Drawing.Size(183, 19)
        Me.lblMachine_ip_address.TabIndex = 204
        Me.lblMachine_ip_address.Text = "IP address"
        Me.txtMachine_cycle_recalc_factor.Location = New System.Drawing.Point(747, 133)
        Me.txtMachine_cycle_recalc_factor.MaxLength = 20
    End Sub
End Class
