Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblHist_per_day_cycle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle4.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle4.Name = "lblHist_per_day_cycle4"
        Me.lblHist_per_day_cycle4.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle4.TabIndex = 5
        Me.lblHist_per_day_cycle4.Text = "20000"
        Me.lblHist_per_day_cycle4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date4
        '
        Me.lblHist_per_day_date4.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date4.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date4.Name = "lblHist_per_day_date4"
        Me.lblHist_per_day_date4.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date4.TabIndex = 2
        Me.lblHist_per_day_date4.Text = "2007-01-01"
        '
        'pnlHist_per_day5
        '
        Me.pnlHist_per_day5.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_c2_5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_cal_h5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_machine_eff5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_r_time5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_nu_stop5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_ctime5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_s_time5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_mk5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_cycle5)
        Me.pnlHist_per_day5.Controls.Add(Me.lblHist_per_day_date5)
        Me.pnlHist_per_day5.Location = New System.Drawing.Point(166, 185)
        Me.pnlHist_per_day5.Name = "pnlHist_per_day5"
        Me.pnlHist_per_day5.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day5.TabIndex = 80
        '
        'lblHist_per_day_c2_5
        '
        Me.lblHist_per_day_c2_5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_5.Location = New System.Drawing.Point(753, 3)
        Me.lblHist_per_day_c2_5.Name = "lblHist_per_day_c2_5"
        Me.lblHist_per_day_c2_5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_5.TabIndex = 17
        Me.lblHist_per_day_c2_5.Text = "0"
        '
        'lblHist_per_day_cal_h5
        '
        Me.lblHist_per_day_cal_h5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h5.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h5.Name = "lblHist_per_day_cal_h5"
        Me.lblHist_per_day_cal_h5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h5.TabIndex = 16
        Me.lblHist_per_day_cal_h5.Text = "0"
        '
        'lblHist_per_day_machine_eff5
        '
        Me.lblHist_per_day_machine_eff5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff5.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff5.Name = "lblHist_per_day_machine_eff5"
        Me.lblHist_per_day_machine_eff5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff5.TabIndex = 15
        Me.lblHist_per_day_machine_eff5.Text = "55,55"
        '
        'lblHist_per_day_r_time5
        '
        Me.lblHist_per_day_r_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time5.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time5.Name = "lblHist_per_day_r_time5"
        Me.lblHist_per_day_r_time5.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time5.TabIndex = 14
        Me.lblHist_per_day_r_time5.Text = "500000"
        Me.lblHist_per_day_r_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop5
        '
        Me.lblHist_per_day_nu_stop5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop5.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop5.Name = "lblHist_per_day_nu_stop5"
        Me.lblHist_per_day_nu_stop5.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop5.TabIndex = 13
        Me.lblHist_per_day_nu_stop5.Text = "1000"
        '
        'lblHist_per_day_ctime5
        '
        Me.lblHist_per_day_ctime5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime5.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime5.Name = "lblHist_per_day_ctime5"
        Me.lblHist_per_day_ctime5.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime5.TabIndex = 12
        Me.lblHist_per_day_ctime5.Text = "10,10"
        '
        'lblHist_per_day_s_time5
        '
        Me.lblHist_per_day_s_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time5.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time5.Name = "lblHist_per_day_s_time5"
        Me.lblHist_per_day_s_time5.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time5.TabIndex = 11
        Me.lblHist_per_day_s_time5.Text = "500000"
        Me.lblHist_per_day_s_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk5
        '
        Me.lblHist_per_day_mk5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk5.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk5.Name = "lblHist_per_day_mk5"
        Me.lblHist_per_day_mk5.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk5.TabIndex = 8
        Me.lblHist_per_day_mk5.Text = "55,55"
        '
        'lblHist_per_day_cycle5
        '
        Me.lblHist_per_day_cycle5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle5.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle5.Name = "lblHist_per_day_cycle5"
        Me.lblHist_per_day_cycle5.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle5.TabIndex = 5
        Me.lblHist_per_day_cycle5.Text = "20000"
        Me.lblHist_per_day_cycle5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date5
        '
        Me.lblHist_per_day_date5.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date5.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date5.Name = "lblHist_per_day_date5"
        Me.lblHist_per_day_date5.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date5.TabIndex = 2
        Me.lblHist_per_day_date5.Text = "2007-01-01"
        '
        'pnlHist_per_day6
        '
        Me.pnlHist_per_day6.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_c2_6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_cal_h6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_machine_eff6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_r_time6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_nu_stop6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_ctime6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_s_time6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_mk6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_cycle6)
        Me.pnlHist_per_day6.Controls.Add(Me.lblHist_per_day_date6)
        Me.pnlHist_per_day6.Location = New System.Drawing.Point(166, 214)
        Me.pnlHist_per_day6.Name = "pnlHist_per_day6"
        Me.pnlHist_per_day6.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day6.TabIndex = 79
        '
        'lblHist_per_day_c2_6
        '
        Me.lblHist_per_day_c2_6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_6.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_6.Name = "lblHist_per_day_c2_6"
        Me.lblHist_per_day_c2_6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_6.TabIndex = 17
        Me.lblHist_per_day_c2_6.Text = "0"
        '
        'lblHist_per_day_cal_h6
        '
        Me.lblHist_per_day_cal_h6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h6.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h6.Name = "lblHist_per_day_cal_h6"
        Me.lblHist_per_day_cal_h6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h6.TabIndex = 16
        Me.lblHist_per_day_cal_h6.Text = "0"
        '
        'lblHist_per_day_machine_eff6
        '
        Me.lblHist_per_day_machine_eff6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff6.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff6.Name = "lblHist_per_day_machine_eff6"
        Me.lblHist_per_day_machine_eff6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff6.TabIndex = 15
        Me.lblHist_per_day_machine_eff6.Text = "55,55"
        '
        'lblHist_per_day_r_time6
        '
        Me.lblHist_per_day_r_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time6.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time6.Name = "lblHist_per_day_r_time6"
        Me.lblHist_per_day_r_time6.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time6.TabIndex = 14
        Me.lblHist_per_day_r_time6.Text = "500000"
        Me.lblHist_per_day_r_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop6
        '
        Me.lblHist_per_day_nu_stop6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop6.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop6.Name = "lblHist_per_day_nu_stop6"
        Me.lblHist_per_day_nu_stop6.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop6.TabIndex = 13
        Me.lblHist_per_day_nu_stop6.Text = "1000"
        '
        'lblHist_per_day_ctime6
        '
        Me.lblHist_per_day_ctime6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime6.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime6.Name = "lblHist_per_day_ctime6"
        Me.lblHist_per_day_ctime6.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime6.TabIndex = 12
        Me.lblHist_per_day_ctime6.Text = "10,10"
        '
        'lblHist_per_day_s_time6
        '
        Me.lblHist_per_day_s_time6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time6.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time6.Name = "lblHist_per_day_s_time6"
        Me.lblHist_per_day_s_time6.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time6.TabIndex = 11
        Me.lblHist_per_day_s_time6.Text = "500000"
        Me.lblHist_per_day_s_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk6
        '
        Me.lblHist_per_day_mk6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk6.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk6.Name = "lblHist_per_day_mk6"
        Me.lblHist_per_day_mk6.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk6.TabIndex = 8
        Me.lblHist_per_day_mk6.Text = "55,55"
        '
        'lblHist_per_day_cycle6
        '
        Me.lblHist_per_day_cycle6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle6.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle6.Name = "lblHist_per_day_cycle6"
        Me.lblHist_per_day_cycle6.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle6.TabIndex = 5
        Me.lblHist_per_day_cycle6.Text = "20000"
        Me.lblHist_per_day_cycle6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date6
        '
        Me.lblHist_per_day_date6.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date6.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date6.Name = "lblHist_per_day_date6"
        Me.lblHist_per_day_date6.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date6.TabIndex = 2
        Me.lblHist_per_day_date6.Text = "2007-01-01"
        '
        'pnlHist_per_day7
        '
        Me.pnlHist_per_day7.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_c2_7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_cal_h7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_machine_eff7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_r_time7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_nu_stop7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_ctime7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_s_time7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_mk7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_cycle7)
        Me.pnlHist_per_day7.Controls.Add(Me.lblHist_per_day_date7)
        Me.pnlHist_per_day7.Location = New System.Drawing.Point(166, 243)
        Me.pnlHist_per_day7.Name = "pnlHist_per_day7"
        Me.pnlHist_per_day7.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day7.TabIndex = 78
        '
        'lblHist_per_day_c2_7
        '
        Me.lblHist_per_day_c2_7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_7.Location = New System.Drawing.Point(753, 3)
        Me.lblHist_per_day_c2_7.Name = "lblHist_per_day_c2_7"
        Me.lblHist_per_day_c2_7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_7.TabIndex = 17
        Me.lblHist_per_day_c2_7.Text = "0"
        '
        'lblHist_per_day_cal_h7
        '
        Me.lblHist_per_day_cal_h7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h7.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h7.Name = "lblHist_per_day_cal_h7"
        Me.lblHist_per_day_cal_h7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h7.TabIndex = 16
        Me.lblHist_per_day_cal_h7.Text = "0"
        '
        'lblHist_per_day_machine_eff7
        '
        Me.lblHist_per_day_machine_eff7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff7.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff7.Name = "lblHist_per_day_machine_eff7"
        Me.lblHist_per_day_machine_eff7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff7.TabIndex = 15
        Me.lblHist_per_day_machine_eff7.Text = "55,55"
        '
        'lblHist_per_day_r_time7
        '
        Me.lblHist_per_day_r_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time7.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time7.Name = "lblHist_per_day_r_time7"
        Me.lblHist_per_day_r_time7.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time7.TabIndex = 14
        Me.lblHist_per_day_r_time7.Text = "500000"
        Me.lblHist_per_day_r_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop7
        '
        Me.lblHist_per_day_nu_stop7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop7.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop7.Name = "lblHist_per_day_nu_stop7"
        Me.lblHist_per_day_nu_stop7.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop7.TabIndex = 13
        Me.lblHist_per_day_nu_stop7.Text = "1000"
        '
        'lblHist_per_day_ctime7
        '
        Me.lblHist_per_day_ctime7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime7.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime7.Name = "lblHist_per_day_ctime7"
        Me.lblHist_per_day_ctime7.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime7.TabIndex = 12
        Me.lblHist_per_day_ctime7.Text = "10,10"
        '
        'lblHist_per_day_s_time7
        '
        Me.lblHist_per_day_s_time7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time7.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time7.Name = "lblHist_per_day_s_time7"
        Me.lblHist_per_day_s_time7.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time7.TabIndex = 11
        Me.lblHist_per_day_s_time7.Text = "500000"
        Me.lblHist_per_day_s_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk7
        '
        Me.lblHist_per_day_mk7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk7.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk7.Name = "lblHist_per_day_mk7"
        Me.lblHist_per_day_mk7.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk7.TabIndex = 8
        Me.lblHist_per_day_mk7.Text = "55,55"
        '
        'lblHist_per_day_cycle7
        '
        Me.lblHist_per_day_cycle7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle7.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle7.Name = "lblHist_per_day_cycle7"
        Me.lblHist_per_day_cycle7.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle7.TabIndex = 5
        Me.lblHist_per_day_cycle7.Text = "20000"
        Me.lblHist_per_day_cycle7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date7
        '
        Me.lblHist_per_day_date7.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date7.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date7.Name = "lblHist_per_day_date7"
        Me.lblHist_per_day_date7.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date7.TabIndex = 2
        Me.lblHist_per_day_date7.Text = "2007-01-01"
        '
        'pnlHist_per_day8
        '
        Me.pnlHist_per_day8.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_c2_8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_cal_h8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_machine_eff8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_r_time8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_nu_stop8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_ctime8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_s_time8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_mk8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_cycle8)
        Me.pnlHist_per_day8.Controls.Add(Me.lblHist_per_day_date8)
        Me.pnlHist_per_day8.Location = New System.Drawing.Point(166, 272)
        Me.pnlHist_per_day8.Name = "pnlHist_per_day8"
        Me.pnlHist_per_day8.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day8.TabIndex = 77
        '
        'lblHist_per_day_c2_8
        '
        Me.lblHist_per_day_c2_8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_8.Location = New System.Drawing.Point(753, 5)
        Me.lblHist_per_day_c2_8.Name = "lblHist_per_day_c2_8"
        Me.lblHist_per_day_c2_8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_8.TabIndex = 17
        Me.lblHist_per_day_c2_8.Text = "0"
        '
        'lblHist_per_day_cal_h8
        '
        Me.lblHist_per_day_cal_h8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h8.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h8.Name = "lblHist_per_day_cal_h8"
        Me.lblHist_per_day_cal_h8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h8.TabIndex = 16
        Me.lblHist_per_day_cal_h8.Text = "0"
        '
        'lblHist_per_day_machine_eff8
        '
        Me.lblHist_per_day_machine_eff8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff8.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff8.Name = "lblHist_per_day_machine_eff8"
        Me.lblHist_per_day_machine_eff8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff8.TabIndex = 15
        Me.lblHist_per_day_machine_eff8.Text = "55,55"
        '
        'lblHist_per_day_r_time8
        '
        Me.lblHist_per_day_r_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time8.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time8.Name = "lblHist_per_day_r_time8"
        Me.lblHist_per_day_r_time8.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time8.TabIndex = 14
        Me.lblHist_per_day_r_time8.Text = "500000"
        Me.lblHist_per_day_r_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop8
        '
        Me.lblHist_per_day_nu_stop8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop8.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop8.Name = "lblHist_per_day_nu_stop8"
        Me.lblHist_per_day_nu_stop8.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop8.TabIndex = 13
        Me.lblHist_per_day_nu_stop8.Text = "1000"
        '
        'lblHist_per_day_ctime8
        '
        Me.lblHist_per_day_ctime8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime8.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime8.Name = "lblHist_per_day_ctime8"
        Me.lblHist_per_day_ctime8.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime8.TabIndex = 12
        Me.lblHist_per_day_ctime8.Text = "10,10"
        '
        'lblHist_per_day_s_time8
        '
        Me.lblHist_per_day_s_time8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time8.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time8.Name = "lblHist_per_day_s_time8"
        Me.lblHist_per_day_s_time8.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time8.TabIndex = 11
        Me.lblHist_per_day_s_time8.Text = "500000"
        Me.lblHist_per_day_s_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk8
        '
        Me.lblHist_per_day_mk8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk8.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk8.Name = "lblHist_per_day_mk8"
        Me.lblHist_per_day_mk8.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk8.TabIndex = 8
        Me.lblHist_per_day_mk8.Text = "55,55"
        '
        'lblHist_per_day_cycle8
        '
        Me.lblHist_per_day_cycle8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle8.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle8.Name = "lblHist_per_day_cycle8"
        Me.lblHist_per_day_cycle8.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle8.TabIndex = 5
        Me.lblHist_per_day_cycle8.Text = "20000"
        Me.lblHist_per_day_cycle8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date8
        '
        Me.lblHist_per_day_date8.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date8.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date8.Name = "lblHist_per_day_date8"
        Me.lblHist_per_day_date8.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date8.TabIndex = 2
        Me.lblHist_per_day_date8.Text = "2007-01-01"
        '
        'pnlHist_per_day10
        '
        Me.pnlHist_per_day10.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_c2_10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_cal_h10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_machine_eff10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_r_time10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_nu_stop10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_ctime10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_s_time10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_mk10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_cycle10)
        Me.pnlHist_per_day10.Controls.Add(Me.lblHist_per_day_date10)
        Me.pnlHist_per_day10.Location = New System.Drawing.Point(166, 330)
        Me.pnlHist_per_day10.Name = "pnlHist_per_day10"
        Me.pnlHist_per_day10.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day10.TabIndex = 76
        '
        'lblHist_per_day_c2_10
        '
        Me.lblHist_per_day_c2_10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_10.Location = New System.Drawing.Point(753, 4)
        Me.lblHist_per_day_c2_10.Name = "lblHist_per_day_c2_10"
        Me.lblHist_per_day_c2_10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_10.TabIndex = 17
        Me.lblHist_per_day_c2_10.Text = "0"
        '
        'lblHist_per_day_cal_h10
        '
        Me.lblHist_per_day_cal_h10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h10.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h10.Name = "lblHist_per_day_cal_h10"
        Me.lblHist_per_day_cal_h10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h10.TabIndex = 16
        Me.lblHist_per_day_cal_h10.Text = "0"
        '
        'lblHist_per_day_machine_eff10
        '
        Me.lblHist_per_day_machine_eff10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff10.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff10.Name = "lblHist_per_day_machine_eff10"
        Me.lblHist_per_day_machine_eff10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff10.TabIndex = 15
        Me.lblHist_per_day_machine_eff10.Text = "55,55"
        '
        'lblHist_per_day_r_time10
        '
        Me.lblHist_per_day_r_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time10.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time10.Name = "lblHist_per_day_r_time10"
        Me.lblHist_per_day_r_time10.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time10.TabIndex = 14
        Me.lblHist_per_day_r_time10.Text = "500000"
        Me.lblHist_per_day_r_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop10
        '
        Me.lblHist_per_day_nu_stop10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop10.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop10.Name = "lblHist_per_day_nu_stop10"
        Me.lblHist_per_day_nu_stop10.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop10.TabIndex = 13
        Me.lblHist_per_day_nu_stop10.Text = "1000"
        '
        'lblHist_per_day_ctime10
        '
        Me.lblHist_per_day_ctime10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime10.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime10.Name = "lblHist_per_day_ctime10"
        Me.lblHist_per_day_ctime10.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime10.TabIndex = 12
        Me.lblHist_per_day_ctime10.Text = "10,10"
        '
        'lblHist_per_day_s_time10
        '
        Me.lblHist_per_day_s_time10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time10.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time10.Name = "lblHist_per_day_s_time10"
        Me.lblHist_per_day_s_time10.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time10.TabIndex = 11
        Me.lblHist_per_day_s_time10.Text = "500000"
        Me.lblHist_per_day_s_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk10
        '
        Me.lblHist_per_day_mk10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk10.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk10.Name = "lblHist_per_day_mk10"
        Me.lblHist_per_day_mk10.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk10.TabIndex = 8
        Me.lblHist_per_day_mk10.Text = "55,55"
        '
        'lblHist_per_day_cycle10
        '
        Me.lblHist_per_day_cycle10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle10.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle10.Name = "lblHist_per_day_cycle10"
        Me.lblHist_per_day_cycle10.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle10.TabIndex = 5
        Me.lblHist_per_day_cycle10.Text = "20000"
        Me.lblHist_per_day_cycle10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date10
        '
        Me.lblHist_per_day_date10.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date10.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date10.Name = "lblHist_per_day_date10"
        Me.lblHist_per_day_date10.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date10.TabIndex = 2
        Me.lblHist_per_day_date10.Text = "2007-01-01"
        '
        'pnlHist_per_day9
        '
        Me.pnlHist_per_day9.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_c2_9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_cal_h9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_machine_eff9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_r_time9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_nu_stop9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_ctime9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_s_time9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_mk9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_cycle9)
        Me.pnlHist_per_day9.Controls.Add(Me.lblHist_per_day_date9)
        Me.pnlHist_per_day9.Location = New System.Drawing.Point(166, 301)
        Me.pnlHist_per_day9.Name = "pnlHist_per_day9"
        Me.pnlHist_per_day9.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day9.TabIndex = 75
        '
        'lblHist_per_day_c2_9
        '
        Me.lblHist_per_day_c2_9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_9.Location = New System.Drawing.Point(753, 5)
        Me.lblHist_per_day_c2_9.Name = "lblHist_per_day_c2_9"
        Me.lblHist_per_day_c2_9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_9.TabIndex = 17
        Me.lblHist_per_day_c2_9.Text = "0"
        '
        'lblHist_per_day_cal_h9
        '
        Me.lblHist_per_day_cal_h9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h9.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h9.Name = "lblHist_per_day_cal_h9"
        Me.lblHist_per_day_cal_h9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h9.TabIndex = 16
        Me.lblHist_per_day_cal_h9.Text = "0"
        '
        'lblHist_per_day_machine_eff9
        '
        Me.lblHist_per_day_machine_eff9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff9.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff9.Name = "lblHist_per_day_machine_eff9"
        Me.lblHist_per_day_machine_eff9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff9.TabIndex = 15
        Me.lblHist_per_day_machine_eff9.Text = "55,55"
        '
        'lblHist_per_day_r_time9
        '
        Me.lblHist_per_day_r_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time9.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time9.Name = "lblHist_per_day_r_time9"
        Me.lblHist_per_day_r_time9.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time9.TabIndex = 14
        Me.lblHist_per_day_r_time9.Text = "500000"
        Me.lblHist_per_day_r_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop9
        '
        Me.lblHist_per_day_nu_stop9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop9.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop9.Name = "lblHist_per_day_nu_stop9"
        Me.lblHist_per_day_nu_stop9.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop9.TabIndex = 13
        Me.lblHist_per_day_nu_stop9.Text = "1000"
        '
        'lblHist_per_day_ctime9
        '
        Me.lblHist_per_day_ctime9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime9.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime9.Name = "lblHist_per_day_ctime9"
        Me.lblHist_per_day_ctime9.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime9.TabIndex = 12
        Me.lblHist_per_day_ctime9.Text = "10,10"
        '
        'lblHist_per_day_s_time9
        '
        Me.lblHist_per_day_s_time9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time9.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time9.Name = "lblHist_per_day_s_time9"
        Me.lblHist_per_day_s_time9.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time9.TabIndex = 11
        Me.lblHist_per_day_s_time9.Text = "500000"
        Me.lblHist_per_day_s_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk9
        '
        Me.lblHist_per_day_mk9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk9.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk9.Name = "lblHist_per_day_mk9"
        Me.lblHist_per_day_mk9.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk9.TabIndex = 8
        Me.lblHist_per_day_mk9.Text = "55,55"
        '
        'lblHist_per_day_cycle9
        '
        Me.lblHist_per_day_cycle9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle9.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle9.Name = "lblHist_per_day_cycle9"
        Me.lblHist_per_day_cycle9.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle9.TabIndex = 5
        Me.lblHist_per_day_cycle9.Text = "20000"
        Me.lblHist_per_day_cycle9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date9
        '
        Me.lblHist_per_day_date9.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date9.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date9.Name = "lblHist_per_day_date9"
        Me.lblHist_per_day_date9.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date9.TabIndex = 2
        Me.lblHist_per_day_date9.Text = "2007-01-01"
        '
        'pnlHist_per_day1
        '
        Me.pnlHist_per_day1.BackColor = System.Drawing.Color.Silver
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_c2_1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_cal_h1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_machine_eff1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_r_time1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_nu_stop1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_ctime1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_s_time1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_mk1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_cycle1)
        Me.pnlHist_per_day1.Controls.Add(Me.lblHist_per_day_date1)
        Me.pnlHist_per_day1.Location = New System.Drawing.Point(166, 71)
        Me.pnlHist_per_day1.Name = "pnlHist_per_day1"
        Me.pnlHist_per_day1.Size = New System.Drawing.Size(800, 23)
        Me.pnlHist_per_day1.TabIndex = 74
        '
        'lblHist_per_day_c2_1
        '
        Me.lblHist_per_day_c2_1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_c2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_c2_1.Location = New System.Drawing.Point(753, 5)
        Me.lblHist_per_day_c2_1.Name = "lblHist_per_day_c2_1"
        Me.lblHist_per_day_c2_1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_c2_1.TabIndex = 17
        Me.lblHist_per_day_c2_1.Text = "0"
        '
        'lblHist_per_day_cal_h1
        '
        Me.lblHist_per_day_cal_h1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cal_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cal_h1.Location = New System.Drawing.Point(564, 3)
        Me.lblHist_per_day_cal_h1.Name = "lblHist_per_day_cal_h1"
        Me.lblHist_per_day_cal_h1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_cal_h1.TabIndex = 16
        Me.lblHist_per_day_cal_h1.Text = "0"
        '
        'lblHist_per_day_machine_eff1
        '
        Me.lblHist_per_day_machine_eff1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_machine_eff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_machine_eff1.Location = New System.Drawing.Point(430, 4)
        Me.lblHist_per_day_machine_eff1.Name = "lblHist_per_day_machine_eff1"
        Me.lblHist_per_day_machine_eff1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_machine_eff1.TabIndex = 15
        Me.lblHist_per_day_machine_eff1.Text = "55,55"
        '
        'lblHist_per_day_r_time1
        '
        Me.lblHist_per_day_r_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_r_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_r_time1.Location = New System.Drawing.Point(163, 3)
        Me.lblHist_per_day_r_time1.Name = "lblHist_per_day_r_time1"
        Me.lblHist_per_day_r_time1.Size = New System.Drawing.Size(58, 15)
        Me.lblHist_per_day_r_time1.TabIndex = 14
        Me.lblHist_per_day_r_time1.Text = "500000"
        Me.lblHist_per_day_r_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop1
        '
        Me.lblHist_per_day_nu_stop1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_nu_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_nu_stop1.Location = New System.Drawing.Point(655, 4)
        Me.lblHist_per_day_nu_stop1.Name = "lblHist_per_day_nu_stop1"
        Me.lblHist_per_day_nu_stop1.Size = New System.Drawing.Size(43, 15)
        Me.lblHist_per_day_nu_stop1.TabIndex = 13
        Me.lblHist_per_day_nu_stop1.Text = "1000"
        '
        'lblHist_per_day_ctime1
        '
        Me.lblHist_per_day_ctime1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_ctime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_ctime1.Location = New System.Drawing.Point(355, 4)
        Me.lblHist_per_day_ctime1.Name = "lblHist_per_day_ctime1"
        Me.lblHist_per_day_ctime1.Size = New System.Drawing.Size(48, 15)
        Me.lblHist_per_day_ctime1.TabIndex = 12
        Me.lblHist_per_day_ctime1.Text = "10,10"
        '
        'lblHist_per_day_s_time1
        '
        Me.lblHist_per_day_s_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_s_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_s_time1.Location = New System.Drawing.Point(257, 4)
        Me.lblHist_per_day_s_time1.Name = "lblHist_per_day_s_time1"
        Me.lblHist_per_day_s_time1.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_s_time1.TabIndex = 11
        Me.lblHist_per_day_s_time1.Text = "500000"
        Me.lblHist_per_day_s_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk1
        '
        Me.lblHist_per_day_mk1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_mk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_mk1.Location = New System.Drawing.Point(492, 4)
        Me.lblHist_per_day_mk1.Name = "lblHist_per_day_mk1"
        Me.lblHist_per_day_mk1.Size = New System.Drawing.Size(55, 15)
        Me.lblHist_per_day_mk1.TabIndex = 8
        Me.lblHist_per_day_mk1.Text = "55,55"
        '
        'lblHist_per_day_cycle1
        '
        Me.lblHist_per_day_cycle1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_cycle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_cycle1.Location = New System.Drawing.Point(73, 4)
        Me.lblHist_per_day_cycle1.Name = "lblHist_per_day_cycle1"
        Me.lblHist_per_day_cycle1.Size = New System.Drawing.Size(56, 15)
        Me.lblHist_per_day_cycle1.TabIndex = 5
        Me.lblHist_per_day_cycle1.Text = "20000"
        Me.lblHist_per_day_cycle1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date1
        '
        Me.lblHist_per_day_date1.BackColor = System.Drawing.Color.Transparent
        Me.lblHist_per_day_date1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_date1.Location = New System.Drawing.Point(3, 4)
        Me.lblHist_per_day_date1.Name = "lblHist_per_day_date1"
        Me.lblHist_per_day_date1.Size = New System.Drawing.Size(79, 15)
        Me.lblHist_per_day_date1.TabIndex = 2
        Me.lblHist_per_day_date1.Text = "2007-01-01"
        '
        'pnlHist_per_day_head
        '
        Me.pnlHist_per_day_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head10)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head9)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head8)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head7)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head5)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head6)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head4)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head3)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head2)
        Me.pnlHist_per_day_head.Controls.Add(Me.lblHist_per_day_head1)
        Me.pnlHist_per_day_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHist_per_day_head.Location = New System.Drawing.Point(166, 41)
        Me.pnlHist_per_day_head.Name = "pnlHist_per_day_head"
        Me.pnlHist_per_day_head.Size = New System.Drawing.Size(800, 25)
        Me.pnlHist_per_day_head.TabIndex = 73
        '
        'lblHist_per_day_head10
        '
        Me.lblHist_per_day_head10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head10.Location = New System.Drawing.Point(752, 2)
        Me.lblHist_per_day_head10.Name = "lblHist_per_day_head10"
        Me.lblHist_per_day_head10.Size = New System.Drawing.Size(41, 19)
        Me.lblHist_per_day_head10.TabIndex = 12
        Me.lblHist_per_day_head10.Text = "C2"
        '
        'lblHist_per_day_head9
        '
        Me.lblHist_per_day_head9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head9.Location = New System.Drawing.Point(616, 1)
        Me.lblHist_per_day_head9.Name = "lblHist_per_day_head9"
        Me.lblHist_per_day_head9.Size = New System.Drawing.Size(133, 19)
        Me.lblHist_per_day_head9.TabIndex = 11
        Me.lblHist_per_day_head9.Text = "Number of Stop"
        '
        'lblHist_per_day_head8
        '
        Me.lblHist_per_day_head8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head8.Location = New System.Drawing.Point(551, 1)
        Me.lblHist_per_day_head8.Name = "lblHist_per_day_head8"
        Me.lblHist_per_day_head8.Size = New System.Drawing.Size(77, 19)
        Me.lblHist_per_day_head8.TabIndex = 10
        Me.lblHist_per_day_head8.Text = "Cal-H"
        '
        'lblHist_per_day_head7
        '
        Me.lblHist_per_day_head7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head7.Location = New System.Drawing.Point(491, 1)
        Me.lblHist_per_day_head7.Name = "lblHist_per_day_head7"
        Me.lblHist_per_day_head7.Size = New System.Drawing.Size(77, 19)
        Me.lblHist_per_day_head7.TabIndex = 9
        Me.lblHist_per_day_head7.Text = "MK%"
        '
        'lblHist_per_day_head5
        '
        Me.lblHist_per_day_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head5.Location = New System.Drawing.Point(345, 1)
        Me.lblHist_per_day_head5.Name = "lblHist_per_day_head5"
        Me.lblHist_per_day_head5.Size = New System.Drawing.Size(78, 19)
        Me.lblHist_per_day_head5.TabIndex = 8
        Me.lblHist_per_day_head5.Text = "C-Time"
        '
        'lblHist_per_day_head6
        '
        Me.lblHist_per_day_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head6.Location = New System.Drawing.Point(429, 1)
        Me.lblHist_per_day_head6.Name = "lblHist_per_day_head6"
        Me.lblHist_per_day_head6.Size = New System.Drawing.Size(42, 19)
        Me.lblHist_per_day_head6.TabIndex = 6
        Me.lblHist_per_day_head6.Text = "M%"
        '
        'lblHist_per_day_head4
        '
        Me.lblHist_per_day_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head4.Location = New System.Drawing.Point(246, 0)
        Me.lblHist_per_day_head4.Name = "lblHist_per_day_head4"
        Me.lblHist_per_day_head4.Size = New System.Drawing.Size(76, 19)
        Me.lblHist_per_day_head4.TabIndex = 5
        Me.lblHist_per_day_head4.Text = "Stoptime"
        Me.lblHist_per_day_head4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_day_head3
        '
        Me.lblHist_per_day_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head3.Location = New System.Drawing.Point(163, 1)
        Me.lblHist_per_day_head3.Name = "lblHist_per_day_head3"
        Me.lblHist_per_day_head3.Size = New System.Drawing.Size(77, 19)
        Me.lblHist_per_day_head3.TabIndex = 4
        Me.lblHist_per_day_head3.Text = "Runtime"
        Me.lblHist_per_day_head3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHist_per_day_head2
        '
        Me.lblHist_per_day_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head2.Location = New System.Drawing.Point(83, 0)
        Me.lblHist_per_day_head2.Name = "lblHist_per_day_head2"
        Me.lblHist_per_day_head2.Size = New System.Drawing.Size(74, 19)
        Me.lblHist_per_day_head2.TabIndex = 3
        Me.lblHist_per_day_head2.Text = "Cykler"
        '
        'lblHist_per_day_head1
        '
        Me.lblHist_per_day_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day_head1.Location = New System.Drawing.Point(4, 1)
        Me.lblHist_per_day_head1.Name = "lblHist_per_day_head1"
        Me.lblHist_per_day_head1.Size = New System.Drawing.Size(105, 19)
        Me.lblHist_per_day_head1.TabIndex = 2
        Me.lblHist_per_day_head1.Text = "Date"
        '
        'gpbHistory_per_day
        '
        Me.gpbHistory_per_day.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHistory_per_day.BackColor = System.Drawing.Color.Transparent
        Me.gpbHistory_per_day.Controls.Add(Me.picHistory_per_day)
        Me.gpbHistory_per_day.Controls.Add(Me.lblHist_per_day)
        Me.gpbHistory_per_day.Location = New System.Drawing.Point(1, 6)
        Me.gpbHistory_per_day.Name = "gpbHistory_per_day"
        Me.gpbHistory_per_day.Size = New System.Drawing.Size(994, 35)
        Me.gpbHistory_per_day.TabIndex = 72
        Me.gpbHistory_per_day.TabStop = False
        '
        'picHistory_per_day
        '
        Me.picHistory_per_day.Image = CType(resources.GetObject("picHistory_per_day.Image"), System.Drawing.Image)
        Me.picHistory_per_day.Location = New System.Drawing.Point(8, 8)
        Me.picHistory_per_day.Name = "picHistory_per_day"
        Me.picHistory_per_day.Size = New System.Drawing.Size(24, 24)
        Me.picHistory_per_day.TabIndex = 1
        Me.picHistory_per_day.TabStop = False
        '
        'lblHist_per_day
        '
        Me.lblHist_per_day.AutoSize = True
        Me.lblHist_per_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHist_per_day.Location = New System.Drawing.Point(34, 10)
        Me.lblHist_per_day.Name = "lblHist_per_day"
        Me.lblHist_per_day.Size = New System.Drawing.Size(129, 20)
        Me.lblHist_per_day.TabIndex = 0
        Me.lblHist_per_day.Text = "History per day"
        '
        'tabpHist_per_hour
        '
        Me.tabpHist_per_hour.Controls.Add(Me.btnHist_hour_scroll_last)
        Me.tabpHist_per_hour.Controls.Add(Me.btnHist_hour_scroll_first)
        Me.tabpHist_per_hour.Controls.Add(Me.btnHist_hour_scroll_down)
        Me.tabpHist_per_hour.Controls.Add(Me.btnHist_hour_scroll_up)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour20)
        Me.tabpHist_per_hour.Controls.Add(Me.pnlHist_per_hour19)
    End Sub

End Class
