Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.picOverview_dep_log_book1.Image = CType(resources.GetObject("picOverview_dep_log_book1.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book1.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book1.Name = "picOverview_dep_log_book1"
        Me.picOverview_dep_log_book1.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book1.TabIndex = 20
        Me.picOverview_dep_log_book1.TabStop = False
        '
        'picOverview_dep_machine_priority1
        '
        Me.picOverview_dep_machine_priority1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority1.Image = CType(resources.GetObject("picOverview_dep_machine_priority1.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority1.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority1.Name = "picOverview_dep_machine_priority1"
        Me.picOverview_dep_machine_priority1.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority1.TabIndex = 21
        Me.picOverview_dep_machine_priority1.TabStop = False
        '
        'lblOverview_dep_ee1
        '
        Me.lblOverview_dep_ee1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee1.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee1.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee1.Name = "lblOverview_dep_ee1"
        Me.lblOverview_dep_ee1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee1.TabIndex = 23
        Me.lblOverview_dep_ee1.Text = "12345"
        Me.lblOverview_dep_ee1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason1
        '
        Me.picOverview_dep_stop_withoout_stopreason1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason1.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason1.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason1.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason1.Name = "picOverview_dep_stop_withoout_stopreason1"
        Me.picOverview_dep_stop_withoout_stopreason1.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason1.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason1.TabStop = False
        '
        'lblOverview_dep_cav_red1
        '
        Me.lblOverview_dep_cav_red1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red1.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red1.Name = "lblOverview_dep_cav_red1"
        Me.lblOverview_dep_cav_red1.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red1.TabIndex = 19
        Me.lblOverview_dep_cav_red1.Text = "00"
        Me.lblOverview_dep_cav_red1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q1
        '
        Me.pnlOverview_dep_q1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q1.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q1.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q1.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q1.Name = "pnlOverview_dep_q1"
        Me.pnlOverview_dep_q1.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q1.TabIndex = 29
        '
        'lblOverview_dep_run_ord1
        '
        Me.lblOverview_dep_run_ord1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord1.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord1.Name = "lblOverview_dep_run_ord1"
        Me.lblOverview_dep_run_ord1.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord1.TabIndex = 18
        Me.lblOverview_dep_run_ord1.Text = "0"
        Me.lblOverview_dep_run_ord1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning1
        '
        Me.picOverview_dep_warning1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning1.Image = CType(resources.GetObject("picOverview_dep_warning1.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning1.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning1.Name = "picOverview_dep_warning1"
        Me.picOverview_dep_warning1.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning1.TabIndex = 32
        Me.picOverview_dep_warning1.TabStop = False
        '
        'lblOverview_dep_q1
        '
        Me.lblOverview_dep_q1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q1.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q1.Name = "lblOverview_dep_q1"
        Me.lblOverview_dep_q1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q1.TabIndex = 22
        Me.lblOverview_dep_q1.Text = "99,9"
        Me.lblOverview_dep_q1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_c2_1
        '
        Me.lblOverview_dep_c2_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_1.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_1.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_1.Name = "lblOverview_dep_c2_1"
        Me.lblOverview_dep_c2_1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_1.TabIndex = 17
        Me.lblOverview_dep_c2_1.Text = "12345"
        Me.lblOverview_dep_c2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine1
        '
        Me.lblOverview_dep_machine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine1.AutoSize = True
        Me.lblOverview_dep_machine1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine1.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine1.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine1.Name = "lblOverview_dep_machine1"
        Me.lblOverview_dep_machine1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine1.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine1.TabIndex = 30
        Me.lblOverview_dep_machine1.Text = "Maskin 123456789"
        Me.lblOverview_dep_machine1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning1
        '
        Me.picOverview_dep_order_ready_warning1.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning1.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning1.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning1.Name = "picOverview_dep_order_ready_warning1"
        Me.picOverview_dep_order_ready_warning1.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning1.TabIndex = 31
        Me.picOverview_dep_order_ready_warning1.TabStop = False
        '
        'lblOverview_dep_cycle1
        '
        Me.lblOverview_dep_cycle1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle1.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle1.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle1.Name = "lblOverview_dep_cycle1"
        Me.lblOverview_dep_cycle1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle1.TabIndex = 13
        Me.lblOverview_dep_cycle1.Text = "9999999"
        Me.lblOverview_dep_cycle1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book1
        '
        Me.picOverview_dep_number_of_new_log_book1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book1.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book1.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book1.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book1.Name = "picOverview_dep_number_of_new_log_book1"
        Me.picOverview_dep_number_of_new_log_book1.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book1.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book1.TabStop = False
        '
        'lblOverview_dep_machine_percent1
        '
        Me.lblOverview_dep_machine_percent1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent1.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent1.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_machine_percent1.Name = "lblOverview_dep_machine_percent1"
        Me.lblOverview_dep_machine_percent1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent1.TabIndex = 5
        Me.lblOverview_dep_machine_percent1.Text = "99,9"
        Me.lblOverview_dep_machine_percent1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time1
        '
        Me.imgOverview_dep_c_time1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time1.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time1.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time1.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time1.Name = "imgOverview_dep_c_time1"
        Me.imgOverview_dep_c_time1.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time1.TabIndex = 9
        '
        'lblOverview_dep_stop_reason1
        '
        Me.lblOverview_dep_stop_reason1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason1.AutoSize = True
        Me.lblOverview_dep_stop_reason1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason1.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason1.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason1.Name = "lblOverview_dep_stop_reason1"
        Me.lblOverview_dep_stop_reason1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason1.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason1.TabIndex = 8
        Me.lblOverview_dep_stop_reason1.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_c_time1
        '
        Me.lblOverview_dep_c_time1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time1.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time1.Name = "lblOverview_dep_c_time1"
        Me.lblOverview_dep_c_time1.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time1.TabIndex = 11
        Me.lblOverview_dep_c_time1.Text = "999,9"
        Me.lblOverview_dep_c_time1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff1
        '
        Me.pnlOverview_dep_eff1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff1.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff1.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff1.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff1.Name = "pnlOverview_dep_eff1"
        Me.pnlOverview_dep_eff1.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff1.TabIndex = 28
        '
        'imgOverview_dep_status1
        '
        Me.imgOverview_dep_status1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status1.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status1.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status1.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status1.Name = "imgOverview_dep_status1"
        Me.imgOverview_dep_status1.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status1.TabIndex = 10
        '
        'lblOverview_dep_stop_time1
        '
        Me.lblOverview_dep_stop_time1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time1.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time1.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time1.Name = "lblOverview_dep_stop_time1"
        Me.lblOverview_dep_stop_time1.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time1.TabIndex = 12
        Me.lblOverview_dep_stop_time1.Text = "9999"
        Me.lblOverview_dep_stop_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_machine6
        '
        Me.pnlOverview_dep_machine6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine6.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine6.Controls.Add(Me.picOverview_dep_my_machines_delete6)
        Me.pnlOverview_dep_machine6.Controls.Add(Me.tlpOverview_dep_machine6)
        Me.pnlOverview_dep_machine6.Location = New System.Drawing.Point(165, 216)
        Me.pnlOverview_dep_machine6.Name = "pnlOverview_dep_machine6"
        Me.pnlOverview_dep_machine6.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine6.TabIndex = 153
        '
        'picOverview_dep_my_machines_delete6
        '
        Me.picOverview_dep_my_machines_delete6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete6.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete6.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete6.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete6.Name = "picOverview_dep_my_machines_delete6"
        Me.picOverview_dep_my_machines_delete6.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete6.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete6.TabIndex = 16
        Me.picOverview_dep_my_machines_delete6.TabStop = False
        '
        'tlpOverview_dep_machine6
        '
        Me.tlpOverview_dep_machine6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine6.ColumnCount = 21
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_log_book6, 20, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_machine_priority6, 19, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_ee6, 16, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason6, 13, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_cav_red6, 18, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.pnlOverview_dep_q6, 8, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_run_ord6, 17, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_warning6, 2, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_q6, 9, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.pnlOverview_dep_eff6, 4, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_c2_6, 15, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_machine6, 0, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_order_ready_warning6, 1, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_cycle6, 14, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.picOverview_dep_number_of_new_log_book6, 3, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_machine_percent6, 5, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.imgOverview_dep_c_time6, 6, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_stop_reason6, 12, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_stop_time6, 11, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.lblOverview_dep_c_time6, 7, 0)
        Me.tlpOverview_dep_machine6.Controls.Add(Me.imgOverview_dep_status6, 10, 0)
        Me.tlpOverview_dep_machine6.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine6.Name = "tlpOverview_dep_machine6"
        Me.tlpOverview_dep_machine6.RowCount = 1
        Me.tlpOverview_dep_machine6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine6.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine6.TabIndex = 125
        '
        'picOverview_dep_log_book6
        '
        Me.picOverview_dep_log_book6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book6.Image = CType(resources.GetObject("picOverview_dep_log_book6.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book6.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book6.Name = "picOverview_dep_log_book6"
        Me.picOverview_dep_log_book6.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book6.TabIndex = 20
        Me.picOverview_dep_log_book6.TabStop = False
        '
        'picOverview_dep_machine_priority6
        '
        Me.picOverview_dep_machine_priority6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority6.Image = CType(resources.GetObject("picOverview_dep_machine_priority6.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority6.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority6.Name = "picOverview_dep_machine_priority6"
        Me.picOverview_dep_machine_priority6.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority6.TabIndex = 21
        Me.picOverview_dep_machine_priority6.TabStop = False
        '
        'lblOverview_dep_ee6
        '
        Me.lblOverview_dep_ee6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee6.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee6.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee6.Name = "lblOverview_dep_ee6"
        Me.lblOverview_dep_ee6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee6.TabIndex = 23
        Me.lblOverview_dep_ee6.Text = "12345"
        Me.lblOverview_dep_ee6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason6
        '
        Me.picOverview_dep_stop_withoout_stopreason6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason6.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason6.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason6.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason6.Name = "picOverview_dep_stop_withoout_stopreason6"
        Me.picOverview_dep_stop_withoout_stopreason6.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason6.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason6.TabStop = False
        '
        'lblOverview_dep_cav_red6
        '
        Me.lblOverview_dep_cav_red6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red6.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red6.Name = "lblOverview_dep_cav_red6"
        Me.lblOverview_dep_cav_red6.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red6.TabIndex = 19
        Me.lblOverview_dep_cav_red6.Text = "00"
        Me.lblOverview_dep_cav_red6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q6
        '
        Me.pnlOverview_dep_q6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q6.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q6.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q6.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q6.Name = "pnlOverview_dep_q6"
        Me.pnlOverview_dep_q6.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q6.TabIndex = 29
        '
        'lblOverview_dep_run_ord6
        '
        Me.lblOverview_dep_run_ord6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord6.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord6.Name = "lblOverview_dep_run_ord6"
        Me.lblOverview_dep_run_ord6.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord6.TabIndex = 18
        Me.lblOverview_dep_run_ord6.Text = "0"
        Me.lblOverview_dep_run_ord6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning6
        '
        Me.picOverview_dep_warning6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning6.Image = CType(resources.GetObject("picOverview_dep_warning6.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning6.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning6.Name = "picOverview_dep_warning6"
        Me.picOverview_dep_warning6.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning6.TabIndex = 32
        Me.picOverview_dep_warning6.TabStop = False
        '
        'lblOverview_dep_q6
        '
        Me.lblOverview_dep_q6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q6.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q6.Name = "lblOverview_dep_q6"
        Me.lblOverview_dep_q6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q6.TabIndex = 22
        Me.lblOverview_dep_q6.Text = "27,9"
        Me.lblOverview_dep_q6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff6
        '
        Me.pnlOverview_dep_eff6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff6.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff6.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff6.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff6.Name = "pnlOverview_dep_eff6"
        Me.pnlOverview_dep_eff6.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff6.TabIndex = 28
        '
        'lblOverview_dep_c2_6
        '
        Me.lblOverview_dep_c2_6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_6.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_6.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_6.Name = "lblOverview_dep_c2_6"
        Me.lblOverview_dep_c2_6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_6.TabIndex = 17
        Me.lblOverview_dep_c2_6.Text = "0"
        Me.lblOverview_dep_c2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine6
        '
        Me.lblOverview_dep_machine6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine6.AutoSize = True
        Me.lblOverview_dep_machine6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine6.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine6.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine6.Name = "lblOverview_dep_machine6"
        Me.lblOverview_dep_machine6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine6.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine6.TabIndex = 30
        Me.lblOverview_dep_machine6.Text = "Maskin 507"
        Me.lblOverview_dep_machine6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning6
        '
        Me.picOverview_dep_order_ready_warning6.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning6.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning6.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning6.Name = "picOverview_dep_order_ready_warning6"
        Me.picOverview_dep_order_ready_warning6.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning6.TabIndex = 31
        Me.picOverview_dep_order_ready_warning6.TabStop = False
        '
        'lblOverview_dep_cycle6
        '
        Me.lblOverview_dep_cycle6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle6.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle6.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle6.Name = "lblOverview_dep_cycle6"
        Me.lblOverview_dep_cycle6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle6.TabIndex = 13
        Me.lblOverview_dep_cycle6.Text = "0"
        Me.lblOverview_dep_cycle6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book6
        '
        Me.picOverview_dep_number_of_new_log_book6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book6.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book6.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book6.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book6.Name = "picOverview_dep_number_of_new_log_book6"
        Me.picOverview_dep_number_of_new_log_book6.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book6.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book6.TabStop = False
        '
        'lblOverview_dep_machine_percent6
        '
        Me.lblOverview_dep_machine_percent6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent6.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent6.Name = "lblOverview_dep_machine_percent6"
        Me.lblOverview_dep_machine_percent6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent6.TabIndex = 5
        Me.lblOverview_dep_machine_percent6.Text = "27"
        Me.lblOverview_dep_machine_percent6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time6
        '
        Me.imgOverview_dep_c_time6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time6.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time6.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time6.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time6.Name = "imgOverview_dep_c_time6"
        Me.imgOverview_dep_c_time6.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time6.TabIndex = 9
        '
        'lblOverview_dep_stop_reason6
        '
        Me.lblOverview_dep_stop_reason6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason6.AutoSize = True
        Me.lblOverview_dep_stop_reason6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason6.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason6.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason6.Name = "lblOverview_dep_stop_reason6"
        Me.lblOverview_dep_stop_reason6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason6.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason6.TabIndex = 8
        Me.lblOverview_dep_stop_reason6.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time6
        '
        Me.lblOverview_dep_stop_time6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time6.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time6.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time6.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time6.Name = "lblOverview_dep_stop_time6"
        Me.lblOverview_dep_stop_time6.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time6.TabIndex = 12
        Me.lblOverview_dep_stop_time6.Text = "0"
        Me.lblOverview_dep_stop_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time6
        '
        Me.lblOverview_dep_c_time6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time6.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time6.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time6.Name = "lblOverview_dep_c_time6"
        Me.lblOverview_dep_c_time6.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time6.TabIndex = 11
        Me.lblOverview_dep_c_time6.Text = "6,98"
        Me.lblOverview_dep_c_time6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status6
        '
        Me.imgOverview_dep_status6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status6.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status6.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status6.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status6.Name = "imgOverview_dep_status6"
        Me.imgOverview_dep_status6.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status6.TabIndex = 10
        '
        'pnlOverview_dep_machine5
        '
        Me.pnlOverview_dep_machine5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine5.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine5.Controls.Add(Me.picOverview_dep_my_machines_delete5)
        Me.pnlOverview_dep_machine5.Controls.Add(Me.tlpOverview_dep_machine5)
        Me.pnlOverview_dep_machine5.Location = New System.Drawing.Point(165, 187)
        Me.pnlOverview_dep_machine5.Name = "pnlOverview_dep_machine5"
        Me.pnlOverview_dep_machine5.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine5.TabIndex = 152
        '
        'picOverview_dep_my_machines_delete5
        '
        Me.picOverview_dep_my_machines_delete5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete5.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete5.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete5.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete5.Name = "picOverview_dep_my_machines_delete5"
        Me.picOverview_dep_my_machines_delete5.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete5.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete5.TabIndex = 16
        Me.picOverview_dep_my_machines_delete5.TabStop = False
        '
        'tlpOverview_dep_machine5
        '
        Me.tlpOverview_dep_machine5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine5.ColumnCount = 21
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_log_book5, 20, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_machine_priority5, 19, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_ee5, 16, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason5, 13, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_cav_red5, 18, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.pnlOverview_dep_q5, 8, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_run_ord5, 17, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_warning5, 2, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_q5, 9, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.pnlOverview_dep_eff5, 4, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_c2_5, 15, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_machine5, 0, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_order_ready_warning5, 1, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_cycle5, 14, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.picOverview_dep_number_of_new_log_book5, 3, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_machine_percent5, 5, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.imgOverview_dep_c_time5, 6, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_stop_reason5, 12, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_stop_time5, 11, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.lblOverview_dep_c_time5, 7, 0)
        Me.tlpOverview_dep_machine5.Controls.Add(Me.imgOverview_dep_status5, 10, 0)
        Me.tlpOverview_dep_machine5.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine5.Name = "tlpOverview_dep_machine5"
        Me.tlpOverview_dep_machine5.RowCount = 1
        Me.tlpOverview_dep_machine5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine5.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine5.TabIndex = 125
        '
        'picOverview_dep_log_book5
        '
        Me.picOverview_dep_log_book5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book5.Image = CType(resources.GetObject("picOverview_dep_log_book5.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book5.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book5.Name = "picOverview_dep_log_book5"
        Me.picOverview_dep_log_book5.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book5.TabIndex = 20
        Me.picOverview_dep_log_book5.TabStop = False
        '
        'picOverview_dep_machine_priority5
        '
        Me.picOverview_dep_machine_priority5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority5.Image = CType(resources.GetObject("picOverview_dep_machine_priority5.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority5.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority5.Name = "picOverview_dep_machine_priority5"
        Me.picOverview_dep_machine_priority5.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority5.TabIndex = 21
        Me.picOverview_dep_machine_priority5.TabStop = False
        '
        'lblOverview_dep_ee5
        '
        Me.lblOverview_dep_ee5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee5.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee5.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee5.Name = "lblOverview_dep_ee5"
        Me.lblOverview_dep_ee5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee5.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee5.TabIndex = 23
        Me.lblOverview_dep_ee5.Text = "12345"
        Me.lblOverview_dep_ee5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason5
        '
        Me.picOverview_dep_stop_withoout_stopreason5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason5.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason5.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason5.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason5.Name = "picOverview_dep_stop_withoout_stopreason5"
        Me.picOverview_dep_stop_withoout_stopreason5.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason5.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason5.TabStop = False
        '
        'lblOverview_dep_cav_red5
        '
        Me.lblOverview_dep_cav_red5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red5.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red5.Name = "lblOverview_dep_cav_red5"
        Me.lblOverview_dep_cav_red5.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red5.TabIndex = 19
        Me.lblOverview_dep_cav_red5.Text = "00"
        Me.lblOverview_dep_cav_red5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q5
        '
        Me.pnlOverview_dep_q5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q5.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q5.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q5.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q5.Name = "pnlOverview_dep_q5"
        Me.pnlOverview_dep_q5.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q5.TabIndex = 29
        '
        'lblOverview_dep_run_ord5
        '
        Me.lblOverview_dep_run_ord5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord5.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord5.Name = "lblOverview_dep_run_ord5"
        Me.lblOverview_dep_run_ord5.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord5.TabIndex = 18
        Me.lblOverview_dep_run_ord5.Text = "0"
        Me.lblOverview_dep_run_ord5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning5
        '
        Me.picOverview_dep_warning5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning5.Image = CType(resources.GetObject("picOverview_dep_warning5.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning5.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning5.Name = "picOverview_dep_warning5"
        Me.picOverview_dep_warning5.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning5.TabIndex = 32
        Me.picOverview_dep_warning5.TabStop = False
        '
        'lblOverview_dep_q5
        '
        Me.lblOverview_dep_q5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q5.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q5.Name = "lblOverview_dep_q5"
        Me.lblOverview_dep_q5.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q5.TabIndex = 22
        Me.lblOverview_dep_q5.Text = "27,9"
        Me.lblOverview_dep_q5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff5
        '
        Me.pnlOverview_dep_eff5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff5.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff5.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff5.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff5.Name = "pnlOverview_dep_eff5"
        Me.pnlOverview_dep_eff5.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff5.TabIndex = 28
        '
        'lblOverview_dep_c2_5
        '
        Me.lblOverview_dep_c2_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_5.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_5.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_5.Name = "lblOverview_dep_c2_5"
        Me.lblOverview_dep_c2_5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_5.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_5.TabIndex = 17
        Me.lblOverview_dep_c2_5.Text = "0"
        Me.lblOverview_dep_c2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine5
        '
        Me.lblOverview_dep_machine5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine5.AutoSize = True
        Me.lblOverview_dep_machine5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine5.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine5.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine5.Name = "lblOverview_dep_machine5"
        Me.lblOverview_dep_machine5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine5.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine5.TabIndex = 30
        Me.lblOverview_dep_machine5.Text = "Maskin 507"
        Me.lblOverview_dep_machine5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning5
        '
        Me.picOverview_dep_order_ready_warning5.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning5.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning5.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning5.Name = "picOverview_dep_order_ready_warning5"
        Me.picOverview_dep_order_ready_warning5.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning5.TabIndex = 31
        Me.picOverview_dep_order_ready_warning5.TabStop = False
        '
        'lblOverview_dep_cycle5
        '
        Me.lblOverview_dep_cycle5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle5.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle5.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle5.Name = "lblOverview_dep_cycle5"
        Me.lblOverview_dep_cycle5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle5.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle5.TabIndex = 13
        Me.lblOverview_dep_cycle5.Text = "0"
        Me.lblOverview_dep_cycle5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book5
        '
        Me.picOverview_dep_number_of_new_log_book5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book5.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book5.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book5.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book5.Name = "picOverview_dep_number_of_new_log_book5"
        Me.picOverview_dep_number_of_new_log_book5.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book5.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book5.TabStop = False
        '
        'lblOverview_dep_machine_percent5
        '
        Me.lblOverview_dep_machine_percent5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent5.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent5.Name = "lblOverview_dep_machine_percent5"
        Me.lblOverview_dep_machine_percent5.Size = New System.Drawing.Size(1, 18)
    End Sub

End Class
