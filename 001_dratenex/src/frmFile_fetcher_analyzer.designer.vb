<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFile_fetcher_analyzer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFile_fetcher_analyzer))
        Me.gbxStatus = New System.Windows.Forms.GroupBox()
        Me.tblpStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSubscriptions_label = New System.Windows.Forms.Label()
        Me.lblSubscriptions = New System.Windows.Forms.Label()
        Me.lblStatus_label = New System.Windows.Forms.Label()
        Me.lblLatest_run_label = New System.Windows.Forms.Label()
        Me.lblLatest_run = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.gbxControl_panel = New System.Windows.Forms.GroupBox()
        Me.tbxBackup_folder = New System.Windows.Forms.TextBox()
        Me.tbxDestination_folder = New System.Windows.Forms.TextBox()
        Me.lblBackup_folder = New System.Windows.Forms.Label()
        Me.lblDestination_folder = New System.Windows.Forms.Label()
        Me.lblAdd_subscription_record_no_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscription_ip_address_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscripption_port_label = New System.Windows.Forms.Label()
        Me.tbxAdd_subscription_port = New System.Windows.Forms.TextBox()
        Me.tbxAdd_subscription_ip_address = New System.Windows.Forms.TextBox()
        Me.tbxAdd_subscription_record_no = New System.Windows.Forms.TextBox()
        Me.lblRemove_subscription_record_no_label = New System.Windows.Forms.Label()
        Me.tbxRemove_subscription_record_no = New System.Windows.Forms.TextBox()
        Me.btnRemove_subscription = New System.Windows.Forms.Button()
        Me.btnAdd_subscription = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.cbxActivate_control_panel = New System.Windows.Forms.CheckBox()
        Me.gbxStatus.SuspendLayout()
        Me.tblpStatus.SuspendLayout()
        Me.gbxControl_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxStatus
        '
        Me.gbxStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxStatus.Controls.Add(Me.tblpStatus)
        Me.gbxStatus.Location = New System.Drawing.Point(12, 12)
        Me.gbxStatus.Name = "gbxStatus"
        Me.gbxStatus.Size = New System.Drawing.Size(623, 97)
        Me.gbxStatus.TabIndex = 2
        Me.gbxStatus.TabStop = False
        Me.gbxStatus.Text = "Status"
        '
        'tblpStatus
        '
        Me.tblpStatus.ColumnCount = 2
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions_label, 0, 2)
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions, 1, 2)
        Me.tblpStatus.Controls.Add(Me.lblStatus_label, 0, 0)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run_label, 0, 1)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run, 1, 1)
        Me.tblpStatus.Controls.Add(Me.lblStatus, 1, 0)
        Me.tblpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStatus.Location = New System.Drawing.Point(3, 16)
        Me.tblpStatus.Name = "tblpStatus"
        Me.tblpStatus.RowCount = 3
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.Size = New System.Drawing.Size(617, 78)
        Me.tblpStatus.TabIndex = 0
        '
        'lblSubscriptions_label
        '
        Me.lblSubscriptions_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions_label.Location = New System.Drawing.Point(3, 52)
        Me.lblSubscriptions_label.Name = "lblSubscriptions_label"
        Me.lblSubscriptions_label.Size = New System.Drawing.Size(94, 26)
        Me.lblSubscriptions_label.TabIndex = 0
        Me.lblSubscriptions_label.Text = "Subscriptions:"
        Me.lblSubscriptions_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscriptions
        '
        Me.lblSubscriptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions.Location = New System.Drawing.Point(103, 52)
        Me.lblSubscriptions.Name = "lblSubscriptions"
        Me.lblSubscriptions.Size = New System.Drawing.Size(511, 26)
        Me.lblSubscriptions.TabIndex = 1
        Me.lblSubscriptions.Text = "-"
        Me.lblSubscriptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus_label
        '
        Me.lblStatus_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus_label.Location = New System.Drawing.Point(3, 0)
        Me.lblStatus_label.Name = "lblStatus_label"
        Me.lblStatus_label.Size = New System.Drawing.Size(94, 26)
        Me.lblStatus_label.TabIndex = 2
        Me.lblStatus_label.Text = "Status:"
        Me.lblStatus_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run_label
        '
        Me.lblLatest_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run_label.Location = New System.Drawing.Point(3, 26)
        Me.lblLatest_run_label.Name = "lblLatest_run_label"
        Me.lblLatest_run_label.Size = New System.Drawing.Size(94, 26)
        Me.lblLatest_run_label.TabIndex = 3
        Me.lblLatest_run_label.Text = "Latest run:"
        Me.lblLatest_run_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run
        '
        Me.lblLatest_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run.Location = New System.Drawing.Point(103, 26)
        Me.lblLatest_run.Name = "lblLatest_run"
        Me.lblLatest_run.Size = New System.Drawing.Size(511, 26)
        Me.lblLatest_run.TabIndex = 4
        Me.lblLatest_run.Text = "-"
        Me.lblLatest_run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblStatus.BackColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(103, 3)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(20, 20)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Interval = 500
        '
        'gbxControl_panel
        '
        Me.gbxControl_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxControl_panel.Controls.Add(Me.tbxBackup_folder)
        Me.gbxControl_panel.Controls.Add(Me.tbxDestination_folder)
        Me.gbxControl_panel.Controls.Add(Me.lblBackup_folder)
        Me.gbxControl_panel.Controls.Add(Me.lblDestination_folder)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_ip_address_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscripption_port_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_port)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_ip_address)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.lblRemove_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxRemove_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.btnRemove_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnAdd_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnStop)
        Me.gbxControl_panel.Controls.Add(Me.btnStart)
        Me.gbxControl_panel.Controls.Add(Me.cbxActivate_control_panel)
        Me.gbxControl_panel.Location = New System.Drawing.Point(12, 112)
        Me.gbxControl_panel.Name = "gbxControl_panel"
        Me.gbxControl_panel.Size = New System.Drawing.Size(623, 130)
        Me.gbxControl_panel.TabIndex = 4
        Me.gbxControl_panel.TabStop = False
        Me.gbxControl_panel.Text = "Control panel"
        '
        'tbxBackup_folder
        '
        Me.tbxBackup_folder.Enabled = False
        Me.tbxBackup_folder.Location = New System.Drawing.Point(209, 73)
        Me.tbxBackup_folder.Name = "tbxBackup_folder"
        Me.tbxBackup_folder.Size = New System.Drawing.Size(282, 20)
        Me.tbxBackup_folder.TabIndex = 16
        '
        'tbxDestination_folder
        '
        Me.tbxDestination_folder.Enabled = False
        Me.tbxDestination_folder.Location = New System.Drawing.Point(210, 44)
        Me.tbxDestination_folder.Name = "tbxDestination_folder"
        Me.tbxDestination_folder.Size = New System.Drawing.Size(281, 20)
        Me.tbxDestination_folder.TabIndex = 15
        '
        'lblBackup_folder
        '
        Me.lblBackup_folder.AutoSize = True
        Me.lblBackup_folder.Location = New System.Drawing.Point(124, 76)
        Me.lblBackup_folder.Name = "lblBackup_folder"
        Me.lblBackup_folder.Size = New System.Drawing.Size(76, 13)
        Me.lblBackup_folder.TabIndex = 14
        Me.lblBackup_folder.Text = "Backup folder:"
        '
        'lblDestination_folder
        '
        Me.lblDestination_folder.AutoSize = True
        Me.lblDestination_folder.Location = New System.Drawing.Point(108, 47)
        Me.lblDestination_folder.Name = "lblDestination_folder"
        Me.lblDestination_folder.Size = New System.Drawing.Size(92, 13)
        Me.lblDestination_folder.TabIndex = 13
        Me.lblDestination_folder.Text = "Destination folder:"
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
        'lblAdd_subscripption_port_label
        '
        Me.lblAdd_subscripption_port_label.AutoSize = True
        Me.lblAdd_subscripption_port_label.Location = New System.Drawing.Point(404, 23)
        Me.lblAdd_subscripption_port_label.Name = "lblAdd_subscripption_port_label"
        Me.lblAdd_subscripption_port_label.Size = New System.Drawing.Size(29, 13)
        Me.lblAdd_subscripption_port_label.TabIndex = 10
        Me.lblAdd_subscripption_port_label.Text = "Port:"
        '
        'tbxAdd_subscription_port
        '
        Me.tbxAdd_subscription_port.Enabled = False
        Me.tbxAdd_subscription_port.Location = New System.Drawing.Point(439, 20)
        Me.tbxAdd_subscription_port.Name = "tbxAdd_subscription_port"
        Me.tbxAdd_subscription_port.Size = New System.Drawing.Size(52, 20)
        Me.tbxAdd_subscription_port.TabIndex = 9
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
        'frmFile_fetcher_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 246)
        Me.Controls.Add(Me.gbxControl_panel)
        Me.Controls.Add(Me.gbxStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFile_fetcher_analyzer"
        Me.Text = "File fetcher"
        Me.gbxStatus.ResumeLayout(False)
        Me.tblpStatus.ResumeLayout(False)
        Me.gbxControl_panel.ResumeLayout(False)
        Me.gbxControl_panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxStatus As System.Windows.Forms.GroupBox
    Friend WithEvents tblpStatus As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSubscriptions_label As System.Windows.Forms.Label
    Friend WithEvents lblSubscriptions As System.Windows.Forms.Label
    Friend WithEvents lblStatus_label As System.Windows.Forms.Label
    Friend WithEvents lblLatest_run_label As System.Windows.Forms.Label
    Friend WithEvents lblLatest_run As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
    Friend WithEvents gbxControl_panel As System.Windows.Forms.GroupBox
    Friend WithEvents tbxBackup_folder As System.Windows.Forms.TextBox
    Friend WithEvents tbxDestination_folder As System.Windows.Forms.TextBox
    Friend WithEvents lblBackup_folder As System.Windows.Forms.Label
    Friend WithEvents lblDestination_folder As System.Windows.Forms.Label
    Friend WithEvents lblAdd_subscription_record_no_label As System.Windows.Forms.Label
    Friend WithEvents lblAdd_subscription_ip_address_label As System.Windows.Forms.Label
    Friend WithEvents lblAdd_subscripption_port_label As System.Windows.Forms.Label
    Friend WithEvents tbxAdd_subscription_port As System.Windows.Forms.TextBox
    Friend WithEvents tbxAdd_subscription_ip_address As System.Windows.Forms.TextBox
    Friend WithEvents tbxAdd_subscription_record_no As System.Windows.Forms.TextBox
    Friend WithEvents lblRemove_subscription_record_no_label As System.Windows.Forms.Label
    Friend WithEvents tbxRemove_subscription_record_no As System.Windows.Forms.TextBox
    Friend WithEvents btnRemove_subscription As System.Windows.Forms.Button
    Friend WithEvents btnAdd_subscription As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cbxActivate_control_panel As System.Windows.Forms.CheckBox
End Class
