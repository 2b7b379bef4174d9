Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblOverview_dep_machine_percent9.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent9.Name = "lblOverview_dep_machine_percent9"
        Me.lblOverview_dep_machine_percent9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent9.TabIndex = 5
        Me.lblOverview_dep_machine_percent9.Text = "27"
        Me.lblOverview_dep_machine_percent9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time9
        '
        Me.imgOverview_dep_c_time9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time9.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time9.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time9.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time9.Name = "imgOverview_dep_c_time9"
        Me.imgOverview_dep_c_time9.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time9.TabIndex = 9
        '
        'lblOverview_dep_stop_reason9
        '
        Me.lblOverview_dep_stop_reason9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason9.AutoSize = True
        Me.lblOverview_dep_stop_reason9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason9.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason9.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason9.Name = "lblOverview_dep_stop_reason9"
        Me.lblOverview_dep_stop_reason9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason9.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason9.TabIndex = 8
        Me.lblOverview_dep_stop_reason9.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time9
        '
        Me.lblOverview_dep_stop_time9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time9.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time9.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time9.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time9.Name = "lblOverview_dep_stop_time9"
        Me.lblOverview_dep_stop_time9.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time9.TabIndex = 12
        Me.lblOverview_dep_stop_time9.Text = "0"
        Me.lblOverview_dep_stop_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time9
        '
        Me.lblOverview_dep_c_time9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time9.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time9.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time9.Name = "lblOverview_dep_c_time9"
        Me.lblOverview_dep_c_time9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time9.TabIndex = 11
        Me.lblOverview_dep_c_time9.Text = "6,98"
        Me.lblOverview_dep_c_time9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status9
        '
        Me.imgOverview_dep_status9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status9.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status9.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status9.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status9.Name = "imgOverview_dep_status9"
        Me.imgOverview_dep_status9.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status9.TabIndex = 10
        '
        'pnlOverview_dep_machine8
        '
        Me.pnlOverview_dep_machine8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine8.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine8.Controls.Add(Me.picOverview_dep_my_machines_delete8)
        Me.pnlOverview_dep_machine8.Controls.Add(Me.tlpOverview_dep_machine8)
        Me.pnlOverview_dep_machine8.Location = New System.Drawing.Point(165, 274)
        Me.pnlOverview_dep_machine8.Name = "pnlOverview_dep_machine8"
        Me.pnlOverview_dep_machine8.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine8.TabIndex = 156
        '
        'picOverview_dep_my_machines_delete8
        '
        Me.picOverview_dep_my_machines_delete8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete8.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete8.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete8.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete8.Name = "picOverview_dep_my_machines_delete8"
        Me.picOverview_dep_my_machines_delete8.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete8.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete8.TabIndex = 16
        Me.picOverview_dep_my_machines_delete8.TabStop = False
        '
        'tlpOverview_dep_machine8
        '
        Me.tlpOverview_dep_machine8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine8.ColumnCount = 21
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_log_book8, 20, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_machine_priority8, 19, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_ee8, 16, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason8, 13, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_cav_red8, 18, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.pnlOverview_dep_q8, 8, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_run_ord8, 17, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_warning8, 2, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_q8, 9, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.pnlOverview_dep_eff8, 4, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_c2_8, 15, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_machine8, 0, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_order_ready_warning8, 1, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_cycle8, 14, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.picOverview_dep_number_of_new_log_book8, 3, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_machine_percent8, 5, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.imgOverview_dep_c_time8, 6, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_stop_reason8, 12, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_stop_time8, 11, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.lblOverview_dep_c_time8, 7, 0)
        Me.tlpOverview_dep_machine8.Controls.Add(Me.imgOverview_dep_status8, 10, 0)
        Me.tlpOverview_dep_machine8.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine8.Name = "tlpOverview_dep_machine8"
        Me.tlpOverview_dep_machine8.RowCount = 1
        Me.tlpOverview_dep_machine8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine8.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine8.TabIndex = 125
        '
        'picOverview_dep_log_book8
        '
        Me.picOverview_dep_log_book8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book8.Image = CType(resources.GetObject("picOverview_dep_log_book8.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book8.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book8.Name = "picOverview_dep_log_book8"
        Me.picOverview_dep_log_book8.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book8.TabIndex = 20
        Me.picOverview_dep_log_book8.TabStop = False
        '
        'picOverview_dep_machine_priority8
        '
        Me.picOverview_dep_machine_priority8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority8.Image = CType(resources.GetObject("picOverview_dep_machine_priority8.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority8.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority8.Name = "picOverview_dep_machine_priority8"
        Me.picOverview_dep_machine_priority8.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority8.TabIndex = 21
        Me.picOverview_dep_machine_priority8.TabStop = False
        '
        'lblOverview_dep_ee8
        '
        Me.lblOverview_dep_ee8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee8.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee8.Name = "lblOverview_dep_ee8"
        Me.lblOverview_dep_ee8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee8.TabIndex = 23
        Me.lblOverview_dep_ee8.Text = "12345"
        Me.lblOverview_dep_ee8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason8
        '
        Me.picOverview_dep_stop_withoout_stopreason8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason8.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason8.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason8.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason8.Name = "picOverview_dep_stop_withoout_stopreason8"
        Me.picOverview_dep_stop_withoout_stopreason8.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason8.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason8.TabStop = False
        '
        'lblOverview_dep_cav_red8
        '
        Me.lblOverview_dep_cav_red8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red8.Name = "lblOverview_dep_cav_red8"
        Me.lblOverview_dep_cav_red8.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red8.TabIndex = 19
        Me.lblOverview_dep_cav_red8.Text = "00"
        Me.lblOverview_dep_cav_red8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q8
        '
        Me.pnlOverview_dep_q8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q8.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q8.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q8.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q8.Name = "pnlOverview_dep_q8"
        Me.pnlOverview_dep_q8.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q8.TabIndex = 29
        '
        'lblOverview_dep_run_ord8
        '
        Me.lblOverview_dep_run_ord8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord8.Name = "lblOverview_dep_run_ord8"
        Me.lblOverview_dep_run_ord8.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord8.TabIndex = 18
        Me.lblOverview_dep_run_ord8.Text = "0"
        Me.lblOverview_dep_run_ord8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning8
        '
        Me.picOverview_dep_warning8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning8.Image = CType(resources.GetObject("picOverview_dep_warning8.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning8.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning8.Name = "picOverview_dep_warning8"
        Me.picOverview_dep_warning8.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning8.TabIndex = 32
        Me.picOverview_dep_warning8.TabStop = False
        '
        'lblOverview_dep_q8
        '
        Me.lblOverview_dep_q8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q8.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q8.Name = "lblOverview_dep_q8"
        Me.lblOverview_dep_q8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q8.TabIndex = 22
        Me.lblOverview_dep_q8.Text = "27,9"
        Me.lblOverview_dep_q8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff8
        '
        Me.pnlOverview_dep_eff8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff8.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff8.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff8.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff8.Name = "pnlOverview_dep_eff8"
        Me.pnlOverview_dep_eff8.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff8.TabIndex = 28
        '
        'lblOverview_dep_c2_8
        '
        Me.lblOverview_dep_c2_8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_8.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_8.Name = "lblOverview_dep_c2_8"
        Me.lblOverview_dep_c2_8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_8.TabIndex = 17
        Me.lblOverview_dep_c2_8.Text = "0"
        Me.lblOverview_dep_c2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine8
        '
        Me.lblOverview_dep_machine8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine8.AutoSize = True
        Me.lblOverview_dep_machine8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine8.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine8.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine8.Name = "lblOverview_dep_machine8"
        Me.lblOverview_dep_machine8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine8.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine8.TabIndex = 30
        Me.lblOverview_dep_machine8.Text = "Maskin 507"
        Me.lblOverview_dep_machine8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning8
        '
        Me.picOverview_dep_order_ready_warning8.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning8.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning8.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning8.Name = "picOverview_dep_order_ready_warning8"
        Me.picOverview_dep_order_ready_warning8.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning8.TabIndex = 31
        Me.picOverview_dep_order_ready_warning8.TabStop = False
        '
        'lblOverview_dep_cycle8
        '
        Me.lblOverview_dep_cycle8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle8.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle8.Name = "lblOverview_dep_cycle8"
        Me.lblOverview_dep_cycle8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle8.TabIndex = 13
        Me.lblOverview_dep_cycle8.Text = "0"
        Me.lblOverview_dep_cycle8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book8
        '
        Me.picOverview_dep_number_of_new_log_book8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book8.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book8.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book8.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book8.Name = "picOverview_dep_number_of_new_log_book8"
        Me.picOverview_dep_number_of_new_log_book8.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book8.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book8.TabStop = False
        '
        'lblOverview_dep_machine_percent8
        '
        Me.lblOverview_dep_machine_percent8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent8.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent8.Name = "lblOverview_dep_machine_percent8"
        Me.lblOverview_dep_machine_percent8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent8.TabIndex = 5
        Me.lblOverview_dep_machine_percent8.Text = "27"
        Me.lblOverview_dep_machine_percent8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time8
        '
        Me.imgOverview_dep_c_time8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time8.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time8.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time8.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time8.Name = "imgOverview_dep_c_time8"
        Me.imgOverview_dep_c_time8.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time8.TabIndex = 9
        '
        'lblOverview_dep_stop_reason8
        '
        Me.lblOverview_dep_stop_reason8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason8.AutoSize = True
        Me.lblOverview_dep_stop_reason8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason8.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason8.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason8.Name = "lblOverview_dep_stop_reason8"
        Me.lblOverview_dep_stop_reason8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason8.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason8.TabIndex = 8
        Me.lblOverview_dep_stop_reason8.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time8
        '
        Me.lblOverview_dep_stop_time8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time8.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time8.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time8.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time8.Name = "lblOverview_dep_stop_time8"
        Me.lblOverview_dep_stop_time8.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time8.TabIndex = 12
        Me.lblOverview_dep_stop_time8.Text = "0"
        Me.lblOverview_dep_stop_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time8
        '
        Me.lblOverview_dep_c_time8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time8.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time8.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time8.Name = "lblOverview_dep_c_time8"
        Me.lblOverview_dep_c_time8.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time8.TabIndex = 11
        Me.lblOverview_dep_c_time8.Text = "6,98"
        Me.lblOverview_dep_c_time8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status8
        '
        Me.imgOverview_dep_status8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status8.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status8.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status8.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status8.Name = "imgOverview_dep_status8"
        Me.imgOverview_dep_status8.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status8.TabIndex = 10
        '
        'pnlOverview_dep_machine7
        '
        Me.pnlOverview_dep_machine7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine7.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine7.Controls.Add(Me.picOverview_dep_my_machines_delete7)
        Me.pnlOverview_dep_machine7.Controls.Add(Me.tlpOverview_dep_machine7)
        Me.pnlOverview_dep_machine7.Location = New System.Drawing.Point(165, 245)
        Me.pnlOverview_dep_machine7.Name = "pnlOverview_dep_machine7"
        Me.pnlOverview_dep_machine7.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine7.TabIndex = 155
        '
        'picOverview_dep_my_machines_delete7
        '
        Me.picOverview_dep_my_machines_delete7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete7.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete7.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete7.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete7.Name = "picOverview_dep_my_machines_delete7"
        Me.picOverview_dep_my_machines_delete7.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete7.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete7.TabIndex = 16
        Me.picOverview_dep_my_machines_delete7.TabStop = False
        '
        'tlpOverview_dep_machine7
        '
        Me.tlpOverview_dep_machine7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine7.ColumnCount = 21
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_log_book7, 20, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_machine_priority7, 19, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_ee7, 16, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason7, 13, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_cav_red7, 18, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.pnlOverview_dep_q7, 8, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_run_ord7, 17, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_warning7, 2, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_q7, 9, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.pnlOverview_dep_eff7, 4, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_c2_7, 15, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_machine7, 0, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_order_ready_warning7, 1, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_cycle7, 14, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.picOverview_dep_number_of_new_log_book7, 3, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_machine_percent7, 5, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.imgOverview_dep_c_time7, 6, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_stop_reason7, 12, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_stop_time7, 11, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.lblOverview_dep_c_time7, 7, 0)
        Me.tlpOverview_dep_machine7.Controls.Add(Me.imgOverview_dep_status7, 10, 0)
        Me.tlpOverview_dep_machine7.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine7.Name = "tlpOverview_dep_machine7"
        Me.tlpOverview_dep_machine7.RowCount = 1
        Me.tlpOverview_dep_machine7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine7.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine7.TabIndex = 125
        '
        'picOverview_dep_log_book7
        '
        Me.picOverview_dep_log_book7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book7.Image = CType(resources.GetObject("picOverview_dep_log_book7.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book7.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book7.Name = "picOverview_dep_log_book7"
        Me.picOverview_dep_log_book7.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book7.TabIndex = 20
        Me.picOverview_dep_log_book7.TabStop = False
        '
        'picOverview_dep_machine_priority7
        '
        Me.picOverview_dep_machine_priority7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority7.Image = CType(resources.GetObject("picOverview_dep_machine_priority7.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority7.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority7.Name = "picOverview_dep_machine_priority7"
        Me.picOverview_dep_machine_priority7.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority7.TabIndex = 21
        Me.picOverview_dep_machine_priority7.TabStop = False
        '
        'lblOverview_dep_ee7
        '
        Me.lblOverview_dep_ee7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee7.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee7.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee7.Name = "lblOverview_dep_ee7"
        Me.lblOverview_dep_ee7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee7.TabIndex = 23
        Me.lblOverview_dep_ee7.Text = "12345"
        Me.lblOverview_dep_ee7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason7
        '
        Me.picOverview_dep_stop_withoout_stopreason7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason7.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason7.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason7.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason7.Name = "picOverview_dep_stop_withoout_stopreason7"
        Me.picOverview_dep_stop_withoout_stopreason7.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason7.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason7.TabStop = False
        '
        'lblOverview_dep_cav_red7
        '
        Me.lblOverview_dep_cav_red7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red7.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red7.Name = "lblOverview_dep_cav_red7"
        Me.lblOverview_dep_cav_red7.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red7.TabIndex = 19
        Me.lblOverview_dep_cav_red7.Text = "00"
        Me.lblOverview_dep_cav_red7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q7
        '
        Me.pnlOverview_dep_q7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q7.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q7.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q7.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q7.Name = "pnlOverview_dep_q7"
        Me.pnlOverview_dep_q7.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q7.TabIndex = 29
        '
        'lblOverview_dep_run_ord7
        '
        Me.lblOverview_dep_run_ord7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord7.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord7.Name = "lblOverview_dep_run_ord7"
        Me.lblOverview_dep_run_ord7.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord7.TabIndex = 18
        Me.lblOverview_dep_run_ord7.Text = "0"
        Me.lblOverview_dep_run_ord7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning7
        '
        Me.picOverview_dep_warning7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning7.Image = CType(resources.GetObject("picOverview_dep_warning7.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning7.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning7.Name = "picOverview_dep_warning7"
        Me.picOverview_dep_warning7.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning7.TabIndex = 32
        Me.picOverview_dep_warning7.TabStop = False
        '
        'lblOverview_dep_q7
        '
        Me.lblOverview_dep_q7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q7.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q7.Name = "lblOverview_dep_q7"
        Me.lblOverview_dep_q7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q7.TabIndex = 22
        Me.lblOverview_dep_q7.Text = "27,9"
        Me.lblOverview_dep_q7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff7
        '
        Me.pnlOverview_dep_eff7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff7.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff7.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff7.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff7.Name = "pnlOverview_dep_eff7"
        Me.pnlOverview_dep_eff7.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff7.TabIndex = 28
        '
        'lblOverview_dep_c2_7
        '
        Me.lblOverview_dep_c2_7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_7.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_7.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_7.Name = "lblOverview_dep_c2_7"
        Me.lblOverview_dep_c2_7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_7.TabIndex = 17
        Me.lblOverview_dep_c2_7.Text = "0"
        Me.lblOverview_dep_c2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine7
        '
        Me.lblOverview_dep_machine7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine7.AutoSize = True
        Me.lblOverview_dep_machine7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine7.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine7.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine7.Name = "lblOverview_dep_machine7"
        Me.lblOverview_dep_machine7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine7.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine7.TabIndex = 30
        Me.lblOverview_dep_machine7.Text = "Maskin 507"
        Me.lblOverview_dep_machine7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning7
        '
        Me.picOverview_dep_order_ready_warning7.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning7.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning7.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning7.Name = "picOverview_dep_order_ready_warning7"
        Me.picOverview_dep_order_ready_warning7.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning7.TabIndex = 31
        Me.picOverview_dep_order_ready_warning7.TabStop = False
        '
        'lblOverview_dep_cycle7
        '
        Me.lblOverview_dep_cycle7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle7.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle7.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle7.Name = "lblOverview_dep_cycle7"
        Me.lblOverview_dep_cycle7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle7.TabIndex = 13
        Me.lblOverview_dep_cycle7.Text = "0"
        Me.lblOverview_dep_cycle7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book7
        '
        Me.picOverview_dep_number_of_new_log_book7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book7.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book7.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book7.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book7.Name = "picOverview_dep_number_of_new_log_book7"
        Me.picOverview_dep_number_of_new_log_book7.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book7.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book7.TabStop = False
        '
        'lblOverview_dep_machine_percent7
        '
        Me.lblOverview_dep_machine_percent7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent7.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent7.Name = "lblOverview_dep_machine_percent7"
        Me.lblOverview_dep_machine_percent7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent7.TabIndex = 5
        Me.lblOverview_dep_machine_percent7.Text = "27"
        Me.lblOverview_dep_machine_percent7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time7
        '
        Me.imgOverview_dep_c_time7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time7.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time7.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time7.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time7.Name = "imgOverview_dep_c_time7"
        Me.imgOverview_dep_c_time7.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time7.TabIndex = 9
        '
        'lblOverview_dep_stop_reason7
        '
        Me.lblOverview_dep_stop_reason7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason7.AutoSize = True
        Me.lblOverview_dep_stop_reason7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason7.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason7.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason7.Name = "lblOverview_dep_stop_reason7"
        Me.lblOverview_dep_stop_reason7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason7.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason7.TabIndex = 8
        Me.lblOverview_dep_stop_reason7.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time7
        '
        Me.lblOverview_dep_stop_time7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time7.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time7.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time7.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time7.Name = "lblOverview_dep_stop_time7"
        Me.lblOverview_dep_stop_time7.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time7.TabIndex = 12
        Me.lblOverview_dep_stop_time7.Text = "0"
        Me.lblOverview_dep_stop_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time7
        '
        Me.lblOverview_dep_c_time7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time7.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time7.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time7.Name = "lblOverview_dep_c_time7"
        Me.lblOverview_dep_c_time7.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time7.TabIndex = 11
        Me.lblOverview_dep_c_time7.Text = "6,98"
        Me.lblOverview_dep_c_time7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status7
        '
        Me.imgOverview_dep_status7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status7.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status7.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status7.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status7.Name = "imgOverview_dep_status7"
        Me.imgOverview_dep_status7.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status7.TabIndex = 10
        '
        'pnlOverview_dep_machine1
        '
        Me.pnlOverview_dep_machine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine1.Controls.Add(Me.picOverview_dep_my_machines_delete1)
        Me.pnlOverview_dep_machine1.Controls.Add(Me.tlpOverview_dep_machine1)
        Me.pnlOverview_dep_machine1.Location = New System.Drawing.Point(165, 70)
        Me.pnlOverview_dep_machine1.Name = "pnlOverview_dep_machine1"
        Me.pnlOverview_dep_machine1.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine1.TabIndex = 154
        '
        'picOverview_dep_my_machines_delete1
        '
        Me.picOverview_dep_my_machines_delete1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete1.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete1.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete1.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete1.Name = "picOverview_dep_my_machines_delete1"
        Me.picOverview_dep_my_machines_delete1.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete1.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete1.TabIndex = 16
        Me.picOverview_dep_my_machines_delete1.TabStop = False
        '
        'tlpOverview_dep_machine1
        '
        Me.tlpOverview_dep_machine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine1.ColumnCount = 21
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.4622!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.529655!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.529749!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.529654!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11262!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.257645!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02155!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929095!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.551341!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.076491!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_log_book1, 20, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_machine_priority1, 19, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_ee1, 16, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason1, 13, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_cav_red1, 18, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.pnlOverview_dep_q1, 8, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_run_ord1, 17, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_warning1, 2, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_q1, 9, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_c2_1, 15, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_machine1, 0, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_order_ready_warning1, 1, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_cycle1, 14, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.picOverview_dep_number_of_new_log_book1, 3, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_machine_percent1, 5, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.imgOverview_dep_c_time1, 6, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_stop_reason1, 12, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_c_time1, 7, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.pnlOverview_dep_eff1, 4, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.imgOverview_dep_status1, 10, 0)
        Me.tlpOverview_dep_machine1.Controls.Add(Me.lblOverview_dep_stop_time1, 11, 0)
        Me.tlpOverview_dep_machine1.Location = New System.Drawing.Point(0, 3)
        Me.tlpOverview_dep_machine1.Name = "tlpOverview_dep_machine1"
        Me.tlpOverview_dep_machine1.RowCount = 1
        Me.tlpOverview_dep_machine1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine1.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine1.TabIndex = 125
        '
        'picOverview_dep_log_book1
        '
        Me.picOverview_dep_log_book1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

    End Sub

End Class
