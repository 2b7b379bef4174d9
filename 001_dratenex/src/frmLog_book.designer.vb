Partial Class frmLog_book
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLog_book))
        Me.tabLog_book = New System.Windows.Forms.TabControl()
        Me.tabpLog_book = New System.Windows.Forms.TabPage()
        Me.gpbLog_book_Time = New System.Windows.Forms.GroupBox()
        Me.lblLog_book_hour = New System.Windows.Forms.Label()
        Me.lblLog_book_seconds = New System.Windows.Forms.Label()
        Me.lblLog_book_clock_status = New System.Windows.Forms.Label()
        Me.lblLog_book_hour_value = New System.Windows.Forms.Label()
        Me.lblLog_book_seconds_value = New System.Windows.Forms.Label()
        Me.lblLog_book_clock = New System.Windows.Forms.Label()
        Me.picLog_book_time = New System.Windows.Forms.PictureBox()
        Me.picLog_book_stop = New System.Windows.Forms.PictureBox()
        Me.picLog_book_paus = New System.Windows.Forms.PictureBox()
        Me.picLog_book_play = New System.Windows.Forms.PictureBox()
        Me.picLog_book_timer = New System.Windows.Forms.PictureBox()
        Me.gpbLog_book = New System.Windows.Forms.GroupBox()
        Me.btnLog_book_print_list = New System.Windows.Forms.Button()
        Me.lblLog_book_filter5 = New System.Windows.Forms.Label()
        Me.cmbLog_book_filter5 = New System.Windows.Forms.ComboBox()
        Me.lblLog_book_filter4 = New System.Windows.Forms.Label()
        Me.cmbLog_book_filter4 = New System.Windows.Forms.ComboBox()
        Me.btnLog_book_show_list = New System.Windows.Forms.Button()
        Me.txtLog_book_filter1 = New System.Windows.Forms.TextBox()
        Me.btnLog_book_show = New System.Windows.Forms.Button()
        Me.lblLog_book_filter2 = New System.Windows.Forms.Label()
        Me.cmbLog_book_filter2 = New System.Windows.Forms.ComboBox()
        Me.lblLog_book_filter3 = New System.Windows.Forms.Label()
        Me.cmbLog_book_filter3 = New System.Windows.Forms.ComboBox()
        Me.lblLog_book_filter1 = New System.Windows.Forms.Label()
        Me.cmbLog_book_filter1 = New System.Windows.Forms.ComboBox()
        Me.dgvLog_book = New System.Windows.Forms.DataGridView()
        Me.gpbLog_book_list = New System.Windows.Forms.GroupBox()
        Me.picLog_book = New System.Windows.Forms.PictureBox()
        Me.lblLog_book = New System.Windows.Forms.Label()
        Me.tabpNew = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpbNew_material = New System.Windows.Forms.GroupBox()
        Me.txtNew_material_part_no = New System.Windows.Forms.TextBox()
        Me.lblNew_material_part_no = New System.Windows.Forms.Label()
        Me.txtNew_material_used_qty = New System.Windows.Forms.TextBox()
        Me.lblNew_material_used_qty = New System.Windows.Forms.Label()
        Me.txtNew_material_employee = New System.Windows.Forms.TextBox()
        Me.lblNew_material_employee = New System.Windows.Forms.Label()
        Me.dgvNew_material = New System.Windows.Forms.DataGridView()
        Me.txtNew_material_text = New System.Windows.Forms.TextBox()
        Me.lblNew_material_text = New System.Windows.Forms.Label()
        Me.btnNew_material_save = New System.Windows.Forms.Button()
        Me.txtNew_material_pl_qty = New System.Windows.Forms.TextBox()
        Me.lblNew_material_pl_qty = New System.Windows.Forms.Label()
        Me.gpbNew_time = New System.Windows.Forms.GroupBox()
        Me.picNew_time = New System.Windows.Forms.PictureBox()
        Me.txtNew_time_employee = New System.Windows.Forms.TextBox()
        Me.lblNew_time_employee = New System.Windows.Forms.Label()
        Me.dgvNew_time = New System.Windows.Forms.DataGridView()
        Me.txtNew_time_note = New System.Windows.Forms.TextBox()
        Me.lblNew_time_note = New System.Windows.Forms.Label()
        Me.btnNew_time_save = New System.Windows.Forms.Button()
        Me.txtNew_time_time = New System.Windows.Forms.TextBox()
        Me.lblNew_time_time = New System.Windows.Forms.Label()
        Me.gpbNew_log = New System.Windows.Forms.GroupBox()
        Me.cmbNew_color = New System.Windows.Forms.ComboBox()
        Me.lblNew_color = New System.Windows.Forms.Label()
        Me.cmbNew_order_type = New System.Windows.Forms.ComboBox()
        Me.lblNew_order_type = New System.Windows.Forms.Label()
        Me.cmbNew_tool = New System.Windows.Forms.ComboBox()
        Me.dtpNew_planned_start_time = New System.Windows.Forms.DateTimePicker()
        Me.txtNew_created_by = New System.Windows.Forms.TextBox()
        Me.lblNew_created_by = New System.Windows.Forms.Label()
        Me.lblNew_created_by2 = New System.Windows.Forms.Label()
        Me.lblNew_employee_name = New System.Windows.Forms.Label()
        Me.lblNew_file = New System.Windows.Forms.Label()
        Me.btnNew_open_file = New System.Windows.Forms.Button()
        Me.btnNew_link_file = New System.Windows.Forms.Button()
        Me.dtpNew_planned_start_date = New System.Windows.Forms.DateTimePicker()
        Me.lblNew_planned_start_date = New System.Windows.Forms.Label()
        Me.txtNew_priority = New System.Windows.Forms.TextBox()
        Me.lblNew_priority = New System.Windows.Forms.Label()
        Me.txtNew_other_equipment = New System.Windows.Forms.TextBox()
        Me.lblNew_other_equipment = New System.Windows.Forms.Label()
        Me.cmbNew_department = New System.Windows.Forms.ComboBox()
        Me.lblNew_department = New System.Windows.Forms.Label()
        Me.cmbNew_location_detail = New System.Windows.Forms.ComboBox()
        Me.lblNew_location_detail = New System.Windows.Forms.Label()
        Me.btnNew_save = New System.Windows.Forms.Button()
        Me.btnNew_cancel = New System.Windows.Forms.Button()
        Me.lblNew_resolution_description = New System.Windows.Forms.Label()
        Me.txtNew_resolution_description = New System.Windows.Forms.TextBox()
        Me.lblNew_problem_description = New System.Windows.Forms.Label()
        Me.txtNew_problem_description = New System.Windows.Forms.TextBox()
        Me.txtNew_employee = New System.Windows.Forms.TextBox()
        Me.lblNew_employee = New System.Windows.Forms.Label()
        Me.cmbNew_machine = New System.Windows.Forms.ComboBox()
        Me.lblNew_category = New System.Windows.Forms.Label()
        Me.lblNew_machine = New System.Windows.Forms.Label()
        Me.cmbNew_category = New System.Windows.Forms.ComboBox()
        Me.cmbNew_location = New System.Windows.Forms.ComboBox()
        Me.cmbNew_status = New System.Windows.Forms.ComboBox()
        Me.lblNew_location = New System.Windows.Forms.Label()
        Me.lblNew_tool = New System.Windows.Forms.Label()
        Me.lblNew_status = New System.Windows.Forms.Label()
        Me.gpbNew = New System.Windows.Forms.GroupBox()
        Me.picNew = New System.Windows.Forms.PictureBox()
        Me.lbllog_book_new = New System.Windows.Forms.Label()
        Me.tabpReport_location = New System.Windows.Forms.TabPage()
        Me.gpbReport_location_choice = New System.Windows.Forms.GroupBox()
        Me.lblReport_location_order_type_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_log_book_order_type_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_order_type_from = New System.Windows.Forms.Label()
        Me.lblReport_location_order_type = New System.Windows.Forms.Label()
        Me.cmbReport_location_log_book_order_type_from = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_log_book_category_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_log_book_category_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_log_book_category_from = New System.Windows.Forms.Label()
        Me.dtpReport_location_date_to = New System.Windows.Forms.DateTimePicker()
        Me.dtpReport_location_date_from = New System.Windows.Forms.DateTimePicker()
        Me.lblReport_location_date_to = New System.Windows.Forms.Label()
        Me.lblReport_location_date_from = New System.Windows.Forms.Label()
        Me.lblReport_location_date = New System.Windows.Forms.Label()
        Me.lblReport_location_category_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_category_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_category_from = New System.Windows.Forms.Label()
        Me.lblReport_location_zone_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_zone_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_zone_from = New System.Windows.Forms.Label()
        Me.lblReport_location_location_from = New System.Windows.Forms.Label()
        Me.lblReport_location_location_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_location_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_machine_to = New System.Windows.Forms.Label()
        Me.cmbReport_location_machine_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_machine_from = New System.Windows.Forms.Label()
        Me.lblReport_location_department = New System.Windows.Forms.Label()
        Me.cmbReport_location_department = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_log_book_category = New System.Windows.Forms.Label()
        Me.cmbReport_location_log_book_category_from = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_category = New System.Windows.Forms.Label()
        Me.cmbReport_location_category_from = New System.Windows.Forms.ComboBox()
        Me.btnReport_show_location = New System.Windows.Forms.Button()
        Me.lblReport_location_location = New System.Windows.Forms.Label()
        Me.cmbReport_location_location_from = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_zone = New System.Windows.Forms.Label()
        Me.cmbReport_location_zone_from = New System.Windows.Forms.ComboBox()
        Me.lblReport_location_machine = New System.Windows.Forms.Label()
        Me.cmbReport_location_machine_from = New System.Windows.Forms.ComboBox()
        Me.gpbReport_location = New System.Windows.Forms.GroupBox()
        Me.picReport_location = New System.Windows.Forms.PictureBox()
        Me.lblReport_location_head = New System.Windows.Forms.Label()
        Me.tabpReport_list = New System.Windows.Forms.TabPage()
        Me.gpbReport_status = New System.Windows.Forms.GroupBox()
        Me.lblReport_list_order_type_to = New System.Windows.Forms.Label()
        Me.cmbReport_list_order_type_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_order_type_from = New System.Windows.Forms.Label()
        Me.lblReport_list_order_type = New System.Windows.Forms.Label()
        Me.cmbReport_list_order_type_from = New System.Windows.Forms.ComboBox()
        Me.dtpReport_list_log_bok_date_to = New System.Windows.Forms.DateTimePicker()
        Me.dtpReport_list_log_bok_date_from = New System.Windows.Forms.DateTimePicker()
        Me.lblReport_list_log_bok_machine_to = New System.Windows.Forms.Label()
        Me.cmbReport_list_log_bok_machine_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_log_bok_machine_from = New System.Windows.Forms.Label()
        Me.lblReport_list_log_bok_machine = New System.Windows.Forms.Label()
        Me.cmbReport_list_log_bok_machine_from = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_log_bok_date_to = New System.Windows.Forms.Label()
        Me.lblReport_list_log_bok_date_from = New System.Windows.Forms.Label()
        Me.lblReport_list_log_bok_date = New System.Windows.Forms.Label()
        Me.lblReport_list_status1 = New System.Windows.Forms.Label()
        Me.lblReport_list_status2 = New System.Windows.Forms.Label()
        Me.lblReport_list_status3 = New System.Windows.Forms.Label()
        Me.cmbReport_list_status3 = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_log_bok_category_to = New System.Windows.Forms.Label()
        Me.cmbReport_list_log_bok_category_to = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_log_bok_category_from = New System.Windows.Forms.Label()
        Me.cmbReport_list_status2 = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_department = New System.Windows.Forms.Label()
        Me.cmbReport_list_department = New System.Windows.Forms.ComboBox()
        Me.lblReport_list_log_bok_category = New System.Windows.Forms.Label()
        Me.cmbReport_list_log_bok_category_from = New System.Windows.Forms.ComboBox()
        Me.cmbReport_list_status1 = New System.Windows.Forms.ComboBox()
        Me.btnReport_list = New System.Windows.Forms.Button()
        Me.gpbReport_list_head = New System.Windows.Forms.GroupBox()
        Me.picReport_status = New System.Windows.Forms.PictureBox()
        Me.lblReport_list_head = New System.Windows.Forms.Label()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.ofdLog_book_new_file_link = New System.Windows.Forms.OpenFileDialog()
        Me.tmr_clock = New System.Windows.Forms.Timer(Me.components)
        Me.tabLog_book.SuspendLayout()
        Me.tabpLog_book.SuspendLayout()
        Me.gpbLog_book_Time.SuspendLayout()
        CType(Me.picLog_book_time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLog_book_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLog_book_paus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLog_book_play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLog_book_timer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLog_book.SuspendLayout()
        CType(Me.dgvLog_book, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLog_book_list.SuspendLayout()
        CType(Me.picLog_book, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpNew.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbNew_material.SuspendLayout()
        CType(Me.dgvNew_material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNew_time.SuspendLayout()
        CType(Me.picNew_time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNew_time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNew_log.SuspendLayout()
        Me.gpbNew.SuspendLayout()
        CType(Me.picNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpReport_location.SuspendLayout()
        Me.gpbReport_location_choice.SuspendLayout()
        Me.gpbReport_location.SuspendLayout()
        CType(Me.picReport_location, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpReport_list.SuspendLayout()
        Me.gpbReport_status.SuspendLayout()
        Me.gpbReport_list_head.SuspendLayout()
        CType(Me.picReport_status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabLog_book
        '
        Me.tabLog_book.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabLog_book.Controls.Add(Me.tabpLog_book)
        Me.tabLog_book.Controls.Add(Me.tabpNew)
        Me.tabLog_book.Controls.Add(Me.tabpReport_location)
        Me.tabLog_book.Controls.Add(Me.tabpReport_list)
        Me.tabLog_book.Location = New System.Drawing.Point(0, 16)
        Me.tabLog_book.Multiline = True
        Me.tabLog_book.Name = "tabLog_book"
        Me.tabLog_book.SelectedIndex = 0
        Me.tabLog_book.Size = New System.Drawing.Size(1016, 690)
        Me.tabLog_book.TabIndex = 10
        Me.tabLog_book.TabStop = False
        '
        'tabpLog_book
        '
        Me.tabpLog_book.Controls.Add(Me.gpbLog_book_Time)
        Me.tabpLog_book.Controls.Add(Me.gpbLog_book)
        Me.tabpLog_book.Controls.Add(Me.gpbLog_book_list)
        Me.tabpLog_book.Location = New System.Drawing.Point(4, 22)
        Me.tabpLog_book.Name = "tabpLog_book"
        Me.tabpLog_book.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLog_book.Size = New System.Drawing.Size(1008, 664)
        Me.tabpLog_book.TabIndex = 0
        Me.tabpLog_book.Text = "Log book"
        Me.tabpLog_book.UseVisualStyleBackColor = True
        '
        'gpbLog_book_Time
        '
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_hour)
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_seconds)
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_clock_status)
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_hour_value)
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_seconds_value)
        Me.gpbLog_book_Time.Controls.Add(Me.lblLog_book_clock)
        Me.gpbLog_book_Time.Controls.Add(Me.picLog_book_time)
        Me.gpbLog_book_Time.Controls.Add(Me.picLog_book_stop)
        Me.gpbLog_book_Time.Controls.Add(Me.picLog_book_paus)
        Me.gpbLog_book_Time.Controls.Add(Me.picLog_book_play)
        Me.gpbLog_book_Time.Controls.Add(Me.picLog_book_timer)
        Me.gpbLog_book_Time.Location = New System.Drawing.Point(6, 489)
        Me.gpbLog_book_Time.Name = "gpbLog_book_Time"
        Me.gpbLog_book_Time.Size = New System.Drawing.Size(157, 169)
        Me.gpbLog_book_Time.TabIndex = 88
        Me.gpbLog_book_Time.TabStop = False
        Me.gpbLog_book_Time.Text = "Tid"
        '
        'lblLog_book_hour
        '
        Me.lblLog_book_hour.AutoSize = True
        Me.lblLog_book_hour.Location = New System.Drawing.Point(58, 93)
        Me.lblLog_book_hour.Name = "lblLog_book_hour"
        Me.lblLog_book_hour.Size = New System.Drawing.Size(44, 13)
        Me.lblLog_book_hour.TabIndex = 173
        Me.lblLog_book_hour.Text = "Timmar:"
        '
        'lblLog_book_seconds
        '
        Me.lblLog_book_seconds.AutoSize = True
        Me.lblLog_book_seconds.Location = New System.Drawing.Point(58, 75)
        Me.lblLog_book_seconds.Name = "lblLog_book_seconds"
        Me.lblLog_book_seconds.Size = New System.Drawing.Size(56, 13)
        Me.lblLog_book_seconds.TabIndex = 172
        Me.lblLog_book_seconds.Text = "Sekunder:"
        '
        'lblLog_book_clock_status
        '
        Me.lblLog_book_clock_status.Location = New System.Drawing.Point(15, 152)
        Me.lblLog_book_clock_status.Name = "lblLog_book_clock_status"
        Me.lblLog_book_clock_status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLog_book_clock_status.Size = New System.Drawing.Size(122, 13)
        Me.lblLog_book_clock_status.TabIndex = 171
        Me.lblLog_book_clock_status.Text = "----"
        Me.lblLog_book_clock_status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLog_book_hour_value
        '
        Me.lblLog_book_hour_value.AutoSize = True
        Me.lblLog_book_hour_value.Location = New System.Drawing.Point(115, 93)
        Me.lblLog_book_hour_value.Name = "lblLog_book_hour_value"
        Me.lblLog_book_hour_value.Size = New System.Drawing.Size(16, 13)
        Me.lblLog_book_hour_value.TabIndex = 170
        Me.lblLog_book_hour_value.Text = "---"
        '
        'lblLog_book_seconds_value
        '
        Me.lblLog_book_seconds_value.AutoSize = True
        Me.lblLog_book_seconds_value.Location = New System.Drawing.Point(115, 75)
        Me.lblLog_book_seconds_value.Name = "lblLog_book_seconds_value"
        Me.lblLog_book_seconds_value.Size = New System.Drawing.Size(16, 13)
        Me.lblLog_book_seconds_value.TabIndex = 169
        Me.lblLog_book_seconds_value.Text = "---"
        '
        'lblLog_book_clock
        '
        Me.lblLog_book_clock.AutoSize = True
        Me.lblLog_book_clock.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_clock.Location = New System.Drawing.Point(74, 27)
        Me.lblLog_book_clock.Name = "lblLog_book_clock"
        Me.lblLog_book_clock.Size = New System.Drawing.Size(33, 25)
        Me.lblLog_book_clock.TabIndex = 168
        Me.lblLog_book_clock.Text = "---"
        '
        'picLog_book_time
        '
        Me.picLog_book_time.Image = CType(resources.GetObject("picLog_book_time.Image"), System.Drawing.Image)
        Me.picLog_book_time.Location = New System.Drawing.Point(3, 12)
        Me.picLog_book_time.Name = "picLog_book_time"
        Me.picLog_book_time.Size = New System.Drawing.Size(49, 49)
        Me.picLog_book_time.TabIndex = 5
        Me.picLog_book_time.TabStop = False
        '
        'picLog_book_stop
        '
        Me.picLog_book_stop.Image = CType(resources.GetObject("picLog_book_stop.Image"), System.Drawing.Image)
        Me.picLog_book_stop.Location = New System.Drawing.Point(18, 124)
        Me.picLog_book_stop.Name = "picLog_book_stop"
        Me.picLog_book_stop.Size = New System.Drawing.Size(25, 25)
        Me.picLog_book_stop.TabIndex = 4
        Me.picLog_book_stop.TabStop = False
        '
        'picLog_book_paus
        '
        Me.picLog_book_paus.Image = CType(resources.GetObject("picLog_book_paus.Image"), System.Drawing.Image)
        Me.picLog_book_paus.Location = New System.Drawing.Point(64, 124)
        Me.picLog_book_paus.Name = "picLog_book_paus"
        Me.picLog_book_paus.Size = New System.Drawing.Size(25, 25)
        Me.picLog_book_paus.TabIndex = 3
        Me.picLog_book_paus.TabStop = False
        '
        'picLog_book_play
        '
        Me.picLog_book_play.Image = CType(resources.GetObject("picLog_book_play.Image"), System.Drawing.Image)
        Me.picLog_book_play.Location = New System.Drawing.Point(112, 124)
        Me.picLog_book_play.Name = "picLog_book_play"
        Me.picLog_book_play.Size = New System.Drawing.Size(25, 25)
        Me.picLog_book_play.TabIndex = 2
        Me.picLog_book_play.TabStop = False
        '
        'picLog_book_timer
        '
        Me.picLog_book_timer.Image = CType(resources.GetObject("picLog_book_timer.Image"), System.Drawing.Image)
        Me.picLog_book_timer.Location = New System.Drawing.Point(3, 68)
        Me.picLog_book_timer.Name = "picLog_book_timer"
        Me.picLog_book_timer.Size = New System.Drawing.Size(49, 49)
        Me.picLog_book_timer.TabIndex = 0
        Me.picLog_book_timer.TabStop = False
        '
        'gpbLog_book
        '
        Me.gpbLog_book.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book.Controls.Add(Me.btnLog_book_print_list)
        Me.gpbLog_book.Controls.Add(Me.lblLog_book_filter5)
        Me.gpbLog_book.Controls.Add(Me.cmbLog_book_filter5)
        Me.gpbLog_book.Controls.Add(Me.lblLog_book_filter4)
        Me.gpbLog_book.Controls.Add(Me.cmbLog_book_filter4)
        Me.gpbLog_book.Controls.Add(Me.btnLog_book_show_list)
        Me.gpbLog_book.Controls.Add(Me.txtLog_book_filter1)
        Me.gpbLog_book.Controls.Add(Me.btnLog_book_show)
        Me.gpbLog_book.Controls.Add(Me.lblLog_book_filter2)
        Me.gpbLog_book.Controls.Add(Me.cmbLog_book_filter2)
        Me.gpbLog_book.Controls.Add(Me.lblLog_book_filter3)
        Me.gpbLog_book.Controls.Add(Me.cmbLog_book_filter3)
        Me.gpbLog_book.Controls.Add(Me.lblLog_book_filter1)
        Me.gpbLog_book.Controls.Add(Me.cmbLog_book_filter1)
        Me.gpbLog_book.Controls.Add(Me.dgvLog_book)
        Me.gpbLog_book.Location = New System.Drawing.Point(166, 36)
        Me.gpbLog_book.Name = "gpbLog_book"
        Me.gpbLog_book.Size = New System.Drawing.Size(836, 622)
        Me.gpbLog_book.TabIndex = 86
        Me.gpbLog_book.TabStop = False
        '
        'btnLog_book_print_list
        '
        Me.btnLog_book_print_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_print_list.Location = New System.Drawing.Point(391, 591)
        Me.btnLog_book_print_list.Name = "btnLog_book_print_list"
        Me.btnLog_book_print_list.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_print_list.TabIndex = 171
        Me.btnLog_book_print_list.Text = "Print"
        Me.btnLog_book_print_list.UseVisualStyleBackColor = True
        '
        'lblLog_book_filter5
        '
        Me.lblLog_book_filter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_filter5.Location = New System.Drawing.Point(274, 44)
        Me.lblLog_book_filter5.Name = "lblLog_book_filter5"
        Me.lblLog_book_filter5.Size = New System.Drawing.Size(111, 19)
        Me.lblLog_book_filter5.TabIndex = 170
        Me.lblLog_book_filter5.Text = "Filter"
        '
        'cmbLog_book_filter5
        '
        Me.cmbLog_book_filter5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_filter5.FormattingEnabled = True
        Me.cmbLog_book_filter5.Location = New System.Drawing.Point(391, 41)
        Me.cmbLog_book_filter5.Name = "cmbLog_book_filter5"
        Me.cmbLog_book_filter5.Size = New System.Drawing.Size(156, 21)
        Me.cmbLog_book_filter5.TabIndex = 169
        '
        'lblLog_book_filter4
        '
        Me.lblLog_book_filter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_filter4.Location = New System.Drawing.Point(6, 42)
        Me.lblLog_book_filter4.Name = "lblLog_book_filter4"
        Me.lblLog_book_filter4.Size = New System.Drawing.Size(100, 19)
        Me.lblLog_book_filter4.TabIndex = 168
        Me.lblLog_book_filter4.Text = "Filter 1"
        '
        'cmbLog_book_filter4
        '
        Me.cmbLog_book_filter4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_filter4.FormattingEnabled = True
        Me.cmbLog_book_filter4.Location = New System.Drawing.Point(112, 41)
        Me.cmbLog_book_filter4.Name = "cmbLog_book_filter4"
        Me.cmbLog_book_filter4.Size = New System.Drawing.Size(156, 21)
        Me.cmbLog_book_filter4.TabIndex = 167
        '
        'btnLog_book_show_list
        '
        Me.btnLog_book_show_list.Location = New System.Drawing.Point(740, 41)
        Me.btnLog_book_show_list.Name = "btnLog_book_show_list"
        Me.btnLog_book_show_list.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_show_list.TabIndex = 166
        Me.btnLog_book_show_list.Text = "Show list"
        Me.btnLog_book_show_list.UseVisualStyleBackColor = True
        '
        'txtLog_book_filter1
        '
        Me.txtLog_book_filter1.Location = New System.Drawing.Point(391, 14)
        Me.txtLog_book_filter1.MaxLength = 20
        Me.txtLog_book_filter1.Name = "txtLog_book_filter1"
        Me.txtLog_book_filter1.Size = New System.Drawing.Size(156, 20)
        Me.txtLog_book_filter1.TabIndex = 165
        '
        'btnLog_book_show
        '
        Me.btnLog_book_show.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_show.Location = New System.Drawing.Point(740, 591)
        Me.btnLog_book_show.Name = "btnLog_book_show"
        Me.btnLog_book_show.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_show.TabIndex = 164
        Me.btnLog_book_show.Text = "Show"
        Me.btnLog_book_show.UseVisualStyleBackColor = True
        '
        'lblLog_book_filter2
        '
        Me.lblLog_book_filter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_filter2.Location = New System.Drawing.Point(274, 16)
        Me.lblLog_book_filter2.Name = "lblLog_book_filter2"
        Me.lblLog_book_filter2.Size = New System.Drawing.Size(111, 19)
        Me.lblLog_book_filter2.TabIndex = 163
        Me.lblLog_book_filter2.Text = "Filter 1"
        '
        'cmbLog_book_filter2
        '
        Me.cmbLog_book_filter2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_filter2.FormattingEnabled = True
        Me.cmbLog_book_filter2.Location = New System.Drawing.Point(391, 14)
        Me.cmbLog_book_filter2.Name = "cmbLog_book_filter2"
        Me.cmbLog_book_filter2.Size = New System.Drawing.Size(156, 21)
        Me.cmbLog_book_filter2.TabIndex = 162
        '
        'lblLog_book_filter3
        '
        Me.lblLog_book_filter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_filter3.Location = New System.Drawing.Point(553, 17)
        Me.lblLog_book_filter3.Name = "lblLog_book_filter3"
        Me.lblLog_book_filter3.Size = New System.Drawing.Size(100, 19)
        Me.lblLog_book_filter3.TabIndex = 161
        Me.lblLog_book_filter3.Text = "Filter 1"
        '
        'cmbLog_book_filter3
        '
        Me.cmbLog_book_filter3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_filter3.FormattingEnabled = True
        Me.cmbLog_book_filter3.Location = New System.Drawing.Point(659, 14)
        Me.cmbLog_book_filter3.Name = "cmbLog_book_filter3"
        Me.cmbLog_book_filter3.Size = New System.Drawing.Size(171, 21)
        Me.cmbLog_book_filter3.TabIndex = 160
        '
        'lblLog_book_filter1
        '
        Me.lblLog_book_filter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_filter1.Location = New System.Drawing.Point(6, 15)
        Me.lblLog_book_filter1.Name = "lblLog_book_filter1"
        Me.lblLog_book_filter1.Size = New System.Drawing.Size(100, 19)
        Me.lblLog_book_filter1.TabIndex = 159
        Me.lblLog_book_filter1.Text = "Filter 1"
        '
        'cmbLog_book_filter1
        '
        Me.cmbLog_book_filter1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_filter1.FormattingEnabled = True
        Me.cmbLog_book_filter1.Location = New System.Drawing.Point(112, 14)
        Me.cmbLog_book_filter1.Name = "cmbLog_book_filter1"
        Me.cmbLog_book_filter1.Size = New System.Drawing.Size(156, 21)
        Me.cmbLog_book_filter1.TabIndex = 158
        '
        'dgvLog_book
        '
        Me.dgvLog_book.AllowUserToAddRows = False
        Me.dgvLog_book.AllowUserToDeleteRows = False
        Me.dgvLog_book.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvLog_book.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog_book.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLog_book.Location = New System.Drawing.Point(6, 72)
        Me.dgvLog_book.Name = "dgvLog_book"
        Me.dgvLog_book.RowTemplate.Height = 30
        Me.dgvLog_book.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog_book.Size = New System.Drawing.Size(824, 513)
        Me.dgvLog_book.TabIndex = 23
        Me.dgvLog_book.TabStop = False
        '
        'gpbLog_book_list
        '
        Me.gpbLog_book_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_list.BackColor = System.Drawing.Color.Transparent
        Me.gpbLog_book_list.Controls.Add(Me.picLog_book)
        Me.gpbLog_book_list.Controls.Add(Me.lblLog_book)
        Me.gpbLog_book_list.Location = New System.Drawing.Point(1, 1)
        Me.gpbLog_book_list.Name = "gpbLog_book_list"
        Me.gpbLog_book_list.Size = New System.Drawing.Size(1002, 35)
        Me.gpbLog_book_list.TabIndex = 71
        Me.gpbLog_book_list.TabStop = False
        '
        'picLog_book
        '
        Me.picLog_book.Image = CType(resources.GetObject("picLog_book.Image"), System.Drawing.Image)
        Me.picLog_book.Location = New System.Drawing.Point(8, 9)
        Me.picLog_book.Name = "picLog_book"
        Me.picLog_book.Size = New System.Drawing.Size(24, 25)
        Me.picLog_book.TabIndex = 1
        Me.picLog_book.TabStop = False
        '
        'lblLog_book
        '
        Me.lblLog_book.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book.Location = New System.Drawing.Point(34, 10)
        Me.lblLog_book.Name = "lblLog_book"
        Me.lblLog_book.Size = New System.Drawing.Size(935, 20)
        Me.lblLog_book.TabIndex = 0
        Me.lblLog_book.Text = "Log book"
        '
        'tabpNew
        '
        Me.tabpNew.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpNew.Controls.Add(Me.gpbNew)
        Me.tabpNew.Location = New System.Drawing.Point(4, 22)
        Me.tabpNew.Name = "tabpNew"
        Me.tabpNew.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpNew.Size = New System.Drawing.Size(1008, 664)
        Me.tabpNew.TabIndex = 1
        Me.tabpNew.Text = "New"
        Me.tabpNew.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gpbNew_material, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbNew_time, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbNew_log, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(160, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(842, 628)
        Me.TableLayoutPanel1.TabIndex = 199
        '
        'gpbNew_material
        '
        Me.gpbNew_material.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbNew_material.Controls.Add(Me.txtNew_material_part_no)
        Me.gpbNew_material.Controls.Add(Me.lblNew_material_part_no)
        Me.gpbNew_material.Controls.Add(Me.txtNew_material_used_qty)
        Me.gpbNew_material.Controls.Add(Me.lblNew_material_used_qty)
        Me.gpbNew_material.Controls.Add(Me.txtNew_material_employee)
        Me.gpbNew_material.Controls.Add(Me.lblNew_material_employee)
        Me.gpbNew_material.Controls.Add(Me.dgvNew_material)
        Me.gpbNew_material.Controls.Add(Me.txtNew_material_text)
        Me.gpbNew_material.Controls.Add(Me.lblNew_material_text)
        Me.gpbNew_material.Controls.Add(Me.btnNew_material_save)
        Me.gpbNew_material.Controls.Add(Me.txtNew_material_pl_qty)
        Me.gpbNew_material.Controls.Add(Me.lblNew_material_pl_qty)
        Me.gpbNew_material.Location = New System.Drawing.Point(3, 498)
        Me.gpbNew_material.Name = "gpbNew_material"
        Me.gpbNew_material.Size = New System.Drawing.Size(836, 127)
        Me.gpbNew_material.TabIndex = 198
        Me.gpbNew_material.TabStop = False
        Me.gpbNew_material.Text = "Material"
        '
        'txtNew_material_part_no
        '
        Me.txtNew_material_part_no.Location = New System.Drawing.Point(317, 42)
        Me.txtNew_material_part_no.MaxLength = 50
        Me.txtNew_material_part_no.Name = "txtNew_material_part_no"
        Me.txtNew_material_part_no.Size = New System.Drawing.Size(205, 20)
        Me.txtNew_material_part_no.TabIndex = 28
        '
        'lblNew_material_part_no
        '
        Me.lblNew_material_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_material_part_no.Location = New System.Drawing.Point(217, 43)
        Me.lblNew_material_part_no.Name = "lblNew_material_part_no"
        Me.lblNew_material_part_no.Size = New System.Drawing.Size(94, 19)
        Me.lblNew_material_part_no.TabIndex = 200
        Me.lblNew_material_part_no.Text = "Part no"
        '
        'txtNew_material_used_qty
        '
        Me.txtNew_material_used_qty.Location = New System.Drawing.Point(147, 42)
        Me.txtNew_material_used_qty.MaxLength = 50
        Me.txtNew_material_used_qty.Name = "txtNew_material_used_qty"
        Me.txtNew_material_used_qty.Size = New System.Drawing.Size(64, 20)
        Me.txtNew_material_used_qty.TabIndex = 26
        '
        'lblNew_material_used_qty
        '
        Me.lblNew_material_used_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_material_used_qty.Location = New System.Drawing.Point(6, 43)
        Me.lblNew_material_used_qty.Name = "lblNew_material_used_qty"
        Me.lblNew_material_used_qty.Size = New System.Drawing.Size(135, 19)
        Me.lblNew_material_used_qty.TabIndex = 198
        Me.lblNew_material_used_qty.Text = "Used qty"
        '
        'txtNew_material_employee
        '
        Me.txtNew_material_employee.Location = New System.Drawing.Point(637, 16)
        Me.txtNew_material_employee.MaxLength = 10
        Me.txtNew_material_employee.Name = "txtNew_material_employee"
        Me.txtNew_material_employee.Size = New System.Drawing.Size(60, 20)
        Me.txtNew_material_employee.TabIndex = 29
        '
        'lblNew_material_employee
        '
        Me.lblNew_material_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_material_employee.Location = New System.Drawing.Point(528, 17)
        Me.lblNew_material_employee.Name = "lblNew_material_employee"
        Me.lblNew_material_employee.Size = New System.Drawing.Size(83, 19)
        Me.lblNew_material_employee.TabIndex = 196
        Me.lblNew_material_employee.Text = "Employee"
        '
        'dgvNew_material
        '
        Me.dgvNew_material.AllowUserToAddRows = False
        Me.dgvNew_material.AllowUserToDeleteRows = False
        Me.dgvNew_material.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNew_material.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvNew_material.Location = New System.Drawing.Point(11, 68)
        Me.dgvNew_material.MultiSelect = False
        Me.dgvNew_material.Name = "dgvNew_material"
        Me.dgvNew_material.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNew_material.Size = New System.Drawing.Size(686, 53)
        Me.dgvNew_material.TabIndex = 195
        Me.dgvNew_material.TabStop = False
        '
        'txtNew_material_text
        '
        Me.txtNew_material_text.Location = New System.Drawing.Point(317, 16)
        Me.txtNew_material_text.MaxLength = 50
        Me.txtNew_material_text.Name = "txtNew_material_text"
        Me.txtNew_material_text.Size = New System.Drawing.Size(205, 20)
        Me.txtNew_material_text.TabIndex = 27
        '
        'lblNew_material_text
        '
        Me.lblNew_material_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_material_text.Location = New System.Drawing.Point(217, 17)
        Me.lblNew_material_text.Name = "lblNew_material_text"
        Me.lblNew_material_text.Size = New System.Drawing.Size(94, 19)
        Me.lblNew_material_text.TabIndex = 193
        Me.lblNew_material_text.Text = "Text"
        '
        'btnNew_material_save
        '
        Me.btnNew_material_save.Location = New System.Drawing.Point(740, 16)
        Me.btnNew_material_save.Name = "btnNew_material_save"
        Me.btnNew_material_save.Size = New System.Drawing.Size(90, 25)
        Me.btnNew_material_save.TabIndex = 30
        Me.btnNew_material_save.Text = "Save"
        Me.btnNew_material_save.UseVisualStyleBackColor = True
        '
        'txtNew_material_pl_qty
        '
        Me.txtNew_material_pl_qty.Location = New System.Drawing.Point(147, 16)
        Me.txtNew_material_pl_qty.MaxLength = 50
        Me.txtNew_material_pl_qty.Name = "txtNew_material_pl_qty"
        Me.txtNew_material_pl_qty.Size = New System.Drawing.Size(64, 20)
        Me.txtNew_material_pl_qty.TabIndex = 25
        '
        'lblNew_material_pl_qty
        '
        Me.lblNew_material_pl_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_material_pl_qty.Location = New System.Drawing.Point(6, 17)
        Me.lblNew_material_pl_qty.Name = "lblNew_material_pl_qty"
        Me.lblNew_material_pl_qty.Size = New System.Drawing.Size(135, 19)
        Me.lblNew_material_pl_qty.TabIndex = 144
        Me.lblNew_material_pl_qty.Text = "Planned qty"
        '
        'gpbNew_time
        '
        Me.gpbNew_time.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbNew_time.Controls.Add(Me.picNew_time)
        Me.gpbNew_time.Controls.Add(Me.txtNew_time_employee)
        Me.gpbNew_time.Controls.Add(Me.lblNew_time_employee)
        Me.gpbNew_time.Controls.Add(Me.dgvNew_time)
        Me.gpbNew_time.Controls.Add(Me.txtNew_time_note)
        Me.gpbNew_time.Controls.Add(Me.lblNew_time_note)
        Me.gpbNew_time.Controls.Add(Me.btnNew_time_save)
        Me.gpbNew_time.Controls.Add(Me.txtNew_time_time)
        Me.gpbNew_time.Controls.Add(Me.lblNew_time_time)
        Me.gpbNew_time.Location = New System.Drawing.Point(3, 367)
        Me.gpbNew_time.Name = "gpbNew_time"
        Me.gpbNew_time.Size = New System.Drawing.Size(836, 125)
        Me.gpbNew_time.TabIndex = 197
        Me.gpbNew_time.TabStop = False
        Me.gpbNew_time.Text = "Time"
        '
        'picNew_time
        '
        Me.picNew_time.Image = CType(resources.GetObject("picNew_time.Image"), System.Drawing.Image)
        Me.picNew_time.Location = New System.Drawing.Point(781, 58)
        Me.picNew_time.Name = "picNew_time"
        Me.picNew_time.Size = New System.Drawing.Size(51, 50)
        Me.picNew_time.TabIndex = 197
        Me.picNew_time.TabStop = False
        '
        'txtNew_time_employee
        '
        Me.txtNew_time_employee.Location = New System.Drawing.Point(239, 15)
        Me.txtNew_time_employee.MaxLength = 10
        Me.txtNew_time_employee.Name = "txtNew_time_employee"
        Me.txtNew_time_employee.Size = New System.Drawing.Size(60, 20)
        Me.txtNew_time_employee.TabIndex = 23
        '
        'lblNew_time_employee
        '
        Me.lblNew_time_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_time_employee.Location = New System.Drawing.Point(150, 16)
        Me.lblNew_time_employee.Name = "lblNew_time_employee"
        Me.lblNew_time_employee.Size = New System.Drawing.Size(83, 19)
        Me.lblNew_time_employee.TabIndex = 196
        Me.lblNew_time_employee.Text = "Employee"
        '
        'dgvNew_time
        '
        Me.dgvNew_time.AllowUserToAddRows = False
        Me.dgvNew_time.AllowUserToDeleteRows = False
        Me.dgvNew_time.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNew_time.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvNew_time.Location = New System.Drawing.Point(11, 41)
        Me.dgvNew_time.MultiSelect = False
        Me.dgvNew_time.Name = "dgvNew_time"
        Me.dgvNew_time.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNew_time.Size = New System.Drawing.Size(688, 80)
        Me.dgvNew_time.TabIndex = 195
        Me.dgvNew_time.TabStop = False
        '
        'txtNew_time_note
        '
        Me.txtNew_time_note.Location = New System.Drawing.Point(392, 15)
        Me.txtNew_time_note.MaxLength = 50
        Me.txtNew_time_note.Name = "txtNew_time_note"
        Me.txtNew_time_note.Size = New System.Drawing.Size(218, 20)
        Me.txtNew_time_note.TabIndex = 24
        '
        'lblNew_time_note
        '
        Me.lblNew_time_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_time_note.Location = New System.Drawing.Point(324, 16)
        Me.lblNew_time_note.Name = "lblNew_time_note"
        Me.lblNew_time_note.Size = New System.Drawing.Size(78, 19)
        Me.lblNew_time_note.TabIndex = 193
        Me.lblNew_time_note.Text = "Note"
        '
        'btnNew_time_save
        '
        Me.btnNew_time_save.Location = New System.Drawing.Point(742, 16)
        Me.btnNew_time_save.Name = "btnNew_time_save"
        Me.btnNew_time_save.Size = New System.Drawing.Size(90, 25)
        Me.btnNew_time_save.TabIndex = 25
        Me.btnNew_time_save.Text = "Save"
        Me.btnNew_time_save.UseVisualStyleBackColor = True
        '
        'txtNew_time_time
        '
        Me.txtNew_time_time.Location = New System.Drawing.Point(80, 15)
        Me.txtNew_time_time.MaxLength = 50
        Me.txtNew_time_time.Name = "txtNew_time_time"
        Me.txtNew_time_time.Size = New System.Drawing.Size(64, 20)
        Me.txtNew_time_time.TabIndex = 22
        '
        'lblNew_time_time
        '
        Me.lblNew_time_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_time_time.Location = New System.Drawing.Point(6, 16)
        Me.lblNew_time_time.Name = "lblNew_time_time"
        Me.lblNew_time_time.Size = New System.Drawing.Size(106, 19)
        Me.lblNew_time_time.TabIndex = 144
        Me.lblNew_time_time.Text = "Time"
        '
        'gpbNew_log
        '
        Me.gpbNew_log.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_color)
        Me.gpbNew_log.Controls.Add(Me.lblNew_color)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_order_type)
        Me.gpbNew_log.Controls.Add(Me.lblNew_order_type)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_tool)
        Me.gpbNew_log.Controls.Add(Me.dtpNew_planned_start_time)
        Me.gpbNew_log.Controls.Add(Me.txtNew_created_by)
        Me.gpbNew_log.Controls.Add(Me.lblNew_created_by)
        Me.gpbNew_log.Controls.Add(Me.lblNew_created_by2)
        Me.gpbNew_log.Controls.Add(Me.lblNew_employee_name)
        Me.gpbNew_log.Controls.Add(Me.lblNew_file)
        Me.gpbNew_log.Controls.Add(Me.btnNew_open_file)
        Me.gpbNew_log.Controls.Add(Me.btnNew_link_file)
        Me.gpbNew_log.Controls.Add(Me.dtpNew_planned_start_date)
        Me.gpbNew_log.Controls.Add(Me.lblNew_planned_start_date)
        Me.gpbNew_log.Controls.Add(Me.txtNew_priority)
        Me.gpbNew_log.Controls.Add(Me.lblNew_priority)
        Me.gpbNew_log.Controls.Add(Me.txtNew_other_equipment)
        Me.gpbNew_log.Controls.Add(Me.lblNew_other_equipment)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_department)
        Me.gpbNew_log.Controls.Add(Me.lblNew_department)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_location_detail)
        Me.gpbNew_log.Controls.Add(Me.lblNew_location_detail)
        Me.gpbNew_log.Controls.Add(Me.btnNew_save)
        Me.gpbNew_log.Controls.Add(Me.btnNew_cancel)
        Me.gpbNew_log.Controls.Add(Me.lblNew_resolution_description)
        Me.gpbNew_log.Controls.Add(Me.txtNew_resolution_description)
        Me.gpbNew_log.Controls.Add(Me.lblNew_problem_description)
        Me.gpbNew_log.Controls.Add(Me.txtNew_problem_description)
        Me.gpbNew_log.Controls.Add(Me.txtNew_employee)
        Me.gpbNew_log.Controls.Add(Me.lblNew_employee)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_machine)
        Me.gpbNew_log.Controls.Add(Me.lblNew_category)
        Me.gpbNew_log.Controls.Add(Me.lblNew_machine)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_category)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_location)
        Me.gpbNew_log.Controls.Add(Me.cmbNew_status)
        Me.gpbNew_log.Controls.Add(Me.lblNew_location)
        Me.gpbNew_log.Controls.Add(Me.lblNew_tool)
        Me.gpbNew_log.Controls.Add(Me.lblNew_status)
        Me.gpbNew_log.Location = New System.Drawing.Point(3, 3)
        Me.gpbNew_log.Name = "gpbNew_log"
        Me.gpbNew_log.Size = New System.Drawing.Size(836, 358)
        Me.gpbNew_log.TabIndex = 86
        Me.gpbNew_log.TabStop = False
        Me.gpbNew_log.Text = "Log"
        '
        'cmbNew_color
        '
        Me.cmbNew_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_color.FormattingEnabled = True
        Me.cmbNew_color.Location = New System.Drawing.Point(182, 176)
        Me.cmbNew_color.Name = "cmbNew_color"
        Me.cmbNew_color.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_color.TabIndex = 7
        Me.cmbNew_color.Visible = False
        '
        'lblNew_color
        '
        Me.lblNew_color.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_color.Location = New System.Drawing.Point(6, 177)
        Me.lblNew_color.Name = "lblNew_color"
        Me.lblNew_color.Size = New System.Drawing.Size(187, 19)
        Me.lblNew_color.TabIndex = 207
        Me.lblNew_color.Text = "Color"
        Me.lblNew_color.Visible = False
        '
        'cmbNew_order_type
        '
        Me.cmbNew_order_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_order_type.FormattingEnabled = True
        Me.cmbNew_order_type.Location = New System.Drawing.Point(182, 147)
        Me.cmbNew_order_type.Name = "cmbNew_order_type"
        Me.cmbNew_order_type.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_order_type.TabIndex = 6
        Me.cmbNew_order_type.Visible = False
        '
        'lblNew_order_type
        '
        Me.lblNew_order_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_order_type.Location = New System.Drawing.Point(5, 148)
        Me.lblNew_order_type.Name = "lblNew_order_type"
        Me.lblNew_order_type.Size = New System.Drawing.Size(168, 19)
        Me.lblNew_order_type.TabIndex = 205
        Me.lblNew_order_type.Text = "Order type"
        Me.lblNew_order_type.Visible = False
        '
        'cmbNew_tool
        '
        Me.cmbNew_tool.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbNew_tool.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbNew_tool.FormattingEnabled = True
        Me.cmbNew_tool.Location = New System.Drawing.Point(182, 68)
        Me.cmbNew_tool.Name = "cmbNew_tool"
        Me.cmbNew_tool.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_tool.TabIndex = 3
        '
        'dtpNew_planned_start_time
        '
        Me.dtpNew_planned_start_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpNew_planned_start_time.Location = New System.Drawing.Point(744, 175)
        Me.dtpNew_planned_start_time.Name = "dtpNew_planned_start_time"
        Me.dtpNew_planned_start_time.ShowUpDown = True
        Me.dtpNew_planned_start_time.Size = New System.Drawing.Size(75, 20)
        Me.dtpNew_planned_start_time.TabIndex = 17
        '
        'txtNew_created_by
        '
        Me.txtNew_created_by.Location = New System.Drawing.Point(601, 41)
        Me.txtNew_created_by.MaxLength = 10
        Me.txtNew_created_by.Name = "txtNew_created_by"
        Me.txtNew_created_by.Size = New System.Drawing.Size(50, 20)
        Me.txtNew_created_by.TabIndex = 11
        Me.txtNew_created_by.Text = "909090"
        '
        'lblNew_created_by
        '
        Me.lblNew_created_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_created_by.Location = New System.Drawing.Point(425, 42)
        Me.lblNew_created_by.Name = "lblNew_created_by"
        Me.lblNew_created_by.Size = New System.Drawing.Size(167, 19)
        Me.lblNew_created_by.TabIndex = 203
        Me.lblNew_created_by.Text = "Created by"
        '
        'lblNew_created_by2
        '
        Me.lblNew_created_by2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_created_by2.Location = New System.Drawing.Point(655, 42)
        Me.lblNew_created_by2.Name = "lblNew_created_by2"
        Me.lblNew_created_by2.Size = New System.Drawing.Size(175, 19)
        Me.lblNew_created_by2.TabIndex = 202
        Me.lblNew_created_by2.Text = "NameNameNameNameNa"
        '
        'lblNew_employee_name
        '
        Me.lblNew_employee_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_employee_name.Location = New System.Drawing.Point(652, 69)
        Me.lblNew_employee_name.Name = "lblNew_employee_name"
        Me.lblNew_employee_name.Size = New System.Drawing.Size(182, 19)
        Me.lblNew_employee_name.TabIndex = 201
        Me.lblNew_employee_name.Text = "NameNameNameNameNa"
        '
        'lblNew_file
        '
        Me.lblNew_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_file.Location = New System.Drawing.Point(8, 204)
        Me.lblNew_file.Name = "lblNew_file"
        Me.lblNew_file.Size = New System.Drawing.Size(504, 19)
        Me.lblNew_file.TabIndex = 200
        Me.lblNew_file.Text = "File link:"
        '
        'btnNew_open_file
        '
        Me.btnNew_open_file.Location = New System.Drawing.Point(729, 200)
        Me.btnNew_open_file.Name = "btnNew_open_file"
        Me.btnNew_open_file.Size = New System.Drawing.Size(95, 25)
        Me.btnNew_open_file.TabIndex = 19
        Me.btnNew_open_file.Text = "Open file"
        Me.btnNew_open_file.UseVisualStyleBackColor = True
        '
        'btnNew_link_file
        '
        Me.btnNew_link_file.Location = New System.Drawing.Point(628, 200)
        Me.btnNew_link_file.Name = "btnNew_link_file"
        Me.btnNew_link_file.Size = New System.Drawing.Size(95, 25)
        Me.btnNew_link_file.TabIndex = 18
        Me.btnNew_link_file.Text = "Link file"
        Me.btnNew_link_file.UseVisualStyleBackColor = True
        '
        'dtpNew_planned_start_date
        '
        Me.dtpNew_planned_start_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNew_planned_start_date.Location = New System.Drawing.Point(601, 175)
        Me.dtpNew_planned_start_date.Name = "dtpNew_planned_start_date"
        Me.dtpNew_planned_start_date.Size = New System.Drawing.Size(136, 20)
        Me.dtpNew_planned_start_date.TabIndex = 16
        '
        'lblNew_planned_start_date
        '
        Me.lblNew_planned_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_planned_start_date.Location = New System.Drawing.Point(424, 177)
        Me.lblNew_planned_start_date.Name = "lblNew_planned_start_date"
        Me.lblNew_planned_start_date.Size = New System.Drawing.Size(187, 19)
        Me.lblNew_planned_start_date.TabIndex = 197
        Me.lblNew_planned_start_date.Text = "Planerad startdatum"
        '
        'txtNew_priority
        '
        Me.txtNew_priority.Location = New System.Drawing.Point(601, 94)
        Me.txtNew_priority.MaxLength = 2
        Me.txtNew_priority.Name = "txtNew_priority"
        Me.txtNew_priority.Size = New System.Drawing.Size(218, 20)
        Me.txtNew_priority.TabIndex = 13
        '
        'lblNew_priority
        '
        Me.lblNew_priority.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_priority.Location = New System.Drawing.Point(425, 95)
        Me.lblNew_priority.Name = "lblNew_priority"
        Me.lblNew_priority.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_priority.TabIndex = 195
        Me.lblNew_priority.Text = "Priority"
        '
        'txtNew_other_equipment
        '
        Me.txtNew_other_equipment.Location = New System.Drawing.Point(182, 94)
        Me.txtNew_other_equipment.MaxLength = 50
        Me.txtNew_other_equipment.Name = "txtNew_other_equipment"
        Me.txtNew_other_equipment.Size = New System.Drawing.Size(218, 20)
        Me.txtNew_other_equipment.TabIndex = 4
        '
        'lblNew_other_equipment
        '
        Me.lblNew_other_equipment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_other_equipment.Location = New System.Drawing.Point(6, 95)
        Me.lblNew_other_equipment.Name = "lblNew_other_equipment"
        Me.lblNew_other_equipment.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_other_equipment.TabIndex = 193
        Me.lblNew_other_equipment.Text = "Other equipment"
        '
        'cmbNew_department
        '
        Me.cmbNew_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_department.FormattingEnabled = True
        Me.cmbNew_department.Location = New System.Drawing.Point(182, 120)
        Me.cmbNew_department.Name = "cmbNew_department"
        Me.cmbNew_department.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_department.TabIndex = 5
        '
        'lblNew_department
        '
        Me.lblNew_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_department.Location = New System.Drawing.Point(6, 121)
        Me.lblNew_department.Name = "lblNew_department"
        Me.lblNew_department.Size = New System.Drawing.Size(187, 19)
        Me.lblNew_department.TabIndex = 191
        Me.lblNew_department.Text = "Department"
        '
        'cmbNew_location_detail
        '
        Me.cmbNew_location_detail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_location_detail.FormattingEnabled = True
        Me.cmbNew_location_detail.Location = New System.Drawing.Point(601, 148)
        Me.cmbNew_location_detail.Name = "cmbNew_location_detail"
        Me.cmbNew_location_detail.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_location_detail.TabIndex = 15
        '
        'lblNew_location_detail
        '
        Me.lblNew_location_detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_location_detail.Location = New System.Drawing.Point(425, 149)
        Me.lblNew_location_detail.Name = "lblNew_location_detail"
        Me.lblNew_location_detail.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_location_detail.TabIndex = 190
        Me.lblNew_location_detail.Text = "Location detail"
        '
        'btnNew_save
        '
        Me.btnNew_save.Location = New System.Drawing.Point(740, 292)
        Me.btnNew_save.Name = "btnNew_save"
        Me.btnNew_save.Size = New System.Drawing.Size(90, 25)
        Me.btnNew_save.TabIndex = 20
        Me.btnNew_save.Text = "Save"
        Me.btnNew_save.UseVisualStyleBackColor = True
        '
        'btnNew_cancel
        '
        Me.btnNew_cancel.Location = New System.Drawing.Point(740, 323)
        Me.btnNew_cancel.Name = "btnNew_cancel"
        Me.btnNew_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnNew_cancel.TabIndex = 21
        Me.btnNew_cancel.Text = "Cancel"
        Me.btnNew_cancel.UseVisualStyleBackColor = True
        '
        'lblNew_resolution_description
        '
        Me.lblNew_resolution_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_resolution_description.Location = New System.Drawing.Point(6, 291)
        Me.lblNew_resolution_description.Name = "lblNew_resolution_description"
        Me.lblNew_resolution_description.Size = New System.Drawing.Size(170, 19)
        Me.lblNew_resolution_description.TabIndex = 186
        Me.lblNew_resolution_description.Text = "Resolution description"
        '
        'txtNew_resolution_description
        '
        Me.txtNew_resolution_description.Location = New System.Drawing.Point(182, 290)
        Me.txtNew_resolution_description.MaxLength = 500
        Me.txtNew_resolution_description.Multiline = True
        Me.txtNew_resolution_description.Name = "txtNew_resolution_description"
        Me.txtNew_resolution_description.Size = New System.Drawing.Size(515, 58)
        Me.txtNew_resolution_description.TabIndex = 9
        '
        'lblNew_problem_description
        '
        Me.lblNew_problem_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_problem_description.Location = New System.Drawing.Point(6, 227)
        Me.lblNew_problem_description.Name = "lblNew_problem_description"
        Me.lblNew_problem_description.Size = New System.Drawing.Size(170, 19)
        Me.lblNew_problem_description.TabIndex = 184
        Me.lblNew_problem_description.Text = "Problem description"
        '
        'txtNew_problem_description
        '
        Me.txtNew_problem_description.Location = New System.Drawing.Point(182, 226)
        Me.txtNew_problem_description.MaxLength = 500
        Me.txtNew_problem_description.Multiline = True
        Me.txtNew_problem_description.Name = "txtNew_problem_description"
        Me.txtNew_problem_description.Size = New System.Drawing.Size(515, 58)
        Me.txtNew_problem_description.TabIndex = 8
        Me.txtNew_problem_description.Text = "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text"
        '
        'txtNew_employee
        '
        Me.txtNew_employee.Location = New System.Drawing.Point(601, 68)
        Me.txtNew_employee.MaxLength = 10
        Me.txtNew_employee.Name = "txtNew_employee"
        Me.txtNew_employee.Size = New System.Drawing.Size(50, 20)
        Me.txtNew_employee.TabIndex = 12
        Me.txtNew_employee.Text = "909090"
        '
        'lblNew_employee
        '
        Me.lblNew_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_employee.Location = New System.Drawing.Point(425, 69)
        Me.lblNew_employee.Name = "lblNew_employee"
        Me.lblNew_employee.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_employee.TabIndex = 160
        Me.lblNew_employee.Text = "Employee"
        '
        'cmbNew_machine
        '
        Me.cmbNew_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_machine.FormattingEnabled = True
        Me.cmbNew_machine.Location = New System.Drawing.Point(182, 41)
        Me.cmbNew_machine.Name = "cmbNew_machine"
        Me.cmbNew_machine.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_machine.TabIndex = 2
        '
        'lblNew_category
        '
        Me.lblNew_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_category.Location = New System.Drawing.Point(6, 15)
        Me.lblNew_category.Name = "lblNew_category"
        Me.lblNew_category.Size = New System.Drawing.Size(170, 19)
        Me.lblNew_category.TabIndex = 157
        Me.lblNew_category.Text = "Category"
        '
        'lblNew_machine
        '
        Me.lblNew_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_machine.Location = New System.Drawing.Point(6, 42)
        Me.lblNew_machine.Name = "lblNew_machine"
        Me.lblNew_machine.Size = New System.Drawing.Size(187, 19)
        Me.lblNew_machine.TabIndex = 155
        Me.lblNew_machine.Text = "Machine"
        '
        'cmbNew_category
        '
        Me.cmbNew_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_category.FormattingEnabled = True
        Me.cmbNew_category.Location = New System.Drawing.Point(182, 14)
        Me.cmbNew_category.Name = "cmbNew_category"
        Me.cmbNew_category.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_category.TabIndex = 1
        '
        'cmbNew_location
        '
        Me.cmbNew_location.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_location.FormattingEnabled = True
        Me.cmbNew_location.Location = New System.Drawing.Point(601, 121)
        Me.cmbNew_location.Name = "cmbNew_location"
        Me.cmbNew_location.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_location.TabIndex = 14
        '
        'cmbNew_status
        '
        Me.cmbNew_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNew_status.FormattingEnabled = True
        Me.cmbNew_status.Location = New System.Drawing.Point(601, 14)
        Me.cmbNew_status.Name = "cmbNew_status"
        Me.cmbNew_status.Size = New System.Drawing.Size(218, 21)
        Me.cmbNew_status.TabIndex = 10
        '
        'lblNew_location
        '
        Me.lblNew_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_location.Location = New System.Drawing.Point(425, 122)
        Me.lblNew_location.Name = "lblNew_location"
        Me.lblNew_location.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_location.TabIndex = 145
        Me.lblNew_location.Text = "Location"
        '
        'lblNew_tool
        '
        Me.lblNew_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_tool.Location = New System.Drawing.Point(6, 69)
        Me.lblNew_tool.Name = "lblNew_tool"
        Me.lblNew_tool.Size = New System.Drawing.Size(183, 19)
        Me.lblNew_tool.TabIndex = 144
        Me.lblNew_tool.Text = "Tool"
        '
        'lblNew_status
        '
        Me.lblNew_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew_status.Location = New System.Drawing.Point(425, 15)
        Me.lblNew_status.Name = "lblNew_status"
        Me.lblNew_status.Size = New System.Drawing.Size(170, 19)
        Me.lblNew_status.TabIndex = 143
        Me.lblNew_status.Text = "Status"
        '
        'gpbNew
        '
        Me.gpbNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbNew.BackColor = System.Drawing.Color.Transparent
        Me.gpbNew.Controls.Add(Me.picNew)
        Me.gpbNew.Controls.Add(Me.lbllog_book_new)
        Me.gpbNew.Location = New System.Drawing.Point(1, 1)
        Me.gpbNew.Name = "gpbNew"
        Me.gpbNew.Size = New System.Drawing.Size(1002, 35)
        Me.gpbNew.TabIndex = 87
        Me.gpbNew.TabStop = False
        '
        'picNew
        '
        Me.picNew.Image = CType(resources.GetObject("picNew.Image"), System.Drawing.Image)
        Me.picNew.Location = New System.Drawing.Point(8, 9)
        Me.picNew.Name = "picNew"
        Me.picNew.Size = New System.Drawing.Size(24, 25)
        Me.picNew.TabIndex = 1
        Me.picNew.TabStop = False
        '
        'lbllog_book_new
        '
        Me.lbllog_book_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllog_book_new.Location = New System.Drawing.Point(34, 10)
        Me.lbllog_book_new.Name = "lbllog_book_new"
        Me.lbllog_book_new.Size = New System.Drawing.Size(729, 20)
        Me.lbllog_book_new.TabIndex = 0
        Me.lbllog_book_new.Text = "New"
        '
        'tabpReport_location
        '
        Me.tabpReport_location.Controls.Add(Me.gpbReport_location_choice)
        Me.tabpReport_location.Controls.Add(Me.gpbReport_location)
        Me.tabpReport_location.Location = New System.Drawing.Point(4, 22)
        Me.tabpReport_location.Name = "tabpReport_location"
        Me.tabpReport_location.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReport_location.Size = New System.Drawing.Size(1008, 664)
        Me.tabpReport_location.TabIndex = 2
        Me.tabpReport_location.Text = "Report location"
        Me.tabpReport_location.UseVisualStyleBackColor = True
        '
        'gpbReport_location_choice
        '
        Me.gpbReport_location_choice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_order_type_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_log_book_order_type_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_order_type_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_order_type)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_log_book_order_type_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_log_book_category_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_log_book_category_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_log_book_category_from)
        Me.gpbReport_location_choice.Controls.Add(Me.dtpReport_location_date_to)
        Me.gpbReport_location_choice.Controls.Add(Me.dtpReport_location_date_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_date_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_date_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_date)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_category_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_category_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_category_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_zone_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_zone_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_zone_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_location_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_location_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_location_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_machine_to)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_machine_to)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_machine_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_department)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_department)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_log_book_category)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_log_book_category_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_category)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_category_from)
        Me.gpbReport_location_choice.Controls.Add(Me.btnReport_show_location)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_location)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_location_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_zone)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_zone_from)
        Me.gpbReport_location_choice.Controls.Add(Me.lblReport_location_machine)
        Me.gpbReport_location_choice.Controls.Add(Me.cmbReport_location_machine_from)
        Me.gpbReport_location_choice.Location = New System.Drawing.Point(166, 36)
        Me.gpbReport_location_choice.Name = "gpbReport_location_choice"
        Me.gpbReport_location_choice.Size = New System.Drawing.Size(836, 622)
        Me.gpbReport_location_choice.TabIndex = 87
        Me.gpbReport_location_choice.TabStop = False
        '
        'lblReport_location_order_type_to
        '
        Me.lblReport_location_order_type_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_order_type_to.Location = New System.Drawing.Point(332, 320)
        Me.lblReport_location_order_type_to.Name = "lblReport_location_order_type_to"
        Me.lblReport_location_order_type_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_order_type_to.TabIndex = 198
        Me.lblReport_location_order_type_to.Text = "To"
        Me.lblReport_location_order_type_to.Visible = False
        '
        'cmbReport_location_log_book_order_type_to
        '
        Me.cmbReport_location_log_book_order_type_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_log_book_order_type_to.FormattingEnabled = True
        Me.cmbReport_location_log_book_order_type_to.Location = New System.Drawing.Point(335, 342)
        Me.cmbReport_location_log_book_order_type_to.Name = "cmbReport_location_log_book_order_type_to"
        Me.cmbReport_location_log_book_order_type_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_log_book_order_type_to.TabIndex = 197
        Me.cmbReport_location_log_book_order_type_to.Visible = False
        '
        'lblReport_location_order_type_from
        '
        Me.lblReport_location_order_type_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_order_type_from.Location = New System.Drawing.Point(161, 320)
        Me.lblReport_location_order_type_from.Name = "lblReport_location_order_type_from"
        Me.lblReport_location_order_type_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_order_type_from.TabIndex = 196
        Me.lblReport_location_order_type_from.Text = "From"
        Me.lblReport_location_order_type_from.Visible = False
        '
        'lblReport_location_order_type
        '
        Me.lblReport_location_order_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_order_type.Location = New System.Drawing.Point(6, 343)
        Me.lblReport_location_order_type.Name = "lblReport_location_order_type"
        Me.lblReport_location_order_type.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_location_order_type.TabIndex = 195
        Me.lblReport_location_order_type.Text = "Order type"
        Me.lblReport_location_order_type.Visible = False
        '
        'cmbReport_location_log_book_order_type_from
        '
        Me.cmbReport_location_log_book_order_type_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_log_book_order_type_from.FormattingEnabled = True
        Me.cmbReport_location_log_book_order_type_from.Location = New System.Drawing.Point(164, 342)
        Me.cmbReport_location_log_book_order_type_from.Name = "cmbReport_location_log_book_order_type_from"
        Me.cmbReport_location_log_book_order_type_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_log_book_order_type_from.TabIndex = 194
        Me.cmbReport_location_log_book_order_type_from.Visible = False
        '
        'lblReport_location_log_book_category_to
        '
        Me.lblReport_location_log_book_category_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_log_book_category_to.Location = New System.Drawing.Point(332, 269)
        Me.lblReport_location_log_book_category_to.Name = "lblReport_location_log_book_category_to"
        Me.lblReport_location_log_book_category_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_log_book_category_to.TabIndex = 193
        Me.lblReport_location_log_book_category_to.Text = "To"
        '
        'cmbReport_location_log_book_category_to
        '
        Me.cmbReport_location_log_book_category_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_log_book_category_to.FormattingEnabled = True
        Me.cmbReport_location_log_book_category_to.Location = New System.Drawing.Point(335, 291)
        Me.cmbReport_location_log_book_category_to.Name = "cmbReport_location_log_book_category_to"
        Me.cmbReport_location_log_book_category_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_log_book_category_to.TabIndex = 192
        '
        'lblReport_location_log_book_category_from
        '
        Me.lblReport_location_log_book_category_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_log_book_category_from.Location = New System.Drawing.Point(161, 269)
        Me.lblReport_location_log_book_category_from.Name = "lblReport_location_log_book_category_from"
        Me.lblReport_location_log_book_category_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_log_book_category_from.TabIndex = 191
        Me.lblReport_location_log_book_category_from.Text = "From"
        '
        'dtpReport_location_date_to
        '
        Me.dtpReport_location_date_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReport_location_date_to.Location = New System.Drawing.Point(335, 61)
        Me.dtpReport_location_date_to.Name = "dtpReport_location_date_to"
        Me.dtpReport_location_date_to.Size = New System.Drawing.Size(156, 20)
        Me.dtpReport_location_date_to.TabIndex = 190
        Me.dtpReport_location_date_to.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'dtpReport_location_date_from
        '
        Me.dtpReport_location_date_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReport_location_date_from.Location = New System.Drawing.Point(164, 61)
        Me.dtpReport_location_date_from.Name = "dtpReport_location_date_from"
        Me.dtpReport_location_date_from.Size = New System.Drawing.Size(156, 20)
        Me.dtpReport_location_date_from.TabIndex = 189
        Me.dtpReport_location_date_from.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblReport_location_date_to
        '
        Me.lblReport_location_date_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_date_to.Location = New System.Drawing.Point(332, 38)
        Me.lblReport_location_date_to.Name = "lblReport_location_date_to"
        Me.lblReport_location_date_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_date_to.TabIndex = 188
        Me.lblReport_location_date_to.Text = "To"
        '
        'lblReport_location_date_from
        '
        Me.lblReport_location_date_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_date_from.Location = New System.Drawing.Point(161, 38)
        Me.lblReport_location_date_from.Name = "lblReport_location_date_from"
        Me.lblReport_location_date_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_date_from.TabIndex = 186
        Me.lblReport_location_date_from.Text = "From"
        '
        'lblReport_location_date
        '
        Me.lblReport_location_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_date.Location = New System.Drawing.Point(6, 61)
        Me.lblReport_location_date.Name = "lblReport_location_date"
        Me.lblReport_location_date.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_date.TabIndex = 185
        Me.lblReport_location_date.Text = "Date"
        '
        'lblReport_location_category_to
        '
        Me.lblReport_location_category_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_category_to.Location = New System.Drawing.Point(332, 223)
        Me.lblReport_location_category_to.Name = "lblReport_location_category_to"
        Me.lblReport_location_category_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_category_to.TabIndex = 184
        Me.lblReport_location_category_to.Text = "To"
        '
        'cmbReport_location_category_to
        '
        Me.cmbReport_location_category_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_category_to.FormattingEnabled = True
        Me.cmbReport_location_category_to.Location = New System.Drawing.Point(335, 245)
        Me.cmbReport_location_category_to.Name = "cmbReport_location_category_to"
        Me.cmbReport_location_category_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_category_to.TabIndex = 183
        '
        'lblReport_location_category_from
        '
        Me.lblReport_location_category_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_category_from.Location = New System.Drawing.Point(161, 223)
        Me.lblReport_location_category_from.Name = "lblReport_location_category_from"
        Me.lblReport_location_category_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_category_from.TabIndex = 182
        Me.lblReport_location_category_from.Text = "From"
        '
        'lblReport_location_zone_to
        '
        Me.lblReport_location_zone_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_zone_to.Location = New System.Drawing.Point(332, 177)
        Me.lblReport_location_zone_to.Name = "lblReport_location_zone_to"
        Me.lblReport_location_zone_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_zone_to.TabIndex = 181
        Me.lblReport_location_zone_to.Text = "To"
        '
        'cmbReport_location_zone_to
        '
        Me.cmbReport_location_zone_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_zone_to.FormattingEnabled = True
        Me.cmbReport_location_zone_to.Location = New System.Drawing.Point(335, 199)
        Me.cmbReport_location_zone_to.Name = "cmbReport_location_zone_to"
        Me.cmbReport_location_zone_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_zone_to.TabIndex = 180
        '
        'lblReport_location_zone_from
        '
        Me.lblReport_location_zone_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_zone_from.Location = New System.Drawing.Point(161, 177)
        Me.lblReport_location_zone_from.Name = "lblReport_location_zone_from"
        Me.lblReport_location_zone_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_zone_from.TabIndex = 179
        Me.lblReport_location_zone_from.Text = "From"
        '
        'lblReport_location_location_from
        '
        Me.lblReport_location_location_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_location_from.Location = New System.Drawing.Point(161, 131)
        Me.lblReport_location_location_from.Name = "lblReport_location_location_from"
        Me.lblReport_location_location_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_location_from.TabIndex = 178
        Me.lblReport_location_location_from.Text = "From"
        '
        'lblReport_location_location_to
        '
        Me.lblReport_location_location_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_location_to.Location = New System.Drawing.Point(332, 131)
        Me.lblReport_location_location_to.Name = "lblReport_location_location_to"
        Me.lblReport_location_location_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_location_to.TabIndex = 177
        Me.lblReport_location_location_to.Text = "To"
        '
        'cmbReport_location_location_to
        '
        Me.cmbReport_location_location_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_location_to.FormattingEnabled = True
        Me.cmbReport_location_location_to.Location = New System.Drawing.Point(335, 153)
        Me.cmbReport_location_location_to.Name = "cmbReport_location_location_to"
        Me.cmbReport_location_location_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_location_to.TabIndex = 176
        '
        'lblReport_location_machine_to
        '
        Me.lblReport_location_machine_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_machine_to.Location = New System.Drawing.Point(332, 84)
        Me.lblReport_location_machine_to.Name = "lblReport_location_machine_to"
        Me.lblReport_location_machine_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_machine_to.TabIndex = 174
        Me.lblReport_location_machine_to.Text = "To"
        '
        'cmbReport_location_machine_to
        '
        Me.cmbReport_location_machine_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_machine_to.FormattingEnabled = True
        Me.cmbReport_location_machine_to.Location = New System.Drawing.Point(335, 107)
        Me.cmbReport_location_machine_to.Name = "cmbReport_location_machine_to"
        Me.cmbReport_location_machine_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_machine_to.TabIndex = 173
        '
        'lblReport_location_machine_from
        '
        Me.lblReport_location_machine_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_machine_from.Location = New System.Drawing.Point(161, 84)
        Me.lblReport_location_machine_from.Name = "lblReport_location_machine_from"
        Me.lblReport_location_machine_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_machine_from.TabIndex = 172
        Me.lblReport_location_machine_from.Text = "From"
        '
        'lblReport_location_department
        '
        Me.lblReport_location_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_department.Location = New System.Drawing.Point(6, 16)
        Me.lblReport_location_department.Name = "lblReport_location_department"
        Me.lblReport_location_department.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_department.TabIndex = 171
        Me.lblReport_location_department.Text = "Department"
        '
        'cmbReport_location_department
        '
        Me.cmbReport_location_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_department.FormattingEnabled = True
        Me.cmbReport_location_department.Location = New System.Drawing.Point(164, 14)
        Me.cmbReport_location_department.Name = "cmbReport_location_department"
        Me.cmbReport_location_department.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_department.TabIndex = 170
        '
        'lblReport_location_log_book_category
        '
        Me.lblReport_location_log_book_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_log_book_category.Location = New System.Drawing.Point(6, 292)
        Me.lblReport_location_log_book_category.Name = "lblReport_location_log_book_category"
        Me.lblReport_location_log_book_category.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_location_log_book_category.TabIndex = 169
        Me.lblReport_location_log_book_category.Text = "Log book category"
        '
        'cmbReport_location_log_book_category_from
        '
        Me.cmbReport_location_log_book_category_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_log_book_category_from.FormattingEnabled = True
        Me.cmbReport_location_log_book_category_from.Location = New System.Drawing.Point(164, 291)
        Me.cmbReport_location_log_book_category_from.Name = "cmbReport_location_log_book_category_from"
        Me.cmbReport_location_log_book_category_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_log_book_category_from.TabIndex = 168
        '
        'lblReport_location_category
        '
        Me.lblReport_location_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_category.Location = New System.Drawing.Point(6, 247)
        Me.lblReport_location_category.Name = "lblReport_location_category"
        Me.lblReport_location_category.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_category.TabIndex = 167
        Me.lblReport_location_category.Text = "Category"
        '
        'cmbReport_location_category_from
        '
        Me.cmbReport_location_category_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_category_from.FormattingEnabled = True
        Me.cmbReport_location_category_from.Location = New System.Drawing.Point(164, 245)
        Me.cmbReport_location_category_from.Name = "cmbReport_location_category_from"
        Me.cmbReport_location_category_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_category_from.TabIndex = 166
        '
        'btnReport_show_location
        '
        Me.btnReport_show_location.Location = New System.Drawing.Point(401, 392)
        Me.btnReport_show_location.Name = "btnReport_show_location"
        Me.btnReport_show_location.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_show_location.TabIndex = 164
        Me.btnReport_show_location.Text = "Show"
        Me.btnReport_show_location.UseVisualStyleBackColor = True
        '
        'lblReport_location_location
        '
        Me.lblReport_location_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_location.Location = New System.Drawing.Point(6, 155)
        Me.lblReport_location_location.Name = "lblReport_location_location"
        Me.lblReport_location_location.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_location.TabIndex = 163
        Me.lblReport_location_location.Text = "Location"
        '
        'cmbReport_location_location_from
        '
        Me.cmbReport_location_location_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_location_from.FormattingEnabled = True
        Me.cmbReport_location_location_from.Location = New System.Drawing.Point(164, 153)
        Me.cmbReport_location_location_from.Name = "cmbReport_location_location_from"
        Me.cmbReport_location_location_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_location_from.TabIndex = 162
        '
        'lblReport_location_zone
        '
        Me.lblReport_location_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_zone.Location = New System.Drawing.Point(6, 201)
        Me.lblReport_location_zone.Name = "lblReport_location_zone"
        Me.lblReport_location_zone.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_zone.TabIndex = 161
        Me.lblReport_location_zone.Text = "Zone"
        '
        'cmbReport_location_zone_from
        '
        Me.cmbReport_location_zone_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_zone_from.FormattingEnabled = True
        Me.cmbReport_location_zone_from.Location = New System.Drawing.Point(164, 199)
        Me.cmbReport_location_zone_from.Name = "cmbReport_location_zone_from"
        Me.cmbReport_location_zone_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_zone_from.TabIndex = 160
        '
        'lblReport_location_machine
        '
        Me.lblReport_location_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_machine.Location = New System.Drawing.Point(6, 109)
        Me.lblReport_location_machine.Name = "lblReport_location_machine"
        Me.lblReport_location_machine.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_location_machine.TabIndex = 159
        Me.lblReport_location_machine.Text = "Machine"
        '
        'cmbReport_location_machine_from
        '
        Me.cmbReport_location_machine_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_location_machine_from.FormattingEnabled = True
        Me.cmbReport_location_machine_from.Location = New System.Drawing.Point(164, 107)
        Me.cmbReport_location_machine_from.Name = "cmbReport_location_machine_from"
        Me.cmbReport_location_machine_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_location_machine_from.TabIndex = 158
        '
        'gpbReport_location
        '
        Me.gpbReport_location.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_location.BackColor = System.Drawing.Color.Transparent
        Me.gpbReport_location.Controls.Add(Me.picReport_location)
        Me.gpbReport_location.Controls.Add(Me.lblReport_location_head)
        Me.gpbReport_location.Location = New System.Drawing.Point(1, 1)
        Me.gpbReport_location.Name = "gpbReport_location"
        Me.gpbReport_location.Size = New System.Drawing.Size(1002, 35)
        Me.gpbReport_location.TabIndex = 72
        Me.gpbReport_location.TabStop = False
        '
        'picReport_location
        '
        Me.picReport_location.Image = CType(resources.GetObject("picReport_location.Image"), System.Drawing.Image)
        Me.picReport_location.Location = New System.Drawing.Point(8, 9)
        Me.picReport_location.Name = "picReport_location"
        Me.picReport_location.Size = New System.Drawing.Size(24, 25)
        Me.picReport_location.TabIndex = 1
        Me.picReport_location.TabStop = False
        '
        'lblReport_location_head
        '
        Me.lblReport_location_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_location_head.Location = New System.Drawing.Point(34, 10)
        Me.lblReport_location_head.Name = "lblReport_location_head"
        Me.lblReport_location_head.Size = New System.Drawing.Size(935, 20)
        Me.lblReport_location_head.TabIndex = 0
        Me.lblReport_location_head.Text = "Report"
        '
        'tabpReport_list
        '
        Me.tabpReport_list.Controls.Add(Me.gpbReport_status)
        Me.tabpReport_list.Controls.Add(Me.gpbReport_list_head)
        Me.tabpReport_list.Location = New System.Drawing.Point(4, 22)
        Me.tabpReport_list.Name = "tabpReport_list"
        Me.tabpReport_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReport_list.Size = New System.Drawing.Size(1008, 664)
        Me.tabpReport_list.TabIndex = 3
        Me.tabpReport_list.Text = "Report logbooklist"
        Me.tabpReport_list.UseVisualStyleBackColor = True
        '
        'gpbReport_status
        '
        Me.gpbReport_status.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_order_type_to)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_order_type_to)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_order_type_from)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_order_type)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_order_type_from)
        Me.gpbReport_status.Controls.Add(Me.dtpReport_list_log_bok_date_to)
        Me.gpbReport_status.Controls.Add(Me.dtpReport_list_log_bok_date_from)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_machine_to)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_log_bok_machine_to)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_machine_from)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_machine)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_log_bok_machine_from)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_date_to)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_date_from)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_date)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_status1)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_status2)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_status3)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_status3)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_category_to)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_log_bok_category_to)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_category_from)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_status2)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_department)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_department)
        Me.gpbReport_status.Controls.Add(Me.lblReport_list_log_bok_category)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_log_bok_category_from)
        Me.gpbReport_status.Controls.Add(Me.cmbReport_list_status1)
        Me.gpbReport_status.Controls.Add(Me.btnReport_list)
        Me.gpbReport_status.Location = New System.Drawing.Point(166, 36)
        Me.gpbReport_status.Name = "gpbReport_status"
        Me.gpbReport_status.Size = New System.Drawing.Size(836, 622)
        Me.gpbReport_status.TabIndex = 88
        Me.gpbReport_status.TabStop = False
        '
        'lblReport_list_order_type_to
        '
        Me.lblReport_list_order_type_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_order_type_to.Location = New System.Drawing.Point(332, 208)
        Me.lblReport_list_order_type_to.Name = "lblReport_list_order_type_to"
        Me.lblReport_list_order_type_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_order_type_to.TabIndex = 214
        Me.lblReport_list_order_type_to.Text = "To"
        Me.lblReport_list_order_type_to.Visible = False
        '
        'cmbReport_list_order_type_to
        '
        Me.cmbReport_list_order_type_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_order_type_to.FormattingEnabled = True
        Me.cmbReport_list_order_type_to.Location = New System.Drawing.Point(335, 230)
        Me.cmbReport_list_order_type_to.Name = "cmbReport_list_order_type_to"
        Me.cmbReport_list_order_type_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_order_type_to.TabIndex = 213
        Me.cmbReport_list_order_type_to.Visible = False
        '
        'lblReport_list_order_type_from
        '
        Me.lblReport_list_order_type_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_order_type_from.Location = New System.Drawing.Point(161, 208)
        Me.lblReport_list_order_type_from.Name = "lblReport_list_order_type_from"
        Me.lblReport_list_order_type_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_order_type_from.TabIndex = 212
        Me.lblReport_list_order_type_from.Text = "From"
        Me.lblReport_list_order_type_from.Visible = False
        '
        'lblReport_list_order_type
        '
        Me.lblReport_list_order_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_order_type.Location = New System.Drawing.Point(6, 231)
        Me.lblReport_list_order_type.Name = "lblReport_list_order_type"
        Me.lblReport_list_order_type.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_order_type.TabIndex = 211
        Me.lblReport_list_order_type.Text = "Order type"
        Me.lblReport_list_order_type.Visible = False
        '
        'cmbReport_list_order_type_from
        '
        Me.cmbReport_list_order_type_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_order_type_from.FormattingEnabled = True
        Me.cmbReport_list_order_type_from.Location = New System.Drawing.Point(164, 230)
        Me.cmbReport_list_order_type_from.Name = "cmbReport_list_order_type_from"
        Me.cmbReport_list_order_type_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_order_type_from.TabIndex = 210
        Me.cmbReport_list_order_type_from.Visible = False
        '
        'dtpReport_list_log_bok_date_to
        '
        Me.dtpReport_list_log_bok_date_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReport_list_log_bok_date_to.Location = New System.Drawing.Point(335, 68)
        Me.dtpReport_list_log_bok_date_to.Name = "dtpReport_list_log_bok_date_to"
        Me.dtpReport_list_log_bok_date_to.Size = New System.Drawing.Size(156, 20)
        Me.dtpReport_list_log_bok_date_to.TabIndex = 209
        Me.dtpReport_list_log_bok_date_to.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        Me.dtpReport_list_log_bok_date_to.Visible = False
        '
        'dtpReport_list_log_bok_date_from
        '
        Me.dtpReport_list_log_bok_date_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReport_list_log_bok_date_from.Location = New System.Drawing.Point(164, 69)
        Me.dtpReport_list_log_bok_date_from.Name = "dtpReport_list_log_bok_date_from"
        Me.dtpReport_list_log_bok_date_from.Size = New System.Drawing.Size(156, 20)
        Me.dtpReport_list_log_bok_date_from.TabIndex = 208
        Me.dtpReport_list_log_bok_date_from.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        Me.dtpReport_list_log_bok_date_from.Visible = False
        '
        'lblReport_list_log_bok_machine_to
        '
        Me.lblReport_list_log_bok_machine_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_machine_to.Location = New System.Drawing.Point(332, 99)
        Me.lblReport_list_log_bok_machine_to.Name = "lblReport_list_log_bok_machine_to"
        Me.lblReport_list_log_bok_machine_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_machine_to.TabIndex = 207
        Me.lblReport_list_log_bok_machine_to.Text = "To"
        Me.lblReport_list_log_bok_machine_to.Visible = False
        '
        'cmbReport_list_log_bok_machine_to
        '
        Me.cmbReport_list_log_bok_machine_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_log_bok_machine_to.FormattingEnabled = True
        Me.cmbReport_list_log_bok_machine_to.Location = New System.Drawing.Point(335, 121)
        Me.cmbReport_list_log_bok_machine_to.Name = "cmbReport_list_log_bok_machine_to"
        Me.cmbReport_list_log_bok_machine_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_log_bok_machine_to.TabIndex = 206
        Me.cmbReport_list_log_bok_machine_to.Visible = False
        '
        'lblReport_list_log_bok_machine_from
        '
        Me.lblReport_list_log_bok_machine_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_machine_from.Location = New System.Drawing.Point(161, 99)
        Me.lblReport_list_log_bok_machine_from.Name = "lblReport_list_log_bok_machine_from"
        Me.lblReport_list_log_bok_machine_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_machine_from.TabIndex = 205
        Me.lblReport_list_log_bok_machine_from.Text = "From"
        Me.lblReport_list_log_bok_machine_from.Visible = False
        '
        'lblReport_list_log_bok_machine
        '
        Me.lblReport_list_log_bok_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_machine.Location = New System.Drawing.Point(6, 122)
        Me.lblReport_list_log_bok_machine.Name = "lblReport_list_log_bok_machine"
        Me.lblReport_list_log_bok_machine.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_log_bok_machine.TabIndex = 204
        Me.lblReport_list_log_bok_machine.Text = "Machine"
        Me.lblReport_list_log_bok_machine.Visible = False
        '
        'cmbReport_list_log_bok_machine_from
        '
        Me.cmbReport_list_log_bok_machine_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_log_bok_machine_from.FormattingEnabled = True
        Me.cmbReport_list_log_bok_machine_from.Location = New System.Drawing.Point(164, 121)
        Me.cmbReport_list_log_bok_machine_from.Name = "cmbReport_list_log_bok_machine_from"
        Me.cmbReport_list_log_bok_machine_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_log_bok_machine_from.TabIndex = 203
        Me.cmbReport_list_log_bok_machine_from.Visible = False
        '
        'lblReport_list_log_bok_date_to
        '
        Me.lblReport_list_log_bok_date_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_date_to.Location = New System.Drawing.Point(332, 47)
        Me.lblReport_list_log_bok_date_to.Name = "lblReport_list_log_bok_date_to"
        Me.lblReport_list_log_bok_date_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_date_to.TabIndex = 202
        Me.lblReport_list_log_bok_date_to.Text = "To"
        Me.lblReport_list_log_bok_date_to.Visible = False
        '
        'lblReport_list_log_bok_date_from
        '
        Me.lblReport_list_log_bok_date_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_date_from.Location = New System.Drawing.Point(161, 47)
        Me.lblReport_list_log_bok_date_from.Name = "lblReport_list_log_bok_date_from"
        Me.lblReport_list_log_bok_date_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_date_from.TabIndex = 200
        Me.lblReport_list_log_bok_date_from.Text = "From"
        Me.lblReport_list_log_bok_date_from.Visible = False
        '
        'lblReport_list_log_bok_date
        '
        Me.lblReport_list_log_bok_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_date.Location = New System.Drawing.Point(6, 70)
        Me.lblReport_list_log_bok_date.Name = "lblReport_list_log_bok_date"
        Me.lblReport_list_log_bok_date.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_log_bok_date.TabIndex = 199
        Me.lblReport_list_log_bok_date.Text = "Date"
        Me.lblReport_list_log_bok_date.Visible = False
        '
        'lblReport_list_status1
        '
        Me.lblReport_list_status1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_status1.Location = New System.Drawing.Point(6, 270)
        Me.lblReport_list_status1.Name = "lblReport_list_status1"
        Me.lblReport_list_status1.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_status1.TabIndex = 197
        Me.lblReport_list_status1.Text = "Status 1"
        Me.lblReport_list_status1.Visible = False
        '
        'lblReport_list_status2
        '
        Me.lblReport_list_status2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_status2.Location = New System.Drawing.Point(6, 309)
        Me.lblReport_list_status2.Name = "lblReport_list_status2"
        Me.lblReport_list_status2.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_status2.TabIndex = 196
        Me.lblReport_list_status2.Text = "Status 2"
        Me.lblReport_list_status2.Visible = False
        '
        'lblReport_list_status3
        '
        Me.lblReport_list_status3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_status3.Location = New System.Drawing.Point(9, 352)
        Me.lblReport_list_status3.Name = "lblReport_list_status3"
        Me.lblReport_list_status3.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_status3.TabIndex = 195
        Me.lblReport_list_status3.Text = "Status 2"
        Me.lblReport_list_status3.Visible = False
        '
        'cmbReport_list_status3
        '
        Me.cmbReport_list_status3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_status3.FormattingEnabled = True
        Me.cmbReport_list_status3.Location = New System.Drawing.Point(164, 351)
        Me.cmbReport_list_status3.Name = "cmbReport_list_status3"
        Me.cmbReport_list_status3.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_status3.TabIndex = 194
        Me.cmbReport_list_status3.Visible = False
        '
        'lblReport_list_log_bok_category_to
        '
        Me.lblReport_list_log_bok_category_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_category_to.Location = New System.Drawing.Point(332, 152)
        Me.lblReport_list_log_bok_category_to.Name = "lblReport_list_log_bok_category_to"
        Me.lblReport_list_log_bok_category_to.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_category_to.TabIndex = 193
        Me.lblReport_list_log_bok_category_to.Text = "To"
        Me.lblReport_list_log_bok_category_to.Visible = False
        '
        'cmbReport_list_log_bok_category_to
        '
        Me.cmbReport_list_log_bok_category_to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_log_bok_category_to.FormattingEnabled = True
        Me.cmbReport_list_log_bok_category_to.Location = New System.Drawing.Point(335, 174)
        Me.cmbReport_list_log_bok_category_to.Name = "cmbReport_list_log_bok_category_to"
        Me.cmbReport_list_log_bok_category_to.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_log_bok_category_to.TabIndex = 192
        Me.cmbReport_list_log_bok_category_to.Visible = False
        '
        'lblReport_list_log_bok_category_from
        '
        Me.lblReport_list_log_bok_category_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_category_from.Location = New System.Drawing.Point(161, 152)
        Me.lblReport_list_log_bok_category_from.Name = "lblReport_list_log_bok_category_from"
        Me.lblReport_list_log_bok_category_from.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_log_bok_category_from.TabIndex = 191
        Me.lblReport_list_log_bok_category_from.Text = "From"
        Me.lblReport_list_log_bok_category_from.Visible = False
        '
        'cmbReport_list_status2
        '
        Me.cmbReport_list_status2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_status2.FormattingEnabled = True
        Me.cmbReport_list_status2.Location = New System.Drawing.Point(164, 307)
        Me.cmbReport_list_status2.Name = "cmbReport_list_status2"
        Me.cmbReport_list_status2.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_status2.TabIndex = 183
        Me.cmbReport_list_status2.Visible = False
        '
        'lblReport_list_department
        '
        Me.lblReport_list_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_department.Location = New System.Drawing.Point(6, 16)
        Me.lblReport_list_department.Name = "lblReport_list_department"
        Me.lblReport_list_department.Size = New System.Drawing.Size(100, 19)
        Me.lblReport_list_department.TabIndex = 171
        Me.lblReport_list_department.Text = "Department"
        Me.lblReport_list_department.Visible = False
        '
        'cmbReport_list_department
        '
        Me.cmbReport_list_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_department.FormattingEnabled = True
        Me.cmbReport_list_department.Location = New System.Drawing.Point(164, 14)
        Me.cmbReport_list_department.Name = "cmbReport_list_department"
        Me.cmbReport_list_department.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_department.TabIndex = 170
        Me.cmbReport_list_department.Visible = False
        '
        'lblReport_list_log_bok_category
        '
        Me.lblReport_list_log_bok_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_log_bok_category.Location = New System.Drawing.Point(6, 175)
        Me.lblReport_list_log_bok_category.Name = "lblReport_list_log_bok_category"
        Me.lblReport_list_log_bok_category.Size = New System.Drawing.Size(149, 19)
        Me.lblReport_list_log_bok_category.TabIndex = 169
        Me.lblReport_list_log_bok_category.Text = "Log book category"
        Me.lblReport_list_log_bok_category.Visible = False
        '
        'cmbReport_list_log_bok_category_from
        '
        Me.cmbReport_list_log_bok_category_from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_log_bok_category_from.FormattingEnabled = True
        Me.cmbReport_list_log_bok_category_from.Location = New System.Drawing.Point(164, 174)
        Me.cmbReport_list_log_bok_category_from.Name = "cmbReport_list_log_bok_category_from"
        Me.cmbReport_list_log_bok_category_from.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_log_bok_category_from.TabIndex = 168
        Me.cmbReport_list_log_bok_category_from.Visible = False
        '
        'cmbReport_list_status1
        '
        Me.cmbReport_list_status1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport_list_status1.FormattingEnabled = True
        Me.cmbReport_list_status1.Location = New System.Drawing.Point(164, 269)
        Me.cmbReport_list_status1.Name = "cmbReport_list_status1"
        Me.cmbReport_list_status1.Size = New System.Drawing.Size(156, 21)
        Me.cmbReport_list_status1.TabIndex = 166
        Me.cmbReport_list_status1.Visible = False
        '
        'btnReport_list
        '
        Me.btnReport_list.Location = New System.Drawing.Point(401, 414)
        Me.btnReport_list.Name = "btnReport_list"
        Me.btnReport_list.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_list.TabIndex = 164
        Me.btnReport_list.Text = "Show"
        Me.btnReport_list.UseVisualStyleBackColor = True
        Me.btnReport_list.Visible = False
        '
        'gpbReport_list_head
        '
        Me.gpbReport_list_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_list_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbReport_list_head.Controls.Add(Me.picReport_status)
        Me.gpbReport_list_head.Controls.Add(Me.lblReport_list_head)
        Me.gpbReport_list_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbReport_list_head.Name = "gpbReport_list_head"
        Me.gpbReport_list_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbReport_list_head.TabIndex = 73
        Me.gpbReport_list_head.TabStop = False
        '
        'picReport_status
        '
        Me.picReport_status.Image = CType(resources.GetObject("picReport_status.Image"), System.Drawing.Image)
        Me.picReport_status.Location = New System.Drawing.Point(8, 9)
        Me.picReport_status.Name = "picReport_status"
        Me.picReport_status.Size = New System.Drawing.Size(24, 25)
        Me.picReport_status.TabIndex = 1
        Me.picReport_status.TabStop = False
        '
        'lblReport_list_head
        '
        Me.lblReport_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_list_head.Location = New System.Drawing.Point(34, 10)
        Me.lblReport_list_head.Name = "lblReport_list_head"
        Me.lblReport_list_head.Size = New System.Drawing.Size(935, 20)
        Me.lblReport_list_head.TabIndex = 0
        Me.lblReport_list_head.Text = "Report - Logbooklist"
        '
        'picLogga
        '
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(864, -10)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 11
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1016, 38)
        Me.picBackground.TabIndex = 12
        Me.picBackground.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(279, 709)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(304, 20)
        Me.lblMessage.TabIndex = 30
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(798, 711)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(214, 16)
        Me.lblVersion.TabIndex = 31
        Me.lblVersion.Text = "2.3"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ofdLog_book_new_file_link
        '
        Me.ofdLog_book_new_file_link.FileName = "OpenFileDialog1"
        '
        'tmr_clock
        '
        Me.tmr_clock.Enabled = True
        Me.tmr_clock.Interval = 1000
        '
        'frmLog_book
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.tabLog_book)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLog_book"
        Me.Text = "Log book"
        Me.tabLog_book.ResumeLayout(False)
        Me.tabpLog_book.ResumeLayout(False)
        Me.gpbLog_book_Time.ResumeLayout(False)
        Me.gpbLog_book_Time.PerformLayout()
        CType(Me.picLog_book_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLog_book_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLog_book_paus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLog_book_play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLog_book_timer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLog_book.ResumeLayout(False)
        Me.gpbLog_book.PerformLayout()
        CType(Me.dgvLog_book, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLog_book_list.ResumeLayout(False)
        CType(Me.picLog_book, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpNew.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gpbNew_material.ResumeLayout(False)
        Me.gpbNew_material.PerformLayout()
        CType(Me.dgvNew_material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNew_time.ResumeLayout(False)
        Me.gpbNew_time.PerformLayout()
        CType(Me.picNew_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNew_time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNew_log.ResumeLayout(False)
        Me.gpbNew_log.PerformLayout()
        Me.gpbNew.ResumeLayout(False)
        CType(Me.picNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpReport_location.ResumeLayout(False)
        Me.gpbReport_location_choice.ResumeLayout(False)
        Me.gpbReport_location.ResumeLayout(False)
        CType(Me.picReport_location, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpReport_list.ResumeLayout(False)
        Me.gpbReport_status.ResumeLayout(False)
        Me.gpbReport_list_head.ResumeLayout(False)
        CType(Me.picReport_status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
