Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour18)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour17)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour16)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour15)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour14)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour13)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour12)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour11)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour10)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour9)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour8)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour7)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour6)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour5)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour4)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour3)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour2)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour1)
        Me.tabpHist_per_hour.Controls.Add(Me.Panel2)
        Me.tabpHist_per_hour.Controls.Add(Me.gpbHistory_per_hour_head)
        Me.tabpHist_per_hour.Location = New System.Drawing.Point(4, 22)
        Me.tabpHist_per_hour.Name = "tabpHist_per_hour"
        Me.tabpHist_per_hour.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpHist_per_hour.Size = New System.Drawing.Size(1000, 656)
        Me.tabpHist_per_hour.TabIndex = 6
        Me.tabpHist_per_hour.Text = "History per hour"
        Me.tabpHist_per_hour.UseVisualStyleBackColor = True
        '
        'btnHist_hour_scroll_last
        '
        Me.btnHist_hour_scroll_last.Image = CType(resources.GetObject("btnHist_hour_scroll_last.Image"), System.Drawing.Image)
        Me.btnHist_hour_scroll_last.Location = New System.Drawing.Point(972, 609)
        Me.btnHist_hour_scroll_last.Name = "btnHist_hour_scroll_last"
        Me.btnHist_hour_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_hour_scroll_last.TabIndex = 123
        Me.btnHist_hour_scroll_last.UseVisualStyleBackColor = True
        '
        'btnHist_hour_scroll_first
        '
        Me.btnHist_hour_scroll_first.Image = CType(resources.GetObject("btnHist_hour_scroll_first.Image"), System.Drawing.Image)
        Me.btnHist_hour_scroll_first.Location = New System.Drawing.Point(972, 41)
        Me.btnHist_hour_scroll_first.Name = "btnHist_hour_scroll_first"
        Me.btnHist_hour_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_hour_scroll_first.TabIndex = 98
        Me.btnHist_hour_scroll_first.UseVisualStyleBackColor = True
        '
        'btnHist_hour_scroll_down
        '
        Me.btnHist_hour_scroll_down.Image = CType(resources.GetObject("btnHist_hour_scroll_down.Image"), System.Drawing.Image)
        Me.btnHist_hour_scroll_down.Location = New System.Drawing.Point(972, 571)
        Me.btnHist_hour_scroll_down.Name = "btnHist_hour_scroll_down"
        Me.btnHist_hour_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_hour_scroll_down.TabIndex = 97
        Me.btnHist_hour_scroll_down.UseVisualStyleBackColor = True
        '
        'btnHist_hour_scroll_up
        '
        Me.btnHist_hour_scroll_up.Image = CType(resources.GetObject("btnHist_hour_scroll_up.Image"), System.Drawing.Image)
        Me.btnHist_hour_scroll_up.Location = New System.Drawing.Point(972, 80)
        Me.btnHist_hour_scroll_up.Name = "btnHist_hour_scroll_up"
        Me.btnHist_hour_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnHist_hour_scroll_up.TabIndex = 96
        Me.btnHist_hour_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlHist_per_hour20
        '
        Me.pnlHist_per_hour20.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_c2_20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_machine_eff20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_r_time20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_number_of_stop20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_c_time20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_s_time20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_cycles20)
        Me.pnlHist_per_hour20.Controls.Add(Me.lblHist_per_hour_hour20)
        Me.pnlHist_per_hour20.Location = New System.Drawing.Point(166, 620)
        Me.pnlHist_per_hour20.Name = "pnlHist_per_hour20"
        Me.pnlHist_per_hour20.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour20.TabIndex = 95
        '
        'lblHist_per_hour_c2_20
        '
        Me.lblHist_per_hour_c2_20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_20.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_20.Name = "lblHist_per_hour_c2_20"
        Me.lblHist_per_hour_c2_20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_20.TabIndex = 31
        Me.lblHist_per_hour_c2_20.Text = "0"
        '
        'lblHist_per_hour_machine_eff20
        '
        Me.lblHist_per_hour_machine_eff20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff20.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff20.Name = "lblHist_per_hour_machine_eff20"
        Me.lblHist_per_hour_machine_eff20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff20.TabIndex = 15
        Me.lblHist_per_hour_machine_eff20.Text = "55,55"
        '
        'lblHist_per_hour_r_time20
        '
        Me.lblHist_per_hour_r_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time20.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time20.Name = "lblHist_per_hour_r_time20"
        Me.lblHist_per_hour_r_time20.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time20.TabIndex = 14
        Me.lblHist_per_hour_r_time20.Text = "500000"
        Me.lblHist_per_hour_r_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop20
        '
        Me.lblHist_per_hour_number_of_stop20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop20.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop20.Name = "lblHist_per_hour_number_of_stop20"
        Me.lblHist_per_hour_number_of_stop20.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop20.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop20.Text = "1000"
        '
        'lblHist_per_hour_c_time20
        '
        Me.lblHist_per_hour_c_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time20.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time20.Name = "lblHist_per_hour_c_time20"
        Me.lblHist_per_hour_c_time20.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time20.TabIndex = 12
        Me.lblHist_per_hour_c_time20.Text = "10,10"
        Me.lblHist_per_hour_c_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time20
        '
        Me.lblHist_per_hour_s_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time20.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time20.Name = "lblHist_per_hour_s_time20"
        Me.lblHist_per_hour_s_time20.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time20.TabIndex = 11
        Me.lblHist_per_hour_s_time20.Text = "500000"
        Me.lblHist_per_hour_s_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles20
        '
        Me.lblHist_per_hour_cycles20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles20.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles20.Name = "lblHist_per_hour_cycles20"
        Me.lblHist_per_hour_cycles20.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles20.TabIndex = 5
        Me.lblHist_per_hour_cycles20.Text = "20000"
        Me.lblHist_per_hour_cycles20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour20
        '
        Me.lblHist_per_hour_hour20.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour20.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour20.Name = "lblHist_per_hour_hour20"
        Me.lblHist_per_hour_hour20.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour20.TabIndex = 2
        Me.lblHist_per_hour_hour20.Text = "00"
        '
        'pnlHist_per_hour19
        '
        Me.pnlHist_per_hour19.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_c2_19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_machine_eff19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_r_time19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_number_of_stop19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_c_time19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_s_time19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_cycles19)
        Me.pnlHist_per_hour19.Controls.Add(Me.lblHist_per_hour_hour19)
        Me.pnlHist_per_hour19.Location = New System.Drawing.Point(166, 591)
        Me.pnlHist_per_hour19.Name = "pnlHist_per_hour19"
        Me.pnlHist_per_hour19.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour19.TabIndex = 94
        '
        'lblHist_per_hour_c2_19
        '
        Me.lblHist_per_hour_c2_19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_19.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_19.Name = "lblHist_per_hour_c2_19"
        Me.lblHist_per_hour_c2_19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_19.TabIndex = 23
        Me.lblHist_per_hour_c2_19.Text = "0"
        '
        'lblHist_per_hour_machine_eff19
        '
        Me.lblHist_per_hour_machine_eff19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff19.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff19.Name = "lblHist_per_hour_machine_eff19"
        Me.lblHist_per_hour_machine_eff19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff19.TabIndex = 15
        Me.lblHist_per_hour_machine_eff19.Text = "55,55"
        '
        'lblHist_per_hour_r_time19
        '
        Me.lblHist_per_hour_r_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time19.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time19.Name = "lblHist_per_hour_r_time19"
        Me.lblHist_per_hour_r_time19.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time19.TabIndex = 14
        Me.lblHist_per_hour_r_time19.Text = "500000"
        Me.lblHist_per_hour_r_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop19
        '
        Me.lblHist_per_hour_number_of_stop19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop19.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop19.Name = "lblHist_per_hour_number_of_stop19"
        Me.lblHist_per_hour_number_of_stop19.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop19.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop19.Text = "1000"
        '
        'lblHist_per_hour_c_time19
        '
        Me.lblHist_per_hour_c_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time19.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time19.Name = "lblHist_per_hour_c_time19"
        Me.lblHist_per_hour_c_time19.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time19.TabIndex = 12
        Me.lblHist_per_hour_c_time19.Text = "10,10"
        Me.lblHist_per_hour_c_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time19
        '
        Me.lblHist_per_hour_s_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time19.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time19.Name = "lblHist_per_hour_s_time19"
        Me.lblHist_per_hour_s_time19.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time19.TabIndex = 11
        Me.lblHist_per_hour_s_time19.Text = "500000"
        Me.lblHist_per_hour_s_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles19
        '
        Me.lblHist_per_hour_cycles19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles19.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles19.Name = "lblHist_per_hour_cycles19"
        Me.lblHist_per_hour_cycles19.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles19.TabIndex = 5
        Me.lblHist_per_hour_cycles19.Text = "20000"
        Me.lblHist_per_hour_cycles19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour19
        '
        Me.lblHist_per_hour_hour19.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour19.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour19.Name = "lblHist_per_hour_hour19"
        Me.lblHist_per_hour_hour19.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour19.TabIndex = 2
        Me.lblHist_per_hour_hour19.Text = "00"
        '
        'pnlHist_per_hour18
        '
        Me.pnlHist_per_hour18.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_c2_18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_machine_eff18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_r_time18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_number_of_stop18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_c_time18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_s_time18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_cycles18)
        Me.pnlHist_per_hour18.Controls.Add(Me.lblHist_per_hour_hour18)
        Me.pnlHist_per_hour18.Location = New System.Drawing.Point(166, 562)
        Me.pnlHist_per_hour18.Name = "pnlHist_per_hour18"
        Me.pnlHist_per_hour18.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour18.TabIndex = 93
        '
        'lblHist_per_hour_c2_18
        '
        Me.lblHist_per_hour_c2_18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_18.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_18.Name = "lblHist_per_hour_c2_18"
        Me.lblHist_per_hour_c2_18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_18.TabIndex = 25
        Me.lblHist_per_hour_c2_18.Text = "0"
        '
        'lblHist_per_hour_machine_eff18
        '
        Me.lblHist_per_hour_machine_eff18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff18.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff18.Name = "lblHist_per_hour_machine_eff18"
        Me.lblHist_per_hour_machine_eff18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff18.TabIndex = 15
        Me.lblHist_per_hour_machine_eff18.Text = "55,55"
        '
        'lblHist_per_hour_r_time18
        '
        Me.lblHist_per_hour_r_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time18.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time18.Name = "lblHist_per_hour_r_time18"
        Me.lblHist_per_hour_r_time18.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time18.TabIndex = 14
        Me.lblHist_per_hour_r_time18.Text = "500000"
        Me.lblHist_per_hour_r_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop18
        '
        Me.lblHist_per_hour_number_of_stop18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop18.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop18.Name = "lblHist_per_hour_number_of_stop18"
        Me.lblHist_per_hour_number_of_stop18.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop18.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop18.Text = "1000"
        '
        'lblHist_per_hour_c_time18
        '
        Me.lblHist_per_hour_c_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time18.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time18.Name = "lblHist_per_hour_c_time18"
        Me.lblHist_per_hour_c_time18.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time18.TabIndex = 12
        Me.lblHist_per_hour_c_time18.Text = "10,10"
        Me.lblHist_per_hour_c_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time18
        '
        Me.lblHist_per_hour_s_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time18.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time18.Name = "lblHist_per_hour_s_time18"
        Me.lblHist_per_hour_s_time18.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time18.TabIndex = 11
        Me.lblHist_per_hour_s_time18.Text = "500000"
        Me.lblHist_per_hour_s_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles18
        '
        Me.lblHist_per_hour_cycles18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles18.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles18.Name = "lblHist_per_hour_cycles18"
        Me.lblHist_per_hour_cycles18.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles18.TabIndex = 5
        Me.lblHist_per_hour_cycles18.Text = "20000"
        Me.lblHist_per_hour_cycles18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour18
        '
        Me.lblHist_per_hour_hour18.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour18.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour18.Name = "lblHist_per_hour_hour18"
        Me.lblHist_per_hour_hour18.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour18.TabIndex = 2
        Me.lblHist_per_hour_hour18.Text = "00"
        '
        'pnlHist_per_hour17
        '
        Me.pnlHist_per_hour17.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_c2_17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_machine_eff17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_r_time17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_number_of_stop17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_c_time17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_s_time17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_cycles17)
        Me.pnlHist_per_hour17.Controls.Add(Me.lblHist_per_hour_hour17)
        Me.pnlHist_per_hour17.Location = New System.Drawing.Point(166, 533)
        Me.pnlHist_per_hour17.Name = "pnlHist_per_hour17"
        Me.pnlHist_per_hour17.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour17.TabIndex = 92
        '
        'lblHist_per_hour_c2_17
        '
        Me.lblHist_per_hour_c2_17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_17.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_17.Name = "lblHist_per_hour_c2_17"
        Me.lblHist_per_hour_c2_17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_17.TabIndex = 27
        Me.lblHist_per_hour_c2_17.Text = "0"
        '
        'lblHist_per_hour_machine_eff17
        '
        Me.lblHist_per_hour_machine_eff17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff17.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff17.Name = "lblHist_per_hour_machine_eff17"
        Me.lblHist_per_hour_machine_eff17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff17.TabIndex = 15
        Me.lblHist_per_hour_machine_eff17.Text = "55,55"
        '
        'lblHist_per_hour_r_time17
        '
        Me.lblHist_per_hour_r_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time17.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time17.Name = "lblHist_per_hour_r_time17"
        Me.lblHist_per_hour_r_time17.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time17.TabIndex = 14
        Me.lblHist_per_hour_r_time17.Text = "500000"
        Me.lblHist_per_hour_r_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop17
        '
        Me.lblHist_per_hour_number_of_stop17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop17.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop17.Name = "lblHist_per_hour_number_of_stop17"
        Me.lblHist_per_hour_number_of_stop17.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop17.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop17.Text = "1000"
        '
        'lblHist_per_hour_c_time17
        '
        Me.lblHist_per_hour_c_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time17.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time17.Name = "lblHist_per_hour_c_time17"
        Me.lblHist_per_hour_c_time17.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time17.TabIndex = 12
        Me.lblHist_per_hour_c_time17.Text = "10,10"
        Me.lblHist_per_hour_c_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time17
        '
        Me.lblHist_per_hour_s_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time17.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time17.Name = "lblHist_per_hour_s_time17"
        Me.lblHist_per_hour_s_time17.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time17.TabIndex = 11
        Me.lblHist_per_hour_s_time17.Text = "500000"
        Me.lblHist_per_hour_s_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles17
        '
        Me.lblHist_per_hour_cycles17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles17.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles17.Name = "lblHist_per_hour_cycles17"
        Me.lblHist_per_hour_cycles17.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles17.TabIndex = 5
        Me.lblHist_per_hour_cycles17.Text = "20000"
        Me.lblHist_per_hour_cycles17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour17
        '
        Me.lblHist_per_hour_hour17.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour17.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour17.Name = "lblHist_per_hour_hour17"
        Me.lblHist_per_hour_hour17.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour17.TabIndex = 2
        Me.lblHist_per_hour_hour17.Text = "00"
        '
        'pnlHist_per_hour16
        '
        Me.pnlHist_per_hour16.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_c2_16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_machine_eff16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_r_time16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_number_of_stop16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_c_time16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_s_time16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_cycles16)
        Me.pnlHist_per_hour16.Controls.Add(Me.lblHist_per_hour_hour16)
        Me.pnlHist_per_hour16.Location = New System.Drawing.Point(166, 504)
        Me.pnlHist_per_hour16.Name = "pnlHist_per_hour16"
        Me.pnlHist_per_hour16.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour16.TabIndex = 91
        '
        'lblHist_per_hour_c2_16
        '
        Me.lblHist_per_hour_c2_16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_16.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_16.Name = "lblHist_per_hour_c2_16"
        Me.lblHist_per_hour_c2_16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_16.TabIndex = 26
        Me.lblHist_per_hour_c2_16.Text = "0"
        '
        'lblHist_per_hour_machine_eff16
        '
        Me.lblHist_per_hour_machine_eff16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff16.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff16.Name = "lblHist_per_hour_machine_eff16"
        Me.lblHist_per_hour_machine_eff16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff16.TabIndex = 15
        Me.lblHist_per_hour_machine_eff16.Text = "55,55"
        '
        'lblHist_per_hour_r_time16
        '
        Me.lblHist_per_hour_r_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time16.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time16.Name = "lblHist_per_hour_r_time16"
        Me.lblHist_per_hour_r_time16.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time16.TabIndex = 14
        Me.lblHist_per_hour_r_time16.Text = "500000"
        Me.lblHist_per_hour_r_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop16
        '
        Me.lblHist_per_hour_number_of_stop16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop16.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop16.Name = "lblHist_per_hour_number_of_stop16"
        Me.lblHist_per_hour_number_of_stop16.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop16.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop16.Text = "1000"
        '
        'lblHist_per_hour_c_time16
        '
        Me.lblHist_per_hour_c_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time16.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time16.Name = "lblHist_per_hour_c_time16"
        Me.lblHist_per_hour_c_time16.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time16.TabIndex = 12
        Me.lblHist_per_hour_c_time16.Text = "10,10"
        Me.lblHist_per_hour_c_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time16
        '
        Me.lblHist_per_hour_s_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time16.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time16.Name = "lblHist_per_hour_s_time16"
        Me.lblHist_per_hour_s_time16.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time16.TabIndex = 11
        Me.lblHist_per_hour_s_time16.Text = "500000"
        Me.lblHist_per_hour_s_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles16
        '
        Me.lblHist_per_hour_cycles16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles16.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles16.Name = "lblHist_per_hour_cycles16"
        Me.lblHist_per_hour_cycles16.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles16.TabIndex = 5
        Me.lblHist_per_hour_cycles16.Text = "20000"
        Me.lblHist_per_hour_cycles16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour16
        '
        Me.lblHist_per_hour_hour16.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour16.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour16.Name = "lblHist_per_hour_hour16"
        Me.lblHist_per_hour_hour16.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour16.TabIndex = 2
        Me.lblHist_per_hour_hour16.Text = "00"
        '
        'pnlHist_per_hour15
        '
        Me.pnlHist_per_hour15.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_c2_15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_machine_eff15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_r_time15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_number_of_stop15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_c_time15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_s_time15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_cycles15)
        Me.pnlHist_per_hour15.Controls.Add(Me.lblHist_per_hour_hour15)
        Me.pnlHist_per_hour15.Location = New System.Drawing.Point(166, 475)
        Me.pnlHist_per_hour15.Name = "pnlHist_per_hour15"
        Me.pnlHist_per_hour15.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour15.TabIndex = 90
        '
        'lblHist_per_hour_c2_15
        '
        Me.lblHist_per_hour_c2_15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_15.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_15.Name = "lblHist_per_hour_c2_15"
        Me.lblHist_per_hour_c2_15.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_15.TabIndex = 19
        Me.lblHist_per_hour_c2_15.Text = "0"
        '
        'lblHist_per_hour_machine_eff15
        '
        Me.lblHist_per_hour_machine_eff15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff15.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff15.Name = "lblHist_per_hour_machine_eff15"
        Me.lblHist_per_hour_machine_eff15.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff15.TabIndex = 15
        Me.lblHist_per_hour_machine_eff15.Text = "55,55"
        '
        'lblHist_per_hour_r_time15
        '
        Me.lblHist_per_hour_r_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time15.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time15.Name = "lblHist_per_hour_r_time15"
        Me.lblHist_per_hour_r_time15.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time15.TabIndex = 14
        Me.lblHist_per_hour_r_time15.Text = "500000"
        Me.lblHist_per_hour_r_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop15
        '
        Me.lblHist_per_hour_number_of_stop15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop15.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop15.Name = "lblHist_per_hour_number_of_stop15"
        Me.lblHist_per_hour_number_of_stop15.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop15.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop15.Text = "1000"
        '
        'lblHist_per_hour_c_time15
        '
        Me.lblHist_per_hour_c_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time15.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time15.Name = "lblHist_per_hour_c_time15"
        Me.lblHist_per_hour_c_time15.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time15.TabIndex = 12
        Me.lblHist_per_hour_c_time15.Text = "10,10"
        Me.lblHist_per_hour_c_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time15
        '
        Me.lblHist_per_hour_s_time15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time15.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time15.Name = "lblHist_per_hour_s_time15"
        Me.lblHist_per_hour_s_time15.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time15.TabIndex = 11
        Me.lblHist_per_hour_s_time15.Text = "500000"
        Me.lblHist_per_hour_s_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles15
        '
        Me.lblHist_per_hour_cycles15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles15.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles15.Name = "lblHist_per_hour_cycles15"
        Me.lblHist_per_hour_cycles15.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles15.TabIndex = 5
        Me.lblHist_per_hour_cycles15.Text = "20000"
        Me.lblHist_per_hour_cycles15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour15
        '
        Me.lblHist_per_hour_hour15.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour15.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour15.Name = "lblHist_per_hour_hour15"
        Me.lblHist_per_hour_hour15.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour15.TabIndex = 2
        Me.lblHist_per_hour_hour15.Text = "00"
        '
        'pnlHist_per_hour14
        '
        Me.pnlHist_per_hour14.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_c2_14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_machine_eff14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_r_time14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_number_of_stop14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_c_time14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_s_time14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_cycles14)
        Me.pnlHist_per_hour14.Controls.Add(Me.lblHist_per_hour_hour14)
        Me.pnlHist_per_hour14.Location = New System.Drawing.Point(166, 446)
        Me.pnlHist_per_hour14.Name = "pnlHist_per_hour14"
        Me.pnlHist_per_hour14.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour14.TabIndex = 89
        '
        'lblHist_per_hour_c2_14
        '
        Me.lblHist_per_hour_c2_14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_14.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_14.Name = "lblHist_per_hour_c2_14"
        Me.lblHist_per_hour_c2_14.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_14.TabIndex = 18
        Me.lblHist_per_hour_c2_14.Text = "0"
        '
        'lblHist_per_hour_machine_eff14
        '
        Me.lblHist_per_hour_machine_eff14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff14.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff14.Name = "lblHist_per_hour_machine_eff14"
        Me.lblHist_per_hour_machine_eff14.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff14.TabIndex = 15
        Me.lblHist_per_hour_machine_eff14.Text = "55,55"
        '
        'lblHist_per_hour_r_time14
        '
        Me.lblHist_per_hour_r_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time14.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time14.Name = "lblHist_per_hour_r_time14"
        Me.lblHist_per_hour_r_time14.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time14.TabIndex = 14
        Me.lblHist_per_hour_r_time14.Text = "500000"
        Me.lblHist_per_hour_r_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop14
        '
        Me.lblHist_per_hour_number_of_stop14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop14.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop14.Name = "lblHist_per_hour_number_of_stop14"
        Me.lblHist_per_hour_number_of_stop14.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop14.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop14.Text = "1000"
        '
        'lblHist_per_hour_c_time14
        '
        Me.lblHist_per_hour_c_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time14.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time14.Name = "lblHist_per_hour_c_time14"
        Me.lblHist_per_hour_c_time14.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time14.TabIndex = 12
        Me.lblHist_per_hour_c_time14.Text = "10,10"
        Me.lblHist_per_hour_c_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time14
        '
        Me.lblHist_per_hour_s_time14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time14.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time14.Name = "lblHist_per_hour_s_time14"
        Me.lblHist_per_hour_s_time14.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time14.TabIndex = 11
        Me.lblHist_per_hour_s_time14.Text = "500000"
        Me.lblHist_per_hour_s_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles14
        '
        Me.lblHist_per_hour_cycles14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles14.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles14.Name = "lblHist_per_hour_cycles14"
        Me.lblHist_per_hour_cycles14.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles14.TabIndex = 5
        Me.lblHist_per_hour_cycles14.Text = "20000"
        Me.lblHist_per_hour_cycles14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour14
        '
        Me.lblHist_per_hour_hour14.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour14.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour14.Name = "lblHist_per_hour_hour14"
        Me.lblHist_per_hour_hour14.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour14.TabIndex = 2
        Me.lblHist_per_hour_hour14.Text = "00"
        '
        'pnlHist_per_hour13
        '
        Me.pnlHist_per_hour13.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_c2_13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_machine_eff13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_r_time13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_number_of_stop13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_c_time13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_s_time13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_cycles13)
        Me.pnlHist_per_hour13.Controls.Add(Me.lblHist_per_hour_hour13)
        Me.pnlHist_per_hour13.Location = New System.Drawing.Point(166, 417)
        Me.pnlHist_per_hour13.Name = "pnlHist_per_hour13"
        Me.pnlHist_per_hour13.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour13.TabIndex = 88
        '
        'lblHist_per_hour_c2_13
        '
        Me.lblHist_per_hour_c2_13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_13.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_13.Name = "lblHist_per_hour_c2_13"
        Me.lblHist_per_hour_c2_13.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_13.TabIndex = 20
        Me.lblHist_per_hour_c2_13.Text = "0"
        '
        'lblHist_per_hour_machine_eff13
        '
        Me.lblHist_per_hour_machine_eff13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff13.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff13.Name = "lblHist_per_hour_machine_eff13"
        Me.lblHist_per_hour_machine_eff13.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff13.TabIndex = 15
        Me.lblHist_per_hour_machine_eff13.Text = "55,55"
        '
        'lblHist_per_hour_r_time13
        '
        Me.lblHist_per_hour_r_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time13.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time13.Name = "lblHist_per_hour_r_time13"
        Me.lblHist_per_hour_r_time13.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time13.TabIndex = 14
        Me.lblHist_per_hour_r_time13.Text = "500000"
        Me.lblHist_per_hour_r_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop13
        '
        Me.lblHist_per_hour_number_of_stop13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop13.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop13.Name = "lblHist_per_hour_number_of_stop13"
        Me.lblHist_per_hour_number_of_stop13.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop13.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop13.Text = "1000"
        '
        'lblHist_per_hour_c_time13
        '
        Me.lblHist_per_hour_c_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time13.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time13.Name = "lblHist_per_hour_c_time13"
        Me.lblHist_per_hour_c_time13.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time13.TabIndex = 12
        Me.lblHist_per_hour_c_time13.Text = "10,10"
        Me.lblHist_per_hour_c_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time13
        '
        Me.lblHist_per_hour_s_time13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time13.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time13.Name = "lblHist_per_hour_s_time13"
        Me.lblHist_per_hour_s_time13.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time13.TabIndex = 11
        Me.lblHist_per_hour_s_time13.Text = "500000"
        Me.lblHist_per_hour_s_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles13
        '
        Me.lblHist_per_hour_cycles13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles13.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles13.Name = "lblHist_per_hour_cycles13"
        Me.lblHist_per_hour_cycles13.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles13.TabIndex = 5
        Me.lblHist_per_hour_cycles13.Text = "20000"
        Me.lblHist_per_hour_cycles13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour13
        '
        Me.lblHist_per_hour_hour13.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour13.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour13.Name = "lblHist_per_hour_hour13"
        Me.lblHist_per_hour_hour13.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour13.TabIndex = 2
        Me.lblHist_per_hour_hour13.Text = "00"
        '
        'pnlHist_per_hour12
        '
        Me.pnlHist_per_hour12.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_c2_12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_machine_eff12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_r_time12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_number_of_stop12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_c_time12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_s_time12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_cycles12)
        Me.pnlHist_per_hour12.Controls.Add(Me.lblHist_per_hour_hour12)
        Me.pnlHist_per_hour12.Location = New System.Drawing.Point(166, 388)
        Me.pnlHist_per_hour12.Name = "pnlHist_per_hour12"
        Me.pnlHist_per_hour12.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour12.TabIndex = 87
        '
        'lblHist_per_hour_c2_12
        '
        Me.lblHist_per_hour_c2_12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_12.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_12.Name = "lblHist_per_hour_c2_12"
        Me.lblHist_per_hour_c2_12.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_12.TabIndex = 22
        Me.lblHist_per_hour_c2_12.Text = "0"
        '
        'lblHist_per_hour_machine_eff12
        '
        Me.lblHist_per_hour_machine_eff12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff12.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff12.Name = "lblHist_per_hour_machine_eff12"
        Me.lblHist_per_hour_machine_eff12.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff12.TabIndex = 15
        Me.lblHist_per_hour_machine_eff12.Text = "55,55"
        '
        'lblHist_per_hour_r_time12
        '
        Me.lblHist_per_hour_r_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time12.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time12.Name = "lblHist_per_hour_r_time12"
        Me.lblHist_per_hour_r_time12.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time12.TabIndex = 14
        Me.lblHist_per_hour_r_time12.Text = "500000"
        Me.lblHist_per_hour_r_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop12
        '
        Me.lblHist_per_hour_number_of_stop12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop12.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop12.Name = "lblHist_per_hour_number_of_stop12"
        Me.lblHist_per_hour_number_of_stop12.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop12.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop12.Text = "1000"
        '
        'lblHist_per_hour_c_time12
        '
        Me.lblHist_per_hour_c_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time12.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time12.Name = "lblHist_per_hour_c_time12"
        Me.lblHist_per_hour_c_time12.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time12.TabIndex = 12
        Me.lblHist_per_hour_c_time12.Text = "10,10"
        Me.lblHist_per_hour_c_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time12
        '
        Me.lblHist_per_hour_s_time12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time12.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time12.Name = "lblHist_per_hour_s_time12"
        Me.lblHist_per_hour_s_time12.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time12.TabIndex = 11
        Me.lblHist_per_hour_s_time12.Text = "500000"
        Me.lblHist_per_hour_s_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles12
        '
        Me.lblHist_per_hour_cycles12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles12.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles12.Name = "lblHist_per_hour_cycles12"
        Me.lblHist_per_hour_cycles12.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles12.TabIndex = 5
        Me.lblHist_per_hour_cycles12.Text = "20000"
        Me.lblHist_per_hour_cycles12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour12
        '
        Me.lblHist_per_hour_hour12.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour12.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour12.Name = "lblHist_per_hour_hour12"
        Me.lblHist_per_hour_hour12.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour12.TabIndex = 2
    End Sub
End Class
