Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        '
        'lblOverview_dep_run_ord14
        '
        Me.lblOverview_dep_run_ord14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord14.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord14.Name = "lblOverview_dep_run_ord14"
        Me.lblOverview_dep_run_ord14.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord14.TabIndex = 18
        Me.lblOverview_dep_run_ord14.Text = "0"
        Me.lblOverview_dep_run_ord14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning14
        '
        Me.picOverview_dep_warning14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning14.Image = CType(resources.GetObject("picOverview_dep_warning14.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning14.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning14.Name = "picOverview_dep_warning14"
        Me.picOverview_dep_warning14.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning14.TabIndex = 32
        Me.picOverview_dep_warning14.TabStop = False
        '
        'lblOverview_dep_q14
        '
        Me.lblOverview_dep_q14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q14.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q14.Name = "lblOverview_dep_q14"
        Me.lblOverview_dep_q14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q14.TabIndex = 22
        Me.lblOverview_dep_q14.Text = "27,9"
        Me.lblOverview_dep_q14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff14
        '
        Me.pnlOverview_dep_eff14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff14.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff14.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff14.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff14.Name = "pnlOverview_dep_eff14"
        Me.pnlOverview_dep_eff14.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff14.TabIndex = 28
        '
        'lblOverview_dep_c2_14
        '
        Me.lblOverview_dep_c2_14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_14.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_14.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_14.Name = "lblOverview_dep_c2_14"
        Me.lblOverview_dep_c2_14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_14.TabIndex = 17
        Me.lblOverview_dep_c2_14.Text = "0"
        Me.lblOverview_dep_c2_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine14
        '
        Me.lblOverview_dep_machine14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine14.AutoSize = True
        Me.lblOverview_dep_machine14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine14.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine14.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine14.Name = "lblOverview_dep_machine14"
        Me.lblOverview_dep_machine14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine14.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine14.TabIndex = 30
        Me.lblOverview_dep_machine14.Text = "Maskin 507"
        Me.lblOverview_dep_machine14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning14
        '
        Me.picOverview_dep_order_ready_warning14.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning14.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning14.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning14.Name = "picOverview_dep_order_ready_warning14"
        Me.picOverview_dep_order_ready_warning14.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning14.TabIndex = 31
        Me.picOverview_dep_order_ready_warning14.TabStop = False
        '
        'lblOverview_dep_cycle14
        '
        Me.lblOverview_dep_cycle14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle14.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle14.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle14.Name = "lblOverview_dep_cycle14"
        Me.lblOverview_dep_cycle14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle14.TabIndex = 13
        Me.lblOverview_dep_cycle14.Text = "0"
        Me.lblOverview_dep_cycle14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book14
        '
        Me.picOverview_dep_number_of_new_log_book14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book14.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book14.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book14.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book14.Name = "picOverview_dep_number_of_new_log_book14"
        Me.picOverview_dep_number_of_new_log_book14.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book14.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book14.TabStop = False
        '
        'lblOverview_dep_machine_percent14
        '
        Me.lblOverview_dep_machine_percent14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent14.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent14.Name = "lblOverview_dep_machine_percent14"
        Me.lblOverview_dep_machine_percent14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent14.TabIndex = 5
        Me.lblOverview_dep_machine_percent14.Text = "27"
        Me.lblOverview_dep_machine_percent14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time14
        '
        Me.imgOverview_dep_c_time14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time14.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time14.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time14.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time14.Name = "imgOverview_dep_c_time14"
        Me.imgOverview_dep_c_time14.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time14.TabIndex = 9
        '
        'lblOverview_dep_stop_reason14
        '
        Me.lblOverview_dep_stop_reason14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason14.AutoSize = True
        Me.lblOverview_dep_stop_reason14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason14.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason14.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason14.Name = "lblOverview_dep_stop_reason14"
        Me.lblOverview_dep_stop_reason14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason14.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason14.TabIndex = 8
        Me.lblOverview_dep_stop_reason14.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time14
        '
        Me.lblOverview_dep_stop_time14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time14.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time14.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time14.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time14.Name = "lblOverview_dep_stop_time14"
        Me.lblOverview_dep_stop_time14.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time14.TabIndex = 12
        Me.lblOverview_dep_stop_time14.Text = "0"
        Me.lblOverview_dep_stop_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time14
        '
        Me.lblOverview_dep_c_time14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time14.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time14.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time14.Name = "lblOverview_dep_c_time14"
        Me.lblOverview_dep_c_time14.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time14.TabIndex = 11
        Me.lblOverview_dep_c_time14.Text = "6,98"
        Me.lblOverview_dep_c_time14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status14
        '
        Me.imgOverview_dep_status14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status14.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status14.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status14.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status14.Name = "imgOverview_dep_status14"
        Me.imgOverview_dep_status14.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status14.TabIndex = 10
        '
        'pnlOverview_dep_machine13
        '
        Me.pnlOverview_dep_machine13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine13.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine13.Controls.Add(Me.picOverview_dep_my_machines_delete13)
        Me.pnlOverview_dep_machine13.Controls.Add(Me.tlpOverview_dep_machine13)
        Me.pnlOverview_dep_machine13.Location = New System.Drawing.Point(165, 420)
        Me.pnlOverview_dep_machine13.Name = "pnlOverview_dep_machine13"
        Me.pnlOverview_dep_machine13.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine13.TabIndex = 161
        '
        'picOverview_dep_my_machines_delete13
        '
        Me.picOverview_dep_my_machines_delete13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete13.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete13.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete13.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete13.Name = "picOverview_dep_my_machines_delete13"
        Me.picOverview_dep_my_machines_delete13.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete13.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete13.TabIndex = 16
        Me.picOverview_dep_my_machines_delete13.TabStop = False
        '
        'tlpOverview_dep_machine13
        '
        Me.tlpOverview_dep_machine13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine13.ColumnCount = 21
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_log_book13, 20, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_machine_priority13, 19, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_ee13, 16, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason13, 13, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_cav_red13, 18, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.pnlOverview_dep_q13, 8, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_run_ord13, 17, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_warning13, 2, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_q13, 9, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.pnlOverview_dep_eff13, 4, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_c2_13, 15, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_machine13, 0, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_order_ready_warning13, 1, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_cycle13, 14, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.picOverview_dep_number_of_new_log_book13, 3, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_machine_percent13, 5, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.imgOverview_dep_c_time13, 6, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_stop_reason13, 12, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_stop_time13, 11, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.lblOverview_dep_c_time13, 7, 0)
        Me.tlpOverview_dep_machine13.Controls.Add(Me.imgOverview_dep_status13, 10, 0)
        Me.tlpOverview_dep_machine13.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine13.Name = "tlpOverview_dep_machine13"
        Me.tlpOverview_dep_machine13.RowCount = 1
        Me.tlpOverview_dep_machine13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine13.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine13.TabIndex = 125
        '
        'picOverview_dep_log_book13
        '
        Me.picOverview_dep_log_book13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book13.Image = CType(resources.GetObject("picOverview_dep_log_book13.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book13.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book13.Name = "picOverview_dep_log_book13"
        Me.picOverview_dep_log_book13.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book13.TabIndex = 20
        Me.picOverview_dep_log_book13.TabStop = False
        '
        'picOverview_dep_machine_priority13
        '
        Me.picOverview_dep_machine_priority13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority13.Image = CType(resources.GetObject("picOverview_dep_machine_priority13.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority13.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority13.Name = "picOverview_dep_machine_priority13"
        Me.picOverview_dep_machine_priority13.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority13.TabIndex = 21
        Me.picOverview_dep_machine_priority13.TabStop = False
        '
        'lblOverview_dep_ee13
        '
        Me.lblOverview_dep_ee13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee13.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee13.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee13.Name = "lblOverview_dep_ee13"
        Me.lblOverview_dep_ee13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee13.TabIndex = 23
        Me.lblOverview_dep_ee13.Text = "12345"
        Me.lblOverview_dep_ee13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason13
        '
        Me.picOverview_dep_stop_withoout_stopreason13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason13.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason13.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason13.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason13.Name = "picOverview_dep_stop_withoout_stopreason13"
        Me.picOverview_dep_stop_withoout_stopreason13.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason13.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason13.TabStop = False
        '
        'lblOverview_dep_cav_red13
        '
        Me.lblOverview_dep_cav_red13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red13.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red13.Name = "lblOverview_dep_cav_red13"
        Me.lblOverview_dep_cav_red13.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red13.TabIndex = 19
        Me.lblOverview_dep_cav_red13.Text = "00"
        Me.lblOverview_dep_cav_red13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q13
        '
        Me.pnlOverview_dep_q13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q13.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q13.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q13.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q13.Name = "pnlOverview_dep_q13"
        Me.pnlOverview_dep_q13.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q13.TabIndex = 29
        '
        'lblOverview_dep_run_ord13
        '
        Me.lblOverview_dep_run_ord13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord13.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord13.Name = "lblOverview_dep_run_ord13"
        Me.lblOverview_dep_run_ord13.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord13.TabIndex = 18
        Me.lblOverview_dep_run_ord13.Text = "0"
        Me.lblOverview_dep_run_ord13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning13
        '
        Me.picOverview_dep_warning13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning13.Image = CType(resources.GetObject("picOverview_dep_warning13.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning13.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning13.Name = "picOverview_dep_warning13"
        Me.picOverview_dep_warning13.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning13.TabIndex = 32
        Me.picOverview_dep_warning13.TabStop = False
        '
        'lblOverview_dep_q13
        '
        Me.lblOverview_dep_q13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q13.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q13.Name = "lblOverview_dep_q13"
        Me.lblOverview_dep_q13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q13.TabIndex = 22
        Me.lblOverview_dep_q13.Text = "27,9"
        Me.lblOverview_dep_q13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff13
        '
        Me.pnlOverview_dep_eff13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff13.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff13.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff13.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff13.Name = "pnlOverview_dep_eff13"
        Me.pnlOverview_dep_eff13.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff13.TabIndex = 28
        '
        'lblOverview_dep_c2_13
        '
        Me.lblOverview_dep_c2_13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_13.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_13.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_13.Name = "lblOverview_dep_c2_13"
        Me.lblOverview_dep_c2_13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_13.TabIndex = 17
        Me.lblOverview_dep_c2_13.Text = "0"
        Me.lblOverview_dep_c2_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine13
        '
        Me.lblOverview_dep_machine13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine13.AutoSize = True
        Me.lblOverview_dep_machine13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine13.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine13.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine13.Name = "lblOverview_dep_machine13"
        Me.lblOverview_dep_machine13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine13.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine13.TabIndex = 30
        Me.lblOverview_dep_machine13.Text = "Maskin 507"
        Me.lblOverview_dep_machine13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning13
        '
        Me.picOverview_dep_order_ready_warning13.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning13.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning13.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning13.Name = "picOverview_dep_order_ready_warning13"
        Me.picOverview_dep_order_ready_warning13.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning13.TabIndex = 31
        Me.picOverview_dep_order_ready_warning13.TabStop = False
        '
        'lblOverview_dep_cycle13
        '
        Me.lblOverview_dep_cycle13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle13.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle13.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle13.Name = "lblOverview_dep_cycle13"
        Me.lblOverview_dep_cycle13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle13.TabIndex = 13
        Me.lblOverview_dep_cycle13.Text = "0"
        Me.lblOverview_dep_cycle13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book13
        '
        Me.picOverview_dep_number_of_new_log_book13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book13.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book13.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book13.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book13.Name = "picOverview_dep_number_of_new_log_book13"
        Me.picOverview_dep_number_of_new_log_book13.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book13.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book13.TabStop = False
        '
        'lblOverview_dep_machine_percent13
        '
        Me.lblOverview_dep_machine_percent13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent13.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent13.Name = "lblOverview_dep_machine_percent13"
        Me.lblOverview_dep_machine_percent13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent13.TabIndex = 5
        Me.lblOverview_dep_machine_percent13.Text = "27"
        Me.lblOverview_dep_machine_percent13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time13
        '
        Me.imgOverview_dep_c_time13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time13.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time13.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time13.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time13.Name = "imgOverview_dep_c_time13"
        Me.imgOverview_dep_c_time13.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time13.TabIndex = 9
        '
        'lblOverview_dep_stop_reason13
        '
        Me.lblOverview_dep_stop_reason13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason13.AutoSize = True
        Me.lblOverview_dep_stop_reason13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason13.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason13.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason13.Name = "lblOverview_dep_stop_reason13"
        Me.lblOverview_dep_stop_reason13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason13.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason13.TabIndex = 8
        Me.lblOverview_dep_stop_reason13.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time13
        '
        Me.lblOverview_dep_stop_time13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time13.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time13.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time13.Name = "lblOverview_dep_stop_time13"
        Me.lblOverview_dep_stop_time13.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time13.TabIndex = 12
        Me.lblOverview_dep_stop_time13.Text = "0"
        Me.lblOverview_dep_stop_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time13
        '
        Me.lblOverview_dep_c_time13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time13.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time13.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time13.Name = "lblOverview_dep_c_time13"
        Me.lblOverview_dep_c_time13.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time13.TabIndex = 11
        Me.lblOverview_dep_c_time13.Text = "6,98"
        Me.lblOverview_dep_c_time13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status13
        '
        Me.imgOverview_dep_status13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status13.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status13.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status13.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status13.Name = "imgOverview_dep_status13"
        Me.imgOverview_dep_status13.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status13.TabIndex = 10
        '
        'pnlOverview_dep_machine12
        '
        Me.pnlOverview_dep_machine12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine12.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine12.Controls.Add(Me.picOverview_dep_my_machines_delete12)
        Me.pnlOverview_dep_machine12.Controls.Add(Me.tlpOverview_dep_machine12)
        Me.pnlOverview_dep_machine12.Location = New System.Drawing.Point(165, 391)
        Me.pnlOverview_dep_machine12.Name = "pnlOverview_dep_machine12"
        Me.pnlOverview_dep_machine12.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine12.TabIndex = 160
        '
        'picOverview_dep_my_machines_delete12
        '
        Me.picOverview_dep_my_machines_delete12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete12.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete12.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete12.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete12.Name = "picOverview_dep_my_machines_delete12"
        Me.picOverview_dep_my_machines_delete12.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete12.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete12.TabIndex = 16
        Me.picOverview_dep_my_machines_delete12.TabStop = False
        '
        'tlpOverview_dep_machine12
        '
        Me.tlpOverview_dep_machine12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine12.ColumnCount = 21
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_log_book12, 20, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_machine_priority12, 19, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_ee12, 16, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason12, 13, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_cav_red12, 18, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.pnlOverview_dep_q12, 8, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_run_ord12, 17, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_warning12, 2, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_q12, 9, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.pnlOverview_dep_eff12, 4, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_c2_12, 15, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_machine12, 0, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_order_ready_warning12, 1, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_cycle12, 14, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.picOverview_dep_number_of_new_log_book12, 3, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_machine_percent12, 5, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.imgOverview_dep_c_time12, 6, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_stop_reason12, 12, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_stop_time12, 11, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.lblOverview_dep_c_time12, 7, 0)
        Me.tlpOverview_dep_machine12.Controls.Add(Me.imgOverview_dep_status12, 10, 0)
        Me.tlpOverview_dep_machine12.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine12.Name = "tlpOverview_dep_machine12"
        Me.tlpOverview_dep_machine12.RowCount = 1
        Me.tlpOverview_dep_machine12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine12.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine12.TabIndex = 125
        '
        'picOverview_dep_log_book12
        '
        Me.picOverview_dep_log_book12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book12.Image = CType(resources.GetObject("picOverview_dep_log_book12.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book12.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book12.Name = "picOverview_dep_log_book12"
        Me.picOverview_dep_log_book12.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book12.TabIndex = 20
        Me.picOverview_dep_log_book12.TabStop = False
        '
        'picOverview_dep_machine_priority12
        '
        Me.picOverview_dep_machine_priority12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority12.Image = CType(resources.GetObject("picOverview_dep_machine_priority12.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority12.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority12.Name = "picOverview_dep_machine_priority12"
        Me.picOverview_dep_machine_priority12.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority12.TabIndex = 21
        Me.picOverview_dep_machine_priority12.TabStop = False
        '
        'lblOverview_dep_ee12
        '
        Me.lblOverview_dep_ee12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee12.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee12.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee12.Name = "lblOverview_dep_ee12"
        Me.lblOverview_dep_ee12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee12.TabIndex = 23
        Me.lblOverview_dep_ee12.Text = "12345"
        Me.lblOverview_dep_ee12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason12
        '
        Me.picOverview_dep_stop_withoout_stopreason12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason12.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason12.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason12.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason12.Name = "picOverview_dep_stop_withoout_stopreason12"
        Me.picOverview_dep_stop_withoout_stopreason12.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason12.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason12.TabStop = False
        '
        'lblOverview_dep_cav_red12
        '
        Me.lblOverview_dep_cav_red12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red12.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red12.Name = "lblOverview_dep_cav_red12"
        Me.lblOverview_dep_cav_red12.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red12.TabIndex = 19
        Me.lblOverview_dep_cav_red12.Text = "00"
        Me.lblOverview_dep_cav_red12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q12
        '
        Me.pnlOverview_dep_q12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q12.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q12.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q12.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q12.Name = "pnlOverview_dep_q12"
        Me.pnlOverview_dep_q12.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q12.TabIndex = 29
        '
        'lblOverview_dep_run_ord12
        '
        Me.lblOverview_dep_run_ord12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord12.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord12.Name = "lblOverview_dep_run_ord12"
        Me.lblOverview_dep_run_ord12.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord12.TabIndex = 18
        Me.lblOverview_dep_run_ord12.Text = "0"
        Me.lblOverview_dep_run_ord12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning12
        '
        Me.picOverview_dep_warning12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning12.Image = CType(resources.GetObject("picOverview_dep_warning12.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning12.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning12.Name = "picOverview_dep_warning12"
        Me.picOverview_dep_warning12.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning12.TabIndex = 32
        Me.picOverview_dep_warning12.TabStop = False
        '
        'lblOverview_dep_q12
        '
        Me.lblOverview_dep_q12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q12.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q12.Name = "lblOverview_dep_q12"
        Me.lblOverview_dep_q12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q12.TabIndex = 22
        Me.lblOverview_dep_q12.Text = "27,9"
        Me.lblOverview_dep_q12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff12
        '
        Me.pnlOverview_dep_eff12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff12.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff12.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff12.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff12.Name = "pnlOverview_dep_eff12"
        Me.pnlOverview_dep_eff12.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff12.TabIndex = 28
        '
        'lblOverview_dep_c2_12
        '
        Me.lblOverview_dep_c2_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_12.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_12.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_12.Name = "lblOverview_dep_c2_12"
        Me.lblOverview_dep_c2_12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_12.TabIndex = 17
        Me.lblOverview_dep_c2_12.Text = "0"
        Me.lblOverview_dep_c2_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine12
        '
        Me.lblOverview_dep_machine12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine12.AutoSize = True
        Me.lblOverview_dep_machine12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine12.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine12.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine12.Name = "lblOverview_dep_machine12"
        Me.lblOverview_dep_machine12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine12.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine12.TabIndex = 30
        Me.lblOverview_dep_machine12.Text = "Maskin 507"
        Me.lblOverview_dep_machine12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning12
        '
        Me.picOverview_dep_order_ready_warning12.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning12.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning12.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning12.Name = "picOverview_dep_order_ready_warning12"
        Me.picOverview_dep_order_ready_warning12.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning12.TabIndex = 31
        Me.picOverview_dep_order_ready_warning12.TabStop = False
        '
        'lblOverview_dep_cycle12
        '
        Me.lblOverview_dep_cycle12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle12.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle12.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle12.Name = "lblOverview_dep_cycle12"
        Me.lblOverview_dep_cycle12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle12.TabIndex = 13
        Me.lblOverview_dep_cycle12.Text = "0"
        Me.lblOverview_dep_cycle12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book12
        '
        Me.picOverview_dep_number_of_new_log_book12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book12.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book12.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book12.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book12.Name = "picOverview_dep_number_of_new_log_book12"
        Me.picOverview_dep_number_of_new_log_book12.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book12.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book12.TabStop = False
        '
        'lblOverview_dep_machine_percent12
        '
        Me.lblOverview_dep_machine_percent12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent12.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent12.Name = "lblOverview_dep_machine_percent12"
        Me.lblOverview_dep_machine_percent12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent12.TabIndex = 5
        Me.lblOverview_dep_machine_percent12.Text = "27"
        Me.lblOverview_dep_machine_percent12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time12
        '
        Me.imgOverview_dep_c_time12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time12.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time12.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time12.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time12.Name = "imgOverview_dep_c_time12"
        Me.imgOverview_dep_c_time12.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time12.TabIndex = 9
        '
        'lblOverview_dep_stop_reason12
        '
        Me.lblOverview_dep_stop_reason12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason12.AutoSize = True
        Me.lblOverview_dep_stop_reason12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason12.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason12.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason12.Name = "lblOverview_dep_stop_reason12"
        Me.lblOverview_dep_stop_reason12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason12.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason12.TabIndex = 8
        Me.lblOverview_dep_stop_reason12.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time12
        '
        Me.lblOverview_dep_stop_time12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time12.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time12.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time12.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time12.Name = "lblOverview_dep_stop_time12"
        Me.lblOverview_dep_stop_time12.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time12.TabIndex = 12
        Me.lblOverview_dep_stop_time12.Text = "0"
        Me.lblOverview_dep_stop_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time12
        '
        Me.lblOverview_dep_c_time12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time12.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time12.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time12.Name = "lblOverview_dep_c_time12"
        Me.lblOverview_dep_c_time12.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time12.TabIndex = 11
        Me.lblOverview_dep_c_time12.Text = "6,98"
        Me.lblOverview_dep_c_time12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub
End Class
