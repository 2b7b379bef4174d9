Partial Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    'OBS: Följande procedur krävs av Windows Form Designer
    'Den kan ändras med hjälp av Windows Form Designer.  
    'Ändra inte med redigeraren för programkoden.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpc_connector))
        Me.EasyDA = New OpcLabs.EasyOpc.DataAccess.EasyDAClient(Me.components)
        Me.btnClear_start_file = New System.Windows.Forms.Button()
        Me.btnClear_settings = New System.Windows.Forms.Button()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblSubscription_rate = New System.Windows.Forms.Label()
        Me.lblCompany_text = New System.Windows.Forms.Label()
        Me.lblSubscription_rate_text = New System.Windows.Forms.Label()
        Me.lblNumber_of_subscriptions = New System.Windows.Forms.Label()
        Me.lblNumber_of_subscription_text = New System.Windows.Forms.Label()
        Me.lblFailed_subscriptions = New System.Windows.Forms.Label()
        Me.lblFailed_subscriptions_text = New System.Windows.Forms.Label()
        Me.lblLatest_transaction = New System.Windows.Forms.Label()
        Me.lblStatus_of_transaction = New System.Windows.Forms.Label()
        Me.lblLatest_transaction_text = New System.Windows.Forms.Label()
        Me.lblStatus_of_transaction_text = New System.Windows.Forms.Label()
        Me.btnDownload_new_version = New System.Windows.Forms.Button()
        Me.tmrSearch_opc_write = New System.Windows.Forms.Timer(Me.components)
        Me.gbxOpc_read = New System.Windows.Forms.GroupBox()
        Me.lblNext_resubscribe_text = New System.Windows.Forms.Label()
        Me.lblNext_resubscribe = New System.Windows.Forms.Label()
        Me.gbxOpc_write = New System.Windows.Forms.GroupBox()
        Me.lblSearch_opc_write_found = New System.Windows.Forms.Label()
        Me.lblSuccessful_write = New System.Windows.Forms.Label()
        Me.lblLatest_transaction_write_text = New System.Windows.Forms.Label()
        Me.lblNext_transaction_write_text = New System.Windows.Forms.Label()
        Me.lblNext_transaction_write = New System.Windows.Forms.Label()
        Me.lblLatest_transaction_write = New System.Windows.Forms.Label()
        Me.lblSubscription_rate_write_text = New System.Windows.Forms.Label()
        Me.lblSubscription_rate_write = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.tmrSubscribe = New System.Windows.Forms.Timer(Me.components)
        Me.lblTime = New System.Windows.Forms.Label()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdate_process_value = New System.Windows.Forms.Timer(Me.components)
        Me.bwUpdate_process_value = New System.ComponentModel.BackgroundWorker()
        Me.tmrLogg_one = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLogg_five = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLogg_sixtie = New System.Windows.Forms.Timer(Me.components)
        Me.bwLogg_one = New System.ComponentModel.BackgroundWorker()
        Me.bwLogg_five = New System.ComponentModel.BackgroundWorker()
        Me.bwLogg_sixtie = New System.ComponentModel.BackgroundWorker()
        Me.tmrOpc_machines = New System.Windows.Forms.Timer(Me.components)
        Me.cbxCopy_data = New System.Windows.Forms.CheckBox()
        Me.bwCopy_to_fensavo = New System.ComponentModel.BackgroundWorker()
        Me.gbxCopy_to_fensavo = New System.Windows.Forms.GroupBox()
        Me.lblTransactions_failed_text = New System.Windows.Forms.Label()
        Me.lblTransactions_copied_text = New System.Windows.Forms.Label()
        Me.lblCopy_speed_text = New System.Windows.Forms.Label()
        Me.lblLatest_copy_run_text = New System.Windows.Forms.Label()
        Me.lblTransactions_failed = New System.Windows.Forms.Label()
        Me.lblTransactions_copied = New System.Windows.Forms.Label()
        Me.lblCopy_speed = New System.Windows.Forms.Label()
        Me.lblLatest_copy_run = New System.Windows.Forms.Label()
        Me.tblpButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrPrint_machine_status = New System.Windows.Forms.Timer(Me.components)
        Me.tmrWait_for_closing = New System.Windows.Forms.Timer(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblStatus_text = New System.Windows.Forms.Label()
        Me.gbxLogging = New System.Windows.Forms.GroupBox()
        Me.cbxLogg_modules = New System.Windows.Forms.CheckBox()
        Me.cbxLogg_write_queue = New System.Windows.Forms.CheckBox()
        Me.pbLogg_write_queue = New System.Windows.Forms.ProgressBar()
        Me.tbLogg_level = New System.Windows.Forms.TrackBar()
        Me.tmrStart_copy_to_fensavo = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGet_process_value_limits = New System.Windows.Forms.Timer(Me.components)
        Me.bgwGet_process_value_limits = New System.ComponentModel.BackgroundWorker()
        Me.bgwWrite_from_opc_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrStart_bgwWrite_from_opc_queue = New System.Windows.Forms.Timer(Me.components)
        Me.gbxOPC_queue = New System.Windows.Forms.GroupBox()
        Me.lblOpc_write_queue_size = New System.Windows.Forms.Label()
        Me.cbxOpc_queue_active = New System.Windows.Forms.CheckBox()
        Me.pbOpc_queue = New System.Windows.Forms.ProgressBar()
        Me.cbxSql_queue_active = New System.Windows.Forms.CheckBox()
        Me.pbSql_queue_high = New System.Windows.Forms.ProgressBar()
        Me.lblSql_queue_high = New System.Windows.Forms.Label()
        Me.bgwWrite_from_sql_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrStart_bgwWrite_from_sql_queue = New System.Windows.Forms.Timer(Me.components)
        Me.pbSql_queue_low = New System.Windows.Forms.ProgressBar()
        Me.lblSql_queue_low = New System.Windows.Forms.Label()
        Me.gbxSql_queue = New System.Windows.Forms.GroupBox()
        Me.bgwCalculate_cpk_value = New System.ComponentModel.BackgroundWorker()
        Me.tmrCalculate_cpk_value = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRefresh_progress_bars = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStart_bgwWrite_from_logg_queue = New System.Windows.Forms.Timer(Me.components)
        Me.bgwWrite_from_logg_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrCheck_status = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCheck_status = New System.ComponentModel.BackgroundWorker()
        Me.bgwStart_message = New System.ComponentModel.BackgroundWorker()
        Me.tmrStart_message = New System.Windows.Forms.Timer(Me.components)
        Me.lblLatest_subscription = New System.Windows.Forms.Label()
        Me.lblLatest_subscription_time = New System.Windows.Forms.Label()
        Me.tmrUpdate_latest_subscription_text = New System.Windows.Forms.Timer(Me.components)
        Me.bgwZumbach_test = New System.ComponentModel.BackgroundWorker()
        Me.tmrZumbach_test = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSearch_opc_write = New System.ComponentModel.BackgroundWorker()
        Me.bwLogg_three_hundred = New System.ComponentModel.BackgroundWorker()
        Me.bwLogg_six_hundred = New System.ComponentModel.BackgroundWorker()
        Me.tmrLogg_three_hundred = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLogg_six_hundred = New System.Windows.Forms.Timer(Me.components)
        Me.bgwWrite_from_ws_queue = New System.ComponentModel.BackgroundWorker()
        Me.tmrStart_bgwWrite_from_ws_queue = New System.Windows.Forms.Timer(Me.components)
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tpInfo = New System.Windows.Forms.TabPage()
        Me.tblpInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxModules = New System.Windows.Forms.GroupBox()
        Me.tblpModules_info = New System.Windows.Forms.TableLayoutPanel()
        Me.lblModules_running_label = New System.Windows.Forms.Label()
        Me.lblModules_running = New System.Windows.Forms.Label()
        Me.tpQueue = New System.Windows.Forms.TabPage()
        Me.tblpQueue = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxWs_queue = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxWs_queue_active = New System.Windows.Forms.CheckBox()
        Me.pbWs_queue = New System.Windows.Forms.ProgressBar()
        Me.tpModules = New System.Windows.Forms.TabPage()
        Me.tlpModules = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxModule_list = New System.Windows.Forms.GroupBox()
        Me.lbxModules = New System.Windows.Forms.ListBox()
        Me.tabp_settings = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbxCheck_signal_quality = New System.Windows.Forms.CheckBox()
        Me.gbxFensavo_local_settings = New System.Windows.Forms.GroupBox()
        Me.btnFensavo_local = New System.Windows.Forms.Button()
        Me.tabpOpc_test = New System.Windows.Forms.TabPage()
        Me.tblpOpc_test = New System.Windows.Forms.TableLayoutPanel()
        Me.gbpOpc_da = New System.Windows.Forms.GroupBox()
        Me.tblpOPC_da = New System.Windows.Forms.TableLayoutPanel()
        Me.btnTest_opc_da = New System.Windows.Forms.Button()
        Me.lblMachine_da = New System.Windows.Forms.Label()
        Me.lblOPC_item_da = New System.Windows.Forms.Label()
        Me.lblOPC_server_class_da = New System.Windows.Forms.Label()
        Me.tbxMachine_da = New System.Windows.Forms.TextBox()
        Me.tbxOPC_item_da = New System.Windows.Forms.TextBox()
        Me.tbxServer_class_da = New System.Windows.Forms.TextBox()
        Me.lblOPC_da_read_value = New System.Windows.Forms.Label()
        Me.gbpOPC_ua = New System.Windows.Forms.GroupBox()
        Me.tblpOPC_ua = New System.Windows.Forms.TableLayoutPanel()
        Me.lblOPC_ue_endpointdescriptor = New System.Windows.Forms.Label()
        Me.lblOPC_ua_nodedescriptor = New System.Windows.Forms.Label()
        Me.lblOPC_ua_read_value = New System.Windows.Forms.Label()
        Me.btnTest_opc_ua = New System.Windows.Forms.Button()
        Me.tbxEndPointDescriptor = New System.Windows.Forms.TextBox()
        Me.tbxNodeDescriptor = New System.Windows.Forms.TextBox()
        Me.lblOPC_ua_timestamp = New System.Windows.Forms.Label()
        Me.btnOPC_ua_write = New System.Windows.Forms.Button()
        Me.tbxOPC_ua_write = New System.Windows.Forms.TextBox()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpVersion = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrDelete_log_files = New System.Windows.Forms.Timer(Me.components)
        Me.tmrValue_on_change_new_value = New System.Windows.Forms.Timer(Me.components)
        Me.gbxOpc_read.SuspendLayout()
        Me.gbxOpc_write.SuspendLayout()
        Me.gbxCopy_to_fensavo.SuspendLayout()
        Me.tblpButtons.SuspendLayout()
        Me.gbxLogging.SuspendLayout()
        CType(Me.tbLogg_level, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxOPC_queue.SuspendLayout()
        Me.gbxSql_queue.SuspendLayout()
        Me.tcMain.SuspendLayout()
        Me.tpInfo.SuspendLayout()
        Me.tblpInfo.SuspendLayout()
        Me.gbxModules.SuspendLayout()
        Me.tblpModules_info.SuspendLayout()
        Me.tpQueue.SuspendLayout()
        Me.tblpQueue.SuspendLayout()
        Me.gbxWs_queue.SuspendLayout()
        Me.tpModules.SuspendLayout()
        Me.tlpModules.SuspendLayout()
        Me.gbxModule_list.SuspendLayout()
        Me.tabp_settings.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxFensavo_local_settings.SuspendLayout()
        Me.tabpOpc_test.SuspendLayout()
        Me.tblpOpc_test.SuspendLayout()
        Me.gbpOpc_da.SuspendLayout()
        Me.tblpOPC_da.SuspendLayout()
        Me.gbpOPC_ua.SuspendLayout()
        Me.tblpOPC_ua.SuspendLayout()
        Me.tblpMain.SuspendLayout()
        Me.tblpVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClear_start_file
        '
        Me.btnClear_start_file.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_start_file.Location = New System.Drawing.Point(3, 3)
        Me.btnClear_start_file.Name = "btnClear_start_file"
        Me.btnClear_start_file.Size = New System.Drawing.Size(106, 28)
        Me.btnClear_start_file.TabIndex = 0
        Me.btnClear_start_file.Text = "Clear start file"
        Me.btnClear_start_file.UseVisualStyleBackColor = True
        '
        'btnClear_settings
        '
        Me.btnClear_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_settings.Location = New System.Drawing.Point(115, 3)
        Me.btnClear_settings.Name = "btnClear_settings"
        Me.btnClear_settings.Size = New System.Drawing.Size(106, 28)
        Me.btnClear_settings.TabIndex = 1
        Me.btnClear_settings.Text = "Clear settings"
        Me.btnClear_settings.UseVisualStyleBackColor = True
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompany.Enabled = False
        Me.lblCompany.Location = New System.Drawing.Point(3, 0)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(74, 30)
        Me.lblCompany.TabIndex = 2
        Me.lblCompany.Text = "Company Id:"
        Me.lblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscription_rate
        '
        Me.lblSubscription_rate.AutoSize = True
        Me.lblSubscription_rate.Location = New System.Drawing.Point(32, 16)
        Me.lblSubscription_rate.Name = "lblSubscription_rate"
        Me.lblSubscription_rate.Size = New System.Drawing.Size(111, 13)
        Me.lblSubscription_rate.TabIndex = 3
        Me.lblSubscription_rate.Text = "Subscription rate (ms):"
        '
        'lblCompany_text
        '
        Me.lblCompany_text.AutoSize = True
        Me.lblCompany_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompany_text.Enabled = False
        Me.lblCompany_text.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompany_text.Location = New System.Drawing.Point(83, 0)
        Me.lblCompany_text.Name = "lblCompany_text"
        Me.lblCompany_text.Size = New System.Drawing.Size(74, 30)
        Me.lblCompany_text.TabIndex = 4
        Me.lblCompany_text.Text = "1001"
        Me.lblCompany_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSubscription_rate_text
        '
        Me.lblSubscription_rate_text.AutoSize = True
        Me.lblSubscription_rate_text.Location = New System.Drawing.Point(149, 16)
        Me.lblSubscription_rate_text.Name = "lblSubscription_rate_text"
        Me.lblSubscription_rate_text.Size = New System.Drawing.Size(25, 13)
        Me.lblSubscription_rate_text.TabIndex = 5
        Me.lblSubscription_rate_text.Text = "500"
        '
        'lblNumber_of_subscriptions
        '
        Me.lblNumber_of_subscriptions.AutoSize = True
        Me.lblNumber_of_subscriptions.Location = New System.Drawing.Point(15, 29)
        Me.lblNumber_of_subscriptions.Name = "lblNumber_of_subscriptions"
        Me.lblNumber_of_subscriptions.Size = New System.Drawing.Size(128, 13)
        Me.lblNumber_of_subscriptions.TabIndex = 6
        Me.lblNumber_of_subscriptions.Text = "Successfull subscriptions:"
        '
        'lblNumber_of_subscription_text
        '
        Me.lblNumber_of_subscription_text.AutoSize = True
        Me.lblNumber_of_subscription_text.Location = New System.Drawing.Point(149, 29)
        Me.lblNumber_of_subscription_text.Name = "lblNumber_of_subscription_text"
        Me.lblNumber_of_subscription_text.Size = New System.Drawing.Size(13, 13)
        Me.lblNumber_of_subscription_text.TabIndex = 7
        Me.lblNumber_of_subscription_text.Text = "5"
        '
        'lblFailed_subscriptions
        '
        Me.lblFailed_subscriptions.AutoSize = True
        Me.lblFailed_subscriptions.Location = New System.Drawing.Point(41, 42)
        Me.lblFailed_subscriptions.Name = "lblFailed_subscriptions"
        Me.lblFailed_subscriptions.Size = New System.Drawing.Size(102, 13)
        Me.lblFailed_subscriptions.TabIndex = 8
        Me.lblFailed_subscriptions.Text = "Failed subscriptions:"
        '
        'lblFailed_subscriptions_text
        '
        Me.lblFailed_subscriptions_text.AutoSize = True
        Me.lblFailed_subscriptions_text.Location = New System.Drawing.Point(149, 42)
        Me.lblFailed_subscriptions_text.Name = "lblFailed_subscriptions_text"
        Me.lblFailed_subscriptions_text.Size = New System.Drawing.Size(13, 13)
        Me.lblFailed_subscriptions_text.TabIndex = 9
        Me.lblFailed_subscriptions_text.Text = "0"
        '
        'lblLatest_transaction
        '
        Me.lblLatest_transaction.AutoSize = True
        Me.lblLatest_transaction.Location = New System.Drawing.Point(49, 55)
        Me.lblLatest_transaction.Name = "lblLatest_transaction"
        Me.lblLatest_transaction.Size = New System.Drawing.Size(94, 13)
        Me.lblLatest_transaction.TabIndex = 10
        Me.lblLatest_transaction.Text = "Latest transaction:"
        '
        'lblStatus_of_transaction
        '
        Me.lblStatus_of_transaction.AutoSize = True
        Me.lblStatus_of_transaction.Location = New System.Drawing.Point(8, 68)
        Me.lblStatus_of_transaction.Name = "lblStatus_of_transaction"
        Me.lblStatus_of_transaction.Size = New System.Drawing.Size(135, 13)
        Me.lblStatus_of_transaction.TabIndex = 11
        Me.lblStatus_of_transaction.Text = "Status of latest transaction:"
        '
        'lblLatest_transaction_text
        '
        Me.lblLatest_transaction_text.AutoSize = True
        Me.lblLatest_transaction_text.Location = New System.Drawing.Point(149, 55)
        Me.lblLatest_transaction_text.Name = "lblLatest_transaction_text"
        Me.lblLatest_transaction_text.Size = New System.Drawing.Size(106, 13)
        Me.lblLatest_transaction_text.TabIndex = 12
        Me.lblLatest_transaction_text.Text = "2014-09-30 15:00:13"
        '
        'lblStatus_of_transaction_text
        '
        Me.lblStatus_of_transaction_text.AutoSize = True
        Me.lblStatus_of_transaction_text.Location = New System.Drawing.Point(149, 68)
        Me.lblStatus_of_transaction_text.Name = "lblStatus_of_transaction_text"
        Me.lblStatus_of_transaction_text.Size = New System.Drawing.Size(35, 13)
        Me.lblStatus_of_transaction_text.TabIndex = 13
        Me.lblStatus_of_transaction_text.Text = "Failed"
        '
        'btnDownload_new_version
        '
        Me.btnDownload_new_version.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDownload_new_version.Location = New System.Drawing.Point(227, 3)
        Me.btnDownload_new_version.Name = "btnDownload_new_version"
        Me.btnDownload_new_version.Size = New System.Drawing.Size(106, 28)
        Me.btnDownload_new_version.TabIndex = 14
        Me.btnDownload_new_version.Text = "Update fensavo"
        Me.btnDownload_new_version.UseVisualStyleBackColor = True
        '
        'tmrSearch_opc_write
        '
        Me.tmrSearch_opc_write.Interval = 400
        '
        'gbxOpc_read
        '
        Me.tblpInfo.SetColumnSpan(Me.gbxOpc_read, 4)
        Me.gbxOpc_read.Controls.Add(Me.lblNext_resubscribe_text)
        Me.gbxOpc_read.Controls.Add(Me.lblNext_resubscribe)
        Me.gbxOpc_read.Controls.Add(Me.lblSubscription_rate)
        Me.gbxOpc_read.Controls.Add(Me.lblFailed_subscriptions)
        Me.gbxOpc_read.Controls.Add(Me.lblLatest_transaction)
        Me.gbxOpc_read.Controls.Add(Me.lblFailed_subscriptions_text)
        Me.gbxOpc_read.Controls.Add(Me.lblStatus_of_transaction_text)
        Me.gbxOpc_read.Controls.Add(Me.lblNumber_of_subscription_text)
        Me.gbxOpc_read.Controls.Add(Me.lblStatus_of_transaction)
        Me.gbxOpc_read.Controls.Add(Me.lblSubscription_rate_text)
        Me.gbxOpc_read.Controls.Add(Me.lblNumber_of_subscriptions)
        Me.gbxOpc_read.Controls.Add(Me.lblLatest_transaction_text)
        Me.gbxOpc_read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxOpc_read.Location = New System.Drawing.Point(3, 63)
        Me.gbxOpc_read.Name = "gbxOpc_read"
        Me.gbxOpc_read.Size = New System.Drawing.Size(316, 99)
        Me.gbxOpc_read.TabIndex = 15
        Me.gbxOpc_read.TabStop = False
        Me.gbxOpc_read.Text = "OPC Read"
        '
        'lblNext_resubscribe_text
        '
        Me.lblNext_resubscribe_text.AutoSize = True
        Me.lblNext_resubscribe_text.Location = New System.Drawing.Point(149, 81)
        Me.lblNext_resubscribe_text.Name = "lblNext_resubscribe_text"
        Me.lblNext_resubscribe_text.Size = New System.Drawing.Size(106, 13)
        Me.lblNext_resubscribe_text.TabIndex = 15
        Me.lblNext_resubscribe_text.Text = "2014-09-30 15:00:13"
        '
        'lblNext_resubscribe
        '
        Me.lblNext_resubscribe.AutoSize = True
        Me.lblNext_resubscribe.Location = New System.Drawing.Point(17, 81)
        Me.lblNext_resubscribe.Name = "lblNext_resubscribe"
        Me.lblNext_resubscribe.Size = New System.Drawing.Size(126, 13)
        Me.lblNext_resubscribe.TabIndex = 14
        Me.lblNext_resubscribe.Text = "Next subscription search:"
        '
        'gbxOpc_write
        '
        Me.tblpInfo.SetColumnSpan(Me.gbxOpc_write, 4)
        Me.gbxOpc_write.Controls.Add(Me.lblSearch_opc_write_found)
        Me.gbxOpc_write.Controls.Add(Me.lblSuccessful_write)
        Me.gbxOpc_write.Controls.Add(Me.lblLatest_transaction_write_text)
        Me.gbxOpc_write.Controls.Add(Me.lblNext_transaction_write_text)
        Me.gbxOpc_write.Controls.Add(Me.lblNext_transaction_write)
        Me.gbxOpc_write.Controls.Add(Me.lblLatest_transaction_write)
        Me.gbxOpc_write.Controls.Add(Me.lblSubscription_rate_write_text)
        Me.gbxOpc_write.Controls.Add(Me.lblSubscription_rate_write)
        Me.gbxOpc_write.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxOpc_write.Location = New System.Drawing.Point(3, 168)
        Me.gbxOpc_write.Name = "gbxOpc_write"
        Me.gbxOpc_write.Size = New System.Drawing.Size(316, 74)
        Me.gbxOpc_write.TabIndex = 16
        Me.gbxOpc_write.TabStop = False
        Me.gbxOpc_write.Text = "OPC Write"
        '
        'lblSearch_opc_write_found
        '
        Me.lblSearch_opc_write_found.AutoSize = True
        Me.lblSearch_opc_write_found.Location = New System.Drawing.Point(149, 55)
        Me.lblSearch_opc_write_found.Name = "lblSearch_opc_write_found"
        Me.lblSearch_opc_write_found.Size = New System.Drawing.Size(13, 13)
        Me.lblSearch_opc_write_found.TabIndex = 8
        Me.lblSearch_opc_write_found.Text = "2"
        '
        'lblSuccessful_write
        '
        Me.lblSuccessful_write.AutoSize = True
        Me.lblSuccessful_write.Location = New System.Drawing.Point(78, 55)
        Me.lblSuccessful_write.Name = "lblSuccessful_write"
        Me.lblSuccessful_write.Size = New System.Drawing.Size(65, 13)
        Me.lblSuccessful_write.TabIndex = 6
        Me.lblSuccessful_write.Text = "Items found:"
        '
        'lblLatest_transaction_write_text
        '
        Me.lblLatest_transaction_write_text.AutoSize = True
        Me.lblLatest_transaction_write_text.Location = New System.Drawing.Point(149, 42)
        Me.lblLatest_transaction_write_text.Name = "lblLatest_transaction_write_text"
        Me.lblLatest_transaction_write_text.Size = New System.Drawing.Size(106, 13)
        Me.lblLatest_transaction_write_text.TabIndex = 5
        Me.lblLatest_transaction_write_text.Text = "2014-10-28 12:00:00"
        '
        'lblNext_transaction_write_text
        '
        Me.lblNext_transaction_write_text.AutoSize = True
        Me.lblNext_transaction_write_text.Location = New System.Drawing.Point(149, 29)
        Me.lblNext_transaction_write_text.Name = "lblNext_transaction_write_text"
        Me.lblNext_transaction_write_text.Size = New System.Drawing.Size(106, 13)
        Me.lblNext_transaction_write_text.TabIndex = 4
        Me.lblNext_transaction_write_text.Text = "2014-10-29 15:17:11"
        '
        'lblNext_transaction_write
        '
        Me.lblNext_transaction_write.AutoSize = True
        Me.lblNext_transaction_write.Location = New System.Drawing.Point(56, 29)
        Me.lblNext_transaction_write.Name = "lblNext_transaction_write"
        Me.lblNext_transaction_write.Size = New System.Drawing.Size(87, 13)
        Me.lblNext_transaction_write.TabIndex = 3
        Me.lblNext_transaction_write.Text = "Next transaction:"
        '
        'lblLatest_transaction_write
        '
        Me.lblLatest_transaction_write.AutoSize = True
        Me.lblLatest_transaction_write.Location = New System.Drawing.Point(49, 42)
        Me.lblLatest_transaction_write.Name = "lblLatest_transaction_write"
        Me.lblLatest_transaction_write.Size = New System.Drawing.Size(94, 13)
        Me.lblLatest_transaction_write.TabIndex = 2
        Me.lblLatest_transaction_write.Text = "Latest transaction:"
        '
        'lblSubscription_rate_write_text
        '
        Me.lblSubscription_rate_write_text.AutoSize = True
        Me.lblSubscription_rate_write_text.Location = New System.Drawing.Point(149, 16)
        Me.lblSubscription_rate_write_text.Name = "lblSubscription_rate_write_text"
        Me.lblSubscription_rate_write_text.Size = New System.Drawing.Size(43, 13)
        Me.lblSubscription_rate_write_text.TabIndex = 1
        Me.lblSubscription_rate_write_text.Text = "180000"
        '
        'lblSubscription_rate_write
        '
        Me.lblSubscription_rate_write.AutoSize = True
        Me.lblSubscription_rate_write.Location = New System.Drawing.Point(32, 16)
        Me.lblSubscription_rate_write.Name = "lblSubscription_rate_write"
        Me.lblSubscription_rate_write.Size = New System.Drawing.Size(111, 13)
        Me.lblSubscription_rate_write.TabIndex = 0
        Me.lblSubscription_rate_write.Text = "Subscription rate (ms):"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersion.Location = New System.Drawing.Point(171, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(162, 14)
        Me.lblVersion.TabIndex = 17
        Me.lblVersion.Text = "V. 2014-12-11"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime.Location = New System.Drawing.Point(3, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(162, 14)
        Me.lblTime.TabIndex = 18
        Me.lblTime.Text = "2014-12-30 09:45:15"
        '
        'tmrClock
        '
        Me.tmrClock.Interval = 1000
        '
        'tmrUpdate_process_value
        '
        Me.tmrUpdate_process_value.Interval = 1000
        '
        'bwUpdate_process_value
        '
        Me.bwUpdate_process_value.WorkerSupportsCancellation = True
        '
        'tmrLogg_one
        '
        Me.tmrLogg_one.Interval = 1000
        '
        'tmrLogg_five
        '
        Me.tmrLogg_five.Interval = 5000
        '
        'tmrLogg_sixtie
        '
        Me.tmrLogg_sixtie.Interval = 60000
        '
        'bwLogg_one
        '
        Me.bwLogg_one.WorkerSupportsCancellation = True
        '
        'bwLogg_five
        '
        Me.bwLogg_five.WorkerSupportsCancellation = True
        '
        'bwLogg_sixtie
        '
        Me.bwLogg_sixtie.WorkerSupportsCancellation = True
        '
        'tmrOpc_machines
        '
        Me.tmrOpc_machines.Interval = 30000
        '
        'cbxCopy_data
        '
        Me.cbxCopy_data.AutoSize = True
        Me.cbxCopy_data.Checked = True
        Me.cbxCopy_data.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxCopy_data.Location = New System.Drawing.Point(40, 16)
        Me.cbxCopy_data.Name = "cbxCopy_data"
        Me.cbxCopy_data.Size = New System.Drawing.Size(103, 17)
        Me.cbxCopy_data.TabIndex = 19
        Me.cbxCopy_data.Text = "Copy to Fensavo"
        Me.cbxCopy_data.UseVisualStyleBackColor = True
        '
        'bwCopy_to_fensavo
        '
        Me.bwCopy_to_fensavo.WorkerReportsProgress = True
        Me.bwCopy_to_fensavo.WorkerSupportsCancellation = True
        '
        'gbxCopy_to_fensavo
        '
        Me.tblpInfo.SetColumnSpan(Me.gbxCopy_to_fensavo, 4)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblTransactions_failed_text)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblTransactions_copied_text)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblCopy_speed_text)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblLatest_copy_run_text)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblTransactions_failed)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.cbxCopy_data)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblTransactions_copied)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblCopy_speed)
        Me.gbxCopy_to_fensavo.Controls.Add(Me.lblLatest_copy_run)
        Me.gbxCopy_to_fensavo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxCopy_to_fensavo.Location = New System.Drawing.Point(3, 248)
        Me.gbxCopy_to_fensavo.Name = "gbxCopy_to_fensavo"
        Me.gbxCopy_to_fensavo.Size = New System.Drawing.Size(316, 99)
        Me.gbxCopy_to_fensavo.TabIndex = 20
        Me.gbxCopy_to_fensavo.TabStop = False
        Me.gbxCopy_to_fensavo.Text = "Copy"
        '
        'lblTransactions_failed_text
        '
        Me.lblTransactions_failed_text.AutoSize = True
        Me.lblTransactions_failed_text.Location = New System.Drawing.Point(149, 75)
        Me.lblTransactions_failed_text.Name = "lblTransactions_failed_text"
        Me.lblTransactions_failed_text.Size = New System.Drawing.Size(19, 13)
        Me.lblTransactions_failed_text.TabIndex = 23
        Me.lblTransactions_failed_text.Text = "15"
        '
        'lblTransactions_copied_text
        '
        Me.lblTransactions_copied_text.AutoSize = True
        Me.lblTransactions_copied_text.Location = New System.Drawing.Point(149, 62)
        Me.lblTransactions_copied_text.Name = "lblTransactions_copied_text"
        Me.lblTransactions_copied_text.Size = New System.Drawing.Size(25, 13)
        Me.lblTransactions_copied_text.TabIndex = 22
        Me.lblTransactions_copied_text.Text = "300"
        '
        'lblCopy_speed_text
        '
        Me.lblCopy_speed_text.AutoSize = True
        Me.lblCopy_speed_text.Location = New System.Drawing.Point(149, 49)
        Me.lblCopy_speed_text.Name = "lblCopy_speed_text"
        Me.lblCopy_speed_text.Size = New System.Drawing.Size(61, 13)
        Me.lblCopy_speed_text.TabIndex = 21
        Me.lblCopy_speed_text.Text = "150 trans/s"
        '
        'lblLatest_copy_run_text
        '
        Me.lblLatest_copy_run_text.AutoSize = True
        Me.lblLatest_copy_run_text.Location = New System.Drawing.Point(149, 36)
        Me.lblLatest_copy_run_text.Name = "lblLatest_copy_run_text"
        Me.lblLatest_copy_run_text.Size = New System.Drawing.Size(106, 13)
        Me.lblLatest_copy_run_text.TabIndex = 20
        Me.lblLatest_copy_run_text.Text = "2015-05-06 13:00:44"
        '
        'lblTransactions_failed
        '
        Me.lblTransactions_failed.AutoSize = True
        Me.lblTransactions_failed.Location = New System.Drawing.Point(44, 75)
        Me.lblTransactions_failed.Name = "lblTransactions_failed"
        Me.lblTransactions_failed.Size = New System.Drawing.Size(99, 13)
        Me.lblTransactions_failed.TabIndex = 3
        Me.lblTransactions_failed.Text = "Transactions failed:"
        '
        'lblTransactions_copied
        '
        Me.lblTransactions_copied.AutoSize = True
        Me.lblTransactions_copied.Location = New System.Drawing.Point(37, 62)
        Me.lblTransactions_copied.Name = "lblTransactions_copied"
        Me.lblTransactions_copied.Size = New System.Drawing.Size(106, 13)
        Me.lblTransactions_copied.TabIndex = 2
        Me.lblTransactions_copied.Text = "Transactions copied:"
        '
        'lblCopy_speed
        '
        Me.lblCopy_speed.AutoSize = True
        Me.lblCopy_speed.Location = New System.Drawing.Point(77, 49)
        Me.lblCopy_speed.Name = "lblCopy_speed"
        Me.lblCopy_speed.Size = New System.Drawing.Size(66, 13)
        Me.lblCopy_speed.TabIndex = 1
        Me.lblCopy_speed.Text = "Copy speed:"
        '
        'lblLatest_copy_run
        '
        Me.lblLatest_copy_run.AutoSize = True
        Me.lblLatest_copy_run.Location = New System.Drawing.Point(86, 36)
        Me.lblLatest_copy_run.Name = "lblLatest_copy_run"
        Me.lblLatest_copy_run.Size = New System.Drawing.Size(57, 13)
        Me.lblLatest_copy_run.TabIndex = 0
        Me.lblLatest_copy_run.Text = "Latest run:"
        '
        'tblpButtons
        '
        Me.tblpButtons.ColumnCount = 3
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.Controls.Add(Me.btnDownload_new_version, 2, 0)
        Me.tblpButtons.Controls.Add(Me.btnClear_settings, 1, 0)
        Me.tblpButtons.Controls.Add(Me.btnClear_start_file, 0, 0)
        Me.tblpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpButtons.Location = New System.Drawing.Point(3, 470)
        Me.tblpButtons.Name = "tblpButtons"
        Me.tblpButtons.RowCount = 1
        Me.tblpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpButtons.Size = New System.Drawing.Size(336, 34)
        Me.tblpButtons.TabIndex = 21
        '
        'tmrPrint_machine_status
        '
        Me.tmrPrint_machine_status.Interval = 60000
        '
        'tmrWait_for_closing
        '
        Me.tmrWait_for_closing.Interval = 500
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus.Enabled = False
        Me.lblStatus.Location = New System.Drawing.Point(163, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(74, 30)
        Me.lblStatus.TabIndex = 22
        Me.lblStatus.Text = "Status:"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatus_text
        '
        Me.lblStatus_text.AutoSize = True
        Me.lblStatus_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus_text.Enabled = False
        Me.lblStatus_text.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus_text.Location = New System.Drawing.Point(243, 0)
        Me.lblStatus_text.Name = "lblStatus_text"
        Me.lblStatus_text.Size = New System.Drawing.Size(76, 30)
        Me.lblStatus_text.TabIndex = 23
        Me.lblStatus_text.Text = "Running"
        Me.lblStatus_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxLogging
        '
        Me.gbxLogging.Controls.Add(Me.cbxLogg_modules)
        Me.gbxLogging.Controls.Add(Me.cbxLogg_write_queue)
        Me.gbxLogging.Controls.Add(Me.pbLogg_write_queue)
        Me.gbxLogging.Controls.Add(Me.tbLogg_level)
        Me.gbxLogging.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxLogging.Location = New System.Drawing.Point(3, 178)
        Me.gbxLogging.Name = "gbxLogging"
        Me.gbxLogging.Size = New System.Drawing.Size(316, 119)
        Me.gbxLogging.TabIndex = 24
        Me.gbxLogging.TabStop = False
        Me.gbxLogging.Text = "Logging"
        '
        'cbxLogg_modules
        '
        Me.cbxLogg_modules.AutoSize = True
        Me.cbxLogg_modules.Checked = True
        Me.cbxLogg_modules.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxLogg_modules.Location = New System.Drawing.Point(76, 99)
        Me.cbxLogg_modules.Name = "cbxLogg_modules"
        Me.cbxLogg_modules.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbxLogg_modules.Size = New System.Drawing.Size(92, 17)
        Me.cbxLogg_modules.TabIndex = 3
        Me.cbxLogg_modules.Text = "Logg modules"
        Me.cbxLogg_modules.UseVisualStyleBackColor = True
        '
        'cbxLogg_write_queue
        '
        Me.cbxLogg_write_queue.AutoSize = True
        Me.cbxLogg_write_queue.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxLogg_write_queue.Checked = True
        Me.cbxLogg_write_queue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxLogg_write_queue.Location = New System.Drawing.Point(11, 99)
        Me.cbxLogg_write_queue.Name = "cbxLogg_write_queue"
        Me.cbxLogg_write_queue.Size = New System.Drawing.Size(56, 17)
        Me.cbxLogg_write_queue.TabIndex = 2
        Me.cbxLogg_write_queue.Text = "Active"
        Me.cbxLogg_write_queue.UseVisualStyleBackColor = True
        '
        'pbLogg_write_queue
        '
        Me.pbLogg_write_queue.Location = New System.Drawing.Point(12, 70)
        Me.pbLogg_write_queue.Name = "pbLogg_write_queue"
        Me.pbLogg_write_queue.Size = New System.Drawing.Size(275, 23)
        Me.pbLogg_write_queue.TabIndex = 1
        '
        'tbLogg_level
        '
        Me.tbLogg_level.LargeChange = 1
        Me.tbLogg_level.Location = New System.Drawing.Point(11, 19)
        Me.tbLogg_level.Maximum = 5
        Me.tbLogg_level.Name = "tbLogg_level"
        Me.tbLogg_level.Size = New System.Drawing.Size(276, 45)
        Me.tbLogg_level.TabIndex = 0
        Me.tbLogg_level.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'tmrStart_copy_to_fensavo
        '
        Me.tmrStart_copy_to_fensavo.Interval = 5000
        '
        'tmrGet_process_value_limits
        '
        Me.tmrGet_process_value_limits.Interval = 60000
        '
        'bgwWrite_from_opc_queue
        '
        Me.bgwWrite_from_opc_queue.WorkerReportsProgress = True
        Me.bgwWrite_from_opc_queue.WorkerSupportsCancellation = True
        '
        'tmrStart_bgwWrite_from_opc_queue
        '
        Me.tmrStart_bgwWrite_from_opc_queue.Interval = 5000
        '
        'gbxOPC_queue
        '
        Me.gbxOPC_queue.Controls.Add(Me.lblOpc_write_queue_size)
        Me.gbxOPC_queue.Controls.Add(Me.cbxOpc_queue_active)
        Me.gbxOPC_queue.Controls.Add(Me.pbOpc_queue)
        Me.gbxOPC_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxOPC_queue.Location = New System.Drawing.Point(3, 3)
        Me.gbxOPC_queue.Name = "gbxOPC_queue"
        Me.gbxOPC_queue.Size = New System.Drawing.Size(316, 59)
        Me.gbxOPC_queue.TabIndex = 25
        Me.gbxOPC_queue.TabStop = False
        Me.gbxOPC_queue.Text = "OPC Queue"
        '
        'lblOpc_write_queue_size
        '
        Me.lblOpc_write_queue_size.AutoSize = True
        Me.lblOpc_write_queue_size.Location = New System.Drawing.Point(16, 26)
        Me.lblOpc_write_queue_size.Name = "lblOpc_write_queue_size"
        Me.lblOpc_write_queue_size.Size = New System.Drawing.Size(30, 13)
        Me.lblOpc_write_queue_size.TabIndex = 5
        Me.lblOpc_write_queue_size.Text = "Size:"
        '
        'cbxOpc_queue_active
        '
        Me.cbxOpc_queue_active.AutoSize = True
        Me.cbxOpc_queue_active.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxOpc_queue_active.Checked = True
        Me.cbxOpc_queue_active.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxOpc_queue_active.Location = New System.Drawing.Point(11, 40)
        Me.cbxOpc_queue_active.Name = "cbxOpc_queue_active"
        Me.cbxOpc_queue_active.Size = New System.Drawing.Size(56, 17)
        Me.cbxOpc_queue_active.TabIndex = 4
        Me.cbxOpc_queue_active.Text = "Active"
        Me.cbxOpc_queue_active.UseVisualStyleBackColor = True
        '
        'pbOpc_queue
        '
        Me.pbOpc_queue.Location = New System.Drawing.Point(52, 16)
        Me.pbOpc_queue.Name = "pbOpc_queue"
        Me.pbOpc_queue.Size = New System.Drawing.Size(235, 23)
        Me.pbOpc_queue.TabIndex = 2
        '
        'cbxSql_queue_active
        '
        Me.cbxSql_queue_active.AutoSize = True
        Me.cbxSql_queue_active.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxSql_queue_active.Checked = True
        Me.cbxSql_queue_active.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxSql_queue_active.Location = New System.Drawing.Point(9, 77)
        Me.cbxSql_queue_active.Name = "cbxSql_queue_active"
        Me.cbxSql_queue_active.Size = New System.Drawing.Size(56, 17)
        Me.cbxSql_queue_active.TabIndex = 5
        Me.cbxSql_queue_active.Text = "Active"
        Me.cbxSql_queue_active.UseVisualStyleBackColor = True
        '
        'pbSql_queue_high
        '
        Me.pbSql_queue_high.Location = New System.Drawing.Point(49, 19)
        Me.pbSql_queue_high.Name = "pbSql_queue_high"
        Me.pbSql_queue_high.Size = New System.Drawing.Size(235, 23)
        Me.pbSql_queue_high.TabIndex = 3
        '
        'lblSql_queue_high
        '
        Me.lblSql_queue_high.AutoSize = True
        Me.lblSql_queue_high.Location = New System.Drawing.Point(11, 29)
        Me.lblSql_queue_high.Name = "lblSql_queue_high"
        Me.lblSql_queue_high.Size = New System.Drawing.Size(32, 13)
        Me.lblSql_queue_high.TabIndex = 1
        Me.lblSql_queue_high.Text = "High:"
        '
        'bgwWrite_from_sql_queue
        '
        Me.bgwWrite_from_sql_queue.WorkerReportsProgress = True
        Me.bgwWrite_from_sql_queue.WorkerSupportsCancellation = True
        '
        'tmrStart_bgwWrite_from_sql_queue
        '
        Me.tmrStart_bgwWrite_from_sql_queue.Interval = 5000
        '
        'pbSql_queue_low
        '
        Me.pbSql_queue_low.Location = New System.Drawing.Point(49, 48)
        Me.pbSql_queue_low.Name = "pbSql_queue_low"
        Me.pbSql_queue_low.Size = New System.Drawing.Size(235, 23)
        Me.pbSql_queue_low.TabIndex = 7
        '
        'lblSql_queue_low
        '
        Me.lblSql_queue_low.AutoSize = True
        Me.lblSql_queue_low.Location = New System.Drawing.Point(11, 58)
        Me.lblSql_queue_low.Name = "lblSql_queue_low"
        Me.lblSql_queue_low.Size = New System.Drawing.Size(30, 13)
        Me.lblSql_queue_low.TabIndex = 6
        Me.lblSql_queue_low.Text = "Low:"
        '
        'gbxSql_queue
        '
        Me.gbxSql_queue.Controls.Add(Me.pbSql_queue_low)
        Me.gbxSql_queue.Controls.Add(Me.pbSql_queue_high)
        Me.gbxSql_queue.Controls.Add(Me.lblSql_queue_low)
        Me.gbxSql_queue.Controls.Add(Me.lblSql_queue_high)
        Me.gbxSql_queue.Controls.Add(Me.cbxSql_queue_active)
        Me.gbxSql_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxSql_queue.Location = New System.Drawing.Point(3, 68)
        Me.gbxSql_queue.Name = "gbxSql_queue"
        Me.gbxSql_queue.Size = New System.Drawing.Size(316, 104)
        Me.gbxSql_queue.TabIndex = 26
        Me.gbxSql_queue.TabStop = False
        Me.gbxSql_queue.Text = "SQL Queue"
        '
        'tmrCalculate_cpk_value
        '
        Me.tmrCalculate_cpk_value.Interval = 60000
        '
        'tmrRefresh_progress_bars
        '
        Me.tmrRefresh_progress_bars.Interval = 200
        '
        'tmrStart_bgwWrite_from_logg_queue
        '
        Me.tmrStart_bgwWrite_from_logg_queue.Interval = 500
        '
        'bgwWrite_from_logg_queue
        '
        Me.bgwWrite_from_logg_queue.WorkerReportsProgress = True
        Me.bgwWrite_from_logg_queue.WorkerSupportsCancellation = True
        '
        'tmrCheck_status
        '
        Me.tmrCheck_status.Interval = 10000
        '
        'tmrStart_message
        '
        Me.tmrStart_message.Interval = 60000
        '
        'lblLatest_subscription
        '
        Me.lblLatest_subscription.AutoSize = True
        Me.tblpInfo.SetColumnSpan(Me.lblLatest_subscription, 2)
        Me.lblLatest_subscription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_subscription.Enabled = False
        Me.lblLatest_subscription.Location = New System.Drawing.Point(3, 30)
        Me.lblLatest_subscription.Name = "lblLatest_subscription"
        Me.lblLatest_subscription.Size = New System.Drawing.Size(154, 30)
        Me.lblLatest_subscription.TabIndex = 27
        Me.lblLatest_subscription.Text = "Latest subscription:"
        Me.lblLatest_subscription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_subscription_time
        '
        Me.lblLatest_subscription_time.AutoSize = True
        Me.tblpInfo.SetColumnSpan(Me.lblLatest_subscription_time, 2)
        Me.lblLatest_subscription_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_subscription_time.Enabled = False
        Me.lblLatest_subscription_time.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatest_subscription_time.Location = New System.Drawing.Point(163, 30)
        Me.lblLatest_subscription_time.Name = "lblLatest_subscription_time"
        Me.lblLatest_subscription_time.Size = New System.Drawing.Size(156, 30)
        Me.lblLatest_subscription_time.TabIndex = 28
        Me.lblLatest_subscription_time.Text = "2016-10-05 12:00:00"
        Me.lblLatest_subscription_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrUpdate_latest_subscription_text
        '
        Me.tmrUpdate_latest_subscription_text.Interval = 1000
        '
        'tmrZumbach_test
        '
        Me.tmrZumbach_test.Interval = 5000
        '
        'tmrLogg_three_hundred
        '
        Me.tmrLogg_three_hundred.Interval = 300000
        '
        'tmrLogg_six_hundred
        '
        Me.tmrLogg_six_hundred.Interval = 600000
        '
        'tmrStart_bgwWrite_from_ws_queue
        '
        Me.tmrStart_bgwWrite_from_ws_queue.Interval = 5000
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.tpInfo)
        Me.tcMain.Controls.Add(Me.tpQueue)
        Me.tcMain.Controls.Add(Me.tpModules)
        Me.tcMain.Controls.Add(Me.tabp_settings)
        Me.tcMain.Controls.Add(Me.tabpOpc_test)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.Location = New System.Drawing.Point(3, 3)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(336, 461)
        Me.tcMain.TabIndex = 29
        '
        'tpInfo
        '
        Me.tpInfo.Controls.Add(Me.tblpInfo)
        Me.tpInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpInfo.Name = "tpInfo"
        Me.tpInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInfo.Size = New System.Drawing.Size(328, 435)
        Me.tpInfo.TabIndex = 0
        Me.tpInfo.Text = "Info"
        Me.tpInfo.UseVisualStyleBackColor = True
        '
        'tblpInfo
        '
        Me.tblpInfo.ColumnCount = 4
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpInfo.Controls.Add(Me.lblCompany, 0, 0)
        Me.tblpInfo.Controls.Add(Me.lblCompany_text, 1, 0)
        Me.tblpInfo.Controls.Add(Me.lblLatest_subscription, 0, 1)
        Me.tblpInfo.Controls.Add(Me.lblStatus, 2, 0)
        Me.tblpInfo.Controls.Add(Me.gbxCopy_to_fensavo, 0, 4)
        Me.tblpInfo.Controls.Add(Me.lblStatus_text, 3, 0)
        Me.tblpInfo.Controls.Add(Me.gbxOpc_read, 0, 2)
        Me.tblpInfo.Controls.Add(Me.gbxOpc_write, 0, 3)
        Me.tblpInfo.Controls.Add(Me.lblLatest_subscription_time, 2, 1)
        Me.tblpInfo.Controls.Add(Me.gbxModules, 0, 5)
        Me.tblpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInfo.Location = New System.Drawing.Point(3, 3)
        Me.tblpInfo.Name = "tblpInfo"
        Me.tblpInfo.RowCount = 7
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInfo.Size = New System.Drawing.Size(322, 429)
        Me.tblpInfo.TabIndex = 0
        '
        'gbxModules
        '
        Me.tblpInfo.SetColumnSpan(Me.gbxModules, 4)
        Me.gbxModules.Controls.Add(Me.tblpModules_info)
        Me.gbxModules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxModules.Location = New System.Drawing.Point(3, 353)
        Me.gbxModules.Name = "gbxModules"
        Me.gbxModules.Size = New System.Drawing.Size(316, 49)
        Me.gbxModules.TabIndex = 29
        Me.gbxModules.TabStop = False
        Me.gbxModules.Text = "Modules"
        '
        'tblpModules_info
        '
        Me.tblpModules_info.ColumnCount = 2
        Me.tblpModules_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpModules_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpModules_info.Controls.Add(Me.lblModules_running_label, 0, 0)
        Me.tblpModules_info.Controls.Add(Me.lblModules_running, 1, 0)
        Me.tblpModules_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpModules_info.Location = New System.Drawing.Point(3, 16)
        Me.tblpModules_info.Name = "tblpModules_info"
        Me.tblpModules_info.RowCount = 2
        Me.tblpModules_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpModules_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpModules_info.Size = New System.Drawing.Size(310, 30)
        Me.tblpModules_info.TabIndex = 0
        '
        'lblModules_running_label
        '
        Me.lblModules_running_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModules_running_label.Location = New System.Drawing.Point(3, 0)
        Me.lblModules_running_label.Name = "lblModules_running_label"
        Me.lblModules_running_label.Size = New System.Drawing.Size(94, 25)
        Me.lblModules_running_label.TabIndex = 0
        Me.lblModules_running_label.Text = "Running:"
        Me.lblModules_running_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblModules_running
        '
        Me.lblModules_running.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModules_running.Location = New System.Drawing.Point(103, 0)
        Me.lblModules_running.Name = "lblModules_running"
        Me.lblModules_running.Size = New System.Drawing.Size(204, 25)
        Me.lblModules_running.TabIndex = 1
        Me.lblModules_running.Text = "-"
        Me.lblModules_running.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpQueue
        '
        Me.tpQueue.Controls.Add(Me.tblpQueue)
        Me.tpQueue.Location = New System.Drawing.Point(4, 22)
        Me.tpQueue.Name = "tpQueue"
        Me.tpQueue.Padding = New System.Windows.Forms.Padding(3)
        Me.tpQueue.Size = New System.Drawing.Size(328, 435)
        Me.tpQueue.TabIndex = 1
        Me.tpQueue.Text = "Queue"
        Me.tpQueue.UseVisualStyleBackColor = True
        '
        'tblpQueue
        '
        Me.tblpQueue.ColumnCount = 1
        Me.tblpQueue.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpQueue.Controls.Add(Me.gbxOPC_queue, 0, 0)
        Me.tblpQueue.Controls.Add(Me.gbxLogging, 0, 2)
        Me.tblpQueue.Controls.Add(Me.gbxSql_queue, 0, 1)
        Me.tblpQueue.Controls.Add(Me.gbxWs_queue, 0, 3)
        Me.tblpQueue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpQueue.Location = New System.Drawing.Point(3, 3)
        Me.tblpQueue.Name = "tblpQueue"
        Me.tblpQueue.RowCount = 5
        Me.tblpQueue.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.tblpQueue.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tblpQueue.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpQueue.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.tblpQueue.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpQueue.Size = New System.Drawing.Size(322, 429)
        Me.tblpQueue.TabIndex = 0
        '
        'gbxWs_queue
        '
        Me.gbxWs_queue.Controls.Add(Me.Label1)
        Me.gbxWs_queue.Controls.Add(Me.cbxWs_queue_active)
        Me.gbxWs_queue.Controls.Add(Me.pbWs_queue)
        Me.gbxWs_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxWs_queue.Location = New System.Drawing.Point(3, 303)
        Me.gbxWs_queue.Name = "gbxWs_queue"
        Me.gbxWs_queue.Size = New System.Drawing.Size(316, 62)
        Me.gbxWs_queue.TabIndex = 27
        Me.gbxWs_queue.TabStop = False
        Me.gbxWs_queue.Text = "WS Queue"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Size:"
        '
        'cbxWs_queue_active
        '
        Me.cbxWs_queue_active.AutoSize = True
        Me.cbxWs_queue_active.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxWs_queue_active.Checked = True
        Me.cbxWs_queue_active.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxWs_queue_active.Location = New System.Drawing.Point(8, 43)
        Me.cbxWs_queue_active.Name = "cbxWs_queue_active"
        Me.cbxWs_queue_active.Size = New System.Drawing.Size(56, 17)
        Me.cbxWs_queue_active.TabIndex = 7
        Me.cbxWs_queue_active.Text = "Active"
        Me.cbxWs_queue_active.UseVisualStyleBackColor = True
        '
        'pbWs_queue
        '
        Me.pbWs_queue.Location = New System.Drawing.Point(49, 19)
        Me.pbWs_queue.Name = "pbWs_queue"
        Me.pbWs_queue.Size = New System.Drawing.Size(235, 23)
        Me.pbWs_queue.TabIndex = 6
        '
        'tpModules
        '
        Me.tpModules.Controls.Add(Me.tlpModules)
        Me.tpModules.Location = New System.Drawing.Point(4, 22)
        Me.tpModules.Name = "tpModules"
        Me.tpModules.Padding = New System.Windows.Forms.Padding(3)
        Me.tpModules.Size = New System.Drawing.Size(328, 435)
        Me.tpModules.TabIndex = 2
        Me.tpModules.Text = "Modules"
        Me.tpModules.UseVisualStyleBackColor = True
        '
        'tlpModules
        '
        Me.tlpModules.ColumnCount = 1
        Me.tlpModules.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpModules.Controls.Add(Me.gbxModule_list, 0, 0)
        Me.tlpModules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpModules.Location = New System.Drawing.Point(3, 3)
        Me.tlpModules.Name = "tlpModules"
        Me.tlpModules.RowCount = 2
        Me.tlpModules.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 66.89977!))
        Me.tlpModules.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.10023!))
        Me.tlpModules.Size = New System.Drawing.Size(322, 429)
        Me.tlpModules.TabIndex = 0
        '
        'gbxModule_list
        '
        Me.gbxModule_list.Controls.Add(Me.lbxModules)
        Me.gbxModule_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxModule_list.Location = New System.Drawing.Point(3, 3)
        Me.gbxModule_list.Name = "gbxModule_list"
        Me.gbxModule_list.Size = New System.Drawing.Size(316, 281)
        Me.gbxModule_list.TabIndex = 0
        Me.gbxModule_list.TabStop = False
        Me.gbxModule_list.Text = "Modules"
        '
        'lbxModules
        '
        Me.lbxModules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxModules.FormattingEnabled = True
        Me.lbxModules.Location = New System.Drawing.Point(3, 16)
        Me.lbxModules.Name = "lbxModules"
        Me.lbxModules.Size = New System.Drawing.Size(310, 262)
        Me.lbxModules.TabIndex = 0
        '
        'tabp_settings
        '
        Me.tabp_settings.Controls.Add(Me.GroupBox1)
        Me.tabp_settings.Controls.Add(Me.gbxFensavo_local_settings)
        Me.tabp_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabp_settings.Name = "tabp_settings"
        Me.tabp_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabp_settings.Size = New System.Drawing.Size(328, 435)
        Me.tabp_settings.TabIndex = 3
        Me.tabp_settings.Text = "Settings"
        Me.tabp_settings.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbxCheck_signal_quality)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(317, 55)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Machine settings"
        '
        'cbxCheck_signal_quality
        '
        Me.cbxCheck_signal_quality.AutoSize = True
        Me.cbxCheck_signal_quality.Location = New System.Drawing.Point(6, 19)
        Me.cbxCheck_signal_quality.Name = "cbxCheck_signal_quality"
        Me.cbxCheck_signal_quality.Size = New System.Drawing.Size(120, 17)
        Me.cbxCheck_signal_quality.TabIndex = 0
        Me.cbxCheck_signal_quality.Text = "Check signal quality"
        Me.cbxCheck_signal_quality.UseVisualStyleBackColor = True
        '
        'gbxFensavo_local_settings
        '
        Me.gbxFensavo_local_settings.Controls.Add(Me.btnFensavo_local)
        Me.gbxFensavo_local_settings.Location = New System.Drawing.Point(5, 6)
        Me.gbxFensavo_local_settings.Name = "gbxFensavo_local_settings"
        Me.gbxFensavo_local_settings.Size = New System.Drawing.Size(317, 55)
        Me.gbxFensavo_local_settings.TabIndex = 1
        Me.gbxFensavo_local_settings.TabStop = False
        Me.gbxFensavo_local_settings.Text = "Fensavo local"
        '
        'btnFensavo_local
        '
        Me.btnFensavo_local.Location = New System.Drawing.Point(21, 19)
        Me.btnFensavo_local.Name = "btnFensavo_local"
        Me.btnFensavo_local.Size = New System.Drawing.Size(262, 23)
        Me.btnFensavo_local.TabIndex = 0
        Me.btnFensavo_local.Text = "Fensavo local"
        Me.btnFensavo_local.UseVisualStyleBackColor = True
        '
        'tabpOpc_test
        '
        Me.tabpOpc_test.Controls.Add(Me.tblpOpc_test)
        Me.tabpOpc_test.Location = New System.Drawing.Point(4, 22)
        Me.tabpOpc_test.Name = "tabpOpc_test"
        Me.tabpOpc_test.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOpc_test.Size = New System.Drawing.Size(328, 435)
        Me.tabpOpc_test.TabIndex = 4
        Me.tabpOpc_test.Text = "OPC Test"
        Me.tabpOpc_test.UseVisualStyleBackColor = True
        '
        'tblpOpc_test
        '
        Me.tblpOpc_test.ColumnCount = 1
        Me.tblpOpc_test.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOpc_test.Controls.Add(Me.gbpOpc_da, 0, 0)
        Me.tblpOpc_test.Controls.Add(Me.gbpOPC_ua, 0, 1)
        Me.tblpOpc_test.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOpc_test.Location = New System.Drawing.Point(3, 3)
        Me.tblpOpc_test.Name = "tblpOpc_test"
        Me.tblpOpc_test.RowCount = 3
        Me.tblpOpc_test.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpOpc_test.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.tblpOpc_test.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOpc_test.Size = New System.Drawing.Size(322, 429)
        Me.tblpOpc_test.TabIndex = 2
        '
        'gbpOpc_da
        '
        Me.gbpOpc_da.Controls.Add(Me.tblpOPC_da)
        Me.gbpOpc_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbpOpc_da.Location = New System.Drawing.Point(3, 3)
        Me.gbpOpc_da.Name = "gbpOpc_da"
        Me.gbpOpc_da.Size = New System.Drawing.Size(316, 144)
        Me.gbpOpc_da.TabIndex = 0
        Me.gbpOpc_da.TabStop = False
        Me.gbpOpc_da.Text = "OPC DA"
        '
        'tblpOPC_da
        '
        Me.tblpOPC_da.ColumnCount = 2
        Me.tblpOPC_da.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOPC_da.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOPC_da.Controls.Add(Me.btnTest_opc_da, 1, 4)
        Me.tblpOPC_da.Controls.Add(Me.lblMachine_da, 0, 0)
        Me.tblpOPC_da.Controls.Add(Me.lblOPC_item_da, 0, 1)
        Me.tblpOPC_da.Controls.Add(Me.lblOPC_server_class_da, 0, 2)
        Me.tblpOPC_da.Controls.Add(Me.tbxMachine_da, 1, 0)
        Me.tblpOPC_da.Controls.Add(Me.tbxOPC_item_da, 1, 1)
        Me.tblpOPC_da.Controls.Add(Me.tbxServer_class_da, 1, 2)
        Me.tblpOPC_da.Controls.Add(Me.lblOPC_da_read_value, 0, 4)
        Me.tblpOPC_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOPC_da.Location = New System.Drawing.Point(3, 16)
        Me.tblpOPC_da.Name = "tblpOPC_da"
        Me.tblpOPC_da.RowCount = 5
        Me.tblpOPC_da.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_da.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_da.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_da.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOPC_da.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_da.Size = New System.Drawing.Size(310, 125)
        Me.tblpOPC_da.TabIndex = 0
        '
        'btnTest_opc_da
        '
        Me.btnTest_opc_da.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest_opc_da.Enabled = False
        Me.btnTest_opc_da.Location = New System.Drawing.Point(232, 98)
        Me.btnTest_opc_da.Name = "btnTest_opc_da"
        Me.btnTest_opc_da.Size = New System.Drawing.Size(75, 23)
        Me.btnTest_opc_da.TabIndex = 0
        Me.btnTest_opc_da.Text = "Read"
        Me.btnTest_opc_da.UseVisualStyleBackColor = True
        '
        'lblMachine_da
        '
        Me.lblMachine_da.AutoSize = True
        Me.lblMachine_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_da.Location = New System.Drawing.Point(3, 0)
        Me.lblMachine_da.Name = "lblMachine_da"
        Me.lblMachine_da.Size = New System.Drawing.Size(149, 30)
        Me.lblMachine_da.TabIndex = 1
        Me.lblMachine_da.Text = "Machine:"
        Me.lblMachine_da.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOPC_item_da
        '
        Me.lblOPC_item_da.AutoSize = True
        Me.lblOPC_item_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_item_da.Location = New System.Drawing.Point(3, 30)
        Me.lblOPC_item_da.Name = "lblOPC_item_da"
        Me.lblOPC_item_da.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_item_da.TabIndex = 2
        Me.lblOPC_item_da.Text = "OPC-Item:"
        Me.lblOPC_item_da.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOPC_server_class_da
        '
        Me.lblOPC_server_class_da.AutoSize = True
        Me.lblOPC_server_class_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_server_class_da.Location = New System.Drawing.Point(3, 60)
        Me.lblOPC_server_class_da.Name = "lblOPC_server_class_da"
        Me.lblOPC_server_class_da.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_server_class_da.TabIndex = 3
        Me.lblOPC_server_class_da.Text = "Server Class:"
        Me.lblOPC_server_class_da.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxMachine_da
        '
        Me.tbxMachine_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMachine_da.Enabled = False
        Me.tbxMachine_da.Location = New System.Drawing.Point(158, 3)
        Me.tbxMachine_da.Name = "tbxMachine_da"
        Me.tbxMachine_da.Size = New System.Drawing.Size(149, 20)
        Me.tbxMachine_da.TabIndex = 4
        '
        'tbxOPC_item_da
        '
        Me.tbxOPC_item_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOPC_item_da.Enabled = False
        Me.tbxOPC_item_da.Location = New System.Drawing.Point(158, 33)
        Me.tbxOPC_item_da.Name = "tbxOPC_item_da"
        Me.tbxOPC_item_da.Size = New System.Drawing.Size(149, 20)
        Me.tbxOPC_item_da.TabIndex = 5
        '
        'tbxServer_class_da
        '
        Me.tbxServer_class_da.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxServer_class_da.Enabled = False
        Me.tbxServer_class_da.Location = New System.Drawing.Point(158, 63)
        Me.tbxServer_class_da.Name = "tbxServer_class_da"
        Me.tbxServer_class_da.Size = New System.Drawing.Size(149, 20)
        Me.tbxServer_class_da.TabIndex = 6
        '
        'lblOPC_da_read_value
        '
        Me.lblOPC_da_read_value.AutoSize = True
        Me.lblOPC_da_read_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_da_read_value.Location = New System.Drawing.Point(3, 95)
        Me.lblOPC_da_read_value.Name = "lblOPC_da_read_value"
        Me.lblOPC_da_read_value.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_da_read_value.TabIndex = 7
        Me.lblOPC_da_read_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbpOPC_ua
        '
        Me.gbpOPC_ua.Controls.Add(Me.tblpOPC_ua)
        Me.gbpOPC_ua.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbpOPC_ua.Location = New System.Drawing.Point(3, 153)
        Me.gbpOPC_ua.Name = "gbpOPC_ua"
        Me.gbpOPC_ua.Size = New System.Drawing.Size(316, 178)
        Me.gbpOPC_ua.TabIndex = 1
        Me.gbpOPC_ua.TabStop = False
        Me.gbpOPC_ua.Text = "OPC UA"
        '
        'tblpOPC_ua
        '
        Me.tblpOPC_ua.ColumnCount = 2
        Me.tblpOPC_ua.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOPC_ua.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpOPC_ua.Controls.Add(Me.lblOPC_ue_endpointdescriptor, 0, 0)
        Me.tblpOPC_ua.Controls.Add(Me.lblOPC_ua_nodedescriptor, 0, 1)
        Me.tblpOPC_ua.Controls.Add(Me.lblOPC_ua_read_value, 0, 3)
        Me.tblpOPC_ua.Controls.Add(Me.btnTest_opc_ua, 1, 3)
        Me.tblpOPC_ua.Controls.Add(Me.tbxEndPointDescriptor, 1, 0)
        Me.tblpOPC_ua.Controls.Add(Me.tbxNodeDescriptor, 1, 1)
        Me.tblpOPC_ua.Controls.Add(Me.lblOPC_ua_timestamp, 0, 4)
        Me.tblpOPC_ua.Controls.Add(Me.btnOPC_ua_write, 1, 2)
        Me.tblpOPC_ua.Controls.Add(Me.tbxOPC_ua_write, 0, 2)
        Me.tblpOPC_ua.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpOPC_ua.Location = New System.Drawing.Point(3, 16)
        Me.tblpOPC_ua.Name = "tblpOPC_ua"
        Me.tblpOPC_ua.RowCount = 5
        Me.tblpOPC_ua.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_ua.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_ua.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpOPC_ua.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_ua.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpOPC_ua.Size = New System.Drawing.Size(310, 159)
        Me.tblpOPC_ua.TabIndex = 0
        '
        'lblOPC_ue_endpointdescriptor
        '
        Me.lblOPC_ue_endpointdescriptor.AutoSize = True
        Me.lblOPC_ue_endpointdescriptor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_ue_endpointdescriptor.Location = New System.Drawing.Point(3, 0)
        Me.lblOPC_ue_endpointdescriptor.Name = "lblOPC_ue_endpointdescriptor"
        Me.lblOPC_ue_endpointdescriptor.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_ue_endpointdescriptor.TabIndex = 0
        Me.lblOPC_ue_endpointdescriptor.Text = "EndPointDescriptor:"
        Me.lblOPC_ue_endpointdescriptor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOPC_ua_nodedescriptor
        '
        Me.lblOPC_ua_nodedescriptor.AutoSize = True
        Me.lblOPC_ua_nodedescriptor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_ua_nodedescriptor.Location = New System.Drawing.Point(3, 30)
        Me.lblOPC_ua_nodedescriptor.Name = "lblOPC_ua_nodedescriptor"
        Me.lblOPC_ua_nodedescriptor.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_ua_nodedescriptor.TabIndex = 1
        Me.lblOPC_ua_nodedescriptor.Text = "NodeDescriptor:"
        Me.lblOPC_ua_nodedescriptor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOPC_ua_read_value
        '
        Me.lblOPC_ua_read_value.AutoSize = True
        Me.lblOPC_ua_read_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_ua_read_value.Location = New System.Drawing.Point(3, 99)
        Me.lblOPC_ua_read_value.Name = "lblOPC_ua_read_value"
        Me.lblOPC_ua_read_value.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_ua_read_value.TabIndex = 2
        Me.lblOPC_ua_read_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTest_opc_ua
        '
        Me.btnTest_opc_ua.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest_opc_ua.Location = New System.Drawing.Point(232, 102)
        Me.btnTest_opc_ua.Name = "btnTest_opc_ua"
        Me.btnTest_opc_ua.Size = New System.Drawing.Size(75, 23)
        Me.btnTest_opc_ua.TabIndex = 3
        Me.btnTest_opc_ua.Text = "Read"
        Me.btnTest_opc_ua.UseVisualStyleBackColor = True
        '
        'tbxEndPointDescriptor
        '
        Me.tbxEndPointDescriptor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxEndPointDescriptor.Location = New System.Drawing.Point(158, 3)
        Me.tbxEndPointDescriptor.Name = "tbxEndPointDescriptor"
        Me.tbxEndPointDescriptor.Size = New System.Drawing.Size(149, 20)
        Me.tbxEndPointDescriptor.TabIndex = 4
        '
        'tbxNodeDescriptor
        '
        Me.tbxNodeDescriptor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxNodeDescriptor.Location = New System.Drawing.Point(158, 33)
        Me.tbxNodeDescriptor.Name = "tbxNodeDescriptor"
        Me.tbxNodeDescriptor.Size = New System.Drawing.Size(149, 20)
        Me.tbxNodeDescriptor.TabIndex = 5
        '
        'lblOPC_ua_timestamp
        '
        Me.lblOPC_ua_timestamp.AutoSize = True
        Me.lblOPC_ua_timestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOPC_ua_timestamp.Location = New System.Drawing.Point(3, 129)
        Me.lblOPC_ua_timestamp.Name = "lblOPC_ua_timestamp"
        Me.lblOPC_ua_timestamp.Size = New System.Drawing.Size(149, 30)
        Me.lblOPC_ua_timestamp.TabIndex = 6
        Me.lblOPC_ua_timestamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOPC_ua_write
        '
        Me.btnOPC_ua_write.Location = New System.Drawing.Point(158, 63)
        Me.btnOPC_ua_write.Name = "btnOPC_ua_write"
        Me.btnOPC_ua_write.Size = New System.Drawing.Size(75, 23)
        Me.btnOPC_ua_write.TabIndex = 31
        Me.btnOPC_ua_write.Text = "Write"
        Me.btnOPC_ua_write.UseVisualStyleBackColor = True
        '
        'tbxOPC_ua_write
        '
        Me.tbxOPC_ua_write.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxOPC_ua_write.Location = New System.Drawing.Point(3, 63)
        Me.tbxOPC_ua_write.Name = "tbxOPC_ua_write"
        Me.tbxOPC_ua_write.Size = New System.Drawing.Size(149, 20)
        Me.tbxOPC_ua_write.TabIndex = 32
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 1
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.tblpVersion, 0, 2)
        Me.tblpMain.Controls.Add(Me.tblpButtons, 0, 1)
        Me.tblpMain.Controls.Add(Me.tcMain, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain.Size = New System.Drawing.Size(342, 527)
        Me.tblpMain.TabIndex = 30
        '
        'tblpVersion
        '
        Me.tblpVersion.ColumnCount = 2
        Me.tblpVersion.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpVersion.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpVersion.Controls.Add(Me.lblTime, 0, 0)
        Me.tblpVersion.Controls.Add(Me.lblVersion, 1, 0)
        Me.tblpVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpVersion.Location = New System.Drawing.Point(3, 510)
        Me.tblpVersion.Name = "tblpVersion"
        Me.tblpVersion.RowCount = 1
        Me.tblpVersion.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpVersion.Size = New System.Drawing.Size(336, 14)
        Me.tblpVersion.TabIndex = 31
        '
        'tmrDelete_log_files
        '
        Me.tmrDelete_log_files.Interval = 10000
        '
        'tmrValue_on_change_new_value
        '
        Me.tmrValue_on_change_new_value.Enabled = True
        Me.tmrValue_on_change_new_value.Interval = 200
        '
        'frmOpc_connector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 527)
        Me.Controls.Add(Me.tblpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(330, 427)
        Me.Name = "frmOpc_connector"
        Me.Text = "Fensavo OPC Connector"
        Me.gbxOpc_read.ResumeLayout(False)
        Me.gbxOpc_read.PerformLayout()
        Me.gbxOpc_write.ResumeLayout(False)
        Me.gbxOpc_write.PerformLayout()
        Me.gbxCopy_to_fensavo.ResumeLayout(False)
        Me.gbxCopy_to_fensavo.PerformLayout()
        Me.tblpButtons.ResumeLayout(False)
        Me.gbxLogging.ResumeLayout(False)
        Me.gbxLogging.PerformLayout()
        CType(Me.tbLogg_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxOPC_queue.ResumeLayout(False)
        Me.gbxOPC_queue.PerformLayout()
        Me.gbxSql_queue.ResumeLayout(False)
        Me.gbxSql_queue.PerformLayout()
        Me.tcMain.ResumeLayout(False)
        Me.tpInfo.ResumeLayout(False)
        Me.tblpInfo.ResumeLayout(False)
        Me.tblpInfo.PerformLayout()
        Me.gbxModules.ResumeLayout(False)
        Me.tblpModules_info.ResumeLayout(False)
        Me.tpQueue.ResumeLayout(False)
        Me.tblpQueue.ResumeLayout(False)
        Me.gbxWs_queue.ResumeLayout(False)
        Me.gbxWs_queue.PerformLayout()
        Me.tpModules.ResumeLayout(False)
        Me.tlpModules.ResumeLayout(False)
        Me.gbxModule_list.ResumeLayout(False)
        Me.tabp_settings.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxFensavo_local_settings.ResumeLayout(False)
        Me.tabpOpc_test.ResumeLayout(False)
        Me.tblpOpc_test.ResumeLayout(False)
        Me.gbpOpc_da.ResumeLayout(False)
        Me.tblpOPC_da.ResumeLayout(False)
        Me.tblpOPC_da.PerformLayout()
        Me.gbpOPC_ua.ResumeLayout(False)
        Me.tblpOPC_ua.ResumeLayout(False)
        Me.tblpOPC_ua.PerformLayout()
        Me.tblpMain.ResumeLayout(False)
        Me.tblpVersion.ResumeLayout(False)
        Me.tblpVersion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
