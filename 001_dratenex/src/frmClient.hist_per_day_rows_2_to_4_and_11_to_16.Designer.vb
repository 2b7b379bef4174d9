Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'lblHist_per_day_nu_stop16
        '
        lblHist_per_day_nu_stop16.Name = "lblHist_per_day_nu_stop16"
        lblHist_per_day_nu_stop16.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop16.TabIndex = 13
        lblHist_per_day_nu_stop16.Text = "1000"
        '
        'lblHist_per_day_ctime16
        '
        lblHist_per_day_ctime16.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime16.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime16.Name = "lblHist_per_day_ctime16"
        lblHist_per_day_ctime16.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime16.TabIndex = 12
        lblHist_per_day_ctime16.Text = "10,10"
        '
        'lblHist_per_day_s_time16
        '
        lblHist_per_day_s_time16.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time16.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time16.Name = "lblHist_per_day_s_time16"
        lblHist_per_day_s_time16.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time16.TabIndex = 11
        lblHist_per_day_s_time16.Text = "500000"
        lblHist_per_day_s_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk16
        '
        lblHist_per_day_mk16.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk16.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk16.Name = "lblHist_per_day_mk16"
        lblHist_per_day_mk16.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk16.TabIndex = 8
        lblHist_per_day_mk16.Text = "55,55"
        '
        'lblHist_per_day_cycle16
        '
        lblHist_per_day_cycle16.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle16.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle16.Name = "lblHist_per_day_cycle16"
        lblHist_per_day_cycle16.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle16.TabIndex = 5
        lblHist_per_day_cycle16.Text = "20000"
        lblHist_per_day_cycle16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date16
        '
        lblHist_per_day_date16.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date16.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date16.Name = "lblHist_per_day_date16"
        lblHist_per_day_date16.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date16.TabIndex = 2
        lblHist_per_day_date16.Text = "2007-01-01"
        '
        'pnlHist_per_day15
        '
        pnlHist_per_day15.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day15.Controls.Add(lblHist_per_day_c2_15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_cal_h15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_machine_eff15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_r_time15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_nu_stop15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_ctime15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_s_time15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_mk15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_cycle15)
        pnlHist_per_day15.Controls.Add(lblHist_per_day_date15)
        pnlHist_per_day15.Location = New System.Drawing.Point(166, 475)
        pnlHist_per_day15.Name = "pnlHist_per_day15"
        pnlHist_per_day15.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day15.TabIndex = 88
        '
        'lblHist_per_day_c2_15
        '
        lblHist_per_day_c2_15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_15.Location = New System.Drawing.Point(753, 4)
        lblHist_per_day_c2_15.Name = "lblHist_per_day_c2_15"
        lblHist_per_day_c2_15.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_15.TabIndex = 17
        lblHist_per_day_c2_15.Text = "0"
        '
        'lblHist_per_day_cal_h15
        '
        lblHist_per_day_cal_h15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h15.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h15.Name = "lblHist_per_day_cal_h15"
        lblHist_per_day_cal_h15.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h15.TabIndex = 16
        lblHist_per_day_cal_h15.Text = "0"
        '
        'lblHist_per_day_machine_eff15
        '
        lblHist_per_day_machine_eff15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff15.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff15.Name = "lblHist_per_day_machine_eff15"
        lblHist_per_day_machine_eff15.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff15.TabIndex = 15
        lblHist_per_day_machine_eff15.Text = "55,55"
        '
        'lblHist_per_day_r_time15
        '
        lblHist_per_day_r_time15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time15.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time15.Name = "lblHist_per_day_r_time15"
        lblHist_per_day_r_time15.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time15.TabIndex = 14
        lblHist_per_day_r_time15.Text = "500000"
        lblHist_per_day_r_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop15
        '
        lblHist_per_day_nu_stop15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop15.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop15.Name = "lblHist_per_day_nu_stop15"
        lblHist_per_day_nu_stop15.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop15.TabIndex = 13
        lblHist_per_day_nu_stop15.Text = "1000"
        '
        'lblHist_per_day_ctime15
        '
        lblHist_per_day_ctime15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime15.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime15.Name = "lblHist_per_day_ctime15"
        lblHist_per_day_ctime15.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime15.TabIndex = 12
        lblHist_per_day_ctime15.Text = "10,10"
        '
        'lblHist_per_day_s_time15
        '
        lblHist_per_day_s_time15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time15.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time15.Name = "lblHist_per_day_s_time15"
        lblHist_per_day_s_time15.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time15.TabIndex = 11
        lblHist_per_day_s_time15.Text = "500000"
        lblHist_per_day_s_time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk15
        '
        lblHist_per_day_mk15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk15.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk15.Name = "lblHist_per_day_mk15"
        lblHist_per_day_mk15.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk15.TabIndex = 8
        lblHist_per_day_mk15.Text = "55,55"
        '
        'lblHist_per_day_cycle15
        '
        lblHist_per_day_cycle15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle15.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle15.Name = "lblHist_per_day_cycle15"
        lblHist_per_day_cycle15.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle15.TabIndex = 5
        lblHist_per_day_cycle15.Text = "20000"
        lblHist_per_day_cycle15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date15
        '
        lblHist_per_day_date15.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date15.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date15.Name = "lblHist_per_day_date15"
        lblHist_per_day_date15.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date15.TabIndex = 2
        lblHist_per_day_date15.Text = "2007-01-01"
        '
        'pnlHist_per_day14
        '
        pnlHist_per_day14.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day14.Controls.Add(lblHist_per_day_c2_14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_cal_h14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_machine_eff14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_r_time14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_nu_stop14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_ctime14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_s_time14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_mk14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_cycle14)
        pnlHist_per_day14.Controls.Add(lblHist_per_day_date14)
        pnlHist_per_day14.Location = New System.Drawing.Point(166, 446)
        pnlHist_per_day14.Name = "pnlHist_per_day14"
        pnlHist_per_day14.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day14.TabIndex = 87
        '
        'lblHist_per_day_c2_14
        '
        lblHist_per_day_c2_14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_14.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_14.Name = "lblHist_per_day_c2_14"
        lblHist_per_day_c2_14.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_14.TabIndex = 17
        lblHist_per_day_c2_14.Text = "0"
        '
        'lblHist_per_day_cal_h14
        '
        lblHist_per_day_cal_h14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h14.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h14.Name = "lblHist_per_day_cal_h14"
        lblHist_per_day_cal_h14.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h14.TabIndex = 16
        lblHist_per_day_cal_h14.Text = "0"
        '
        'lblHist_per_day_machine_eff14
        '
        lblHist_per_day_machine_eff14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff14.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff14.Name = "lblHist_per_day_machine_eff14"
        lblHist_per_day_machine_eff14.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff14.TabIndex = 15
        lblHist_per_day_machine_eff14.Text = "55,55"
        '
        'lblHist_per_day_r_time14
        '
        lblHist_per_day_r_time14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time14.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time14.Name = "lblHist_per_day_r_time14"
        lblHist_per_day_r_time14.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time14.TabIndex = 14
        lblHist_per_day_r_time14.Text = "500000"
        lblHist_per_day_r_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop14
        '
        lblHist_per_day_nu_stop14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop14.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop14.Name = "lblHist_per_day_nu_stop14"
        lblHist_per_day_nu_stop14.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop14.TabIndex = 13
        lblHist_per_day_nu_stop14.Text = "1000"
        '
        'lblHist_per_day_ctime14
        '
        lblHist_per_day_ctime14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime14.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime14.Name = "lblHist_per_day_ctime14"
        lblHist_per_day_ctime14.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime14.TabIndex = 12
        lblHist_per_day_ctime14.Text = "10,10"
        '
        'lblHist_per_day_s_time14
        '
        lblHist_per_day_s_time14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time14.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time14.Name = "lblHist_per_day_s_time14"
        lblHist_per_day_s_time14.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time14.TabIndex = 11
        lblHist_per_day_s_time14.Text = "500000"
        lblHist_per_day_s_time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk14
        '
        lblHist_per_day_mk14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk14.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk14.Name = "lblHist_per_day_mk14"
        lblHist_per_day_mk14.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk14.TabIndex = 8
        lblHist_per_day_mk14.Text = "55,55"
        '
        'lblHist_per_day_cycle14
        '
        lblHist_per_day_cycle14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle14.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle14.Name = "lblHist_per_day_cycle14"
        lblHist_per_day_cycle14.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle14.TabIndex = 5
        lblHist_per_day_cycle14.Text = "20000"
        lblHist_per_day_cycle14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date14
        '
        lblHist_per_day_date14.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date14.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date14.Name = "lblHist_per_day_date14"
        lblHist_per_day_date14.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date14.TabIndex = 2
        lblHist_per_day_date14.Text = "2007-01-01"
        '
        'pnlHist_per_day13
        '
        pnlHist_per_day13.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day13.Controls.Add(lblHist_per_day_c2_13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_cal_h13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_machine_eff13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_r_time13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_nu_stop13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_ctime13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_s_time13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_mk13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_cycle13)
        pnlHist_per_day13.Controls.Add(lblHist_per_day_date13)
        pnlHist_per_day13.Location = New System.Drawing.Point(166, 417)
        pnlHist_per_day13.Name = "pnlHist_per_day13"
        pnlHist_per_day13.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day13.TabIndex = 86
        '
        'lblHist_per_day_c2_13
        '
        lblHist_per_day_c2_13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_13.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_13.Name = "lblHist_per_day_c2_13"
        lblHist_per_day_c2_13.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_13.TabIndex = 17
        lblHist_per_day_c2_13.Text = "0"
        '
        'lblHist_per_day_cal_h13
        '
        lblHist_per_day_cal_h13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h13.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h13.Name = "lblHist_per_day_cal_h13"
        lblHist_per_day_cal_h13.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h13.TabIndex = 16
        lblHist_per_day_cal_h13.Text = "0"
        '
        'lblHist_per_day_machine_eff13
        '
        lblHist_per_day_machine_eff13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff13.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff13.Name = "lblHist_per_day_machine_eff13"
        lblHist_per_day_machine_eff13.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff13.TabIndex = 15
        lblHist_per_day_machine_eff13.Text = "55,55"
        '
        'lblHist_per_day_r_time13
        '
        lblHist_per_day_r_time13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time13.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time13.Name = "lblHist_per_day_r_time13"
        lblHist_per_day_r_time13.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time13.TabIndex = 14
        lblHist_per_day_r_time13.Text = "500000"
        lblHist_per_day_r_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop13
        '
        lblHist_per_day_nu_stop13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop13.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop13.Name = "lblHist_per_day_nu_stop13"
        lblHist_per_day_nu_stop13.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop13.TabIndex = 13
        lblHist_per_day_nu_stop13.Text = "1000"
        '
        'lblHist_per_day_ctime13
        '
        lblHist_per_day_ctime13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime13.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime13.Name = "lblHist_per_day_ctime13"
        lblHist_per_day_ctime13.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime13.TabIndex = 12
        lblHist_per_day_ctime13.Text = "10,10"
        '
        'lblHist_per_day_s_time13
        '
        lblHist_per_day_s_time13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time13.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time13.Name = "lblHist_per_day_s_time13"
        lblHist_per_day_s_time13.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time13.TabIndex = 11
        lblHist_per_day_s_time13.Text = "500000"
        lblHist_per_day_s_time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk13
        '
        lblHist_per_day_mk13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk13.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk13.Name = "lblHist_per_day_mk13"
        lblHist_per_day_mk13.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk13.TabIndex = 8
        lblHist_per_day_mk13.Text = "55,55"
        '
        'lblHist_per_day_cycle13
        '
        lblHist_per_day_cycle13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle13.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle13.Name = "lblHist_per_day_cycle13"
        lblHist_per_day_cycle13.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle13.TabIndex = 5
        lblHist_per_day_cycle13.Text = "20000"
        lblHist_per_day_cycle13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date13
        '
        lblHist_per_day_date13.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date13.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date13.Name = "lblHist_per_day_date13"
        lblHist_per_day_date13.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date13.TabIndex = 2
        lblHist_per_day_date13.Text = "2007-01-01"
        '
        'pnlHist_per_day12
        '
        pnlHist_per_day12.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day12.Controls.Add(lblHist_per_day_c2_12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_cal_h12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_machine_eff12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_r_time12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_nu_stop12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_ctime12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_s_time12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_mk12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_cycle12)
        pnlHist_per_day12.Controls.Add(lblHist_per_day_date12)
        pnlHist_per_day12.Location = New System.Drawing.Point(166, 388)
        pnlHist_per_day12.Name = "pnlHist_per_day12"
        pnlHist_per_day12.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day12.TabIndex = 85
        '
        'lblHist_per_day_c2_12
        '
        lblHist_per_day_c2_12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_12.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_12.Name = "lblHist_per_day_c2_12"
        lblHist_per_day_c2_12.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_12.TabIndex = 17
        lblHist_per_day_c2_12.Text = "0"
        '
        'lblHist_per_day_cal_h12
        '
        lblHist_per_day_cal_h12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h12.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h12.Name = "lblHist_per_day_cal_h12"
        lblHist_per_day_cal_h12.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h12.TabIndex = 16
        lblHist_per_day_cal_h12.Text = "0"
        '
        'lblHist_per_day_machine_eff12
        '
        lblHist_per_day_machine_eff12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff12.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff12.Name = "lblHist_per_day_machine_eff12"
        lblHist_per_day_machine_eff12.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff12.TabIndex = 15
        lblHist_per_day_machine_eff12.Text = "55,55"
        '
        'lblHist_per_day_r_time12
        '
        lblHist_per_day_r_time12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time12.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time12.Name = "lblHist_per_day_r_time12"
        lblHist_per_day_r_time12.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time12.TabIndex = 14
        lblHist_per_day_r_time12.Text = "500000"
        lblHist_per_day_r_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop12
        '
        lblHist_per_day_nu_stop12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop12.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop12.Name = "lblHist_per_day_nu_stop12"
        lblHist_per_day_nu_stop12.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop12.TabIndex = 13
        lblHist_per_day_nu_stop12.Text = "1000"
        '
        'lblHist_per_day_ctime12
        '
        lblHist_per_day_ctime12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime12.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime12.Name = "lblHist_per_day_ctime12"
        lblHist_per_day_ctime12.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime12.TabIndex = 12
        lblHist_per_day_ctime12.Text = "10,10"
        '
        'lblHist_per_day_s_time12
        '
        lblHist_per_day_s_time12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time12.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time12.Name = "lblHist_per_day_s_time12"
        lblHist_per_day_s_time12.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time12.TabIndex = 11
        lblHist_per_day_s_time12.Text = "500000"
        lblHist_per_day_s_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk12
        '
        lblHist_per_day_mk12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk12.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk12.Name = "lblHist_per_day_mk12"
        lblHist_per_day_mk12.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk12.TabIndex = 8
        lblHist_per_day_mk12.Text = "55,55"
        '
        'lblHist_per_day_cycle12
        '
        lblHist_per_day_cycle12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle12.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle12.Name = "lblHist_per_day_cycle12"
        lblHist_per_day_cycle12.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle12.TabIndex = 5
        lblHist_per_day_cycle12.Text = "20000"
        lblHist_per_day_cycle12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date12
        '
        lblHist_per_day_date12.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date12.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date12.Name = "lblHist_per_day_date12"
        lblHist_per_day_date12.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date12.TabIndex = 2
        lblHist_per_day_date12.Text = "2007-01-01"
        '
        'pnlHist_per_day11
        '
        pnlHist_per_day11.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day11.Controls.Add(lblHist_per_day_c2_11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_cal_h11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_machine_eff11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_r_time11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_nu_stop11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_ctime11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_s_time11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_mk11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_cycle11)
        pnlHist_per_day11.Controls.Add(lblHist_per_day_date11)
        pnlHist_per_day11.Location = New System.Drawing.Point(166, 359)
        pnlHist_per_day11.Name = "pnlHist_per_day11"
        pnlHist_per_day11.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day11.TabIndex = 84
        '
        'lblHist_per_day_c2_11
        '
        lblHist_per_day_c2_11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_11.Location = New System.Drawing.Point(753, 5)
        lblHist_per_day_c2_11.Name = "lblHist_per_day_c2_11"
        lblHist_per_day_c2_11.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_11.TabIndex = 17
        lblHist_per_day_c2_11.Text = "0"
        '
        'lblHist_per_day_cal_h11
        '
        lblHist_per_day_cal_h11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h11.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h11.Name = "lblHist_per_day_cal_h11"
        lblHist_per_day_cal_h11.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h11.TabIndex = 16
        lblHist_per_day_cal_h11.Text = "0"
        '
        'lblHist_per_day_machine_eff11
        '
        lblHist_per_day_machine_eff11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff11.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff11.Name = "lblHist_per_day_machine_eff11"
        lblHist_per_day_machine_eff11.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff11.TabIndex = 15
        lblHist_per_day_machine_eff11.Text = "55,55"
        '
        'lblHist_per_day_r_time11
        '
        lblHist_per_day_r_time11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time11.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time11.Name = "lblHist_per_day_r_time11"
        lblHist_per_day_r_time11.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time11.TabIndex = 14
        lblHist_per_day_r_time11.Text = "500000"
        lblHist_per_day_r_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop11
        '
        lblHist_per_day_nu_stop11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop11.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop11.Name = "lblHist_per_day_nu_stop11"
        lblHist_per_day_nu_stop11.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop11.TabIndex = 13
        lblHist_per_day_nu_stop11.Text = "1000"
        '
        'lblHist_per_day_ctime11
        '
        lblHist_per_day_ctime11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime11.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime11.Name = "lblHist_per_day_ctime11"
        lblHist_per_day_ctime11.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime11.TabIndex = 12
        lblHist_per_day_ctime11.Text = "10,10"
        '
        'lblHist_per_day_s_time11
        '
        lblHist_per_day_s_time11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time11.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time11.Name = "lblHist_per_day_s_time11"
        lblHist_per_day_s_time11.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time11.TabIndex = 11
        lblHist_per_day_s_time11.Text = "500000"
        lblHist_per_day_s_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk11
        '
        lblHist_per_day_mk11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk11.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk11.Name = "lblHist_per_day_mk11"
        lblHist_per_day_mk11.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk11.TabIndex = 8
        lblHist_per_day_mk11.Text = "55,55"
        '
        'lblHist_per_day_cycle11
        '
        lblHist_per_day_cycle11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle11.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle11.Name = "lblHist_per_day_cycle11"
        lblHist_per_day_cycle11.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle11.TabIndex = 5
        lblHist_per_day_cycle11.Text = "20000"
        lblHist_per_day_cycle11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date11
        '
        lblHist_per_day_date11.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date11.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date11.Name = "lblHist_per_day_date11"
        lblHist_per_day_date11.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date11.TabIndex = 2
        lblHist_per_day_date11.Text = "2007-01-01"
        '
        'pnlHist_per_day2
        '
        pnlHist_per_day2.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day2.Controls.Add(lblHist_per_day_c2_2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_cal_h2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_machine_eff2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_r_time2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_nu_stop2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_ctime2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_s_time2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_mk2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_cycle2)
        pnlHist_per_day2.Controls.Add(lblHist_per_day_date2)
        pnlHist_per_day2.Location = New System.Drawing.Point(166, 98)
        pnlHist_per_day2.Name = "pnlHist_per_day2"
        pnlHist_per_day2.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day2.TabIndex = 83
        '
        'lblHist_per_day_c2_2
        '
        lblHist_per_day_c2_2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_2.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_2.Name = "lblHist_per_day_c2_2"
        lblHist_per_day_c2_2.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_2.TabIndex = 17
        lblHist_per_day_c2_2.Text = "0"
        '
        'lblHist_per_day_cal_h2
        '
        lblHist_per_day_cal_h2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h2.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h2.Name = "lblHist_per_day_cal_h2"
        lblHist_per_day_cal_h2.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h2.TabIndex = 16
        lblHist_per_day_cal_h2.Text = "0"
        '
        'lblHist_per_day_machine_eff2
        '
        lblHist_per_day_machine_eff2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff2.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff2.Name = "lblHist_per_day_machine_eff2"
        lblHist_per_day_machine_eff2.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff2.TabIndex = 15
        lblHist_per_day_machine_eff2.Text = "55,55"
        '
        'lblHist_per_day_r_time2
        '
        lblHist_per_day_r_time2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time2.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time2.Name = "lblHist_per_day_r_time2"
        lblHist_per_day_r_time2.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time2.TabIndex = 14
        lblHist_per_day_r_time2.Text = "500000"
        lblHist_per_day_r_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop2
        '
        lblHist_per_day_nu_stop2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop2.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop2.Name = "lblHist_per_day_nu_stop2"
        lblHist_per_day_nu_stop2.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop2.TabIndex = 13
        lblHist_per_day_nu_stop2.Text = "1000"
        '
        'lblHist_per_day_ctime2
        '
        lblHist_per_day_ctime2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime2.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime2.Name = "lblHist_per_day_ctime2"
        lblHist_per_day_ctime2.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime2.TabIndex = 12
        lblHist_per_day_ctime2.Text = "10,10"
        '
        'lblHist_per_day_s_time2
        '
        lblHist_per_day_s_time2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time2.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time2.Name = "lblHist_per_day_s_time2"
        lblHist_per_day_s_time2.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time2.TabIndex = 11
        lblHist_per_day_s_time2.Text = "500000"
        lblHist_per_day_s_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk2
        '
        lblHist_per_day_mk2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk2.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk2.Name = "lblHist_per_day_mk2"
        lblHist_per_day_mk2.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk2.TabIndex = 8
        lblHist_per_day_mk2.Text = "55,55"
        '
        'lblHist_per_day_cycle2
        '
        lblHist_per_day_cycle2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle2.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle2.Name = "lblHist_per_day_cycle2"
        lblHist_per_day_cycle2.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle2.TabIndex = 5
        lblHist_per_day_cycle2.Text = "20000"
        lblHist_per_day_cycle2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date2
        '
        lblHist_per_day_date2.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date2.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date2.Name = "lblHist_per_day_date2"
        lblHist_per_day_date2.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date2.TabIndex = 2
        lblHist_per_day_date2.Text = "2007-01-01"
        '
        'pnlHist_per_day3
        '
        pnlHist_per_day3.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day3.Controls.Add(lblHist_per_day_c2_3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_cal_h3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_machine_eff3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_r_time3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_nu_stop3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_ctime3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_s_time3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_mk3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_cycle3)
        pnlHist_per_day3.Controls.Add(lblHist_per_day_date3)
        pnlHist_per_day3.Location = New System.Drawing.Point(166, 127)
        pnlHist_per_day3.Name = "pnlHist_per_day3"
        pnlHist_per_day3.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day3.TabIndex = 82
        '
        'lblHist_per_day_c2_3
        '
        lblHist_per_day_c2_3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_3.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_3.Name = "lblHist_per_day_c2_3"
        lblHist_per_day_c2_3.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_3.TabIndex = 17
        lblHist_per_day_c2_3.Text = "0"
        '
        'lblHist_per_day_cal_h3
        '
        lblHist_per_day_cal_h3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h3.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h3.Name = "lblHist_per_day_cal_h3"
        lblHist_per_day_cal_h3.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h3.TabIndex = 16
        lblHist_per_day_cal_h3.Text = "0"
        '
        'lblHist_per_day_machine_eff3
        '
        lblHist_per_day_machine_eff3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff3.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff3.Name = "lblHist_per_day_machine_eff3"
        lblHist_per_day_machine_eff3.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff3.TabIndex = 15
        lblHist_per_day_machine_eff3.Text = "55,55"
        '
        'lblHist_per_day_r_time3
        '
        lblHist_per_day_r_time3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time3.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time3.Name = "lblHist_per_day_r_time3"
        lblHist_per_day_r_time3.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time3.TabIndex = 14
        lblHist_per_day_r_time3.Text = "500000"
        lblHist_per_day_r_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop3
        '
        lblHist_per_day_nu_stop3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop3.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop3.Name = "lblHist_per_day_nu_stop3"
        lblHist_per_day_nu_stop3.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop3.TabIndex = 13
        lblHist_per_day_nu_stop3.Text = "1000"
        '
        'lblHist_per_day_ctime3
        '
        lblHist_per_day_ctime3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime3.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime3.Name = "lblHist_per_day_ctime3"
        lblHist_per_day_ctime3.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime3.TabIndex = 12
        lblHist_per_day_ctime3.Text = "10,10"
        '
        'lblHist_per_day_s_time3
        '
        lblHist_per_day_s_time3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time3.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time3.Name = "lblHist_per_day_s_time3"
        lblHist_per_day_s_time3.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time3.TabIndex = 11
        lblHist_per_day_s_time3.Text = "500000"
        lblHist_per_day_s_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk3
        '
        lblHist_per_day_mk3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk3.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk3.Name = "lblHist_per_day_mk3"
        lblHist_per_day_mk3.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk3.TabIndex = 8
        lblHist_per_day_mk3.Text = "55,55"
        '
        'lblHist_per_day_cycle3
        '
        lblHist_per_day_cycle3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cycle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cycle3.Location = New System.Drawing.Point(73, 4)
        lblHist_per_day_cycle3.Name = "lblHist_per_day_cycle3"
        lblHist_per_day_cycle3.Size = New System.Drawing.Size(56, 15)
        lblHist_per_day_cycle3.TabIndex = 5
        lblHist_per_day_cycle3.Text = "20000"
        lblHist_per_day_cycle3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_date3
        '
        lblHist_per_day_date3.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_date3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_date3.Location = New System.Drawing.Point(3, 4)
        lblHist_per_day_date3.Name = "lblHist_per_day_date3"
        lblHist_per_day_date3.Size = New System.Drawing.Size(79, 15)
        lblHist_per_day_date3.TabIndex = 2
        lblHist_per_day_date3.Text = "2007-01-01"
        '
        'pnlHist_per_day4
        '
        pnlHist_per_day4.BackColor = System.Drawing.Color.Silver
        pnlHist_per_day4.Controls.Add(lblHist_per_day_c2_4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_cal_h4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_machine_eff4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_r_time4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_nu_stop4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_ctime4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_s_time4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_mk4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_cycle4)
        pnlHist_per_day4.Controls.Add(lblHist_per_day_date4)
        pnlHist_per_day4.Location = New System.Drawing.Point(166, 156)
        pnlHist_per_day4.Name = "pnlHist_per_day4"
        pnlHist_per_day4.Size = New System.Drawing.Size(800, 23)
        pnlHist_per_day4.TabIndex = 81
        '
        'lblHist_per_day_c2_4
        '
        lblHist_per_day_c2_4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_c2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_c2_4.Location = New System.Drawing.Point(753, 3)
        lblHist_per_day_c2_4.Name = "lblHist_per_day_c2_4"
        lblHist_per_day_c2_4.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_c2_4.TabIndex = 17
        lblHist_per_day_c2_4.Text = "0"
        '
        'lblHist_per_day_cal_h4
        '
        lblHist_per_day_cal_h4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_cal_h4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_cal_h4.Location = New System.Drawing.Point(564, 3)
        lblHist_per_day_cal_h4.Name = "lblHist_per_day_cal_h4"
        lblHist_per_day_cal_h4.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_cal_h4.TabIndex = 16
        lblHist_per_day_cal_h4.Text = "0"
        '
        'lblHist_per_day_machine_eff4
        '
        lblHist_per_day_machine_eff4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_machine_eff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_machine_eff4.Location = New System.Drawing.Point(430, 4)
        lblHist_per_day_machine_eff4.Name = "lblHist_per_day_machine_eff4"
        lblHist_per_day_machine_eff4.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_machine_eff4.TabIndex = 15
        lblHist_per_day_machine_eff4.Text = "55,55"
        '
        'lblHist_per_day_r_time4
        '
        lblHist_per_day_r_time4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_r_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_r_time4.Location = New System.Drawing.Point(163, 3)
        lblHist_per_day_r_time4.Name = "lblHist_per_day_r_time4"
        lblHist_per_day_r_time4.Size = New System.Drawing.Size(58, 15)
        lblHist_per_day_r_time4.TabIndex = 14
        lblHist_per_day_r_time4.Text = "500000"
        lblHist_per_day_r_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_nu_stop4
        '
        lblHist_per_day_nu_stop4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_nu_stop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_nu_stop4.Location = New System.Drawing.Point(655, 4)
        lblHist_per_day_nu_stop4.Name = "lblHist_per_day_nu_stop4"
        lblHist_per_day_nu_stop4.Size = New System.Drawing.Size(43, 15)
        lblHist_per_day_nu_stop4.TabIndex = 13
        lblHist_per_day_nu_stop4.Text = "1000"
        '
        'lblHist_per_day_ctime4
        '
        lblHist_per_day_ctime4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_ctime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_ctime4.Location = New System.Drawing.Point(355, 4)
        lblHist_per_day_ctime4.Name = "lblHist_per_day_ctime4"
        lblHist_per_day_ctime4.Size = New System.Drawing.Size(48, 15)
        lblHist_per_day_ctime4.TabIndex = 12
        lblHist_per_day_ctime4.Text = "10,10"
        '
        'lblHist_per_day_s_time4
        '
        lblHist_per_day_s_time4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_s_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_s_time4.Location = New System.Drawing.Point(257, 4)
        lblHist_per_day_s_time4.Name = "lblHist_per_day_s_time4"
        lblHist_per_day_s_time4.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_s_time4.TabIndex = 11
        lblHist_per_day_s_time4.Text = "500000"
        lblHist_per_day_s_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHist_per_day_mk4
        '
        lblHist_per_day_mk4.BackColor = System.Drawing.Color.Transparent
        lblHist_per_day_mk4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblHist_per_day_mk4.Location = New System.Drawing.Point(492, 4)
        lblHist_per_day_mk4.Name = "lblHist_per_day_mk4"
        lblHist_per_day_mk4.Size = New System.Drawing.Size(55, 15)
        lblHist_per_day_mk4.TabIndex = 8
        lblHist_per_day_mk4.Text = "55,55"
        '
        'lblHist_per_day_cycle4
        '
        lblHist_per_day_cycle4.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
