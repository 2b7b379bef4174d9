Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.picOverview_dep_warning19.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning19.TabIndex = 32
        Me.picOverview_dep_warning19.TabStop = False
        Me.lblOverview_dep_q19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q19.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q19.Name = "lblOverview_dep_q19"
        Me.lblOverview_dep_q19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q19.TabIndex = 22
        Me.lblOverview_dep_q19.Text = "27,9"
        Me.lblOverview_dep_q19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff19.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff19.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff19.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff19.Name = "pnlOverview_dep_eff19"
        Me.pnlOverview_dep_eff19.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff19.TabIndex = 28
        Me.lblOverview_dep_c2_19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_19.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_19.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_19.Name = "lblOverview_dep_c2_19"
        Me.lblOverview_dep_c2_19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_19.TabIndex = 17
        Me.lblOverview_dep_c2_19.Text = "0"
        Me.lblOverview_dep_c2_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine19.AutoSize = True
        Me.lblOverview_dep_machine19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine19.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine19.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine19.Name = "lblOverview_dep_machine19"
        Me.lblOverview_dep_machine19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine19.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine19.TabIndex = 30
        Me.lblOverview_dep_machine19.Text = "Maskin 507"
        Me.lblOverview_dep_machine19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning19.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning19.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning19.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning19.Name = "picOverview_dep_order_ready_warning19"
        Me.picOverview_dep_order_ready_warning19.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning19.TabIndex = 31
        Me.picOverview_dep_order_ready_warning19.TabStop = False
        Me.lblOverview_dep_cycle19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle19.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle19.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle19.Name = "lblOverview_dep_cycle19"
        Me.lblOverview_dep_cycle19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle19.TabIndex = 13
        Me.lblOverview_dep_cycle19.Text = "0"
        Me.lblOverview_dep_cycle19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book19.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book19.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book19.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book19.Name = "picOverview_dep_number_of_new_log_book19"
        Me.picOverview_dep_number_of_new_log_book19.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book19.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book19.TabStop = False
        Me.lblOverview_dep_machine_percent19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent19.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent19.Name = "lblOverview_dep_machine_percent19"
        Me.lblOverview_dep_machine_percent19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent19.TabIndex = 5
        Me.lblOverview_dep_machine_percent19.Text = "27"
        Me.lblOverview_dep_machine_percent19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time19.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time19.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time19.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time19.Name = "imgOverview_dep_c_time19"
        Me.imgOverview_dep_c_time19.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time19.TabIndex = 9
        Me.lblOverview_dep_stop_reason19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason19.AutoSize = True
        Me.lblOverview_dep_stop_reason19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason19.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason19.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason19.Name = "lblOverview_dep_stop_reason19"
        Me.lblOverview_dep_stop_reason19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason19.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason19.TabIndex = 8
        Me.lblOverview_dep_stop_reason19.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time19.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time19.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time19.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time19.Name = "lblOverview_dep_stop_time19"
        Me.lblOverview_dep_stop_time19.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time19.TabIndex = 12
        Me.lblOverview_dep_stop_time19.Text = "0"
        Me.lblOverview_dep_stop_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time19.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time19.Name = "lblOverview_dep_c_time19"
        Me.lblOverview_dep_c_time19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time19.TabIndex = 11
        Me.lblOverview_dep_c_time19.Text = "6,98"
        Me.lblOverview_dep_c_time19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status19.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status19.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status19.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status19.Name = "imgOverview_dep_status19"
        Me.imgOverview_dep_status19.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status19.TabIndex = 10
        Me.pnlOverview_dep_machine18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine18.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine18.Controls.Add(Me.picOverview_dep_my_machines_delete18)
        Me.pnlOverview_dep_machine18.Controls.Add(Me.tlpOverview_dep_machine18)
        Me.pnlOverview_dep_machine18.Location = New System.Drawing.Point(165, 565)
        Me.pnlOverview_dep_machine18.Name = "pnlOverview_dep_machine18"
        Me.pnlOverview_dep_machine18.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine18.TabIndex = 166
        Me.picOverview_dep_my_machines_delete18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete18.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete18.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete18.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete18.Name = "picOverview_dep_my_machines_delete18"
        Me.picOverview_dep_my_machines_delete18.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete18.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete18.TabIndex = 16
        Me.picOverview_dep_my_machines_delete18.TabStop = False
        Me.tlpOverview_dep_machine18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine18.ColumnCount = 21
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_log_book18, 20, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_machine_priority18, 19, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_ee18, 16, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason18, 13, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_cav_red18, 18, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.pnlOverview_dep_q18, 8, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_run_ord18, 17, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_warning18, 2, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_q18, 9, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.pnlOverview_dep_eff18, 4, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_c2_18, 15, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_machine18, 0, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_order_ready_warning18, 1, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_cycle18, 14, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.picOverview_dep_number_of_new_log_book18, 3, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_machine_percent18, 5, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.imgOverview_dep_c_time18, 6, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_stop_reason18, 12, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_stop_time18, 11, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.lblOverview_dep_c_time18, 7, 0)
        Me.tlpOverview_dep_machine18.Controls.Add(Me.imgOverview_dep_status18, 10, 0)
        Me.tlpOverview_dep_machine18.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine18.Name = "tlpOverview_dep_machine18"
        Me.tlpOverview_dep_machine18.RowCount = 1
        Me.tlpOverview_dep_machine18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine18.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine18.TabIndex = 125
        Me.picOverview_dep_log_book18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book18.Image = CType(resources.GetObject("picOverview_dep_log_book18.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book18.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book18.Name = "picOverview_dep_log_book18"
        Me.picOverview_dep_log_book18.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book18.TabIndex = 20
        Me.picOverview_dep_log_book18.TabStop = False
        Me.picOverview_dep_machine_priority18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority18.Image = CType(resources.GetObject("picOverview_dep_machine_priority18.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority18.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority18.Name = "picOverview_dep_machine_priority18"
        Me.picOverview_dep_machine_priority18.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority18.TabIndex = 21
        Me.picOverview_dep_machine_priority18.TabStop = False
        Me.lblOverview_dep_ee18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee18.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee18.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee18.Name = "lblOverview_dep_ee18"
        Me.lblOverview_dep_ee18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee18.TabIndex = 23
        Me.lblOverview_dep_ee18.Text = "12345"
        Me.lblOverview_dep_ee18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason18.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason18.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason18.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason18.Name = "picOverview_dep_stop_withoout_stopreason18"
        Me.picOverview_dep_stop_withoout_stopreason18.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason18.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason18.TabStop = False
        Me.lblOverview_dep_cav_red18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red18.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red18.Name = "lblOverview_dep_cav_red18"
        Me.lblOverview_dep_cav_red18.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red18.TabIndex = 19
        Me.lblOverview_dep_cav_red18.Text = "00"
        Me.lblOverview_dep_cav_red18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q18.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q18.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q18.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q18.Name = "pnlOverview_dep_q18"
        Me.pnlOverview_dep_q18.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q18.TabIndex = 29
        Me.lblOverview_dep_run_ord18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord18.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord18.Name = "lblOverview_dep_run_ord18"
        Me.lblOverview_dep_run_ord18.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord18.TabIndex = 18
        Me.lblOverview_dep_run_ord18.Text = "0"
        Me.lblOverview_dep_run_ord18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning18.Image = CType(resources.GetObject("picOverview_dep_warning18.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning18.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning18.Name = "picOverview_dep_warning18"
        Me.picOverview_dep_warning18.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning18.TabIndex = 32
        Me.picOverview_dep_warning18.TabStop = False
        Me.lblOverview_dep_q18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q18.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q18.Name = "lblOverview_dep_q18"
        Me.lblOverview_dep_q18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q18.TabIndex = 22
        Me.lblOverview_dep_q18.Text = "27,9"
        Me.lblOverview_dep_q18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff18.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff18.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff18.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff18.Name = "pnlOverview_dep_eff18"
        Me.pnlOverview_dep_eff18.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff18.TabIndex = 28
        Me.lblOverview_dep_c2_18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_18.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_18.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_18.Name = "lblOverview_dep_c2_18"
        Me.lblOverview_dep_c2_18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_18.TabIndex = 17
        Me.lblOverview_dep_c2_18.Text = "0"
        Me.lblOverview_dep_c2_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine18.AutoSize = True
        Me.lblOverview_dep_machine18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine18.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine18.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine18.Name = "lblOverview_dep_machine18"
        Me.lblOverview_dep_machine18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine18.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine18.TabIndex = 30
        Me.lblOverview_dep_machine18.Text = "Maskin 507"
        Me.lblOverview_dep_machine18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning18.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning18.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning18.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning18.Name = "picOverview_dep_order_ready_warning18"
        Me.picOverview_dep_order_ready_warning18.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning18.TabIndex = 31
        Me.picOverview_dep_order_ready_warning18.TabStop = False
        Me.lblOverview_dep_cycle18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle18.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle18.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle18.Name = "lblOverview_dep_cycle18"
        Me.lblOverview_dep_cycle18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle18.TabIndex = 13
        Me.lblOverview_dep_cycle18.Text = "0"
        Me.lblOverview_dep_cycle18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book18.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book18.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book18.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book18.Name = "picOverview_dep_number_of_new_log_book18"
        Me.picOverview_dep_number_of_new_log_book18.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book18.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book18.TabStop = False
        Me.lblOverview_dep_machine_percent18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent18.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent18.Name = "lblOverview_dep_machine_percent18"
        Me.lblOverview_dep_machine_percent18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent18.TabIndex = 5
        Me.lblOverview_dep_machine_percent18.Text = "27"
        Me.lblOverview_dep_machine_percent18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time18.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time18.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time18.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time18.Name = "imgOverview_dep_c_time18"
        Me.imgOverview_dep_c_time18.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time18.TabIndex = 9
        Me.lblOverview_dep_stop_reason18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason18.AutoSize = True
        Me.lblOverview_dep_stop_reason18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason18.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason18.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason18.Name = "lblOverview_dep_stop_reason18"
        Me.lblOverview_dep_stop_reason18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason18.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason18.TabIndex = 8
        Me.lblOverview_dep_stop_reason18.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time18.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time18.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time18.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time18.Name = "lblOverview_dep_stop_time18"
        Me.lblOverview_dep_stop_time18.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time18.TabIndex = 12
        Me.lblOverview_dep_stop_time18.Text = "0"
        Me.lblOverview_dep_stop_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time18.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time18.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time18.Name = "lblOverview_dep_c_time18"
        Me.lblOverview_dep_c_time18.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time18.TabIndex = 11
        Me.lblOverview_dep_c_time18.Text = "6,98"
        Me.lblOverview_dep_c_time18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status18.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status18.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status18.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status18.Name = "imgOverview_dep_status18"
        Me.imgOverview_dep_status18.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status18.TabIndex = 10
        Me.pnlOverview_dep_machine17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine17.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine17.Controls.Add(Me.picOverview_dep_my_machines_delete17)
        Me.pnlOverview_dep_machine17.Controls.Add(Me.tlpOverview_dep_machine17)
        Me.pnlOverview_dep_machine17.Location = New System.Drawing.Point(165, 536)
        Me.pnlOverview_dep_machine17.Name = "pnlOverview_dep_machine17"
        Me.pnlOverview_dep_machine17.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine17.TabIndex = 165
        Me.picOverview_dep_my_machines_delete17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete17.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete17.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete17.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete17.Name = "picOverview_dep_my_machines_delete17"
        Me.picOverview_dep_my_machines_delete17.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete17.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete17.TabIndex = 16
        Me.picOverview_dep_my_machines_delete17.TabStop = False
        Me.tlpOverview_dep_machine17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine17.ColumnCount = 21
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_log_book17, 20, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_machine_priority17, 19, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_ee17, 16, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason17, 13, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_cav_red17, 18, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.pnlOverview_dep_q17, 8, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_run_ord17, 17, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_warning17, 2, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_q17, 9, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.pnlOverview_dep_eff17, 4, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_c2_17, 15, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_machine17, 0, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_order_ready_warning17, 1, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_cycle17, 14, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.picOverview_dep_number_of_new_log_book17, 3, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_machine_percent17, 5, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.imgOverview_dep_c_time17, 6, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_stop_reason17, 12, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_stop_time17, 11, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.lblOverview_dep_c_time17, 7, 0)
        Me.tlpOverview_dep_machine17.Controls.Add(Me.imgOverview_dep_status17, 10, 0)
        Me.tlpOverview_dep_machine17.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine17.Name = "tlpOverview_dep_machine17"
        Me.tlpOverview_dep_machine17.RowCount = 1
        Me.tlpOverview_dep_machine17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine17.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine17.TabIndex = 125
        Me.picOverview_dep_log_book17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book17.Image = CType(resources.GetObject("picOverview_dep_log_book17.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book17.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book17.Name = "picOverview_dep_log_book17"
        Me.picOverview_dep_log_book17.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book17.TabIndex = 20
        Me.picOverview_dep_log_book17.TabStop = False
        Me.picOverview_dep_machine_priority17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority17.Image = CType(resources.GetObject("picOverview_dep_machine_priority17.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority17.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority17.Name = "picOverview_dep_machine_priority17"
        Me.picOverview_dep_machine_priority17.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority17.TabIndex = 21
        Me.picOverview_dep_machine_priority17.TabStop = False
        Me.lblOverview_dep_ee17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee17.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee17.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee17.Name = "lblOverview_dep_ee17"
        Me.lblOverview_dep_ee17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee17.TabIndex = 23
        Me.lblOverview_dep_ee17.Text = "12345"
        Me.lblOverview_dep_ee17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_stop_withoout_stopreason17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason17.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason17.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason17.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason17.Name = "picOverview_dep_stop_withoout_stopreason17"
        Me.picOverview_dep_stop_withoout_stopreason17.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason17.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason17.TabStop = False
        Me.lblOverview_dep_cav_red17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red17.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red17.Name = "lblOverview_dep_cav_red17"
        Me.lblOverview_dep_cav_red17.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red17.TabIndex = 19
        Me.lblOverview_dep_cav_red17.Text = "00"
        Me.lblOverview_dep_cav_red17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlOverview_dep_q17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q17.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q17.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q17.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q17.Name = "pnlOverview_dep_q17"
        Me.pnlOverview_dep_q17.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q17.TabIndex = 29
        Me.lblOverview_dep_run_ord17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord17.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord17.Name = "lblOverview_dep_run_ord17"
        Me.lblOverview_dep_run_ord17.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord17.TabIndex = 18
        Me.lblOverview_dep_run_ord17.Text = "0"
        Me.lblOverview_dep_run_ord17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_warning17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning17.Image = CType(resources.GetObject("picOverview_dep_warning17.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning17.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning17.Name = "picOverview_dep_warning17"
        Me.picOverview_dep_warning17.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning17.TabIndex = 32
        Me.picOverview_dep_warning17.TabStop = False
        Me.lblOverview_dep_q17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q17.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q17.Name = "lblOverview_dep_q17"
        Me.lblOverview_dep_q17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q17.TabIndex = 22
        Me.lblOverview_dep_q17.Text = "27,9"
        Me.lblOverview_dep_q17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlOverview_dep_eff17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff17.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff17.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff17.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff17.Name = "pnlOverview_dep_eff17"
        Me.pnlOverview_dep_eff17.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff17.TabIndex = 28
        Me.lblOverview_dep_c2_17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_17.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_17.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_17.Name = "lblOverview_dep_c2_17"
        Me.lblOverview_dep_c2_17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_17.TabIndex = 17
        Me.lblOverview_dep_c2_17.Text = "0"
        Me.lblOverview_dep_c2_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_machine17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine17.AutoSize = True
        Me.lblOverview_dep_machine17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine17.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine17.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine17.Name = "lblOverview_dep_machine17"
        Me.lblOverview_dep_machine17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine17.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine17.TabIndex = 30
        Me.lblOverview_dep_machine17.Text = "Maskin 507"
        Me.lblOverview_dep_machine17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picOverview_dep_order_ready_warning17.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning17.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning17.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning17.Name = "picOverview_dep_order_ready_warning17"
        Me.picOverview_dep_order_ready_warning17.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning17.TabIndex = 31
        Me.picOverview_dep_order_ready_warning17.TabStop = False
        Me.lblOverview_dep_cycle17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle17.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle17.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle17.Name = "lblOverview_dep_cycle17"
        Me.lblOverview_dep_cycle17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle17.TabIndex = 13
        Me.lblOverview_dep_cycle17.Text = "0"
        Me.lblOverview_dep_cycle17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.picOverview_dep_number_of_new_log_book17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book17.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book17.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book17.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book17.Name = "picOverview_dep_number_of_new_log_book17"
        Me.picOverview_dep_number_of_new_log_book17.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book17.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book17.TabStop = False
        Me.lblOverview_dep_machine_percent17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent17.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent17.Name = "lblOverview_dep_machine_percent17"
        Me.lblOverview_dep_machine_percent17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent17.TabIndex = 5
        Me.lblOverview_dep_machine_percent17.Text = "27"
        Me.lblOverview_dep_machine_percent17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_c_time17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time17.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time17.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time17.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time17.Name = "imgOverview_dep_c_time17"
        Me.imgOverview_dep_c_time17.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time17.TabIndex = 9
        Me.lblOverview_dep_stop_reason17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason17.AutoSize = True
        Me.lblOverview_dep_stop_reason17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason17.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason17.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason17.Name = "lblOverview_dep_stop_reason17"
        Me.lblOverview_dep_stop_reason17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason17.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason17.TabIndex = 8
        Me.lblOverview_dep_stop_reason17.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverview_dep_stop_time17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time17.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time17.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time17.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time17.Name = "lblOverview_dep_stop_time17"
        Me.lblOverview_dep_stop_time17.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time17.TabIndex = 12
        Me.lblOverview_dep_stop_time17.Text = "0"
        Me.lblOverview_dep_stop_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOverview_dep_c_time17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time17.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time17.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time17.Name = "lblOverview_dep_c_time17"
        Me.lblOverview_dep_c_time17.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time17.TabIndex = 11
        Me.lblOverview_dep_c_time17.Text = "6,98"
        Me.lblOverview_dep_c_time17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgOverview_dep_status17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status17.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status17.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status17.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status17.Name = "imgOverview_dep_status17"
        Me.imgOverview_dep_status17.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status17.TabIndex = 10
        Me.pnlOverview_dep_machine16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine16.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine16.Controls.Add(Me.picOverview_dep_my_machines_delete16)
        Me.pnlOverview_dep_machine16.Controls.Add(Me.tlpOverview_dep_machine16)
        Me.pnlOverview_dep_machine16.Location = New System.Drawing.Point(165, 506)
        Me.pnlOverview_dep_machine16.Name = "pnlOverview_dep_machine16"
        Me.pnlOverview_dep_machine16.Size = New System.Drawing.Size(792, 23)
    End Sub

End Class
