Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblOverview_dep_machine_percent5.TabIndex = 5
        Me.lblOverview_dep_machine_percent5.Text = "27"
        Me.lblOverview_dep_machine_percent5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_c_time5.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time5.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time5.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time5.Name = "imgOverview_dep_c_time5"
        Me.imgOverview_dep_c_time5.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time5.TabIndex = 9
        Me.lblOverview_dep_stop_reason5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_reason5.AutoSize = True
        Me.lblOverview_dep_stop_reason5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason5.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason5.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason5.Name = "lblOverview_dep_stop_reason5"
        Me.lblOverview_dep_stop_reason5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason5.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason5.TabIndex = 8
        Me.lblOverview_dep_stop_reason5.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time5.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time5.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time5.Name = "lblOverview_dep_stop_time5"
        Me.lblOverview_dep_stop_time5.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time5.TabIndex = 12
        Me.lblOverview_dep_stop_time5.Text = "0"
        Me.lblOverview_dep_stop_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_c_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time5.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time5.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time5.Name = "lblOverview_dep_c_time5"
        Me.lblOverview_dep_c_time5.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time5.TabIndex = 11
        Me.lblOverview_dep_c_time5.Text = "6,98"
        Me.lblOverview_dep_c_time5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_status5.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status5.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status5.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status5.Name = "imgOverview_dep_status5"
        Me.imgOverview_dep_status5.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status5.TabIndex = 10
        Me.pnlOverview_dep_machine4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_machine4.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine4.Controls.Add(Me.picOverview_dep_my_machines_delete4)
        Me.pnlOverview_dep_machine4.Controls.Add(Me.tlpOverview_dep_machine4)
        Me.pnlOverview_dep_machine4.Location = New System.Drawing.Point(165, 158)
        Me.pnlOverview_dep_machine4.Name = "pnlOverview_dep_machine4"
        Me.pnlOverview_dep_machine4.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine4.TabIndex = 151
        Me.picOverview_dep_my_machines_delete4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_my_machines_delete4.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete4.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete4.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete4.Name = "picOverview_dep_my_machines_delete4"
        Me.picOverview_dep_my_machines_delete4.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete4.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete4.TabIndex = 16
        Me.picOverview_dep_my_machines_delete4.TabStop = False
        Me.tlpOverview_dep_machine4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tlpOverview_dep_machine4.ColumnCount = 21
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_log_book4, 20, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_machine_priority4, 19, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_ee4, 16, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason4, 13, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_cav_red4, 18, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.pnlOverview_dep_q4, 8, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_run_ord4, 17, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_warning4, 2, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_q4, 9, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.pnlOverview_dep_eff4, 4, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_c2_4, 15, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_machine4, 0, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_order_ready_warning4, 1, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_cycle4, 14, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.picOverview_dep_number_of_new_log_book4, 3, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_machine_percent4, 5, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.imgOverview_dep_c_time4, 6, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_stop_reason4, 12, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_stop_time4, 11, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.lblOverview_dep_c_time4, 7, 0)
        Me.tlpOverview_dep_machine4.Controls.Add(Me.imgOverview_dep_status4, 10, 0)
        Me.tlpOverview_dep_machine4.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine4.Name = "tlpOverview_dep_machine4"
        Me.tlpOverview_dep_machine4.RowCount = 1
        Me.tlpOverview_dep_machine4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine4.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine4.TabIndex = 125
        Me.picOverview_dep_log_book4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_log_book4.Image = CType(resources.GetObject("picOverview_dep_log_book4.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book4.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book4.Name = "picOverview_dep_log_book4"
        Me.picOverview_dep_log_book4.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book4.TabIndex = 20
        Me.picOverview_dep_log_book4.TabStop = False
        Me.picOverview_dep_machine_priority4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_machine_priority4.Image = CType(resources.GetObject("picOverview_dep_machine_priority4.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority4.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority4.Name = "picOverview_dep_machine_priority4"
        Me.picOverview_dep_machine_priority4.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority4.TabIndex = 21
        Me.picOverview_dep_machine_priority4.TabStop = False
        Me.lblOverview_dep_ee4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_ee4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee4.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee4.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee4.Name = "lblOverview_dep_ee4"
        Me.lblOverview_dep_ee4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee4.TabIndex = 23
        Me.lblOverview_dep_ee4.Text = "12345"
        Me.lblOverview_dep_ee4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_stop_withoout_stopreason4.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason4.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason4.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason4.Name = "picOverview_dep_stop_withoout_stopreason4"
        Me.picOverview_dep_stop_withoout_stopreason4.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason4.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason4.TabStop = False
        Me.lblOverview_dep_cav_red4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_cav_red4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red4.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red4.Name = "lblOverview_dep_cav_red4"
        Me.lblOverview_dep_cav_red4.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red4.TabIndex = 19
        Me.lblOverview_dep_cav_red4.Text = "00"
        Me.lblOverview_dep_cav_red4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_q4.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q4.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q4.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q4.Name = "pnlOverview_dep_q4"
        Me.pnlOverview_dep_q4.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q4.TabIndex = 29
        Me.lblOverview_dep_run_ord4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_run_ord4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord4.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord4.Name = "lblOverview_dep_run_ord4"
        Me.lblOverview_dep_run_ord4.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord4.TabIndex = 18
        Me.lblOverview_dep_run_ord4.Text = "0"
        Me.lblOverview_dep_run_ord4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_warning4.Image = CType(resources.GetObject("picOverview_dep_warning4.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning4.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning4.Name = "picOverview_dep_warning4"
        Me.picOverview_dep_warning4.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning4.TabIndex = 32
        Me.picOverview_dep_warning4.TabStop = False
        Me.lblOverview_dep_q4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_q4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q4.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q4.Name = "lblOverview_dep_q4"
        Me.lblOverview_dep_q4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q4.TabIndex = 22
        Me.lblOverview_dep_q4.Text = "27,9"
        Me.lblOverview_dep_q4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_eff4.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff4.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff4.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff4.Name = "pnlOverview_dep_eff4"
        Me.pnlOverview_dep_eff4.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff4.TabIndex = 28
        Me.lblOverview_dep_c2_4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_c2_4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_4.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_4.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_4.Name = "lblOverview_dep_c2_4"
        Me.lblOverview_dep_c2_4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_4.TabIndex = 17
        Me.lblOverview_dep_c2_4.Text = "0"
        Me.lblOverview_dep_c2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_machine4.AutoSize = True
        Me.lblOverview_dep_machine4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine4.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine4.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine4.Name = "lblOverview_dep_machine4"
        Me.lblOverview_dep_machine4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine4.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine4.TabIndex = 30
        Me.lblOverview_dep_machine4.Text = "Maskin 507"
        Me.lblOverview_dep_machine4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning4.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning4.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning4.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning4.Name = "picOverview_dep_order_ready_warning4"
        Me.picOverview_dep_order_ready_warning4.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning4.TabIndex = 31
        Me.picOverview_dep_order_ready_warning4.TabStop = False
        Me.lblOverview_dep_cycle4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_cycle4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle4.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle4.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle4.Name = "lblOverview_dep_cycle4"
        Me.lblOverview_dep_cycle4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle4.TabIndex = 13
        Me.lblOverview_dep_cycle4.Text = "0"
        Me.lblOverview_dep_cycle4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_number_of_new_log_book4.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book4.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book4.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book4.Name = "picOverview_dep_number_of_new_log_book4"
        Me.picOverview_dep_number_of_new_log_book4.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book4.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book4.TabStop = False
        Me.lblOverview_dep_machine_percent4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_machine_percent4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent4.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent4.Name = "lblOverview_dep_machine_percent4"
        Me.lblOverview_dep_machine_percent4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent4.TabIndex = 5
        Me.lblOverview_dep_machine_percent4.Text = "27"
        Me.lblOverview_dep_machine_percent4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_c_time4.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time4.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time4.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time4.Name = "imgOverview_dep_c_time4"
        Me.imgOverview_dep_c_time4.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time4.TabIndex = 9
        Me.lblOverview_dep_stop_reason4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_reason4.AutoSize = True
        Me.lblOverview_dep_stop_reason4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason4.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason4.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason4.Name = "lblOverview_dep_stop_reason4"
        Me.lblOverview_dep_stop_reason4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason4.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason4.TabIndex = 8
        Me.lblOverview_dep_stop_reason4.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time4.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time4.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time4.Name = "lblOverview_dep_stop_time4"
        Me.lblOverview_dep_stop_time4.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time4.TabIndex = 12
        Me.lblOverview_dep_stop_time4.Text = "0"
        Me.lblOverview_dep_stop_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_c_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time4.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time4.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time4.Name = "lblOverview_dep_c_time4"
        Me.lblOverview_dep_c_time4.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time4.TabIndex = 11
        Me.lblOverview_dep_c_time4.Text = "6,98"
        Me.lblOverview_dep_c_time4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_status4.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status4.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status4.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status4.Name = "imgOverview_dep_status4"
        Me.imgOverview_dep_status4.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status4.TabIndex = 10
        Me.pnlOverview_dep_machine3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_machine3.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine3.Controls.Add(Me.picOverview_dep_my_machines_delete3)
        Me.pnlOverview_dep_machine3.Controls.Add(Me.tlpOverview_dep_machine3)
        Me.pnlOverview_dep_machine3.Location = New System.Drawing.Point(165, 129)
        Me.pnlOverview_dep_machine3.Name = "pnlOverview_dep_machine3"
        Me.pnlOverview_dep_machine3.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine3.TabIndex = 150
        Me.picOverview_dep_my_machines_delete3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_my_machines_delete3.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete3.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete3.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete3.Name = "picOverview_dep_my_machines_delete3"
        Me.picOverview_dep_my_machines_delete3.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete3.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete3.TabIndex = 16
        Me.picOverview_dep_my_machines_delete3.TabStop = False
        Me.tlpOverview_dep_machine3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tlpOverview_dep_machine3.ColumnCount = 21
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_log_book3, 20, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_machine_priority3, 19, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_ee3, 16, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason3, 13, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_cav_red3, 18, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.pnlOverview_dep_q3, 8, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_run_ord3, 17, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_warning3, 2, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_q3, 9, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.pnlOverview_dep_eff3, 4, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_c2_3, 15, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_machine3, 0, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_order_ready_warning3, 1, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_cycle3, 14, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.picOverview_dep_number_of_new_log_book3, 3, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_machine_percent3, 5, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.imgOverview_dep_c_time3, 6, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_stop_time3, 11, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_c_time3, 7, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.imgOverview_dep_status3, 10, 0)
        Me.tlpOverview_dep_machine3.Controls.Add(Me.lblOverview_dep_stop_reason3, 12, 0)
        Me.tlpOverview_dep_machine3.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine3.Name = "tlpOverview_dep_machine3"
        Me.tlpOverview_dep_machine3.RowCount = 1
        Me.tlpOverview_dep_machine3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine3.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine3.TabIndex = 125
        Me.picOverview_dep_log_book3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_log_book3.Image = CType(resources.GetObject("picOverview_dep_log_book3.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book3.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book3.Name = "picOverview_dep_log_book3"
        Me.picOverview_dep_log_book3.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book3.TabIndex = 20
        Me.picOverview_dep_log_book3.TabStop = False
        Me.picOverview_dep_machine_priority3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_machine_priority3.Image = CType(resources.GetObject("picOverview_dep_machine_priority3.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority3.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority3.Name = "picOverview_dep_machine_priority3"
        Me.picOverview_dep_machine_priority3.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority3.TabIndex = 21
        Me.picOverview_dep_machine_priority3.TabStop = False
        Me.lblOverview_dep_ee3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_ee3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee3.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee3.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee3.Name = "lblOverview_dep_ee3"
        Me.lblOverview_dep_ee3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee3.TabIndex = 23
        Me.lblOverview_dep_ee3.Text = "12345"
        Me.lblOverview_dep_ee3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_stop_withoout_stopreason3.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason3.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason3.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason3.Name = "picOverview_dep_stop_withoout_stopreason3"
        Me.picOverview_dep_stop_withoout_stopreason3.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason3.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason3.TabStop = False
        Me.lblOverview_dep_cav_red3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_cav_red3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red3.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red3.Name = "lblOverview_dep_cav_red3"
        Me.lblOverview_dep_cav_red3.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red3.TabIndex = 19
        Me.lblOverview_dep_cav_red3.Text = "00"
        Me.lblOverview_dep_cav_red3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_q3.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q3.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q3.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q3.Name = "pnlOverview_dep_q3"
        Me.pnlOverview_dep_q3.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q3.TabIndex = 29
        Me.lblOverview_dep_run_ord3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_run_ord3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord3.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord3.Name = "lblOverview_dep_run_ord3"
        Me.lblOverview_dep_run_ord3.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord3.TabIndex = 18
        Me.lblOverview_dep_run_ord3.Text = "0"
        Me.lblOverview_dep_run_ord3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_warning3.Image = CType(resources.GetObject("picOverview_dep_warning3.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning3.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning3.Name = "picOverview_dep_warning3"
        Me.picOverview_dep_warning3.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning3.TabIndex = 32
        Me.picOverview_dep_warning3.TabStop = False
        Me.lblOverview_dep_q3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_q3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q3.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q3.Name = "lblOverview_dep_q3"
        Me.lblOverview_dep_q3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q3.TabIndex = 22
        Me.lblOverview_dep_q3.Text = "27,9"
        Me.lblOverview_dep_q3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_eff3.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff3.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff3.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff3.Name = "pnlOverview_dep_eff3"
        Me.pnlOverview_dep_eff3.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff3.TabIndex = 28
        Me.lblOverview_dep_c2_3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_c2_3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_3.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_3.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_3.Name = "lblOverview_dep_c2_3"
        Me.lblOverview_dep_c2_3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_3.TabIndex = 17
        Me.lblOverview_dep_c2_3.Text = "0"
        Me.lblOverview_dep_c2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_machine3.AutoSize = True
        Me.lblOverview_dep_machine3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine3.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine3.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine3.Name = "lblOverview_dep_machine3"
        Me.lblOverview_dep_machine3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine3.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine3.TabIndex = 30
        Me.lblOverview_dep_machine3.Text = "Maskin 507"
        Me.lblOverview_dep_machine3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning3.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning3.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning3.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning3.Name = "picOverview_dep_order_ready_warning3"
        Me.picOverview_dep_order_ready_warning3.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning3.TabIndex = 31
        Me.picOverview_dep_order_ready_warning3.TabStop = False
        Me.lblOverview_dep_cycle3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_cycle3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle3.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle3.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle3.Name = "lblOverview_dep_cycle3"
        Me.lblOverview_dep_cycle3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle3.TabIndex = 13
        Me.lblOverview_dep_cycle3.Text = "0"
        Me.lblOverview_dep_cycle3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_number_of_new_log_book3.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book3.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book3.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book3.Name = "picOverview_dep_number_of_new_log_book3"
        Me.picOverview_dep_number_of_new_log_book3.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book3.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book3.TabStop = False
        Me.lblOverview_dep_machine_percent3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_machine_percent3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent3.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent3.Name = "lblOverview_dep_machine_percent3"
        Me.lblOverview_dep_machine_percent3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent3.TabIndex = 5
        Me.lblOverview_dep_machine_percent3.Text = "27"
        Me.lblOverview_dep_machine_percent3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_c_time3.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time3.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time3.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time3.Name = "imgOverview_dep_c_time3"
        Me.imgOverview_dep_c_time3.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time3.TabIndex = 9
        Me.lblOverview_dep_stop_time3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time3.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time3.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time3.Name = "lblOverview_dep_stop_time3"
        Me.lblOverview_dep_stop_time3.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time3.TabIndex = 12
        Me.lblOverview_dep_stop_time3.Text = "0"
        Me.lblOverview_dep_stop_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_c_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time3.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time3.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time3.Name = "lblOverview_dep_c_time3"
        Me.lblOverview_dep_c_time3.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time3.TabIndex = 11
        Me.lblOverview_dep_c_time3.Text = "6,98"
        Me.lblOverview_dep_c_time3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.imgOverview_dep_status3.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status3.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status3.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status3.Name = "imgOverview_dep_status3"
        Me.imgOverview_dep_status3.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status3.TabIndex = 10
        Me.lblOverview_dep_stop_reason3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblOverview_dep_stop_reason3.AutoSize = True
        Me.lblOverview_dep_stop_reason3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason3.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason3.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason3.Name = "lblOverview_dep_stop_reason3"
        Me.lblOverview_dep_stop_reason3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason3.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason3.TabIndex = 8
        Me.lblOverview_dep_stop_reason3.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_machine2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlOverview_dep_machine2.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine2.Controls.Add(Me.picOverview_dep_my_machines_delete2)
        Me.pnlOverview_dep_machine2.Controls.Add(Me.tlpOverview_dep_machine2)
        Me.pnlOverview_dep_machine2.Location = New System.Drawing.Point(165, 99)
        Me.pnlOverview_dep_machine2.Name = "pnlOverview_dep_machine2"
        Me.pnlOverview_dep_machine2.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine2.TabIndex = 149
        Me.picOverview_dep_my_machines_delete2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_my_machines_delete2.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete2.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete2.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete2.Name = "picOverview_dep_my_machines_delete2"
        Me.picOverview_dep_my_machines_delete2.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete2.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete2.TabIndex = 16
        Me.picOverview_dep_my_machines_delete2.TabStop = False
        Me.tlpOverview_dep_machine2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tlpOverview_dep_machine2.ColumnCount = 21
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_log_book2, 20, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_machine_priority2, 19, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_ee2, 16, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason2, 13, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_cav_red2, 18, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.pnlOverview_dep_q2, 8, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_run_ord2, 17, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_warning2, 2, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_q2, 9, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.pnlOverview_dep_eff2, 4, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_c2_2, 15, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_machine2, 0, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_order_ready_warning2, 1, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_cycle2, 14, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.picOverview_dep_number_of_new_log_book2, 3, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_machine_percent2, 5, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.imgOverview_dep_c_time2, 6, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_stop_reason2, 12, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_stop_time2, 11, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.lblOverview_dep_c_time2, 7, 0)
        Me.tlpOverview_dep_machine2.Controls.Add(Me.imgOverview_dep_status2, 10, 0)
        Me.tlpOverview_dep_machine2.Location = New System.Drawing.Point(0, 3)
        Me.tlpOverview_dep_machine2.Name = "tlpOverview_dep_machine2"
        Me.tlpOverview_dep_machine2.RowCount = 1
        Me.tlpOverview_dep_machine2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine2.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine2.TabIndex = 125
        Me.picOverview_dep_log_book2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picOverview_dep_log_book2.Image = CType(resources.GetObject("picOverview_dep_log_book2.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book2.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book2.Name = "picOverview_dep_log_book2"
    End Sub

End Class
