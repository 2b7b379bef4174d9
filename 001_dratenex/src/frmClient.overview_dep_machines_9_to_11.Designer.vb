Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.picOverview_dep_log_book11.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book11.TabIndex = 20
        Me.picOverview_dep_log_book11.TabStop = False
        Me.picOverview_dep_machine_priority11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority11.Image = CType(resources.GetObject("picOverview_dep_machine_priority11.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority11.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority11.Name = "picOverview_dep_machine_priority11"
        Me.picOverview_dep_machine_priority11.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority11.TabIndex = 21
        Me.picOverview_dep_machine_priority11.TabStop = False
        Me.lblOverview_dep_ee11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee11.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee11.Name = "lblOverview_dep_ee11"
        Me.lblOverview_dep_ee11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee11.TabIndex = 23
        Me.lblOverview_dep_ee11.Text = "12345"
        Me.lblOverview_dep_ee11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason11.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason11.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason11.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason11.Name = "picOverview_dep_stop_withoout_stopreason11"
        Me.picOverview_dep_stop_withoout_stopreason11.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason11.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason11.TabStop = False
        Me.lblOverview_dep_cav_red11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red11.Name = "lblOverview_dep_cav_red11"
        Me.lblOverview_dep_cav_red11.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red11.TabIndex = 19
        Me.lblOverview_dep_cav_red11.Text = "00"
        Me.lblOverview_dep_cav_red11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q11.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q11.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q11.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q11.Name = "pnlOverview_dep_q11"
        Me.pnlOverview_dep_q11.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q11.TabIndex = 29
        Me.lblOverview_dep_run_ord11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord11.Name = "lblOverview_dep_run_ord11"
        Me.lblOverview_dep_run_ord11.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord11.TabIndex = 18
        Me.lblOverview_dep_run_ord11.Text = "0"
        Me.lblOverview_dep_run_ord11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning11.Image = CType(resources.GetObject("picOverview_dep_warning11.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning11.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning11.Name = "picOverview_dep_warning11"
        Me.picOverview_dep_warning11.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning11.TabIndex = 32
        Me.picOverview_dep_warning11.TabStop = False
        Me.lblOverview_dep_q11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q11.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q11.Name = "lblOverview_dep_q11"
        Me.lblOverview_dep_q11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q11.TabIndex = 22
        Me.lblOverview_dep_q11.Text = "27,9"
        Me.lblOverview_dep_q11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff11.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff11.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff11.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff11.Name = "pnlOverview_dep_eff11"
        Me.pnlOverview_dep_eff11.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff11.TabIndex = 28
        Me.lblOverview_dep_c2_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_11.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_11.Name = "lblOverview_dep_c2_11"
        Me.lblOverview_dep_c2_11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_11.TabIndex = 17
        Me.lblOverview_dep_c2_11.Text = "0"
        Me.lblOverview_dep_c2_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine11.AutoSize = True
        Me.lblOverview_dep_machine11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine11.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine11.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine11.Name = "lblOverview_dep_machine11"
        Me.lblOverview_dep_machine11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine11.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine11.TabIndex = 30
        Me.lblOverview_dep_machine11.Text = "Maskin 507"
        Me.lblOverview_dep_machine11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning11.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning11.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning11.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning11.Name = "picOverview_dep_order_ready_warning11"
        Me.picOverview_dep_order_ready_warning11.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning11.TabIndex = 31
        Me.picOverview_dep_order_ready_warning11.TabStop = False
        Me.lblOverview_dep_cycle11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle11.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle11.Name = "lblOverview_dep_cycle11"
        Me.lblOverview_dep_cycle11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle11.TabIndex = 13
        Me.lblOverview_dep_cycle11.Text = "0"
        Me.lblOverview_dep_cycle11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book11.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book11.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book11.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book11.Name = "picOverview_dep_number_of_new_log_book11"
        Me.picOverview_dep_number_of_new_log_book11.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book11.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book11.TabStop = False
        Me.lblOverview_dep_machine_percent11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent11.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent11.Name = "lblOverview_dep_machine_percent11"
        Me.lblOverview_dep_machine_percent11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent11.TabIndex = 5
        Me.lblOverview_dep_machine_percent11.Text = "27"
        Me.lblOverview_dep_machine_percent11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time11.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time11.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time11.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time11.Name = "imgOverview_dep_c_time11"
        Me.imgOverview_dep_c_time11.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time11.TabIndex = 9
        Me.lblOverview_dep_stop_reason11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason11.AutoSize = True
        Me.lblOverview_dep_stop_reason11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason11.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason11.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason11.Name = "lblOverview_dep_stop_reason11"
        Me.lblOverview_dep_stop_reason11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason11.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason11.TabIndex = 8
        Me.lblOverview_dep_stop_reason11.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time11.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time11.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time11.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time11.Name = "lblOverview_dep_stop_time11"
        Me.lblOverview_dep_stop_time11.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time11.TabIndex = 12
        Me.lblOverview_dep_stop_time11.Text = "0"
        Me.lblOverview_dep_stop_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time11.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time11.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time11.Name = "lblOverview_dep_c_time11"
        Me.lblOverview_dep_c_time11.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time11.TabIndex = 11
        Me.lblOverview_dep_c_time11.Text = "6,98"
        Me.lblOverview_dep_c_time11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status11.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status11.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status11.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status11.Name = "imgOverview_dep_status11"
        Me.imgOverview_dep_status11.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status11.TabIndex = 10
        Me.pnlOverview_dep_machine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine10.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine10.Controls.Add(Me.picOverview_dep_my_machines_delete10)
        Me.pnlOverview_dep_machine10.Controls.Add(Me.tlpOverview_dep_machine10)
        Me.pnlOverview_dep_machine10.Location = New System.Drawing.Point(165, 333)
        Me.pnlOverview_dep_machine10.Name = "pnlOverview_dep_machine10"
        Me.pnlOverview_dep_machine10.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine10.TabIndex = 158
        Me.picOverview_dep_my_machines_delete10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete10.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete10.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete10.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete10.Name = "picOverview_dep_my_machines_delete10"
        Me.picOverview_dep_my_machines_delete10.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete10.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete10.TabIndex = 16
        Me.picOverview_dep_my_machines_delete10.TabStop = False
        Me.tlpOverview_dep_machine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine10.ColumnCount = 21
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_log_book10, 20, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_machine_priority10, 19, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_ee10, 16, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason10, 13, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_cav_red10, 18, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.pnlOverview_dep_q10, 8, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_run_ord10, 17, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_warning10, 2, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_q10, 9, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.pnlOverview_dep_eff10, 4, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_c2_10, 15, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_machine10, 0, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_order_ready_warning10, 1, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_cycle10, 14, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.picOverview_dep_number_of_new_log_book10, 3, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_machine_percent10, 5, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.imgOverview_dep_c_time10, 6, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_stop_reason10, 12, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_stop_time10, 11, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.lblOverview_dep_c_time10, 7, 0)
        Me.tlpOverview_dep_machine10.Controls.Add(Me.imgOverview_dep_status10, 10, 0)
        Me.tlpOverview_dep_machine10.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine10.Name = "tlpOverview_dep_machine10"
        Me.tlpOverview_dep_machine10.RowCount = 1
        Me.tlpOverview_dep_machine10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine10.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine10.TabIndex = 125
        Me.picOverview_dep_log_book10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book10.Image = CType(resources.GetObject("picOverview_dep_log_book10.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book10.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book10.Name = "picOverview_dep_log_book10"
        Me.picOverview_dep_log_book10.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book10.TabIndex = 20
        Me.picOverview_dep_log_book10.TabStop = False
        Me.picOverview_dep_machine_priority10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority10.Image = CType(resources.GetObject("picOverview_dep_machine_priority10.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority10.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority10.Name = "picOverview_dep_machine_priority10"
        Me.picOverview_dep_machine_priority10.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority10.TabIndex = 21
        Me.picOverview_dep_machine_priority10.TabStop = False
        Me.lblOverview_dep_ee10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee10.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee10.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee10.Name = "lblOverview_dep_ee10"
        Me.lblOverview_dep_ee10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee10.TabIndex = 23
        Me.lblOverview_dep_ee10.Text = "12345"
        Me.lblOverview_dep_ee10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason10.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason10.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason10.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason10.Name = "picOverview_dep_stop_withoout_stopreason10"
        Me.picOverview_dep_stop_withoout_stopreason10.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason10.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason10.TabStop = False
        Me.lblOverview_dep_cav_red10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red10.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red10.Name = "lblOverview_dep_cav_red10"
        Me.lblOverview_dep_cav_red10.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red10.TabIndex = 19
        Me.lblOverview_dep_cav_red10.Text = "00"
        Me.lblOverview_dep_cav_red10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q10.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q10.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q10.Name = "pnlOverview_dep_q10"
        Me.pnlOverview_dep_q10.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q10.TabIndex = 29
        Me.lblOverview_dep_run_ord10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord10.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord10.Name = "lblOverview_dep_run_ord10"
        Me.lblOverview_dep_run_ord10.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord10.TabIndex = 18
        Me.lblOverview_dep_run_ord10.Text = "0"
        Me.lblOverview_dep_run_ord10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning10.Image = CType(resources.GetObject("picOverview_dep_warning10.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning10.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning10.Name = "picOverview_dep_warning10"
        Me.picOverview_dep_warning10.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning10.TabIndex = 32
        Me.picOverview_dep_warning10.TabStop = False
        Me.lblOverview_dep_q10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q10.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q10.Name = "lblOverview_dep_q10"
        Me.lblOverview_dep_q10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q10.TabIndex = 22
        Me.lblOverview_dep_q10.Text = "27,9"
        Me.lblOverview_dep_q10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff10.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff10.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff10.Name = "pnlOverview_dep_eff10"
        Me.pnlOverview_dep_eff10.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff10.TabIndex = 28
        Me.lblOverview_dep_c2_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_10.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_10.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_10.Name = "lblOverview_dep_c2_10"
        Me.lblOverview_dep_c2_10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_10.TabIndex = 17
        Me.lblOverview_dep_c2_10.Text = "0"
        Me.lblOverview_dep_c2_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine10.AutoSize = True
        Me.lblOverview_dep_machine10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine10.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine10.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine10.Name = "lblOverview_dep_machine10"
        Me.lblOverview_dep_machine10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine10.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine10.TabIndex = 30
        Me.lblOverview_dep_machine10.Text = "Maskin 507"
        Me.lblOverview_dep_machine10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning10.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning10.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning10.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning10.Name = "picOverview_dep_order_ready_warning10"
        Me.picOverview_dep_order_ready_warning10.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning10.TabIndex = 31
        Me.picOverview_dep_order_ready_warning10.TabStop = False
        Me.lblOverview_dep_cycle10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle10.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle10.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle10.Name = "lblOverview_dep_cycle10"
        Me.lblOverview_dep_cycle10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle10.TabIndex = 13
        Me.lblOverview_dep_cycle10.Text = "0"
        Me.lblOverview_dep_cycle10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book10.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book10.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book10.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book10.Name = "picOverview_dep_number_of_new_log_book10"
        Me.picOverview_dep_number_of_new_log_book10.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book10.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book10.TabStop = False
        Me.lblOverview_dep_machine_percent10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent10.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent10.Name = "lblOverview_dep_machine_percent10"
        Me.lblOverview_dep_machine_percent10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent10.TabIndex = 5
        Me.lblOverview_dep_machine_percent10.Text = "27"
        Me.lblOverview_dep_machine_percent10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time10.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time10.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time10.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time10.Name = "imgOverview_dep_c_time10"
        Me.imgOverview_dep_c_time10.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time10.TabIndex = 9
        Me.lblOverview_dep_stop_reason10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason10.AutoSize = True
        Me.lblOverview_dep_stop_reason10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason10.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason10.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason10.Name = "lblOverview_dep_stop_reason10"
        Me.lblOverview_dep_stop_reason10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason10.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason10.TabIndex = 8
        Me.lblOverview_dep_stop_reason10.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time10.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time10.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time10.Name = "lblOverview_dep_stop_time10"
        Me.lblOverview_dep_stop_time10.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time10.TabIndex = 12
        Me.lblOverview_dep_stop_time10.Text = "0"
        Me.lblOverview_dep_stop_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time10.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time10.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time10.Name = "lblOverview_dep_c_time10"
        Me.lblOverview_dep_c_time10.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time10.TabIndex = 11
        Me.lblOverview_dep_c_time10.Text = "6,98"
        Me.lblOverview_dep_c_time10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status10.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status10.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status10.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status10.Name = "imgOverview_dep_status10"
        Me.imgOverview_dep_status10.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status10.TabIndex = 10
        Me.pnlOverview_dep_machine9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine9.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine9.Controls.Add(Me.picOverview_dep_my_machines_delete9)
        Me.pnlOverview_dep_machine9.Controls.Add(Me.tlpOverview_dep_machine9)
        Me.pnlOverview_dep_machine9.Location = New System.Drawing.Point(165, 303)
        Me.pnlOverview_dep_machine9.Name = "pnlOverview_dep_machine9"
        Me.pnlOverview_dep_machine9.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine9.TabIndex = 157
        Me.picOverview_dep_my_machines_delete9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete9.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete9.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete9.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete9.Name = "picOverview_dep_my_machines_delete9"
        Me.picOverview_dep_my_machines_delete9.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete9.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete9.TabIndex = 16
        Me.picOverview_dep_my_machines_delete9.TabStop = False
        Me.tlpOverview_dep_machine9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine9.ColumnCount = 21
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_log_book9, 20, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_machine_priority9, 19, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_ee9, 16, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason9, 13, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_cav_red9, 18, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.pnlOverview_dep_q9, 8, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_run_ord9, 17, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_warning9, 2, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_q9, 9, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.pnlOverview_dep_eff9, 4, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_c2_9, 15, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_machine9, 0, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_order_ready_warning9, 1, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_cycle9, 14, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.picOverview_dep_number_of_new_log_book9, 3, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_machine_percent9, 5, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.imgOverview_dep_c_time9, 6, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_stop_reason9, 12, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_stop_time9, 11, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.lblOverview_dep_c_time9, 7, 0)
        Me.tlpOverview_dep_machine9.Controls.Add(Me.imgOverview_dep_status9, 10, 0)
        Me.tlpOverview_dep_machine9.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine9.Name = "tlpOverview_dep_machine9"
        Me.tlpOverview_dep_machine9.RowCount = 1
        Me.tlpOverview_dep_machine9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine9.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine9.TabIndex = 125
        Me.picOverview_dep_log_book9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book9.Image = CType(resources.GetObject("picOverview_dep_log_book9.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book9.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book9.Name = "picOverview_dep_log_book9"
        Me.picOverview_dep_log_book9.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book9.TabIndex = 20
        Me.picOverview_dep_log_book9.TabStop = False
        Me.picOverview_dep_machine_priority9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority9.Image = CType(resources.GetObject("picOverview_dep_machine_priority9.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority9.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority9.Name = "picOverview_dep_machine_priority9"
        Me.picOverview_dep_machine_priority9.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority9.TabIndex = 21
        Me.picOverview_dep_machine_priority9.TabStop = False
        Me.lblOverview_dep_ee9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee9.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee9.Name = "lblOverview_dep_ee9"
        Me.lblOverview_dep_ee9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee9.TabIndex = 23
        Me.lblOverview_dep_ee9.Text = "12345"
        Me.lblOverview_dep_ee9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason9.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason9.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason9.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason9.Name = "picOverview_dep_stop_withoout_stopreason9"
        Me.picOverview_dep_stop_withoout_stopreason9.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason9.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason9.TabStop = False
        Me.lblOverview_dep_cav_red9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red9.Name = "lblOverview_dep_cav_red9"
        Me.lblOverview_dep_cav_red9.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red9.TabIndex = 19
        Me.lblOverview_dep_cav_red9.Text = "00"
        Me.lblOverview_dep_cav_red9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q9.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q9.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q9.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q9.Name = "pnlOverview_dep_q9"
        Me.pnlOverview_dep_q9.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q9.TabIndex = 29
        Me.lblOverview_dep_run_ord9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord9.Name = "lblOverview_dep_run_ord9"
        Me.lblOverview_dep_run_ord9.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord9.TabIndex = 18
        Me.lblOverview_dep_run_ord9.Text = "0"
        Me.lblOverview_dep_run_ord9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning9.Image = CType(resources.GetObject("picOverview_dep_warning9.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning9.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning9.Name = "picOverview_dep_warning9"
        Me.picOverview_dep_warning9.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning9.TabIndex = 32
        Me.picOverview_dep_warning9.TabStop = False
        Me.lblOverview_dep_q9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q9.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q9.Name = "lblOverview_dep_q9"
        Me.lblOverview_dep_q9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q9.TabIndex = 22
        Me.lblOverview_dep_q9.Text = "27,9"
        Me.lblOverview_dep_q9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff9.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff9.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff9.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff9.Name = "pnlOverview_dep_eff9"
        Me.pnlOverview_dep_eff9.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff9.TabIndex = 28
        Me.lblOverview_dep_c2_9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_9.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_9.Name = "lblOverview_dep_c2_9"
        Me.lblOverview_dep_c2_9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_9.TabIndex = 17
        Me.lblOverview_dep_c2_9.Text = "0"
        Me.lblOverview_dep_c2_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine9.AutoSize = True
        Me.lblOverview_dep_machine9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine9.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine9.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine9.Name = "lblOverview_dep_machine9"
        Me.lblOverview_dep_machine9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine9.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine9.TabIndex = 30
        Me.lblOverview_dep_machine9.Text = "Maskin 507"
        Me.lblOverview_dep_machine9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning9.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning9.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning9.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning9.Name = "picOverview_dep_order_ready_warning9"
        Me.picOverview_dep_order_ready_warning9.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning9.TabIndex = 31
        Me.picOverview_dep_order_ready_warning9.TabStop = False
        Me.lblOverview_dep_cycle9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle9.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle9.Name = "lblOverview_dep_cycle9"
        Me.lblOverview_dep_cycle9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle9.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle9.TabIndex = 13
        Me.lblOverview_dep_cycle9.Text = "0"
        Me.lblOverview_dep_cycle9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book9.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book9.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book9.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book9.Name = "picOverview_dep_number_of_new_log_book9"
        Me.picOverview_dep_number_of_new_log_book9.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book9.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book9.TabStop = False
        Me.lblOverview_dep_machine_percent9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent9.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
