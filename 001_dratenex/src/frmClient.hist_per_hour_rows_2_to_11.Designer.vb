Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Me.lblHist_per_hour_hour12.Text = "00"
        '
        'pnlHist_per_hour11
        '
        Me.pnlHist_per_hour11.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_c2_11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_machine_eff11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_r_time11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_number_of_stop11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_c_time11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_s_time11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_cycles11)
        Me.pnlHist_per_hour11.Controls.Add(Me.lblHist_per_hour_hour11)
        Me.pnlHist_per_hour11.Location = New System.Drawing.Point(166, 359)
        Me.pnlHist_per_hour11.Name = "pnlHist_per_hour11"
        Me.pnlHist_per_hour11.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour11.TabIndex = 86
        '
        'lblHist_per_hour_c2_11
        '
        Me.lblHist_per_hour_c2_11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_11.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_11.Name = "lblHist_per_hour_c2_11"
        Me.lblHist_per_hour_c2_11.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_11.TabIndex = 21
        Me.lblHist_per_hour_c2_11.Text = "0"
        '
        'lblHist_per_hour_machine_eff11
        '
        Me.lblHist_per_hour_machine_eff11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff11.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff11.Name = "lblHist_per_hour_machine_eff11"
        Me.lblHist_per_hour_machine_eff11.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff11.TabIndex = 15
        Me.lblHist_per_hour_machine_eff11.Text = "55,55"
        '
        'lblHist_per_hour_r_time11
        '
        Me.lblHist_per_hour_r_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time11.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time11.Name = "lblHist_per_hour_r_time11"
        Me.lblHist_per_hour_r_time11.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time11.TabIndex = 14
        Me.lblHist_per_hour_r_time11.Text = "500000"
        Me.lblHist_per_hour_r_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop11
        '
        Me.lblHist_per_hour_number_of_stop11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop11.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop11.Name = "lblHist_per_hour_number_of_stop11"
        Me.lblHist_per_hour_number_of_stop11.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop11.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop11.Text = "1000"
        '
        'lblHist_per_hour_c_time11
        '
        Me.lblHist_per_hour_c_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time11.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time11.Name = "lblHist_per_hour_c_time11"
        Me.lblHist_per_hour_c_time11.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time11.TabIndex = 12
        Me.lblHist_per_hour_c_time11.Text = "10,10"
        Me.lblHist_per_hour_c_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time11
        '
        Me.lblHist_per_hour_s_time11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time11.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time11.Name = "lblHist_per_hour_s_time11"
        Me.lblHist_per_hour_s_time11.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time11.TabIndex = 11
        Me.lblHist_per_hour_s_time11.Text = "500000"
        Me.lblHist_per_hour_s_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles11
        '
        Me.lblHist_per_hour_cycles11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles11.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles11.Name = "lblHist_per_hour_cycles11"
        Me.lblHist_per_hour_cycles11.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles11.TabIndex = 5
        Me.lblHist_per_hour_cycles11.Text = "20000"
        Me.lblHist_per_hour_cycles11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour11
        '
        Me.lblHist_per_hour_hour11.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour11.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour11.Name = "lblHist_per_hour_hour11"
        Me.lblHist_per_hour_hour11.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour11.TabIndex = 2
        Me.lblHist_per_hour_hour11.Text = "00"
        '
        'pnlHist_per_hour10
        '
        Me.pnlHist_per_hour10.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_c2_10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_machine_eff10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_r_time10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_number_of_stop10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_c_time10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_s_time10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_cycles10)
        Me.pnlHist_per_hour10.Controls.Add(Me.lblHist_per_hour_hour10)
        Me.pnlHist_per_hour10.Location = New System.Drawing.Point(166, 330)
        Me.pnlHist_per_hour10.Name = "pnlHist_per_hour10"
        Me.pnlHist_per_hour10.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour10.TabIndex = 85
        '
        'lblHist_per_hour_c2_10
        '
        Me.lblHist_per_hour_c2_10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_10.Location = New System.Drawing.Point(714, 3)
        Me.lblHist_per_hour_c2_10.Name = "lblHist_per_hour_c2_10"
        Me.lblHist_per_hour_c2_10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_10.TabIndex = 34
        Me.lblHist_per_hour_c2_10.Text = "0"
        '
        'lblHist_per_hour_machine_eff10
        '
        Me.lblHist_per_hour_machine_eff10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff10.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff10.Name = "lblHist_per_hour_machine_eff10"
        Me.lblHist_per_hour_machine_eff10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff10.TabIndex = 15
        Me.lblHist_per_hour_machine_eff10.Text = "55,55"
        '
        'lblHist_per_hour_r_time10
        '
        Me.lblHist_per_hour_r_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time10.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time10.Name = "lblHist_per_hour_r_time10"
        Me.lblHist_per_hour_r_time10.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time10.TabIndex = 14
        Me.lblHist_per_hour_r_time10.Text = "500000"
        Me.lblHist_per_hour_r_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop10
        '
        Me.lblHist_per_hour_number_of_stop10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop10.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop10.Name = "lblHist_per_hour_number_of_stop10"
        Me.lblHist_per_hour_number_of_stop10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop10.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop10.Text = "1000"
        '
        'lblHist_per_hour_c_time10
        '
        Me.lblHist_per_hour_c_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time10.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time10.Name = "lblHist_per_hour_c_time10"
        Me.lblHist_per_hour_c_time10.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time10.TabIndex = 12
        Me.lblHist_per_hour_c_time10.Text = "10,10"
        Me.lblHist_per_hour_c_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time10
        '
        Me.lblHist_per_hour_s_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time10.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time10.Name = "lblHist_per_hour_s_time10"
        Me.lblHist_per_hour_s_time10.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time10.TabIndex = 11
        Me.lblHist_per_hour_s_time10.Text = "500000"
        Me.lblHist_per_hour_s_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles10
        '
        Me.lblHist_per_hour_cycles10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles10.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles10.Name = "lblHist_per_hour_cycles10"
        Me.lblHist_per_hour_cycles10.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles10.TabIndex = 5
        Me.lblHist_per_hour_cycles10.Text = "20000"
        Me.lblHist_per_hour_cycles10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour10
        '
        Me.lblHist_per_hour_hour10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour10.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour10.Name = "lblHist_per_hour_hour10"
        Me.lblHist_per_hour_hour10.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour10.TabIndex = 2
        Me.lblHist_per_hour_hour10.Text = "00"
        '
        'pnlHist_per_hour9
        '
        Me.pnlHist_per_hour9.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_c2_9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_machine_eff9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_r_time9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_number_of_stop9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_c_time9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_s_time9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_cycles9)
        Me.pnlHist_per_hour9.Controls.Add(Me.lblHist_per_hour_hour9)
        Me.pnlHist_per_hour9.Location = New System.Drawing.Point(166, 301)
        Me.pnlHist_per_hour9.Name = "pnlHist_per_hour9"
        Me.pnlHist_per_hour9.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour9.TabIndex = 84
        '
        'lblHist_per_hour_c2_9
        '
        Me.lblHist_per_hour_c2_9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_9.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_9.Name = "lblHist_per_hour_c2_9"
        Me.lblHist_per_hour_c2_9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_9.TabIndex = 33
        Me.lblHist_per_hour_c2_9.Text = "0"
        '
        'lblHist_per_hour_machine_eff9
        '
        Me.lblHist_per_hour_machine_eff9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff9.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff9.Name = "lblHist_per_hour_machine_eff9"
        Me.lblHist_per_hour_machine_eff9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff9.TabIndex = 15
        Me.lblHist_per_hour_machine_eff9.Text = "55,55"
        '
        'lblHist_per_hour_r_time9
        '
        Me.lblHist_per_hour_r_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time9.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time9.Name = "lblHist_per_hour_r_time9"
        Me.lblHist_per_hour_r_time9.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time9.TabIndex = 14
        Me.lblHist_per_hour_r_time9.Text = "500000"
        Me.lblHist_per_hour_r_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop9
        '
        Me.lblHist_per_hour_number_of_stop9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop9.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop9.Name = "lblHist_per_hour_number_of_stop9"
        Me.lblHist_per_hour_number_of_stop9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop9.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop9.Text = "1000"
        '
        'lblHist_per_hour_c_time9
        '
        Me.lblHist_per_hour_c_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time9.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time9.Name = "lblHist_per_hour_c_time9"
        Me.lblHist_per_hour_c_time9.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time9.TabIndex = 12
        Me.lblHist_per_hour_c_time9.Text = "10,10"
        Me.lblHist_per_hour_c_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time9
        '
        Me.lblHist_per_hour_s_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time9.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time9.Name = "lblHist_per_hour_s_time9"
        Me.lblHist_per_hour_s_time9.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time9.TabIndex = 11
        Me.lblHist_per_hour_s_time9.Text = "500000"
        Me.lblHist_per_hour_s_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles9
        '
        Me.lblHist_per_hour_cycles9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles9.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles9.Name = "lblHist_per_hour_cycles9"
        Me.lblHist_per_hour_cycles9.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles9.TabIndex = 5
        Me.lblHist_per_hour_cycles9.Text = "20000"
        Me.lblHist_per_hour_cycles9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour9
        '
        Me.lblHist_per_hour_hour9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour9.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour9.Name = "lblHist_per_hour_hour9"
        Me.lblHist_per_hour_hour9.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour9.TabIndex = 2
        Me.lblHist_per_hour_hour9.Text = "00"
        '
        'pnlHist_per_hour8
        '
        Me.pnlHist_per_hour8.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_c2_8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_machine_eff8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_r_time8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_number_of_stop8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_c_time8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_s_time8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_cycles8)
        Me.pnlHist_per_hour8.Controls.Add(Me.lblHist_per_hour_hour8)
        Me.pnlHist_per_hour8.Location = New System.Drawing.Point(166, 272)
        Me.pnlHist_per_hour8.Name = "pnlHist_per_hour8"
        Me.pnlHist_per_hour8.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour8.TabIndex = 83
        '
        'lblHist_per_hour_c2_8
        '
        Me.lblHist_per_hour_c2_8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_8.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_8.Name = "lblHist_per_hour_c2_8"
        Me.lblHist_per_hour_c2_8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_8.TabIndex = 35
        Me.lblHist_per_hour_c2_8.Text = "0"
        '
        'lblHist_per_hour_machine_eff8
        '
        Me.lblHist_per_hour_machine_eff8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff8.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff8.Name = "lblHist_per_hour_machine_eff8"
        Me.lblHist_per_hour_machine_eff8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff8.TabIndex = 15
        Me.lblHist_per_hour_machine_eff8.Text = "55,55"
        '
        'lblHist_per_hour_r_time8
        '
        Me.lblHist_per_hour_r_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time8.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time8.Name = "lblHist_per_hour_r_time8"
        Me.lblHist_per_hour_r_time8.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time8.TabIndex = 14
        Me.lblHist_per_hour_r_time8.Text = "500000"
        Me.lblHist_per_hour_r_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop8
        '
        Me.lblHist_per_hour_number_of_stop8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop8.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop8.Name = "lblHist_per_hour_number_of_stop8"
        Me.lblHist_per_hour_number_of_stop8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop8.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop8.Text = "1000"
        '
        'lblHist_per_hour_c_time8
        '
        Me.lblHist_per_hour_c_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time8.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time8.Name = "lblHist_per_hour_c_time8"
        Me.lblHist_per_hour_c_time8.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time8.TabIndex = 12
        Me.lblHist_per_hour_c_time8.Text = "10,10"
        Me.lblHist_per_hour_c_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time8
        '
        Me.lblHist_per_hour_s_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time8.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time8.Name = "lblHist_per_hour_s_time8"
        Me.lblHist_per_hour_s_time8.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time8.TabIndex = 11
        Me.lblHist_per_hour_s_time8.Text = "500000"
        Me.lblHist_per_hour_s_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles8
        '
        Me.lblHist_per_hour_cycles8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles8.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles8.Name = "lblHist_per_hour_cycles8"
        Me.lblHist_per_hour_cycles8.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles8.TabIndex = 5
        Me.lblHist_per_hour_cycles8.Text = "20000"
        Me.lblHist_per_hour_cycles8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour8
        '
        Me.lblHist_per_hour_hour8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour8.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour8.Name = "lblHist_per_hour_hour8"
        Me.lblHist_per_hour_hour8.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour8.TabIndex = 2
        Me.lblHist_per_hour_hour8.Text = "00"
        '
        'pnlHist_per_hour7
        '
        Me.pnlHist_per_hour7.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_c2_7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_machine_eff7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_r_time7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_number_of_stop7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_c_time7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_s_time7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_cycles7)
        Me.pnlHist_per_hour7.Controls.Add(Me.lblHist_per_hour_hour7)
        Me.pnlHist_per_hour7.Location = New System.Drawing.Point(166, 243)
        Me.pnlHist_per_hour7.Name = "pnlHist_per_hour7"
        Me.pnlHist_per_hour7.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour7.TabIndex = 82
        '
        'lblHist_per_hour_c2_7
        '
        Me.lblHist_per_hour_c2_7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_7.Location = New System.Drawing.Point(714, 3)
        Me.lblHist_per_hour_c2_7.Name = "lblHist_per_hour_c2_7"
        Me.lblHist_per_hour_c2_7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_7.TabIndex = 37
        Me.lblHist_per_hour_c2_7.Text = "0"
        '
        'lblHist_per_hour_machine_eff7
        '
        Me.lblHist_per_hour_machine_eff7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff7.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff7.Name = "lblHist_per_hour_machine_eff7"
        Me.lblHist_per_hour_machine_eff7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff7.TabIndex = 15
        Me.lblHist_per_hour_machine_eff7.Text = "55,55"
        '
        'lblHist_per_hour_r_time7
        '
        Me.lblHist_per_hour_r_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time7.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time7.Name = "lblHist_per_hour_r_time7"
        Me.lblHist_per_hour_r_time7.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time7.TabIndex = 14
        Me.lblHist_per_hour_r_time7.Text = "500000"
        Me.lblHist_per_hour_r_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop7
        '
        Me.lblHist_per_hour_number_of_stop7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop7.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop7.Name = "lblHist_per_hour_number_of_stop7"
        Me.lblHist_per_hour_number_of_stop7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop7.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop7.Text = "1000"
        '
        'lblHist_per_hour_c_time7
        '
        Me.lblHist_per_hour_c_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time7.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time7.Name = "lblHist_per_hour_c_time7"
        Me.lblHist_per_hour_c_time7.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time7.TabIndex = 12
        Me.lblHist_per_hour_c_time7.Text = "10,10"
        Me.lblHist_per_hour_c_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time7
        '
        Me.lblHist_per_hour_s_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time7.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time7.Name = "lblHist_per_hour_s_time7"
        Me.lblHist_per_hour_s_time7.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time7.TabIndex = 11
        Me.lblHist_per_hour_s_time7.Text = "500000"
        Me.lblHist_per_hour_s_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles7
        '
        Me.lblHist_per_hour_cycles7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles7.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles7.Name = "lblHist_per_hour_cycles7"
        Me.lblHist_per_hour_cycles7.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles7.TabIndex = 5
        Me.lblHist_per_hour_cycles7.Text = "20000"
        Me.lblHist_per_hour_cycles7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour7
        '
        Me.lblHist_per_hour_hour7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour7.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour7.Name = "lblHist_per_hour_hour7"
        Me.lblHist_per_hour_hour7.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour7.TabIndex = 2
        Me.lblHist_per_hour_hour7.Text = "00"
        '
        'pnlHist_per_hour6
        '
        Me.pnlHist_per_hour6.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_c2_6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_machine_eff6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_r_time6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_number_of_stop6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_c_time6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_s_time6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_cycles6)
        Me.pnlHist_per_hour6.Controls.Add(Me.lblHist_per_hour_hour6)
        Me.pnlHist_per_hour6.Location = New System.Drawing.Point(166, 214)
        Me.pnlHist_per_hour6.Name = "pnlHist_per_hour6"
        Me.pnlHist_per_hour6.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour6.TabIndex = 81
        '
        'lblHist_per_hour_c2_6
        '
        Me.lblHist_per_hour_c2_6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_6.Location = New System.Drawing.Point(714, 3)
        Me.lblHist_per_hour_c2_6.Name = "lblHist_per_hour_c2_6"
        Me.lblHist_per_hour_c2_6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_6.TabIndex = 36
        Me.lblHist_per_hour_c2_6.Text = "0"
        '
        'lblHist_per_hour_machine_eff6
        '
        Me.lblHist_per_hour_machine_eff6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff6.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff6.Name = "lblHist_per_hour_machine_eff6"
        Me.lblHist_per_hour_machine_eff6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff6.TabIndex = 15
        Me.lblHist_per_hour_machine_eff6.Text = "55,55"
        '
        'lblHist_per_hour_r_time6
        '
        Me.lblHist_per_hour_r_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time6.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time6.Name = "lblHist_per_hour_r_time6"
        Me.lblHist_per_hour_r_time6.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time6.TabIndex = 14
        Me.lblHist_per_hour_r_time6.Text = "500000"
        Me.lblHist_per_hour_r_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop6
        '
        Me.lblHist_per_hour_number_of_stop6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop6.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop6.Name = "lblHist_per_hour_number_of_stop6"
        Me.lblHist_per_hour_number_of_stop6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop6.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop6.Text = "1000"
        '
        'lblHist_per_hour_c_time6
        '
        Me.lblHist_per_hour_c_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time6.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time6.Name = "lblHist_per_hour_c_time6"
        Me.lblHist_per_hour_c_time6.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time6.TabIndex = 12
        Me.lblHist_per_hour_c_time6.Text = "10,10"
        Me.lblHist_per_hour_c_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time6
        '
        Me.lblHist_per_hour_s_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time6.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time6.Name = "lblHist_per_hour_s_time6"
        Me.lblHist_per_hour_s_time6.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time6.TabIndex = 11
        Me.lblHist_per_hour_s_time6.Text = "500000"
        Me.lblHist_per_hour_s_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles6
        '
        Me.lblHist_per_hour_cycles6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles6.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles6.Name = "lblHist_per_hour_cycles6"
        Me.lblHist_per_hour_cycles6.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles6.TabIndex = 5
        Me.lblHist_per_hour_cycles6.Text = "20000"
        Me.lblHist_per_hour_cycles6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour6
        '
        Me.lblHist_per_hour_hour6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour6.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour6.Name = "lblHist_per_hour_hour6"
        Me.lblHist_per_hour_hour6.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour6.TabIndex = 2
        Me.lblHist_per_hour_hour6.Text = "00"
        '
        'pnlHist_per_hour5
        '
        Me.pnlHist_per_hour5.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_c2_5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_machine_eff5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_r_time5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_number_of_stop5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_c_time5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_s_time5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_cycles5)
        Me.pnlHist_per_hour5.Controls.Add(Me.lblHist_per_hour_hour5)
        Me.pnlHist_per_hour5.Location = New System.Drawing.Point(166, 185)
        Me.pnlHist_per_hour5.Name = "pnlHist_per_hour5"
        Me.pnlHist_per_hour5.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour5.TabIndex = 80
        '
        'lblHist_per_hour_c2_5
        '
        Me.lblHist_per_hour_c2_5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_5.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_5.Name = "lblHist_per_hour_c2_5"
        Me.lblHist_per_hour_c2_5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_5.TabIndex = 29
        Me.lblHist_per_hour_c2_5.Text = "0"
        '
        'lblHist_per_hour_machine_eff5
        '
        Me.lblHist_per_hour_machine_eff5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff5.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff5.Name = "lblHist_per_hour_machine_eff5"
        Me.lblHist_per_hour_machine_eff5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff5.TabIndex = 15
        Me.lblHist_per_hour_machine_eff5.Text = "55,55"
        '
        'lblHist_per_hour_r_time5
        '
        Me.lblHist_per_hour_r_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time5.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time5.Name = "lblHist_per_hour_r_time5"
        Me.lblHist_per_hour_r_time5.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time5.TabIndex = 14
        Me.lblHist_per_hour_r_time5.Text = "500000"
        Me.lblHist_per_hour_r_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop5
        '
        Me.lblHist_per_hour_number_of_stop5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop5.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop5.Name = "lblHist_per_hour_number_of_stop5"
        Me.lblHist_per_hour_number_of_stop5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop5.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop5.Text = "1000"
        '
        'lblHist_per_hour_c_time5
        '
        Me.lblHist_per_hour_c_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time5.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time5.Name = "lblHist_per_hour_c_time5"
        Me.lblHist_per_hour_c_time5.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time5.TabIndex = 12
        Me.lblHist_per_hour_c_time5.Text = "10,10"
        Me.lblHist_per_hour_c_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time5
        '
        Me.lblHist_per_hour_s_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time5.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time5.Name = "lblHist_per_hour_s_time5"
        Me.lblHist_per_hour_s_time5.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time5.TabIndex = 11
        Me.lblHist_per_hour_s_time5.Text = "500000"
        Me.lblHist_per_hour_s_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles5
        '
        Me.lblHist_per_hour_cycles5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles5.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles5.Name = "lblHist_per_hour_cycles5"
        Me.lblHist_per_hour_cycles5.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles5.TabIndex = 5
        Me.lblHist_per_hour_cycles5.Text = "20000"
        Me.lblHist_per_hour_cycles5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour5
        '
        Me.lblHist_per_hour_hour5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour5.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour5.Name = "lblHist_per_hour_hour5"
        Me.lblHist_per_hour_hour5.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour5.TabIndex = 2
        Me.lblHist_per_hour_hour5.Text = "00"
        '
        'pnlHist_per_hour4
        '
        Me.pnlHist_per_hour4.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_c2_4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_machine_eff4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_r_time4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_number_of_stop4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_c_time4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_s_time4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_cycles4)
        Me.pnlHist_per_hour4.Controls.Add(Me.lblHist_per_hour_hour4)
        Me.pnlHist_per_hour4.Location = New System.Drawing.Point(166, 156)
        Me.pnlHist_per_hour4.Name = "pnlHist_per_hour4"
        Me.pnlHist_per_hour4.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour4.TabIndex = 79
        '
        'lblHist_per_hour_c2_4
        '
        Me.lblHist_per_hour_c2_4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_4.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_4.Name = "lblHist_per_hour_c2_4"
        Me.lblHist_per_hour_c2_4.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_4.TabIndex = 28
        Me.lblHist_per_hour_c2_4.Text = "0"
        '
        'lblHist_per_hour_machine_eff4
        '
        Me.lblHist_per_hour_machine_eff4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff4.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff4.Name = "lblHist_per_hour_machine_eff4"
        Me.lblHist_per_hour_machine_eff4.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff4.TabIndex = 15
        Me.lblHist_per_hour_machine_eff4.Text = "55,55"
        '
        'lblHist_per_hour_r_time4
        '
        Me.lblHist_per_hour_r_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time4.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time4.Name = "lblHist_per_hour_r_time4"
        Me.lblHist_per_hour_r_time4.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time4.TabIndex = 14
        Me.lblHist_per_hour_r_time4.Text = "500000"
        Me.lblHist_per_hour_r_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop4
        '
        Me.lblHist_per_hour_number_of_stop4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop4.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop4.Name = "lblHist_per_hour_number_of_stop4"
        Me.lblHist_per_hour_number_of_stop4.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop4.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop4.Text = "1000"
        '
        'lblHist_per_hour_c_time4
        '
        Me.lblHist_per_hour_c_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time4.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time4.Name = "lblHist_per_hour_c_time4"
        Me.lblHist_per_hour_c_time4.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time4.TabIndex = 12
        Me.lblHist_per_hour_c_time4.Text = "10,10"
        Me.lblHist_per_hour_c_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time4
        '
        Me.lblHist_per_hour_s_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time4.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time4.Name = "lblHist_per_hour_s_time4"
        Me.lblHist_per_hour_s_time4.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time4.TabIndex = 11
        Me.lblHist_per_hour_s_time4.Text = "500000"
        Me.lblHist_per_hour_s_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles4
        '
        Me.lblHist_per_hour_cycles4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles4.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles4.Name = "lblHist_per_hour_cycles4"
        Me.lblHist_per_hour_cycles4.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles4.TabIndex = 5
        Me.lblHist_per_hour_cycles4.Text = "20000"
        Me.lblHist_per_hour_cycles4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour4
        '
        Me.lblHist_per_hour_hour4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour4.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour4.Name = "lblHist_per_hour_hour4"
        Me.lblHist_per_hour_hour4.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour4.TabIndex = 2
        Me.lblHist_per_hour_hour4.Text = "00"
        '
        'pnlHist_per_hour3
        '
        Me.pnlHist_per_hour3.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_c2_3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_machine_eff3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_r_time3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_number_of_stop3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_c_time3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_s_time3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_cycles3)
        Me.pnlHist_per_hour3.Controls.Add(Me.lblHist_per_hour_hour3)
        Me.pnlHist_per_hour3.Location = New System.Drawing.Point(166, 127)
        Me.pnlHist_per_hour3.Name = "pnlHist_per_hour3"
        Me.pnlHist_per_hour3.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour3.TabIndex = 78
        '
        'lblHist_per_hour_c2_3
        '
        Me.lblHist_per_hour_c2_3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_3.Location = New System.Drawing.Point(714, 4)
        Me.lblHist_per_hour_c2_3.Name = "lblHist_per_hour_c2_3"
        Me.lblHist_per_hour_c2_3.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_3.TabIndex = 30
        Me.lblHist_per_hour_c2_3.Text = "0"
        '
        'lblHist_per_hour_machine_eff3
        '
        Me.lblHist_per_hour_machine_eff3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff3.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff3.Name = "lblHist_per_hour_machine_eff3"
        Me.lblHist_per_hour_machine_eff3.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff3.TabIndex = 15
        Me.lblHist_per_hour_machine_eff3.Text = "55,55"
        '
        'lblHist_per_hour_r_time3
        '
        Me.lblHist_per_hour_r_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time3.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time3.Name = "lblHist_per_hour_r_time3"
        Me.lblHist_per_hour_r_time3.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time3.TabIndex = 14
        Me.lblHist_per_hour_r_time3.Text = "500000"
        Me.lblHist_per_hour_r_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop3
        '
        Me.lblHist_per_hour_number_of_stop3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop3.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop3.Name = "lblHist_per_hour_number_of_stop3"
        Me.lblHist_per_hour_number_of_stop3.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop3.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop3.Text = "1000"
        '
        'lblHist_per_hour_c_time3
        '
        Me.lblHist_per_hour_c_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time3.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time3.Name = "lblHist_per_hour_c_time3"
        Me.lblHist_per_hour_c_time3.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time3.TabIndex = 12
        Me.lblHist_per_hour_c_time3.Text = "10,10"
        Me.lblHist_per_hour_c_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time3
        '
        Me.lblHist_per_hour_s_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time3.Location = New System.Drawing.Point(297, 4)
        Me.lblHist_per_hour_s_time3.Name = "lblHist_per_hour_s_time3"
        Me.lblHist_per_hour_s_time3.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_hour_s_time3.TabIndex = 11
        Me.lblHist_per_hour_s_time3.Text = "500000"
        Me.lblHist_per_hour_s_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_cycles3
        '
        Me.lblHist_per_hour_cycles3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_cycles3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_cycles3.Location = New System.Drawing.Point(88, 4)
        Me.lblHist_per_hour_cycles3.Name = "lblHist_per_hour_cycles3"
        Me.lblHist_per_hour_cycles3.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_hour_cycles3.TabIndex = 5
        Me.lblHist_per_hour_cycles3.Text = "20000"
        Me.lblHist_per_hour_cycles3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_hour3
        '
        Me.lblHist_per_hour_hour3.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_hour3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_hour3.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_hour_hour3.Name = "lblHist_per_hour_hour3"
        Me.lblHist_per_hour_hour3.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_hour_hour3.TabIndex = 2
        Me.lblHist_per_hour_hour3.Text = "00"
        '
        'pnlHist_per_hour2
        '
        Me.pnlHist_per_hour2.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_c2_2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_machine_eff2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_r_time2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_number_of_stop2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_c_time2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_s_time2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_cycles2)
        Me.pnlHist_per_hour2.Controls.Add(Me.lblHist_per_hour_hour2)
        Me.pnlHist_per_hour2.Location = New System.Drawing.Point(166, 98)
        Me.pnlHist_per_hour2.Name = "pnlHist_per_hour2"
        Me.pnlHist_per_hour2.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_hour2.TabIndex = 77
        '
        'lblHist_per_hour_c2_2
        '
        Me.lblHist_per_hour_c2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c2_2.Location = New System.Drawing.Point(714, 5)
        Me.lblHist_per_hour_c2_2.Name = "lblHist_per_hour_c2_2"
        Me.lblHist_per_hour_c2_2.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_c2_2.TabIndex = 32
        Me.lblHist_per_hour_c2_2.Text = "0"
        '
        'lblHist_per_hour_machine_eff2
        '
        Me.lblHist_per_hour_machine_eff2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_machine_eff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_machine_eff2.Location = New System.Drawing.Point(463, 3)
        Me.lblHist_per_hour_machine_eff2.Name = "lblHist_per_hour_machine_eff2"
        Me.lblHist_per_hour_machine_eff2.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_machine_eff2.TabIndex = 15
        Me.lblHist_per_hour_machine_eff2.Text = "55,55"
        '
        'lblHist_per_hour_r_time2
        '
        Me.lblHist_per_hour_r_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_r_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_r_time2.Location = New System.Drawing.Point(188, 3)
        Me.lblHist_per_hour_r_time2.Name = "lblHist_per_hour_r_time2"
        Me.lblHist_per_hour_r_time2.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_hour_r_time2.TabIndex = 14
        Me.lblHist_per_hour_r_time2.Text = "500000"
        Me.lblHist_per_hour_r_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_number_of_stop2
        '
        Me.lblHist_per_hour_number_of_stop2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_number_of_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_number_of_stop2.Location = New System.Drawing.Point(575, 4)
        Me.lblHist_per_hour_number_of_stop2.Name = "lblHist_per_hour_number_of_stop2"
        Me.lblHist_per_hour_number_of_stop2.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_hour_number_of_stop2.TabIndex = 13
        Me.lblHist_per_hour_number_of_stop2.Text = "1000"
        '
        'lblHist_per_hour_c_time2
        '
        Me.lblHist_per_hour_c_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_c_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_c_time2.Location = New System.Drawing.Point(380, 4)
        Me.lblHist_per_hour_c_time2.Name = "lblHist_per_hour_c_time2"
        Me.lblHist_per_hour_c_time2.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_hour_c_time2.TabIndex = 12
        Me.lblHist_per_hour_c_time2.Text = "10,10"
        Me.lblHist_per_hour_c_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_hour_s_time2
        '
        Me.lblHist_per_hour_s_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_hour_s_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_hour_s_time2.Location = New System.Drawing.Point(297, 4)
    End Sub
End Class
