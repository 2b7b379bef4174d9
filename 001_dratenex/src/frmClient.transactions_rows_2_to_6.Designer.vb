Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblTransactions_rtime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime6.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime6.Name = "lblTransactions_rtime6"
        Me.lblTransactions_rtime6.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime6.TabIndex = 5
        Me.lblTransactions_rtime6.Text = "20000"
        Me.lblTransactions_rtime6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_6
        '
        Me.lblTransactions_io9_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_6.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_6.Name = "lblTransactions_io9_6"
        Me.lblTransactions_io9_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_6.TabIndex = 31
        Me.lblTransactions_io9_6.Text = "40000"
        '
        'lblTransactions_io8_6
        '
        Me.lblTransactions_io8_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_6.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_6.Name = "lblTransactions_io8_6"
        Me.lblTransactions_io8_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_6.TabIndex = 30
        Me.lblTransactions_io8_6.Text = "40000"
        '
        'lblTransactions_io7_6
        '
        Me.lblTransactions_io7_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_6.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_6.Name = "lblTransactions_io7_6"
        Me.lblTransactions_io7_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_6.TabIndex = 29
        Me.lblTransactions_io7_6.Text = "40000"
        '
        'lblTransactions_io6_6
        '
        Me.lblTransactions_io6_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_6.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_6.Name = "lblTransactions_io6_6"
        Me.lblTransactions_io6_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_6.TabIndex = 28
        Me.lblTransactions_io6_6.Text = "40000"
        '
        'lblTransactions_io5_6
        '
        Me.lblTransactions_io5_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_6.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_6.Name = "lblTransactions_io5_6"
        Me.lblTransactions_io5_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_6.TabIndex = 27
        Me.lblTransactions_io5_6.Text = "40000"
        '
        'lblTransactions_io4_6
        '
        Me.lblTransactions_io4_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_6.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_6.Name = "lblTransactions_io4_6"
        Me.lblTransactions_io4_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_6.TabIndex = 26
        Me.lblTransactions_io4_6.Text = "40000"
        '
        'lblTransactions_io3_6
        '
        Me.lblTransactions_io3_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_6.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_6.Name = "lblTransactions_io3_6"
        Me.lblTransactions_io3_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_6.TabIndex = 25
        Me.lblTransactions_io3_6.Text = "40000"
        '
        'lblTransactions_io2_6
        '
        Me.lblTransactions_io2_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_6.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_6.Name = "lblTransactions_io2_6"
        Me.lblTransactions_io2_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_6.TabIndex = 24
        Me.lblTransactions_io2_6.Text = "40000"
        '
        'lblTransactions_io1_6
        '
        Me.lblTransactions_io1_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_6.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_6.Name = "lblTransactions_io1_6"
        Me.lblTransactions_io1_6.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_6.TabIndex = 23
        Me.lblTransactions_io1_6.Text = "40000"
        '
        'lblTransactions_io0_6
        '
        Me.lblTransactions_io0_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_6.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_6.Name = "lblTransactions_io0_6"
        Me.lblTransactions_io0_6.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_6.TabIndex = 22
        Me.lblTransactions_io0_6.Text = "40000"
        '
        'lblTransactions_c1_6
        '
        Me.lblTransactions_c1_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_6.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_6.Name = "lblTransactions_c1_6"
        Me.lblTransactions_c1_6.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_6.TabIndex = 21
        Me.lblTransactions_c1_6.Text = "101"
        '
        'lblTransactions_stop6
        '
        Me.lblTransactions_stop6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop6.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop6.Name = "lblTransactions_stop6"
        Me.lblTransactions_stop6.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop6.TabIndex = 20
        Me.lblTransactions_stop6.Text = "1000"
        Me.lblTransactions_stop6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort6
        '
        Me.lblTransactions_ort6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort6.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort6.Name = "lblTransactions_ort6"
        Me.lblTransactions_ort6.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort6.TabIndex = 15
        Me.lblTransactions_ort6.Text = "1000"
        Me.lblTransactions_ort6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr6
        '
        Me.lblTransactions_sr6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr6.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr6.Name = "lblTransactions_sr6"
        Me.lblTransactions_sr6.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr6.TabIndex = 19
        Me.lblTransactions_sr6.Text = "100000"
        Me.lblTransactions_sr6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq6
        '
        Me.lblTransactions_sq6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq6.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq6.Name = "lblTransactions_sq6"
        Me.lblTransactions_sq6.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq6.TabIndex = 18
        Me.lblTransactions_sq6.Text = "1"
        '
        'picTransactions_ss6
        '
        Me.picTransactions_ss6.Image = CType(resources.GetObject("picTransactions_ss6.Image"), System.Drawing.Image)
        Me.picTransactions_ss6.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss6.Name = "picTransactions_ss6"
        Me.picTransactions_ss6.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss6.TabIndex = 17
        Me.picTransactions_ss6.TabStop = False
        '
        'picTransactions_sr6
        '
        Me.picTransactions_sr6.Image = CType(resources.GetObject("picTransactions_sr6.Image"), System.Drawing.Image)
        Me.picTransactions_sr6.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr6.Name = "picTransactions_sr6"
        Me.picTransactions_sr6.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr6.TabIndex = 16
        Me.picTransactions_sr6.TabStop = False
        '
        'lblTransactions_pt6
        '
        Me.lblTransactions_pt6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt6.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt6.Name = "lblTransactions_pt6"
        Me.lblTransactions_pt6.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt6.TabIndex = 13
        Me.lblTransactions_pt6.Text = "C"
        '
        'lblTransactions_c2_6
        '
        Me.lblTransactions_c2_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_6.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_6.Name = "lblTransactions_c2_6"
        Me.lblTransactions_c2_6.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_6.TabIndex = 12
        Me.lblTransactions_c2_6.Text = "101"
        '
        'lblTransactions_stime6
        '
        Me.lblTransactions_stime6.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime6.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime6.Name = "lblTransactions_stime6"
        Me.lblTransactions_stime6.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime6.TabIndex = 11
        Me.lblTransactions_stime6.Text = "500000"
        Me.lblTransactions_stime6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions5
        '
        Me.pnlTransactions5.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions5.Controls.Add(Me.picTransactions_flag5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_time5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_rtime5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io9_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io8_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io7_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io6_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io5_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io4_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io3_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io2_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io1_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_io0_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_c1_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_stop5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_ort5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_sr5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_sq5)
        Me.pnlTransactions5.Controls.Add(Me.picTransactions_ss5)
        Me.pnlTransactions5.Controls.Add(Me.picTransactions_sr5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_pt5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_c2_5)
        Me.pnlTransactions5.Controls.Add(Me.lblTransactions_stime5)
        Me.pnlTransactions5.Location = New System.Drawing.Point(166, 187)
        Me.pnlTransactions5.Name = "pnlTransactions5"
        Me.pnlTransactions5.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions5.TabIndex = 103
        '
        'picTransactions_flag5
        '
        Me.picTransactions_flag5.Image = CType(resources.GetObject("picTransactions_flag5.Image"), System.Drawing.Image)
        Me.picTransactions_flag5.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag5.Name = "picTransactions_flag5"
        Me.picTransactions_flag5.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag5.TabIndex = 33
        Me.picTransactions_flag5.TabStop = False
        '
        'lblTransactions_time5
        '
        Me.lblTransactions_time5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time5.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time5.Name = "lblTransactions_time5"
        Me.lblTransactions_time5.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time5.TabIndex = 2
        Me.lblTransactions_time5.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime5
        '
        Me.lblTransactions_rtime5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime5.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime5.Name = "lblTransactions_rtime5"
        Me.lblTransactions_rtime5.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime5.TabIndex = 5
        Me.lblTransactions_rtime5.Text = "20000"
        Me.lblTransactions_rtime5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_5
        '
        Me.lblTransactions_io9_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_5.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_5.Name = "lblTransactions_io9_5"
        Me.lblTransactions_io9_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_5.TabIndex = 31
        Me.lblTransactions_io9_5.Text = "40000"
        '
        'lblTransactions_io8_5
        '
        Me.lblTransactions_io8_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_5.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_5.Name = "lblTransactions_io8_5"
        Me.lblTransactions_io8_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_5.TabIndex = 30
        Me.lblTransactions_io8_5.Text = "40000"
        '
        'lblTransactions_io7_5
        '
        Me.lblTransactions_io7_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_5.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_5.Name = "lblTransactions_io7_5"
        Me.lblTransactions_io7_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_5.TabIndex = 29
        Me.lblTransactions_io7_5.Text = "40000"
        '
        'lblTransactions_io6_5
        '
        Me.lblTransactions_io6_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_5.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_5.Name = "lblTransactions_io6_5"
        Me.lblTransactions_io6_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_5.TabIndex = 28
        Me.lblTransactions_io6_5.Text = "40000"
        '
        'lblTransactions_io5_5
        '
        Me.lblTransactions_io5_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_5.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_5.Name = "lblTransactions_io5_5"
        Me.lblTransactions_io5_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_5.TabIndex = 27
        Me.lblTransactions_io5_5.Text = "40000"
        '
        'lblTransactions_io4_5
        '
        Me.lblTransactions_io4_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_5.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_5.Name = "lblTransactions_io4_5"
        Me.lblTransactions_io4_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_5.TabIndex = 26
        Me.lblTransactions_io4_5.Text = "40000"
        '
        'lblTransactions_io3_5
        '
        Me.lblTransactions_io3_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_5.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_5.Name = "lblTransactions_io3_5"
        Me.lblTransactions_io3_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_5.TabIndex = 25
        Me.lblTransactions_io3_5.Text = "40000"
        '
        'lblTransactions_io2_5
        '
        Me.lblTransactions_io2_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_5.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_5.Name = "lblTransactions_io2_5"
        Me.lblTransactions_io2_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_5.TabIndex = 24
        Me.lblTransactions_io2_5.Text = "40000"
        '
        'lblTransactions_io1_5
        '
        Me.lblTransactions_io1_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_5.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_5.Name = "lblTransactions_io1_5"
        Me.lblTransactions_io1_5.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_5.TabIndex = 23
        Me.lblTransactions_io1_5.Text = "40000"
        '
        'lblTransactions_io0_5
        '
        Me.lblTransactions_io0_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_5.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_5.Name = "lblTransactions_io0_5"
        Me.lblTransactions_io0_5.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_5.TabIndex = 22
        Me.lblTransactions_io0_5.Text = "40000"
        '
        'lblTransactions_c1_5
        '
        Me.lblTransactions_c1_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_5.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_5.Name = "lblTransactions_c1_5"
        Me.lblTransactions_c1_5.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_5.TabIndex = 21
        Me.lblTransactions_c1_5.Text = "101"
        '
        'lblTransactions_stop5
        '
        Me.lblTransactions_stop5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop5.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop5.Name = "lblTransactions_stop5"
        Me.lblTransactions_stop5.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop5.TabIndex = 20
        Me.lblTransactions_stop5.Text = "1000"
        Me.lblTransactions_stop5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort5
        '
        Me.lblTransactions_ort5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort5.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort5.Name = "lblTransactions_ort5"
        Me.lblTransactions_ort5.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort5.TabIndex = 15
        Me.lblTransactions_ort5.Text = "1000"
        Me.lblTransactions_ort5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr5
        '
        Me.lblTransactions_sr5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr5.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr5.Name = "lblTransactions_sr5"
        Me.lblTransactions_sr5.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr5.TabIndex = 19
        Me.lblTransactions_sr5.Text = "100000"
        Me.lblTransactions_sr5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq5
        '
        Me.lblTransactions_sq5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq5.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq5.Name = "lblTransactions_sq5"
        Me.lblTransactions_sq5.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq5.TabIndex = 18
        Me.lblTransactions_sq5.Text = "1"
        '
        'picTransactions_ss5
        '
        Me.picTransactions_ss5.Image = CType(resources.GetObject("picTransactions_ss5.Image"), System.Drawing.Image)
        Me.picTransactions_ss5.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss5.Name = "picTransactions_ss5"
        Me.picTransactions_ss5.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss5.TabIndex = 17
        Me.picTransactions_ss5.TabStop = False
        '
        'picTransactions_sr5
        '
        Me.picTransactions_sr5.Image = CType(resources.GetObject("picTransactions_sr5.Image"), System.Drawing.Image)
        Me.picTransactions_sr5.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr5.Name = "picTransactions_sr5"
        Me.picTransactions_sr5.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr5.TabIndex = 16
        Me.picTransactions_sr5.TabStop = False
        '
        'lblTransactions_pt5
        '
        Me.lblTransactions_pt5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt5.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt5.Name = "lblTransactions_pt5"
        Me.lblTransactions_pt5.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt5.TabIndex = 13
        Me.lblTransactions_pt5.Text = "C"
        '
        'lblTransactions_c2_5
        '
        Me.lblTransactions_c2_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_5.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_5.Name = "lblTransactions_c2_5"
        Me.lblTransactions_c2_5.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_5.TabIndex = 12
        Me.lblTransactions_c2_5.Text = "101"
        '
        'lblTransactions_stime5
        '
        Me.lblTransactions_stime5.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime5.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime5.Name = "lblTransactions_stime5"
        Me.lblTransactions_stime5.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime5.TabIndex = 11
        Me.lblTransactions_stime5.Text = "500000"
        Me.lblTransactions_stime5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions4
        '
        Me.pnlTransactions4.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions4.Controls.Add(Me.picTransactions_flag4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_time4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_rtime4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io9_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io8_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io7_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io6_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io5_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io4_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io3_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io2_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io1_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_io0_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_c1_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_stop4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_ort4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_sr4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_sq4)
        Me.pnlTransactions4.Controls.Add(Me.picTransactions_ss4)
        Me.pnlTransactions4.Controls.Add(Me.picTransactions_sr4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_pt4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_c2_4)
        Me.pnlTransactions4.Controls.Add(Me.lblTransactions_stime4)
        Me.pnlTransactions4.Location = New System.Drawing.Point(166, 158)
        Me.pnlTransactions4.Name = "pnlTransactions4"
        Me.pnlTransactions4.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions4.TabIndex = 102
        '
        'picTransactions_flag4
        '
        Me.picTransactions_flag4.Image = CType(resources.GetObject("picTransactions_flag4.Image"), System.Drawing.Image)
        Me.picTransactions_flag4.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag4.Name = "picTransactions_flag4"
        Me.picTransactions_flag4.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag4.TabIndex = 33
        Me.picTransactions_flag4.TabStop = False
        '
        'lblTransactions_time4
        '
        Me.lblTransactions_time4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time4.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time4.Name = "lblTransactions_time4"
        Me.lblTransactions_time4.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time4.TabIndex = 2
        Me.lblTransactions_time4.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime4
        '
        Me.lblTransactions_rtime4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime4.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime4.Name = "lblTransactions_rtime4"
        Me.lblTransactions_rtime4.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime4.TabIndex = 5
        Me.lblTransactions_rtime4.Text = "20000"
        Me.lblTransactions_rtime4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_4
        '
        Me.lblTransactions_io9_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_4.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_4.Name = "lblTransactions_io9_4"
        Me.lblTransactions_io9_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_4.TabIndex = 31
        Me.lblTransactions_io9_4.Text = "40000"
        '
        'lblTransactions_io8_4
        '
        Me.lblTransactions_io8_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_4.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_4.Name = "lblTransactions_io8_4"
        Me.lblTransactions_io8_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_4.TabIndex = 30
        Me.lblTransactions_io8_4.Text = "40000"
        '
        'lblTransactions_io7_4
        '
        Me.lblTransactions_io7_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_4.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_4.Name = "lblTransactions_io7_4"
        Me.lblTransactions_io7_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_4.TabIndex = 29
        Me.lblTransactions_io7_4.Text = "40000"
        '
        'lblTransactions_io6_4
        '
        Me.lblTransactions_io6_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_4.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_4.Name = "lblTransactions_io6_4"
        Me.lblTransactions_io6_4.Size = New System.Drawing.Size(42, 15)
        Me.lblTransactions_io6_4.TabIndex = 28
        Me.lblTransactions_io6_4.Text = "40000"
        '
        'lblTransactions_io5_4
        '
        Me.lblTransactions_io5_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_4.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_4.Name = "lblTransactions_io5_4"
        Me.lblTransactions_io5_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_4.TabIndex = 27
        Me.lblTransactions_io5_4.Text = "40000"
        '
        'lblTransactions_io4_4
        '
        Me.lblTransactions_io4_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_4.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_4.Name = "lblTransactions_io4_4"
        Me.lblTransactions_io4_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_4.TabIndex = 26
        Me.lblTransactions_io4_4.Text = "40000"
        '
        'lblTransactions_io3_4
        '
        Me.lblTransactions_io3_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_4.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_4.Name = "lblTransactions_io3_4"
        Me.lblTransactions_io3_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_4.TabIndex = 25
        Me.lblTransactions_io3_4.Text = "40000"
        '
        'lblTransactions_io2_4
        '
        Me.lblTransactions_io2_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_4.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_4.Name = "lblTransactions_io2_4"
        Me.lblTransactions_io2_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_4.TabIndex = 24
        Me.lblTransactions_io2_4.Text = "40000"
        '
        'lblTransactions_io1_4
        '
        Me.lblTransactions_io1_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_4.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_4.Name = "lblTransactions_io1_4"
        Me.lblTransactions_io1_4.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_4.TabIndex = 23
        Me.lblTransactions_io1_4.Text = "40000"
        '
        'lblTransactions_io0_4
        '
        Me.lblTransactions_io0_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_4.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_4.Name = "lblTransactions_io0_4"
        Me.lblTransactions_io0_4.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_4.TabIndex = 22
        Me.lblTransactions_io0_4.Text = "40000"
        '
        'lblTransactions_c1_4
        '
        Me.lblTransactions_c1_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_4.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_4.Name = "lblTransactions_c1_4"
        Me.lblTransactions_c1_4.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_4.TabIndex = 21
        Me.lblTransactions_c1_4.Text = "101"
        '
        'lblTransactions_stop4
        '
        Me.lblTransactions_stop4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop4.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop4.Name = "lblTransactions_stop4"
        Me.lblTransactions_stop4.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop4.TabIndex = 20
        Me.lblTransactions_stop4.Text = "1000"
        Me.lblTransactions_stop4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort4
        '
        Me.lblTransactions_ort4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort4.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort4.Name = "lblTransactions_ort4"
        Me.lblTransactions_ort4.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort4.TabIndex = 15
        Me.lblTransactions_ort4.Text = "1000"
        Me.lblTransactions_ort4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr4
        '
        Me.lblTransactions_sr4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr4.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr4.Name = "lblTransactions_sr4"
        Me.lblTransactions_sr4.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr4.TabIndex = 19
        Me.lblTransactions_sr4.Text = "100000"
        Me.lblTransactions_sr4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq4
        '
        Me.lblTransactions_sq4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq4.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq4.Name = "lblTransactions_sq4"
        Me.lblTransactions_sq4.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq4.TabIndex = 18
        Me.lblTransactions_sq4.Text = "1"
        '
        'picTransactions_ss4
        '
        Me.picTransactions_ss4.Image = CType(resources.GetObject("picTransactions_ss4.Image"), System.Drawing.Image)
        Me.picTransactions_ss4.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss4.Name = "picTransactions_ss4"
        Me.picTransactions_ss4.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss4.TabIndex = 17
        Me.picTransactions_ss4.TabStop = False
        '
        'picTransactions_sr4
        '
        Me.picTransactions_sr4.Image = CType(resources.GetObject("picTransactions_sr4.Image"), System.Drawing.Image)
        Me.picTransactions_sr4.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr4.Name = "picTransactions_sr4"
        Me.picTransactions_sr4.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr4.TabIndex = 16
        Me.picTransactions_sr4.TabStop = False
        '
        'lblTransactions_pt4
        '
        Me.lblTransactions_pt4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt4.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt4.Name = "lblTransactions_pt4"
        Me.lblTransactions_pt4.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt4.TabIndex = 13
        Me.lblTransactions_pt4.Text = "C"
        '
        'lblTransactions_c2_4
        '
        Me.lblTransactions_c2_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_4.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_4.Name = "lblTransactions_c2_4"
        Me.lblTransactions_c2_4.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_4.TabIndex = 12
        Me.lblTransactions_c2_4.Text = "101"
        '
        'lblTransactions_stime4
        '
        Me.lblTransactions_stime4.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime4.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime4.Name = "lblTransactions_stime4"
        Me.lblTransactions_stime4.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime4.TabIndex = 11
        Me.lblTransactions_stime4.Text = "500000"
        Me.lblTransactions_stime4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions3
        '
        Me.pnlTransactions3.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions3.Controls.Add(Me.picTransactions_flag3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_time3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_rtime3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io9_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io8_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io7_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io6_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io5_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io4_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io3_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io2_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io1_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_io0_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_c1_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_stop3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_ort3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_sr3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_sq3)
        Me.pnlTransactions3.Controls.Add(Me.picTransactions_ss3)
        Me.pnlTransactions3.Controls.Add(Me.picTransactions_sr3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_pt3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_c2_3)
        Me.pnlTransactions3.Controls.Add(Me.lblTransactions_stime3)
        Me.pnlTransactions3.Location = New System.Drawing.Point(166, 129)
        Me.pnlTransactions3.Name = "pnlTransactions3"
        Me.pnlTransactions3.Size = New System.Drawing.Size(800, 23)
        Me.pnlTransactions3.TabIndex = 101
        '
        'picTransactions_flag3
        '
        Me.picTransactions_flag3.Image = CType(resources.GetObject("picTransactions_flag3.Image"), System.Drawing.Image)
        Me.picTransactions_flag3.Location = New System.Drawing.Point(116, 2)
        Me.picTransactions_flag3.Name = "picTransactions_flag3"
        Me.picTransactions_flag3.Size = New System.Drawing.Size(16, 16)
        Me.picTransactions_flag3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_flag3.TabIndex = 33
        Me.picTransactions_flag3.TabStop = False
        '
        'lblTransactions_time3
        '
        Me.lblTransactions_time3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_time3.Location = New System.Drawing.Point(1, 4)
        Me.lblTransactions_time3.Name = "lblTransactions_time3"
        Me.lblTransactions_time3.Size = New System.Drawing.Size(108, 15)
        Me.lblTransactions_time3.TabIndex = 2
        Me.lblTransactions_time3.Text = "2007-01-01 12:00:00"
        '
        'lblTransactions_rtime3
        '
        Me.lblTransactions_rtime3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_rtime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_rtime3.Location = New System.Drawing.Point(541, 4)
        Me.lblTransactions_rtime3.Name = "lblTransactions_rtime3"
        Me.lblTransactions_rtime3.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_rtime3.TabIndex = 5
        Me.lblTransactions_rtime3.Text = "20000"
        Me.lblTransactions_rtime3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_io9_3
        '
        Me.lblTransactions_io9_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io9_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io9_3.Location = New System.Drawing.Point(453, 4)
        Me.lblTransactions_io9_3.Name = "lblTransactions_io9_3"
        Me.lblTransactions_io9_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io9_3.TabIndex = 31
        Me.lblTransactions_io9_3.Text = "40000"
        '
        'lblTransactions_io8_3
        '
        Me.lblTransactions_io8_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io8_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io8_3.Location = New System.Drawing.Point(418, 4)
        Me.lblTransactions_io8_3.Name = "lblTransactions_io8_3"
        Me.lblTransactions_io8_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io8_3.TabIndex = 30
        Me.lblTransactions_io8_3.Text = "40000"
        '
        'lblTransactions_io7_3
        '
        Me.lblTransactions_io7_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io7_3.Location = New System.Drawing.Point(386, 4)
        Me.lblTransactions_io7_3.Name = "lblTransactions_io7_3"
        Me.lblTransactions_io7_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io7_3.TabIndex = 29
        Me.lblTransactions_io7_3.Text = "40000"
        '
        'lblTransactions_io6_3
        '
        Me.lblTransactions_io6_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io6_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io6_3.Location = New System.Drawing.Point(354, 4)
        Me.lblTransactions_io6_3.Name = "lblTransactions_io6_3"
        Me.lblTransactions_io6_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io6_3.TabIndex = 28
        Me.lblTransactions_io6_3.Text = "40000"
        '
        'lblTransactions_io5_3
        '
        Me.lblTransactions_io5_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io5_3.Location = New System.Drawing.Point(320, 4)
        Me.lblTransactions_io5_3.Name = "lblTransactions_io5_3"
        Me.lblTransactions_io5_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io5_3.TabIndex = 27
        Me.lblTransactions_io5_3.Text = "40000"
        '
        'lblTransactions_io4_3
        '
        Me.lblTransactions_io4_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io4_3.Location = New System.Drawing.Point(285, 4)
        Me.lblTransactions_io4_3.Name = "lblTransactions_io4_3"
        Me.lblTransactions_io4_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io4_3.TabIndex = 26
        Me.lblTransactions_io4_3.Text = "40000"
        '
        'lblTransactions_io3_3
        '
        Me.lblTransactions_io3_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io3_3.Location = New System.Drawing.Point(250, 4)
        Me.lblTransactions_io3_3.Name = "lblTransactions_io3_3"
        Me.lblTransactions_io3_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io3_3.TabIndex = 25
        Me.lblTransactions_io3_3.Text = "40000"
        '
        'lblTransactions_io2_3
        '
        Me.lblTransactions_io2_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io2_3.Location = New System.Drawing.Point(215, 4)
        Me.lblTransactions_io2_3.Name = "lblTransactions_io2_3"
        Me.lblTransactions_io2_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io2_3.TabIndex = 24
        Me.lblTransactions_io2_3.Text = "40000"
        '
        'lblTransactions_io1_3
        '
        Me.lblTransactions_io1_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io1_3.Location = New System.Drawing.Point(181, 4)
        Me.lblTransactions_io1_3.Name = "lblTransactions_io1_3"
        Me.lblTransactions_io1_3.Size = New System.Drawing.Size(37, 14)
        Me.lblTransactions_io1_3.TabIndex = 23
        Me.lblTransactions_io1_3.Text = "40000"
        '
        'lblTransactions_io0_3
        '
        Me.lblTransactions_io0_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_io0_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_io0_3.Location = New System.Drawing.Point(147, 4)
        Me.lblTransactions_io0_3.Name = "lblTransactions_io0_3"
        Me.lblTransactions_io0_3.Size = New System.Drawing.Size(342, 14)
        Me.lblTransactions_io0_3.TabIndex = 22
        Me.lblTransactions_io0_3.Text = "40000"
        '
        'lblTransactions_c1_3
        '
        Me.lblTransactions_c1_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c1_3.Location = New System.Drawing.Point(491, 4)
        Me.lblTransactions_c1_3.Name = "lblTransactions_c1_3"
        Me.lblTransactions_c1_3.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c1_3.TabIndex = 21
        Me.lblTransactions_c1_3.Text = "101"
        '
        'lblTransactions_stop3
        '
        Me.lblTransactions_stop3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stop3.Location = New System.Drawing.Point(635, 4)
        Me.lblTransactions_stop3.Name = "lblTransactions_stop3"
        Me.lblTransactions_stop3.Size = New System.Drawing.Size(37, 15)
        Me.lblTransactions_stop3.TabIndex = 20
        Me.lblTransactions_stop3.Text = "1000"
        Me.lblTransactions_stop3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_ort3
        '
        Me.lblTransactions_ort3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_ort3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_ort3.Location = New System.Drawing.Point(710, 4)
        Me.lblTransactions_ort3.Name = "lblTransactions_ort3"
        Me.lblTransactions_ort3.Size = New System.Drawing.Size(32, 15)
        Me.lblTransactions_ort3.TabIndex = 15
        Me.lblTransactions_ort3.Text = "1000"
        Me.lblTransactions_ort3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sr3
        '
        Me.lblTransactions_sr3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sr3.Location = New System.Drawing.Point(666, 4)
        Me.lblTransactions_sr3.Name = "lblTransactions_sr3"
        Me.lblTransactions_sr3.Size = New System.Drawing.Size(45, 15)
        Me.lblTransactions_sr3.TabIndex = 19
        Me.lblTransactions_sr3.Text = "100000"
        Me.lblTransactions_sr3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTransactions_sq3
        '
        Me.lblTransactions_sq3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_sq3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_sq3.Location = New System.Drawing.Point(759, 4)
        Me.lblTransactions_sq3.Name = "lblTransactions_sq3"
        Me.lblTransactions_sq3.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_sq3.TabIndex = 18
        Me.lblTransactions_sq3.Text = "1"
        '
        'picTransactions_ss3
        '
        Me.picTransactions_ss3.Image = CType(resources.GetObject("picTransactions_ss3.Image"), System.Drawing.Image)
        Me.picTransactions_ss3.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_ss3.Name = "picTransactions_ss3"
        Me.picTransactions_ss3.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_ss3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_ss3.TabIndex = 17
        Me.picTransactions_ss3.TabStop = False
        '
        'picTransactions_sr3
        '
        Me.picTransactions_sr3.Image = CType(resources.GetObject("picTransactions_sr3.Image"), System.Drawing.Image)
        Me.picTransactions_sr3.Location = New System.Drawing.Point(116, 5)
        Me.picTransactions_sr3.Name = "picTransactions_sr3"
        Me.picTransactions_sr3.Size = New System.Drawing.Size(13, 13)
        Me.picTransactions_sr3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransactions_sr3.TabIndex = 16
        Me.picTransactions_sr3.TabStop = False
        '
        'lblTransactions_pt3
        '
        Me.lblTransactions_pt3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_pt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_pt3.Location = New System.Drawing.Point(781, 4)
        Me.lblTransactions_pt3.Name = "lblTransactions_pt3"
        Me.lblTransactions_pt3.Size = New System.Drawing.Size(17, 15)
        Me.lblTransactions_pt3.TabIndex = 13
        Me.lblTransactions_pt3.Text = "C"
        '
        'lblTransactions_c2_3
        '
        Me.lblTransactions_c2_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_c2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_c2_3.Location = New System.Drawing.Point(517, 4)
        Me.lblTransactions_c2_3.Name = "lblTransactions_c2_3"
        Me.lblTransactions_c2_3.Size = New System.Drawing.Size(28, 15)
        Me.lblTransactions_c2_3.TabIndex = 12
        Me.lblTransactions_c2_3.Text = "101"
        '
        'lblTransactions_stime3
        '
        Me.lblTransactions_stime3.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactions_stime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactions_stime3.Location = New System.Drawing.Point(589, 4)
        Me.lblTransactions_stime3.Name = "lblTransactions_stime3"
        Me.lblTransactions_stime3.Size = New System.Drawing.Size(38, 15)
        Me.lblTransactions_stime3.TabIndex = 11
        Me.lblTransactions_stime3.Text = "500000"
        Me.lblTransactions_stime3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTransactions2
        '
        Me.pnlTransactions2.BackColor = System.Drawing.Color.Silver
        Me.pnlTransactions2.Controls.Add(Me.picTransactions_flag2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_time2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_rtime2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io9_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io8_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io7_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io6_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io5_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io4_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io3_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io2_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io1_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_io0_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_c1_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_stop2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_ort2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_sr2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_sq2)
        Me.pnlTransactions2.Controls.Add(Me.picTransactions_ss2)
        Me.pnlTransactions2.Controls.Add(Me.picTransactions_sr2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_pt2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_c2_2)
        Me.pnlTransactions2.Controls.Add(Me.lblTransactions_stime2)
    End Sub

End Class
