Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.pnlTransactions2.Location = New System.Drawing.Point(166, 100)
        Me.pnlTransactions2.Name = "pnlTransactions2"
        Me.pnlTransactions2.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions2.TabIndex = 100
        Me.picTransactions_flag2.Image = CType(resources.GetObject("picTransactions_flag2.Image"), System.Drawing.Image)
        Me.picTransactions_flag2.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag2.Name = "picTransactions_flag2"
        Me.picTransactions_flag2.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag2.TabIndex = 33
        Me.picTransactions_flag2.TabStop = False
        Me.lblTransactions_time2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time2.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time2.Name = "lblTransactions_time2"
        Me.lblTransactions_time2.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time2.TabIndex = 2
        Me.lblTransactions_time2.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime2.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime2.Name = "lblTransactions_rtime2"
        Me.lblTransactions_rtime2.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime2.TabIndex = 5
        Me.lblTransactions_rtime2.Text = "20000"
        Me.lblTransactions_rtime2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_2.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_2.Name = "lblTransactions_io9_2"
        Me.lblTransactions_io9_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_2.TabIndex = 31
        Me.lblTransactions_io9_2.Text = "40000"
        Me.lblTransactions_io8_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_2.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_2.Name = "lblTransactions_io8_2"
        Me.lblTransactions_io8_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_2.TabIndex = 30
        Me.lblTransactions_io8_2.Text = "40000"
        Me.lblTransactions_io7_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_2.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_2.Name = "lblTransactions_io7_2"
        Me.lblTransactions_io7_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_2.TabIndex = 29
        Me.lblTransactions_io7_2.Text = "40000"
        Me.lblTransactions_io6_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_2.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_2.Name = "lblTransactions_io6_2"
        Me.lblTransactions_io6_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_2.TabIndex = 28
        Me.lblTransactions_io6_2.Text = "40000"
        Me.lblTransactions_io5_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_2.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_2.Name = "lblTransactions_io5_2"
        Me.lblTransactions_io5_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_2.TabIndex = 27
        Me.lblTransactions_io5_2.Text = "40000"
        Me.lblTransactions_io4_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_2.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_2.Name = "lblTransactions_io4_2"
        Me.lblTransactions_io4_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_2.TabIndex = 26
        Me.lblTransactions_io4_2.Text = "40000"
        Me.lblTransactions_io3_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_2.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_2.Name = "lblTransactions_io3_2"
        Me.lblTransactions_io3_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_2.TabIndex = 25
        Me.lblTransactions_io3_2.Text = "40000"
        Me.lblTransactions_io2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_2.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_2.Name = "lblTransactions_io2_2"
        Me.lblTransactions_io2_2.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_2.TabIndex = 24
        Me.lblTransactions_io2_2.Text = "40000"
        Me.lblTransactions_io1_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_2.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_2.Name = "lblTransactions_io1_2"
        Me.lblTransactions_io1_2.Size = New System.Drawing.Size(42, 15)
        Me.lblTransactions_io1_2.TabIndex = 23
        Me.lblTransactions_io1_2.Text = "40000"
        Me.lblTransactions_io0_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_2.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_2.Name = "lblTransactions_io0_2"
        Me.lblTransactions_io0_2.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_2.TabIndex = 22
        Me.lblTransactions_io0_2.Text = "40000"
        Me.lblTransactions_c1_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_2.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_2.Name = "lblTransactions_c1_2"
        Me.lblTransactions_c1_2.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_2.TabIndex = 21
        Me.lblTransactions_c1_2.Text = "101"
        Me.lblTransactions_stop2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop2.Location = New System.Drawing.Point(635, 3)
        Me.lblTransactions_stop2.Name = "lblTransactions_stop2"
        Me.lblTransactions_stop2.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop2.TabIndex = 20
        Me.lblTransactions_stop2.Text = "1000"
        Me.lblTransactions_stop2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort2.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort2.Name = "lblTransactions_ort2"
        Me.lblTransactions_ort2.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort2.TabIndex = 15
        Me.lblTransactions_ort2.Text = "1000"
        Me.lblTransactions_ort2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr2.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr2.Name = "lblTransactions_sr2"
        Me.lblTransactions_sr2.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr2.TabIndex = 19
        Me.lblTransactions_sr2.Text = "100000"
        Me.lblTransactions_sr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq2.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq2.Name = "lblTransactions_sq2"
        Me.lblTransactions_sq2.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq2.TabIndex = 18
        Me.lblTransactions_sq2.Text = "1"
        Me.picTransactions_ss2.Image = CType(resources.GetObject("picTransactions_ss2.Image"), System.Drawing.Image)
        Me.picTransactions_ss2.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss2.Name = "picTransactions_ss2"
        Me.picTransactions_ss2.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss2.TabIndex = 17
        Me.picTransactions_ss2.TabStop = False
        Me.picTransactions_sr2.Image = CType(resources.GetObject("picTransactions_sr2.Image"), System.Drawing.Image)
        Me.picTransactions_sr2.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr2.Name = "picTransactions_sr2"
        Me.picTransactions_sr2.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr2.TabIndex = 16
        Me.picTransactions_sr2.TabStop = False
        Me.lblTransactions_pt2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt2.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt2.Name = "lblTransactions_pt2"
        Me.lblTransactions_pt2.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt2.TabIndex = 13
        Me.lblTransactions_pt2.Text = "C"
        Me.lblTransactions_c2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_2.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_2.Name = "lblTransactions_c2_2"
        Me.lblTransactions_c2_2.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_2.TabIndex = 12
        Me.lblTransactions_c2_2.Text = "101"
        Me.lblTransactions_stime2.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime2.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime2.Name = "lblTransactions_stime2"
        Me.lblTransactions_stime2.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime2.TabIndex = 11
        Me.lblTransactions_stime2.Text = "500000"
        Me.lblTransactions_stime2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlTransactions1.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions1.Controls.Add(Me.picTransactions_flag1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_time1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_rtime1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io9_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io8_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io7_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io6_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io5_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io4_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io3_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io2_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io1_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_c1_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_stop1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_ort1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_sr1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_sq1)
        Me.pnlTransactions1.Controls.Add(Me.picTransactions_ss1)
        Me.pnlTransactions1.Controls.Add(Me.picTransactions_sr1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_pt1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_c2_1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_stime1)
        Me.pnlTransactions1.Controls.Add(Me.lblTransactions_io0_1)
        Me.pnlTransactions1.Location = New System.Drawing.Point(166, 71)
        Me.pnlTransactions1.Name = "pnlTransactions1"
        Me.pnlTransactions1.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions1.TabIndex = 98
        Me.picTransactions_flag1.Image = CType(resources.GetObject("picTransactions_flag1.Image"), System.Drawing.Image)
        Me.picTransactions_flag1.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag1.Name = "picTransactions_flag1"
        Me.picTransactions_flag1.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag1.TabIndex = 32
        Me.picTransactions_flag1.TabStop = False
        Me.lblTransactions_time1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time1.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time1.Name = "lblTransactions_time1"
        Me.lblTransactions_time1.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time1.TabIndex = 2
        Me.lblTransactions_time1.Text = "2007-01-01 12:00:00"
        Me.lblTransactions_rtime1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime1.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime1.Name = "lblTransactions_rtime1"
        Me.lblTransactions_rtime1.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime1.TabIndex = 5
        Me.lblTransactions_rtime1.Text = "20000"
        Me.lblTransactions_rtime1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io9_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_1.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_1.Name = "lblTransactions_io9_1"
        Me.lblTransactions_io9_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_1.TabIndex = 31
        Me.lblTransactions_io9_1.Text = "40000"
        Me.lblTransactions_io8_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_1.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_1.Name = "lblTransactions_io8_1"
        Me.lblTransactions_io8_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_1.TabIndex = 30
        Me.lblTransactions_io8_1.Text = "40000"
        Me.lblTransactions_io7_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_1.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_1.Name = "lblTransactions_io7_1"
        Me.lblTransactions_io7_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_1.TabIndex = 29
        Me.lblTransactions_io7_1.Text = "40000"
        Me.lblTransactions_io6_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_1.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_1.Name = "lblTransactions_io6_1"
        Me.lblTransactions_io6_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_1.TabIndex = 28
        Me.lblTransactions_io6_1.Text = "40000"
        Me.lblTransactions_io5_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_1.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_1.Name = "lblTransactions_io5_1"
        Me.lblTransactions_io5_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_1.TabIndex = 27
        Me.lblTransactions_io5_1.Text = "40000"
        Me.lblTransactions_io4_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_1.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_1.Name = "lblTransactions_io4_1"
        Me.lblTransactions_io4_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_1.TabIndex = 26
        Me.lblTransactions_io4_1.Text = "40000"
        Me.lblTransactions_io3_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_1.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_1.Name = "lblTransactions_io3_1"
        Me.lblTransactions_io3_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_1.TabIndex = 25
        Me.lblTransactions_io3_1.Text = "40000"
        Me.lblTransactions_io2_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_1.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_1.Name = "lblTransactions_io2_1"
        Me.lblTransactions_io2_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_1.TabIndex = 24
        Me.lblTransactions_io2_1.Text = "40000"
        Me.lblTransactions_io1_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_1.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_1.Name = "lblTransactions_io1_1"
        Me.lblTransactions_io1_1.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_1.TabIndex = 23
        Me.lblTransactions_io1_1.Text = "40000"
        Me.lblTransactions_c1_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_1.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_1.Name = "lblTransactions_c1_1"
        Me.lblTransactions_c1_1.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_1.TabIndex = 21
        Me.lblTransactions_c1_1.Text = "101"
        Me.lblTransactions_stop1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop1.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop1.Name = "lblTransactions_stop1"
        Me.lblTransactions_stop1.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop1.TabIndex = 20
        Me.lblTransactions_stop1.Text = "1000"
        Me.lblTransactions_stop1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_ort1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort1.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort1.Name = "lblTransactions_ort1"
        Me.lblTransactions_ort1.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort1.TabIndex = 15
        Me.lblTransactions_ort1.Text = "1000"
        Me.lblTransactions_ort1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sr1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr1.Location = New System.Drawing.Point(667, 4)
        Me.lblTransactions_sr1.Name = "lblTransactions_sr1"
        Me.lblTransactions_sr1.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr1.TabIndex = 19
        Me.lblTransactions_sr1.Text = "100000"
        Me.lblTransactions_sr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_sq1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq1.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq1.Name = "lblTransactions_sq1"
        Me.lblTransactions_sq1.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq1.TabIndex = 18
        Me.lblTransactions_sq1.Text = "1"
        Me.picTransactions_ss1.Image = CType(resources.GetObject("picTransactions_ss1.Image"), System.Drawing.Image)
        Me.picTransactions_ss1.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss1.Name = "picTransactions_ss1"
        Me.picTransactions_ss1.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss1.TabIndex = 17
        Me.picTransactions_ss1.TabStop = False
        Me.picTransactions_sr1.Image = CType(resources.GetObject("picTransactions_sr1.Image"), System.Drawing.Image)
        Me.picTransactions_sr1.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr1.Name = "picTransactions_sr1"
        Me.picTransactions_sr1.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr1.TabIndex = 16
        Me.picTransactions_sr1.TabStop = False
        Me.lblTransactions_pt1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt1.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt1.Name = "lblTransactions_pt1"
        Me.lblTransactions_pt1.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt1.TabIndex = 13
        Me.lblTransactions_pt1.Text = "C"
        Me.lblTransactions_c2_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_1.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_1.Name = "lblTransactions_c2_1"
        Me.lblTransactions_c2_1.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_1.TabIndex = 12
        Me.lblTransactions_c2_1.Text = "101"
        Me.lblTransactions_stime1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime1.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime1.Name = "lblTransactions_stime1"
        Me.lblTransactions_stime1.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime1.TabIndex = 11
        Me.lblTransactions_stime1.Text = "500000"
        Me.lblTransactions_stime1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactions_io0_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_1.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_1.Name = "lblTransactions_io0_1"
        Me.lblTransactions_io0_1.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_1.TabIndex = 22
        Me.lblTransactions_io0_1.Text = "40000"
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblTransactions_head21)
        Me.Panel3.Controls.Add(Me.lblTransactions_head20)
        Me.Panel3.Controls.Add(Me.lblTransactions_head12)
        Me.Panel3.Controls.Add(Me.lblTransactions_head13)
        Me.Panel3.Controls.Add(Me.lblTransactions_head11)
        Me.Panel3.Controls.Add(Me.lblTransactions_head10)
        Me.Panel3.Controls.Add(Me.lblTransactions_head9)
        Me.Panel3.Controls.Add(Me.lblTransactions_head8)
        Me.Panel3.Controls.Add(Me.lblTransactions_head7)
        Me.Panel3.Controls.Add(Me.lblTransactions_head6)
        Me.Panel3.Controls.Add(Me.lblTransactions_head5)
        Me.Panel3.Controls.Add(Me.lblTransactions_head4)
        Me.Panel3.Controls.Add(Me.lblTransactions_head3)
        Me.Panel3.Controls.Add(Me.lblTransactions_head14)
        Me.Panel3.Controls.Add(Me.lblTransactions_head17)
        Me.Panel3.Controls.Add(Me.lblTransactions_head19)
        Me.Panel3.Controls.Add(Me.lblTransactions_head18)
        Me.Panel3.Controls.Add(Me.lblTransactions_head16)
        Me.Panel3.Controls.Add(Me.lblTransactions_head15)
        Me.Panel3.Controls.Add(Me.lblTransactions_head2)
        Me.Panel3.Controls.Add(Me.lblTransactions_head1)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(166, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(800, 25)
        Me.Panel3.TabIndex = 97
        Me.lblTransactions_head21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head21.Location = New System.Drawing.Point(775, 1)
        Me.lblTransactions_head21.Name = "lblTransactions_head21"
        Me.lblTransactions_head21.Size = New System.Drawing.Size(34, 19)
        Me.lblTransactions_head21.TabIndex = 12
        Me.lblTransactions_head21.Text = "PT"
        Me.lblTransactions_head20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head20.Location = New System.Drawing.Point(749, 1)
        Me.lblTransactions_head20.Name = "lblTransactions_head20"
        Me.lblTransactions_head20.Size = New System.Drawing.Size(34, 19)
        Me.lblTransactions_head20.TabIndex = 11
        Me.lblTransactions_head20.Text = "SQ"
        Me.lblTransactions_head12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head12.Location = New System.Drawing.Point(452, 1)
        Me.lblTransactions_head12.Name = "lblTransactions_head12"
        Me.lblTransactions_head12.Size = New System.Drawing.Size(36, 19)
        Me.lblTransactions_head12.TabIndex = 25
        Me.lblTransactions_head12.Text = "key"
        Me.lblTransactions_head13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head13.Location = New System.Drawing.Point(490, 1)
        Me.lblTransactions_head13.Name = "lblTransactions_head13"
        Me.lblTransactions_head13.Size = New System.Drawing.Size(28, 19)
        Me.lblTransactions_head13.TabIndex = 8
        Me.lblTransactions_head13.Text = "C1"
        Me.lblTransactions_head11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head11.Location = New System.Drawing.Point(416, 1)
        Me.lblTransactions_head11.Name = "lblTransactions_head11"
        Me.lblTransactions_head11.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head11.TabIndex = 24
        Me.lblTransactions_head11.Text = "i/o8"
        Me.lblTransactions_head10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head10.Location = New System.Drawing.Point(385, 1)
        Me.lblTransactions_head10.Name = "lblTransactions_head10"
        Me.lblTransactions_head10.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head10.TabIndex = 23
        Me.lblTransactions_head10.Text = "i/o7"
        Me.lblTransactions_head9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head9.Location = New System.Drawing.Point(353, 1)
        Me.lblTransactions_head9.Name = "lblTransactions_head9"
        Me.lblTransactions_head9.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head9.TabIndex = 22
        Me.lblTransactions_head9.Text = "i/o6"
        Me.lblTransactions_head8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head8.Location = New System.Drawing.Point(318, 1)
        Me.lblTransactions_head8.Name = "lblTransactions_head8"
        Me.lblTransactions_head8.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head8.TabIndex = 21
        Me.lblTransactions_head8.Text = "i/o5"
        Me.lblTransactions_head7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head7.Location = New System.Drawing.Point(283, 1)
        Me.lblTransactions_head7.Name = "lblTransactions_head7"
        Me.lblTransactions_head7.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head7.TabIndex = 20
        Me.lblTransactions_head7.Text = "i/o4"
        Me.lblTransactions_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head6.Location = New System.Drawing.Point(247, 1)
        Me.lblTransactions_head6.Name = "lblTransactions_head6"
        Me.lblTransactions_head6.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head6.TabIndex = 19
        Me.lblTransactions_head6.Text = "i/o3"
        Me.lblTransactions_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head5.Location = New System.Drawing.Point(212, 1)
        Me.lblTransactions_head5.Name = "lblTransactions_head5"
        Me.lblTransactions_head5.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head5.TabIndex = 18
        Me.lblTransactions_head5.Text = "i/o2"
        Me.lblTransactions_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head4.Location = New System.Drawing.Point(180, 1)
        Me.lblTransactions_head4.Name = "lblTransactions_head4"
        Me.lblTransactions_head4.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head4.TabIndex = 17
        Me.lblTransactions_head4.Text = "i/o1"
        Me.lblTransactions_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head3.Location = New System.Drawing.Point(147, 1)
        Me.lblTransactions_head3.Name = "lblTransactions_head3"
        Me.lblTransactions_head3.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head3.TabIndex = 16
        Me.lblTransactions_head3.Text = "i/o0"
        Me.lblTransactions_head14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head14.Location = New System.Drawing.Point(516, 1)
        Me.lblTransactions_head14.Name = "lblTransactions_head14"
        Me.lblTransactions_head14.Size = New System.Drawing.Size(28, 19)
        Me.lblTransactions_head14.TabIndex = 15
        Me.lblTransactions_head14.Text = "C2"
        Me.lblTransactions_head17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head17.Location = New System.Drawing.Point(636, 1)
        Me.lblTransactions_head17.Name = "lblTransactions_head17"
        Me.lblTransactions_head17.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head17.TabIndex = 14
        Me.lblTransactions_head17.Text = "Stop"
        Me.lblTransactions_head19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head19.Location = New System.Drawing.Point(714, 1)
        Me.lblTransactions_head19.Name = "lblTransactions_head19"
        Me.lblTransactions_head19.Size = New System.Drawing.Size(42, 19)
        Me.lblTransactions_head19.TabIndex = 6
        Me.lblTransactions_head19.Text = "ORT"
        Me.lblTransactions_head18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head18.Location = New System.Drawing.Point(685, 1)
        Me.lblTransactions_head18.Name = "lblTransactions_head18"
        Me.lblTransactions_head18.Size = New System.Drawing.Size(31, 19)
        Me.lblTransactions_head18.TabIndex = 13
        Me.lblTransactions_head18.Text = "SR"
        Me.lblTransactions_head16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head16.Location = New System.Drawing.Point(588, 1)
        Me.lblTransactions_head16.Name = "lblTransactions_head16"
        Me.lblTransactions_head16.Size = New System.Drawing.Size(48, 19)
        Me.lblTransactions_head16.TabIndex = 5
        Me.lblTransactions_head16.Text = "Stime"
        Me.lblTransactions_head15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head15.Location = New System.Drawing.Point(542, 1)
        Me.lblTransactions_head15.Name = "lblTransactions_head15"
        Me.lblTransactions_head15.Size = New System.Drawing.Size(54, 19)
        Me.lblTransactions_head15.TabIndex = 4
        Me.lblTransactions_head15.Text = "Rtime"
        Me.lblTransactions_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head2.Location = New System.Drawing.Point(97, 1)
        Me.lblTransactions_head2.Name = "lblTransactions_head2"
        Me.lblTransactions_head2.Size = New System.Drawing.Size(59, 19)
        Me.lblTransactions_head2.TabIndex = 3
        Me.lblTransactions_head2.Text = "Status"
        Me.lblTransactions_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_head1.Location = New System.Drawing.Point(4, 1)
        Me.lblTransactions_head1.Name = "lblTransactions_head1"
        Me.lblTransactions_head1.Size = New System.Drawing.Size(105, 19)
        Me.lblTransactions_head1.TabIndex = 2
        Me.lblTransactions_head1.Text = "Time"
        Me.gpbTransaction.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTransaction.BackColor = System.Drawing.Color.Transparent
        Me.gpbTransaction.Controls.Add(Me.btnTransaction_previous_hour)
        Me.gpbTransaction.Controls.Add(Me.btnTransaction_next_hour)
        Me.gpbTransaction.Controls.Add(Me.btnTransactions_show_hour)
        Me.gpbTransaction.Controls.Add(Me.cmbTransactions_hour)
        Me.gpbTransaction.Controls.Add(Me.picTransaction)
        Me.gpbTransaction.Controls.Add(Me.lblTransactions)
        Me.gpbTransaction.Location = New System.Drawing.Point(1, 6)
        Me.gpbTransaction.Name = "gpbTransaction"
        Me.gpbTransaction.Size = New System.Drawing.Size(994, 35)
        Me.gpbTransaction.TabIndex = 74
        Me.gpbTransaction.TabStop = False
        Me.btnTransaction_previous_hour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransaction_previous_hour.Image = CType(resources.GetObject("btnTransaction_previous_hour.Image"), System.Drawing.Image)
        Me.btnTransaction_previous_hour.Location = New System.Drawing.Point(907, 6)
        Me.btnTransaction_previous_hour.Name = "btnTransaction_previous_hour"
        Me.btnTransaction_previous_hour.Size = New System.Drawing.Size(25, 25)
        Me.btnTransaction_previous_hour.TabIndex = 33
        Me.btnTransaction_previous_hour.UseVisualStyleBackColor = True
        Me.btnTransaction_next_hour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransaction_next_hour.Image = CType(resources.GetObject("btnTransaction_next_hour.Image"), System.Drawing.Image)
        Me.btnTransaction_next_hour.Location = New System.Drawing.Point(939, 6)
        Me.btnTransaction_next_hour.Name = "btnTransaction_next_hour"
        Me.btnTransaction_next_hour.Size = New System.Drawing.Size(25, 25)
        Me.btnTransaction_next_hour.TabIndex = 31
        Me.btnTransaction_next_hour.UseVisualStyleBackColor = True
        Me.btnTransactions_show_hour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransactions_show_hour.Location = New System.Drawing.Point(817, 7)
        Me.btnTransactions_show_hour.Name = "btnTransactions_show_hour"
        Me.btnTransactions_show_hour.Size = New System.Drawing.Size(75, 20)
        Me.btnTransactions_show_hour.TabIndex = 30
        Me.btnTransactions_show_hour.Text = "Show"
        Me.btnTransactions_show_hour.UseVisualStyleBackColor = True
        Me.cmbTransactions_hour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTransactions_hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTransactions_hour.FormattingEnabled = True
        Me.cmbTransactions_hour.Location = New System.Drawing.Point(763, 6)
        Me.cmbTransactions_hour.Name = "cmbTransactions_hour"
        Me.cmbTransactions_hour.Size = New System.Drawing.Size(47, 21)
        Me.cmbTransactions_hour.TabIndex = 29
        Me.picTransaction.Image = CType(resources.GetObject("picTransaction.Image"), System.Drawing.Image)
        Me.picTransaction.Location = New System.Drawing.Point(8, 9)
        Me.picTransaction.Name = "picTransaction"
        Me.picTransaction.Size = New System.Drawing.Size(24, 24)
        Me.picTransaction.TabIndex = 1
        Me.picTransaction.TabStop = False
        Me.lblTransactions.AutoSize = True
        Me.lblTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions.Location = New System.Drawing.Point(34, 10)
        Me.lblTransactions.Name = "lblTransactions"
        Me.lblTransactions.Size = New System.Drawing.Size(112, 20)
        Me.lblTransactions.TabIndex = 0
        Me.lblTransactions.Text = "Transactions"
        Me.btnTransactions_scroll_up.Image = CType(resources.GetObject("btnTransactions_scroll_up.Image"), System.Drawing.Image)
        Me.btnTransactions_scroll_up.Location = New System.Drawing.Point(971, 75)
        Me.btnTransactions_scroll_up.Name = "btnTransactions_scroll_up"
        Me.btnTransactions_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnTransactions_scroll_up.TabIndex = 99
        Me.btnTransactions_scroll_up.UseVisualStyleBackColor = True
        Me.tabpUpdate_transaction.Controls.Add(Me.btnUpdate_transactions_cancel)
        Me.tabpUpdate_transaction.Controls.Add(Me.btnUpdate_transactions_save)
        Me.tabpUpdate_transaction.Controls.Add(Me.gpbUpdate_transaction)
        Me.tabpUpdate_transaction.Controls.Add(Me.gpbUpdate_transaction_head)
        Me.tabpUpdate_transaction.Location = New System.Drawing.Point(4, 22)
        Me.tabpUpdate_transaction.Name = "tabpUpdate_transaction"
        Me.tabpUpdate_transaction.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpUpdate_transaction.Size = New System.Drawing.Size(1000, 656)
        Me.tabpUpdate_transaction.TabIndex = 15
        Me.tabpUpdate_transaction.Text = "Update transaction"
        Me.tabpUpdate_transaction.UseVisualStyleBackColor = True
        Me.btnUpdate_transactions_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_transactions_cancel.Location = New System.Drawing.Point(912, 610)
        Me.btnUpdate_transactions_cancel.Name = "btnUpdate_transactions_cancel"
        Me.btnUpdate_transactions_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnUpdate_transactions_cancel.TabIndex = 86
        Me.btnUpdate_transactions_cancel.Text = "Cancel"
        Me.btnUpdate_transactions_cancel.UseVisualStyleBackColor = True
        Me.btnUpdate_transactions_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_transactions_save.Location = New System.Drawing.Point(816, 610)
        Me.btnUpdate_transactions_save.Name = "btnUpdate_transactions_save"
        Me.btnUpdate_transactions_save.Size = New System.Drawing.Size(90, 25)
        Me.btnUpdate_transactions_save.TabIndex = 85
        Me.btnUpdate_transactions_save.Text = "Save"
        Me.btnUpdate_transactions_save.UseVisualStyleBackColor = True
        Me.gpbUpdate_transaction.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbUpdate_transaction.Controls.Add(Me.cmbUpdate_transactions_stop_reason)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_shift)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_shift_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_response_time)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_response_time_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_prod_order)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_prod_order_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_stop_reason_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_stop)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_stop_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_rtime)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_rtime_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_time_stop)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_time_stop_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_counter2)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_counter2_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_status_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io9)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io9_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io8)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io8_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io7)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io7_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io6)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io6_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io5)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io5_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io4)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io4_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io3)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io3_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io2)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io2_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io1)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io1_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_company_id)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_company_id_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_record_nr)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_record_nr_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.txtUpdate_transactions_counter1)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_machine)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_counter1_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_machine_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io0)
        Me.gpbUpdate_transaction.Controls.Add(Me.cmbUpdate_transactions_status)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_io0_head)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_trans_time)
        Me.gpbUpdate_transaction.Controls.Add(Me.lblUpdate_transactions_trans_time_head)
        Me.gpbUpdate_transaction.Location = New System.Drawing.Point(166, 41)
        Me.gpbUpdate_transaction.Name = "gpbUpdate_transaction"
        Me.gpbUpdate_transaction.Size = New System.Drawing.Size(836, 563)
        Me.gpbUpdate_transaction.TabIndex = 84
        Me.gpbUpdate_transaction.TabStop = False
        Me.cmbUpdate_transactions_stop_reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpdate_transactions_stop_reason.FormattingEnabled = True
        Me.cmbUpdate_transactions_stop_reason.Location = New System.Drawing.Point(170, 440)
        Me.cmbUpdate_transactions_stop_reason.Name = "cmbUpdate_transactions_stop_reason"
        Me.cmbUpdate_transactions_stop_reason.Size = New System.Drawing.Size(230, 21)
        Me.cmbUpdate_transactions_stop_reason.TabIndex = 7
        Me.txtUpdate_transactions_shift.Location = New System.Drawing.Point(170, 517)
        Me.txtUpdate_transactions_shift.Name = "txtUpdate_transactions_shift"
        Me.txtUpdate_transactions_shift.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_shift.TabIndex = 10
        Me.lblUpdate_transactions_shift_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_shift_head.Location = New System.Drawing.Point(6, 518)
        Me.lblUpdate_transactions_shift_head.Name = "lblUpdate_transactions_shift_head"
        Me.lblUpdate_transactions_shift_head.Size = New System.Drawing.Size(105, 19)
        Me.lblUpdate_transactions_shift_head.TabIndex = 126
        Me.lblUpdate_transactions_shift_head.Text = "Shift"
        Me.txtUpdate_transactions_response_time.Location = New System.Drawing.Point(170, 491)
        Me.txtUpdate_transactions_response_time.Name = "txtUpdate_transactions_response_time"
        Me.txtUpdate_transactions_response_time.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_response_time.TabIndex = 9
        Me.lblUpdate_transactions_response_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_response_time_head.Location = New System.Drawing.Point(6, 492)
        Me.lblUpdate_transactions_response_time_head.Name = "lblUpdate_transactions_response_time_head"
        Me.lblUpdate_transactions_response_time_head.Size = New System.Drawing.Size(146, 19)
        Me.lblUpdate_transactions_response_time_head.TabIndex = 124
        Me.lblUpdate_transactions_response_time_head.Text = "Time of response"
        Me.txtUpdate_transactions_prod_order.Location = New System.Drawing.Point(170, 465)
        Me.txtUpdate_transactions_prod_order.Name = "txtUpdate_transactions_prod_order"
        Me.txtUpdate_transactions_prod_order.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_prod_order.TabIndex = 8
        Me.lblUpdate_transactions_prod_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_prod_order_head.Location = New System.Drawing.Point(6, 466)
        Me.lblUpdate_transactions_prod_order_head.Name = "lblUpdate_transactions_prod_order_head"
        Me.lblUpdate_transactions_prod_order_head.Size = New System.Drawing.Size(158, 19)
        Me.lblUpdate_transactions_prod_order_head.TabIndex = 122
        Me.lblUpdate_transactions_prod_order_head.Text = "Key productionorder"
        Me.lblUpdate_transactions_stop_reason_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_stop_reason_head.Location = New System.Drawing.Point(6, 440)
        Me.lblUpdate_transactions_stop_reason_head.Name = "lblUpdate_transactions_stop_reason_head"
        Me.lblUpdate_transactions_stop_reason_head.Size = New System.Drawing.Size(105, 19)
        Me.lblUpdate_transactions_stop_reason_head.TabIndex = 120
        Me.lblUpdate_transactions_stop_reason_head.Text = "Stopreason"
        Me.txtUpdate_transactions_stop.Location = New System.Drawing.Point(170, 413)
        Me.txtUpdate_transactions_stop.Name = "txtUpdate_transactions_stop"
        Me.txtUpdate_transactions_stop.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_stop.TabIndex = 6
        Me.lblUpdate_transactions_stop_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_stop_head.Location = New System.Drawing.Point(6, 414)
        Me.lblUpdate_transactions_stop_head.Name = "lblUpdate_transactions_stop_head"
        Me.lblUpdate_transactions_stop_head.Size = New System.Drawing.Size(105, 19)
        Me.lblUpdate_transactions_stop_head.TabIndex = 118
        Me.lblUpdate_transactions_stop_head.Text = "Stop"
        Me.txtUpdate_transactions_rtime.Location = New System.Drawing.Point(170, 361)
        Me.txtUpdate_transactions_rtime.Name = "txtUpdate_transactions_rtime"
        Me.txtUpdate_transactions_rtime.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_rtime.TabIndex = 4
        Me.lblUpdate_transactions_rtime_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_rtime_head.Location = New System.Drawing.Point(6, 362)
        Me.lblUpdate_transactions_rtime_head.Name = "lblUpdate_transactions_rtime_head"
        Me.lblUpdate_transactions_rtime_head.Size = New System.Drawing.Size(105, 19)
        Me.lblUpdate_transactions_rtime_head.TabIndex = 116
        Me.lblUpdate_transactions_rtime_head.Text = "Running time"
        Me.txtUpdate_transactions_time_stop.Location = New System.Drawing.Point(170, 387)
        Me.txtUpdate_transactions_time_stop.Name = "txtUpdate_transactions_time_stop"
        Me.txtUpdate_transactions_time_stop.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_time_stop.TabIndex = 5
        Me.lblUpdate_transactions_time_stop_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_time_stop_head.Location = New System.Drawing.Point(6, 388)
        Me.lblUpdate_transactions_time_stop_head.Name = "lblUpdate_transactions_time_stop_head"
        Me.lblUpdate_transactions_time_stop_head.Size = New System.Drawing.Size(105, 19)
        Me.lblUpdate_transactions_time_stop_head.TabIndex = 114
        Me.lblUpdate_transactions_time_stop_head.Text = "Time of stop"
        Me.txtUpdate_transactions_counter2.Location = New System.Drawing.Point(170, 335)
        Me.txtUpdate_transactions_counter2.Name = "txtUpdate_transactions_counter2"
        Me.txtUpdate_transactions_counter2.Size = New System.Drawing.Size(230, 21)
        Me.txtUpdate_transactions_counter2.TabIndex = 3
        Me.lblUpdate_transactions_counter2_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transactions_counter2_head.Location = New System.Drawing.Point(6, 336)
        Me.lblUpdate_transactions_counter2_head.Name = "lblUpdate_transactions_counter2_head"
    End Sub

End Class
