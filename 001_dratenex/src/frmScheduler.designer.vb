Partial Class frmScheduler
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScheduler))
        Me.tmrSchedule_timer = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblTime_remaining = New System.Windows.Forms.Label()
        Me.lblProgress_message = New System.Windows.Forms.Label()
        Me.btnToggle_timer = New System.Windows.Forms.Button()
        Me.btnClear_start_file = New System.Windows.Forms.Button()
        Me.btnClear_settings = New System.Windows.Forms.Button()
        Me.btnUpdate_fensavo = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.bwPrinter = New System.ComponentModel.BackgroundWorker()
        Me.tmrPrinter = New System.Windows.Forms.Timer(Me.components)
        Me.bwEvents = New System.ComponentModel.BackgroundWorker()
        Me.tmrEvents = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSystem_messages = New System.ComponentModel.BackgroundWorker()
        Me.tmrSystem_messages = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnPrint_threaded_queue = New System.Windows.Forms.Button()
        Me.cbUseThreadedPrint = New System.Windows.Forms.CheckBox()
        Me.btnToggle_central = New System.Windows.Forms.Button()
        Me.btnConfigure_mail = New System.Windows.Forms.Button()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.cbxDebug_log = New System.Windows.Forms.CheckBox()
        Me.btnCalculate_performance = New System.Windows.Forms.Button()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.bgwRemove_logg_files = New System.ComponentModel.BackgroundWorker()
        Me.tmrRemove_logg_files = New System.Windows.Forms.Timer(Me.components)
        Me.bgwRemove_expired_schedules = New System.ComponentModel.BackgroundWorker()
        Me.tmrRemove_expired_schedules = New System.Windows.Forms.Timer(Me.components)
        Me.bgwHeart_beat = New System.ComponentModel.BackgroundWorker()
        Me.tmrHeart_beat = New System.Windows.Forms.Timer(Me.components)
        Me.tmrReinitialize_global_parameters = New System.Windows.Forms.Timer(Me.components)
        Me.bgwExecute_sql_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrExecute_sql_queue = New System.Windows.Forms.Timer(Me.components)
        Me.bgwAutomatic_stop_reasons = New System.ComponentModel.BackgroundWorker()
        Me.tmrAutomatic_stop_reasons = New System.Windows.Forms.Timer(Me.components)
        Me.bgwPerformance_calculations = New System.ComponentModel.BackgroundWorker()
        Me.tmrPerformance_calculation = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSynchronize_production_settings = New System.ComponentModel.BackgroundWorker()
        Me.tmrSynchronize_production_settings = New System.Windows.Forms.Timer(Me.components)
        Me.bgwVerify_files_i_a = New System.ComponentModel.BackgroundWorker()
        Me.tmrVerify_files_i_a = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdate_tools_from_Monitor = New System.Windows.Forms.Timer(Me.components)
        Me.bgwUpdate_tools_from_monitor = New System.ComponentModel.BackgroundWorker()
        Me.tmrUpdate_warehouselocation_from_monitor = New System.Windows.Forms.Timer(Me.components)
        Me.bgwUpdate_warehouse_location_from_monitor = New System.ComponentModel.BackgroundWorker()
        Me.tmrSF265StartWorkOrderFromQPS = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDelete_log_files = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSF274_tool_check = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSF274_tool_check = New System.ComponentModel.BackgroundWorker()
        Me.tmrCalculate_planned_and_possible_production_today = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCalculate_planned_and_possible_production_today = New System.ComponentModel.BackgroundWorker()
        Me.tmrEscalation = New System.Windows.Forms.Timer(Me.components)
        Me.bgwEscalation = New System.ComponentModel.BackgroundWorker()
        Me.bgwApply_default_production_settings_on_parts = New System.ComponentModel.BackgroundWorker()
        Me.tmrApply_default_production_settings_on_parts = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFensavo_complementary_create_card_history_record = New System.Windows.Forms.Timer(Me.components)
        Me.bgwFensavo_complementary_create_card_history_record = New System.ComponentModel.BackgroundWorker()
        Me.tmrMemory_usage = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDeleteOldArchiveFiles = New System.Windows.Forms.Timer(Me.components)
        Me.bgwDeleteOldArchiveFiles = New System.ComponentModel.BackgroundWorker()
        Me.tmrSF332 = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSF332 = New System.ComponentModel.BackgroundWorker()
        Me.tmrGetCompany_settings = New System.Windows.Forms.Timer(Me.components)
        Me.bgwGetCompany_settings = New System.ComponentModel.BackgroundWorker()
        Me.tmrCalculateTarget = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCalculateTarget = New System.ComponentModel.BackgroundWorker()
        Me.bgwCALVAVO = New System.ComponentModel.BackgroundWorker()
        Me.tmrCALVAVO = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCreateTargets = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCreateTargets = New System.ComponentModel.BackgroundWorker()
        Me.tmrCanea = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCanea = New System.ComponentModel.BackgroundWorker()
        Me.tmrDorlavia_print = New System.Windows.Forms.Timer(Me.components)
        Me.bgwDorlavia_print = New System.ComponentModel.BackgroundWorker()
        Me.tmrCheck_status_queue = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCheck_status_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrDelete_old_sys_message_records = New System.Windows.Forms.Timer(Me.components)
        Me.bgwDelete_old_sys_message_records = New System.ComponentModel.BackgroundWorker()
        Me.tmrIFS_check_signed_in = New System.Windows.Forms.Timer(Me.components)
        Me.bgwIFS_check_signed_in = New System.ComponentModel.BackgroundWorker()
        Me.tmr5036FileCopy = New System.Windows.Forms.Timer(Me.components)
        Me.tmrArchiveReportingBundles = New System.Windows.Forms.Timer(Me.components)
        Me.bgwArchiveReportingBundle = New System.ComponentModel.BackgroundWorker()
        Me.tmrSF462 = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSF462 = New System.ComponentModel.BackgroundWorker()
        Me.tmrSF464 = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSF464 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrSchedule_timer
        '
        Me.tmrSchedule_timer.Interval = 180000
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblMessage, 2)
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(3, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(368, 35)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "lblMessage"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTime_remaining
        '
        Me.lblTime_remaining.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTime_remaining, 2)
        Me.lblTime_remaining.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_remaining.Location = New System.Drawing.Point(3, 35)
        Me.lblTime_remaining.Name = "lblTime_remaining"
        Me.lblTime_remaining.Size = New System.Drawing.Size(368, 35)
        Me.lblTime_remaining.TabIndex = 1
        Me.lblTime_remaining.Text = "lbltime_remaing"
        Me.lblTime_remaining.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgress_message
        '
        Me.lblProgress_message.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblProgress_message, 2)
        Me.lblProgress_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress_message.Location = New System.Drawing.Point(3, 70)
        Me.lblProgress_message.Name = "lblProgress_message"
        Me.lblProgress_message.Size = New System.Drawing.Size(368, 35)
        Me.lblProgress_message.TabIndex = 2
        Me.lblProgress_message.Text = "lblProgress_message"
        Me.lblProgress_message.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnToggle_timer
        '
        Me.btnToggle_timer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_timer.Location = New System.Drawing.Point(3, 108)
        Me.btnToggle_timer.Name = "btnToggle_timer"
        Me.btnToggle_timer.Size = New System.Drawing.Size(181, 29)
        Me.btnToggle_timer.TabIndex = 3
        Me.btnToggle_timer.Text = "Pause"
        Me.btnToggle_timer.UseVisualStyleBackColor = True
        '
        'btnClear_start_file
        '
        Me.btnClear_start_file.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_start_file.Location = New System.Drawing.Point(190, 108)
        Me.btnClear_start_file.Name = "btnClear_start_file"
        Me.btnClear_start_file.Size = New System.Drawing.Size(181, 29)
        Me.btnClear_start_file.TabIndex = 4
        Me.btnClear_start_file.Text = "Clear start file"
        Me.btnClear_start_file.UseVisualStyleBackColor = True
        '
        'btnClear_settings
        '
        Me.btnClear_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_settings.Location = New System.Drawing.Point(3, 143)
        Me.btnClear_settings.Name = "btnClear_settings"
        Me.btnClear_settings.Size = New System.Drawing.Size(181, 29)
        Me.btnClear_settings.TabIndex = 5
        Me.btnClear_settings.Text = "Clear settings"
        Me.btnClear_settings.UseVisualStyleBackColor = True
        '
        'btnUpdate_fensavo
        '
        Me.btnUpdate_fensavo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_fensavo.Location = New System.Drawing.Point(190, 143)
        Me.btnUpdate_fensavo.Name = "btnUpdate_fensavo"
        Me.btnUpdate_fensavo.Size = New System.Drawing.Size(181, 29)
        Me.btnUpdate_fensavo.TabIndex = 6
        Me.btnUpdate_fensavo.Text = "Update fensavo"
        Me.btnUpdate_fensavo.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersion.Location = New System.Drawing.Point(190, 280)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(181, 16)
        Me.lblVersion.TabIndex = 7
        Me.lblVersion.Text = "v. 2014-12-11"
        '
        'tmrPrinter
        '
        Me.tmrPrinter.Interval = 1000
        '
        'tmrEvents
        '
        Me.tmrEvents.Interval = 10000
        '
        'tmrSystem_messages
        '
        Me.tmrSystem_messages.Interval = 10000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrint_threaded_queue, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbUseThreadedPrint, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVersion, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear_settings, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUpdate_fensavo, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear_start_file, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnToggle_timer, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProgress_message, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTime_remaining, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMessage, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnToggle_central, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnConfigure_mail, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTime, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxDebug_log, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCalculate_performance, 1, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(374, 296)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'btnPrint_threaded_queue
        '
        Me.btnPrint_threaded_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint_threaded_queue.Location = New System.Drawing.Point(190, 248)
        Me.btnPrint_threaded_queue.Name = "btnPrint_threaded_queue"
        Me.btnPrint_threaded_queue.Size = New System.Drawing.Size(181, 29)
        Me.btnPrint_threaded_queue.TabIndex = 15
        Me.btnPrint_threaded_queue.Text = "Show threaded print queue"
        Me.btnPrint_threaded_queue.UseVisualStyleBackColor = True
        '
        'cbUseThreadedPrint
        '
        Me.cbUseThreadedPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbUseThreadedPrint.Location = New System.Drawing.Point(3, 248)
        Me.cbUseThreadedPrint.Name = "cbUseThreadedPrint"
        Me.cbUseThreadedPrint.Size = New System.Drawing.Size(181, 29)
        Me.cbUseThreadedPrint.TabIndex = 14
        Me.cbUseThreadedPrint.Text = "Använd trådad utskrift"
        Me.cbUseThreadedPrint.UseVisualStyleBackColor = True
        '
        'btnToggle_central
        '
        Me.btnToggle_central.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_central.Location = New System.Drawing.Point(3, 178)
        Me.btnToggle_central.Name = "btnToggle_central"
        Me.btnToggle_central.Size = New System.Drawing.Size(181, 29)
        Me.btnToggle_central.TabIndex = 9
        Me.btnToggle_central.Text = "Running local"
        Me.btnToggle_central.UseVisualStyleBackColor = True
        '
        'btnConfigure_mail
        '
        Me.btnConfigure_mail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnConfigure_mail.Location = New System.Drawing.Point(190, 178)
        Me.btnConfigure_mail.Name = "btnConfigure_mail"
        Me.btnConfigure_mail.Size = New System.Drawing.Size(181, 29)
        Me.btnConfigure_mail.TabIndex = 10
        Me.btnConfigure_mail.Text = "Configure mail-server"
        Me.btnConfigure_mail.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime.Location = New System.Drawing.Point(3, 280)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(181, 16)
        Me.lblTime.TabIndex = 11
        Me.lblTime.Text = "2016-11-16 10:31:00"
        '
        'cbxDebug_log
        '
        Me.cbxDebug_log.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDebug_log.Location = New System.Drawing.Point(3, 213)
        Me.cbxDebug_log.Name = "cbxDebug_log"
        Me.cbxDebug_log.Size = New System.Drawing.Size(181, 29)
        Me.cbxDebug_log.TabIndex = 12
        Me.cbxDebug_log.Text = "Aktivera debug loggning"
        Me.cbxDebug_log.UseVisualStyleBackColor = True
        '
        'btnCalculate_performance
        '
        Me.btnCalculate_performance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCalculate_performance.Location = New System.Drawing.Point(190, 213)
        Me.btnCalculate_performance.Name = "btnCalculate_performance"
        Me.btnCalculate_performance.Size = New System.Drawing.Size(181, 29)
        Me.btnCalculate_performance.TabIndex = 13
        Me.btnCalculate_performance.Text = "Performance review"
        Me.btnCalculate_performance.UseVisualStyleBackColor = True
        '
        'tmrClock
        '
        Me.tmrClock.Interval = 1000
        '
        'tmrRemove_logg_files
        '
        Me.tmrRemove_logg_files.Interval = 86400000
        '
        'tmrRemove_expired_schedules
        '
        Me.tmrRemove_expired_schedules.Interval = 5000
        '
        'tmrHeart_beat
        '
        Me.tmrHeart_beat.Interval = 30000
        '
        'tmrReinitialize_global_parameters
        '
        Me.tmrReinitialize_global_parameters.Interval = 15000
        '
        'tmrExecute_sql_queue
        '
        Me.tmrExecute_sql_queue.Interval = 60000
        '
        'tmrAutomatic_stop_reasons
        '
        Me.tmrAutomatic_stop_reasons.Interval = 60000
        '
        'tmrPerformance_calculation
        '
        Me.tmrPerformance_calculation.Enabled = True
        Me.tmrPerformance_calculation.Interval = 60000
        '
        'tmrSynchronize_production_settings
        '
        Me.tmrSynchronize_production_settings.Enabled = True
        Me.tmrSynchronize_production_settings.Interval = 10000
        '
        'tmrVerify_files_i_a
        '
        Me.tmrVerify_files_i_a.Enabled = True
        Me.tmrVerify_files_i_a.Interval = 10000
        '
        'tmrUpdate_tools_from_Monitor
        '
        Me.tmrUpdate_tools_from_Monitor.Enabled = True
        Me.tmrUpdate_tools_from_Monitor.Interval = 900000
        '
        'tmrUpdate_warehouselocation_from_monitor
        '
        Me.tmrUpdate_warehouselocation_from_monitor.Enabled = True
        Me.tmrUpdate_warehouselocation_from_monitor.Interval = 300000
        '
        'tmrSF265StartWorkOrderFromQPS
        '
        Me.tmrSF265StartWorkOrderFromQPS.Interval = 60000
        '
        'tmrDelete_log_files
        '
        Me.tmrDelete_log_files.Interval = 10000
        '
        'tmrSF274_tool_check
        '
        Me.tmrSF274_tool_check.Interval = 30000
        '
        'tmrCalculate_planned_and_possible_production_today
        '
        Me.tmrCalculate_planned_and_possible_production_today.Interval = 10000
        '
        'tmrEscalation
        '
        Me.tmrEscalation.Interval = 120000
        '
        'tmrApply_default_production_settings_on_parts
        '
        Me.tmrApply_default_production_settings_on_parts.Enabled = True
        Me.tmrApply_default_production_settings_on_parts.Interval = 60000
        '
        'tmrFensavo_complementary_create_card_history_record
        '
        Me.tmrFensavo_complementary_create_card_history_record.Enabled = True
        Me.tmrFensavo_complementary_create_card_history_record.Interval = 600000
        '
        'tmrMemory_usage
        '
        Me.tmrMemory_usage.Enabled = True
        Me.tmrMemory_usage.Interval = 900000
        '
        'tmrDeleteOldArchiveFiles
        '
        Me.tmrDeleteOldArchiveFiles.Enabled = True
        Me.tmrDeleteOldArchiveFiles.Interval = 10800000
        '
        'tmrSF332
        '
        Me.tmrSF332.Enabled = True
        Me.tmrSF332.Interval = 60000
        '
        'tmrGetCompany_settings
        '
        Me.tmrGetCompany_settings.Enabled = True
        Me.tmrGetCompany_settings.Interval = 10000
        '
        'tmrCalculateTarget
        '
        Me.tmrCalculateTarget.Enabled = True
        Me.tmrCalculateTarget.Interval = 60000
        '
        'tmrCALVAVO
        '
        Me.tmrCALVAVO.Enabled = True
        Me.tmrCALVAVO.Interval = 10000
        '
        'tmrCreateTargets
        '
        Me.tmrCreateTargets.Enabled = True
        Me.tmrCreateTargets.Interval = 60000
        '
        'tmrDorlavia_print
        '
        Me.tmrDorlavia_print.Enabled = True
        Me.tmrDorlavia_print.Interval = 5000
        '
        'tmrCheck_status_queue
        '
        Me.tmrCheck_status_queue.Enabled = True
        Me.tmrCheck_status_queue.Interval = 60000
        '
        'tmrDelete_old_sys_message_records
        '
        Me.tmrDelete_old_sys_message_records.Interval = 3600000
        '
        'tmrIFS_check_signed_in
        '
        Me.tmrIFS_check_signed_in.Enabled = True
        Me.tmrIFS_check_signed_in.Interval = 60000
        '
        'tmr5036FileCopy
        '
        Me.tmr5036FileCopy.Enabled = True
        Me.tmr5036FileCopy.Interval = 2000
        '
        'tmrArchiveReportingBundles
        '
        Me.tmrArchiveReportingBundles.Enabled = True
        Me.tmrArchiveReportingBundles.Interval = 3600000
        '
        'tmrSF462
        '
        Me.tmrSF462.Enabled = True
        Me.tmrSF462.Interval = 10000
        '
        'tmrSF464
        '
        Me.tmrSF464.Enabled = True
        Me.tmrSF464.Interval = 1800000
        '
        'frmScheduler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 296)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(390, 335)
        Me.MinimumSize = New System.Drawing.Size(370, 335)
        Me.Name = "frmScheduler"
        Me.Text = "Fensavo Scheduler"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrSchedule_timer As System.Windows.Forms.Timer
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblTime_remaining As System.Windows.Forms.Label
    Friend WithEvents lblProgress_message As System.Windows.Forms.Label
    Friend WithEvents btnToggle_timer As System.Windows.Forms.Button
    Friend WithEvents btnClear_start_file As System.Windows.Forms.Button
    Friend WithEvents btnClear_settings As System.Windows.Forms.Button
    Friend WithEvents btnUpdate_fensavo As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents bwPrinter As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrPrinter As System.Windows.Forms.Timer
    Friend WithEvents bwEvents As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrEvents As System.Windows.Forms.Timer
    Friend WithEvents bgwSystem_messages As System.ComponentModel.BackgroundWorker
End Class
