Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.pnlOverview_dep_machine16.TabIndex = 164
        Me.picOverview_dep_my_machines_delete16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete16.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete16.Image"),System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete16.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete16.Name = "picOverview_dep_my_machines_delete16"
        Me.picOverview_dep_my_machines_delete16.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete16.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete16.TabIndex = 16
        Me.picOverview_dep_my_machines_delete16.TabStop = false
        Me.tlpOverview_dep_machine16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine16.ColumnCount = 21
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25!))
        Me.tlpOverview_dep_machine16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555!))
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_log_book16, 20, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_machine_priority16, 19, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_ee16, 16, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason16, 13, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_cav_red16, 18, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.pnlOverview_dep_q16, 8, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_run_ord16, 17, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_warning16, 2, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_q16, 9, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.pnlOverview_dep_eff16, 4, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_c2_16, 15, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_machine16, 0, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_order_ready_warning16, 1, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_cycle16, 14, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.picOverview_dep_number_of_new_log_book16, 3, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_machine_percent16, 5, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.imgOverview_dep_c_time16, 6, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_stop_reason16, 12, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_stop_time16, 11, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.lblOverview_dep_c_time16, 7, 0)
        Me.tlpOverview_dep_machine16.Controls.Add(Me.imgOverview_dep_status16, 10, 0)
        Me.tlpOverview_dep_machine16.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine16.Name = "tlpOverview_dep_machine16"
        Me.tlpOverview_dep_machine16.RowCount = 1
        Me.tlpOverview_dep_machine16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpOverview_dep_machine16.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine16.TabIndex = 125
        '
        'picOverview_dep_log_book16
        '
        Me.picOverview_dep_log_book16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book16.Image = CType(resources.GetObject("picOverview_dep_log_book16.Image"),System.Drawing.Image)
        Me.picOverview_dep_log_book16.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book16.Name = "picOverview_dep_log_book16"
        Me.picOverview_dep_log_book16.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book16.TabIndex = 20
        Me.picOverview_dep_log_book16.TabStop = false
        '
        'picOverview_dep_machine_priority16
        '
        Me.picOverview_dep_machine_priority16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority16.Image = CType(resources.GetObject("picOverview_dep_machine_priority16.Image"),System.Drawing.Image)
        Me.picOverview_dep_machine_priority16.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority16.Name = "picOverview_dep_machine_priority16"
        Me.picOverview_dep_machine_priority16.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority16.TabIndex = 21
        Me.picOverview_dep_machine_priority16.TabStop = false
        '
        'lblOverview_dep_ee16
        '
        Me.lblOverview_dep_ee16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_ee16.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee16.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee16.Name = "lblOverview_dep_ee16"
        Me.lblOverview_dep_ee16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee16.TabIndex = 23
        Me.lblOverview_dep_ee16.Text = "12345"
        Me.lblOverview_dep_ee16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason16
        '
        Me.picOverview_dep_stop_withoout_stopreason16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason16.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason16.Image"),System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason16.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason16.Name = "picOverview_dep_stop_withoout_stopreason16"
        Me.picOverview_dep_stop_withoout_stopreason16.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason16.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason16.TabStop = false
        '
        'lblOverview_dep_cav_red16
        '
        Me.lblOverview_dep_cav_red16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_cav_red16.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red16.Name = "lblOverview_dep_cav_red16"
        Me.lblOverview_dep_cav_red16.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red16.TabIndex = 19
        Me.lblOverview_dep_cav_red16.Text = "00"
        Me.lblOverview_dep_cav_red16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q16
        '
        Me.pnlOverview_dep_q16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q16.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q16.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q16.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q16.Name = "pnlOverview_dep_q16"
        Me.pnlOverview_dep_q16.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q16.TabIndex = 29
        '
        'lblOverview_dep_run_ord16
        '
        Me.lblOverview_dep_run_ord16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_run_ord16.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord16.Name = "lblOverview_dep_run_ord16"
        Me.lblOverview_dep_run_ord16.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord16.TabIndex = 18
        Me.lblOverview_dep_run_ord16.Text = "0"
        Me.lblOverview_dep_run_ord16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning16
        '
        Me.picOverview_dep_warning16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning16.Image = CType(resources.GetObject("picOverview_dep_warning16.Image"),System.Drawing.Image)
        Me.picOverview_dep_warning16.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning16.Name = "picOverview_dep_warning16"
        Me.picOverview_dep_warning16.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning16.TabIndex = 32
        Me.picOverview_dep_warning16.TabStop = false
        '
        'lblOverview_dep_q16
        '
        Me.lblOverview_dep_q16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_q16.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q16.Name = "lblOverview_dep_q16"
        Me.lblOverview_dep_q16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q16.TabIndex = 22
        Me.lblOverview_dep_q16.Text = "27,9"
        Me.lblOverview_dep_q16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff16
        '
        Me.pnlOverview_dep_eff16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff16.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff16.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff16.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff16.Name = "pnlOverview_dep_eff16"
        Me.pnlOverview_dep_eff16.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff16.TabIndex = 28
        '
        'lblOverview_dep_c2_16
        '
        Me.lblOverview_dep_c2_16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_c2_16.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_16.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_16.Name = "lblOverview_dep_c2_16"
        Me.lblOverview_dep_c2_16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_16.TabIndex = 17
        Me.lblOverview_dep_c2_16.Text = "0"
        Me.lblOverview_dep_c2_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine16
        '
        Me.lblOverview_dep_machine16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine16.AutoSize = true
        Me.lblOverview_dep_machine16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_machine16.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine16.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine16.Name = "lblOverview_dep_machine16"
        Me.lblOverview_dep_machine16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine16.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine16.TabIndex = 30
        Me.lblOverview_dep_machine16.Text = "Maskin 507"
        Me.lblOverview_dep_machine16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning16
        '
        Me.picOverview_dep_order_ready_warning16.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning16.Image"),System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning16.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning16.Name = "picOverview_dep_order_ready_warning16"
        Me.picOverview_dep_order_ready_warning16.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning16.TabIndex = 31
        Me.picOverview_dep_order_ready_warning16.TabStop = false
        '
        'lblOverview_dep_cycle16
        '
        Me.lblOverview_dep_cycle16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_cycle16.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle16.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle16.Name = "lblOverview_dep_cycle16"
        Me.lblOverview_dep_cycle16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle16.TabIndex = 13
        Me.lblOverview_dep_cycle16.Text = "0"
        Me.lblOverview_dep_cycle16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book16
        '
        Me.picOverview_dep_number_of_new_log_book16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book16.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book16.Image"),System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book16.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book16.Name = "picOverview_dep_number_of_new_log_book16"
        Me.picOverview_dep_number_of_new_log_book16.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book16.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book16.TabStop = false
        '
        'lblOverview_dep_machine_percent16
        '
        Me.lblOverview_dep_machine_percent16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_machine_percent16.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent16.Name = "lblOverview_dep_machine_percent16"
        Me.lblOverview_dep_machine_percent16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent16.TabIndex = 5
        Me.lblOverview_dep_machine_percent16.Text = "27"
        Me.lblOverview_dep_machine_percent16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time16
        '
        Me.imgOverview_dep_c_time16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time16.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time16.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time16.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time16.Name = "imgOverview_dep_c_time16"
        Me.imgOverview_dep_c_time16.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time16.TabIndex = 9
        '
        'lblOverview_dep_stop_reason16
        '
        Me.lblOverview_dep_stop_reason16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason16.AutoSize = true
        Me.lblOverview_dep_stop_reason16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_stop_reason16.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason16.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason16.Name = "lblOverview_dep_stop_reason16"
        Me.lblOverview_dep_stop_reason16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason16.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason16.TabIndex = 8
        Me.lblOverview_dep_stop_reason16.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time16
        '
        Me.lblOverview_dep_stop_time16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_stop_time16.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time16.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time16.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time16.Name = "lblOverview_dep_stop_time16"
        Me.lblOverview_dep_stop_time16.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time16.TabIndex = 12
        Me.lblOverview_dep_stop_time16.Text = "0"
        Me.lblOverview_dep_stop_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time16
        '
        Me.lblOverview_dep_c_time16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_c_time16.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time16.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time16.Name = "lblOverview_dep_c_time16"
        Me.lblOverview_dep_c_time16.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time16.TabIndex = 11
        Me.lblOverview_dep_c_time16.Text = "6,98"
        Me.lblOverview_dep_c_time16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status16
        '
        Me.imgOverview_dep_status16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status16.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status16.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status16.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status16.Name = "imgOverview_dep_status16"
        Me.imgOverview_dep_status16.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status16.TabIndex = 10
        '
        'pnlOverview_dep_machine15
        '
        Me.pnlOverview_dep_machine15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine15.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine15.Controls.Add(Me.picOverview_dep_my_machines_delete15)
        Me.pnlOverview_dep_machine15.Controls.Add(Me.tlpOverview_dep_machine15)
        Me.pnlOverview_dep_machine15.Location = New System.Drawing.Point(165, 477)
        Me.pnlOverview_dep_machine15.Name = "pnlOverview_dep_machine15"
        Me.pnlOverview_dep_machine15.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine15.TabIndex = 163
        '
        'picOverview_dep_my_machines_delete15
        '
        Me.picOverview_dep_my_machines_delete15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete15.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete15.Image"),System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete15.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete15.Name = "picOverview_dep_my_machines_delete15"
        Me.picOverview_dep_my_machines_delete15.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete15.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete15.TabIndex = 16
        Me.picOverview_dep_my_machines_delete15.TabStop = false
        '
        'tlpOverview_dep_machine15
        '
        Me.tlpOverview_dep_machine15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine15.ColumnCount = 21
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25!))
        Me.tlpOverview_dep_machine15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555!))
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_log_book15, 20, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_machine_priority15, 19, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_ee15, 16, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason15, 13, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_cav_red15, 18, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.pnlOverview_dep_q15, 8, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_run_ord15, 17, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_warning15, 2, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_q15, 9, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.pnlOverview_dep_eff15, 4, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_c2_15, 15, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_machine15, 0, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_order_ready_warning15, 1, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_cycle15, 14, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.picOverview_dep_number_of_new_log_book15, 3, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_machine_percent15, 5, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.imgOverview_dep_c_time15, 6, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_stop_reason15, 12, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_stop_time15, 11, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.lblOverview_dep_c_time15, 7, 0)
        Me.tlpOverview_dep_machine15.Controls.Add(Me.imgOverview_dep_status15, 10, 0)
        Me.tlpOverview_dep_machine15.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine15.Name = "tlpOverview_dep_machine15"
        Me.tlpOverview_dep_machine15.RowCount = 1
        Me.tlpOverview_dep_machine15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpOverview_dep_machine15.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine15.TabIndex = 125
        '
        'picOverview_dep_log_book15
        '
        Me.picOverview_dep_log_book15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book15.Image = CType(resources.GetObject("picOverview_dep_log_book15.Image"),System.Drawing.Image)
        Me.picOverview_dep_log_book15.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book15.Name = "picOverview_dep_log_book15"
        Me.picOverview_dep_log_book15.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book15.TabIndex = 20
        Me.picOverview_dep_log_book15.TabStop = false
        '
        'picOverview_dep_machine_priority15
        '
        Me.picOverview_dep_machine_priority15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority15.Image = CType(resources.GetObject("picOverview_dep_machine_priority15.Image"),System.Drawing.Image)
        Me.picOverview_dep_machine_priority15.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority15.Name = "picOverview_dep_machine_priority15"
        Me.picOverview_dep_machine_priority15.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority15.TabIndex = 21
        Me.picOverview_dep_machine_priority15.TabStop = false
        '
        'lblOverview_dep_ee15
        '
        Me.lblOverview_dep_ee15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_ee15.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee15.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee15.Name = "lblOverview_dep_ee15"
        Me.lblOverview_dep_ee15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee15.TabIndex = 23
        Me.lblOverview_dep_ee15.Text = "12345"
        Me.lblOverview_dep_ee15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason15
        '
        Me.picOverview_dep_stop_withoout_stopreason15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason15.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason15.Image"),System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason15.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason15.Name = "picOverview_dep_stop_withoout_stopreason15"
        Me.picOverview_dep_stop_withoout_stopreason15.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason15.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason15.TabStop = false
        '
        'lblOverview_dep_cav_red15
        '
        Me.lblOverview_dep_cav_red15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_cav_red15.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red15.Name = "lblOverview_dep_cav_red15"
        Me.lblOverview_dep_cav_red15.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red15.TabIndex = 19
        Me.lblOverview_dep_cav_red15.Text = "00"
        Me.lblOverview_dep_cav_red15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q15
        '
        Me.pnlOverview_dep_q15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q15.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q15.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q15.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q15.Name = "pnlOverview_dep_q15"
        Me.pnlOverview_dep_q15.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q15.TabIndex = 29
        '
        'lblOverview_dep_run_ord15
        '
        Me.lblOverview_dep_run_ord15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_run_ord15.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord15.Name = "lblOverview_dep_run_ord15"
        Me.lblOverview_dep_run_ord15.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord15.TabIndex = 18
        Me.lblOverview_dep_run_ord15.Text = "0"
        Me.lblOverview_dep_run_ord15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning15
        '
        Me.picOverview_dep_warning15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning15.Image = CType(resources.GetObject("picOverview_dep_warning15.Image"),System.Drawing.Image)
        Me.picOverview_dep_warning15.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning15.Name = "picOverview_dep_warning15"
        Me.picOverview_dep_warning15.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning15.TabIndex = 32
        Me.picOverview_dep_warning15.TabStop = false
        '
        'lblOverview_dep_q15
        '
        Me.lblOverview_dep_q15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_q15.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q15.Name = "lblOverview_dep_q15"
        Me.lblOverview_dep_q15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q15.TabIndex = 22
        Me.lblOverview_dep_q15.Text = "27,9"
        Me.lblOverview_dep_q15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff15
        '
        Me.pnlOverview_dep_eff15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff15.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff15.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff15.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff15.Name = "pnlOverview_dep_eff15"
        Me.pnlOverview_dep_eff15.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff15.TabIndex = 28
        '
        'lblOverview_dep_c2_15
        '
        Me.lblOverview_dep_c2_15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_c2_15.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_15.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_15.Name = "lblOverview_dep_c2_15"
        Me.lblOverview_dep_c2_15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_15.TabIndex = 17
        Me.lblOverview_dep_c2_15.Text = "0"
        Me.lblOverview_dep_c2_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine15
        '
        Me.lblOverview_dep_machine15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine15.AutoSize = true
        Me.lblOverview_dep_machine15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_machine15.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine15.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine15.Name = "lblOverview_dep_machine15"
        Me.lblOverview_dep_machine15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine15.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine15.TabIndex = 30
        Me.lblOverview_dep_machine15.Text = "Maskin 507"
        Me.lblOverview_dep_machine15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning15
        '
        Me.picOverview_dep_order_ready_warning15.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning15.Image"),System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning15.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning15.Name = "picOverview_dep_order_ready_warning15"
        Me.picOverview_dep_order_ready_warning15.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning15.TabIndex = 31
        Me.picOverview_dep_order_ready_warning15.TabStop = false
        '
        'lblOverview_dep_cycle15
        '
        Me.lblOverview_dep_cycle15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_cycle15.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle15.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle15.Name = "lblOverview_dep_cycle15"
        Me.lblOverview_dep_cycle15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle15.TabIndex = 13
        Me.lblOverview_dep_cycle15.Text = "0"
        Me.lblOverview_dep_cycle15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book15
        '
        Me.picOverview_dep_number_of_new_log_book15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book15.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book15.Image"),System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book15.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book15.Name = "picOverview_dep_number_of_new_log_book15"
        Me.picOverview_dep_number_of_new_log_book15.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book15.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book15.TabStop = false
        '
        'lblOverview_dep_machine_percent15
        '
        Me.lblOverview_dep_machine_percent15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_machine_percent15.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent15.Name = "lblOverview_dep_machine_percent15"
        Me.lblOverview_dep_machine_percent15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent15.TabIndex = 5
        Me.lblOverview_dep_machine_percent15.Text = "27"
        Me.lblOverview_dep_machine_percent15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time15
        '
        Me.imgOverview_dep_c_time15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time15.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time15.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time15.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time15.Name = "imgOverview_dep_c_time15"
        Me.imgOverview_dep_c_time15.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time15.TabIndex = 9
        '
        'lblOverview_dep_stop_reason15
        '
        Me.lblOverview_dep_stop_reason15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason15.AutoSize = true
        Me.lblOverview_dep_stop_reason15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_stop_reason15.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason15.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason15.Name = "lblOverview_dep_stop_reason15"
        Me.lblOverview_dep_stop_reason15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason15.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason15.TabIndex = 8
        Me.lblOverview_dep_stop_reason15.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time15
        '
        Me.lblOverview_dep_stop_time15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_stop_time15.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time15.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time15.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time15.Name = "lblOverview_dep_stop_time15"
        Me.lblOverview_dep_stop_time15.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time15.TabIndex = 12
        Me.lblOverview_dep_stop_time15.Text = "0"
        Me.lblOverview_dep_stop_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time15
        '
        Me.lblOverview_dep_c_time15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_c_time15.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time15.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time15.Name = "lblOverview_dep_c_time15"
        Me.lblOverview_dep_c_time15.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time15.TabIndex = 11
        Me.lblOverview_dep_c_time15.Text = "6,98"
        Me.lblOverview_dep_c_time15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status15
        '
        Me.imgOverview_dep_status15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status15.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status15.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status15.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status15.Name = "imgOverview_dep_status15"
        Me.imgOverview_dep_status15.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status15.TabIndex = 10
        '
        'pnlOverview_dep_machine14
        '
        Me.pnlOverview_dep_machine14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine14.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine14.Controls.Add(Me.picOverview_dep_my_machines_delete14)
        Me.pnlOverview_dep_machine14.Controls.Add(Me.tlpOverview_dep_machine14)
        Me.pnlOverview_dep_machine14.Location = New System.Drawing.Point(165, 448)
        Me.pnlOverview_dep_machine14.Name = "pnlOverview_dep_machine14"
        Me.pnlOverview_dep_machine14.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine14.TabIndex = 162
        '
        'picOverview_dep_my_machines_delete14
        '
        Me.picOverview_dep_my_machines_delete14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete14.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete14.Image"),System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete14.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete14.Name = "picOverview_dep_my_machines_delete14"
        Me.picOverview_dep_my_machines_delete14.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete14.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete14.TabIndex = 16
        Me.picOverview_dep_my_machines_delete14.TabStop = false
        '
        'tlpOverview_dep_machine14
        '
        Me.tlpOverview_dep_machine14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine14.ColumnCount = 21
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25!))
        Me.tlpOverview_dep_machine14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555!))
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_log_book14, 20, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_machine_priority14, 19, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_ee14, 16, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason14, 13, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_cav_red14, 18, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.pnlOverview_dep_q14, 8, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_run_ord14, 17, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_warning14, 2, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_q14, 9, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.pnlOverview_dep_eff14, 4, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_c2_14, 15, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_machine14, 0, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_order_ready_warning14, 1, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_cycle14, 14, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.picOverview_dep_number_of_new_log_book14, 3, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_machine_percent14, 5, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.imgOverview_dep_c_time14, 6, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_stop_reason14, 12, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_stop_time14, 11, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.lblOverview_dep_c_time14, 7, 0)
        Me.tlpOverview_dep_machine14.Controls.Add(Me.imgOverview_dep_status14, 10, 0)
        Me.tlpOverview_dep_machine14.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine14.Name = "tlpOverview_dep_machine14"
        Me.tlpOverview_dep_machine14.RowCount = 1
        Me.tlpOverview_dep_machine14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpOverview_dep_machine14.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine14.TabIndex = 125
        '
        'picOverview_dep_log_book14
        '
        Me.picOverview_dep_log_book14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book14.Image = CType(resources.GetObject("picOverview_dep_log_book14.Image"),System.Drawing.Image)
        Me.picOverview_dep_log_book14.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book14.Name = "picOverview_dep_log_book14"
        Me.picOverview_dep_log_book14.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book14.TabIndex = 20
        Me.picOverview_dep_log_book14.TabStop = false
        '
        'picOverview_dep_machine_priority14
        '
        Me.picOverview_dep_machine_priority14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority14.Image = CType(resources.GetObject("picOverview_dep_machine_priority14.Image"),System.Drawing.Image)
        Me.picOverview_dep_machine_priority14.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority14.Name = "picOverview_dep_machine_priority14"
        Me.picOverview_dep_machine_priority14.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority14.TabIndex = 21
        Me.picOverview_dep_machine_priority14.TabStop = false
        '
        'lblOverview_dep_ee14
        '
        Me.lblOverview_dep_ee14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_ee14.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee14.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee14.Name = "lblOverview_dep_ee14"
        Me.lblOverview_dep_ee14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee14.TabIndex = 23
        Me.lblOverview_dep_ee14.Text = "12345"
        Me.lblOverview_dep_ee14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason14
        '
        Me.picOverview_dep_stop_withoout_stopreason14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason14.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason14.Image"),System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason14.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason14.Name = "picOverview_dep_stop_withoout_stopreason14"
        Me.picOverview_dep_stop_withoout_stopreason14.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason14.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason14.TabStop = false
        '
        'lblOverview_dep_cav_red14
        '
        Me.lblOverview_dep_cav_red14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOverview_dep_cav_red14.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red14.Name = "lblOverview_dep_cav_red14"
        Me.lblOverview_dep_cav_red14.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red14.TabIndex = 19
        Me.lblOverview_dep_cav_red14.Text = "00"
        Me.lblOverview_dep_cav_red14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q14
        '
        Me.pnlOverview_dep_q14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q14.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q14.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q14.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q14.Name = "pnlOverview_dep_q14"
        Me.pnlOverview_dep_q14.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q14.TabIndex = 29
        '
        'lblOverview_dep_run_ord14
        '
        Me.lblOverview_dep_run_ord14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord14.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
