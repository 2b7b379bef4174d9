Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblMachine_s_order_ready_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_order_ready_min.Location = New System.Drawing.Point(578, 45)
        Me.lblMachine_s_order_ready_min.Name = "lblMachine_s_order_ready_min"
        Me.lblMachine_s_order_ready_min.Size = New System.Drawing.Size(166, 19)
        Me.lblMachine_s_order_ready_min.TabIndex = 164
        Me.lblMachine_s_order_ready_min.Text = "Tid kvar för larm"
        '
        'cmbMachine_s_order_ready_pager_id
        '
        Me.cmbMachine_s_order_ready_pager_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_order_ready_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMachine_s_order_ready_pager_id.FormattingEnabled = True
        Me.cmbMachine_s_order_ready_pager_id.Location = New System.Drawing.Point(435, 45)
        Me.cmbMachine_s_order_ready_pager_id.Name = "cmbMachine_s_order_ready_pager_id"
        Me.cmbMachine_s_order_ready_pager_id.Size = New System.Drawing.Size(139, 21)
        Me.cmbMachine_s_order_ready_pager_id.TabIndex = 605
        '
        'cmbMachine_s_order_ready_pager_group
        '
        Me.cmbMachine_s_order_ready_pager_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_order_ready_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMachine_s_order_ready_pager_group.FormattingEnabled = True
        Me.cmbMachine_s_order_ready_pager_group.Location = New System.Drawing.Point(167, 45)
        Me.cmbMachine_s_order_ready_pager_group.Name = "cmbMachine_s_order_ready_pager_group"
        Me.cmbMachine_s_order_ready_pager_group.Size = New System.Drawing.Size(118, 21)
        Me.cmbMachine_s_order_ready_pager_group.TabIndex = 604
        '
        'lblMachine_s_order_ready_pager_id
        '
        Me.lblMachine_s_order_ready_pager_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_order_ready_pager_id.Location = New System.Drawing.Point(291, 45)
        Me.lblMachine_s_order_ready_pager_id.Name = "lblMachine_s_order_ready_pager_id"
        Me.lblMachine_s_order_ready_pager_id.Size = New System.Drawing.Size(138, 19)
        Me.lblMachine_s_order_ready_pager_id.TabIndex = 12
        Me.lblMachine_s_order_ready_pager_id.Text = "Pager id"
        '
        'lblMachine_s_order_ready_pager_group
        '
        Me.lblMachine_s_order_ready_pager_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_order_ready_pager_group.Location = New System.Drawing.Point(12, 45)
        Me.lblMachine_s_order_ready_pager_group.Name = "lblMachine_s_order_ready_pager_group"
        Me.lblMachine_s_order_ready_pager_group.Size = New System.Drawing.Size(149, 19)
        Me.lblMachine_s_order_ready_pager_group.TabIndex = 8
        Me.lblMachine_s_order_ready_pager_group.Text = "Pager group"
        '
        'txtMachine_s_order_ready_email
        '
        Me.txtMachine_s_order_ready_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_order_ready_email.Location = New System.Drawing.Point(581, 21)
        Me.txtMachine_s_order_ready_email.Name = "txtMachine_s_order_ready_email"
        Me.txtMachine_s_order_ready_email.Size = New System.Drawing.Size(196, 20)
        Me.txtMachine_s_order_ready_email.TabIndex = 603
        '
        'lblMachine_s_order_ready_email
        '
        Me.lblMachine_s_order_ready_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_order_ready_email.Location = New System.Drawing.Point(446, 21)
        Me.lblMachine_s_order_ready_email.Name = "lblMachine_s_order_ready_email"
        Me.lblMachine_s_order_ready_email.Size = New System.Drawing.Size(177, 19)
        Me.lblMachine_s_order_ready_email.TabIndex = 6
        Me.lblMachine_s_order_ready_email.Text = "Email"
        '
        'txtMachine_s_order_ready_sms
        '
        Me.txtMachine_s_order_ready_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_order_ready_sms.Location = New System.Drawing.Point(285, 21)
        Me.txtMachine_s_order_ready_sms.Name = "txtMachine_s_order_ready_sms"
        Me.txtMachine_s_order_ready_sms.Size = New System.Drawing.Size(152, 20)
        Me.txtMachine_s_order_ready_sms.TabIndex = 602
        '
        'lblMachine_s_order_ready_sms
        '
        Me.lblMachine_s_order_ready_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_order_ready_sms.Location = New System.Drawing.Point(167, 21)
        Me.lblMachine_s_order_ready_sms.Name = "lblMachine_s_order_ready_sms"
        Me.lblMachine_s_order_ready_sms.Size = New System.Drawing.Size(149, 19)
        Me.lblMachine_s_order_ready_sms.TabIndex = 4
        Me.lblMachine_s_order_ready_sms.Text = "Sms"
        '
        'cbxMachine_s_order_ready_on_off
        '
        Me.cbxMachine_s_order_ready_on_off.AutoSize = True
        Me.cbxMachine_s_order_ready_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_order_ready_on_off.Location = New System.Drawing.Point(16, 21)
        Me.cbxMachine_s_order_ready_on_off.Name = "cbxMachine_s_order_ready_on_off"
        Me.cbxMachine_s_order_ready_on_off.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_order_ready_on_off.TabIndex = 601
        Me.cbxMachine_s_order_ready_on_off.Text = "on/off"
        Me.cbxMachine_s_order_ready_on_off.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_machine_block
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_machine_block, 2)
        Me.gpbMachine_s_machine_block.Controls.Add(Me.cbxMachine_e_block)
        Me.gpbMachine_s_machine_block.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_machine_block.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_machine_block.Location = New System.Drawing.Point(551, 3)
        Me.gpbMachine_s_machine_block.Name = "gpbMachine_s_machine_block"
        Me.gpbMachine_s_machine_block.Size = New System.Drawing.Size(272, 39)
        Me.gpbMachine_s_machine_block.TabIndex = 300
        Me.gpbMachine_s_machine_block.TabStop = False
        Me.gpbMachine_s_machine_block.Text = "Machine block"
        '
        'cbxMachine_e_block
        '
        Me.cbxMachine_e_block.AutoSize = True
        Me.cbxMachine_e_block.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_e_block.Location = New System.Drawing.Point(20, 19)
        Me.cbxMachine_e_block.Name = "cbxMachine_e_block"
        Me.cbxMachine_e_block.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_e_block.TabIndex = 301
        Me.cbxMachine_e_block.Text = "on/off"
        Me.cbxMachine_e_block.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_alarm_email
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_alarm_email, 3)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.dtpMachine_s_email_starttime)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.dtpMachine_s_email_startdate)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.lblMachine_s_email_start_date)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.txtMachine_s_email2)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.lblMachine_s_email2)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.txtMachine_s_email1)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.lblMachine_s_email1)
        Me.gpbMachine_s_alarm_email.Controls.Add(Me.cbxMachine_s_alarm_email)
        Me.gpbMachine_s_alarm_email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_alarm_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_alarm_email.Location = New System.Drawing.Point(3, 48)
        Me.gpbMachine_s_alarm_email.Name = "gpbMachine_s_alarm_email"
        Me.gpbMachine_s_alarm_email.Size = New System.Drawing.Size(405, 94)
        Me.gpbMachine_s_alarm_email.TabIndex = 400
        Me.gpbMachine_s_alarm_email.TabStop = False
        Me.gpbMachine_s_alarm_email.Text = "Alarm by email"
        '
        'dtpMachine_s_email_starttime
        '
        Me.dtpMachine_s_email_starttime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMachine_s_email_starttime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpMachine_s_email_starttime.Location = New System.Drawing.Point(265, 21)
        Me.dtpMachine_s_email_starttime.Name = "dtpMachine_s_email_starttime"
        Me.dtpMachine_s_email_starttime.ShowUpDown = True
        Me.dtpMachine_s_email_starttime.Size = New System.Drawing.Size(85, 20)
        Me.dtpMachine_s_email_starttime.TabIndex = 403
        '
        'dtpMachine_s_email_startdate
        '
        Me.dtpMachine_s_email_startdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMachine_s_email_startdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMachine_s_email_startdate.Location = New System.Drawing.Point(183, 21)
        Me.dtpMachine_s_email_startdate.Name = "dtpMachine_s_email_startdate"
        Me.dtpMachine_s_email_startdate.Size = New System.Drawing.Size(85, 20)
        Me.dtpMachine_s_email_startdate.TabIndex = 402
        '
        'lblMachine_s_email_start_date
        '
        Me.lblMachine_s_email_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_email_start_date.Location = New System.Drawing.Point(80, 22)
        Me.lblMachine_s_email_start_date.Name = "lblMachine_s_email_start_date"
        Me.lblMachine_s_email_start_date.Size = New System.Drawing.Size(97, 19)
        Me.lblMachine_s_email_start_date.TabIndex = 8
        Me.lblMachine_s_email_start_date.Text = "Startdate"
        '
        'txtMachine_s_email2
        '
        Me.txtMachine_s_email2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_email2.Location = New System.Drawing.Point(183, 68)
        Me.txtMachine_s_email2.Name = "txtMachine_s_email2"
        Me.txtMachine_s_email2.Size = New System.Drawing.Size(167, 20)
        Me.txtMachine_s_email2.TabIndex = 405
        '
        'lblMachine_s_email2
        '
        Me.lblMachine_s_email2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_email2.Location = New System.Drawing.Point(8, 69)
        Me.lblMachine_s_email2.Name = "lblMachine_s_email2"
        Me.lblMachine_s_email2.Size = New System.Drawing.Size(134, 19)
        Me.lblMachine_s_email2.TabIndex = 6
        Me.lblMachine_s_email2.Text = "Email 2"
        '
        'txtMachine_s_email1
        '
        Me.txtMachine_s_email1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_email1.Location = New System.Drawing.Point(183, 44)
        Me.txtMachine_s_email1.Name = "txtMachine_s_email1"
        Me.txtMachine_s_email1.Size = New System.Drawing.Size(167, 20)
        Me.txtMachine_s_email1.TabIndex = 404
        '
        'lblMachine_s_email1
        '
        Me.lblMachine_s_email1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_email1.Location = New System.Drawing.Point(8, 45)
        Me.lblMachine_s_email1.Name = "lblMachine_s_email1"
        Me.lblMachine_s_email1.Size = New System.Drawing.Size(134, 19)
        Me.lblMachine_s_email1.TabIndex = 4
        Me.lblMachine_s_email1.Text = "Email 1"
        '
        'cbxMachine_s_alarm_email
        '
        Me.cbxMachine_s_alarm_email.AutoSize = True
        Me.cbxMachine_s_alarm_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_alarm_email.Location = New System.Drawing.Point(16, 21)
        Me.cbxMachine_s_alarm_email.Name = "cbxMachine_s_alarm_email"
        Me.cbxMachine_s_alarm_email.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_alarm_email.TabIndex = 401
        Me.cbxMachine_s_alarm_email.Text = "on/off"
        Me.cbxMachine_s_alarm_email.UseVisualStyleBackColor = True
        '
        'gpbMachine_s_alarm_sms
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpbMachine_s_alarm_sms, 3)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.dtpMachine_s_sms_starttime)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.dtpMachine_s_sms_startdate)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.lblMachine_e_sms_startdate)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.txtMachine_s_sms)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.lblMachine_s_sms)
        Me.gpbMachine_s_alarm_sms.Controls.Add(Me.cbxMachine_s_alarm_sms)
        Me.gpbMachine_s_alarm_sms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbMachine_s_alarm_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_alarm_sms.Location = New System.Drawing.Point(414, 48)
        Me.gpbMachine_s_alarm_sms.Name = "gpbMachine_s_alarm_sms"
        Me.gpbMachine_s_alarm_sms.Size = New System.Drawing.Size(409, 94)
        Me.gpbMachine_s_alarm_sms.TabIndex = 500
        Me.gpbMachine_s_alarm_sms.TabStop = False
        Me.gpbMachine_s_alarm_sms.Text = "Alarm by sms"
        '
        'dtpMachine_s_sms_starttime
        '
        Me.dtpMachine_s_sms_starttime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMachine_s_sms_starttime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpMachine_s_sms_starttime.Location = New System.Drawing.Point(281, 18)
        Me.dtpMachine_s_sms_starttime.Name = "dtpMachine_s_sms_starttime"
        Me.dtpMachine_s_sms_starttime.ShowUpDown = True
        Me.dtpMachine_s_sms_starttime.Size = New System.Drawing.Size(85, 20)
        Me.dtpMachine_s_sms_starttime.TabIndex = 503
        '
        'dtpMachine_s_sms_startdate
        '
        Me.dtpMachine_s_sms_startdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMachine_s_sms_startdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMachine_s_sms_startdate.Location = New System.Drawing.Point(196, 18)
        Me.dtpMachine_s_sms_startdate.Name = "dtpMachine_s_sms_startdate"
        Me.dtpMachine_s_sms_startdate.Size = New System.Drawing.Size(85, 20)
        Me.dtpMachine_s_sms_startdate.TabIndex = 502
        '
        'lblMachine_e_sms_startdate
        '
        Me.lblMachine_e_sms_startdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_e_sms_startdate.Location = New System.Drawing.Point(83, 19)
        Me.lblMachine_e_sms_startdate.Name = "lblMachine_e_sms_startdate"
        Me.lblMachine_e_sms_startdate.Size = New System.Drawing.Size(114, 19)
        Me.lblMachine_e_sms_startdate.TabIndex = 8
        Me.lblMachine_e_sms_startdate.Text = "Startdate"
        '
        'txtMachine_s_sms
        '
        Me.txtMachine_s_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachine_s_sms.Location = New System.Drawing.Point(196, 42)
        Me.txtMachine_s_sms.Name = "txtMachine_s_sms"
        Me.txtMachine_s_sms.Size = New System.Drawing.Size(170, 20)
        Me.txtMachine_s_sms.TabIndex = 504
        '
        'lblMachine_s_sms
        '
        Me.lblMachine_s_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_sms.Location = New System.Drawing.Point(16, 43)
        Me.lblMachine_s_sms.Name = "lblMachine_s_sms"
        Me.lblMachine_s_sms.Size = New System.Drawing.Size(133, 19)
        Me.lblMachine_s_sms.TabIndex = 4
        Me.lblMachine_s_sms.Text = "Sms"
        '
        'cbxMachine_s_alarm_sms
        '
        Me.cbxMachine_s_alarm_sms.AutoSize = True
        Me.cbxMachine_s_alarm_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxMachine_s_alarm_sms.Location = New System.Drawing.Point(22, 21)
        Me.cbxMachine_s_alarm_sms.Name = "cbxMachine_s_alarm_sms"
        Me.cbxMachine_s_alarm_sms.Size = New System.Drawing.Size(55, 17)
        Me.cbxMachine_s_alarm_sms.TabIndex = 501
        Me.cbxMachine_s_alarm_sms.Text = "on/off"
        Me.cbxMachine_s_alarm_sms.UseVisualStyleBackColor = True
        '
        'gbxMachine_settings_escalation
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gbxMachine_settings_escalation, 6)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_level3_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_level2_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_level1_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_escalation_level3_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_escalation_level2_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.lblMachine_setting_escalation_level1_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.cmbMachine_settings_level3_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.cmbMachine_settings_level2_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.cmbMachine_settings_level1_message_group)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.nudMachine_setting_escalation_level3_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.nudMachine_setting_escalation_level2_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.nudMachine_setting_escalation_level1_minutes)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.cbxMachine_settings_mail_on_deescalation)
        Me.gbxMachine_settings_escalation.Controls.Add(Me.cbxMachine_setting_use_escalation)
        Me.gbxMachine_settings_escalation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxMachine_settings_escalation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gbxMachine_settings_escalation.Location = New System.Drawing.Point(3, 276)
        Me.gbxMachine_settings_escalation.Name = "gbxMachine_settings_escalation"
        Me.gbxMachine_settings_escalation.Size = New System.Drawing.Size(820, 92)
        Me.gbxMachine_settings_escalation.TabIndex = 800
        Me.gbxMachine_settings_escalation.TabStop = False
        Me.gbxMachine_settings_escalation.Text = "Escalation"
        '
        'lblMachine_setting_level3_message_group
        '
        Me.lblMachine_setting_level3_message_group.AutoSize = True
        Me.lblMachine_setting_level3_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_level3_message_group.Location = New System.Drawing.Point(441, 66)
        Me.lblMachine_setting_level3_message_group.Name = "lblMachine_setting_level3_message_group"
        Me.lblMachine_setting_level3_message_group.Size = New System.Drawing.Size(120, 13)
        Me.lblMachine_setting_level3_message_group.TabIndex = 13
        Me.lblMachine_setting_level3_message_group.Text = "Level 3 Message Group"
        '
        'lblMachine_setting_level2_message_group
        '
        Me.lblMachine_setting_level2_message_group.AutoSize = True
        Me.lblMachine_setting_level2_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_level2_message_group.Location = New System.Drawing.Point(440, 45)
        Me.lblMachine_setting_level2_message_group.Name = "lblMachine_setting_level2_message_group"
        Me.lblMachine_setting_level2_message_group.Size = New System.Drawing.Size(120, 13)
        Me.lblMachine_setting_level2_message_group.TabIndex = 12
        Me.lblMachine_setting_level2_message_group.Text = "Level 2 Message Group"
        '
        'lblMachine_setting_level1_message_group
        '
        Me.lblMachine_setting_level1_message_group.AutoSize = True
        Me.lblMachine_setting_level1_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_level1_message_group.Location = New System.Drawing.Point(440, 21)
        Me.lblMachine_setting_level1_message_group.Name = "lblMachine_setting_level1_message_group"
        Me.lblMachine_setting_level1_message_group.Size = New System.Drawing.Size(120, 13)
        Me.lblMachine_setting_level1_message_group.TabIndex = 11
        Me.lblMachine_setting_level1_message_group.Text = "Level 1 Message Group"
        '
        'lblMachine_setting_escalation_level3_minutes
        '
        Me.lblMachine_setting_escalation_level3_minutes.AutoSize = True
        Me.lblMachine_setting_escalation_level3_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_escalation_level3_minutes.Location = New System.Drawing.Point(164, 66)
        Me.lblMachine_setting_escalation_level3_minutes.Name = "lblMachine_setting_escalation_level3_minutes"
        Me.lblMachine_setting_escalation_level3_minutes.Size = New System.Drawing.Size(147, 13)
        Me.lblMachine_setting_escalation_level3_minutes.TabIndex = 10
        Me.lblMachine_setting_escalation_level3_minutes.Text = "Level 3 Escalation delay (min)"
        '
        'lblMachine_setting_escalation_level2_minutes
        '
        Me.lblMachine_setting_escalation_level2_minutes.AutoSize = True
        Me.lblMachine_setting_escalation_level2_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_escalation_level2_minutes.Location = New System.Drawing.Point(164, 43)
        Me.lblMachine_setting_escalation_level2_minutes.Name = "lblMachine_setting_escalation_level2_minutes"
        Me.lblMachine_setting_escalation_level2_minutes.Size = New System.Drawing.Size(147, 13)
        Me.lblMachine_setting_escalation_level2_minutes.TabIndex = 9
        Me.lblMachine_setting_escalation_level2_minutes.Text = "Level 2 Escalation delay (min)"
        '
        'lblMachine_setting_escalation_level1_minutes
        '
        Me.lblMachine_setting_escalation_level1_minutes.AutoSize = True
        Me.lblMachine_setting_escalation_level1_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_setting_escalation_level1_minutes.Location = New System.Drawing.Point(164, 21)
        Me.lblMachine_setting_escalation_level1_minutes.Name = "lblMachine_setting_escalation_level1_minutes"
        Me.lblMachine_setting_escalation_level1_minutes.Size = New System.Drawing.Size(147, 13)
        Me.lblMachine_setting_escalation_level1_minutes.TabIndex = 8
        Me.lblMachine_setting_escalation_level1_minutes.Text = "Level 1 Escalation delay (min)"
        '
        'cmbMachine_settings_level3_message_group
        '
        Me.cmbMachine_settings_level3_message_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_settings_level3_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_settings_level3_message_group.FormattingEnabled = True
        Me.cmbMachine_settings_level3_message_group.Location = New System.Drawing.Point(597, 63)
        Me.cmbMachine_settings_level3_message_group.Name = "cmbMachine_settings_level3_message_group"
        Me.cmbMachine_settings_level3_message_group.Size = New System.Drawing.Size(180, 21)
        Me.cmbMachine_settings_level3_message_group.TabIndex = 809
        '
        'cmbMachine_settings_level2_message_group
        '
        Me.cmbMachine_settings_level2_message_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_settings_level2_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_settings_level2_message_group.FormattingEnabled = True
        Me.cmbMachine_settings_level2_message_group.Location = New System.Drawing.Point(597, 40)
        Me.cmbMachine_settings_level2_message_group.Name = "cmbMachine_settings_level2_message_group"
        Me.cmbMachine_settings_level2_message_group.Size = New System.Drawing.Size(180, 21)
        Me.cmbMachine_settings_level2_message_group.TabIndex = 806
        '
        'cmbMachine_settings_level1_message_group
        '
        Me.cmbMachine_settings_level1_message_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_settings_level1_message_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_settings_level1_message_group.FormattingEnabled = True
        Me.cmbMachine_settings_level1_message_group.Location = New System.Drawing.Point(597, 18)
        Me.cmbMachine_settings_level1_message_group.Name = "cmbMachine_settings_level1_message_group"
        Me.cmbMachine_settings_level1_message_group.Size = New System.Drawing.Size(180, 21)
        Me.cmbMachine_settings_level1_message_group.TabIndex = 803
        '
        'nudMachine_setting_escalation_level3_minutes
        '
        Me.nudMachine_setting_escalation_level3_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nudMachine_setting_escalation_level3_minutes.Location = New System.Drawing.Point(342, 64)
        Me.nudMachine_setting_escalation_level3_minutes.Name = "nudMachine_setting_escalation_level3_minutes"
        Me.nudMachine_setting_escalation_level3_minutes.Size = New System.Drawing.Size(92, 20)
        Me.nudMachine_setting_escalation_level3_minutes.TabIndex = 807
        '
        'nudMachine_setting_escalation_level2_minutes
        '
        Me.nudMachine_setting_escalation_level2_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nudMachine_setting_escalation_level2_minutes.Location = New System.Drawing.Point(342, 41)
        Me.nudMachine_setting_escalation_level2_minutes.Name = "nudMachine_setting_escalation_level2_minutes"
        Me.nudMachine_setting_escalation_level2_minutes.Size = New System.Drawing.Size(92, 20)
        Me.nudMachine_setting_escalation_level2_minutes.TabIndex = 805
        '
        'nudMachine_setting_escalation_level1_minutes
        '
        Me.nudMachine_setting_escalation_level1_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nudMachine_setting_escalation_level1_minutes.Location = New System.Drawing.Point(342, 18)
        Me.nudMachine_setting_escalation_level1_minutes.Name = "nudMachine_setting_escalation_level1_minutes"
        Me.nudMachine_setting_escalation_level1_minutes.Size = New System.Drawing.Size(92, 20)
        Me.nudMachine_setting_escalation_level1_minutes.TabIndex = 802
        '
        'cbxMachine_settings_mail_on_deescalation
        '
        Me.cbxMachine_settings_mail_on_deescalation.AutoSize = True
        Me.cbxMachine_settings_mail_on_deescalation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbxMachine_settings_mail_on_deescalation.Location = New System.Drawing.Point(16, 44)
        Me.cbxMachine_settings_mail_on_deescalation.Name = "cbxMachine_settings_mail_on_deescalation"
        Me.cbxMachine_settings_mail_on_deescalation.Size = New System.Drawing.Size(126, 17)
        Me.cbxMachine_settings_mail_on_deescalation.TabIndex = 804
        Me.cbxMachine_settings_mail_on_deescalation.Text = "Mail on de escalation"
        Me.cbxMachine_settings_mail_on_deescalation.UseVisualStyleBackColor = True
        '
        'cbxMachine_setting_use_escalation
        '
        Me.cbxMachine_setting_use_escalation.AutoSize = True
        Me.cbxMachine_setting_use_escalation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cbxMachine_setting_use_escalation.Location = New System.Drawing.Point(16, 21)
        Me.cbxMachine_setting_use_escalation.Name = "cbxMachine_setting_use_escalation"
        Me.cbxMachine_setting_use_escalation.Size = New System.Drawing.Size(97, 17)
        Me.cbxMachine_setting_use_escalation.TabIndex = 801
        Me.cbxMachine_setting_use_escalation.Text = "Use Escalation"
        Me.cbxMachine_setting_use_escalation.UseVisualStyleBackColor = True
        '
        'gbxMachine_calendar
        '
        Me.gbxMachine_calendar.Controls.Add(Me.btnMachine_calendar_change)
        Me.gbxMachine_calendar.Controls.Add(Me.cmbMachine_calendar)
        Me.gbxMachine_calendar.Controls.Add(Me.lblMachine_calendar)
        Me.gbxMachine_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gbxMachine_calendar.Location = New System.Drawing.Point(167, 449)
        Me.gbxMachine_calendar.Name = "gbxMachine_calendar"
        Me.gbxMachine_calendar.Size = New System.Drawing.Size(827, 50)
        Me.gbxMachine_calendar.TabIndex = 1000
        Me.gbxMachine_calendar.TabStop = False
        Me.gbxMachine_calendar.Text = "Calendar"
        '
        'btnMachine_calendar_change
        '
        Me.btnMachine_calendar_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMachine_calendar_change.Location = New System.Drawing.Point(731, 10)
        Me.btnMachine_calendar_change.Name = "btnMachine_calendar_change"
        Me.btnMachine_calendar_change.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_calendar_change.TabIndex = 1002
        Me.btnMachine_calendar_change.Text = "Change"
        Me.btnMachine_calendar_change.UseVisualStyleBackColor = True
        '
        'cmbMachine_calendar
        '
        Me.cmbMachine_calendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_calendar.FormattingEnabled = True
        Me.cmbMachine_calendar.Location = New System.Drawing.Point(86, 13)
        Me.cmbMachine_calendar.Name = "cmbMachine_calendar"
        Me.cmbMachine_calendar.Size = New System.Drawing.Size(286, 21)
        Me.cmbMachine_calendar.TabIndex = 1001
        '
        'lblMachine_calendar
        '
        Me.lblMachine_calendar.AutoSize = True
        Me.lblMachine_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMachine_calendar.Location = New System.Drawing.Point(31, 18)
        Me.lblMachine_calendar.Name = "lblMachine_calendar"
        Me.lblMachine_calendar.Size = New System.Drawing.Size(49, 13)
        Me.lblMachine_calendar.TabIndex = 0
        Me.lblMachine_calendar.Text = "Calendar"
        '
        'gpbMachine_s_change
        '
        Me.gpbMachine_s_change.Controls.Add(Me.lblMachine_s_zone)
        Me.gpbMachine_s_change.Controls.Add(Me.lblMachine_s_category)
        Me.gpbMachine_s_change.Controls.Add(Me.cmbMachine_s_zone)
        Me.gpbMachine_s_change.Controls.Add(Me.cmbMachine_s_category)
        Me.gpbMachine_s_change.Controls.Add(Me.btnMachine_s_change)
        Me.gpbMachine_s_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMachine_s_change.Location = New System.Drawing.Point(167, 505)
        Me.gpbMachine_s_change.Name = "gpbMachine_s_change"
        Me.gpbMachine_s_change.Size = New System.Drawing.Size(828, 50)
        Me.gpbMachine_s_change.TabIndex = 1100
        Me.gpbMachine_s_change.TabStop = False
        Me.gpbMachine_s_change.Text = "Category/Zone"
        '
        'lblMachine_s_zone
        '
        Me.lblMachine_s_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_zone.Location = New System.Drawing.Point(404, 18)
        Me.lblMachine_s_zone.Name = "lblMachine_s_zone"
        Me.lblMachine_s_zone.Size = New System.Drawing.Size(36, 19)
        Me.lblMachine_s_zone.TabIndex = 162
        Me.lblMachine_s_zone.Text = "Zone"
        '
        'lblMachine_s_category
        '
        Me.lblMachine_s_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_s_category.Location = New System.Drawing.Point(32, 18)
        Me.lblMachine_s_category.Name = "lblMachine_s_category"
        Me.lblMachine_s_category.Size = New System.Drawing.Size(49, 19)
        Me.lblMachine_s_category.TabIndex = 161
        Me.lblMachine_s_category.Text = "Category"
        '
        'cmbMachine_s_zone
        '
        Me.cmbMachine_s_zone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_s_zone.FormattingEnabled = True
        Me.cmbMachine_s_zone.Location = New System.Drawing.Point(442, 16)
        Me.cmbMachine_s_zone.Name = "cmbMachine_s_zone"
        Me.cmbMachine_s_zone.Size = New System.Drawing.Size(269, 21)
        Me.cmbMachine_s_zone.TabIndex = 1102
        '
        'cmbMachine_s_category
        '
        Me.cmbMachine_s_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_s_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMachine_s_category.FormattingEnabled = True
        Me.cmbMachine_s_category.Location = New System.Drawing.Point(87, 15)
        Me.cmbMachine_s_category.Name = "cmbMachine_s_category"
        Me.cmbMachine_s_category.Size = New System.Drawing.Size(286, 21)
        Me.cmbMachine_s_category.TabIndex = 1101
        '
        'btnMachine_s_change
        '
        Me.btnMachine_s_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMachine_s_change.Location = New System.Drawing.Point(732, 12)
        Me.btnMachine_s_change.Name = "btnMachine_s_change"
        Me.btnMachine_s_change.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_s_change.TabIndex = 1103
        Me.btnMachine_s_change.Text = "Change"
        Me.btnMachine_s_change.UseVisualStyleBackColor = True
        '
        'btnMachine_s_cancel
        '
        Me.btnMachine_s_cancel.Location = New System.Drawing.Point(898, 418)
        Me.btnMachine_s_cancel.Name = "btnMachine_s_cancel"
        Me.btnMachine_s_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_s_cancel.TabIndex = 901
        Me.btnMachine_s_cancel.Text = "Cancel"
        Me.btnMachine_s_cancel.UseVisualStyleBackColor = True
        '
        'btnMachine_s_save
        '
        Me.btnMachine_s_save.Location = New System.Drawing.Point(787, 418)
        Me.btnMachine_s_save.Name = "btnMachine_s_save"
        Me.btnMachine_s_save.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_s_save.TabIndex = 900
        Me.btnMachine_s_save.Text = "Save"
        Me.btnMachine_s_save.UseVisualStyleBackColor = True
        '
        'gpbMachine_settings_head
        '
        Me.gpbMachine_settings_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_settings_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMachine_settings_head.Controls.Add(Me.picMachine_settings)
        Me.gpbMachine_settings_head.Controls.Add(Me.lblMachine_settings)
        Me.gpbMachine_settings_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbMachine_settings_head.Name = "gpbMachine_settings_head"
        Me.gpbMachine_settings_head.Size = New System.Drawing.Size(993, 35)
        Me.gpbMachine_settings_head.TabIndex = 78
        Me.gpbMachine_settings_head.TabStop = False
        '
        'picMachine_settings
        '
        Me.picMachine_settings.Image = CType(resources.GetObject("picMachine_settings.Image"), System.Drawing.Image)
        Me.picMachine_settings.Location = New System.Drawing.Point(8, 8)
        Me.picMachine_settings.Name = "picMachine_settings"
        Me.picMachine_settings.Size = New System.Drawing.Size(24, 25)
        Me.picMachine_settings.TabIndex = 1
        Me.picMachine_settings.TabStop = False
        '
        'lblMachine_settings
        '
        Me.lblMachine_settings.AutoSize = True
        Me.lblMachine_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_settings.Location = New System.Drawing.Point(34, 10)
        Me.lblMachine_settings.Name = "lblMachine_settings"
        Me.lblMachine_settings.Size = New System.Drawing.Size(145, 20)
        Me.lblMachine_settings.TabIndex = 0
        Me.lblMachine_settings.Text = "Machine settings"
        '
        'tabpDownload
        '
        Me.tabpDownload.Controls.Add(Me.btnDownload_delete_start_ini)
        Me.tabpDownload.Controls.Add(Me.btnDownload_download)
        Me.tabpDownload.Controls.Add(Me.btnDownload_cancel)
        Me.tabpDownload.Controls.Add(Me.gpbDownload)
        Me.tabpDownload.Location = New System.Drawing.Point(4, 22)
        Me.tabpDownload.Name = "tabpDownload"
        Me.tabpDownload.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDownload.Size = New System.Drawing.Size(1000, 656)
        Me.tabpDownload.TabIndex = 20
        Me.tabpDownload.Text = "Download"
        Me.tabpDownload.UseVisualStyleBackColor = True
        '
        'btnDownload_delete_start_ini
        '
        Me.btnDownload_delete_start_ini.Location = New System.Drawing.Point(608, 288)
        Me.btnDownload_delete_start_ini.Name = "btnDownload_delete_start_ini"
        Me.btnDownload_delete_start_ini.Size = New System.Drawing.Size(162, 69)
        Me.btnDownload_delete_start_ini.TabIndex = 155
        Me.btnDownload_delete_start_ini.Text = "Clear startfile"
        Me.btnDownload_delete_start_ini.UseVisualStyleBackColor = True
        '
        'btnDownload_download
        '
        Me.btnDownload_download.Location = New System.Drawing.Point(165, 288)
        Me.btnDownload_download.Name = "btnDownload_download"
        Me.btnDownload_download.Size = New System.Drawing.Size(162, 69)
        Me.btnDownload_download.TabIndex = 153
        Me.btnDownload_download.Text = "Download new version"
        Me.btnDownload_download.UseVisualStyleBackColor = True
        '
        'btnDownload_cancel
        '
        Me.btnDownload_cancel.Location = New System.Drawing.Point(913, 616)
        Me.btnDownload_cancel.Name = "btnDownload_cancel"
        Me.btnDownload_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDownload_cancel.TabIndex = 154
        Me.btnDownload_cancel.Text = "Cancel"
        Me.btnDownload_cancel.UseVisualStyleBackColor = True
        '
        'gpbDownload
        '
        Me.gpbDownload.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDownload.BackColor = System.Drawing.Color.Transparent
        Me.gpbDownload.Controls.Add(Me.picDownload)
        Me.gpbDownload.Controls.Add(Me.lblDownload_head)
        Me.gpbDownload.Location = New System.Drawing.Point(1, 1)
        Me.gpbDownload.Name = "gpbDownload"
        Me.gpbDownload.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDownload.TabIndex = 152
        Me.gpbDownload.TabStop = False
        '
        'picDownload
        '
        Me.picDownload.Image = CType(resources.GetObject("picDownload.Image"), System.Drawing.Image)
        Me.picDownload.Location = New System.Drawing.Point(8, 8)
        Me.picDownload.Name = "picDownload"
        Me.picDownload.Size = New System.Drawing.Size(24, 25)
        Me.picDownload.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDownload.TabIndex = 1
        Me.picDownload.TabStop = False
        '
        'lblDownload_head
        '
        Me.lblDownload_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownload_head.Location = New System.Drawing.Point(34, 10)
        Me.lblDownload_head.Name = "lblDownload_head"
        Me.lblDownload_head.Size = New System.Drawing.Size(460, 20)
        Me.lblDownload_head.TabIndex = 0
        Me.lblDownload_head.Text = "Download new version"
        '
        'tabpProxy_settings
        '
        Me.tabpProxy_settings.Controls.Add(Me.btnProxy_settings_cancel)
        Me.tabpProxy_settings.Controls.Add(Me.btnProxy_settings_save)
        Me.tabpProxy_settings.Controls.Add(Me.gpbProxy_settings)
        Me.tabpProxy_settings.Controls.Add(Me.gpbProxy_settings_head)
        Me.tabpProxy_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpProxy_settings.Name = "tabpProxy_settings"
        Me.tabpProxy_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProxy_settings.Size = New System.Drawing.Size(1000, 656)
        Me.tabpProxy_settings.TabIndex = 17
        Me.tabpProxy_settings.Text = "Proxy settings"
        Me.tabpProxy_settings.UseVisualStyleBackColor = True
        '
        'btnProxy_settings_cancel
        '
        Me.btnProxy_settings_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProxy_settings_cancel.Location = New System.Drawing.Point(914, 614)
        Me.btnProxy_settings_cancel.Name = "btnProxy_settings_cancel"
        Me.btnProxy_settings_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnProxy_settings_cancel.TabIndex = 88
        Me.btnProxy_settings_cancel.Text = "Cancel"
        Me.btnProxy_settings_cancel.UseVisualStyleBackColor = True
        '
        'btnProxy_settings_save
        '
        Me.btnProxy_settings_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProxy_settings_save.Location = New System.Drawing.Point(818, 614)
        Me.btnProxy_settings_save.Name = "btnProxy_settings_save"
        Me.btnProxy_settings_save.Size = New System.Drawing.Size(90, 25)
        Me.btnProxy_settings_save.TabIndex = 87
        Me.btnProxy_settings_save.Text = "Save"
        Me.btnProxy_settings_save.UseVisualStyleBackColor = True
        '
        'gpbProxy_settings
        '
        Me.gpbProxy_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_user)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_user)
        Me.gpbProxy_settings.Location = New System.Drawing.Point(4, 36)
        Me.gpbProxy_settings.Name = "gpbProxy_settings"
        Me.gpbProxy_settings.Size = New System.Drawing.Size(1000, 574)
        Me.gpbProxy_settings.TabIndex = 85
        Me.gpbProxy_settings.TabStop = False
        '
        'cbxProxy_settings_expect100continue
        '
        Me.cbxProxy_settings_expect100continue.AutoSize = True
        Me.cbxProxy_settings_expect100continue.Location = New System.Drawing.Point(170, 145)
        Me.cbxProxy_settings_expect100continue.Name = "cbxProxy_settings_expect100continue"
        Me.cbxProxy_settings_expect100continue.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_expect100continue.TabIndex = 125
        Me.cbxProxy_settings_expect100continue.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_expect100continue
        '
        Me.lblProxy_settings_expect100continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_expect100continue.Location = New System.Drawing.Point(6, 143)
        Me.lblProxy_settings_expect100continue.Name = "lblProxy_settings_expect100continue"
        Me.lblProxy_settings_expect100continue.Size = New System.Drawing.Size(148, 19)
        Me.lblProxy_settings_expect100continue.TabIndex = 124
        Me.lblProxy_settings_expect100continue.Text = "Expect100Continue"
        '
        'cbxProxy_settings_on_off
        '
        Me.cbxProxy_settings_on_off.AutoSize = True
        Me.cbxProxy_settings_on_off.Location = New System.Drawing.Point(170, 211)
        Me.cbxProxy_settings_on_off.Name = "cbxProxy_settings_on_off"
        Me.cbxProxy_settings_on_off.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_on_off.TabIndex = 120
        Me.cbxProxy_settings_on_off.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_on_off
        '
        Me.lblProxy_settings_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_on_off.Location = New System.Drawing.Point(6, 209)
        Me.lblProxy_settings_on_off.Name = "lblProxy_settings_on_off"
        Me.lblProxy_settings_on_off.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_on_off.TabIndex = 119
        Me.lblProxy_settings_on_off.Text = "On/off"
        '
        'txtProxy_settings_port
        '
        Me.txtProxy_settings_port.Location = New System.Drawing.Point(170, 119)
        Me.txtProxy_settings_port.Name = "txtProxy_settings_port"
        Me.txtProxy_settings_port.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_port.TabIndex = 5
        '
        'lblProxy_settings_port
        '
        Me.lblProxy_settings_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_port.Location = New System.Drawing.Point(6, 120)
        Me.lblProxy_settings_port.Name = "lblProxy_settings_port"
        Me.lblProxy_settings_port.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_port.TabIndex = 118
        Me.lblProxy_settings_port.Text = "Port number"
        '
        'txtProxy_settings_domain
        '
        Me.txtProxy_settings_domain.Location = New System.Drawing.Point(170, 67)
        Me.txtProxy_settings_domain.Name = "txtProxy_settings_domain"
        Me.txtProxy_settings_domain.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_domain.TabIndex = 3
        '
        'lblProxy_settings_domain
        '
        Me.lblProxy_settings_domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_domain.Location = New System.Drawing.Point(6, 68)
        Me.lblProxy_settings_domain.Name = "lblProxy_settings_domain"
        Me.lblProxy_settings_domain.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_domain.TabIndex = 116
        Me.lblProxy_settings_domain.Text = "Domain"
        '
        'txtProxy_settings_IP_address
        '
        Me.txtProxy_settings_IP_address.Location = New System.Drawing.Point(170, 93)
        Me.txtProxy_settings_IP_address.Name = "txtProxy_settings_IP_address"
        Me.txtProxy_settings_IP_address.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_IP_address.TabIndex = 4
        '
        'lblProxy_settings_IP_address
        '
        Me.lblProxy_settings_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_IP_address.Location = New System.Drawing.Point(6, 94)
        Me.lblProxy_settings_IP_address.Name = "lblProxy_settings_IP_address"
        Me.lblProxy_settings_IP_address.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_IP_address.TabIndex = 114
        Me.lblProxy_settings_IP_address.Text = "IP address"
        '
        'txtProxy_settings_password
        '
        Me.txtProxy_settings_password.Location = New System.Drawing.Point(170, 41)
        Me.txtProxy_settings_password.Name = "txtProxy_settings_password"
        Me.txtProxy_settings_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtProxy_settings_password.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_password.TabIndex = 2
        '
        'lblProxy_settings_password
        '
        Me.lblProxy_settings_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_password.Location = New System.Drawing.Point(6, 42)
        Me.lblProxy_settings_password.Name = "lblProxy_settings_password"
        Me.lblProxy_settings_password.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_password.TabIndex = 112
        Me.lblProxy_settings_password.Text = "Password"
        '
        'txtProxy_settings_user
        '
        Me.txtProxy_settings_user.Location = New System.Drawing.Point(170, 15)
        Me.txtProxy_settings_user.Name = "txtProxy_settings_user"
        Me.txtProxy_settings_user.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_user.TabIndex = 1
        '
        'lblProxy_settings_user
        '
        Me.lblProxy_settings_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_user.Location = New System.Drawing.Point(6, 16)
        Me.lblProxy_settings_user.Name = "lblProxy_settings_user"
        Me.lblProxy_settings_user.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_user.TabIndex = 86
        Me.lblProxy_settings_user.Text = "Username"
        '
        'gpbProxy_settings_head
        '
        Me.gpbProxy_settings_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbProxy_settings_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbProxy_settings_head.Controls.Add(Me.picProxy_settings)
        Me.gpbProxy_settings_head.Controls.Add(Me.lblProxy_settings)
        Me.gpbProxy_settings_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbProxy_settings_head.Name = "gpbProxy_settings_head"
        Me.gpbProxy_settings_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbProxy_settings_head.TabIndex = 79
        Me.gpbProxy_settings_head.TabStop = False
        '
        'picProxy_settings
        '
        Me.picProxy_settings.Image = CType(resources.GetObject("picProxy_settings.Image"), System.Drawing.Image)
        Me.picProxy_settings.Location = New System.Drawing.Point(8, 8)
        Me.picProxy_settings.Name = "picProxy_settings"
        Me.picProxy_settings.Size = New System.Drawing.Size(24, 25)
        Me.picProxy_settings.TabIndex = 1
        Me.picProxy_settings.TabStop = False
        '
        'lblProxy_settings
        '
        Me.lblProxy_settings.AutoSize = True
        Me.lblProxy_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings.Location = New System.Drawing.Point(34, 10)
        Me.lblProxy_settings.Name = "lblProxy_settings"
        Me.lblProxy_settings.Size = New System.Drawing.Size(121, 20)
        Me.lblProxy_settings.TabIndex = 0
        Me.lblProxy_settings.Text = "Proxy settings"
        '
        'tabpLogin
        '
        Me.tabpLogin.Controls.Add(Me.gpbLogin_head)
        Me.tabpLogin.Controls.Add(Me.gpbLogin)
        Me.tabpLogin.Location = New System.Drawing.Point(4, 22)
        Me.tabpLogin.Name = "tabpLogin"
        Me.tabpLogin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLogin.Size = New System.Drawing.Size(1000, 656)
        Me.tabpLogin.TabIndex = 2
        Me.tabpLogin.Text = "Login"
        Me.tabpLogin.UseVisualStyleBackColor = True
        '
        'gpbLogin_head
        '
        Me.gpbLogin_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLogin_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbLogin_head.Controls.Add(Me.picLogin)
        Me.gpbLogin_head.Controls.Add(Me.lblLogin)
        Me.gpbLogin_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbLogin_head.Name = "gpbLogin_head"
        Me.gpbLogin_head.Size = New System.Drawing.Size(1003, 35)
        Me.gpbLogin_head.TabIndex = 72
        Me.gpbLogin_head.TabStop = False
        '
        'picLogin
        '
        Me.picLogin.Image = CType(resources.GetObject("picLogin.Image"), System.Drawing.Image)
        Me.picLogin.Location = New System.Drawing.Point(8, 8)
        Me.picLogin.Name = "picLogin"
        Me.picLogin.Size = New System.Drawing.Size(24, 24)
        Me.picLogin.TabIndex = 1
        Me.picLogin.TabStop = False
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogin.Location = New System.Drawing.Point(34, 10)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(53, 20)
        Me.lblLogin.TabIndex = 0
        Me.lblLogin.Text = "Login"
        '
        'gpbLogin
        '
        Me.gpbLogin.Controls.Add(Me.picLogin_ger)
        Me.gpbLogin.Controls.Add(Me.lblLgoin_ger)
        Me.gpbLogin.Controls.Add(Me.lblLogin_eng)
        Me.gpbLogin.Controls.Add(Me.picLogin_eng)
        Me.gpbLogin.Controls.Add(Me.lblLogin_sweden)
        Me.gpbLogin.Controls.Add(Me.picLogin_sweden)
        Me.gpbLogin.Controls.Add(Me.btnLogin_cancel)
        Me.gpbLogin.Controls.Add(Me.btnLogin_ok)
        Me.gpbLogin.Controls.Add(Me.txtLogin_password)
        Me.gpbLogin.Controls.Add(Me.txtLogin_username)
        Me.gpbLogin.Controls.Add(Me.lblLogin_password)
        Me.gpbLogin.Controls.Add(Me.lblLogin_username)
        Me.gpbLogin.Location = New System.Drawing.Point(1, 37)
        Me.gpbLogin.Name = "gpbLogin"
        Me.gpbLogin.Size = New System.Drawing.Size(590, 400)
        Me.gpbLogin.TabIndex = 0
        Me.gpbLogin.TabStop = False
        Me.gpbLogin.Text = "Login"
        '
        'picLogin_ger
        '
        Me.picLogin_ger.Image = CType(resources.GetObject("picLogin_ger.Image"), System.Drawing.Image)
        Me.picLogin_ger.Location = New System.Drawing.Point(20, 182)
        Me.picLogin_ger.Name = "picLogin_ger"
        Me.picLogin_ger.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_ger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_ger.TabIndex = 17
        Me.picLogin_ger.TabStop = False
        '
        'lblLgoin_ger
        '
        Me.lblLgoin_ger.Location = New System.Drawing.Point(68, 180)
        Me.lblLgoin_ger.Name = "lblLgoin_ger"
        Me.lblLgoin_ger.Size = New System.Drawing.Size(251, 34)
        Me.lblLgoin_ger.TabIndex = 16
        Me.lblLgoin_ger.Text = "Willkommen zum Fensavo"
        Me.lblLgoin_ger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogin_eng
        '
        Me.lblLogin_eng.Location = New System.Drawing.Point(68, 119)
        Me.lblLogin_eng.Name = "lblLogin_eng"
        Me.lblLogin_eng.Size = New System.Drawing.Size(251, 34)
        Me.lblLogin_eng.TabIndex = 15
        Me.lblLogin_eng.Text = "Welcome to Fensavo machine reporting system." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please login to start your work! "
        Me.lblLogin_eng.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogin_eng
        '
        Me.picLogin_eng.Image = CType(resources.GetObject("picLogin_eng.Image"), System.Drawing.Image)
        Me.picLogin_eng.Location = New System.Drawing.Point(20, 121)
        Me.picLogin_eng.Name = "picLogin_eng"
        Me.picLogin_eng.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_eng.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_eng.TabIndex = 14
        Me.picLogin_eng.TabStop = False
        '
        'lblLogin_sweden
        '
        Me.lblLogin_sweden.Location = New System.Drawing.Point(68, 63)
        Me.lblLogin_sweden.Name = "lblLogin_sweden"
        Me.lblLogin_sweden.Size = New System.Drawing.Size(251, 34)
        Me.lblLogin_sweden.TabIndex = 13
        Me.lblLogin_sweden.Text = "Välkommen till Fensavo maskinuppföljning." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Logga in för att påbörja ditt arbe" &
    "te! "
        Me.lblLogin_sweden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogin_sweden
        '
        Me.picLogin_sweden.Image = CType(resources.GetObject("picLogin_sweden.Image"), System.Drawing.Image)
        Me.picLogin_sweden.Location = New System.Drawing.Point(20, 63)
        Me.picLogin_sweden.Name = "picLogin_sweden"
        Me.picLogin_sweden.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_sweden.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_sweden.TabIndex = 12
        Me.picLogin_sweden.TabStop = False
        '
        'btnLogin_cancel
        '
        Me.btnLogin_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnLogin_cancel.Location = New System.Drawing.Point(453, 276)
        Me.btnLogin_cancel.Name = "btnLogin_cancel"
        Me.btnLogin_cancel.Size = New System.Drawing.Size(94, 23)
        Me.btnLogin_cancel.TabIndex = 11
        Me.btnLogin_cancel.Text = "&Cancel"
        '
        'btnLogin_ok
        '
        Me.btnLogin_ok.Location = New System.Drawing.Point(328, 276)
        Me.btnLogin_ok.Name = "btnLogin_ok"
        Me.btnLogin_ok.Size = New System.Drawing.Size(94, 23)
        Me.btnLogin_ok.TabIndex = 10
        Me.btnLogin_ok.Text = "&OK"
        '
        'txtLogin_password
        '
        Me.txtLogin_password.Location = New System.Drawing.Point(327, 145)
        Me.txtLogin_password.Name = "txtLogin_password"
        Me.txtLogin_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLogin_password.Size = New System.Drawing.Size(220, 21)
        Me.txtLogin_password.TabIndex = 9
        '
        'txtLogin_username
        '
        Me.txtLogin_username.Location = New System.Drawing.Point(327, 88)
        Me.txtLogin_username.Name = "txtLogin_username"
        Me.txtLogin_username.Size = New System.Drawing.Size(220, 21)
        Me.txtLogin_username.TabIndex = 0
        '
        'lblLogin_password
        '
        Me.lblLogin_password.Location = New System.Drawing.Point(325, 125)
        Me.lblLogin_password.Name = "lblLogin_password"
        Me.lblLogin_password.Size = New System.Drawing.Size(220, 23)
        Me.lblLogin_password.TabIndex = 8
        Me.lblLogin_password.Text = "&Password"
        Me.lblLogin_password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogin_username
        '
        Me.lblLogin_username.Location = New System.Drawing.Point(325, 68)
        Me.lblLogin_username.Name = "lblLogin_username"
        Me.lblLogin_username.Size = New System.Drawing.Size(220, 23)
        Me.lblLogin_username.TabIndex = 6
        Me.lblLogin_username.Text = "&User name"
        Me.lblLogin_username.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabpCavity_reduction
        '
        Me.tabpCavity_reduction.Controls.Add(Me.btnCavity_reduction_watch)
        Me.tabpCavity_reduction.Controls.Add(Me.btnCavity_reduction_open)
        Me.tabpCavity_reduction.Controls.Add(Me.btnCavity_reduction_close)
        Me.tabpCavity_reduction.Controls.Add(Me.btnCavity_reduction_cancel)
        Me.tabpCavity_reduction.Controls.Add(Me.gpbCavity_reduction)
        Me.tabpCavity_reduction.Controls.Add(Me.gpbCavity_reduction_head)
        Me.tabpCavity_reduction.Location = New System.Drawing.Point(4, 22)
        Me.tabpCavity_reduction.Name = "tabpCavity_reduction"
        Me.tabpCavity_reduction.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCavity_reduction.Size = New System.Drawing.Size(1000, 656)
        Me.tabpCavity_reduction.TabIndex = 25
        Me.tabpCavity_reduction.Text = "Cavity reduction"
        Me.tabpCavity_reduction.UseVisualStyleBackColor = True
        '
        'btnCavity_reduction_watch
        '
        Me.btnCavity_reduction_watch.Location = New System.Drawing.Point(817, 617)
        Me.btnCavity_reduction_watch.Name = "btnCavity_reduction_watch"
        Me.btnCavity_reduction_watch.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_watch.TabIndex = 99
        Me.btnCavity_reduction_watch.Text = "Watch"
        Me.btnCavity_reduction_watch.UseVisualStyleBackColor = True
        '
    End Sub

End Class
