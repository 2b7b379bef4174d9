Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.picOverview_dep_log_book2.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book2.TabIndex = 20
        Me.picOverview_dep_log_book2.TabStop = False
        '
        'picOverview_dep_machine_priority2
        '
        Me.picOverview_dep_machine_priority2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority2.Image = CType(resources.GetObject("picOverview_dep_machine_priority2.Image"),System.Drawing.Image)
        Me.picOverview_dep_machine_priority2.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority2.Name = "picOverview_dep_machine_priority2"
        Me.picOverview_dep_machine_priority2.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority2.TabIndex = 21
        Me.picOverview_dep_machine_priority2.TabStop = False
        '
        'lblOverview_dep_ee2
        '
        Me.lblOverview_dep_ee2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee2.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee2.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee2.Name = "lblOverview_dep_ee2"
        Me.lblOverview_dep_ee2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee2.TabIndex = 23
        Me.lblOverview_dep_ee2.Text = "12345"
        Me.lblOverview_dep_ee2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason2
        '
        Me.picOverview_dep_stop_withoout_stopreason2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason2.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason2.Image"),System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason2.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason2.Name = "picOverview_dep_stop_withoout_stopreason2"
        Me.picOverview_dep_stop_withoout_stopreason2.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason2.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason2.TabStop = False
        '
        'lblOverview_dep_cav_red2
        '
        Me.lblOverview_dep_cav_red2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red2.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red2.Name = "lblOverview_dep_cav_red2"
        Me.lblOverview_dep_cav_red2.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red2.TabIndex = 19
        Me.lblOverview_dep_cav_red2.Text = "00"
        Me.lblOverview_dep_cav_red2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q2
        '
        Me.pnlOverview_dep_q2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q2.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q2.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q2.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q2.Name = "pnlOverview_dep_q2"
        Me.pnlOverview_dep_q2.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q2.TabIndex = 29
        '
        'lblOverview_dep_run_ord2
        '
        Me.lblOverview_dep_run_ord2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord2.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord2.Name = "lblOverview_dep_run_ord2"
        Me.lblOverview_dep_run_ord2.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord2.TabIndex = 18
        Me.lblOverview_dep_run_ord2.Text = "0"
        Me.lblOverview_dep_run_ord2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning2
        '
        Me.picOverview_dep_warning2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning2.Image = CType(resources.GetObject("picOverview_dep_warning2.Image"),System.Drawing.Image)
        Me.picOverview_dep_warning2.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning2.Name = "picOverview_dep_warning2"
        Me.picOverview_dep_warning2.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning2.TabIndex = 32
        Me.picOverview_dep_warning2.TabStop = False
        '
        'lblOverview_dep_q2
        '
        Me.lblOverview_dep_q2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q2.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q2.Name = "lblOverview_dep_q2"
        Me.lblOverview_dep_q2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q2.TabIndex = 22
        Me.lblOverview_dep_q2.Text = "27,9"
        Me.lblOverview_dep_q2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff2
        '
        Me.pnlOverview_dep_eff2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff2.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff2.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff2.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff2.Name = "pnlOverview_dep_eff2"
        Me.pnlOverview_dep_eff2.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff2.TabIndex = 28
        '
        'lblOverview_dep_c2_2
        '
        Me.lblOverview_dep_c2_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_2.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_2.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_2.Name = "lblOverview_dep_c2_2"
        Me.lblOverview_dep_c2_2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_2.TabIndex = 17
        Me.lblOverview_dep_c2_2.Text = "0"
        Me.lblOverview_dep_c2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine2
        '
        Me.lblOverview_dep_machine2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine2.AutoSize = True
        Me.lblOverview_dep_machine2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine2.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine2.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine2.Name = "lblOverview_dep_machine2"
        Me.lblOverview_dep_machine2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine2.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine2.TabIndex = 30
        Me.lblOverview_dep_machine2.Text = "Maskin 507"
        Me.lblOverview_dep_machine2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning2
        '
        Me.picOverview_dep_order_ready_warning2.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning2.Image"),System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning2.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning2.Name = "picOverview_dep_order_ready_warning2"
        Me.picOverview_dep_order_ready_warning2.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning2.TabIndex = 31
        Me.picOverview_dep_order_ready_warning2.TabStop = False
        '
        'lblOverview_dep_cycle2
        '
        Me.lblOverview_dep_cycle2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle2.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle2.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle2.Name = "lblOverview_dep_cycle2"
        Me.lblOverview_dep_cycle2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle2.TabIndex = 13
        Me.lblOverview_dep_cycle2.Text = "0"
        Me.lblOverview_dep_cycle2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book2
        '
        Me.picOverview_dep_number_of_new_log_book2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book2.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book2.Image"),System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book2.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book2.Name = "picOverview_dep_number_of_new_log_book2"
        Me.picOverview_dep_number_of_new_log_book2.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book2.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book2.TabStop = False
        '
        'lblOverview_dep_machine_percent2
        '
        Me.lblOverview_dep_machine_percent2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent2.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent2.Name = "lblOverview_dep_machine_percent2"
        Me.lblOverview_dep_machine_percent2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent2.TabIndex = 5
        Me.lblOverview_dep_machine_percent2.Text = "27"
        Me.lblOverview_dep_machine_percent2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time2
        '
        Me.imgOverview_dep_c_time2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time2.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time2.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time2.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time2.Name = "imgOverview_dep_c_time2"
        Me.imgOverview_dep_c_time2.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time2.TabIndex = 9
        '
        'lblOverview_dep_stop_reason2
        '
        Me.lblOverview_dep_stop_reason2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason2.AutoSize = True
        Me.lblOverview_dep_stop_reason2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason2.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason2.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason2.Name = "lblOverview_dep_stop_reason2"
        Me.lblOverview_dep_stop_reason2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason2.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason2.TabIndex = 8
        Me.lblOverview_dep_stop_reason2.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time2
        '
        Me.lblOverview_dep_stop_time2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time2.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time2.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time2.Name = "lblOverview_dep_stop_time2"
        Me.lblOverview_dep_stop_time2.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time2.TabIndex = 12
        Me.lblOverview_dep_stop_time2.Text = "0"
        Me.lblOverview_dep_stop_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time2
        '
        Me.lblOverview_dep_c_time2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time2.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time2.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c_time2.Name = "lblOverview_dep_c_time2"
        Me.lblOverview_dep_c_time2.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time2.TabIndex = 11
        Me.lblOverview_dep_c_time2.Text = "999,98"
        Me.lblOverview_dep_c_time2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status2
        '
        Me.imgOverview_dep_status2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status2.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status2.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status2.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status2.Name = "imgOverview_dep_status2"
        Me.imgOverview_dep_status2.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status2.TabIndex = 10
        '
        'btnOverview_department_scroll_last
        '
        Me.btnOverview_department_scroll_last.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_department_scroll_last.Image = CType(resources.GetObject("btnOverview_department_scroll_last.Image"),System.Drawing.Image)
        Me.btnOverview_department_scroll_last.Location = New System.Drawing.Point(963, 413)
        Me.btnOverview_department_scroll_last.Name = "btnOverview_department_scroll_last"
        Me.btnOverview_department_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_department_scroll_last.TabIndex = 122
        Me.btnOverview_department_scroll_last.UseVisualStyleBackColor = True
        '
        'btnOverview_department_scroll_first
        '
        Me.btnOverview_department_scroll_first.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_department_scroll_first.Image = CType(resources.GetObject("btnOverview_department_scroll_first.Image"),System.Drawing.Image)
        Me.btnOverview_department_scroll_first.Location = New System.Drawing.Point(963, 41)
        Me.btnOverview_department_scroll_first.Name = "btnOverview_department_scroll_first"
        Me.btnOverview_department_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_department_scroll_first.TabIndex = 121
        Me.btnOverview_department_scroll_first.UseVisualStyleBackColor = True
        '
        'gpbOverview_dep
        '
        Me.gpbOverview_dep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_dep.BackColor = System.Drawing.Color.Transparent
        Me.gpbOverview_dep.Controls.Add(Me.btnRefresh_overview)
        Me.gpbOverview_dep.Controls.Add(Me.btnOverview_show_dep)
        Me.gpbOverview_dep.Controls.Add(Me.cmbOverview_dep)
        Me.gpbOverview_dep.Controls.Add(Me.lblOverview_combobox_dep)
        Me.gpbOverview_dep.Controls.Add(Me.picOverview)
        Me.gpbOverview_dep.Controls.Add(Me.lblOverview)
        Me.gpbOverview_dep.Location = New System.Drawing.Point(1, 3)
        Me.gpbOverview_dep.Name = "gpbOverview_dep"
        Me.gpbOverview_dep.Size = New System.Drawing.Size(994, 35)
        Me.gpbOverview_dep.TabIndex = 71
        Me.gpbOverview_dep.TabStop = False
        '
        'btnRefresh_overview
        '
        Me.btnRefresh_overview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnRefresh_overview.Location = New System.Drawing.Point(917, 11)
        Me.btnRefresh_overview.Name = "btnRefresh_overview"
        Me.btnRefresh_overview.Size = New System.Drawing.Size(75, 20)
        Me.btnRefresh_overview.TabIndex = 28
        Me.btnRefresh_overview.Text = "Uppdatera"
        Me.btnRefresh_overview.UseVisualStyleBackColor = True
        Me.btnRefresh_overview.Visible = False
        '
        'btnOverview_show_dep
        '
        Me.btnOverview_show_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_show_dep.Location = New System.Drawing.Point(918, 11)
        Me.btnOverview_show_dep.Name = "btnOverview_show_dep"
        Me.btnOverview_show_dep.Size = New System.Drawing.Size(75, 20)
        Me.btnOverview_show_dep.TabIndex = 27
        Me.btnOverview_show_dep.Text = "Show"
        Me.btnOverview_show_dep.UseVisualStyleBackColor = True
        '
        'cmbOverview_dep
        '
        Me.cmbOverview_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmbOverview_dep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOverview_dep.FormattingEnabled = True
        Me.cmbOverview_dep.Location = New System.Drawing.Point(741, 10)
        Me.cmbOverview_dep.Name = "cmbOverview_dep"
        Me.cmbOverview_dep.Size = New System.Drawing.Size(171, 21)
        Me.cmbOverview_dep.TabIndex = 10
        '
        'lblOverview_combobox_dep
        '
        Me.lblOverview_combobox_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_combobox_dep.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_combobox_dep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_combobox_dep.Location = New System.Drawing.Point(609, 13)
        Me.lblOverview_combobox_dep.Name = "lblOverview_combobox_dep"
        Me.lblOverview_combobox_dep.Size = New System.Drawing.Size(126, 18)
        Me.lblOverview_combobox_dep.TabIndex = 9
        Me.lblOverview_combobox_dep.Text = "Department"
        Me.lblOverview_combobox_dep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview
        '
        Me.picOverview.Image = CType(resources.GetObject("picOverview.Image"),System.Drawing.Image)
        Me.picOverview.Location = New System.Drawing.Point(8, 8)
        Me.picOverview.Name = "picOverview"
        Me.picOverview.Size = New System.Drawing.Size(24, 24)
        Me.picOverview.TabIndex = 1
        Me.picOverview.TabStop = False
        '
        'lblOverview
        '
        Me.lblOverview.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview.Location = New System.Drawing.Point(34, 10)
        Me.lblOverview.Name = "lblOverview"
        Me.lblOverview.Size = New System.Drawing.Size(650, 20)
        Me.lblOverview.TabIndex = 0
        Me.lblOverview.Text = "Overview"
        '
        'btnOverview_department_scroll_down
        '
        Me.btnOverview_department_scroll_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_department_scroll_down.Image = CType(resources.GetObject("btnOverview_department_scroll_down.Image"),System.Drawing.Image)
        Me.btnOverview_department_scroll_down.Location = New System.Drawing.Point(963, 376)
        Me.btnOverview_department_scroll_down.Name = "btnOverview_department_scroll_down"
        Me.btnOverview_department_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_department_scroll_down.TabIndex = 27
        Me.btnOverview_department_scroll_down.UseVisualStyleBackColor = True
        '
        'btnOverview_department_scroll_up
        '
        Me.btnOverview_department_scroll_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_department_scroll_up.Image = CType(resources.GetObject("btnOverview_department_scroll_up.Image"),System.Drawing.Image)
        Me.btnOverview_department_scroll_up.Location = New System.Drawing.Point(963, 76)
        Me.btnOverview_department_scroll_up.Name = "btnOverview_department_scroll_up"
        Me.btnOverview_department_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_department_scroll_up.TabIndex = 26
        Me.btnOverview_department_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlOverview_head
        '
        Me.pnlOverview_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_head.Controls.Add(Me.TableLayoutPanel3)
        Me.pnlOverview_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_head.Location = New System.Drawing.Point(165, 41)
        Me.pnlOverview_head.Name = "pnlOverview_head"
        Me.pnlOverview_head.Size = New System.Drawing.Size(793, 25)
        Me.pnlOverview_head.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 21
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading11, 19, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading10, 18, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading9, 17, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading13, 16, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading8, 15, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading4, 10, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading6, 12, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading5, 11, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading7, 13, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading2, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading3, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOverview_heading12, 9, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(790, 22)
        Me.TableLayoutPanel3.TabIndex = 169
        '
        'lblOverview_heading11
        '
        Me.lblOverview_heading11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.lblOverview_heading11, 2)
        Me.lblOverview_heading11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading11.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_heading11.Name = "lblOverview_heading11"
        Me.lblOverview_heading11.Size = New System.Drawing.Size(574, 22)
        Me.lblOverview_heading11.TabIndex = 13
        Me.lblOverview_heading11.Text = "MP"
        Me.lblOverview_heading11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading1
        '
        Me.lblOverview_heading1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading1.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_heading1.Name = "lblOverview_heading1"
        Me.lblOverview_heading1.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading1.TabIndex = 2
        Me.lblOverview_heading1.Text = "Machine"
        Me.lblOverview_heading1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading10
        '
        Me.lblOverview_heading10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblOverview_heading10.Location = New System.Drawing.Point(210, 0)
        Me.lblOverview_heading10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_heading10.Name = "lblOverview_heading10"
        Me.lblOverview_heading10.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading10.TabIndex = 12
        Me.lblOverview_heading10.Text = "CR"
        Me.lblOverview_heading10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading9
        '
        Me.lblOverview_heading9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading9.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_heading9.Name = "lblOverview_heading9"
        Me.lblOverview_heading9.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading9.TabIndex = 11
        Me.lblOverview_heading9.Text = "O"
        Me.lblOverview_heading9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading13
        '
        Me.lblOverview_heading13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading13.Location = New System.Drawing.Point(210, 0)
        Me.lblOverview_heading13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_heading13.Name = "lblOverview_heading13"
        Me.lblOverview_heading13.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading13.TabIndex = 15
        Me.lblOverview_heading13.Text = "TAK%"
        Me.lblOverview_heading13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading8
        '
        Me.lblOverview_heading8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading8.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_heading8.Name = "lblOverview_heading8"
        Me.lblOverview_heading8.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading8.TabIndex = 10
        Me.lblOverview_heading8.Text = "C2"
        Me.lblOverview_heading8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading4
        '
        Me.lblOverview_heading4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading4.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_heading4.Name = "lblOverview_heading4"
        Me.lblOverview_heading4.Size = New System.Drawing.Size(14, 22)
        Me.lblOverview_heading4.TabIndex = 5
        Me.lblOverview_heading4.Text = "S"
        Me.lblOverview_heading4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading6
        '
        Me.lblOverview_heading6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading6.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_heading6.Name = "lblOverview_heading6"
        Me.lblOverview_heading6.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading6.TabIndex = 6
        Me.lblOverview_heading6.Text = "Stopreason"
        Me.lblOverview_heading6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading5
        '
        Me.lblOverview_heading5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading5.Location = New System.Drawing.Point(143, 0)
        Me.lblOverview_heading5.Name = "lblOverview_heading5"
        Me.lblOverview_heading5.Size = New System.Drawing.Size(44, 22)
        Me.lblOverview_heading5.TabIndex = 8
        Me.lblOverview_heading5.Text = "Stime"
        Me.lblOverview_heading5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading7
        '
        Me.lblOverview_heading7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)),System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.lblOverview_heading7, 2)
        Me.lblOverview_heading7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading7.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_heading7.Name = "lblOverview_heading7"
        Me.lblOverview_heading7.Size = New System.Drawing.Size(14, 22)
        Me.lblOverview_heading7.TabIndex = 9
        Me.lblOverview_heading7.Text = "Cycles"
        Me.lblOverview_heading7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_heading2
        '
        Me.lblOverview_heading2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading2.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_heading2.Name = "lblOverview_heading2"
        Me.lblOverview_heading2.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading2.TabIndex = 3
        Me.lblOverview_heading2.Text = "T%"
        Me.lblOverview_heading2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading3
        '
        Me.lblOverview_heading3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading3.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_heading3.Name = "lblOverview_heading3"
        Me.lblOverview_heading3.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading3.TabIndex = 4
        Me.lblOverview_heading3.Text = "A%"
        Me.lblOverview_heading3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_heading12
        '
        Me.lblOverview_heading12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblOverview_heading12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_heading12.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_heading12.Name = "lblOverview_heading12"
        Me.lblOverview_heading12.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_heading12.TabIndex = 16
        Me.lblOverview_heading12.Text = "K%"
        Me.lblOverview_heading12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabpOverview_parts
        '
        Me.tabpOverview_parts.Controls.Add(Me.btnOverview_parts_scroll_last)
        Me.tabpOverview_parts.Controls.Add(Me.btnOverview_parts_scroll_first)
        Me.tabpOverview_parts.Controls.Add(Me.btnOverview_parts_scroll_down)
        Me.tabpOverview_parts.Controls.Add(Me.btnOverview_parts_scroll_up)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts17)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts16)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts15)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts14)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts13)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts12)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts11)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts10)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts9)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts8)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts7)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts6)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts5)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts4)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts3)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts2)
        Me.tabpOverview_parts.Controls.Add(Me.pnlOverview_parts1)
        Me.tabpOverview_parts.Controls.Add(Me.Panel4)
        Me.tabpOverview_parts.Controls.Add(Me.gpbOverview_parts_selection)
        Me.tabpOverview_parts.Controls.Add(Me.gpbOverview_parts)
        Me.tabpOverview_parts.Location = New System.Drawing.Point(4, 22)
        Me.tabpOverview_parts.Name = "tabpOverview_parts"
        Me.tabpOverview_parts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOverview_parts.Size = New System.Drawing.Size(1000, 656)
        Me.tabpOverview_parts.TabIndex = 3
        Me.tabpOverview_parts.Text = "Parts - old"
        Me.tabpOverview_parts.UseVisualStyleBackColor = True
        '
        'btnOverview_parts_scroll_last
        '
        Me.btnOverview_parts_scroll_last.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_parts_scroll_last.Image = CType(resources.GetObject("btnOverview_parts_scroll_last.Image"),System.Drawing.Image)
        Me.btnOverview_parts_scroll_last.Location = New System.Drawing.Point(967, 614)
        Me.btnOverview_parts_scroll_last.Name = "btnOverview_parts_scroll_last"
        Me.btnOverview_parts_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_parts_scroll_last.TabIndex = 134
        Me.btnOverview_parts_scroll_last.UseVisualStyleBackColor = True
        '
        'btnOverview_parts_scroll_first
        '
        Me.btnOverview_parts_scroll_first.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_parts_scroll_first.Image = CType(resources.GetObject("btnOverview_parts_scroll_first.Image"),System.Drawing.Image)
        Me.btnOverview_parts_scroll_first.Location = New System.Drawing.Point(967, 98)
        Me.btnOverview_parts_scroll_first.Name = "btnOverview_parts_scroll_first"
        Me.btnOverview_parts_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_parts_scroll_first.TabIndex = 133
        Me.btnOverview_parts_scroll_first.UseVisualStyleBackColor = True
        '
        'btnOverview_parts_scroll_down
        '
        Me.btnOverview_parts_scroll_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_parts_scroll_down.Image = CType(resources.GetObject("btnOverview_parts_scroll_down.Image"),System.Drawing.Image)
        Me.btnOverview_parts_scroll_down.Location = New System.Drawing.Point(967, 577)
        Me.btnOverview_parts_scroll_down.Name = "btnOverview_parts_scroll_down"
        Me.btnOverview_parts_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_parts_scroll_down.TabIndex = 132
        Me.btnOverview_parts_scroll_down.UseVisualStyleBackColor = True
        '
        'btnOverview_parts_scroll_up
        '
        Me.btnOverview_parts_scroll_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOverview_parts_scroll_up.Image = CType(resources.GetObject("btnOverview_parts_scroll_up.Image"),System.Drawing.Image)
        Me.btnOverview_parts_scroll_up.Location = New System.Drawing.Point(967, 135)
        Me.btnOverview_parts_scroll_up.Name = "btnOverview_parts_scroll_up"
        Me.btnOverview_parts_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnOverview_parts_scroll_up.TabIndex = 131
        Me.btnOverview_parts_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlOverview_parts17
        '
        Me.pnlOverview_parts17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts17.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_op17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_scrap_qty17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_prod_manual_qty17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_plan_qty17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_prod_machine_qty17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_plan_time17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_tot_time17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_stoptime17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_starttime17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_workorder17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_plan_ctime17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_ctime17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_run_time17)
        Me.pnlOverview_parts17.Controls.Add(Me.lblOverview_parts_machine_eff17)
        Me.pnlOverview_parts17.Location = New System.Drawing.Point(166, 614)
        Me.pnlOverview_parts17.Name = "pnlOverview_parts17"
        Me.pnlOverview_parts17.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts17.TabIndex = 130
        '
        'lblOverview_parts_op17
        '
        Me.lblOverview_parts_op17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op17.Location = New System.Drawing.Point(774, 3)
        Me.lblOverview_parts_op17.Name = "lblOverview_parts_op17"
        Me.lblOverview_parts_op17.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op17.TabIndex = 53
        Me.lblOverview_parts_op17.Text = "10"
        Me.lblOverview_parts_op17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty17
        '
        Me.lblOverview_parts_scrap_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty17.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty17.Name = "lblOverview_parts_scrap_qty17"
        Me.lblOverview_parts_scrap_qty17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty17.TabIndex = 48
        Me.lblOverview_parts_scrap_qty17.Text = "101"
        Me.lblOverview_parts_scrap_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty17
        '
        Me.lblOverview_parts_prod_manual_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty17.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty17.Name = "lblOverview_parts_prod_manual_qty17"
        Me.lblOverview_parts_prod_manual_qty17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty17.TabIndex = 47
        Me.lblOverview_parts_prod_manual_qty17.Text = "101"
        Me.lblOverview_parts_prod_manual_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty17
        '
        Me.lblOverview_parts_plan_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty17.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty17.Name = "lblOverview_parts_plan_qty17"
        Me.lblOverview_parts_plan_qty17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty17.TabIndex = 34
        Me.lblOverview_parts_plan_qty17.Text = "101"
        Me.lblOverview_parts_plan_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty17
        '
        Me.lblOverview_parts_prod_machine_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty17.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty17.Name = "lblOverview_parts_prod_machine_qty17"
        Me.lblOverview_parts_prod_machine_qty17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty17.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty17.Text = "101"
        Me.lblOverview_parts_prod_machine_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_time17
        '
        Me.lblOverview_parts_plan_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_time17.Location = New System.Drawing.Point(381, 4)
        Me.lblOverview_parts_plan_time17.Name = "lblOverview_parts_plan_time17"
        Me.lblOverview_parts_plan_time17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_time17.TabIndex = 32
        Me.lblOverview_parts_plan_time17.Text = "101"
        Me.lblOverview_parts_plan_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_tot_time17
        '
        Me.lblOverview_parts_tot_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_tot_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_tot_time17.Location = New System.Drawing.Point(442, 3)
        Me.lblOverview_parts_tot_time17.Name = "lblOverview_parts_tot_time17"
        Me.lblOverview_parts_tot_time17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_tot_time17.TabIndex = 31
        Me.lblOverview_parts_tot_time17.Text = "101"
        Me.lblOverview_parts_tot_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_stoptime17
        '
        Me.lblOverview_parts_stoptime17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_stoptime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_stoptime17.Location = New System.Drawing.Point(493, 4)
        Me.lblOverview_parts_stoptime17.Name = "lblOverview_parts_stoptime17"
        Me.lblOverview_parts_stoptime17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_stoptime17.TabIndex = 30
        Me.lblOverview_parts_stoptime17.Text = "101"
        Me.lblOverview_parts_stoptime17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_starttime17
        '
        Me.lblOverview_parts_starttime17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_starttime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_starttime17.Location = New System.Drawing.Point(60, 3)
        Me.lblOverview_parts_starttime17.Name = "lblOverview_parts_starttime17"
        Me.lblOverview_parts_starttime17.Size = New System.Drawing.Size(108, 15)
        Me.lblOverview_parts_starttime17.TabIndex = 2
        Me.lblOverview_parts_starttime17.Text = "2007-01-01 12:00:00"
        '
        'lblOverview_parts_workorder17
        '
        Me.lblOverview_parts_workorder17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_workorder17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_workorder17.Location = New System.Drawing.Point(5, 4)
        Me.lblOverview_parts_workorder17.Name = "lblOverview_parts_workorder17"
        Me.lblOverview_parts_workorder17.Size = New System.Drawing.Size(45, 14)
        Me.lblOverview_parts_workorder17.TabIndex = 24
        Me.lblOverview_parts_workorder17.Text = "40000"
        '
        'lblOverview_parts_plan_ctime17
        '
        Me.lblOverview_parts_plan_ctime17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_ctime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_ctime17.Location = New System.Drawing.Point(667, 4)
        Me.lblOverview_parts_plan_ctime17.Name = "lblOverview_parts_plan_ctime17"
        Me.lblOverview_parts_plan_ctime17.Size = New System.Drawing.Size(37, 15)
        Me.lblOverview_parts_plan_ctime17.TabIndex = 20
        Me.lblOverview_parts_plan_ctime17.Text = "1000"
        Me.lblOverview_parts_plan_ctime17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_ctime17
        '
        Me.lblOverview_parts_ctime17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_ctime17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_ctime17.Location = New System.Drawing.Point(710, 4)
        Me.lblOverview_parts_ctime17.Name = "lblOverview_parts_ctime17"
        Me.lblOverview_parts_ctime17.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_parts_ctime17.TabIndex = 15
        Me.lblOverview_parts_ctime17.Text = "1000"
        Me.lblOverview_parts_ctime17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_run_time17
        '
        Me.lblOverview_parts_run_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_run_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_run_time17.Location = New System.Drawing.Point(553, 4)
        Me.lblOverview_parts_run_time17.Name = "lblOverview_parts_run_time17"
        Me.lblOverview_parts_run_time17.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_run_time17.TabIndex = 12
        Me.lblOverview_parts_run_time17.Text = "101"
        Me.lblOverview_parts_run_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_machine_eff17
        '
        Me.lblOverview_parts_machine_eff17.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_machine_eff17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_machine_eff17.Location = New System.Drawing.Point(612, 4)
        Me.lblOverview_parts_machine_eff17.Name = "lblOverview_parts_machine_eff17"
        Me.lblOverview_parts_machine_eff17.Size = New System.Drawing.Size(35, 15)
        Me.lblOverview_parts_machine_eff17.TabIndex = 11
        Me.lblOverview_parts_machine_eff17.Text = "100"
        Me.lblOverview_parts_machine_eff17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_parts16
        '
        Me.pnlOverview_parts16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_parts16.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_op16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_scrap_qty16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_prod_manual_qty16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_plan_qty16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_prod_machine_qty16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_plan_time16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_tot_time16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_stoptime16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_starttime16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_workorder16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_plan_ctime16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_ctime16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_run_time16)
        Me.pnlOverview_parts16.Controls.Add(Me.lblOverview_parts_machine_eff16)
        Me.pnlOverview_parts16.Location = New System.Drawing.Point(166, 585)
        Me.pnlOverview_parts16.Name = "pnlOverview_parts16"
        Me.pnlOverview_parts16.Size = New System.Drawing.Size(800, 23)
        Me.pnlOverview_parts16.TabIndex = 130
        '
        'lblOverview_parts_op16
        '
        Me.lblOverview_parts_op16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_op16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_op16.Location = New System.Drawing.Point(775, 4)
        Me.lblOverview_parts_op16.Name = "lblOverview_parts_op16"
        Me.lblOverview_parts_op16.Size = New System.Drawing.Size(20, 15)
        Me.lblOverview_parts_op16.TabIndex = 53
        Me.lblOverview_parts_op16.Text = "10"
        Me.lblOverview_parts_op16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_scrap_qty16
        '
        Me.lblOverview_parts_scrap_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_scrap_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_scrap_qty16.Location = New System.Drawing.Point(324, 4)
        Me.lblOverview_parts_scrap_qty16.Name = "lblOverview_parts_scrap_qty16"
        Me.lblOverview_parts_scrap_qty16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_scrap_qty16.TabIndex = 45
        Me.lblOverview_parts_scrap_qty16.Text = "101"
        Me.lblOverview_parts_scrap_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_manual_qty16
        '
        Me.lblOverview_parts_prod_manual_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_manual_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_manual_qty16.Location = New System.Drawing.Point(265, 4)
        Me.lblOverview_parts_prod_manual_qty16.Name = "lblOverview_parts_prod_manual_qty16"
        Me.lblOverview_parts_prod_manual_qty16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_manual_qty16.TabIndex = 44
        Me.lblOverview_parts_prod_manual_qty16.Text = "101"
        Me.lblOverview_parts_prod_manual_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_plan_qty16
        '
        Me.lblOverview_parts_plan_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_plan_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_plan_qty16.Location = New System.Drawing.Point(162, 3)
        Me.lblOverview_parts_plan_qty16.Name = "lblOverview_parts_plan_qty16"
        Me.lblOverview_parts_plan_qty16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_plan_qty16.TabIndex = 34
        Me.lblOverview_parts_plan_qty16.Text = "101"
        Me.lblOverview_parts_plan_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_parts_prod_machine_qty16
        '
        Me.lblOverview_parts_prod_machine_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_parts_prod_machine_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_prod_machine_qty16.Location = New System.Drawing.Point(215, 4)
        Me.lblOverview_parts_prod_machine_qty16.Name = "lblOverview_parts_prod_machine_qty16"
        Me.lblOverview_parts_prod_machine_qty16.Size = New System.Drawing.Size(44, 15)
        Me.lblOverview_parts_prod_machine_qty16.TabIndex = 33
        Me.lblOverview_parts_prod_machine_qty16.Text = "101"
    End Sub

End Class
