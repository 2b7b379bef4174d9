<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUdp_manager_analyzer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUdp_manager_analyzer))
        Me.gbxStatus = New System.Windows.Forms.GroupBox()
        Me.tblpStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSubscriptions_label = New System.Windows.Forms.Label()
        Me.lblSubscriptions = New System.Windows.Forms.Label()
        Me.lblStatus_label = New System.Windows.Forms.Label()
        Me.lblLatest_run_label = New System.Windows.Forms.Label()
        Me.lblLatest_run = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblHost_address_label = New System.Windows.Forms.Label()
        Me.lblLast_message_label = New System.Windows.Forms.Label()
        Me.lblLast_message_time_label = New System.Windows.Forms.Label()
        Me.lblHost_address = New System.Windows.Forms.Label()
        Me.lblLast_message = New System.Windows.Forms.Label()
        Me.lblLast_message_timestamp = New System.Windows.Forms.Label()
        Me.lblUdp_packet_queue_size_label = New System.Windows.Forms.Label()
        Me.lblUdp_packet_queue_size = New System.Windows.Forms.Label()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.gbxControl_panel = New System.Windows.Forms.GroupBox()
        Me.tbxUdp_trust_count = New System.Windows.Forms.TextBox()
        Me.tbxSubscription_rate = New System.Windows.Forms.TextBox()
        Me.lblUdp_trust_count = New System.Windows.Forms.Label()
        Me.lblDestination_folder = New System.Windows.Forms.Label()
        Me.lblAdd_subscription_record_no_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscription_ip_address_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscripption_parse_type_label = New System.Windows.Forms.Label()
        Me.tbxAdd_subscription_parse_type = New System.Windows.Forms.TextBox()
        Me.tbxAdd_subscription_ip_address = New System.Windows.Forms.TextBox()
        Me.tbxAdd_subscription_record_no = New System.Windows.Forms.TextBox()
        Me.lblRemove_subscription_record_no_label = New System.Windows.Forms.Label()
        Me.tbxRemove_subscription_record_no = New System.Windows.Forms.TextBox()
        Me.btnRemove_subscription = New System.Windows.Forms.Button()
        Me.btnAdd_subscription = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cbxActivate_control_panel = New System.Windows.Forms.CheckBox()
        Me.cbxLog_received_values = New System.Windows.Forms.CheckBox()
        Me.gbxStatus.SuspendLayout()
        Me.tblpStatus.SuspendLayout()
        Me.gbxControl_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxStatus
        '
        Me.gbxStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbxStatus.Controls.Add(Me.tblpStatus)
        Me.gbxStatus.Location = New System.Drawing.Point(12, 12)
        Me.gbxStatus.Name = "gbxStatus"
        Me.gbxStatus.Size = New System.Drawing.Size(626, 175)
        Me.gbxStatus.TabIndex = 2
        Me.gbxStatus.TabStop = False
        Me.gbxStatus.Text = "Status"
        '
        'tblpStatus
        '
        Me.tblpStatus.ColumnCount = 4
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions_label, 0, 2)
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions, 1, 2)
        Me.tblpStatus.Controls.Add(Me.lblStatus_label, 0, 0)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run_label, 0, 1)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run, 1, 1)
        Me.tblpStatus.Controls.Add(Me.lblStatus, 1, 0)
        Me.tblpStatus.Controls.Add(Me.lblHost_address_label, 2, 0)
        Me.tblpStatus.Controls.Add(Me.lblLast_message_label, 2, 1)
        Me.tblpStatus.Controls.Add(Me.lblLast_message_time_label, 2, 2)
        Me.tblpStatus.Controls.Add(Me.lblHost_address, 3, 0)
        Me.tblpStatus.Controls.Add(Me.lblLast_message, 3, 1)
        Me.tblpStatus.Controls.Add(Me.lblLast_message_timestamp, 3, 2)
        Me.tblpStatus.Controls.Add(Me.lblUdp_packet_queue_size_label, 2, 3)
        Me.tblpStatus.Controls.Add(Me.lblUdp_packet_queue_size, 3, 3)
        Me.tblpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStatus.Location = New System.Drawing.Point(3, 16)
        Me.tblpStatus.Name = "tblpStatus"
        Me.tblpStatus.RowCount = 6
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStatus.Size = New System.Drawing.Size(620, 156)
        Me.tblpStatus.TabIndex = 0
        '
        'lblSubscriptions_label
        '
        Me.lblSubscriptions_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions_label.Location = New System.Drawing.Point(3, 60)
        Me.lblSubscriptions_label.Name = "lblSubscriptions_label"
        Me.lblSubscriptions_label.Size = New System.Drawing.Size(94, 30)
        Me.lblSubscriptions_label.TabIndex = 0
        Me.lblSubscriptions_label.Text = "Subscriptions:"
        Me.lblSubscriptions_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscriptions
        '
        Me.lblSubscriptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions.Location = New System.Drawing.Point(103, 60)
        Me.lblSubscriptions.Name = "lblSubscriptions"
        Me.lblSubscriptions.Size = New System.Drawing.Size(204, 30)
        Me.lblSubscriptions.TabIndex = 1
        Me.lblSubscriptions.Text = "-"
        Me.lblSubscriptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus_label
        '
        Me.lblStatus_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus_label.Location = New System.Drawing.Point(3, 0)
        Me.lblStatus_label.Name = "lblStatus_label"
        Me.lblStatus_label.Size = New System.Drawing.Size(94, 30)
        Me.lblStatus_label.TabIndex = 2
        Me.lblStatus_label.Text = "Status:"
        Me.lblStatus_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run_label
        '
        Me.lblLatest_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run_label.Location = New System.Drawing.Point(3, 30)
        Me.lblLatest_run_label.Name = "lblLatest_run_label"
        Me.lblLatest_run_label.Size = New System.Drawing.Size(94, 30)
        Me.lblLatest_run_label.TabIndex = 3
        Me.lblLatest_run_label.Text = "Latest run:"
        Me.lblLatest_run_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run
        '
        Me.lblLatest_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run.Location = New System.Drawing.Point(103, 30)
        Me.lblLatest_run.Name = "lblLatest_run"
        Me.lblLatest_run.Size = New System.Drawing.Size(204, 30)
        Me.lblLatest_run.TabIndex = 4
        Me.lblLatest_run.Text = "-"
        Me.lblLatest_run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblStatus.BackColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(103, 5)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(20, 20)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHost_address_label
        '
        Me.lblHost_address_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHost_address_label.Location = New System.Drawing.Point(313, 0)
        Me.lblHost_address_label.Name = "lblHost_address_label"
        Me.lblHost_address_label.Size = New System.Drawing.Size(94, 30)
        Me.lblHost_address_label.TabIndex = 6
        Me.lblHost_address_label.Text = "Host address:"
        Me.lblHost_address_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLast_message_label
        '
        Me.lblLast_message_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_message_label.Location = New System.Drawing.Point(313, 30)
        Me.lblLast_message_label.Name = "lblLast_message_label"
        Me.lblLast_message_label.Size = New System.Drawing.Size(94, 30)
        Me.lblLast_message_label.TabIndex = 7
        Me.lblLast_message_label.Text = "Last message:"
        Me.lblLast_message_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLast_message_time_label
        '
        Me.lblLast_message_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_message_time_label.Location = New System.Drawing.Point(313, 60)
        Me.lblLast_message_time_label.Name = "lblLast_message_time_label"
        Me.lblLast_message_time_label.Size = New System.Drawing.Size(94, 30)
        Me.lblLast_message_time_label.TabIndex = 8
        Me.lblLast_message_time_label.Text = "Timestamp:"
        Me.lblLast_message_time_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHost_address
        '
        Me.lblHost_address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHost_address.Location = New System.Drawing.Point(413, 0)
        Me.lblHost_address.Name = "lblHost_address"
        Me.lblHost_address.Size = New System.Drawing.Size(204, 30)
        Me.lblHost_address.TabIndex = 9
        Me.lblHost_address.Text = "-"
        Me.lblHost_address.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLast_message
        '
        Me.lblLast_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_message.Location = New System.Drawing.Point(413, 30)
        Me.lblLast_message.Name = "lblLast_message"
        Me.lblLast_message.Size = New System.Drawing.Size(204, 30)
        Me.lblLast_message.TabIndex = 10
        Me.lblLast_message.Text = "-"
        Me.lblLast_message.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLast_message_timestamp
        '
        Me.lblLast_message_timestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_message_timestamp.Location = New System.Drawing.Point(413, 60)
        Me.lblLast_message_timestamp.Name = "lblLast_message_timestamp"
        Me.lblLast_message_timestamp.Size = New System.Drawing.Size(204, 30)
        Me.lblLast_message_timestamp.TabIndex = 11
        Me.lblLast_message_timestamp.Text = "-"
        Me.lblLast_message_timestamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUdp_packet_queue_size_label
        '
        Me.lblUdp_packet_queue_size_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUdp_packet_queue_size_label.Location = New System.Drawing.Point(313, 90)
        Me.lblUdp_packet_queue_size_label.Name = "lblUdp_packet_queue_size_label"
        Me.lblUdp_packet_queue_size_label.Size = New System.Drawing.Size(94, 30)
        Me.lblUdp_packet_queue_size_label.TabIndex = 12
        Me.lblUdp_packet_queue_size_label.Text = "Queue size:"
        Me.lblUdp_packet_queue_size_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUdp_packet_queue_size
        '
        Me.lblUdp_packet_queue_size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUdp_packet_queue_size.Location = New System.Drawing.Point(413, 90)
        Me.lblUdp_packet_queue_size.Name = "lblUdp_packet_queue_size"
        Me.lblUdp_packet_queue_size.Size = New System.Drawing.Size(204, 30)
        Me.lblUdp_packet_queue_size.TabIndex = 13
        Me.lblUdp_packet_queue_size.Text = "-"
        Me.lblUdp_packet_queue_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Enabled = True
        '
        'gbxControl_panel
        '
        Me.gbxControl_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxControl_panel.Controls.Add(Me.cbxLog_received_values)
        Me.gbxControl_panel.Controls.Add(Me.tbxUdp_trust_count)
        Me.gbxControl_panel.Controls.Add(Me.tbxSubscription_rate)
        Me.gbxControl_panel.Controls.Add(Me.lblUdp_trust_count)
        Me.gbxControl_panel.Controls.Add(Me.lblDestination_folder)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_ip_address_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscripption_parse_type_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_parse_type)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_ip_address)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.lblRemove_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxRemove_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.btnRemove_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnAdd_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnStop)
        Me.gbxControl_panel.Controls.Add(Me.btnStart)
        Me.gbxControl_panel.Controls.Add(Me.cbxActivate_control_panel)
        Me.gbxControl_panel.Location = New System.Drawing.Point(12, 193)
        Me.gbxControl_panel.Name = "gbxControl_panel"
        Me.gbxControl_panel.Size = New System.Drawing.Size(623, 130)
        Me.gbxControl_panel.TabIndex = 5
        Me.gbxControl_panel.TabStop = False
        Me.gbxControl_panel.Text = "Control panel"
        '
        'tbxUdp_trust_count
        '
        Me.tbxUdp_trust_count.Enabled = False
        Me.tbxUdp_trust_count.Location = New System.Drawing.Point(209, 73)
        Me.tbxUdp_trust_count.Name = "tbxUdp_trust_count"
        Me.tbxUdp_trust_count.Size = New System.Drawing.Size(282, 20)
        Me.tbxUdp_trust_count.TabIndex = 16
        '
        'tbxSubscription_rate
        '
        Me.tbxSubscription_rate.Enabled = False
        Me.tbxSubscription_rate.Location = New System.Drawing.Point(210, 44)
        Me.tbxSubscription_rate.Name = "tbxSubscription_rate"
        Me.tbxSubscription_rate.Size = New System.Drawing.Size(281, 20)
        Me.tbxSubscription_rate.TabIndex = 15
        '
        'lblUdp_trust_count
        '
        Me.lblUdp_trust_count.AutoSize = True
        Me.lblUdp_trust_count.Location = New System.Drawing.Point(124, 76)
        Me.lblUdp_trust_count.Name = "lblUdp_trust_count"
        Me.lblUdp_trust_count.Size = New System.Drawing.Size(64, 13)
        Me.lblUdp_trust_count.TabIndex = 14
        Me.lblUdp_trust_count.Text = "Trust count:"
        '
        'lblDestination_folder
        '
        Me.lblDestination_folder.AutoSize = True
        Me.lblDestination_folder.Location = New System.Drawing.Point(108, 47)
        Me.lblDestination_folder.Name = "lblDestination_folder"
        Me.lblDestination_folder.Size = New System.Drawing.Size(89, 13)
        Me.lblDestination_folder.TabIndex = 13
        Me.lblDestination_folder.Text = "Subscription rate:"
        '
        'lblAdd_subscription_record_no_label
        '
        Me.lblAdd_subscription_record_no_label.AutoSize = True
        Me.lblAdd_subscription_record_no_label.Location = New System.Drawing.Point(144, 23)
        Me.lblAdd_subscription_record_no_label.Name = "lblAdd_subscription_record_no_label"
        Me.lblAdd_subscription_record_no_label.Size = New System.Drawing.Size(60, 13)
        Me.lblAdd_subscription_record_no_label.TabIndex = 12
        Me.lblAdd_subscription_record_no_label.Text = "Record no:"
        '
        'lblAdd_subscription_ip_address_label
        '
        Me.lblAdd_subscription_ip_address_label.AutoSize = True
        Me.lblAdd_subscription_ip_address_label.Location = New System.Drawing.Point(252, 23)
        Me.lblAdd_subscription_ip_address_label.Name = "lblAdd_subscription_ip_address_label"
        Me.lblAdd_subscription_ip_address_label.Size = New System.Drawing.Size(60, 13)
        Me.lblAdd_subscription_ip_address_label.TabIndex = 11
        Me.lblAdd_subscription_ip_address_label.Text = "IP-address:"
        '
        'lblAdd_subscripption_parse_type_label
        '
        Me.lblAdd_subscripption_parse_type_label.AutoSize = True
        Me.lblAdd_subscripption_parse_type_label.Location = New System.Drawing.Point(404, 23)
        Me.lblAdd_subscripption_parse_type_label.Name = "lblAdd_subscripption_parse_type_label"
        Me.lblAdd_subscripption_parse_type_label.Size = New System.Drawing.Size(37, 13)
        Me.lblAdd_subscripption_parse_type_label.TabIndex = 10
        Me.lblAdd_subscripption_parse_type_label.Text = "Parse:"
        '
        'tbxAdd_subscription_parse_type
        '
        Me.tbxAdd_subscription_parse_type.Enabled = False
        Me.tbxAdd_subscription_parse_type.Location = New System.Drawing.Point(447, 20)
        Me.tbxAdd_subscription_parse_type.Name = "tbxAdd_subscription_parse_type"
        Me.tbxAdd_subscription_parse_type.Size = New System.Drawing.Size(44, 20)
        Me.tbxAdd_subscription_parse_type.TabIndex = 9
        Me.tbxAdd_subscription_parse_type.Text = "ascii"
        '
        'tbxAdd_subscription_ip_address
        '
        Me.tbxAdd_subscription_ip_address.Enabled = False
        Me.tbxAdd_subscription_ip_address.Location = New System.Drawing.Point(318, 20)
        Me.tbxAdd_subscription_ip_address.Name = "tbxAdd_subscription_ip_address"
        Me.tbxAdd_subscription_ip_address.Size = New System.Drawing.Size(80, 20)
        Me.tbxAdd_subscription_ip_address.TabIndex = 8
        '
        'tbxAdd_subscription_record_no
        '
        Me.tbxAdd_subscription_record_no.Enabled = False
        Me.tbxAdd_subscription_record_no.Location = New System.Drawing.Point(210, 20)
        Me.tbxAdd_subscription_record_no.Name = "tbxAdd_subscription_record_no"
        Me.tbxAdd_subscription_record_no.Size = New System.Drawing.Size(36, 20)
        Me.tbxAdd_subscription_record_no.TabIndex = 7
        '
        'lblRemove_subscription_record_no_label
        '
        Me.lblRemove_subscription_record_no_label.AutoSize = True
        Me.lblRemove_subscription_record_no_label.Location = New System.Drawing.Point(373, 99)
        Me.lblRemove_subscription_record_no_label.Name = "lblRemove_subscription_record_no_label"
        Me.lblRemove_subscription_record_no_label.Size = New System.Drawing.Size(60, 13)
        Me.lblRemove_subscription_record_no_label.TabIndex = 6
        Me.lblRemove_subscription_record_no_label.Text = "Record no:"
        '
        'tbxRemove_subscription_record_no
        '
        Me.tbxRemove_subscription_record_no.Enabled = False
        Me.tbxRemove_subscription_record_no.Location = New System.Drawing.Point(439, 96)
        Me.tbxRemove_subscription_record_no.Name = "tbxRemove_subscription_record_no"
        Me.tbxRemove_subscription_record_no.Size = New System.Drawing.Size(52, 20)
        Me.tbxRemove_subscription_record_no.TabIndex = 5
        '
        'btnRemove_subscription
        '
        Me.btnRemove_subscription.Enabled = False
        Me.btnRemove_subscription.Location = New System.Drawing.Point(497, 94)
        Me.btnRemove_subscription.Name = "btnRemove_subscription"
        Me.btnRemove_subscription.Size = New System.Drawing.Size(116, 23)
        Me.btnRemove_subscription.TabIndex = 4
        Me.btnRemove_subscription.Text = "Remove subscription"
        Me.btnRemove_subscription.UseVisualStyleBackColor = True
        '
        'btnAdd_subscription
        '
        Me.btnAdd_subscription.Enabled = False
        Me.btnAdd_subscription.Location = New System.Drawing.Point(497, 20)
        Me.btnAdd_subscription.Name = "btnAdd_subscription"
        Me.btnAdd_subscription.Size = New System.Drawing.Size(116, 23)
        Me.btnAdd_subscription.TabIndex = 3
        Me.btnAdd_subscription.Text = "Add subscription"
        Me.btnAdd_subscription.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(9, 71)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.TabIndex = 2
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(9, 42)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 1
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'cbxActivate_control_panel
        '
        Me.cbxActivate_control_panel.AutoSize = True
        Me.cbxActivate_control_panel.Location = New System.Drawing.Point(9, 19)
        Me.cbxActivate_control_panel.Name = "cbxActivate_control_panel"
        Me.cbxActivate_control_panel.Size = New System.Drawing.Size(129, 17)
        Me.cbxActivate_control_panel.TabIndex = 0
        Me.cbxActivate_control_panel.Text = "Activate control panel"
        Me.cbxActivate_control_panel.UseVisualStyleBackColor = True
        '
        'cbxLog_received_values
        '
        Me.cbxLog_received_values.AutoSize = True
        Me.cbxLog_received_values.Enabled = False
        Me.cbxLog_received_values.Location = New System.Drawing.Point(6, 100)
        Me.cbxLog_received_values.Name = "cbxLog_received_values"
        Me.cbxLog_received_values.Size = New System.Drawing.Size(128, 17)
        Me.cbxLog_received_values.TabIndex = 17
        Me.cbxLog_received_values.Text = "Logg received values"
        Me.cbxLog_received_values.UseVisualStyleBackColor = True
        '
        'frmUdp_manager_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 336)
        Me.Controls.Add(Me.gbxControl_panel)
        Me.Controls.Add(Me.gbxStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUdp_manager_analyzer"
        Me.Text = "UDP Manager"
        Me.gbxStatus.ResumeLayout(False)
        Me.tblpStatus.ResumeLayout(False)
        Me.gbxControl_panel.ResumeLayout(False)
        Me.gbxControl_panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxStatus As GroupBox
    Friend WithEvents tblpStatus As TableLayoutPanel
    Friend WithEvents lblSubscriptions_label As Label
    Friend WithEvents lblSubscriptions As Label
    Friend WithEvents lblStatus_label As Label
    Friend WithEvents lblLatest_run_label As Label
    Friend WithEvents lblLatest_run As Label
    Friend WithEvents lblStatus As Label
    Friend WithEvents lblHost_address_label As Label
    Friend WithEvents lblLast_message_label As Label
    Friend WithEvents lblLast_message_time_label As Label
    Friend WithEvents lblHost_address As Label
    Friend WithEvents lblLast_message As Label
    Friend WithEvents lblLast_message_timestamp As Label
    Friend WithEvents tmrRefresh As Timer
    Friend WithEvents gbxControl_panel As GroupBox
    Friend WithEvents tbxUdp_trust_count As TextBox
    Friend WithEvents tbxSubscription_rate As TextBox
    Friend WithEvents lblUdp_trust_count As Label
    Friend WithEvents lblDestination_folder As Label
    Friend WithEvents lblAdd_subscription_record_no_label As Label
    Friend WithEvents lblAdd_subscription_ip_address_label As Label
    Friend WithEvents lblAdd_subscripption_parse_type_label As Label
    Friend WithEvents tbxAdd_subscription_parse_type As TextBox
    Friend WithEvents tbxAdd_subscription_ip_address As TextBox
    Friend WithEvents tbxAdd_subscription_record_no As TextBox
    Friend WithEvents lblRemove_subscription_record_no_label As Label
    Friend WithEvents tbxRemove_subscription_record_no As TextBox
    Friend WithEvents btnRemove_subscription As Button
    Friend WithEvents btnAdd_subscription As Button
    Friend WithEvents btnStop As Button
    Friend WithEvents btnStart As Button
    Friend WithEvents cbxActivate_control_panel As CheckBox
    Friend WithEvents lblUdp_packet_queue_size_label As Label
    Friend WithEvents lblUdp_packet_queue_size As Label
    Friend WithEvents cbxLog_received_values As CheckBox
End Class
