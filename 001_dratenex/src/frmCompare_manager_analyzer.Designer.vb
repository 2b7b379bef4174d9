<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompare_manager_analyzer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompare_manager_analyzer))
        Me.gbxStatus = New System.Windows.Forms.GroupBox()
        Me.tblpStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSubscriptions_label = New System.Windows.Forms.Label()
        Me.lblSubscriptions = New System.Windows.Forms.Label()
        Me.lblStatus_label = New System.Windows.Forms.Label()
        Me.lblLatest_run_label = New System.Windows.Forms.Label()
        Me.lblLatest_run = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblSubscription_dictionary_size_label = New System.Windows.Forms.Label()
        Me.lblSubscription_dictionary_size = New System.Windows.Forms.Label()
        Me.lblProcess_value_changed_queue_size_label = New System.Windows.Forms.Label()
        Me.lblProcess_value_changed_queue_size = New System.Windows.Forms.Label()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.gbxControl_panel = New System.Windows.Forms.GroupBox()
        Me.lblAdd_subscription_record_no_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscription_process_value_1_label = New System.Windows.Forms.Label()
        Me.lblAdd_subscripption_process_value_2_label = New System.Windows.Forms.Label()
        Me.tbxAdd_subscription_process_value_2 = New System.Windows.Forms.TextBox()
        Me.tbxAdd_subscription_process_value_1 = New System.Windows.Forms.TextBox()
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
        Me.gbxStatus.Size = New System.Drawing.Size(676, 135)
        Me.gbxStatus.TabIndex = 2
        Me.gbxStatus.TabStop = False
        Me.gbxStatus.Text = "Status"
        '
        'tblpStatus
        '
        Me.tblpStatus.ColumnCount = 4
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions_label, 0, 2)
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions, 1, 2)
        Me.tblpStatus.Controls.Add(Me.lblStatus_label, 0, 0)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run_label, 0, 1)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run, 1, 1)
        Me.tblpStatus.Controls.Add(Me.lblStatus, 1, 0)
        Me.tblpStatus.Controls.Add(Me.lblSubscription_dictionary_size_label, 0, 3)
        Me.tblpStatus.Controls.Add(Me.lblSubscription_dictionary_size, 1, 3)
        Me.tblpStatus.Controls.Add(Me.lblProcess_value_changed_queue_size_label, 2, 0)
        Me.tblpStatus.Controls.Add(Me.lblProcess_value_changed_queue_size, 3, 0)
        Me.tblpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStatus.Location = New System.Drawing.Point(3, 16)
        Me.tblpStatus.Name = "tblpStatus"
        Me.tblpStatus.RowCount = 4
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpStatus.Size = New System.Drawing.Size(670, 116)
        Me.tblpStatus.TabIndex = 0
        '
        'lblSubscriptions_label
        '
        Me.lblSubscriptions_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions_label.Location = New System.Drawing.Point(3, 58)
        Me.lblSubscriptions_label.Name = "lblSubscriptions_label"
        Me.lblSubscriptions_label.Size = New System.Drawing.Size(94, 29)
        Me.lblSubscriptions_label.TabIndex = 0
        Me.lblSubscriptions_label.Text = "Subscriptions:"
        Me.lblSubscriptions_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscriptions
        '
        Me.lblSubscriptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions.Location = New System.Drawing.Point(103, 58)
        Me.lblSubscriptions.Name = "lblSubscriptions"
        Me.lblSubscriptions.Size = New System.Drawing.Size(94, 29)
        Me.lblSubscriptions.TabIndex = 1
        Me.lblSubscriptions.Text = "-"
        Me.lblSubscriptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus_label
        '
        Me.lblStatus_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus_label.Location = New System.Drawing.Point(3, 0)
        Me.lblStatus_label.Name = "lblStatus_label"
        Me.lblStatus_label.Size = New System.Drawing.Size(94, 29)
        Me.lblStatus_label.TabIndex = 2
        Me.lblStatus_label.Text = "Status:"
        Me.lblStatus_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run_label
        '
        Me.lblLatest_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run_label.Location = New System.Drawing.Point(3, 29)
        Me.lblLatest_run_label.Name = "lblLatest_run_label"
        Me.lblLatest_run_label.Size = New System.Drawing.Size(94, 29)
        Me.lblLatest_run_label.TabIndex = 3
        Me.lblLatest_run_label.Text = "Latest run:"
        Me.lblLatest_run_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run
        '
        Me.lblLatest_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run.Location = New System.Drawing.Point(103, 29)
        Me.lblLatest_run.Name = "lblLatest_run"
        Me.lblLatest_run.Size = New System.Drawing.Size(94, 29)
        Me.lblLatest_run.TabIndex = 4
        Me.lblLatest_run.Text = "-"
        Me.lblLatest_run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblStatus.BackColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(103, 4)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(20, 20)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSubscription_dictionary_size_label
        '
        Me.lblSubscription_dictionary_size_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscription_dictionary_size_label.Location = New System.Drawing.Point(3, 87)
        Me.lblSubscription_dictionary_size_label.Name = "lblSubscription_dictionary_size_label"
        Me.lblSubscription_dictionary_size_label.Size = New System.Drawing.Size(94, 29)
        Me.lblSubscription_dictionary_size_label.TabIndex = 6
        Me.lblSubscription_dictionary_size_label.Text = "Sub dict size:"
        Me.lblSubscription_dictionary_size_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscription_dictionary_size
        '
        Me.lblSubscription_dictionary_size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscription_dictionary_size.Location = New System.Drawing.Point(103, 87)
        Me.lblSubscription_dictionary_size.Name = "lblSubscription_dictionary_size"
        Me.lblSubscription_dictionary_size.Size = New System.Drawing.Size(94, 29)
        Me.lblSubscription_dictionary_size.TabIndex = 7
        Me.lblSubscription_dictionary_size.Text = "-"
        Me.lblSubscription_dictionary_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcess_value_changed_queue_size_label
        '
        Me.lblProcess_value_changed_queue_size_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_changed_queue_size_label.Location = New System.Drawing.Point(203, 0)
        Me.lblProcess_value_changed_queue_size_label.Name = "lblProcess_value_changed_queue_size_label"
        Me.lblProcess_value_changed_queue_size_label.Size = New System.Drawing.Size(94, 29)
        Me.lblProcess_value_changed_queue_size_label.TabIndex = 8
        Me.lblProcess_value_changed_queue_size_label.Text = "Pending changes:"
        Me.lblProcess_value_changed_queue_size_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_value_changed_queue_size
        '
        Me.lblProcess_value_changed_queue_size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_value_changed_queue_size.Location = New System.Drawing.Point(303, 0)
        Me.lblProcess_value_changed_queue_size.Name = "lblProcess_value_changed_queue_size"
        Me.lblProcess_value_changed_queue_size.Size = New System.Drawing.Size(364, 29)
        Me.lblProcess_value_changed_queue_size.TabIndex = 9
        Me.lblProcess_value_changed_queue_size.Text = "-"
        Me.lblProcess_value_changed_queue_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Enabled = True
        Me.tmrRefresh.Interval = 500
        '
        'gbxControl_panel
        '
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscription_process_value_1_label)
        Me.gbxControl_panel.Controls.Add(Me.lblAdd_subscripption_process_value_2_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_process_value_2)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_process_value_1)
        Me.gbxControl_panel.Controls.Add(Me.tbxAdd_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.lblRemove_subscription_record_no_label)
        Me.gbxControl_panel.Controls.Add(Me.tbxRemove_subscription_record_no)
        Me.gbxControl_panel.Controls.Add(Me.btnRemove_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnAdd_subscription)
        Me.gbxControl_panel.Controls.Add(Me.btnStop)
        Me.gbxControl_panel.Controls.Add(Me.btnStart)
        Me.gbxControl_panel.Controls.Add(Me.cbxActivate_control_panel)
        Me.gbxControl_panel.Location = New System.Drawing.Point(12, 153)
        Me.gbxControl_panel.Name = "gbxControl_panel"
        Me.gbxControl_panel.Size = New System.Drawing.Size(676, 135)
        Me.gbxControl_panel.TabIndex = 3
        Me.gbxControl_panel.TabStop = False
        Me.gbxControl_panel.Text = "Control panel"
        '
        'lblAdd_subscription_record_no_label
        '
        Me.lblAdd_subscription_record_no_label.AutoSize = True
        Me.lblAdd_subscription_record_no_label.Location = New System.Drawing.Point(172, 24)
        Me.lblAdd_subscription_record_no_label.Name = "lblAdd_subscription_record_no_label"
        Me.lblAdd_subscription_record_no_label.Size = New System.Drawing.Size(60, 13)
        Me.lblAdd_subscription_record_no_label.TabIndex = 12
        Me.lblAdd_subscription_record_no_label.Text = "Record no:"
        '
        'lblAdd_subscription_process_value_1_label
        '
        Me.lblAdd_subscription_process_value_1_label.AutoSize = True
        Me.lblAdd_subscription_process_value_1_label.Location = New System.Drawing.Point(280, 23)
        Me.lblAdd_subscription_process_value_1_label.Name = "lblAdd_subscription_process_value_1_label"
        Me.lblAdd_subscription_process_value_1_label.Size = New System.Drawing.Size(60, 13)
        Me.lblAdd_subscription_process_value_1_label.TabIndex = 11
        Me.lblAdd_subscription_process_value_1_label.Text = "IP-address:"
        '
        'lblAdd_subscripption_process_value_2_label
        '
        Me.lblAdd_subscripption_process_value_2_label.AutoSize = True
        Me.lblAdd_subscripption_process_value_2_label.Location = New System.Drawing.Point(432, 24)
        Me.lblAdd_subscripption_process_value_2_label.Name = "lblAdd_subscripption_process_value_2_label"
        Me.lblAdd_subscripption_process_value_2_label.Size = New System.Drawing.Size(58, 13)
        Me.lblAdd_subscripption_process_value_2_label.TabIndex = 10
        Me.lblAdd_subscripption_process_value_2_label.Text = "P. value 2:"
        '
        'tbxAdd_subscription_process_value_2
        '
        Me.tbxAdd_subscription_process_value_2.Enabled = False
        Me.tbxAdd_subscription_process_value_2.Location = New System.Drawing.Point(496, 21)
        Me.tbxAdd_subscription_process_value_2.Name = "tbxAdd_subscription_process_value_2"
        Me.tbxAdd_subscription_process_value_2.Size = New System.Drawing.Size(52, 20)
        Me.tbxAdd_subscription_process_value_2.TabIndex = 9
        '
        'tbxAdd_subscription_process_value_1
        '
        Me.tbxAdd_subscription_process_value_1.Enabled = False
        Me.tbxAdd_subscription_process_value_1.Location = New System.Drawing.Point(346, 20)
        Me.tbxAdd_subscription_process_value_1.Name = "tbxAdd_subscription_process_value_1"
        Me.tbxAdd_subscription_process_value_1.Size = New System.Drawing.Size(80, 20)
        Me.tbxAdd_subscription_process_value_1.TabIndex = 8
        '
        'tbxAdd_subscription_record_no
        '
        Me.tbxAdd_subscription_record_no.Enabled = False
        Me.tbxAdd_subscription_record_no.Location = New System.Drawing.Point(238, 20)
        Me.tbxAdd_subscription_record_no.Name = "tbxAdd_subscription_record_no"
        Me.tbxAdd_subscription_record_no.Size = New System.Drawing.Size(36, 20)
        Me.tbxAdd_subscription_record_no.TabIndex = 7
        '
        'lblRemove_subscription_record_no_label
        '
        Me.lblRemove_subscription_record_no_label.AutoSize = True
        Me.lblRemove_subscription_record_no_label.Location = New System.Drawing.Point(430, 53)
        Me.lblRemove_subscription_record_no_label.Name = "lblRemove_subscription_record_no_label"
        Me.lblRemove_subscription_record_no_label.Size = New System.Drawing.Size(60, 13)
        Me.lblRemove_subscription_record_no_label.TabIndex = 6
        Me.lblRemove_subscription_record_no_label.Text = "Record no:"
        '
        'tbxRemove_subscription_record_no
        '
        Me.tbxRemove_subscription_record_no.Enabled = False
        Me.tbxRemove_subscription_record_no.Location = New System.Drawing.Point(496, 50)
        Me.tbxRemove_subscription_record_no.Name = "tbxRemove_subscription_record_no"
        Me.tbxRemove_subscription_record_no.Size = New System.Drawing.Size(52, 20)
        Me.tbxRemove_subscription_record_no.TabIndex = 5
        '
        'btnRemove_subscription
        '
        Me.btnRemove_subscription.Enabled = False
        Me.btnRemove_subscription.Location = New System.Drawing.Point(554, 48)
        Me.btnRemove_subscription.Name = "btnRemove_subscription"
        Me.btnRemove_subscription.Size = New System.Drawing.Size(116, 23)
        Me.btnRemove_subscription.TabIndex = 4
        Me.btnRemove_subscription.Text = "Remove subscription"
        Me.btnRemove_subscription.UseVisualStyleBackColor = True
        '
        'btnAdd_subscription
        '
        Me.btnAdd_subscription.Enabled = False
        Me.btnAdd_subscription.Location = New System.Drawing.Point(554, 19)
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
        'frmCompare_manager_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 326)
        Me.Controls.Add(Me.gbxControl_panel)
        Me.Controls.Add(Me.gbxStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCompare_manager_analyzer"
        Me.Text = "Compare manager"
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
    Friend WithEvents lblSubscription_dictionary_size_label As System.Windows.Forms.Label
    Friend WithEvents lblSubscription_dictionary_size As System.Windows.Forms.Label
    Friend WithEvents gbxControl_panel As System.Windows.Forms.GroupBox
    Friend WithEvents cbxActivate_control_panel As System.Windows.Forms.CheckBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnRemove_subscription As System.Windows.Forms.Button
    Friend WithEvents btnAdd_subscription As System.Windows.Forms.Button
    Friend WithEvents lblAdd_subscription_record_no_label As System.Windows.Forms.Label
    Friend WithEvents lblAdd_subscription_process_value_1_label As System.Windows.Forms.Label
    Friend WithEvents lblAdd_subscripption_process_value_2_label As System.Windows.Forms.Label
    Friend WithEvents tbxAdd_subscription_process_value_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxAdd_subscription_process_value_1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxAdd_subscription_record_no As System.Windows.Forms.TextBox
    Friend WithEvents lblRemove_subscription_record_no_label As System.Windows.Forms.Label
    Friend WithEvents tbxRemove_subscription_record_no As System.Windows.Forms.TextBox
    Friend WithEvents lblProcess_value_changed_queue_size_label As System.Windows.Forms.Label
    Friend WithEvents lblProcess_value_changed_queue_size As System.Windows.Forms.Label
End Class
